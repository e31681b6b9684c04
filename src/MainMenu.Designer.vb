<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainMenu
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
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(MainMenu))
        BtnOutdoors = New Button()
        BtnVelteVio = New Button()
        BtnFMail = New Button()
        MenuStrip1 = New MenuStrip()
        FileToolStripMenuItem = New ToolStripMenuItem()
        LogoutToolStripMenuItem = New ToolStripMenuItem()
        ExitToolStripMenuItem = New ToolStripMenuItem()
        ViewToolStripMenuItem = New ToolStripMenuItem()
        WebsitesToolStripMenuItem = New ToolStripMenuItem()
        VelteVioToolStripMenuItem = New ToolStripMenuItem()
        OutdoorsmansOutletToolStripMenuItem = New ToolStripMenuItem()
        ProgramsToolStripMenuItem = New ToolStripMenuItem()
        FMailToolStripMenuItem = New ToolStripMenuItem()
        MeshToolStripMenuItem = New ToolStripMenuItem()
        BtnLogOut = New Button()
        BtnFinances = New Button()
        Label1 = New Label()
        LblUser = New Label()
        BtnMesh = New Button()
        Panel1 = New Panel()
        BtnZaldeVel = New Button()
        BtnPriceChecker = New Button()
        MenuStrip1.SuspendLayout()
        Panel1.SuspendLayout()
        SuspendLayout()
        ' 
        ' BtnOutdoors
        ' 
        BtnOutdoors.Location = New Point(216, 3)
        BtnOutdoors.Name = "BtnOutdoors"
        BtnOutdoors.Size = New Size(100, 46)
        BtnOutdoors.TabIndex = 0
        BtnOutdoors.Text = "Outdoorsman's Outlet"
        BtnOutdoors.UseVisualStyleBackColor = True
        ' 
        ' BtnVelteVio
        ' 
        BtnVelteVio.Location = New Point(3, 3)
        BtnVelteVio.Name = "BtnVelteVio"
        BtnVelteVio.Size = New Size(100, 46)
        BtnVelteVio.TabIndex = 1
        BtnVelteVio.Text = "VelteVio"
        BtnVelteVio.UseVisualStyleBackColor = True
        ' 
        ' BtnFMail
        ' 
        BtnFMail.Location = New Point(3, 55)
        BtnFMail.Name = "BtnFMail"
        BtnFMail.Size = New Size(100, 46)
        BtnFMail.TabIndex = 2
        BtnFMail.Text = "FMail"
        BtnFMail.UseVisualStyleBackColor = True
        ' 
        ' MenuStrip1
        ' 
        MenuStrip1.Items.AddRange(New ToolStripItem() {FileToolStripMenuItem, ViewToolStripMenuItem})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(800, 24)
        MenuStrip1.TabIndex = 3
        MenuStrip1.Text = "MenuStrip1"
        ' 
        ' FileToolStripMenuItem
        ' 
        FileToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {LogoutToolStripMenuItem, ExitToolStripMenuItem})
        FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        FileToolStripMenuItem.Size = New Size(37, 20)
        FileToolStripMenuItem.Text = "File"
        ' 
        ' LogoutToolStripMenuItem
        ' 
        LogoutToolStripMenuItem.Name = "LogoutToolStripMenuItem"
        LogoutToolStripMenuItem.Size = New Size(112, 22)
        LogoutToolStripMenuItem.Text = "Logout"
        ' 
        ' ExitToolStripMenuItem
        ' 
        ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        ExitToolStripMenuItem.Size = New Size(112, 22)
        ExitToolStripMenuItem.Text = "Exit"
        ' 
        ' ViewToolStripMenuItem
        ' 
        ViewToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {WebsitesToolStripMenuItem, ProgramsToolStripMenuItem})
        ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        ViewToolStripMenuItem.Size = New Size(44, 20)
        ViewToolStripMenuItem.Text = "View"
        ' 
        ' WebsitesToolStripMenuItem
        ' 
        WebsitesToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {VelteVioToolStripMenuItem, OutdoorsmansOutletToolStripMenuItem})
        WebsitesToolStripMenuItem.Name = "WebsitesToolStripMenuItem"
        WebsitesToolStripMenuItem.Size = New Size(125, 22)
        WebsitesToolStripMenuItem.Text = "Websites"
        ' 
        ' VelteVioToolStripMenuItem
        ' 
        VelteVioToolStripMenuItem.Name = "VelteVioToolStripMenuItem"
        VelteVioToolStripMenuItem.Size = New Size(192, 22)
        VelteVioToolStripMenuItem.Text = "VelteVio"
        ' 
        ' OutdoorsmansOutletToolStripMenuItem
        ' 
        OutdoorsmansOutletToolStripMenuItem.Name = "OutdoorsmansOutletToolStripMenuItem"
        OutdoorsmansOutletToolStripMenuItem.Size = New Size(192, 22)
        OutdoorsmansOutletToolStripMenuItem.Text = "Outdoorsman's Outlet"
        ' 
        ' ProgramsToolStripMenuItem
        ' 
        ProgramsToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {FMailToolStripMenuItem, MeshToolStripMenuItem})
        ProgramsToolStripMenuItem.Name = "ProgramsToolStripMenuItem"
        ProgramsToolStripMenuItem.Size = New Size(125, 22)
        ProgramsToolStripMenuItem.Text = "Programs"
        ' 
        ' FMailToolStripMenuItem
        ' 
        FMailToolStripMenuItem.Name = "FMailToolStripMenuItem"
        FMailToolStripMenuItem.Size = New Size(103, 22)
        FMailToolStripMenuItem.Text = "FMail"
        ' 
        ' MeshToolStripMenuItem
        ' 
        MeshToolStripMenuItem.Name = "MeshToolStripMenuItem"
        MeshToolStripMenuItem.Size = New Size(103, 22)
        MeshToolStripMenuItem.Text = "Mesh"
        ' 
        ' BtnLogOut
        ' 
        BtnLogOut.Location = New Point(702, 203)
        BtnLogOut.Name = "BtnLogOut"
        BtnLogOut.Size = New Size(75, 23)
        BtnLogOut.TabIndex = 4
        BtnLogOut.Text = "Log Out"
        BtnLogOut.UseVisualStyleBackColor = True
        ' 
        ' BtnFinances
        ' 
        BtnFinances.Location = New Point(3, 107)
        BtnFinances.Name = "BtnFinances"
        BtnFinances.Size = New Size(100, 46)
        BtnFinances.TabIndex = 5
        BtnFinances.Text = "Finances"
        BtnFinances.UseVisualStyleBackColor = True
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Segoe UI", 15.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = Color.White
        Label1.Location = New Point(0, 24)
        Label1.Name = "Label1"
        Label1.Size = New Size(104, 30)
        Label1.TabIndex = 6
        Label1.Text = "Welcome:"
        ' 
        ' LblUser
        ' 
        LblUser.AutoSize = True
        LblUser.Font = New Font("Segoe UI", 15.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LblUser.ForeColor = Color.White
        LblUser.Location = New Point(110, 24)
        LblUser.Name = "LblUser"
        LblUser.Size = New Size(63, 30)
        LblUser.TabIndex = 7
        LblUser.Text = "NULL"
        ' 
        ' BtnMesh
        ' 
        BtnMesh.Location = New Point(109, 55)
        BtnMesh.Name = "BtnMesh"
        BtnMesh.Size = New Size(100, 46)
        BtnMesh.TabIndex = 8
        BtnMesh.Text = "Mesh"
        BtnMesh.UseVisualStyleBackColor = True
        ' 
        ' Panel1
        ' 
        Panel1.Controls.Add(BtnPriceChecker)
        Panel1.Controls.Add(BtnZaldeVel)
        Panel1.Controls.Add(BtnFinances)
        Panel1.Controls.Add(BtnMesh)
        Panel1.Controls.Add(BtnOutdoors)
        Panel1.Controls.Add(BtnLogOut)
        Panel1.Controls.Add(BtnVelteVio)
        Panel1.Controls.Add(BtnFMail)
        Panel1.Dock = DockStyle.Fill
        Panel1.Location = New Point(0, 24)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(800, 243)
        Panel1.TabIndex = 9
        ' 
        ' BtnZaldeVel
        ' 
        BtnZaldeVel.Location = New Point(110, 3)
        BtnZaldeVel.Name = "BtnZaldeVel"
        BtnZaldeVel.Size = New Size(100, 46)
        BtnZaldeVel.TabIndex = 9
        BtnZaldeVel.Text = "ZaldeVel"
        BtnZaldeVel.UseVisualStyleBackColor = True
        ' 
        ' BtnPriceChecker
        ' 
        BtnPriceChecker.Location = New Point(216, 55)
        BtnPriceChecker.Name = "BtnPriceChecker"
        BtnPriceChecker.Size = New Size(100, 46)
        BtnPriceChecker.TabIndex = 10
        BtnPriceChecker.Text = "OO Price Checker"
        BtnPriceChecker.UseVisualStyleBackColor = True
        ' 
        ' MainMenu
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.MidnightBlue
        ClientSize = New Size(800, 267)
        Controls.Add(Panel1)
        Controls.Add(LblUser)
        Controls.Add(Label1)
        Controls.Add(MenuStrip1)
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        MainMenuStrip = MenuStrip1
        Name = "MainMenu"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Main Menu - SelnoLor"
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        Panel1.ResumeLayout(False)
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents BtnOutdoors As Button
    Friend WithEvents BtnVelteVio As Button
    Friend WithEvents BtnFMail As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LogoutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BtnLogOut As Button
    Friend WithEvents ViewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WebsitesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VelteVioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OutdoorsmansOutletToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ProgramsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FMailToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BtnFinances As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents LblUser As Label
    Friend WithEvents BtnMesh As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents MeshToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BtnZaldeVel As Button
    Friend WithEvents BtnPriceChecker As Button
End Class
