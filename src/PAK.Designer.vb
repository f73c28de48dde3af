<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PAK
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Dbp2 = New VACAF.DBP()
        Me.RTT = New VACAF.TransparentRichTextBox()
        Me.RichTextBox1 = New VACAF.TransparentRichTextBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Dbp1 = New VACAF.DBP()
        Me.Dbp4 = New VACAF.DBP()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.Dbp6 = New VACAF.DBP()
        Me.Dbp5 = New VACAF.DBP()
        Me.Dbp3 = New VACAF.DBP()
        Me.Dbp8 = New VACAF.DBP()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Dbp7 = New VACAF.DBP()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Dbp10 = New VACAF.DBP()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Dbp2.SuspendLayout()
        Me.Dbp1.SuspendLayout()
        Me.Dbp4.SuspendLayout()
        Me.Dbp3.SuspendLayout()
        Me.Dbp8.SuspendLayout()
        Me.Dbp7.SuspendLayout()
        Me.Dbp10.SuspendLayout()
        Me.SuspendLayout()
        '
        'Dbp2
        '
        Me.Dbp2.Controls.Add(Me.RTT)
        Me.Dbp2.Controls.Add(Me.RichTextBox1)
        Me.Dbp2.Controls.Add(Me.ListBox2)
        Me.Dbp2.Controls.Add(Me.ListBox1)
        Me.Dbp2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dbp2.Location = New System.Drawing.Point(163, 0)
        Me.Dbp2.Name = "Dbp2"
        Me.Dbp2.Size = New System.Drawing.Size(313, 310)
        Me.Dbp2.TabIndex = 1
        '
        'RTT
        '
        Me.RTT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RTT.Location = New System.Drawing.Point(0, 66)
        Me.RTT.Name = "RTT"
        Me.RTT.ReadOnly = True
        Me.RTT.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RTT.Size = New System.Drawing.Size(313, 244)
        Me.RTT.TabIndex = 5
        Me.RTT.Text = ""
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(313, 66)
        Me.RichTextBox1.TabIndex = 4
        Me.RichTextBox1.Text = "Warning: If you delete the PAK files you have to 'Vertify integrity of game cache" & _
            "'. It's going to take about 10 minutes to download all the PAK files." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Check the about section for a tutorial " & _
            "on this."
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(-14, 21)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(10, 4)
        Me.ListBox2.TabIndex = 1
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Items.AddRange(New Object() {"pak01_000.vpk", "pak01_001.vpk", "pak01_002.vpk", "pak01_003.vpk", "pak01_004.vpk", "pak01_005.vpk", "pak01_006.vpk", "pak01_007.vpk", "pak01_008.vpk", "pak01_009.vpk", "pak01_010.vpk", "pak01_011.vpk", "pak01_012.vpk", "pak01_013.vpk", "pak01_014.vpk", "pak01_015.vpk", "pak01_016.vpk", "pak01_017.vpk", "pak01_018.vpk", "pak01_019.vpk", "pak01_020.vpk", "pak01_021.vpk", "pak01_022.vpk", "pak01_023.vpk", "pak01_024.vpk", "pak01_025.vpk", "pak01_026.vpk", "pak01_027.vpk", "pak01_028.vpk", "pak01_029.vpk", "pak01_030.vpk", "pak01_031.vpk", "pak01_032.vpk", "pak01_033.vpk", "pak01_034.vpk", "pak01_035.vpk", "pak01_036.vpk", "pak01_037.vpk", "pak01_038.vpk", "pak01_039.vpk", "pak01_040.vpk", "pak01_041.vpk", "pak01_042.vpk", "pak01_043.vpk", "pak01_044.vpk", "pak01_045.vpk", "pak01_046.vpk", "pak01_047.vpk", "pak01_048.vpk", "pak01_049.vpk", "pak01_050.vpk", "pak01_051.vpk", "pak01_052.vpk", "pak01_053.vpk", "pak01_054.vpk", "pak01_055.vpk", "pak01_056.vpk"})
        Me.ListBox1.Location = New System.Drawing.Point(-12, 21)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(10, 4)
        Me.ListBox1.TabIndex = 0
        '
        'Dbp1
        '
        Me.Dbp1.Controls.Add(Me.Dbp4)
        Me.Dbp1.Controls.Add(Me.Dbp3)
        Me.Dbp1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Dbp1.Location = New System.Drawing.Point(0, 0)
        Me.Dbp1.Name = "Dbp1"
        Me.Dbp1.Size = New System.Drawing.Size(163, 310)
        Me.Dbp1.TabIndex = 0
        '
        'Dbp4
        '
        Me.Dbp4.Controls.Add(Me.CheckedListBox1)
        Me.Dbp4.Controls.Add(Me.Dbp6)
        Me.Dbp4.Controls.Add(Me.Dbp5)
        Me.Dbp4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dbp4.Location = New System.Drawing.Point(0, 0)
        Me.Dbp4.Name = "Dbp4"
        Me.Dbp4.Size = New System.Drawing.Size(163, 250)
        Me.Dbp4.TabIndex = 2
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Items.AddRange(New Object() {"pak01_000.vpk", "pak01_001.vpk", "pak01_002.vpk", "pak01_003.vpk", "pak01_004.vpk", "pak01_005.vpk", "pak01_006.vpk", "pak01_007.vpk", "pak01_008.vpk", "pak01_009.vpk", "pak01_010.vpk", "pak01_011.vpk", "pak01_012.vpk", "pak01_013.vpk", "pak01_014.vpk", "pak01_015.vpk", "pak01_016.vpk", "pak01_017.vpk", "pak01_018.vpk", "pak01_019.vpk", "pak01_020.vpk", "pak01_021.vpk", "pak01_022.vpk", "pak01_023.vpk", "pak01_024.vpk", "pak01_025.vpk", "pak01_026.vpk", "pak01_027.vpk", "pak01_028.vpk", "pak01_029.vpk", "pak01_030.vpk", "pak01_031.vpk", "pak01_032.vpk", "pak01_033.vpk", "pak01_034.vpk", "pak01_035.vpk", "pak01_036.vpk", "pak01_037.vpk", "pak01_038.vpk", "pak01_039.vpk", "pak01_040.vpk", "pak01_041.vpk", "pak01_042.vpk", "pak01_043.vpk", "pak01_044.vpk", "pak01_045.vpk", "pak01_046.vpk", "pak01_047.vpk", "pak01_048.vpk", "pak01_049.vpk", "pak01_050.vpk", "pak01_051.vpk", "pak01_052.vpk", "pak01_053.vpk", "pak01_054.vpk", "pak01_055.vpk", "pak01_056.vpk"})
        Me.CheckedListBox1.Location = New System.Drawing.Point(5, 5)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.ScrollAlwaysVisible = True
        Me.CheckedListBox1.Size = New System.Drawing.Size(158, 139)
        Me.CheckedListBox1.TabIndex = 3
        '
        'Dbp6
        '
        Me.Dbp6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Dbp6.Location = New System.Drawing.Point(5, 0)
        Me.Dbp6.Name = "Dbp6"
        Me.Dbp6.Size = New System.Drawing.Size(158, 5)
        Me.Dbp6.TabIndex = 2
        '
        'Dbp5
        '
        Me.Dbp5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Dbp5.Location = New System.Drawing.Point(0, 0)
        Me.Dbp5.Name = "Dbp5"
        Me.Dbp5.Size = New System.Drawing.Size(5, 250)
        Me.Dbp5.TabIndex = 1
        '
        'Dbp3
        '
        Me.Dbp3.Controls.Add(Me.Dbp8)
        Me.Dbp3.Controls.Add(Me.Dbp7)
        Me.Dbp3.Controls.Add(Me.ComboBox1)
        Me.Dbp3.Controls.Add(Me.Dbp10)
        Me.Dbp3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Dbp3.Location = New System.Drawing.Point(0, 250)
        Me.Dbp3.Name = "Dbp3"
        Me.Dbp3.Size = New System.Drawing.Size(163, 60)
        Me.Dbp3.TabIndex = 1
        '
        'Dbp8
        '
        Me.Dbp8.BackgroundImage = My.Resources.Resources.white_50
        Me.Dbp8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dbp8.Controls.Add(Me.Label3)
        Me.Dbp8.Location = New System.Drawing.Point(4, 20)
        Me.Dbp8.Name = "Dbp8"
        Me.Dbp8.Size = New System.Drawing.Size(158, 19)
        Me.Dbp8.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(156, 17)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Delete CSGO cache"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dbp7
        '
        Me.Dbp7.BackgroundImage = My.Resources.Resources.white_50
        Me.Dbp7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dbp7.Controls.Add(Me.Label2)
        Me.Dbp7.Location = New System.Drawing.Point(74, 38)
        Me.Dbp7.Name = "Dbp7"
        Me.Dbp7.Size = New System.Drawing.Size(88, 19)
        Me.Dbp7.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "< Delete one"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(4, 36)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(70, 21)
        Me.ComboBox1.TabIndex = 3
        '
        'Dbp10
        '
        Me.Dbp10.BackgroundImage = My.Resources.Resources.white_50
        Me.Dbp10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dbp10.Controls.Add(Me.Label1)
        Me.Dbp10.Location = New System.Drawing.Point(4, 2)
        Me.Dbp10.Name = "Dbp10"
        Me.Dbp10.Size = New System.Drawing.Size(158, 19)
        Me.Dbp10.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Delete all PAK files"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PAK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Dbp2)
        Me.Controls.Add(Me.Dbp1)
        Me.Name = "PAK"
        Me.Size = New System.Drawing.Size(476, 310)
        Me.Dbp2.ResumeLayout(False)
        Me.Dbp1.ResumeLayout(False)
        Me.Dbp4.ResumeLayout(False)
        Me.Dbp3.ResumeLayout(False)
        Me.Dbp8.ResumeLayout(False)
        Me.Dbp7.ResumeLayout(False)
        Me.Dbp10.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Dbp1 As VACAF.DBP
    Friend WithEvents Dbp4 As VACAF.DBP
    Friend WithEvents Dbp3 As VACAF.DBP
    Friend WithEvents Dbp2 As VACAF.DBP
    Friend WithEvents Dbp5 As VACAF.DBP
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Dbp6 As VACAF.DBP
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Dbp10 As VACAF.DBP
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Dbp7 As VACAF.DBP
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As VACAF.TransparentRichTextBox
    Friend WithEvents RTT As VACAF.TransparentRichTextBox
    Friend WithEvents Dbp8 As VACAF.DBP
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
