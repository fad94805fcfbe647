' Computes a voltage source with internal resistance driving a load, using three scroll bars for
' source voltage, internal resistance and load resistance. Form load and every scroll event call
' berechnen, which reads all three bars, recomputes current and terminal voltage into the shared
' fields, and refreshes every label.
Imports System.Math

Public Class frmInnen
    'Schiebregler von Innenwiderstand, Quellenspannung, und Ohm.
    Dim Ui, Ri, Ia, Ra, Ua

    Private Sub berechnen()
        'Berechnen und runden von allen Zahlen * alle Variablen.
        Ui = (sbSpannung.Maximum - sbSpannung.Value + sbSpannung.Minimum) / 10
        Ri = (sbInnen.Maximum - sbInnen.Value + sbInnen.Minimum) / 10
        Ra = (sbOhm.Maximum - sbOhm.Value + sbOhm.Minimum) / 10
        Ia = Ui / (Ri + Ra)
        ' Example: Ui 10, Ri 1, Ra 4 gives Ia 2 A and Ua 8 V.
        Ua = Ra * Ia
        ' Str puts a leading space before non-negative numbers.
        lbSpI.Text = Str(Round(Ui, 2)) & " V  "
        lbRQ.Text = Str(Round(Ri, 2)) & " Ohm"
        lbRA.Text = Str(Round(Ra, 2)) & " Ohm"
        lbIA.Text = Str(Round(Ia, 2)) & "  A  "
        lbSpA.Text = Str(Round(Ua, 2)) & " V  "
    End Sub

    Private Sub sbInnen_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles sbInnen.Scroll
        'call die erstellte Methode.
        berechnen()
    End Sub

    Private Sub frmInnen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'call die erstellte Methode.
        berechnen()
    End Sub

    Private Sub sbSpannung_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles sbSpannung.Scroll
        berechnen()
    End Sub

    Private Sub sbOhm_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles sbOhm.Scroll
        berechnen()
    End Sub
End Class
