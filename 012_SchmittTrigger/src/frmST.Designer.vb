<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmST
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmST))
        Me.lR1 = New System.Windows.Forms.Label()
        Me.lUa = New System.Windows.Forms.Label()
        Me.lUb2 = New System.Windows.Forms.Label()
        Me.lUe = New System.Windows.Forms.Label()
        Me.lUc1 = New System.Windows.Forms.Label()
        Me.lUi = New System.Windows.Forms.Label()
        Me.sUi = New System.Windows.Forms.VScrollBar()
        Me.sR1 = New System.Windows.Forms.VScrollBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lR1
        '
        Me.lR1.AutoSize = True
        Me.lR1.BackColor = System.Drawing.Color.Silver
        Me.lR1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lR1.Location = New System.Drawing.Point(115, 238)
        Me.lR1.Name = "lR1"
        Me.lR1.Size = New System.Drawing.Size(64, 20)
        Me.lR1.TabIndex = 4
        Me.lR1.Text = "100 Ohm"
        '
        'lUa
        '
        Me.lUa.AutoSize = True
        Me.lUa.BackColor = System.Drawing.Color.Silver
        Me.lUa.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lUa.Location = New System.Drawing.Point(365, 157)
        Me.lUa.Name = "lUa"
        Me.lUa.Size = New System.Drawing.Size(29, 20)
        Me.lUa.TabIndex = 5
        Me.lUa.Text = "6 V"
        '
        'lUb2
        '
        Me.lUb2.AutoSize = True
        Me.lUb2.BackColor = System.Drawing.Color.Silver
        Me.lUb2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lUb2.Location = New System.Drawing.Point(292, 238)
        Me.lUb2.Name = "lUb2"
        Me.lUb2.Size = New System.Drawing.Size(47, 20)
        Me.lUb2.TabIndex = 6
        Me.lUb2.Text = "0.25 V"
        '
        'lUe
        '
        Me.lUe.AutoSize = True
        Me.lUe.BackColor = System.Drawing.Color.Silver
        Me.lUe.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lUe.Location = New System.Drawing.Point(195, 249)
        Me.lUe.Name = "lUe"
        Me.lUe.Size = New System.Drawing.Size(40, 20)
        Me.lUe.TabIndex = 7
        Me.lUe.Text = "0.4 V"
        '
        'lUc1
        '
        Me.lUc1.AutoSize = True
        Me.lUc1.BackColor = System.Drawing.Color.Silver
        Me.lUc1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lUc1.Location = New System.Drawing.Point(81, 57)
        Me.lUc1.Name = "lUc1"
        Me.lUc1.Size = New System.Drawing.Size(40, 20)
        Me.lUc1.TabIndex = 8
        Me.lUc1.Text = "0.5 V"
        '
        'lUi
        '
        Me.lUi.AutoSize = True
        Me.lUi.BackColor = System.Drawing.Color.Silver
        Me.lUi.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lUi.Location = New System.Drawing.Point(76, 157)
        Me.lUi.Name = "lUi"
        Me.lUi.Size = New System.Drawing.Size(45, 20)
        Me.lUi.TabIndex = 9
        Me.lUi.Text = "1     V"
        '
        'sUi
        '
        Me.sUi.LargeChange = 1
        Me.sUi.Location = New System.Drawing.Point(30, 141)
        Me.sUi.Maximum = 30
        Me.sUi.Name = "sUi"
        Me.sUi.Size = New System.Drawing.Size(20, 83)
        Me.sUi.TabIndex = 10
        Me.sUi.Value = 20
        '
        'sR1
        '
        Me.sR1.LargeChange = 1
        Me.sR1.Location = New System.Drawing.Point(133, 157)
        Me.sR1.Maximum = 470
        Me.sR1.Minimum = 10
        Me.sR1.Name = "sR1"
        Me.sR1.Size = New System.Drawing.Size(20, 81)
        Me.sR1.TabIndex = 11
        Me.sR1.Value = 380
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'frmST
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(439, 303)
        Me.Controls.Add(Me.sR1)
        Me.Controls.Add(Me.sUi)
        Me.Controls.Add(Me.lUi)
        Me.Controls.Add(Me.lUc1)
        Me.Controls.Add(Me.lUe)
        Me.Controls.Add(Me.lUb2)
        Me.Controls.Add(Me.lUa)
        Me.Controls.Add(Me.lR1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(455, 341)
        Me.MinimumSize = New System.Drawing.Size(455, 341)
        Me.Name = "frmST"
        Me.Text = "Schmitt Trigger"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lR1 As System.Windows.Forms.Label
    Friend WithEvents lUa As System.Windows.Forms.Label
    Friend WithEvents lUb2 As System.Windows.Forms.Label
    Friend WithEvents lUe As System.Windows.Forms.Label
    Friend WithEvents lUc1 As System.Windows.Forms.Label
    Friend WithEvents lUi As System.Windows.Forms.Label
    Friend WithEvents sUi As System.Windows.Forms.VScrollBar
    Friend WithEvents sR1 As System.Windows.Forms.VScrollBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
