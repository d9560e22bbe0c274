Imports System.Drawing.Printing
Imports ZedGraph

''' <summary>統計資料 (Form1), as the calendar's cmdForm1 opens it, on a few days of data.</summary>
Public Class StatisticsTests
    Inherits ProgramTest

    ''' <summary>
    ''' Seeds the data each test shares. 支出金額: 12/14 has 800 and 1500 of code 1 (2300 in all), 12/16
    ''' has 250000 of code 12, counted as income, and November has 6000 of code 3 and 500 of code 1.
    ''' 残高: 20000 on 11/30, 30000 on 12/13, 27700 on 12/14. 引落金額: 4000 of code 3 on 2026/12/5 and
    ''' 12000 of code 10 in October.
    ''' </summary>
    Public Sub New()
        Sql("INSERT INTO 支出金額 VALUES (1, 1, '2026-12-14 00:00:00', 800, 1, NULL), (1, 3, '2026-12-14 00:00:00', 1500, 2, '昼')," &
            " (12, 1, '2026-12-16 00:00:00', 250000, 1, NULL), (3, 1, '2026-11-20 00:00:00', 6000, 1, NULL), (1, 2, '2026-11-30 00:00:00', 500, 1, NULL);" &
            "INSERT INTO 残高 VALUES ('2026-11-30 00:00:00', 20000, 0, 0), ('2026-12-13 00:00:00', 30000, 0, 0), ('2026-12-14 00:00:00', 27700, 0, 0);" &
            "INSERT INTO 引落金額 VALUES (3, 2, 2026, 12, 5, 4000, 1, 1), (10, 1, 2026, 10, 27, 12000, 1, 1)")
    End Sub

    Private Function OpenStatistics() As Form1
        gdatDate = #12/15/2026#
        StartProgram().cmdForm1.PerformClick()
        ' Pump lets the messages posted to the forms run before the form is used.
        Pump()
        Return Forms.Form1
    End Function

    Private Shared Function Cell(stats As Form1, column As Integer, row As Integer) As Decimal
        Return CDec(stats.dgvMain.Item(column, row).Value)
    End Function

    <Fact>
    Public Sub OpensOnTheContentsAndMovesBetweenPagesAndDates()
        Dim stats = OpenStatistics()
        Assert.False(Forms.Form3.Visible)
        ' The form opens on its contents panel, with its date range set to the month of gdatDate.
        Assert.True(stats.pnlMokuji.Visible)
        Assert.Equal(#12/1/2026#, stats.dtpS.Value.Date)
        Assert.Equal(#12/31/2026#, stats.dtpE.Value.Date)
        stats.btnNextPage.PerformClick()
        Assert.Equal("現金週計表", stats.lblTitle.Text)
        ' For 12/15 the week page starts on Sunday 12/13; btnLeft goes back one week to 12/06.
        stats.btnLeft.PerformClick()
        Assert.Equal("12/06(日)", stats.dgvMain.Columns(0).HeaderText)
        stats.btnNextPage.PerformClick()
        Assert.Equal("月次収支比較表", stats.lblTitle.Text)
        ' The month page's columns 0 to 5 run from July to December; btnRight shifts them one
        ' month, so column 5 becomes January.
        stats.btnRight.PerformClick()
        Assert.Equal("1月", stats.dgvMain.Columns(5).HeaderText)
        stats.btnPrePage.PerformClick()
        Assert.Equal("1", stats.lblPage.Text)
        stats.btnMokuji.PerformClick()
        Assert.True(stats.pnlMokuji.Visible)
        stats.btnMokuji3.PerformClick()
        Assert.Equal("支出明細表", stats.lblTitle.Text)
        ' The statement takes as its range the month reached on the month page, January 2027.
        Assert.Equal(#1/1/2027#, stats.dtpS.Value.Date)
        Assert.Equal(#1/31/2027#, stats.dtpE.Value.Date)
        stats.btnClose.PerformClick()
        Assert.True(Forms.Form3.Visible)
        Assert.True(stats.IsDisposed)
    End Sub

    <Fact>
    Public Sub WeeklyTableShowsTheWeekAndADaysEntriesAcrossAMonthEnd()
        ' A day saved with no withdrawal or deposit.
        Sql("INSERT INTO 残高 VALUES ('2026-12-15 00:00:00', 27000, NULL, NULL)")
        Dim stats = OpenStatistics()
        stats.btnMokuji1.PerformClick()
        ' Column 0 is Sunday, so column 1 is Monday 12/14. Row 0 is code 1: 800 + 1500 = 2300,
        ' which is also the week total in column 7. Row 11 holds code 12, so its 250000 falls on
        ' Wednesday 12/16.
        Assert.Equal(2300, Cell(stats, 1, 0))
        Assert.Equal(2300, Cell(stats, 7, 0))
        Assert.Equal(250000, Cell(stats, 3, 11))
        ' The week's 収支 adds the income of code 12 and takes off the spending.
        Assert.Equal(247700, Cell(stats, 7, 14))
        ' Row 15 is the balance. In row 14, 12/14 gives −2300; 12/15, with no entries and a NULL
        ' withdrawal and deposit, gives −700, which is its 27000 less the 27700 of 12/14.
        Assert.Equal(27700, Cell(stats, 1, 15))
        Assert.Equal(-2300, Cell(stats, 1, 14))
        Assert.Equal(-700, Cell(stats, 2, 14))

        ' Clicking a day's cell lists its entries under their detail names in dgvMeisai, and
        ' Escape hides the list; 12/15, which has no entries, shows none.
        stats.dgvMain.CurrentCell = stats.dgvMain.Item(1, 0)
        Raise(stats.dgvMain, "OnClick", EventArgs.Empty)
        Assert.True(stats.dgvMeisai.Visible)
        Assert.Equal("主食:800|外食:1500", String.Join("|", stats.dgvMeisai.Rows.Cast(Of DataGridViewRow).
                     Select(Function(r) r.HeaderCell.Value & ":" & CDec(r.Cells(0).Value))))
        Key(stats.dgvMeisai, Keys.Escape)
        Assert.False(stats.dgvMeisai.Visible)
        stats.dgvMain.CurrentCell = stats.dgvMain.Item(2, 0)
        Raise(stats.dgvMain, "OnClick", EventArgs.Empty)
        Assert.False(stats.dgvMeisai.Visible)

        ' Two weeks back is the week of Sunday 11/29; Monday 11/30 holds the 500 and the 20000
        ' balance.
        stats.btnLeft.PerformClick()
        stats.btnLeft.PerformClick()
        Assert.Equal("11/29(日)", stats.dgvMain.Columns(0).HeaderText)
        Assert.Equal(500, Cell(stats, 1, 0))
        Assert.Equal(20000, Cell(stats, 1, 15))
    End Sub

    <Fact>
    Public Sub MonthlyComparisonShowsMonthsBudgetAndMeanAndSavesTheBudget()
        Sql("UPDATE 予算 SET 予算 = 30000 WHERE 支出コード = 1")
        Dim stats = OpenStatistics()
        stats.btnMokuji2.PerformClick()
        Assert.Equal("7月", stats.dgvMain.Columns(0).HeaderText)
        ' Row r holds code r + 1 here (row 0 is code 1, row 2 code 3, row 9 code 10). In December,
        ' 食費 has 2300 and 光熱 4000 from the debit; row 12 totals 6300, and row 13 gives 250000 −
        ' 6300 = 243700. Row 14 is the month's smallest balance: 27700 of December's 30000 and
        ' 27700, and 20000 for November.
        Assert.Equal(2300, Cell(stats, 5, 0))
        Assert.Equal(4000, Cell(stats, 5, 2))
        Assert.Equal(12000, Cell(stats, 3, 9))
        Assert.Equal(6300, Cell(stats, 5, 12))
        Assert.Equal(243700, Cell(stats, 5, 13))
        Assert.Equal(27700, Cell(stats, 5, 14))
        Assert.Equal(20000, Cell(stats, 4, 14))
        ' October has debits but no 残高 row, so its smallest balance is 0; July has nothing at all.
        Assert.Equal(0, Cell(stats, 3, 14))
        ' July has no data, so its total cell stays empty.
        Assert.Null(stats.dgvMain.Item(0, 12).Value)
        ' Column 6 is the budget and column 7 the mean over six months: 光熱 has 6000 in November
        ' and 4000 in December, so 10000 / 6.
        Assert.Equal(30000, Cell(stats, 6, 0))
        Assert.Equal(Math.Round(10000D / 6, 2), Math.Round(Cell(stats, 7, 2), 2))

        ' Editing a budget cell and ending the edit stores the value under the row's code, here 3,
        ' and the cell keeps it.
        stats.dgvMain.Item(6, 2).Value = "5000"
        Raise(stats.dgvMain, "OnCellEndEdit", New DataGridViewCellEventArgs(6, 2))
        Assert.Equal(5000, CDec(Query("SELECT 予算 FROM 予算 WHERE 支出コード = 3").Rows(0)(0)))
        Assert.Equal(5000, Cell(stats, 6, 2))
    End Sub

    <Fact>
    Public Sub StatementCountsDebitsByDateAndIsPrinted()
        Dim stats = OpenStatistics()
        stats.btnMokuji3.PerformClick()
        Dim lines = stats.rctMeisai.Lines
        ' The first line gives a code's total and the next line lists its details. The dots and
        ' the amount fill ten characters together: "････\2,300" has 4 dots and "･･････\800" has 6,
        ' and "\0" below gets 8.
        Assert.Equal("□食費" & Space(10) & "････\2,300", lines(0))
        Assert.Equal("       主食" & Space(10) & "･･････\800  外食" & Space(10) & "････\1,500", lines(1))
        Assert.Contains("□光熱" & Space(10) & "････\4,000", lines)
        Assert.Contains("□支出計　　　　････\6,300", lines)
        Assert.Contains("□収支　　　　　･･\243,700", lines)

        ' A start date with a time of day still counts that day's spending.
        stats.dtpS.Value = #12/14/2026 10:00:00 AM#
        stats.ComboBox1.Text = "PDF2"
        ' The timer cancels the preview dialog. The printer named in ComboBox1 is set on
        ' PrintDocument1, and the statement is redrawn from 12/14 on, so the 12/5 debit drops out
        ' and the total is the 2300 of 12/14.
        stats.btnPreview.PerformClick()
        Assert.Equal("PrintPreviewDialog", Said.Last())
        Assert.Equal("PDF2", stats.ComboBox1.Text)
        Assert.Equal("PDF2", stats.PrintDocument1.PrinterSettings.PrinterName)
        Assert.Contains("□光熱" & Space(10) & "････････\0", stats.rctMeisai.Lines)
        Assert.Contains("□支出計　　　　････\2,300", stats.rctMeisai.Lines)

        ' A PreviewPrintController keeps the printed pages in memory rather than sending them to a
        ' printer; the statement fits on one page.
        Dim controller As New PreviewPrintController
        stats.PrintDocument1.PrintController = controller
        stats.PrintDocument1.Print()
        Assert.Single(controller.GetPreviewPageInfo())
    End Sub

    <Fact>
    Public Sub BackupIsSavedAndLoadedBackOverTheData()
        Dim stats = OpenStatistics()
        Sql("INSERT INTO スケジュール VALUES ('2026-12-15 00:00:00', '戻る', -1)")
        ' The timer types FileAnswer into the save dialog; the note inserted after opening is
        ' included in the backup.
        FileAnswer = IO.Path.Combine(Folder, "backup.sdf")
        stats.btnSave.PerformClick()
        Assert.Equal("SaveFileDialog", Said.Last())
        Assert.True(IO.File.Exists(FileAnswer))

        Sql("DELETE FROM 支出金額; DELETE FROM スケジュール")
        ' Loading asks first: No stops before the file dialog, and nothing is restored.
        Answer(DialogResult.No)
        stats.btnLoad.PerformClick()
        Assert.Equal(0, Query("SELECT * FROM 支出金額").Rows.Count)
        Answer(DialogResult.Yes)
        stats.btnLoad.PerformClick()
        Assert.Equal("OpenFileDialog", Said.Last())
        ' Yes then opens the file dialog and restores the five seeded rows.
        Assert.Equal(5, Query("SELECT * FROM 支出金額").Rows.Count)
        ' The calendar shows the restored note only after the statistics form closes.
        Assert.Equal("", Forms.Form3.lblToday.Text)
        stats.btnClose.PerformClick()
        Assert.Equal("戻る", Forms.Form3.lblToday.Text)
    End Sub

    <Fact>
    Public Sub TrendGraphDrawsItsItemsAsLinesOrBarsAndItemsAreEdited()
        Dim stats = OpenStatistics()
        stats.btnMokuji4.PerformClick()
        ' The three seeded graph items give three curves. Point 10 is November and point 11
        ' December, so 電気 has November's 6000 and ガス December's 4000 debit.
        Dim curves = stats.zg1.GraphPane.CurveList
        Assert.Equal("電気|ガス|水道", String.Join("|", curves.Select(Function(c) c.Label.Text)))
        Assert.IsType(Of LineItem)(curves(0))
        Assert.Equal(6000, curves(0).Points(10).Y)
        Assert.Equal(4000, curves(1).Points(11).Y)
        ' btnGraph redraws the same items as bars.
        stats.btnGraph.PerformClick()
        Assert.IsType(Of BarItem)(stats.zg1.GraphPane.CurveList(0))

        stats.btnItem.PerformClick()
        Assert.True(stats.pnlItem.Visible)
        Assert.Equal("日用品", stats.btn13.Text)
        Assert.Equal("家財", stats.grb2.Text)
        Assert.False(stats.btn14.Visible)
        ' Choosing item 2, deleting it and then cancelling leaves its label as it was.
        Raise(stats.lblItem2, "OnClick", EventArgs.Empty)
        stats.btnItemDelete.PerformClick()
        stats.btnCancel.PerformClick()
        Assert.Equal("光熱・ガス", stats.lblItem2.Text)

        stats.btnItem.PerformClick()
        ' Item 5 is filled with 日用品 and item 1 is deleted. Closing the panel stores no 1 as NULLs,
        ' which join as ",", and no 5 as 2,3; the graph is redrawn without 電気 and with 日用品 last.
        Raise(stats.lblItem5, "OnClick", EventArgs.Empty)
        stats.btn13.PerformClick()
        Raise(stats.lblItem1, "OnClick", EventArgs.Empty)
        stats.btnItemDelete.PerformClick()
        stats.btnItemClose.PerformClick()
        Assert.False(stats.pnlItem.Visible)
        Assert.Equal(",|2,3", String.Join("|", Query("SELECT 支出コード, 支出明細コード FROM 推移グラフ項目 WHERE no IN (1, 5) ORDER BY no").
                     Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray))))
        Assert.Equal("ガス|水道|日用品", String.Join("|", stats.zg1.GraphPane.CurveList.Select(Function(c) c.Label.Text)))
    End Sub

    <Fact>
    Public Sub BalanceBarsAndSpendingPieShowTheirMonths()
        Dim stats = OpenStatistics()
        stats.btnMokuji5.PerformClick()
        Dim bars = stats.zg1.GraphPane.CurveList.Single()
        ' Points 9 to 11 are October to December: December shows 27700 and November 20000, and
        ' October, with no 残高 row, shows 0.
        Assert.Equal("27700|20000|0", bars.Points(11).Y & "|" & bars.Points(10).Y & "|" & bars.Points(9).Y)
        Assert.Equal(FillType.GradientByZ, CType(bars, BarItem).Bar.Fill.Type)

        ' The pie on the next page shows December's spending by code, including the debit but not
        ' the code 12 income; January, one step right, has no slices.
        stats.btnNextPage.PerformClick()
        Assert.Equal("食費:2300|光熱:4000", String.Join("|", stats.zg2.GraphPane.CurveList.Cast(Of PieItem)().
                     Select(Function(s) s.Label.Text & ":" & s.Value)))
        stats.btnRight.PerformClick()
        Assert.Empty(stats.zg2.GraphPane.CurveList)
    End Sub
End Class
