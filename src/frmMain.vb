Public Class frmMain

    Private cCUPClient As New clientUDP

    Private Sub butSend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butSend.Click
        Dim myData As Byte()
        ' ASCII gives one byte per character and turns non-ASCII characters into '?', so
        ' "café" sends 4 bytes.
        myData = System.Text.Encoding.ASCII.GetBytes(txtData.Text)

        If cCUPClient.send(txtIPAddress.Text, CInt(txtPort.Text), myData) = True Then
            MessageBox.Show("Message sent!")
        Else
            MessageBox.Show("Message not sent!")
        End If
    End Sub

    Private Sub txtData_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtData.TextChanged

    End Sub
End Class
