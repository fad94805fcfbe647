''' <summary>
''' Models a series circuit of two resistors: form load and every scroll rerun Berech, which
''' recomputes the current and both voltage drops from the bars and refreshes all labels.
''' </summary>
Public Class fReihe
    Dim I, U, R1, R2, Ur1, Ur2
    Private Sub vbSp_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles vbSp.Scroll
        Berech()
    End Sub
    Private Sub vbR1_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles vbR1.Scroll
        Berech()
    End Sub
    Private Sub vbR2_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles vbR2.Scroll
        Berech()
    End Sub
    Private Sub fReihe_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Berech()
    End Sub
    Private Sub Berech()
        ' Inverts the bar so its top gives the maximum, e.g. Min 0, Max 100, Value 30 gives 70,
        ' read as tenths of volts or kilohms.
        U = vbSp.Maximum - vbSp.Value + vbSp.Minimum
        R1 = vbR1.Maximum - vbR1.Value + vbR1.Minimum
        R2 = vbR2.Maximum - vbR2.Value + vbR2.Minimum
        I = Math.Round(U / (R1 + R2), 3)
        Ur1 = R1 * I
        ' Subtracting keeps both drops summing to U despite the rounded current.
        Ur2 = U - Ur1
        lbSp1.Text = Str(Math.Round((Ur1 / 10), 3)) & " V"
        lbSp2.Text = Str(Math.Round((Ur2 / 10), 3)) & " V"
        lbSt.Text = Str(I) & " mA"
        lbSpA.Text = Str(U / 10) & " V"
        lbR1.Text = Str(R1 / 10) & " k"
        lbR2.Text = Str(R2 / 10) & " k"
    End Sub
End Class
