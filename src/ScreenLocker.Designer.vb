<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScreenLocker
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
        Me.ComputerNameLbl = New System.Windows.Forms.Label()
        Me.UnlockPan = New System.Windows.Forms.Panel()
        Me.UserNameLbl = New System.Windows.Forms.Label()
        Me.TimeLbl = New System.Windows.Forms.Label()
        Me.CompN = New System.Windows.Forms.Label()
        Me.CompNameTx = New System.Windows.Forms.Label()
        Me.UnlockPassTx = New System.Windows.Forms.TextBox()
        Me.UnlockBtn = New System.Windows.Forms.Button()
        Me.ClockTimer = New System.Windows.Forms.Timer(Me.components)
        Me.UnlockPan.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComputerNameLbl
        '
        Me.ComputerNameLbl.AutoSize = True
        Me.ComputerNameLbl.BackColor = System.Drawing.Color.Transparent
        Me.ComputerNameLbl.Font = New System.Drawing.Font("Calibri", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComputerNameLbl.ForeColor = System.Drawing.Color.Gray
        Me.ComputerNameLbl.Location = New System.Drawing.Point(20, 20)
        Me.ComputerNameLbl.Name = "ComputerNameLbl"
        Me.ComputerNameLbl.Size = New System.Drawing.Size(70, 59)
        Me.ComputerNameLbl.TabIndex = 0
        Me.ComputerNameLbl.Text = "PC"
        Me.ComputerNameLbl.Visible = False
        '
        'UnlockPan
        '
        Me.UnlockPan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnlockPan.BackColor = System.Drawing.Color.Transparent
        Me.UnlockPan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UnlockPan.Controls.Add(Me.UserNameLbl)
        Me.UnlockPan.Controls.Add(Me.TimeLbl)
        Me.UnlockPan.Controls.Add(Me.CompN)
        Me.UnlockPan.Controls.Add(Me.CompNameTx)
        Me.UnlockPan.Controls.Add(Me.UnlockPassTx)
        Me.UnlockPan.Controls.Add(Me.UnlockBtn)
        Me.UnlockPan.Location = New System.Drawing.Point(250, 130)
        Me.UnlockPan.Name = "UnlockPan"
        Me.UnlockPan.Size = New System.Drawing.Size(300, 190)
        Me.UnlockPan.TabIndex = 0
        '
        'UserNameLbl
        '
        Me.UserNameLbl.BackColor = System.Drawing.Color.Transparent
        Me.UserNameLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserNameLbl.ForeColor = System.Drawing.Color.Gray
        Me.UserNameLbl.Location = New System.Drawing.Point(0, 15)
        Me.UserNameLbl.Name = "UserNameLbl"
        Me.UserNameLbl.Size = New System.Drawing.Size(300, 30)
        Me.UserNameLbl.TabIndex = 0
        Me.UserNameLbl.Text = "User"
        Me.UserNameLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TimeLbl
        '
        Me.TimeLbl.BackColor = System.Drawing.Color.Transparent
        Me.TimeLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeLbl.ForeColor = System.Drawing.Color.Gray
        Me.TimeLbl.Location = New System.Drawing.Point(0, 45)
        Me.TimeLbl.Name = "TimeLbl"
        Me.TimeLbl.Size = New System.Drawing.Size(300, 25)
        Me.TimeLbl.TabIndex = 0
        Me.TimeLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CompN
        '
        Me.CompN.AutoSize = True
        Me.CompN.BackColor = System.Drawing.Color.Transparent
        Me.CompN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompN.ForeColor = System.Drawing.Color.Gray
        Me.CompN.Location = New System.Drawing.Point(55, 78)
        Me.CompN.Name = "CompN"
        Me.CompN.Size = New System.Drawing.Size(60, 15)
        Me.CompN.TabIndex = 0
        Me.CompN.Text = "PC Name:"
        '
        'CompNameTx
        '
        Me.CompNameTx.AutoSize = True
        Me.CompNameTx.BackColor = System.Drawing.Color.Transparent
        Me.CompNameTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompNameTx.ForeColor = System.Drawing.Color.Gray
        Me.CompNameTx.Location = New System.Drawing.Point(125, 78)
        Me.CompNameTx.Name = "CompNameTx"
        Me.CompNameTx.Size = New System.Drawing.Size(22, 15)
        Me.CompNameTx.TabIndex = 0
        Me.CompNameTx.Text = "PC"
        '
        'UnlockPassTx
        '
        Me.UnlockPassTx.BackColor = System.Drawing.Color.Black
        Me.UnlockPassTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UnlockPassTx.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnlockPassTx.ForeColor = System.Drawing.Color.Gray
        Me.UnlockPassTx.Location = New System.Drawing.Point(80, 104)
        Me.UnlockPassTx.Margin = New System.Windows.Forms.Padding(0)
        Me.UnlockPassTx.MaxLength = 32
        Me.UnlockPassTx.Name = "UnlockPassTx"
        Me.UnlockPassTx.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.UnlockPassTx.Size = New System.Drawing.Size(140, 19)
        Me.UnlockPassTx.TabIndex = 1
        Me.UnlockPassTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UnlockBtn
        '
        Me.UnlockBtn.BackColor = System.Drawing.Color.Transparent
        Me.UnlockBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UnlockBtn.FlatAppearance.BorderSize = 0
        Me.UnlockBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.UnlockBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.UnlockBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UnlockBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnlockBtn.ForeColor = System.Drawing.Color.Gray
        Me.UnlockBtn.Location = New System.Drawing.Point(107, 136)
        Me.UnlockBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.UnlockBtn.Name = "UnlockBtn"
        Me.UnlockBtn.Size = New System.Drawing.Size(85, 32)
        Me.UnlockBtn.TabIndex = 2
        Me.UnlockBtn.Text = "Unlock"
        Me.UnlockBtn.UseVisualStyleBackColor = False
        '
        'ClockTimer
        '
        Me.ClockTimer.Interval = 1000
        '
        'ScreenLocker
        '
        Me.AcceptButton = Me.UnlockBtn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.ControlBox = False
        Me.Controls.Add(Me.UnlockPan)
        Me.Controls.Add(Me.ComputerNameLbl)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ScreenLocker"
        Me.Opacity = 0.1R
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ScreenLocker"
        Me.TopMost = True
        Me.UnlockPan.ResumeLayout(False)
        Me.UnlockPan.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComputerNameLbl As System.Windows.Forms.Label
    Friend WithEvents UnlockPan As System.Windows.Forms.Panel
    Friend WithEvents UserNameLbl As System.Windows.Forms.Label
    Friend WithEvents TimeLbl As System.Windows.Forms.Label
    Friend WithEvents CompN As System.Windows.Forms.Label
    Friend WithEvents CompNameTx As System.Windows.Forms.Label
    Friend WithEvents UnlockPassTx As System.Windows.Forms.TextBox
    Friend WithEvents UnlockBtn As System.Windows.Forms.Button
    Friend WithEvents ClockTimer As System.Windows.Forms.Timer
End Class
