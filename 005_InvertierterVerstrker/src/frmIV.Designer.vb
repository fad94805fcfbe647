<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIV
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIV))
        Me.sUi = New System.Windows.Forms.VScrollBar()
        Me.sR1 = New System.Windows.Forms.HScrollBar()
        Me.sR2 = New System.Windows.Forms.HScrollBar()
        Me.lR1 = New System.Windows.Forms.Label()
        Me.lUo = New System.Windows.Forms.Label()
        Me.lR2 = New System.Windows.Forms.Label()
        Me.lUminus = New System.Windows.Forms.Label()
        Me.lUplus = New System.Windows.Forms.Label()
        Me.lUi = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'sUi
        '
        Me.sUi.LargeChange = 1
        Me.sUi.Location = New System.Drawing.Point(62, 167)
        Me.sUi.Minimum = -100
        Me.sUi.Name = "sUi"
        Me.sUi.Size = New System.Drawing.Size(19, 86)
        Me.sUi.TabIndex = 0
        '
        'sR1
        '
        Me.sR1.LargeChange = 1
        Me.sR1.Location = New System.Drawing.Point(119, 223)
        Me.sR1.Maximum = 20
        Me.sR1.Minimum = 1
        Me.sR1.Name = "sR1"
        Me.sR1.Size = New System.Drawing.Size(75, 18)
        Me.sR1.TabIndex = 1
        Me.sR1.Value = 10
        '
        'sR2
        '
        Me.sR2.LargeChange = 1
        Me.sR2.Location = New System.Drawing.Point(255, 223)
        Me.sR2.Maximum = 20
        Me.sR2.Minimum = 1
        Me.sR2.Name = "sR2"
        Me.sR2.Size = New System.Drawing.Size(85, 18)
        Me.sR2.TabIndex = 2
        Me.sR2.Value = 10
        '
        'lR1
        '
        Me.lR1.AutoSize = True
        Me.lR1.BackColor = System.Drawing.Color.Silver
        Me.lR1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lR1.Location = New System.Drawing.Point(115, 183)
        Me.lR1.Name = "lR1"
        Me.lR1.Size = New System.Drawing.Size(62, 20)
        Me.lR1.TabIndex = 3
        Me.lR1.Text = "R1 = 10k"
        '
        'lUo
        '
        Me.lUo.AutoSize = True
        Me.lUo.BackColor = System.Drawing.Color.Silver
        Me.lUo.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lUo.Location = New System.Drawing.Point(404, 183)
        Me.lUo.Name = "lUo"
        Me.lUo.Size = New System.Drawing.Size(50, 20)
        Me.lUo.TabIndex = 4
        Me.lUo.Text = "Uo=0V"
        '
        'lR2
        '
        Me.lR2.AutoSize = True
        Me.lR2.BackColor = System.Drawing.Color.Silver
        Me.lR2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lR2.Location = New System.Drawing.Point(264, 183)
        Me.lR2.Name = "lR2"
        Me.lR2.Size = New System.Drawing.Size(54, 20)
        Me.lR2.TabIndex = 5
        Me.lR2.Text = "R2=10k"
        '
        'lUminus
        '
        Me.lUminus.AutoSize = True
        Me.lUminus.BackColor = System.Drawing.Color.Silver
        Me.lUminus.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lUminus.Location = New System.Drawing.Point(136, 131)
        Me.lUminus.Name = "lUminus"
        Me.lUminus.Size = New System.Drawing.Size(54, 20)
        Me.lUminus.TabIndex = 6
        Me.lUminus.Text = "U- = 0V"
        '
        'lUplus
        '
        Me.lUplus.AutoSize = True
        Me.lUplus.BackColor = System.Drawing.Color.Silver
        Me.lUplus.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lUplus.Location = New System.Drawing.Point(136, 83)
        Me.lUplus.Name = "lUplus"
        Me.lUplus.Size = New System.Drawing.Size(58, 20)
        Me.lUplus.TabIndex = 7
        Me.lUplus.Text = "U+ = 0V"
        '
        'lUi
        '
        Me.lUi.AutoSize = True
        Me.lUi.BackColor = System.Drawing.Color.Silver
        Me.lUi.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lUi.Location = New System.Drawing.Point(102, 151)
        Me.lUi.Name = "lUi"
        Me.lUi.Size = New System.Drawing.Size(58, 20)
        Me.lUi.TabIndex = 8
        Me.lUi.Text = "Ui = 0V "
        '
        'frmIV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(489, 333)
        Me.Controls.Add(Me.lUi)
        Me.Controls.Add(Me.lUplus)
        Me.Controls.Add(Me.lUminus)
        Me.Controls.Add(Me.lR2)
        Me.Controls.Add(Me.lUo)
        Me.Controls.Add(Me.lR1)
        Me.Controls.Add(Me.sR2)
        Me.Controls.Add(Me.sR1)
        Me.Controls.Add(Me.sUi)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(505, 371)
        Me.MinimumSize = New System.Drawing.Size(505, 371)
        Me.Name = "frmIV"
        Me.Text = "Inventierender Verstärker"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sUi As System.Windows.Forms.VScrollBar
    Friend WithEvents sR1 As System.Windows.Forms.HScrollBar
    Friend WithEvents sR2 As System.Windows.Forms.HScrollBar
    Friend WithEvents lR1 As System.Windows.Forms.Label
    Friend WithEvents lUo As System.Windows.Forms.Label
    Friend WithEvents lR2 As System.Windows.Forms.Label
    Friend WithEvents lUminus As System.Windows.Forms.Label
    Friend WithEvents lUplus As System.Windows.Forms.Label
    Friend WithEvents lUi As System.Windows.Forms.Label

End Class
