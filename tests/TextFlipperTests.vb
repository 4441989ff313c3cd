''' <summary>
''' Checks the flipper two ways: launched under mono, it must stay running; set on the form, the top
''' box's text must appear reversed, with upside-down look-alikes, in the bottom box.
''' </summary>
Public Class TextFlipperTests
    <Fact>
    Public Sub StartOpensTheWindowAndKeepsRunning()
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DrataTor.exe")
        Using program As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            ' Still running after five seconds counts as a pass, and the process is then killed.
            Dim ended As Boolean = program.WaitForExit(5000)
            If Not ended Then program.Kill()
            Assert.False(ended, "DrataTor.exe ended at its start")
        End Using
    End Sub

    <Fact>
    Public Sub FlipsTheTopBoxIntoTheBottomBox()
        Using form As New DrataTor.Text_Flipper()
            form.Controls("TextBox1").Text = "Quip? bad, pun\d"
            ' Reversed, then mapped: "d\" becomes "p/", "?" becomes "¿", and "Q" stays.
            Assert.Equal("p/und 'pɐq ¿dınQ", form.Controls("TextBox2").Text)
            ' Empty input must clear the output.
            form.Controls("TextBox1").Text = ""
            Assert.Equal("", form.Controls("TextBox2").Text)
        End Using
    End Sub
End Class
