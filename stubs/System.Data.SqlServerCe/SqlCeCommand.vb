Imports System.Globalization
Imports System.Text.RegularExpressions

' Stand-in for SqlCeCommand of SQL Server Compact (System.Data.SqlServerCe). Each run hands the SQL,
' turned into SQLite's dialect, and the parameters on to a Mono.Data.Sqlite command.
Public Class SqlCeCommand
    Inherits DbCommand

    Friend Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"

    Private _connection As SqlCeConnection
    Private _transaction As SqlCeTransaction
    Private ReadOnly _parameters As New SqlCeParameterCollection()

    Public Overrides Property CommandText As String = ""
    Public Overrides Property CommandTimeout As Integer
    Public Overrides Property CommandType As CommandType = CommandType.Text
    Public Overrides Property DesignTimeVisible As Boolean
    Public Overrides Property UpdatedRowSource As UpdateRowSource

    Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
        Get
            Return _parameters
        End Get
    End Property

    Protected Overrides Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
        Set(value As DbConnection)
            _connection = CType(value, SqlCeConnection)
        End Set
    End Property

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return _parameters
        End Get
    End Property

    Protected Overrides Property DbTransaction As DbTransaction
        Get
            Return _transaction
        End Get
        Set(value As DbTransaction)
            _transaction = CType(value, SqlCeTransaction)
        End Set
    End Property

    Public Overrides Sub Cancel()
    End Sub

    Public Overrides Sub Prepare()
    End Sub

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return New SqlCeParameter()
    End Function

    Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
        Return ToSqlite().ExecuteReader(behavior)
    End Function

    Public Overrides Function ExecuteNonQuery() As Integer
        Using command = ToSqlite()
            Return command.ExecuteNonQuery()
        End Using
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Using command = ToSqlite()
            Return command.ExecuteScalar()
        End Using
    End Function

    Private Function ToSqlite() As SqliteCommand
        Dim command As New SqliteCommand(Translate(CommandText), _connection.Inner)
        If _transaction IsNot Nothing Then command.Transaction = _transaction.Inner
        For Each parameter As SqlCeParameter In _parameters
            Dim value = parameter.Value
            If TypeOf value Is Date Then value = CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture)
            command.Parameters.Add(New SqliteParameter(parameter.ParameterName, If(value, DBNull.Value)))
        Next
        Return command
    End Function

    ''' <summary>
    ''' SQL Server Compact's dialect as this program writes it, in SQLite's: INSERT without INTO,
    ''' DATEPART(year, x) and DATEADD(day, n, x) with the part as a word, and date text such as
    ''' '2012/1/1' or a date in the current culture's form, which becomes 'yyyy-MM-dd HH:mm:ss' as
    ''' datetime columns are stored.
    ''' </summary>
    Friend Shared Function Translate(sql As String) As String
        sql = Regex.Replace(sql, "^\s*INSERT\s+(?!INTO\b)", "INSERT INTO ", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\b(DATEPART|DATEADD)\s*\(\s*(\w+)\s*,", "$1('$2',", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "'((?:[^']|'')*)'",
            Function(m)
                Dim text = m.Groups(1).Value
                Dim value As Date
                If text.Length > 0 AndAlso Char.IsDigit(text(0)) AndAlso text.IndexOfAny({"/"c, "-"c}) > 0 AndAlso
                        Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, value) Then
                    Return "'" & value.ToString(DateFormat, CultureInfo.InvariantCulture) & "'"
                End If
                Return m.Value
            End Function)
    End Function
End Class

''' <summary>DATEPART(part, date) of SQL Server Compact: the year, month or day of a stored date.</summary>
<SqliteFunction(Name:="DATEPART", Arguments:=2, FuncType:=FunctionType.Scalar)>
Friend Class DatePartFunction
    Inherits SqliteFunction

    Public Overrides Function Invoke(args() As Object) As Object
        If args(1) Is Nothing OrElse IsDBNull(args(1)) Then Return DBNull.Value
        Dim value = Date.Parse(CStr(args(1)), CultureInfo.InvariantCulture)
        Select Case CStr(args(0)).ToLowerInvariant()
            Case "year" : Return value.Year
            Case "month" : Return value.Month
            Case "day" : Return value.Day
        End Select
        Throw New ArgumentException("DATEPART: " & CStr(args(0)))
    End Function
End Class

''' <summary>DATEADD(day, number, date) of SQL Server Compact, giving the date as it is stored.</summary>
<SqliteFunction(Name:="DATEADD", Arguments:=3, FuncType:=FunctionType.Scalar)>
Friend Class DateAddFunction
    Inherits SqliteFunction

    Public Overrides Function Invoke(args() As Object) As Object
        If args(2) Is Nothing OrElse IsDBNull(args(2)) Then Return DBNull.Value
        If CStr(args(0)).ToLowerInvariant() <> "day" Then Throw New ArgumentException("DATEADD: " & CStr(args(0)))
        Dim value = Date.Parse(CStr(args(2)), CultureInfo.InvariantCulture).AddDays(CInt(args(1)))
        Return value.ToString(SqlCeCommand.DateFormat, CultureInfo.InvariantCulture)
    End Function
End Class
