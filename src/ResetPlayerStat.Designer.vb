<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResetPlayerStat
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
        Me.components = New System.ComponentModel.Container
        Me.ResetPlayersPn = New System.Windows.Forms.Panel
        Me.DeletePlyersLogsChk = New System.Windows.Forms.CheckBox
        Me.ResetPointsChk = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ResetScoreChk = New System.Windows.Forms.CheckBox
        Me.ResetRankChk = New System.Windows.Forms.CheckBox
        Me.ResetLvlChk = New System.Windows.Forms.CheckBox
        Me.ResetAccBtn = New System.Windows.Forms.Button
        Me.AskPasswordPnl = New System.Windows.Forms.Panel
        Me.AskCancelBtn = New System.Windows.Forms.Button
        Me.AskingPassBtn = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.AskingPassTx = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ResetPlayersPn.SuspendLayout()
        Me.AskPasswordPnl.SuspendLayout()
        Me.SuspendLayout()
        '
        'ResetPlayersPn
        '
        Me.ResetPlayersPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResetPlayersPn.Controls.Add(Me.DeletePlyersLogsChk)
        Me.ResetPlayersPn.Controls.Add(Me.ResetPointsChk)
        Me.ResetPlayersPn.Controls.Add(Me.Label8)
        Me.ResetPlayersPn.Controls.Add(Me.ResetScoreChk)
        Me.ResetPlayersPn.Controls.Add(Me.ResetRankChk)
        Me.ResetPlayersPn.Controls.Add(Me.ResetLvlChk)
        Me.ResetPlayersPn.Controls.Add(Me.ResetAccBtn)
        Me.ResetPlayersPn.Location = New System.Drawing.Point(10, 12)
        Me.ResetPlayersPn.Name = "ResetPlayersPn"
        Me.ResetPlayersPn.Size = New System.Drawing.Size(315, 105)
        Me.ResetPlayersPn.TabIndex = 9
        '
        'DeletePlyersLogsChk
        '
        Me.DeletePlyersLogsChk.AutoSize = True
        Me.DeletePlyersLogsChk.Location = New System.Drawing.Point(143, 55)
        Me.DeletePlyersLogsChk.Name = "DeletePlyersLogsChk"
        Me.DeletePlyersLogsChk.Size = New System.Drawing.Size(171, 17)
        Me.DeletePlyersLogsChk.TabIndex = 29
        Me.DeletePlyersLogsChk.Text = "Delete All Player's History Logs"
        Me.DeletePlyersLogsChk.UseVisualStyleBackColor = True
        '
        'ResetPointsChk
        '
        Me.ResetPointsChk.AutoSize = True
        Me.ResetPointsChk.Location = New System.Drawing.Point(143, 32)
        Me.ResetPointsChk.Name = "ResetPointsChk"
        Me.ResetPointsChk.Size = New System.Drawing.Size(139, 17)
        Me.ResetPointsChk.TabIndex = 28
        Me.ResetPointsChk.Text = "Reset All Player's Points"
        Me.ResetPointsChk.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Gainsboro
        Me.Label8.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(307, 25)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "RESET ALL PLAYER'S STATUS"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ResetScoreChk
        '
        Me.ResetScoreChk.AutoSize = True
        Me.ResetScoreChk.Location = New System.Drawing.Point(6, 78)
        Me.ResetScoreChk.Name = "ResetScoreChk"
        Me.ResetScoreChk.Size = New System.Drawing.Size(217, 17)
        Me.ResetScoreChk.TabIndex = 26
        Me.ResetScoreChk.Text = "Reset All Player's Scores / Played Hours"
        Me.ResetScoreChk.UseVisualStyleBackColor = True
        '
        'ResetRankChk
        '
        Me.ResetRankChk.AutoSize = True
        Me.ResetRankChk.Location = New System.Drawing.Point(6, 55)
        Me.ResetRankChk.Name = "ResetRankChk"
        Me.ResetRankChk.Size = New System.Drawing.Size(136, 17)
        Me.ResetRankChk.TabIndex = 25
        Me.ResetRankChk.Text = "Reset All Player's Rank"
        Me.ResetRankChk.UseVisualStyleBackColor = True
        '
        'ResetLvlChk
        '
        Me.ResetLvlChk.AutoSize = True
        Me.ResetLvlChk.Location = New System.Drawing.Point(6, 32)
        Me.ResetLvlChk.Name = "ResetLvlChk"
        Me.ResetLvlChk.Size = New System.Drawing.Size(136, 17)
        Me.ResetLvlChk.TabIndex = 24
        Me.ResetLvlChk.Text = "Reset All Player's Level"
        Me.ResetLvlChk.UseVisualStyleBackColor = True
        '
        'ResetAccBtn
        '
        Me.ResetAccBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ResetAccBtn.Font = New System.Drawing.Font("Impact", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetAccBtn.Location = New System.Drawing.Point(247, 73)
        Me.ResetAccBtn.Name = "ResetAccBtn"
        Me.ResetAccBtn.Size = New System.Drawing.Size(63, 27)
        Me.ResetAccBtn.TabIndex = 23
        Me.ResetAccBtn.Text = "RESET"
        Me.ResetAccBtn.UseVisualStyleBackColor = True
        '
        'AskPasswordPnl
        '
        Me.AskPasswordPnl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AskPasswordPnl.Controls.Add(Me.AskCancelBtn)
        Me.AskPasswordPnl.Controls.Add(Me.AskingPassBtn)
        Me.AskPasswordPnl.Controls.Add(Me.Label11)
        Me.AskPasswordPnl.Controls.Add(Me.AskingPassTx)
        Me.AskPasswordPnl.Location = New System.Drawing.Point(400, 0)
        Me.AskPasswordPnl.Name = "AskPasswordPnl"
        Me.AskPasswordPnl.Size = New System.Drawing.Size(211, 95)
        Me.AskPasswordPnl.TabIndex = 67
        Me.AskPasswordPnl.Visible = False
        '
        'AskCancelBtn
        '
        Me.AskCancelBtn.BackColor = System.Drawing.Color.DarkGray
        Me.AskCancelBtn.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.AskCancelBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AskCancelBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AskCancelBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.AskCancelBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AskCancelBtn.Location = New System.Drawing.Point(152, 64)
        Me.AskCancelBtn.Name = "AskCancelBtn"
        Me.AskCancelBtn.Size = New System.Drawing.Size(50, 23)
        Me.AskCancelBtn.TabIndex = 35
        Me.AskCancelBtn.Text = "Cancel"
        Me.AskCancelBtn.UseVisualStyleBackColor = False
        '
        'AskingPassBtn
        '
        Me.AskingPassBtn.BackColor = System.Drawing.Color.DarkGray
        Me.AskingPassBtn.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.AskingPassBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AskingPassBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AskingPassBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.AskingPassBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AskingPassBtn.Location = New System.Drawing.Point(96, 64)
        Me.AskingPassBtn.Name = "AskingPassBtn"
        Me.AskingPassBtn.Size = New System.Drawing.Size(50, 23)
        Me.AskingPassBtn.TabIndex = 34
        Me.AskingPassBtn.Text = "OK"
        Me.AskingPassBtn.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Corbel", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 19)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Please Input your Password"
        '
        'AskingPassTx
        '
        Me.AskingPassTx.Location = New System.Drawing.Point(8, 38)
        Me.AskingPassTx.Name = "AskingPassTx"
        Me.AskingPassTx.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.AskingPassTx.Size = New System.Drawing.Size(196, 20)
        Me.AskingPassTx.TabIndex = 0
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'ResetPlayerStat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 129)
        Me.Controls.Add(Me.AskPasswordPnl)
        Me.Controls.Add(Me.ResetPlayersPn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MinimumSize = New System.Drawing.Size(352, 156)
        Me.Name = "ResetPlayerStat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ResetPlayerStat"
        Me.ResetPlayersPn.ResumeLayout(False)
        Me.ResetPlayersPn.PerformLayout()
        Me.AskPasswordPnl.ResumeLayout(False)
        Me.AskPasswordPnl.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ResetPlayersPn As System.Windows.Forms.Panel
    Friend WithEvents ResetPointsChk As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ResetScoreChk As System.Windows.Forms.CheckBox
    Friend WithEvents ResetRankChk As System.Windows.Forms.CheckBox
    Friend WithEvents ResetLvlChk As System.Windows.Forms.CheckBox
    Friend WithEvents ResetAccBtn As System.Windows.Forms.Button
    Friend WithEvents AskPasswordPnl As System.Windows.Forms.Panel
    Friend WithEvents AskCancelBtn As System.Windows.Forms.Button
    Friend WithEvents AskingPassBtn As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents AskingPassTx As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents DeletePlyersLogsChk As System.Windows.Forms.CheckBox
End Class
