' A settings form that loads the row with SettingsID=1 from the Settings table into its controls
' on Load. While the user edits, CheckedChanged and ValueChanged handlers keep linked controls in
' step, along with globals and controls on other forms such as CalteLor. Clicking Apply writes
' every control back in one UPDATE and closes the form. Apply relies on Load having filled the
' rank combo, because it parses a rank index back out of that combo's text. Option Strict Off lets
' the database Objects, CheckState values and combo text convert implicitly to Boolean, Decimal
' and Integer throughout.
Option Strict Off
Public Class SetConfig
    ''' <summary>
    ''' Holds the rank index parsed on Apply; Nothing for an Integer is 0.
    ''' </summary>
    Dim psrankreq As Integer = Nothing
    Private Sub ApplyConfigBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyConfigBtn.Click
        ' The second-to-last part of the text is the rank index, e.g. "16:Gold-I" gives "16". The
        ' text needs at least one colon; without one the current requirement in PlerSendrankReq
        ' is kept.
        Dim ms() As String = PlyrSendReqCmb.Text.Split(":")
        If ms.Length >= 2 Then
            ' The string part converts implicitly to Integer under Option Strict Off.
            psrankreq = ms(ms.Length - 2)
        Else
            psrankreq = PlerSendrankReq
        End If
        ' The global keeps the last applied index, so the fallback branch above reuses it on a
        ' later Apply.
        PlerSendrankReq = psrankreq

        ' Runs before the database write, so the Bag button changes even if the UPDATE fails.
        Bag.SendToFriendBtn.Visible = PlayerSendChk.Checked
        Try
            Connectsetting_SET()
            ' The CheckState values concatenate as their underlying numbers (0 unchecked, 1
            ' checked, 2 indeterminate), while the .Checked fields concatenate as True or False.
            ' Only the two combo values go in as parameters.
            CMD_SET = New OleDb.OleDbCommand("UPDATE Settings SET " & _
                  "SetDirectPlay=" & SetDirectPlayChk.CheckState & _
                  ", CaseSensitive=" & CaseSensitiveChk.CheckState & _
                  ", PerPCclientSave=" & PerPCclientSaveChk.CheckState & _
                  ", LoadGenSVLF=" & LoadGenSVLFChk.CheckState & _
                  ", ActivityNotif=" & ActivityNotifChk.CheckState & _
                  ", MessageImgBox=" & MessageImgBoxChk.CheckState & _
                  ", DelayButtons=" & DelayButtons.CheckState & _
                  ", LockScreen=" & LockScreenChk.CheckState & _
                  ", soundswitch=" & soundswitchChk.CheckState & _
                  ", PerPCWallpaper=" & PerPCWPRad.Checked & _
                   ", ShowPCName=" & ShowPCNameChk.Checked & _
                   ", StratchWP=" & StratchWPChk.Checked & _
                   ", logoutdelay=" & logoutdelay.Value & _
                   ", ProgressBarTimeLimit=" & ProgressBarTimeLimitNum.Value & _
                   ", IdleMinutes=" & IdleMinutesNum.Value & _
                   ", IdleMinutes2=" & IdleMinutesNum2.Value & _
                   ", ScreenSaver=" & ScrsaverChkBx.CheckState & _
                   ", WPopacity=" & WPopacityNum.Value & _
                   ", AutoWallpaper=" & WallPaperTimeNum.Value & _
                   ", PointsPerComplete=?" & _
                   ", AutoLogShutdown=?" & _
                   ", PointSystem=" & PointSystemChk.CheckState & _
                   ", AutoLogOffShutdown=" & AutoLogOffShutdownChk.CheckState & _
                   ", LevelHardProgress=" & LevelHardProgressChk.CheckState & _
                   ", RankPointsEnabled=" & RankPointsEnabledChk.CheckState & _
                   ", EnableRankDown=" & EnableRankDownChk.CheckState & _
                   ", ChangeableCover=" & ChangeableCoverChk.CheckState & _
                   ", Portrait=" & PortraitRdb.Checked & _
                   ", AutoUpdateTime=" & AutoUpdateTimeChk.CheckState & _
                   ", ChestRewards=" & ChestRewardsChk.CheckState & _
                   ", Referral=" & ReferralChk.CheckState & _
                   ", ShowGameMenu=" & ShowGameMenuChk.CheckState & _
                   ", RankRequirePlayerSend=" & psrankreq & _
                   ", RankRequirePlayerSendChk=" & PlayerSendChk.CheckState & _
                   ", ShowAnnouncement=" & ShowAnnoucementChk.CheckState & _
                   ", DailySpin=" & DailySpinChk.CheckState & _
                   ", EnableSpinCharging=" & EnableSpinChargingChk.CheckState & _
                   ", DailySpinMaxCharge=" & DailySpinMaxChargeNum.Value & _
                   " WHERE SettingsID=1", STRCON_SET)
            ' OleDb parameters are positional, so these two must be added in the same order as the
            ' two ? marks: PointsPerComplete first, then AutoLogShutdown. Val reads a leading
            ' number, so "0.5pts" gives 0.5 and text with no number gives 0.
            CMD_SET.Parameters.AddWithValue("?", Val(PointsPerCompleteCmb.Text))
            CMD_SET.Parameters.AddWithValue("?", AutoLogShutdownCmb.Text)

            CMD_SET.ExecuteReader()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed whether the update succeeded or the error message was
            ' shown.
            ConnectionClose_SET()
        End Try
        ' The form closes even after an error message, so unsaved edits are lost.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the rank combo with Rank(0) to Rank(41), so Rank must hold at least 42 entries. If
    ''' Rank(1) has no colon, every item becomes "index:name"; for example, Rank(5)="Gold" gives
    ''' "5:Gold", which Apply splits back to 5. If Rank(1) has exactly one colon, entries go in
    ''' unchanged, on the rule that they already carry "index:" themselves. With more colons,
    ''' nothing is added.
    ''' </summary>
    Sub SendToPlayerRankReq()
        Dim pp As String() = Rank(1).Split(CChar(":"))

        If pp.Length = 1 Then
            Dim i = 0
            While i <= 41
                PlyrSendReqCmb.Items.Add(i & ":" & Rank(i))
                i += 1
            End While
        Else
            If pp.Length = 2 Then
                Dim i = 0
                While i <= 41
                    ' "Newbie" is the one entry given an "index:" prefix in this format, so Apply
                    ' can still parse an index from it.
                    If Rank(i) = "Newbie" Then
                        PlyrSendReqCmb.Items.Add(i & ":" & Rank(i))
                    Else
                        PlyrSendReqCmb.Items.Add(Rank(i))
                    End If
                    i += 1
                End While
            End If
        End If

    End Sub
    Private Sub SetConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Connectsetting_SET()
            CMD_SET = New OleDb.OleDbCommand("select * from Settings WHERE SettingsID=1", STRCON_SET)
            DR_SET = CMD_SET.ExecuteReader
            ' The result of Read is not checked. If no row has SettingsID=1, the first Item call
            ' throws, the Catch shows the message, and the remaining controls keep their designer
            ' values.
            DR_SET.Read()
            SetDirectPlayChk.Checked = DR_SET.Item("SetDirectPlay")
            CaseSensitiveChk.Checked = DR_SET.Item("CaseSensitive")
            PerPCclientSaveChk.Checked = DR_SET.Item("PerPCclientSave")
            LoadGenSVLFChk.Checked = DR_SET.Item("LoadGenSVLF")
            DelayButtons.Checked = DR_SET.Item("DelayButtons")
            ActivityNotifChk.Checked = DR_SET.Item("ActivityNotif")
            MessageImgBoxChk.Checked = DR_SET.Item("MessageImgBox")
            logoutdelay.Value = DR_SET.Item("logoutdelay")
            ' Sets the global only; the checkbox for the same column is loaded further down.
            soundswitch = DR_SET.Item("soundswitch")
            PublicScreenSaver = DR_SET.Item("PublicScreenSaver")
            LockScreenChk.Checked = DR_SET.Item("LockScreen")
            ' Enables the panel straight from the stored value; LockScreenChanges below also sets
            ' the menu item and colour.
            LockScreenPan.Enabled = DR_SET.Item("LockScreen")
            ' The numeric minutes column sets the checkbox, with any nonzero value meaning
            ' checked. Checking it fires the handler that forces WallPaperTimeNum to 5, so the
            ' stored minutes must be assigned on the next line, after this one.
            AutoWallpaperChk.Checked = DR_SET.Item("AutoWallpaper")
            WallPaperTimeNum.Value = DR_SET.Item("AutoWallpaper")
            WPopacityNum.Value = DR_SET.Item("WPopacity")

            ' Assigning Checked fires CheckedChanged only when the value actually changes, so the
            ' dependent state is applied explicitly here. The same reason covers the later direct
            ' calls and copies.
            LockScreenChanges()
            AutoLogOffShutdownChk.Checked = DR_SET.Item("AutoLogOffShutdown")
            IdleMinutesNum.Value = DR_SET.Item("IdleMinutes")

            IdleMinutesNum2.Value = DR_SET.Item("IdleMinutes2")
            ScrsaverChkBx.Checked = DR_SET.Item("ScreenSaver")

            AutoLogShutdownCmb.Text = DR_SET.Item("AutoLogShutdown")
            soundswitchChk.Checked = DR_SET.Item("soundswitch")
            ShowPCNameChk.Checked = DR_SET.Item("ShowPCName")
            StratchWPChk.Checked = DR_SET.Item("StratchWP")
            ChangeableCoverChk.Checked = DR_SET.Item("ChangeableCover")
            PortraitRdb.Checked = DR_SET.Item("Portrait")
            AutoUpdateTimeChk.Checked = DR_SET.Item("AutoUpdateTime")
            ' Also made here because the CaseSensitiveChk handler does not run when the stored
            ' value equals the designer default.
            CalteLor.CaseSensitiveChk.Checked = CaseSensitiveChk.Checked

            PointSystemChk.Checked = DR_SET.Item("PointSystem")
            ' Defaults that are overwritten from the database below. Each assignment also fires
            ' CalculateMinutePointsChanges and refreshes Label7.
            ProgressBarTimeLimitNum.Value = 2
            PointsPerCompleteCmb.Text = "0.1"
            ' This tests the PointSystem variable, not PointSystemChk. Only the rank list below
            ' needs the ranks loaded by the point system; everything else is loaded always, so
            ' Apply writes back what was stored.
                ProgressBarTimeLimitNum.Value = DR_SET.Item("ProgressBarTimeLimit")
                PointsPerCompleteCmb.Text = DR_SET.Item("PointsPerComplete")
                chksystempoints()
                LevelHardProgressChk.Checked = DR_SET.Item("LevelHardProgress")
                RankPointsEnabledChk.Checked = DR_SET.Item("RankPointsEnabled")

                ' Loading True here also checks RankPointsEnabledChk through its handler,
                ' overriding a stored False for RankPointsEnabled.
                EnableRankDownChk.Checked = DR_SET.Item("EnableRankDown")
                ChestRewardsChk.Checked = DR_SET.Item("ChestRewards")
                ReferralChk.Checked = DR_SET.Item("Referral")
                ShowGameMenuChk.Checked = DR_SET.Item("ShowGameMenu")

            ' Shown only when the point system is on, so the rank items are loaded first.
            If PointSystem = True Then
                SendToPlayerRankReq()
                Dim pp As String() = Rank(1).Split(CChar(":"))

                If pp.Length = 1 Then
                    ' Builds the text in the same format SendToPlayerRankReq used, so it matches
                    ' an item and Apply can parse it. For example, stored 3 with Rank(3)="Silver"
                    ' gives "3:Silver".
                    PlyrSendReqCmb.Text = DR_SET.Item("RankRequirePlayerSend") & ":" & Rank(DR_SET.Item("RankRequirePlayerSend"))
                Else
                    If pp.Length = 2 Then
                        If Rank(DR_SET.Item("RankRequirePlayerSend")) = "Newbie" Then
                            PlyrSendReqCmb.Text = DR_SET.Item("RankRequirePlayerSend") & ":" & Rank(DR_SET.Item("RankRequirePlayerSend"))
                        Else
                            PlyrSendReqCmb.Text = Rank(DR_SET.Item("RankRequirePlayerSend"))
                        End If
                    End If
                End If
            End If

                ' Loaded whatever the PointSystem value is.
                PlayerSendChk.Checked = DR_SET.Item("RankRequirePlayerSendChk")

                ShowAnnoucementChk.Checked = DR_SET.Item("ShowAnnouncement")
                DailySpinChk.Checked = DR_SET.Item("DailySpin")
                EnableSpinChargingChk.Checked = DR_SET.Item("EnableSpinCharging")
                DailySpinMaxChargeNum.Value = DR_SET.Item("DailySpinMaxCharge")
                ' Same enabling rule as EnableSpinChargingChk_CheckedChanged, repeated for the
                ' case where no change event fired.
                If EnableSpinChargingChk.Checked = True Then
                    DailySpinMaxChargeNum.Enabled = True
                    Label15.Enabled = True
                Else
                    DailySpinMaxChargeNum.Enabled = False
                    Label15.Enabled = False
                End If
                checkidlelogoutshutdown()
                ' The two wallpaper radios can be edited only when the stored interval is 0 or
                ' less, which means auto wallpaper is off. This matches
                ' AutoWallpaperChk_CheckedChanged.
                If WallPaperTimeNum.Value <= 0 Then
                    DefaultWPRad.Enabled = True
                    PerPCWPRad.Enabled = True
                ElseIf WallPaperTimeNum.Value > 0 Then
                    DefaultWPRad.Enabled = False
                    PerPCWPRad.Enabled = False
                End If
                PerPCWPRad.Checked = DR_SET.Item("PerPCWallpaper")

                ' Forces exactly one of the two radios to be checked.
                If PerPCWPRad.Checked = True Then
                    DefaultWPRad.Checked = False
                ElseIf PerPCWPRad.Checked = False Then
                    DefaultWPRad.Checked = True
                End If

                ' PublickSaveGameChk is kept as the inverse of PerPCclientSaveChk.
                If PerPCclientSaveChk.Checked = True Then
                    PublickSaveGameChk.Checked = False
                Else
                    PublickSaveGameChk.Checked = True
                End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ConnectionClose_SET()
        End Try

        Me.BringToFront()

        ' Runs after the Try, so it overrides the stored point-system setting even when loading
        ' failed. At level 1 the checkbox ends unchecked, so a later Apply saves PointSystem off.
        ' Levels other than 1 or 2 leave the controls as loaded.
        If licenseLevel = 1 Then
            PointSystem = False
            PointSystemChk.Checked = False
            PointSystemChk.Enabled = False
            Panel1.Enabled = False
            ResetPlayersPn.Enabled = False
        End If

        If licenseLevel = 2 Then
            PointSystemChk.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' These two checkboxes are kept opposite. Setting the other box fires its handler, which sets
    ''' this box to the value it already has, so the exchange stops after one bounce.
    ''' </summary>
    Sub PublickSaveGameChkchkchange()
        If PublickSaveGameChk.Checked = True Then
            PerPCclientSaveChk.Checked = False
        ElseIf PublickSaveGameChk.Checked = False Then
            PerPCclientSaveChk.Checked = True
        End If
        ' CalteLor's checkbox always ends mirroring PerPCclientSaveChk, whichever box the user
        ' clicked.
        CalteLor.PCclientsNotPublicChk.Checked = PerPCclientSaveChk.Checked
    End Sub

    Sub PPerPCclientSaveChkchkchange()
        If PerPCclientSaveChk.Checked = True Then
            PublickSaveGameChk.Checked = False
        ElseIf PerPCclientSaveChk.Checked = False Then
            PublickSaveGameChk.Checked = True
        End If
        CalteLor.PCclientsNotPublicChk.Checked = PerPCclientSaveChk.Checked
    End Sub

    Private Sub PublickSaveGameChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PublickSaveGameChk.CheckedChanged
        PublickSaveGameChkchkchange()
    End Sub

    Private Sub PerPCclientSaveChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PerPCclientSaveChk.CheckedChanged
        PPerPCclientSaveChkchkchange()
    End Sub

    Private Sub CaseSensitiveChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CaseSensitiveChk.CheckedChanged
        CalteLor.CaseSensitiveChk.Checked = CaseSensitiveChk.Checked
    End Sub

    Private Sub DelayButtons_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayButtons.CheckedChanged
        If DelayButtons.Checked = True Then
            logoutdelay.Enabled = True
        ElseIf DelayButtons.Checked = False Then
            logoutdelay.Enabled = False
        End If
        ' CheckState converts implicitly to Boolean: Unchecked becomes False, and both Checked and
        ' Indeterminate become True.
        CalteLor.DelayButtons.Checked = DelayButtons.CheckState
    End Sub

    Private Sub ThemesBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThemesBtn.Click
        ' When A is False, ReActMsg runs and the themes form is not opened.
        If A = False Then
            ReActMsg()
            Exit Sub
        End If
        ThemesForm.Show()
    End Sub

    Private Sub LockScreenChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LockScreenChk.CheckedChanged
        LockScreenChanges()
    End Sub
    ''' <summary>
    ''' Toggles the lock-screen panel, the text colour and the visibility of the fifth item on
    ''' CalteLor.LannoVoMenu, which must therefore have at least five items.
    ''' </summary>
    Sub LockScreenChanges()
        If LockScreenChk.Checked = True Then
            LockScreenPan.Enabled = True
            CalteLor.LannoVoMenu.Items.Item(4).Visible = True
            LockScreenChk.ForeColor = Color.Black
            LockScreenPan.Enabled = True
        ElseIf LockScreenChk.Checked = False Then
            LockScreenPan.Enabled = False
            CalteLor.LannoVoMenu.Items.Item(4).Visible = False
            LockScreenChk.ForeColor = Color.Gray
            LockScreenPan.Enabled = False
        End If
    End Sub

    Private Sub AutoWallpaperChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AutoWallpaperChk.CheckedChanged
        If AutoWallpaperChk.Checked = True Then

            ' Turning auto wallpaper on resets the interval to 5 minutes whatever was there
            ' before. This is why Load sets the checkbox before the stored minutes.
            WallPaperTimeNum.Value = 5
            WallPaperTimeNum.Enabled = True
            ' Also set directly, although WallPaperTimeNum_ValueChanged copies the value too
            ' whenever it changes.
            xWallaperTimer = 5
            DefaultWPRad.Enabled = False
            PerPCWPRad.Enabled = False
        ElseIf AutoWallpaperChk.Checked = False Then
            WallPaperTimeNum.Value = 0
            WallPaperTimeNum.Enabled = False
            xWallaperTimer = 0
            DefaultWPRad.Enabled = True
            PerPCWPRad.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Repeats the checked branch of AutoWallpaperChk_CheckedChanged without touching the checkbox
    ''' itself.
    ''' </summary>
    Sub enablewallpaper()
        WallPaperTimeNum.Value = 5
        WallPaperTimeNum.Enabled = True
        xWallaperTimer = 5
        DefaultWPRad.Enabled = False
        PerPCWPRad.Enabled = False
    End Sub

    Private Sub WallPaperTimeNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WallPaperTimeNum.ValueChanged
        ' Keeps the global interval equal to the numeric box on every edit.
        xWallaperTimer = WallPaperTimeNum.Value
    End Sub

    Private Sub ShowPCNameChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowPCNameChk.CheckedChanged
        If ShowPCNameChk.Checked = True Then
            ShowPCName = True
        ElseIf ShowPCNameChk.Checked = False Then
            ShowPCName = False

        End If
    End Sub

    Private Sub WPopacityNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WPopacityNum.ValueChanged
        WPopacity = WPopacityNum.Value
    End Sub

    Private Sub StratchWPChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StratchWPChk.CheckedChanged
        If StratchWPChk.Checked = True Then
            ' The unqualified property is this form's own background layout; the global StratchWP
            ' records the choice.
            BackgroundImageLayout = ImageLayout.Stretch
            StratchWP = True
        ElseIf StratchWPChk.Checked = False Then
            BackgroundImageLayout = ImageLayout.Center
            StratchWP = False
        End If
    End Sub

    ''' <summary>
    ''' Bound to four events, so the per-hour label updates while the user types as well as on
    ''' selection.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PointsPerCompleteCmb.SelectedIndexChanged, PointsPerCompleteCmb.TextChanged, PointsPerCompleteCmb.KeyPress, PointsPerCompleteCmb.KeyUp
        CalculateMinutePointsChanges()
    End Sub

    Private Sub ProgressBarTimeLimitNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBarTimeLimitNum.ValueChanged
        CalculateMinutePointsChanges()
    End Sub

    Dim Calculate As Decimal = Nothing
    ''' <summary>
    ''' Shows the points earned per hour. 60 is divided by ProgressBarTimeLimitNum and multiplied by
    ''' the points per completion. For example, 2 and "0.1" give 60/2*0.1 = 3, shown as "Total
    ''' Points Per Hour: [ 3.000pts. ]".
    ''' </summary>
    Sub CalculateMinutePointsChanges()

        If IsNumeric(PointsPerCompleteCmb.Text) = False Then
            ' Replacing the text fires TextChanged, which reruns this method once with a numeric
            ' value before this call continues.
            PointsPerCompleteCmb.Text = 0.25
        End If

        Calculate = (60 / (ProgressBarTimeLimitNum.Value) * PointsPerCompleteCmb.Text)
        Dim addedword = "pt. ]"
        ' Uses the plural only above 1, so exactly 1 shows "pt.".
        If Calculate > 1 Then
            addedword = "pts. ]"
        ElseIf Calculate <= 1 Then
            addedword = "pt. ]"
        End If
        ' N3 formats to three decimals in the current culture.
        Label7.Text = "Total Points Per Hour: [ " & Calculate.ToString("N3") & addedword
    End Sub

    Private Sub PointSystemChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PointSystemChk.CheckedChanged
        chksystempoints()
    End Sub
    Sub chksystempoints()

        ' Greys the checkbox text and disables the points panel when the point system is off.
        If PointSystemChk.Checked = True Then
            PointSystemChk.ForeColor = Color.Black
            SystemPointsPan1.Enabled = True

        ElseIf PointSystemChk.Checked = False Then
            PointSystemChk.ForeColor = Color.Gray
            SystemPointsPan1.Enabled = False
        End If
    End Sub
    Sub checkidlelogoutshutdown()
        ' Enables the idle logoff and shutdown panel only while its checkbox is checked, and greys
        ' the text otherwise.
        If AutoLogOffShutdownChk.Checked = True Then
            AutoLogOffShutdownChk.ForeColor = Color.Black
            AutoLogOffShutdownPn.Enabled = True

        ElseIf AutoLogOffShutdownChk.Checked = False Then
            AutoLogOffShutdownChk.ForeColor = Color.Gray
            AutoLogOffShutdownPn.Enabled = False
        End If
    End Sub

    Private Sub AutoLogOffShutdownChk_CheckedChanged_2(ByVal sender As Object, ByVal e As System.EventArgs) Handles AutoLogOffShutdownChk.CheckedChanged
        checkidlelogoutshutdown()
    End Sub

    Private Sub ShowRanksBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowRanksBtn.Click
        ' Opens the rank names form and closes this one without saving.
        RankNames.Show()
        Me.Close()

    End Sub

    Private Sub RankPointsEnabledChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RankPointsEnabledChk.CheckedChanged
        ' Together with the next handler, this rule means EnableRankDownChk is never left checked
        ' while RankPointsEnabledChk is unchecked.
        If RankPointsEnabledChk.Checked = False Then
            EnableRankDownChk.Checked = False
        End If
    End Sub

    Private Sub EnableRankDownChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnableRankDownChk.CheckedChanged

        If EnableRankDownChk.Checked = True Then
            RankPointsEnabledChk.Checked = True
        End If
    End Sub

    Private Sub LevelHardProgressChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LevelHardProgressChk.CheckedChanged

        ' The per-hour points label is visible only while LevelHardProgressChk is unchecked.
        If LevelHardProgressChk.Checked = False Then
            Label7.Visible = True
        ElseIf LevelHardProgressChk.Checked = True Then
            Label7.Visible = False
        End If
    End Sub

    Private Sub ResetAccBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetAccBtn.Click
        ' Opens the reset form and closes this one without saving.
        ResetPlayerStat.Show()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Copy2Bkp()

    End Sub
    ''' <summary>
    ''' Makes a timestamped copy of the Dbase folder under the path built from the globals. It
    ''' creates the folder if needed, removes the "c:\MainAfterRoot" directory if present, runs the
    ''' DBPath command, copies Dbase, then opens MainAfterRoot if it exists.
    ''' </summary>
    Sub Copy2Bkp()
        Dim RoutedGSpath As String = DBkS & GSserverFolder & BkS & GSSaveMainFolder & BkS & GSroot & protroot
        Dim MainAfterRoot As String = "c:\MainAfterRoot"
        Dim folderOpen As String = RoutedGSpath
        Dim Dbase As String = folderOpen & "\Dbase"
        ' The folder name takes the current time formatted as "MM/dd/yyyy hh:mm:ss tt", with
        ' slashes dropped and colons turned into dashes so it is valid in a path.
        Dim newfolder As String = Format(Now, "MM/dd/yyyy hh:mm:ss tt").ToString.Replace(":", "-").ToString.Replace("/", "")
        If My.Computer.FileSystem.DirectoryExists(folderOpen) = False Then
            My.Computer.FileSystem.CreateDirectory(folderOpen)
        End If

        ' Built from cmdshell and GSLnker, followed by the two quoted paths separated by spcr.
        Dim DBPath As String = cmdshell & GSLnker & QT & MainAfterRoot & QT & spcr & QT & folderOpen & QT

        If My.Computer.FileSystem.DirectoryExists(MainAfterRoot) Then
            ' Passing True for Wait makes each Shell call block until the command exits, so the
            ' steps run in order.
            Shell("cmd.exe /c RD " & MainAfterRoot & " /Q", AppWinStyle.Hide, True)
        End If
        Shell(DBPath, AppWinStyle.Hide, True)

        If My.Computer.FileSystem.DirectoryExists(Dbase) Then

            ' Copied only when the Dbase folder exists; each run creates a new folder named
            ' "<time>_Bkp".
            My.Computer.FileSystem.CopyDirectory(Dbase, folderOpen & "\DbaseBackup\" & newfolder & "_Bkp")

        End If

        If My.Computer.FileSystem.DirectoryExists(MainAfterRoot) Then
            Shell("cmd.exe /c start " & MainAfterRoot, AppWinStyle.Hide, True)
        End If

    End Sub

    Private Sub ChangeableCoverChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChangeableCoverChk.CheckedChanged
        ' Any change to ChangeableCoverChk, either on or off, selects portrait.
        PortraitRdb.Checked = True
    End Sub

    Private Sub LandscapeRdb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LandscapeRdb.CheckedChanged
        ' Landscape cannot stay selected: this handler and the portrait handler both force
        ' portrait.
        LandscapeRdb.Checked = False
        PortraitRdb.Checked = True
    End Sub

    Private Sub PortraitRdb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortraitRdb.CheckedChanged
        LandscapeRdb.Checked = False
        PortraitRdb.Checked = True
    End Sub

    Private Sub AutoUpdateTimeChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoUpdateTimeChk.CheckedChanged

        ' Turning AutoUpdateTime off also clears EnableRankDownChk.
        If AutoUpdateTimeChk.Checked = False Then
            EnableRankDownChk.Checked = False
        End If

    End Sub

    Private Sub ShowLevelsBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowLevelsBtn.Click
        ' Opens the level settings form and leaves this one open.
        LevelSettings.Show()
    End Sub

    Private Sub AppBlockerBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AppBlockerBtn.Click
        BlockApp.Show()
    End Sub
    Private Sub EnableSpinChargingChk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnableSpinChargingChk.CheckedChanged
        ' Enables the maximum-charge box and its label only while spin charging is checked.
        If EnableSpinChargingChk.Checked = True Then
            DailySpinMaxChargeNum.Enabled = True
            Label15.Enabled = True
        Else
            DailySpinMaxChargeNum.Enabled = False
            Label15.Enabled = False
        End If
    End Sub

    Private Sub CheckMACBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMACBtn.Click
        ' Shows the string returned by getMacAddress in a message box.
        MsgBox(getMacAddress)
    End Sub
End Class
