''' <summary>
''' Shows a fixed-size two-page guide. Loading stacks ViewPan2 over ViewPan1 and LeftPan over
''' RightPan, and clicking RightPan or LeftPan swaps which member of each pair is visible.
''' </summary>
Public Class UserGuide

    Private Sub UserGuide_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = 615
        Me.Height = 600
        ' Because each pair shares one location, the click handlers change pages only by toggling
        ' visibility.
        ViewPan2.Location = ViewPan1.Location
        LeftPan.Location = RightPan.Location
    End Sub

    Private Sub RightPan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightPan.Click
        RightPan.Visible = False
        LeftPan.Visible = True
        ViewPan1.Visible = False
        ViewPan2.Visible = True
    End Sub

    Private Sub LeftPan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftPan.Click
        RightPan.Visible = True
        LeftPan.Visible = False
        ViewPan1.Visible = True
        ViewPan2.Visible = False
    End Sub
End Class
