Imports System.Net
Imports System.Net.Sockets
Imports Xunit

Public Class clientUDPTests

    <Fact>
    Public Sub SendDeliversTheBytesAsOneDatagram()
        ' Port 0 lets the system choose a free loopback port, which is then read back from the
        ' bound endpoint.
        Using listener As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
            ' With a five-second timeout, Receive throws instead of hanging if no datagram
            ' arrives.
            listener.Client.ReceiveTimeout = 5000
            Dim port As Integer = CType(listener.Client.LocalEndPoint, IPEndPoint).Port
            Dim data As Byte() = System.Text.Encoding.ASCII.GetBytes("hello")

            Assert.True(New clientUDP().send("127.0.0.1", port, data))

            Dim from As New IPEndPoint(IPAddress.Any, 0)
            Assert.Equal(data, listener.Receive(from))
        End Using
    End Sub

    <Fact>
    Public Sub SendToAnOutOfRangePortAnswersFalse()
        ' 70000 is above the highest UDP port, 65535; send must return False.
        Assert.False(New clientUDP().send("127.0.0.1", 70000, New Byte() {1}))
    End Sub

End Class
