Imports Netzteil

Public Class NetzteilTest
    <Fact>
    Sub ReglerZeigenKapazitaetUndLast()
        Using f As New frmNetz
            f.Show()
            Assert.Equal("R =  100Ohm", f.lbR.Text)
            Assert.Equal("C =  1000µF", f.lbC.Text)
            Schieben(f.VScrollBar1, 10000)
            Schieben(f.VScrollBar2, 10)
            Assert.Equal("C =  100µF", f.lbC.Text)
            Assert.Equal("R =  200Ohm", f.lbR.Text)
            Ticken(f.Timer1)
            Assert.Equal(1, Feld(f, "pixelX"))
        End Using
    End Sub

    <Fact>
    Sub KondensatorEntlaedtSichUndLaedtAmScheitelNach()
        Using f As New frmNetz
            f.Show()
            ' 4.5 degrees a tick: the 20th tick reaches the 17 V peak, and the capacitor follows it.
            Ticken(f.Timer1, 20)
            Assert.Equal(17.0, Feld(f, "uc"), 6)
            ' Past the peak the rectified voltage falls faster than the capacitor, which loses 0.25 %
            ' a tick through R = 100 with C = 1000.
            Ticken(f.Timer1, 20)
            Assert.Equal(17 * 0.9975 ^ 20, Feld(f, "uc"), 6)
            ' At the next peak it is recharged.
            Ticken(f.Timer1, 20)
            Assert.Equal(17.0, Feld(f, "uc"), 6)
            Assert.Equal(115 - 17 * 5, Feld(f, "pixelY"), 6)
            ' A period is 80 ticks, so the peak after that comes at tick 100.
            Ticken(f.Timer1, 40)
            Assert.Equal(17.0, Feld(f, "uc"), 6)
        End Using
    End Sub
End Class
