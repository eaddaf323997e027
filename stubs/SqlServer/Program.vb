' Stand-in for SQL Server, for running and testing Hanumaan Jyotish where no SQL Server can be had.
' It listens on 127.0.0.1, speaks the part of the TDS protocol that System.Data.SqlClient uses
' (pre-login without encryption, login, SQL batches and sp_executesql calls with parameters) and
' hands every query to an in-memory SQLite database through Microsoft.Data.Sqlite.
' Usage: dotnet run --project stubs/SqlServer -- [--port N] [script.sql ...]
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program
    ReadOnly Db As New SqliteConnection("Data Source=:memory:")

    Sub Main(args As String())
        Dim port = 1433
        Db.Open()
        Dim k = 0
        While k < args.Length
            If args(k) = "--port" Then
                k += 1
                port = Integer.Parse(args(k))
            Else
                ' The schema and any script of rows run once, before the first client.
                Using cmd As New SqliteCommand(IO.File.ReadAllText(args(k)), Db)
                    cmd.ExecuteNonQuery()
                End Using
            End If
            k += 1
        End While
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim worker As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            worker.Start()
        Loop
    End Sub

    ''' <summary>
    ''' Answers one client's messages until it disconnects.
    ''' </summary>
    Sub Serve(client As TcpClient)
        Using client
            Dim stream = client.GetStream()
            Try
                Do
                    Dim type As Byte
                    Dim message = Tds.ReadMessage(stream, type)
                    If message Is Nothing Then Exit Do
                    Dim reply As New Tds.Writer()
                    Try
                        Select Case type
                            Case Tds.PreLogin
                                reply.PreLoginResponse()
                            Case Tds.Login7
                                reply.LoginResponse()
                            Case Tds.SqlBatch
                                Dim headers = Tds.HeadersLength(message)
                                Dim sql = Text.Encoding.Unicode.GetString(message, headers, message.Length - headers)
                                Execute(reply, sql, New List(Of SqliteParameter), False)
                            Case Tds.Rpc
                                Dim sql As String = Nothing
                                Dim parameters = Tds.ReadRpc(message, sql)
                                Execute(reply, sql, parameters, True)
                            Case Tds.Attention
                                reply.Done(Tds.DoneToken, Tds.DoneAttn, 0)
                            Case Else
                                Throw New NotSupportedException("Unsupported TDS message type " & type)
                        End Select
                    Catch ex As NotSupportedException
                        reply.Clear()
                        reply.Error(ex.Message)
                        reply.Done(Tds.DoneToken, Tds.DoneError, 0)
                    End Try
                    reply.Send(stream)
                Loop
            Catch ex As IO.IOException
                ' The client went away.
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Runs one batch on SQLite and writes each result set it returns, then the closing tokens.
    ''' </summary>
    Sub Execute(reply As Tds.Writer, sql As String, parameters As List(Of SqliteParameter), isRpc As Boolean)
        Dim inner = If(isRpc, Tds.DoneInProcToken, Tds.DoneToken)
        Dim status = 0
        Try
            SyncLock Db
                Using cmd As New SqliteCommand(sql, Db)
                    cmd.Parameters.AddRange(parameters)
                    Using reader = cmd.ExecuteReader()
                        Dim sets = 0
                        Do
                            If reader.FieldCount > 0 Then
                                reply.ResultSet(reader, inner)
                                sets += 1
                            End If
                        Loop While reader.NextResult()
                        If sets = 0 Then reply.Done(inner, Tds.DoneMore Or Tds.DoneCount, reader.RecordsAffected)
                    End Using
                End Using
            End SyncLock
        Catch ex As Exception
            ' What the failed batch wrote so far is dropped; the client gets the error alone.
            reply.Clear()
            reply.Error(ex.Message)
            status = Tds.DoneError
        End Try
        If isRpc Then
            reply.ReturnStatus(If(status = 0, 0, 1))
            reply.Done(Tds.DoneProcToken, status, 0)
        Else
            reply.Done(Tds.DoneToken, status, 0)
        End If
    End Sub
End Module
