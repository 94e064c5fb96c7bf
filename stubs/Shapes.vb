' Stand-in for the shapes of Microsoft.VisualBasic.PowerPacks, which can't be had here.
' Only what Bemessen calls: LineShape (X1, Y1, X2, Y2), RectangleShape (Left, Top, Width, Height,
' BackColor) and ShapeContainer, a control that draws its shapes.
Imports System.Drawing.Drawing2D

Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Inherits Component

        Private nameValue As String
        Friend Parent As ShapeContainer

        Public Property Name As String
            Get
                Return nameValue
            End Get
            Set(ByVal value As String)
                nameValue = value
            End Set
        End Property

        ''' <summary>Redraws the container after a change of the shape.</summary>
        Protected Sub Changed()
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Sub

        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Private x1Value, y1Value, x2Value, y2Value As Integer

        Public Property X1 As Integer
            Get
                Return x1Value
            End Get
            Set(ByVal value As Integer)
                x1Value = value : Changed()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return y1Value
            End Get
            Set(ByVal value As Integer)
                y1Value = value : Changed()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return x2Value
            End Get
            Set(ByVal value As Integer)
                x2Value = value : Changed()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return y2Value
            End Get
            Set(ByVal value As Integer)
                y2Value = value : Changed()
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As Graphics)
            ' Always drawn as a black line one pixel wide; the library's LineShape also has
            ' BorderColor, BorderWidth and BorderStyle for this.
            g.DrawLine(Pens.Black, x1Value, y1Value, x2Value, y2Value)
        End Sub
    End Class

    Public Class RectangleShape
        Inherits Shape

        Private bounds As Rectangle
        Private backColorValue As Color = Color.Transparent

        Public Property BackColor As Color
            Get
                Return backColorValue
            End Get
            Set(ByVal value As Color)
                backColorValue = value : Changed()
            End Set
        End Property

        Public Property Location As Point
            Get
                Return bounds.Location
            End Get
            Set(ByVal value As Point)
                bounds.Location = value : Changed()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return bounds.Size
            End Get
            Set(ByVal value As Size)
                bounds.Size = value : Changed()
            End Set
        End Property

        Public Property Left As Integer
            Get
                Return bounds.X
            End Get
            Set(ByVal value As Integer)
                bounds.X = value : Changed()
            End Set
        End Property

        Public Property Top As Integer
            Get
                Return bounds.Y
            End Get
            Set(ByVal value As Integer)
                bounds.Y = value : Changed()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return bounds.Width
            End Get
            Set(ByVal value As Integer)
                bounds.Width = value : Changed()
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return bounds.Height
            End Get
            Set(ByVal value As Integer)
                bounds.Height = value : Changed()
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As Graphics)
            ' Fills with BackColor every time. In the library, a RectangleShape paints its
            ' BackColor only when BackStyle is Opaque, and BackStyle starts as Transparent.
            Using fill As New SolidBrush(backColorValue)
                g.FillRectangle(fill, bounds)
            End Using
            ' The border is fixed black here, where the library takes BorderColor.
            g.DrawRectangle(Pens.Black, bounds)
        End Sub
    End Class

    Public Class ShapeCollection
        Private ReadOnly owner As ShapeContainer
        Friend ReadOnly Items As New List(Of Shape)

        Friend Sub New(ByVal owner As ShapeContainer)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal shapes As Shape())
            For Each item As Shape In shapes
                item.Parent = owner
                Items.Add(item)
            Next
            owner.Invalidate()
        End Sub
    End Class

    ''' <summary>A transparent control over its parent's client area that draws its shapes.</summary>
    Public Class ShapeContainer
        Inherits UserControl

        Private ReadOnly shapesValue As ShapeCollection

        Public Sub New()
            shapesValue = New ShapeCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            BackColor = Color.Transparent
        End Sub

        Public ReadOnly Property Shapes As ShapeCollection
            Get
                Return shapesValue
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = SmoothingMode.None
            For Each item As Shape In shapesValue.Items
                item.Draw(e.Graphics)
            Next
        End Sub
    End Class
End Namespace
