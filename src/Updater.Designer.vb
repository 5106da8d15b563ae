<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Updater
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
        Me.cbDeleteCompletedFiles = New System.Windows.Forms.CheckBox()
        Me.cbUseProgress = New System.Windows.Forms.CheckBox()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.lblFileProgressDetails = New System.Windows.Forms.Label()
        Me.lblTotalProgressDetails = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pBarFileProgress = New System.Windows.Forms.ProgressBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pBarTotalProgress = New System.Windows.Forms.ProgressBar()
        Me.lblFileSize = New System.Windows.Forms.Label()
        Me.lblTargetPath = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.txtFilesToDownload = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.downloadfileLbl = New System.Windows.Forms.Label()
        Me.ActivityLbl = New System.Windows.Forms.Label()
        Me.updateBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cbDeleteCompletedFiles
        '
        Me.cbDeleteCompletedFiles.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cbDeleteCompletedFiles.AutoSize = True
        Me.cbDeleteCompletedFiles.Checked = True
        Me.cbDeleteCompletedFiles.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbDeleteCompletedFiles.Location = New System.Drawing.Point(-187, 225)
        Me.cbDeleteCompletedFiles.Name = "cbDeleteCompletedFiles"
        Me.cbDeleteCompletedFiles.Size = New System.Drawing.Size(235, 17)
        Me.cbDeleteCompletedFiles.TabIndex = 95
        Me.cbDeleteCompletedFiles.Text = "Delete complete downloads when cancelled"
        Me.cbDeleteCompletedFiles.UseVisualStyleBackColor = True
        '
        'cbUseProgress
        '
        Me.cbUseProgress.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.cbUseProgress.AutoSize = True
        Me.cbUseProgress.Location = New System.Drawing.Point(-187, 202)
        Me.cbUseProgress.Name = "cbUseProgress"
        Me.cbUseProgress.Size = New System.Drawing.Size(154, 17)
        Me.cbUseProgress.TabIndex = 94
        Me.cbUseProgress.Text = "Calculate the total progress"
        Me.cbUseProgress.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnStart.Location = New System.Drawing.Point(9, 196)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(157, 37)
        Me.btnStart.TabIndex = 93
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        Me.btnStart.Visible = False
        '
        'lblFileProgressDetails
        '
        Me.lblFileProgressDetails.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblFileProgressDetails.AutoSize = True
        Me.lblFileProgressDetails.BackColor = System.Drawing.Color.Transparent
        Me.lblFileProgressDetails.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFileProgressDetails.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileProgressDetails.ForeColor = System.Drawing.Color.Gray
        Me.lblFileProgressDetails.Location = New System.Drawing.Point(27, 96)
        Me.lblFileProgressDetails.Name = "lblFileProgressDetails"
        Me.lblFileProgressDetails.Size = New System.Drawing.Size(106, 13)
        Me.lblFileProgressDetails.TabIndex = 92
        Me.lblFileProgressDetails.Text = "lblFileProgressDetails"
        '
        'lblTotalProgressDetails
        '
        Me.lblTotalProgressDetails.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblTotalProgressDetails.AutoSize = True
        Me.lblTotalProgressDetails.Location = New System.Drawing.Point(-188, 284)
        Me.lblTotalProgressDetails.Name = "lblTotalProgressDetails"
        Me.lblTotalProgressDetails.Size = New System.Drawing.Size(10, 13)
        Me.lblTotalProgressDetails.TabIndex = 91
        Me.lblTotalProgressDetails.Text = "-"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(205, 182)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 14)
        Me.Label6.TabIndex = 90
        Me.Label6.Text = "File progress"
        '
        'pBarFileProgress
        '
        Me.pBarFileProgress.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pBarFileProgress.BackColor = System.Drawing.Color.Black
        Me.pBarFileProgress.ForeColor = System.Drawing.Color.Gray
        Me.pBarFileProgress.Location = New System.Drawing.Point(34, 135)
        Me.pBarFileProgress.Margin = New System.Windows.Forms.Padding(0)
        Me.pBarFileProgress.Name = "pBarFileProgress"
        Me.pBarFileProgress.Size = New System.Drawing.Size(250, 5)
        Me.pBarFileProgress.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pBarFileProgress.TabIndex = 89
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(-188, 254)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 13)
        Me.Label5.TabIndex = 88
        Me.Label5.Text = "Total progress"
        '
        'pBarTotalProgress
        '
        Me.pBarTotalProgress.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pBarTotalProgress.Location = New System.Drawing.Point(-185, 270)
        Me.pBarTotalProgress.Margin = New System.Windows.Forms.Padding(0)
        Me.pBarTotalProgress.Name = "pBarTotalProgress"
        Me.pBarTotalProgress.Size = New System.Drawing.Size(695, 10)
        Me.pBarTotalProgress.TabIndex = 87
        '
        'lblFileSize
        '
        Me.lblFileSize.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblFileSize.AutoSize = True
        Me.lblFileSize.BackColor = System.Drawing.Color.Transparent
        Me.lblFileSize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFileSize.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileSize.ForeColor = System.Drawing.Color.Gray
        Me.lblFileSize.Location = New System.Drawing.Point(27, 60)
        Me.lblFileSize.Name = "lblFileSize"
        Me.lblFileSize.Size = New System.Drawing.Size(52, 13)
        Me.lblFileSize.TabIndex = 86
        Me.lblFileSize.Text = "lblFileSize"
        '
        'lblTargetPath
        '
        Me.lblTargetPath.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblTargetPath.AutoSize = True
        Me.lblTargetPath.BackColor = System.Drawing.Color.Transparent
        Me.lblTargetPath.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTargetPath.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTargetPath.ForeColor = System.Drawing.Color.Gray
        Me.lblTargetPath.Location = New System.Drawing.Point(44, 172)
        Me.lblTargetPath.Name = "lblTargetPath"
        Me.lblTargetPath.Size = New System.Drawing.Size(70, 13)
        Me.lblTargetPath.TabIndex = 85
        Me.lblTargetPath.Text = "lblTargetPath"
        '
        'lblStatus
        '
        Me.lblStatus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblStatus.AutoSize = True
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStatus.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Gray
        Me.lblStatus.Location = New System.Drawing.Point(27, 114)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(48, 13)
        Me.lblStatus.TabIndex = 84
        Me.lblStatus.Text = "lblStatus"
        '
        'txtFilesToDownload
        '
        Me.txtFilesToDownload.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFilesToDownload.Location = New System.Drawing.Point(-188, 256)
        Me.txtFilesToDownload.Multiline = False
        Me.txtFilesToDownload.Name = "txtFilesToDownload"
        Me.txtFilesToDownload.Size = New System.Drawing.Size(695, 39)
        Me.txtFilesToDownload.TabIndex = 83
        Me.txtFilesToDownload.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(152, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 15)
        Me.Label1.TabIndex = 97
        Me.Label1.Text = "X"
        '
        'downloadfileLbl
        '
        Me.downloadfileLbl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.downloadfileLbl.AutoSize = True
        Me.downloadfileLbl.BackColor = System.Drawing.Color.Transparent
        Me.downloadfileLbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.downloadfileLbl.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.downloadfileLbl.ForeColor = System.Drawing.Color.Gray
        Me.downloadfileLbl.Location = New System.Drawing.Point(27, 78)
        Me.downloadfileLbl.Name = "downloadfileLbl"
        Me.downloadfileLbl.Size = New System.Drawing.Size(82, 13)
        Me.downloadfileLbl.TabIndex = 86
        Me.downloadfileLbl.Text = "downloadfileLbl"
        '
        'ActivityLbl
        '
        Me.ActivityLbl.AutoSize = True
        Me.ActivityLbl.BackColor = System.Drawing.Color.Transparent
        Me.ActivityLbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActivityLbl.Font = New System.Drawing.Font("Arial Black", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivityLbl.ForeColor = System.Drawing.Color.Silver
        Me.ActivityLbl.Location = New System.Drawing.Point(97, 16)
        Me.ActivityLbl.Name = "ActivityLbl"
        Me.ActivityLbl.Size = New System.Drawing.Size(124, 17)
        Me.ActivityLbl.TabIndex = 97
        Me.ActivityLbl.Text = "LICENSE UPDATE"
        '
        'updateBtn
        '
        Me.updateBtn.BackColor = System.Drawing.Color.Transparent
        Me.updateBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.updateBtn.FlatAppearance.BorderSize = 0
        Me.updateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.updateBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.updateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.updateBtn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.updateBtn.ForeColor = System.Drawing.Color.Silver
        Me.updateBtn.Location = New System.Drawing.Point(112, 140)
        Me.updateBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.updateBtn.Name = "updateBtn"
        Me.updateBtn.Size = New System.Drawing.Size(94, 26)
        Me.updateBtn.TabIndex = 98
        Me.updateBtn.Text = "UPDATE"
        Me.updateBtn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.updateBtn.UseVisualStyleBackColor = False
        '
        'Updater
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(317, 169)
        Me.ControlBox = False
        Me.Controls.Add(Me.updateBtn)
        Me.Controls.Add(Me.ActivityLbl)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbDeleteCompletedFiles)
        Me.Controls.Add(Me.cbUseProgress)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.lblFileProgressDetails)
        Me.Controls.Add(Me.lblTotalProgressDetails)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.pBarFileProgress)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.pBarTotalProgress)
        Me.Controls.Add(Me.downloadfileLbl)
        Me.Controls.Add(Me.lblFileSize)
        Me.Controls.Add(Me.lblTargetPath)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.txtFilesToDownload)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Updater"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Updater"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbUseProgress As System.Windows.Forms.CheckBox
    Friend WithEvents lblTotalProgressDetails As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbDeleteCompletedFiles As System.Windows.Forms.CheckBox
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents lblFileProgressDetails As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pBarFileProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents pBarTotalProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents lblFileSize As System.Windows.Forms.Label
    Friend WithEvents lblTargetPath As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents txtFilesToDownload As System.Windows.Forms.RichTextBox
    Friend WithEvents downloadfileLbl As System.Windows.Forms.Label
    Friend WithEvents ActivityLbl As System.Windows.Forms.Label
    Friend WithEvents updateBtn As System.Windows.Forms.Button

End Class
