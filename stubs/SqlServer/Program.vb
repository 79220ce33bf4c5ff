' Stands in for Microsoft SQL Server: a small TDS 7.4 server that forwards to PostgreSQL.
' Program.vb: listens on 127.0.0.1 and serves each client connection on a thread of its own.
' Usage: SqlServer [port = 14330] [PostgreSQL connection string]; the connection string may also come from
' the environment variable SYTEVO_PG, else Host=127.0.0.1;Port=$PGPORT (54330);Database=sytevo;Username=postgres.
Module Program

    Sub Main(args As String())
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 14330)
        Dim pg As String = If(args.Length > 1, args(1), Environment.GetEnvironmentVariable("SYTEVO_PG"))
        If String.IsNullOrEmpty(pg) Then
            Dim pgPort = If(Environment.GetEnvironmentVariable("PGPORT"), "54330")
            pg = "Host=127.0.0.1;Port=" & pgPort & ";Database=sytevo;Username=postgres"
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in on 127.0.0.1," & port & ", forwarding to " & pg)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New TdsSession(client, pg)
            Dim t As New Thread(AddressOf session.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub

End Module
