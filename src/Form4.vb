''' <summary>
''' Acts as a menu screen where each of four buttons opens its own form and closes this one, and
''' hovering over a button puts a matching picture in pic. The close button goes back to Form3 the
''' same way. On load the form is passed to subChangeDispZoom, and the link opens a web page in the
''' system's default handler.
''' </summary>
Public Class Form4

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Showing the target form before Me.Close keeps one of the two forms on screen during the
        ' switch; every button handler here follows this order.
        Form3.Show()
        Me.Close()
    End Sub


    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click
        Form5.Show()
        Me.Close()
    End Sub

    Private Sub btn1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.MouseEnter
        pic.Image = My.Resources._068_ほほえむ
    End Sub


    Private Sub btn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.Click
        Form9.Show()
        Me.Close()
    End Sub

    Private Sub btn2_ClientSizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.ClientSizeChanged

    End Sub

    Private Sub btn2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn2.MouseEnter
        pic.Image = My.Resources._096_母
    End Sub


    Private Sub btn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.Click
        Form10.Show()
        Me.Close()
    End Sub

    Private Sub btn3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn3.MouseEnter
        pic.Image = My.Resources._064_ほほえむ
    End Sub


    Private Sub btn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.Click
        Form11.Show()
        Me.Close()
    End Sub

    Private Sub btn4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn4.MouseEnter
        pic.Image = My.Resources._075_養護の先生
    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load fires before the form is first displayed, so subChangeDispZoom acts on Me before
        ' the user sees it.
        subChangeDispZoom(Me)
    End Sub

    Private Sub linkHomePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles linkHomePage.Click
        ' This is set before Process.Start, so the link shows as visited even if starting the page
        ' throws.
        Me.linkHomePage.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.samplehouse.example/")
    End Sub
End Class
