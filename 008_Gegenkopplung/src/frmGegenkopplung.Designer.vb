<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGegenkopplung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGegenkopplung))
        Me.VScrollBarUi = New System.Windows.Forms.VScrollBar()
        Me.lbUi = New System.Windows.Forms.Label()
        Me.lbV = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.HScrollBarV = New System.Windows.Forms.HScrollBar()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VScrollBarUi
        '
        Me.VScrollBarUi.LargeChange = 1
        Me.VScrollBarUi.Location = New System.Drawing.Point(42, 107)
        Me.VScrollBarUi.Maximum = 20
        Me.VScrollBarUi.Name = "VScrollBarUi"
        Me.VScrollBarUi.Size = New System.Drawing.Size(22, 92)
        Me.VScrollBarUi.TabIndex = 0
        Me.VScrollBarUi.Value = 10
        '
        'lbUi
        '
        Me.lbUi.AutoSize = True
        Me.lbUi.BackColor = System.Drawing.Color.Silver
        Me.lbUi.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbUi.Location = New System.Drawing.Point(37, 87)
        Me.lbUi.Name = "lbUi"
        Me.lbUi.Size = New System.Drawing.Size(50, 20)
        Me.lbUi.TabIndex = 3
        Me.lbUi.Text = "Label1"
        '
        'lbV
        '
        Me.lbV.AutoSize = True
        Me.lbV.BackColor = System.Drawing.Color.Silver
        Me.lbV.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbV.Location = New System.Drawing.Point(231, 188)
        Me.lbV.Name = "lbV"
        Me.lbV.Size = New System.Drawing.Size(50, 20)
        Me.lbV.TabIndex = 4
        Me.lbV.Text = "Label2"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.DarkGreen
        Me.PictureBox1.Location = New System.Drawing.Point(295, 63)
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
        'HScrollBarV
        '
        Me.HScrollBarV.LargeChange = 1
        Me.HScrollBarV.Location = New System.Drawing.Point(150, 188)
        Me.HScrollBarV.Maximum = 500
        Me.HScrollBarV.Minimum = 100
        Me.HScrollBarV.Name = "HScrollBarV"
        Me.HScrollBarV.Size = New System.Drawing.Size(82, 20)
        Me.HScrollBarV.TabIndex = 7
        Me.HScrollBarV.Value = 200
        '
        'frmGegenkopplung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(460, 251)
        Me.Controls.Add(Me.HScrollBarV)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lbV)
        Me.Controls.Add(Me.lbUi)
        Me.Controls.Add(Me.VScrollBarUi)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(476, 289)
        Me.MinimumSize = New System.Drawing.Size(476, 289)
        Me.Name = "frmGegenkopplung"
        Me.Text = "Gegenkopplung"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VScrollBarUi As System.Windows.Forms.VScrollBar
    Friend WithEvents lbUi As System.Windows.Forms.Label
    Friend WithEvents lbV As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents HScrollBarV As System.Windows.Forms.HScrollBar

End Class
