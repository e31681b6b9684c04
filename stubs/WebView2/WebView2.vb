' Stand-in for the WebView2 browser control, which needs Microsoft's Windows-only WebView2 runtime.
' It fetches and renders nothing: a navigation shows the address, writes it to standard output and
' raises NavigationCompleted from the message loop. No script engine runs ExecuteScriptAsync.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Threading
Imports System.Threading.Tasks
Imports System.Windows.Forms
Imports Microsoft.Web.WebView2.Core

Namespace Microsoft.Web.WebView2.Core
    Public Class CoreWebView2EnvironmentOptions
    End Class

    Public Class CoreWebView2Environment
        ''' <summary>
        ''' The folder and option arguments are ignored here, while the real method uses them to set
        ''' up the browser runtime and its user data folder.
        ''' </summary>
        Public Shared Function CreateAsync(Optional browserExecutableFolder As String = Nothing, Optional userDataFolder As String = Nothing, Optional options As CoreWebView2EnvironmentOptions = Nothing) As Task(Of CoreWebView2Environment)
            Return Task.FromResult(New CoreWebView2Environment())
        End Function
    End Class

    Public Class CoreWebView2NavigationCompletedEventArgs
        Inherits EventArgs
        Public Property IsSuccess As Boolean
    End Class

    Public Class CoreWebView2
        Public Function ExecuteScriptAsync(script As String) As Task(Of String)
            Console.WriteLine(script)
            Return Task.FromResult("null")
        End Function
    End Class
End Namespace

Namespace Microsoft.Web.WebView2.WinForms
    Public Class WebView2
        Inherits Control
        Implements ISupportInitialize

        Private _source As Uri
        Public Property AllowExternalDrop As Boolean
        Public Property CreationProperties As Object
        Public Property DefaultBackgroundColor As Color
        Public Property ZoomFactor As Double
        Public ReadOnly Property CoreWebView2 As CoreWebView2
        Public Event NavigationCompleted As EventHandler(Of CoreWebView2NavigationCompletedEventArgs)

        Public Property Source As Uri
            Get
                Return _source
            End Get
            Set(value As Uri)
                _source = value
                Text = value.ToString()
                Invalidate()
                Console.WriteLine($"{Name}: {value}")
                Dim context = If(SynchronizationContext.Current, New WindowsFormsSynchronizationContext())
                ' IsSuccess is always True here, while the real control reports whether the
                ' navigation actually succeeded.
                context.Post(Sub(state) RaiseEvent NavigationCompleted(Me, New CoreWebView2NavigationCompletedEventArgs With {.IsSuccess = True}), Nothing)
            End Set
        End Property

        Public Sub Reload()
            Source = Source
        End Sub

        Public Function EnsureCoreWebView2Async(Optional environment As CoreWebView2Environment = Nothing) As Task
            ' This completes at once and ignores the environment, while the real method starts the
            ' browser process before completing.
            If _CoreWebView2 Is Nothing Then _CoreWebView2 = New CoreWebView2()
            Return Task.CompletedTask
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
