''' <summary>The guidance pages, Form4 to Form16, as ガイダンス opens them.</summary>
Public Class GuidanceTests
    Inherits ProgramTest

    <Fact>
    Public Sub GuidancePagesOpenAndMoveForwardAndBack()
        Dim main = StartProgram()
        ' The help button hides the calendar and shows Form4, the table of contents.
        main.btnHelp.PerformClick()
        Assert.False(main.Visible)
        Assert.True(Forms.Form4.Visible)

        ' btn1 starts a chain of pages, Form5 to Form8, each reached by the previous page's next
        ' button.
        Forms.Form4.btn1.PerformClick()
        Forms.Form5.btnNextPage.PerformClick()
        Forms.Form6.btnNextPage.PerformClick()
        Forms.Form7.btnNextPage.PerformClick()
        Assert.Equal("これで準備OK！", Forms.Form8.Label4.Text)
        ' Going back from Form8 reaches Form7, whose 目次 button returns to Form4.
        Forms.Form8.btnPrePage.PerformClick()
        Forms.Form7.btnMokuji.PerformClick()

        Forms.Form4.btn2.PerformClick()
        Assert.Equal("現金入力", Forms.Form9.Label4.Text)
        Forms.Form9.btnMokuji.PerformClick()
        Forms.Form4.btn3.PerformClick()
        Assert.Equal("通帳入力", Forms.Form10.Label4.Text)
        Forms.Form10.btnMokuji.PerformClick()

        ' btn4 starts the longest chain, Form11 to Form16.
        Forms.Form4.btn4.PerformClick()
        Forms.Form11.btnNextPage.PerformClick()
        Forms.Form12.btnNextPage.PerformClick()
        Forms.Form13.btnNextPage.PerformClick()
        Forms.Form14.btnNextPage.PerformClick()
        Forms.Form15.btnNextPage.PerformClick()
        Assert.Equal("支出内訳円グラフ", Forms.Form16.Label4.Text)
        Forms.Form16.btnPrePage.PerformClick()
        Assert.True(Forms.Form15.Visible)
        ' Closing a guidance page shows the calendar again, and only one form is left visible, so
        ' the pages passed through are not left showing.
        Forms.Form15.btnClose.PerformClick()
        Assert.True(main.Visible)
        Assert.Equal(1, Application.OpenForms.Cast(Of Form).Count(Function(f) f.Visible))
    End Sub
End Class
