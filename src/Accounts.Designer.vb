<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Accounts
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
        Me.AccountsList = New System.Windows.Forms.ListView()
        Me.IDNUMBER = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.Username = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.Online = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.AccountLevel = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.Restriction = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.UpdateBtn = New System.Windows.Forms.Button()
        Me.DeleteBtn = New System.Windows.Forms.Button()
        Me.EditChk = New System.Windows.Forms.CheckBox()
        Me.UsernameLbl = New System.Windows.Forms.Label()
        Me.UsernameTx = New System.Windows.Forms.TextBox()
        Me.AccLevCbx = New System.Windows.Forms.ComboBox()
        Me.PasswordChk = New System.Windows.Forms.CheckBox()
        Me.ChangePassTx = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RestrictedCbx = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.IDNUMBERTx = New System.Windows.Forms.TextBox()
        Me.SearchBoxTx = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.OnlineClientsChk = New System.Windows.Forms.CheckBox()
        Me.NumberOfAccsLbl = New System.Windows.Forms.Label()
        Me.OnlinePlayersCmb = New System.Windows.Forms.ComboBox()
        Me.AskPasswordPnl = New System.Windows.Forms.Panel()
        Me.AskPasswordXBtn = New System.Windows.Forms.Label()
        Me.AskCancelBtn = New System.Windows.Forms.Button()
        Me.AskingPassBtn = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AskingPassTx = New System.Windows.Forms.TextBox()
        Me.MainPnl = New System.Windows.Forms.Panel()
        Me.LogoutAllbtn = New System.Windows.Forms.Button()
        Me.KickAllStuckBtn = New System.Windows.Forms.Button()
        Me.KickPlayerBtn = New System.Windows.Forms.Button()
        Me.MainPointSystemPn = New System.Windows.Forms.Panel()
        Me.SearchRFIDBtn = New System.Windows.Forms.Button()
        Me.ScanRFID = New System.Windows.Forms.Button()
        Me.ShowBagsChk = New System.Windows.Forms.CheckBox()
        Me.PointSystemAllowrdRdb = New System.Windows.Forms.RadioButton()
        Me.PointSystemTopRdb = New System.Windows.Forms.RadioButton()
        Me.PointSystemRankRdb = New System.Windows.Forms.RadioButton()
        Me.PointSystemLvlRdb = New System.Windows.Forms.RadioButton()
        Me.PointSystemPointsRdb = New System.Windows.Forms.RadioButton()
        Me.PointSystemNameRdb = New System.Windows.Forms.RadioButton()
        Me.SysRankTx = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SysLevelTx = New System.Windows.Forms.TextBox()
        Me.SysPointsTx = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PointSystemSearchTx = New System.Windows.Forms.TextBox()
        Me.SysIDNUMBERTx = New System.Windows.Forms.TextBox()
        Me.SysAllowedCmb = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SysUsernameTx = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PointEditBtn = New System.Windows.Forms.Button()
        Me.SystemPointLV = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ScanSearchRFIDPan = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.SearchRFIDTx = New System.Windows.Forms.TextBox()
        Me.MainAccountBtn = New System.Windows.Forms.Button()
        Me.PointSystemBtn = New System.Windows.Forms.Button()
        Me.EditPlayerPointSystemPn = New System.Windows.Forms.Panel()
        Me.USERIDLbl = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.AccumilateNoRdb = New System.Windows.Forms.RadioButton()
        Me.AccumilateYesRdb = New System.Windows.Forms.RadioButton()
        Me.AskSystemPointsTx = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.UpdateSystemPointsBtn = New System.Windows.Forms.Button()
        Me.PlayerNamePointsLbl = New System.Windows.Forms.Label()
        Me.KickTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ScanRFIDPan = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CloseScanPanelLbl = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ScanCardTx = New System.Windows.Forms.TextBox()
        Me.AskPasswordPnl.SuspendLayout
        Me.MainPnl.SuspendLayout
        Me.MainPointSystemPn.SuspendLayout
        Me.ScanSearchRFIDPan.SuspendLayout
        Me.EditPlayerPointSystemPn.SuspendLayout
        Me.ScanRFIDPan.SuspendLayout
        Me.SuspendLayout
        '
        'AccountsList
        '
        Me.AccountsList.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.AccountsList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.AccountsList.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.AccountsList.BackgroundImageTiled = true
        Me.AccountsList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AccountsList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.IDNUMBER, Me.Username, Me.Online, Me.AccountLevel, Me.Restriction})
        Me.AccountsList.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.AccountsList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.AccountsList.FullRowSelect = true
        Me.AccountsList.GridLines = true
        Me.AccountsList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.AccountsList.HideSelection = false
        Me.AccountsList.Location = New System.Drawing.Point(10, 130)
        Me.AccountsList.MultiSelect = false
        Me.AccountsList.Name = "AccountsList"
        Me.AccountsList.Size = New System.Drawing.Size(402, 446)
        Me.AccountsList.TabIndex = 32
        Me.AccountsList.UseCompatibleStateImageBehavior = false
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
        Me.Username.Width = 155
        '
        'Online
        '
        Me.Online.Text = "Online"
        Me.Online.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Online.Width = 49
        '
        'AccountLevel
        '
        Me.AccountLevel.Text = "Account Level"
        Me.AccountLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.AccountLevel.Width = 103
        '
        'Restriction
        '
        Me.Restriction.Text = "Banned"
        Me.Restriction.Width = 59
        '
        'UpdateBtn
        '
        Me.UpdateBtn.BackColor = System.Drawing.Color.Navy
        Me.UpdateBtn.Enabled = false
        Me.UpdateBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.UpdateBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.UpdateBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.UpdateBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.UpdateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdateBtn.Location = New System.Drawing.Point(304, 104)
        Me.UpdateBtn.Name = "UpdateBtn"
        Me.UpdateBtn.Size = New System.Drawing.Size(53, 23)
        Me.UpdateBtn.TabIndex = 33
        Me.UpdateBtn.Text = "Update"
        Me.UpdateBtn.UseVisualStyleBackColor = false
        '
        'DeleteBtn
        '
        Me.DeleteBtn.BackColor = System.Drawing.Color.Navy
        Me.DeleteBtn.Enabled = false
        Me.DeleteBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.DeleteBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.DeleteBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.DeleteBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.DeleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteBtn.Location = New System.Drawing.Point(360, 104)
        Me.DeleteBtn.Name = "DeleteBtn"
        Me.DeleteBtn.Size = New System.Drawing.Size(53, 23)
        Me.DeleteBtn.TabIndex = 34
        Me.DeleteBtn.Text = "Delete"
        Me.DeleteBtn.UseVisualStyleBackColor = false
        '
        'EditChk
        '
        Me.EditChk.AutoSize = true
        Me.EditChk.Enabled = false
        Me.EditChk.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.EditChk.FlatAppearance.BorderSize = 0
        Me.EditChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.EditChk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.EditChk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.EditChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EditChk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.EditChk.Location = New System.Drawing.Point(371, 80)
        Me.EditChk.Name = "EditChk"
        Me.EditChk.Size = New System.Drawing.Size(41, 17)
        Me.EditChk.TabIndex = 35
        Me.EditChk.Text = "Edit"
        Me.EditChk.UseVisualStyleBackColor = true
        '
        'UsernameLbl
        '
        Me.UsernameLbl.AutoSize = true
        Me.UsernameLbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UsernameLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.UsernameLbl.Location = New System.Drawing.Point(48, 81)
        Me.UsernameLbl.Name = "UsernameLbl"
        Me.UsernameLbl.Size = New System.Drawing.Size(79, 13)
        Me.UsernameLbl.TabIndex = 36
        Me.UsernameLbl.Text = "Account Level:"
        '
        'UsernameTx
        '
        Me.UsernameTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.UsernameTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UsernameTx.Enabled = false
        Me.UsernameTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.UsernameTx.Location = New System.Drawing.Point(132, 31)
        Me.UsernameTx.Name = "UsernameTx"
        Me.UsernameTx.Size = New System.Drawing.Size(280, 20)
        Me.UsernameTx.TabIndex = 37
        '
        'AccLevCbx
        '
        Me.AccLevCbx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.AccLevCbx.Enabled = false
        Me.AccLevCbx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AccLevCbx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.AccLevCbx.FormattingEnabled = true
        Me.AccLevCbx.Items.AddRange(New Object() {"Member", "VIP", "Staff", "Administrator"})
        Me.AccLevCbx.Location = New System.Drawing.Point(132, 77)
        Me.AccLevCbx.Name = "AccLevCbx"
        Me.AccLevCbx.Size = New System.Drawing.Size(83, 21)
        Me.AccLevCbx.TabIndex = 38
        Me.AccLevCbx.Text = "Member"
        '
        'PasswordChk
        '
        Me.PasswordChk.AutoSize = true
        Me.PasswordChk.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.PasswordChk.Enabled = false
        Me.PasswordChk.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.PasswordChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.PasswordChk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.PasswordChk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.PasswordChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PasswordChk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.PasswordChk.Location = New System.Drawing.Point(25, 56)
        Me.PasswordChk.Name = "PasswordChk"
        Me.PasswordChk.Size = New System.Drawing.Size(102, 17)
        Me.PasswordChk.TabIndex = 39
        Me.PasswordChk.Text = "Show Password:"
        Me.PasswordChk.UseVisualStyleBackColor = false
        '
        'ChangePassTx
        '
        Me.ChangePassTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.ChangePassTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChangePassTx.Enabled = false
        Me.ChangePassTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ChangePassTx.Location = New System.Drawing.Point(132, 55)
        Me.ChangePassTx.Name = "ChangePassTx"
        Me.ChangePassTx.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.ChangePassTx.Size = New System.Drawing.Size(280, 20)
        Me.ChangePassTx.TabIndex = 37
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Label1.Location = New System.Drawing.Point(25, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 13)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "Account Username:"
        '
        'RestrictedCbx
        '
        Me.RestrictedCbx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.RestrictedCbx.Enabled = false
        Me.RestrictedCbx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RestrictedCbx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.RestrictedCbx.FormattingEnabled = true
        Me.RestrictedCbx.Items.AddRange(New Object() {"No", "Yes"})
        Me.RestrictedCbx.Location = New System.Drawing.Point(283, 77)
        Me.RestrictedCbx.Name = "RestrictedCbx"
        Me.RestrictedCbx.Size = New System.Drawing.Size(55, 21)
        Me.RestrictedCbx.TabIndex = 42
        Me.RestrictedCbx.Text = "No"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.BackColor = System.Drawing.Color.Gray
        Me.Label2.Enabled = false
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Label2.Location = New System.Drawing.Point(224, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Restricted:"
        '
        'IDNUMBERTx
        '
        Me.IDNUMBERTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.IDNUMBERTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IDNUMBERTx.Enabled = false
        Me.IDNUMBERTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.IDNUMBERTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.IDNUMBERTx.Location = New System.Drawing.Point(5, 5)
        Me.IDNUMBERTx.Name = "IDNUMBERTx"
        Me.IDNUMBERTx.ReadOnly = true
        Me.IDNUMBERTx.Size = New System.Drawing.Size(63, 22)
        Me.IDNUMBERTx.TabIndex = 59
        Me.IDNUMBERTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IDNUMBERTx.Visible = false
        '
        'SearchBoxTx
        '
        Me.SearchBoxTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SearchBoxTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchBoxTx.Font = New System.Drawing.Font("Calibri Light", 9!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.SearchBoxTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.SearchBoxTx.Location = New System.Drawing.Point(132, 5)
        Me.SearchBoxTx.Name = "SearchBoxTx"
        Me.SearchBoxTx.Size = New System.Drawing.Size(201, 22)
        Me.SearchBoxTx.TabIndex = 0
        Me.SearchBoxTx.TabStop = false
        Me.SearchBoxTx.Text = "search accounts here..."
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Calibri Light", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Label3.Location = New System.Drawing.Point(90, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Search:"
        '
        'OnlineClientsChk
        '
        Me.OnlineClientsChk.AutoSize = true
        Me.OnlineClientsChk.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.OnlineClientsChk.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.OnlineClientsChk.FlatAppearance.BorderSize = 0
        Me.OnlineClientsChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.Navy
        Me.OnlineClientsChk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.OnlineClientsChk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.OnlineClientsChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OnlineClientsChk.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.OnlineClientsChk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.OnlineClientsChk.Location = New System.Drawing.Point(336, 6)
        Me.OnlineClientsChk.Name = "OnlineClientsChk"
        Me.OnlineClientsChk.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.OnlineClientsChk.Size = New System.Drawing.Size(74, 19)
        Me.OnlineClientsChk.TabIndex = 60
        Me.OnlineClientsChk.Text = "whos' online"
        Me.OnlineClientsChk.UseVisualStyleBackColor = false
        '
        'NumberOfAccsLbl
        '
        Me.NumberOfAccsLbl.AutoSize = true
        Me.NumberOfAccsLbl.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NumberOfAccsLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.NumberOfAccsLbl.Location = New System.Drawing.Point(12, 109)
        Me.NumberOfAccsLbl.Name = "NumberOfAccsLbl"
        Me.NumberOfAccsLbl.Size = New System.Drawing.Size(34, 13)
        Me.NumberOfAccsLbl.TabIndex = 61
        Me.NumberOfAccsLbl.Text = "Total:"
        '
        'OnlinePlayersCmb
        '
        Me.OnlinePlayersCmb.FormattingEnabled = true
        Me.OnlinePlayersCmb.Location = New System.Drawing.Point(1024, 0)
        Me.OnlinePlayersCmb.Name = "OnlinePlayersCmb"
        Me.OnlinePlayersCmb.Size = New System.Drawing.Size(121, 21)
        Me.OnlinePlayersCmb.TabIndex = 64
        Me.OnlinePlayersCmb.Visible = false
        '
        'AskPasswordPnl
        '
        Me.AskPasswordPnl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AskPasswordPnl.Controls.Add(Me.AskPasswordXBtn)
        Me.AskPasswordPnl.Controls.Add(Me.AskCancelBtn)
        Me.AskPasswordPnl.Controls.Add(Me.AskingPassBtn)
        Me.AskPasswordPnl.Controls.Add(Me.Label4)
        Me.AskPasswordPnl.Controls.Add(Me.AskingPassTx)
        Me.AskPasswordPnl.Location = New System.Drawing.Point(1024, 0)
        Me.AskPasswordPnl.Name = "AskPasswordPnl"
        Me.AskPasswordPnl.Size = New System.Drawing.Size(211, 110)
        Me.AskPasswordPnl.TabIndex = 65
        Me.AskPasswordPnl.Visible = false
        '
        'AskPasswordXBtn
        '
        Me.AskPasswordXBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.AskPasswordXBtn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AskPasswordXBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AskPasswordXBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AskPasswordXBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.AskPasswordXBtn.Location = New System.Drawing.Point(191, 1)
        Me.AskPasswordXBtn.Name = "AskPasswordXBtn"
        Me.AskPasswordXBtn.Size = New System.Drawing.Size(17, 18)
        Me.AskPasswordXBtn.TabIndex = 36
        Me.AskPasswordXBtn.Text = "X"
        Me.AskPasswordXBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AskCancelBtn
        '
        Me.AskCancelBtn.BackColor = System.Drawing.Color.Navy
        Me.AskCancelBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.AskCancelBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.AskCancelBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.AskCancelBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.AskCancelBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AskCancelBtn.Location = New System.Drawing.Point(151, 80)
        Me.AskCancelBtn.Name = "AskCancelBtn"
        Me.AskCancelBtn.Size = New System.Drawing.Size(50, 23)
        Me.AskCancelBtn.TabIndex = 35
        Me.AskCancelBtn.Text = "Cancel"
        Me.AskCancelBtn.UseVisualStyleBackColor = false
        '
        'AskingPassBtn
        '
        Me.AskingPassBtn.BackColor = System.Drawing.Color.Navy
        Me.AskingPassBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.AskingPassBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.AskingPassBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.AskingPassBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.AskingPassBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AskingPassBtn.Location = New System.Drawing.Point(95, 80)
        Me.AskingPassBtn.Name = "AskingPassBtn"
        Me.AskingPassBtn.Size = New System.Drawing.Size(50, 23)
        Me.AskingPassBtn.TabIndex = 34
        Me.AskingPassBtn.Text = "OK"
        Me.AskingPassBtn.UseVisualStyleBackColor = false
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Font = New System.Drawing.Font("Corbel", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 19)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Please Input your Password"
        '
        'AskingPassTx
        '
        Me.AskingPassTx.Location = New System.Drawing.Point(7, 54)
        Me.AskingPassTx.Name = "AskingPassTx"
        Me.AskingPassTx.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.AskingPassTx.Size = New System.Drawing.Size(196, 20)
        Me.AskingPassTx.TabIndex = 0
        '
        'MainPnl
        '
        Me.MainPnl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.MainPnl.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.MainPnl.Controls.Add(Me.LogoutAllbtn)
        Me.MainPnl.Controls.Add(Me.KickAllStuckBtn)
        Me.MainPnl.Controls.Add(Me.KickPlayerBtn)
        Me.MainPnl.Controls.Add(Me.NumberOfAccsLbl)
        Me.MainPnl.Controls.Add(Me.OnlineClientsChk)
        Me.MainPnl.Controls.Add(Me.SearchBoxTx)
        Me.MainPnl.Controls.Add(Me.IDNUMBERTx)
        Me.MainPnl.Controls.Add(Me.RestrictedCbx)
        Me.MainPnl.Controls.Add(Me.EditChk)
        Me.MainPnl.Controls.Add(Me.Label2)
        Me.MainPnl.Controls.Add(Me.Label3)
        Me.MainPnl.Controls.Add(Me.Label1)
        Me.MainPnl.Controls.Add(Me.AccLevCbx)
        Me.MainPnl.Controls.Add(Me.ChangePassTx)
        Me.MainPnl.Controls.Add(Me.UsernameTx)
        Me.MainPnl.Controls.Add(Me.UsernameLbl)
        Me.MainPnl.Controls.Add(Me.DeleteBtn)
        Me.MainPnl.Controls.Add(Me.UpdateBtn)
        Me.MainPnl.Controls.Add(Me.AccountsList)
        Me.MainPnl.Controls.Add(Me.PasswordChk)
        Me.MainPnl.Location = New System.Drawing.Point(0, 23)
        Me.MainPnl.Name = "MainPnl"
        Me.MainPnl.Size = New System.Drawing.Size(437, 626)
        Me.MainPnl.TabIndex = 66
        '
        'LogoutAllbtn
        '
        Me.LogoutAllbtn.BackColor = System.Drawing.Color.Navy
        Me.LogoutAllbtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.LogoutAllbtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.LogoutAllbtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.LogoutAllbtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.LogoutAllbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LogoutAllbtn.Location = New System.Drawing.Point(237, 104)
        Me.LogoutAllbtn.Name = "LogoutAllbtn"
        Me.LogoutAllbtn.Size = New System.Drawing.Size(64, 23)
        Me.LogoutAllbtn.TabIndex = 64
        Me.LogoutAllbtn.Text = "Logout All"
        Me.LogoutAllbtn.UseVisualStyleBackColor = false
        '
        'KickAllStuckBtn
        '
        Me.KickAllStuckBtn.BackColor = System.Drawing.Color.Navy
        Me.KickAllStuckBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.KickAllStuckBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.KickAllStuckBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.KickAllStuckBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.KickAllStuckBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KickAllStuckBtn.Location = New System.Drawing.Point(142, 104)
        Me.KickAllStuckBtn.Name = "KickAllStuckBtn"
        Me.KickAllStuckBtn.Size = New System.Drawing.Size(91, 23)
        Me.KickAllStuckBtn.TabIndex = 63
        Me.KickAllStuckBtn.Text = "Kick All Stuck"
        Me.KickAllStuckBtn.UseVisualStyleBackColor = false
        '
        'KickPlayerBtn
        '
        Me.KickPlayerBtn.BackColor = System.Drawing.Color.Navy
        Me.KickPlayerBtn.Enabled = false
        Me.KickPlayerBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.KickPlayerBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.KickPlayerBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.KickPlayerBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.KickPlayerBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KickPlayerBtn.Location = New System.Drawing.Point(90, 104)
        Me.KickPlayerBtn.Name = "KickPlayerBtn"
        Me.KickPlayerBtn.Size = New System.Drawing.Size(49, 23)
        Me.KickPlayerBtn.TabIndex = 62
        Me.KickPlayerBtn.Text = "Kick"
        Me.KickPlayerBtn.UseVisualStyleBackColor = false
        '
        'MainPointSystemPn
        '
        Me.MainPointSystemPn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.MainPointSystemPn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.MainPointSystemPn.Controls.Add(Me.SearchRFIDBtn)
        Me.MainPointSystemPn.Controls.Add(Me.ScanRFID)
        Me.MainPointSystemPn.Controls.Add(Me.ShowBagsChk)
        Me.MainPointSystemPn.Controls.Add(Me.PointSystemAllowrdRdb)
        Me.MainPointSystemPn.Controls.Add(Me.PointSystemTopRdb)
        Me.MainPointSystemPn.Controls.Add(Me.PointSystemRankRdb)
        Me.MainPointSystemPn.Controls.Add(Me.PointSystemLvlRdb)
        Me.MainPointSystemPn.Controls.Add(Me.PointSystemPointsRdb)
        Me.MainPointSystemPn.Controls.Add(Me.PointSystemNameRdb)
        Me.MainPointSystemPn.Controls.Add(Me.SysRankTx)
        Me.MainPointSystemPn.Controls.Add(Me.Label11)
        Me.MainPointSystemPn.Controls.Add(Me.SysLevelTx)
        Me.MainPointSystemPn.Controls.Add(Me.SysPointsTx)
        Me.MainPointSystemPn.Controls.Add(Me.Label10)
        Me.MainPointSystemPn.Controls.Add(Me.Panel1)
        Me.MainPointSystemPn.Controls.Add(Me.PointSystemSearchTx)
        Me.MainPointSystemPn.Controls.Add(Me.SysIDNUMBERTx)
        Me.MainPointSystemPn.Controls.Add(Me.SysAllowedCmb)
        Me.MainPointSystemPn.Controls.Add(Me.Label6)
        Me.MainPointSystemPn.Controls.Add(Me.Label7)
        Me.MainPointSystemPn.Controls.Add(Me.Label8)
        Me.MainPointSystemPn.Controls.Add(Me.SysUsernameTx)
        Me.MainPointSystemPn.Controls.Add(Me.Label9)
        Me.MainPointSystemPn.Controls.Add(Me.PointEditBtn)
        Me.MainPointSystemPn.Controls.Add(Me.SystemPointLV)
        Me.MainPointSystemPn.Location = New System.Drawing.Point(0, 23)
        Me.MainPointSystemPn.Name = "MainPointSystemPn"
        Me.MainPointSystemPn.Size = New System.Drawing.Size(634, 629)
        Me.MainPointSystemPn.TabIndex = 67
        Me.MainPointSystemPn.Visible = false
        '
        'SearchRFIDBtn
        '
        Me.SearchRFIDBtn.BackColor = System.Drawing.Color.Navy
        Me.SearchRFIDBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.SearchRFIDBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SearchRFIDBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SearchRFIDBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.SearchRFIDBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchRFIDBtn.Location = New System.Drawing.Point(402, 8)
        Me.SearchRFIDBtn.Name = "SearchRFIDBtn"
        Me.SearchRFIDBtn.Size = New System.Drawing.Size(67, 46)
        Me.SearchRFIDBtn.TabIndex = 79
        Me.SearchRFIDBtn.Text = "Search RFID Card"
        Me.SearchRFIDBtn.UseVisualStyleBackColor = false
        '
        'ScanRFID
        '
        Me.ScanRFID.BackColor = System.Drawing.Color.Navy
        Me.ScanRFID.Enabled = false
        Me.ScanRFID.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.ScanRFID.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.ScanRFID.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.ScanRFID.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.ScanRFID.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScanRFID.Location = New System.Drawing.Point(402, 58)
        Me.ScanRFID.Name = "ScanRFID"
        Me.ScanRFID.Size = New System.Drawing.Size(67, 46)
        Me.ScanRFID.TabIndex = 77
        Me.ScanRFID.Text = "Scan RFCard"
        Me.ScanRFID.UseVisualStyleBackColor = false
        '
        'ShowBagsChk
        '
        Me.ShowBagsChk.AutoSize = true
        Me.ShowBagsChk.Enabled = false
        Me.ShowBagsChk.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.ShowBagsChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.ShowBagsChk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.ShowBagsChk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.ShowBagsChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowBagsChk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.ShowBagsChk.Location = New System.Drawing.Point(221, 81)
        Me.ShowBagsChk.Name = "ShowBagsChk"
        Me.ShowBagsChk.Size = New System.Drawing.Size(72, 17)
        Me.ShowBagsChk.TabIndex = 76
        Me.ShowBagsChk.Text = "Show Bag"
        Me.ShowBagsChk.UseVisualStyleBackColor = true
        '
        'PointSystemAllowrdRdb
        '
        Me.PointSystemAllowrdRdb.AutoSize = true
        Me.PointSystemAllowrdRdb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.PointSystemAllowrdRdb.Location = New System.Drawing.Point(288, 108)
        Me.PointSystemAllowrdRdb.Name = "PointSystemAllowrdRdb"
        Me.PointSystemAllowrdRdb.Size = New System.Drawing.Size(62, 17)
        Me.PointSystemAllowrdRdb.TabIndex = 73
        Me.PointSystemAllowrdRdb.Text = "Allowed"
        Me.PointSystemAllowrdRdb.UseVisualStyleBackColor = true
        '
        'PointSystemTopRdb
        '
        Me.PointSystemTopRdb.AutoSize = true
        Me.PointSystemTopRdb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.PointSystemTopRdb.Location = New System.Drawing.Point(239, 108)
        Me.PointSystemTopRdb.Name = "PointSystemTopRdb"
        Me.PointSystemTopRdb.Size = New System.Drawing.Size(44, 17)
        Me.PointSystemTopRdb.TabIndex = 72
        Me.PointSystemTopRdb.Text = "Top"
        Me.PointSystemTopRdb.UseVisualStyleBackColor = true
        '
        'PointSystemRankRdb
        '
        Me.PointSystemRankRdb.AutoSize = true
        Me.PointSystemRankRdb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.PointSystemRankRdb.Location = New System.Drawing.Point(183, 108)
        Me.PointSystemRankRdb.Name = "PointSystemRankRdb"
        Me.PointSystemRankRdb.Size = New System.Drawing.Size(51, 17)
        Me.PointSystemRankRdb.TabIndex = 71
        Me.PointSystemRankRdb.Text = "Rank"
        Me.PointSystemRankRdb.UseVisualStyleBackColor = true
        '
        'PointSystemLvlRdb
        '
        Me.PointSystemLvlRdb.AutoSize = true
        Me.PointSystemLvlRdb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.PointSystemLvlRdb.Location = New System.Drawing.Point(127, 108)
        Me.PointSystemLvlRdb.Name = "PointSystemLvlRdb"
        Me.PointSystemLvlRdb.Size = New System.Drawing.Size(51, 17)
        Me.PointSystemLvlRdb.TabIndex = 70
        Me.PointSystemLvlRdb.Text = "Level"
        Me.PointSystemLvlRdb.UseVisualStyleBackColor = true
        '
        'PointSystemPointsRdb
        '
        Me.PointSystemPointsRdb.AutoSize = true
        Me.PointSystemPointsRdb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.PointSystemPointsRdb.Location = New System.Drawing.Point(68, 108)
        Me.PointSystemPointsRdb.Name = "PointSystemPointsRdb"
        Me.PointSystemPointsRdb.Size = New System.Drawing.Size(54, 17)
        Me.PointSystemPointsRdb.TabIndex = 69
        Me.PointSystemPointsRdb.Text = "Points"
        Me.PointSystemPointsRdb.UseVisualStyleBackColor = true
        '
        'PointSystemNameRdb
        '
        Me.PointSystemNameRdb.AutoSize = true
        Me.PointSystemNameRdb.Checked = true
        Me.PointSystemNameRdb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(128,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.PointSystemNameRdb.Location = New System.Drawing.Point(10, 108)
        Me.PointSystemNameRdb.Name = "PointSystemNameRdb"
        Me.PointSystemNameRdb.Size = New System.Drawing.Size(53, 17)
        Me.PointSystemNameRdb.TabIndex = 68
        Me.PointSystemNameRdb.TabStop = true
        Me.PointSystemNameRdb.Text = "Name"
        Me.PointSystemNameRdb.UseVisualStyleBackColor = true
        '
        'SysRankTx
        '
        Me.SysRankTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SysRankTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SysRankTx.Enabled = false
        Me.SysRankTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.SysRankTx.Location = New System.Drawing.Point(49, 56)
        Me.SysRankTx.Name = "SysRankTx"
        Me.SysRankTx.ReadOnly = true
        Me.SysRankTx.Size = New System.Drawing.Size(201, 20)
        Me.SysRankTx.TabIndex = 67
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Label11.Location = New System.Drawing.Point(10, 60)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 13)
        Me.Label11.TabIndex = 66
        Me.Label11.Text = "Rank:"
        '
        'SysLevelTx
        '
        Me.SysLevelTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SysLevelTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SysLevelTx.Enabled = false
        Me.SysLevelTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.SysLevelTx.Location = New System.Drawing.Point(49, 80)
        Me.SysLevelTx.Name = "SysLevelTx"
        Me.SysLevelTx.ReadOnly = true
        Me.SysLevelTx.Size = New System.Drawing.Size(53, 20)
        Me.SysLevelTx.TabIndex = 65
        '
        'SysPointsTx
        '
        Me.SysPointsTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SysPointsTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SysPointsTx.Enabled = false
        Me.SysPointsTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.SysPointsTx.Location = New System.Drawing.Point(316, 26)
        Me.SysPointsTx.Name = "SysPointsTx"
        Me.SysPointsTx.Size = New System.Drawing.Size(83, 20)
        Me.SysPointsTx.TabIndex = 64
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Label10.Location = New System.Drawing.Point(263, 30)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 13)
        Me.Label10.TabIndex = 63
        Me.Label10.Text = "Points:"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Navy
        Me.Panel1.Location = New System.Drawing.Point(472, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(145, 113)
        Me.Panel1.TabIndex = 62
        '
        'PointSystemSearchTx
        '
        Me.PointSystemSearchTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.PointSystemSearchTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PointSystemSearchTx.Font = New System.Drawing.Font("Calibri Light", 9!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.PointSystemSearchTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.PointSystemSearchTx.Location = New System.Drawing.Point(49, 6)
        Me.PointSystemSearchTx.Name = "PointSystemSearchTx"
        Me.PointSystemSearchTx.Size = New System.Drawing.Size(201, 22)
        Me.PointSystemSearchTx.TabIndex = 0
        Me.PointSystemSearchTx.TabStop = false
        Me.PointSystemSearchTx.Text = "search name here..."
        '
        'SysIDNUMBERTx
        '
        Me.SysIDNUMBERTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SysIDNUMBERTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SysIDNUMBERTx.Enabled = false
        Me.SysIDNUMBERTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.SysIDNUMBERTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.SysIDNUMBERTx.Location = New System.Drawing.Point(1024, 0)
        Me.SysIDNUMBERTx.Name = "SysIDNUMBERTx"
        Me.SysIDNUMBERTx.ReadOnly = true
        Me.SysIDNUMBERTx.Size = New System.Drawing.Size(63, 22)
        Me.SysIDNUMBERTx.TabIndex = 59
        Me.SysIDNUMBERTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SysIDNUMBERTx.Visible = false
        '
        'SysAllowedCmb
        '
        Me.SysAllowedCmb.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SysAllowedCmb.Enabled = false
        Me.SysAllowedCmb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SysAllowedCmb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.SysAllowedCmb.FormattingEnabled = true
        Me.SysAllowedCmb.Items.AddRange(New Object() {"No", "Yes"})
        Me.SysAllowedCmb.Location = New System.Drawing.Point(343, 50)
        Me.SysAllowedCmb.Name = "SysAllowedCmb"
        Me.SysAllowedCmb.Size = New System.Drawing.Size(55, 21)
        Me.SysAllowedCmb.TabIndex = 42
        Me.SysAllowedCmb.Text = "No"
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Label6.Location = New System.Drawing.Point(262, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Points Allowed"
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Calibri Light", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Label7.Location = New System.Drawing.Point(6, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 40
        Me.Label7.Text = "Search:"
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Name:"
        '
        'SysUsernameTx
        '
        Me.SysUsernameTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SysUsernameTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SysUsernameTx.Enabled = false
        Me.SysUsernameTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.SysUsernameTx.Location = New System.Drawing.Point(49, 32)
        Me.SysUsernameTx.Name = "SysUsernameTx"
        Me.SysUsernameTx.Size = New System.Drawing.Size(201, 20)
        Me.SysUsernameTx.TabIndex = 37
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Label9.Location = New System.Drawing.Point(10, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Level:"
        '
        'PointEditBtn
        '
        Me.PointEditBtn.BackColor = System.Drawing.Color.Navy
        Me.PointEditBtn.Enabled = false
        Me.PointEditBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.PointEditBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.PointEditBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.PointEditBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.PointEditBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PointEditBtn.Location = New System.Drawing.Point(331, 79)
        Me.PointEditBtn.Name = "PointEditBtn"
        Me.PointEditBtn.Size = New System.Drawing.Size(67, 25)
        Me.PointEditBtn.TabIndex = 33
        Me.PointEditBtn.Text = "Edit"
        Me.PointEditBtn.UseVisualStyleBackColor = false
        '
        'SystemPointLV
        '
        Me.SystemPointLV.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.SystemPointLV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.SystemPointLV.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.SystemPointLV.BackgroundImageTiled = true
        Me.SystemPointLV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SystemPointLV.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.SystemPointLV.Font = New System.Drawing.Font("Calibri", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.SystemPointLV.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.SystemPointLV.FullRowSelect = true
        Me.SystemPointLV.GridLines = true
        Me.SystemPointLV.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.SystemPointLV.HideSelection = false
        Me.SystemPointLV.Location = New System.Drawing.Point(9, 130)
        Me.SystemPointLV.MultiSelect = false
        Me.SystemPointLV.Name = "SystemPointLV"
        Me.SystemPointLV.Size = New System.Drawing.Size(610, 619)
        Me.SystemPointLV.TabIndex = 32
        Me.SystemPointLV.UseCompatibleStateImageBehavior = false
        Me.SystemPointLV.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "No."
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Account Username"
        Me.ColumnHeader2.Width = 120
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Points"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Secs."
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 0
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Progress"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 82
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Lvl"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 30
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Rank"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 114
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "RankLv."
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "PlayedHours"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 80
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Allowed"
        Me.ColumnHeader10.Width = 57
        '
        'ScanSearchRFIDPan
        '
        Me.ScanSearchRFIDPan.Controls.Add(Me.Button3)
        Me.ScanSearchRFIDPan.Controls.Add(Me.Label15)
        Me.ScanSearchRFIDPan.Controls.Add(Me.Label16)
        Me.ScanSearchRFIDPan.Controls.Add(Me.SearchRFIDTx)
        Me.ScanSearchRFIDPan.Location = New System.Drawing.Point(438, 4)
        Me.ScanSearchRFIDPan.Name = "ScanSearchRFIDPan"
        Me.ScanSearchRFIDPan.Size = New System.Drawing.Size(200, 116)
        Me.ScanSearchRFIDPan.TabIndex = 78
        Me.ScanSearchRFIDPan.Visible = false
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(45, 82)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(111, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Clear RFID"
        Me.Button3.UseVisualStyleBackColor = false
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.Location = New System.Drawing.Point(183, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "X"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label16.Location = New System.Drawing.Point(2, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(197, 23)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Scan and Search RFID"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SearchRFIDTx
        '
        Me.SearchRFIDTx.Location = New System.Drawing.Point(18, 48)
        Me.SearchRFIDTx.Name = "SearchRFIDTx"
        Me.SearchRFIDTx.Size = New System.Drawing.Size(165, 20)
        Me.SearchRFIDTx.TabIndex = 0
        '
        'MainAccountBtn
        '
        Me.MainAccountBtn.BackColor = System.Drawing.Color.Navy
        Me.MainAccountBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.MainAccountBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.MainAccountBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.MainAccountBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.MainAccountBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainAccountBtn.Location = New System.Drawing.Point(0, 0)
        Me.MainAccountBtn.Name = "MainAccountBtn"
        Me.MainAccountBtn.Size = New System.Drawing.Size(93, 23)
        Me.MainAccountBtn.TabIndex = 68
        Me.MainAccountBtn.Text = "Main Account"
        Me.MainAccountBtn.UseVisualStyleBackColor = false
        '
        'PointSystemBtn
        '
        Me.PointSystemBtn.BackColor = System.Drawing.Color.Navy
        Me.PointSystemBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.PointSystemBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.PointSystemBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.PointSystemBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.PointSystemBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PointSystemBtn.Location = New System.Drawing.Point(92, 0)
        Me.PointSystemBtn.Name = "PointSystemBtn"
        Me.PointSystemBtn.Size = New System.Drawing.Size(93, 23)
        Me.PointSystemBtn.TabIndex = 69
        Me.PointSystemBtn.Text = "Point Systems"
        Me.PointSystemBtn.UseVisualStyleBackColor = false
        '
        'EditPlayerPointSystemPn
        '
        Me.EditPlayerPointSystemPn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditPlayerPointSystemPn.Controls.Add(Me.USERIDLbl)
        Me.EditPlayerPointSystemPn.Controls.Add(Me.Label13)
        Me.EditPlayerPointSystemPn.Controls.Add(Me.AccumilateNoRdb)
        Me.EditPlayerPointSystemPn.Controls.Add(Me.AccumilateYesRdb)
        Me.EditPlayerPointSystemPn.Controls.Add(Me.AskSystemPointsTx)
        Me.EditPlayerPointSystemPn.Controls.Add(Me.Label12)
        Me.EditPlayerPointSystemPn.Controls.Add(Me.Label5)
        Me.EditPlayerPointSystemPn.Controls.Add(Me.UpdateSystemPointsBtn)
        Me.EditPlayerPointSystemPn.Controls.Add(Me.PlayerNamePointsLbl)
        Me.EditPlayerPointSystemPn.Location = New System.Drawing.Point(800, 600)
        Me.EditPlayerPointSystemPn.Name = "EditPlayerPointSystemPn"
        Me.EditPlayerPointSystemPn.Size = New System.Drawing.Size(210, 158)
        Me.EditPlayerPointSystemPn.TabIndex = 76
        Me.EditPlayerPointSystemPn.Visible = false
        '
        'USERIDLbl
        '
        Me.USERIDLbl.AutoSize = true
        Me.USERIDLbl.Location = New System.Drawing.Point(3, 3)
        Me.USERIDLbl.Name = "USERIDLbl"
        Me.USERIDLbl.Size = New System.Drawing.Size(0, 13)
        Me.USERIDLbl.TabIndex = 70
        Me.USERIDLbl.Visible = false
        '
        'Label13
        '
        Me.Label13.AutoSize = true
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Label13.Location = New System.Drawing.Point(10, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(94, 13)
        Me.Label13.TabIndex = 69
        Me.Label13.Text = "Accumilate Points:"
        '
        'AccumilateNoRdb
        '
        Me.AccumilateNoRdb.AutoSize = true
        Me.AccumilateNoRdb.Location = New System.Drawing.Point(154, 94)
        Me.AccumilateNoRdb.Name = "AccumilateNoRdb"
        Me.AccumilateNoRdb.Size = New System.Drawing.Size(39, 17)
        Me.AccumilateNoRdb.TabIndex = 68
        Me.AccumilateNoRdb.Text = "No"
        Me.AccumilateNoRdb.UseVisualStyleBackColor = true
        '
        'AccumilateYesRdb
        '
        Me.AccumilateYesRdb.AutoSize = true
        Me.AccumilateYesRdb.Checked = true
        Me.AccumilateYesRdb.Location = New System.Drawing.Point(110, 94)
        Me.AccumilateYesRdb.Name = "AccumilateYesRdb"
        Me.AccumilateYesRdb.Size = New System.Drawing.Size(43, 17)
        Me.AccumilateYesRdb.TabIndex = 67
        Me.AccumilateYesRdb.TabStop = true
        Me.AccumilateYesRdb.Text = "Yes"
        Me.AccumilateYesRdb.UseVisualStyleBackColor = true
        '
        'AskSystemPointsTx
        '
        Me.AskSystemPointsTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.AskSystemPointsTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AskSystemPointsTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.AskSystemPointsTx.Location = New System.Drawing.Point(51, 65)
        Me.AskSystemPointsTx.Name = "AskSystemPointsTx"
        Me.AskSystemPointsTx.Size = New System.Drawing.Size(139, 20)
        Me.AskSystemPointsTx.TabIndex = 66
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.Label12.Location = New System.Drawing.Point(10, 69)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 13)
        Me.Label12.TabIndex = 65
        Me.Label12.Text = "Points:"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label5.Location = New System.Drawing.Point(191, 1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 18)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "X"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UpdateSystemPointsBtn
        '
        Me.UpdateSystemPointsBtn.BackColor = System.Drawing.Color.Navy
        Me.UpdateSystemPointsBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.UpdateSystemPointsBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.UpdateSystemPointsBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.UpdateSystemPointsBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.UpdateSystemPointsBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdateSystemPointsBtn.Location = New System.Drawing.Point(64, 118)
        Me.UpdateSystemPointsBtn.Name = "UpdateSystemPointsBtn"
        Me.UpdateSystemPointsBtn.Size = New System.Drawing.Size(77, 23)
        Me.UpdateSystemPointsBtn.TabIndex = 34
        Me.UpdateSystemPointsBtn.Text = "UPDATE"
        Me.UpdateSystemPointsBtn.UseVisualStyleBackColor = false
        '
        'PlayerNamePointsLbl
        '
        Me.PlayerNamePointsLbl.BackColor = System.Drawing.Color.Navy
        Me.PlayerNamePointsLbl.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.PlayerNamePointsLbl.Location = New System.Drawing.Point(-1, 20)
        Me.PlayerNamePointsLbl.Name = "PlayerNamePointsLbl"
        Me.PlayerNamePointsLbl.Size = New System.Drawing.Size(211, 31)
        Me.PlayerNamePointsLbl.TabIndex = 2
        Me.PlayerNamePointsLbl.Text = "Player Name"
        Me.PlayerNamePointsLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'KickTimer
        '
        Me.KickTimer.Interval = 1000
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Navy
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.Button1.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(184, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(93, 23)
        Me.Button1.TabIndex = 77
        Me.Button1.Text = "History Logs"
        Me.Button1.UseVisualStyleBackColor = false
        '
        'ScanRFIDPan
        '
        Me.ScanRFIDPan.Controls.Add(Me.Button2)
        Me.ScanRFIDPan.Controls.Add(Me.CloseScanPanelLbl)
        Me.ScanRFIDPan.Controls.Add(Me.Label14)
        Me.ScanRFIDPan.Controls.Add(Me.ScanCardTx)
        Me.ScanRFIDPan.Location = New System.Drawing.Point(550, 7)
        Me.ScanRFIDPan.Name = "ScanRFIDPan"
        Me.ScanRFIDPan.Size = New System.Drawing.Size(200, 116)
        Me.ScanRFIDPan.TabIndex = 0
        Me.ScanRFIDPan.Visible = false
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(45, 82)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(111, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Clear RFID"
        Me.Button2.UseVisualStyleBackColor = false
        '
        'CloseScanPanelLbl
        '
        Me.CloseScanPanelLbl.AutoSize = true
        Me.CloseScanPanelLbl.Location = New System.Drawing.Point(183, 4)
        Me.CloseScanPanelLbl.Name = "CloseScanPanelLbl"
        Me.CloseScanPanelLbl.Size = New System.Drawing.Size(14, 13)
        Me.CloseScanPanelLbl.TabIndex = 2
        Me.CloseScanPanelLbl.Text = "X"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label14.Location = New System.Drawing.Point(2, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(197, 23)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Member RFID Code"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ScanCardTx
        '
        Me.ScanCardTx.Location = New System.Drawing.Point(18, 48)
        Me.ScanCardTx.Name = "ScanCardTx"
        Me.ScanCardTx.Size = New System.Drawing.Size(165, 20)
        Me.ScanCardTx.TabIndex = 0
        '
        'Accounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = true
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(43,Byte),Integer))
        Me.ClientSize = New System.Drawing.Size(634, 661)
        Me.Controls.Add(Me.ScanSearchRFIDPan)
        Me.Controls.Add(Me.ScanRFIDPan)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.AskPasswordPnl)
        Me.Controls.Add(Me.EditPlayerPointSystemPn)
        Me.Controls.Add(Me.PointSystemBtn)
        Me.Controls.Add(Me.MainAccountBtn)
        Me.Controls.Add(Me.MainPointSystemPn)
        Me.Controls.Add(Me.OnlinePlayersCmb)
        Me.Controls.Add(Me.MainPnl)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = false
        Me.MaximumSize = New System.Drawing.Size(650, 768)
        Me.MinimizeBox = false
        Me.MinimumSize = New System.Drawing.Size(437, 595)
        Me.Name = "Accounts"
        Me.ShowIcon = false
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Accounts"
        Me.AskPasswordPnl.ResumeLayout(false)
        Me.AskPasswordPnl.PerformLayout
        Me.MainPnl.ResumeLayout(false)
        Me.MainPnl.PerformLayout
        Me.MainPointSystemPn.ResumeLayout(false)
        Me.MainPointSystemPn.PerformLayout
        Me.ScanSearchRFIDPan.ResumeLayout(false)
        Me.ScanSearchRFIDPan.PerformLayout
        Me.EditPlayerPointSystemPn.ResumeLayout(false)
        Me.EditPlayerPointSystemPn.PerformLayout
        Me.ScanRFIDPan.ResumeLayout(false)
        Me.ScanRFIDPan.PerformLayout
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents AccountsList As System.Windows.Forms.ListView
    Friend WithEvents IDNUMBER As System.Windows.Forms.ColumnHeader
    Friend WithEvents Username As System.Windows.Forms.ColumnHeader
    Friend WithEvents AccountLevel As System.Windows.Forms.ColumnHeader
    Friend WithEvents Restriction As System.Windows.Forms.ColumnHeader
    Friend WithEvents UpdateBtn As System.Windows.Forms.Button
    Friend WithEvents DeleteBtn As System.Windows.Forms.Button
    Friend WithEvents EditChk As System.Windows.Forms.CheckBox
    Friend WithEvents UsernameLbl As System.Windows.Forms.Label
    Friend WithEvents UsernameTx As System.Windows.Forms.TextBox
    Friend WithEvents AccLevCbx As System.Windows.Forms.ComboBox
    Friend WithEvents PasswordChk As System.Windows.Forms.CheckBox
    Friend WithEvents ChangePassTx As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RestrictedCbx As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents IDNUMBERTx As System.Windows.Forms.TextBox
    Friend WithEvents Online As System.Windows.Forms.ColumnHeader
    Friend WithEvents SearchBoxTx As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents OnlineClientsChk As System.Windows.Forms.CheckBox
    Friend WithEvents NumberOfAccsLbl As System.Windows.Forms.Label
    Friend WithEvents OnlinePlayersCmb As System.Windows.Forms.ComboBox
    Friend WithEvents AskPasswordPnl As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AskingPassTx As System.Windows.Forms.TextBox
    Friend WithEvents AskingPassBtn As System.Windows.Forms.Button
    Friend WithEvents AskCancelBtn As System.Windows.Forms.Button
    Friend WithEvents AskPasswordXBtn As System.Windows.Forms.Label
    Friend WithEvents MainPnl As System.Windows.Forms.Panel
    Friend WithEvents MainPointSystemPn As System.Windows.Forms.Panel
    Friend WithEvents PointSystemSearchTx As System.Windows.Forms.TextBox
    Friend WithEvents SysIDNUMBERTx As System.Windows.Forms.TextBox
    Friend WithEvents SysAllowedCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SysUsernameTx As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PointEditBtn As System.Windows.Forms.Button
    Friend WithEvents SystemPointLV As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents MainAccountBtn As System.Windows.Forms.Button
    Friend WithEvents PointSystemBtn As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents SysPointsTx As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents SysRankTx As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents SysLevelTx As System.Windows.Forms.TextBox
    Friend WithEvents PointSystemPointsRdb As System.Windows.Forms.RadioButton
    Friend WithEvents PointSystemNameRdb As System.Windows.Forms.RadioButton
    Friend WithEvents PointSystemAllowrdRdb As System.Windows.Forms.RadioButton
    Friend WithEvents PointSystemTopRdb As System.Windows.Forms.RadioButton
    Friend WithEvents PointSystemRankRdb As System.Windows.Forms.RadioButton
    Friend WithEvents PointSystemLvlRdb As System.Windows.Forms.RadioButton
    Friend WithEvents EditPlayerPointSystemPn As System.Windows.Forms.Panel
    Friend WithEvents AskSystemPointsTx As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents UpdateSystemPointsBtn As System.Windows.Forms.Button
    Friend WithEvents PlayerNamePointsLbl As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents AccumilateNoRdb As System.Windows.Forms.RadioButton
    Friend WithEvents AccumilateYesRdb As System.Windows.Forms.RadioButton
    Friend WithEvents KickPlayerBtn As System.Windows.Forms.Button
    Friend WithEvents KickTimer As System.Windows.Forms.Timer
    Friend WithEvents KickAllStuckBtn As System.Windows.Forms.Button
    Friend WithEvents USERIDLbl As System.Windows.Forms.Label
    Friend WithEvents LogoutAllbtn As System.Windows.Forms.Button
    Friend WithEvents ShowBagsChk As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ScanRFID As System.Windows.Forms.Button
    Friend WithEvents ScanRFIDPan As System.Windows.Forms.Panel
    Friend WithEvents CloseScanPanelLbl As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ScanCardTx As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ScanSearchRFIDPan As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents SearchRFIDTx As System.Windows.Forms.TextBox
    Friend WithEvents SearchRFIDBtn As System.Windows.Forms.Button
End Class
