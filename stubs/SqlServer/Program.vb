' Stand-in for SQL Server: a small TDS server over SQLite, so that belviBex's TableAdapters
' (System.Data.SqlClient) can run where no SQL Server can. Not the real product; no security at all.
'
' Build:  dotnet build stubs/SqlServer/SqlServerStandIn.vbproj -c Release
' Start:  mono stubs/SqlServer/bin/Release/net48/SqlServerStandIn.exe --port 1433 --db belvibex_standin.db --schema PATH/TO/SCHEMA.sql
'         --schema is needed only when the database file does not exist yet; the T-SQL script (GO batches,
'         CREATE TABLE with IDENTITY, views, scalar functions, INSERTs) is then rewritten for SQLite and run.
' Client: Data Source=127.0.0.1,1433;Initial Catalog=BELVIBEX;User ID=belvibex;Password=belvibex;Encrypt=False;Pooling=False
'         Any user name and password are accepted; the connection is never encrypted.
Option Strict On
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Function Main(args As String()) As Integer
        Dim port = 1433
        Dim db = "belvibex_standin.db"
        Dim schema As String = Nothing
        Dim i = 0
        While i < args.Length
            Dim a = args(i)
            Dim v = If(i + 1 < args.Length, args(i + 1), "")
            Select Case a
                Case "--port" : port = Integer.Parse(v) : i += 1
                Case "--db" : db = v : i += 1
                Case "--schema" : schema = v : i += 1
                Case Else
                    Console.Error.WriteLine("usage: mono SqlServerStandIn.exe [--port N] [--db FILE] [--schema FILE.sql]")
                    Return 2
            End Select
            i += 1
        End While
        Dim engine As SqlEngine
        Try
            engine = New SqlEngine(IO.Path.GetFullPath(db), schema)
        Catch ex As Exception
            Console.Error.WriteLine("cannot open database: " & ex.Message)
            Return 1
        End Try
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", database " & IO.Path.GetFullPath(db))
        While True
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim t As New Thread(Sub() Call New Tds(client, engine).Run())
            t.IsBackground = True
            t.Start()
        End While
        Return 0
    End Function
End Module
