<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SendTo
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
        Me.ItemIDLbl = New System.Windows.Forms.Label()
        Me.ItemProductTx = New System.Windows.Forms.Label()
        Me.ItemPointsTx = New System.Windows.Forms.Label()
        Me.ItemDecscriptionTx = New System.Windows.Forms.Label()
        Me.ItemAvailabilityTx = New System.Windows.Forms.Label()
        Me.ItemCategoryTx = New System.Windows.Forms.Label()
        Me.EcodeText2Tx = New System.Windows.Forms.Label()
        Me.EcodeText1Tx = New System.Windows.Forms.Label()
        Me.ItemImageTx = New System.Windows.Forms.Label()
        Me.TimeDurationNum = New System.Windows.Forms.Label()
        Me.PointBoostNum = New System.Windows.Forms.Label()
        Me.SpeedupTimerNum = New System.Windows.Forms.Label()
        Me.LevelRequiredNum = New System.Windows.Forms.Label()
        Me.AccountsList = New System.Windows.Forms.ListView()
        Me.IDNUMBER = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Username = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.SendItemBtn = New System.Windows.Forms.Button()
        Me.SearchBoxTx = New System.Windows.Forms.TextBox()
        Me.BackCloseBtn = New System.Windows.Forms.Label()
        Me.IDNUMBERTx = New System.Windows.Forms.Label()
        Me.UsernameTx = New System.Windows.Forms.Label()
        Me.RankRequiredNum = New System.Windows.Forms.Label()
        Me.ShowBagsChk = New System.Windows.Forms.CheckBox()
        Me.RewardItemTypeLbl = New System.Windows.Forms.Label()
        Me.ItemNumTypeLbl = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ItemIDLbl
        '
        Me.ItemIDLbl.AutoSize = True
        Me.ItemIDLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemIDLbl.Location = New System.Drawing.Point(390, 12)
        Me.ItemIDLbl.Name = "ItemIDLbl"
        Me.ItemIDLbl.Size = New System.Drawing.Size(18, 13)
        Me.ItemIDLbl.TabIndex = 0
        Me.ItemIDLbl.Text = "ID"
        '
        'ItemProductTx
        '
        Me.ItemProductTx.BackColor = System.Drawing.Color.Black
        Me.ItemProductTx.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemProductTx.ForeColor = System.Drawing.Color.Red
        Me.ItemProductTx.Location = New System.Drawing.Point(12, 22)
        Me.ItemProductTx.Name = "ItemProductTx"
        Me.ItemProductTx.Size = New System.Drawing.Size(241, 19)
        Me.ItemProductTx.TabIndex = 1
        Me.ItemProductTx.Text = "ItemProduct"
        '
        'ItemPointsTx
        '
        Me.ItemPointsTx.AutoSize = True
        Me.ItemPointsTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemPointsTx.Location = New System.Drawing.Point(390, 38)
        Me.ItemPointsTx.Name = "ItemPointsTx"
        Me.ItemPointsTx.Size = New System.Drawing.Size(56, 13)
        Me.ItemPointsTx.TabIndex = 2
        Me.ItemPointsTx.Text = "ItemPoints"
        '
        'ItemDecscriptionTx
        '
        Me.ItemDecscriptionTx.AutoSize = True
        Me.ItemDecscriptionTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemDecscriptionTx.Location = New System.Drawing.Point(390, 77)
        Me.ItemDecscriptionTx.Name = "ItemDecscriptionTx"
        Me.ItemDecscriptionTx.Size = New System.Drawing.Size(86, 13)
        Me.ItemDecscriptionTx.TabIndex = 5
        Me.ItemDecscriptionTx.Text = "ItemDecscription"
        '
        'ItemAvailabilityTx
        '
        Me.ItemAvailabilityTx.AutoSize = True
        Me.ItemAvailabilityTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemAvailabilityTx.Location = New System.Drawing.Point(390, 64)
        Me.ItemAvailabilityTx.Name = "ItemAvailabilityTx"
        Me.ItemAvailabilityTx.Size = New System.Drawing.Size(76, 13)
        Me.ItemAvailabilityTx.TabIndex = 4
        Me.ItemAvailabilityTx.Text = "ItemAvailability"
        '
        'ItemCategoryTx
        '
        Me.ItemCategoryTx.AutoSize = True
        Me.ItemCategoryTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemCategoryTx.Location = New System.Drawing.Point(390, 51)
        Me.ItemCategoryTx.Name = "ItemCategoryTx"
        Me.ItemCategoryTx.Size = New System.Drawing.Size(69, 13)
        Me.ItemCategoryTx.TabIndex = 3
        Me.ItemCategoryTx.Text = "ItemCategory"
        '
        'EcodeText2Tx
        '
        Me.EcodeText2Tx.AutoSize = True
        Me.EcodeText2Tx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EcodeText2Tx.Location = New System.Drawing.Point(390, 116)
        Me.EcodeText2Tx.Name = "EcodeText2Tx"
        Me.EcodeText2Tx.Size = New System.Drawing.Size(65, 13)
        Me.EcodeText2Tx.TabIndex = 8
        Me.EcodeText2Tx.Text = "EcodeText2"
        '
        'EcodeText1Tx
        '
        Me.EcodeText1Tx.AutoSize = True
        Me.EcodeText1Tx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EcodeText1Tx.Location = New System.Drawing.Point(390, 103)
        Me.EcodeText1Tx.Name = "EcodeText1Tx"
        Me.EcodeText1Tx.Size = New System.Drawing.Size(65, 13)
        Me.EcodeText1Tx.TabIndex = 7
        Me.EcodeText1Tx.Text = "EcodeText1"
        '
        'ItemImageTx
        '
        Me.ItemImageTx.AutoSize = True
        Me.ItemImageTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ItemImageTx.Location = New System.Drawing.Point(390, 90)
        Me.ItemImageTx.Name = "ItemImageTx"
        Me.ItemImageTx.Size = New System.Drawing.Size(56, 13)
        Me.ItemImageTx.TabIndex = 6
        Me.ItemImageTx.Text = "ItemImage"
        '
        'TimeDurationNum
        '
        Me.TimeDurationNum.AutoSize = True
        Me.TimeDurationNum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TimeDurationNum.Location = New System.Drawing.Point(390, 155)
        Me.TimeDurationNum.Name = "TimeDurationNum"
        Me.TimeDurationNum.Size = New System.Drawing.Size(70, 13)
        Me.TimeDurationNum.TabIndex = 11
        Me.TimeDurationNum.Text = "TimeDuration"
        '
        'PointBoostNum
        '
        Me.PointBoostNum.AutoSize = True
        Me.PointBoostNum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PointBoostNum.Location = New System.Drawing.Point(390, 142)
        Me.PointBoostNum.Name = "PointBoostNum"
        Me.PointBoostNum.Size = New System.Drawing.Size(58, 13)
        Me.PointBoostNum.TabIndex = 10
        Me.PointBoostNum.Text = "PointBoost"
        '
        'SpeedupTimerNum
        '
        Me.SpeedupTimerNum.AutoSize = True
        Me.SpeedupTimerNum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SpeedupTimerNum.Location = New System.Drawing.Point(390, 129)
        Me.SpeedupTimerNum.Name = "SpeedupTimerNum"
        Me.SpeedupTimerNum.Size = New System.Drawing.Size(76, 13)
        Me.SpeedupTimerNum.TabIndex = 9
        Me.SpeedupTimerNum.Text = "SpeedupTimer"
        '
        'LevelRequiredNum
        '
        Me.LevelRequiredNum.AutoSize = True
        Me.LevelRequiredNum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LevelRequiredNum.Location = New System.Drawing.Point(390, 168)
        Me.LevelRequiredNum.Name = "LevelRequiredNum"
        Me.LevelRequiredNum.Size = New System.Drawing.Size(76, 13)
        Me.LevelRequiredNum.TabIndex = 13
        Me.LevelRequiredNum.Text = "LevelRequired"
        '
        'AccountsList
        '
        Me.AccountsList.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.AccountsList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AccountsList.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AccountsList.BackgroundImageTiled = True
        Me.AccountsList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AccountsList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.IDNUMBER, Me.Username})
        Me.AccountsList.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccountsList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AccountsList.FullRowSelect = True
        Me.AccountsList.GridLines = True
        Me.AccountsList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.AccountsList.HideSelection = False
        Me.AccountsList.Location = New System.Drawing.Point(12, 51)
        Me.AccountsList.MultiSelect = False
        Me.AccountsList.Name = "AccountsList"
        Me.AccountsList.Size = New System.Drawing.Size(241, 511)
        Me.AccountsList.TabIndex = 33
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
        Me.Username.Width = 222
        '
        'SendItemBtn
        '
        Me.SendItemBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SendItemBtn.BackColor = System.Drawing.Color.Navy
        Me.SendItemBtn.Enabled = False
        Me.SendItemBtn.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.SendItemBtn.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SendItemBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SendItemBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.SendItemBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SendItemBtn.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendItemBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SendItemBtn.Location = New System.Drawing.Point(12, 566)
        Me.SendItemBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.SendItemBtn.Name = "SendItemBtn"
        Me.SendItemBtn.Size = New System.Drawing.Size(90, 25)
        Me.SendItemBtn.TabIndex = 34
        Me.SendItemBtn.Text = "Send Item"
        Me.SendItemBtn.UseVisualStyleBackColor = False
        '
        'SearchBoxTx
        '
        Me.SearchBoxTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SearchBoxTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchBoxTx.Font = New System.Drawing.Font("Calibri Light", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchBoxTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SearchBoxTx.Location = New System.Drawing.Point(12, 49)
        Me.SearchBoxTx.Name = "SearchBoxTx"
        Me.SearchBoxTx.Size = New System.Drawing.Size(241, 22)
        Me.SearchBoxTx.TabIndex = 35
        Me.SearchBoxTx.TabStop = False
        Me.SearchBoxTx.Text = "search accounts here..."
        '
        'BackCloseBtn
        '
        Me.BackCloseBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BackCloseBtn.AutoSize = True
        Me.BackCloseBtn.BackColor = System.Drawing.Color.Transparent
        Me.BackCloseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackCloseBtn.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackCloseBtn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackCloseBtn.Location = New System.Drawing.Point(244, 3)
        Me.BackCloseBtn.Name = "BackCloseBtn"
        Me.BackCloseBtn.Size = New System.Drawing.Size(18, 19)
        Me.BackCloseBtn.TabIndex = 45
        Me.BackCloseBtn.Text = "X"
        '
        'IDNUMBERTx
        '
        Me.IDNUMBERTx.AutoSize = True
        Me.IDNUMBERTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.IDNUMBERTx.Location = New System.Drawing.Point(297, 10)
        Me.IDNUMBERTx.Name = "IDNUMBERTx"
        Me.IDNUMBERTx.Size = New System.Drawing.Size(0, 13)
        Me.IDNUMBERTx.TabIndex = 0
        '
        'UsernameTx
        '
        Me.UsernameTx.AutoSize = True
        Me.UsernameTx.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UsernameTx.Location = New System.Drawing.Point(297, 26)
        Me.UsernameTx.Name = "UsernameTx"
        Me.UsernameTx.Size = New System.Drawing.Size(0, 13)
        Me.UsernameTx.TabIndex = 0
        '
        'RankRequiredNum
        '
        Me.RankRequiredNum.AutoSize = True
        Me.RankRequiredNum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RankRequiredNum.Location = New System.Drawing.Point(390, 181)
        Me.RankRequiredNum.Name = "RankRequiredNum"
        Me.RankRequiredNum.Size = New System.Drawing.Size(76, 13)
        Me.RankRequiredNum.TabIndex = 46
        Me.RankRequiredNum.Text = "LevelRequired"
        '
        'ShowBagsChk
        '
        Me.ShowBagsChk.AutoSize = True
        Me.ShowBagsChk.Enabled = False
        Me.ShowBagsChk.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.ShowBagsChk.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ShowBagsChk.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ShowBagsChk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.ShowBagsChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ShowBagsChk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ShowBagsChk.Location = New System.Drawing.Point(181, 570)
        Me.ShowBagsChk.Name = "ShowBagsChk"
        Me.ShowBagsChk.Size = New System.Drawing.Size(72, 17)
        Me.ShowBagsChk.TabIndex = 77
        Me.ShowBagsChk.Text = "Show Bag"
        Me.ShowBagsChk.UseVisualStyleBackColor = True
        Me.ShowBagsChk.Visible = False
        '
        'RewardItemTypeLbl
        '
        Me.RewardItemTypeLbl.AutoSize = True
        Me.RewardItemTypeLbl.Font = New System.Drawing.Font("Calibri Light", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RewardItemTypeLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.RewardItemTypeLbl.Location = New System.Drawing.Point(390, 200)
        Me.RewardItemTypeLbl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.RewardItemTypeLbl.Name = "RewardItemTypeLbl"
        Me.RewardItemTypeLbl.Size = New System.Drawing.Size(13, 13)
        Me.RewardItemTypeLbl.TabIndex = 78
        Me.RewardItemTypeLbl.Text = "0"
        Me.RewardItemTypeLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ItemNumTypeLbl
        '
        Me.ItemNumTypeLbl.AutoSize = True
        Me.ItemNumTypeLbl.Font = New System.Drawing.Font("Calibri Light", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemNumTypeLbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.ItemNumTypeLbl.Location = New System.Drawing.Point(390, 215)
        Me.ItemNumTypeLbl.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ItemNumTypeLbl.Name = "ItemNumTypeLbl"
        Me.ItemNumTypeLbl.Size = New System.Drawing.Size(13, 13)
        Me.ItemNumTypeLbl.TabIndex = 79
        Me.ItemNumTypeLbl.Text = "0"
        Me.ItemNumTypeLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SendTo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(266, 600)
        Me.Controls.Add(Me.ItemNumTypeLbl)
        Me.Controls.Add(Me.RewardItemTypeLbl)
        Me.Controls.Add(Me.ShowBagsChk)
        Me.Controls.Add(Me.RankRequiredNum)
        Me.Controls.Add(Me.BackCloseBtn)
        Me.Controls.Add(Me.SearchBoxTx)
        Me.Controls.Add(Me.SendItemBtn)
        Me.Controls.Add(Me.AccountsList)
        Me.Controls.Add(Me.LevelRequiredNum)
        Me.Controls.Add(Me.TimeDurationNum)
        Me.Controls.Add(Me.PointBoostNum)
        Me.Controls.Add(Me.SpeedupTimerNum)
        Me.Controls.Add(Me.EcodeText2Tx)
        Me.Controls.Add(Me.EcodeText1Tx)
        Me.Controls.Add(Me.ItemImageTx)
        Me.Controls.Add(Me.ItemDecscriptionTx)
        Me.Controls.Add(Me.ItemAvailabilityTx)
        Me.Controls.Add(Me.ItemCategoryTx)
        Me.Controls.Add(Me.ItemPointsTx)
        Me.Controls.Add(Me.ItemProductTx)
        Me.Controls.Add(Me.UsernameTx)
        Me.Controls.Add(Me.IDNUMBERTx)
        Me.Controls.Add(Me.ItemIDLbl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(266, 600)
        Me.MinimumSize = New System.Drawing.Size(266, 600)
        Me.Name = "SendTo"
        Me.Text = "SendTo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ItemIDLbl As System.Windows.Forms.Label
    Friend WithEvents ItemProductTx As System.Windows.Forms.Label
    Friend WithEvents ItemPointsTx As System.Windows.Forms.Label
    Friend WithEvents ItemDecscriptionTx As System.Windows.Forms.Label
    Friend WithEvents ItemAvailabilityTx As System.Windows.Forms.Label
    Friend WithEvents ItemCategoryTx As System.Windows.Forms.Label
    Friend WithEvents EcodeText2Tx As System.Windows.Forms.Label
    Friend WithEvents EcodeText1Tx As System.Windows.Forms.Label
    Friend WithEvents ItemImageTx As System.Windows.Forms.Label
    Friend WithEvents TimeDurationNum As System.Windows.Forms.Label
    Friend WithEvents PointBoostNum As System.Windows.Forms.Label
    Friend WithEvents SpeedupTimerNum As System.Windows.Forms.Label
    Friend WithEvents LevelRequiredNum As System.Windows.Forms.Label
    Friend WithEvents AccountsList As System.Windows.Forms.ListView
    Friend WithEvents IDNUMBER As System.Windows.Forms.ColumnHeader
    Friend WithEvents Username As System.Windows.Forms.ColumnHeader
    Friend WithEvents SendItemBtn As System.Windows.Forms.Button
    Friend WithEvents SearchBoxTx As System.Windows.Forms.TextBox
    Friend WithEvents BackCloseBtn As System.Windows.Forms.Label
    Friend WithEvents IDNUMBERTx As System.Windows.Forms.Label
    Friend WithEvents UsernameTx As System.Windows.Forms.Label
    Friend WithEvents RankRequiredNum As System.Windows.Forms.Label
    Friend WithEvents ShowBagsChk As System.Windows.Forms.CheckBox
    Friend WithEvents RewardItemTypeLbl As System.Windows.Forms.Label
    Friend WithEvents ItemNumTypeLbl As System.Windows.Forms.Label
End Class
