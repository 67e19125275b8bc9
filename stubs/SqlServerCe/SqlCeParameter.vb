' Stand-in for SQL Server Compact's SqlCeParameter: a named value that SqlCeCommand binds to its
' SQLite statement.
Imports System.Data.Common

Namespace System.Data.SqlServerCe

    Public Class SqlCeParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal sqlDbType As SqlDbType)
            Me.ParameterName = parameterName
            Me.SqlDbType = sqlDbType
        End Sub

        ''' <summary>
        ''' Setting SqlDbType leaves DbType unchanged here, whereas in SQL Server Compact each one
        ''' sets the other.
        ''' </summary>
        Public Property SqlDbType As SqlDbType = SqlDbType.NVarChar
        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property ParameterName As String
        Public Overrides Property Value As Object
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub
    End Class

End Namespace
