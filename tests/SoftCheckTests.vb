''' <summary>
''' Starts a copy of sleep named nod32 and checks that the check page counts it on the matching line
''' of its report.
''' </summary>
Public Class SoftCheckTests
    <Fact>
    Public Sub CountsARunningProgramOneEntryALine()
        Install()
        ' A random temp folder keeps the copy apart, and the process name comes from its file
        ' name.
        Dim nod32 = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName(), "nod32")
        Directory.CreateDirectory(Path.GetDirectoryName(nod32))
        File.Copy("/bin/sleep", nod32)
        Dim p = Process.Start(nod32, "60")
        Dim f As Form1 = Nothing
        Try
            Dim page = OpenPage(Of SoftCheck)(f, Function(x) x.Label3)
            Dim lines = page.RichTextBox1.Text.Split(ChrW(10))
            Assert.Equal("AVG Anti-virus: 0 processes running...", lines(0))
            Assert.Equal("Nod32 Anti-virus: 1 processes running...", lines(2))
            Assert.Equal("CCleaner: 0 processes running...", lines(7))
            Assert.Equal(9, lines.Length)
        Finally
            ' The copy is killed in Finally, so the sleeping process never outlives a failed
            ' assertion.
            p.Kill()
            If f IsNot Nothing Then f.Close()
        End Try
    End Sub
End Class
