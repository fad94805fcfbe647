Imports Reihenschaltung

Public Class ReihenschaltungTest
    <Fact>
    Sub SpannungTeiltSichNachDenWiderstaenden()
        Using f As New fReihe
            f.Show()
            ' At start, 6 V over R1 = R2 = 1 k gives 3 mA and 3 V across each resistor.
            Assert.Equal(" 3 mA", f.lbSt.Text)
            Assert.Equal(" 3 V", f.lbSp1.Text)
            Assert.Equal(" 3 V", f.lbSp2.Text)
            Assert.Equal(" 6 V", f.lbSpA.Text)
            ' vbR1 at 81 sets R1 to 2 k. 6 V over 3 k gives 2 mA, split 4 V and 2 V.
            Schieben(f.vbR1, 81)
            Assert.Equal(" 2 k", f.lbR1.Text)
            Assert.Equal(" 2 mA", f.lbSt.Text)
            Assert.Equal(" 4 V", f.lbSp1.Text)
            Assert.Equal(" 2 V", f.lbSp2.Text)
        End Using
    End Sub
End Class
