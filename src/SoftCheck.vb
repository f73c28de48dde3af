''' <summary>
''' Fills a read-only text box with one line per product: a label in blue, then a count or "Not
''' supported yet." in black.
''' </summary>
Public Class SoftCheck
    ''' <summary>
    ''' Holds only the result of the latest lookup; each check overwrites it, so it carries nothing
    ''' between checks.
    ''' </summary>
    Dim p() As Process
    ''' <summary>
    ''' Each counter counts matched names (and, for blind, install folders), not process instances:
    ''' three processes sharing one matched name still add only 1. Counters start at 0 and are only
    ''' ever increased, never reset.
    ''' </summary>
    Public avg = 0
    Public iobit = 0
    Public nod = 0
    Public spy = 0
    Public protect = 0
    Public blind = 0
    Public nvidia = 0
    Public ccleaner = 0

    ''' <summary>
    ''' All checks run before any text is written because the entries below read the finished
    ''' counters; running this handler a second time would add onto the earlier totals.
    ''' </summary>
    Private Sub SoftCheck_Load(sender As Object, e As EventArgs) Handles Me.Load
        isavg()
        isavg2()
        isnod()
        isnod2()
        isspy()
        isprotect()
        isblind()
        ccl()

        ' The order of these calls does not matter; each only increments its own counter, so no
        ' total depends on it.
        isspy2()
        isprotect2()
        isblind2()

        ' Each entry sets colour and font on the empty selection at the end of the text, then
        ' appends, so the appended text takes that formatting.
        With RichTextBox1
            .selectioncolor = Color.Blue
            ' Xor flips Bold on for the label and off again for the count, so each entry leaves
            ' the font as it found it.
            .selectionFont = New Font(.selectionFont, .selectionFont.Style Xor FontStyle.Bold)
            .Appendtext("AVG Anti-virus: ")

            .selectioncolor = Color.Black
            .selectionFont = New Font(.selectionFont, .selectionFont.Style Xor FontStyle.Bold)
            .AppendText(avg & " processes running..." & vbLf)
        End With

        With RichTextBox1
            .selectioncolor = Color.Blue
            .selectionFont = New Font(.selectionFont, .selectionFont.Style Xor FontStyle.Bold)
            ' This line is fixed text and reads no counter.
            .Appendtext("Iobit Advanced System Care: ")

            .selectioncolor = Color.Black
            .selectionFont = New Font(.selectionFont, .selectionFont.Style Xor FontStyle.Bold)
            .AppendText("Not supported yet." & vbLf)

        End With

        With RichTextBox1
            .selectioncolor = Color.Blue
            .selectionFont = New Font(.selectionFont, .selectionFont.Style Xor FontStyle.Bold)
            .Appendtext("Nod32 Anti-virus: ")

            .selectioncolor = Color.Black
            .selectionFont = New Font(.selectionFont, .selectionFont.Style Xor FontStyle.Bold)
            .AppendText(nod & " processes running..." & vbLf)

        End With

        With RichTextBox1
            .selectioncolor = Color.Blue
            .selectionFont = New Font(.selectionFont, .selectionFont.Style Xor FontStyle.Bold)
            .Appendtext("Webroot Spy Sweeper: ")

            .selectioncolor = Color.Black
            .selectionFont = New Font(.selectionFont, .selectionFont.Style Xor FontStyle.Bold)
            .AppendText(spy & " processes running..." & vbLf)

        End With

        With RichTextBox1
            .selectioncolor = Color.Blue
            .selectionFont = New Font(.selectionFont, .selectionFont.Style Xor FontStyle.Bold)
            ' Fixed text like the Iobit line; no counter is shown.
            .Appendtext("Nvidia Network Access Manager/Firewall: ")

            .selectioncolor = Color.Black
            .selectionFont = New Font(.selectionFont, .selectionFont.Style Xor FontStyle.Bold)
            .AppendText("Not supported yet." & vbLf)

        End With

        With RichTextBox1
            .selectioncolor = Color.Blue
            .selectionFont = New Font(.selectionFont, .selectionFont.Style Xor FontStyle.Bold)
            .Appendtext("nProtect GameGuard: ")

            .selectioncolor = Color.Black
            .selectionFont = New Font(.selectionFont, .selectionFont.Style Xor FontStyle.Bold)
            .AppendText(protect & " processes running..." & vbLf)

        End With

        With RichTextBox1
            .selectioncolor = Color.Blue
            .selectionFont = New Font(.selectionFont, .selectionFont.Style Xor FontStyle.Bold)
            .Appendtext("Windows Blinds: ")

            .selectioncolor = Color.Black
            .selectionFont = New Font(.selectionFont, .selectionFont.Style Xor FontStyle.Bold)
            .AppendText(blind & " processes running..." & vbLf)

        End With

        With RichTextBox1
            .selectioncolor = Color.Blue
            .selectionFont = New Font(.selectionFont, .selectionFont.Style Xor FontStyle.Bold)
            .Appendtext("CCleaner: ")

            .selectioncolor = Color.Black
            .selectionFont = New Font(.selectionFont, .selectionFont.Style Xor FontStyle.Bold)
            .AppendText(ccleaner & " processes running..." & vbLf)

        End With

    End Sub

    ''' <summary>
    ''' Each of the four names adds at most 1, so ccleaner ends between 0 and 4 after one call.
    ''' </summary>
    Sub ccl()

        p = Process.GetProcessesByName("CCleaner64.exe")

        If p.Count > 0 Then

            ccleaner = ccleaner + 1

        End If

        p = Process.GetProcessesByName("CCleaner.exe")

        If p.Count > 0 Then

            ccleaner = ccleaner + 1

        End If

        p = Process.GetProcessesByName("CCleaner64")

        If p.Count > 0 Then

            ccleaner = ccleaner + 1

        End If

        p = Process.GetProcessesByName("CCleaner")

        If p.Count > 0 Then

            ccleaner = ccleaner + 1

        End If

    End Sub

    ''' <summary>
    ''' Checks 27 names, each adding at most 1; together with the 27 in isavg2, avg ends between 0
    ''' and 54 after one load.
    ''' </summary>
    Sub isavg()

        p = Process.GetProcessesByName("avgcsrvx.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgcsrva.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgdumpx.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgdumpa.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgemcx.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgemca.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgntdumpx.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgntdumpa.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgnsx.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgscanx.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgscana.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgsrmax.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgsrmaa.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgrsx.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgrsa.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgcfgex.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgcmgr.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgcrema.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgdiagex.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgfws.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgidsagent.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgmfapx.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgndisa.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("AVGTBInstall.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgui.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avguirux.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgwdsvc.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgwsc.exe")

        If p.Count > 0 Then

            avg = avg + 1

        End If
    End Sub

    ''' <summary>
    ''' Same names as isavg without the extension; both methods add into avg.
    ''' </summary>
    Sub isavg2()

        p = Process.GetProcessesByName("avgcsrvx")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgcsrva")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgdumpx")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgdumpa")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgemcx")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgemca")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgntdumpx")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgntdumpa")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgnsx")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgscanx")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgscana")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgsrmax")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgsrmaa")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgrsx")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgrsa")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgcfgex")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgcmgr")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgcrema")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgdiagex")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgfws")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgidsagent")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgmfapx")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgndisa")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("AVGTBInstall")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgui")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avguirux")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgwdsvc")

        If p.Count > 0 Then

            avg = avg + 1

        End If

        p = Process.GetProcessesByName("avgwsc")

        If p.Count > 0 Then

            avg = avg + 1

        End If
    End Sub

    ''' <summary>
    ''' Each name adds at most 1, so with isnod2 nod ends between 0 and 4.
    ''' </summary>
    Sub isnod() 'Nod-32 Anti-virus #
        p = Process.GetProcessesByName("nod32krn.exe")

        If p.Count > 0 Then

            nod = nod + 1
        End If

        p = Process.GetProcessesByName("nod32.exe")

        If p.Count > 0 Then

            nod = nod + 1

        End If
    End Sub

    Sub isnod2()
        p = Process.GetProcessesByName("nod32krn")

        If p.Count > 0 Then

            nod = nod + 1

        End If

        p = Process.GetProcessesByName("nod32")

        If p.Count > 0 Then

            nod = nod + 1

        End If

    End Sub

    Sub isspy() ' Spy Sweepers #
        p = Process.GetProcessesByName("SpySweeper.exe")

        If p.Count > 0 Then

            spy = spy + 1

        End If
    End Sub

    Sub isspy2()
        p = Process.GetProcessesByName("SpySweeper")

        If p.Count > 0 Then

            spy = spy + 1

        End If
    End Sub

    Sub isprotect() 'Nprotect Game Guard #
        p = Process.GetProcessesByName("nprotect.exe")

        If p.Count > 0 Then

            protect = protect + 1

        End If
    End Sub

    Sub isprotect2()
        p = Process.GetProcessesByName("nprotect")

        If p.Count > 0 Then

            protect = protect + 1

        End If
    End Sub

    ''' <summary>
    ''' blind counts the process and each install folder separately: with the process running and
    ''' both folders present it reaches 3 here, and 4 after isblind2.
    ''' </summary>
    Sub isblind() 'Windows Blinds #
        p = Process.GetProcessesByName("wb8Config.exe")

        If p.Count > 0 Then

            blind = blind + 1

        End If

        ' Paths are fixed to drive C; the mixed \ and / separators are both accepted as separators
        ' on Windows.
        If My.Computer.FileSystem.DirectoryExists("C:\Program Files (x86)\Stardock/WindowBlinds") = True Then

            blind = blind + 1

        End If

        ' Checked independently of the (x86) folder, so having both folders adds 2.
        If My.Computer.FileSystem.DirectoryExists("C:\Program Files\Stardock/WindowBlinds") = True Then

            blind = blind + 1

        End If
    End Sub

    Sub isblind2()
        p = Process.GetProcessesByName("wb8Config")

        If p.Count > 0 Then

            blind = blind + 1

        End If
    End Sub

    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub
End Class
