' Stand-in for the Visual Basic Power Packs shapes, which no package registry serves: the control
' that holds a form's shapes, paints the visible ones, scales them with the form and hands a mouse
' click to the shape under it.
Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As ShapeCollection

        Public Sub New()
            Shapes = New ShapeCollection(Me)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each shape In Shapes
                If shape.Visible Then shape.Paint(e.Graphics)
            Next
        End Sub

        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            For Each shape In Shapes
                shape.Scale(factor)
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            For Each shape In Shapes
                If shape.Visible AndAlso shape.Contains(e.Location) Then
                    shape.OnClick(e)
                    Return
                End If
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Private ReadOnly owner As ShapeContainer

        Friend Sub New(owner As ShapeContainer)
            Me.owner = owner
        End Sub

        Public Sub AddRange(shapes As Shape())
            For Each shape In shapes
                Add(shape)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Shape)
            item.Container = owner
            MyBase.InsertItem(index, item)
            owner.Invalidate()
        End Sub
    End Class

End Namespace
