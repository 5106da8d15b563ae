<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserSettings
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.ShowPassChk = New System.Windows.Forms.CheckBox
        Me.ApplyBtn = New System.Windows.Forms.Button
        Me.RetypePassBx = New System.Windows.Forms.TextBox
        Me.PASS_WORDBX = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.AccNameLbl = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.CurrentPassTx = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(60, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Password:"
        '
        'ShowPassChk
        '
        Me.ShowPassChk.AutoSize = True
        Me.ShowPassChk.BackColor = System.Drawing.Color.Transparent
        Me.ShowPassChk.Location = New System.Drawing.Point(14, 60)
        Me.ShowPassChk.Name = "ShowPassChk"
        Me.ShowPassChk.Size = New System.Drawing.Size(53, 17)
        Me.ShowPassChk.TabIndex = 3
        Me.ShowPassChk.Text = "Show"
        Me.ShowPassChk.UseVisualStyleBackColor = False
        '
        'ApplyBtn
        '
        Me.ApplyBtn.Location = New System.Drawing.Point(211, 115)
        Me.ApplyBtn.Name = "ApplyBtn"
        Me.ApplyBtn.Size = New System.Drawing.Size(75, 23)
        Me.ApplyBtn.TabIndex = 5
        Me.ApplyBtn.Text = "Apply"
        Me.ApplyBtn.UseVisualStyleBackColor = True
        '
        'RetypePassBx
        '
        Me.RetypePassBx.Location = New System.Drawing.Point(118, 85)
        Me.RetypePassBx.Name = "RetypePassBx"
        Me.RetypePassBx.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.RetypePassBx.Size = New System.Drawing.Size(168, 20)
        Me.RetypePassBx.TabIndex = 4
        '
        'PASS_WORDBX
        '
        Me.PASS_WORDBX.Location = New System.Drawing.Point(118, 59)
        Me.PASS_WORDBX.Name = "PASS_WORDBX"
        Me.PASS_WORDBX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.PASS_WORDBX.Size = New System.Drawing.Size(168, 20)
        Me.PASS_WORDBX.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Retype password:"
        '
        'AccNameLbl
        '
        Me.AccNameLbl.AutoSize = True
        Me.AccNameLbl.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccNameLbl.Location = New System.Drawing.Point(6, 6)
        Me.AccNameLbl.Name = "AccNameLbl"
        Me.AccNameLbl.Size = New System.Drawing.Size(47, 18)
        Me.AccNameLbl.TabIndex = 17
        Me.AccNameLbl.Text = "Label1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Current Password:"
        '
        'CurrentPassTx
        '
        Me.CurrentPassTx.Location = New System.Drawing.Point(118, 33)
        Me.CurrentPassTx.Name = "CurrentPassTx"
        Me.CurrentPassTx.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.CurrentPassTx.Size = New System.Drawing.Size(168, 20)
        Me.CurrentPassTx.TabIndex = 1
        '
        'UserSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(299, 145)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CurrentPassTx)
        Me.Controls.Add(Me.AccNameLbl)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ShowPassChk)
        Me.Controls.Add(Me.ApplyBtn)
        Me.Controls.Add(Me.RetypePassBx)
        Me.Controls.Add(Me.PASS_WORDBX)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "UserSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ShowPassChk As System.Windows.Forms.CheckBox
    Friend WithEvents ApplyBtn As System.Windows.Forms.Button
    Friend WithEvents RetypePassBx As System.Windows.Forms.TextBox
    Friend WithEvents PASS_WORDBX As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AccNameLbl As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CurrentPassTx As System.Windows.Forms.TextBox
End Class
