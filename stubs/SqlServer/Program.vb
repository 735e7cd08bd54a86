' Stand-in for SQL Server (which can't be had here): a small TDS 7.4 listener on 127.0.0.1 that
' System.Data.SqlClient connects to without encryption. It hands each batch, parameterised
' query (sp_executesql), stored-procedure call and transaction request on to PostgreSQL through
' Npgsql, rewriting only the T-SQL forms the program's SQL uses (see Rewrite.vb). The catalog of
' the connection string names the PostgreSQL database. Usage: SqlServerStandIn PORT [PG-CONNSTR]
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Public PgBase As String = "Host=127.0.0.1;Username=postgres"

    Sub Main(ByVal args As String())
        ' varchar values travel in code page 874 (see Tds.Collation).
        System.Text.Encoding.RegisterProvider(System.Text.CodePagesEncodingProvider.Instance)
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 14330)
        If args.Length > 1 Then PgBase = args(1)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Call New Session(client).Run())
            t.IsBackground = True
            t.Start()
        Loop
    End Sub
End Module
