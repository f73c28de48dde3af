''' <summary>
''' Drives both Fixer buttons, reads the batch files they write beside the program, and checks that
''' closing Form1 removes them.
''' </summary>
Public Class FixerTests
    <Fact>
    Public Sub EachButtonWritesItsFileAndClosingDeletesThem()
        Dim dir = Install()
        Dim f As Form1 = Nothing
        Dim page = OpenPage(Of Fixer)(f, Function(x) x.Label2)
        Dim vac = Path.Combine(Application.StartupPath, "vac.bat")
        Dim restart = Path.Combine(Application.StartupPath, "restart.bat")
        Try
            Click(page.Label1)
            Dim text = File.ReadAllText(vac)
            ' vac.bat must quote both the repair call and Steam.exe under the installed folder.
            Assert.Contains("""" & dir & "\bin\SteamService.exe"" /repair", text)
            Assert.Contains("""" & dir & "\Steam.exe""", text)
            Assert.Contains("Running vac.bat", page.RTT.Text)

            Click(page.Label2)
            text = File.ReadAllText(restart)
            ' restart.bat gets no extra steps, only the ending and restarting lines.
            Assert.DoesNotContain("SteamService", text)
            Assert.Contains("""" & dir & "\Steam.exe""", text)
            Assert.Contains("Running restart.bat", page.RTT.Text)
        Finally
            f.Close()
        End Try
        ' These checks come after Close in Finally, since the files are deleted on closing.
        Assert.False(File.Exists(vac))
        Assert.False(File.Exists(restart))
    End Sub
End Class
