Imports Invertierter_Verstärker

Public Class InvertierterVerstaerkerTest
    <Fact>
    Sub VerstaerkungIstMinusR2DurchR1()
        Using f As New frmIV
            f.Show()
            Assert.Equal("Ui =  0 V", f.lUi.Text)
            Assert.Equal("Uo =  0 V", f.lUo.Text)
            ' With R2 = 20 k, the 3 V input gives -6 V, a gain of -2, which fixes R1 at 10 k.
            Schieben(f.sR2, 20)
            ' sUi runs inverted: a value of -30 gives +3 V.
            Schieben(f.sUi, -30)
            Assert.Equal("R2 =  20 k", f.lR2.Text)
            Assert.Equal("Ui =  3 V", f.lUi.Text)
            Assert.Equal("Uo = -6 V", f.lUo.Text)
            ' Unclipped, the inverting input stays at 0 V.
            Assert.Equal("U- =  0 V", f.lUminus.Text)
        End Using
    End Sub

    <Fact>
    Sub AusgangBegrenztAufNeunKommaFuenfVolt()
        Using f As New frmIV
            f.Show()
            ' Ui = 10 V gives -10 V unclipped: U- takes half of the 0.5 V excess.
            Schieben(f.sUi, -100)
            Assert.Equal("Uo = -9.5 V", f.lUo.Text)
            Assert.Equal("U- =  .25 V", f.lUminus.Text)
            ' The other end of the bar, value 100, gives Ui = -10 V. The limit and the share on U-
            ' come out with opposite signs.
            Schieben(f.sUi, 100)
            Assert.Equal("Uo =  9.5 V", f.lUo.Text)
            Assert.Equal("U- = -.25 V", f.lUminus.Text)
        End Using
    End Sub
End Class
