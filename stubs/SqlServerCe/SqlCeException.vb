' Stand-in for SQL Server Compact's SqlCeException: the error of the local database (SQLite) or of
' the Remote Data Access server, with its native error number.
Imports System.Data.Common
Imports System.Data.SqlClient
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeException
        Inherits DbException

        Private _nativeError As Integer

        Public Sub New(ByVal missatge As String, ByVal nativeError As Integer, ByVal interna As Exception)
            MyBase.New(missatge, interna)
            _nativeError = nativeError
        End Sub

        Public ReadOnly Property NativeError() As Integer
            Get
                Return _nativeError
            End Get
        End Property

        ' An error of SQLite or of the server: SQLite's result code, or SQL Server's error number.
        Friend Shared Function De(ByVal ex As DbException) As SqlCeException
            If TypeOf ex Is SqliteException Then
                Return New SqlCeException(ex.Message, CType(ex, SqliteException).ErrorCode, ex)
            End If
            Return New SqlCeException(ex.Message, CType(ex, SqlException).Number, ex)
        End Function
    End Class

End Namespace
