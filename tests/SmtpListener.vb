Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

''' <summary>
''' A tiny SMTP server on 127.0.0.1 for the email window's tests: it takes one message and keeps its
''' envelope and text.
''' </summary>
Public Class SmtpListener
    Public ReadOnly Port As Integer
    Public Envelope As New List(Of String)
    Public Data As String = ""
    Private ReadOnly listener As TcpListener
    Private ReadOnly worker As Thread

    Public Sub New()
        ' Port 0 lets the system choose a free loopback port. The chosen port is read back from
        ' LocalEndpoint so callers know where to connect.
        listener = New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        ' The worker is a background thread, so a test that never connects does not keep the
        ' process alive.
        worker = New Thread(AddressOf Serve) With {.IsBackground = True}
        worker.Start()
    End Sub

    Private Sub Serve()
        ' Only one connection is accepted, and the listener is stopped when it ends, so each
        ' instance serves a single session.
        Using client As TcpClient = listener.AcceptTcpClient()
            client.ReceiveTimeout = 10000
            Dim stream As NetworkStream = client.GetStream()
            Dim reader As New StreamReader(stream)
            Dim writer As New StreamWriter(stream) With {.NewLine = vbCrLf, .AutoFlush = True}
            writer.WriteLine("220 localhost")
            Do
                Dim line As String = reader.ReadLine()
                If line Is Nothing Then Exit Do
                Dim verb As String = line.Split(" "c)(0).ToUpperInvariant()
                If verb = "DATA" Then
                    writer.WriteLine("354 go on")
                    Dim text As New Text.StringBuilder
                    Do
                        line = reader.ReadLine()
                        ' The message body is every line up to a lone dot, joined with
                        ' AppendLine's newline.
                        If line = "." Then Exit Do
                        text.AppendLine(line)
                    Loop
                    Data = text.ToString()
                    writer.WriteLine("250 queued")
                ElseIf verb = "QUIT" Then
                    writer.WriteLine("221 bye")
                    Exit Do
                Else
                    ' Only MAIL and RCPT lines are kept, verbatim; every other command gets a 250
                    ' reply.
                    If verb = "MAIL" Or verb = "RCPT" Then Envelope.Add(line)
                    writer.WriteLine("250 ok")
                End If
            Loop
        End Using
        listener.Stop()
    End Sub
End Class
