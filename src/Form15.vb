''' <summary>
''' Each button opens another form through its default instance and then closes this one, with
''' btnPrePage and btnNextPage stepping to Form14 and Form16.
''' </summary>
Public Class Form15

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Form3.Show()
        Me.Close()

    End Sub

    Private Sub btnMokuji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMokuji.Click
        Form4.Show()
        Me.Close()
    End Sub

    Private Sub btnNextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextPage.Click
        Form16.Show()
        Me.Close()
    End Sub

    Private Sub btnPrePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrePage.Click
        Form14.Show()
        Me.Close()
    End Sub
    Private Sub Form15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs in Load, so subChangeDispZoom gets the form before it is first shown.
        Call subChangeDispZoom(Me)
    End Sub
End Class
