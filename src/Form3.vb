' Runs a month calendar of daily notes stored in the スケジュール table, reached through gstrConn with
' SQL Server Compact, together with a startup check and a reset of the whole data set. Every
' handler works through the shared gdatDate: navigation and clicks change it, then subSetUpForm
' redraws the 37 day cells for its month and subDaySelect copies the chosen day's note and colour
' into lblToday and txtToday. Editing swaps lblToday for txtToday and the colour panel, and
' Shift+Enter writes the note before running the same redraw pair. Each database handler opens its
' own connection, runs every statement through a data adapter's Fill, and closes the connection
' again. The remaining buttons show another form and hide this one.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read-only view of the chosen day's note; it swaps visibility with txtToday while the note is
    ''' being edited.
    ''' </summary>
    Friend WithEvents lblToday As System.Windows.Forms.Label
    ''' <summary>
    ''' Editor for the chosen day's note, and its BackColor is the colour that gets saved.
    ''' subDaySelect loads it from the day cell, and txtToday_KeyDown writes it back.
    ''' </summary>
    Friend WithEvents txtToday As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Fields are marshalled in declaration order, so this order follows the Win32 DEVMODE layout;
    ''' inserting or reordering a field would shift every field after it.
    ''' </summary>
    Private Structure DEVMODE
        Private Const CCDEVICENAME As Integer = 32
        Private Const CCFORMNAME As Integer = 32

        ''' <summary>
        ''' ByValTStr with SizeConst 32 marshals the name inline as a fixed 32-character buffer
        ''' rather than as a pointer; longer text is cut to fit.
        ''' </summary>
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=CCDEVICENAME)> _
        Public dmDeviceName As String
        Public dmSpecVersion As Short
        Public dmDriverVersion As Short
        Public dmSize As Short
        Public dmDriverExtra As Short
        Public dmFields As Integer
        ''' <summary>
        ''' Nested structure whose fields are laid out inline at this point in DEVMODE, between
        ''' dmFields and dmScale.
        ''' </summary>
        Public u1 As DEVMODE_union1

        Public dmScale As Short
        Public dmCopies As Short
        Public dmDefaultSource As Short
        Public dmPrintQuality As Short
        Public dmColor As Short
        Public dmDuplex As Short
        Public dmYResolution As Short
        Public dmTTOption As Short
        Public dmCollate As Short
        <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=CCFORMNAME)> _
        Public dmFormName As String
        Public dmUnusedPadding As Short
        Public dmBitsPerPel As Short
        Public dmPelsWidth As Integer
        Public dmPelsHeight As Integer

        ''' <summary>
        ''' Two integers laid out inline between dmPelsHeight and dmDisplayFrequency.
        ''' </summary>
        Public u2 As DEVMODE_union2

        Public dmDisplayFrequency As Integer
        Public dmICMMethod As Integer
        Public dmICMIntent As Integer
        Public dmMediaType As Integer
        Public dmDitherType As Integer
        Public dmReserved1 As Integer
        Public dmReserved2 As Integer
        Public dmPanningWidth As Integer
        Public dmPanningHeight As Integer
    End Structure

    Private Structure DEVMODE_union1
        Public dmOrientation As Short
        Public dmPaperSize As Short
        Public dmPaperLength As Short
        Public dmPaperWidth As Short
        Public dmPosition As POINTL
    End Structure
    Private Structure POINTL
        Public x As Integer
        Public y As Integer
    End Structure
    Private Structure DEVMODE_union2
        Public dmDisplayFlags As Integer
        Public dmNup As Integer
    End Structure

    ''' <summary>
    ''' Shift+Enter saves the edited note and colour for gdatDate and Escape leaves edit mode
    ''' without writing; other keys pass through to the text box.
    ''' </summary>
    Private Sub txtToday_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtToday.KeyDown
        Dim cn As New System.Data.SqlServerCe.SqlCeConnection
        Dim msg As String
        Dim cmd As System.Data.SqlServerCe.SqlCeCommand
        Dim daDate As New System.Data.DataTable
        Dim daSave As New System.Data.DataTable
        Dim da As System.Data.SqlServerCe.SqlCeDataAdapter
        Select Case e.KeyCode
            Case Keys.Enter
                ' A plain Enter stops here without saving, so only Shift+Enter reaches the write
                ' below.
                If e.Shift = False Then
                    Exit Sub
                End If
                cn.ConnectionString = gstrConn
                cmd = cn.CreateCommand
                ' The adapter wraps cmd, so each later change to cmd.CommandText decides what the
                ' next Fill runs.
                da = New System.Data.SqlServerCe.SqlCeDataAdapter(cmd)
                cn.Open()
                Try
                    ' Strings.Left converts gdatDate to text in the current culture and keeps 10
                    ' characters; with a yyyy/MM/dd short date that is exactly the date part, so
                    ' the time is cut off.
                    msg = "SELECT * FROM スケジュール WHERE 日付='" & Strings.Left(gdatDate, 10) & "'"
                    cmd.CommandText = msg
                    da.Fill(daDate)
                    ' An existing row for the day is updated in place and a missing one is
                    ' inserted, so the table keeps at most one row per day string from this path.
                    If daDate.Rows.Count > 0 Then
                        ' The colour goes in as the signed ARGB integer from ToArgb, and
                        ' subSetUpForm turns it back with Color.FromArgb.
                        msg = "UPDATE スケジュール SET テキスト = @text" & _
                                ", 背景色 = " & txtToday.BackColor.ToArgb & _
                                " WHERE 日付 ='" & Strings.Left(gdatDate, 10) & "'"
                    Else
                        msg = "INSERT スケジュール (テキスト, 背景色, 日付) " & _
                              " VALUES(@text," & txtToday.BackColor.ToArgb & ",'" & _
                                   Strings.Left(gdatDate, 10) & "')"
                    End If
                    cmd.CommandText = msg
                    ' The note text travels as the @text parameter, which is added only after the
                    ' SELECT has run; both UPDATE and INSERT reference @text, so either one needs
                    ' it.
                    cmd.Parameters.AddWithValue("@text", txtToday.Text)
                    ' Fill executes the UPDATE or INSERT, and daSave just receives no rows.
                    da.Fill(daSave)
                    ' Edit mode ends only after a successful write; if Fill throws, the editor
                    ' stays open and Finally still closes the connection.
                    txtToday.Visible = False
                    lblToday.Visible = True
                    lblToday.Text = txtToday.Text
                    pnlColor.Visible = False
                Finally
                    cn.Close()
                    cmd.Dispose()
                    cn.Dispose()
                End Try
                ' Redraws the month from the database and reloads the chosen day, so the saved
                ' note appears in its cell.
                subSetUpForm()
                subDaySelect()
            ' Nothing is written here; the edited text stays in txtToday until the next
            ' subDaySelect reloads it from the cell.
            Case Keys.Escape
                txtToday.Visible = False
                lblToday.Visible = True
                pnlColor.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Deletes gdatDate's note after a Yes/No prompt, or reports that there is nothing to delete,
    ''' using the same 10-character day key as txtToday_KeyDown.
    ''' </summary>
    Private Sub MenuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuDelete.Click
        Dim cn As New System.Data.SqlServerCe.SqlCeConnection
        Dim msg As String
        Dim cmd As System.Data.SqlServerCe.SqlCeCommand
        Dim daGet As New System.Data.DataTable
        Dim da As System.Data.SqlServerCe.SqlCeDataAdapter
        Dim daSave As New System.Data.DataTable
        cn.ConnectionString = gstrConn
        cmd = cn.CreateCommand
        da = New System.Data.SqlServerCe.SqlCeDataAdapter(cmd)
        cn.Open()

        msg = "SELECT * FROM スケジュール WHERE 日付='" & Strings.Left(gdatDate, 10) & "'"
        cmd.CommandText = msg
        da.Fill(daGet)
        ' The prompt appears only when a row exists for the day, and only Yes runs the DELETE.
        If daGet.Rows.Count > 0 Then
            If MsgBox("削除しますか?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                msg = "DELETE FROM スケジュール  " & _
                 " WHERE 日付 ='" & Strings.Left(gdatDate, 10) & "'"
                cmd.CommandText = msg
                da.Fill(daSave)
                ' Resets the editor to empty text on white, which matches what subSetUpForm gives
                ' a day with no row.
                txtToday.BackColor = Color.White
                txtToday.Text = ""
            End If
        Else
            MsgBox("削除するスケジュールがありません", MsgBoxStyle.Information)
        End If
        cn.Close()
        cmd.Dispose()
        cn.Dispose()
        ' Runs on every path, including No and nothing-to-delete, so the calendar is always
        ' redrawn.
        subSetUpForm()
        subDaySelect()

    End Sub
    ''' <summary>
    ''' One handler serves all eight colour buttons and copies the clicked button's colour into the
    ''' editor; the colour is stored only on the next Shift+Enter.
    ''' </summary>
    Private Sub btnColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnColor8.Click, btnColor7.Click, btnColor6.Click, btnColor5.Click, btnColor4.Click, btnColor3.Click, btnColor2.Click, btnColor1.Click
        Dim btn As Button
        btn = sender
        txtToday.BackColor = btn.BackColor
    End Sub

    Private Sub txtToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToday.Click

    End Sub

    ''' <summary>
    ''' Startup: refuses a second running instance, runs the login check, draws the calendar, then
    ''' scales the form to the screen.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any error below jumps to lblError, which shows the message and ends Load.
        On Error GoTo lblError
        ' More than one process with this program's name means another copy is running, so this
        ' form closes.
        If Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName).Length > 1 Then
            MsgBox("すでに起動中です。", MsgBoxStyle.Information, "マニュアルなしで誰でも使える簡単家計簿")
            Me.Close()
        End If
        subLogin()
        ' Under Mono a Close in Load disposes the form at once, so a closed form stops here.
        If Me.IsDisposed Then Exit Sub
        subSetUpForm()
        subDaySelect()
        Dim rate As Single
        ' Width-to-height ratio of the primary screen, compared with the 1280x800 design size,
        ' which has a ratio of 1.6.
        rate = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width / _
                        System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height
        ' A screen narrower than 1.6 is fitted by width and centred vertically; a wider one is
        ' fitted by height. For 1024x768 the ratio is 1.33, so both zooms are 0.8 and gTop = (768
        ' - 640) / 2 = 64; for 1920x1080 both zooms are 1.35 and gTop is 0.
        If rate < 1.6 Then
            gZoomX = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width / 1280)
            gZoomY = gZoomX
            gTop = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - (800 * gZoomY)) / 2
        Else
            gZoomY = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height / 800
            gZoomX = gZoomY
            gTop = 0
        End If
        ' gZoomX, gZoomY and gTop must be set before this call, which receives this form.
        subChangeDispZoom(Me)
        Exit Sub
lblError:
        MsgBox(Err.Description)
    End Sub

    ''' <summary>
    ''' Reads the one ログイン row, creating it with an expiry one month ahead if it is missing, and
    ''' shows Form17 with that expiry unless the expiry is already NULL.
    ''' </summary>
    Private Sub subLogin()
        Dim ExpiryDate As Date
        Dim cn As New System.Data.SqlServerCe.SqlCeConnection
        Dim msg As String
        Dim cmd As System.Data.SqlServerCe.SqlCeCommand
        Dim daLogin As New System.Data.DataTable
        Dim daGet As New System.Data.DataTable
        Dim daSave As New System.Data.DataTable
        Dim da As System.Data.SqlServerCe.SqlCeDataAdapter
        Dim fmLogin As Form17
        cn.ConnectionString = gstrConn
        cmd = cn.CreateCommand
        da = New System.Data.SqlServerCe.SqlCeDataAdapter(cmd)
        cn.Open()

        msg = "SELECT 開始日付, 期限日付 FROM ログイン "
        cmd.CommandText = msg
        da.Fill(daLogin)
        If daLogin.Rows.Count > 0 Then
            ' A NULL expiry skips the dialog completely, so once it has been cleared the check
            ' never runs again.
            If IsDBNull(daLogin.Rows(0).Item(1)) Then
                cn.Close()
                cmd.Dispose()
                cn.Dispose()
                Exit Sub
            Else
                ExpiryDate = daLogin.Rows(0).Item(1)
            End If
        Else
            ' First run: the start is now and the expiry is one month later, written as
            ' culture-formatted date text into row ID 1.
            ExpiryDate = Date.Now.AddMonths(1)
            msg = "INSERT ログイン (開始日付, 期限日付,ID) " & _
                             " VALUES('" & Date.Now & "','" & ExpiryDate & "', 1)"
            cmd.CommandText = msg
            da.Fill(daSave)
        End If
        fmLogin = New Form17(ExpiryDate)
        ' Only an OK result acts; any other result writes nothing, so the dialog returns on the
        ' next start.
        If fmLogin.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' "ApplicationClose" closes this form from inside Load, and the IsDisposed test there
            ' stops the rest of startup.
            If fmLogin.GetValue = "ApplicationClose" Then
                fmLogin.Dispose()
                cn.Close()
                cmd.Dispose()
                cn.Dispose()
                Me.Close()
                Exit Sub
            Else
                ' Any other OK value clears the expiry of row ID 1, which makes later starts take
                ' the NULL branch above.
                msg = "UPDATE ログイン SET 期限日付 = NULL " & "WHERE ID = 1"
                cmd.CommandText = msg
                da.Fill(daSave)
            End If
        End If
        fmLogin.Dispose()
        cn.Close()
        cmd.Dispose()
        cn.Dispose()
    End Sub


    ''' <summary>
    ''' Navigation buttons like this one show the target form and hide this one rather than closing
    ''' it.
    ''' </summary>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Form4.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' After a Yes/No prompt, resets every data table to a starting state and then redraws the
    ''' calendar.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Dim cn As New System.Data.SqlServerCe.SqlCeConnection
        Dim intNo As Integer
        Dim msg As String
        Dim cmd As System.Data.SqlServerCe.SqlCeCommand
        Dim daSave As New System.Data.DataTable
        Dim da As System.Data.SqlServerCe.SqlCeDataAdapter
        ' Any answer other than No continues with the reset.
        If MsgBox("現在のデータはすべて消去されます。よろしいですか", _
                MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If
        cn.ConnectionString = gstrConn
        cmd = cn.CreateCommand
        da = New System.Data.SqlServerCe.SqlCeDataAdapter(cmd)
        cn.Open()
        ' Deletes every row of the five data tables, one statement at a time.
        msg = "DELETE FROM スケジュール"
        cmd.CommandText = msg
        da.Fill(daSave)
        msg = "DELETE FROM 引落金額"
        cmd.CommandText = msg
        ' Reset clears daSave before each reuse, so no schema or rows carry over from the previous
        ' Fill.
        daSave.Reset()
        da.Fill(daSave)
        msg = "DELETE FROM 残高"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "DELETE FROM 支出金額"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "DELETE FROM 通帳残高"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        ' 支出コード 1 to 12 get a budget of 0.
        For intNo = 1 To 12
            msg = "UPDATE 予算 SET 予算 = 0 WHERE 支出コード=" & intNo
            cmd.CommandText = msg
            daSave.Reset()
            da.Fill(daSave)
        Next
        ' Restores the default names of banks 1 to 3.
        msg = "UPDATE 銀行 SET 銀行名 ='銀行1' WHERE 銀行コード = 1"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "UPDATE 銀行 SET 銀行名 ='銀行2' WHERE 銀行コード = 2"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "UPDATE 銀行 SET 銀行名 ='銀行3' WHERE 銀行コード = 3"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        ' Resets graph rows 1 to 8: rows 1 to 3 get 支出コード 3 with detail code equal to their row
        ' number, and rows 4 to 8 are cleared to NULL.
        For intNo = 1 To 8
            If intNo < 4 Then
                msg = "UPDATE 推移グラフ項目 SET 支出コード = 3 " & _
                      " , 支出明細コード =" & intNo & " WHERE no =" & intNo
            Else
                msg = "UPDATE 推移グラフ項目 SET 支出コード = NUll " & _
                      " , 支出明細コード = NULL WHERE no =" & intNo
            End If
            cmd.CommandText = msg
            daSave.Reset()
            da.Fill(daSave)
        Next
        ' Reseeds スケジュール with a fixed list of named days, all sharing one background colour value
        ' and using the same date-text form as the editor.
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/1/1',-6426,'元日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/1/2',-6426,'振替休日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/1/9',-6426,'成人の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/2/11',-6426,'建国記念日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/3/20',-6426,'春分の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/4/29',-6426,'昭和の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/4/30',-6426,'振替休日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/5/3',-6426,'憲法記念日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/5/4',-6426,'みどりの日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/5/5',-6426,'こどもの日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/7/16',-6426,'海の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/9/17',-6426,'敬老の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/9/22',-6426,'秋分の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/10/8',-6426,'体育の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/11/3',-6426,'文化の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/11/23',-6426,'勤労感謝の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/12/23',-6426,'天皇誕生日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2012/12/24',-6426,'振替休日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/1/1',-6426,'元日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/1/14',-6426,'成人の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/2/11',-6426,'建国記念日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/3/20',-6426,'春分の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/4/29',-6426,'昭和の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/5/3',-6426,'憲法記念日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/5/4',-6426,'みどりの日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/5/5',-6426,'こどもの日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/5/6',-6426,'振替休日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/7/15',-6426,'海の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/9/16',-6426,'敬老の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/9/23',-6426,'秋分の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/10/14',-6426,'体育の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/11/3',-6426,'文化の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/11/4',-6426,'振替休日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/11/23',-6426,'勤労感謝の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2013/12/23',-6426,'天皇誕生日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/1/1',-6426,'元日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/1/13',-6426,'成人の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/2/11',-6426,'建国記念日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/3/21',-6426,'春分の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/4/29',-6426,'昭和の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/5/3',-6426,'憲法記念日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/5/4',-6426,'みどりの日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/5/5',-6426,'こどもの日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/5/6',-6426,'振替休日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/7/21',-6426,'海の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/9/15',-6426,'敬老の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/9/23',-6426,'秋分の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/10/13',-6426,'体育の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/11/3',-6426,'文化の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/11/23',-6426,'勤労感謝の日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/11/24',-6426,'振替休日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)
        msg = "INSERT スケジュール (日付, 背景色, テキスト) " & _
              " VALUES('2014/12/23',-6426,'天皇誕生日')"
        cmd.CommandText = msg
        daSave.Reset()
        da.Fill(daSave)


        cn.Close()
        cmd.Dispose()
        cn.Dispose()
        ' Redraws with the emptied and reseeded data so the calendar matches the reset.
        subSetUpForm()
        subDaySelect()
    End Sub

    ''' <summary>
    ''' Constructor: InitializeComponent must run first, because the name lookups below need the
    ''' designer controls to exist.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Each day cell, and the note label inside it, chooses its day.
        For intCell = 1 To 37
            ' 37 cells cover the largest case: a 31-day month that starts on a Saturday has an
            ' offset of 6, so its last day falls in cell 6 + 31 = 37.
            AddHandler Me.Controls("GroupBox" & intCell).MouseDown, AddressOf Day_MouseDown
            AddHandler fncCellLabel(intCell).MouseDown, AddressOf Day_MouseDown
        Next
    End Sub

    ''' <summary>
    ''' Draws gdatDate's month: GroupBox1..37 run from the Sunday of the first week, each with its
    ''' day number and, in lbl1..37, that day's note on its colour; cells outside the month are
    ''' hidden. cboDisplay lists the year before and after the month.
    ''' </summary>
    Friend Sub subSetUpForm()
        Dim datFirst As Date = DateSerial(gdatDate.Year, gdatDate.Month, 1)
        ' Weekday counts Sunday as 1, so the offset is how many cells come before day 1; a month
        ' starting on Wednesday gives 4 - 1 = 3, so day 1 sits in cell 4.
        Dim intOffset As Integer = Weekday(datFirst) - 1
        ' Half-open range from the 1st up to, but not including, the 1st of the next month, so
        ' every row of this month is read and none of the next.
        Dim daGet As DataTable = fncQuery("SELECT 日付, テキスト, 背景色 FROM スケジュール WHERE 日付 >= @first AND 日付 < @next",
                                          "@first", datFirst, "@next", datFirst.AddMonths(1))

        For intCell = 1 To 37
            ' Cell n shows the date n - 1 - offset days after the 1st; with offset 3, cell 1 is
            ' three days before the 1st.
            Dim datDay As Date = datFirst.AddDays(intCell - 1 - intOffset)
            ' Cells from the previous or next month are hidden but still get their day numbers.
            Me.Controls("GroupBox" & intCell).Visible = (datDay.Month = datFirst.Month)
            Me.Controls("GroupBox" & intCell).Text = datDay.Day
            ' Every label is cleared to blank on white first, so days without a row do not keep
            ' the previous month's note.
            fncCellLabel(intCell).Text = ""
            fncCellLabel(intCell).BackColor = Color.White
        Next
        For Each row As DataRow In daGet.Rows
            ' Same mapping in reverse: the day number plus the offset gives the cell, so day 10
            ' with offset 3 fills cell 13.
            With fncCellLabel(row("日付").Day + intOffset)
                .Text = row("テキスト").ToString
                .BackColor = Color.FromArgb(row("背景色"))
            End With
        Next

        cboDisplay.Items.Clear()
        ' 25 items from 12 months back to 12 months ahead, with the shown month at index 12, which
        ' cboDisplay_SelectionChangeCommitted depends on.
        For intMonth = -12 To 12
            cboDisplay.Items.Add(Format(datFirst.AddMonths(intMonth), "yyyy年M月"))
        Next
        cboDisplay.SelectedIndex = 12
    End Sub

    ''' <summary>The note label lbl1..37 inside day cell GroupBox1..37.</summary>
    Private Function fncCellLabel(ByVal intCell As Integer) As Control
        ' Looks up the label by name inside its own GroupBox, because lbl1..37 are children of the
        ' cells and not of the form.
        Return Me.Controls("GroupBox" & intCell).Controls("lbl" & intCell)
    End Function

    ''' <summary>
    ''' Shows gdatDate in grbToday with the note and colour its cell holds, and loads them into the
    ''' editor.
    ''' </summary>
    Friend Sub subDaySelect()
        ' Same cell formula as subSetUpForm: day + Weekday(1st) - 1, so day 10 of a month starting
        ' on Wednesday is cell 13.
        Dim intCell As Integer = gdatDate.Day + Weekday(DateSerial(gdatDate.Year, gdatDate.Month, 1)) - 1
        Dim lbl As Control = fncCellLabel(intCell)
        grbToday.Text = gdatDate.Day
        lblToday.Text = lbl.Text
        lblToday.BackColor = lbl.BackColor
        ' The editor starts from the stored note and colour, so an edit that is cancelled and then
        ' reselected loses nothing.
        txtToday.Text = lbl.Text
        txtToday.BackColor = lbl.BackColor
    End Sub

    ''' <summary>
    ''' A click on a day cell chooses that day; the right button also opens MenuYotei.
    ''' </summary>
    Private Sub Day_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Both GroupBoxN and lblN share this handler; removing either prefix leaves N, the cell
        ' number.
        Dim intCell As Integer = CInt(sender.Name.Replace("GroupBox", "").Replace("lbl", ""))
        Dim datFirst As Date = DateSerial(gdatDate.Year, gdatDate.Month, 1)
        ' Inverse of the cell formula: cell 13 with Weekday(1st) = 4 gives 1st + 9 days, which is
        ' day 10.
        gdatDate = datFirst.AddDays(intCell - Weekday(datFirst))
        subDaySelect()
        If e.Button = MouseButtons.Right Then
            ' The menu opens at the click point relative to the clicked control, and it offers
            ' input and delete actions on the day just chosen.
            MenuYotei.Show(sender, e.Location)
        End If
    End Sub

    ''' <summary>
    ''' Opens the editor on the chosen day's note and colour; txtToday_KeyDown saves or cancels it.
    ''' </summary>
    Private Sub MenuInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuInput.Click
        lblToday.Visible = False
        txtToday.Visible = True
        pnlColor.Visible = True
        ' Focus puts keystrokes in txtToday, so Shift+Enter and Escape reach txtToday_KeyDown.
        txtToday.Focus()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub cmdForm1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdForm1.Click
        Form1.Show()
        Me.Hide()
    End Sub

    Private Sub btnBank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBank.Click
        Form18.Show()
        Me.Hide()
    End Sub

    Private Sub cmdForm2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdForm2.Click
        Form2.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' One handler serves both arrows: btnLeft moves back a month and btnRight moves forward.
    ''' </summary>
    Private Sub btnLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeft.Click, btnRight.Click
        ' AddMonths clamps the day to the target month's length, so going from day 31 into a
        ' 30-day month lands on day 30.
        gdatDate = gdatDate.AddMonths(If(sender Is btnLeft, -1, 1))
        subSetUpForm()
        subDaySelect()
    End Sub

    ''' <summary>
    ''' Item 12 is the month shown, so the chosen item is that many months away; a click that
    ''' chooses no item leaves the month.
    ''' </summary>
    Private Sub cboDisplay_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDisplay.SelectionChangeCommitted, cboDisplay.Click
        ' Index -1 means nothing is selected, so the month stays as it is.
        If cboDisplay.SelectedIndex = -1 Then Exit Sub
        ' subSetUpForm rebuilds the list around the new month and resets the index to 12, so a
        ' bare Click that changes nothing gives an offset of 0 and only redraws.
        gdatDate = gdatDate.AddMonths(cboDisplay.SelectedIndex - 12)
        subSetUpForm()
        subDaySelect()
    End Sub

End Class
