' Stands in for System.Data.SqlServerCe.SqlCeDataAdapter (SQL Server Compact): the framework's
' DbDataAdapter fills tables through SelectCommand and sends each Added, Modified and Deleted row
' to InsertCommand, UpdateCommand or DeleteCommand with the parameters taken from the row, and
' raises RowUpdated after each.
Public Class SqlCeDataAdapter
    Inherits DbDataAdapter

    Public Event RowUpdated As EventHandler(Of RowUpdatedEventArgs)

    Protected Overrides Sub OnRowUpdated(value As RowUpdatedEventArgs)
        RaiseEvent RowUpdated(Me, value)
    End Sub
End Class
