Imports System.Reflection
Imports Microsoft.Win32

' The pages share Form1's default instance and the registry, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Lays a scratch copy of the Steam stand-in, points the registry at it and drives Form1 as a user
''' would.
''' </summary>
Module Steam
    Function Install() As String
        Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        FileIO.FileSystem.CopyDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "steam"), dir)
        Registry.LocalMachine.CreateSubKey("SOFTWARE\Valve\Steam").SetValue("InstallPath", dir)
        Return dir
    End Function

    Function Csgo(steampath As String) As String
        Return Path.Combine(steampath, "steamapps", "common", "Counter-Strike Global Offensive", "csgo")
    End Function

    Function Open() As Form1
        Dim f = Global.VACAF.My.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    ''' <summary>Opens Form1 and the page behind one of its buttons.</summary>
    Function OpenPage(Of T As Control)(ByRef f As Form1, button As Func(Of Form1, Label)) As T
        f = Open()
        Click(button(f))
        Return DirectCast(f.loada.Controls(0), T)
    End Function

    Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks a control whose handler opens a modal window, and closes that window.</summary>
    Sub ClickClosingDialog(c As Control)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Application.OpenForms.Cast(Of Form).Last().Close()
                           End Sub
        t.Start()
        Click(c)
        Assert.False(t.Enabled)
    End Sub
End Module

''' <summary>Opens one of Form1's pages over a fresh copy of the stand-in for each test.</summary>
Public MustInherit Class PageTest(Of T As Control)
    Implements IDisposable
    Protected ReadOnly dir As String = Install()
    Protected f As Form1
    Protected ReadOnly page As T

    Protected Sub New(button As Func(Of Form1, Label))
        page = OpenPage(Of T)(f, button)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        f.Close()
    End Sub
End Class
