' Stand-in for SQL Server Compact's SqlCeConnection: the .sdf file named by Data Source is a SQLite
' database opened through Mono.Data.Sqlite.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits DbConnection

        Private _connectionString As String
        Friend Sqlite As New SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ' The file of "Data Source": key trimmed, a file: scheme dropped, \ turned into /, so
        ' "Data Source =file:/dir\BD.sdf;" and "Data Source=\dir\BD.sdf" name /dir/BD.sdf.
        Friend Shared Function Fitxer(ByVal connectionString As String) As String
            For Each part As String In connectionString.Split(";"c)
                Dim igual As Integer = part.IndexOf("="c)
                If igual > 0 AndAlso String.Compare(part.Substring(0, igual).Trim(), "Data Source", True) = 0 Then
                    Dim ruta As String = part.Substring(igual + 1).Trim()
                    If ruta.StartsWith("file:", StringComparison.OrdinalIgnoreCase) Then ruta = ruta.Substring(5)
                    Return ruta.Replace("\"c, "/"c)
                End If
            Next
            Return Nothing
        End Function

        ' As SQL Server Compact, opening a missing file fails.
        Friend Shared Function CadenaSqlite(ByVal connectionString As String) As String
            ' Only the file reaches SQLite, so other keys such as Password are dropped, which SQL
            ' Server Compact would apply.
            Return "Data Source=" & Fitxer(connectionString) & ";FailIfMissing=True"
        End Function

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
                Sqlite.ConnectionString = CadenaSqlite(value)
            End Set
        End Property

        Public Overrides Sub Open()
            Try
                Sqlite.Open()
            Catch ex As SqliteException
                ' A missing file fails here with SQLite's result code as NativeError, not one of
                ' SQL Server Compact's own native error numbers.
                Throw SqlCeException.De(ex)
            End Try
        End Sub

        Public Overrides Sub Close()
            Sqlite.Close()
        End Sub

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return Sqlite.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return Fitxer(_connectionString)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                ' Gives SQLite's version, not SQL Server Compact's.
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Sqlite.ChangeDatabase(databaseName)
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return Sqlite.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand(Nothing, Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Sqlite.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
