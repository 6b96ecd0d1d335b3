' Stand-in for Microsoft.VisualBasic.PowerPacks' shapes, written from the suite's caller (SysRestore frm_add):
' a ShapeContainer is a control that paints the shapes it holds; a LineShape is a line from (X1, Y1)
' to (X2, Y2) in the container's coordinates, drawn in its BorderColor.
Imports System.Drawing

Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property BorderColor As Color = SystemColors.WindowText
        Friend MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(ByVal g As Graphics)
            Using pen As New Pen(BorderColor)
                g.DrawLine(pen, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Windows.Forms.UserControl
        Public ReadOnly Property Shapes As New ShapeCollection(Me)

        Protected Overrides Sub OnPaint(ByVal e As Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            For Each s As Shape In Shapes
                s.Draw(e.Graphics)
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits List(Of Shape)
        Private ReadOnly _owner As ShapeContainer

        Friend Sub New(ByVal owner As ShapeContainer)
            _owner = owner
        End Sub

        Public Shadows Sub AddRange(ByVal shapes As Shape())
            MyBase.AddRange(shapes)
            _owner.Invalidate()
        End Sub
    End Class

End Namespace
