' Stand-in for SQL Server Compact's SqlCeCommand: runs its SQL on the connection's SQLite database,
' with its @name parameters bound by name.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeCommand
        Inherits DbCommand

        Private _parameters As New SqlCeParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Public Shadows Property Connection As SqlCeConnection
        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows ReadOnly Property Parameters() As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = CType(value, SqlCeConnection)
            End Set
        End Property

        ' The SQLite statement with this command's text and parameter values.
        Private Function Sentencia() As SqliteCommand
            ' Only each parameter's name and value reach SQLite; SqlDbType, Size and DbType are
            ' not passed on, whereas SQL Server Compact applies the parameter's type.
            Dim cmd As New SqliteCommand(CommandText, Connection.Sqlite)
            For Each param As SqlCeParameter In _parameters
                cmd.Parameters.Add(New SqliteParameter(param.ParameterName, param.Value))
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Try
                Using cmd As SqliteCommand = Sentencia()
                    Return cmd.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                Throw SqlCeException.De(ex)
            End Try
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Try
                Using cmd As SqliteCommand = Sentencia()
                    Return cmd.ExecuteScalar()
                End Using
            Catch ex As SqliteException
                Throw SqlCeException.De(ex)
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Try
                ' The reader returned is SQLite's, not a SqlCeDataReader as SQL Server Compact
                ' returns, so a cast to SqlCeDataReader fails.
                Return Sentencia().ExecuteReader(behavior)
            Catch ex As SqliteException
                Throw SqlCeException.De(ex)
            End Try
        End Function

        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter
        End Function
    End Class

End Namespace
