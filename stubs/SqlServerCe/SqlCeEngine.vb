' Stand-in for SQL Server Compact's SqlCeEngine: creates the empty database file (a SQLite file).
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.SqlServerCe

    Public Class SqlCeEngine
        Implements IDisposable

        Private fitxer As String

        Public Sub New(ByVal connectionString As String)
            fitxer = SqlCeConnection.Fitxer(connectionString)
        End Sub

        ' As SQL Server Compact, fails when the file already exists.
        Public Sub CreateDatabase()
            If File.Exists(fitxer) Then
                Throw New SqlCeException("The database file already exists. [ " & fitxer & " ]", 25114, Nothing)
            End If
            SqliteConnection.CreateFile(fitxer)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
