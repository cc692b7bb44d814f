' Stand-in for the Visual Basic Power Packs shapes, which no package registry serves: a shape
' that its ShapeContainer paints while it is visible and that raises Click when clicked there.
Namespace Microsoft.VisualBasic.PowerPacks

    Public MustInherit Class Shape
        Private isVisible As Boolean = True
        Friend Container As ShapeContainer

        Public Property Name As String

        Public Event Click As EventHandler

        Public Property Visible As Boolean
            Get
                Return isVisible
            End Get
            Set(value As Boolean)
                isVisible = value
                If Container IsNot Nothing Then Container.Invalidate()
            End Set
        End Property

        Public Sub Show()
            Visible = True
        End Sub

        Friend MustOverride Function Contains(point As Point) As Boolean

        Friend MustOverride Sub Paint(graphics As Graphics)

        Friend MustOverride Sub Scale(factor As SizeF)

        Friend Sub OnClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
    End Class

    Public Enum BackStyle
        Transparent
        Opaque
    End Enum

End Namespace
