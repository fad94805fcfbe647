<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.sbR = New System.Windows.Forms.VScrollBar()
        Me.lbIb = New System.Windows.Forms.Label()
        Me.lbIc = New System.Windows.Forms.Label()
        Me.lbUce = New System.Windows.Forms.Label()
        Me.lbUbe = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'sbR
        '
        Me.sbR.LargeChange = 1
        Me.sbR.Location = New System.Drawing.Point(68, 126)
        Me.sbR.Name = "sbR"
        Me.sbR.Size = New System.Drawing.Size(21, 90)
        Me.sbR.TabIndex = 0
        Me.sbR.Value = 100
        '
        'lbIb
        '
        Me.lbIb.AutoSize = True
        Me.lbIb.BackColor = System.Drawing.Color.Silver
        Me.lbIb.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lbIb.Location = New System.Drawing.Point(167, 144)
        Me.lbIb.Name = "lbIb"
        Me.lbIb.Size = New System.Drawing.Size(18, 17)
        Me.lbIb.TabIndex = 1
        Me.lbIb.Text = "Ib"
        '
        'lbIc
        '
        Me.lbIc.AutoSize = True
        Me.lbIc.BackColor = System.Drawing.Color.Silver
        Me.lbIc.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbIc.Location = New System.Drawing.Point(288, 129)
        Me.lbIc.Name = "lbIc"
        Me.lbIc.Size = New System.Drawing.Size(50, 20)
        Me.lbIc.TabIndex = 3
        Me.lbIc.Text = "Label1"
        '
        'lbUce
        '
        Me.lbUce.AutoSize = True
        Me.lbUce.BackColor = System.Drawing.Color.Silver
        Me.lbUce.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbUce.Location = New System.Drawing.Point(288, 207)
        Me.lbUce.Name = "lbUce"
        Me.lbUce.Size = New System.Drawing.Size(50, 20)
        Me.lbUce.TabIndex = 4
        Me.lbUce.Text = "Label1"
        '
        'lbUbe
        '
        Me.lbUbe.AutoSize = True
        Me.lbUbe.BackColor = System.Drawing.Color.Silver
        Me.lbUbe.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbUbe.Location = New System.Drawing.Point(198, 232)
        Me.lbUbe.Name = "lbUbe"
        Me.lbUbe.Size = New System.Drawing.Size(50, 20)
        Me.lbUbe.TabIndex = 2
        Me.lbUbe.Text = "Label1"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(421, 319)
        Me.Controls.Add(Me.lbUce)
        Me.Controls.Add(Me.lbIc)
        Me.Controls.Add(Me.lbUbe)
        Me.Controls.Add(Me.lbIb)
        Me.Controls.Add(Me.sbR)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(437, 357)
        Me.MinimumSize = New System.Drawing.Size(437, 357)
        Me.Name = "frmMain"
        Me.Text = "NPN_1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sbR As System.Windows.Forms.VScrollBar
    Friend WithEvents lbIb As System.Windows.Forms.Label
    Friend WithEvents lbIc As System.Windows.Forms.Label
    Friend WithEvents lbUce As System.Windows.Forms.Label
    Friend WithEvents lbUbe As System.Windows.Forms.Label

End Class
