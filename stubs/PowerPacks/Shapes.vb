' Stand-in for Microsoft.VisualBasic.PowerPacks shapes (not served by any registry): a
' ShapeContainer control that draws the shapes it holds. dratenex's designers use RectangleShape
' (outline drawn in BorderColor) and declare a LineShape; shapes are not controls, they keep their
' bounds and anchor as plain properties and the container draws them.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property Anchor As AnchorStyles = AnchorStyles.Top Or AnchorStyles.Left
        Public Property BorderColor As Color = SystemColors.WindowText
        Friend Property Parent As ShapeContainer

        Protected Friend MustOverride Sub Draw(g As Graphics)
    End Class

    Public Class RectangleShape
        Inherits Shape

        Protected Friend Overrides Sub Draw(g As Graphics)
            Using pen As New Pen(BorderColor)
                g.DrawRectangle(pen, Location.X, Location.Y, Size.Width - 1, Size.Height - 1)
            End Using
        End Sub
    End Class

    Public Class LineShape
        Inherits Shape

        ' The code gives no end points to a line, so there is nothing to draw.
        Protected Friend Overrides Sub Draw(g As Graphics)
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits Collection(Of Shape)

        Private ReadOnly owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            Me.owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = owner
            owner.Invalidate()
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
            Dock = DockStyle.Fill
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.AllPaintingInWmPaint, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
