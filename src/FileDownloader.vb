''' <summary>
''' Downloads a list of files (any URL that WebRequest opens: http, https, ftp, file) one after
''' the other into LocalDirectory, on a worker thread. Events are raised on the thread that called
''' Start (the form's thread), and the worker waits for each handler to finish. A failed file
''' ends the run and raises Canceled.
''' </summary>
Public Class FileDownloader
    Public Class FileInfo
        Public Path As String
        Public Name As String

        Public Sub New(ByVal url As String)
            Path = url
            Name = url.Substring(url.LastIndexOf("/") + 1)
        End Sub
    End Class

    Public Event StateChanged As EventHandler
    Public Event CalculationFileSizesStarted As EventHandler
    Public Event CalculatingFileSize(ByVal sender As Object, ByVal fileNumber As Integer)
    Public Event ProgressChanged As EventHandler
    Public Event FileDownloadAttempting As EventHandler
    Public Event FileDownloadStarted As EventHandler
    Public Event FileDownloadSucceeded As EventHandler
    Public Event Completed As EventHandler
    Public Event Canceled As EventHandler

    Public Files As New List(Of FileInfo)
    Public LocalDirectory As String
    ''' <summary>
    ''' When True, the sizes of all files are asked for first, so TotalSize and TotalPercentage
    ''' are known.
    ''' </summary>
    Public SupportsProgress As Boolean
    Public CurrentFile As FileInfo
    Public CurrentFileProgress, CurrentFileSize, DownloadSpeed, TotalProgress, TotalSize As Long
    Private busy As Boolean
    Private context As Threading.SynchronizationContext

    Public Sub New(ByVal supportsProgress As Boolean)
        Me.SupportsProgress = supportsProgress
    End Sub

    Public ReadOnly Property IsBusy As Boolean
        Get
            Return busy
        End Get
    End Property

    Public ReadOnly Property CanStart As Boolean
        Get
            Return Not busy
        End Get
    End Property

    ''' <summary>
    ''' CurrentFileSize comes from ContentLength, which is -1 when the server sends no length, so
    ''' the guard returns 0 then; 512 of 2048 bytes with 1 decimal gives 25.0.
    ''' </summary>
    Public Function CurrentFilePercentage(ByVal decimals As Integer) As Double
        If CurrentFileSize <= 0 Then Return 0
        Return Math.Round(CurrentFileProgress / CurrentFileSize * 100, decimals)
    End Function

    Public Function TotalPercentage(ByVal decimals As Integer) As Double
        If TotalSize <= 0 Then Return 0
        Return Math.Round(TotalProgress / TotalSize * 100, decimals)
    End Function

    ''' <summary>
    ''' 1536 with 2 decimals gives "1.50 KiB".
    ''' </summary>
    Public Shared Function FormatSizeBinary(ByVal size As Long, ByVal decimals As Integer) As String
        Dim units() As String = {"B", "KiB", "MiB", "GiB", "TiB"}
        Dim value As Double = size
        Dim unit As Integer = 0
        ' Math.Abs lets negative sizes scale too, and the loop stops at TiB, so larger values stay
        ' in TiB with a number above 1024.
        Do While Math.Abs(value) >= 1024 AndAlso unit < units.Length - 1
            value /= 1024
            unit += 1
        Loop
        Return value.ToString("F" & decimals) & " " & units(unit)
    End Function

    Public Sub Start()
        If busy Then Return
        busy = True
        ' Without a current context a plain SynchronizationContext is used, whose Send runs the
        ' handler directly on the worker thread.
        context = If(Threading.SynchronizationContext.Current, New Threading.SynchronizationContext())
        RaiseEvent StateChanged(Me, EventArgs.Empty)
        Dim worker As New Threading.Thread(AddressOf Download)
        worker.IsBackground = True
        ' The worker gets an array copy, so adding to or removing from Files during a run does not
        ' change the files being downloaded.
        worker.Start(Files.ToArray())
    End Sub

    Private Sub Raise(ByVal raiser As Action)
        context.Send(Sub(state) raiser(), Nothing)
    End Sub

    Private Sub Download(ByVal list As Object)
        Dim pending() As FileInfo = list
        Dim ok As Boolean = True
        TotalProgress = 0
        TotalSize = 0
        Try
            If SupportsProgress Then
                Raise(Sub() RaiseEvent CalculationFileSizesStarted(Me, EventArgs.Empty))
                For i As Integer = 0 To pending.Length - 1
                    Dim n As Integer = i + 1
                    Raise(Sub() RaiseEvent CalculatingFileSize(Me, n))
                    Using response As Net.WebResponse = Net.WebRequest.Create(pending(i).Path).GetResponse()
                        ' A length of -1 adds nothing to TotalSize. When SupportsProgress is
                        ' False, TotalSize stays 0 and TotalPercentage returns 0.
                        TotalSize += Math.Max(response.ContentLength, 0)
                    End Using
                Next
            End If
            For Each file As FileInfo In pending
                CurrentFile = file
                CurrentFileProgress = 0
                CurrentFileSize = 0
                DownloadSpeed = 0
                Raise(Sub() RaiseEvent FileDownloadAttempting(Me, EventArgs.Empty))
                ' FileMode.Create overwrites an existing file, so two URLs that end in the same
                ' name leave only the later download in LocalDirectory.
                Using response As Net.WebResponse = Net.WebRequest.Create(file.Path).GetResponse(),
                        source As IO.Stream = response.GetResponseStream(),
                        target As New IO.FileStream(IO.Path.Combine(LocalDirectory, file.Name), IO.FileMode.Create)
                    CurrentFileSize = response.ContentLength
                    Raise(Sub() RaiseEvent FileDownloadStarted(Me, EventArgs.Empty))
                    Dim watch As Stopwatch = Stopwatch.StartNew()
                    Dim buffer(65535) As Byte
                    Dim count As Integer = source.Read(buffer, 0, buffer.Length)
                    Do While count > 0
                        target.Write(buffer, 0, count)
                        CurrentFileProgress += count
                        TotalProgress += count
                        ' This is the average speed in bytes per second since the file started,
                        ' for example 1048576 bytes after 2 seconds gives 524288. The 0.001 floor
                        ' avoids dividing by zero on the first chunk.
                        DownloadSpeed = CLng(CurrentFileProgress / Math.Max(watch.Elapsed.TotalSeconds, 0.001))
                        Raise(Sub() RaiseEvent ProgressChanged(Me, EventArgs.Empty))
                        count = source.Read(buffer, 0, buffer.Length)
                    Loop
                End Using
                Raise(Sub() RaiseEvent FileDownloadSucceeded(Me, EventArgs.Empty))
            Next
        Catch ex As Exception
            ok = False
        End Try
        ' busy is cleared before Completed or Canceled is raised, so those handlers already see
        ' CanStart as True and can call Start again.
        busy = False
        If ok Then
            Raise(Sub() RaiseEvent Completed(Me, EventArgs.Empty))
        Else
            Raise(Sub() RaiseEvent Canceled(Me, EventArgs.Empty))
        End If
        Raise(Sub() RaiseEvent StateChanged(Me, EventArgs.Empty))
    End Sub
End Class
