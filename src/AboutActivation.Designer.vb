<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutActivation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutActivation))
        Me.SerialCode = New System.Windows.Forms.TextBox()
        Me.RgsteredOwner = New System.Windows.Forms.Label()
        Me.CopySerial = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ActivateCodeTxt = New System.Windows.Forms.TextBox()
        Me.ActivateBtn = New System.Windows.Forms.Button()
        Me.ActivatePan = New System.Windows.Forms.Panel()
        Me.LicenseLev2Rdb = New System.Windows.Forms.RadioButton()
        Me.LicenseLev1Rdb = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.OwnerTxt = New System.Windows.Forms.TextBox()
        Me.AboutPan = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AboutCalteLorVer = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.LicenseBox = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ActivatePan.SuspendLayout()
        Me.AboutPan.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SerialCode
        '
        Me.SerialCode.Location = New System.Drawing.Point(11, 57)
        Me.SerialCode.Name = "SerialCode"
        Me.SerialCode.ReadOnly = True
        Me.SerialCode.Size = New System.Drawing.Size(250, 20)
        Me.SerialCode.TabIndex = 0
        '
        'RgsteredOwner
        '
        Me.RgsteredOwner.AutoSize = True
        Me.RgsteredOwner.Location = New System.Drawing.Point(8, 11)
        Me.RgsteredOwner.Name = "RgsteredOwner"
        Me.RgsteredOwner.Size = New System.Drawing.Size(95, 13)
        Me.RgsteredOwner.TabIndex = 1
        Me.RgsteredOwner.Text = "Registered Owner:"
        '
        'CopySerial
        '
        Me.CopySerial.Location = New System.Drawing.Point(268, 56)
        Me.CopySerial.Name = "CopySerial"
        Me.CopySerial.Size = New System.Drawing.Size(110, 23)
        Me.CopySerial.TabIndex = 2
        Me.CopySerial.Text = "Copy Serial Code"
        Me.CopySerial.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Serial Code"
        '
        'ActivateCodeTxt
        '
        Me.ActivateCodeTxt.Location = New System.Drawing.Point(11, 158)
        Me.ActivateCodeTxt.Name = "ActivateCodeTxt"
        Me.ActivateCodeTxt.Size = New System.Drawing.Size(369, 20)
        Me.ActivateCodeTxt.TabIndex = 0
        '
        'ActivateBtn
        '
        Me.ActivateBtn.Location = New System.Drawing.Point(11, 188)
        Me.ActivateBtn.Name = "ActivateBtn"
        Me.ActivateBtn.Size = New System.Drawing.Size(77, 23)
        Me.ActivateBtn.TabIndex = 2
        Me.ActivateBtn.Text = "Activate"
        Me.ActivateBtn.UseVisualStyleBackColor = True
        '
        'ActivatePan
        '
        Me.ActivatePan.Controls.Add(Me.GroupBox1)
        Me.ActivatePan.Controls.Add(Me.Label3)
        Me.ActivatePan.Controls.Add(Me.Button3)
        Me.ActivatePan.Controls.Add(Me.Button2)
        Me.ActivatePan.Controls.Add(Me.LinkLabel1)
        Me.ActivatePan.Controls.Add(Me.Button1)
        Me.ActivatePan.Controls.Add(Me.OwnerTxt)
        Me.ActivatePan.Controls.Add(Me.ActivateBtn)
        Me.ActivatePan.Controls.Add(Me.CopySerial)
        Me.ActivatePan.Controls.Add(Me.Label1)
        Me.ActivatePan.Controls.Add(Me.RgsteredOwner)
        Me.ActivatePan.Controls.Add(Me.ActivateCodeTxt)
        Me.ActivatePan.Controls.Add(Me.SerialCode)
        Me.ActivatePan.Enabled = False
        Me.ActivatePan.Location = New System.Drawing.Point(0, 0)
        Me.ActivatePan.Name = "ActivatePan"
        Me.ActivatePan.Size = New System.Drawing.Size(397, 224)
        Me.ActivatePan.TabIndex = 3
        '
        'LicenseLev2Rdb
        '
        Me.LicenseLev2Rdb.AutoSize = True
        Me.LicenseLev2Rdb.Location = New System.Drawing.Point(8, 40)
        Me.LicenseLev2Rdb.Name = "LicenseLev2Rdb"
        Me.LicenseLev2Rdb.Size = New System.Drawing.Size(289, 17)
        Me.LicenseLev2Rdb.TabIndex = 26
        Me.LicenseLev2Rdb.Text = "Level 2 - (AutoSave/Load Only + Member Point System)"
        Me.LicenseLev2Rdb.UseVisualStyleBackColor = True
        '
        'LicenseLev1Rdb
        '
        Me.LicenseLev1Rdb.AutoSize = True
        Me.LicenseLev1Rdb.Location = New System.Drawing.Point(8, 17)
        Me.LicenseLev1Rdb.Name = "LicenseLev1Rdb"
        Me.LicenseLev1Rdb.Size = New System.Drawing.Size(175, 17)
        Me.LicenseLev1Rdb.TabIndex = 25
        Me.LicenseLev1Rdb.Text = "Level 1 - (AutoSave/Load Only)"
        Me.LicenseLev1Rdb.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(101, 190)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(18, 15)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "or"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(254, 188)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(124, 23)
        Me.Button3.TabIndex = 23
        Me.Button3.Text = "Check License Update"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(134, 188)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(102, 23)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Open GSLicense"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(251, 37)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(127, 13)
        Me.LinkLabel1.TabIndex = 5
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Contact me on facebook "
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(283, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Change Owner"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OwnerTxt
        '
        Me.OwnerTxt.Enabled = False
        Me.OwnerTxt.Location = New System.Drawing.Point(102, 8)
        Me.OwnerTxt.Name = "OwnerTxt"
        Me.OwnerTxt.Size = New System.Drawing.Size(175, 20)
        Me.OwnerTxt.TabIndex = 3
        '
        'AboutPan
        '
        Me.AboutPan.Controls.Add(Me.Button4)
        Me.AboutPan.Controls.Add(Me.Label2)
        Me.AboutPan.Controls.Add(Me.Panel1)
        Me.AboutPan.Controls.Add(Me.AboutCalteLorVer)
        Me.AboutPan.Location = New System.Drawing.Point(417, 4)
        Me.AboutPan.Name = "AboutPan"
        Me.AboutPan.Size = New System.Drawing.Size(384, 220)
        Me.AboutPan.TabIndex = 4
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(324, 186)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(53, 23)
        Me.Button4.TabIndex = 28
        Me.Button4.Text = "License"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(116, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(267, 156)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.CalteLor.My.Resources.Resources.About
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(109, 201)
        Me.Panel1.TabIndex = 2
        '
        'AboutCalteLorVer
        '
        Me.AboutCalteLorVer.AutoSize = True
        Me.AboutCalteLorVer.Font = New System.Drawing.Font("Calibri", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AboutCalteLorVer.Location = New System.Drawing.Point(116, 9)
        Me.AboutCalteLorVer.Name = "AboutCalteLorVer"
        Me.AboutCalteLorVer.Size = New System.Drawing.Size(109, 26)
        Me.AboutCalteLorVer.TabIndex = 1
        Me.AboutCalteLorVer.Text = "CalteLor"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.CheckFileExists = False
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.ValidateNames = False
        '
        'LicenseBox
        '
        Me.LicenseBox.BackColor = System.Drawing.Color.Black
        Me.LicenseBox.ForeColor = System.Drawing.Color.Lime
        Me.LicenseBox.FormattingEnabled = True
        Me.LicenseBox.Location = New System.Drawing.Point(137, 238)
        Me.LicenseBox.Name = "LicenseBox"
        Me.LicenseBox.Size = New System.Drawing.Size(149, 21)
        Me.LicenseBox.TabIndex = 25
        Me.LicenseBox.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.LicenseLev2Rdb)
        Me.GroupBox1.Controls.Add(Me.LicenseLev1Rdb)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 83)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(366, 65)
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "License Level"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(307, 35)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(53, 23)
        Me.Button5.TabIndex = 27
        Me.Button5.Text = "Update"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'AboutActivation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(396, 224)
        Me.Controls.Add(Me.LicenseBox)
        Me.Controls.Add(Me.AboutPan)
        Me.Controls.Add(Me.ActivatePan)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutActivation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activation"
        Me.ActivatePan.ResumeLayout(False)
        Me.ActivatePan.PerformLayout()
        Me.AboutPan.ResumeLayout(False)
        Me.AboutPan.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SerialCode As System.Windows.Forms.TextBox
    Friend WithEvents RgsteredOwner As System.Windows.Forms.Label
    Friend WithEvents CopySerial As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ActivateCodeTxt As System.Windows.Forms.TextBox
    Friend WithEvents ActivateBtn As System.Windows.Forms.Button
    Friend WithEvents ActivatePan As System.Windows.Forms.Panel
    Friend WithEvents OwnerTxt As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents AboutPan As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AboutCalteLorVer As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Public WithEvents LicenseBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents LicenseLev2Rdb As System.Windows.Forms.RadioButton
    Friend WithEvents LicenseLev1Rdb As System.Windows.Forms.RadioButton
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
