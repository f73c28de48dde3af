''' <summary>
''' The main page: each button writes a batch file beside the program and runs it through cmd.exe.
''' Form1 deletes both files when it closes.
''' </summary>
Public Class Fixer

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Ends Steam, repairs its client service, then starts it again.
        RunBat("vac.bat", """" & Form1.steampath & "\bin\SteamService.exe"" /repair" & vbCrLf)
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        RunBat("restart.bat", "")
    End Sub

    ''' <summary>
    ''' Writes the file with steps between ending Steam and starting Steam.exe from Form1.steampath,
    ''' then runs it.
    ''' </summary>
    Private Sub RunBat(ByVal name As String, ByVal steps As String)
        Try
            Dim bat As String = Application.StartupPath & "/" & name
            RTT.Text = " -- Writing " & name & " --"
            System.IO.File.WriteAllText(bat, "taskkill /f /im Steam.exe" & vbCrLf & steps & "start """" """ & Form1.steampath & "\Steam.exe""" & vbCrLf)
            RTT.Text += vbCrLf & " -- Steam folder " & Form1.steampath & " --"
            Process.Start("cmd.exe", "/c """ & bat & """")
            RTT.Text += vbCrLf & " -- Running " & name & " --"
        Catch ex As Exception
            MsgBox("There was an error : " & ex.ToString)
        End Try
    End Sub
End Class
