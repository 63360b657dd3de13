' Visual Basic Power Packs の ShapeCollection (Microsoft.VisualBasic.PowerPacks.ShapeCollection) の代わり。
' ShapeContainer の持つ図形の一覧。

Public Class ShapeCollection
    Inherits System.Collections.ObjectModel.Collection(Of Shape)

    Private ReadOnly _owner As ShapeContainer

    Friend Sub New(ByVal owner As ShapeContainer)
        _owner = owner
    End Sub

    Public Sub AddRange(ByVal shapes As Shape())
        For Each item As Shape In shapes
            Add(item)
        Next
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
        MyBase.InsertItem(index, item)
        item.SetParent(_owner)
    End Sub

    Protected Overrides Sub RemoveItem(ByVal index As Integer)
        Dim item As Shape = Me(index)
        MyBase.RemoveItem(index)
        item.SetParent(Nothing)
        _owner.Invalidate()
    End Sub

End Class
