''' <summary>Form3, the calendar: the start with its trial check, and the month it draws.</summary>
Public Class MainWindowTests
    Inherits ProgramTest

    <Fact>
    Public Sub StartShowsTheTrialEndThenThisMonth()
        Dim main = StartProgram()
        ' With an empty ログイン table, the first start stores a trial end one month ahead and reports
        ' it in exactly one dialog.
        Assert.Equal("試用期間は " & Format(Now.AddMonths(1), "yyyy/MM/dd") & " までです。", Said.Single())
        Assert.True(main.Visible)
        Assert.Equal(Now.AddMonths(1).Date, CDate(Query("SELECT 期限日付 FROM ログイン").Rows.Cast(Of DataRow).Single()(0)).Date)
        ' grbToday shows the day number, and cboDisplay shows the month as "yyyy年M月" with no
        ' leading zero.
        Assert.Equal(CStr(Today.Day), main.grbToday.Text)
        Assert.Equal(Format(Today, "yyyy年M月"), main.cboDisplay.Text)
    End Sub

    <Fact>
    Public Sub TrialPastItsEndClosesTheProgramAndStaysOver()
        ' The stored end, 2026/02/01, has already passed, so the start reports that the trial is
        ' over, leaves the main window hidden and keeps the stored end as it was.
        Sql("INSERT INTO ログイン VALUES ('2026-01-01 00:00:00', '2026-02-01 00:00:00', 1)")
        Dim main = StartProgram()
        Assert.Equal("試用期間は 2026/02/01 で終了しました。" & vbCrLf & "アプリケーションを終了します。", Said.Single())
        Assert.False(main.Visible)
        Assert.Equal(#2/1/2026#, Query("SELECT 期限日付 FROM ログイン").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub CalendarDrawsTheMonthWithNotesAndChoosesADay()
        ' The note's colour is kept as an ARGB integer. With 8/1 in cell 7, day d sits in cell d +
        ' 6, so the 15th is lbl21.
        Sql("INSERT INTO スケジュール VALUES ('2026-08-15 00:00:00', '花火', -6426)")
        gdatDate = #8/15/2026#
        Dim main = StartProgram()
        ' 2026/8/1 is a Saturday: the six cells before it are hidden and the 31st is the last cell.
        Assert.False(main.GroupBox6.Visible)
        Assert.Equal("1", main.GroupBox7.Text)
        Assert.True(main.GroupBox37.Visible)
        Assert.Equal("31", main.GroupBox37.Text)
        Assert.Equal("花火", main.lbl21.Text)
        Assert.Equal(-6426, main.lbl21.BackColor.ToArgb)
        Assert.Equal("花火", main.lblToday.Text)

        ' A left press on a day's label chooses that day: lbl22 is the 16th, which has no note.
        Press(main.lbl22)
        Assert.Equal(#8/16/2026#, gdatDate)
        Assert.Equal("16", main.grbToday.Text)
        Assert.Equal("", main.lblToday.Text)
        ' A right press also chooses the day, and it shows the MenuYotei menu.
        Press(main.GroupBox21, MouseButtons.Right)
        Assert.Equal(#8/15/2026#, gdatDate)
        Assert.True(main.MenuYotei.Visible)
    End Sub

    <Fact>
    Public Sub MonthsMoveByTheArrowsAndTheList()
        gdatDate = #12/15/2026#
        Dim main = StartProgram()
        ' 2026/11/1 is a Sunday, so it takes the first cell; November's 30 days end at cell 30.
        main.btnLeft.PerformClick()
        Assert.True(main.GroupBox1.Visible)
        Assert.Equal("1", main.GroupBox1.Text)
        Assert.False(main.GroupBox31.Visible)
        Assert.Equal("2026年11月", main.cboDisplay.Text)
        main.btnRight.PerformClick()
        main.btnRight.PerformClick()
        ' Two steps right cross the year end: 11/15, then 12/15, then 2027/1/15.
        Assert.Equal(#1/15/2027#, gdatDate)
        ' From January 2027, item 0 is January 2026; once January 2026 is shown, item 13 is
        ' February 2026, so the items follow the month shown. 2026/1/1 is a Thursday, the fifth
        ' cell.
        Choose(main.cboDisplay, 0)
        Assert.Equal(#1/15/2026#, gdatDate)
        Assert.Equal("2026年1月", main.cboDisplay.Text)
        Assert.Equal("1", main.GroupBox5.Text)
        main.cboDisplay.SelectedIndex = 13
        ' A click with an item selected also moves the calendar to that month.
        Raise(main.cboDisplay, "OnClick", EventArgs.Empty)
        Assert.Equal(#2/15/2026#, gdatDate)
        ' Text typed into the box leaves no item selected.
        main.cboDisplay.SelectedIndex = -1
        Raise(main.cboDisplay, "OnClick", EventArgs.Empty)
        ' 2026/2/1 is a Sunday, so the 1st stays in the first cell.
        Assert.Equal(#2/15/2026#, gdatDate)
        Assert.Equal("1", main.GroupBox1.Text)
    End Sub
End Class
