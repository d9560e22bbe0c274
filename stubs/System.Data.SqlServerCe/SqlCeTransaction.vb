' Stand-in for SqlCeTransaction of SQL Server Compact (System.Data.SqlServerCe): an SQLite transaction.
Public Class SqlCeTransaction
    Inherits DbTransaction

    Private ReadOnly _connection As SqlCeConnection
    Friend ReadOnly Inner As SqliteTransaction

    Friend Sub New(connection As SqlCeConnection, inner As SqliteTransaction)
        _connection = connection
        Me.Inner = inner
    End Sub

    Protected Overrides ReadOnly Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
    End Property

    Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
        Get
            Return Inner.IsolationLevel
        End Get
    End Property

    ''' <summary>
    ''' SQL Server Compact's SqlCeTransaction also has Commit(CommitMode); this stub gives only the
    ''' plain Commit.
    ''' </summary>
    Public Overrides Sub Commit()
        Inner.Commit()
    End Sub

    Public Overrides Sub Rollback()
        Inner.Rollback()
    End Sub
End Class
