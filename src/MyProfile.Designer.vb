<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MyProfile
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
        Me.MaxLvProgressLbl = New System.Windows.Forms.Label()
        Me.ProgressBar2ForeColor = New System.Windows.Forms.Panel()
        Me.ProgressBar2BackColor = New System.Windows.Forms.Panel()
        Me.ProgressBar1ForeColor = New System.Windows.Forms.Panel()
        Me.ProgressBar1BackColor = New System.Windows.Forms.Panel()
        Me.LevelLbl = New System.Windows.Forms.Label()
        Me.RankLbl = New System.Windows.Forms.Label()
        Me.LevelProgressLbl = New System.Windows.Forms.Label()
        Me.MaxRankProgressLbl = New System.Windows.Forms.Label()
        Me.RankProgressLbl = New System.Windows.Forms.Label()
        Me.MaxItemMergeLbl = New System.Windows.Forms.Label()
        Me.RankPtsLbl = New System.Windows.Forms.Label()
        Me.SystemPtsLbl = New System.Windows.Forms.Label()
        Me.ActiveSpeedBoostLvl = New System.Windows.Forms.Label()
        Me.ActivePtBoostLbl = New System.Windows.Forms.Label()
        Me.TotalPtsLbl = New System.Windows.Forms.Label()
        Me.XcloseBtn = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'MaxLvProgressLbl
        '
        Me.MaxLvProgressLbl.BackColor = System.Drawing.Color.Transparent
        Me.MaxLvProgressLbl.Font = New System.Drawing.Font("Transformers Movie", 8.999999!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxLvProgressLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaxLvProgressLbl.Location = New System.Drawing.Point(164, 171)
        Me.MaxLvProgressLbl.Name = "MaxLvProgressLbl"
        Me.MaxLvProgressLbl.Size = New System.Drawing.Size(75, 16)
        Me.MaxLvProgressLbl.TabIndex = 19
        Me.MaxLvProgressLbl.Text = "120/120"
        Me.MaxLvProgressLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ProgressBar2ForeColor
        '
        Me.ProgressBar2ForeColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProgressBar2ForeColor.Location = New System.Drawing.Point(15, 210)
        Me.ProgressBar2ForeColor.Name = "ProgressBar2ForeColor"
        Me.ProgressBar2ForeColor.Size = New System.Drawing.Size(220, 5)
        Me.ProgressBar2ForeColor.TabIndex = 16
        '
        'ProgressBar2BackColor
        '
        Me.ProgressBar2BackColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ProgressBar2BackColor.Location = New System.Drawing.Point(15, 210)
        Me.ProgressBar2BackColor.Name = "ProgressBar2BackColor"
        Me.ProgressBar2BackColor.Size = New System.Drawing.Size(220, 5)
        Me.ProgressBar2BackColor.TabIndex = 18
        '
        'ProgressBar1ForeColor
        '
        Me.ProgressBar1ForeColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ProgressBar1ForeColor.Location = New System.Drawing.Point(15, 166)
        Me.ProgressBar1ForeColor.Name = "ProgressBar1ForeColor"
        Me.ProgressBar1ForeColor.Size = New System.Drawing.Size(220, 5)
        Me.ProgressBar1ForeColor.TabIndex = 15
        '
        'ProgressBar1BackColor
        '
        Me.ProgressBar1BackColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ProgressBar1BackColor.Location = New System.Drawing.Point(15, 166)
        Me.ProgressBar1BackColor.Name = "ProgressBar1BackColor"
        Me.ProgressBar1BackColor.Size = New System.Drawing.Size(220, 5)
        Me.ProgressBar1BackColor.TabIndex = 17
        '
        'LevelLbl
        '
        Me.LevelLbl.AutoSize = True
        Me.LevelLbl.BackColor = System.Drawing.Color.Transparent
        Me.LevelLbl.Font = New System.Drawing.Font("Expressway Rg", 8.999999!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelLbl.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LevelLbl.Location = New System.Drawing.Point(15, 149)
        Me.LevelLbl.MaximumSize = New System.Drawing.Size(50, 14)
        Me.LevelLbl.MinimumSize = New System.Drawing.Size(25, 14)
        Me.LevelLbl.Name = "LevelLbl"
        Me.LevelLbl.Size = New System.Drawing.Size(43, 14)
        Me.LevelLbl.TabIndex = 23
        Me.LevelLbl.Text = "Lvl.: 14"
        Me.LevelLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RankLbl
        '
        Me.RankLbl.AutoSize = True
        Me.RankLbl.BackColor = System.Drawing.Color.Transparent
        Me.RankLbl.Font = New System.Drawing.Font("Expressway Rg", 8.999999!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RankLbl.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.RankLbl.Location = New System.Drawing.Point(15, 193)
        Me.RankLbl.Name = "RankLbl"
        Me.RankLbl.Size = New System.Drawing.Size(75, 14)
        Me.RankLbl.TabIndex = 22
        Me.RankLbl.Text = "Rank: Silver"
        Me.RankLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LevelProgressLbl
        '
        Me.LevelProgressLbl.BackColor = System.Drawing.Color.Transparent
        Me.LevelProgressLbl.Font = New System.Drawing.Font("Expressway Rg", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelProgressLbl.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LevelProgressLbl.Location = New System.Drawing.Point(190, 149)
        Me.LevelProgressLbl.Name = "LevelProgressLbl"
        Me.LevelProgressLbl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LevelProgressLbl.Size = New System.Drawing.Size(50, 14)
        Me.LevelProgressLbl.TabIndex = 21
        Me.LevelProgressLbl.Text = "0"
        Me.LevelProgressLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MaxRankProgressLbl
        '
        Me.MaxRankProgressLbl.BackColor = System.Drawing.Color.Transparent
        Me.MaxRankProgressLbl.Font = New System.Drawing.Font("Transformers Movie", 8.999999!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxRankProgressLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaxRankProgressLbl.Location = New System.Drawing.Point(164, 215)
        Me.MaxRankProgressLbl.Name = "MaxRankProgressLbl"
        Me.MaxRankProgressLbl.Size = New System.Drawing.Size(75, 16)
        Me.MaxRankProgressLbl.TabIndex = 24
        Me.MaxRankProgressLbl.Text = "120/120"
        Me.MaxRankProgressLbl.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RankProgressLbl
        '
        Me.RankProgressLbl.BackColor = System.Drawing.Color.Transparent
        Me.RankProgressLbl.Font = New System.Drawing.Font("Expressway Rg", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RankProgressLbl.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.RankProgressLbl.Location = New System.Drawing.Point(190, 193)
        Me.RankProgressLbl.Name = "RankProgressLbl"
        Me.RankProgressLbl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RankProgressLbl.Size = New System.Drawing.Size(50, 14)
        Me.RankProgressLbl.TabIndex = 21
        Me.RankProgressLbl.Text = "0"
        Me.RankProgressLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MaxItemMergeLbl
        '
        Me.MaxItemMergeLbl.AutoSize = True
        Me.MaxItemMergeLbl.BackColor = System.Drawing.Color.Transparent
        Me.MaxItemMergeLbl.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxItemMergeLbl.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.MaxItemMergeLbl.Location = New System.Drawing.Point(127, 22)
        Me.MaxItemMergeLbl.MinimumSize = New System.Drawing.Size(25, 14)
        Me.MaxItemMergeLbl.Name = "MaxItemMergeLbl"
        Me.MaxItemMergeLbl.Size = New System.Drawing.Size(25, 15)
        Me.MaxItemMergeLbl.TabIndex = 25
        Me.MaxItemMergeLbl.Text = "5x"
        '
        'RankPtsLbl
        '
        Me.RankPtsLbl.AutoSize = True
        Me.RankPtsLbl.BackColor = System.Drawing.Color.Transparent
        Me.RankPtsLbl.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RankPtsLbl.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.RankPtsLbl.Location = New System.Drawing.Point(127, 83)
        Me.RankPtsLbl.MinimumSize = New System.Drawing.Size(25, 14)
        Me.RankPtsLbl.Name = "RankPtsLbl"
        Me.RankPtsLbl.Size = New System.Drawing.Size(48, 15)
        Me.RankPtsLbl.TabIndex = 25
        Me.RankPtsLbl.Text = "0.20pts"
        '
        'SystemPtsLbl
        '
        Me.SystemPtsLbl.AutoSize = True
        Me.SystemPtsLbl.BackColor = System.Drawing.Color.Transparent
        Me.SystemPtsLbl.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemPtsLbl.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.SystemPtsLbl.Location = New System.Drawing.Point(127, 103)
        Me.SystemPtsLbl.MinimumSize = New System.Drawing.Size(25, 14)
        Me.SystemPtsLbl.Name = "SystemPtsLbl"
        Me.SystemPtsLbl.Size = New System.Drawing.Size(48, 15)
        Me.SystemPtsLbl.TabIndex = 26
        Me.SystemPtsLbl.Text = "0.20tps"
        '
        'ActiveSpeedBoostLvl
        '
        Me.ActiveSpeedBoostLvl.AutoSize = True
        Me.ActiveSpeedBoostLvl.BackColor = System.Drawing.Color.Transparent
        Me.ActiveSpeedBoostLvl.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveSpeedBoostLvl.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.ActiveSpeedBoostLvl.Location = New System.Drawing.Point(127, 42)
        Me.ActiveSpeedBoostLvl.MinimumSize = New System.Drawing.Size(25, 14)
        Me.ActiveSpeedBoostLvl.Name = "ActiveSpeedBoostLvl"
        Me.ActiveSpeedBoostLvl.Size = New System.Drawing.Size(86, 15)
        Me.ActiveSpeedBoostLvl.TabIndex = 26
        Me.ActiveSpeedBoostLvl.Text = "x2 SpeedBoost"
        '
        'ActivePtBoostLbl
        '
        Me.ActivePtBoostLbl.AutoSize = True
        Me.ActivePtBoostLbl.BackColor = System.Drawing.Color.Transparent
        Me.ActivePtBoostLbl.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivePtBoostLbl.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.ActivePtBoostLbl.Location = New System.Drawing.Point(128, 63)
        Me.ActivePtBoostLbl.MinimumSize = New System.Drawing.Size(25, 14)
        Me.ActivePtBoostLbl.Name = "ActivePtBoostLbl"
        Me.ActivePtBoostLbl.Size = New System.Drawing.Size(29, 15)
        Me.ActivePtBoostLbl.TabIndex = 27
        Me.ActivePtBoostLbl.Text = "1pt."
        '
        'TotalPtsLbl
        '
        Me.TotalPtsLbl.AutoSize = True
        Me.TotalPtsLbl.BackColor = System.Drawing.Color.Transparent
        Me.TotalPtsLbl.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPtsLbl.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TotalPtsLbl.Location = New System.Drawing.Point(127, 123)
        Me.TotalPtsLbl.MinimumSize = New System.Drawing.Size(25, 14)
        Me.TotalPtsLbl.Name = "TotalPtsLbl"
        Me.TotalPtsLbl.Size = New System.Drawing.Size(48, 15)
        Me.TotalPtsLbl.TabIndex = 28
        Me.TotalPtsLbl.Text = "0.20tps"
        '
        'XcloseBtn
        '
        Me.XcloseBtn.AutoSize = True
        Me.XcloseBtn.BackColor = System.Drawing.Color.Transparent
        Me.XcloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.XcloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XcloseBtn.ForeColor = System.Drawing.Color.Silver
        Me.XcloseBtn.Location = New System.Drawing.Point(225, 12)
        Me.XcloseBtn.Name = "XcloseBtn"
        Me.XcloseBtn.Size = New System.Drawing.Size(16, 15)
        Me.XcloseBtn.TabIndex = 29
        Me.XcloseBtn.Text = "X"
        Me.XcloseBtn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(13, 123)
        Me.Label2.MinimumSize = New System.Drawing.Size(25, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 15)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Total Points:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Location = New System.Drawing.Point(14, 63)
        Me.Label3.MinimumSize = New System.Drawing.Size(25, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 15)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Active Point Boost: "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label4.Location = New System.Drawing.Point(13, 43)
        Me.Label4.MinimumSize = New System.Drawing.Size(25, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(116, 15)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Active Speed Boost: "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Location = New System.Drawing.Point(13, 103)
        Me.Label5.MinimumSize = New System.Drawing.Size(25, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 15)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "System Points:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Location = New System.Drawing.Point(13, 83)
        Me.Label6.MinimumSize = New System.Drawing.Size(25, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 15)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Rank Points:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Location = New System.Drawing.Point(13, 23)
        Me.Label7.MinimumSize = New System.Drawing.Size(25, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 15)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "Max Item Merge: "
        '
        'MyProfile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(253, 245)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.XcloseBtn)
        Me.Controls.Add(Me.TotalPtsLbl)
        Me.Controls.Add(Me.ActivePtBoostLbl)
        Me.Controls.Add(Me.ActiveSpeedBoostLvl)
        Me.Controls.Add(Me.SystemPtsLbl)
        Me.Controls.Add(Me.RankPtsLbl)
        Me.Controls.Add(Me.MaxItemMergeLbl)
        Me.Controls.Add(Me.MaxRankProgressLbl)
        Me.Controls.Add(Me.LevelLbl)
        Me.Controls.Add(Me.RankLbl)
        Me.Controls.Add(Me.RankProgressLbl)
        Me.Controls.Add(Me.LevelProgressLbl)
        Me.Controls.Add(Me.MaxLvProgressLbl)
        Me.Controls.Add(Me.ProgressBar2ForeColor)
        Me.Controls.Add(Me.ProgressBar2BackColor)
        Me.Controls.Add(Me.ProgressBar1ForeColor)
        Me.Controls.Add(Me.ProgressBar1BackColor)
        Me.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "MyProfile"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "My Level and Rank Profile"
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MaxLvProgressLbl As System.Windows.Forms.Label
    Friend WithEvents ProgressBar2ForeColor As System.Windows.Forms.Panel
    Friend WithEvents ProgressBar2BackColor As System.Windows.Forms.Panel
    Friend WithEvents ProgressBar1ForeColor As System.Windows.Forms.Panel
    Friend WithEvents ProgressBar1BackColor As System.Windows.Forms.Panel
    Friend WithEvents LevelLbl As System.Windows.Forms.Label
    Friend WithEvents RankLbl As System.Windows.Forms.Label
    Friend WithEvents LevelProgressLbl As System.Windows.Forms.Label
    Friend WithEvents MaxRankProgressLbl As System.Windows.Forms.Label
    Friend WithEvents RankProgressLbl As System.Windows.Forms.Label
    Friend WithEvents MaxItemMergeLbl As System.Windows.Forms.Label
    Friend WithEvents RankPtsLbl As System.Windows.Forms.Label
    Friend WithEvents SystemPtsLbl As System.Windows.Forms.Label
    Friend WithEvents ActiveSpeedBoostLvl As System.Windows.Forms.Label
    Friend WithEvents ActivePtBoostLbl As System.Windows.Forms.Label
    Friend WithEvents TotalPtsLbl As System.Windows.Forms.Label
    Friend WithEvents XcloseBtn As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
