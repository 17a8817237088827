' Stand-in for Microsoft.VisualBasic.PowerPacks (not served by any registry), written from the
' program's callers: ShapeContainer with Shapes.AddRange, and RectangleShape with the members
' the designers set (BorderColor, BorderWidth, BackColor, Location, Size, Left/Top/Width/Height,
' Name, UseWaitCursor) and its Click event. The container is a transparent control that paints
' its shapes and passes a click on a shape to that shape.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits UserControl

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            ' Only Click is raised here, on the last-added shape under the pointer. PowerPacks
            ' shapes also raise their own mouse, key and focus events, which this stub never
            ' raises.
            For i As Integer = Shapes.Count - 1 To 0 Step -1
                If Shapes(i).HitTest(e.Location) Then
                    Shapes(i).RaiseClick()
                    Exit For
                End If
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits List(Of Shape)

        Private ReadOnly owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            Me.owner = owner
        End Sub

        Public Overloads Sub AddRange(shapes As Shape())
            For Each s As Shape In shapes
                s.Parent = owner
                Add(s)
            Next
            owner.Invalidate()
        End Sub
    End Class

    Public MustInherit Class Shape
        Inherits System.ComponentModel.Component

        Private _borderColor As Color = SystemColors.WindowText
        Private _borderWidth As Integer = 1

        Public Property Name As String
        Public Property UseWaitCursor As Boolean
        Public Property Parent As ShapeContainer
        Public Event Click As EventHandler

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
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

        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Friend MustOverride Sub Draw(g As Graphics)
        Friend MustOverride Function HitTest(p As Point) As Boolean
    End Class

    Public MustInherit Class SimpleShape
        Inherits Shape

        Private _bounds As Rectangle
        Private _backColor As Color = Color.Transparent

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                Changed()
            End Set
        End Property

        Public Property Location As Point
            Get
                Return _bounds.Location
            End Get
            Set(value As Point)
                _bounds.Location = value
                Changed()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _bounds.Size
            End Get
            Set(value As Size)
                _bounds.Size = value
                Changed()
            End Set
        End Property

        Public Property Left As Integer
            Get
                Return _bounds.X
            End Get
            Set(value As Integer)
                Location = New Point(value, _bounds.Y)
            End Set
        End Property

        Public Property Top As Integer
            Get
                Return _bounds.Y
            End Get
            Set(value As Integer)
                Location = New Point(_bounds.X, value)
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _bounds.Width
            End Get
            Set(value As Integer)
                Size = New Size(value, _bounds.Height)
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return _bounds.Height
            End Get
            Set(value As Integer)
                Size = New Size(_bounds.Width, value)
            End Set
        End Property

        Friend ReadOnly Property Bounds As Rectangle
            Get
                Return _bounds
            End Get
        End Property

        Friend Overrides Function HitTest(p As Point) As Boolean
            Return _bounds.Contains(p)
        End Function
    End Class

    Public Class RectangleShape
        Inherits SimpleShape

        Friend Overrides Sub Draw(g As Graphics)
            If BackColor.A > 0 Then
                Using b As New SolidBrush(BackColor)
                    g.FillRectangle(b, Bounds)
                End Using
            End If
            If BorderWidth > 0 Then
                Using p As New Pen(BorderColor, BorderWidth)
                    g.DrawRectangle(p, Bounds)
                End Using
            End If
        End Sub
    End Class

End Namespace
