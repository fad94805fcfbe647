Imports Nichtinventierter_Verstärker

Public Class NichtinvertierterVerstaerkerTest
    <Fact>
    Sub VerstaerkungIstEinsPlusR1DurchR2()
        Using f As New frmNIV
            f.Show()
            ' At start Ui is 0 V and R1 is 10 k.
            Assert.Equal("U+ =  0 V", f.lUplus.Text)
            Assert.Equal("R1 =  10 k", f.lR1.Text)
            ' sUi at -20 gives 2 V. Uo = 4 V means a gain of 2, so R2 also starts at 10 k.
            Schieben(f.sUi, -20)
            Assert.Equal("U+ =  2 V", f.lUplus.Text)
            Assert.Equal("Uo =  4 V", f.lUo.Text)
            ' Unclipped, U- follows U+ exactly.
            Assert.Equal("U- =  2 V", f.lUminus.Text)
            ' sR1 sets R2: 20 - 15 = 5 k, so the gain is 3.
            Schieben(f.sR1, 15)
            Assert.Equal("R2 =  5 k", f.lR2.Text)
            Assert.Equal("Uo =  6 V", f.lUo.Text)
        End Using
    End Sub

    <Fact>
    Sub AusgangBegrenztAufNeunKommaFuenfVolt()
        Using f As New frmNIV
            f.Show()
            ' Ui = 10 V would give 20 V; clipped, U- is the divider's share of 9.5 V.
            Schieben(f.sUi, -100)
            Assert.Equal("Uo =  9.5 V", f.lUo.Text)
            ' R1 and R2 are both 10 k here, so the divider passes half: 9.5 / 2 = 4.75 V.
            Assert.Equal("U- =  4.75 V", f.lUminus.Text)
            Schieben(f.sUi, 100)
            ' Value 100 gives Ui = -10 V and the mirrored negative limit.
            Assert.Equal("Uo = -9.5 V", f.lUo.Text)
            Assert.Equal("U- = -4.75 V", f.lUminus.Text)
        End Using
    End Sub
End Class
