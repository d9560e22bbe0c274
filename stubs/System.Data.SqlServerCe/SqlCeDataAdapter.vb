' Stand-in for SqlCeDataAdapter of SQL Server Compact (System.Data.SqlServerCe). Fill and Update are
' the framework's own; the commands run on SQLite.
Public Class SqlCeDataAdapter
    Inherits DbDataAdapter

    Public Sub New()
    End Sub

    Public Sub New(selectCommand As SqlCeCommand)
        Me.SelectCommand = selectCommand
    End Sub
End Class
