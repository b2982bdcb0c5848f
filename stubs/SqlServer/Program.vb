' SQL Server stand-in: SQL Server can't run here. This console program listens on loopback port
' 1433, speaks TDS as Mono's System.Data.SqlClient does (see Tds.vb) and hands every statement,
' translated from the T-SQL that the program uses (see TSql.vb), to SQLite in the database file
' named on its command line. A new file is created from src/doctor.sql.
' Usage: SqlServer <database file>
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program

    ' One SQLite connection serves every client, one statement at a time.
    Friend Db As SqliteConnection
    Friend ReadOnly DbLock As New Object

    Function Main(args As String()) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: SqlServer <database file>")
            Return 2
        End If
        Dim isNew = Not IO.File.Exists(args(0))
        Db = New SqliteConnection("Data Source=" & args(0))
        Db.Open()
        TSql.AddFunctions(Db)
        If isNew Then
            Dim schema = IO.File.ReadAllText(IO.Path.Combine(AppContext.BaseDirectory, "doctor.sql"))
            Using cmd = Db.CreateCommand()
                cmd.CommandText = TSql.Translate(schema)
                cmd.ExecuteNonQuery()
            End Using
        End If
        Dim listeners As New List(Of TcpListener)
        For Each address In {IPAddress.Loopback, IPAddress.IPv6Loopback}
            Try
                Dim listener As New TcpListener(address, 1433)
                listener.Start()
                listeners.Add(listener)
            Catch ex As SocketException When address.Equals(IPAddress.IPv6Loopback)
                ' No IPv6 on this machine: 127.0.0.1 is enough.
            End Try
        Next
        Console.WriteLine("listening on port 1433, database " & args(0))
        For Each listener In listeners
            Dim accepting As New Thread(Sub() Accept(listener)) With {.IsBackground = True}
            accepting.Start()
        Next
        Thread.Sleep(Timeout.Infinite)
        Return 0
    End Function

    Private Sub Accept(listener As TcpListener)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            session.Start()
        Loop
    End Sub

    Private Sub Serve(client As TcpClient)
        Using client
            Try
                Dim tds As New Tds(client.GetStream())
                Do
                    Dim message = tds.ReadMessage()
                    If message Is Nothing Then Exit Do
                    tds.Answer(message)
                Loop
            Catch ex As IO.IOException
                ' The client went away.
            End Try
        End Using
    End Sub

End Module
