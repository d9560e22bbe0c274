''' <summary>通帳入力 (Form18), as the calendar's btnBank opens it.</summary>
Public Class PassbookInputTests
    Inherits ProgramTest

    ''' <summary>
    ''' Sets the day before the calendar starts; btnBank then opens the passbook form on that month.
    ''' </summary>
    Private Function OpenPassbook(day As Date) As Form18
        gdatDate = day
        StartProgram().btnBank.PerformClick()
        Return Forms.Form18
    End Function

    ''' <summary>
    ''' The day is the day of the month, as text, and the form checks it against the month when
    ''' saving; the amount is text too.
    ''' </summary>
    Private Shared Sub AddDebit(passbook As Form18, name As String, meisai As String, day As String, amount As String)
        Dim intRow = passbook.dgvHikiotoshi.Rows.Add()
        passbook.dgvHikiotoshi.Item(0, intRow).Value = name
        passbook.dgvHikiotoshi.Item(1, intRow).Value = meisai
        passbook.dgvHikiotoshi.Item(2, intRow).Value = day
        passbook.dgvHikiotoshi.Item(3, intRow).Value = amount
    End Sub

    ''' <summary>
    ''' Joins each row's values with commas and the rows with "|"; a query with no rows gives "".
    ''' </summary>
    Private Function Rows(sql As String) As String
        Return String.Join("|", Query(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray)))
    End Function

    <Fact>
    Public Sub MonthsBalanceAndDebitsAreSavedAndReadBack()
        Dim passbook = OpenPassbook(#12/8/2026#)
        ' The calendar stays hidden while the passbook form is open and returns when it closes.
        Assert.False(Forms.Form3.Visible)
        ' Item 1 is stored as 銀行コード 2, as the 引落金額 check below shows.
        passbook.cboBank.SelectedIndex = 1
        passbook.txtZandaka.Text = "500000"
        passbook.txtHikidashi.Text = "30000"
        passbook.txtAzukeire.Text = "250000"
        AddDebit(passbook, "光熱", "電気", "25", "8000")
        AddDebit(passbook, "保険", "生命保険", "27", "12000")
        passbook.btnSave.PerformClick()
        passbook.btnClose.PerformClick()
        Assert.True(Forms.Form3.Visible)

        Forms.Form3.btnBank.PerformClick()
        passbook = Forms.Form18
        ' The reopened form must be set to the same bank again to show that bank's month.
        passbook.cboBank.SelectedIndex = 1
        Assert.Equal("500000", passbook.txtZandaka.Text)
        Assert.Equal("250000", passbook.txtAzukeire.Text)
        Assert.Equal(1, passbook.dgvTsucho.Rows.Count)
        Assert.Equal("光熱,電気,25,8000|保険,生命保険,27,12000",
                     String.Join("|", passbook.dgvHikiotoshi.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).
                                 Select(Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value)))))
        ' 光熱/電気 is stored as 3,1 and 保険/生命保険 as 10,1, under bank 2, numbered 1 and 2 in the order
        ' added.
        Assert.Equal("3,1,25,8000,2,1|10,1,27,12000,2,2", Rows("SELECT 支出コード, 支出明細コード, 日, 引落金額, 銀行コード, no FROM 引落金額 ORDER BY no"))
        ' The monthly comparison counts them with this SQL.
        Dim month = fncQuery("SELECT 支出コード, SUM(引落金額) FROM 引落金額 WHERE 年=2026  AND 月=12 GROUP BY 支出コード , 月")
        Assert.Equal("3,8000|10,12000", String.Join("|", month.Rows.Cast(Of DataRow).Select(Function(r) String.Join(",", r.ItemArray))))
    End Sub

    <Fact>
    Public Sub BankRenamedIsSavedAndListed()
        Dim passbook = OpenPassbook(#12/8/2026#)
        passbook.cboBank.SelectedIndex = 2
        ' The seeded banks are named 銀行1 to 銀行3, and choosing one puts its name up for editing.
        Assert.Equal("銀行3", passbook.txtBankName.Text)
        passbook.txtBankName.Text = "ゆうちょ"
        passbook.btnSave.PerformClick()
        ' Only the third name changes, and the combo shows the new name at once.
        Assert.Equal("銀行1|銀行2|ゆうちょ", Rows("SELECT 銀行名 FROM 銀行 ORDER BY 銀行コード"))
        Assert.Equal("ゆうちょ", passbook.cboBank.Text)
        ' With no amounts entered, saving the name writes no 通帳残高 row.
        Assert.Equal("", Rows("SELECT * FROM 通帳残高"))
    End Sub

    <Fact>
    Public Sub NonNumericAmountAndDayOutsideTheMonthAreRefused()
        Dim passbook = OpenPassbook(#11/8/2026#)
        passbook.txtBankName.Text = "ゆうちょ"
        ' November has 30 days, so day 30 passes; the save fails first on the amount.
        AddDebit(passbook, "光熱", "ガス", "30", "五千円")
        passbook.btnSave.PerformClick()
        Assert.Equal("金額は数字で入力してください", Said.Last())
        passbook.dgvHikiotoshi.Item(3, 0).Value = "5000"
        ' Once the amount is numeric, day 31 is refused because it lies outside November.
        passbook.dgvHikiotoshi.Item(2, 0).Value = "31"
        passbook.btnSave.PerformClick()
        Assert.Equal("日はその月の日付を入力してください", Said.Last())
        ' After either refused save, 銀行コード 1 keeps its name and no debit is stored, although a new
        ' name was typed.
        Assert.Equal("銀行1", Rows("SELECT 銀行名 FROM 銀行 WHERE 銀行コード = 1"))
        Assert.Equal("", Rows("SELECT * FROM 引落金額"))
    End Sub
End Class
