' Shows a full-screen slideshow of the .png and .jpg files in the Images\Announcement folder under
' the startup path. On load the form lists those file names in WallpapersCbx, shows the first one
' and sizes itself to screenWidth by screenHeight. Label1 and Label2 then step forward and back
' through the list using the shared index xWallaper, with Label3 showing the 1-based position.
Imports System.IO
Public Class Announcement
    Dim wallpapers As Integer
    ''' <summary>
    ''' The trailing separator matters: file names are appended to this path, and it is stripped
    ''' from full paths when listing.
    ''' </summary>
    Public RootPathAnnouncement As String = IO.Path.Combine(Application.StartupPath, "Images", "Announcement") & IO.Path.DirectorySeparatorChar

    Private Sub Announcement_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If My.Computer.FileSystem.DirectoryExists(RootPathAnnouncement) Then
            ' The form is hidden while the list is built; LoadWallpapers makes it visible again at
            ' its end.
            Me.Visible = False
            LoadWallpapers()


            ' Item 0 exists only when the folder holds at least one .png or .jpg.
            If WallpapersCbx.Items.Count > 0 Then Me.BackgroundImage = Image.FromFile(RootPathAnnouncement & WallpapersCbx.Items.Item(0))

            Me.Width = screenWidth
            Me.Height = screenHeight
            Me.Location = New Point(0, 0)
            CloseLbl.Location = New Point(Me.Width - CloseLbl.Width, Me.Location.Y)
            ' This centers the panel horizontally and leaves a gap of one panel height below it;
            ' for example, at 1920x1080 with a 400x60 panel it lands at (760, 960).
            Panel1.Location = New Point(screenWidth / 2 - Panel1.Width / 2, screenHeight - Panel1.Height * 2)
            ' WPopacity is a percentage, so 80 gives an opacity of 0.8.
            Me.Opacity = WPopacity / 100

            ' With stretching off, the image is centered at its own size instead.
            If StratchWP = False Then Me.BackgroundImageLayout = ImageLayout.[Center]
            wallpapers = WallpapersCbx.Items.Count
        Else
            Me.Close()
        End If


        CloseLbl.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        Label3.ForeColor = Color.FromArgb(SkinThemes.QColor3)

        Label1.ForeColor = Color.FromArgb(SkinThemes.QColor5)
        Label2.ForeColor = Color.FromArgb(SkinThemes.QColor5)


    End Sub


    Sub LoadWallpapers()
        WallpapersCbx.Items.Clear()


        Dim wallpaper_path As String() = System.IO.Directory.GetFiles(RootPathAnnouncement)
        For Each wallpaper As String In wallpaper_path
            ' This strips the folder prefix to leave just the file name, which is later appended
            ' back to RootPathAnnouncement.
            wallpaper = wallpaper.Replace(RootPathAnnouncement, "")
            Dim strinq As String = wallpaper

            Dim fInfo As New System.IO.FileInfo(strinq)
            Dim myExtension As String = fInfo.Extension
            ' The comparison is case-sensitive, so a name ending in .PNG is not listed.
            If myExtension = ".png" Or myExtension = ".jpg" Then

                WallpapersCbx.Items.Add(wallpaper)
            End If
        Next

        Me.Visible = True
    End Sub
    '+++++++++++++++++++++++++++++++++CLOSE BUTTON+++++++++++++++++++++++++++++++++++++++++++++
    Private Sub CloseLbl_Click(sender As Object, e As EventArgs) Handles CloseLbl.Click
        Me.Close()
    End Sub
    Private Sub CloseLbl_MouseHover(sender As Object, e As EventArgs) Handles CloseLbl.MouseHover
        ' On hover the label shows the highlight color over a translucent black backdrop, and
        ' MouseLeave restores its resting colors.
        CloseLbl.ForeColor = Color.FromArgb(SkinThemes.QColor2)
        CloseLbl.BackColor = Color.FromArgb(50, 0, 0, 0)
    End Sub
    Private Sub CloseLbl_MouseLeave(sender As Object, e As EventArgs) Handles CloseLbl.MouseLeave
        CloseLbl.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        CloseLbl.BackColor = Color.FromArgb(25, 25, 25, 25)
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        If WallpapersCbx.Items.Count = 0 Then Exit Sub

        ' xWallaper is the index of the image to show next and wraps to 0 past the last item; with
        ' 3 images, 3 becomes 0, item 0 is shown, then xWallaper becomes 1 and Label3 reads 1.
        If xWallaper >= WallpapersCbx.Items.Count Then xWallaper = 0

        If My.Computer.FileSystem.FileExists(RootPathAnnouncement & WallpapersCbx.Items.Item(xWallaper)) Then
            Dim oldImage As Image = Me.BackgroundImage
            Me.BackgroundImage = Image.FromFile(RootPathAnnouncement & WallpapersCbx.Items.Item(xWallaper))
            ' The previous image is disposed only after the new one is assigned.
            If oldImage IsNot Nothing Then oldImage.Dispose()

        End If
        ' The index advances even when the file is gone, so a missing file is skipped.
        xWallaper = xWallaper + 1
        Label3.Text = xWallaper
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        If WallpapersCbx.Items.Count = 0 Then Exit Sub
        ' When xWallaper does not exceed the item count, the index xWallaper - 1 after the
        ' decrement stays within 0 to Count-1.
        If xWallaper <= 1 Then
            ' This wraps to the last image; with 3 images, 1 becomes 4, then 3 after the
            ' decrement, and item 2 is shown.
            xWallaper = WallpapersCbx.Items.Count + 1
        End If

        ' After Label1 has shown item k, xWallaper is k+1, so this shows item k-1.
        xWallaper = xWallaper - 1
        Label3.Text = xWallaper

        If My.Computer.FileSystem.FileExists(RootPathAnnouncement & WallpapersCbx.Items.Item(xWallaper - 1)) Then
            Dim oldImage As Image = Me.BackgroundImage
            Me.BackgroundImage = Image.FromFile(RootPathAnnouncement & WallpapersCbx.Items.Item(xWallaper - 1))
            If oldImage IsNot Nothing Then oldImage.Dispose()

        End If
    End Sub

    Private Sub Label2_MouseHover(sender As Object, e As EventArgs) Handles Label2.MouseHover
        Label2.ForeColor = Color.FromArgb(SkinThemes.QColor2)
        Label2.BackColor = Color.FromArgb(50, 0, 0, 0)
    End Sub

    Private Sub Label2_MouseLeave(sender As Object, e As EventArgs) Handles Label2.MouseLeave
        Label2.ForeColor = Color.FromArgb(SkinThemes.QColor5)
        Label2.BackColor = Color.FromArgb(25, 25, 25, 25)
    End Sub


    Private Sub Label1_MouseHover(sender As Object, e As EventArgs) Handles Label1.MouseHover
        Label1.ForeColor = Color.FromArgb(SkinThemes.QColor2)
        Label1.BackColor = Color.FromArgb(50, 0, 0, 0)
    End Sub

    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave
        Label1.ForeColor = Color.FromArgb(SkinThemes.QColor5)
        Label1.BackColor = Color.FromArgb(25, 25, 25, 25)
    End Sub
End Class
