' Gathers the drawing items of one figure and works out their extent: the bounding box over both
' stored points of every item, and that box's centre, which other code can use as a reference
' point. Items arrive in batches moved over from an item list. Callers read them through a
' read-only view.
Namespace Global.CraftBand
''' <summary>1つの図の描画アイテム。描画はしない: 表示は呼び出し側のプログラムが行う</summary>
Public Class clsImageData

    Private ReadOnly _items As New List(Of clsImageItem)

    ''' <summary>保持しているアイテム</summary>
    Public ReadOnly Property ItemList As IReadOnlyList(Of clsImageItem)
        Get
            Return _items.AsReadOnly()
        End Get
    End Property

    ''' <summary>全アイテムの角を含む最小の領域。アイテムが無い時は両角とも原点</summary>
    Public ReadOnly Property CurrentItemDrawingRect As clsImageItem.S領域
        Get
            Dim rect As clsImageItem.S領域
            If _items.Count = 0 Then Return rect
            ' Both stored points of each item are taken, so a segment drawn leftward or downward
            ' still widens the box.
            Dim corners = _items.SelectMany(Function(item) {item.m_rひも位置.p左下, item.m_rひも位置.p右上}).ToList()
            rect.p左下 = New clsImageItem.S実座標(corners.Min(Function(p) p.X), corners.Min(Function(p) p.Y))
            rect.p右上 = New clsImageItem.S実座標(corners.Max(Function(p) p.X), corners.Max(Function(p) p.Y))
            Return rect
        End Get
    End Property

    ''' <summary>CurrentItemDrawingRect の中心</summary>
    Public ReadOnly Property CenterCoordinates As clsImageItem.S実座標
        Get
            ' Example: a single item from (90,40) to (110,60) gives centre (100,50).
            Dim rect As clsImageItem.S領域 = CurrentItemDrawingRect
            Return New clsImageItem.S実座標((rect.p左下.X + rect.p右上.X) / 2, (rect.p左下.Y + rect.p右上.Y) / 2)
        End Get
    End Property

    ''' <summary>list のアイテムを全てこの図に移し、list を空にする</summary>
    Public Sub MoveList(list As clsImageItemList)
        ' The items are copied in and then the source list is cleared, so the list can be refilled
        ' without touching this image.
        _items.AddRange(list)
        list.Clear()
    End Sub

End Class
End Namespace
