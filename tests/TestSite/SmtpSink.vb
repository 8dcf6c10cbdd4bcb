Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

''' <summary>A small SMTP server on a free loopback port that keeps each message it receives (the raw DATA text).</summary>
Public Class SmtpSink
    Implements IDisposable

    Public ReadOnly Property Port As Integer
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)

    Public Sub New()
        listener.Start()
        Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        Dim t As New Thread(AddressOf Serve) With {.IsBackground = True}
        t.Start()
    End Sub

    Private Sub Serve()
        Try
            Do
                Using client = listener.AcceptTcpClient(), stream = client.GetStream(),
                      reader As New StreamReader(stream), writer As New StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
                    writer.WriteLine("220 localhost")
                    Dim line As String = reader.ReadLine()
                    Do While line IsNot Nothing
                        If line.ToUpper().StartsWith("DATA") Then
                            writer.WriteLine("354 go on")
                            Dim data As New Text.StringBuilder()
                            line = reader.ReadLine()
                            Do While line IsNot Nothing AndAlso line <> "."
                                data.AppendLine(line) : line = reader.ReadLine()
                            Loop
                            SyncLock Messages : Messages.Add(data.ToString()) : End SyncLock
                            writer.WriteLine("250 queued")
                        ElseIf line.ToUpper().StartsWith("QUIT") Then
                            writer.WriteLine("221 bye") : Exit Do
                        ElseIf line.ToUpper().StartsWith("EHLO") Then
                            writer.WriteLine("250 localhost")
                        Else
                            writer.WriteLine("250 ok")
                        End If
                        line = reader.ReadLine()
                    Loop
                End Using
            Loop
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
    End Sub
End Class
