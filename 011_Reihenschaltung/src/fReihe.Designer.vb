<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fReihe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fReihe))
        Me.lbSt = New System.Windows.Forms.Label()
        Me.lbSp1 = New System.Windows.Forms.Label()
        Me.lbSp2 = New System.Windows.Forms.Label()
        Me.vbSp = New System.Windows.Forms.VScrollBar()
        Me.vbR1 = New System.Windows.Forms.VScrollBar()
        Me.vbR2 = New System.Windows.Forms.VScrollBar()
        Me.lbSpA = New System.Windows.Forms.Label()
        Me.lbR1 = New System.Windows.Forms.Label()
        Me.lbR2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbSt
        '
        Me.lbSt.AutoSize = True
        Me.lbSt.BackColor = System.Drawing.Color.Silver
        Me.lbSt.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbSt.Location = New System.Drawing.Point(151, 40)
        Me.lbSt.Name = "lbSt"
        Me.lbSt.Size = New System.Drawing.Size(41, 20)
        Me.lbSt.TabIndex = 0
        Me.lbSt.Text = "3 mA"
        '
        'lbSp1
        '
        Me.lbSp1.AutoSize = True
        Me.lbSp1.BackColor = System.Drawing.Color.Silver
        Me.lbSp1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbSp1.Location = New System.Drawing.Point(344, 105)
        Me.lbSp1.Name = "lbSp1"
        Me.lbSp1.Size = New System.Drawing.Size(29, 20)
        Me.lbSp1.TabIndex = 1
        Me.lbSp1.Text = "3 V"
        '
        'lbSp2
        '
        Me.lbSp2.AutoSize = True
        Me.lbSp2.BackColor = System.Drawing.Color.Silver
        Me.lbSp2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbSp2.Location = New System.Drawing.Point(344, 227)
        Me.lbSp2.Name = "lbSp2"
        Me.lbSp2.Size = New System.Drawing.Size(29, 20)
        Me.lbSp2.TabIndex = 2
        Me.lbSp2.Text = "3 V"
        '
        'vbSp
        '
        Me.vbSp.LargeChange = 1
        Me.vbSp.Location = New System.Drawing.Point(69, 119)
        Me.vbSp.Maximum = 120
        Me.vbSp.Name = "vbSp"
        Me.vbSp.Size = New System.Drawing.Size(19, 103)
        Me.vbSp.TabIndex = 3
        Me.vbSp.Value = 60
        '
        'vbR1
        '
        Me.vbR1.LargeChange = 1
        Me.vbR1.Location = New System.Drawing.Point(214, 83)
        Me.vbR1.Minimum = 1
        Me.vbR1.Name = "vbR1"
        Me.vbR1.Size = New System.Drawing.Size(20, 86)
        Me.vbR1.TabIndex = 4
        Me.vbR1.Value = 91
        '
        'vbR2
        '
        Me.vbR2.LargeChange = 1
        Me.vbR2.Location = New System.Drawing.Point(214, 184)
        Me.vbR2.Minimum = 1
        Me.vbR2.Name = "vbR2"
        Me.vbR2.Size = New System.Drawing.Size(19, 90)
        Me.vbR2.TabIndex = 5
        Me.vbR2.Value = 91
        '
        'lbSpA
        '
        Me.lbSpA.AutoSize = True
        Me.lbSpA.BackColor = System.Drawing.Color.Silver
        Me.lbSpA.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSpA.Location = New System.Drawing.Point(138, 160)
        Me.lbSpA.Name = "lbSpA"
        Me.lbSpA.Size = New System.Drawing.Size(29, 20)
        Me.lbSpA.TabIndex = 6
        Me.lbSpA.Text = "6 V"
        '
        'lbR1
        '
        Me.lbR1.AutoSize = True
        Me.lbR1.BackColor = System.Drawing.Color.Silver
        Me.lbR1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbR1.Location = New System.Drawing.Point(267, 134)
        Me.lbR1.Name = "lbR1"
        Me.lbR1.Size = New System.Drawing.Size(27, 20)
        Me.lbR1.TabIndex = 7
        Me.lbR1.Text = "1 k"
        '
        'lbR2
        '
        Me.lbR2.AutoSize = True
        Me.lbR2.BackColor = System.Drawing.Color.Silver
        Me.lbR2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbR2.Location = New System.Drawing.Point(268, 202)
        Me.lbR2.Name = "lbR2"
        Me.lbR2.Size = New System.Drawing.Size(27, 20)
        Me.lbR2.TabIndex = 8
        Me.lbR2.Text = "1 k"
        '
        'fReihe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(442, 321)
        Me.Controls.Add(Me.lbR2)
        Me.Controls.Add(Me.lbR1)
        Me.Controls.Add(Me.lbSpA)
        Me.Controls.Add(Me.vbR2)
        Me.Controls.Add(Me.vbR1)
        Me.Controls.Add(Me.vbSp)
        Me.Controls.Add(Me.lbSp2)
        Me.Controls.Add(Me.lbSp1)
        Me.Controls.Add(Me.lbSt)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(458, 359)
        Me.MinimumSize = New System.Drawing.Size(458, 359)
        Me.Name = "fReihe"
        Me.Text = "Reihenschaltung"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbSt As System.Windows.Forms.Label
    Friend WithEvents lbSp1 As System.Windows.Forms.Label
    Friend WithEvents lbSp2 As System.Windows.Forms.Label
    Friend WithEvents vbSp As System.Windows.Forms.VScrollBar
    Friend WithEvents vbR1 As System.Windows.Forms.VScrollBar
    Friend WithEvents vbR2 As System.Windows.Forms.VScrollBar
    Friend WithEvents lbSpA As System.Windows.Forms.Label
    Friend WithEvents lbR1 As System.Windows.Forms.Label
    Friend WithEvents lbR2 As System.Windows.Forms.Label

End Class
