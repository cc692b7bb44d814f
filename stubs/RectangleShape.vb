' Stand-in for the Visual Basic Power Packs shapes, which no package registry serves: a rectangle
' outlined in BorderColor, and filled with BackColor when its BackStyle is Opaque.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Class RectangleShape
        Inherits Shape

        Public Property BackColor As Color
        Public Property BackStyle As BackStyle
        Public Property BorderColor As Color
        Public Property FillColor As Color
        Public Property Location As Point
        Public Property Size As Size

        Friend Overrides Function Contains(point As Point) As Boolean
            Return New Rectangle(Location, Size).Contains(point)
        End Function

        Friend Overrides Sub Scale(factor As SizeF)
            Location = New Point(CInt(Location.X * factor.Width), CInt(Location.Y * factor.Height))
            Size = New Size(CInt(Size.Width * factor.Width), CInt(Size.Height * factor.Height))
        End Sub

        Friend Overrides Sub Paint(graphics As Graphics)
            If BackStyle = BackStyle.Opaque Then
                Using brush As New SolidBrush(BackColor)
                    graphics.FillRectangle(brush, New Rectangle(Location, Size))
                End Using
            End If
            Using pen As New Pen(BorderColor)
                graphics.DrawRectangle(pen, New Rectangle(Location, Size))
            End Using
        End Sub
    End Class

End Namespace
