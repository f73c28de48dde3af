''' <summary>
''' Checks the PAK page, opened through Label4 over a fresh install copy for each test. On load it
''' lists and marks the pak files. Its buttons delete all of them, one chosen file, or the cache
''' folder's contents, and RTT reports each deletion.
''' </summary>
Public Class PAKTests
    Inherits PageTest(Of PAK)

    Public Sub New()
        MyBase.New(Function(x) x.Label4)
    End Sub

    Private Function Deleted(name As String) As String
        ' Builds the line that RTT shows for each deleted file.
        Return " -- Deleted " & name & " --"
    End Function

    ''' <summary>
    ''' Clicks a delete button while a file can't be removed, as one the running game holds: the
    ''' error is shown and the file stays.
    ''' </summary>
    Private Sub ClickWhileLocked(button As Label, file As String)
        ' chattr +i makes the file immutable, so the page's delete fails. The -i in Finally lifts
        ' this, so later clicks and cleanup can remove the file.
        Dim attr = Sub(flag As String)
                       Dim p = Process.Start("chattr", flag & " """ & file & """")
                       p.WaitForExit()
                       Assert.Equal(0, p.ExitCode)
                   End Sub
        attr("+i")
        Try
            ' The failing delete opens an error box, which this call closes.
            ClickClosingDialog(button)
        Finally
            attr("-i")
        End Try
        Assert.True(IO.File.Exists(file))
    End Sub

    <Fact>
    Public Sub LoadMarksThePresentFiles()
        Dim paks = {"pak01_000.vpk", "pak01_001.vpk", "pak01_002.vpk"}
        ' Only the three pak01_0xx files are marked and offered. pak01_dir.vpk is left out of both
        ' lists.
        Assert.Equal(paks, page.CheckedListBox1.CheckedItems.Cast(Of String)())
        Assert.Equal({"ClientRegistry.blob"}.Concat(paks), page.ComboBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub DeleteAllDeletesEachListedFileOnce()
        Click(page.Label1)
        ' RTT is replaced on each click, so the second run shows only the heading: nothing is left
        ' to delete.
        Assert.Equal({" -- Deleting PAK files --", Deleted("pak01_000.vpk"), Deleted("pak01_001.vpk"), Deleted("pak01_002.vpk")}, page.RTT.Lines)
        Assert.Equal({"pak01_dir.vpk"}, Directory.GetFiles(Csgo(dir)).Select(AddressOf Path.GetFileName))
        Click(page.Label1)
        Assert.Equal({" -- Deleting PAK files --"}, page.RTT.Lines)
    End Sub

    <Fact>
    Public Sub DeleteOneDeletesTheChosenFile()
        Click(page.Label2)
        ' With nothing selected, the click writes nothing.
        Assert.Equal("", page.RTT.Text)

        page.ComboBox1.SelectedItem = "ClientRegistry.blob"
        Click(page.Label2)
        Assert.False(File.Exists(Path.Combine(dir, "ClientRegistry.blob")))
        ' ClientRegistry.blob lies in the install folder itself, and its message carries a leading
        ' slash, unlike the pak files' messages.
        Assert.EndsWith(Deleted("/ClientRegistry.blob"), page.RTT.Text)

        page.ComboBox1.SelectedItem = "pak01_002.vpk"
        ClickWhileLocked(page.Label2, Path.Combine(Csgo(dir), "pak01_002.vpk"))

        page.ComboBox1.SelectedItem = "pak01_001.vpk"
        Click(page.Label2)
        Assert.False(File.Exists(Path.Combine(Csgo(dir), "pak01_001.vpk")))
        ' The earlier failed delete left pak01_002.vpk in place.
        Assert.True(File.Exists(Path.Combine(Csgo(dir), "pak01_002.vpk")))
        Assert.EndsWith(Deleted("pak01_001.vpk"), page.RTT.Text)
    End Sub

    <Fact>
    Public Sub DeleteCacheLeavesItEmpty()
        ClickWhileLocked(page.Label3, Path.Combine(Csgo(dir), "cache", "cache.dat"))
        ' A locked cache file stops the deletion before any message is written.
        Assert.Equal("", page.RTT.Text)
        Click(page.Label3)
        ' The second click empties the cache folder but keeps the folder itself.
        Assert.Empty(Directory.GetFileSystemEntries(Path.Combine(Csgo(dir), "cache")))
        Assert.EndsWith(" -- Deleted csgo/cache directory --", page.RTT.Text)
    End Sub
End Class
