<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWiderstand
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
        Me.components = New System.ComponentModel.Container()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.R2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.R3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.R4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.R1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.hr3 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.hr1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.hr2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.hU = New System.Windows.Forms.HScrollBar()
        Me.lR1 = New System.Windows.Forms.Label()
        Me.lR2 = New System.Windows.Forms.Label()
        Me.lR3 = New System.Windows.Forms.Label()
        Me.lR = New System.Windows.Forms.Label()
        Me.lR4 = New System.Windows.Forms.Label()
        Me.sR = New System.Windows.Forms.HScrollBar()
        Me.lV = New System.Windows.Forms.Label()
        Me.lA = New System.Windows.Forms.Label()
        Me.lP = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ldurch = New System.Windows.Forms.Label()
        Me.lzh = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape9, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1, Me.R2, Me.R3, Me.R4, Me.R1, Me.hr3, Me.hr1, Me.hr2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(441, 343)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape9
        '
        Me.LineShape9.BorderWidth = 7
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 229
        Me.LineShape9.X2 = 229
        Me.LineShape9.Y1 = 284
        Me.LineShape9.Y2 = 326
        '
        'LineShape7
        '
        Me.LineShape7.BorderWidth = 7
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 210
        Me.LineShape7.X2 = 210
        Me.LineShape7.Y1 = 272
        Me.LineShape7.Y2 = 336
        '
        'LineShape6
        '
        Me.LineShape6.BorderWidth = 3
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 232
        Me.LineShape6.X2 = 398
        Me.LineShape6.Y1 = 305
        Me.LineShape6.Y2 = 305
        '
        'LineShape5
        '
        Me.LineShape5.BorderWidth = 3
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 38
        Me.LineShape5.X2 = 210
        Me.LineShape5.Y1 = 304
        Me.LineShape5.Y2 = 304
        '
        'LineShape4
        '
        Me.LineShape4.BorderWidth = 3
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 39
        Me.LineShape4.X2 = 39
        Me.LineShape4.Y1 = 63
        Me.LineShape4.Y2 = 303
        '
        'LineShape3
        '
        Me.LineShape3.BorderWidth = 3
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 39
        Me.LineShape3.X2 = 135
        Me.LineShape3.Y1 = 63
        Me.LineShape3.Y2 = 63
        '
        'LineShape2
        '
        Me.LineShape2.BorderWidth = 3
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 398
        Me.LineShape2.X2 = 398
        Me.LineShape2.Y1 = 64
        Me.LineShape2.Y2 = 304
        '
        'LineShape1
        '
        Me.LineShape1.BorderWidth = 3
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 303
        Me.LineShape1.X2 = 399
        Me.LineShape1.Y1 = 63
        Me.LineShape1.Y2 = 63
        '
        'R2
        '
        Me.R2.BorderColor = System.Drawing.Color.Black
        Me.R2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.R2.Location = New System.Drawing.Point(187, 39)
        Me.R2.Name = "R2"
        Me.R2.Size = New System.Drawing.Size(21, 51)
        '
        'R3
        '
        Me.R3.BorderColor = System.Drawing.Color.Yellow
        Me.R3.FillColor = System.Drawing.Color.Yellow
        Me.R3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.R3.Location = New System.Drawing.Point(212, 39)
        Me.R3.Name = "R3"
        Me.R3.Size = New System.Drawing.Size(21, 51)
        '
        'R4
        '
        Me.R4.BorderColor = System.Drawing.Color.Gold
        Me.R4.FillColor = System.Drawing.Color.Gold
        Me.R4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.R4.Location = New System.Drawing.Point(256, 39)
        Me.R4.Name = "R4"
        Me.R4.Size = New System.Drawing.Size(21, 51)
        '
        'R1
        '
        Me.R1.BorderColor = System.Drawing.Color.Red
        Me.R1.FillColor = System.Drawing.Color.Red
        Me.R1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.R1.Location = New System.Drawing.Point(162, 39)
        Me.R1.Name = "R1"
        Me.R1.Size = New System.Drawing.Size(21, 51)
        '
        'hr3
        '
        Me.hr3.BorderColor = System.Drawing.Color.DarkKhaki
        Me.hr3.FillColor = System.Drawing.Color.DarkKhaki
        Me.hr3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.hr3.Location = New System.Drawing.Point(277, 36)
        Me.hr3.Name = "hr3"
        Me.hr3.Size = New System.Drawing.Size(26, 59)
        '
        'hr1
        '
        Me.hr1.BorderColor = System.Drawing.Color.DarkKhaki
        Me.hr1.FillColor = System.Drawing.Color.DarkKhaki
        Me.hr1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.hr1.Location = New System.Drawing.Point(136, 35)
        Me.hr1.Name = "hr1"
        Me.hr1.Size = New System.Drawing.Size(26, 59)
        '
        'hr2
        '
        Me.hr2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hr2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.hr2.FillColor = System.Drawing.Color.DarkKhaki
        Me.hr2.FillGradientColor = System.Drawing.Color.White
        Me.hr2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.hr2.Location = New System.Drawing.Point(147, 39)
        Me.hr2.Name = "hr2"
        Me.hr2.Size = New System.Drawing.Size(148, 51)
        '
        'hU
        '
        Me.hU.LargeChange = 1
        Me.hU.Location = New System.Drawing.Point(147, 248)
        Me.hU.Maximum = 240
        Me.hU.Name = "hU"
        Me.hU.Size = New System.Drawing.Size(168, 21)
        Me.hU.TabIndex = 1
        '
        'lR1
        '
        Me.lR1.AutoSize = True
        Me.lR1.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lR1.Location = New System.Drawing.Point(166, 10)
        Me.lR1.Name = "lR1"
        Me.lR1.Size = New System.Drawing.Size(19, 23)
        Me.lR1.TabIndex = 3
        Me.lR1.Text = "2"
        '
        'lR2
        '
        Me.lR2.AutoSize = True
        Me.lR2.Font = New System.Drawing.Font("Arial Narrow", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lR2.Location = New System.Drawing.Point(184, 10)
        Me.lR2.Name = "lR2"
        Me.lR2.Size = New System.Drawing.Size(19, 23)
        Me.lR2.TabIndex = 4
        Me.lR2.Text = "7"
        '
        'lR3
        '
        Me.lR3.AutoSize = True
        Me.lR3.Font = New System.Drawing.Font("Arial Narrow", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lR3.Location = New System.Drawing.Point(207, 10)
        Me.lR3.Name = "lR3"
        Me.lR3.Size = New System.Drawing.Size(37, 23)
        Me.lR3.TabIndex = 5
        Me.lR3.Text = "000"
        Me.lR3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lR
        '
        Me.lR.AutoSize = True
        Me.lR.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lR.Location = New System.Drawing.Point(159, 107)
        Me.lR.Name = "lR"
        Me.lR.Size = New System.Drawing.Size(117, 22)
        Me.lR.TabIndex = 6
        Me.lR.Text = "27 KiloOhm"
        '
        'lR4
        '
        Me.lR4.AutoSize = True
        Me.lR4.Font = New System.Drawing.Font("Arial Narrow", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lR4.Location = New System.Drawing.Point(262, 10)
        Me.lR4.Name = "lR4"
        Me.lR4.Size = New System.Drawing.Size(43, 23)
        Me.lR4.TabIndex = 7
        Me.lR4.Text = "±5%"
        Me.lR4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'sR
        '
        Me.sR.LargeChange = 1
        Me.sR.Location = New System.Drawing.Point(137, 129)
        Me.sR.Maximum = 144
        Me.sR.Name = "sR"
        Me.sR.Size = New System.Drawing.Size(168, 22)
        Me.sR.TabIndex = 8
        '
        'lV
        '
        Me.lV.AutoSize = True
        Me.lV.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lV.Location = New System.Drawing.Point(143, 226)
        Me.lV.Name = "lV"
        Me.lV.Size = New System.Drawing.Size(156, 22)
        Me.lV.TabIndex = 9
        Me.lV.Text = "Spannung = 0 V"
        '
        'lA
        '
        Me.lA.AutoSize = True
        Me.lA.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lA.Location = New System.Drawing.Point(145, 171)
        Me.lA.Name = "lA"
        Me.lA.Size = New System.Drawing.Size(133, 22)
        Me.lA.TabIndex = 10
        Me.lA.Text = "Strom = 0 mA"
        '
        'lP
        '
        Me.lP.AutoSize = True
        Me.lP.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lP.Location = New System.Drawing.Point(145, 193)
        Me.lP.Name = "lP"
        Me.lP.Size = New System.Drawing.Size(162, 22)
        Me.lP.TabIndex = 11
        Me.lP.Text = "Leistung = 0 mW"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(35, 310)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(145, 17)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Widerstand der E24 Reihe"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(330, 310)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 17)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Max. 0.25W"
        '
        'ldurch
        '
        Me.ldurch.AutoSize = True
        Me.ldurch.BackColor = System.Drawing.Color.Transparent
        Me.ldurch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ldurch.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.ldurch.Location = New System.Drawing.Point(143, 52)
        Me.ldurch.Name = "ldurch"
        Me.ldurch.Size = New System.Drawing.Size(153, 24)
        Me.ldurch.TabIndex = 14
        Me.ldurch.Text = "Durchgebrannt"
        Me.ldurch.Visible = False
        '
        'lzh
        '
        Me.lzh.AutoSize = True
        Me.lzh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lzh.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lzh.Location = New System.Drawing.Point(187, 52)
        Me.lzh.Name = "lzh"
        Me.lzh.Size = New System.Drawing.Size(79, 24)
        Me.lzh.TabIndex = 15
        Me.lzh.Text = "zu heiß"
        Me.lzh.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'frmWiderstand
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(441, 343)
        Me.Controls.Add(Me.lzh)
        Me.Controls.Add(Me.ldurch)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lP)
        Me.Controls.Add(Me.lA)
        Me.Controls.Add(Me.lV)
        Me.Controls.Add(Me.lR3)
        Me.Controls.Add(Me.lR2)
        Me.Controls.Add(Me.sR)
        Me.Controls.Add(Me.lR4)
        Me.Controls.Add(Me.lR)
        Me.Controls.Add(Me.lR1)
        Me.Controls.Add(Me.hU)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(457, 381)
        Me.MinimumSize = New System.Drawing.Size(457, 381)
        Me.Name = "frmWiderstand"
        Me.Text = "Widerstand"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents hr3 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents hr1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents hr2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents R2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents R3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents R4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents R1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents hU As System.Windows.Forms.HScrollBar
    Friend WithEvents sR As System.Windows.Forms.HScrollBar
    Friend WithEvents lR4 As System.Windows.Forms.Label
    Friend WithEvents lR As System.Windows.Forms.Label
    Friend WithEvents lR3 As System.Windows.Forms.Label
    Friend WithEvents lR2 As System.Windows.Forms.Label
    Friend WithEvents lR1 As System.Windows.Forms.Label
    Friend WithEvents lP As System.Windows.Forms.Label
    Friend WithEvents lA As System.Windows.Forms.Label
    Friend WithEvents lV As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lzh As System.Windows.Forms.Label
    Friend WithEvents ldurch As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
