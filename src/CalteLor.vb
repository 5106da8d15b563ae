' Lets the user drag the form by pressing on the form or several of its controls, filters what can
' be typed into the username box, and can send Enter keystrokes after a delay to dismiss whichever
' dialog has focus. Dragging relies on state shared by three mouse handlers: MouseDown saves the
' cursor's offset and sets a flag, MouseMove repositions the form only while that flag is set, and
' MouseUp clears it. The remaining fields are declared here with their starting values for use by
' other members of the form.
Imports System
Imports System.Security.Cryptography
Imports System.Runtime.InteropServices
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CalteLor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so one value is held for the whole class rather than one per form instance.
    ''' </summary>
    Public Shared ItemBoostTimer As Integer = 0
    Public TheServerActSaveLoc As String
    ''' <summary>
    ''' Win32 call that fills the LASTINPUTINFO structure passed by reference with the time of the
    ''' last input event, and returns whether it succeeded.
    ''' </summary>
    Public Declare Auto Function GetLastInputInfo Lib "user32.dll" (ByRef plii As LASTINPUTINFO) As Boolean
    ''' <summary>
    ''' Set by MouseDown and cleared by MouseUp; MouseMove moves the form only while this is True.
    ''' </summary>
    Private drag As Boolean
    ''' <summary>
    ''' Together with mousey, this is the cursor's offset from the form's top-left corner when the
    ''' button was pressed. For example, with the cursor at 500,300 and the form at 400,250, the
    ''' offset is 100,50; moving the cursor to 600,320 then places the form at 500,270.
    ''' </summary>
    Private mousex As Integer
    Private mousey As Integer
    ''' <summary>
    ''' Win32 call that synthesizes a keystroke; every parameter is declared as Byte, so the flags
    ''' and extra info passed must fit in one byte.
    ''' </summary>
    Private Declare Sub keybd_event Lib "user32" _
        (ByVal bVk As Byte, _
            ByVal bScan As Byte, _
            ByVal dwFlags As Byte, _
            ByVal dwExtraInfo As Byte)
    ''' <summary>
    ''' Virtual-key code for Enter, pressed with flag 0 and released with flag 2 in closeMsgbox.
    ''' </summary>
    Private Const VK_RETURN As Byte = &HD
    Private Const KEYEVENTF_KEYDOWN As Byte = &H0
    Private Const KEYEVENTF_KEYUP As Byte = &H2
    Private GPUBoost As Integer = 0
    Private CPUBoost As Integer = 1
    Private p As Process()
    Public gstimerIsActive As Boolean = False
    Private extUname, extPword As String
    Public extCommand As Boolean = False
    Dim shakecount As Integer = 0
    Private LastLoginStr As Date
    Private Rankdown As Double
    Private NewPC As String = "none"
    Private LogTimer As Integer = 0
    Private chkOLtimer As Integer = 0
    Public isLogout As Boolean = False
    Private EventUser As String = "Delay"
    Private TransCount As Decimal = 0.1D
    Private fadeinSCL As Decimal = 0.1D
    Private WaitClose As Integer = 0
    Private ReadOnly testMode As Boolean = False
    ''' <summary>
    ''' Computed once, when the form is constructed, from mod01.EnablingLogin minus one.
    ''' </summary>
    Private EnablingLoginTime As Integer = mod01.EnablingLogin - 1
    Private GameIsActive As Boolean = False
    Private GiftLv As Integer = 0
    Private RewardID As Integer = 0
    Private RwItemProduct As String = Nothing
    Private RwItemPoints As Integer = 0
    Private RwItemDecscription As String = Nothing
    Private RwItemImage As String = Nothing
    Private RwLevelRequired As Integer = 0
    Private RwRankRequired As Integer = 0
    Private RewardItemType As Integer = 0
    Private StartCountUp As Integer = 0
    Private LevelHardProgCompute As Double
    Private CountdownXR As Integer = 0
    Private setBasicDateBool As Boolean = False
    Private Pending As Integer = 0
    Private LastLoginTimer As Integer = 0
    Private PlayedMinutesCLev As Integer = 0
    Private MyRankingCRank As Integer = 0
    Private xd As Integer = 0

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ProgressBar2ForeColor As System.Windows.Forms.Panel
    Friend WithEvents ProgressBar2BackColor As System.Windows.Forms.Panel
    Friend WithEvents Settings As System.Windows.Forms.Button
    Friend WithEvents ItemShopLocationPn As System.Windows.Forms.Panel
    Friend WithEvents StorePn As System.Windows.Forms.Panel
    Friend WithEvents ShopLbl As System.Windows.Forms.Label
    Friend WithEvents SecretPassLbl As System.Windows.Forms.Label
    Friend WithEvents UserIDLbl As System.Windows.Forms.Label
    Friend WithEvents BagLbl As System.Windows.Forms.Label
    Friend WithEvents BagPn As System.Windows.Forms.Panel
    Friend WithEvents KickThisOnlineCmb As System.Windows.Forms.ComboBox
    Friend WithEvents SpeedBoostLbl As System.Windows.Forms.Label
    Friend WithEvents PointsPerCompleteLbl As System.Windows.Forms.Label
    Friend WithEvents TimeDisplayLbl As System.Windows.Forms.Label
    Friend WithEvents TopPn As System.Windows.Forms.Panel
    Friend WithEvents TOPLbl As System.Windows.Forms.Label
    Friend WithEvents MenuPn As System.Windows.Forms.Panel
    Friend WithEvents GameMenuLbl As System.Windows.Forms.Label
    Friend WithEvents GameMenuPn As System.Windows.Forms.Panel
    Friend WithEvents MaxProgressLbl As System.Windows.Forms.Label
    Friend WithEvents CPUPrioBW As System.ComponentModel.BackgroundWorker
    Friend WithEvents GuideLbl As System.Windows.Forms.Label
    Friend WithEvents GuidePan As System.Windows.Forms.Panel
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents LoadTimer As System.Windows.Forms.Timer
    Friend WithEvents SPINLbl As System.Windows.Forms.Label
    Friend WithEvents DailySpinPn As System.Windows.Forms.Panel

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' One handler serves the form and several controls, so pressing on any of them starts a drag.
    ''' </summary>
    Private Sub Launcher_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown, LoginPanel.MouseDown, nameLbl.MouseDown, LannovoLauncherV2.MouseDown, StatusPn.MouseDown, ItemShopLocationPn.MouseDown
        drag = True
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
        TopMost = False
    End Sub
    Private Sub Launcher_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove, LoginPanel.MouseMove, nameLbl.MouseMove, LannovoLauncherV2.MouseMove, StatusPn.MouseMove, ItemShopLocationPn.MouseMove
        If drag Then
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
        End If
    End Sub
    ''' <summary>
    ''' Restores full opacity when the button is released, whatever opacity the form had before.
    ''' </summary>
    Private Sub Launcher_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp, LoginPanel.MouseUp, nameLbl.MouseUp, LannovoLauncherV2.MouseUp, StatusPn.MouseUp, ItemShopLocationPn.MouseUp
        Me.Opacity = 1
        drag = False
    End Sub

    Private Sub UsernameBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles usernamebox.KeyPress
        ' Setting Handled to True discards the character. A key is kept only when it is found in
        ' ValidChars (IndexOf returns -1 when absent) or is backspace, character code 8, so that
        ' deleting still works.
        e.Handled = (ValidChars.IndexOf(e.KeyChar) <= -1 AndAlso e.KeyChar <> Convert.ToChar(8))
    End Sub

    ''' <summary>
    ''' Takes the delay in seconds as an Object, converted with CInt, so a delay of 3 sleeps 3000
    ''' ms. Sleep blocks the calling thread for the whole delay, so calling this on the UI thread
    ''' would freeze the form.
    ''' </summary>
    Private Sub closeMsgbox(ByVal delay As Object)
        Threading.Thread.Sleep(CInt(delay) * 1000)

        ' Each keystroke is sent as a down and up pair; the pair is sent twice, and both go to
        ' whichever window has focus.
        keybd_event(VK_RETURN, 0, KEYEVENTF_KEYDOWN, 0)
        keybd_event(VK_RETURN, 0, KEYEVENTF_KEYUP, 0)

        keybd_event(VK_RETURN, 0, KEYEVENTF_KEYDOWN, 0)
        keybd_event(VK_RETURN, 0, KEYEVENTF_KEYUP, 0)
    End Sub

End Class
