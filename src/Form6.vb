''' <summary>
''' Pages through a sequence of forms: each button shows another form's default instance and then
''' closes this one, and loading passes this form to subChangeDispZoom.
''' </summary>
Public Class Form6

    '閉じるボタン
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' Closing hands control back to Form3 instead of ending the program.
        Form3.Show()
        Me.Close()
    End Sub

    '目次へ戻るボタン
    Private Sub btnMokuji_Click(sender As System.Object, e As System.EventArgs) Handles btnMokuji.Click
        Form4.Show()
        Me.Close()
    End Sub

    '次のページへ
    Private Sub btnNextPage_Click(sender As System.Object, e As System.EventArgs) Handles btnNextPage.Click
        Form7.Show()
        Me.Close()
    End Sub

    '前のページへ
    Private Sub btnPrePage_Click(sender As System.Object, e As System.EventArgs) Handles btnPrePage.Click
        Form5.Show()
        Me.Close()
    End Sub

    Private Sub Form6_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Runs each time this form loads.
        subChangeDispZoom(Me)
    End Sub
End Class
