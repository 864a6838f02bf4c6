' Stand-in for SpamAssassin's daemon (spamd), which is not to be had here: a server on 127.0.0.1,
' on a free port, that answers each PING with PONG as spamd does, and closes the connection.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Friend NotInheritable Class SpamdServer
    Implements IDisposable

    Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)
    Friend ReadOnly Port As Integer

    Friend Sub New()
        listener.Start()
        Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        Dim thread As New Thread(AddressOf Serve) With {.IsBackground = True}
        thread.Start()
    End Sub

    Private Sub Serve()
        Try
            Do
                Using client As TcpClient = listener.AcceptTcpClient()
                    Dim stream As NetworkStream = client.GetStream()
                    Dim reader As New StreamReader(stream, Encoding.ASCII)
                    Dim request As String = reader.ReadLine()
                    Do While reader.ReadLine() <> ""
                    Loop
                    If request IsNot Nothing AndAlso request.StartsWith("PING ") Then
                        Dim answer As Byte() = Encoding.ASCII.GetBytes("SPAMD/1.5 0 PONG" & vbCrLf)
                        stream.Write(answer, 0, answer.Length)
                    End If
                End Using
            Loop
        Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException OrElse TypeOf ex Is IOException
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
    End Sub
End Class
