<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TopPlayers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TopPlayers))
        Me.AccountsList = New System.Windows.Forms.ListView()
        Me.IDNUMBER = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Username = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TopPlayerLbl = New System.Windows.Forms.Label()
        Me.TopPn = New System.Windows.Forms.Panel()
        Me.SelectedTopPlayerList = New System.Windows.Forms.ListBox()
        Me.TopPlayerCmb = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AnnouncementRtx = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EditAnnouncementLbl = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AccountsList
        '
        Me.AccountsList.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.AccountsList.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AccountsList.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AccountsList.BackgroundImageTiled = True
        Me.AccountsList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AccountsList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.IDNUMBER, Me.Username, Me.ColumnHeader1})
        Me.AccountsList.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountsList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AccountsList.FullRowSelect = True
        Me.AccountsList.GridLines = True
        Me.AccountsList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.AccountsList.HideSelection = False
        Me.AccountsList.Location = New System.Drawing.Point(17, 77)
        Me.AccountsList.MultiSelect = False
        Me.AccountsList.Name = "AccountsList"
        Me.AccountsList.Size = New System.Drawing.Size(265, 476)
        Me.AccountsList.TabIndex = 34
        Me.AccountsList.UseCompatibleStateImageBehavior = False
        Me.AccountsList.View = System.Windows.Forms.View.Details
        '
        'IDNUMBER
        '
        Me.IDNUMBER.Text = "No."
        Me.IDNUMBER.Width = 0
        '
        'Username
        '
        Me.Username.Text = "Account Username"
        Me.Username.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Username.Width = 170
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Score"
        Me.ColumnHeader1.Width = 77
        '
        'TopPlayerLbl
        '
        Me.TopPlayerLbl.AutoSize = True
        Me.TopPlayerLbl.Font = New System.Drawing.Font("Android y", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopPlayerLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TopPlayerLbl.Location = New System.Drawing.Point(18, 31)
        Me.TopPlayerLbl.Name = "TopPlayerLbl"
        Me.TopPlayerLbl.Size = New System.Drawing.Size(264, 36)
        Me.TopPlayerLbl.TabIndex = 35
        Me.TopPlayerLbl.Text = "Top Players"
        '
        'TopPn
        '
        Me.TopPn.BackgroundImage = My.Resources.Resources.TOP
        Me.TopPn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TopPn.Location = New System.Drawing.Point(314, 10)
        Me.TopPn.Name = "TopPn"
        Me.TopPn.Size = New System.Drawing.Size(161, 158)
        Me.TopPn.TabIndex = 36
        '
        'SelectedTopPlayerList
        '
        Me.SelectedTopPlayerList.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SelectedTopPlayerList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SelectedTopPlayerList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectedTopPlayerList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SelectedTopPlayerList.FormattingEnabled = True
        Me.SelectedTopPlayerList.ItemHeight = 16
        Me.SelectedTopPlayerList.Location = New System.Drawing.Point(6, 40)
        Me.SelectedTopPlayerList.Name = "SelectedTopPlayerList"
        Me.SelectedTopPlayerList.Size = New System.Drawing.Size(204, 160)
        Me.SelectedTopPlayerList.TabIndex = 0
        '
        'TopPlayerCmb
        '
        Me.TopPlayerCmb.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TopPlayerCmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TopPlayerCmb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TopPlayerCmb.Font = New System.Drawing.Font("Android y", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TopPlayerCmb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TopPlayerCmb.FormattingEnabled = True
        Me.TopPlayerCmb.Items.AddRange(New Object() {"5", "10"})
        Me.TopPlayerCmb.Location = New System.Drawing.Point(55, 11)
        Me.TopPlayerCmb.Name = "TopPlayerCmb"
        Me.TopPlayerCmb.Size = New System.Drawing.Size(50, 24)
        Me.TopPlayerCmb.TabIndex = 38
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Android y", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(4, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(204, 19)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Top           Players"
        '
        'AnnouncementRtx
        '
        Me.AnnouncementRtx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.AnnouncementRtx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AnnouncementRtx.Font = New System.Drawing.Font("Showcard Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnnouncementRtx.ForeColor = System.Drawing.Color.Gold
        Me.AnnouncementRtx.Location = New System.Drawing.Point(292, 189)
        Me.AnnouncementRtx.Name = "AnnouncementRtx"
        Me.AnnouncementRtx.ReadOnly = True
        Me.AnnouncementRtx.Size = New System.Drawing.Size(204, 144)
        Me.AnnouncementRtx.TabIndex = 40
        Me.AnnouncementRtx.Text = resources.GetString("AnnouncementRtx.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Bauhaus 93", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(334, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 18)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "ANNOUNCEMENT"
        '
        'EditAnnouncementLbl
        '
        Me.EditAnnouncementLbl.AutoSize = True
        Me.EditAnnouncementLbl.BackColor = System.Drawing.Color.Transparent
        Me.EditAnnouncementLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditAnnouncementLbl.ForeColor = System.Drawing.Color.Yellow
        Me.EditAnnouncementLbl.Location = New System.Drawing.Point(477, 166)
        Me.EditAnnouncementLbl.Name = "EditAnnouncementLbl"
        Me.EditAnnouncementLbl.Size = New System.Drawing.Size(25, 20)
        Me.EditAnnouncementLbl.TabIndex = 42
        Me.EditAnnouncementLbl.Text = "✍"
        Me.EditAnnouncementLbl.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TopPlayerCmb)
        Me.Panel1.Controls.Add(Me.SelectedTopPlayerList)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(286, 336)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(215, 216)
        Me.Panel1.TabIndex = 43
        '
        'TopPlayers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(507, 561)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.EditAnnouncementLbl)
        Me.Controls.Add(Me.AnnouncementRtx)
        Me.Controls.Add(Me.TopPn)
        Me.Controls.Add(Me.TopPlayerLbl)
        Me.Controls.Add(Me.AccountsList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(550, 600)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(523, 600)
        Me.Name = "TopPlayers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Top Players"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AccountsList As System.Windows.Forms.ListView
    Friend WithEvents IDNUMBER As System.Windows.Forms.ColumnHeader
    Friend WithEvents Username As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TopPlayerLbl As System.Windows.Forms.Label
    Friend WithEvents TopPn As System.Windows.Forms.Panel
    Friend WithEvents SelectedTopPlayerList As System.Windows.Forms.ListBox
    Friend WithEvents TopPlayerCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AnnouncementRtx As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EditAnnouncementLbl As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
