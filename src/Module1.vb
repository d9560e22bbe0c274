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
