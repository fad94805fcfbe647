Imports Innenwiderstand

Public Class InnenwiderstandTest
    <Fact>
    Sub LastwiderstandAendertStromUndKlemmenspannung()
        Using f As New frmInnen
            f.Show()
            Assert.Equal(" 6 V  ", f.lbSpI.Text)
            Assert.Equal(" 1 Ohm", f.lbRQ.Text)
            Assert.Equal(" 10 Ohm", f.lbRA.Text)
            Assert.Equal(" .55  A  ", f.lbIA.Text)
            Assert.Equal(" 5.45 V  ", f.lbSpA.Text)
            ' At the bottom the load is 1 Ohm: 6 V over 1 + 1 Ohm gives 3 A and 3 V.
            Schieben(f.sbOhm, 1000)
            Assert.Equal(" 1 Ohm", f.lbRA.Text)
            Assert.Equal(" 3  A  ", f.lbIA.Text)
            Assert.Equal(" 3 V  ", f.lbSpA.Text)
        End Using
    End Sub
End Class
