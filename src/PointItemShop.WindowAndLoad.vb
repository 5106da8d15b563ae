' A shop window that can be dragged by its body or edit panel while SendTo stays docked to its
' right edge, with a hover and click styled back button. On load it closes the other forms, then
' sets up its images, initiatives, centered message panel and rank data. MouseDown stores the
' cursor offset in mousex/mousey and sets drag, MouseMove applies that offset only while drag is
' set, and MouseUp clears it.
Partial Public Class PointItemShop
    Inherits System.Windows.Forms.Form


    Private Sub PointItemShop_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, EditPnl.MouseDown
        drag = True
        ' Cursor X 500 with Left 420 stores 80, so moving the cursor to 600 puts Left at 520 and
        ' the grab point stays under the pointer.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
        Me.TopMost = False
    End Sub

    Private Sub PointItemShop_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, EditPnl.MouseMove
        If drag Then
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey

            ' SendTo sits flush against this form's right edge at the same top.
            SendTo.Left = Me.Left + Me.Width
            SendTo.Top = Me.Top
        End If
    End Sub

    Private Sub PointItemShop_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, EditPnl.MouseUp
        drag = False
    End Sub


    Private Sub BackCloseBtn_Click(sender As Object, e As System.EventArgs) Handles BackCloseBtn.Click
        ' This form is only hidden, while SendTo is closed.
        Me.Hide()
        SendTo.Close()
    End Sub

    Private Sub BackClose_MouseHover(sender As System.Object, e As System.EventArgs) Handles BackCloseBtn.MouseHover
        dingsound()
        BackCloseBtn.Font = New Font("Comic Sans MS", 29, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        BackCloseBtn.ForeColor = Color.FromArgb(QColor1)
    End Sub

    Private Sub BackCloseBtn_MouseLeave(sender As System.Object, e As System.EventArgs) Handles BackCloseBtn.MouseLeave
        ' Undoes the hover's 29-point size and QColor1 color.
        BackCloseBtn.Font = New Font("Comic Sans MS", 27.75, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        BackCloseBtn.ForeColor = Color.FromArgb(128, 128, 255)
    End Sub

    Private Sub BackCloseBtn_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles BackCloseBtn.MouseDown
        clicksound()
        BackCloseBtn.Font = New Font("Comic Sans MS", 27.75, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))
        BackCloseBtn.ForeColor = Color.FromArgb(QColor2)
    End Sub


    Private Sub PointItemShop_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Other windows are shut before this form sets itself up.
        CloseAllForms()
        ItemShopImage()
        LoadInitiatives()
        Me.Opacity = 1
        ' Width 800 with a 300-wide panel gives X 250.
        MsgPn.Location = New Point(Me.Width / 2 - MsgPn.Width / 2, Me.Height / 2 - MsgPn.Height / 2)
        LoadRankLevel()
        RankReqCmb.Text = RankReqCmb.Text(1)

        LevelRequiredNum.Value = 1
    End Sub

    Sub CloseAllForms()
        GameList.Close()
        Accounts.Close()
        SetConfig.Close()
        UserSettings.Close()
        Bag.Close()
        SendTo.Close()

        ' The CalteLor form is kept, and only its settings panel is hidden.
        My.Forms.CalteLor.SettingsPanel.Visible = False
    End Sub


End Class
