' Stand-in for the PowerPacks shape controls (Microsoft.VisualBasic.PowerPacks.Vs), which can't
' be had here: only the members CyberCabinet uses. A ShapeContainer paints its visible shapes.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    ' Solid is -1 so that the program's "FillStyle = -1" tests read a solid (lit) lamp.
    Public Enum FillStyle
        Transparent = 0
        Solid = -1
    End Enum

    Public MustInherit Class Shape
        Private _parent As ShapeContainer
        Private _location As Point
        Private _size As Size = New Size(75, 23)
        Private _visible As Boolean = True
        Private _borderColor As Color = SystemColors.WindowText

        Public Property Name As String
        Public Property Tag As Object

        Public Property Parent As ShapeContainer
            Get
                Return _parent
            End Get
            Set(value As ShapeContainer)
                If _parent Is value Then Return
                If _parent IsNot Nothing Then _parent.Shapes.Remove(Me)
                _parent = value
                If value IsNot Nothing AndAlso Not value.Shapes.Contains(Me) Then value.Shapes.Add(Me)
                Invalidate()
            End Set
        End Property

        Public Property Location As Point
            Get
                Return _location
            End Get
            Set(value As Point)
                _location = value
                Invalidate()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _size
            End Get
            Set(value As Size)
                _size = value
                Invalidate()
            End Set
        End Property

        Public Property Left As Integer
            Get
                Return _location.X
            End Get
            Set(value As Integer)
                Location = New Point(value, _location.Y)
            End Set
        End Property

        Public Property Top As Integer
            Get
                Return _location.Y
            End Get
            Set(value As Integer)
                Location = New Point(_location.X, value)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If _visible = value Then Return
                _visible = value
                Invalidate()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Invalidate()
            End Set
        End Property

        Protected Sub Invalidate()
            If _parent IsNot Nothing Then _parent.Invalidate()
        End Sub

        Friend MustOverride Sub Paint(g As Graphics)
    End Class

    Public MustInherit Class SimpleShape
        Inherits Shape
        Private _fillColor As Color = Color.Transparent
        Private _fillStyle As FillStyle = FillStyle.Transparent

        Public Property BackColor As Color

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                If _fillColor = value Then Return
                _fillColor = value
                Invalidate()
            End Set
        End Property

        Public Property FillStyle As FillStyle
            Get
                Return _fillStyle
            End Get
            Set(value As FillStyle)
                If _fillStyle = value Then Return
                _fillStyle = value
                Invalidate()
            End Set
        End Property
    End Class

    Public Class OvalShape
        Inherits SimpleShape

        Friend Overrides Sub Paint(g As Graphics)
            Dim r As New Rectangle(Location, New Size(Size.Width - 1, Size.Height - 1))
            If FillStyle = FillStyle.Solid Then
                Using b As New SolidBrush(FillColor)
                    g.FillEllipse(b, r)
                End Using
            End If
            Using p As New Pen(BorderColor)
                g.DrawEllipse(p, r)
            End Using
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)
        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = _owner
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                If s.Visible Then s.Paint(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
