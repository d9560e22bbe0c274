' Stand-in for SqlCeParameter and SqlCeParameterCollection of SQL Server Compact
' (System.Data.SqlServerCe): name, value and the row column they are taken from; SqlCeCommand hands
' them on to SQLite.
Public Class SqlCeParameter
    Inherits DbParameter

    Public Sub New()
    End Sub

    Public Sub New(parameterName As String, value As Object)
        Me.ParameterName = parameterName
        Me.Value = value
    End Sub

    ''' <summary>
    ''' dbType is ignored in this stub, so DbType keeps its default. The real SqlCeParameter takes
    ''' the parameter's type from this argument.
    ''' </summary>
    Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection,
                   isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String,
                   sourceVersion As DataRowVersion, value As Object)
        Me.ParameterName = parameterName
        Me.Size = size
        Me.Direction = direction
        Me.IsNullable = isNullable
        Me.Precision = precision
        Me.Scale = scale
        Me.SourceColumn = sourceColumn
        Me.SourceVersion = sourceVersion
        Me.Value = value
    End Sub

    Public Overrides Property DbType As DbType
    Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
    Public Overrides Property IsNullable As Boolean
    Public Overrides Property ParameterName As String = ""
    Public Overrides Property Size As Integer
    Public Overrides Property SourceColumn As String = ""
    Public Overrides Property SourceColumnNullMapping As Boolean
    Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
    Public Overrides Property Value As Object

    ''' <summary>
    ''' This does nothing in this stub, so a type set earlier stays as it is. In SqlCeParameter it
    ''' resets the type to the one inferred from the value.
    ''' </summary>
    Public Overrides Sub ResetDbType()
    End Sub
End Class

Public Class SqlCeParameterCollection
    Inherits DbParameterCollection

    Private ReadOnly _items As New List(Of SqlCeParameter)

    Public Function AddWithValue(parameterName As String, value As Object) As SqlCeParameter
        Dim parameter As New SqlCeParameter(parameterName, value)
        _items.Add(parameter)
        Return parameter
    End Function

    Public Overrides ReadOnly Property Count As Integer
        Get
            Return _items.Count
        End Get
    End Property

    Public Overrides ReadOnly Property SyncRoot As Object
        Get
            Return _items
        End Get
    End Property

    Public Overrides Function Add(value As Object) As Integer
        _items.Add(CType(value, SqlCeParameter))
        Return _items.Count - 1
    End Function

    Public Overrides Sub AddRange(values As Array)
        For Each value In values
            Add(value)
        Next
    End Sub

    Public Overrides Sub Clear()
        _items.Clear()
    End Sub

    Public Overrides Function Contains(value As Object) As Boolean
        Return _items.Contains(TryCast(value, SqlCeParameter))
    End Function

    Public Overrides Function Contains(value As String) As Boolean
        Return IndexOf(value) >= 0
    End Function

    Public Overrides Sub CopyTo(array As Array, index As Integer)
        CType(_items, ICollection).CopyTo(array, index)
    End Sub

    Public Overrides Function GetEnumerator() As IEnumerator
        Return _items.GetEnumerator()
    End Function

    Public Overrides Function IndexOf(value As Object) As Integer
        Return _items.IndexOf(TryCast(value, SqlCeParameter))
    End Function

    Public Overrides Function IndexOf(parameterName As String) As Integer
        Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Overrides Sub Insert(index As Integer, value As Object)
        _items.Insert(index, CType(value, SqlCeParameter))
    End Sub

    Public Overrides Sub Remove(value As Object)
        _items.Remove(TryCast(value, SqlCeParameter))
    End Sub

    Public Overrides Sub RemoveAt(index As Integer)
        _items.RemoveAt(index)
    End Sub

    Public Overrides Sub RemoveAt(parameterName As String)
        _items.RemoveAt(IndexOf(parameterName))
    End Sub

    Protected Overrides Function GetParameter(index As Integer) As DbParameter
        Return _items(index)
    End Function

    Protected Overrides Function GetParameter(parameterName As String) As DbParameter
        Return _items(IndexOf(parameterName))
    End Function

    Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
        _items(index) = CType(value, SqlCeParameter)
    End Sub

    Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
        _items(IndexOf(parameterName)) = CType(value, SqlCeParameter)
    End Sub
End Class
