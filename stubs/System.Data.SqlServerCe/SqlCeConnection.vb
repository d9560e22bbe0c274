' Stand-in for SqlCeConnection of SQL Server Compact (System.Data.SqlServerCe), a Windows product that
' can't be had here. The .sdf file is an SQLite database, opened through Mono.Data.Sqlite.
Public Class SqlCeConnection
    Inherits DbConnection

    Private _connectionString As String = ""
    Private _file As String = ""
    Friend ReadOnly Inner As New SqliteConnection()

    Shared Sub New()
        SqliteFunction.RegisterFunction(GetType(DatePartFunction))
        SqliteFunction.RegisterFunction(GetType(DateAddFunction))
    End Sub

    Public Sub New()
    End Sub

    Public Sub New(connectionString As String)
        Me.ConnectionString = connectionString
    End Sub

    ''' <summary>
    ''' "Data Source=|DataDirectory|\x.sdf": |DataDirectory| is the AppDomain's DataDirectory, else
    ''' the folder of the program. As with SQL Server Compact, a missing file is not created.
    ''' </summary>
    Public Overrides Property ConnectionString As String
        Get
            Return _connectionString
        End Get
        Set(value As String)
            _connectionString = value
            Dim builder As New DbConnectionStringBuilder With {.ConnectionString = value}
            If Not builder.ContainsKey("Data Source") Then Return
            Dim folder = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If folder Is Nothing Then folder = AppDomain.CurrentDomain.BaseDirectory
            _file = CStr(builder("Data Source")).Replace("|DataDirectory|", folder.TrimEnd("/"c, "\"c) & "\").Replace("\"c, IO.Path.DirectorySeparatorChar)
            Inner.ConnectionString = "Data Source=" & _file & ";FailIfMissing=True"
        End Set
    End Property

    Public Overrides ReadOnly Property Database As String
        Get
            Return Inner.Database
        End Get
    End Property

    ''' <summary>The path of the database file.</summary>
    Public Overrides ReadOnly Property DataSource As String
        Get
            Return _file
        End Get
    End Property

    Public Overrides ReadOnly Property ServerVersion As String
        Get
            Return Inner.ServerVersion
        End Get
    End Property

    Public Overrides ReadOnly Property State As ConnectionState
        Get
            Return Inner.State
        End Get
    End Property

    Public Overrides Sub ChangeDatabase(databaseName As String)
        Inner.ChangeDatabase(databaseName)
    End Sub

    Public Overrides Sub Close()
        Inner.Close()
    End Sub

    Public Overrides Sub Open()
        Inner.Open()
    End Sub

    Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
        Return New SqlCeTransaction(Me, Inner.BeginTransaction())
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return New SqlCeCommand() With {.Connection = Me}
    End Function

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then Inner.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
