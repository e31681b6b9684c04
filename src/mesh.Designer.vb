<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mesh
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(mesh))
        WebView_Mesh = New Microsoft.Web.WebView2.WinForms.WebView2()
        CType(WebView_Mesh, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' WebView_Mesh
        ' 
        WebView_Mesh.AllowExternalDrop = True
        WebView_Mesh.CreationProperties = Nothing
        WebView_Mesh.DefaultBackgroundColor = Color.White
        WebView_Mesh.Dock = DockStyle.Fill
        WebView_Mesh.Location = New Point(0, 0)
        WebView_Mesh.Name = "WebView_Mesh"
        WebView_Mesh.Size = New Size(1635, 1018)
        WebView_Mesh.TabIndex = 0
        WebView_Mesh.ZoomFactor = 1R
        ' 
        ' mesh
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1635, 1018)
        Controls.Add(WebView_Mesh)
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Name = "mesh"
        Text = "mesh"
        CType(WebView_Mesh, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents WebView_Mesh As Microsoft.Web.WebView2.WinForms.WebView2
End Class
