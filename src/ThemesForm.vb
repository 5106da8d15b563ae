' Lets the user view and edit the ten color values of the active theme and switch to another theme
' folder. On load, the theme list is filled from the subfolders of RootPathTheme, and each QColor
' value is shown in a checkable control Color1 to Color10, both as decimal text and as that
' control's color. PickColor writes a picked color into whichever of those controls is checked and
' pushes it straight onto matching controls of CalteLor, Register and StartPanel. SaveColor stores
' the ten texts in the Settings row for the active theme, and SaveBtn_Click then copies them into
' QColor1 to QColor10. ApplyTheme stores the chosen theme name in Settings row 1 and, if the user
' agrees, logs the account out and restarts the application.
Imports System.Data.OleDb
Imports System.IO
Public Class ThemesForm

    Private Sub ThemesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The button names the theme row that SaveColor writes to, which is always the active
        ' theme in DefaultThemeLbl and never the combo selection.
        Me.SaveBtn.Text = "Save colors to -> " & CalteLor.DefaultThemeLbl.Text

        SetConfig.Close()
        GameList.Close()

        ' LoadThemes ends by setting the combo text to the active theme, so the color editor
        ' starts out on that theme.
        Call LoadThemes()

        ' Each QColor value is a signed ARGB integer that includes alpha, so opaque black is
        ' -16777216 (0xFF000000).
        Me.Color1.ForeColor = Color.FromArgb(QColor1)
        Me.Color2.ForeColor = Color.FromArgb(QColor2)
        Me.Color3.ForeColor = Color.FromArgb(QColor3)
        Me.Color4.ForeColor = Color.FromArgb(QColor4)
        Me.Color5.ForeColor = Color.FromArgb(QColor5)
        Me.Color6.ForeColor = Color.FromArgb(QColor6)
        Me.Color7.ForeColor = Color.FromArgb(QColor7)
        Me.Color8.ForeColor = Color.FromArgb(QColor8)
        Me.Color9.ForeColor = Color.FromArgb(QColor9)
        Me.Color10.ForeColor = Color.FromArgb(QColor10)

        ' The decimal text is what SaveColor and SaveBtn_Click read back, so it must stay in step
        ' with the color shown.
        Me.Color1.Text = QColor1
        Me.Color2.Text = QColor2
        Me.Color3.Text = QColor3
        Me.Color4.Text = QColor4
        Me.Color5.Text = QColor5
        Me.Color6.Text = QColor6
        Me.Color7.Text = QColor7
        Me.Color8.Text = QColor8
        Me.Color9.Text = QColor9
        Me.Color10.Text = QColor10

        Me.UsernameLbl.Text = CalteLor.nameLbl.Text
        Me.UsernameLbl.ForeColor = CalteLor.nameLbl.ForeColor

        ' SelectedTheme is joined to the file name with no separator added, so it must already end
        ' with one, and the image file must exist or loading fails.
        Me.PortraitMainPan.BackgroundImage = Image.FromFile(SelectedTheme + "PortratMain.png")


        ' These assignments repeat the slot roles that PickColor uses: 5 for progress text and
        ' Label5, 6 for the progress bar, 7 and 8 for the text and background of the login boxes,
        ' 9 for Label4 and 10 for the game title.
        ProgressTitle.ForeColor = Color.FromArgb(QColor5)
        progressinfotxt.ForeColor = Color.FromArgb(QColor5)
        PrcntageLbl.ForeColor = Color.FromArgb(QColor5)

        ProgressBar1.ForeColor = Color.FromArgb(QColor6)

        usernamebox.ForeColor = Color.FromArgb(QColor7)
        passwordbox.ForeColor = Color.FromArgb(QColor7)

        usernamebox.BackColor = Color.FromArgb(QColor8)
        passwordbox.BackColor = Color.FromArgb(QColor8)

        Label5.ForeColor = Color.FromArgb(QColor5)
        Label4.ForeColor = Color.FromArgb(QColor9)
        GameTitleColor.ForeColor = Color.FromArgb(QColor10)

    End Sub

    Private Sub OpenColorDialogBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenColorDialogBtn.Click
        PickColor()
    End Sub

    Public Sub PickColor()

        Dim cd As New ColorDialog()

        Dim cvt As New ColorConverter()

        ' The dialog always opens on Color1's BackColor, whichever slot is checked.
        cd.Color = Me.Color1.BackColor

        If (cd.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            ColorDialog1.Color = Color.Red

            ' ToArgb gives the signed packed value, so picking pure red (255, 0, 0) stores -65536
            ' in the slot's text.
            Dim pickedColor As Integer = cd.Color.ToArgb
            Dim convert As Color = Color.FromArgb(pickedColor)

            ' Only the first checked slot gets the color, and if no slot is checked the picked
            ' color is dropped.
            If Color1.Checked = True Then
                Color1.ForeColor = convert
                Color1.Text = pickedColor

            ElseIf Color2.Checked = True Then
                Color2.ForeColor = convert
                Color2.Text = pickedColor

            ElseIf Color3.Checked = True Then
                Color3.ForeColor = convert
                Color3.Text = pickedColor

                ' Slot 3 colors only the buttons on CalteLor, apart from its own preview.
                CalteLor.XcloseBtn.ForeColor = convert
                CalteLor.LoginBtn.ForeColor = convert
                CalteLor.RegisterBtn.ForeColor = convert
                CalteLor.SettingsBtn.ForeColor = convert

            ElseIf Color4.Checked = True Then
                Color4.ForeColor = convert
                Color4.Text = pickedColor

                ' The name color passes from Color4 through CalteLor.nameLbl to this form's label
                ' and to StartPanel, so all three match.
                CalteLor.nameLbl.ForeColor = Color4.ForeColor
                Me.UsernameLbl.ForeColor = CalteLor.nameLbl.ForeColor
                StartPanel.ActiveAccLbl.ForeColor = CalteLor.nameLbl.ForeColor

            ElseIf Color5.Checked = True Then
                Color5.ForeColor = convert
                Color5.Text = pickedColor

                Me.ProgressTitle.ForeColor = convert
                Me.progressinfotxt.ForeColor = convert
                Me.PrcntageLbl.ForeColor = convert
                Me.Label5.ForeColor = convert

                CalteLor.ProgressTitle.ForeColor = convert
                CalteLor.progressinfotxt.ForeColor = convert
                CalteLor.PrcntageLbl.ForeColor = convert

                Register.Label1.ForeColor = convert
                Register.Label2.ForeColor = convert
                Register.Label3.ForeColor = convert
                Register.ShowPassChk.ForeColor = convert

            ElseIf Color6.Checked = True Then
                Color6.ForeColor = convert
                Color6.Text = pickedColor

                Me.ProgressBar1.ForeColor = Color6.ForeColor

                CalteLor.ProgressBar1.ForeColor = Color6.ForeColor

            ElseIf Color7.Checked = True Then
                Color7.ForeColor = convert
                ' Color8's preview takes the text color, so the slot 7 and slot 8 previews
                ' together show the text-on-background pair. The Register boxes below read
                ' Color8.ForeColor, which equals the new color at this point.
                Me.Color8.ForeColor = Color7.ForeColor
                Color7.Text = pickedColor
                Me.usernamebox.ForeColor = Color7.ForeColor
                Me.passwordbox.ForeColor = Color7.ForeColor

                CalteLor.usernamebox.ForeColor = Color7.ForeColor
                CalteLor.passwordbox.ForeColor = Color7.ForeColor

                Register.USER_NAMEBx.ForeColor = Color8.ForeColor
                Register.PASS_WORDBX.ForeColor = Color8.ForeColor
                Register.RetypePassBx.ForeColor = Color8.ForeColor

            ElseIf Color8.Checked = True Then
                ' Slot 8 is the only slot kept in BackColor rather than ForeColor, and it also
                ' sets Color7's background to keep the paired preview.
                Color8.BackColor = convert
                Me.Color7.BackColor = Color8.BackColor
                Color8.Text = pickedColor
                Me.usernamebox.BackColor = Color8.BackColor
                Me.passwordbox.BackColor = Color8.BackColor

                CalteLor.usernamebox.BackColor = Color8.BackColor
                CalteLor.passwordbox.BackColor = Color8.BackColor

                Register.USER_NAMEBx.BackColor = Color8.BackColor
                Register.PASS_WORDBX.BackColor = Color8.BackColor
                Register.RetypePassBx.BackColor = Color8.BackColor

            ElseIf Color9.Checked = True Then
                Color9.ForeColor = convert
                Color9.Text = pickedColor
                Me.Label4.ForeColor = convert


                CalteLor.LannovoLauncherV2.ForeColor = convert
                Register.AccountRegLbl.ForeColor = convert
                StartPanel.LoginBtn.ForeColor = convert
                ' Refresh repaints the button at once so the new color shows without waiting for
                ' another redraw.
                StartPanel.LoginBtn.Refresh()

            ElseIf Color10.Checked = True Then
                Color10.ForeColor = convert
                Color10.Text = pickedColor

                Me.GameTitleColor.ForeColor = convert
                StartPanel.GameTitleLbl.ForeColor = convert


            End If

        End If

    End Sub

    Sub SaveColor()

        ' The row key is the active theme name plus "Color", so theme "Dark" uses the row
        ' "DarkColor". That row is looked up first and inserted with only its name if it is
        ' missing, so that the UPDATE below has a row to change.
        db.Connectsetting_SET()
        db.CMD_SET = New OleDbCommand("SELECT * FROM Settings WHERE ThemeName=?", db.STRCON_SET)
        db.CMD_SET.Parameters.AddWithValue("?", CalteLor.DefaultThemeLbl.Text & "Color")
        db.DR_SET = db.CMD_SET.ExecuteReader

        If db.DR_SET.Read Then

        Else
            db.CMD_SET = New OleDbCommand("INSERT INTO Settings (ThemeName)VALUES(?)", db.STRCON_SET)
            db.CMD_SET.Parameters.AddWithValue("?", CalteLor.DefaultThemeLbl.Text & "Color")
            db.CMD_SET.ExecuteReader()
        End If
        db.ConnectionClose_SET()


        Try

            db.Connectsetting_SET()
            ' Only ThemeName is passed as a parameter; the ten texts go into the SQL as bare
            ' numbers, so each must hold an integer or the statement fails and its error is shown
            ' by the Catch.
            db.CMD_SET = New OleDbCommand("UPDATE Settings SET COLOR1=" & Me.Color1.Text & ", COLOR2=" & Me.Color2.Text & ", COLOR3=" & Me.Color3.Text & ", COLOR4=" & Me.Color4.Text & ", COLOR5=" & Me.Color5.Text & ", COLOR6=" & Me.Color6.Text & ", COLOR7=" & Me.Color7.Text & ", COLOR8=" & Me.Color8.Text & ", COLOR9=" & Me.Color9.Text & ", COLOR10=" & Me.Color10.Text & " WHERE ThemeName=?", db.STRCON_SET)
            db.CMD_SET.Parameters.AddWithValue("?", CalteLor.DefaultThemeLbl.Text & "Color")
            db.CMD_SET.ExecuteReader()
            db.ConnectionClose_SET()

        Catch ex As Exception
            db.ConnectionClose_SET()
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Sub SaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn.Click

        ' The database is written before the in-memory values. TryParse leaves 0 for text that is
        ' not an integer, and 0 is fully transparent black.
        SaveColor()

        Dim pick As Integer
        Integer.TryParse(Color1.Text, pick)
        Dim pick2 As Integer
        Integer.TryParse(Color2.Text, pick2)
        Dim pick3 As Integer
        Integer.TryParse(Color3.Text, pick3)
        Dim pick4 As Integer
        Integer.TryParse(Color4.Text, pick4)
        Dim pick5 As Integer
        Integer.TryParse(Color5.Text, pick5)
        Dim pick6 As Integer
        Integer.TryParse(Color6.Text, pick6)
        Dim pick7 As Integer
        Integer.TryParse(Color7.Text, pick7)
        Dim pick8 As Integer
        Integer.TryParse(Color8.Text, pick8)
        Dim pick9 As Integer
        Integer.TryParse(Color9.Text, pick9)
        Dim pick10 As Integer
        Integer.TryParse(Color10.Text, pick10)

        QColor1 = Int(pick)
        QColor2 = Int(pick2)
        QColor3 = Int(pick3)
        QColor4 = Int(pick4)
        QColor5 = Int(pick5)
        QColor6 = Int(pick6)
        QColor7 = Int(pick7)
        QColor8 = Int(pick8)
        QColor9 = Int(pick9)
        QColor10 = Int(pick10)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        MonitoringLinkFolders.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        NotifMsg.Show()
    End Sub

    Private Sub ThemesComboBx_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThemesComboBx.SelectedIndexChanged
        ' Colors can only be edited while the selection is the active theme, because SaveColor
        ' always writes to the active theme's row.
        ApplyTheme.Focus()

        If ThemesComboBx.Text = CalteLor.DefaultThemeLbl.Text Then
            Me.ChangeColors.Enabled = True
        Else
            Me.ChangeColors.Enabled = False
        End If

    End Sub

    Private Sub RefreshBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshBtn.Click
        LoadThemes()
    End Sub

    Private Sub ThemesComboBx_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ThemesComboBx.KeyPress
        ' Focus moves away and the key becomes a backspace, so typed characters never build a
        ' theme name and only list picks change the selection.
        RefreshBtn.Focus()
        ThemesComboBx.Text = ThemesComboBx.Text
        e.KeyChar = Convert.ToChar(Keys.Back)
    End Sub

    Sub LoadThemes()

        Me.ThemesComboBx.Items.Clear()

        ' Each subfolder is one theme. Removing the root prefix leaves the folder name, so
        ' "Themes\Dark" under root "Themes\" lists as "Dark". This depends on RootPathTheme ending
        ' with a separator.
        Dim SubhDirectories() As String = IO.Directory.GetDirectories(RootPathTheme)

        For Each Suchergebnis As String In SubhDirectories
            Suchergebnis = Suchergebnis.Replace(RootPathTheme, "")
            Me.ThemesComboBx.Items.Add(Suchergebnis)
        Next

        ' After a reload the active theme is selected again, which also re-evaluates whether
        ' ChangeColors is enabled.
        Me.ThemesComboBx.Text = CalteLor.DefaultThemeLbl.Text

    End Sub

    Private Sub ApplyTheme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyTheme.Click
        ' The new theme name is stored before the question is asked, so answering No leaves the
        ' form open but keeps the choice saved.
        If Not ApplyChangeTheme(ThemesComboBx.Text) Then Exit Sub

        Dim MsgResult = MessageBox.Show("Applying new themes needs this application to be restarted... " + vbCrLf + vbCrLf + "Do you want to apply it now?...", "Themes", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)

        If MsgResult <> DialogResult.No Then
            If MsgResult = DialogResult.Yes Then

                '//////////////////////////////LOGOUT ACCOUNT
                Try
                    db.Connectdbase()
                    ' The account shown in CalteLor.nameLbl is marked as logged out before the
                    ' restart. A failure is reported but does not stop the restart.
                    db.CMD = New OleDbCommand("UPDATE TBLLOGIN SET UserLogin=false WHERE USER_NAME=?", db.STRCON)
                    db.CMD.Parameters.AddWithValue("?", CalteLor.nameLbl.Text)
                    db.DR = db.CMD.ExecuteReader
                    db.ConnectionClose()
                Catch ex As Exception
                    db.ConnectionClose()
                    MsgBox("Logout: " & ex.Message)
                End Try
                ' Application.Restart shuts this instance down and starts a new one, and the lines
                ' after it still run in this call.
                Application.Restart()
                db.ConnectionClose()
            End If
            db.ConnectionClose()
            Me.Close()
        End If
    End Sub

    Function ApplyChangeTheme(ThemeName As String) As Boolean
        Try

            db.Connectsetting_SET()
            ' Settings row 1 holds the active theme name. A failed write is reported and returns False.
            db.CMD_SET = New OleDbCommand("UPDATE Settings SET ThemeName=? WHERE SettingsID=1", db.STRCON_SET)
            db.CMD_SET.Parameters.AddWithValue("?", ThemeName)
            ' ExecuteReader runs the UPDATE; True is returned only when no step threw.
            db.CMD_SET.ExecuteReader()
            db.ConnectionClose_SET()

        Catch ex As Exception
            db.ConnectionClose_SET()
            MsgBox(ex.Message)
            Return False
        End Try
        Return True
    End Function


End Class
