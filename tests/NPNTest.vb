Imports NPN

Public Class NPNTest
    <Fact>
    Sub EingangsspannungSteuertKollektorstrom()
        Using f As New frmMain
            f.Show()
            Assert.Equal("Ib= 0 mA", f.lbIb.Text)
            Assert.Equal("Ube= 0 V", f.lbUbe.Text)
            Assert.Equal("Uce= 5 V", f.lbUce.Text)
            Schieben(f.sbR, 50)
            Assert.Equal("Ib= .019 mA", f.lbIb.Text)
            Assert.Equal("Ube= .55 V", f.lbUbe.Text)
            Assert.Equal("Ic= 3.42 mA", f.lbIc.Text)
            Assert.Equal("Uce= 1.58 V", f.lbUce.Text)
        End Using
    End Sub

    <Fact>
    Sub OhneBasisstromUndInSaettigung()
        Using f As New frmMain
            f.Show()
            ' Below 0.43 V no base current flows and all of Ui stands across the base.
            Schieben(f.sbR, 95)
            Assert.Equal("Ib= 0 mA", f.lbIb.Text)
            Assert.Equal("Ube= .25 V", f.lbUbe.Text)
            Assert.Equal("Ic= 0 mA", f.lbIc.Text)
            ' At 5 V, Ib * 180 is far above 4.85 mA; the collector current stops just above it.
            Schieben(f.sbR, 0)
            Assert.Equal("Ic= 4.88 mA", f.lbIc.Text)
            Assert.Equal("Uce= .11 V", f.lbUce.Text)
        End Using
    End Sub
End Class
