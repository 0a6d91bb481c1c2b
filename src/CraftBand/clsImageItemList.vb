' Ordered batch of drawing items, later moved into an image.
Namespace Global.CraftBand
''' <summary>描画アイテムの順序付きリスト</summary>
Public Class clsImageItemList
    Inherits List(Of clsImageItem)

    Public Sub AddItem(item As clsImageItem)
        Add(item)
    End Sub

End Class
End Namespace
