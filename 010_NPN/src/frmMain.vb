''' <summary>
''' Models an NPN transistor stage from a scroll-bar input voltage; loading the form or scrolling
''' reruns berechnen, which overwrites the shared untyped fields and shows Ib, Ube, Ic and Uce in
''' labels.
''' </summary>
Public Class frmMain
    Dim V, Ui, Ube, Ib, Ic, Uce
    Private Sub sbR_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles sbR.Scroll
        berechnen()
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        berechnen()
    End Sub
    Private Sub berechnen()
        V = 180
        '------------------------------------------------------
        Ui = ((sbR.Maximum - sbR.Value) + sbR.Minimum) / 100 * 5
        '------------------------------------------------------
        Ube = 0.43
        Ib = 0
        If Ui > Ube Then
            Ib = (Ui - Ube) / 100
        End If
        ' Four passes refine Ube from Ib and Ib from Ube; for Ui = 5 V, Ib settles near 0.044 and
        ' Ube near 0.58 V.
        For i As Integer = 1 To 4
            If Ib > 0 Then
                Ube = 0.6 + Math.Log(Ib / 0.1) * 0.02886
            End If
            If Ui > Ube Then
                Ib = (Ui - Ube) / 100
            End If
        Next
        If Ib = 0 Then
            Ube = Ui
        End If
        Ube = Int(Ube * 100) / 100
        Ib = Int(Ib * 1000) / 1000
        '-----------------------------------------------
        Ic = Ib * V
        ' Above 4.85 only a hundredth of the excess counts, so 7.92 becomes 4.88 and Uce shows
        ' 0.11 V.
        If Ic > 4.85 Then              'Grenzsättigung
            Ic = (Ic - 4.85) / 100 + 4.85 'Einfluss des Rc auf Ic
        End If
        '---------------------------------------------------------
        Uce = 5 - 1 * Ic
        Uce = Int(Uce * 100) / 100
        '---------------------------------------------------------
        Ic = Int(Ic * 100) / 100
        lbIb.Text = "Ib=" + Str(Ib) + " mA"
        lbUbe.Text = "Ube=" + Str(Ube) + " V"
        lbIc.Text = "Ic=" + Str(Ic) + " mA"
        lbUce.Text = "Uce=" + Str(Uce) + " V"

    End Sub
End Class
