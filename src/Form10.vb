''' <summary>
''' A page that subChangeDispZoom fits to the screen once it loads; btnClose shows the default
''' instance of Form3 and btnMokuji that of Form4, each then closing this page.
''' </summary>
Public Class Form10

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Form3.Show()
        Me.Close()
    End Sub

    Private Sub btnMokuji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMokuji.Click
        Form4.Show()
        Me.Close()
    End Sub

    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call subChangeDispZoom(Me)
    End Sub
End Class
