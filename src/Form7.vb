''' <summary>
''' Acts as one page in a sequence of screens: each button shows another form through its default
''' instance and then closes this one, and loading passes the form to subChangeDispZoom.
''' </summary>
Public Class Form7


    ''' <summary>
    ''' 閉じるボタン
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The target form is shown before this one closes, so a screen stays open during the
        ' switch.
        Form3.Show()
        'フォームを閉じる
        Me.Close()
    End Sub

    ''' <summary>
    ''' 目次へボタン
    ''' </summary>
    Private Sub btnMokuji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMokuji.Click
        Form4.Show()
        '目次へ
        Me.Close()
    End Sub

    ''' <summary>
    ''' 次のページへボタン
    ''' </summary>
    Private Sub btnNextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextPage.Click
        ' The next page is Form8 and the previous page is Form6.
        Form8.Show()
        '次画面へ
        Me.Close()
    End Sub

    ''' <summary>
    ''' 前のページへボタン
    ''' </summary>
    Private Sub btnPrePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrePage.Click
        Form6.Show()
        '前画面へ
        Me.Close()
    End Sub

    ''' <summary>
    ''' 画面起動時
    ''' </summary>
    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '文字を見えやすくする
        Call subChangeDispZoom(Me)
    End Sub
End Class
