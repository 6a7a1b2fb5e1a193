' Stands in for System.Data.SqlServerCe.SqlCeConnection (SQL Server Compact): opens the file that
' Data Source names as an SQLite database through Mono.Data.Sqlite.
Public Class SqlCeConnection
    Inherits DbConnection

    Friend ReadOnly Inner As New SqliteConnection()

    Public Overrides Property ConnectionString As String = ""

    ' Data Source with |DataDirectory| expanded as .NET does: the AppDomain's "DataDirectory" where
    ' set, else the program's folder; the rest of the path may be written with backslashes.
    Public Overrides ReadOnly Property DataSource As String
        Get
            Dim file As String = CStr(New DbConnectionStringBuilder() With {.ConnectionString = ConnectionString}("Data Source"))
            If Not file.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then Return file
            Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
            Return IO.Path.Combine(folder, file.Substring("|DataDirectory|".Length).Replace("\"c, IO.Path.DirectorySeparatorChar).TrimStart(IO.Path.DirectorySeparatorChar))
        End Get
    End Property

    Public Overrides ReadOnly Property Database As String
        Get
            Return Inner.Database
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

    ' Like SQL Server Compact, a missing database file is an error, not a new empty database.
    Public Overrides Sub Open()
        Inner.ConnectionString = New SqliteConnectionStringBuilder() With {.DataSource = DataSource, .FailIfMissing = True}.ToString()
        Inner.Open()
    End Sub

    Public Overrides Sub Close()
        Inner.Close()
    End Sub

    Public Overrides Sub ChangeDatabase(databaseName As String)
        Inner.ChangeDatabase(databaseName)
    End Sub

    Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
        Return New SqlCeTransaction(Me, Inner.BeginTransaction(isolationLevel))
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return New SqlCeCommand() With {.Connection = Me}
    End Function
End Class
