<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ThemesForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ThemesForm))
        Me.OpenColorDialogBtn = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.SaveBtn = New System.Windows.Forms.Button()
        Me.Color1 = New System.Windows.Forms.RadioButton()
        Me.Color2 = New System.Windows.Forms.RadioButton()
        Me.Color3 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Color4 = New System.Windows.Forms.RadioButton()
        Me.UsernameLbl = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PortraitMainPan = New System.Windows.Forms.Panel()
        Me.GameTitleColor = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Color10 = New System.Windows.Forms.RadioButton()
        Me.Color9 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Color6 = New System.Windows.Forms.RadioButton()
        Me.Color5 = New System.Windows.Forms.RadioButton()
        Me.progressinfotxt = New System.Windows.Forms.Label()
        Me.ProgressTitle = New System.Windows.Forms.Label()
        Me.usernamebox = New System.Windows.Forms.TextBox()
        Me.passwordbox = New System.Windows.Forms.TextBox()
        Me.PrcntageLbl = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Color7 = New System.Windows.Forms.RadioButton()
        Me.Color8 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.RefreshBtn = New System.Windows.Forms.Button()
        Me.ThemesLbl = New System.Windows.Forms.Label()
        Me.ThemesComboBx = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ApplyTheme = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ChangeColors = New System.Windows.Forms.GroupBox()
        Me.PortraitMainPan.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ChangeColors.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenColorDialogBtn
        '
        Me.OpenColorDialogBtn.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenColorDialogBtn.Location = New System.Drawing.Point(271, 19)
        Me.OpenColorDialogBtn.Name = "OpenColorDialogBtn"
        Me.OpenColorDialogBtn.Size = New System.Drawing.Size(89, 311)
        Me.OpenColorDialogBtn.TabIndex = 0
        Me.OpenColorDialogBtn.Text = "Choose Color"
        Me.OpenColorDialogBtn.UseVisualStyleBackColor = True
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.ShowHelp = True
        '
        'SaveBtn
        '
        Me.SaveBtn.Location = New System.Drawing.Point(172, 336)
        Me.SaveBtn.Name = "SaveBtn"
        Me.SaveBtn.Size = New System.Drawing.Size(188, 41)
        Me.SaveBtn.TabIndex = 0
        Me.SaveBtn.Text = "Save"
        Me.SaveBtn.UseVisualStyleBackColor = True
        '
        'Color1
        '
        Me.Color1.AutoSize = True
        Me.Color1.BackColor = System.Drawing.Color.Transparent
        Me.Color1.Checked = True
        Me.Color1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color1.Location = New System.Drawing.Point(130, 37)
        Me.Color1.Name = "Color1"
        Me.Color1.Size = New System.Drawing.Size(61, 19)
        Me.Color1.TabIndex = 2
        Me.Color1.TabStop = True
        Me.Color1.Text = "Color1"
        Me.Color1.UseVisualStyleBackColor = False
        '
        'Color2
        '
        Me.Color2.AutoSize = True
        Me.Color2.BackColor = System.Drawing.Color.Transparent
        Me.Color2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color2.Location = New System.Drawing.Point(130, 54)
        Me.Color2.Name = "Color2"
        Me.Color2.Size = New System.Drawing.Size(61, 19)
        Me.Color2.TabIndex = 2
        Me.Color2.TabStop = True
        Me.Color2.Text = "Color2"
        Me.Color2.UseVisualStyleBackColor = False
        '
        'Color3
        '
        Me.Color3.AutoSize = True
        Me.Color3.BackColor = System.Drawing.Color.Transparent
        Me.Color3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color3.Location = New System.Drawing.Point(130, 71)
        Me.Color3.Name = "Color3"
        Me.Color3.Size = New System.Drawing.Size(61, 19)
        Me.Color3.TabIndex = 2
        Me.Color3.TabStop = True
        Me.Color3.Text = "Color3"
        Me.Color3.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(46, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Mouse Leave"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Color4
        '
        Me.Color4.AutoSize = True
        Me.Color4.BackColor = System.Drawing.Color.Transparent
        Me.Color4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color4.Location = New System.Drawing.Point(130, 87)
        Me.Color4.Name = "Color4"
        Me.Color4.Size = New System.Drawing.Size(81, 19)
        Me.Color4.TabIndex = 2
        Me.Color4.TabStop = True
        Me.Color4.Text = "Username"
        Me.Color4.UseVisualStyleBackColor = False
        '
        'UsernameLbl
        '
        Me.UsernameLbl.AutoSize = True
        Me.UsernameLbl.BackColor = System.Drawing.Color.Transparent
        Me.UsernameLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsernameLbl.ForeColor = System.Drawing.Color.DimGray
        Me.UsernameLbl.Location = New System.Drawing.Point(40, 88)
        Me.UsernameLbl.Name = "UsernameLbl"
        Me.UsernameLbl.Size = New System.Drawing.Size(79, 16)
        Me.UsernameLbl.TabIndex = 3
        Me.UsernameLbl.Text = "Username"
        Me.UsernameLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(49, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Button Hover"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(57, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Button Click"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PortraitMainPan
        '
        Me.PortraitMainPan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortraitMainPan.Controls.Add(Me.GameTitleColor)
        Me.PortraitMainPan.Controls.Add(Me.Label4)
        Me.PortraitMainPan.Controls.Add(Me.Color10)
        Me.PortraitMainPan.Controls.Add(Me.Color9)
        Me.PortraitMainPan.Controls.Add(Me.Label5)
        Me.PortraitMainPan.Controls.Add(Me.Label6)
        Me.PortraitMainPan.Controls.Add(Me.Color6)
        Me.PortraitMainPan.Controls.Add(Me.Color5)
        Me.PortraitMainPan.Controls.Add(Me.progressinfotxt)
        Me.PortraitMainPan.Controls.Add(Me.ProgressTitle)
        Me.PortraitMainPan.Controls.Add(Me.usernamebox)
        Me.PortraitMainPan.Controls.Add(Me.passwordbox)
        Me.PortraitMainPan.Controls.Add(Me.PrcntageLbl)
        Me.PortraitMainPan.Controls.Add(Me.UsernameLbl)
        Me.PortraitMainPan.Controls.Add(Me.Label2)
        Me.PortraitMainPan.Controls.Add(Me.ProgressBar1)
        Me.PortraitMainPan.Controls.Add(Me.Color2)
        Me.PortraitMainPan.Controls.Add(Me.Label3)
        Me.PortraitMainPan.Controls.Add(Me.Color3)
        Me.PortraitMainPan.Controls.Add(Me.Label1)
        Me.PortraitMainPan.Controls.Add(Me.Color7)
        Me.PortraitMainPan.Controls.Add(Me.Color8)
        Me.PortraitMainPan.Controls.Add(Me.Color4)
        Me.PortraitMainPan.Controls.Add(Me.Color1)
        Me.PortraitMainPan.Location = New System.Drawing.Point(10, 19)
        Me.PortraitMainPan.Name = "PortraitMainPan"
        Me.PortraitMainPan.Size = New System.Drawing.Size(255, 311)
        Me.PortraitMainPan.TabIndex = 5
        '
        'GameTitleColor
        '
        Me.GameTitleColor.AutoSize = True
        Me.GameTitleColor.BackColor = System.Drawing.Color.Transparent
        Me.GameTitleColor.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GameTitleColor.ForeColor = System.Drawing.Color.DimGray
        Me.GameTitleColor.Location = New System.Drawing.Point(32, 135)
        Me.GameTitleColor.Name = "GameTitleColor"
        Me.GameTitleColor.Size = New System.Drawing.Size(87, 16)
        Me.GameTitleColor.TabIndex = 8
        Me.GameTitleColor.Text = "Game Title Color"
        Me.GameTitleColor.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(25, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Highlighted Labels"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Color10
        '
        Me.Color10.AutoSize = True
        Me.Color10.BackColor = System.Drawing.Color.Transparent
        Me.Color10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color10.Location = New System.Drawing.Point(130, 135)
        Me.Color10.Name = "Color10"
        Me.Color10.Size = New System.Drawing.Size(116, 19)
        Me.Color10.TabIndex = 7
        Me.Color10.TabStop = True
        Me.Color10.Text = "Game Title Color"
        Me.Color10.UseVisualStyleBackColor = False
        '
        'Color9
        '
        Me.Color9.AutoSize = True
        Me.Color9.BackColor = System.Drawing.Color.Transparent
        Me.Color9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color9.Location = New System.Drawing.Point(130, 119)
        Me.Color9.Name = "Color9"
        Me.Color9.Size = New System.Drawing.Size(124, 19)
        Me.Color9.TabIndex = 7
        Me.Color9.TabStop = True
        Me.Color9.Text = "Highlighted Labels"
        Me.Color9.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(43, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 16)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Normal Labels"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.Location = New System.Drawing.Point(145, 228)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Progress Bar"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Color6
        '
        Me.Color6.AutoSize = True
        Me.Color6.BackColor = System.Drawing.Color.Transparent
        Me.Color6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color6.Location = New System.Drawing.Point(145, 241)
        Me.Color6.Name = "Color6"
        Me.Color6.Size = New System.Drawing.Size(93, 19)
        Me.Color6.TabIndex = 2
        Me.Color6.TabStop = True
        Me.Color6.Text = "Progress Bar"
        Me.Color6.UseVisualStyleBackColor = False
        '
        'Color5
        '
        Me.Color5.AutoSize = True
        Me.Color5.BackColor = System.Drawing.Color.Transparent
        Me.Color5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color5.Location = New System.Drawing.Point(130, 103)
        Me.Color5.Name = "Color5"
        Me.Color5.Size = New System.Drawing.Size(103, 19)
        Me.Color5.TabIndex = 2
        Me.Color5.TabStop = True
        Me.Color5.Text = "Normal Labels"
        Me.Color5.UseVisualStyleBackColor = False
        '
        'progressinfotxt
        '
        Me.progressinfotxt.AutoSize = True
        Me.progressinfotxt.BackColor = System.Drawing.Color.Transparent
        Me.progressinfotxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progressinfotxt.ForeColor = System.Drawing.Color.Gray
        Me.progressinfotxt.Location = New System.Drawing.Point(20, 247)
        Me.progressinfotxt.Name = "progressinfotxt"
        Me.progressinfotxt.Size = New System.Drawing.Size(100, 13)
        Me.progressinfotxt.TabIndex = 0
        Me.progressinfotxt.Text = "Setting Save Profile"
        '
        'ProgressTitle
        '
        Me.ProgressTitle.AutoSize = True
        Me.ProgressTitle.BackColor = System.Drawing.Color.Transparent
        Me.ProgressTitle.Font = New System.Drawing.Font("Candara", 8.25!, System.Drawing.FontStyle.Italic)
        Me.ProgressTitle.ForeColor = System.Drawing.Color.Gray
        Me.ProgressTitle.Location = New System.Drawing.Point(20, 270)
        Me.ProgressTitle.Name = "ProgressTitle"
        Me.ProgressTitle.Size = New System.Drawing.Size(57, 13)
        Me.ProgressTitle.TabIndex = 0
        Me.ProgressTitle.Text = "CalteLor"
        '
        'usernamebox
        '
        Me.usernamebox.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer))
        Me.usernamebox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.usernamebox.Font = New System.Drawing.Font("Arial Narrow", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.usernamebox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.usernamebox.Location = New System.Drawing.Point(42, 171)
        Me.usernamebox.Margin = New System.Windows.Forms.Padding(0)
        Me.usernamebox.Name = "usernamebox"
        Me.usernamebox.Size = New System.Drawing.Size(165, 18)
        Me.usernamebox.TabIndex = 5
        Me.usernamebox.Text = "Username"
        Me.usernamebox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'passwordbox
        '
        Me.passwordbox.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer))
        Me.passwordbox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.passwordbox.Font = New System.Drawing.Font("Arial Narrow", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.passwordbox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.passwordbox.Location = New System.Drawing.Point(42, 208)
        Me.passwordbox.Margin = New System.Windows.Forms.Padding(0)
        Me.passwordbox.Name = "passwordbox"
        Me.passwordbox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.passwordbox.Size = New System.Drawing.Size(165, 18)
        Me.passwordbox.TabIndex = 6
        Me.passwordbox.Text = "password"
        Me.passwordbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PrcntageLbl
        '
        Me.PrcntageLbl.AutoSize = True
        Me.PrcntageLbl.BackColor = System.Drawing.Color.Transparent
        Me.PrcntageLbl.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrcntageLbl.ForeColor = System.Drawing.Color.Gray
        Me.PrcntageLbl.Location = New System.Drawing.Point(200, 258)
        Me.PrcntageLbl.Name = "PrcntageLbl"
        Me.PrcntageLbl.Size = New System.Drawing.Size(34, 14)
        Me.PrcntageLbl.TabIndex = 0
        Me.PrcntageLbl.Text = "100%"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ProgressBar1.ForeColor = System.Drawing.Color.SteelBlue
        Me.ProgressBar1.Location = New System.Drawing.Point(20, 263)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(0)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(180, 5)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 0
        Me.ProgressBar1.Value = 75
        '
        'Color7
        '
        Me.Color7.AutoSize = True
        Me.Color7.BackColor = System.Drawing.Color.Transparent
        Me.Color7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color7.Location = New System.Drawing.Point(43, 153)
        Me.Color7.Name = "Color7"
        Me.Color7.Size = New System.Drawing.Size(80, 19)
        Me.Color7.TabIndex = 2
        Me.Color7.TabStop = True
        Me.Color7.Text = "Text Color"
        Me.Color7.UseVisualStyleBackColor = False
        '
        'Color8
        '
        Me.Color8.AutoSize = True
        Me.Color8.BackColor = System.Drawing.Color.Transparent
        Me.Color8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Color8.Location = New System.Drawing.Point(43, 190)
        Me.Color8.Name = "Color8"
        Me.Color8.Size = New System.Drawing.Size(81, 19)
        Me.Color8.TabIndex = 2
        Me.Color8.TabStop = True
        Me.Color8.Text = "Back Color"
        Me.Color8.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 336)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 41)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Monitoring Links"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(91, 336)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 41)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Notification Box"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'RefreshBtn
        '
        Me.RefreshBtn.BackColor = System.Drawing.Color.Transparent
        Me.RefreshBtn.BackgroundImage = CType(resources.GetObject("RefreshBtn.BackgroundImage"), System.Drawing.Image)
        Me.RefreshBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RefreshBtn.FlatAppearance.BorderSize = 0
        Me.RefreshBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.RefreshBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.RefreshBtn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RefreshBtn.Location = New System.Drawing.Point(234, 18)
        Me.RefreshBtn.Name = "RefreshBtn"
        Me.RefreshBtn.Size = New System.Drawing.Size(20, 20)
        Me.RefreshBtn.TabIndex = 21
        Me.RefreshBtn.UseVisualStyleBackColor = False
        '
        'ThemesLbl
        '
        Me.ThemesLbl.AutoSize = True
        Me.ThemesLbl.Location = New System.Drawing.Point(6, 21)
        Me.ThemesLbl.Name = "ThemesLbl"
        Me.ThemesLbl.Size = New System.Drawing.Size(48, 13)
        Me.ThemesLbl.TabIndex = 20
        Me.ThemesLbl.Text = "Themes:"
        '
        'ThemesComboBx
        '
        Me.ThemesComboBx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ThemesComboBx.FormattingEnabled = True
        Me.ThemesComboBx.Location = New System.Drawing.Point(55, 18)
        Me.ThemesComboBx.Name = "ThemesComboBx"
        Me.ThemesComboBx.Size = New System.Drawing.Size(173, 21)
        Me.ThemesComboBx.TabIndex = 19
        Me.ThemesComboBx.Text = "DefaultTheme"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ThemesLbl)
        Me.GroupBox1.Controls.Add(Me.RefreshBtn)
        Me.GroupBox1.Controls.Add(Me.ApplyTheme)
        Me.GroupBox1.Controls.Add(Me.ThemesComboBx)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(367, 49)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Skin Themes"
        '
        'ApplyTheme
        '
        Me.ApplyTheme.Location = New System.Drawing.Point(263, 13)
        Me.ApplyTheme.Name = "ApplyTheme"
        Me.ApplyTheme.Size = New System.Drawing.Size(97, 29)
        Me.ApplyTheme.TabIndex = 0
        Me.ApplyTheme.Text = "Apply Skin"
        Me.ApplyTheme.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(19, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Font Colors"
        '
        'ChangeColors
        '
        Me.ChangeColors.Controls.Add(Me.Label7)
        Me.ChangeColors.Controls.Add(Me.PortraitMainPan)
        Me.ChangeColors.Controls.Add(Me.OpenColorDialogBtn)
        Me.ChangeColors.Controls.Add(Me.Button1)
        Me.ChangeColors.Controls.Add(Me.SaveBtn)
        Me.ChangeColors.Controls.Add(Me.Button2)
        Me.ChangeColors.Location = New System.Drawing.Point(11, 59)
        Me.ChangeColors.Name = "ChangeColors"
        Me.ChangeColors.Size = New System.Drawing.Size(367, 385)
        Me.ChangeColors.TabIndex = 23
        Me.ChangeColors.TabStop = False
        '
        'ThemesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(390, 445)
        Me.Controls.Add(Me.ChangeColors)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ThemesForm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Themes Settings"
        Me.PortraitMainPan.ResumeLayout(False)
        Me.PortraitMainPan.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ChangeColors.ResumeLayout(False)
        Me.ChangeColors.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenColorDialogBtn As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents SaveBtn As System.Windows.Forms.Button
    Friend WithEvents Color3 As System.Windows.Forms.RadioButton
    Friend WithEvents Color2 As System.Windows.Forms.RadioButton
    Friend WithEvents Color1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Color4 As System.Windows.Forms.RadioButton
    Friend WithEvents UsernameLbl As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PortraitMainPan As System.Windows.Forms.Panel
    Friend WithEvents progressinfotxt As System.Windows.Forms.Label
    Public WithEvents ProgressTitle As System.Windows.Forms.Label
    Friend WithEvents PrcntageLbl As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Color5 As System.Windows.Forms.RadioButton
    Friend WithEvents Color6 As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents usernamebox As System.Windows.Forms.TextBox
    Friend WithEvents passwordbox As System.Windows.Forms.TextBox
    Friend WithEvents Color7 As System.Windows.Forms.RadioButton
    Friend WithEvents Color8 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Color9 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GameTitleColor As System.Windows.Forms.Label
    Friend WithEvents Color10 As System.Windows.Forms.RadioButton
    Friend WithEvents RefreshBtn As System.Windows.Forms.Button
    Friend WithEvents ThemesLbl As System.Windows.Forms.Label
    Friend WithEvents ThemesComboBx As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ApplyTheme As System.Windows.Forms.Button
    Friend WithEvents ChangeColors As System.Windows.Forms.GroupBox
End Class
