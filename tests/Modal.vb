''' <summary>
''' Works a modal window (a dialog or a message box) from its own message loop, since it blocks
''' the thread that opens it.
''' </summary>
Friend Module Modal
    ''' <summary>
    ''' Runs open; once a modal window shows, runs inside on it, closes it and returns its message
    ''' box's text. Nothing when no message box showed.
    ''' </summary>
    Function Answer(open As Action, Optional inside As Action(Of Form) = Nothing) As String
        Dim text As String = Nothing, failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(form) form.Modal)
                                   If dialog Is Nothing Then Return
                                   timer.Stop()
                                   Try
                                       inside?.Invoke(dialog)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   text = CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(dialog))
                                   dialog.Close()
                               End Sub
        timer.Start()
        open()
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Exception("In the modal window: " & failure.Message, failure)
        Return text
    End Function
End Module
