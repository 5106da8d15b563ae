<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NotifMsg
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
        Me.components = New System.ComponentModel.Container()
        Me.NotifTitleLbl = New System.Windows.Forms.Label()
        Me.MSGLbl = New System.Windows.Forms.Label()
        Me.OKBtn = New System.Windows.Forms.Button()
        Me.TimerLbl = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'NotifTitleLbl
        '
        Me.NotifTitleLbl.BackColor = System.Drawing.Color.Transparent
        Me.NotifTitleLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotifTitleLbl.ForeColor = System.Drawing.Color.Gray
        Me.NotifTitleLbl.Location = New System.Drawing.Point(12, 12)
        Me.NotifTitleLbl.Name = "NotifTitleLbl"
        Me.NotifTitleLbl.Size = New System.Drawing.Size(276, 22)
        Me.NotifTitleLbl.TabIndex = 0
        Me.NotifTitleLbl.Text = "Notification"
        Me.NotifTitleLbl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MSGLbl
        '
        Me.MSGLbl.BackColor = System.Drawing.Color.Black
        Me.MSGLbl.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSGLbl.ForeColor = System.Drawing.Color.AntiqueWhite
        Me.MSGLbl.Location = New System.Drawing.Point(20, 40)
        Me.MSGLbl.Name = "MSGLbl"
        Me.MSGLbl.Size = New System.Drawing.Size(260, 72)
        Me.MSGLbl.TabIndex = 0
        Me.MSGLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKBtn
        '
        Me.OKBtn.BackColor = System.Drawing.Color.Transparent
        Me.OKBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OKBtn.FlatAppearance.BorderSize = 0
        Me.OKBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.OKBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.OKBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OKBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKBtn.ForeColor = System.Drawing.Color.Gray
        Me.OKBtn.Location = New System.Drawing.Point(107, 118)
        Me.OKBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.OKBtn.Name = "OKBtn"
        Me.OKBtn.Size = New System.Drawing.Size(85, 32)
        Me.OKBtn.TabIndex = 1
        Me.OKBtn.Text = "OK"
        Me.OKBtn.UseVisualStyleBackColor = False
        '
        'TimerLbl
        '
        Me.TimerLbl.AutoSize = True
        Me.TimerLbl.BackColor = System.Drawing.Color.Transparent
        Me.TimerLbl.Location = New System.Drawing.Point(262, 140)
        Me.TimerLbl.Name = "TimerLbl"
        Me.TimerLbl.Size = New System.Drawing.Size(25, 13)
        Me.TimerLbl.TabIndex = 0
        Me.TimerLbl.Text = "100"
        Me.TimerLbl.Visible = False
        '
        'NotifMsg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(300, 160)
        Me.ControlBox = False
        Me.Controls.Add(Me.TimerLbl)
        Me.Controls.Add(Me.OKBtn)
        Me.Controls.Add(Me.MSGLbl)
        Me.Controls.Add(Me.NotifTitleLbl)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NotifMsg"
        Me.Opacity = 0
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NotifMsg"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NotifTitleLbl As System.Windows.Forms.Label
    Friend WithEvents MSGLbl As System.Windows.Forms.Label
    Friend WithEvents OKBtn As System.Windows.Forms.Button
    Friend WithEvents TimerLbl As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
