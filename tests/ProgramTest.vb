Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a fresh database made from the program's schema file, the program's
''' forms as it opens them, and answers for the modal dialogs it shows. A dialog no test answered
''' is cancelled, and what every dialog said is kept in Said.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Protected ReadOnly Said As New List(Of String)
    ' The file a file dialog is given.
    Protected FileAnswer As String
    Private ReadOnly _answers As New Queue(Of DialogResult)
    Private WithEvents _timer As New Timer With {.Interval = 50}

    ''' <summary>
    ''' Under Mono the settings are read from the test host's own config, so the program's setting is
    ''' taken from its app.config, which the test build copies as this assembly's config.
    ''' </summary>
    Shared Sub New()
        Global.簡単家計簿.My.MySettings.Default("家計簿compactDBConnectionString") =
            XDocument.Load(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile).Descendants("value").Single().Value
        gstrConn = Global.簡単家計簿.My.MySettings.Default.家計簿compactDBConnectionString
    End Sub

    Protected Sub New()
        IO.Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Sql(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "家計簿compactDB.sql")))
        gdatDate = Today
        _timer.Start()
    End Sub

    Friend ReadOnly Property Forms As Global.簡単家計簿.My.MyProject.MyForms
        Get
            Return Global.簡単家計簿.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Opens the main window as the program does, passing the trial notice.</summary>
    Protected Function StartProgram() As Form3
        Forms.Form3.Show()
        Return Forms.Form3
    End Function

    Protected Sub Sql(text As String)
        Using cn = Open(), cmd As New SqliteCommand(text, cn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Protected Function Query(text As String) As DataTable
        Dim table As New DataTable
        Using cn = Open(), cmd As New SqliteCommand(text, cn), reader = cmd.ExecuteReader()
            table.Load(reader)
        End Using
        Return table
    End Function

    Private Function Open() As SqliteConnection
        Dim cn As New SqliteConnection("Data Source=" & IO.Path.Combine(Folder, "家計簿compactDB.sdf"))
        cn.Open()
        Return cn
    End Function

    ''' <summary>The next modal dialogs get these answers in turn.</summary>
    Protected Sub Answer(ParamArray results() As DialogResult)
        For Each result In results
            _answers.Enqueue(result)
        Next
    End Sub

    ''' <summary>Calls a control's protected On... method, as the user's action on it does.</summary>
    Protected Shared Sub Raise(control As Object, method As String, args As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).
            Invoke(control, {args})
    End Sub

    ''' <summary>Raises a mouse press on a control, as a click on it does.</summary>
    Protected Shared Sub Press(control As Control, Optional button As MouseButtons = MouseButtons.Left)
        Raise(control, "OnMouseDown", New MouseEventArgs(button, 1, 5, 5, 0))
    End Sub

    ''' <summary>Raises a key press on a control.</summary>
    Protected Shared Sub Key(control As Control, keys As Keys)
        Raise(control, "OnKeyDown", New KeyEventArgs(keys))
    End Sub

    ''' <summary>Chooses an item of a combo box as a user does.</summary>
    Protected Shared Sub Choose(combo As ComboBox, index As Integer)
        combo.SelectedIndex = index
        Raise(combo, "OnSelectionChangeCommitted", EventArgs.Empty)
    End Sub

    ''' <summary>Lets the forms handle the messages posted to them.</summary>
    Protected Shared Sub Pump()
        For intTimes = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    Private Sub _timer_Tick(sender As Object, e As EventArgs) Handles _timer.Tick
        Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If dialog Is Nothing Then Return
        Dim result = If(_answers.Count > 0, _answers.Dequeue(), DialogResult.Cancel)
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        If TypeOf dialog Is Form17 Then
            Said.Add(CType(dialog, Form17).lblMessage.Text)
            CType(dialog, Form17).btnOK.PerformClick()
        ElseIf dialog.GetType().Name = "MessageBoxForm" Then
            Said.Add(CStr(dialog.GetType().GetField("msgbox_text", flags).GetValue(dialog)))
            dialog.DialogResult = result
        ElseIf dialog.GetType().Name = "DialogForm" Then
            ' Mono's file dialog: the file name is typed in and its open or save button pressed.
            Dim fileDialog = dialog.GetType().GetField("owner", flags).GetValue(dialog)
            Said.Add(fileDialog.GetType().Name)
            GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(fileDialog).Text = FileAnswer
            GetType(FileDialog).GetMethod("OnClickOpenSaveButton", flags).Invoke(fileDialog, {Nothing, EventArgs.Empty})
        Else
            Said.Add(dialog.GetType().Name)
            dialog.DialogResult = result
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub
End Class
