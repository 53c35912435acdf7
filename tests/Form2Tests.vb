Imports Xunit

''' <summary>
''' Two xUnit tests. The first runs the built assembly under mono, waits, and uses xwininfo to check
''' that a window with the version title is open. The second shows the form in-process, clicks
''' Button1 with a malformed serial and with an empty one, and reads the result back from TextBox1.
''' </summary>
Public Class Form2Tests

    <Fact>
    Public Sub ProgramStartsAndStaysUpWithItsHelpWindow()
        Dim program = Process.Start("mono", """" & GetType(MelodyGeneza.Form2).Assembly.Location & """")
        Try
            ' A fixed wait gives the window time to appear before checking.
            Threading.Thread.Sleep(5000)
            Assert.False(program.HasExited, "the program ended at once")
            Dim find = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Assert.Contains("Melody Geneza   v.1.0", find.StandardOutput.ReadToEnd())
        Finally
            ' Kept in Finally so a failed assertion still stops the process.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub WrongOrEmptySerialIsRefused()
        Using form As New MelodyGeneza.Form2
            form.Show()
            Dim serial = form.Controls("TextBox1")
            For Each entry In {"1234-5678-ABCD-EFGH-IJKL", ""}
                serial.Text = entry
                CType(form.Controls("Button1"), System.Windows.Forms.Button).PerformClick()
                ' The refusal message is expected in the serial box itself.
                Assert.Equal("Wrong serial number !", serial.Text)
            Next
        End Using
    End Sub
End Class
