' Stand-in for the SQL Server that holds the Clinical, FormViewer and iform_data databases.
' Usage: SqlServer.exe <port> <data folder> <Database>=<schema.sql> ...
' Listens on 127.0.0.1 and serves each client connection with a TdsSession.
Module Program
    Sub Main(args As String())
        Dim port = Integer.Parse(args(0))
        Directory.CreateDirectory(args(1))
        For Each pair In args.Skip(2)
            Dim p = pair.Split("="c)
            SqliteStore.Add(p(0), Path.Combine(args(1), p(0) & ".sqlite"), p(1))
        Next
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Call New TdsSession(client).Run())
            t.IsBackground = True
            t.Start()
        Loop
    End Sub
End Module
