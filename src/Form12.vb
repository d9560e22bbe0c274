''' <summary>
''' One page in a sequence of forms. Each button shows another form's default instance (Form11 back,
''' Form13 forward, Form4, Form3) and then closes this one, and loading rescales the form to the
''' screen.
''' </summary>
Public Class Form12

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Form3.Show()
        Me.Close()

    End Sub

    Private Sub btnMokuji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMokuji.Click

        Form4.Show()
        Me.Close()

    End Sub

    Private Sub btnNextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextPage.Click

        Form13.Show()
        Me.Close()

    End Sub

    Private Sub btnPrePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrePage.Click

        Form11.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Load runs before the form is first displayed, so the rescaling happens before the user sees
    ''' it.
    ''' </summary>
    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '解像度に応じた表示倍率変更
        Call subChangeDispZoom(Me)

    End Sub
End Class
