''' <summary>
''' The notification popup of mod01's MSGBox* routines and of the bag/spin item cards. Callers set
''' Opacity 0 after Show, so it fades itself in; TimerLbl counts tenths of a second down to its
''' close (100 = 10 s, 107 for the shutdown warning).
''' </summary>
Public Class NotifMsg
    Private MousePos As Point

    Private Sub NotifMsg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MousePos = Cursor.Position
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Opacity < 1 Then Opacity += 0.1
        ' Moving the mouse cancels the idle logout/shutdown that ShutdownNotif announces.
        If Cursor.Position <> MousePos Then AskToLogoutShutdown = False
        TimerLbl.Text = TimerLbl.Text - 1
        If TimerLbl.Text <= 0 Then Close()
    End Sub

    ''' <summary>
    ''' Pressing a key cancels the idle logout/shutdown, like moving the mouse.
    ''' </summary>
    Private Sub NotifMsg_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        AskToLogoutShutdown = False
    End Sub

    Private Sub OKBtn_Click(sender As Object, e As EventArgs) Handles OKBtn.Click
        Close()
    End Sub
End Class
