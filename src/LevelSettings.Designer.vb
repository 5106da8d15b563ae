<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LevelSettings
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DefExpBtn = New System.Windows.Forms.Button
        Me.DefItemMergeBtn = New System.Windows.Forms.Button
        Me.IDLevelTx = New System.Windows.Forms.TextBox
        Me.ChangeBtn = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.ItemMergeLv = New System.Windows.Forms.TextBox
        Me.LevellingLV = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.SaveRankBtn = New System.Windows.Forms.Button
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LevelExpTx = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.DefExpBtn)
        Me.GroupBox1.Controls.Add(Me.DefItemMergeBtn)
        Me.GroupBox1.Font = New System.Drawing.Font("Calibri", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(21, 511)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(189, 44)
        Me.GroupBox1.TabIndex = 102
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Click buttons to set default settings"
        '
        'DefExpBtn
        '
        Me.DefExpBtn.Location = New System.Drawing.Point(15, 15)
        Me.DefExpBtn.Name = "DefExpBtn"
        Me.DefExpBtn.Size = New System.Drawing.Size(75, 21)
        Me.DefExpBtn.TabIndex = 84
        Me.DefExpBtn.Text = "Level Exp"
        Me.DefExpBtn.UseVisualStyleBackColor = True
        '
        'DefItemMergeBtn
        '
        Me.DefItemMergeBtn.Location = New System.Drawing.Point(92, 15)
        Me.DefItemMergeBtn.Name = "DefItemMergeBtn"
        Me.DefItemMergeBtn.Size = New System.Drawing.Size(75, 21)
        Me.DefItemMergeBtn.TabIndex = 84
        Me.DefItemMergeBtn.Text = "Item Merge"
        Me.DefItemMergeBtn.UseVisualStyleBackColor = True
        '
        'IDLevelTx
        '
        Me.IDLevelTx.Font = New System.Drawing.Font("Impact", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDLevelTx.Location = New System.Drawing.Point(44, 45)
        Me.IDLevelTx.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.IDLevelTx.Name = "IDLevelTx"
        Me.IDLevelTx.ReadOnly = True
        Me.IDLevelTx.Size = New System.Drawing.Size(26, 21)
        Me.IDLevelTx.TabIndex = 101
        Me.IDLevelTx.Text = "100"
        '
        'ChangeBtn
        '
        Me.ChangeBtn.Enabled = False
        Me.ChangeBtn.Location = New System.Drawing.Point(282, 42)
        Me.ChangeBtn.Name = "ChangeBtn"
        Me.ChangeBtn.Size = New System.Drawing.Size(52, 24)
        Me.ChangeBtn.TabIndex = 100
        Me.ChangeBtn.Text = "Change"
        Me.ChangeBtn.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(188, 49)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 99
        Me.Label3.Text = "Item Merge:"
        '
        'ItemMergeLv
        '
        Me.ItemMergeLv.Font = New System.Drawing.Font("Impact", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemMergeLv.Location = New System.Drawing.Point(253, 43)
        Me.ItemMergeLv.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ItemMergeLv.Name = "ItemMergeLv"
        Me.ItemMergeLv.Size = New System.Drawing.Size(22, 23)
        Me.ItemMergeLv.TabIndex = 98
        Me.ItemMergeLv.Text = "0"
        Me.ItemMergeLv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LevellingLV
        '
        Me.LevellingLV.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.LevellingLV.FullRowSelect = True
        Me.LevellingLV.GridLines = True
        Me.LevellingLV.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.LevellingLV.HideSelection = False
        Me.LevellingLV.Location = New System.Drawing.Point(19, 74)
        Me.LevellingLV.MultiSelect = False
        Me.LevellingLV.Name = "LevellingLV"
        Me.LevellingLV.Size = New System.Drawing.Size(314, 431)
        Me.LevellingLV.TabIndex = 97
        Me.LevellingLV.UseCompatibleStateImageBehavior = False
        Me.LevellingLV.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Level"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Exp"
        Me.ColumnHeader2.Width = 127
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Max Item Merge"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 95
        '
        'SaveRankBtn
        '
        Me.SaveRankBtn.Enabled = False
        Me.SaveRankBtn.Font = New System.Drawing.Font("Impact", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveRankBtn.Location = New System.Drawing.Point(233, 518)
        Me.SaveRankBtn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SaveRankBtn.Name = "SaveRankBtn"
        Me.SaveRankBtn.Size = New System.Drawing.Size(94, 33)
        Me.SaveRankBtn.TabIndex = 96
        Me.SaveRankBtn.Text = "SAVE"
        Me.SaveRankBtn.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Impact", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(80, 13)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(192, 23)
        Me.Label42.TabIndex = 95
        Me.Label42.Text = "L E V E L L I N G    S Y S T E M"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(76, 49)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 13)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "Exp:"
        '
        'LevelExpTx
        '
        Me.LevelExpTx.Font = New System.Drawing.Font("Impact", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LevelExpTx.Location = New System.Drawing.Point(105, 44)
        Me.LevelExpTx.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.LevelExpTx.Name = "LevelExpTx"
        Me.LevelExpTx.Size = New System.Drawing.Size(82, 23)
        Me.LevelExpTx.TabIndex = 91
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 49)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 13)
        Me.Label2.TabIndex = 103
        Me.Label2.Text = "Lv.:"
        '
        'LevelSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(351, 561)
        Me.Controls.Add(Me.LevelExpTx)
        Me.Controls.Add(Me.ItemMergeLv)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.IDLevelTx)
        Me.Controls.Add(Me.ChangeBtn)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LevellingLV)
        Me.Controls.Add(Me.SaveRankBtn)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "LevelSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LevelSettings"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DefExpBtn As System.Windows.Forms.Button
    Friend WithEvents DefItemMergeBtn As System.Windows.Forms.Button
    Friend WithEvents IDLevelTx As System.Windows.Forms.TextBox
    Friend WithEvents ChangeBtn As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ItemMergeLv As System.Windows.Forms.TextBox
    Friend WithEvents LevellingLV As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents SaveRankBtn As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LevelExpTx As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
