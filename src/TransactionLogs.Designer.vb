<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransactionLogs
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
        Me.AllHistoryLogsLV = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LoadHistoryBtn = New System.Windows.Forms.Button()
        Me.SearchBoxTx = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NameRDBtn = New System.Windows.Forms.RadioButton()
        Me.DescRDBtn = New System.Windows.Forms.RadioButton()
        Me.PointsRDBtn = New System.Windows.Forms.RadioButton()
        Me.IDRDBtn = New System.Windows.Forms.RadioButton()
        Me.DateRDBtn = New System.Windows.Forms.RadioButton()
        Me.SearchBtn = New System.Windows.Forms.Button()
        Me.SearchChk = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'AllHistoryLogsLV
        '
        Me.AllHistoryLogsLV.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.AllHistoryLogsLV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AllHistoryLogsLV.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AllHistoryLogsLV.BackgroundImageTiled = True
        Me.AllHistoryLogsLV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AllHistoryLogsLV.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.AllHistoryLogsLV.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AllHistoryLogsLV.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AllHistoryLogsLV.FullRowSelect = True
        Me.AllHistoryLogsLV.GridLines = True
        Me.AllHistoryLogsLV.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.AllHistoryLogsLV.HideSelection = False
        Me.AllHistoryLogsLV.Location = New System.Drawing.Point(12, 41)
        Me.AllHistoryLogsLV.MultiSelect = False
        Me.AllHistoryLogsLV.Name = "AllHistoryLogsLV"
        Me.AllHistoryLogsLV.Size = New System.Drawing.Size(880, 509)
        Me.AllHistoryLogsLV.TabIndex = 33
        Me.AllHistoryLogsLV.UseCompatibleStateImageBehavior = False
        Me.AllHistoryLogsLV.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "No."
        Me.ColumnHeader1.Width = 75
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "ID NO."
        Me.ColumnHeader2.Width = 0
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "[PC] : NAME"
        Me.ColumnHeader3.Width = 100
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "ITEM DESCRIPTION"
        Me.ColumnHeader4.Width = 500
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Points"
        Me.ColumnHeader5.Width = 65
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "DATE"
        Me.ColumnHeader6.Width = 137
        '
        'LoadHistoryBtn
        '
        Me.LoadHistoryBtn.Location = New System.Drawing.Point(12, 12)
        Me.LoadHistoryBtn.Name = "LoadHistoryBtn"
        Me.LoadHistoryBtn.Size = New System.Drawing.Size(75, 23)
        Me.LoadHistoryBtn.TabIndex = 34
        Me.LoadHistoryBtn.Text = "Load History"
        Me.LoadHistoryBtn.UseVisualStyleBackColor = True
        '
        'SearchBoxTx
        '
        Me.SearchBoxTx.Location = New System.Drawing.Point(146, 12)
        Me.SearchBoxTx.Name = "SearchBoxTx"
        Me.SearchBoxTx.Size = New System.Drawing.Size(268, 20)
        Me.SearchBoxTx.TabIndex = 35
        Me.SearchBoxTx.Text = "search here..."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(99, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Search:"
        '
        'NameRDBtn
        '
        Me.NameRDBtn.AutoSize = True
        Me.NameRDBtn.Checked = True
        Me.NameRDBtn.Location = New System.Drawing.Point(544, 12)
        Me.NameRDBtn.Name = "NameRDBtn"
        Me.NameRDBtn.Size = New System.Drawing.Size(129, 17)
        Me.NameRDBtn.TabIndex = 37
        Me.NameRDBtn.TabStop = True
        Me.NameRDBtn.Text = "[PC] and Player Name"
        Me.NameRDBtn.UseVisualStyleBackColor = True
        '
        'DescRDBtn
        '
        Me.DescRDBtn.AutoSize = True
        Me.DescRDBtn.Location = New System.Drawing.Point(676, 12)
        Me.DescRDBtn.Name = "DescRDBtn"
        Me.DescRDBtn.Size = New System.Drawing.Size(101, 17)
        Me.DescRDBtn.TabIndex = 38
        Me.DescRDBtn.Text = "Item Description"
        Me.DescRDBtn.UseVisualStyleBackColor = True
        '
        'PointsRDBtn
        '
        Me.PointsRDBtn.AutoSize = True
        Me.PointsRDBtn.Location = New System.Drawing.Point(783, 12)
        Me.PointsRDBtn.Name = "PointsRDBtn"
        Me.PointsRDBtn.Size = New System.Drawing.Size(54, 17)
        Me.PointsRDBtn.TabIndex = 38
        Me.PointsRDBtn.Text = "Points"
        Me.PointsRDBtn.UseVisualStyleBackColor = True
        '
        'IDRDBtn
        '
        Me.IDRDBtn.AutoSize = True
        Me.IDRDBtn.Location = New System.Drawing.Point(482, 12)
        Me.IDRDBtn.Name = "IDRDBtn"
        Me.IDRDBtn.Size = New System.Drawing.Size(56, 17)
        Me.IDRDBtn.TabIndex = 38
        Me.IDRDBtn.Text = "ID No."
        Me.IDRDBtn.UseVisualStyleBackColor = True
        '
        'DateRDBtn
        '
        Me.DateRDBtn.AutoSize = True
        Me.DateRDBtn.Location = New System.Drawing.Point(843, 12)
        Me.DateRDBtn.Name = "DateRDBtn"
        Me.DateRDBtn.Size = New System.Drawing.Size(48, 17)
        Me.DateRDBtn.TabIndex = 38
        Me.DateRDBtn.Text = "Date"
        Me.DateRDBtn.UseVisualStyleBackColor = True
        '
        'SearchBtn
        '
        Me.SearchBtn.Enabled = False
        Me.SearchBtn.Location = New System.Drawing.Point(420, 10)
        Me.SearchBtn.Name = "SearchBtn"
        Me.SearchBtn.Size = New System.Drawing.Size(56, 23)
        Me.SearchBtn.TabIndex = 39
        Me.SearchBtn.Text = ">>"
        Me.SearchBtn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SearchBtn.UseVisualStyleBackColor = True
        '
        'SearchChk
        '
        Me.SearchChk.AutoSize = True
        Me.SearchChk.Location = New System.Drawing.Point(425, 15)
        Me.SearchChk.Name = "SearchChk"
        Me.SearchChk.Size = New System.Drawing.Size(15, 14)
        Me.SearchChk.TabIndex = 40
        Me.SearchChk.UseVisualStyleBackColor = True
        '
        'TransactionLogs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(904, 561)
        Me.Controls.Add(Me.SearchChk)
        Me.Controls.Add(Me.SearchBtn)
        Me.Controls.Add(Me.DateRDBtn)
        Me.Controls.Add(Me.IDRDBtn)
        Me.Controls.Add(Me.PointsRDBtn)
        Me.Controls.Add(Me.DescRDBtn)
        Me.Controls.Add(Me.NameRDBtn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SearchBoxTx)
        Me.Controls.Add(Me.LoadHistoryBtn)
        Me.Controls.Add(Me.AllHistoryLogsLV)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "TransactionLogs"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "TransactionLogs"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AllHistoryLogsLV As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LoadHistoryBtn As System.Windows.Forms.Button
    Friend WithEvents SearchBoxTx As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NameRDBtn As System.Windows.Forms.RadioButton
    Friend WithEvents DescRDBtn As System.Windows.Forms.RadioButton
    Friend WithEvents PointsRDBtn As System.Windows.Forms.RadioButton
    Friend WithEvents IDRDBtn As System.Windows.Forms.RadioButton
    Friend WithEvents DateRDBtn As System.Windows.Forms.RadioButton
    Friend WithEvents SearchBtn As System.Windows.Forms.Button
    Friend WithEvents SearchChk As System.Windows.Forms.CheckBox
End Class
