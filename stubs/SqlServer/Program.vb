' Stand-in for SQL Server, written from the program's calls: listens for TDS and hands each request to MariaDB.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Public MariaDbPort As String = "3306"
    Public Trace As Boolean = False
    ' The code page of the client's VARCHAR text (see TdsWriter.Collation).
    Public Thai As Encoding

    ' Usage: SqlServer [port]. The port may also come from TDS_PORT; MariaDB's port from MARIADB_PORT.
    Sub Main(args As String())
        Dim port As Integer = 1433
        If Environment.GetEnvironmentVariable("TDS_PORT") <> "" Then port = CInt(Environment.GetEnvironmentVariable("TDS_PORT"))
        If args.Length > 0 Then port = CInt(args(0))
        If Environment.GetEnvironmentVariable("MARIADB_PORT") <> "" Then MariaDbPort = Environment.GetEnvironmentVariable("MARIADB_PORT")
        Trace = Environment.GetEnvironmentVariable("TDS_TRACE") = "1"
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Thai = Encoding.GetEncoding(874)

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", MariaDB on 127.0.0.1:" & MariaDbPort)
        Dim spid As Integer = 50
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            spid += 1
            Dim session As New TdsSession(client, spid)
            Dim t As New Thread(AddressOf session.Run)
            t.IsBackground = True
            t.Start()
        Loop
    End Sub

    Sub Log(text As String)
        SyncLock GetType(Program)
            Console.WriteLine(DateTime.Now.ToString("HH:mm:ss") & " " & text)
        End SyncLock
    End Sub

End Module
