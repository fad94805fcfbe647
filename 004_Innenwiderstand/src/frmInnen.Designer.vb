<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInnen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInnen))
        Me.sbInnen = New System.Windows.Forms.VScrollBar()
        Me.sbSpannung = New System.Windows.Forms.VScrollBar()
        Me.sbOhm = New System.Windows.Forms.VScrollBar()
        Me.lbRQ = New System.Windows.Forms.Label()
        Me.lbRA = New System.Windows.Forms.Label()
        Me.lbSpI = New System.Windows.Forms.Label()
        Me.lbIA = New System.Windows.Forms.Label()
        Me.lbSpA = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'sbInnen
        '
        Me.sbInnen.LargeChange = 1
        Me.sbInnen.Location = New System.Drawing.Point(85, 64)
        Me.sbInnen.Minimum = 1
        Me.sbInnen.Name = "sbInnen"
        Me.sbInnen.Size = New System.Drawing.Size(18, 58)
        Me.sbInnen.TabIndex = 0
        Me.sbInnen.Value = 91
        '
        'sbSpannung
        '
        Me.sbSpannung.LargeChange = 1
        Me.sbSpannung.Location = New System.Drawing.Point(85, 148)
        Me.sbSpannung.Maximum = 120
        Me.sbSpannung.Name = "sbSpannung"
        Me.sbSpannung.Size = New System.Drawing.Size(18, 86)
        Me.sbSpannung.TabIndex = 1
        Me.sbSpannung.Value = 60
        '
        'sbOhm
        '
        Me.sbOhm.LargeChange = 1
        Me.sbOhm.Location = New System.Drawing.Point(245, 111)
        Me.sbOhm.Maximum = 1000
        Me.sbOhm.Minimum = 10
        Me.sbOhm.Name = "sbOhm"
        Me.sbOhm.Size = New System.Drawing.Size(20, 83)
        Me.sbOhm.TabIndex = 2
        Me.sbOhm.Value = 910
        '
        'lbRQ
        '
        Me.lbRQ.AutoSize = True
        Me.lbRQ.BackColor = System.Drawing.Color.Silver
        Me.lbRQ.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRQ.Location = New System.Drawing.Point(43, 122)
        Me.lbRQ.Name = "lbRQ"
        Me.lbRQ.Size = New System.Drawing.Size(50, 20)
        Me.lbRQ.TabIndex = 4
        Me.lbRQ.Text = "Label2"
        '
        'lbRA
        '
        Me.lbRA.AutoSize = True
        Me.lbRA.BackColor = System.Drawing.Color.Silver
        Me.lbRA.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRA.Location = New System.Drawing.Point(215, 194)
        Me.lbRA.Name = "lbRA"
        Me.lbRA.Size = New System.Drawing.Size(50, 20)
        Me.lbRA.TabIndex = 5
        Me.lbRA.Text = "Label2"
        '
        'lbSpI
        '
        Me.lbSpI.AutoSize = True
        Me.lbSpI.BackColor = System.Drawing.Color.Silver
        Me.lbSpI.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSpI.Location = New System.Drawing.Point(43, 234)
        Me.lbSpI.Name = "lbSpI"
        Me.lbSpI.Size = New System.Drawing.Size(50, 20)
        Me.lbSpI.TabIndex = 6
        Me.lbSpI.Text = "Label2"
        '
        'lbIA
        '
        Me.lbIA.AutoSize = True
        Me.lbIA.BackColor = System.Drawing.Color.Silver
        Me.lbIA.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbIA.Location = New System.Drawing.Point(215, 26)
        Me.lbIA.Name = "lbIA"
        Me.lbIA.Size = New System.Drawing.Size(50, 20)
        Me.lbIA.TabIndex = 7
        Me.lbIA.Text = "Label2"
        '
        'lbSpA
        '
        Me.lbSpA.AutoSize = True
        Me.lbSpA.BackColor = System.Drawing.Color.Silver
        Me.lbSpA.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSpA.Location = New System.Drawing.Point(349, 131)
        Me.lbSpA.Name = "lbSpA"
        Me.lbSpA.Size = New System.Drawing.Size(50, 20)
        Me.lbSpA.TabIndex = 8
        Me.lbSpA.Text = "Label2"
        '
        'frmInnen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(411, 312)
        Me.Controls.Add(Me.lbSpA)
        Me.Controls.Add(Me.lbIA)
        Me.Controls.Add(Me.lbSpI)
        Me.Controls.Add(Me.lbRA)
        Me.Controls.Add(Me.lbRQ)
        Me.Controls.Add(Me.sbOhm)
        Me.Controls.Add(Me.sbSpannung)
        Me.Controls.Add(Me.sbInnen)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(427, 350)
        Me.MinimumSize = New System.Drawing.Size(427, 350)
        Me.Name = "frmInnen"
        Me.Text = "Innenwiderstand"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sbInnen As System.Windows.Forms.VScrollBar
    Friend WithEvents sbSpannung As System.Windows.Forms.VScrollBar
    Friend WithEvents sbOhm As System.Windows.Forms.VScrollBar
    Friend WithEvents lbRQ As System.Windows.Forms.Label
    Friend WithEvents lbRA As System.Windows.Forms.Label
    Friend WithEvents lbSpI As System.Windows.Forms.Label
    Friend WithEvents lbIA As System.Windows.Forms.Label
    Friend WithEvents lbSpA As System.Windows.Forms.Label

End Class
