' Stands in for Microsoft SQL Server: serves System.Data.SqlClient over TDS on 127.0.0.1 and runs the SQL on SQLite files.
' Usage: SqlServer.exe <port> <dataDir> <proceduresDir>; each database is <dataDir>/<Name>.db, each stored procedure <proceduresDir>/<NAME>.sql.

Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Public DataDir As String
    Public ProcDir As String

    Sub Main(ByVal args As String())
        Dim port As Integer = CInt(args(0))
        DataDir = args(1)
        ProcDir = args(2)
        SqlDb.RegisterFunctions()
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Call New TdsSession(client).Run())
            t.IsBackground = True
            t.Start()
        Loop
    End Sub
End Module
