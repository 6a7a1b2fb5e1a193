' Stands in for System.Data.SqlServerCe.SqlCeParameterCollection (SQL Server Compact): a command's
' parameters, in order and by name.
Public Class SqlCeParameterCollection
    Inherits DbParameterCollection

    Private ReadOnly items As New List(Of DbParameter)

    Public Overrides ReadOnly Property Count As Integer
        Get
            Return items.Count
        End Get
    End Property

    Public Overrides ReadOnly Property SyncRoot As Object
        Get
            Return items
        End Get
    End Property

    ''' <summary>
    ''' Any DbParameter is accepted, and Nothing is stored as it is. SQL Server Compact takes only
    ''' an SqlCeParameter and throws an exception on Nothing.
    ''' </summary>
    Public Overrides Function Add(value As Object) As Integer
        items.Add(CType(value, DbParameter))
        Return items.Count - 1
    End Function

    Public Overrides Sub AddRange(values As Array)
        For Each value As Object In values
            Add(value)
        Next
    End Sub

    Public Overrides Sub Clear()
        items.Clear()
    End Sub

    Public Overrides Function Contains(value As Object) As Boolean
        Return IndexOf(value) >= 0
    End Function

    Public Overrides Function Contains(value As String) As Boolean
        Return IndexOf(value) >= 0
    End Function

    Public Overrides Sub CopyTo(array As Array, index As Integer)
        CType(items, ICollection).CopyTo(array, index)
    End Sub

    Public Overrides Function GetEnumerator() As IEnumerator
        Return items.GetEnumerator()
    End Function

    Protected Overrides Function GetParameter(index As Integer) As DbParameter
        Return items(index)
    End Function

    Protected Overrides Function GetParameter(parameterName As String) As DbParameter
        Return items(IndexOf(parameterName))
    End Function

    Public Overrides Function IndexOf(value As Object) As Integer
        Return items.IndexOf(TryCast(value, DbParameter))
    End Function

    Public Overrides Function IndexOf(parameterName As String) As Integer
        Return items.FindIndex(Function(p) p.ParameterName = parameterName)
    End Function

    Public Overrides Sub Insert(index As Integer, value As Object)
        items.Insert(index, CType(value, DbParameter))
    End Sub

    Public Overrides Sub Remove(value As Object)
        items.Remove(CType(value, DbParameter))
    End Sub

    Public Overrides Sub RemoveAt(index As Integer)
        items.RemoveAt(index)
    End Sub

    Public Overrides Sub RemoveAt(parameterName As String)
        items.RemoveAt(IndexOf(parameterName))
    End Sub

    Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
        items(index) = value
    End Sub

    Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
        items(IndexOf(parameterName)) = value
    End Sub
End Class
