<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserGuide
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserGuide))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.ViewPan1 = New System.Windows.Forms.Panel()
        Me.StorePn = New System.Windows.Forms.Panel()
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox()
        Me.ViewPan2 = New System.Windows.Forms.Panel()
        Me.GameMenuPn = New System.Windows.Forms.Panel()
        Me.RichTextBox11 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox12 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox13 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox14 = New System.Windows.Forms.RichTextBox()
        Me.BagPn = New System.Windows.Forms.Panel()
        Me.TopPn = New System.Windows.Forms.Panel()
        Me.RichTextBox15 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox16 = New System.Windows.Forms.RichTextBox()
        Me.LeftPan = New System.Windows.Forms.Panel()
        Me.RightPan = New System.Windows.Forms.Panel()
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox()
        Me.ViewPan1.SuspendLayout()
        Me.ViewPan2.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Goldenrod
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 53)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(523, 66)
        Me.RichTextBox1.TabIndex = 41
        Me.RichTextBox1.Text = "CalteLor is an application used for storing save game files for all types of off" & _
            "line games per player's account. This is more advance than Save N' Load, fastest " & _
            "and more reliable." & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Font = New System.Drawing.Font("Showcard Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.ForeColor = System.Drawing.Color.Gold
        Me.RichTextBox2.Location = New System.Drawing.Point(9, 15)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(298, 23)
        Me.RichTextBox2.TabIndex = 41
        Me.RichTextBox2.Text = "What is CalteLor?"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.ForeColor = System.Drawing.Color.Goldenrod
        Me.RichTextBox3.Location = New System.Drawing.Point(14, 144)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.Size = New System.Drawing.Size(523, 139)
        Me.RichTextBox3.TabIndex = 41
        Me.RichTextBox3.Text = resources.GetString("RichTextBox3.Text")
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox4.Font = New System.Drawing.Font("Showcard Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox4.ForeColor = System.Drawing.Color.Gold
        Me.RichTextBox4.Location = New System.Drawing.Point(14, 115)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.ReadOnly = True
        Me.RichTextBox4.Size = New System.Drawing.Size(298, 23)
        Me.RichTextBox4.TabIndex = 41
        Me.RichTextBox4.Text = "Rank and Levelling"
        '
        'ViewPan1
        '
        Me.ViewPan1.Controls.Add(Me.StorePn)
        Me.ViewPan1.Controls.Add(Me.RichTextBox7)
        Me.ViewPan1.Controls.Add(Me.RichTextBox8)
        Me.ViewPan1.Controls.Add(Me.RichTextBox5)
        Me.ViewPan1.Controls.Add(Me.RichTextBox6)
        Me.ViewPan1.Controls.Add(Me.RichTextBox2)
        Me.ViewPan1.Controls.Add(Me.RichTextBox1)
        Me.ViewPan1.Controls.Add(Me.RichTextBox3)
        Me.ViewPan1.Controls.Add(Me.RichTextBox4)
        Me.ViewPan1.Location = New System.Drawing.Point(6, 6)
        Me.ViewPan1.Name = "ViewPan1"
        Me.ViewPan1.Size = New System.Drawing.Size(584, 510)
        Me.ViewPan1.TabIndex = 46
        '
        'StorePn
        '
        Me.StorePn.BackgroundImage = My.Resources.Resources.StoreMini1
        Me.StorePn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StorePn.Location = New System.Drawing.Point(193, 393)
        Me.StorePn.Name = "StorePn"
        Me.StorePn.Size = New System.Drawing.Size(30, 28)
        Me.StorePn.TabIndex = 42
        '
        'RichTextBox7
        '
        Me.RichTextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RichTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox7.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox7.ForeColor = System.Drawing.Color.Goldenrod
        Me.RichTextBox7.Location = New System.Drawing.Point(17, 427)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.ReadOnly = True
        Me.RichTextBox7.Size = New System.Drawing.Size(523, 71)
        Me.RichTextBox7.TabIndex = 44
        Me.RichTextBox7.Text = resources.GetString("RichTextBox7.Text")
        '
        'RichTextBox8
        '
        Me.RichTextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RichTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox8.Font = New System.Drawing.Font("Showcard Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox8.ForeColor = System.Drawing.Color.Gold
        Me.RichTextBox8.Location = New System.Drawing.Point(18, 398)
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.ReadOnly = True
        Me.RichTextBox8.Size = New System.Drawing.Size(298, 23)
        Me.RichTextBox8.TabIndex = 45
        Me.RichTextBox8.Text = "Point Item Shop"
        '
        'RichTextBox5
        '
        Me.RichTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RichTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox5.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox5.ForeColor = System.Drawing.Color.Goldenrod
        Me.RichTextBox5.Location = New System.Drawing.Point(14, 318)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.ReadOnly = True
        Me.RichTextBox5.Size = New System.Drawing.Size(523, 71)
        Me.RichTextBox5.TabIndex = 42
        Me.RichTextBox5.Text = "Players can earm points while they use CalteLor App running in their background" & _
            ", points will upgrade while player Ranks up." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Points can " & _
            "be used to redeem items available in Point Item Shop."
        '
        'RichTextBox6
        '
        Me.RichTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RichTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox6.Font = New System.Drawing.Font("Showcard Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox6.ForeColor = System.Drawing.Color.Gold
        Me.RichTextBox6.Location = New System.Drawing.Point(14, 289)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.ReadOnly = True
        Me.RichTextBox6.Size = New System.Drawing.Size(298, 23)
        Me.RichTextBox6.TabIndex = 43
        Me.RichTextBox6.Text = "Member Point System"
        '
        'ViewPan2
        '
        Me.ViewPan2.Controls.Add(Me.RichTextBox9)
        Me.ViewPan2.Controls.Add(Me.GameMenuPn)
        Me.ViewPan2.Controls.Add(Me.RichTextBox11)
        Me.ViewPan2.Controls.Add(Me.RichTextBox12)
        Me.ViewPan2.Controls.Add(Me.RichTextBox13)
        Me.ViewPan2.Controls.Add(Me.RichTextBox14)
        Me.ViewPan2.Controls.Add(Me.BagPn)
        Me.ViewPan2.Controls.Add(Me.TopPn)
        Me.ViewPan2.Controls.Add(Me.RichTextBox15)
        Me.ViewPan2.Controls.Add(Me.RichTextBox16)
        Me.ViewPan2.Location = New System.Drawing.Point(607, 6)
        Me.ViewPan2.Name = "ViewPan2"
        Me.ViewPan2.Size = New System.Drawing.Size(584, 510)
        Me.ViewPan2.TabIndex = 48
        Me.ViewPan2.Visible = False
        '
        'GameMenuPn
        '
        Me.GameMenuPn.BackgroundImage = My.Resources.Resources.game
        Me.GameMenuPn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GameMenuPn.Location = New System.Drawing.Point(129, 217)
        Me.GameMenuPn.Name = "GameMenuPn"
        Me.GameMenuPn.Size = New System.Drawing.Size(28, 28)
        Me.GameMenuPn.TabIndex = 45
        '
        'RichTextBox11
        '
        Me.RichTextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RichTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox11.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox11.ForeColor = System.Drawing.Color.Goldenrod
        Me.RichTextBox11.Location = New System.Drawing.Point(14, 250)
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.ReadOnly = True
        Me.RichTextBox11.Size = New System.Drawing.Size(523, 71)
        Me.RichTextBox11.TabIndex = 42
        Me.RichTextBox11.Text = "Game Menu, you can see all games that are ready for automatic savegames for offli" & _
            "ne games."
        '
        'RichTextBox12
        '
        Me.RichTextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RichTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox12.Font = New System.Drawing.Font("Showcard Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox12.ForeColor = System.Drawing.Color.Gold
        Me.RichTextBox12.Location = New System.Drawing.Point(14, 221)
        Me.RichTextBox12.Name = "RichTextBox12"
        Me.RichTextBox12.ReadOnly = True
        Me.RichTextBox12.Size = New System.Drawing.Size(129, 23)
        Me.RichTextBox12.TabIndex = 43
        Me.RichTextBox12.Text = "GAME Menu"
        '
        'RichTextBox13
        '
        Me.RichTextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RichTextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox13.Font = New System.Drawing.Font("Showcard Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox13.ForeColor = System.Drawing.Color.Gold
        Me.RichTextBox13.Location = New System.Drawing.Point(9, 15)
        Me.RichTextBox13.Name = "RichTextBox13"
        Me.RichTextBox13.ReadOnly = True
        Me.RichTextBox13.Size = New System.Drawing.Size(163, 23)
        Me.RichTextBox13.TabIndex = 41
        Me.RichTextBox13.Text = "Inventory Bag"
        '
        'RichTextBox14
        '
        Me.RichTextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RichTextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox14.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox14.ForeColor = System.Drawing.Color.Goldenrod
        Me.RichTextBox14.Location = New System.Drawing.Point(12, 53)
        Me.RichTextBox14.Name = "RichTextBox14"
        Me.RichTextBox14.ReadOnly = True
        Me.RichTextBox14.Size = New System.Drawing.Size(523, 74)
        Me.RichTextBox14.TabIndex = 41
        Me.RichTextBox14.Text = resources.GetString("RichTextBox14.Text")
        '
        'BagPn
        '
        Me.BagPn.BackgroundImage = My.Resources.Resources.Fasticon_Surf_Bag_128
        Me.BagPn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BagPn.Location = New System.Drawing.Point(169, 7)
        Me.BagPn.Name = "BagPn"
        Me.BagPn.Size = New System.Drawing.Size(32, 34)
        Me.BagPn.TabIndex = 43
        '
        'TopPn
        '
        Me.TopPn.BackgroundImage = My.Resources.Resources.TOP
        Me.TopPn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TopPn.Location = New System.Drawing.Point(147, 129)
        Me.TopPn.Name = "TopPn"
        Me.TopPn.Size = New System.Drawing.Size(32, 30)
        Me.TopPn.TabIndex = 44
        '
        'RichTextBox15
        '
        Me.RichTextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RichTextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox15.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox15.ForeColor = System.Drawing.Color.Goldenrod
        Me.RichTextBox15.Location = New System.Drawing.Point(14, 164)
        Me.RichTextBox15.Name = "RichTextBox15"
        Me.RichTextBox15.ReadOnly = True
        Me.RichTextBox15.Size = New System.Drawing.Size(523, 51)
        Me.RichTextBox15.TabIndex = 41
        Me.RichTextBox15.Text = "This will add excitement to the players, the Top Players can have benefits depend" & _
            "ing on how the computer shop owner will give rewards." & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'RichTextBox16
        '
        Me.RichTextBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RichTextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox16.Font = New System.Drawing.Font("Showcard Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox16.ForeColor = System.Drawing.Color.Gold
        Me.RichTextBox16.Location = New System.Drawing.Point(14, 135)
        Me.RichTextBox16.Name = "RichTextBox16"
        Me.RichTextBox16.ReadOnly = True
        Me.RichTextBox16.Size = New System.Drawing.Size(298, 23)
        Me.RichTextBox16.TabIndex = 41
        Me.RichTextBox16.Text = "Top Players"
        '
        'LeftPan
        '
        Me.LeftPan.BackgroundImage = My.Resources.Resources.arrow_left
        Me.LeftPan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LeftPan.Location = New System.Drawing.Point(634, 521)
        Me.LeftPan.Name = "LeftPan"
        Me.LeftPan.Size = New System.Drawing.Size(45, 35)
        Me.LeftPan.TabIndex = 48
        Me.LeftPan.Visible = False
        '
        'RightPan
        '
        Me.RightPan.BackgroundImage = My.Resources.Resources.arrow_right1
        Me.RightPan.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RightPan.Location = New System.Drawing.Point(543, 521)
        Me.RightPan.Name = "RightPan"
        Me.RightPan.Size = New System.Drawing.Size(45, 35)
        Me.RightPan.TabIndex = 47
        '
        'RichTextBox9
        '
        Me.RichTextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.RichTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox9.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox9.ForeColor = System.Drawing.Color.Goldenrod
        Me.RichTextBox9.Location = New System.Drawing.Point(14, 481)
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.ReadOnly = True
        Me.RichTextBox9.Size = New System.Drawing.Size(523, 26)
        Me.RichTextBox9.TabIndex = 46
        Me.RichTextBox9.Text = "Additional Guides and hints will be posted soon."
        '
        'UserGuide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(599, 561)
        Me.Controls.Add(Me.LeftPan)
        Me.Controls.Add(Me.ViewPan2)
        Me.Controls.Add(Me.RightPan)
        Me.Controls.Add(Me.ViewPan1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UserGuide"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UserGuide"
        Me.ViewPan1.ResumeLayout(False)
        Me.ViewPan2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents TopPn As System.Windows.Forms.Panel
    Friend WithEvents StorePn As System.Windows.Forms.Panel
    Friend WithEvents BagPn As System.Windows.Forms.Panel
    Friend WithEvents GameMenuPn As System.Windows.Forms.Panel
    Friend WithEvents ViewPan1 As System.Windows.Forms.Panel
    Friend WithEvents RightPan As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox7 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox8 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox6 As System.Windows.Forms.RichTextBox
    Friend WithEvents ViewPan2 As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox11 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox12 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox13 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox14 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox15 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox16 As System.Windows.Forms.RichTextBox
    Friend WithEvents LeftPan As System.Windows.Forms.Panel
    Friend WithEvents RichTextBox9 As System.Windows.Forms.RichTextBox
End Class
