' Stands in for System.Data.SqlServerCe.SqlCeParameter (SQL Server Compact): a named value, or the
' source column and row version from which a data adapter takes it.
Public Class SqlCeParameter
    Inherits DbParameter

    Public Sub New()
    End Sub

    Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection, isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, value As Object)
        Me.ParameterName = parameterName
        Me.SqlDbType = dbType
        Me.Size = size
        Me.Direction = direction
        Me.IsNullable = isNullable
        Me.Precision = precision
        Me.Scale = scale
        Me.SourceColumn = sourceColumn
        Me.SourceVersion = sourceVersion
        Me.Value = value
    End Sub

    ''' <summary>
    ''' SqlDbType is kept apart from DbType here: the constructor sets SqlDbType while DbType stays
    ''' String. In SQL Server Compact, setting either one also sets the other.
    ''' </summary>
    Public Property SqlDbType As SqlDbType = SqlDbType.NVarChar
    Public Overrides Property DbType As DbType = DbType.String
    Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
    Public Overrides Property IsNullable As Boolean
    Public Overrides Property ParameterName As String = ""
    Public Overrides Property Precision As Byte
    Public Overrides Property Scale As Byte
    Public Overrides Property Size As Integer
    Public Overrides Property SourceColumn As String = ""
    Public Overrides Property SourceColumnNullMapping As Boolean
    Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
    Public Overrides Property Value As Object

    Public Overrides Sub ResetDbType()
        DbType = DbType.String
    End Sub
End Class
