' Stands in for System.Data.SqlServerCe.SqlCeCommand (SQL Server Compact): each execution runs the
' command text as an SQLite command on the connection, in its transaction, with its parameters;
' SELECT @@IDENTITY gives the key of the connection's last INSERT, as last_insert_rowid().
Public Class SqlCeCommand
    Inherits DbCommand

    Public Overrides Property CommandText As String = ""
    Public Overrides Property CommandTimeout As Integer
    Public Overrides Property CommandType As CommandType = CommandType.Text
    Public Overrides Property DesignTimeVisible As Boolean = True
    Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
    Protected Overrides Property DbConnection As DbConnection
    Protected Overrides Property DbTransaction As DbTransaction
    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection = New SqlCeParameterCollection()

    Private Function ToSqlite() As SqliteCommand
        Dim command As New SqliteCommand(CommandText.Replace("@@IDENTITY", "last_insert_rowid()"), CType(Connection, SqlCeConnection).Inner)
        If Transaction IsNot Nothing Then command.Transaction = CType(Transaction, SqlCeTransaction).Inner
        For Each parameter As DbParameter In Parameters
            command.Parameters.Add(New SqliteParameter(parameter.ParameterName, parameter.Value))
        Next
        Return command
    End Function

    Public Overrides Function ExecuteNonQuery() As Integer
        Using command As SqliteCommand = ToSqlite()
            Return command.ExecuteNonQuery()
        End Using
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Using command As SqliteCommand = ToSqlite()
            Return command.ExecuteScalar()
        End Using
    End Function

    ' The reader keeps its SQLite command until it is closed.
    Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
        Return ToSqlite().ExecuteReader(behavior)
    End Function

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return New SqlCeParameter()
    End Function

    ' SQLite prepares each statement as it runs it, and runs it on the caller's thread.
    Public Overrides Sub Prepare()
    End Sub

    Public Overrides Sub Cancel()
    End Sub
End Class
