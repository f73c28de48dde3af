' Runs a single window where four labels act as tabs, each swapping the one page shown in the
' loada container and recoloring the form. On load it reads an install path from the registry.
' Only when that directory and its executable exist does it store steampath, show the Fixer page
' and set loda to 1. Every tab click checks loda first, so the tabs do nothing until then. On
' closing, two batch files beside the executable are deleted if present.
Imports System.IO
Partial Public Class Form1
    ''' <summary>
    ''' One hover handler serves all four labels. Because sender is a late-bound Object,
    ''' BackgroundImage is resolved at run time. Entering shows white_75, and leaving restores
    ''' white_50, the same image Form1_Load gives each label.
    ''' </summary>
    Private Sub Label1_MouseEnter(sender As Object, e As EventArgs) Handles Label1.MouseEnter, Label2.MouseEnter, Label3.MouseEnter, Label4.MouseEnter
        sender.BackgroundImage = My.Resources.white_75
    End Sub
    Private Sub Label1_MouseLeave(sender As Object, e As EventArgs) Handles Label1.MouseLeave, Label2.MouseLeave, Label3.MouseLeave, Label4.MouseLeave
        sender.BackgroundImage = My.Resources.white_50
    End Sub
    Private cred = 0
    Private cgreen = 0
    Private cblue = 0
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        If loda = 1 Then
            Try
                Me.BackColor = System.Drawing.ColorTranslator.FromHtml("#009BE8")
                ' The old page is disposed before Clear, because Clear only detaches controls.
                ' Taking Controls(0) relies on loada holding at most one page, as each handler
                ' adds exactly one.
                If loada.Controls.Count > 0 Then loada.Controls(0).Dispose()
                loada.Controls.Clear()
                Dim pag = New Fixer
                pag.Dock = DockStyle.Fill
                loada.Controls.Add(pag)
            Catch ex As Exception
                MsgBox("There was an error : " & ex.ToString)
            End Try
        End If
    End Sub
    Private Sub RandomColor()
        ' A new Random is made on every call. The upper bound of Next is exclusive, so each
        ' channel falls in 0 to 255.
        Dim rr As Random = New Random()
        Me.BackColor = Color.FromArgb(rr.Next(0, 256), rr.Next(0, 256), rr.Next(0, 256))
    End Sub
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        If loda = 1 Then
            Try
                RandomColor()
                If loada.Controls.Count > 0 Then loada.Controls(0).Dispose()
                loada.Controls.Clear()
                Dim pag = New About
                pag.Dock = DockStyle.Fill
                loada.Controls.Add(pag)
            Catch ex As Exception
                MsgBox("There was an error : " & ex.ToString)
            End Try
        End If
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        If loda = 1 Then
            Try
                Me.BackColor = System.Drawing.ColorTranslator.FromHtml("#FF7700")
                If loada.Controls.Count > 0 Then loada.Controls(0).Dispose()
                loada.Controls.Clear()
                Dim pag = New SoftCheck
                pag.Dock = DockStyle.Fill
                loada.Controls.Add(pag)
            Catch ex As Exception
                MsgBox("There was an error : " & ex.ToString)
            End Try
        End If
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Both paths join StartupPath with "/", which Windows file APIs accept as a separator.
            If System.IO.File.Exists(Application.StartupPath & "/vac.bat") Then
                My.Computer.FileSystem.DeleteFile(Application.StartupPath & "/vac.bat")
            End If
            If System.IO.File.Exists(Application.StartupPath & "/restart.bat") Then
                My.Computer.FileSystem.DeleteFile(Application.StartupPath & "/restart.bat")
            End If
        Catch ex As Exception
            MsgBox("There was an error : " & ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' loda stays 0 unless Form1_Load finds the executable, and it gates all four tab handlers.
    ''' </summary>
    Public loda = 0
    Public steampath
    Public csgopath
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim steam As Object
        ' If the value is absent, steam is Nothing, DirectoryExists returns False, and both paths
        ' stay unset.
        steam = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Valve\Steam", "InstallPath", Nothing)

        If My.Computer.FileSystem.DirectoryExists(steam) Then
            If My.Computer.FileSystem.FileExists(steam & "/Steam.exe") Then
                steampath = steam
                loada.Controls.Clear()
                Dim pag = New Fixer
                pag.Dock = DockStyle.Fill
                loada.Controls.Add(pag)
                loda = 1
            End If
            If My.Computer.FileSystem.DirectoryExists(steam) Then
                ' csgopath is set only when this .vpk file exists, and the stored path ends with a
                ' separator.
                If My.Computer.FileSystem.FileExists(steam & "/steamapps\common\Counter-Strike Global Offensive\csgo/pak01_dir.vpk") Then
                    csgopath = steam & "/steamapps\common\Counter-Strike Global Offensive\csgo/"
                End If
            End If
        End If
        ' All labels start in the white_50 state that MouseLeave restores.
        Label1.BackgroundImage = My.Resources.white_50
        Label2.BackgroundImage = My.Resources.white_50
        Label3.BackgroundImage = My.Resources.white_50
        Label4.BackgroundImage = My.Resources.white_50
        Try
            ' This is the same color Label2 uses, so it matches the Fixer page shown at startup.
            Me.BackColor = System.Drawing.ColorTranslator.FromHtml("#009BE8")
        Catch ex As Exception
            MsgBox("There was an error : " & ex.ToString)
        End Try
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        If loda = 1 Then
            Try
                Me.BackColor = System.Drawing.ColorTranslator.FromHtml("#FC9BF9")
                If loada.Controls.Count > 0 Then loada.Controls(0).Dispose()
                loada.Controls.Clear()
                ' Each click builds a fresh page instance, so any state in the previous page is
                ' lost.
                Dim pag = New PAK
                pag.Dock = DockStyle.Fill
                loada.Controls.Add(pag)
            Catch ex As Exception
                MsgBox("There was an error : " & ex.ToString)
            End Try
        End If
    End Sub
End Class
