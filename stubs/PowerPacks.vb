' Stand-in for Microsoft.VisualBasic.PowerPacks' shapes, which no registry serves here: the
' container shows its parent's background and draws each rectangle's border.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New List(Of Shape)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
            BackColor = Color.Transparent
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each item As Shape In Shapes
                item.Draw(e.Graphics)
            Next
        End Sub
    End Class

    Public MustInherit Class Shape
        Public Property Name As String

        Public MustOverride Sub Draw(g As Graphics)
    End Class

    ''' <summary>
    ''' This stub draws only a one-pixel border, while the library's RectangleShape also offers
    ''' BorderWidth, FillColor and FillStyle.
    ''' </summary>
    Public Class RectangleShape
        Inherits Shape

        Public Property BorderColor As Color = Color.Black
        Public Property Location As Point
        Public Property Size As Size

        Public Overrides Sub Draw(g As Graphics)
            Using border As New Pen(BorderColor)
                g.DrawRectangle(border, New Rectangle(Location, Size))
            End Using
        End Sub
    End Class
End Namespace
