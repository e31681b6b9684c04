<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OOPriceChecker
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
        Me.WebView21 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.TxtLink = New System.Windows.Forms.TextBox()
        Me.TextBoxCurrentPrice = New System.Windows.Forms.TextBox()
        Me.TextBoxNewPrice = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonNext = New System.Windows.Forms.Button()
        CType(Me.WebView21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WebView21
        '
        Me.WebView21.AllowExternalDrop = True
        Me.WebView21.CreationProperties = Nothing
        Me.WebView21.DefaultBackgroundColor = System.Drawing.Color.White
        Me.WebView21.Location = New System.Drawing.Point(12, 12)
        Me.WebView21.Name = "WebView21"
        Me.WebView21.Size = New System.Drawing.Size(1222, 597)
        Me.WebView21.TabIndex = 1
        Me.WebView21.ZoomFactor = 1.0R
        '
        'TxtLink
        '
        Me.TxtLink.Location = New System.Drawing.Point(12, 615)
        Me.TxtLink.Name = "TxtLink"
        Me.TxtLink.Size = New System.Drawing.Size(1222, 23)
        Me.TxtLink.TabIndex = 2
        '
        'TextBoxCurrentPrice
        '
        Me.TextBoxCurrentPrice.Location = New System.Drawing.Point(12, 686)
        Me.TextBoxCurrentPrice.Name = "TextBoxCurrentPrice"
        Me.TextBoxCurrentPrice.Size = New System.Drawing.Size(135, 23)
        Me.TextBoxCurrentPrice.TabIndex = 3
        '
        'TextBoxNewPrice
        '
        Me.TextBoxNewPrice.Location = New System.Drawing.Point(12, 740)
        Me.TextBoxNewPrice.Name = "TextBoxNewPrice"
        Me.TextBoxNewPrice.Size = New System.Drawing.Size(135, 23)
        Me.TextBoxNewPrice.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 658)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 25)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Current Price:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 712)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 25)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "New Price:"
        '
        'ButtonNext
        '
        Me.ButtonNext.Location = New System.Drawing.Point(211, 685)
        Me.ButtonNext.Name = "ButtonNext"
        Me.ButtonNext.Size = New System.Drawing.Size(75, 23)
        Me.ButtonNext.TabIndex = 7
        Me.ButtonNext.Text = "Next"
        Me.ButtonNext.UseVisualStyleBackColor = True
        '
        'OOPriceChecker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1246, 791)
        Me.Controls.Add(Me.ButtonNext)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxNewPrice)
        Me.Controls.Add(Me.TextBoxCurrentPrice)
        Me.Controls.Add(Me.TxtLink)
        Me.Controls.Add(Me.WebView21)
        Me.Name = "OOPriceChecker"
        Me.Text = "OOPriceChecker"
        CType(Me.WebView21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebView21 As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents TxtLink As TextBox
    Friend WithEvents TextBoxCurrentPrice As TextBox
    Friend WithEvents TextBoxNewPrice As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ButtonNext As Button
End Class
