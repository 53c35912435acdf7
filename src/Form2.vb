''' <summary>
''' Compares the text box entry with one fixed serial when the button is clicked, then replaces that
''' entry with a success or failure message.
''' </summary>
Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "23QW-8TYW-49TP-47ZX-BM36" Then

            ' The message replaces the entry, so clicking again tests the message itself and
            ' reports a wrong serial.
            TextBox1.Text = "Successful Registration, Thank You."

        Else
            TextBox1.Text = "Wrong serial number !"
        End If

    End Sub
End Class
