''' <summary>
''' Checks how Form1 finds the install folder on load, and whether its buttons put a page into
''' loada. When no folder is found, loda stays 0 and no page opens.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub LoadFindsSteamAndEachButtonOpensItsPage()
        Dim dir = Install()
        Dim f = Open()
        Try
            Assert.Equal(dir, f.steampath)
            Assert.EndsWith("/", f.csgopath)
            Assert.True(File.Exists(f.csgopath & "pak01_dir.vpk"))
            ' loda is 1 once a folder is found, and Fixer is shown first.
            Assert.Equal(1, f.loda)
            Assert.IsType(Of Fixer)(f.loada.Controls(0))
            Click(f.Label3)
            Assert.IsType(Of SoftCheck)(f.loada.Controls(0))
            Click(f.Label4)
            Assert.IsType(Of PAK)(f.loada.Controls(0))
            Click(f.Label1)
            Assert.IsType(Of About)(f.loada.Controls(0))
            Click(f.Label2)
            ' Single proves that the earlier page was replaced, not stacked.
            Assert.IsType(Of Fixer)(f.loada.Controls.Cast(Of Control).Single())
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub WithoutSteamNoPageOpens()
        ' Removing InstallPath leaves Form1 nothing to find in the registry.
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Valve\Steam").DeleteValue("InstallPath", False)
        Dim f = Open()
        Try
            Assert.Equal(0, f.loda)
            Click(f.Label4)
            Assert.Empty(f.loada.Controls)
        Finally
            f.Close()
        End Try

        ' A folder that has the game but no Steam.exe sets csgopath only.
        Dim dir = Install()
        ' With Steam.exe gone, steampath stays Nothing while csgopath is still set. That alone
        ' keeps Label2 from opening a page.
        File.Delete(Path.Combine(dir, "Steam.exe"))
        f = Open()
        Try
            Assert.Equal(0, f.loda)
            Assert.Null(f.steampath)
            Assert.NotNull(f.csgopath)
            Click(f.Label2)
            Assert.Empty(f.loada.Controls)
        Finally
            f.Close()
        End Try
    End Sub
End Class
