<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RankNames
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RankNames))
        Me.TxRank = New System.Windows.Forms.TextBox()
        Me.TxExp = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.SaveRankBtn = New System.Windows.Forms.Button()
        Me.DefRankIDBtn = New System.Windows.Forms.Button()
        Me.RankLV = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxRnkPoints = New System.Windows.Forms.TextBox()
        Me.DefRankEXPBtn = New System.Windows.Forms.Button()
        Me.DefRankPointsBtn = New System.Windows.Forms.Button()
        Me.ChangeBtn = New System.Windows.Forms.Button()
        Me.TxRankLv = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.HoursAbsentNum = New System.Windows.Forms.NumericUpDown()
        Me.ExpDownLbl = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.HoursNum = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DaysLbl = New System.Windows.Forms.Label()
        Me.ExpDownNum = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.HoursAbsentNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoursNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpDownNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxRank
        '
        Me.TxRank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxRank.Location = New System.Drawing.Point(55, 40)
        Me.TxRank.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TxRank.Name = "TxRank"
        Me.TxRank.Size = New System.Drawing.Size(111, 22)
        Me.TxRank.TabIndex = 0
        '
        'TxExp
        '
        Me.TxExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxExp.Location = New System.Drawing.Point(200, 40)
        Me.TxExp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TxExp.Name = "TxExp"
        Me.TxExp.Size = New System.Drawing.Size(57, 22)
        Me.TxExp.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 45)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 13)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Rank:"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(129, 9)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(241, 24)
        Me.Label42.TabIndex = 82
        Me.Label42.Text = "R A N K I N G   S Y S T E M"
        '
        'SaveRankBtn
        '
        Me.SaveRankBtn.Enabled = False
        Me.SaveRankBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveRankBtn.Location = New System.Drawing.Point(320, 514)
        Me.SaveRankBtn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SaveRankBtn.Name = "SaveRankBtn"
        Me.SaveRankBtn.Size = New System.Drawing.Size(94, 33)
        Me.SaveRankBtn.TabIndex = 83
        Me.SaveRankBtn.Text = "SAVE"
        Me.SaveRankBtn.UseVisualStyleBackColor = True
        '
        'DefRankIDBtn
        '
        Me.DefRankIDBtn.Location = New System.Drawing.Point(6, 16)
        Me.DefRankIDBtn.Name = "DefRankIDBtn"
        Me.DefRankIDBtn.Size = New System.Drawing.Size(75, 21)
        Me.DefRankIDBtn.TabIndex = 84
        Me.DefRankIDBtn.Text = "Ranks Names"
        Me.DefRankIDBtn.UseVisualStyleBackColor = True
        '
        'RankLV
        '
        Me.RankLV.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.RankLV.FullRowSelect = True
        Me.RankLV.GridLines = True
        Me.RankLV.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.RankLV.HideSelection = False
        Me.RankLV.Location = New System.Drawing.Point(20, 70)
        Me.RankLV.MultiSelect = False
        Me.RankLV.Name = "RankLV"
        Me.RankLV.Size = New System.Drawing.Size(394, 431)
        Me.RankLV.TabIndex = 85
        Me.RankLV.UseCompatibleStateImageBehavior = False
        Me.RankLV.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "RankLv."
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Rank Name"
        Me.ColumnHeader2.Width = 127
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Experience"
        Me.ColumnHeader3.Width = 90
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Points"
        Me.ColumnHeader4.Width = 95
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(169, 45)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Exp:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(260, 45)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "Points:"
        '
        'TxRnkPoints
        '
        Me.TxRnkPoints.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxRnkPoints.Location = New System.Drawing.Point(301, 39)
        Me.TxRnkPoints.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TxRnkPoints.Name = "TxRnkPoints"
        Me.TxRnkPoints.Size = New System.Drawing.Size(46, 22)
        Me.TxRnkPoints.TabIndex = 86
        '
        'DefRankEXPBtn
        '
        Me.DefRankEXPBtn.Location = New System.Drawing.Point(83, 16)
        Me.DefRankEXPBtn.Name = "DefRankEXPBtn"
        Me.DefRankEXPBtn.Size = New System.Drawing.Size(75, 21)
        Me.DefRankEXPBtn.TabIndex = 84
        Me.DefRankEXPBtn.Text = "Rank Exp"
        Me.DefRankEXPBtn.UseVisualStyleBackColor = True
        '
        'DefRankPointsBtn
        '
        Me.DefRankPointsBtn.Location = New System.Drawing.Point(160, 16)
        Me.DefRankPointsBtn.Name = "DefRankPointsBtn"
        Me.DefRankPointsBtn.Size = New System.Drawing.Size(75, 21)
        Me.DefRankPointsBtn.TabIndex = 84
        Me.DefRankPointsBtn.Text = "Rank Points"
        Me.DefRankPointsBtn.UseVisualStyleBackColor = True
        '
        'ChangeBtn
        '
        Me.ChangeBtn.Enabled = False
        Me.ChangeBtn.Location = New System.Drawing.Point(352, 38)
        Me.ChangeBtn.Name = "ChangeBtn"
        Me.ChangeBtn.Size = New System.Drawing.Size(61, 24)
        Me.ChangeBtn.TabIndex = 88
        Me.ChangeBtn.Text = "Change"
        Me.ChangeBtn.UseVisualStyleBackColor = True
        '
        'TxRankLv
        '
        Me.TxRankLv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxRankLv.Location = New System.Drawing.Point(20, 9)
        Me.TxRankLv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TxRankLv.Name = "TxRankLv"
        Me.TxRankLv.Size = New System.Drawing.Size(33, 20)
        Me.TxRankLv.TabIndex = 89
        Me.TxRankLv.Text = "0"
        Me.TxRankLv.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.DefRankIDBtn)
        Me.GroupBox1.Controls.Add(Me.DefRankEXPBtn)
        Me.GroupBox1.Controls.Add(Me.DefRankPointsBtn)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(20, 507)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(241, 47)
        Me.GroupBox1.TabIndex = 90
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Click buttons to set default settings"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 2)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(225, 16)
        Me.Label4.TabIndex = 87
        Me.Label4.Text = "Rank down only after the member is: "
        '
        'HoursAbsentNum
        '
        Me.HoursAbsentNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoursAbsentNum.Location = New System.Drawing.Point(6, 28)
        Me.HoursAbsentNum.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.HoursAbsentNum.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.HoursAbsentNum.Name = "HoursAbsentNum"
        Me.HoursAbsentNum.Size = New System.Drawing.Size(44, 20)
        Me.HoursAbsentNum.TabIndex = 91
        Me.HoursAbsentNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HoursAbsentNum.Value = New Decimal(New Integer() {72, 0, 0, 0})
        '
        'ExpDownLbl
        '
        Me.ExpDownLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpDownLbl.Location = New System.Drawing.Point(0, 205)
        Me.ExpDownLbl.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpDownLbl.Name = "ExpDownLbl"
        Me.ExpDownLbl.Size = New System.Drawing.Size(240, 26)
        Me.ExpDownLbl.TabIndex = 92
        Me.ExpDownLbl.Text = "0"
        Me.ExpDownLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(52, 31)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 94
        Me.Label7.Text = "hrs absent"
        '
        'HoursNum
        '
        Me.HoursNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoursNum.Location = New System.Drawing.Point(11, 179)
        Me.HoursNum.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.HoursNum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.HoursNum.Name = "HoursNum"
        Me.HoursNum.Size = New System.Drawing.Size(44, 20)
        Me.HoursNum.TabIndex = 91
        Me.HoursNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.HoursNum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(49, 93)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 13)
        Me.Label8.TabIndex = 95
        Me.Label8.Text = "1hour  =                exp down"
        '
        'DaysLbl
        '
        Me.DaysLbl.AutoSize = True
        Me.DaysLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DaysLbl.Location = New System.Drawing.Point(56, 183)
        Me.DaysLbl.Margin = New System.Windows.Forms.Padding(0)
        Me.DaysLbl.Name = "DaysLbl"
        Me.DaysLbl.Size = New System.Drawing.Size(26, 13)
        Me.DaysLbl.TabIndex = 97
        Me.DaysLbl.Text = "Hrs."
        '
        'ExpDownNum
        '
        Me.ExpDownNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpDownNum.Location = New System.Drawing.Point(96, 90)
        Me.ExpDownNum.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.ExpDownNum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ExpDownNum.Name = "ExpDownNum"
        Me.ExpDownNum.Size = New System.Drawing.Size(39, 20)
        Me.ExpDownNum.TabIndex = 91
        Me.ExpDownNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ExpDownNum.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 25)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(243, 152)
        Me.Label5.TabIndex = 93
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(434, 76)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(255, 423)
        Me.GroupBox2.TabIndex = 99
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Rank  Down  Guide"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.HoursAbsentNum)
        Me.Panel1.Controls.Add(Me.ExpDownNum)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.DaysLbl)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.HoursNum)
        Me.Panel1.Controls.Add(Me.ExpDownLbl)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Location = New System.Drawing.Point(6, 181)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(242, 234)
        Me.Panel1.TabIndex = 99
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(4, 63)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(207, 16)
        Me.Label11.TabIndex = 101
        Me.Label11.Text = "How much exp will lose per hour?:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 124)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(246, 45)
        Me.Label9.TabIndex = 100
        Me.Label9.Text = "This is sample how much Exp will lose if the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "member is absent for a while." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cha" & _
            "nge the hour values up and down:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(-2, 108)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(247, 13)
        Me.Label10.TabIndex = 99
        Me.Label10.Text = "________________________________________"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(-3, 47)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(247, 13)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "________________________________________"
        '
        'RankNames
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(707, 561)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TxRankLv)
        Me.Controls.Add(Me.ChangeBtn)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxRnkPoints)
        Me.Controls.Add(Me.RankLV)
        Me.Controls.Add(Me.SaveRankBtn)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxExp)
        Me.Controls.Add(Me.TxRank)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RankNames"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RankNames"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.HoursAbsentNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoursNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpDownNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxRank As System.Windows.Forms.TextBox
    Friend WithEvents TxExp As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents SaveRankBtn As System.Windows.Forms.Button
    Friend WithEvents DefRankIDBtn As System.Windows.Forms.Button
    Friend WithEvents RankLV As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxRnkPoints As System.Windows.Forms.TextBox
    Friend WithEvents DefRankEXPBtn As System.Windows.Forms.Button
    Friend WithEvents DefRankPointsBtn As System.Windows.Forms.Button
    Friend WithEvents ChangeBtn As System.Windows.Forms.Button
    Friend WithEvents TxRankLv As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HoursAbsentNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents ExpDownLbl As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents HoursNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DaysLbl As System.Windows.Forms.Label
    Friend WithEvents ExpDownNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
