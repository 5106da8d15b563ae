<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Register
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.USER_NAMEBx = New System.Windows.Forms.TextBox()
        Me.PASS_WORDBX = New System.Windows.Forms.TextBox()
        Me.RetypePassBx = New System.Windows.Forms.TextBox()
        Me.ApplyBtn = New System.Windows.Forms.Button()
        Me.ShowPassChk = New System.Windows.Forms.CheckBox()
        Me.XcloseBtn = New System.Windows.Forms.Label()
        Me.AccountRegLbl = New System.Windows.Forms.Label()
        Me.ReferralTx = New System.Windows.Forms.TextBox()
        Me.ReferralLbl = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(27, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Account Username:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(72, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Password:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(36, 109)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Retype password:"
        '
        'USER_NAMEBx
        '
        Me.USER_NAMEBx.BackColor = System.Drawing.Color.Black
        Me.USER_NAMEBx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.USER_NAMEBx.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.USER_NAMEBx.ForeColor = System.Drawing.Color.Gray
        Me.USER_NAMEBx.Location = New System.Drawing.Point(130, 58)
        Me.USER_NAMEBx.Margin = New System.Windows.Forms.Padding(0)
        Me.USER_NAMEBx.MaxLength = 20
        Me.USER_NAMEBx.Name = "USER_NAMEBx"
        Me.USER_NAMEBx.Size = New System.Drawing.Size(141, 19)
        Me.USER_NAMEBx.TabIndex = 1
        Me.USER_NAMEBx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PASS_WORDBX
        '
        Me.PASS_WORDBX.BackColor = System.Drawing.Color.Black
        Me.PASS_WORDBX.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PASS_WORDBX.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PASS_WORDBX.ForeColor = System.Drawing.Color.Gray
        Me.PASS_WORDBX.Location = New System.Drawing.Point(130, 86)
        Me.PASS_WORDBX.Margin = New System.Windows.Forms.Padding(0)
        Me.PASS_WORDBX.MaxLength = 32
        Me.PASS_WORDBX.Name = "PASS_WORDBX"
        Me.PASS_WORDBX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.PASS_WORDBX.Size = New System.Drawing.Size(141, 16)
        Me.PASS_WORDBX.TabIndex = 3
        Me.PASS_WORDBX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RetypePassBx
        '
        Me.RetypePassBx.BackColor = System.Drawing.Color.Black
        Me.RetypePassBx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RetypePassBx.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetypePassBx.ForeColor = System.Drawing.Color.Gray
        Me.RetypePassBx.Location = New System.Drawing.Point(130, 108)
        Me.RetypePassBx.Margin = New System.Windows.Forms.Padding(0)
        Me.RetypePassBx.MaxLength = 32
        Me.RetypePassBx.Name = "RetypePassBx"
        Me.RetypePassBx.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.RetypePassBx.Size = New System.Drawing.Size(141, 16)
        Me.RetypePassBx.TabIndex = 4
        Me.RetypePassBx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ApplyBtn
        '
        Me.ApplyBtn.BackColor = System.Drawing.Color.Transparent
        Me.ApplyBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ApplyBtn.FlatAppearance.BorderSize = 0
        Me.ApplyBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ApplyBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ApplyBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ApplyBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyBtn.ForeColor = System.Drawing.Color.Gray
        Me.ApplyBtn.Location = New System.Drawing.Point(107, 158)
        Me.ApplyBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.ApplyBtn.Name = "ApplyBtn"
        Me.ApplyBtn.Size = New System.Drawing.Size(85, 32)
        Me.ApplyBtn.TabIndex = 6
        Me.ApplyBtn.Text = "Register"
        Me.ApplyBtn.UseVisualStyleBackColor = False
        '
        'ShowPassChk
        '
        Me.ShowPassChk.AutoSize = True
        Me.ShowPassChk.BackColor = System.Drawing.Color.Transparent
        Me.ShowPassChk.FlatAppearance.BorderSize = 0
        Me.ShowPassChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ShowPassChk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ShowPassChk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ShowPassChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowPassChk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowPassChk.ForeColor = System.Drawing.Color.Gray
        Me.ShowPassChk.Location = New System.Drawing.Point(26, 85)
        Me.ShowPassChk.Name = "ShowPassChk"
        Me.ShowPassChk.Size = New System.Drawing.Size(54, 19)
        Me.ShowPassChk.TabIndex = 2
        Me.ShowPassChk.Text = "Show"
        Me.ShowPassChk.UseVisualStyleBackColor = False
        '
        'XcloseBtn
        '
        Me.XcloseBtn.AutoSize = True
        Me.XcloseBtn.BackColor = System.Drawing.Color.Transparent
        Me.XcloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XcloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XcloseBtn.ForeColor = System.Drawing.Color.Gray
        Me.XcloseBtn.Location = New System.Drawing.Point(141, 1)
        Me.XcloseBtn.Name = "XcloseBtn"
        Me.XcloseBtn.Size = New System.Drawing.Size(16, 15)
        Me.XcloseBtn.TabIndex = 0
        Me.XcloseBtn.Text = "X"
        '
        'AccountRegLbl
        '
        Me.AccountRegLbl.BackColor = System.Drawing.Color.Transparent
        Me.AccountRegLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountRegLbl.ForeColor = System.Drawing.Color.Gray
        Me.AccountRegLbl.Location = New System.Drawing.Point(74, 16)
        Me.AccountRegLbl.Name = "AccountRegLbl"
        Me.AccountRegLbl.Size = New System.Drawing.Size(154, 18)
        Me.AccountRegLbl.TabIndex = 0
        Me.AccountRegLbl.Text = "Account Registration"
        Me.AccountRegLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ReferralTx
        '
        Me.ReferralTx.BackColor = System.Drawing.Color.Black
        Me.ReferralTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReferralTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferralTx.ForeColor = System.Drawing.Color.Gray
        Me.ReferralTx.Location = New System.Drawing.Point(183, 131)
        Me.ReferralTx.Margin = New System.Windows.Forms.Padding(0)
        Me.ReferralTx.MaxLength = 8
        Me.ReferralTx.Name = "ReferralTx"
        Me.ReferralTx.Size = New System.Drawing.Size(80, 22)
        Me.ReferralTx.TabIndex = 5
        Me.ReferralTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ReferralTx.Visible = False
        '
        'ReferralLbl
        '
        Me.ReferralLbl.AutoSize = True
        Me.ReferralLbl.BackColor = System.Drawing.Color.Transparent
        Me.ReferralLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferralLbl.ForeColor = System.Drawing.Color.Silver
        Me.ReferralLbl.Location = New System.Drawing.Point(95, 134)
        Me.ReferralLbl.Name = "ReferralLbl"
        Me.ReferralLbl.Size = New System.Drawing.Size(86, 15)
        Me.ReferralLbl.TabIndex = 0
        Me.ReferralLbl.Text = "Referral Code:"
        Me.ReferralLbl.Visible = False
        '
        'Register
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(299, 197)
        Me.ControlBox = False
        Me.Controls.Add(Me.ReferralLbl)
        Me.Controls.Add(Me.ReferralTx)
        Me.Controls.Add(Me.AccountRegLbl)
        Me.Controls.Add(Me.XcloseBtn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ShowPassChk)
        Me.Controls.Add(Me.ApplyBtn)
        Me.Controls.Add(Me.RetypePassBx)
        Me.Controls.Add(Me.PASS_WORDBX)
        Me.Controls.Add(Me.USER_NAMEBx)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Register"
        Me.Opacity = 0.95R
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Register New Account"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents USER_NAMEBx As System.Windows.Forms.TextBox
    Friend WithEvents PASS_WORDBX As System.Windows.Forms.TextBox
    Friend WithEvents RetypePassBx As System.Windows.Forms.TextBox
    Friend WithEvents ApplyBtn As System.Windows.Forms.Button
    Friend WithEvents ShowPassChk As System.Windows.Forms.CheckBox
    Friend WithEvents XcloseBtn As System.Windows.Forms.Label
    Friend WithEvents AccountRegLbl As System.Windows.Forms.Label
    Friend WithEvents ReferralTx As System.Windows.Forms.TextBox
    Friend WithEvents ReferralLbl As System.Windows.Forms.Label
End Class
