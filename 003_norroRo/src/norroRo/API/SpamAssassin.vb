Imports System.IO
Imports System.Net.Sockets
Imports System.Text

Namespace Global.norroRo.API
    ''' <summary>
    ''' The spam filter's link to SpamAssassin's daemon (spamd), over its SPAMC protocol.
    ''' </summary>
    Public Class SpamAssassin
        ''' <summary>
        ''' Whether spamd answers at the host and port: it is asked PING and must say PONG. A
        ''' refused or silent connection, or any other answer, is no.
        ''' </summary>
        Public Shared Function Ping(host As String, port As Integer, timeoutMilliseconds As Integer) As Boolean
            Try
                Using client As New TcpClient()
                    If Not client.ConnectAsync(host, port).Wait(timeoutMilliseconds) Then Return False
                    client.ReceiveTimeout = timeoutMilliseconds
                    Dim stream As NetworkStream = client.GetStream()
                    Dim request As Byte() = Encoding.ASCII.GetBytes("PING SPAMC/1.5" & vbCrLf & vbCrLf)
                    stream.Write(request, 0, request.Length)
                    Dim answer As String = New StreamReader(stream, Encoding.ASCII).ReadLine()
                    Return answer IsNot Nothing AndAlso answer.StartsWith("SPAMD/") AndAlso answer.EndsWith(" PONG")
                End Using
            Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is IOException OrElse TypeOf ex Is AggregateException
                Return False
            End Try
        End Function
    End Class
End Namespace
