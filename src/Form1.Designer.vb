<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Fullb = New VACAF.DBP()
        Me.MidB = New VACAF.DBP()
        Me.loada = New VACAF.DBP()
        Me.TopB = New VACAF.DBP()
        Me.Dbp4 = New VACAF.DBP()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Dbp3 = New VACAF.DBP()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Dbp2 = New VACAF.DBP()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Dbp1 = New VACAF.DBP()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Fullb.SuspendLayout()
        Me.MidB.SuspendLayout()
        Me.TopB.SuspendLayout()
        Me.Dbp4.SuspendLayout()
        Me.Dbp3.SuspendLayout()
        Me.Dbp2.SuspendLayout()
        Me.Dbp1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Fullb
        '
        Me.Fullb.BackColor = System.Drawing.Color.Transparent
        Me.Fullb.Controls.Add(Me.MidB)
        Me.Fullb.Controls.Add(Me.TopB)
        Me.Fullb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Fullb.Location = New System.Drawing.Point(0, 0)
        Me.Fullb.Name = "Fullb"
        Me.Fullb.Size = New System.Drawing.Size(530, 243)
        Me.Fullb.TabIndex = 0
        '
        'MidB
        '
        Me.MidB.BackColor = System.Drawing.Color.Transparent
        Me.MidB.Controls.Add(Me.loada)
        Me.MidB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MidB.Location = New System.Drawing.Point(0, 36)
        Me.MidB.Name = "MidB"
        Me.MidB.Size = New System.Drawing.Size(530, 207)
        Me.MidB.TabIndex = 3
        '
        'loada
        '
        Me.loada.BackgroundImage = Global.VACAF.My.Resources.Resources.white_50
        Me.loada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.loada.Location = New System.Drawing.Point(6, 0)
        Me.loada.Name = "loada"
        Me.loada.Size = New System.Drawing.Size(520, 201)
        Me.loada.TabIndex = 0
        '
        'TopB
        '
        Me.TopB.BackColor = System.Drawing.Color.Transparent
        Me.TopB.Controls.Add(Me.Dbp4)
        Me.TopB.Controls.Add(Me.Dbp3)
        Me.TopB.Controls.Add(Me.Dbp2)
        Me.TopB.Controls.Add(Me.Dbp1)
        Me.TopB.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopB.Location = New System.Drawing.Point(0, 0)
        Me.TopB.Name = "TopB"
        Me.TopB.Size = New System.Drawing.Size(530, 36)
        Me.TopB.TabIndex = 1
        '
        'Dbp4
        '
        Me.Dbp4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dbp4.Controls.Add(Me.Label4)
        Me.Dbp4.Location = New System.Drawing.Point(228, 5)
        Me.Dbp4.Name = "Dbp4"
        Me.Dbp4.Size = New System.Drawing.Size(72, 29)
        Me.Dbp4.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 27)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "PAK files"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dbp3
        '
        Me.Dbp3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dbp3.Controls.Add(Me.Label3)
        Me.Dbp3.Location = New System.Drawing.Point(112, 5)
        Me.Dbp3.Name = "Dbp3"
        Me.Dbp3.Size = New System.Drawing.Size(117, 29)
        Me.Dbp3.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 27)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Software check"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dbp2
        '
        Me.Dbp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dbp2.Controls.Add(Me.Label2)
        Me.Dbp2.Location = New System.Drawing.Point(6, 5)
        Me.Dbp2.Name = "Dbp2"
        Me.Dbp2.Size = New System.Drawing.Size(107, 29)
        Me.Dbp2.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 27)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "VAC Auth Fix"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dbp1
        '
        Me.Dbp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dbp1.Controls.Add(Me.Label1)
        Me.Dbp1.Location = New System.Drawing.Point(455, 5)
        Me.Dbp1.Name = "Dbp1"
        Me.Dbp1.Size = New System.Drawing.Size(70, 29)
        Me.Dbp1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 27)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Settings"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(530, 243)
        Me.Controls.Add(Me.Fullb)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "VAC authentication error fixer 2.2"
        Me.Fullb.ResumeLayout(False)
        Me.MidB.ResumeLayout(False)
        Me.TopB.ResumeLayout(False)
        Me.Dbp4.ResumeLayout(False)
        Me.Dbp3.ResumeLayout(False)
        Me.Dbp2.ResumeLayout(False)
        Me.Dbp1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Fullb As VACAF.DBP
    Friend WithEvents TopB As VACAF.DBP
    Friend WithEvents MidB As VACAF.DBP
    Friend WithEvents Dbp1 As VACAF.DBP
    Friend WithEvents Dbp2 As VACAF.DBP
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Dbp3 As VACAF.DBP
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents loada As VACAF.DBP
    Friend WithEvents Dbp4 As VACAF.DBP
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
