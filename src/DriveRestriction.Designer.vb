<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DriveRestriction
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
        Me.NoHideExit = New System.Windows.Forms.CheckBox
        Me.Button48 = New System.Windows.Forms.Button
        Me.DrivesExit = New System.Windows.Forms.CheckBox
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.CheckAllRDAB = New System.Windows.Forms.CheckBox
        Me.Button15 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.RDAB_Z = New System.Windows.Forms.CheckBox
        Me.RDAB_Y = New System.Windows.Forms.CheckBox
        Me.RDAB_X = New System.Windows.Forms.CheckBox
        Me.RDAB_W = New System.Windows.Forms.CheckBox
        Me.RDAB_V = New System.Windows.Forms.CheckBox
        Me.RDAB_U = New System.Windows.Forms.CheckBox
        Me.RDAB_T = New System.Windows.Forms.CheckBox
        Me.RDAB_S = New System.Windows.Forms.CheckBox
        Me.RDAB_R = New System.Windows.Forms.CheckBox
        Me.RDAB_Q = New System.Windows.Forms.CheckBox
        Me.RDAB_P = New System.Windows.Forms.CheckBox
        Me.RDAB_O = New System.Windows.Forms.CheckBox
        Me.RDAB_N = New System.Windows.Forms.CheckBox
        Me.RDAB_M = New System.Windows.Forms.CheckBox
        Me.RDAB_L = New System.Windows.Forms.CheckBox
        Me.RDAB_K = New System.Windows.Forms.CheckBox
        Me.RDAB_J = New System.Windows.Forms.CheckBox
        Me.RDAB_I = New System.Windows.Forms.CheckBox
        Me.RDAB_H = New System.Windows.Forms.CheckBox
        Me.RDAB_G = New System.Windows.Forms.CheckBox
        Me.RDAB_F = New System.Windows.Forms.CheckBox
        Me.RDAB_E = New System.Windows.Forms.CheckBox
        Me.RDAB_D = New System.Windows.Forms.CheckBox
        Me.RDAB_C = New System.Windows.Forms.CheckBox
        Me.RDAB_B = New System.Windows.Forms.CheckBox
        Me.RDAB_A = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.CheckAllHDB = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button18 = New System.Windows.Forms.Button
        Me.HDB_Z = New System.Windows.Forms.CheckBox
        Me.HDB_Y = New System.Windows.Forms.CheckBox
        Me.HDB_X = New System.Windows.Forms.CheckBox
        Me.HDB_W = New System.Windows.Forms.CheckBox
        Me.HDB_V = New System.Windows.Forms.CheckBox
        Me.HDB_U = New System.Windows.Forms.CheckBox
        Me.HDB_T = New System.Windows.Forms.CheckBox
        Me.HDB_S = New System.Windows.Forms.CheckBox
        Me.HDB_R = New System.Windows.Forms.CheckBox
        Me.HDB_Q = New System.Windows.Forms.CheckBox
        Me.HDB_P = New System.Windows.Forms.CheckBox
        Me.HDB_O = New System.Windows.Forms.CheckBox
        Me.HDB_N = New System.Windows.Forms.CheckBox
        Me.HDB_M = New System.Windows.Forms.CheckBox
        Me.HDB_L = New System.Windows.Forms.CheckBox
        Me.HDB_K = New System.Windows.Forms.CheckBox
        Me.HDB_J = New System.Windows.Forms.CheckBox
        Me.HDB_I = New System.Windows.Forms.CheckBox
        Me.HDB_H = New System.Windows.Forms.CheckBox
        Me.HDB_G = New System.Windows.Forms.CheckBox
        Me.HDB_F = New System.Windows.Forms.CheckBox
        Me.HDB_E = New System.Windows.Forms.CheckBox
        Me.HDB_D = New System.Windows.Forms.CheckBox
        Me.HDB_C = New System.Windows.Forms.CheckBox
        Me.HDB_B = New System.Windows.Forms.CheckBox
        Me.HDB_A = New System.Windows.Forms.CheckBox
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'NoHideExit
        '
        Me.NoHideExit.AutoSize = True
        Me.NoHideExit.Checked = True
        Me.NoHideExit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.NoHideExit.Location = New System.Drawing.Point(376, 215)
        Me.NoHideExit.Name = "NoHideExit"
        Me.NoHideExit.Size = New System.Drawing.Size(43, 17)
        Me.NoHideExit.TabIndex = 26
        Me.NoHideExit.Text = "Exit"
        Me.NoHideExit.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(307, 210)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(118, 26)
        Me.Button48.TabIndex = 25
        Me.Button48.Text = "Disable and"
        Me.Button48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button48.UseVisualStyleBackColor = True
        '
        'DrivesExit
        '
        Me.DrivesExit.AutoSize = True
        Me.DrivesExit.Checked = True
        Me.DrivesExit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DrivesExit.Location = New System.Drawing.Point(516, 215)
        Me.DrivesExit.Name = "DrivesExit"
        Me.DrivesExit.Size = New System.Drawing.Size(43, 17)
        Me.DrivesExit.TabIndex = 24
        Me.DrivesExit.Text = "Exit"
        Me.DrivesExit.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(9, 209)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(84, 27)
        Me.Button49.TabIndex = 23
        Me.Button49.Text = "Open Explorer"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(203, 210)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(98, 26)
        Me.Button47.TabIndex = 22
        Me.Button47.Text = "Restore Default"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(99, 210)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(98, 26)
        Me.Button46.TabIndex = 21
        Me.Button46.Text = "Set as Default"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(431, 210)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(132, 26)
        Me.Button45.TabIndex = 20
        Me.Button45.Text = "Apply Both and"
        Me.Button45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button45.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CheckAllRDAB)
        Me.GroupBox9.Controls.Add(Me.Button15)
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Controls.Add(Me.RDAB_Z)
        Me.GroupBox9.Controls.Add(Me.RDAB_Y)
        Me.GroupBox9.Controls.Add(Me.RDAB_X)
        Me.GroupBox9.Controls.Add(Me.RDAB_W)
        Me.GroupBox9.Controls.Add(Me.RDAB_V)
        Me.GroupBox9.Controls.Add(Me.RDAB_U)
        Me.GroupBox9.Controls.Add(Me.RDAB_T)
        Me.GroupBox9.Controls.Add(Me.RDAB_S)
        Me.GroupBox9.Controls.Add(Me.RDAB_R)
        Me.GroupBox9.Controls.Add(Me.RDAB_Q)
        Me.GroupBox9.Controls.Add(Me.RDAB_P)
        Me.GroupBox9.Controls.Add(Me.RDAB_O)
        Me.GroupBox9.Controls.Add(Me.RDAB_N)
        Me.GroupBox9.Controls.Add(Me.RDAB_M)
        Me.GroupBox9.Controls.Add(Me.RDAB_L)
        Me.GroupBox9.Controls.Add(Me.RDAB_K)
        Me.GroupBox9.Controls.Add(Me.RDAB_J)
        Me.GroupBox9.Controls.Add(Me.RDAB_I)
        Me.GroupBox9.Controls.Add(Me.RDAB_H)
        Me.GroupBox9.Controls.Add(Me.RDAB_G)
        Me.GroupBox9.Controls.Add(Me.RDAB_F)
        Me.GroupBox9.Controls.Add(Me.RDAB_E)
        Me.GroupBox9.Controls.Add(Me.RDAB_D)
        Me.GroupBox9.Controls.Add(Me.RDAB_C)
        Me.GroupBox9.Controls.Add(Me.RDAB_B)
        Me.GroupBox9.Controls.Add(Me.RDAB_A)
        Me.GroupBox9.Location = New System.Drawing.Point(12, 113)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(550, 89)
        Me.GroupBox9.TabIndex = 19
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Restrict Drive Access"
        '
        'CheckAllRDAB
        '
        Me.CheckAllRDAB.AutoSize = True
        Me.CheckAllRDAB.Location = New System.Drawing.Point(404, 65)
        Me.CheckAllRDAB.Name = "CheckAllRDAB"
        Me.CheckAllRDAB.Size = New System.Drawing.Size(71, 17)
        Me.CheckAllRDAB.TabIndex = 28
        Me.CheckAllRDAB.Text = "Check All"
        Me.CheckAllRDAB.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(477, 60)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(59, 22)
        Me.Button15.TabIndex = 29
        Me.Button15.Text = "Apply"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(398, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(139, 39)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Check any drives you want" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to restrict or just un" & _
            "check all" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "boxes to disable restriction."
        '
        'RDAB_Z
        '
        Me.RDAB_Z.AutoSize = True
        Me.RDAB_Z.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_Z.Location = New System.Drawing.Point(301, 65)
        Me.RDAB_Z.Name = "RDAB_Z"
        Me.RDAB_Z.Size = New System.Drawing.Size(34, 17)
        Me.RDAB_Z.TabIndex = 25
        Me.RDAB_Z.Text = "Z"
        Me.RDAB_Z.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_Z.UseVisualStyleBackColor = True
        '
        'RDAB_Y
        '
        Me.RDAB_Y.AutoSize = True
        Me.RDAB_Y.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_Y.Location = New System.Drawing.Point(259, 65)
        Me.RDAB_Y.Name = "RDAB_Y"
        Me.RDAB_Y.Size = New System.Drawing.Size(34, 17)
        Me.RDAB_Y.TabIndex = 24
        Me.RDAB_Y.Text = "Y"
        Me.RDAB_Y.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_Y.UseVisualStyleBackColor = True
        '
        'RDAB_X
        '
        Me.RDAB_X.AutoSize = True
        Me.RDAB_X.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_X.Location = New System.Drawing.Point(218, 65)
        Me.RDAB_X.Name = "RDAB_X"
        Me.RDAB_X.Size = New System.Drawing.Size(34, 17)
        Me.RDAB_X.TabIndex = 23
        Me.RDAB_X.Text = "X"
        Me.RDAB_X.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_X.UseVisualStyleBackColor = True
        '
        'RDAB_W
        '
        Me.RDAB_W.AutoSize = True
        Me.RDAB_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_W.Location = New System.Drawing.Point(175, 65)
        Me.RDAB_W.Name = "RDAB_W"
        Me.RDAB_W.Size = New System.Drawing.Size(38, 17)
        Me.RDAB_W.TabIndex = 22
        Me.RDAB_W.Text = "W"
        Me.RDAB_W.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_W.UseVisualStyleBackColor = True
        '
        'RDAB_V
        '
        Me.RDAB_V.AutoSize = True
        Me.RDAB_V.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_V.Location = New System.Drawing.Point(134, 65)
        Me.RDAB_V.Name = "RDAB_V"
        Me.RDAB_V.Size = New System.Drawing.Size(34, 17)
        Me.RDAB_V.TabIndex = 21
        Me.RDAB_V.Text = "V"
        Me.RDAB_V.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_V.UseVisualStyleBackColor = True
        '
        'RDAB_U
        '
        Me.RDAB_U.AutoSize = True
        Me.RDAB_U.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_U.Location = New System.Drawing.Point(94, 65)
        Me.RDAB_U.Name = "RDAB_U"
        Me.RDAB_U.Size = New System.Drawing.Size(35, 17)
        Me.RDAB_U.TabIndex = 20
        Me.RDAB_U.Text = "U"
        Me.RDAB_U.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_U.UseVisualStyleBackColor = True
        '
        'RDAB_T
        '
        Me.RDAB_T.AutoSize = True
        Me.RDAB_T.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_T.Location = New System.Drawing.Point(55, 65)
        Me.RDAB_T.Name = "RDAB_T"
        Me.RDAB_T.Size = New System.Drawing.Size(34, 17)
        Me.RDAB_T.TabIndex = 19
        Me.RDAB_T.Text = "T"
        Me.RDAB_T.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_T.UseVisualStyleBackColor = True
        '
        'RDAB_S
        '
        Me.RDAB_S.AutoSize = True
        Me.RDAB_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_S.Location = New System.Drawing.Point(13, 65)
        Me.RDAB_S.Name = "RDAB_S"
        Me.RDAB_S.Size = New System.Drawing.Size(34, 17)
        Me.RDAB_S.TabIndex = 18
        Me.RDAB_S.Text = "S"
        Me.RDAB_S.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_S.UseVisualStyleBackColor = True
        '
        'RDAB_R
        '
        Me.RDAB_R.AutoSize = True
        Me.RDAB_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_R.Location = New System.Drawing.Point(345, 42)
        Me.RDAB_R.Name = "RDAB_R"
        Me.RDAB_R.Size = New System.Drawing.Size(35, 17)
        Me.RDAB_R.TabIndex = 17
        Me.RDAB_R.Text = "R"
        Me.RDAB_R.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_R.UseVisualStyleBackColor = True
        '
        'RDAB_Q
        '
        Me.RDAB_Q.AutoSize = True
        Me.RDAB_Q.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_Q.Location = New System.Drawing.Point(301, 42)
        Me.RDAB_Q.Name = "RDAB_Q"
        Me.RDAB_Q.Size = New System.Drawing.Size(35, 17)
        Me.RDAB_Q.TabIndex = 16
        Me.RDAB_Q.Text = "Q"
        Me.RDAB_Q.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_Q.UseVisualStyleBackColor = True
        '
        'RDAB_P
        '
        Me.RDAB_P.AutoSize = True
        Me.RDAB_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_P.Location = New System.Drawing.Point(259, 42)
        Me.RDAB_P.Name = "RDAB_P"
        Me.RDAB_P.Size = New System.Drawing.Size(34, 17)
        Me.RDAB_P.TabIndex = 15
        Me.RDAB_P.Text = "P"
        Me.RDAB_P.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_P.UseVisualStyleBackColor = True
        '
        'RDAB_O
        '
        Me.RDAB_O.AutoSize = True
        Me.RDAB_O.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_O.Location = New System.Drawing.Point(217, 42)
        Me.RDAB_O.Name = "RDAB_O"
        Me.RDAB_O.Size = New System.Drawing.Size(35, 17)
        Me.RDAB_O.TabIndex = 14
        Me.RDAB_O.Text = "O"
        Me.RDAB_O.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_O.UseVisualStyleBackColor = True
        '
        'RDAB_N
        '
        Me.RDAB_N.AutoSize = True
        Me.RDAB_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_N.Location = New System.Drawing.Point(175, 42)
        Me.RDAB_N.Name = "RDAB_N"
        Me.RDAB_N.Size = New System.Drawing.Size(35, 17)
        Me.RDAB_N.TabIndex = 13
        Me.RDAB_N.Text = "N"
        Me.RDAB_N.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_N.UseVisualStyleBackColor = True
        '
        'RDAB_M
        '
        Me.RDAB_M.AutoSize = True
        Me.RDAB_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_M.Location = New System.Drawing.Point(134, 42)
        Me.RDAB_M.Name = "RDAB_M"
        Me.RDAB_M.Size = New System.Drawing.Size(36, 17)
        Me.RDAB_M.TabIndex = 12
        Me.RDAB_M.Text = "M"
        Me.RDAB_M.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_M.UseVisualStyleBackColor = True
        '
        'RDAB_L
        '
        Me.RDAB_L.AutoSize = True
        Me.RDAB_L.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_L.Location = New System.Drawing.Point(94, 42)
        Me.RDAB_L.Name = "RDAB_L"
        Me.RDAB_L.Size = New System.Drawing.Size(33, 17)
        Me.RDAB_L.TabIndex = 11
        Me.RDAB_L.Text = "L"
        Me.RDAB_L.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_L.UseVisualStyleBackColor = True
        '
        'RDAB_K
        '
        Me.RDAB_K.AutoSize = True
        Me.RDAB_K.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_K.Location = New System.Drawing.Point(55, 42)
        Me.RDAB_K.Name = "RDAB_K"
        Me.RDAB_K.Size = New System.Drawing.Size(34, 17)
        Me.RDAB_K.TabIndex = 10
        Me.RDAB_K.Text = "K"
        Me.RDAB_K.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_K.UseVisualStyleBackColor = True
        '
        'RDAB_J
        '
        Me.RDAB_J.AutoSize = True
        Me.RDAB_J.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_J.Location = New System.Drawing.Point(13, 42)
        Me.RDAB_J.Name = "RDAB_J"
        Me.RDAB_J.Size = New System.Drawing.Size(32, 17)
        Me.RDAB_J.TabIndex = 9
        Me.RDAB_J.Text = "J"
        Me.RDAB_J.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_J.UseVisualStyleBackColor = True
        '
        'RDAB_I
        '
        Me.RDAB_I.AutoSize = True
        Me.RDAB_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_I.Location = New System.Drawing.Point(345, 19)
        Me.RDAB_I.Name = "RDAB_I"
        Me.RDAB_I.Size = New System.Drawing.Size(30, 17)
        Me.RDAB_I.TabIndex = 8
        Me.RDAB_I.Text = "I"
        Me.RDAB_I.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_I.UseVisualStyleBackColor = True
        '
        'RDAB_H
        '
        Me.RDAB_H.AutoSize = True
        Me.RDAB_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_H.Location = New System.Drawing.Point(301, 19)
        Me.RDAB_H.Name = "RDAB_H"
        Me.RDAB_H.Size = New System.Drawing.Size(35, 17)
        Me.RDAB_H.TabIndex = 7
        Me.RDAB_H.Text = "H"
        Me.RDAB_H.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_H.UseVisualStyleBackColor = True
        '
        'RDAB_G
        '
        Me.RDAB_G.AutoSize = True
        Me.RDAB_G.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_G.Location = New System.Drawing.Point(259, 19)
        Me.RDAB_G.Name = "RDAB_G"
        Me.RDAB_G.Size = New System.Drawing.Size(35, 17)
        Me.RDAB_G.TabIndex = 6
        Me.RDAB_G.Text = "G"
        Me.RDAB_G.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_G.UseVisualStyleBackColor = True
        '
        'RDAB_F
        '
        Me.RDAB_F.AutoSize = True
        Me.RDAB_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_F.Location = New System.Drawing.Point(217, 19)
        Me.RDAB_F.Name = "RDAB_F"
        Me.RDAB_F.Size = New System.Drawing.Size(33, 17)
        Me.RDAB_F.TabIndex = 5
        Me.RDAB_F.Text = "F"
        Me.RDAB_F.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_F.UseVisualStyleBackColor = True
        '
        'RDAB_E
        '
        Me.RDAB_E.AutoSize = True
        Me.RDAB_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_E.Location = New System.Drawing.Point(175, 19)
        Me.RDAB_E.Name = "RDAB_E"
        Me.RDAB_E.Size = New System.Drawing.Size(34, 17)
        Me.RDAB_E.TabIndex = 4
        Me.RDAB_E.Text = "E"
        Me.RDAB_E.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_E.UseVisualStyleBackColor = True
        '
        'RDAB_D
        '
        Me.RDAB_D.AutoSize = True
        Me.RDAB_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_D.Location = New System.Drawing.Point(134, 19)
        Me.RDAB_D.Name = "RDAB_D"
        Me.RDAB_D.Size = New System.Drawing.Size(35, 17)
        Me.RDAB_D.TabIndex = 3
        Me.RDAB_D.Text = "D"
        Me.RDAB_D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_D.UseVisualStyleBackColor = True
        '
        'RDAB_C
        '
        Me.RDAB_C.AutoSize = True
        Me.RDAB_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_C.Location = New System.Drawing.Point(94, 19)
        Me.RDAB_C.Name = "RDAB_C"
        Me.RDAB_C.Size = New System.Drawing.Size(34, 17)
        Me.RDAB_C.TabIndex = 2
        Me.RDAB_C.Text = "C"
        Me.RDAB_C.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_C.UseVisualStyleBackColor = True
        '
        'RDAB_B
        '
        Me.RDAB_B.AutoSize = True
        Me.RDAB_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_B.Location = New System.Drawing.Point(55, 19)
        Me.RDAB_B.Name = "RDAB_B"
        Me.RDAB_B.Size = New System.Drawing.Size(34, 17)
        Me.RDAB_B.TabIndex = 1
        Me.RDAB_B.Text = "B"
        Me.RDAB_B.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_B.UseVisualStyleBackColor = True
        '
        'RDAB_A
        '
        Me.RDAB_A.AutoSize = True
        Me.RDAB_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDAB_A.Location = New System.Drawing.Point(13, 19)
        Me.RDAB_A.Name = "RDAB_A"
        Me.RDAB_A.Size = New System.Drawing.Size(34, 17)
        Me.RDAB_A.TabIndex = 0
        Me.RDAB_A.Text = "A"
        Me.RDAB_A.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RDAB_A.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckAllHDB)
        Me.GroupBox8.Controls.Add(Me.Label2)
        Me.GroupBox8.Controls.Add(Me.Button18)
        Me.GroupBox8.Controls.Add(Me.HDB_Z)
        Me.GroupBox8.Controls.Add(Me.HDB_Y)
        Me.GroupBox8.Controls.Add(Me.HDB_X)
        Me.GroupBox8.Controls.Add(Me.HDB_W)
        Me.GroupBox8.Controls.Add(Me.HDB_V)
        Me.GroupBox8.Controls.Add(Me.HDB_U)
        Me.GroupBox8.Controls.Add(Me.HDB_T)
        Me.GroupBox8.Controls.Add(Me.HDB_S)
        Me.GroupBox8.Controls.Add(Me.HDB_R)
        Me.GroupBox8.Controls.Add(Me.HDB_Q)
        Me.GroupBox8.Controls.Add(Me.HDB_P)
        Me.GroupBox8.Controls.Add(Me.HDB_O)
        Me.GroupBox8.Controls.Add(Me.HDB_N)
        Me.GroupBox8.Controls.Add(Me.HDB_M)
        Me.GroupBox8.Controls.Add(Me.HDB_L)
        Me.GroupBox8.Controls.Add(Me.HDB_K)
        Me.GroupBox8.Controls.Add(Me.HDB_J)
        Me.GroupBox8.Controls.Add(Me.HDB_I)
        Me.GroupBox8.Controls.Add(Me.HDB_H)
        Me.GroupBox8.Controls.Add(Me.HDB_G)
        Me.GroupBox8.Controls.Add(Me.HDB_F)
        Me.GroupBox8.Controls.Add(Me.HDB_E)
        Me.GroupBox8.Controls.Add(Me.HDB_D)
        Me.GroupBox8.Controls.Add(Me.HDB_C)
        Me.GroupBox8.Controls.Add(Me.HDB_B)
        Me.GroupBox8.Controls.Add(Me.HDB_A)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(550, 91)
        Me.GroupBox8.TabIndex = 18
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Hide Drive"
        '
        'CheckAllHDB
        '
        Me.CheckAllHDB.AutoSize = True
        Me.CheckAllHDB.Location = New System.Drawing.Point(404, 66)
        Me.CheckAllHDB.Name = "CheckAllHDB"
        Me.CheckAllHDB.Size = New System.Drawing.Size(71, 17)
        Me.CheckAllHDB.TabIndex = 28
        Me.CheckAllHDB.Text = "Check All"
        Me.CheckAllHDB.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(401, 16)
        Me.Label2.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 39)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Check any drives you want" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to hide or just un" & _
            "check all" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "boxes to show all drives."
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(477, 60)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(59, 22)
        Me.Button18.TabIndex = 26
        Me.Button18.Text = "Apply"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'HDB_Z
        '
        Me.HDB_Z.AutoSize = True
        Me.HDB_Z.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_Z.Location = New System.Drawing.Point(301, 65)
        Me.HDB_Z.Name = "HDB_Z"
        Me.HDB_Z.Size = New System.Drawing.Size(34, 17)
        Me.HDB_Z.TabIndex = 25
        Me.HDB_Z.Text = "Z"
        Me.HDB_Z.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_Z.UseVisualStyleBackColor = True
        '
        'HDB_Y
        '
        Me.HDB_Y.AutoSize = True
        Me.HDB_Y.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_Y.Location = New System.Drawing.Point(259, 65)
        Me.HDB_Y.Name = "HDB_Y"
        Me.HDB_Y.Size = New System.Drawing.Size(34, 17)
        Me.HDB_Y.TabIndex = 24
        Me.HDB_Y.Text = "Y"
        Me.HDB_Y.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_Y.UseVisualStyleBackColor = True
        '
        'HDB_X
        '
        Me.HDB_X.AutoSize = True
        Me.HDB_X.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_X.Location = New System.Drawing.Point(217, 65)
        Me.HDB_X.Name = "HDB_X"
        Me.HDB_X.Size = New System.Drawing.Size(34, 17)
        Me.HDB_X.TabIndex = 23
        Me.HDB_X.Text = "X"
        Me.HDB_X.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_X.UseVisualStyleBackColor = True
        '
        'HDB_W
        '
        Me.HDB_W.AutoSize = True
        Me.HDB_W.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_W.Location = New System.Drawing.Point(175, 65)
        Me.HDB_W.Name = "HDB_W"
        Me.HDB_W.Size = New System.Drawing.Size(38, 17)
        Me.HDB_W.TabIndex = 22
        Me.HDB_W.Text = "W"
        Me.HDB_W.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_W.UseVisualStyleBackColor = True
        '
        'HDB_V
        '
        Me.HDB_V.AutoSize = True
        Me.HDB_V.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_V.Location = New System.Drawing.Point(134, 65)
        Me.HDB_V.Name = "HDB_V"
        Me.HDB_V.Size = New System.Drawing.Size(34, 17)
        Me.HDB_V.TabIndex = 21
        Me.HDB_V.Text = "V"
        Me.HDB_V.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_V.UseVisualStyleBackColor = True
        '
        'HDB_U
        '
        Me.HDB_U.AutoSize = True
        Me.HDB_U.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_U.Location = New System.Drawing.Point(94, 65)
        Me.HDB_U.Name = "HDB_U"
        Me.HDB_U.Size = New System.Drawing.Size(35, 17)
        Me.HDB_U.TabIndex = 20
        Me.HDB_U.Text = "U"
        Me.HDB_U.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_U.UseVisualStyleBackColor = True
        '
        'HDB_T
        '
        Me.HDB_T.AutoSize = True
        Me.HDB_T.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_T.Location = New System.Drawing.Point(55, 65)
        Me.HDB_T.Name = "HDB_T"
        Me.HDB_T.Size = New System.Drawing.Size(34, 17)
        Me.HDB_T.TabIndex = 19
        Me.HDB_T.Text = "T"
        Me.HDB_T.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_T.UseVisualStyleBackColor = True
        '
        'HDB_S
        '
        Me.HDB_S.AutoSize = True
        Me.HDB_S.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_S.Location = New System.Drawing.Point(13, 65)
        Me.HDB_S.Name = "HDB_S"
        Me.HDB_S.Size = New System.Drawing.Size(34, 17)
        Me.HDB_S.TabIndex = 18
        Me.HDB_S.Text = "S"
        Me.HDB_S.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_S.UseVisualStyleBackColor = True
        '
        'HDB_R
        '
        Me.HDB_R.AutoSize = True
        Me.HDB_R.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_R.Location = New System.Drawing.Point(345, 42)
        Me.HDB_R.Name = "HDB_R"
        Me.HDB_R.Size = New System.Drawing.Size(35, 17)
        Me.HDB_R.TabIndex = 17
        Me.HDB_R.Text = "R"
        Me.HDB_R.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_R.UseVisualStyleBackColor = True
        '
        'HDB_Q
        '
        Me.HDB_Q.AutoSize = True
        Me.HDB_Q.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_Q.Location = New System.Drawing.Point(301, 42)
        Me.HDB_Q.Name = "HDB_Q"
        Me.HDB_Q.Size = New System.Drawing.Size(35, 17)
        Me.HDB_Q.TabIndex = 16
        Me.HDB_Q.Text = "Q"
        Me.HDB_Q.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_Q.UseVisualStyleBackColor = True
        '
        'HDB_P
        '
        Me.HDB_P.AutoSize = True
        Me.HDB_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_P.Location = New System.Drawing.Point(259, 42)
        Me.HDB_P.Name = "HDB_P"
        Me.HDB_P.Size = New System.Drawing.Size(34, 17)
        Me.HDB_P.TabIndex = 15
        Me.HDB_P.Text = "P"
        Me.HDB_P.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_P.UseVisualStyleBackColor = True
        '
        'HDB_O
        '
        Me.HDB_O.AutoSize = True
        Me.HDB_O.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_O.Location = New System.Drawing.Point(217, 42)
        Me.HDB_O.Name = "HDB_O"
        Me.HDB_O.Size = New System.Drawing.Size(35, 17)
        Me.HDB_O.TabIndex = 14
        Me.HDB_O.Text = "O"
        Me.HDB_O.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_O.UseVisualStyleBackColor = True
        '
        'HDB_N
        '
        Me.HDB_N.AutoSize = True
        Me.HDB_N.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_N.Location = New System.Drawing.Point(175, 42)
        Me.HDB_N.Name = "HDB_N"
        Me.HDB_N.Size = New System.Drawing.Size(35, 17)
        Me.HDB_N.TabIndex = 13
        Me.HDB_N.Text = "N"
        Me.HDB_N.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_N.UseVisualStyleBackColor = True
        '
        'HDB_M
        '
        Me.HDB_M.AutoSize = True
        Me.HDB_M.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_M.Location = New System.Drawing.Point(134, 42)
        Me.HDB_M.Name = "HDB_M"
        Me.HDB_M.Size = New System.Drawing.Size(36, 17)
        Me.HDB_M.TabIndex = 12
        Me.HDB_M.Text = "M"
        Me.HDB_M.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_M.UseVisualStyleBackColor = True
        '
        'HDB_L
        '
        Me.HDB_L.AutoSize = True
        Me.HDB_L.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_L.Location = New System.Drawing.Point(94, 42)
        Me.HDB_L.Name = "HDB_L"
        Me.HDB_L.Size = New System.Drawing.Size(33, 17)
        Me.HDB_L.TabIndex = 11
        Me.HDB_L.Text = "L"
        Me.HDB_L.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_L.UseVisualStyleBackColor = True
        '
        'HDB_K
        '
        Me.HDB_K.AutoSize = True
        Me.HDB_K.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_K.Location = New System.Drawing.Point(55, 42)
        Me.HDB_K.Name = "HDB_K"
        Me.HDB_K.Size = New System.Drawing.Size(34, 17)
        Me.HDB_K.TabIndex = 10
        Me.HDB_K.Text = "K"
        Me.HDB_K.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_K.UseVisualStyleBackColor = True
        '
        'HDB_J
        '
        Me.HDB_J.AutoSize = True
        Me.HDB_J.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_J.Location = New System.Drawing.Point(13, 42)
        Me.HDB_J.Name = "HDB_J"
        Me.HDB_J.Size = New System.Drawing.Size(32, 17)
        Me.HDB_J.TabIndex = 9
        Me.HDB_J.Text = "J"
        Me.HDB_J.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_J.UseVisualStyleBackColor = True
        '
        'HDB_I
        '
        Me.HDB_I.AutoSize = True
        Me.HDB_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_I.Location = New System.Drawing.Point(345, 19)
        Me.HDB_I.Name = "HDB_I"
        Me.HDB_I.Size = New System.Drawing.Size(30, 17)
        Me.HDB_I.TabIndex = 8
        Me.HDB_I.Text = "I"
        Me.HDB_I.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_I.UseVisualStyleBackColor = True
        '
        'HDB_H
        '
        Me.HDB_H.AutoSize = True
        Me.HDB_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_H.Location = New System.Drawing.Point(301, 19)
        Me.HDB_H.Name = "HDB_H"
        Me.HDB_H.Size = New System.Drawing.Size(35, 17)
        Me.HDB_H.TabIndex = 7
        Me.HDB_H.Text = "H"
        Me.HDB_H.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_H.UseVisualStyleBackColor = True
        '
        'HDB_G
        '
        Me.HDB_G.AutoSize = True
        Me.HDB_G.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_G.Location = New System.Drawing.Point(259, 19)
        Me.HDB_G.Name = "HDB_G"
        Me.HDB_G.Size = New System.Drawing.Size(35, 17)
        Me.HDB_G.TabIndex = 6
        Me.HDB_G.Text = "G"
        Me.HDB_G.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_G.UseVisualStyleBackColor = True
        '
        'HDB_F
        '
        Me.HDB_F.AutoSize = True
        Me.HDB_F.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_F.Location = New System.Drawing.Point(217, 19)
        Me.HDB_F.Name = "HDB_F"
        Me.HDB_F.Size = New System.Drawing.Size(33, 17)
        Me.HDB_F.TabIndex = 5
        Me.HDB_F.Text = "F"
        Me.HDB_F.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_F.UseVisualStyleBackColor = True
        '
        'HDB_E
        '
        Me.HDB_E.AutoSize = True
        Me.HDB_E.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_E.Location = New System.Drawing.Point(175, 19)
        Me.HDB_E.Name = "HDB_E"
        Me.HDB_E.Size = New System.Drawing.Size(34, 17)
        Me.HDB_E.TabIndex = 4
        Me.HDB_E.Text = "E"
        Me.HDB_E.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_E.UseVisualStyleBackColor = True
        '
        'HDB_D
        '
        Me.HDB_D.AutoSize = True
        Me.HDB_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_D.Location = New System.Drawing.Point(134, 19)
        Me.HDB_D.Name = "HDB_D"
        Me.HDB_D.Size = New System.Drawing.Size(35, 17)
        Me.HDB_D.TabIndex = 3
        Me.HDB_D.Text = "D"
        Me.HDB_D.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_D.UseVisualStyleBackColor = True
        '
        'HDB_C
        '
        Me.HDB_C.AutoSize = True
        Me.HDB_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_C.Location = New System.Drawing.Point(94, 19)
        Me.HDB_C.Name = "HDB_C"
        Me.HDB_C.Size = New System.Drawing.Size(34, 17)
        Me.HDB_C.TabIndex = 2
        Me.HDB_C.Text = "C"
        Me.HDB_C.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_C.UseVisualStyleBackColor = True
        '
        'HDB_B
        '
        Me.HDB_B.AutoSize = True
        Me.HDB_B.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_B.Location = New System.Drawing.Point(55, 19)
        Me.HDB_B.Name = "HDB_B"
        Me.HDB_B.Size = New System.Drawing.Size(34, 17)
        Me.HDB_B.TabIndex = 1
        Me.HDB_B.Text = "B"
        Me.HDB_B.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_B.UseVisualStyleBackColor = True
        '
        'HDB_A
        '
        Me.HDB_A.AutoSize = True
        Me.HDB_A.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HDB_A.Location = New System.Drawing.Point(13, 19)
        Me.HDB_A.Name = "HDB_A"
        Me.HDB_A.Size = New System.Drawing.Size(34, 17)
        Me.HDB_A.TabIndex = 0
        Me.HDB_A.Text = "A"
        Me.HDB_A.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HDB_A.UseVisualStyleBackColor = True
        '
        'DriveRestriction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(569, 244)
        Me.Controls.Add(Me.NoHideExit)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.DrivesExit)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Name = "DriveRestriction"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DriveRestriction"
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NoHideExit As System.Windows.Forms.CheckBox
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents DrivesExit As System.Windows.Forms.CheckBox
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckAllRDAB As System.Windows.Forms.CheckBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RDAB_Z As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_Y As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_X As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_W As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_V As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_U As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_T As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_S As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_R As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_Q As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_P As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_O As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_N As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_M As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_L As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_K As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_J As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_I As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_H As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_G As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_F As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_E As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_D As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_C As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_B As System.Windows.Forms.CheckBox
    Friend WithEvents RDAB_A As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckAllHDB As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents HDB_Z As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_Y As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_X As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_W As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_V As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_U As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_T As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_S As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_R As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_Q As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_P As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_O As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_N As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_M As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_L As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_K As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_J As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_I As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_H As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_G As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_F As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_E As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_D As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_C As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_B As System.Windows.Forms.CheckBox
    Friend WithEvents HDB_A As System.Windows.Forms.CheckBox
End Class
