' Stand-in for Microsoft.VisualBasic.PowerPacks (Visual Basic Power Packs line shapes), which is not
' available for Mono. ShapeContainer is a plain container control that also draws the lines of its
' LineShapes; only the members the designer files use are given.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Inherits System.ComponentModel.Component

        Friend _parent As ShapeContainer

        Public Property Name() As String = ""

        ' The container whose Shapes collection holds this shape.
        Public ReadOnly Property Parent() As ShapeContainer
            Get
                Return _parent
            End Get
        End Property

        Friend MustOverride Sub Draw(ByVal g As Graphics, ByVal color As Color)

        Protected Sub Invalidate()
            If _parent IsNot Nothing Then _parent.Redraw()
        End Sub
    End Class

    Public Class LineShape
        Inherits Shape

        Private _x1, _y1, _x2, _y2 As Integer

        Public Property X1() As Integer
            Get
                Return _x1
            End Get
            Set(ByVal value As Integer)
                _x1 = value
                Invalidate()
            End Set
        End Property

        Public Property Y1() As Integer
            Get
                Return _y1
            End Get
            Set(ByVal value As Integer)
                _y1 = value
                Invalidate()
            End Set
        End Property

        Public Property X2() As Integer
            Get
                Return _x2
            End Get
            Set(ByVal value As Integer)
                _x2 = value
                Invalidate()
            End Set
        End Property

        Public Property Y2() As Integer
            Get
                Return _y2
            End Get
            Set(ByVal value As Integer)
                _y2 = value
                Invalidate()
            End Set
        End Property

        Friend Overrides Sub Draw(ByVal g As Graphics, ByVal color As Color)
            Using pen As New Pen(color, 1)
                g.DrawLine(pen, _x1, _y1, _x2, _y2)
            End Using
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(ByVal owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(ByVal shapes() As Shape)
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
            MyBase.InsertItem(index, item)
            item._parent = _owner
            _owner.Redraw()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim item As Shape = Me(index)
            MyBase.RemoveItem(index)
            item._parent = Nothing
            _owner.Redraw()
        End Sub
    End Class

    ''' <summary>A container control that holds other controls like a panel and draws its shapes, in its
    ''' fore colour, beneath every control of its parent. While it holds no control it stays hidden and
    ''' draws them on its parent, so that it covers none of the parent's other controls.</summary>
    Public Class ShapeContainer
        Inherits Panel

        Private ReadOnly _shapes As ShapeCollection

        Public Sub New()
            _shapes = New ShapeCollection(Me)
            SetStyle(ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            Visible = False
        End Sub

        Public ReadOnly Property Shapes() As ShapeCollection
            Get
                Return _shapes
            End Get
        End Property

        Friend Sub Redraw()
            Invalidate()
            If Parent IsNot Nothing Then Parent.Invalidate(Bounds)
        End Sub

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Visible = True
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing Then AddHandler Parent.Paint, AddressOf ParentPaint
        End Sub

        Private Sub ParentPaint(ByVal sender As Object, ByVal e As PaintEventArgs)
            If sender Is Parent AndAlso Not Visible Then
                ' Shifted to the container's place for its lines only; the parent's other painting is left as it was.
                Dim state As Drawing2D.GraphicsState = e.Graphics.Save()
                e.Graphics.TranslateTransform(Left, Top)
                DrawShapes(e.Graphics)
                e.Graphics.Restore(state)
            End If
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            DrawShapes(e.Graphics)
        End Sub

        Private Sub DrawShapes(ByVal g As Graphics)
            For Each s As Shape In _shapes
                s.Draw(g, ForeColor)
            Next
        End Sub
    End Class

End Namespace
