''' <summary>
''' A form that shows hover-highlighted link labels and lets the user set two folder paths that it
''' reads from and writes back to the fields steampath and csgopath on the default Form1 instance.
''' On load both paths are copied into TextBox1 and TextBox2. The registry lookup and the
''' folder-browser handlers accept a folder only if a marker file exists inside it, and only then
''' update both the text box and the Form1 field. Enter and leave handlers swap label captions,
''' keyed on each label's Tag value.
''' </summary>
Public Class About
    Private profileid
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' sender, its backcolor and its tag are late-bound, so any control wired here must expose
    ''' BackColor and Tag. The caption that changes is chosen by the Tag value (1, 2, 22, 23 or 50),
    ''' not by which control raised the event. A sender with another Tag only gets the white
    ''' background.
    ''' </summary>
    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter, Label7.MouseEnter, Label8.MouseEnter, Label2.MouseEnter, Label3.MouseEnter, Label16.MouseEnter
        sender.backcolor = Color.White

        If sender.tag = 1 Then
            Label2.Text = "(click to open link)"
        End If
        If sender.tag = 2 Then
            Label3.Text = "(click to open link)"
        End If
        If sender.tag = 22 Then
            Label7.Text = "(click for tutorial)"
        End If
        If sender.tag = 23 Then
            Label8.Text = "(click for tutorial)"
        End If
        If sender.tag = 50 Then
            Label16.Text = "(click to open link)"
        End If
    End Sub

    ''' <summary>
    ''' Restores the captions that the enter handler replaced, using the same Tag-to-label mapping.
    ''' A Tag added to one handler needs a matching branch in the other, or the hover caption stays
    ''' on screen.
    ''' </summary>
    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave, Label7.MouseLeave, Label8.MouseLeave, Label2.MouseLeave, Label3.MouseLeave, Label16.MouseLeave
        sender.backcolor = Color.Transparent

        If sender.tag = 1 Then
            Label2.Text = "Made by ValviTro"
        End If
        If sender.tag = 2 Then
            Label3.Text = "Feel free to donate"
        End If
        If sender.tag = 22 Then
            Label7.Text = "Run Steam as administrator"
        End If
        If sender.tag = 23 Then
            Label8.Text = "Verify integrity of game cache"
        End If
        If sender.tag = 50 Then
            Label16.Text = "mossylantern's guide"
        End If
    End Sub

    Private Sub Label2_Click_1(sender As Object, e As EventArgs) Handles Label2.Click
        ' The empty Catch means a failure to launch the browser does nothing visible.
        Try
            System.Diagnostics.Process.Start("http://ValviTro.example")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Try
            System.Diagnostics.Process.Start("https://www.paypal.com/no/cgi-bin/webscr?cmd=_flow&SESSION=YOUR_SESSION_ID&dispatch=YOUR_DISPATCH_ID")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Try
            System.Diagnostics.Process.Start("http://i.imgur.com/RPdDEZr.png")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        Try
            System.Diagnostics.Process.Start("http://i.imgur.com/OdlunfB.png")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs on every load, so the text boxes always reflect the current Form1 fields, including
    ''' changes made while the form was closed.
    ''' </summary>
    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = Form1.steampath
        TextBox2.Text = Form1.csgopath
    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click
        ' With Nothing as the default, a missing key or value yields Nothing, and
        ' DirectoryExists(Nothing) is False, so neither field changes.
        Dim regpath = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Valve\Steam", "InstallPath", Nothing)

        If My.Computer.FileSystem.DirectoryExists(regpath) = True Then
            ' The "/" join works with the backslash-separated registry path because Windows
            ' accepts mixed separators.
            If My.Computer.FileSystem.FileExists(regpath & "/Steam.exe") = True Then
                TextBox1.Text = regpath
                Form1.steampath = regpath
            End If
        End If
    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

        ' The dialog result is ignored. On Cancel, SelectedPath keeps its previous value, and FBD
        ' is shared with the game-folder handler, so an earlier pick may be re-validated.
        FBD.ShowDialog()
        If My.Computer.FileSystem.DirectoryExists(FBD.SelectedPath) = True Then
            If My.Computer.FileSystem.FileExists(FBD.SelectedPath & "/Steam.exe") = True Then
                Form1.steampath = FBD.SelectedPath
                TextBox1.Text = FBD.SelectedPath
            Else
                ' Only the text box shows the error; Form1.steampath keeps its previous value.
                TextBox1.Text = "Unable to locate steam folder >"
            End If
        End If

    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        Dim regpath = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Valve\Steam", "InstallPath", Nothing)

        If My.Computer.FileSystem.DirectoryExists(regpath) = True Then
            ' The game folder is accepted only if pak01_dir.vpk exists under the install path.
            If My.Computer.FileSystem.FileExists(regpath & "/steamapps\common\Counter-Strike Global Offensive\csgo/pak01_dir.vpk") = True Then
                TextBox2.Text = (regpath & "/steamapps\common\Counter-Strike Global Offensive\csgo/")
                ' Copying from the text box keeps the field and the display identical, both ending
                ' in "/".
                Form1.csgopath = TextBox2.Text
            End If
        End If
    End Sub

    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click
        Try
            System.Diagnostics.Process.Start("https://www.reddit.com/r/GlobalOffensive/comments/394w9o/is_everyone_getting_vac_authentication_error/cs0i6us")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click

        FBD.ShowDialog()
        If My.Computer.FileSystem.DirectoryExists(FBD.SelectedPath) = True Then
            If My.Computer.FileSystem.FileExists(FBD.SelectedPath & "/pak01_dir.vpk") = True Then
                ' The "/" is added to the field but not to the text box, so csgopath ends in a
                ' separator by either route, matching the registry handler's value.
                Form1.csgopath = FBD.SelectedPath & "/"
                TextBox2.Text = FBD.SelectedPath
            Else
                TextBox2.Text = "Unable to locate csgo folder >"
            End If
        End If

    End Sub

    Private Sub Dbp2_Paint(sender As Object, e As PaintEventArgs) Handles Dbp2.Paint

    End Sub
End Class
