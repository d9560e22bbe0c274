''' <summary>
''' Each button shows another form through its default instance (Form3, Form4 or the next page,
''' Form6) before closing this one, so one page stays open, and loading passes this form to
''' subChangeDispZoom.
''' </summary>
Public Class Form5

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Form3.Show()
        Me.Close()
    End Sub

    Private Sub btnMokuji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMokuji.Click
        Form4.Show()
        Me.Close()
    End Sub

    Private Sub btnNextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextPage.Click
        Form6.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        subChangeDispZoom(Me)
    End Sub
End Class
