' Stand-in hosts for PrinoRa on this machine: a SQL Server stand-in (TDS on 127.0.0.1, handing
' the T-SQL on to SQLite) and an HTTP stand-in for the push, SMS, payment and DalviVia services.
' Usage: Hosts --db FILE --schema FILE [--sql-port 14330] [--http-port 18080]
Imports System.Threading

Module Program
    Function Main(args As String()) As Integer
        Dim db = "prinora.db", schema = "", sqlPort = 14330, httpPort = 18080
        For i = 0 To args.Length - 2
            Select Case args(i)
                Case "--db" : db = args(i + 1)
                Case "--schema" : schema = args(i + 1)
                Case "--sql-port" : sqlPort = CInt(args(i + 1))
                Case "--http-port" : httpPort = CInt(args(i + 1))
            End Select
        Next
        TdsServer.Start(sqlPort, db, schema)
        HttpHosts.Start(httpPort, db)
        Console.WriteLine("Hosts ready: SQL 127.0.0.1:" & sqlPort & ", HTTP 127.0.0.1:" & httpPort)
        Thread.Sleep(Timeout.Infinite)
        Return 0
    End Function
End Module
