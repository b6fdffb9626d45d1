Imports System.Net.NetworkInformation

''' <summary>
''' Pings a PC. RoundTrip returns the round trip in milliseconds, above TimeOut when nothing answers.
''' </summary>
Public Class Ping
    Public Const TimeOut As Integer = 1000

    Public Function RoundTrip(ByVal Host As String) As Integer
        'a new sender each call, so the poll threads can ping at the same time
        Try
            Using p As New System.Net.NetworkInformation.Ping
                Dim reply As PingReply = p.Send(Host, TimeOut)
                If reply.Status = IPStatus.Success Then Return CInt(reply.RoundtripTime)
            End Using
        Catch ex As PingException
            'the network can't be reached
        Catch ex As Net.Sockets.SocketException
            'the name doesn't resolve
        End Try
        Return Integer.MaxValue
    End Function

End Class
