Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' Starts the SQL Server stand-in in-process on port 1433 with a fresh data file (so the
''' schema is new) and arranges or reads data over SqlClient. Execute takes its values as
''' @p0, @p1, ... Dispose stops the server and deletes the file.
''' </summary>
Public Class TestServer
    Implements IDisposable

    ' ZenroRix's PCBDConnectionString setting (My.Settings is Friend to ZenroRix).
    Public Const ConnectionString As String = "Data Source=127.0.0.1,1433;Initial Catalog=PCBD;User ID=sa;Password=PCBD"
    Private ReadOnly fitxer As String = Path.Combine(Path.GetTempPath(), "pcbd-" & Guid.NewGuid().ToString("N") & ".db")
    Private ReadOnly servidor As New SqlServer.TdsServer(1433, fitxer)

    Public Sub New()
        ' A pool whose last open failed (no server) keeps throwing that error for a while.
        SqlConnection.ClearAllPools()
        servidor.Start()
    End Sub

    Public Sub Execute(sql As String, ParamArray args As Object())
        Using c As New SqlConnection(ConnectionString), cmd As New SqlCommand(sql, c)
            For i As Integer = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            c.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Query(sql As String) As DataTable
        Dim taula As New DataTable()
        Using adapter As New SqlDataAdapter(sql, ConnectionString)
            adapter.Fill(taula)
        End Using
        Return taula
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        servidor.Stop()
        File.Delete(fitxer)
    End Sub
End Class
