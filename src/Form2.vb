''' <summary>
''' 現金入力: the chosen day's spending, read and saved through 支出金額TableAdapter, and the day's
''' 引出, 預入 and 残高, one 残高 row a day. 登録 saves them; 閉じる returns to the calendar.
''' </summary>
Public Class Form2

    Private mtaShishutsu As New 家計簿compactDBDataSetTableAdapters.支出金額TableAdapter
    Private mdtShishutsu As 家計簿compactDBDataSet.支出金額DataTable
    Private mdtNames As DataTable
    Private mblnZandaka As Boolean
    Private mcurZenjitsu As Decimal

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        mdtNames = fncMeisaiNames()
        subSetNameList(colName, mdtNames)
        dtpDate.Value = gdatDate
        subSetUpForm()
        ' Joined here, so that setting the date above does not load the day twice.
        AddHandler dtpDate.ValueChanged, AddressOf dtpDate_ValueChanged
        subChangeDispZoom(Me)
    End Sub

    ''' <summary>
    ''' Loads the day: its 支出金額 rows in the order of their no, and its 残高 row. For a day
    ''' without one, 残高 is proposed from the latest earlier balance.
    ''' </summary>
    Private Sub subSetUpForm()
        Dim dtZandaka As DataTable
        mdtShishutsu = mtaShishutsu.GetData()
        dgvShishutsu.Rows.Clear()
        For Each row As DataRow In fncDayRows()
            subAddGridRow(dgvShishutsu, mdtNames, row, row("支出金額"), row("メモ"))
        Next

        dtZandaka = fncQuery("SELECT 残高 FROM 残高 WHERE 日付 < @day AND 残高 IS NOT NULL ORDER BY 日付 DESC", "@day", dtpDate.Value.Date)
        mcurZenjitsu = If(dtZandaka.Rows.Count > 0, dtZandaka.Rows(0)(0), 0)
        dtZandaka = fncQuery("SELECT 残高, 引出, 預入 FROM 残高 WHERE 日付 = @day", "@day", dtpDate.Value.Date)
        mblnZandaka = dtZandaka.Rows.Count > 0
        txtHikidashi.Text = ""
        txtAzukeire.Text = ""
        If mblnZandaka Then
            txtZandaka.Text = dtZandaka.Rows(0)(0).ToString
            txtHikidashi.Text = dtZandaka.Rows(0)(1).ToString
            txtAzukeire.Text = dtZandaka.Rows(0)(2).ToString
        End If
        subProposeZandaka()
    End Sub

    Private Function fncDayRows() As DataRow()
        Return mdtShishutsu.Select("日付 = #" & dtpDate.Value.ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture) & "#", "no")
    End Function

    ''' <summary>
    ''' For a day without its 残高 row: the latest earlier 残高 + 引出 - 預入 - the spending of codes
    ''' 1 to 11 + the income of code 12.
    ''' </summary>
    Private Sub subProposeZandaka()
        If mblnZandaka Then Exit Sub
        Dim curZandaka As Decimal = mcurZenjitsu + fncAmount(txtHikidashi.Text) - fncAmount(txtAzukeire.Text)
        For Each gridRow As DataGridViewRow In dgvShishutsu.Rows
            If gridRow.Cells(0).Value Is Nothing Then Continue For
            If mdtNames.Select("支出名 = '" & gridRow.Cells(0).Value & "'")(0)("支出コード") = 12 Then
                curZandaka += fncAmount(gridRow.Cells(2).Value)
            Else
                curZandaka -= fncAmount(gridRow.Cells(2).Value)
            End If
        Next
        txtZandaka.Text = curZandaka
    End Sub

    Private Shared Function fncAmount(ByVal value As Object) As Decimal
        Return If(IsNumeric(value), CDec(value), 0)
    End Function

    Private Sub dtpDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        subSetUpForm()
    End Sub

    Private Sub dgvShishutsu_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgvShishutsu.CellBeginEdit
        If e.ColumnIndex = 1 Then subSetMeisaiList(dgvShishutsu, mdtNames, e.RowIndex)
    End Sub

    Private Sub subAmountChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvShishutsu.CellValueChanged, dgvShishutsu.RowsRemoved, txtHikidashi.TextChanged, txtAzukeire.TextChanged
        subProposeZandaka()
    End Sub

    ''' <summary>
    ''' Saves the day's rows, given a 支出名, a 支出明細名 and a numeric amount each, and its 残高 row,
    ''' whose 引出 and 預入 are 0 when empty, as the weekly table reckons with them. A row taken out
    ''' of the grid is deleted; a new one takes the day's next no.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim strFault As String = fncGridFault(dgvShishutsu, mdtNames, 2, txtHikidashi, txtAzukeire, txtZandaka)
        If strFault <> "" Then
            MsgBox(strFault, MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        subSaveGrid(dgvShishutsu, mdtNames, fncDayRows(),
            Function(intNo) mdtShishutsu.Rows.Add(Nothing, Nothing, dtpDate.Value.Date, Nothing, intNo),
            Sub(row, gridRow)
                row("支出金額") = CDec(gridRow.Cells(2).Value)
                row("メモ") = If(gridRow.Cells(3).Value, DBNull.Value)
            End Sub)
        mtaShishutsu.Update(mdtShishutsu)

        fncQuery(If(mblnZandaka,
                    "UPDATE 残高 SET 残高 = @zandaka, 引出 = @hikidashi, 預入 = @azukeire WHERE 日付 = @day",
                    "INSERT INTO 残高 (日付, 残高, 引出, 預入) VALUES (@day, @zandaka, @hikidashi, @azukeire)"),
                 "@day", dtpDate.Value.Date, "@zandaka", fncValue(txtZandaka.Text),
                 "@hikidashi", fncAmount(txtHikidashi.Text), "@azukeire", fncAmount(txtAzukeire.Text))
        subSetUpForm()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Form3.Show()
        Me.Close()
    End Sub
End Class
