' Stand-in for the Microsoft.VisualBasic.PowerPacks library (shapes on Windows Forms),
' written for this project because the library can't be had. It holds only what the
' program uses: ShapeContainer, Shape, RectangleShape and LineShape.
Imports System
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>A control that draws its shapes; transparent so what lies behind it shows.</summary>
    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes.Items
                s.Draw(e.Graphics)
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For Each s As Shape In Shapes.Items
                Dim r As RectangleShape = TryCast(s, RectangleShape)
                ' Only RectangleShape gets clicks here, tested against its whole Location/Size
                ' box, while in the real library every Shape, LineShape included, raises Click.
                If r IsNot Nothing AndAlso r.Contains(e.Location) Then r.RaiseClick(e)
            Next
        End Sub
    End Class

    Public NotInheritable Class ShapeCollection
        Private ReadOnly _owner As ShapeContainer
        Friend ReadOnly Items As New List(Of Shape)

        Friend Sub New(owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s As Shape In shapes
                s.Parent = _owner
                Items.Add(s)
            Next
            _owner.Invalidate()
        End Sub
    End Class

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property BorderColor As Color = SystemColors.WindowText
        Public Property Parent As ShapeContainer

        Friend MustOverride Sub Draw(g As Graphics)
    End Class

    Public Class RectangleShape
        Inherits Shape

        Public Property Location As Point
        Public Property Size As Size
        ''' <summary>
        ''' Anchor is stored but never read in this stub, so rectangles keep their place when the
        ''' container resizes, unlike the real library, where anchoring moves and sizes them.
        ''' </summary>
        Public Property Anchor As AnchorStyles = AnchorStyles.Top Or AnchorStyles.Left
        Public Property BorderWidth As Integer = 1

        Public Event Click As EventHandler

        Friend Function Contains(p As Point) As Boolean
            Return New Rectangle(Location, Size).Contains(p)
        End Function

        Friend Sub RaiseClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Friend Overrides Sub Draw(g As Graphics)
            ' Keep the whole border inside Location/Size: the pen runs along the middle of its width.
            Dim w As Single = Math.Max(1, BorderWidth)
            Dim half As Single = w / 2
            If Size.Width <= w OrElse Size.Height <= w Then Return
            Using pen As New Pen(BorderColor, w)
                g.DrawRectangle(pen, Location.X + half, Location.Y + half, Size.Width - w, Size.Height - w)
            End Using
        End Sub
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(g As Graphics)
            Using pen As New Pen(BorderColor)
                g.DrawLine(pen, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

End Namespace
