Public Class frmMain

    Private cUDPClient As New clientUDP

    Private Sub butSend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butSend.Click
        Dim myData As Byte()
        Dim myPort As Integer
        ' ASCII gives one byte per character and turns non-ASCII characters into '?', so
        ' "café" sends 4 bytes.
        myData = System.Text.Encoding.ASCII.GetBytes(txtData.Text)

        ' A port that isn't a whole number reports "Message not sent!" like any other failure.
        If Integer.TryParse(txtPort.Text, myPort) AndAlso cUDPClient.send(txtIPAddress.Text, myPort, myData) = True Then
            MessageBox.Show("Message sent!")
        Else
            MessageBox.Show("Message not sent!")
        End If
    End Sub

    Private Sub txtData_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtData.TextChanged

    End Sub
End Class
