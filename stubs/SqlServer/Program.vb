' Stand-in for Microsoft SQL Server: starts the TDS server on 127.0.0.1 and runs until killed.
' Arguments: port (default 1433) and data file (default PCBD.db).
Imports System.Threading

Module Program

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 1433)
        Dim dataFile As String = If(args.Length > 1, args(1), "PCBD.db")
        Dim server As New TdsServer(port, dataFile)
        server.Start()
        Console.WriteLine("SQL Server stand-in on 127.0.0.1," & port & ", data file " & dataFile)
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Module
