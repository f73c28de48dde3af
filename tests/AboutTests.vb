''' <summary>
''' Checks the About page, which the base class opens through Label1 over a fresh install copy.
''' Label10 and Label11 re-read the folders that Install registered. Label9 and Label12 take a
''' folder from a dialog. Each button accepts a folder only where the expected files are found.
''' </summary>
Public Class AboutTests
    Inherits PageTest(Of About)

    Public Sub New()
        MyBase.New(Function(x) x.Label1)
    End Sub

    <Fact>
    Public Sub AutoTakesTheRegistryPathOnlyWhereSteamIs()
        ' On load, both boxes already show the detected folders.
        Assert.Equal(dir, page.TextBox1.Text)
        Assert.Equal(f.csgopath, page.TextBox2.Text)
        Dim csgopath = f.csgopath
        ' Both paths are spoiled first, so the clicks have to set them again.
        f.steampath = "elsewhere"
        f.csgopath = "elsewhere"
        Click(page.Label10)
        Click(page.Label11)
        Assert.Equal(dir, f.steampath)
        Assert.Equal(csgopath, f.csgopath)

        ' Without these files, the same clicks leave both paths as they are.
        File.Delete(Path.Combine(dir, "Steam.exe"))
        File.Delete(Path.Combine(Csgo(dir), "pak01_dir.vpk"))
        f.steampath = "elsewhere"
        f.csgopath = "elsewhere"
        Click(page.Label10)
        Click(page.Label11)
        Assert.Equal("elsewhere", f.steampath)
        Assert.Equal("elsewhere", f.csgopath)
    End Sub

    ''' <summary>Picks a folder in the modal dialog that the button opens.</summary>
    Private Sub SetCustom(button As Label, folder As String)
        ' The handler reads SelectedPath after the dialog closes, so presetting it acts as the
        ' user's choice.
        page.FBD.SelectedPath = folder
        ClickClosingDialog(button)
    End Sub

    <Fact>
    Public Sub SetCustomTakesOnlyASteamOrCsgoFolder()
        f.steampath = "elsewhere"
        f.csgopath = "elsewhere"
        ' Each folder goes to the other's button, so both are rejected.
        SetCustom(page.Label9, Csgo(dir))
        SetCustom(page.Label12, dir)
        Assert.Equal("Unable to locate steam folder >", page.TextBox1.Text)
        Assert.Equal("Unable to locate csgo folder >", page.TextBox2.Text)
        Assert.Equal("elsewhere", f.steampath)
        Assert.Equal("elsewhere", f.csgopath)

        SetCustom(page.Label9, dir)
        SetCustom(page.Label12, Csgo(dir))
        Assert.Equal(dir, f.steampath)
        ' TextBox2 is compared with the bare folder, but the check below passes only if csgopath
        ' ends in a separator.
        Assert.Equal(Csgo(dir), page.TextBox2.Text)
        ' The pages append file names to csgopath directly.
        Assert.True(File.Exists(f.csgopath & "pak01_dir.vpk"))
    End Sub
End Class
