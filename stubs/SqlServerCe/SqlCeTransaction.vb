' Stands in for System.Data.SqlServerCe.SqlCeTransaction (SQL Server Compact): an SQLite transaction
' on the connection's database.
Public Class SqlCeTransaction
    Inherits DbTransaction

    Friend ReadOnly Inner As SqliteTransaction
    Private ReadOnly _connection As SqlCeConnection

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

    Public Overrides Sub Commit()
        Inner.Commit()
    End Sub

    Public Overrides Sub Rollback()
        Inner.Rollback()
    End Sub
End Class
