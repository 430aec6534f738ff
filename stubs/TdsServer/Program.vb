' Stand-in for SQL Server (stubs/): listens on localhost for the TDS protocol that the project's
' SqlClient speaks and hands every statement to MariaDB through MySqlConnector.
' Usage: TdsServer [port] [MariaDB connection string]; port 1433 and the testAW account on
' 127.0.0.1 by default. The TDS login's catalog becomes the MariaDB database.

Module Program

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 1433)
        Dim mariaDb As String = If(args.Length > 1, args(1), "Server=127.0.0.1;User ID=testAW;Password=testAW")
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("TDS stand-in listening on localhost:" & port)
        Do
            Dim session As New TdsSession(listener.AcceptTcpClient(), mariaDb)
            Dim serving As New Thread(AddressOf session.Run) With {.IsBackground = True}
            serving.Start()
        Loop
    End Sub
End Module
