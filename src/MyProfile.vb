''' <summary>
''' Shows a draggable profile window beside CalteLor, with a background image loaded from the
''' selected theme folder and labels and two progress bars filled from shared stat values. On load,
''' the form positions itself, sizes the bars, and calls InitializeStats. InitializeStats writes the
''' boost and point labels, then runs LevelProgress and RankProgress. Each progress routine first
''' checks whether progress has reached 100% and, if so, calls CalteLor's levelling or ranking
''' routine, then recomputes the values it displays. The background image is released when the form
''' closes, and the close label restyles itself on hover, leave and press.
''' </summary>
Public Class MyProfile

#Region "LEVELS and RANK AND TIMER"


    '----------------------------------------------------------------

    Private drag As Boolean
    ''' <summary>
    ''' mousex and mousey hold the cursor's offset from the form's top-left corner at press time, so
    ''' dragging keeps that same point under the cursor instead of snapping the corner to it.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer
    Private Sub Launcher_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        drag = True                                 'Sets drag to true
        mousex = Windows.Forms.Cursor.Position.X - Me.Left   'Sets variable mousex
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top   'Sets variable mousey
        Me.TopMost = False
    End Sub

    Private Sub Launcher_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If drag Then                                'Checks if drag is true
            ' Example: a press with the cursor at X 500 and Left at 450 stores mousex 50, so
            ' moving the cursor to X 600 sets Left to 550.
            Me.Left = Windows.Forms.Cursor.Position.X - mousex  'Sets left
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey   'Sets top
        End If
    End Sub
    Private Sub Launcher_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' Releasing restores full opacity and clears drag, so MouseMove stops moving the form.
        Opacity = 1
        drag = False                                'Sets drag to false
    End Sub


    '------------------------------------------------ - Show Rank and Level Progress -----------------------------------------



    Private Sub MyProfile_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Puts the form's right edge against CalteLor's left edge, 30 pixels below CalteLor's top.
        Me.Location = New Point(CalteLor.Location.X - Me.Width, CalteLor.Location.Y + 30)
        Me.BackgroundImage = Image.FromFile(SkinThemes.SelectedTheme & "BG.PNG")

        ' Both back panels share the fixed 220-pixel width, and each fore panel starts at its back
        ' panel, so fore widths computed later line up as a fraction of that width.
        ProgressBar1BackColor.Width = 220
        ProgressBar2BackColor.Width = ProgressBar1BackColor.Width
        ProgressBar1ForeColor.Location = ProgressBar1BackColor.Location
        ProgressBar2ForeColor.Location = ProgressBar2BackColor.Location

        Call InitializeStats()
    End Sub

    Private Sub MyProfile_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The image is detached from the form before it is disposed, so the form never holds a
        ' disposed image.
        Dim bg As Image = Me.BackgroundImage
        Me.BackgroundImage = Nothing
        If bg IsNot Nothing Then bg.Dispose()
    End Sub

    Sub InitializeStats()
        XcloseBtn.ForeColor = CalteLor.XcloseBtn.ForeColor ' Bloody useless but to change color of label.
        XcloseBtn.ForeColor = CalteLor.XcloseBtn.ForeColor
        Dim ppboosted As String
        Dim psboosted As String
        ' Example: a SpeedupTimerItem of 3 gives "x3 SpeedBoost". Values below 1 are replaced with
        ' "none", and values above 60 with "Max SpeedBoost!".
        ppboosted = "x" & SpeedupTimerItem & " SpeedBoost"
        psboosted = "x" & PointBoostItem & " PointBoost"
        If SpeedupTimerItem < 1 Then
            ppboosted = "none"
        End If
        If SpeedupTimerItem > 60 Then
            ppboosted = "Max SpeedBoost!"
        End If
        ActiveSpeedBoostLvl.Text = ppboosted          'Coz only 1 SpeedBoost may only be active at 1 time. can only extend upto 60 minutes.
        If PointBoostItem < 1 Then
            psboosted = "none"
        End If
        ActivePtBoostLbl.Text = psboosted
        MaxItemMergeLbl.Text = MaxBoostItemMerge & "x"
        RankPtsLbl.Text = RankPts & "pts."
        SystemPtsLbl.Text = PointsPerComplete & "pts."
        ' Example: RankPts 100, PointsPerComplete 5 and PointBoostItem 2 show "110pts.". A
        ' PointBoostItem of 0 leaves just RankPts.
        TotalPtsLbl.Text = RankPts + (PointsPerComplete * PointBoostItem) & "pts."

        ' ProgressBar1 displays Level progress while ProgressBar2 displays Rank progress. Spiffy.
        Call LevelProgress()
        Call RankProgress()
    End Sub
    Private LvProg As Double
    Private LvProgBar As Integer
    Sub LevelProgress()
        ' LvProg is first taken from the current minutes, so LevellingSystem runs as soon as
        ' progress reaches 100%, and before progress is recomputed for display.
        If MyLevel < 100 Then
            ' Progress is measured in hours within the current level. Example: PlayedMinutes 150
            ' is 2.5 hours, and with LevelLv values of 2 and 4 for this level and the next,
            ' progress is 0.5 / 2 * 100 = 25.
            LvProg = (PlayedMinutes / 60 - LevelLv(MyLevel)) / (LevelLv(MyLevel + 1) - LevelLv(MyLevel)) * 100
        End If
        ' At level 100 or above LvProg is not recomputed, so this test uses the last value it
        ' held.
        If LvProg >= 100 Then
            CalteLor.LevellingSystem()
        End If
        If MyLevel < 100 Then
            Dim curLvMin As Double = PlayedMinutes / 60 - LevelLv(MyLevel)
            Dim myLvup As Double = LevelLv(MyLevel + 1) - LevelLv(MyLevel)
            LvProg = (curLvMin / myLvup) * 100
            ' LvProg is not capped, so the fore panel width is held to the 220-pixel back panel.
            LvProgBar = (ProgressBar1BackColor.Width * LvProg) / 100
            ' The label reads hours into the level over hours the level needs, for example
            ' "0.50/2".
            MaxLvProgressLbl.Text = curLvMin.ToString("N2") & "/" & myLvup
            ' Math.Min keeps the fore panel from growing past the back panel when progress exceeds
            ' 100%.
            ProgressBar1ForeColor.Width = Math.Floor(Math.Min(LvProgBar, ProgressBar1BackColor.Width))
            LevelProgressLbl.Text = LvProg.ToString("N2") & "%"

        ElseIf MyLevel >= 100 Then
            MaxLvProgressLbl.Text = "Max Level"
            LevelProgressLbl.Text = "100.00%"
        End If
        LevelLbl.Text = "Lv.:" & MyLevel
    End Sub

    Private RankProg As Double
    Private RankProgBar As Integer
    Sub RankProgress()
        ' Like LvProg, RankProg is first taken from the current minutes, so RankingSystem runs before
        ' the new progress is computed.
        If RankNumber < 41 Then
            ' Rank progress uses the same hours formula as the level, with MyRanking and RankLv,
            ' and stops at rank number 41.
            RankProg = (MyRanking / 60 - RankLv(RankNumber)) / (RankLv(RankNumber + 1) - RankLv(RankNumber)) * 100
        End If
        If RankProg >= 100 Then
            CalteLor.RankingSystem()
        End If
        If RankNumber < 41 Then
            Dim Rank As Double = MyRanking / 60 - RankLv(RankNumber)
            Dim RankUp As Double = RankLv(RankNumber + 1) - RankLv(RankNumber)
            RankProg = (Rank / RankUp) * 100
            RankProgBar = (ProgressBar2BackColor.Width * RankProg) / 100
            MaxRankProgressLbl.Text = Rank.ToString("N2") & "/" & RankUp
            ' As with the level bar, the width is held to the back panel's 220 pixels.
            ProgressBar2ForeColor.Width = Math.Floor(Math.Min(RankProgBar, ProgressBar2BackColor.Width))
            RankProgressLbl.Text = RankProg.ToString("N2") & "%"

        ElseIf RankNumber >= 41 Then
            MaxRankProgressLbl.Text = "Max Rank"
            RankProgressLbl.Text = "100.00%"
        End If
        RankLbl.Text = "Rank: " & MyRank
    End Sub

#End Region


    Private Sub XcloseBtn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles XcloseBtn.Click
        Me.Close()
    End Sub

#Region "Buttons Functions"

    Private Sub XcloseBtn_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles XcloseBtn.MouseHover
        dingsound()
        ' Hover enlarges the font to 10 pt, while leave and press return it to 9 pt. The three
        ' colours come from the theme's QColor values, read as ARGB integers.
        XcloseBtn.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        XcloseBtn.ForeColor = Color.FromArgb(SkinThemes.QColor1)
    End Sub

    Private Sub XcloseBtn_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles XcloseBtn.MouseLeave
        XcloseBtn.Font = New Font("Microsoft Sans Serif", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        XcloseBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
    End Sub
    Private Sub XcloseBtn_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles XcloseBtn.MouseDown
        clicksound()
        XcloseBtn.Font = New Font("Microsoft Sans Serif", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        XcloseBtn.ForeColor = Color.FromArgb(SkinThemes.QColor2)
    End Sub

#End Region

End Class
