''' <summary>
''' Computes and displays Schmitt trigger voltages with hysteresis: Load sets state 1 and calculates
''' once, then every Timer1 tick recalculates from the sR1 and sUi scrollbars and writes the results
''' to the labels. The field fall keeps the switching state between calls, so the formulas used
''' depend on which threshold was crossed last.
''' </summary>
Public Class frmST
    Dim Re, Ui As Double
    Dim fall
    Dim uc1, ue, ub2, u1, ua As Double
    Dim i1, i2

    Private Sub frmST_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fall = 1
        berechnen()
    End Sub

    Private Sub berechnen()
        ' The scrollbar is inverted, e.g. Minimum 0, Maximum 100, Value 30 gives 70.
        Re = sR1.Maximum - sR1.Value + sR1.Minimum
        Ui = sUi.Maximum - sUi.Value() + sUi.Minimum
        ' A raw value of 45 becomes 4.5 V.
        Ui = Ui / 10

        Select Case fall
            Case 1

                ue = Ui - 0.6
                i1 = ue / Re

                uc1 = (4.7 - 3800 * i1)

                If uc1 < ue + 0.1 Then
                    uc1 = ue + 0.1
                End If

                ub2 = uc1 / 2

                ua = 6
                ' The state change takes effect on the next tick, so this tick still shows the
                ' state 1 values.
                If (ue + 0.6) <= ub2 Then fall = 2

            Case 2
                i1 = 0
                ' With Re = 1000, i2 = 5.9/2000 = 0.00295, so ue = 2.95 V and ua = 3.05 V.
                i2 = (6 - 0.1) / (1000 + Re)
                ue = Re * i2

                ua = 6 - (i2 * 1000)
                ub2 = ue + 0.6

                uc1 = ub2 + (6 - ub2) * 10000 / 14700
                If Ui >= ue + 0.6 Then fall = 1

        End Select

        lUe.Text = Str(Math.Round(ue, 2)) & " V "
        lUb2.Text = Str(Math.Round(ub2, 2)) & " V "
        lUc1.Text = Str(Math.Round(uc1, 2)) & " V "
        lR1.Text = Str(Math.Round(Re, 2)) & " Ohm "
        lUi.Text = Str(Math.Round(Ui, 2)) & " V "
        lUa.Text = Str(Math.Round(ua, 2)) & " V "

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        berechnen()
    End Sub
End Class
