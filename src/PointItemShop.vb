' Declares the controls and starting state of the PointItemShop Windows Forms window, as one
' partial half of that class. The folder paths are built from GSsrvSysPath when an instance is
' created, because VB field initializers run inside the constructor before its body calls
' InitializeComponent. The constructor then builds the controls, and Dispose releases the
' components container before handing off to the base form's cleanup.
#Region "Imports"

Imports MySql.Data.MySqlClient
Imports System.Runtime.InteropServices
Imports System.ComponentModel

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PointItemShop
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets the class attach handlers to these controls through Handles clauses, and
    ''' assigning a new object to one of these fields moves those handlers from the old object to
    ''' the new one.
    ''' </summary>
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader23 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader24 As System.Windows.Forms.ColumnHeader
    Friend WithEvents SendToBtn As System.Windows.Forms.Button
    Friend WithEvents MsgPn As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ItemNameLb As System.Windows.Forms.Label
    Friend WithEvents OKbtn As System.Windows.Forms.Button
    Friend WithEvents MsgPnPic As System.Windows.Forms.Panel
    Friend WithEvents MsgDescLb As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader25 As System.Windows.Forms.ColumnHeader
    Friend WithEvents SpecialItemPn As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents RankReqCmb As System.Windows.Forms.ComboBox
    Friend WithEvents LevelRequiredNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TimeDurationNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PointBoostNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SpeedupTimerNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RewardChestChk As System.Windows.Forms.CheckBox
    Friend WithEvents RewardItemTypeLbl As System.Windows.Forms.Label
    Friend WithEvents RewardTypeCbx As System.Windows.Forms.ComboBox
    Friend WithEvents ReferredRd As System.Windows.Forms.RadioButton
    Friend WithEvents ReferrerRd As System.Windows.Forms.RadioButton
    Friend WithEvents ItemNumTypeLbl As System.Windows.Forms.Label
    Friend WithEvents TradableChk As System.Windows.Forms.CheckBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteAllZero0StocksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteAllZero0StocksToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Points2HourChk As System.Windows.Forms.CheckBox
    Friend WithEvents AddedTimeNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ChanceNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents ChanceLb As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader26 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents IDslotTx As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents SpinRankReqCmb As System.Windows.Forms.ComboBox
    Friend WithEvents SpinLevelReqNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox

#Region "Declarations"

    ''' <summary>
    ''' Each path is joined once, at construction, from whatever GSsrvSysPath holds at that moment,
    ''' so later changes to GSsrvSysPath do not reach these fields. ItemLocation and ItemFolder end
    ''' up with identical text, and every path keeps a trailing backslash so a file name can be
    ''' appended directly.
    ''' </summary>
    Dim ItemLocation As String = GSsrvSysPath & "\[ItemShop]\Items\"
    Dim VoucherFolder As String = GSsrvSysPath & "\[ItemShop]\Items\Vouchers\"
    Dim SpecialItemFolder As String = GSsrvSysPath & "\[ItemShop]\Items\Special\"
    Dim ItemFolder As String = GSsrvSysPath & "\[ItemShop]\Items\"

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    ''' <summary>
    ''' These flags, counters and labels start from fixed defaults. StockStoreInt and RankID begin
    ''' at 1, while the other numeric fields begin at 0. RedeemOrUserItems and CategoryListing hold
    ''' their starting text until code assigns them.
    ''' </summary>
    Private gstimercard As Boolean = False
    Private ItemAvailabilityINT As Integer = 0

    Private ItemProductSTR As String = ""
    Private ItemPointsINT As Integer = 0
    Private ImageCache As Integer = 0

    Private ImgNum As Integer = 0
    Private AddedImage As Boolean = False
    Private StockStoreInt As Integer = 1
    Private AddisBuy As Boolean = False

    Private RedeemOrUserItems As String = "RedeemItem"

    Private ItemCount As Integer = 0
    Private RankID As Integer = 1
    Private samename As Boolean = False
    Private CategoryListing As String = "Vouchers/E-codes"
    ''' <summary>
    ''' Holds the upper and lower case ASCII letters, the digits, underscore, space, period, comma
    ''' and both parentheses. Being ReadOnly, it can be assigned only here or in a constructor.
    ''' </summary>
    Private ReadOnly UseOnlyChars As String = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789_ .,()"

    Private hourTime As Integer = 0
    Private minuteTime As Integer = 0
    Private secondsTime As Integer = 0

    Private GSTimeCardMode As Boolean = False
    Private reqRankID As Integer = 0

#End Region

    ''' <summary>
    ''' InitializeComponent has to run before any control field is touched, because until then every
    ''' control field declared above is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the container throws, so
        ' the base form still releases its own resources.
        Try
            ' The container is disposed only on an explicit Dispose call, where disposing is True,
            ' and only when it exists. During finalization disposing is False, and managed objects
            ' are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
