''' <summary>
''' Values every form shares: the connection string, the display zoom and top offset that
''' Form3_Load works out for the screen, and the day chosen on the calendar.
''' </summary>
Module Module1
    Public gstrConn As String = My.Settings.家計簿compactDBConnectionString
    Public gZoomX As Single = 1
    Public gZoomY As Single = 1
    Public gTop As Single = 0
    Public gdatDate As Date = Today

    ''' <summary>
    ''' Runs one SQL statement with its parameters, given as name and value pairs, and returns the
    ''' rows it reads.
    ''' </summary>
    Public Function fncQuery(ByVal strSql As String, ByVal ParamArray params() As Object) As DataTable
        Dim cn As New System.Data.SqlServerCe.SqlCeConnection(gstrConn)
        Dim cmd As System.Data.SqlServerCe.SqlCeCommand = cn.CreateCommand
        Dim dt As New DataTable
        cmd.CommandText = strSql
        For intParam = 0 To params.Length - 1 Step 2
            cmd.Parameters.AddWithValue(params(intParam), params(intParam + 1))
        Next
        Call New System.Data.SqlServerCe.SqlCeDataAdapter(cmd).Fill(dt)
        cmd.Dispose()
        cn.Dispose()
        Return dt
    End Function

    ''' <summary>
    ''' Each 支出明細名 with its codes and its 支出名: the input windows show and pick spending by
    ''' these names.
    ''' </summary>
    Public Function fncMeisaiNames() As DataTable
        Return fncQuery("SELECT 支出明細名.支出コード, 支出明細コード, 支出名, 支出明細名 FROM 支出明細名 " &
                        "JOIN 支出名 ON 支出名.支出コード = 支出明細名.支出コード ORDER BY 支出明細名.支出コード, 支出明細コード")
    End Function

    ''' <summary>The row of fncMeisaiNames for a 支出名 and 支出明細名, Nothing where they don't pair.</summary>
    Public Function fncMeisaiRow(ByVal dtNames As DataTable, ByVal strName As String, ByVal strMeisai As String) As DataRow
        Return dtNames.Rows.Cast(Of DataRow).FirstOrDefault(Function(row) row("支出名") = strName And row("支出明細名") = strMeisai)
    End Function

    ''' <summary>The row of fncMeisaiNames for a 支出コード and 支出明細コード.</summary>
    Public Function fncMeisaiRow(ByVal dtNames As DataTable, ByVal intCode As Integer, ByVal intMeisai As Integer) As DataRow
        Return dtNames.Rows.Cast(Of DataRow).First(Function(row) row("支出コード") = intCode And row("支出明細コード") = intMeisai)
    End Function

    ''' <summary>
    ''' Column 0 of an input grid picks the 支出名, and column 1 of a row lists the 支出明細名 of the
    ''' 支出名 chosen in it.
    ''' </summary>
    Public Sub subSetMeisaiList(ByVal dgv As DataGridView, ByVal dtNames As DataTable, ByVal intRow As Integer)
        Dim cell As DataGridViewComboBoxCell = dgv.Item(1, intRow)
        cell.Items.Clear()
        For Each row As DataRow In dtNames.Rows
            If row("支出名") = dgv.Item(0, intRow).Value Then cell.Items.Add(row("支出明細名"))
        Next
    End Sub

    ''' <summary>Column 0 of an input grid lists each 支出名 once.</summary>
    Public Sub subSetNameList(ByVal col As DataGridViewComboBoxColumn, ByVal dtNames As DataTable)
        For Each row As DataRow In dtNames.Rows
            If Not col.Items.Contains(row("支出名")) Then col.Items.Add(row("支出名"))
        Next
    End Sub

    ''' <summary>
    ''' Shows a saved row in an input grid: its 支出名 and 支出明細名, then the given values. The
    ''' grid row keeps the saved row in its Tag.
    ''' </summary>
    Public Sub subAddGridRow(ByVal dgv As DataGridView, ByVal dtNames As DataTable, ByVal row As DataRow, ByVal ParamArray values() As Object)
        Dim intRow As Integer = dgv.Rows.Add()
        Dim rowName As DataRow = fncMeisaiRow(dtNames, CInt(row("支出コード")), CInt(row("支出明細コード")))
        dgv.Item(0, intRow).Value = rowName("支出名")
        subSetMeisaiList(dgv, dtNames, intRow)
        dgv.Item(1, intRow).Value = rowName("支出明細名")
        For intCol = 0 To values.Length - 1
            dgv.Item(intCol + 2, intRow).Value = values(intCol)
        Next
        dgv.Rows(intRow).Tag = row
    End Sub

    ''' <summary>
    ''' The first fault in an input window, "" where there is none: each grid row needs a 支出名 and
    ''' a 支出明細名 that pair, and a number in column intAmount; each amount box is empty or a number.
    ''' </summary>
    Public Function fncGridFault(ByVal dgv As DataGridView, ByVal dtNames As DataTable, ByVal intAmount As Integer,
                                 ByVal ParamArray txtAmounts() As TextBox) As String
        If txtAmounts.Any(Function(txt) txt.Text <> "" And Not IsNumeric(txt.Text)) Then Return "金額は数字で入力してください"
        For Each gridRow As DataGridViewRow In dgv.Rows
            If gridRow.IsNewRow Then Continue For
            If fncMeisaiRow(dtNames, gridRow.Cells(0).Value, gridRow.Cells(1).Value) Is Nothing Then Return "支出名と支出明細名を選んでください"
            If Not IsNumeric(gridRow.Cells(intAmount).Value) Then Return "金額は数字で入力してください"
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Takes an input grid into the saved rows it was filled from: a saved row no longer in the
    ''' grid is deleted, a new grid row gets a row from fncNewRow with the next no after theirs, and
    ''' each gets the codes of its names before subSetValues copies the rest.
    ''' </summary>
    Public Sub subSaveGrid(ByVal dgv As DataGridView, ByVal dtNames As DataTable, ByVal rows() As DataRow,
                           ByVal fncNewRow As Func(Of Integer, DataRow), ByVal subSetValues As Action(Of DataRow, DataGridViewRow))
        Dim intNo As Integer = 0
        For Each row As DataRow In rows
            intNo = Math.Max(intNo, row("no"))
            If Not dgv.Rows.Cast(Of DataGridViewRow).Any(Function(gridRow) gridRow.Tag Is row) Then row.Delete()
        Next
        For Each gridRow As DataGridViewRow In dgv.Rows
            If gridRow.IsNewRow Then Continue For
            Dim row As DataRow = gridRow.Tag
            If row Is Nothing Then
                intNo += 1
                row = fncNewRow(intNo)
            End If
            Dim rowName As DataRow = fncMeisaiRow(dtNames, gridRow.Cells(0).Value, gridRow.Cells(1).Value)
            row("支出コード") = rowName("支出コード")
            row("支出明細コード") = rowName("支出明細コード")
            subSetValues(row, gridRow)
        Next
    End Sub

    ''' <summary>An amount box's value for the database: DBNull when it is empty.</summary>
    Public Function fncValue(ByVal strText As String) As Object
        Return If(strText = "", DBNull.Value, CObj(CDec(strText)))
    End Function

    ''' <summary>
    ''' The length of a string in bytes of Shift_JIS, where a full-width character takes two: the
    ''' width it fills in a fixed-pitch Japanese font.
    ''' </summary>
    Public Function LenB(ByVal str As String) As Integer
        Return System.Text.Encoding.GetEncoding(932).GetByteCount(str)
    End Function

    ''' <summary>
    ''' Fits a form laid out for 1280x800 to the screen: each control's place, size and font are
    ''' scaled by gZoomX and gZoomY, and the form's own controls move down by gTop.
    ''' </summary>
    Public Sub subChangeDispZoom(ByVal frm As Form)
        frm.Bounds = Screen.PrimaryScreen.Bounds
        For Each ctl As Control In frm.Controls
            subZoomControl(ctl)
            ctl.Top += gTop
        Next
    End Sub

    ' Children first, so that a child whose font follows its parent's is scaled only once.
    Private Sub subZoomControl(ByVal ctl As Control)
        For Each child As Control In ctl.Controls
            subZoomControl(child)
        Next
        ctl.SetBounds(ctl.Left * gZoomX, ctl.Top * gZoomY, ctl.Width * gZoomX, ctl.Height * gZoomY)
        ctl.Font = New Font(ctl.Font.FontFamily, ctl.Font.Size * gZoomY, ctl.Font.Style, ctl.Font.Unit, ctl.Font.GdiCharSet)
    End Sub
End Module
