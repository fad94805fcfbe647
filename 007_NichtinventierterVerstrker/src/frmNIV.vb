''' <summary>
''' Simulates a non-inverting amplifier: loading the form or scrolling any of the three scroll bars
''' recomputes input, gain, output and inverting-input voltages into shared fields and shows them in
''' labels.
''' </summary>
Public Class frmNIV
    Dim Ui, R1, R2, V, Uo, Uv, Uminus, Rv

    Private Sub sUi_Scroll(sender As Object, e As ScrollEventArgs) Handles sUi.Scroll
        berechnen()
    End Sub

    Private Sub berechnen()

        ' A scroll value of 25 gives Ui = -2.5 V.
        Ui = -1 * (sUi.Value / 10)
        R1 = 20 - sR2.Value
        R2 = 20 - sR1.Value

        lR1.Text = "R1 = " & Str(R1) & " k"
        lR2.Text = "R2 = " & Str(R2) & " k"

        lUplus.Text = "U+ = " & Str(Ui) & " V"

        Rv = R2 / (R1 + R2)
        ' With R1 = 10 and R2 = 10, V = 2 and Rv = 0.5.
        V = (R1 + R2) / R2

        Uv = Ui * V

        ' Output clips at ±9.5 V, and U- then follows the clipped output through the divider: Uv =
        ' 12 with Rv = 0.5 gives U- = 4.75.
        If Uv > 9.5 Then
            Uo = 9.5
            Uminus = Uo * Rv

        ElseIf Uv < -9.5 Then
            Uo = -9.5
            Uminus = Uo * Rv
        Else
            Uo = Uv
            Uminus = Ui

        End If
        Uminus = Math.Round(Uminus, 2)

        lUo.Text = "Uo = " & Str(Uo) & " V"

        lUminus.Text = "U- = " & Str(Uminus) & " V"

    End Sub

    Private Sub frmNIV_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        berechnen()

    End Sub

    Private Sub sR2_Scroll(sender As Object, e As ScrollEventArgs) Handles sR2.Scroll
        berechnen()
    End Sub

    Private Sub sR1_Scroll(sender As Object, e As ScrollEventArgs) Handles sR1.Scroll
        berechnen()
    End Sub
End Class
