<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fixer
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
        Me.Dbp1 = New VACAF.DBP()
        Me.Dbp4 = New VACAF.DBP()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Dbp3 = New VACAF.DBP()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Dbp2 = New VACAF.DBP()
        Me.RTT = New VACAF.TransparentRichTextBox()
        Me.Dbp1.SuspendLayout()
        Me.Dbp4.SuspendLayout()
        Me.Dbp3.SuspendLayout()
        Me.Dbp2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Dbp1
        '
        Me.Dbp1.Controls.Add(Me.Dbp4)
        Me.Dbp1.Controls.Add(Me.Dbp3)
        Me.Dbp1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Dbp1.Location = New System.Drawing.Point(0, 0)
        Me.Dbp1.Name = "Dbp1"
        Me.Dbp1.Size = New System.Drawing.Size(163, 201)
        Me.Dbp1.TabIndex = 0
        '
        'Dbp4
        '
        Me.Dbp4.BackgroundImage = My.Resources.Resources.white_50
        Me.Dbp4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dbp4.Controls.Add(Me.Label2)
        Me.Dbp4.Location = New System.Drawing.Point(4, 28)
        Me.Dbp4.Name = "Dbp4"
        Me.Dbp4.Size = New System.Drawing.Size(158, 19)
        Me.Dbp4.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(156, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Restart Steam"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dbp3
        '
        Me.Dbp3.BackgroundImage = My.Resources.Resources.white_50
        Me.Dbp3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Dbp3.Controls.Add(Me.Label1)
        Me.Dbp3.Location = New System.Drawing.Point(4, 4)
        Me.Dbp3.Name = "Dbp3"
        Me.Dbp3.Size = New System.Drawing.Size(158, 19)
        Me.Dbp3.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(156, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Fix VAC error"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Dbp2
        '
        Me.Dbp2.Controls.Add(Me.RTT)
        Me.Dbp2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dbp2.Location = New System.Drawing.Point(163, 0)
        Me.Dbp2.Name = "Dbp2"
        Me.Dbp2.Size = New System.Drawing.Size(357, 201)
        Me.Dbp2.TabIndex = 1
        '
        'RTT
        '
        Me.RTT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RTT.Location = New System.Drawing.Point(0, 0)
        Me.RTT.Name = "RTT"
        Me.RTT.ReadOnly = True
        Me.RTT.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RTT.Size = New System.Drawing.Size(357, 201)
        Me.RTT.TabIndex = 0
        Me.RTT.Text = ""
        '
        'Fixer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Dbp2)
        Me.Controls.Add(Me.Dbp1)
        Me.Name = "Fixer"
        Me.Size = New System.Drawing.Size(520, 201)
        Me.Dbp1.ResumeLayout(False)
        Me.Dbp4.ResumeLayout(False)
        Me.Dbp3.ResumeLayout(False)
        Me.Dbp2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Dbp1 As VACAF.DBP
    Friend WithEvents Dbp2 As VACAF.DBP
    Friend WithEvents Dbp3 As VACAF.DBP
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Dbp4 As VACAF.DBP
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RTT As VACAF.TransparentRichTextBox

End Class
