' Shows spending and balance records from a SQL Server Compact database as seven pages: a contents
' page, a weekly cash table, a six-month comparison with editable budgets, a printable spending
' statement, and three ZedGraph charts. Navigation handlers only change mintPage, mdatDate or the
' dtpS to dtpE period and then call subSetUpForm, so every page is rebuilt from the database on
' each move. Pages 1 and 2 leave mintRows and mdatWeekly set for the grid's click and edit
' handlers. Page 3 fills rctMeisai for printing. Page 4 keeps its eight graph items in the labels'
' Tag rows until OK writes them to 推移グラフ項目. Grid rows and graph colours are indexed by 支出コード - 1,
' and statement slots by 支出明細コード - 1, so those codes are expected to run from 1 without gaps.
Imports System.Data.SqlServerCe
Imports ZedGraph
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '===============================================================
    '   各ページの設定
    '===============================================================
    Private Sub subSetUpForm(ByVal pdat As Date)
        ' One connection, command and adapter serve every query of pages 1 to 3; each query
        ' changes cmd.CommandText and fills a fresh or reset DataTable through adp.
        Dim con As New SqlCeConnection
        Dim ruikei As Integer
        Dim intRuikei(8) As Integer
        Dim sum As Integer
        Dim temp As Integer
        Dim cmd As SqlCeCommand
        Dim adp As SqlCeDataAdapter
        Dim strSql As String
        Dim intRowTotal() As Integer
        Dim dt1 As New DataTable
        Dim dt2 As New DataTable
        Dim dt3 As New DataTable
        Dim dt4 As New DataTable
        Dim dt5 As New DataTable

        'データベース関連
        con.ConnectionString = gstrConn
        cmd = con.CreateCommand
        adp = New System.Data.SqlServerCe.SqlCeDataAdapter(cmd)
        con.Open()

        dgvMeisai.Visible = False '各ページを読込んでいるところをユーザに見せないため
        ' Page 0, the contents, shows a blank page number.
        If mintPage = 0 Then
            lblPage.Text = " "
        Else
            lblPage.Text = mintPage
        End If

        ' Each case sets the visibility of the same fifteen controls, so a page never keeps panels
        ' or buttons from the page shown before it.
        Select Case mintPage
            '------------------------------------------------------------------------------------
            '   目次ページへ  [ PAGE0 ]      
            '------------------------------------------------------------------------------------
            Case 0
                pnlMokuji.Visible = True
                dgvMain.Visible = False
                lblTitle.Visible = False
                btnLeft.Visible = False
                btnRight.Visible = False
                btnPrePage.Visible = False
                lblPrePage.Visible = False
                ' Only the next-page button leads on from the contents; btnMokuji1 to 6 jump
                ' straight to a page through btnMokuji_Click.
                btnNextPage.Visible = True
                lblNextPage.Visible = True
                btnMokuji.Visible = False
                pnlMeisai.Visible = False
                zg1.Visible = False
                zg2.Visible = False
                btnItem.Visible = False
                btnGraph.Visible = False
                '------------------------------------------------------------------------------------
                '   入力先選択ページへ  [ PAGE1 ]　一週間分を一画面に表示    
                '------------------------------------------------------------------------------------
            Case 1
                Dim selectdate As Date
                pnlMokuji.Visible = False
                dgvMain.Visible = True
                lblTitle.Visible = True
                btnLeft.Visible = True
                btnRight.Visible = True
                btnPrePage.Visible = True
                lblPrePage.Visible = True
                btnNextPage.Visible = True
                lblNextPage.Visible = True
                btnMokuji.Visible = True
                pnlMeisai.Visible = False
                zg1.Visible = False
                zg2.Visible = False
                btnItem.Visible = False
                btnGraph.Visible = False

                lblTitle.Text = "現金週計表"

                Dim weekno As Integer
                ' Weekday counts Sunday as 1, so stepping back weekno - 1 days lands on the week's
                ' Sunday: a Wednesday gives 4 and goes back 3 days.
                weekno = Weekday(pdat)
                ' Formatting to yyyy/MM/dd and converting back drops the time of day, so
                ' selectdate is midnight and each date's difference from it in Days is a whole
                ' column index from 0 to 6.
                selectdate = Format(pdat.AddDays(-weekno + 1), "yyyy/MM/dd")

                With dgvMain
                    .ReadOnly = True
                    .Rows.Clear()
                    .RowTemplate.Height = 32 * gZoomY
                    .RowHeadersWidth = 130 * gZoomX
                    ' Columns 0 to 6 are the days Sunday to Saturday, and column 7 is the week's
                    ' total.
                    .ColumnCount = 8
                    Dim mojifont As New Font("HGP創英角ﾎﾟｯﾌﾟ体", 10 * gZoomX, dgvMain.Font.Style)
                    dgvMain.Font = mojifont
                    .ColumnHeadersDefaultCellStyle.Font = mojifont

                    For cntmei = 0 To 7
                        .Columns(cntmei).Width = 100 * gZoomX
                        .Columns(cntmei).DefaultCellStyle.Format = "c"
                        .Columns(cntmei).DefaultCellStyle.Alignment = _
                                DataGridViewContentAlignment.MiddleRight
                        .Columns(cntmei).SortMode = DataGridViewColumnSortMode.NotSortable
                    Next cntmei

                    For cntmei = 0 To 6
                        ' mdatWeekly keeps the seven midnight dates for dgvMain_Click. Mid takes
                        ' characters 6 to 10 of the date's text, the MM/dd of yyyy/MM/dd, and
                        ' WeekdayName(1) is Sunday, which matches selectdate.
                        mdatWeekly(cntmei) = Format(selectdate.AddDays(cntmei), "yyyy/MM/dd")
                        .Columns(cntmei).HeaderText = Mid(mdatWeekly(cntmei), 6, 5) & _
                                                        "(" & _
                                                        WeekdayName(cntmei + 1, True) & _
                                                        ")"
                    Next cntmei

                    .Columns(7).HeaderText = "週計"

                    '***  支出決済の表題　取得
                    strSql = "SELECT 支出コード, 支出名 FROM 支出名 ORDER BY 支出コード"
                    cmd.CommandText = strSql
                    ' mintRows is the number of 支出名 rows; grid rows 0 to mintRows - 1 are the
                    ' spending lines, one per 支出コード in code order.
                    adp.Fill(dt1)
                    mintRows = dt1.Rows.Count

                    '***  支出決済の表題　書込み
                    If .RowCount < mintRows + 4 Then .RowCount = mintRows + 4
                    ' The spending lines are followed by 引出, 預入, 収支 and 残高 at mintRows to mintRows
                    ' + 3. Colouring rows 11 and 12 needs the grid to have at least 13 rows.
                    .Rows(11).DefaultCellStyle.ForeColor = Color.CornflowerBlue
                    .Rows(12).DefaultCellStyle.ForeColor = Color.CornflowerBlue
                    ' intRowTotal has indexes 0 to mintRows + 2; the week totals use those up to
                    ' mintRows + 1, the spending rows plus 引出 and 預入.
                    ReDim intRowTotal(mintRows + 2)
                    For cntmei = 0 To mintRows - 1
                        .Rows(cntmei).HeaderCell.Value = dt1.Rows(cntmei)(1)
                    Next cntmei
                    .Rows(mintRows).HeaderCell.Value = "引出"
                    .Rows(mintRows + 1).HeaderCell.Value = "預入"
                    .Rows(mintRows + 2).HeaderCell.Value = "収支"
                    .Rows(mintRows + 3).HeaderCell.Value = "残高"

                    '***  支出金額の取得
                    strSql = "SELECT 支出コード, SUM(支出金額) , 日付 FROM 支出金額 WHERE 日付>='" & _
                                Format(selectdate, "yyyy/MM/dd") & _
                                "'  AND 日付<'" & _
                                Format(selectdate.AddDays(7), "yyyy/MM/dd") & _
                                "' GROUP BY 支出コード , 日付"
                    ' The query sums each 支出コード per day, from selectdate up to but not including
                    ' the next Sunday, comparing 日付 with yyyy/MM/dd text.
                    cmd.CommandText = strSql
                    adp.Fill(dt2)

                    '***  支出金額の書込み
                    For intrec = 0 To dt2.Rows.Count - 1
                        If IsDBNull(dt2.Rows(intrec)(1)) = False Then
                            ' Item takes the column and then the row. The day offset from
                            ' selectdate picks the column and 支出コード - 1 picks the row, so code 3
                            ' on the Tuesday lands in column 2, row 2.
                            .Item(dt2.Rows(intrec)(2).Subtract(selectdate).Days, dt2.Rows(intrec)(0) - 1).Value = dt2.Rows(intrec)(1)
                        Else
                            .Item(dt2.Rows(intrec)(2).Subtract(selectdate).Days, dt2.Rows(intrec)(0) - 1).Value = ""
                        End If
                    Next intrec

                    '***  残高と引出・預入額の取得
                    strSql = "SELECT 当日.残高, 前日.残高, 当日.引出, 当日.預入, 当日.日付 FROM 残高 AS 当日 " _
                                & "LEFT JOIN 残高 AS 前日 " _
                                & "       ON 前日.日付 = DateAdd(day, -1, 当日.日付) " _
                                & "WHERE 当日.日付>='" & _
                                Format(selectdate, "yyyy/MM/dd") & _
                                "'  AND 当日.日付<'" & _
                                Format(selectdate.AddDays(7), "yyyy/MM/dd") & _
                                "' "
                    ' 残高 is joined to itself on the day before, so each day of the week gets the
                    ' previous day's 残高 beside its own. The second column is null when that
                    ' previous day has no row.
                    cmd.CommandText = strSql
                    adp.Fill(dt3)

                    '***  残高と引出・預入額の書込み
                    For cntmei = 0 To 6
                        ' Every day's 収支 starts at 0, so a day with no 残高 row still shows 0 there.
                        .Item(cntmei, mintRows + 2).Value = 0
                    Next
                    For intrec = 0 To dt3.Rows.Count - 1
                        If IsDBNull(dt3.Rows(intrec)(2)) = False Then
                            .Item(dt3.Rows(intrec)(4).Subtract(selectdate.Date).Days, mintRows).Value = dt3.Rows(intrec)(2)
                        Else
                            ' A missing withdrawal or deposit is shown blank. The totals below
                            ' treat it as 0 through IsNumeric, and the daily 収支 as 0 too.
                            .Item(dt3.Rows(intrec)(4).Subtract(selectdate.Date).Days, mintRows).Value = DBNull.Value
                        End If

                        If IsDBNull(dt3.Rows(intrec)(3)) = False Then
                            .Item(dt3.Rows(intrec)(4).Subtract(selectdate.Date).Days, mintRows + 1).Value = dt3.Rows(intrec)(3)
                        Else
                            .Item(dt3.Rows(intrec)(4).Subtract(selectdate.Date).Days, mintRows + 1).Value = DBNull.Value
                        End If

                        ' 残高 is copied as stored and has no week total in column 7.
                        .Item(dt3.Rows(intrec)(4).Subtract(selectdate.Date).Days, mintRows + 3).Value = dt3.Rows(intrec)(0)

                        ' 収支 is -(previous 残高 + 引出 - 預入 - 残高), which equals 残高 - previous 残高 - 引出
                        ' + 預入. With a previous 残高 of 50000, 引出 of 10000, no 預入 and a 残高 of 45000,
                        ' the cell is -15000. If either 残高 is missing, the cell stays 0.
                        If IsDBNull(dt3.Rows(intrec)(1)) = False And IsDBNull(dt3.Rows(intrec)(0)) = False Then
                            .Item(dt3.Rows(intrec)(4).Subtract(selectdate.Date).Days, mintRows + 2).Value = _
                                -(dt3.Rows(intrec)(1) + If(IsDBNull(dt3.Rows(intrec)(2)), 0, dt3.Rows(intrec)(2)) _
                                  - If(IsDBNull(dt3.Rows(intrec)(3)), 0, dt3.Rows(intrec)(3)) - dt3.Rows(intrec)(0))
                        Else
                            .Item(dt3.Rows(intrec)(4).Subtract(selectdate.Date).Days, mintRows + 2).Value = 0
                        End If
                    Next intrec

                    '***  支出行および収支行の計算
                    ruikei = 0
                    ' Each day column is summed over the spending rows, and a cell that is blank
                    ' or not numeric counts as 0.
                    For intday = 0 To 6
                        For intrec = 0 To mintRows - 1
                            If IsNumeric(.Item(intday, intrec).Value) = True Then
                                temp = .Item(intday, intrec).Value
                            Else
                                temp = 0
                            End If
                            ' intRowTotal collects a row's week total before the sign for row 11
                            ' is applied, so column 7 shows that income as a positive amount.
                            intRowTotal(intrec) += temp
                            ' Row index 11, the income of 支出コード 12, is subtracted from the day
                            ' and week totals, while every other spending row is added. This, and
                            ' the fixed rows 11 and 12 coloured above, assume the 支出名 order puts
                            ' those items at those positions.
                            If intrec <> 11 Then
                                intRuikei(intday) += temp
                                ruikei += temp
                            Else
                                intRuikei(intday) -= temp
                                ruikei -= temp
                            End If
                        Next intrec

                        ' The 引出 and 預入 rows get plain week totals and are not counted in ruikei.
                        For intrec = mintRows To mintRows + 1
                            intRowTotal(intrec) += IIf(IsNumeric(.Item(intday, intrec).Value) = True, .Item(intday, intrec).Value, 0)
                        Next

                    Next intday

                    '***  その他の行計算
                    .Item(7, mintRows + 2).Value = -ruikei
                    ' Column 7 gets totals for the spending, 引出 and 預入 rows, and 残高 is left blank.
                    ' The week's 収支, set just above as -ruikei, is the row 11 income less the
                    ' other spending. For example, 200000 of income against 150000 of spending
                    ' gives a ruikei of -50000, shown as 50000. That figure comes from the
                    ' spending rows, not from adding the daily 収支 cells.
                    For cntF = 0 To mintRows + 1
                        .Item(7, cntF).Value = intRowTotal(cntF)
                    Next cntF
                End With


                '------------------------------------------------------------------------------------
                '   月ごと収支比較ページへ  [ PAGE2 ]　月ごとの収支の立て方の比較と予算の入力    
                '------------------------------------------------------------------------------------
            Case 2
                Dim selectdate As Date

                pnlMokuji.Visible = False
                dgvMain.Visible = True
                lblTitle.Visible = True
                btnLeft.Visible = True
                btnRight.Visible = True
                btnPrePage.Visible = True
                lblPrePage.Visible = True
                btnNextPage.Visible = True
                lblNextPage.Visible = True
                btnMokuji.Visible = True
                pnlMeisai.Visible = False
                zg1.Visible = False
                zg2.Visible = False
                btnItem.Visible = False
                btnGraph.Visible = False

                lblTitle.Text = "月次収支比較表"
                selectdate = pdat

                With dgvMain
                    .Rows.Clear()
                    ' The grid is made editable so the 予算 column can be typed into; column 7 alone
                    ' is read-only, and dgvMain_CellEndEdit saves edits from column 6 only.
                    .ReadOnly = False
                    .RowTemplate.Height = 32 * gZoomY
                    .RowHeadersWidth = 130 * gZoomX
                    .ColumnCount = 8
                    Dim mojifont As New Font("HGP創英角ﾎﾟｯﾌﾟ体", 10 * gZoomX, dgvMain.Font.Style)
                    dgvMain.Font = mojifont
                    .ColumnHeadersDefaultCellStyle.Font = mojifont

                    For cntmei = 0 To 7
                        .Columns(cntmei).Width = 100 * gZoomX
                        .Columns(cntmei).DefaultCellStyle.Format = "c"
                        .Columns(cntmei).DefaultCellStyle.Alignment = _
                                DataGridViewContentAlignment.MiddleRight
                    Next cntmei

                    ' Columns 0 to 5 are the five months before pdat's month and then that month
                    ' itself, oldest first, so with pdat in August they read 3月 to 8月. On this
                    ' page mdatWeekly holds those months, and its slot 6 is not used.
                    For cntmei = 0 To 5
                        mdatWeekly(cntmei) = selectdate.AddMonths(cntmei - 5)
                        .Columns(cntmei).HeaderText = mdatWeekly(cntmei).Month & "月"
                    Next cntmei

                    .Columns(6).HeaderText = "予算"
                    .Columns(7).HeaderText = "平均モデル"
                    .Columns(6).ReadOnly = False
                    .Columns(7).ReadOnly = True

                    '***  支出決済の表題　取得
                    strSql = "SELECT 支出コード, 支出名 FROM 支出名 ORDER BY 支出コード"
                    cmd.CommandText = strSql
                    adp.Fill(dt1)
                    mintRows = dt1.Rows.Count

                    '***  支出決済の表題　書込み
                    If .RowCount < mintRows + 3 Then .RowCount = mintRows + 3
                    ' The spending lines are followed by three summary rows: 支出 at mintRows, 貯蓄 at
                    ' mintRows + 1 and 最低残高 at mintRows + 2.
                    .Rows(11).DefaultCellStyle.ForeColor = Color.CornflowerBlue
                    ReDim intRowTotal(mintRows + 2)
                    For cntmei = 0 To mintRows - 1
                        .Rows(cntmei).HeaderCell.Value = dt1.Rows(cntmei)(1)
                        .Rows(cntmei).ReadOnly = False
                        ' White marks the 予算 cells of the spending rows, which are the cells
                        ' dgvMain_CellEndEdit saves.
                        .Item(6, cntmei).Style.BackColor = Color.White
                    Next cntmei
                    .Rows(mintRows).HeaderCell.Value = "支出"
                    .Rows(mintRows + 1).HeaderCell.Value = "貯蓄"
                    .Rows(mintRows + 2).HeaderCell.Value = "最低残高"

                    '***  各月の支出額の表計算
                    For intmon = 0 To 5
                        '***  支出金額の取得
                        strSql = "SELECT 支出コード, SUM(支出金額) " & _
                                    "FROM 支出金額 " & _
                                    "WHERE DATEPART(year,日付)=" & mdatWeekly(intmon).Year & _
                                    "  AND DATEPART(month,日付)=" & mdatWeekly(intmon).Month & _
                                    " GROUP BY 支出コード , DATEPART(month,日付)"

                        ' Reset empties dt2 for each month, because Fill would otherwise add this
                        ' month's rows to the previous month's.
                        cmd.CommandText = strSql
                        dt2.Reset()
                        adp.Fill(dt2)

                        '***  支出金額の書込み
                        For intrec = 0 To dt2.Rows.Count - 1
                            ' Each 支出コード's monthly sum goes to row code - 1 of that month's
                            ' column.
                            .Item(intmon, dt2.Rows(intrec)(0) - 1).Value = dt2.Rows(intrec)(1)
                        Next intrec

                        '***  引落金額の取得
                        strSql = "SELECT 支出コード, SUM(引落金額) " & _
                                    "FROM 引落金額 " & _
                                    "WHERE 年=" & mdatWeekly(intmon).Year & _
                                    "  AND 月=" & mdatWeekly(intmon).Month & _
                                    " GROUP BY 支出コード , 月"

                        ' 引落金額 is stored by 年 and 月 rather than by date, and it is summed per
                        ' 支出コード in the same way.
                        cmd.CommandText = strSql
                        dt5.Reset()
                        adp.Fill(dt5)

                        '***  引落金額の加算
                        For intrec = 0 To dt5.Rows.Count - 1
                            With .Item(intmon, dt5.Rows(intrec)(0) - 1)
                                ' The 引落金額 is added to whatever the 支出金額 step put in the cell, so
                                ' each month cell holds both kinds of payment.
                                .Value = .Value + dt5.Rows(intrec)(1)
                            End With
                        Next intrec

                        '***  支出額と貯蓄額の計算
                        temp = 0
                        ' temp sums every spending row except the last one, mintRows - 1, which
                        ' the 貯蓄 row treats as the month's income.
                        For intrec = 0 To mintRows - 2
                            temp += .Item(intmon, intrec).Value
                        Next intrec
                        ' A month with no spending leaves 支出, 貯蓄 and 最低残高 blank. Otherwise 貯蓄 is
                        ' the last row less 支出, so 300000 in the last row and 250000 of spending
                        ' give 50000.
                        If temp > 0 Then
                            .Item(intmon, mintRows).Value = temp
                            .Item(intmon, mintRows + 1).Value = .Item(intmon, mintRows - 1).Value - .Item(intmon, mintRows).Value

                            .Item(intmon, mintRows + 2).Value = fncMinZandaka(mdatWeekly(intmon))
                        End If
                    Next intmon

                    ' subSetYosan runs only after all six month columns are filled, because its
                    ' mean reads them.
                    Call subSetYosan()

                End With


                '------------------------------------------------------------------------------------
                '   支出項目明細ページへ [ PAGE3 ]     
                '------------------------------------------------------------------------------------
            Case 3
                dgvMain.Visible = False
                zg1.Visible = False
                zg2.Visible = False
                btnItem.Visible = False
                pnlMokuji.Visible = False
                lblTitle.Visible = True

                btnLeft.Visible = True
                btnRight.Visible = True
                btnPrePage.Visible = True
                lblPrePage.Visible = True
                btnNextPage.Visible = True
                lblNextPage.Visible = True
                btnMokuji.Visible = True
                pnlMeisai.Visible = True
                btnGraph.Visible = False

                lblTitle.Text = "支出明細表"

                ' The printer list is rebuilt on every visit, and btnPreview_Click keeps the
                ' chosen printer across that rebuild.
                ComboBox1.Items.Clear()
                For Each item As String In PrinterSettings.InstalledPrinters
                    ComboBox1.Items.Add(item)
                Next item 'プリンタの数だけコンボボックスに項目の追加

                Dim pdc As New PrintDocument
                ' A new PrintDocument starts on the default printer, so its PrinterName is the
                ' default's name.
                ComboBox1.Text = pdc.PrinterSettings.PrinterName 'デフォルトプリンタをコンボボックスに表示

                '***  支出決済の表題　取得
                strSql = "SELECT 支出コード, 支出名 FROM 支出名  ORDER BY 支出コード"
                cmd.CommandText = strSql
                adp.Fill(dt1)

                rctMeisai.Text = ""
                ruikei = 0

                ' Codes are taken as 1 up to the number of 支出名 rows. Each pass writes one heading
                ' line for the code, followed by its detail lines.
                For cntE = 1 To dt1.Rows.Count
                    '***  支出決済項目分類の取得
                    strSql = "SELECT 支出明細名 FROM 支出明細名 WHERE 支出コード=" & _
                                cntE & _
                                " ORDER BY 支出明細コード"
                    cmd.CommandText = strSql
                    dt2.Reset()
                    adp.Fill(dt2)

                    ' There is one slot per 支出明細名 of the code, indexed by 支出明細コード - 1, plus one
                    ' spare at the end; a detail with no amounts stays 0.
                    ReDim intRowTotal(dt2.Rows.Count)


                    '***  項目の金額を取得　（支出額発生日基準）
                    strSql = "SELECT 支出明細コード, SUM(支出金額) " _
                                & "FROM 支出金額 WHERE 日付>='" _
                                & dtpS.Value.Date _
                                & "'  AND 日付<='" _
                                & dtpE.Value _
                                & "'  AND 支出コード=" _
                                & cntE _
                                & " GROUP BY 支出コード, 支出明細コード"
                    ' 支出金額 is summed by 日付, from midnight of dtpS's day up to dtpE's value, with
                    ' both dates put into the SQL as text.
                    cmd.CommandText = strSql
                    dt3.Reset()
                    adp.Fill(dt3)

                    For cntF = 0 To dt3.Rows.Count - 1
                        ' This assignment comes first, and the 引落金額 sums below are added on top of
                        ' it.
                        intRowTotal(dt3.Rows(cntF)(0) - 1) = dt3.Rows(cntF)(1)
                    Next cntF

                    '***  項目の金額を取得　（引落日基準）
                    strSql = "SELECT 支出明細コード, SUM(引落金額) " _
                                & "FROM 引落金額 WHERE 年*384+月*32+日>=" _
                                & dtpS.Value.Year * 384 + dtpS.Value.Month * 32 + dtpS.Value.Day _
                                & "  AND 年*384 + 月*32 + 日<=" _
                                & dtpE.Value.Year * 384 + dtpE.Value.Month * 32 + dtpE.Value.Day _
                                & "  AND 支出コード=" _
                                & cntE _
                                & " GROUP BY 支出コード, 支出明細コード"
                    ' 引落金額 has only 年, 月 and 日, so the period is compared as 年*384 + 月*32 + 日.
                    ' Because 日 is under 32 and 月*32 + 日 is at most 415, below the 417 of the next
                    ' year's first day, the key grows with the calendar. For example, month 3, day
                    ' 5 gives 101 above its year's base.
                    cmd.CommandText = strSql
                    dt4.Reset()
                    adp.Fill(dt4)

                    For cntF = 0 To dt4.Rows.Count - 1
                        intRowTotal(dt4.Rows(cntF)(0) - 1) += dt4.Rows(cntF)(1)
                    Next cntF

                    '***  項目の合計の計算
                    sum = 0
                    ' sum becomes the code's total over all its details, and only codes 1 to 11
                    ' are added to ruikei, the 支出計.
                    For cntmei = 0 To dt2.Rows.Count - 1
                        sum += intRowTotal(cntmei)
                    Next cntmei
                    If cntE < 12 Then
                        ruikei += sum
                    End If

                    '***  項目の書込み
                    rctMeisai.SelectionColor = Color.MediumSlateBlue
                    ' The name is padded by Space(14 - LenB(name)), and the amount is
                    ' right-aligned in 10 characters behind leader dots, so 12345 becomes
                    ' "･･･\12,345".
                    rctMeisai.SelectedText = _
                            "□" & dt1.Rows(cntE - 1)(1) & Space(14 - LenB(dt1.Rows(cntE - 1)(1))) _
                            & Strings.Right("･･････････\" & Format(sum, "###,###,##0"), 10) & vbCrLf
                    rctMeisai.SelectionColor = Color.Black

                    ' intLFP counts the details on the current line. Each line holds up to three
                    ' details, and the first one on a line is indented by five spaces.
                    Dim intLFP As Integer '行頭ポイント
                    intLFP = 0

                    '***  明細項目の書込み
                    For cntmei = 0 To dt2.Rows.Count - 1
                        ' Details with a zero total are left out of the statement.
                        If intRowTotal(cntmei) <> 0 Then
                            If intLFP = 0 Then
                                rctMeisai.SelectedText = "     "
                            End If
                            rctMeisai.SelectedText = "  " & dt2.Rows(cntmei)(0) & _
                                        Space(14 - LenB(dt2.Rows(cntmei)(0))) & _
                                        Strings.Right("･･････････\" & Format(intRowTotal(cntmei), "###,###,##0"), 10)
                            intLFP += 1
                            If intLFP = 3 Then
                                rctMeisai.SelectedText += vbCrLf
                                intLFP = 0
                            End If
                        End If
                    Next cntmei
                    ' A line cut short by the last detail still gets its line break.
                    If intLFP <> 0 Then
                        rctMeisai.SelectedText += vbCrLf
                    End If

                    '***  支出計計算
                    If cntE = 11 Then
                        ' After code 11, the 支出計 of codes 1 to 11 is printed between two rules;
                        ' Left pads its label to 7 characters with full-width spaces.
                        rctMeisai.SelectedText += "______________________________________________________________________________________" & vbCrLf

                        rctMeisai.SelectionColor = Color.MediumSlateBlue
                        rctMeisai.SelectedText += "□" & Strings.Left("支出計　　　　　　　　", 7) _
                                & Strings.Right("･･････････\" & Format(ruikei, "###,###,##0"), 10) & vbCrLf
                        rctMeisai.SelectionColor = Color.Black

                        rctMeisai.SelectedText += "______________________________________________________________________________________" & vbCrLf
                    End If
                Next cntE

                rctMeisai.SelectedText += "______________________________________________________________________________________" & vbCrLf

                rctMeisai.SelectionColor = Color.MediumSlateBlue
                ' The closing 収支 uses sum as the last pass left it, which is the total of the last
                ' 支出コード, less ruikei. For example, 300000 against 250000 of spending shows 50000.
                rctMeisai.SelectedText += "□" & Strings.Left("収支　　　　　　　　　　", 7) _
                        & Strings.Right("･･････････\" & Format(sum - ruikei, "###,###,##0"), 10) & vbCrLf

                '------------------------------------------------------------------------------------
                '   支出推移ページへ [ PAGE4 ]     
                '------------------------------------------------------------------------------------
            Case 4
                pnlMokuji.Visible = False
                dgvMain.Visible = False
                lblTitle.Visible = True
                btnLeft.Visible = True
                btnRight.Visible = True
                btnPrePage.Visible = True
                lblPrePage.Visible = True
                btnNextPage.Visible = True
                lblNextPage.Visible = True
                btnMokuji.Visible = True
                pnlMeisai.Visible = False
                zg1.Visible = True
                zg2.Visible = False
                btnItem.Visible = True
                btnGraph.Visible = True
                ' btnGraph is placed for this page and scaled by gZoomY, like the rest of the
                ' layout.
                btnGraph.Top = 119 * gZoomY

                lblTitle.Text = "光熱費等推移グラフ"
                ' SetButton fills the detail buttons and item slots before the graph is drawn from
                ' 推移グラフ項目.
                Call SetButton()
                Create_LineGraph(zg1, pdat)

                '------------------------------------------------------------------------------------
                '   最低残高推移ページへ [ PAGE5 ]     
                '------------------------------------------------------------------------------------
            Case 5
                pnlMokuji.Visible = False
                dgvMain.Visible = False
                lblTitle.Visible = True
                btnLeft.Visible = True
                btnRight.Visible = True
                btnPrePage.Visible = True
                lblPrePage.Visible = True
                btnNextPage.Visible = True
                lblNextPage.Visible = True
                btnMokuji.Visible = True
                pnlMeisai.Visible = False
                zg1.Visible = True
                zg2.Visible = False
                btnItem.Visible = False
                btnGraph.Visible = False

                lblTitle.Text = "最低残高推移グラフ"
                ' Page 5 draws its bars on zg1, the same control page 4 uses, and subSetMonthAxis
                ' clears the curves page 4 left there.
                Call CreateGraph_GradientByZBars(zg1, pdat)

                '------------------------------------------------------------------------------------
                '   支出内訳円グラフページへ [ PAGE6 ]     
                '------------------------------------------------------------------------------------
            Case 6
                pnlMokuji.Visible = False
                dgvMain.Visible = False
                lblTitle.Visible = True
                btnLeft.Visible = True
                btnRight.Visible = True
                btnPrePage.Visible = True
                lblPrePage.Visible = True
                ' Page 6 is the last page, so the next-page controls are hidden and mintPage
                ' cannot go past 6.
                btnNextPage.Visible = False
                lblNextPage.Visible = False
                btnMokuji.Visible = True
                pnlMeisai.Visible = False
                zg1.Visible = False
                zg2.Visible = True
                btnItem.Visible = False
                btnGraph.Visible = False

                lblTitle.Text = "支出内訳円グラフ"
                Call Create_PieChart(zg2, pdat)


        End Select

        ' データベース　CloseとDispose
        con.Close()
        ' The command and connection are disposed after every page, since each call opens its own.
        cmd.Dispose()
        con.Dispose()

    End Sub

    '===============================================================
    '   ページの状態
    '===============================================================
    ' The page shown (0 to 6), the number of 支出名 rows on pages 1 and 2, and the days of the week
    ' on page 1 or the six months on page 2.
    Private mintPage As Integer
    Private mintRows As Integer
    Private mdatWeekly(6) As Date
    ' The date the pages are drawn for, the chosen slot of the trend graph's items, and whether
    ' that graph shows stacked bars.
    Private mdatDate As Date
    Private mintItem As Integer = 1
    Private mblnStack As Boolean
    ''' <summary>
    ''' mintPrintLine is the index in rctMeisai.Lines of the next line to print; BeginPrint resets
    ''' it and each PrintPage carries it forward.
    ''' </summary>
    Private mintPrintLine As Integer
    ''' <summary>
    ''' Twelve colours, indexed by slot no - 1 on the trend graph and by 支出コード - 1 on the pie chart,
    ''' so an item or code keeps its colour between draws.
    ''' </summary>
    Private Shared ReadOnly mcolGraph() As Color = {Color.Red, Color.Blue, Color.Green, Color.Orange, Color.Purple, Color.Brown,
                                                   Color.DeepPink, Color.Teal, Color.Olive, Color.Navy, Color.Gray, Color.Gold}

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each of btn1 to btn120 gets btnMeisai_Click, and Find(...)(0) needs every one of those
        ' buttons to exist on the form.
        For intButton = 1 To 120
            AddHandler Me.Controls.Find("btn" & intButton, True)(0).Click, AddressOf btnMeisai_Click
        Next
        ' mdatDate starts from gdatDate and is the date every page is drawn for.
        mdatDate = gdatDate
        subSetPeriod()
        subChangeDispZoom(Me)
        ' Under Mono a ZedGraphControl first shown after its form never paints, so both graphs
        ' are shown with the form, and the first page, which hides them, is drawn once it is up.
        zg1.Visible = True
        zg2.Visible = True
    End Sub

    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The contents page is drawn once the form is up, which also hides the two graphs that
        ' Form1_Load showed.
        mintPage = 0
        subSetUpForm(mdatDate)
    End Sub

    ''' <summary>The statement's period, dtpS to dtpE, is the first to the last day of mdatDate's month.</summary>
    Private Sub subSetPeriod()
        ' AddMonths(1) gives the first day of the next month, and one day less is the last day of
        ' this month, for example the 30th in April.
        dtpS.Value = DateSerial(mdatDate.Year, mdatDate.Month, 1)
        dtpE.Value = dtpS.Value.AddMonths(1).AddDays(-1)
    End Sub

    '===============================================================
    '   ページの移動
    '===============================================================
    Private Sub btnNextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextPage.Click
        ' Page 0 hides the previous-page button and page 6 hides the next-page button, which keeps
        ' mintPage within 0 to 6.
        mintPage += 1
        subSetUpForm(mdatDate)
    End Sub

    Private Sub btnPrePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrePage.Click
        mintPage -= 1
        subSetUpForm(mdatDate)
    End Sub

    Private Sub btnMokuji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMokuji.Click, btnMokuji1.Click, btnMokuji2.Click, btnMokuji3.Click, btnMokuji4.Click, btnMokuji5.Click, btnMokuji6.Click
        ' btnMokuji goes to the contents, btnMokuji1 to 6 to the page of their number.
        mintPage = Val(Mid(sender.Name, 10))
        subSetUpForm(mdatDate)
    End Sub

    ''' <summary>A week on page 1, a month on the other pages, which also moves the statement's period.</summary>
    Private Sub btnLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeft.Click, btnRight.Click
        ' btnRight steps forward and btnLeft steps back.
        Dim intStep As Integer = If(sender Is btnLeft, -1, 1)
        If mintPage = 1 Then
            ' Moving seven days keeps the weekday, so page 1 moves by exactly one week and the
            ' period is left unchanged.
            mdatDate = mdatDate.AddDays(7 * intStep)
        Else
            ' AddMonths keeps the day where the new month allows it and otherwise uses that
            ' month's last day; subSetPeriod then moves dtpS and dtpE to the new month.
            mdatDate = mdatDate.AddMonths(intStep)
            subSetPeriod()
        End If
        subSetUpForm(mdatDate)
    End Sub

    ''' <summary>The calendar is redrawn, as a backup loaded here may have changed its notes.</summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Form3 is rebuilt and its day selection is redone before it is shown and this form
        ' closes.
        Form3.subSetUpForm()
        Form3.subDaySelect()
        Form3.Show()
        Me.Close()
    End Sub

    '===============================================================
    '   現金週計表の明細  [ PAGE1 ]
    '===============================================================
    ''' <summary>
    ''' A click on a day's spending cell shows that day's entries of the line beside the cell.
    ''' </summary>
    Private Sub dgvMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvMain.Click
        ' The detail grid closes on any click and opens again only for a spending cell on page 1.
        dgvMeisai.Visible = False
        If mintPage <> 1 OrElse dgvMain.CurrentCell Is Nothing Then Exit Sub
        Dim cell As DataGridViewCell = dgvMain.CurrentCell
        ' Only the day columns 0 to 6 and the spending rows, those below mintRows, have entries to
        ' show.
        If cell.ColumnIndex > 6 Or cell.RowIndex >= mintRows Then Exit Sub
        ' The entries for that day and for 支出コード row + 1 are joined to their 支出明細名 and listed by
        ' no; the midnight dates in mdatWeekly are matched to 日付 by equality.
        Dim dt As DataTable = fncQuery("SELECT 支出明細名, 支出金額 FROM 支出金額 JOIN 支出明細名 " &
                                       "ON 支出明細名.支出コード = 支出金額.支出コード AND 支出明細名.支出明細コード = 支出金額.支出明細コード " &
                                       "WHERE 日付 = @day AND 支出金額.支出コード = @code ORDER BY no",
                                       "@day", mdatWeekly(cell.ColumnIndex), "@code", cell.RowIndex + 1)
        ' A day with no entries leaves the detail grid hidden.
        If dt.Rows.Count = 0 Then Exit Sub
        dgvMeisai.Rows.Clear()
        dgvMeisai.ColumnCount = 1
        dgvMeisai.Columns(0).HeaderText = "金額"
        dgvMeisai.Columns(0).DefaultCellStyle.Format = "c"
        For Each row As DataRow In dt.Rows
            ' Rows.Add returns the new row's index, and that row's header gets the detail name.
            dgvMeisai.Rows(dgvMeisai.Rows.Add(row(1))).HeaderCell.Value = row(0)
        Next
        ' The cell rectangle is relative to dgvMain, so dgvMain's position is added to place the
        ' list just to the right of the clicked cell.
        Dim rct As Rectangle = dgvMain.GetCellDisplayRectangle(cell.ColumnIndex, cell.RowIndex, False)
        dgvMeisai.Location = New Point(dgvMain.Left + rct.Right, dgvMain.Top + rct.Top)
        ' The height fits every entry: the header, one template row per entry, and 2 more.
        dgvMeisai.Height = dgvMeisai.ColumnHeadersHeight + dgvMeisai.RowTemplate.Height * dt.Rows.Count + 2
        dgvMeisai.Visible = True
        dgvMeisai.BringToFront()
        ' Focus lets dgvMeisai_KeyDown catch Escape so the list can be closed.
        dgvMeisai.Focus()
    End Sub

    Private Sub dgvMeisai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvMeisai.KeyDown
        If e.KeyCode = Keys.Escape Then dgvMeisai.Visible = False
    End Sub

    '===============================================================
    '   予算と平均モデル  [ PAGE2 ]
    '===============================================================
    ''' <summary>
    ''' Column 6 gets each 支出コード's 予算, column 7 the mean of the six month columns.
    ''' </summary>
    Private Sub subSetYosan()
        Dim dt As DataTable = fncQuery("SELECT 支出コード, 予算 FROM 予算")
        For Each row As DataRow In dt.Rows
            ' Budgets for codes above mintRows have no grid row and are skipped.
            If row(0) <= mintRows Then dgvMain.Item(6, row(0) - 1).Value = row(1)
        Next
        ' The mean runs over every grid row, summary rows included, and always divides by 6. A row
        ' with 6000 in three months and nothing in the other three gets 3000.
        For intRow = 0 To dgvMain.RowCount - 1
            Dim curSum As Decimal = 0
            For intMonth = 0 To 5
                If IsNumeric(dgvMain.Item(intMonth, intRow).Value) Then curSum += dgvMain.Item(intMonth, intRow).Value
            Next
            dgvMain.Item(7, intRow).Value = curSum / 6
        Next
    End Sub

    ''' <summary>An edit of a 予算 cell on page 2 is saved and the column shown again.</summary>
    Private Sub dgvMain_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvMain.CellEndEdit
        ' Only a 予算 cell of a spending row on page 2 is saved.
        If mintPage <> 2 Or e.ColumnIndex <> 6 Or e.RowIndex >= mintRows Then Exit Sub
        ' A non-numeric entry is not written, and subSetYosan then rewrites column 6 from the 予算
        ' table. UPDATE changes an existing 予算 row only and adds none.
        If IsNumeric(dgvMain.Item(6, e.RowIndex).Value) Then
            fncQuery("UPDATE 予算 SET 予算 = @yosan WHERE 支出コード = @code",
                     "@yosan", CDec(dgvMain.Item(6, e.RowIndex).Value), "@code", e.RowIndex + 1)
        End If
        subSetYosan()
    End Sub

    ''' <summary>The smallest 残高 of pdat's month, 0 when the month has none.</summary>
    Private Function fncMinZandaka(ByVal pdat As Date) As Decimal
        ' The month runs from its first day up to, but not including, the first day of the next
        ' month.
        Dim datFirst As Date = DateSerial(pdat.Year, pdat.Month, 1)
        Dim dt As DataTable = fncQuery("SELECT MIN(残高) FROM 残高 WHERE 日付 >= @first AND 日付 < @next",
                                       "@first", datFirst, "@next", datFirst.AddMonths(1))
        ' MIN always returns one row, which is null when no 残高 falls in the month.
        Return If(IsDBNull(dt.Rows(0)(0)), 0, dt.Rows(0)(0))
    End Function

    '===============================================================
    '   支出明細表の印刷  [ PAGE3 ]
    '===============================================================
    Private Sub btnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        ' subSetUpForm redraws page 3 for the current period, and its rebuild of the printer list
        ' resets ComboBox1 to the default printer, so the chosen printer is saved first and put
        ' back after.
        Dim strPrinter As String = ComboBox1.Text
        subSetUpForm(mdatDate)
        ComboBox1.Text = strPrinter
        ' PrintDocument1 is pointed at the chosen printer before the preview opens.
        PrintDocument1.PrinterSettings.PrinterName = strPrinter
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub btnPageSetUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPageSetUp.Click
        PageSetupDialog1.ShowDialog()
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Starting again from the first line lets a preview and a later print each output the
        ' whole statement.
        mintPrintLine = 0
    End Sub

    ''' <summary>Prints rctMeisai's lines, as many as fit within the margins of each page.</summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Lines are drawn one font height apart, starting at the top margin, until the next line
        ' would pass the bottom margin. A margin area 1000 units tall with 20-unit lines fits 50
        ' lines per page.
        Dim sngY As Single = e.MarginBounds.Top
        Dim sngHeight As Single = rctMeisai.Font.GetHeight(e.Graphics)
        Do While mintPrintLine < rctMeisai.Lines.Length AndAlso sngY + sngHeight <= e.MarginBounds.Bottom
            e.Graphics.DrawString(rctMeisai.Lines(mintPrintLine), rctMeisai.Font, Brushes.Black, e.MarginBounds.Left, sngY)
            sngY += sngHeight
            mintPrintLine += 1
        Loop
        ' Another page is requested while lines remain to be printed.
        e.HasMorePages = mintPrintLine < rctMeisai.Lines.Length
    End Sub

    '===============================================================
    '   バックアップ  [ PAGE0 ]
    '===============================================================
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim dlg As New SaveFileDialog With {.FileName = "家計簿compactDB.sdf"}
        If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' The file copied is the DataSource of gstrConn, the database file itself, and an
            ' existing target file is overwritten.
            IO.File.Copy(New SqlCeConnection(gstrConn).DataSource, dlg.FileName, True)
        End If
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        If MsgBox("現在のデータはバックアップデータで置き換えられます。よろしいですか", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If
        Dim dlg As New OpenFileDialog
        If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' The chosen backup overwrites the database file, and the current page is redrawn from
            ' it.
            IO.File.Copy(dlg.FileName, New SqlCeConnection(gstrConn).DataSource, True)
            subSetUpForm(mdatDate)
        End If
    End Sub

    '===============================================================
    '   光熱費等推移グラフ  [ PAGE4 ]
    '===============================================================
    ''' <summary>
    ''' Names the detail buttons, btn(10 × (支出コード - 1) + 支出明細コード) under their 支出名's
    ''' grb, hiding those without a detail, and lblItem1..8 with the graph's items.
    ''' </summary>
    Private Sub SetButton()
        ' Every button is hidden first, so only details now in the table are shown.
        For intButton = 1 To 120
            Me.Controls.Find("btn" & intButton, True)(0).Visible = False
        Next
        ' Each button keeps its whole row in Tag, and btnMeisai_Click copies that row into the
        ' chosen slot.
        For Each row As DataRow In fncMeisaiNames().Rows
            Dim btn As Control = fncMeisaiButton(row)
            btn.Text = row("支出明細名")
            btn.Tag = row
            btn.Visible = True
            ' The button's parent takes the 支出名 as its text, so each group shows its code's name.
            btn.Parent.Text = row("支出名")
        Next
        ' Slots with a null 支出コード are emptied. The others take the matching button's Tag row,
        ' which, unlike this row, carries 支出名 and 支出明細名 for the label.
        For Each row As DataRow In fncQuery("SELECT no, 支出コード, 支出明細コード FROM 推移グラフ項目 ORDER BY no").Rows
            subSetItem(row("no"), If(IsDBNull(row("支出コード")), Nothing, fncMeisaiButton(row).Tag))
        Next
    End Sub

    ''' <summary>The detail button of a row's 支出コード and 支出明細コード.</summary>
    Private Function fncMeisaiButton(ByVal row As DataRow) As Control
        ' 10 × (code - 1) + detail maps code 3, detail 4 to btn24, so codes 1 to 12 with detail
        ' codes 1 to 10 fill btn1 to btn120.
        Return Me.Controls.Find("btn" & (10 * (row("支出コード") - 1) + row("支出明細コード")), True)(0)
    End Function

    ''' <summary>Puts a detail, or Nothing for none, in slot intNo of the graph's items.</summary>
    Private Sub subSetItem(ByVal intNo As Integer, ByVal rowMeisai As DataRow)
        ' The label's Tag holds the row that btnItemClose_Click saves, and its text shows
        ' 支出名・支出明細名.
        With pnlItem.Controls("lblItem" & intNo)
            .Tag = rowMeisai
            .Text = If(rowMeisai Is Nothing, "", rowMeisai("支出名") & "・" & rowMeisai("支出明細名"))
        End With
    End Sub

    Private Sub btnItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItem.Click
        pnlItem.Visible = True
        pnlMeisaiName.Visible = True
        pnlItem.BringToFront()
        pnlMeisaiName.BringToFront()
        ' Clicking the current slot's label again marks it as selected when the panels open.
        lblItem_Click(pnlItem.Controls("lblItem" & mintItem), e)
    End Sub

    Private Sub lblItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblItem1.Click, lblItem2.Click, lblItem3.Click, lblItem4.Click, lblItem5.Click, lblItem6.Click, lblItem7.Click, lblItem8.Click
        ' The old slot loses its highlight before mintItem moves, and Mid from the eighth
        ' character of lblItemN returns N.
        pnlItem.Controls("lblItem" & mintItem).BackColor = Color.Transparent
        mintItem = Val(Mid(sender.Name, 8))
        sender.BackColor = Color.LightSkyBlue
    End Sub

    Private Sub btnMeisai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' sender is one of btn1 to btn120, wired up in Form1_Load.
        subSetItem(mintItem, sender.Tag)
    End Sub

    Private Sub btnItemDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItemDelete.Click
        subSetItem(mintItem, Nothing)
    End Sub

    ''' <summary>OK saves the eight slots to 推移グラフ項目 and draws the graph with them.</summary>
    Private Sub btnItemClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItemClose.Click
        ' All eight slots are written, empty ones as null codes; the page redraw then reloads the
        ' buttons, the slots and the graph.
        For intNo = 1 To 8
            Dim rowMeisai As DataRow = pnlItem.Controls("lblItem" & intNo).Tag
            fncQuery("UPDATE 推移グラフ項目 SET 支出コード = @code, 支出明細コード = @meisai WHERE no = @no",
                     "@code", If(rowMeisai Is Nothing, DBNull.Value, rowMeisai("支出コード")),
                     "@meisai", If(rowMeisai Is Nothing, DBNull.Value, rowMeisai("支出明細コード")), "@no", intNo)
        Next
        pnlItem.Visible = False
        pnlMeisaiName.Visible = False
        subSetUpForm(mdatDate)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        pnlItem.Visible = False
        pnlMeisaiName.Visible = False
        ' SetButton reloads the slots from 推移グラフ項目, which drops any choices not saved with OK.
        SetButton()
    End Sub

    Private Sub btnGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGraph.Click
        ' The button's text names the mode the next click switches to, and only the graph is
        ' redrawn.
        mblnStack = Not mblnStack
        btnGraph.Text = If(mblnStack, "折れ線グラフ", "積層グラフ")
        Create_LineGraph(zg1, mdatDate)
    End Sub

    ''' <summary>The graph's x axis: the 12 months up to pdat's month, oldest first.</summary>
    Private Shared Sub subSetMonthAxis(ByVal myPane As GraphPane, ByVal pdat As Date)
        ' Label 0 is the month 11 months before pdat and label 11 is pdat's own month, so with
        ' pdat in March they run from 4月 to 3月.
        Dim strMonths(11) As String
        For intMonth = 0 To 11
            strMonths(intMonth) = pdat.AddMonths(intMonth - 11).Month & "月"
        Next
        ' Clearing the curves makes each draw replace what the control showed instead of adding to
        ' it.
        myPane.CurveList.Clear()
        myPane.XAxis.Title.Text = "月"
        myPane.YAxis.Title.Text = "金額(円)"
        myPane.XAxis.Type = AxisType.Text
        myPane.XAxis.Scale.TextLabels = strMonths
    End Sub

    ''' <summary>
    ''' One line, or one stacked bar, per item of 推移グラフ項目: that detail's 支出金額 and 引落金額
    ''' in each of the 12 months up to pdat's month.
    ''' </summary>
    Private Sub Create_LineGraph(ByVal zgc As ZedGraphControl, ByVal pdat As Date)
        Dim myPane As GraphPane = zgc.GraphPane
        ' Months are numbered year × 12 + month, and intFirst is the oldest of the 12. With pdat
        ' in March of year Y it is Y × 12 - 8, which is April of Y - 1.
        Dim intFirst As Integer = pdat.Year * 12 + pdat.Month - 11
        subSetMonthAxis(myPane, pdat)
        myPane.Title.Text = "光熱費等推移グラフ"
        myPane.BarSettings.Type = BarType.Stack
        ' The inner join leaves out slots with no 支出コード, since a null never matches.
        For Each row As DataRow In fncQuery("SELECT 推移グラフ項目.no, 推移グラフ項目.支出コード, 推移グラフ項目.支出明細コード, 支出明細名 " &
                                            "FROM 推移グラフ項目 JOIN 支出明細名 ON 支出明細名.支出コード = 推移グラフ項目.支出コード " &
                                            "AND 支出明細名.支出明細コード = 推移グラフ項目.支出明細コード ORDER BY 推移グラフ項目.no").Rows
            Dim dblValues(11) As Double
            ' Both parts of the query return a month number and a sum. UNION ALL keeps a month
            ' found in both tables twice, and the loop adds the two. DateSerial rolls month
            ' numbers below 1 or above 12 into the year before or after.
            For Each rowSum As DataRow In fncQuery(
                    "SELECT DATEPART(year, 日付) * 12 + DATEPART(month, 日付), SUM(支出金額) FROM 支出金額 " &
                    "WHERE 支出コード = @code AND 支出明細コード = @meisai AND 日付 >= @first AND 日付 < @next " &
                    "GROUP BY DATEPART(year, 日付) * 12 + DATEPART(month, 日付) " &
                    "UNION ALL SELECT 年 * 12 + 月, SUM(引落金額) FROM 引落金額 " &
                    "WHERE 支出コード = @code AND 支出明細コード = @meisai AND 年 * 12 + 月 BETWEEN @firstmonth AND @lastmonth GROUP BY 年 * 12 + 月",
                    "@code", row(1), "@meisai", row(2), "@first", DateSerial(pdat.Year, pdat.Month - 11, 1),
                    "@next", DateSerial(pdat.Year, pdat.Month + 1, 1), "@firstmonth", intFirst, "@lastmonth", intFirst + 11).Rows
                ' A month number minus intFirst gives its index, 0 to 11.
                dblValues(rowSum(0) - intFirst) += rowSum(1)
            Next
            ' The colour comes from the slot's no, so an item keeps its colour in both modes; with
            ' BarSettings set to Stack, the bars pile up within each month.
            If mblnStack Then
                myPane.AddBar(row(3), Nothing, dblValues, mcolGraph(row(0) - 1))
            Else
                myPane.AddCurve(row(3), Nothing, dblValues, mcolGraph(row(0) - 1), SymbolType.Circle)
            End If
        Next
        zgc.AxisChange()
        zgc.Invalidate()
    End Sub

    '===============================================================
    '   最低残高推移グラフ  [ PAGE5 ]
    '===============================================================
    ''' <summary>
    ''' A bar for each of the 12 months up to pdat's month with its smallest 残高, coloured from
    ''' red for the lowest to green for the highest.
    ''' </summary>
    Private Sub CreateGraph_GradientByZBars(ByVal zgc As ZedGraphControl, ByVal pdat As Date)
        Dim myPane As GraphPane = zgc.GraphPane
        Dim list As New PointPairList
        subSetMonthAxis(myPane, pdat)
        myPane.Title.Text = "最低残高推移グラフ"
        For intMonth = 0 To 11
            Dim curZandaka As Decimal = fncMinZandaka(pdat.AddMonths(intMonth - 11))
            ' x runs from 1 to 12, in step with the text labels, and Z repeats the 最低残高 for the
            ' fill.
            list.Add(intMonth + 1, curZandaka, curZandaka)
        Next
        ' GradientByZ colours each bar along red, yellow and green by where its Z sits between the
        ' lowest and highest of the 12 months, so the lowest month is red and the highest is
        ' green.
        Dim bar As BarItem = myPane.AddBar("最低残高", list, Color.Blue)
        bar.Bar.Fill = New Fill(New Color() {Color.Red, Color.Yellow, Color.Green})
        bar.Bar.Fill.Type = FillType.GradientByZ
        bar.Bar.Fill.RangeMin = list.Min(Function(point) point.Z)
        bar.Bar.Fill.RangeMax = list.Max(Function(point) point.Z)
        zgc.AxisChange()
        zgc.Invalidate()
    End Sub

    '===============================================================
    '   支出内訳円グラフ  [ PAGE6 ]
    '===============================================================
    ''' <summary>A slice for each 支出名 of codes 1 to 11 with an amount, its 支出金額 and 引落金額, in pdat's month.</summary>
    Private Sub Create_PieChart(ByVal zgc As ZedGraphControl, ByVal pdat As Date)
        Dim myPane As GraphPane = zgc.GraphPane
        ' The pie's slices are cleared on each draw, just as subSetMonthAxis clears the curves for
        ' the other graphs.
        myPane.CurveList.Clear()
        myPane.Title.Text = "支出内訳円グラフ　" & Format(pdat, "yyyy年M月")
        ' Each slice is that code's 支出金額 by 日付 plus its 引落金額 by 年 and 月; COALESCE turns a code
        ' with no payments into 0.
        For Each row As DataRow In fncQuery(
                "SELECT 支出名.支出コード, 支出名, " &
                "(SELECT COALESCE(SUM(支出金額), 0) FROM 支出金額 WHERE 支出コード = 支出名.支出コード AND DATEPART(year, 日付) = @year AND DATEPART(month, 日付) = @month) + " &
                "(SELECT COALESCE(SUM(引落金額), 0) FROM 引落金額 WHERE 支出コード = 支出名.支出コード AND 年 = @year AND 月 = @month) " &
                "FROM 支出名 WHERE 支出名.支出コード <= 11 ORDER BY 支出名.支出コード",
                "@year", pdat.Year, "@month", pdat.Month).Rows
            ' Codes with a total of 0 get no slice, and the colour is 支出コード - 1, so a code keeps
            ' its colour from month to month.
            If row(2) <> 0 Then myPane.AddPieSlice(row(2), mcolGraph(row(0) - 1), 0, row(1))
        Next
        zgc.AxisChange()
        zgc.Invalidate()
    End Sub
End Class
