''' <summary>
''' Each of the three buttons shows another form (Form3, Form4 or Form12) and then closes this one,
''' and loading the form passes it to subChangeDispZoom.
''' </summary>
Public Class Form11

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' The target form is shown before this form closes, so one of the two forms is open at
        ' every moment of the switch.
        Form3.Show()
        Me.Close()
    End Sub

    Private Sub btnMokuji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMokuji.Click

        Form4.Show()
        Me.Close()

    End Sub

    Private Sub btnNextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextPage.Click

        Form12.Show()
        Me.Close()

    End Sub

    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call subChangeDispZoom(Me)
    End Sub
End Class
