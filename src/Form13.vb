''' <summary>
''' Works as one page in a chain of forms: each button shows another form's default instance and
''' closes this one, and loading passes this form to Module1.subChangeDispZoom to adjust its
''' display.
''' </summary>
Public Class Form13

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Call Form3.Show()
        ' The target form is shown before this one closes, so another form is already open when
        ' this one goes.
        Me.Close()

    End Sub

    Private Sub btnMokuji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMokuji.Click

        Call Form4.Show()
        Me.Close()

    End Sub


    Private Sub btnNextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextPage.Click

        Call Form14.Show()
        Me.Close()

    End Sub

    Private Sub btnPrePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrePage.Click

        Call Form12.Show()
        Me.Close()

    End Sub

    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call Module1.subChangeDispZoom(Me)

    End Sub
End Class
