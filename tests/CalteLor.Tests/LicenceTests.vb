''' <summary>
''' The licence area: the ACTIVATE dialog's code check, the Updater's download and the serial list.
''' </summary>
Public Class LicenceTests
    <Fact>
    Public Sub WrongActivationCodeIsRefusedAndTheProgramStaysATrial()
        TestShare.Rebuild()
        Dim dialog As New Global.CalteLor.AboutActivation()
        ' A code of the accepted shape but an unknown value must raise exactly one message box,
        ' leave A off and write no activation into ACT.
        dialog.ActivateCodeTxt.Text = "GSLV2-0123456789ABCDEF0123456789ABCD"
        Assert.Equal(1, TestShare.Answer(Windows.Forms.DialogResult.OK, AddressOf dialog.ByActivationCode).Count)
        Assert.False(Global.CalteLor.mod01.A)
        Assert.Empty(TestShare.Query("Activation.code", "SELECT * FROM ACT WHERE Field1 IS NOT NULL"))
        dialog.Dispose()
    End Sub

    <Fact>
    Public Sub UpdaterDownloadsAnArchiveAndExtractsItsFileBesideTheProgram()
        ' The code runs 7z.exe beside the entry exe (here the test host) after each download; the
        ' stand-in hands it to p7zip's 7z, which extracts into the current folder, the program's own.
        Dim ownZ7 As Boolean = Not IO.File.Exists(Global.CalteLor.mod01.z7)
        ' The 7z file is copied only when it is absent and removed at the end only in that case,
        ' so a file that was already there stays.
        If ownZ7 Then IO.File.Copy(IO.Path.Combine(TestShare.Stubs(), "7z.exe"), Global.CalteLor.mod01.z7)
        Dim work As String = IO.Path.Combine(IO.Path.GetTempPath(), "caltelor-update-test")
        If IO.Directory.Exists(work) Then IO.Directory.Delete(work, True)
        IO.Directory.CreateDirectory(work)
        ' The bytes run 0 to 250 and then repeat (byte 251 is 0 again), so a shifted or truncated
        ' copy fails the comparison.
        Dim content As Byte() = Enumerable.Range(0, 200000).Select(Function(i) CByte(i Mod 251)).ToArray()
        IO.File.WriteAllBytes(IO.Path.Combine(work, "caltelor-update-test.bin"), content)
        Dim zip As Diagnostics.Process = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("7z", "a -p1234567 caltelor-update-test.7z caltelor-update-test.bin") With {.WorkingDirectory = work, .UseShellExecute = False, .RedirectStandardOutput = True})
        ' The redirected output is read to the end before waiting, so 7z can't block on a full
        ' pipe.
        zip.StandardOutput.ReadToEnd()
        zip.WaitForExit()
        Dim program As String = Windows.Forms.Application.StartupPath
        Dim extracted As String = IO.Path.Combine(program, "caltelor-update-test.bin")
        IO.File.Delete(extracted)
        Dim cwd As String = Environment.CurrentDirectory
        ' Extraction goes to the current folder, so that folder is set to the program folder
        ' during the download and restored before the asserts.
        Environment.CurrentDirectory = program
        Dim updater As New Global.CalteLor.Updater()
        updater.txtFilesToDownload.Text = New Uri(IO.Path.Combine(work, "caltelor-update-test.7z")).AbsoluteUri
        updater.Show()
        ' The wait ends on either final status; only the complete one passes below.
        TestShare.WaitFor(Function() updater.lblStatus.Text.StartsWith("Download complete") OrElse updater.lblStatus.Text = "Download(s) canceled")
        Environment.CurrentDirectory = cwd
        Assert.Equal("Download complete, downloaded 1 files.", updater.lblStatus.Text)
        Assert.Equal(content, IO.File.ReadAllBytes(extracted))
        updater.Close()
        IO.File.Delete(extracted)
        IO.File.Delete(IO.Path.Combine(program, "caltelor-update-test.7z"))
        If ownZ7 Then IO.File.Delete(Global.CalteLor.mod01.z7)
    End Sub

    <Fact>
    Public Sub PutSerialWritesThisPCsLineToSerialsTxt()
        TestShare.Rebuild()
        Dim main As New Global.CalteLor.CalteLor()
        main.rlbl.Text = "Cafe Owner"
        ' After two calls there is one line for this PC: the later serial replaces the earlier,
        ' and rlbl's text ends the line.
        main.PutSerial("SCODE-OLD")
        main.PutSerial("SCODE-NEW")
        Assert.Equal({"[SERIALS]", Global.CalteLor.mod01.compname & "=SCODE-NEW=Cafe Owner"}, IO.File.ReadAllLines(TestShare.DbasePath & "/serials.txt"))
        main.Dispose()
    End Sub

End Class
