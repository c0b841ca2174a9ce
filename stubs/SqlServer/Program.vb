' Stand-in for SQL Server, which can't be had off Windows here. It listens on 127.0.0.1, speaks
' the part of TDS that Mono's System.Data.SqlClient sends, and hands every statement on to SQLite
' in one database file, which it creates from the given T-SQL schema when the file is new.
'
'     mono SqlServer.exe PORT DATABASE-FILE SCHEMA-FILE
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Function Main(args() As String) As Integer
        If args.Length <> 3 Then
            Console.Error.WriteLine("usage: SqlServer.exe PORT DATABASE-FILE SCHEMA-FILE")
            Return 2
        End If
        Dim database As New SqliteDatabase(args(1), args(2))
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("SQL Server stand-in on 127.0.0.1:" & args(0) & ", database " & args(1))
        Do
            Dim session As New TdsSession(listener.AcceptTcpClient(), database)
            Dim worker As New Thread(AddressOf session.Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Function

End Module
