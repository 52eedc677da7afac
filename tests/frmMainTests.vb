Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class frmMainTests

    <Fact>
    Public Sub SendWithAPortThatIsNotANumberSaysNotSent()
        ' The 100 ms timer ticks inside the message box's own modal loop, and both are disposed at
        ' the end of the Using block.
        Using form As New frmMain, closer As New Timer With {.Interval = 100}
            Dim shown As String = Nothing
            ' Closes the message box from inside its modal loop; Mono's keeps its text in msgbox_text.
            AddHandler closer.Tick, Sub()
                                        For Each f As Form In Application.OpenForms
                                            ' Any open form other than the main one is treated as
                                            ' the message box.
                                            If f IsNot form Then
                                                shown = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                                                f.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            form.Show()
            form.Controls("txtPort").Text = "abc"
            ' The timer must start before the click, because PerformClick does not return until
            ' the message box closes.
            closer.Start()
            CType(form.Controls("butSend"), Button).PerformClick()
            ' If no message box opened, shown stays Nothing and this assertion fails.
            Assert.Equal("Message not sent!", shown)
        End Using
    End Sub

End Class
