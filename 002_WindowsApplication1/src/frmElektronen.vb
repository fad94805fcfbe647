' Simulates charged particles drifting through a channel: Load fills one array with 20 randomly
' placed movable shapes and two rows of 12 fixed wall shapes, and the timer moves the movable ones
' in turn. Kraefte sums a repulsion from every other shape, walls included, and passes it to
' Elektron.Move, which adds the scrollbar speed and random jitter. Each Elektron keeps its own
' OvalShape on its own ShapeContainer inside the picture box.
Imports Microsoft.VisualBasic.PowerPacks
Public Class frmElektronen


    Dim anzElek As Object = 20
    Dim anzWand As Object = 24
    Dim anzElem As Object = anzElek + anzWand
    Dim vspeed As Object = 2
    Dim vi As Object
    ''' <summary>
    ''' Slot 0 stays empty: movable shapes use 1 to 20, the top wall 21 to 32 and the bottom wall 33
    ''' to 44.
    ''' </summary>
    Dim Elektronen(anzElem) As Elektron


    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The shared cursor vi advances four times per tick and wraps after 20, so each movable
        ' shape moves once every five ticks and wall slots are never moved.
        For i As Integer = 1 To 4
            vi = vi + 1
            Kraefte(vi)
            If vi = anzElek Then vi = 0
        Next
    End Sub

    Private Sub frmElektronen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i As Object = 1 To anzElek
            Dim Elek As New Elektron
            ' A position of (0, 0) makes Zeichnen choose a random spot.
            Elek.Zeichnen(0, 0, pb1)
            Elektronen(i) = Elek
        Next

        ' Top wall sits at y = -18 with a spacing of pb1.Width / 10 - 5.
        For i As Object = 0 To anzWand / 2 - 1
            Dim Elek As New Elektron
            Dim x As Object = pb1.Width / 10 - 5
            Dim y As Object = -18
            If i = 0 Then
                Elek.Zeichnen(1, y, pb1)
            Else
                Elek.Zeichnen(x * i, y, pb1)
            End If
            Elektronen(anzElek + i + 1) = Elek
        Next
        For i As Object = 0 To anzWand / 2 - 1
            Dim Elek As New Elektron

            Dim y As Object

            Dim x As Object = pb1.Width / 10 - 5
            y = 133
            Elek.Zeichnen(x * i, y, pb1)
            Elektronen(anzElek + anzWand / 2 + i + 1) = Elek
        Next
    End Sub

    Private Sub Kraefte(ByVal i As Integer)
        ' The totals are Integer, so each addition is rounded to whole pixels and pushes under
        ' half a pixel are lost.
        Dim kx As Integer = 0
        Dim ky As Integer = 0

        For e As Object = 1 To anzElem
            If i <> e Then
                Dim dx As Object = Elektronen(e).Teil.Left - Elektronen(i).Teil.Left
                Dim dy As Object = Elektronen(e).Teil.Top - Elektronen(i).Teil.Top
                Dim r2 As Object = dx ^ 2 + dy ^ 2
                ' 900 / r2 / Sqrt(r2) is 900/r³, so dx * r is a push of 900/r² along dx. Example:
                ' dx = 30, dy = 0 gives r = 1/30, so kx drops by 1; two on one spot push
                ' neither.
                Dim r As Object = If(r2 = 0, 0, 900 / r2 / Math.Sqrt(r2))
                kx -= (dx) * r
                ky -= (dy) * r
            End If
        Next
        Elektronen(i).Move(kx, ky, vspeed)    '(kx, ky)  rechnen 
    End Sub


    Private Sub HScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        ' The bar value becomes the constant rightward step added in Move.
        vspeed = HScrollBar1.Value
    End Sub

    Private Sub pb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb1.Click

    End Sub
End Class

Friend Class Elektron
    Private canvas As New PowerPacks.ShapeContainer
    Public Teil As New OvalShape
    Private PicBox As PictureBox

    Public Sub Zeichnen(ByVal x As Integer, ByVal y As Integer, ByVal Pb As PictureBox)
        ' Grafikobjekt zuweisen:  
        canvas.Parent = Pb
        ' Zeichnen must run before Move or the random helpers, because it is where PicBox is set.
        Teil.Parent = canvas
        PicBox = Pb
        If x = 0 And y = 0 Then
            Teil.Left = xRnd()
            Teil.Top = YRnd()
        Else
            Teil.Left = x
            Teil.Top = y
        End If
        Teil.Width = 17
        Teil.Height = 17

        Teil.FillColor = Color.DarkBlue
        Teil.FillStyle = FillStyle.Solid
        Teil.FillGradientStyle = 5

    End Sub

    Public Sub Move(ByVal fx As Object, ByVal fy As Object, ByVal vspeed As Object)
        ' Past width minus 20, the shape restarts at the left edge before this step.
        If Teil.Left > PicBox.Width - 20 Then Teil.Left = 0

        ' The jitter 6 * Rnd() - 3 lies between -3 and 3; with fx = -1, vspeed = 2 and Rnd = 0.5,
        ' Left grows by 1.
        Teil.Left = (Teil.Left + fx + vspeed + 6 * Rnd()) - 3
        Teil.Top = (Teil.Top + fy + 6 * Rnd()) - 3
    End Sub


    Private Function xRnd() As Object
        Return Rnd() * (PicBox.Width - 34)
    End Function
    Private Function YRnd() As Object
        Return Rnd() * (PicBox.Height - 20)
    End Function
End Class
