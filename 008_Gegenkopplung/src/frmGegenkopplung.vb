''' <summary>
''' Draws a scrolling trace in PictureBox1. On each timer tick, a sine phase advances and is scaled
''' by the amplitude from the vertical scrollbar. Ten feedback rounds using the gain from the
''' horizontal scrollbar turn that into a level, and Line joins it to the previous point. pSet and
''' Line share P1 as the pen position, so each segment continues from the last drawn point.
''' </summary>
Public Class frmGegenkopplung
    Dim pixelx, pixely, vt, ut, uss, v, ui, ugrund, uv As Object
    Dim P1, pz, P2 As Point
    Dim stiftl As New Pen(Color.LightGreen, 1)

    Sub pSet(ByVal x As Integer, ByVal y As Integer)
        P1.X = x
        P1.Y = y
        pz.X = 1
        pz.Y = 1

        Dim r As New Rectangle(P1, New Size(pz))
        Using g = PictureBox1.CreateGraphics
            g.DrawRectangle(Pens.LightGreen, r)
        End Using
    End Sub

    Sub Line(ByVal x As Integer, ByVal y As Integer)
        P2.X = x
        P2.Y = y
        Using g = PictureBox1.CreateGraphics
            g.DrawLine(stiftl, P1, P2)
        End Using
        P1.X = x
        P1.Y = y
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ZeichnenSin(1, 0, 1, 0.5)
    End Sub

    Private Sub VScrollBarUi_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBarUi.Scroll
        ' The scrollbar is inverted so that the top position gives the largest value. For example,
        ' Minimum 0, Maximum 100 and Value 30 give 0.07, shown as 70mV.
        ui = (VScrollBarUi.Maximum - VScrollBarUi.Value + VScrollBarUi.Minimum) / 1000
        lbUi.Text = "Ui = " & Str(ui * 1000) & "mV"
    End Sub

    Private Sub HScrollBarV_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarV.Scroll
        v = HScrollBarV.Value
        lbV.Text = "V = " & Str(v)
    End Sub

    Private Sub frmGegenkopplung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        uss = 0.01
        v = 100
        ui = (VScrollBarUi.Maximum - VScrollBarUi.Value + VScrollBarUi.Minimum) / 1000
        lbUi.Text = "Ui = " & Str(ui * 1000) & "mV"
        v = HScrollBarV.Value
        lbV.Text = "V = " & Str(v)
    End Sub

    Private Sub ZeichnenSin(ByVal f As Integer, ByVal u0 As Integer, ByVal umax As Integer, ByVal dime As Double)
        Dim uei As Object
        Dim WertAus As Object
        Dim WertGegen As Object
        Dim WertGegen1 As Object
        Dim faktor As Object
        Dim kf As Integer = 270000
        Dim x

        ' At x zero, this draws a 15 by 12 grid of dots spaced 10 pixels apart, then moves P1 to
        ' the left edge at the last height.
        If pixelx = 0 Then
            Dim i As Object, j As Integer
            For i = 0 To 14 Step 1
                For j = 0 To 11 Step 1
                    pSet(5 + i * 10, j * 10 + 5)
                Next
            Next
            pSet(0, pixely)
        End If

        pixelx = pixelx + 1

        If pixelx >= 150 Then
            PictureBox1.Image = Nothing
            pixelx = 0
        End If

        ' With f = 1, there are 50 ticks per period, so the 150-pixel width shows three periods.
        vt = vt + 7.2 * f
        If vt >= 360 Then
            vt = vt - 360
        End If

        x = (Math.PI * vt) / 180.0

        uei = u0 + Math.Sin(x) * ui

        WertGegen = 2.5
        WertAus = 2.5

        ' Each round averages the output with the fed-back value, which is clamped between 0.1 and
        ' 5.
        For faktor = 1 To 10 Step 1
            WertAus = (WertAus + WertGegen) / 2
            WertGegen1 = (WertAus - 0.6) / kf + uei / 1000
            WertGegen = WertGegen1 * v
            WertGegen = 5 - WertGegen * 1000
            If WertGegen > 5 Then
                WertGegen = 5
            End If
            If WertGegen < 0.1 Then
                WertGegen = 0.1
            End If
        Next

        ' With dime 0.5 this is 20 pixels per unit: a value of 5 maps to 15, and 0.1 maps to 113.
        pixely = 115 - WertGegen * (10 / dime)

        If pixely > 115 Then
            pixely = 115
        End If

        If pixely < 5 Then
            pixely = 5
        End If

        Line(pixelx, pixely)
    End Sub
End Class
