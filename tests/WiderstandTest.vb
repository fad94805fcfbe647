Imports Widerstand

Public Class WiderstandTest
    <Fact>
    Sub StellungWaehltWertUndFarbringeDerE24Reihe()
        Using f As New frmWiderstand
            f.Show()
            Assert.Equal(" 10 Ohm", f.lR.Text)
            ' 83 is the twelfth value, 30, in the fourth decade: 30 kOhm, orange, black, orange.
            Schieben(f.sR, 83)
            Assert.Equal(" 30 KiloOhm", f.lR.Text)
            Assert.Equal(Color.OrangeRed, f.R1.FillColor)
            Assert.Equal(Color.FromArgb(0, 0, 0), f.R2.FillColor)
            Assert.Equal(Color.OrangeRed, f.R3.FillColor)
            Assert.Equal("000", f.lR3.Text)
            Schieben(f.sR, 144)
            Assert.Equal(" 10 MegaOhm", f.lR.Text)
            Assert.Equal(Color.Brown, f.R1.FillColor)
            Assert.Equal(Color.Blue, f.R3.FillColor)
        End Using
    End Sub

    <Fact>
    Sub SpannungGibtStromLeistungUndWarnung()
        Using f As New frmWiderstand
            f.Show()
            ' 1 V on 10 Ohm: 100 mA and 100 mW, within the quarter watt.
            Schieben(f.hU, 10)
            Assert.Equal("Strom =  100 mA", f.lA.Text)
            Assert.Equal("Leistung =  100 mW", f.lP.Text)
            Assert.Equal(Color.FromArgb(255, 181, 115), f.hr1.FillColor)
            Ticken(f.Timer1)
            Assert.False(f.lzh.Visible Or f.ldurch.Visible)
            ' 2 V gives 400 mW: the body turns red and "zu heiß" flashes.
            Schieben(f.hU, 20)
            Assert.Equal(Color.FromArgb(255, 100, 100), f.hr1.FillColor)
            Assert.Equal(f.hr1.FillColor, f.hr2.FillColor)
            Ticken(f.Timer1)
            Assert.True(f.lzh.Visible)
            Ticken(f.Timer1)
            Assert.False(f.lzh.Visible)
            ' 24 V gives 57600 mW: burnt through.
            Schieben(f.hU, 240)
            Assert.Equal(Color.FromArgb(255, 40, 40), f.hr1.FillColor)
            Ticken(f.Timer1)
            Assert.True(f.ldurch.Visible)
            Assert.False(f.lzh.Visible)
        End Using
    End Sub
End Class
