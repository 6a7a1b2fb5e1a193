' Stands in for System.Data.SqlServerCe.SqlCeDataAdapter (SQL Server Compact): the framework's
' DbDataAdapter fills tables through SelectCommand and sends each Added, Modified and Deleted row
' to InsertCommand, UpdateCommand or DeleteCommand with the parameters taken from the row.
Public Class SqlCeDataAdapter
    Inherits DbDataAdapter
End Class
