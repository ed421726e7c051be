' Stand-in for Microsoft.VisualBasic.PowerPacks, which is not to be had here: only the members the
' form designers set. The container draws its lines and rectangles on its parent.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property BorderColor As Color = SystemColors.WindowText

        Friend MustOverride Sub Draw(ByVal g As Graphics, ByVal pen As Pen)
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property Y1 As Integer
        Public Property X2 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Draw(ByVal g As Graphics, ByVal pen As Pen)
            g.DrawLine(pen, X1, Y1, X2, Y2)
        End Sub
    End Class

    Public Class RectangleShape
        Inherits Shape
        Public Property Location As Point
        Public Property Size As Size

        Friend Overrides Sub Draw(ByVal g As Graphics, ByVal pen As Pen)
            g.DrawRectangle(pen, New Rectangle(Location, Size))
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control
        Public ReadOnly Property Shapes As New System.Collections.Generic.List(Of Shape)

        ''' <summary>
        ''' The container stays hidden and draws its shapes on its parent, under the parent's controls.
        ''' </summary>
        Public Sub New()
            Visible = False
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing Then AddHandler Parent.Paint, AddressOf PaintShapes
        End Sub

        Private Sub PaintShapes(ByVal sender As Object, ByVal e As PaintEventArgs)
            e.Graphics.TranslateTransform(Left, Top)
            For Each item As Shape In Shapes
                Using pen As New Pen(item.BorderColor)
                    item.Draw(e.Graphics, pen)
                End Using
            Next
            e.Graphics.ResetTransform()
        End Sub
    End Class

End Namespace
