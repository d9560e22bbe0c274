''' <summary>
''' 通帳入力: for a bank, whose name can be changed, and a month: the month's 通帳残高 row and its
''' 引落金額 rows, each through its TableAdapter, beside the bank's months. 登録 saves them;
''' 閉じる returns to the calendar.
''' </summary>
Public Class Form18

    Private mtaBank As New 家計簿compactDBDataSetTableAdapters.銀行TableAdapter
    Private mtaTsucho As New 家計簿compactDBDataSetTableAdapters.通帳残高TableAdapter
    Private mtaHikiotoshi As New 家計簿compactDBDataSetTableAdapters.引落金額TableAdapter
    Private mdtBank As 家計簿compactDBDataSet.銀行DataTable
    Private mdtTsucho As 家計簿compactDBDataSet.通帳残高DataTable
    Private mdtHikiotoshi As 家計簿compactDBDataSet.引落金額DataTable
    Private mdtNames As DataTable

    Private Sub Form18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mdtNames = fncMeisaiNames()
        subSetNameList(colName, mdtNames)
        mdtBank = mtaBank.GetData()
        For Each row As DataRow In mdtBank.Rows
            cboBank.Items.Add(row("銀行名"))
        Next
        cboBank.SelectedIndex = 0
        dtpMonth.Value = gdatDate
        subSetUpForm()
        ' Joined here, so that setting the bank and month above does not load them twice.
        AddHandler cboBank.SelectedIndexChanged, AddressOf subChanged
        AddHandler dtpMonth.ValueChanged, AddressOf subChanged
        subChangeDispZoom(Me)
    End Sub

    Private Function fncBank() As DataRow
        Return mdtBank.Rows(cboBank.SelectedIndex)
    End Function

    Private Function fncMonthFilter() As String
        Return "銀行コード = " & fncBank()("銀行コード") & " AND 年 = " & dtpMonth.Value.Year & " AND 月 = " & dtpMonth.Value.Month
    End Function

    ''' <summary>Loads the chosen bank's months, and the chosen month's balance and debits.</summary>
    Private Sub subSetUpForm()
        txtBankName.Text = fncBank()("銀行名")
        mdtTsucho = mtaTsucho.GetData()
        dgvTsucho.DataSource = New DataView(mdtTsucho, "銀行コード = " & fncBank()("銀行コード"), "年, 月", DataViewRowState.CurrentRows)
        dgvTsucho.Columns("銀行コード").Visible = False
        Dim rowMonth As DataRow = mdtTsucho.Select(fncMonthFilter()).FirstOrDefault()
        txtZandaka.Text = If(rowMonth Is Nothing, "", rowMonth("残高").ToString)
        txtHikidashi.Text = If(rowMonth Is Nothing, "", rowMonth("引出").ToString)
        txtAzukeire.Text = If(rowMonth Is Nothing, "", rowMonth("預入").ToString)

        mdtHikiotoshi = mtaHikiotoshi.GetData()
        dgvHikiotoshi.Rows.Clear()
        For Each row As DataRow In mdtHikiotoshi.Select(fncMonthFilter(), "no")
            subAddGridRow(dgvHikiotoshi, mdtNames, row, row("日"), row("引落金額"))
        Next
    End Sub

    Private Sub subChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        subSetUpForm()
    End Sub

    Private Sub dgvHikiotoshi_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgvHikiotoshi.CellBeginEdit
        If e.ColumnIndex = 1 Then subSetMeisaiList(dgvHikiotoshi, mdtNames, e.RowIndex)
    End Sub

    ''' <summary>
    ''' Saves the bank's name, the month's 通帳残高 row and its 引落金額 rows, each with a 支出名, a
    ''' 支出明細名, a day of the month and a numeric amount. A new debit takes the next no within
    ''' the year, month and bank.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim intYear As Integer = dtpMonth.Value.Year
        Dim intMonth As Integer = dtpMonth.Value.Month
        Dim strFault As String = fncGridFault(dgvHikiotoshi, mdtNames, 3, txtZandaka, txtHikidashi, txtAzukeire)
        For Each gridRow As DataGridViewRow In dgvHikiotoshi.Rows
            If gridRow.IsNewRow Then Continue For
            Dim value As Object = gridRow.Cells(2).Value
            If Not IsNumeric(value) OrElse CInt(value) < 1 OrElse CInt(value) > Date.DaysInMonth(intYear, intMonth) Then
                strFault = "日はその月の日付を入力してください"
            End If
        Next
        If strFault <> "" Then
            MsgBox(strFault, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        fncBank()("銀行名") = txtBankName.Text
        mtaBank.Update(mdtBank)
        cboBank.Items(cboBank.SelectedIndex) = txtBankName.Text

        Dim rowMonth As DataRow = mdtTsucho.Select(fncMonthFilter()).FirstOrDefault()
        If rowMonth Is Nothing And (txtZandaka.Text <> "" Or txtHikidashi.Text <> "" Or txtAzukeire.Text <> "") Then
            rowMonth = mdtTsucho.Rows.Add(intYear, intMonth, Nothing, Nothing, Nothing, fncBank()("銀行コード"))
        End If
        If rowMonth IsNot Nothing Then
            rowMonth("残高") = fncValue(txtZandaka.Text)
            rowMonth("引出") = fncValue(txtHikidashi.Text)
            rowMonth("預入") = fncValue(txtAzukeire.Text)
        End If
        mtaTsucho.Update(mdtTsucho)

        subSaveGrid(dgvHikiotoshi, mdtNames, mdtHikiotoshi.Select(fncMonthFilter()),
            Function(intNo) mdtHikiotoshi.Rows.Add(Nothing, Nothing, intYear, intMonth, Nothing, Nothing, fncBank()("銀行コード"), intNo),
            Sub(row, gridRow)
                row("日") = CInt(gridRow.Cells(2).Value)
                row("引落金額") = CDec(gridRow.Cells(3).Value)
            End Sub)
        mtaHikiotoshi.Update(mdtHikiotoshi)
        subSetUpForm()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Form3.Show()
        Me.Close()
    End Sub
End Class
