Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' A plain SMTP server on 127.0.0.1 for the mail tests: it accepts every message and keeps the
''' text of each (headers and body) as it was sent.
''' </summary>
Public Class SmtpServer
    Implements IDisposable

    ''' <summary>
    ''' Serve takes connections on this listener until Dispose stops it.
    ''' </summary>
    Private ReadOnly listener As TcpListener
    ''' <summary>
    ''' The worker thread writes to this list while the test thread reads it, so readers should lock
    ''' on Messages as Serve does.
    ''' </summary>
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>Listens on the port given, or on any free one.</summary>
    Public Sub New(Optional ByVal port As Integer = 0)
        ' Port 0 lets the system pick a free port, and the Port property reports the one actually
        ' bound.
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        ' The thread is a background thread, so a server that is never disposed does not keep the
        ' test process alive.
        Dim worker As New Threading.Thread(AddressOf Serve)
        worker.IsBackground = True
        worker.Start()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Private Sub Serve()
        Try
            Do
                ' Connections are served one at a time. The Using block closes each one before the
                ' next accept.
                Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                    Dim reader As New StreamReader(stream)
                    Dim writer As New StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
                    writer.WriteLine("220 localhost ready")
                    Do
                        Dim line As String = reader.ReadLine()
                        If line Is Nothing Then Exit Do
                        Dim command As String = line.ToUpperInvariant()
                        ' Only DATA and QUIT are acted on. Every other command, such as HELO, MAIL
                        ' or RCPT, gets a plain 250 reply.
                        If command.StartsWith("DATA") Then
                            writer.WriteLine("354 end with .")
                            Dim message As New System.Text.StringBuilder
                            line = reader.ReadLine()
                            ' Lines are collected until a lone "." or end of stream. They are
                            ' rejoined with AppendLine, so the stored text uses
                            ' Environment.NewLine rather than the CRLF that was sent.
                            Do While line IsNot Nothing AndAlso line <> "."
                                message.AppendLine(line)
                                line = reader.ReadLine()
                            Loop
                            SyncLock Messages
                                Messages.Add(message.ToString())
                            End SyncLock
                            writer.WriteLine("250 queued")
                        ElseIf command.StartsWith("QUIT") Then
                            writer.WriteLine("221 bye")
                            ' QUIT ends only this session. The outer loop goes back to waiting for
                            ' the next connection.
                            Exit Do
                        Else
                            writer.WriteLine("250 ok")
                        End If
                    Loop
                End Using
            Loop
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Stopping the listener makes the blocked AcceptTcpClient throw. Serve catches that and
        ' its thread ends.
        listener.Stop()
    End Sub
End Class
