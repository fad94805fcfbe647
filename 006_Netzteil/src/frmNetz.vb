''' <summary>
''' Simulates a full-wave rectifier with a smoothing capacitor and plots the output voltage on
''' PictureBox1, one pixel column per timer tick. Each tick advances the phase, discharges the
''' capacitor through R, recharges it to the rectified sine when that is higher, and draws a segment
''' from the shared point P1. The scroll bars and the load handler set R and C, which every tick
''' reads.
''' </summary>
Public Class frmNetz
    Dim vt, ut, uc, R, C
    Dim pixelX, pixelY
    Dim P1 As Point
    Dim pz As Point
    Dim P2 As Point
    Dim stiftl As New Pen(Color.LightGreen, 1)


    ''' <summary>
    ''' Besides drawing a dot, this moves P1 here, so the next Line call starts from this point.
    ''' </summary>
    Private Sub pSet(ByVal x As Integer, ByVal y As Integer)
        Dim pSzw As Rectangle
        P1.X = x
        P1.Y = y
        pz.X = 1
        pz.Y = 1
        pSzw = New Rectangle(P1, New Size(pz))
        With PictureBox1.CreateGraphics
            .DrawRectangle(Pens.LightGreen, pSzw)
            .Dispose()
        End With
    End Sub
    ''' <summary>
    ''' Moving P1 to the new end after drawing makes successive calls form one connected trace.
    ''' </summary>
    Private Sub Line(ByVal x As Integer, ByVal y As Integer)
        P2.X = x
        P2.Y = y
        Using g = PictureBox1.CreateGraphics
            g.DrawLine(stiftl, P1, P2)
        End Using
        P1.X = x
        P1.Y = y
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Dim bogenmass, ia, a
        ' Each sweep starts with a 15 by 12 dot grid spaced 10 pixels, then places P1 at the left
        ' edge.
        If pixelX = 0 Then
            For a = 0 To 14
                For k1 = 0 To 11
                    pSet(5 + a * 10, k1 * 10 + 5)
                Next
            Next
            pSet(0, pixelY)
        End If
        pixelX = pixelX + 1
        If pixelX >= 150 Then
            PictureBox1.Image = Nothing
            pixelX = 0
        End If
        'calculate oscillation with a counter variable
        vt = vt + 4.5
        ' At 4.5 degrees per tick a sine period takes 80 ticks, and its absolute value repeats
        ' every 40.
        If vt >= 360 Then
            vt = vt - 360
        End If
        'change degrees to radiants
        bogenmass = Math.PI * vt / 180
        'calculate sine oscillation
        ut = Math.Abs(17 * Math.Sin(bogenmass))
        'calculate capacitor voltage
        a = uc / R
        ia = 250
        ' The current uc/R times a fixed step of 250, divided by C, lowers uc.
        uc = uc - (a * ia / C)

        ' The capacitor charges at once to the sine whenever the sine is higher.
        If uc < ut Then
            uc = ut
        End If

        'voltage to y-pixel conversion
        pixelY = 115 - uc * 5
        'draw line
        Line(pixelX, pixelY)
    End Sub

    Private Sub VScrollBar1_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles VScrollBar1.Scroll
        ' Inverted so the top of the bar gives the largest value, e.g. Minimum 1, Maximum 100,
        ' Value 1 gives C = 100.
        C = VScrollBar1.Maximum - VScrollBar1.Value + VScrollBar1.Minimum
        lbC.Text = "C = " + Str(C) + "µF"
    End Sub

    Private Sub frmNetz_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        R = Me.VScrollBar2.Maximum - Me.VScrollBar2.Value + Me.VScrollBar2.Minimum
        Me.lbR.Text = "R = " + Str(R) + "Ohm"
        C = Me.VScrollBar1.Maximum - Me.VScrollBar1.Value + Me.VScrollBar1.Minimum
        Me.lbC.Text = "C = " + Str(C) + "µF"
        pixelY = 115
    End Sub

    Private Sub VScrollBar2_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles VScrollBar2.Scroll
        R = Me.VScrollBar2.Maximum - Me.VScrollBar2.Value + Me.VScrollBar2.Minimum
        Me.lbR.Text = "R = " + Str(R) + "Ohm"
    End Sub
End Class
