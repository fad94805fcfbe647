<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHochPass
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHochPass))
        Me.VScrollBarF = New System.Windows.Forms.VScrollBar()
        Me.VScrollBarR = New System.Windows.Forms.VScrollBar()
        Me.VScrollBarC = New System.Windows.Forms.VScrollBar()
        Me.lbF = New System.Windows.Forms.Label()
        Me.lbC = New System.Windows.Forms.Label()
        Me.lbR = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VScrollBarF
        '
        Me.VScrollBarF.LargeChange = 1
        Me.VScrollBarF.Location = New System.Drawing.Point(32, 115)
        Me.VScrollBarF.Maximum = 20
        Me.VScrollBarF.Minimum = 5
        Me.VScrollBarF.Name = "VScrollBarF"
        Me.VScrollBarF.Size = New System.Drawing.Size(19, 92)
        Me.VScrollBarF.TabIndex = 0
        Me.VScrollBarF.Value = 15
        '
        'VScrollBarR
        '
        Me.VScrollBarR.LargeChange = 1
        Me.VScrollBarR.Location = New System.Drawing.Point(206, 165)
        Me.VScrollBarR.Maximum = 20
        Me.VScrollBarR.Minimum = 1
        Me.VScrollBarR.Name = "VScrollBarR"
        Me.VScrollBarR.Size = New System.Drawing.Size(19, 81)
        Me.VScrollBarR.TabIndex = 1
        Me.VScrollBarR.Value = 19
        '
        'VScrollBarC
        '
        Me.VScrollBarC.LargeChange = 1
        Me.VScrollBarC.Location = New System.Drawing.Point(206, 69)
        Me.VScrollBarC.Minimum = 2
        Me.VScrollBarC.Name = "VScrollBarC"
        Me.VScrollBarC.Size = New System.Drawing.Size(19, 81)
        Me.VScrollBarC.TabIndex = 2
        Me.VScrollBarC.Value = 85
        '
        'lbF
        '
        Me.lbF.AutoSize = True
        Me.lbF.BackColor = System.Drawing.Color.Silver
        Me.lbF.Location = New System.Drawing.Point(12, 79)
        Me.lbF.Name = "lbF"
        Me.lbF.Size = New System.Drawing.Size(50, 13)
        Me.lbF.TabIndex = 3
        Me.lbF.Text = "f = 1 kHz"
        '
        'lbC
        '
        Me.lbC.AutoSize = True
        Me.lbC.BackColor = System.Drawing.Color.Silver
        Me.lbC.Location = New System.Drawing.Point(212, 15)
        Me.lbC.Name = "lbC"
        Me.lbC.Size = New System.Drawing.Size(62, 13)
        Me.lbC.TabIndex = 4
        Me.lbC.Text = "C = 0.15 µF"
        '
        'lbR
        '
        Me.lbR.AutoSize = True
        Me.lbR.BackColor = System.Drawing.Color.Silver
        Me.lbR.Location = New System.Drawing.Point(212, 278)
        Me.lbR.Name = "lbR"
        Me.lbR.Size = New System.Drawing.Size(64, 13)
        Me.lbR.TabIndex = 5
        Me.lbR.Text = "R = 1 kOhm"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.DarkGreen
        Me.PictureBox1.Location = New System.Drawing.Point(322, 100)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 120)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 20
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(342, 220)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "0,5 V/stk -2 ...+2 V            "
        '
        'frmHochPass
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(496, 334)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lbR)
        Me.Controls.Add(Me.lbC)
        Me.Controls.Add(Me.lbF)
        Me.Controls.Add(Me.VScrollBarC)
        Me.Controls.Add(Me.VScrollBarR)
        Me.Controls.Add(Me.VScrollBarF)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(512, 372)
        Me.MinimumSize = New System.Drawing.Size(512, 372)
        Me.Name = "frmHochPass"
        Me.Text = "Hochpass"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VScrollBarF As System.Windows.Forms.VScrollBar
    Friend WithEvents VScrollBarR As System.Windows.Forms.VScrollBar
    Friend WithEvents VScrollBarC As System.Windows.Forms.VScrollBar
    Friend WithEvents lbF As System.Windows.Forms.Label
    Friend WithEvents lbC As System.Windows.Forms.Label
    Friend WithEvents lbR As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
