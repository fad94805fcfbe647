Imports Hochpassfilter

Public Class HochpassTest
    <Fact>
    Sub BeschriftungFolgtDenReglernAbStart()
        Using f As New frmHochPass
            f.Show()
            ' Before any bar moves, the labels show C = .17 µF and R = 2 kOhm. The trailing blanks
            ' are part of the expected C text.
            Assert.Equal("C =  .17 µF    ", f.lbC.Text)
            Assert.Equal("R =  2 kOhm", f.lbR.Text)
            ' Bar values 100, 20 and 5 give .02 µF, 1 kOhm and 2 kHz, checked below.
            Schieben(f.VScrollBarC, 100)
            Schieben(f.VScrollBarR, 20)
            Schieben(f.VScrollBarF, 5)
            Assert.Equal("C =  .02 µF    ", f.lbC.Text)
            Assert.Equal("R =  1 kOhm", f.lbR.Text)
            Assert.Equal("f =  2 kHz", f.lbF.Text)
            Ticken(f.Timer1)
            ' At 2 kHz a single tick brings pixelx to 2.
            Assert.Equal(2, Feld(f, "pixelx"))
        End Using
    End Sub

    <Fact>
    Sub BeideKurvenBleibenImBild()
        Using f As New frmHochPass
            f.Show()
            ' There are two capacitor settings with 80 ticks each. Both traces must stay between 5
            ' and 115, and pixelx must wrap within 0 to 149 over the 160 ticks.
            For Each C In {2, 100}
                Schieben(f.VScrollBarC, C)
                For i = 1 To 80
                    Ticken(f.Timer1)
                    Assert.InRange(CInt(Feld(f, "pixelx")), 0, 149)
                    Assert.InRange(CDbl(Feld(f, "pixely")), 5, 115)
                    Assert.InRange(CDbl(Feld(f, "pixelyb")), 5, 115)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Sub EinePeriodeDauert50Takte()
        Using f As New frmHochPass
            f.Show()
            ' 7.2 degrees a tick at 1 kHz: both traces repeat after 50 ticks.
            Ticken(f.Timer1)
            ' pixelyb is read as the input trace and pixely as the output. Both are sampled one
            ' tick in, so the comparison starts from a drawn point.
            Dim ein As Double = Feld(f, "pixelyb"), aus As Double = Feld(f, "pixely")
            ' 50 more ticks of 7.2 degrees make 360 degrees, so both heights must return to within
            ' six decimals.
            Ticken(f.Timer1, 50)
            Assert.Equal(ein, Feld(f, "pixelyb"), 6)
            Assert.Equal(aus, Feld(f, "pixely"), 6)
        End Using
    End Sub
End Class
