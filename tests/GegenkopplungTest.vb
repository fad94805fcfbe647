Imports Gegenkopplung

Public Class GegenkopplungTest
    <Fact>
    Sub ReglerZeigenEingangsspannungUndVerstaerkung()
        Using f As New frmGegenkopplung
            f.Show()
            ' Str puts a blank before a positive number, hence the double space after the equals
            ' sign. The start values are 10 mV and a gain of 200.
            Assert.Equal("Ui =  10mV", f.lbUi.Text)
            Assert.Equal("V =  200", f.lbV.Text)
            ' The vertical bar at value 0 gives 20 mV, twice the starting input.
            Schieben(f.VScrollBarUi, 0)
            Schieben(f.HScrollBarV, 500)
            Assert.Equal("Ui =  20mV", f.lbUi.Text)
            Assert.Equal("V =  500", f.lbV.Text)
            Ticken(f.Timer1)
            ' After one tick pixelx stands at 1.
            Assert.Equal(1, Feld(f, "pixelx"))
        End Using
    End Sub

    <Fact>
    Sub KurveBleibtImBild()
        Using f As New frmGegenkopplung
            f.Show()
            ' 20 mV at V = 500 drives the output into both limits, 0.1 V and 5 V.
            Schieben(f.VScrollBarUi, 0)
            Schieben(f.HScrollBarV, 500)
            ' pixely is recorded after each tick, for the extremes and the period checks below.
            Dim hoehen As New List(Of Double)
            For i = 1 To 160
                Ticken(f.Timer1)
                ' 160 ticks exceed the 150 positions 0 to 149, so pixelx must wrap back during the
                ' loop.
                Assert.InRange(CInt(Feld(f, "pixelx")), 0, 149)
                hoehen.Add(Feld(f, "pixely"))
            Next
            ' 15 and 113 are the heights of the two clipped levels. The trace reaches both only
            ' because the output hits both limits.
            Assert.Equal(15.0, hoehen.Min(), 6)
            Assert.Equal(113.0, hoehen.Max(), 6)
            ' 7.2 degrees a tick: the trace repeats after 50 ticks.
            For i = 0 To 109
                Assert.Equal(hoehen(i), hoehen(i + 50), 6)
            Next
        End Using
    End Sub
End Class
