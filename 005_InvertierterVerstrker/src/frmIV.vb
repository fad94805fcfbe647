''' <summary>
''' Models an inverting amplifier: every scroll bar event and the form load call berechnen, which
''' reads R1, R2 and Ui, computes gain V = -R2/R1, limits the output Uo to ±9.5 and writes the
''' results to labels.
''' </summary>
Public Class frmIV

    Private R1, R2, Ui, V, Uo, Uplus, Uminus, Uv, Rv

    Private Sub sR2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles sR2.Scroll
        berechnen()
    End Sub

    Private Sub berechnen()
        R1 = sR1.Value
        R2 = sR2.Value
        ' Mirrors the bar so its top end gives the highest Ui; with Minimum 0, Maximum 100 and
        ' Value 30, Ui = (100 - 30 + 0) / 10 = 7.
        Ui = (sUi.Maximum - sUi.Value + sUi.Minimum) / 10 'Das Ergebnis wird durch 10 geteilt damit es unter einem Kommawert liegt
        lR1.Text = "R1 = " & Str(R1) & " k"
        lR2.Text = "R2 = " & Str(R2) & " k"
        lUi.Text = "Ui = " & Str(Ui) & " V"
        'Berechnungen
        Rv = R1 / (R1 + R2)
        V = -(R2 / R1)
        Uv = Ui * V
        ' Beyond ±9.5 the output saturates and the excess times -Rv becomes U-; Uv = 12 with Rv =
        ' 0.5 gives U- = -1.25.
        If Uv > 9.5 Then
            Uo = 9.5
            Uminus = (Uv - Uo) * -Rv
        ElseIf Uv < -9.5 Then
            Uo = -9.5
            Uminus = (Uv - Uo) * -Rv
        Else
            Uo = Uv
            Uplus = 0
            Uminus = 0
        End If
        ' Only U- is rounded; Uo is shown unrounded.
        Uminus = Math.Round(Uminus, 2)
        lUo.Text = "Uo = " & Str(Uo) & " V"
        lUplus.Text = "U+ = " & Str(Uplus) & " V"
        lUminus.Text = "U- = " & Str(Uminus) & " V"
    End Sub

    Private Sub sUi_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles sUi.Scroll
        berechnen()
    End Sub

    Private Sub sR1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles sR1.Scroll
        berechnen()
    End Sub

    Private Sub frmIV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        berechnen()
    End Sub
End Class
