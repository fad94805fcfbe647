Imports WindowsApplication1

Public Class ElektronenTest
    ' The same seed gives the same start positions and the same jitter.
    Private Function Zeigen(ByVal geschwindigkeit As Integer) As frmElektronen
        ' Rnd(-1) resets the generator before Randomize(3) seeds it. Randomize with a seed alone
        ' does not repeat the sequence, so both calls are needed, in this order.
        Rnd(-1)
        Randomize(3)
        Dim f As New frmElektronen
        f.Show()
        ' The speed is set only after Show, through the bar's own Scroll event, as a user would
        ' set it.
        Schieben(f.HScrollBar1, geschwindigkeit)
        Return f
    End Function

    ''' <summary>
    ''' Gives the position of particle i as the top-left corner of its Teil, read from the form's
    ''' private Elektronen field.
    ''' </summary>
    Private Function Teilchen(ByVal f As frmElektronen, ByVal i As Integer) As Point
        ' Feld returns Object, so the index and .Teil are bound late, at run time.
        Dim t = Feld(f, "Elektronen")(i).Teil
        Return New Point(t.Left, t.Top)
    End Function

    <Fact>
    Sub ElektronenBewegenSichDieWandBleibt()
        Using f = Zeigen(2)
            ' Entry 0 is Point.Empty rather than a read position, so vorher(i) lines up with
            ' Teilchen(f, i) for i from 1 to 44.
            Dim vorher = Enumerable.Range(0, 45).Select(Function(i) If(i = 0, Point.Empty, Teilchen(f, i))).ToArray()
            ' Four particles a tick: 15 ticks move each of the 20 electrons three times.
            Ticken(f.Timer1, 15)
            For i = 1 To 20
                Assert.NotEqual(vorher(i), Teilchen(f, i))
            Next
            ' Entries 21 to 44 must keep their exact place through all 15 ticks.
            For i = 21 To 44
                Assert.Equal(vorher(i), Teilchen(f, i))
            Next
        End Using
    End Sub

    <Fact>
    Sub SchieberGibtDieDriftgeschwindigkeit()
        Dim langsam, schnell As Integer
        Using f = Zeigen(2)
            Ticken(f.Timer1)
            langsam = Teilchen(f, 1).X
        End Using
        Using f = Zeigen(10)
            Ticken(f.Timer1)
            schnell = Teilchen(f, 1).X
        End Using
        ' Both runs share seed, start and jitter, so the X gap after one tick comes from the
        ' slider alone: 10 - 2 = 8 pixels.
        Assert.Equal(langsam + 8, schnell)
    End Sub

    <Fact>
    Sub ZweiTeilchenAufEinerStelle()
        Using f = Zeigen(2)
            ' Particle 2 is placed exactly on particle 1. One tick must separate them.
            Dim zwei = Feld(f, "Elektronen")(2).Teil
            zwei.Left = Teilchen(f, 1).X
            zwei.Top = Teilchen(f, 1).Y
            Ticken(f.Timer1)
            Assert.NotEqual(Teilchen(f, 1), Teilchen(f, 2))
        End Using
    End Sub
End Class
