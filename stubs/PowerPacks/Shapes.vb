' Stand-in for the Visual Basic Power Packs shapes (Microsoft.VisualBasic.PowerPacks), which no
' registry serves. It holds only the members that 002 and 003 call. A ShapeContainer draws its
' shapes onto the control it is placed on, so the shapes of several containers on one control all
' show; the container itself stays hidden.
Imports System.Collections.ObjectModel

''' <summary>
''' The Power Packs FillStyle also has hatch patterns. This stub defines only Transparent and Solid,
''' so no other fill can be set.
''' </summary>
Public Enum FillStyle
    Transparent
    Solid
End Enum

Public Class ShapeContainer
    Inherits Control

    Private Traeger As Control
    Public ReadOnly Property Shapes As New ShapeCollection(Me)

    ''' <summary>
    ''' Unlike the Power Packs ShapeContainer, which is a visible control that paints its shapes on
    ''' itself, this one stays hidden and paints on its parent's Paint event.
    ''' </summary>
    Public Sub New()
        Visible = False
    End Sub

    Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
        MyBase.OnParentChanged(e)
        If Traeger IsNot Nothing Then RemoveHandler Traeger.Paint, AddressOf Zeichnen
        Traeger = Parent
        If Traeger IsNot Nothing Then AddHandler Traeger.Paint, AddressOf Zeichnen
        Neuzeichnen()
    End Sub

    Friend Sub Neuzeichnen()
        If Traeger IsNot Nothing Then Traeger.Invalidate()
    End Sub

    ' The first shape of the collection lies on top, as with controls, so the last is drawn first.
    Private Sub Zeichnen(ByVal sender As Object, ByVal e As PaintEventArgs)
        Dim zustand = e.Graphics.Save()
        e.Graphics.TranslateTransform(Left, Top)
        For i = Shapes.Count - 1 To 0 Step -1
            Shapes(i).Zeichnen(e.Graphics)
        Next
        e.Graphics.Restore(zustand)
    End Sub
End Class

Public Class ShapeCollection
    Inherits Collection(Of Shape)

    Private ReadOnly Behaelter As ShapeContainer

    Friend Sub New(ByVal behaelter As ShapeContainer)
        Me.Behaelter = behaelter
    End Sub

    Public Sub AddRange(ByVal shapes As Shape())
        For Each s In shapes
            Add(s)
        Next
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
        If item.Behaelter IsNot Nothing Then item.Behaelter.Shapes.Remove(item)
        MyBase.InsertItem(index, item)
        item.Behaelter = Behaelter
        Behaelter.Neuzeichnen()
    End Sub
End Class

Public MustInherit Class Shape
    Friend Behaelter As ShapeContainer
    Private Rand As Color = Color.Black
    Private Randbreite As Integer = 1

    Public Property Name As String

    ' Setting the parent adds the shape to that container's shapes.
    Public Property Parent As ShapeContainer
        Get
            Return Behaelter
        End Get
        Set(ByVal value As ShapeContainer)
            If value IsNot Behaelter Then value.Shapes.Add(Me)
        End Set
    End Property

    Public Property BorderColor As Color
        Get
            Return Rand
        End Get
        Set(ByVal value As Color)
            Rand = value
            Neuzeichnen()
        End Set
    End Property

    Public Property BorderWidth As Integer
        Get
            Return Randbreite
        End Get
        Set(ByVal value As Integer)
            Randbreite = value
            Neuzeichnen()
        End Set
    End Property

    Protected Sub Neuzeichnen()
        If Behaelter IsNot Nothing Then Behaelter.Neuzeichnen()
    End Sub

    Friend MustOverride Sub Zeichnen(ByVal g As Graphics)
End Class

Public Class LineShape
    Inherits Shape

    Private Anfang, Ende As Point

    Public Property X1 As Integer
        Get
            Return Anfang.X
        End Get
        Set(ByVal value As Integer)
            Anfang.X = value
            Neuzeichnen()
        End Set
    End Property

    Public Property Y1 As Integer
        Get
            Return Anfang.Y
        End Get
        Set(ByVal value As Integer)
            Anfang.Y = value
            Neuzeichnen()
        End Set
    End Property

    Public Property X2 As Integer
        Get
            Return Ende.X
        End Get
        Set(ByVal value As Integer)
            Ende.X = value
            Neuzeichnen()
        End Set
    End Property

    Public Property Y2 As Integer
        Get
            Return Ende.Y
        End Get
        Set(ByVal value As Integer)
            Ende.Y = value
            Neuzeichnen()
        End Set
    End Property

    Friend Overrides Sub Zeichnen(ByVal g As Graphics)
        Using stift As New Pen(BorderColor, BorderWidth)
            g.DrawLine(stift, Anfang, Ende)
        End Using
    End Sub
End Class

' A rectangle or an oval in its bounds: filled with FillColor when FillStyle is Solid, then
' outlined in BorderColor. BackColor, FillGradientColor and FillGradientStyle are only kept.
Public MustInherit Class SimpleShape
    Inherits Shape

    Private Rahmen As Rectangle
    Private Fuellung As Color = Color.Transparent
    Private Fuellart As FillStyle = FillStyle.Transparent

    Public Property BackColor As Color
    Public Property FillGradientColor As Color
    ''' <summary>
    ''' This property is an Integer in this stub. In the library it has the FillGradientStyle
    ''' enumeration type.
    ''' </summary>
    Public Property FillGradientStyle As Integer

    Public Property FillColor As Color
        Get
            Return Fuellung
        End Get
        Set(ByVal value As Color)
            Fuellung = value
            Neuzeichnen()
        End Set
    End Property

    Public Property FillStyle As FillStyle
        Get
            Return Fuellart
        End Get
        Set(ByVal value As FillStyle)
            Fuellart = value
            Neuzeichnen()
        End Set
    End Property

    Public Property Location As Point
        Get
            Return Rahmen.Location
        End Get
        Set(ByVal value As Point)
            Rahmen.Location = value
            Neuzeichnen()
        End Set
    End Property

    Public Property Size As Size
        Get
            Return Rahmen.Size
        End Get
        Set(ByVal value As Size)
            Rahmen.Size = value
            Neuzeichnen()
        End Set
    End Property

    Public Property Left As Integer
        Get
            Return Rahmen.X
        End Get
        Set(ByVal value As Integer)
            Location = New Point(value, Rahmen.Y)
        End Set
    End Property

    Public Property Top As Integer
        Get
            Return Rahmen.Y
        End Get
        Set(ByVal value As Integer)
            Location = New Point(Rahmen.X, value)
        End Set
    End Property

    Public Property Width As Integer
        Get
            Return Rahmen.Width
        End Get
        Set(ByVal value As Integer)
            Size = New Size(value, Rahmen.Height)
        End Set
    End Property

    Public Property Height As Integer
        Get
            Return Rahmen.Height
        End Get
        Set(ByVal value As Integer)
            Size = New Size(Rahmen.Width, value)
        End Set
    End Property

    Friend Overrides Sub Zeichnen(ByVal g As Graphics)
        Dim innen As New Rectangle(Rahmen.X, Rahmen.Y, Rahmen.Width - 1, Rahmen.Height - 1)
        If Fuellart = FillStyle.Solid Then
            Using pinsel As New SolidBrush(Fuellung)
                Fuellen(g, pinsel, innen)
            End Using
        End If
        Using stift As New Pen(BorderColor, BorderWidth)
            Umranden(g, stift, innen)
        End Using
    End Sub

    Protected MustOverride Sub Fuellen(ByVal g As Graphics, ByVal pinsel As Brush, ByVal innen As Rectangle)
    Protected MustOverride Sub Umranden(ByVal g As Graphics, ByVal stift As Pen, ByVal innen As Rectangle)
End Class

Public Class RectangleShape
    Inherits SimpleShape

    Protected Overrides Sub Fuellen(ByVal g As Graphics, ByVal pinsel As Brush, ByVal innen As Rectangle)
        g.FillRectangle(pinsel, innen)
    End Sub

    Protected Overrides Sub Umranden(ByVal g As Graphics, ByVal stift As Pen, ByVal innen As Rectangle)
        g.DrawRectangle(stift, innen)
    End Sub
End Class

Public Class OvalShape
    Inherits SimpleShape

    Protected Overrides Sub Fuellen(ByVal g As Graphics, ByVal pinsel As Brush, ByVal innen As Rectangle)
        g.FillEllipse(pinsel, innen)
    End Sub

    Protected Overrides Sub Umranden(ByVal g As Graphics, ByVal stift As Pen, ByVal innen As Rectangle)
        g.DrawEllipse(stift, innen)
    End Sub
End Class
