<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
        Me.FBD = New System.Windows.Forms.FolderBrowserDialog()
        Me.Dbp5 = New VACAF.DBP()
        Me.LoadF = New VACAF.DBP()
        Me.LoadR = New VACAF.DBP()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Dbp16 = New VACAF.DBP()
        Me.Dbp14 = New VACAF.DBP()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Dbp15 = New VACAF.DBP()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Dbp11 = New VACAF.DBP()
        Me.Dbp12 = New VACAF.DBP()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Dbp13 = New VACAF.DBP()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Dbp8 = New VACAF.DBP()
        Me.Dbp10 = New VACAF.DBP()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Dbp9 = New VACAF.DBP()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Dbp7 = New VACAF.DBP()
        Me.Dbp6 = New VACAF.DBP()
        Me.Dbp4 = New VACAF.DBP()
        Me.Dbp2 = New VACAF.DBP()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Dbp3 = New VACAF.DBP()
        Me.Dbp1 = New VACAF.DBP()
        Me.Dbp5.SuspendLayout()
        Me.LoadF.SuspendLayout()
        Me.Dbp14.SuspendLayout()
        Me.Dbp15.SuspendLayout()
        Me.Dbp11.SuspendLayout()
        Me.Dbp12.SuspendLayout()
        Me.Dbp13.SuspendLayout()
        Me.Dbp8.SuspendLayout()
        Me.Dbp10.SuspendLayout()
        Me.Dbp9.SuspendLayout()
        Me.Dbp2.SuspendLayout()
        Me.SuspendLayout()
        '
        'FBD
        '
        '
        'Dbp5
        '
        Me.Dbp5.Controls.Add(Me.LoadF)
        Me.Dbp5.Controls.Add(Me.Dbp16)
        Me.Dbp5.Controls.Add(Me.Dbp14)
        Me.Dbp5.Controls.Add(Me.Dbp11)
        Me.Dbp5.Controls.Add(Me.Dbp8)
        Me.Dbp5.Controls.Add(Me.Dbp7)
        Me.Dbp5.Controls.Add(Me.Dbp6)
        Me.Dbp5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dbp5.Location = New System.Drawing.Point(204, 0)
        Me.Dbp5.Name = "Dbp5"
        Me.Dbp5.Size = New System.Drawing.Size(348, 216)
        Me.Dbp5.TabIndex = 3
        '
        'LoadF
        '
        Me.LoadF.Controls.Add(Me.LoadR)
        Me.LoadF.Controls.Add(Me.Label15)
        Me.LoadF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadF.Location = New System.Drawing.Point(0, 109)
        Me.LoadF.Name = "LoadF"
        Me.LoadF.Size = New System.Drawing.Size(308, 107)
        Me.LoadF.TabIndex = 8
        '
        'LoadR
        '
        Me.LoadR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadR.Location = New System.Drawing.Point(0, 14)
        Me.LoadR.Name = "LoadR"
        Me.LoadR.Size = New System.Drawing.Size(308, 93)
        Me.LoadR.TabIndex = 6
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(0, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(308, 14)
        Me.Label15.TabIndex = 5
        Me.Label15.Tag = "5"
        Me.Label15.Text = "Loading profile ..."
        Me.Label15.Visible = False
        '
        'Dbp16
        '
        Me.Dbp16.Dock = System.Windows.Forms.DockStyle.Right
        Me.Dbp16.Location = New System.Drawing.Point(308, 109)
        Me.Dbp16.Name = "Dbp16"
        Me.Dbp16.Size = New System.Drawing.Size(35, 107)
        Me.Dbp16.TabIndex = 7
        '
        'Dbp14
        '
        Me.Dbp14.Controls.Add(Me.ComboBox1)
        Me.Dbp14.Controls.Add(Me.Dbp15)
        Me.Dbp14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Dbp14.Location = New System.Drawing.Point(0, 81)
        Me.Dbp14.Name = "Dbp14"
        Me.Dbp14.Size = New System.Drawing.Size(343, 28)
        Me.Dbp14.TabIndex = 6
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(4, 3)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(190, 21)
        Me.ComboBox1.TabIndex = 6
        Me.ComboBox1.Visible = False
        '
        'Dbp15
        '
        Me.Dbp15.BackgroundImage = My.Resources.Resources.white_50
        Me.Dbp15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dbp15.Controls.Add(Me.Label14)
        Me.Dbp15.Location = New System.Drawing.Point(196, 3)
        Me.Dbp15.Name = "Dbp15"
        Me.Dbp15.Size = New System.Drawing.Size(112, 21)
        Me.Dbp15.TabIndex = 5
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 19)
        Me.Label14.TabIndex = 1
        Me.Label14.Tag = "1"
        Me.Label14.Text = "Load profile"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.Visible = False
        '
        'Dbp11
        '
        Me.Dbp11.Controls.Add(Me.Dbp12)
        Me.Dbp11.Controls.Add(Me.Dbp13)
        Me.Dbp11.Controls.Add(Me.TextBox2)
        Me.Dbp11.Controls.Add(Me.Label13)
        Me.Dbp11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Dbp11.Location = New System.Drawing.Point(0, 46)
        Me.Dbp11.Name = "Dbp11"
        Me.Dbp11.Size = New System.Drawing.Size(343, 35)
        Me.Dbp11.TabIndex = 5
        '
        'Dbp12
        '
        Me.Dbp12.BackgroundImage = My.Resources.Resources.white_50
        Me.Dbp12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dbp12.Controls.Add(Me.Label11)
        Me.Dbp12.Location = New System.Drawing.Point(196, 13)
        Me.Dbp12.Name = "Dbp12"
        Me.Dbp12.Size = New System.Drawing.Size(39, 20)
        Me.Dbp12.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 18)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Auto"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dbp13
        '
        Me.Dbp13.BackgroundImage = My.Resources.Resources.white_50
        Me.Dbp13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dbp13.Controls.Add(Me.Label12)
        Me.Dbp13.Location = New System.Drawing.Point(234, 13)
        Me.Dbp13.Name = "Dbp13"
        Me.Dbp13.Size = New System.Drawing.Size(74, 20)
        Me.Dbp13.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 18)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Set custom"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(4, 13)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(193, 20)
        Me.TextBox2.TabIndex = 5
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(343, 14)
        Me.Label13.TabIndex = 4
        Me.Label13.Tag = "5"
        Me.Label13.Text = "CSGO Path:"
        '
        'Dbp8
        '
        Me.Dbp8.Controls.Add(Me.Dbp10)
        Me.Dbp8.Controls.Add(Me.Dbp9)
        Me.Dbp8.Controls.Add(Me.TextBox1)
        Me.Dbp8.Controls.Add(Me.Label4)
        Me.Dbp8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Dbp8.Location = New System.Drawing.Point(0, 11)
        Me.Dbp8.Name = "Dbp8"
        Me.Dbp8.Size = New System.Drawing.Size(343, 35)
        Me.Dbp8.TabIndex = 4
        '
        'Dbp10
        '
        Me.Dbp10.BackgroundImage = My.Resources.Resources.white_50
        Me.Dbp10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dbp10.Controls.Add(Me.Label10)
        Me.Dbp10.Location = New System.Drawing.Point(196, 13)
        Me.Dbp10.Name = "Dbp10"
        Me.Dbp10.Size = New System.Drawing.Size(39, 20)
        Me.Dbp10.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 18)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Auto"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dbp9
        '
        Me.Dbp9.BackgroundImage = My.Resources.Resources.white_50
        Me.Dbp9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dbp9.Controls.Add(Me.Label9)
        Me.Dbp9.Location = New System.Drawing.Point(234, 13)
        Me.Dbp9.Name = "Dbp9"
        Me.Dbp9.Size = New System.Drawing.Size(74, 20)
        Me.Dbp9.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 18)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Set custom"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(4, 13)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(193, 20)
        Me.TextBox1.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(343, 14)
        Me.Label4.TabIndex = 4
        Me.Label4.Tag = "5"
        Me.Label4.Text = "Steam Path:"
        '
        'Dbp7
        '
        Me.Dbp7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Dbp7.Location = New System.Drawing.Point(343, 11)
        Me.Dbp7.Name = "Dbp7"
        Me.Dbp7.Size = New System.Drawing.Size(5, 205)
        Me.Dbp7.TabIndex = 3
        '
        'Dbp6
        '
        Me.Dbp6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Dbp6.Location = New System.Drawing.Point(0, 0)
        Me.Dbp6.Name = "Dbp6"
        Me.Dbp6.Size = New System.Drawing.Size(348, 11)
        Me.Dbp6.TabIndex = 2
        '
        'Dbp4
        '
        Me.Dbp4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Dbp4.Location = New System.Drawing.Point(199, 0)
        Me.Dbp4.Name = "Dbp4"
        Me.Dbp4.Size = New System.Drawing.Size(5, 216)
        Me.Dbp4.TabIndex = 2
        '
        'Dbp2
        '
        Me.Dbp2.Controls.Add(Me.Label16)
        Me.Dbp2.Controls.Add(Me.Label8)
        Me.Dbp2.Controls.Add(Me.Label7)
        Me.Dbp2.Controls.Add(Me.Label6)
        Me.Dbp2.Controls.Add(Me.Label5)
        Me.Dbp2.Controls.Add(Me.Label3)
        Me.Dbp2.Controls.Add(Me.Label2)
        Me.Dbp2.Controls.Add(Me.Label1)
        Me.Dbp2.Controls.Add(Me.Dbp3)
        Me.Dbp2.Controls.Add(Me.Dbp1)
        Me.Dbp2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Dbp2.Location = New System.Drawing.Point(0, 0)
        Me.Dbp2.Name = "Dbp2"
        Me.Dbp2.Size = New System.Drawing.Size(199, 216)
        Me.Dbp2.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(10, 109)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(189, 14)
        Me.Label16.TabIndex = 11
        Me.Label16.Tag = "50"
        Me.Label16.Text = "mossylantern's guide"
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 95)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(189, 14)
        Me.Label8.TabIndex = 10
        Me.Label8.Tag = "23"
        Me.Label8.Text = "Verify integrity of game cache"
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 81)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(189, 14)
        Me.Label7.TabIndex = 9
        Me.Label7.Tag = "22"
        Me.Label7.Text = "Run Steam as administrator"
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(189, 14)
        Me.Label6.TabIndex = 8
        Me.Label6.Tag = "9"
        Me.Label6.Text = "Recommended to do:"
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(189, 14)
        Me.Label5.TabIndex = 7
        Me.Label5.Tag = "9"
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(189, 14)
        Me.Label3.TabIndex = 5
        Me.Label3.Tag = "2"
        Me.Label3.Text = "Feel free to donate"
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(189, 14)
        Me.Label2.TabIndex = 4
        Me.Label2.Tag = "1"
        Me.Label2.Text = "Made by ValviTro"
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(189, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Tag = "5"
        Me.Label1.Text = "VACAEF - version 2.2"
        '
        'Dbp3
        '
        Me.Dbp3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Dbp3.Location = New System.Drawing.Point(0, 11)
        Me.Dbp3.Name = "Dbp3"
        Me.Dbp3.Size = New System.Drawing.Size(10, 205)
        Me.Dbp3.TabIndex = 2
        '
        'Dbp1
        '
        Me.Dbp1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Dbp1.Location = New System.Drawing.Point(0, 0)
        Me.Dbp1.Name = "Dbp1"
        Me.Dbp1.Size = New System.Drawing.Size(199, 11)
        Me.Dbp1.TabIndex = 1
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Dbp5)
        Me.Controls.Add(Me.Dbp4)
        Me.Controls.Add(Me.Dbp2)
        Me.Name = "About"
        Me.Size = New System.Drawing.Size(552, 216)
        Me.Dbp5.ResumeLayout(False)
        Me.LoadF.ResumeLayout(False)
        Me.Dbp14.ResumeLayout(False)
        Me.Dbp15.ResumeLayout(False)
        Me.Dbp11.ResumeLayout(False)
        Me.Dbp11.PerformLayout()
        Me.Dbp12.ResumeLayout(False)
        Me.Dbp13.ResumeLayout(False)
        Me.Dbp8.ResumeLayout(False)
        Me.Dbp8.PerformLayout()
        Me.Dbp10.ResumeLayout(False)
        Me.Dbp9.ResumeLayout(False)
        Me.Dbp2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Dbp2 As VACAF.DBP
    Friend WithEvents Dbp1 As VACAF.DBP
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Dbp3 As VACAF.DBP
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Dbp4 As VACAF.DBP
    Friend WithEvents Dbp5 As VACAF.DBP
    Friend WithEvents Dbp6 As VACAF.DBP
    Friend WithEvents Dbp7 As VACAF.DBP
    Friend WithEvents Dbp8 As VACAF.DBP
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Dbp9 As VACAF.DBP
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Dbp10 As VACAF.DBP
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents FBD As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Dbp11 As VACAF.DBP
    Friend WithEvents Dbp12 As VACAF.DBP
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Dbp13 As VACAF.DBP
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Dbp14 As VACAF.DBP
    Friend WithEvents Dbp15 As VACAF.DBP
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Dbp16 As VACAF.DBP
    Friend WithEvents LoadF As VACAF.DBP
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LoadR As VACAF.DBP
    Friend WithEvents Label16 As System.Windows.Forms.Label

End Class
