Imports Schmitt_Trigger

Public Class SchmittTriggerTest
    <Fact>
    Sub TaktRechnetMitDenReglern()
        Using f As New frmST
            f.Show()
            Assert.Equal(" .4 V ", f.lUe.Text)
            Assert.Equal(" .25 V ", f.lUb2.Text)
            Assert.Equal(" .5 V ", f.lUc1.Text)
            Schieben(f.sR1, 10)
            Ticken(f.Timer1)
            Assert.Equal(" 470 Ohm ", f.lR1.Text)
        End Using
    End Sub

    <Fact>
    Sub SchaltetMitHysterese()
        Using f As New frmST
            f.Show()
            Ticken(f.Timer1, 2)
            Assert.Equal(" 6 V ", f.lUa.Text)
            ' At 0 V T1 blocks: the first tick switches, the second computes the other state.
            Schieben(f.sUi, 30)
            Ticken(f.Timer1, 2)
            Assert.Equal(2, Feld(f, "fall"))
            Assert.Equal(" .64 V ", f.lUa.Text)
            ' Back at 1 V it stays switched, below the 1.14 V threshold of this state.
            Schieben(f.sUi, 20)
            Ticken(f.Timer1, 2)
            Assert.Equal(" .64 V ", f.lUa.Text)
            Schieben(f.sUi, 18)
            Ticken(f.Timer1, 2)
            Assert.Equal(1, Feld(f, "fall"))
            Assert.Equal(" 6 V ", f.lUa.Text)
        End Using
    End Sub
End Class
