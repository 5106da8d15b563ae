Imports System.Data.OleDb
Imports System.Threading
Imports System.Windows.Forms
Imports System.Drawing

''' <summary>
''' Daily prize wheel. The order of the twelve choices sets the drawing order, the weight order and
''' the stop position. A duplicate slot name makes the initializer throw when the form is created.
''' </summary>
Public Class DailySpin
    'Dictionary for rewards and their weights (higher weight = higher probability)
    Dim choices As New Dictionary(Of String, Integer) From {
    {slot12, slot12chance}, {slot11, slot11chance}, {slot10, slot10chance}, {slot9, slot9chance},
    {slot8, slot8chance}, {slot7, slot7chance}, {slot6, slot6chance}, {slot5, slot5chance},
    {slot4, slot4chance}, {slot3, slot3chance}, {slot2, slot2chance}, {slot1, slot1chance}}

    Private angle As Double = 0 'Current angle of the wheel
    Private random As New Random() 'Random number generator
    Private spinDuration As Integer = 0 'Total spin duration in ms
    ''' <summary>
    ''' Fixed at construction. With 12 choices each section spans 360 / 12 = 30 degrees.
    ''' </summary>
    Private sectionAngle As Double = 360 / choices.Count 'Angle per section
    Public BkgImg As String = IO.Path.Combine(Application.StartupPath, "bkgimg.jpg") 'BkgImg
    ''' <summary>
    ''' Read once when the form is created. ChargeSpin, WinningChoices and UpdateLastSpin read
    ''' nameLbl.Text live instead.
    ''' </summary>
    Dim usernameCalteLor As String = CalteLor.nameLbl.Text
    Dim DailySpinCharge As Integer
    Dim DailySpinCount As Integer

    'Initialization (to declare the value being used)
    Dim SpinBtnClicked As Boolean = False
    Dim enableSpinBtn As Boolean = True

    'Folders of the item images
    Dim VoucherFolder As String = GSsrvSysPath & "\[ItemShop]\Items\Vouchers\"
    Dim SpecialItemFolder As String = GSsrvSysPath & "\[ItemShop]\Items\Special\" 'Images for Special Items

    Private Sub wheelPanel_Paint(sender As Object, e As PaintEventArgs) Handles wheelPanel.Paint
        Dim g As Graphics = e.Graphics
        Dim centerX As Integer = CInt(wheelPanel.Width / 2)
        Dim centerY As Integer = CInt(wheelPanel.Height / 2)
        ' For the 372 x 372 panel: 186 - 10 = 176.
        Dim radius As Integer = Math.Min(centerX, centerY) - 10 'Radius = Arrow point destination
        Dim sectionAngle As Single = CSng(Me.sectionAngle)

        'Colors settings
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias 'For smooth drawing
        ' Draw each section of the wheel
        Dim i As Integer = 0
        For Each choice In choices
            ' GDI+ angles run clockwise from 3 o'clock. Section i starts at i * 30 + angle, the
            ' same index the stop position uses.
            Dim startAngle As Single = CSng(i * sectionAngle + angle) 'Starting angle for current section
            ' Twelve is even, so the colors still alternate where the last section meets the
            ' first.
            Dim alternatingColor As Color = If(i Mod 2 = 0, Color.LightBlue, Color.LightCoral) 'Alternate colors
            Using brush As New SolidBrush(alternatingColor)
                g.FillPie(brush, centerX - radius, centerY - radius, radius * 2, radius * 2, startAngle, sectionAngle)
            End Using

            'Find the middle angle her section and calculate text position
            Dim textAngle As Single = startAngle + sectionAngle / 2
            ' Text sits at two thirds of the radius on the section's middle line. Math.Cos and
            ' Math.Sin take radians, hence PI / 180.
            Dim textX As Single = centerX + radius / 1.5F * Math.Cos(Math.PI * textAngle / 180)
            Dim textY As Single = centerY + radius / 1.5F * Math.Sin(Math.PI * textAngle / 180)
            Dim text As String = choice.Key

            'Draw text
            Using format As New StringFormat()
                format.Alignment = StringAlignment.Center
                format.LineAlignment = StringAlignment.Center
                ' Translate, then rotate, so each label turns about its own center.
                g.TranslateTransform(textX, textY)
                g.RotateTransform(textAngle)
                g.DrawString(text, Me.Font, Brushes.Black, 0, 0, format)
                ' Without this reset the next section's transforms would stack on this one.
                g.ResetTransform()
            End Using

            i += 1
        Next

        'Draw the circle around the wheel
        g.DrawEllipse(Pens.Black, centerX - radius, centerY - radius, radius * 2, radius * 2)

        ' Draw the rectangular needle (arrow)
        Dim needleWidth As Integer = 21  ' Width of the needle
        Dim needleLength As Integer = 30 ' Length of the needle (from center to tip)
        ' These fixed values replace the panel-based ones. The tip lands at (370, 179), and the
        ' needle does not follow a resized panel.
        centerX = 370 ' Center X of the wheel
        centerY = 400 ' Center Y of the wheel, adjusted downwards
        radius = 200  ' Radius of the wheel (length of the needle)

        ' Define the points of the needle (use centerX, centerY, and radius)
        Dim needlePoints() As Point = {
        New Point(centerX, centerY - radius - needleWidth), ' Top point
        New Point(centerX - needleLength, centerY - radius), ' Bottom-left point
        New Point(centerX + needleLength, centerY - radius)  ' Bottom-right point
        }

        ' Draw the needle (arrow) pointing to the top center with a yellow color
        Using brush As New SolidBrush(Color.Yellow)
            g.FillPolygon(brush, needlePoints)
        End Using
    End Sub

    Private Sub DailySpin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loading()
    End Sub

    Sub loading()
        ForceDailySpin()
        Me.BackgroundImageLayout = ImageLayout.Stretch
        SpinCharge()
        lblResult.Text = ""
        'Set spinTimer interval before spin
        spinTimer.Interval = random.Next(25, 50)
        wheelPanel.BackColor = Color.Transparent
        ' The / division gives a Double, and assigning it rounds to the nearest even number: (372
        ' - 69) / 2 = 151.5 becomes 152.
        btnSpin.Location = New Point((Me.Width - btnSpin.Width) / 2, btnSpin.Location.Y)
        ExtraSpinChargePrg.Location = New Point((Me.Width - ExtraSpinChargePrg.Width) / 2, ExtraSpinChargePrg.Location.Y)
        CheckDateNow()
        ' The button is hidden when the rank or the level is below its requirement.
        ' DailySpinCounterDisplay runs after this and shows the button again whenever extra spins
        ' remain.
        If BelowSpinRequirement() Then
            btnSpin.Visible = False
            btnSpin.BackColor = Color.FromArgb(QColor6)
            MsgBox("You can only use Daily Spin if you are " & vbCrLf & "[Rank: " & Rank(DailySpinrankReq) & "] and " & vbCrLf & "[Lv." & levReq2Spint & "] and above.")
        End If

        ' TransparencyKey stays at RGB(7, 7, 7) from the designer. The background shows through
        ' only while this color equals it.
        Me.BackColor = CalteLor.BackColor
        btnSpin.FlatAppearance.MouseDownBackColor = Color.FromArgb(QColor2)
        btnSpin.FlatAppearance.MouseOverBackColor = Color.FromArgb(QColor3)

        DailySpinCounterDisplay()
    End Sub

    ''' <summary>
    ''' True when the player's rank or level is below what the daily spin asks for.
    ''' </summary>
    Function BelowSpinRequirement() As Boolean
        Return RankNumber < DailySpinrankReq Or MyLevel < levReq2Spint
    End Function

    Sub SpinCharge()
        If EnableSpinCharging = True Then
            SpinTitleLbl.Visible = True
            ChargeLbl.Visible = True
            ExtraSpinLbl.Visible = True
            SpinLbl.Visible = True
            ExtraSpinChargePrg.Visible = True

        Else
            SpinTitleLbl.Visible = False
            ChargeLbl.Visible = False
            ExtraSpinLbl.Visible = False
            SpinLbl.Visible = False
            ExtraSpinChargePrg.Visible = False
            SpinBtnClicked = True 'Disable Daily Spin Charging
        End If
        ' Setting Value above Maximum throws ArgumentOutOfRangeException, so a stored charge
        ' larger than this limit fails later.
        ExtraSpinChargePrg.Maximum = DailySpinMaxChargeNum
    End Sub
    Sub DailySpinCounterDisplay()
        Try
            ConnectAccounts()
            CMD_ACCT = New OleDb.OleDbCommand("SELECT * FROM ACCOUNTS WHERE USER_NAME=?", STRCON_ACCT)
            CMD_ACCT.Parameters.AddWithValue("@USER_NAME", usernameCalteLor)
            DR_ACCT = CMD_ACCT.ExecuteReader()
            ' If no row matches, charge and count keep their earlier values. The first time that
            ' is 0, shown as "x0".
            If DR_ACCT.Read Then
                DailySpinCharge = DR_ACCT("DailySpinCharge")
                DailySpinCount = DR_ACCT("DailySpinCount")
            End If
            ExtraSpinLbl.Text = "x" & DailySpinCount
            ' If this throws, the Catch ignores it, and the button step below is skipped.
            ExtraSpinChargePrg.Value = DailySpinCharge 'Value = set spin charge from the Maximum
            If DailySpinCount > 0 Then
                btnSpin.Visible = True
                btnSpin.ForeColor = Color.FromArgb(QColor1)
                btnSpin.BackColor = Color.FromArgb(QColor6)
            End If
        Catch ex As Exception
        Finally
            ConnectAccountsClose()
        End Try
    End Sub

    Private Sub btnSpin_Click(sender As Object, e As EventArgs) Handles btnSpin.Click
        ' Must run before SpinBtnClicked is set, or this spin would not charge.
        ChargeSpin()
        SpinBtnClicked = True 'Disable Daily Spin Charging
        XcloseBtn.Enabled = False
        ' Nothing in this class sets enableSpinBtn back to True. The button path takes off at most
        ' one spin per form instance.
        ' An extra spin is only taken when today's free spin is used or not allowed.
        If DailySpinCount > 0 AndAlso enableSpinBtn = True AndAlso (lastSpinDate = todaysSpin OrElse BelowSpinRequirement()) Then
            DailySpinCounter() 'run DailySpinCount minus 1 
            enableSpinBtn = False
        End If

        spinSound()
        spinTimer.Interval = random.Next(30, 50)
        ' At a 30–49 ms interval this is about 82 to 167 ticks.
        spinDuration = random.Next(4000, 5000) 'Spin between 4 to 5 seconds
        spinTimer.Start()
        lblResult.Text = ""
    End Sub

    Sub ChargeSpin()
        ' Only the first spin after the flag is cleared adds charge.
        If SpinBtnClicked = True Then Exit Sub 'Disable Daily Spin Charging
        Try
            ConnectAccounts()
            CMD_ACCT = New OleDb.OleDbCommand("SELECT * FROM ACCOUNTS WHERE USER_NAME=?", STRCON_ACCT)
            CMD_ACCT.Parameters.AddWithValue("@USER_NAME", CalteLor.nameLbl.Text)
            DR_ACCT = CMD_ACCT.ExecuteReader()
            If DR_ACCT.Read Then
                DailySpinCharge = DR_ACCT("DailySpinCharge")
                DailySpinCount = DR_ACCT("DailySpinCount")
                'Daily Spin Charging below
                DailySpinCharge += 1
                ' Example with a maximum of 10: charge 9 becomes 10, count goes up by 1 and charge
                ' goes back to 0. A maximum of 0 or 1 grants an extra spin on every charge.
                If DailySpinCharge >= DailySpinMaxChargeNum Then
                    DailySpinCount += 1
                    DailySpinCharge = 0   'Reset
                End If
                ExtraSpinChargePrg.Value = DailySpinCharge  'Value = set spin charge from the Maximum
                CMD_ACCT = New OleDbCommand("UPDATE ACCOUNTS SET DailySpinCharge=" & DailySpinCharge & ", DailySpinCount=" & DailySpinCount & " WHERE USER_NAME=?", STRCON_ACCT)
                CMD_ACCT.Parameters.AddWithValue("@USER_NAME", CalteLor.nameLbl.Text)
                CMD_ACCT.ExecuteReader()
            End If
        Catch ex As Exception
        Finally
            ConnectAccountsClose()
        End Try
    End Sub

    Sub DailySpinCounter()
        Try
            ConnectAccounts()
            CMD_ACCT = New OleDb.OleDbCommand("SELECT * FROM ACCOUNTS WHERE USER_NAME=?", STRCON_ACCT)
            CMD_ACCT.Parameters.AddWithValue("@USER_NAME", usernameCalteLor)
            DR_ACCT = CMD_ACCT.ExecuteReader()
            If DR_ACCT.Read Then
                DailySpinCharge = DR_ACCT("DailySpinCharge")
                DailySpinCount = DR_ACCT("DailySpinCount")
                'Daily Spin Counter
                DailySpinCount -= 1 'Minus 1 if it is spined
                ExtraSpinLbl.Text = "x" & DailySpinCount
                ExtraSpinChargePrg.Value = DailySpinCharge  'Value = set spin charge from the Maximum

                ' Only the count is written here. The charge stays as stored.
                CMD_ACCT = New OleDbCommand("UPDATE ACCOUNTS SET DailySpinCount=" & DailySpinCount & " WHERE USER_NAME=?", STRCON_ACCT)
                CMD_ACCT.Parameters.AddWithValue("@USER_NAME", usernameCalteLor)
                CMD_ACCT.ExecuteReader()
            End If
        Catch ex As Exception
        Finally
            ConnectAccountsClose()
        End Try
    End Sub

    ' Timer tick to update the wheel and handle spin duration
    Private Sub spinTimer_Tick(sender As Object, e As EventArgs) Handles spinTimer.Tick
        ' 24 divides 360, so the angle cycles through 15 positions. One subtraction always keeps
        ' it below 360.
        angle += 24 'Rotate the wheel
        If angle >= 360 Then angle -= 360 'Normalize angle after full spin

        ' The repaint runs after this handler returns, so it draws the final angle set below.
        wheelPanel.Invalidate() 'force update
        ' This counts the nominal interval, not measured time, so a spin with late ticks runs
        ' longer.
        spinDuration -= spinTimer.Interval 'Decrease spin duration time

        'Stop the timer when the spin duration is over
        If spinDuration <= 0 Then
            ' Stopped before the payout so a later tick cannot pay out a second time.
            spinTimer.Stop()
            ' Determine the reward after stopping
            Dim spinReward As String = GetRandomReward()

            ' Calculate the stopping angle for the reward section
            Dim targetAngle As Double = (choices.Keys.ToList().IndexOf(spinReward) * sectionAngle) + (sectionAngle / 2)
            ' The reward comes from the weights, not from the animation. Example: index 2 gives a
            ' target of 2 * 30 + 15 = 75 and an angle of 285. That puts the section's middle at 0
            ' degrees, the 3 o'clock side where the needle is drawn.
            angle = (360 - targetAngle) Mod 360 ' Ensure angle is within [0, 360] range
            lblResult.Text = "Free Reward: " & spinReward
            WinningChoices(spinReward)
            ' Runs only if WinningChoices returns without an error.
            UpdateLastSpin()
        End If
    End Sub

    ' Determine a random reward considering the probability (weight) of each choice
    Private Function GetRandomReward() As String
        Dim totalWeight As Integer = choices.Values.Sum() ' Sum of all weights
        ' Example with weights 5, 3, 2 (total 10): 0–4 picks the first, 5–7 the second, 8–9 the
        ' third. A zero weight is never picked. A negative total makes Next throw.
        Dim randomValue As Integer = random.Next(0, totalWeight)

        Dim cumulativeWeight As Integer = 0
        For Each choice In choices
            cumulativeWeight += choice.Value
            If randomValue < cumulativeWeight Then
                Return choice.Key 'Return the reward corresponding to randomValue
            End If
        Next

        ' Reached only when the total weight is 0, because Next(0, 0) returns 0 and 0 < 0 is never
        ' true.
        Return choices.Keys.Last() 'Fallback, won't occur normally
    End Function

    Sub WinningChoices(spinReward As String) 'choices were spined then gives prices 
        Select Case spinReward 'WinningChoices
            Case slot1
                SpinItems(ItemProduct1, ItemCategory1, ItemDecscription1, ItemImage1, EcodeText11, EcodeText21, SpeedupTimer1, PointBoost1, TimeDuration1, ItemPoints1)
            Case slot2
                SpinItems(ItemProduct2, ItemCategory2, ItemDecscription2, ItemImage2, EcodeText12, EcodeText22, SpeedupTimer2, PointBoost2, TimeDuration2, ItemPoints2)
            Case slot3
                SpinItems(ItemProduct3, ItemCategory3, ItemDecscription3, ItemImage3, EcodeText13, EcodeText23, SpeedupTimer3, PointBoost3, TimeDuration3, ItemPoints3)
            Case slot4
                SpinItems(ItemProduct4, ItemCategory4, ItemDecscription4, ItemImage4, EcodeText14, EcodeText24, SpeedupTimer4, PointBoost4, TimeDuration4, ItemPoints4)
            Case slot5
                SpinItems(ItemProduct5, ItemCategory5, ItemDecscription5, ItemImage5, EcodeText15, EcodeText25, SpeedupTimer5, PointBoost5, TimeDuration5, ItemPoints5)
            Case slot6
                SpinItems(ItemProduct6, ItemCategory6, ItemDecscription6, ItemImage6, EcodeText16, EcodeText26, SpeedupTimer6, PointBoost6, TimeDuration6, ItemPoints6)
            Case slot7
                SpinItems(ItemProduct7, ItemCategory7, ItemDecscription7, ItemImage7, EcodeText17, EcodeText27, SpeedupTimer7, PointBoost7, TimeDuration7, ItemPoints7)
            Case slot8
                SpinItems(ItemProduct8, ItemCategory8, ItemDecscription8, ItemImage8, EcodeText18, EcodeText28, SpeedupTimer8, PointBoost8, TimeDuration8, ItemPoints8)
            Case slot9
                SpinItems(ItemProduct9, ItemCategory9, ItemDecscription9, ItemImage9, EcodeText19, EcodeText29, SpeedupTimer9, PointBoost9, TimeDuration9, ItemPoints9)
            Case slot10
                SpinItems(ItemProduct10, ItemCategory10, ItemDecscription10, ItemImage10, EcodeText110, EcodeText210, SpeedupTimer10, PointBoost10, TimeDuration10, ItemPoints10)
            Case slot11
                SpinItems(ItemProduct11, ItemCategory11, ItemDecscription11, ItemImage11, EcodeText111, EcodeText211, SpeedupTimer11, PointBoost11, TimeDuration11, ItemPoints11)
            Case slot12
                SpinItems(ItemProduct12, ItemCategory12, ItemDecscription12, ItemImage12, EcodeText112, EcodeText212, SpeedupTimer12, PointBoost12, TimeDuration12, ItemPoints12)
        End Select

        PopupSound()
        'for ALL USERS FOR HISTORY LOGS
        ConnectItemShop()
        ' Spin rewards are always logged with 0 points.
        CMD_SHOP = New OleDbCommand("INSERT INTO ALLHISTORYLOGS (IDNUMBER,USER_NAME,ItemProduct,ItemPoints,DATETIMELOG)VALUES(?,?,?," & 0 & ",?)", STRCON_SHOP)
        ' OLE DB parameters bind by position, so the Add order must match the ? order. Their names
        ' are ignored.
        CMD_SHOP.Parameters.AddWithValue("@IDNUMBER", CalteLor.UserIDLbl.Text)
        CMD_SHOP.Parameters.AddWithValue("@USER_NAME", "[" & compname & "] " & CalteLor.nameLbl.Text)
        CMD_SHOP.Parameters.AddWithValue("@ItemProduct", "[Daily Spin Reward] : " & spinReward)
        ' The stored text follows the machine's regional date format.
        CMD_SHOP.Parameters.AddWithValue("@DATETIMELOG", CStr(Date.Now))
        DR_SHOP = CMD_SHOP.ExecuteReader()
        CloseItemShopCon()
        'account saving attached data for HIstory Logs
        Connectdbase()
        CMD = New OleDb.OleDbCommand("SELECT * FROM TBLLOGIN WHERE IDNUMBER=?", STRCON)
        CMD.Parameters.AddWithValue("@IDNUMBER", CalteLor.UserIDLbl.Text)
        DR = CMD.ExecuteReader
        ' If no row matches, reading DR below throws. No Try surrounds it, so the error leaves the
        ' tick handler.
        DR.Read() 'DR.Read is one time reading.
        ' The new entry goes in front of the old log, so the newest entry is on top.
        Dim UpdateLogHist As String = Environment.NewLine & "──────────────────────────" & Environment.NewLine & DateTime.Now() & vbCrLf &
            "Recieved Daily Spin Reward: " & spinReward & vbCrLf & "════════════════════════════════" & Environment.NewLine & DR("HistoryLogs")
        CMD = New OleDbCommand("UPDATE TBLLOGIN SET HistoryLogs=? WHERE IDNUMBER=?", STRCON)
        ' Typed explicitly as long text rather than inferred by AddWithValue.
        CMD.Parameters.Add("@HistoryLogs", OleDbType.LongVarWChar).Value = UpdateLogHist
        CMD.Parameters.AddWithValue("@IDNUMBER", CalteLor.UserIDLbl.Text)
        CMD.ExecuteReader()
        ConnectionClose()
        btnSpin.Visible = False
        btnSpin.BackColor = Color.FromArgb(QColor6)
        XcloseBtn.Enabled = True 'Enable XcloseBtn

        If Bag.Visible = True Then Bag.loadItemBagp() 'Just to show live items
    End Sub

    Sub SpinItems(ItemProductText As String, ItemCategoryTxText As String, ItemDecscriptionTxText As String, ItemImageTxText As String, EcodeText1TxText As String, EcodeText2TxText As String, SpeedupTimerNumValue As Integer, PointBoostNumValue As Integer, TimeDurationNumValue As Integer, ItemPoints As Integer)
        ConnectItemShop()
        ' Availability, level, rank and reward type are fixed literals for every spin reward.
        ' USERIDNUMBER is the last ?.
        CMD_SHOP = New OleDbCommand("INSERT INTO UserItems (ItemProduct, ItemPoints, ItemCategory, ItemAvailability, ItemDecscription, ItemImage, EcodeText1, EcodeText2, SpeedupTimer,  PointBoost,  LevelRequired, RankRequired, TimeDuration, RewardItemType, USERIDNUMBER) VALUES (?, " & ItemPoints & " ,?,1,?,?,?,?," & SpeedupTimerNumValue & "," & PointBoostNumValue & ",1,1," & TimeDurationNumValue & "," & 3 & ",?)", STRCON_SHOP)
        ' Nothing becomes an empty string, so every ? gets a string value.
        CMD_SHOP.Parameters.AddWithValue("@ItemProduct", If(ItemProductText, ""))
        CMD_SHOP.Parameters.AddWithValue("@ItemCategory", If(ItemCategoryTxText, ""))
        CMD_SHOP.Parameters.AddWithValue("@ItemDecscription", If(ItemDecscriptionTxText, ""))
        CMD_SHOP.Parameters.AddWithValue("@ItemImage", If(ItemImageTxText, ""))
        CMD_SHOP.Parameters.AddWithValue("@EcodeText1", If(EcodeText1TxText, ""))
        CMD_SHOP.Parameters.AddWithValue("@EcodeText2", If(EcodeText2TxText, ""))
        CMD_SHOP.Parameters.AddWithValue("@USERIDNUMBER", CalteLor.UserIDLbl.Text)
        CMD_SHOP.ExecuteReader()
        CloseItemShopCon()
        ShowCard(ItemProductText, ItemCategoryTxText, ItemImageTxText) 'Show the item after display
    End Sub

    Sub ShowCard(ItemProductText As String, ItemCategoryTxText As String, ItemImageTxText As String)
        ' Any card already showing is closed before the new one is set up.
        NotifMsg.Close()
        NotifMsg.TimerLbl.Text = 100
        NotifMsg.NotifTitleLbl.Text = Nothing
        NotifMsg.MSGLbl.Visible = False
        NotifMsg.OKBtn.Visible = False
        NotifMsg.BackColor = Color.MintCream
        NotifMsg.TransparencyKey = Color.MintCream

        ' Category text must match exactly. Any other category shows no card.
        If ItemCategoryTxText = "Special Items" Then
            ' Show the item message
            NotifMsg.Show()
            ' Reading the image throws if the file is missing.
            NotifMsg.BackgroundImage = ImageFromFile(SpecialItemFolder & ItemImageTxText)
        ElseIf ItemCategoryTxText = "Vouchers/E-codes" Then
            NotifMsg.NotifTitleLbl.Font = New Font("Calibri", 24, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, 0)
            NotifMsg.NotifTitleLbl.ForeColor = Color.Lime
            NotifMsg.NotifTitleLbl.Text = ItemProductText
            ' Show the item message
            NotifMsg.Show()
            NotifMsg.BackgroundImage = ImageFromFile(VoucherFolder & ItemImageTxText)
        End If
    End Sub

    Sub UpdateLastSpin()
        ConnectAccounts()
        CMD_ACCT = New OleDbCommand("UPDATE ACCOUNTS SET DailySpin=? WHERE USER_NAME=?", STRCON_ACCT)
        CMD_ACCT.Parameters.AddWithValue("@DailySpin", If(todaysSpin, ""))
        CMD_ACCT.Parameters.AddWithValue("@USER_NAME", CalteLor.nameLbl.Text)
        CMD_ACCT.ExecuteReader()
        ConnectAccountsClose()
    End Sub

    'Sub for XcloseBtn
    Private Sub XcloseBtn_Click(sender As Object, e As EventArgs) Handles XcloseBtn.Click
        Me.Close()
    End Sub
    Private Sub XcloseBtn_MouseHover(sender As Object, e As EventArgs) Handles XcloseBtn.MouseHover
        dingsound()
        XcloseBtn.Font = New Font("Microsoft Sans Serif", 14, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        XcloseBtn.ForeColor = Color.FromArgb(QColor1)
    End Sub
    Private Sub XcloseBtn_MouseLeave(sender As Object, e As EventArgs) Handles XcloseBtn.MouseLeave
        XcloseBtn.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        XcloseBtn.ForeColor = Color.FromArgb(QColor3)
    End Sub
    Private Sub XcloseBtn_MouseDown(sender As Object, e As MouseEventArgs) Handles XcloseBtn.MouseDown
        clicksound()
        XcloseBtn.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        XcloseBtn.ForeColor = Color.FromArgb(QColor2)
    End Sub

    Private Sub ExtraSpinLbl_Click(sender As Object, e As EventArgs) Handles ExtraSpinLbl.Click
        'Daily Spin Counter and load the spin button
        If btnSpin.Visible = True Then
            Exit Sub
        Else
            btnSpin.BackColor = Color.FromArgb(QColor6)
            SPinCountNormalFont()
            If DailySpinCount > 0 Then  'Only used sound when it can be clicked
                XcloseBtn.Enabled = False
                DailySpinCounter() 'run DailySpinCount minus 1
                Thread.Sleep(250) 'wait for DailySpinCounter if it finished before run spin button
                btnSpin.Visible = True
                btnSpin.BackColor = Color.FromArgb(QColor6)
                ' Lets the next spin add charge again.
                SpinBtnClicked = False 'Enable Daily Spin Charging
                clicksound()
            End If
        End If
    End Sub
    Private Sub ExtraSpinLbl_MouseHover(sender As Object, e As EventArgs) Handles ExtraSpinLbl.MouseHover, SpinLbl.MouseHover
        If DailySpinCount > 0 Then  'Only highlight when there are extra spins left
            ExtraSpinLbl.ForeColor = Color.Yellow
            SpinLbl.ForeColor = Color.Yellow
            ExtraSpinLbl.Font = New Font("Britannic Bold", 23.0!, FontStyle.Italic, GraphicsUnit.Point, 0)
            ' Offset so the larger font stays in place. SPinCountNormalFont restores the designer
            ' position (281, 387).
            ExtraSpinLbl.Location = New Point(284, 385)
        End If
    End Sub
    Private Sub ExtraSpinLbl_MouseLeave(sender As Object, e As EventArgs) Handles ExtraSpinLbl.MouseLeave, SpinLbl.MouseLeave
        SPinCountNormalFont()
    End Sub

    Sub SPinCountNormalFont()
        ExtraSpinLbl.ForeColor = Color.FromArgb(QColor3)
        SpinLbl.ForeColor = Color.FromArgb(QColor3)
        ExtraSpinLbl.Font = New Font("Britannic Bold", 21.75!, FontStyle.Italic, GraphicsUnit.Point, 0)
        ExtraSpinLbl.Location = New Point(281, 387)
    End Sub

End Class
