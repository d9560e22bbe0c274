''' <summary>現金入力 (Form2), as the calendar's cmdForm2 opens it.</summary>
Public Class CashInputTests
    Inherits ProgramTest

    ''' <summary>
    ''' Setting gdatDate before the calendar starts makes it open on that day, and the cash form it
    ''' opens takes that day as its date, as dtpDate shows below.
    ''' </summary>
    Private Function OpenCash(day As Date) As Form2
        gdatDate = day
        StartProgram().cmdForm2.PerformClick()
        Return Forms.Form2
    End Function

    ''' <summary>
    ''' Fills the first three columns of a new row; the fourth, a free note, stays empty unless a
    ''' test sets it.
    ''' </summary>
    Private Shared Sub AddRow(cash As Form2, name As String, meisai As String, amount As String)
        Dim intRow = cash.dgvShishutsu.Rows.Add()
        cash.dgvShishutsu.Item(0, intRow).Value = name
        cash.dgvShishutsu.Item(1, intRow).Value = meisai
        cash.dgvShishutsu.Item(2, intRow).Value = amount
    End Sub

    ''' <summary>
    ''' Joins each row's cell values with commas and the rows with "|", leaving out the grid's blank
    ''' new row; an empty note cell leaves a trailing comma, as in "授受,給料,200000,".
    ''' </summary>
    Private Shared Function Grid(cash As Form2) As String
        Return String.Join("|", cash.dgvShishutsu.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).
                           Select(Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))))
    End Function

    <Fact>
    Public Sub DaysSpendingAndBalanceAreSavedAndReadBack()
        Dim cash = OpenCash(#12/8/2026#)
        ' The calendar stays hidden while the cash form is open and is shown again when the form
        ' closes.
        Assert.False(Forms.Form3.Visible)
        Assert.Equal(#12/8/2026#, cash.dtpDate.Value.Date)
        AddRow(cash, "食費", "外食", "1200")
        cash.dgvShishutsu.Item(3, 0).Value = "ランチ"
        AddRow(cash, "授受", "給料", "200000")
        cash.txtHikidashi.Text = "10000"
        cash.txtZandaka.Text = "30000"
        cash.btnSave.PerformClick()
        cash.btnClose.PerformClick()
        Assert.True(Forms.Form3.Visible)

        ' Opening the form anew reads the day back from the database rather than from the closed
        ' form.
        Forms.Form3.cmdForm2.PerformClick()
        cash = Forms.Form2
        Assert.Equal("食費,外食,1200,ランチ|授受,給料,200000,", Grid(cash))
        Assert.Equal("30000", cash.txtZandaka.Text)
        Assert.Equal("10000", cash.txtHikidashi.Text)
        ' The weekly cash table reads them with this SQL.
        Dim week = fncQuery("SELECT 支出コード, SUM(支出金額) , 日付 FROM 支出金額 WHERE 日付>='2026/12/06'  AND 日付<'2026/12/13' GROUP BY 支出コード , 日付")
        ' The names are stored as codes: 食費/外食 as 支出コード 1 and 授受/給料 as 12, each summed per day for
        ' the week starting Sunday 12/06.
        Assert.Equal("1,1200,2026/12/08 0:00:00|12,200000,2026/12/08 0:00:00",
                     String.Join("|", week.Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray))))
    End Sub

    <Fact>
    Public Sub BalanceIsProposedFromTheDayBeforeOnlyWhereTheDayHasNone()
        ' Balances exist on 12/5 and 12/9 but not on 12/8, so 12/8 is offered the latest earlier
        ' one, 50000 from 12/5.
        Sql("INSERT INTO 残高 VALUES ('2026-12-05 00:00:00', 50000, NULL, NULL);" &
            "INSERT INTO 残高 VALUES ('2026-12-09 00:00:00', 7000, NULL, NULL)")
        Dim cash = OpenCash(#12/8/2026#)
        Assert.Equal("50000", cash.txtZandaka.Text)
        AddRow(cash, "食費", "外食", "1000")
        AddRow(cash, "授受", "給料", "3000")
        cash.txtHikidashi.Text = "10000"
        cash.txtAzukeire.Text = "5000"
        ' The offered balance follows the entries: 50000 − 1000 spent + 3000 received + 10000
        ' withdrawn − 5000 deposited = 57000.
        Assert.Equal("57000", cash.txtZandaka.Text)
        cash.dgvShishutsu.Rows(0).Selected = True
        Key(cash.dgvShishutsu, Keys.Delete)
        ' Deleting the 食費 row by key takes its 1000 out of the spending: 57000 + 1000 = 58000.
        Assert.Equal("58000", cash.txtZandaka.Text)
        cash.btnSave.PerformClick()
        ' What is saved is the recalculated 58000, not the 50000 first offered.
        Assert.Equal(58000, Query("SELECT 残高 FROM 残高 WHERE 日付 = '2026-12-08 00:00:00'").Rows(0)(0))

        ' 12/9 already has its own 7000, so the form shows that, and adding a row does not replace
        ' it with 12/8's 58000.
        cash.dtpDate.Value = #12/9/2026#
        AddRow(cash, "食費", "外食", "1000")
        Assert.Equal("7000", cash.txtZandaka.Text)
    End Sub

    <Fact>
    Public Sub NonNumericAmountIsRefusedAndNothingSaved()
        Dim cash = OpenCash(#12/8/2026#)
        AddRow(cash, "食費", "外食", "千円")
        cash.btnSave.PerformClick()
        Assert.Equal("金額は数字で入力してください", Said.Last())
        ' Neither table is written: the amount check refuses the save before anything is stored.
        Assert.Equal(0, Query("SELECT * FROM 支出金額").Rows.Count + Query("SELECT * FROM 残高").Rows.Count)
    End Sub

    <Fact>
    Public Sub RowTakenOutIsDeletedAndANewOneTakesTheNextNo()
        ' Columns run 支出コード, 支出明細コード, 日付, 支出金額, no and the note; both rows fall on 12/8, numbered
        ' 1 and 2.
        Sql("INSERT INTO 支出金額 VALUES (1, 1, '2026-12-08 00:00:00', 300, 1, NULL);" &
            "INSERT INTO 支出金額 VALUES (1, 2, '2026-12-08 00:00:00', 400, 2, NULL)")
        Dim cash = OpenCash(#12/8/2026#)
        cash.dgvShishutsu.Rows.RemoveAt(1)
        AddRow(cash, "交通", "ガソリン", "5000")
        cash.btnSave.PerformClick()
        ' The 400 row taken out of the grid is deleted; the new 交通/ガソリン row is stored as 9,2 and
        ' gets no 3 although no 2 was freed.
        Assert.Equal("1,1,300,1|9,2,5000,3", String.Join("|", Query("SELECT 支出コード, 支出明細コード, 支出金額, no FROM 支出金額 ORDER BY no").
                     Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray))))
        ' After saving, the grid shows the names for the codes, so 1,1 comes back as 食費,主食.
        Assert.Equal("食費,主食,300,|交通,ガソリン,5000,", Grid(cash))
    End Sub
End Class
