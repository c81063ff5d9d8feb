' Stand-in for Microsoft SQL Server, used by BankPaider through System.Data.SqlClient.
' It listens on 127.0.0.1, speaks the part of TDS that SqlClient uses (pre-login without
' encryption, login, SQL batches, sp_executesql RPCs) and keeps the data in SQLite.
'
' Usage: SqlServerStandIn --port 14330 --db paider.sqlite [--schema PaiderNew.sql] [--trace]
'   --schema  T-SQL script run when the database file is new (CREATE TABLE, triggers, INSERTs).
'   --trace   writes every packet and statement to standard error.
Imports System.Net
Imports System.Net.Sockets
Imports System.Runtime.InteropServices
Imports System.Threading

Module Program

    Public Trace As Boolean
    Private _signals As PosixSignalRegistration()

    Function Main(args As String()) As Integer
        Dim port = 14330
        Dim dbPath = "PaiderNew.sqlite"
        Dim schemaPath As String = Nothing
        Dim i = 0
        While i < args.Length
            Select Case args(i)
                Case "--port" : i += 1 : port = Integer.Parse(args(i))
                Case "--db" : i += 1 : dbPath = args(i)
                Case "--schema" : i += 1 : schemaPath = args(i)
                Case "--trace" : Trace = True
                Case Else
                    Console.Error.WriteLine("usage: SqlServerStandIn --port N --db FILE [--schema SCRIPT.sql] [--trace]")
                    Return 2
            End Select
            i += 1
        End While

        If schemaPath IsNot Nothing AndAlso Not IO.File.Exists(schemaPath) Then
            Console.Error.WriteLine("schema script not found: " & schemaPath)
            Return 1
        End If
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim engine As New SqlEngine(dbPath, schemaPath)
        ' On SIGTERM or Ctrl+C the database is closed, which folds the write-ahead log into the file.
        Dim stopHandler As Action(Of PosixSignalContext) = Sub(c)
                                                               engine.Close()
                                                               Console.WriteLine("SQL Server stand-in stopped")
                                                           End Sub
        _signals = {PosixSignalRegistration.Create(PosixSignal.SIGTERM, stopHandler), PosixSignalRegistration.Create(PosixSignal.SIGINT, stopHandler)}
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", database " & dbPath)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New TdsSession(client, engine)
            Dim t As New Thread(AddressOf session.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Function

    Public Sub Log(text As String)
        If Trace Then Console.Error.WriteLine(text)
    End Sub

End Module
