' Stand-in for Microsoft.VisualBasic.PowerPacks.ShapeCollection: the shapes of one ShapeContainer, the first on top.
Imports System.Collections.ObjectModel

Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeCollection
        Inherits Collection(Of Shape)

        Private ReadOnly _Owner As ShapeContainer

        Friend Sub New(ByVal owner As ShapeContainer)
            _Owner = owner
        End Sub

        Public Sub AddRange(ByVal shapes() As Shape)
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
            If item.Parent IsNot Nothing AndAlso item.Parent IsNot _Owner Then item.Parent.Shapes.Remove(item)
            MyBase.InsertItem(index, item)
            item.SetParent(_Owner)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim item As Shape = Me(index)
            MyBase.RemoveItem(index)
            item.SetParent(Nothing)
            _Owner.Invalidate()
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As Shape)
            Me(index).SetParent(Nothing)
            MyBase.SetItem(index, item)
            item.SetParent(_Owner)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each s As Shape In Me
                s.SetParent(Nothing)
            Next
            MyBase.ClearItems()
            _Owner.Invalidate()
        End Sub

    End Class

End Namespace
