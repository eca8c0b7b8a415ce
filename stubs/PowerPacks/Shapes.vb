' STAND-IN, not the real library: the PowerPacks line and shape controls are not to be had
' anywhere, so this file gives the program a small working replacement with only the members
' that its designer files set. A ShapeContainer is a control that paints its shapes and paints
' again whenever a shape's position, size, colour or line changes.
Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>
    ''' Each shape is painted by the ShapeContainer whose Shapes collection it was added to. Adding
    ''' a shape sets its Parent and invalidates the container, and each later setter invalidates it
    ''' again. OnPaint draws the shapes from the last to the first, so the first one lies on top.
    ''' </summary>
    Public Enum FillStyle
        Transparent = 0
        Solid = 1
    End Enum

    Public Enum FillGradientStyle
        None = 0
        Vertical = 1
    End Enum

    ''' <summary>A shape drawn by the ShapeContainer that holds it.</summary>
    Public MustInherit Class Shape
        Private _borderColor As Color = Color.Black
        Private _borderStyle As DashStyle = DashStyle.Solid
        Private _borderWidth As Integer = 1

        Public Property Name As String
        Friend Property Parent As ShapeContainer

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Changed()
            End Set
        End Property

        Public Property BorderStyle As DashStyle
            Get
                Return _borderStyle
            End Get
            Set(value As DashStyle)
                _borderStyle = value
                Changed()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return _borderWidth
            End Get
            Set(value As Integer)
                _borderWidth = value
                Changed()
            End Set
        End Property

        Protected Sub Changed()
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Sub

        Protected Function BorderPen() As Pen
            Return New Pen(BorderColor, BorderWidth) With {.DashStyle = BorderStyle}
        End Function

        Friend MustOverride Sub Draw(g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape
        Private _x1, _x2, _y1, _y2 As Integer

        Public Property X1 As Integer
            Get
                Return _x1
            End Get
            Set(value As Integer)
                _x1 = value
                Changed()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return _x2
            End Get
            Set(value As Integer)
                _x2 = value
                Changed()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return _y1
            End Get
            Set(value As Integer)
                _y1 = value
                Changed()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return _y2
            End Get
            Set(value As Integer)
                _y2 = value
                Changed()
            End Set
        End Property

        Friend Overrides Sub Draw(g As Graphics)
            Using p = BorderPen()
                g.DrawLine(p, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class RectangleShape
        Inherits Shape
        Private _location As Point
        Private _size As Size = New Size(75, 23)
        Private _fillColor As Color = Color.Transparent
        Private _fillGradientColor As Color = Color.Transparent
        Private _fillStyle As FillStyle = FillStyle.Transparent
        Private _fillGradientStyle As FillGradientStyle = FillGradientStyle.None

        Public Property BackColor As Color
        Public Property AccessibleRole As AccessibleRole

        Public Property Location As Point
            Get
                Return _location
            End Get
            Set(value As Point)
                _location = value
                Changed()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _size
            End Get
            Set(value As Size)
                _size = value
                Changed()
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                Changed()
            End Set
        End Property

        Public Property FillGradientColor As Color
            Get
                Return _fillGradientColor
            End Get
            Set(value As Color)
                _fillGradientColor = value
                Changed()
            End Set
        End Property

        Public Property FillStyle As FillStyle
            Get
                Return _fillStyle
            End Get
            Set(value As FillStyle)
                _fillStyle = value
                Changed()
            End Set
        End Property

        Public Property FillGradientStyle As FillGradientStyle
            Get
                Return _fillGradientStyle
            End Get
            Set(value As FillGradientStyle)
                _fillGradientStyle = value
                Changed()
            End Set
        End Property

        Friend Overrides Sub Draw(g As Graphics)
            Dim r As New Rectangle(Location, Size)
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            If FillStyle = FillStyle.Solid Then
                ' Only a vertical gradient is drawn here, since the enum has just None and
                ' Vertical, while PowerPacks also offers horizontal, central and diagonal
                ' gradients.
                If FillGradientStyle = FillGradientStyle.Vertical Then
                    Using b As New LinearGradientBrush(r, FillColor, FillGradientColor, LinearGradientMode.Vertical)
                        g.FillRectangle(b, r)
                    End Using
                Else
                    Using b As New SolidBrush(FillColor)
                        g.FillRectangle(b, r)
                    End Using
                End If
            End If
            Using p = BorderPen()
                g.DrawRectangle(p, r.X, r.Y, r.Width - 1, r.Height - 1)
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
            For Each s In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = _owner
            _owner.Invalidate()
        End Sub
    End Class

    ''' <summary>
    ''' The control on which a group of shapes is drawn. As with controls, the first shape in the
    ''' collection is the top one, so the shapes are painted from the last to the first.
    ''' </summary>
    Public Class ShapeContainer
        Inherits UserControl
        Private ReadOnly _shapes As ShapeCollection

        Public Sub New()
            _shapes = New ShapeCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer, True)
            BackColor = Color.Transparent
        End Sub

        Public ReadOnly Property Shapes As ShapeCollection
            Get
                Return _shapes
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For i = _shapes.Count - 1 To 0 Step -1
                _shapes(i).Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
