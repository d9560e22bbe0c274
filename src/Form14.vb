' Works as one page in a chain of forms: each of the four buttons opens another form and then
' closes this one, and loading hands the form to Module1.subChangeDispZoom.
Option Strict On
Option Explicit On

Public Class Form14

    ''' <summary>
    ''' 閉じるボタンクリック時
    ''' </summary>
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' Every handler follows this order, showing the target form first and only then closing
        ' this one.
        Form3.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' 目次へボタンクリック時
    ''' </summary>
    Private Sub btnMokuji_Click(sender As System.Object, e As System.EventArgs) Handles btnMokuji.Click
        Form4.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' 次へボタンクリック時
    ''' </summary>
    Private Sub btnNextPage_Click(sender As System.Object, e As System.EventArgs) Handles btnNextPage.Click
        Form15.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' 戻るボタンクリック時
    ''' </summary>
    Private Sub btnPrePage_Click(sender As System.Object, e As System.EventArgs) Handles btnPrePage.Click
        Form13.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' フォーム表示時
    ''' </summary>
    Private Sub Form14_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' This runs in the Load handler, so it gets the form before the form is first shown.
        Module1.subChangeDispZoom(Me)
    End Sub

End Class
