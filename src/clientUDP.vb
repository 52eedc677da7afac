Imports System
Imports System.Net.Sockets

Public Class clientUDP

    ''' <summary>
    ''' True only means the datagram left through the local socket; UDP gives no delivery
    ''' acknowledgement.
    ''' </summary>
    Public Function send(ByVal iHost As String, ByVal iPort As Integer, ByVal iData As Byte()) As Boolean
        Dim c As UdpClient = Nothing
        Try
            ' Construct the data.
            c = New UdpClient

            ' Connect to the desired address.
            c.Connect(iHost, iPort)

            ' Write the data.
            c.Send(iData, iData.Length)

            ' Clear the network buffer.
            c.Close()

            ' Disable the network buffer.
            c = Nothing

            ' Return success.
            Return True
        Catch
            ' Any exception, such as an unresolvable host or an out-of-range port, is reported
            ' as False.
            If Not c Is Nothing Then
                c.Close()
                c = Nothing
            End If

            ' Return failure.
            Return False
        End Try

    End Function

End Class
