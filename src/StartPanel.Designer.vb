<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartPanel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartPanel))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.HideStartPanCMS = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.HideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartBtn = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GameTitleLbl = New System.Windows.Forms.Label()
        Me.LoginBtn = New System.Windows.Forms.Label()
        Me.ActiveAccLbl = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.HideStartPanCMS.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 50
        '
        'Timer2
        '
        '
        'HideStartPanCMS
        '
        Me.HideStartPanCMS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideToolStripMenuItem})
        Me.HideStartPanCMS.Name = "HideStartPanCMS"
        Me.HideStartPanCMS.Size = New System.Drawing.Size(100, 26)
        '
        'HideToolStripMenuItem
        '
        Me.HideToolStripMenuItem.Name = "HideToolStripMenuItem"
        Me.HideToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.HideToolStripMenuItem.Text = "Hide"
        '
        'StartBtn
        '
        Me.StartBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.StartBtn.BackColor = System.Drawing.Color.Transparent
        Me.StartBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StartBtn.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.StartBtn.FlatAppearance.BorderSize = 0
        Me.StartBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.StartBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.StartBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StartBtn.Font = New System.Drawing.Font("Arial", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StartBtn.Location = New System.Drawing.Point(158, 35)
        Me.StartBtn.Name = "StartBtn"
        Me.StartBtn.Size = New System.Drawing.Size(77, 41)
        Me.StartBtn.TabIndex = 4
        Me.StartBtn.TabStop = False
        Me.StartBtn.Text = "START"
        Me.StartBtn.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.GameTitleLbl)
        Me.Panel1.Location = New System.Drawing.Point(15, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(144, 47)
        Me.Panel1.TabIndex = 5
        '
        'GameTitleLbl
        '
        Me.GameTitleLbl.AutoSize = True
        Me.GameTitleLbl.BackColor = System.Drawing.Color.Transparent
        Me.GameTitleLbl.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameTitleLbl.ForeColor = System.Drawing.Color.Gray
        Me.GameTitleLbl.Location = New System.Drawing.Point(3, 12)
        Me.GameTitleLbl.Name = "GameTitleLbl"
        Me.GameTitleLbl.Size = New System.Drawing.Size(95, 23)
        Me.GameTitleLbl.TabIndex = 2
        Me.GameTitleLbl.Text = "Game Title"
        Me.GameTitleLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LoginBtn
        '
        Me.LoginBtn.BackColor = System.Drawing.Color.Transparent
        Me.LoginBtn.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginBtn.ForeColor = System.Drawing.Color.DarkGray
        Me.LoginBtn.Location = New System.Drawing.Point(164, 4)
        Me.LoginBtn.Name = "LoginBtn"
        Me.LoginBtn.Size = New System.Drawing.Size(70, 18)
        Me.LoginBtn.TabIndex = 3
        Me.LoginBtn.Text = "▼ "
        Me.LoginBtn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ActiveAccLbl
        '
        Me.ActiveAccLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ActiveAccLbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActiveAccLbl.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveAccLbl.ForeColor = System.Drawing.Color.Gray
        Me.ActiveAccLbl.Location = New System.Drawing.Point(25, 61)
        Me.ActiveAccLbl.Name = "ActiveAccLbl"
        Me.ActiveAccLbl.Size = New System.Drawing.Size(134, 19)
        Me.ActiveAccLbl.TabIndex = 1
        Me.ActiveAccLbl.Text = "Account Name"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.StartBtn)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.ActiveAccLbl)
        Me.Panel2.Controls.Add(Me.LoginBtn)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(250, 86)
        Me.Panel2.TabIndex = 7
        Me.Panel2.Visible = False
        '
        'StartPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(250, 86)
        Me.ContextMenuStrip = Me.HideStartPanCMS
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "StartPanel"
        Me.Opacity = 0R
        Me.ShowIcon = False
        Me.Text = "CalteLor"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer), CType(CType(1, Byte), Integer))
        Me.HideStartPanCMS.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ActiveAccLbl As System.Windows.Forms.Label
    Friend WithEvents GameTitleLbl As System.Windows.Forms.Label
    Friend WithEvents LoginBtn As System.Windows.Forms.Label
    Friend WithEvents StartBtn As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents HideStartPanCMS As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents HideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
