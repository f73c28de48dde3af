''' <summary>
''' Finds which file names listed in ListBox1 exist under Form1.csgopath, ticks the matching entries
''' in CheckedListBox1 and copies them into ListBox2 and ComboBox1 so the user can delete them. On
''' load it also offers ClientRegistry.blob, which is looked up under Form1.steampath instead.
''' Label1 deletes every file in ListBox2, Label2 deletes only the file chosen in ComboBox1, and
''' Label3 recycles and recreates the cache directory. Each action appends a line to RTT and shows
''' any exception in a message box.
''' </summary>
Public Class PAK

    Private Sub PAK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Computer.FileSystem.FileExists(Form1.steampath & "/ClientRegistry.blob") Then ComboBox1.Items.Add("ClientRegistry.blob")
        Try
            ' Each name is read through SelectedItem after selecting index I, so the loop relies
            ' on SelectedItem following that selection.
            For I As Integer = 0 To ListBox1.Items.Count - 1
                ListBox1.SetSelected(I, True)
                ' The name is appended to Form1.csgopath with no separator added, unlike the
                ' steampath checks, which insert "/".
                If My.Computer.FileSystem.FileExists(Form1.csgopath & ListBox1.SelectedItem) Then
                    For T As Integer = 0 To CheckedListBox1.Items.Count - 1
                        ' A name reaches ListBox2 and ComboBox1 only if it also matches an entry
                        ' in CheckedListBox1, and it is added once for each matching entry.
                        If CheckedListBox1.Items(T) = ListBox1.SelectedItem Then CheckedListBox1.SetItemChecked(T, True) : ListBox2.Items.Add(ListBox1.SelectedItem) : ComboBox1.Items.Add(ListBox1.SelectedItem)
                    Next
                End If
            Next
        Catch ex As Exception
            MsgBox("There was an error : " & ex.ToString)
        End Try
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Try
            ' Text is replaced here, so this handler starts a fresh log, while the other handlers
            ' append to it.
            RTT.Text = " -- Deleting PAK files --"
            For I As Integer = 0 To ListBox2.Items.Count - 1
                ListBox2.SetSelected(I, True)
                ' Files that are already gone are skipped, so a second click deletes and logs
                ' nothing.
                If My.Computer.FileSystem.FileExists(Form1.csgopath & ListBox2.SelectedItem) Then
                    My.Computer.FileSystem.DeleteFile(Form1.csgopath & ListBox2.SelectedItem)
                    RTT.Text += vbCrLf & " -- Deleted " & ListBox2.SelectedItem & " --"
                End If
            Next
        Catch ex As Exception
            MsgBox("There was an error : " & ex.ToString)
        End Try
    End Sub

    Private Sub ComboBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox1.MouseClick
        ' Hovering over or clicking the box widens it to 110 so longer names show, and MouseLeave
        ' shrinks it back to 70.
        ComboBox1.Width = 110
    End Sub

    Private Sub ComboBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseEnter
        ComboBox1.Width = 110
    End Sub

    Private Sub ComboBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.MouseLeave
        ComboBox1.Width = 70
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Try
            If Not ComboBox1.SelectedItem = "" Then
                ' ClientRegistry.blob is the one entry resolved against steampath with a "/"
                ' separator; every other entry uses csgopath.
                If ComboBox1.SelectedItem = "ClientRegistry.blob" Then
                    If My.Computer.FileSystem.FileExists(Form1.steampath & "/" & ComboBox1.SelectedItem) Then
                        My.Computer.FileSystem.DeleteFile(Form1.steampath & "/" & ComboBox1.SelectedItem)
                        RTT.Text += vbCrLf & " -- Deleted /" & ComboBox1.SelectedItem & " --"

                    End If
                Else
                    If My.Computer.FileSystem.FileExists(Form1.csgopath & ComboBox1.SelectedItem) Then
                        My.Computer.FileSystem.DeleteFile(Form1.csgopath & ComboBox1.SelectedItem)
                        RTT.Text += vbCrLf & " -- Deleted " & ComboBox1.SelectedItem & " --"
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox("There was an error : " & ex.ToString)
        End Try
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Try
            If My.Computer.FileSystem.DirectoryExists(Form1.csgopath & "/cache") Then
                ' AllDialogs shows the shell's progress and confirmation dialogs; if the user
                ' cancels, the exception is caught below, which skips the log line and MkDir.
                My.Computer.FileSystem.DeleteDirectory(Form1.csgopath & "/cache", FileIO.UIOption.AllDialogs, FileIO.RecycleOption.SendToRecycleBin)
                RTT.Text += vbCrLf & " -- Deleted csgo/cache directory --"
                ' An empty cache directory is recreated, so the path still exists afterwards.
                MkDir(Form1.csgopath & "/cache")
            End If
        Catch ex As Exception
            MsgBox("There was an error : " & ex.ToString)
        End Try
    End Sub
End Class
