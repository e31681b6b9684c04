<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class outdoors
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(outdoors))
        WebView_Admin = New Microsoft.Web.WebView2.WinForms.WebView2()
        TabControl1 = New TabControl()
        TabPage1 = New TabPage()
        TabPage2 = New TabPage()
        WebView_Website = New Microsoft.Web.WebView2.WinForms.WebView2()
        TabPage4 = New TabPage()
        WebView_Tasks = New Microsoft.Web.WebView2.WinForms.WebView2()
        TabPage3 = New TabPage()
        WebView_Stock = New Microsoft.Web.WebView2.WinForms.WebView2()
        BtnRefresh = New Button()
        CType(WebView_Admin, ComponentModel.ISupportInitialize).BeginInit()
        TabControl1.SuspendLayout()
        TabPage1.SuspendLayout()
        TabPage2.SuspendLayout()
        CType(WebView_Website, ComponentModel.ISupportInitialize).BeginInit()
        TabPage4.SuspendLayout()
        CType(WebView_Tasks, ComponentModel.ISupportInitialize).BeginInit()
        TabPage3.SuspendLayout()
        CType(WebView_Stock, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' WebView_Admin
        ' 
        WebView_Admin.AllowExternalDrop = True
        WebView_Admin.CreationProperties = Nothing
        WebView_Admin.DefaultBackgroundColor = Color.White
        WebView_Admin.Dock = DockStyle.Fill
        WebView_Admin.Location = New Point(3, 3)
        WebView_Admin.Name = "WebView_Admin"
        WebView_Admin.Size = New Size(1597, 943)
        WebView_Admin.TabIndex = 0
        WebView_Admin.ZoomFactor = 1R
        ' 
        ' TabControl1
        ' 
        TabControl1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        TabControl1.Controls.Add(TabPage1)
        TabControl1.Controls.Add(TabPage2)
        TabControl1.Controls.Add(TabPage4)
        TabControl1.Controls.Add(TabPage3)
        TabControl1.Location = New Point(12, 29)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New Size(1611, 977)
        TabControl1.TabIndex = 1
        ' 
        ' TabPage1
        ' 
        TabPage1.Controls.Add(WebView_Admin)
        TabPage1.Location = New Point(4, 24)
        TabPage1.Name = "TabPage1"
        TabPage1.Padding = New Padding(3)
        TabPage1.Size = New Size(1603, 949)
        TabPage1.TabIndex = 0
        TabPage1.Text = "Admin Panel"
        TabPage1.UseVisualStyleBackColor = True
        ' 
        ' TabPage2
        ' 
        TabPage2.Controls.Add(WebView_Website)
        TabPage2.Location = New Point(4, 24)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New Padding(3)
        TabPage2.Size = New Size(1627, 990)
        TabPage2.TabIndex = 1
        TabPage2.Text = "Preview Website"
        TabPage2.UseVisualStyleBackColor = True
        ' 
        ' WebView_Website
        ' 
        WebView_Website.AllowExternalDrop = True
        WebView_Website.CreationProperties = Nothing
        WebView_Website.DefaultBackgroundColor = Color.White
        WebView_Website.Dock = DockStyle.Fill
        WebView_Website.Location = New Point(3, 3)
        WebView_Website.Name = "WebView_Website"
        WebView_Website.Size = New Size(1621, 984)
        WebView_Website.TabIndex = 4
        WebView_Website.ZoomFactor = 1R
        ' 
        ' TabPage4
        ' 
        TabPage4.Controls.Add(WebView_Tasks)
        TabPage4.Location = New Point(4, 24)
        TabPage4.Name = "TabPage4"
        TabPage4.Size = New Size(1627, 990)
        TabPage4.TabIndex = 3
        TabPage4.Text = "Tasks"
        TabPage4.UseVisualStyleBackColor = True
        ' 
        ' WebView_Tasks
        ' 
        WebView_Tasks.AllowExternalDrop = True
        WebView_Tasks.CreationProperties = Nothing
        WebView_Tasks.DefaultBackgroundColor = Color.White
        WebView_Tasks.Dock = DockStyle.Fill
        WebView_Tasks.Location = New Point(0, 0)
        WebView_Tasks.Name = "WebView_Tasks"
        WebView_Tasks.Size = New Size(1627, 990)
        WebView_Tasks.TabIndex = 5
        WebView_Tasks.ZoomFactor = 1R
        ' 
        ' TabPage3
        ' 
        TabPage3.Controls.Add(WebView_Stock)
        TabPage3.Location = New Point(4, 24)
        TabPage3.Name = "TabPage3"
        TabPage3.Padding = New Padding(3)
        TabPage3.Size = New Size(1627, 990)
        TabPage3.TabIndex = 2
        TabPage3.Text = "Stock List"
        TabPage3.UseVisualStyleBackColor = True
        ' 
        ' WebView_Stock
        ' 
        WebView_Stock.AllowExternalDrop = True
        WebView_Stock.CreationProperties = Nothing
        WebView_Stock.DefaultBackgroundColor = Color.White
        WebView_Stock.Dock = DockStyle.Fill
        WebView_Stock.Location = New Point(3, 3)
        WebView_Stock.Name = "WebView_Stock"
        WebView_Stock.Size = New Size(1621, 984)
        WebView_Stock.TabIndex = 5
        WebView_Stock.ZoomFactor = 1R
        ' 
        ' BtnRefresh
        ' 
        BtnRefresh.Dock = DockStyle.Top
        BtnRefresh.Location = New Point(0, 0)
        BtnRefresh.Name = "BtnRefresh"
        BtnRefresh.Size = New Size(1635, 23)
        BtnRefresh.TabIndex = 2
        BtnRefresh.Text = "Refresh"
        BtnRefresh.UseVisualStyleBackColor = True
        ' 
        ' outdoors
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1635, 1018)
        Controls.Add(BtnRefresh)
        Controls.Add(TabControl1)
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Name = "outdoors"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Trailside Supply Co."
        CType(WebView_Admin, ComponentModel.ISupportInitialize).EndInit()
        TabControl1.ResumeLayout(False)
        TabPage1.ResumeLayout(False)
        TabPage2.ResumeLayout(False)
        CType(WebView_Website, ComponentModel.ISupportInitialize).EndInit()
        TabPage4.ResumeLayout(False)
        CType(WebView_Tasks, ComponentModel.ISupportInitialize).EndInit()
        TabPage3.ResumeLayout(False)
        CType(WebView_Stock, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub
    Friend WithEvents WebView_Admin As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents BtnRefresh As Button
    Friend WithEvents WebView_Website As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents WebView_Tasks As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents WebView_Stock As Microsoft.Web.WebView2.WinForms.WebView2
End Class
