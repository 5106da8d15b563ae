''' <summary>
''' Network time from the café server named by IPSetting, read with the daytime protocol
''' (RFC 867: connect to TCP port 13, the server sends its date and time as one line of text).
''' The Unix form "Tue Jan 30 12:00:00 2024" is read as such, any other form as DateTime.Parse reads it.
''' </summary>
Public Class Daytime
    Public Shared Function GetTime() As DateTime
        Using client As New Net.Sockets.TcpClient(GSserverFolder, 13), reader As New IO.StreamReader(client.GetStream())
            Dim reply As String = String.Join(" ", reader.ReadToEnd().Split({" "c, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries))
            Dim time As DateTime
            If DateTime.TryParseExact(reply, "ddd MMM d HH:mm:ss yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, time) Then Return time
            Return DateTime.Parse(reply, Globalization.CultureInfo.InvariantCulture)
        End Using
    End Function

    ''' <summary>
    ''' Sets the Windows clock (Today and TimeOfDay set the local date and time). On any other
    ''' system the clock belongs to the host, so nothing is set.
    ''' </summary>
    Public Shared Sub SetWindowsClock(ByVal time As DateTime)
        If Environment.OSVersion.Platform <> PlatformID.Win32NT Then Return
        Today = time
        TimeOfDay = time
    End Sub
End Class
