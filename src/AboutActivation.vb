' Drives a form with two overlaid panels, one for entering an activation code and one for showing
' owner and version details, and writes changes into the ACT and Settings tables through OleDb
' commands. Load chooses the panel, fills the owner, serial and version fields, and pre-fills the
' code box from the clipboard. Activation compares the typed code with Actcode, then inserts it
' into ACT unless a row already holds it, and restarts the application. Importing a license file
' copies it beside the executable, reads its ACT rows into LicenseBox, merges unseen Field1 values
' into the account's ACT table, deletes LicensePath and restarts.
Imports System.Runtime.CompilerServices
Imports System.IO
Imports System.IO.Path
Imports System.Linq
Imports System.Reflection
Public Class AboutActivation
    Private Sub AboutActivation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When TemporaryOwnersName is set, the code box is disabled so the user cannot type a
        ' code, but the rest of Load still runs.
        If TemporaryOwnersName Then
            MsgBox("Please change the registered owner's name...")
            ActivateCodeTxt.Enabled = False
        End If

        AboutCalteLorVer.Text = CalteLorVer

        If A = False Then
            showActivation()
        ElseIf A = True Then
            showAbout()
        End If


        OwnerTxt.Text = RegOwner

        SerialCode.Text = ActivCode
        ' The clipboard is used only when its text contains GSLV2- and is at most 38 characters.
        ' For example, a 30-character GSLV2- code is copied in, while a 40-character paragraph
        ' that mentions one is ignored.
        If Clipboard.GetText.Contains("GSLV2-") And Clipboard.GetText.Length < 39 Then
            ActivateCodeTxt.Clear()
            ActivateCodeTxt.Text = Clipboard.GetText
        End If

        ' Only levels 1 and 2 select a radio button, so any other licenseLevel leaves both
        ' unchecked. Setting Checked here also raises that button's CheckedChanged handler.
        If licenseLevel = 1 Then
            LicenseLev1Rdb.Checked = True
        ElseIf licenseLevel = 2 Then
            LicenseLev2Rdb.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Gives the activation panel the same position and size (5,4 and 387 by 214) that showAbout
    ''' gives AboutPan, so the two occupy the same rectangle.
    ''' </summary>
    Sub showActivation()
        ActivatePan.Visible = True
        ActivatePan.Width = 387
        ActivatePan.Height = 214
        ActivatePan.Location = New System.Drawing.Point(5, 4)
        ActivatePan.Enabled = True
        AboutPan.Visible = False
    End Sub

    ''' <summary>
    ''' ActivatePan is disabled rather than hidden, and AboutPan is placed over the same rectangle.
    ''' </summary>
    Sub showAbout()
        ActivatePan.Enabled = False
        AboutPan.Location = New System.Drawing.Point(5, 4)
        AboutPan.Width = 387
        AboutPan.Height = 214
        AboutPan.Visible = True
        Me.Text = "About CalteLor"
    End Sub

    ''' <summary>
    ''' After a Yes, writes OwnerTxt into ACT.ACTIVE. If a first row exists and its ACTIVE differs,
    ''' row IDNUMBER 1 is updated; if no row exists, one is inserted and the application restarts.
    ''' </summary>
    Sub checkownership()
        clicksound()
        Dim o As Integer
        o = MessageBox.Show("Changing Owners name to other will lead to changes in important information including Serial and Activation Code, thus leaving your application in deactivated state...", "Change Ownership", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If o = DialogResult.No Then
        ElseIf o = DialogResult.Yes Then
            db.ConnectAcct_LC()
            db.CMD_LC = New OleDb.OleDbCommand("SELECT * FROM ACT", db.STRCON_LC)
            db.DR_LC = db.CMD_LC.ExecuteReader()
            If db.DR_LC.Read Then
                ' An unchanged name skips the write, so applying the same owner costs only a read.
                If OwnerTxt.Text <> db.DR_LC("ACTIVE") Then
                    db.CMD_LC = New OleDb.OleDbCommand("UPDATE ACT SET ACTIVE=? WHERE IDNUMBER=1", db.STRCON_LC)
                    db.CMD_LC.Parameters.AddWithValue("@ACTIVE", OwnerTxt.Text)
                    db.DR_LC = db.CMD_LC.ExecuteReader
                End If
            ElseIf Not db.DR_LC.Read Then
                db.CMD_LC = New OleDb.OleDbCommand("INSERT INTO ACT (ACTIVE)VALUES(?)", db.STRCON_LC)
                db.CMD_LC.Parameters.AddWithValue("@ACTIVE", OwnerTxt.Text)
                db.DR_LC = db.CMD_LC.ExecuteReader

                ' Only the insert path restarts; the update path falls through to close the
                ' connection.
                Application.Restart()
            End If
            db.ConnectionClose_LC()
        End If
    End Sub


    Private Sub CopySerial_Click(sender As System.Object, e As System.EventArgs) Handles CopySerial.Click
        ' The serial is reloaded from ActivCode before copying. An empty serial leaves the
        ' clipboard untouched, and clipboard errors are swallowed.
        SerialCode.Text = ActivCode
        Try
            If SerialCode.Text <> "" Then
                Clipboard.SetText(SerialCode.Text)
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub ActivateBtn_Click(sender As System.Object, e As System.EventArgs) Handles ActivateBtn.Click
        ByActivationCode()
    End Sub

    ''' <summary>
    ''' Checks the entered code against Actcode, then stores it in ACT with ACTIVE set to ENABLED
    ''' unless a row with that Field1 already exists.
    ''' </summary>
    Sub ByActivationCode()

        If Clipboard.GetText.Contains("GSLV2-") And Clipboard.GetText.Length < 39 Then
            ActivateCodeTxt.Clear()
            ActivateCodeTxt.Text = Clipboard.GetText
        End If

        ' The empty-box prompt does not return, so the comparison below still runs after it.
        If ActivateCodeTxt.Text = "" Then
            clicksound()
            MsgBox("Please Enter Activation Code!")
        End If

        If ActivateCodeTxt.Text = Actcode Then
            db.ConnectAcct_LC()
            db.CMD_LC = New OleDb.OleDbCommand("SELECT * FROM ACT WHERE Field1=?", db.STRCON_LC)
            db.CMD_LC.Parameters.AddWithValue("@Field1", ActivateCodeTxt.Text)
            db.DR_LC = db.CMD_LC.ExecuteReader()

            ' A matching row means the code is already stored, so nothing is inserted. The insert
            ' branch calls db.ConnectAcct_LC again before writing.
            If db.DR_LC.Read Then
                MessageBox.Show("This Machine is already registered with this Activation Code: " & ControlChars.NewLine & ActivateCodeTxt.Text, "Activation")
                db.ConnectionClose_LC()
            Else
                db.ConnectAcct_LC()
                db.CMD_LC = New OleDb.OleDbCommand("INSERT INTO ACT (Field1,ACTIVE)VALUES(?,'ENABLED')", db.STRCON_LC)
                db.CMD_LC.Parameters.AddWithValue("@Field1", ActivateCodeTxt.Text)
                db.CMD_LC.ExecuteReader()

                MessageBox.Show("Activated! Restarting Launcher...", "This Machine has been registered!")
                db.ConnectionClose_LC()
                Application.Restart()
            End If
        Else
            MsgBox("Wrong Activation Code, please check your code thoroughly...")
        End If

    End Sub

    ''' <summary>
    ''' Follows the ByActivationCode flow, but pre-fills from GSLV3- clipboard text and accepts only
    ''' the literal compared in the If test, not Actcode.
    ''' </summary>
    Sub ByPermanentCode()
        et = ProgrammedBy.DecryptData("YXUMAvuqykrPF8ELmnot0aAa9ZaXj33X173kCIc28tluCwsITt/ipA==")

        If Clipboard.GetText.Contains("GSLV3-") And Clipboard.GetText.Length < 39 Then
            ActivateCodeTxt.Clear()
            ActivateCodeTxt.Text = Clipboard.GetText
        End If

        If ActivateCodeTxt.Text = "" Then
            clicksound()
            MsgBox("Please Enter Activation Code!")
        End If

        Dim NewCode As String
        NewCode = ProgrammedBy.DecryptData("")
        If ActivateCodeTxt.Text = "CODE-PLACEHOLDER" Then
            db.ConnectAcct_LC()
            db.CMD_LC = New OleDb.OleDbCommand("SELECT * FROM ACT WHERE Field1=?", db.STRCON_LC)
            db.CMD_LC.Parameters.AddWithValue("@Field1", ActivateCodeTxt.Text)
            db.DR_LC = db.CMD_LC.ExecuteReader()

            If db.DR_LC.Read Then
                MessageBox.Show("This Machine is already registered with this Activation Code: " & ControlChars.NewLine & ActivateCodeTxt.Text, "Activation")
                db.ConnectionClose_LC()
            Else
                db.ConnectAcct_LC()
                db.CMD_LC = New OleDb.OleDbCommand("INSERT INTO ACT (Field1,ACTIVE)VALUES(?,'ENABLED')", db.STRCON_LC)
                db.CMD_LC.Parameters.AddWithValue("@Field1", ActivateCodeTxt.Text)
                db.CMD_LC.ExecuteReader()

                MessageBox.Show("Activated! Restarting Launcher...", "This Machine has been registered!")
                db.ConnectionClose_LC()
                Application.Restart()

            End If

        Else
            MsgBox("Wrong Activation Code, please check your code thoroughly...")
        End If

    End Sub

    ''' <summary>
    ''' One button toggles two states by its caption. The first click enables OwnerTxt and relabels
    ''' it Apply; the second runs checkownership and resets the caption whatever the user answered.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If Button1.Text = "Change Owner" Then
            OwnerTxt.Enabled = True
            Button1.Text = "Apply"
        ElseIf Button1.Text = "Apply" Then
            checkownership()
            Button1.Text = "Change Owner"
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("https://contact.example/profile")
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        OpenGSLicenseFile()
    End Sub

    ''' <summary>
    ''' Copies the chosen .dat over GSLicense.dat in the startup folder, reads Field1 values via
    ''' db.CheckLicense_LC(LicensePath), merges them into the account ACT table, then deletes
    ''' LicensePath and restarts.
    ''' </summary>
    Sub OpenGSLicenseFile()
        Try
            Dim GSLicense As String = ""
            With OpenFileDialog1
                Dim GSLicensefile As String = ""
                GSLicense = Application.StartupPath & "\GSLicense.dat"

                .InitialDirectory = GetUserDesktop
                ' ShowDialog's result is not checked, so whatever FileName holds afterwards is
                ' used. Any error not caught by the inner blocks ends the import silently in the
                ' outer empty Catch.
                .ValidateNames = False
                .CheckFileExists = False
                .CheckPathExists = True
                .FileName = "*.dat"
                .Filter = "License files (*.dat)|*.dat"
                .ShowDialog()
                GSLicensefile = Path.GetFullPath(OpenFileDialog1.FileName)
                ' Overwrite is True, so an earlier GSLicense.dat is replaced.
                My.Computer.FileSystem.CopyFile(GSLicensefile, GSLicense, True)

                LicenseBox.Items.Clear()
                Try
                    db.CheckLicense_LC(LicensePath)
                    db.CMD_LC = New OleDb.OleDbCommand("SELECT * FROM ACT", db.STRCON_LC)
                    db.DR_LC = db.CMD_LC.ExecuteReader()

                    ' Every Field1 value from the license's ACT table is listed, duplicates
                    ' included.
                    Do While db.DR_LC.Read
                        LicenseBox.Items.Add(db.DR_LC("Field1"))
                    Loop
                    MsgBox("Lincense Gathered: " & LicenseBox.Items.Count)
                    db.ConnectionClose_LC()
                Catch ex As Exception
                    db.ConnectionClose_LC()
                    MsgBox("iactL: " & ex.Message)
                End Try
                db.ConnectionClose_LC()
                Dim currentLicense, newLicense, y, z As Integer
                Dim sctyLic As String
                ' y walks LicenseBox from 0 to z-1. currentLicense counts codes already stored and
                ' newLicense counts inserts. For example, 5 listed codes with 2 already stored end
                ' as 2 and 3; a code listed twice but not yet stored is inserted once and then
                ' counted as current.
                currentLicense = 0 : newLicense = 0 : y = 0 : z = LicenseBox.Items.Count

                Try
                    db.ConnectAcct_LC()
                    Do Until y >= z
                        sctyLic = LicenseBox.Items(0 + y)
                        db.CMD_LC = New OleDb.OleDbCommand("SELECT * FROM ACT WHERE Field1=?", db.STRCON_LC)
                        db.CMD_LC.Parameters.AddWithValue("@Field1", sctyLic)
                        db.DR_LC = db.CMD_LC.ExecuteReader

                        If db.DR_LC.Read Then
                            currentLicense += 1
                        Else
                            db.CMD_LC = New OleDb.OleDbCommand("INSERT INTO ACT (Field1)VALUES(?)", db.STRCON_LC)
                            db.CMD_LC.Parameters.AddWithValue("@Field1", sctyLic)
                            db.CMD_LC.ExecuteReader()
                            newLicense += 1
                        End If
                        y += 1
                    Loop
                    db.ConnectionClose_LC()
                Catch ex As Exception
                    db.ConnectionClose_LC()
                    MsgBox("Inserting License: " & ex.Message)
                    ' An insert error returns before the delete, so LicensePath is left in place.
                    Exit Sub
                End Try

                MsgBox("currentLicense: " & currentLicense & ControlChars.NewLine & "newlicense: " & newLicense)

                Try
                    ' A restart only follows a successful delete. If the delete fails and the file
                    ' still exists, the user is told and the form stays open.
                    My.Computer.FileSystem.DeleteFile(LicensePath)
                    Application.Restart()
                Catch ex As Exception
                    If My.Computer.FileSystem.FileExists(LicensePath) Then
                        MsgBox("File can't be removed...")
                    End If
                End Try

                If OpenFileDialog1.FileName = "" Then
                Else
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        DGSLUpdate(OwnerTxt.Text)
    End Sub

    ''' <summary>
    ''' Shows Updater preset for the installer download only when a file exists at the path z7;
    ''' otherwise it shows the message below.
    ''' </summary>
    Sub CalteLorUpdate()
        If My.Computer.FileSystem.FileExists(z7) Then
            Updater.downloadfileLbl.Text = "CalteLor update..."
            Updater.txtFilesToDownload.Text = "https://files.example/download/installer"
            Updater.ActivityLbl.Text = "CALTELOR UPDATE"
            Updater.Show()
        Else
            MsgBox("7z.exe is missing, license cannot be extracted!")
        End If
    End Sub

    ''' <summary>
    ''' Changes the level in memory only; Button5 writes it to Settings.
    ''' </summary>
    Private Sub LicenseLev1Rdb_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles LicenseLev1Rdb.CheckedChanged
        licenseLevel = 1
    End Sub

    Private Sub LicenseLev2Rdb_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles LicenseLev2Rdb.CheckedChanged
        licenseLevel = 2
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        showActivation()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Try
            db.Connectsetting_SET()
            ' licenseLevel is concatenated into the SQL as a number, and only row SettingsID 1
            ' changes. Finally closes the connection even when the update throws, and the restart
            ' below follows either way.
            db.CMD_SET = New OleDb.OleDbCommand("UPDATE Settings SET LicenseLev=" & licenseLevel & " WHERE SettingsID=1", db.STRCON_SET)
            db.CMD_SET.ExecuteReader()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            db.ConnectionClose_SET()
        End Try
        System.Threading.Thread.Sleep(250)
        MsgBox("License Level Updated!" & vbNewLine & "Application will restart!")
        Application.Restart()
    End Sub
End Class
