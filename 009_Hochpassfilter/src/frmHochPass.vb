''' <summary>
''' Animates an RC high-pass on a picture box: on each timer tick it draws one step of a fixed input
''' sine and one step of an output sine, whose amplitude and phase lead come from the chosen
''' frequency, R and C. Each trace keeps its own x position, phase angle and last point. Both traces
''' advance two pixels per tick, so they reach the right edge, clear and restart together. The
''' scroll handlers only update labels; the timer reads the scroll bars itself.
''' </summary>
Public Class frmHochPass

    ''' <summary>
    ''' Pixel position and angle state for the output trace; fields ending in b hold the same for
    ''' the input trace.
    ''' </summary>
    Dim pixelx
    Dim pixely
    Dim pixelxb
    Dim pixelyb

    Dim vt
    Dim vtb
    Dim ugrund      'Wert bei Spannung null
    Dim uv
    Dim P1 As Point     'p1  Punkt
    Dim pz As Point     'Pz  Punktzahl
    Dim P2 As Point     'p2  Punkt
    Dim P1b As Point     'p1  Punkt
    Dim pzb As Point     'Pz  Punktzahl
    Dim P2b As Point     'p2  Punkt
    Dim stiftl As New Pen(Color.LightGreen, 1)


    ''' <summary>
    ''' Moves the line start to (x, y) and marks it with a one-pixel dot, so the next Line call
    ''' starts there.
    ''' </summary>
    Private Sub pSet(ByVal x As Integer, ByVal y As Integer)
        P1.X = x : P1.Y = y : pz.X = 1 : pz.Y = 1
        Dim rect As Rectangle = New System.Drawing.Rectangle(P1, New Size(pz))
        Using g = PictureBox1.CreateGraphics
            g.DrawRectangle(Drawing.Pens.LightGreen, rect)
        End Using
    End Sub
    ''' <summary>
    ''' Draws from the last point to (x, y), then makes (x, y) the start of the next segment.
    ''' </summary>
    Private Sub Line(ByVal x As Integer, ByVal y As Integer)
        P2.X = x : P2.Y = y
        Using g = PictureBox1.CreateGraphics
            g.DrawLine(stiftl, P1, P2)
        End Using
        P1.X = x : P1.Y = y
    End Sub

    Private Sub pSet2(ByVal x As Integer, ByVal y As Integer)
        P1b.X = x : P1b.Y = y : pzb.X = 1 : pzb.Y = 1
        Dim rect As Rectangle = New System.Drawing.Rectangle(P1b, New Size(pz))
        Using g = PictureBox1.CreateGraphics
            g.DrawRectangle(Drawing.Pens.LightGreen, rect)
        End Using
    End Sub
    Private Sub Line2(ByVal x As Integer, ByVal y As Integer)
        P2b.X = x : P2b.Y = y
        Using g = PictureBox1.CreateGraphics
            g.DrawLine(stiftl, P1b, P2b)
        End Using
        P1b.X = x : P1b.Y = y
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'ScrollBar zur Frequenzwahl
        Dim f = (VScrollBarF.Maximum + VScrollBarF.Minimum - VScrollBarF.Value) / 10
        ZeichnenSinb(f, 3, 2, 0.5, 0)

        Dim R = (VScrollBarR.Maximum + VScrollBarR.Minimum - VScrollBarR.Value) * 1000
        ' One bar step is 1e-8 F, which is 0.01 µF, matching the C label.
        Dim C As Double = (VScrollBarC.Maximum + VScrollBarC.Minimum - VScrollBarC.Value) * 0.00000001

        Dim Up = 2
        Dim Xc = 1 / ((f * 1000) * 2 * Math.PI * C)
        Dim Z = Math.Sqrt((R * R + Xc * Xc))
        ' Output amplitude across R. Example: R = 1000, C = 1e-6, f = 0.1 kHz gives Xc ≈ 1592, Z ≈
        ' 1880, Urel ≈ 1.06.
        Dim Urel = (Up * R) / Z

        ' Phase lead acos(R/Z) in degrees, about 58 in that example.
        Dim phase = Math.Acos((Urel / Up)) * 180 / Math.PI


        'von frequenz und wiederstand den phasenverlauf berechnen und ausgeben
        ZeichnenSin(f, 3, Urel, 0.5, phase)

    End Sub

    Private Sub ZeichnenSin(ByVal f As Double, ByVal u0 As Integer, ByVal umax As Double, ByVal dime As Double, ByVal phase As Double)
        If pixelx = 0 Then
            For a As Object = 0 To 14
                For b As Integer = 0 To 11
                    pSet(5 + (a * 10), (b * 10) + 5)
                Next b
            Next a

            ' The dot grid moved P1, so the line start is reset to the left edge.
            pSet(0, pixely)
        End If

        pixelx = pixelx + 2
        If pixelx >= 150 Then
            ' The traces are drawn straight onto the control, so clearing the image and refreshing
            ' erases them.
            PictureBox1.Image = Nothing
            PictureBox1.Refresh()
            pixelx = 0
            pSet(0, pixely)
        End If

        ' At f = 1 the angle steps 7.2 degrees, giving 50 ticks per period.
        vt = vt + (7.2 * f)
        If vt >= 360 Then vt = vt - 360

        Dim p = (Math.PI * ((vt + phase) / 180))
        Dim u = u0 + Math.Sin(p) * umax

        ' With dime 0.5 one volt is 20 pixels; u0 = 3 puts the centre line at y = 55.
        pixely = 115 - (u * (10 / dime))

        If pixely > 115 Then pixely = 115
        If pixely < 5 Then pixely = 5

        Line(pixelx, pixely)
    End Sub
    Private Sub ZeichnenSinb(ByVal f As Double, ByVal u0 As Integer, ByVal umax As Double, ByVal dime As Double, ByVal phase As Double)

        pixelxb = pixelxb + 2
        If pixelxb >= 150 Then
            PictureBox1.Image = Nothing
            PictureBox1.Refresh()
            pixelxb = 0
            pSet2(0, pixelyb)
        End If

        vtb = vtb + (7.2 * f)
        If vtb >= 360 Then vtb = vtb - 360

        Dim p = (Math.PI * ((vtb + phase) / 180))
        Dim u = u0 + Math.Sin(p) * umax

        pixelyb = 115 - (u * (10 / dime))

        If pixelyb > 115 Then pixelyb = 115
        If pixelyb < 5 Then pixelyb = 5

        Line2(pixelxb, pixelyb)
    End Sub
    Private Sub VScrollBarF_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBarF.Scroll
        lbF.Text = "f = " + Str((VScrollBarF.Maximum + VScrollBarF.Minimum - VScrollBarF.Value) / 10) + " kHz"
    End Sub
    Private Sub VScrollBarC_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBarC.Scroll
        lbC.Text = "C = " + Str((VScrollBarC.Maximum + VScrollBarC.Minimum - VScrollBarC.Value) / 100) + " µF    "
    End Sub
    Private Sub VScrollBarR_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBarR.Scroll
        lbR.Text = "R = " + Str(VScrollBarR.Maximum + VScrollBarR.Minimum - VScrollBarR.Value) + " kOhm"
    End Sub

    Private Sub frmHochPass_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the R and C labels before the first scroll.
        VScrollBarC_Scroll(VScrollBarC, Nothing)
        VScrollBarR_Scroll(VScrollBarR, Nothing)
    End Sub
End Class
