' Checks how AddPartsImage turns a design's additional-part rows into drawing items: placement,
' sizes derived from length, line spacing, rotation, point paths, grouping by part number and band
' widths. Each test adds rows with AddPart, runs Draw, and compares corners, widths and labels
' with worked numbers.
Imports CraftBand
Imports CraftBand.Tables
Imports CraftBand.Tables.dstDataTables
Imports 位置 = CraftBand.clsMasterTables.enum描画位置
Imports 形状 = CraftBand.clsMasterTables.enum描画形状

' AddPartsImage keeps its state in module fields, so every test that calls it stays in this
' class, which xunit runs one test at a time.
Public Class AddPartsImageTests

    ''' <summary>
    ''' xunit builds a new instance for each test, so every test starts with an empty table.
    ''' </summary>
    Private ReadOnly _design As New dstDataTables()

    Public Sub New()
        ' The calling program selects a 15 mm band of 12 strands.
        SelectBand("")
    End Sub

    ''' <summary>
    ''' With no list entry, the width is 15 × strands / 12, so 6 strands give 7.5.
    ''' </summary>
    Private Shared Sub SelectBand(widthList As String)
        Dim band = New dstMasterTables().tblバンドの種類.Newtblバンドの種類Row()
        band.f_dバンド幅 = 15.0
        band.f_i本幅 = 12
        band.f_s本幅の幅リスト = widthList
        mdlDllMain.g_clsSelectBasics = New clsSelectBasics(band)
    End Sub

    Private Function AddPart(number As Integer, stringNumber As Short, position As 位置, shape As 形状, length As Double) As tbl追加品Row
        Dim row = _design.tbl追加品.Newtbl追加品Row()
        row.f_i番号 = number
        row.f_iひも番号 = stringNumber
        row.f_i描画位置 = position
        row.f_i描画形状 = shape
        row.f_d長さ = length
        row.f_b描画区分 = True
        _design.tbl追加品.Addtbl追加品Row(row)
        Return row
    End Function

    ''' <summary>
    ''' Returns only the items added by this call. It also checks that AddPartsImage's returned
    ''' count matches that growth.
    ''' </summary>
    Private Function Draw(Optional imgData As clsImageData = Nothing) As IReadOnlyList(Of clsImageItem)
        If imgData Is Nothing Then imgData = New clsImageData()
        Dim before = imgData.ItemList.Count
        Dim count = AddPartsImage(imgData, New ctrAddParts(_design.tbl追加品))
        Assert.Equal(imgData.ItemList.Count - before, count)
        Return imgData.ItemList.Skip(before).ToList()
    End Function

    Private Shared Sub AssertBox(item As clsImageItem, left As Double, bottom As Double, right As Double, top As Double)
        Assert.Equal(left, item.m_rひも位置.p左下.X, 6)
        Assert.Equal(bottom, item.m_rひも位置.p左下.Y, 6)
        Assert.Equal(right, item.m_rひも位置.p右上.X, 6)
        Assert.Equal(top, item.m_rひも位置.p右上.Y, 6)
    End Sub

    <Fact>
    Public Sub ReturnsMinusOneForMissingArgumentAndZeroForNoRows()
        Dim parts As New ctrAddParts(_design.tbl追加品)
        ' Either missing argument gives -1. An empty table gives 0 and no items.
        Assert.Equal(-1, AddPartsImage(Nothing, parts))
        Assert.Equal(-1, AddPartsImage(New clsImageData(), Nothing))
        Dim imgData As New clsImageData()
        Assert.Equal(0, AddPartsImage(imgData, parts))
        Assert.Empty(imgData.ItemList)
    End Sub

    <Fact>
    Public Sub BandAtCenterAndStackedAtLowerLeft()
        Dim center = AddPart(1, 1, 位置.i_中心, 形状.n0_横バンド, 100)
        center.f_i何本幅 = 6
        center.f_s記号 = "A"
        Dim items = Draw()
        Dim band = Assert.Single(items)
        ' A band of length 100, centred, spans -50 to 50 in X. Its width of 7.5 gives ±3.75 in Y,
        ' and the label sits at the upper-right corner.
        AssertBox(band, -50, -3.75, 50, 3.75)
        Assert.Equal(7.5, band.m_dひも幅)
        Assert.Equal(band.m_rひも位置.p右上, band.p_p文字位置.Value)

        ' The row is redrawn from the lower left into a fresh image: six bands, each 7.5 high and
        ' 15 below the one before, with the top of the first at 0. Only the first band has a
        ' label.
        center.f_i描画位置 = 位置.i_左下
        center.f_i点数 = 2
        center.f_iひも本数 = 6
        items = Draw()
        Assert.Equal(6, items.Count)
        For k = 0 To 5
            AssertBox(items(k), 0, -15 * k - 7.5, 100, -15 * k)
            Assert.Equal(k = 0, items(k).p_p文字位置.HasValue)
        Next
    End Sub

    <Fact>
    Public Sub OffsetPartIsPlacedFromCenterAndUnparsableRowIsSkipped()
        Dim imgData As New clsImageData()
        ' An item with no part row, from (90,40) to (110,60), makes the image centre (100,50).
        Dim existing As New clsImageItem(clsImageItem.ImageTypeEnum._付属品, Nothing)
        existing.m_rひも位置.p左下 = New clsImageItem.S実座標(90, 40)
        existing.m_rひも位置.p右上 = New clsImageItem.S実座標(110, 60)
        Dim list As New clsImageItemList()
        list.AddItem(existing)
        imgData.MoveList(list)
        Assert.Empty(list)

        ' Offsets count from the image centre, not from the previous row: (100,50) + (10,-5)
        ' centres a square of side 4 at (110,45).
        AddPart(1, 1, 位置.i_差分, 形状.n2_正方形_辺, 4).f_s座標 = "10,-5"
        ' A semicolon leaves a single field, so this row is skipped.
        AddPart(1, 2, 位置.i_差分, 形状.n2_正方形_辺, 4).f_s座標 = "10;-5"
        AddPart(1, 3, 位置.i_差分, 形状.n2_正方形_辺, 4).f_s座標 = "-20,0"
        Dim items = Draw(imgData)

        Assert.Equal(2, items.Count)
        AssertBox(items(0), 108, 43, 112, 47)
        AssertBox(items(1), 78, 48, 82, 52)
        Assert.Equal(CShort(3), items(1).m_row追加品.f_iひも番号)
    End Sub

    <Fact>
    Public Sub SizesComeFromPerimeterOrArc()
        ' Perimeter 40 gives a side of 10. For the rectangle, a perimeter of 30 with height half
        ' the width gives 3w = 30, so it is 10 by 5.
        AddPart(1, 1, 位置.i_中心, 形状.n7_正方形_周, 40)
        AddPart(2, 1, 位置.i_中心, 形状.n8_長方形_周, 30).f_d縦対横比率 = 0.5
        ' 31.4 / π is just under 10, hence the 0.01 tolerance. An arc of 15.7 gives the same
        ' diameter, with height equal to the radius, 5, standing on Y 0.
        AddPart(3, 1, 位置.i_中心, 形状.n9_円_周, 31.4)
        AddPart(4, 1, 位置.i_中心, 形状.n11_上半円_周, 15.7)
        AddPart(5, 1, 位置.i_中心, 形状.n10_楕円_周, 31.4).f_d縦対横比率 = 1
        ' This row is expected to produce no item, which leaves five.
        AddPart(6, 1, 位置.i_中心, 形状.n3_長方形_横, 30)
        Dim items = Draw()

        Assert.Equal(5, items.Count)
        Dim sizes = items.Select(Function(i) (i.m_rひも位置.p右上.X - i.m_rひも位置.p左下.X, i.m_rひも位置.y高さ)).ToList()
        Assert.Equal((10.0, 10.0), sizes(0))
        Assert.Equal((10.0, 5.0), sizes(1))
        Assert.Equal(10.0, sizes(2).Item1, 0.01)
        Assert.Equal(10.0, sizes(3).Item1, 0.01)
        Assert.Equal(5.0, sizes(3).Item2, 0.01)
        AssertBox(items(3), -sizes(3).Item1 / 2, 0, sizes(3).Item1 / 2, sizes(3).Item2)
        Assert.Equal(sizes(2).Item1, sizes(4).Item1, 9)
        Assert.Equal(sizes(2).Item2, sizes(4).Item2, 9)
    End Sub

    <Fact>
    Public Sub LinesStepByThicknessAndZeroThicknessDrawsOne()
        ' Three lines of length 20 spaced by thickness 2 sit at Y 2, 4 and 6.
        Dim lines = AddPart(1, 1, 位置.i_中心, 形状.n12_横線, 20)
        lines.f_iひも本数 = 3
        lines.f_d描画厚 = 2
        ' With no thickness set, three vertical lines come out as one line from (0,-10) to (0,10).
        AddPart(2, 1, 位置.i_中心, 形状.n13_縦線, 20).f_iひも本数 = 3
        Dim items = Draw()

        Assert.Equal(4, items.Count)
        For k = 0 To 2
            AssertBox(items(k), -10, 2 * (k + 1), 10, 2 * (k + 1))
        Next
        AssertBox(items(3), 0, -10, 0, 10)
    End Sub

    <Fact>
    Public Sub SegmentIsTurnedByLengthAddition()
        ' Adding 90 turns the segment onto the Y axis, so it runs from (0,0) to (0,10).
        AddPart(1, 1, 位置.i_中心, 形状.n14_線分, 10).f_dひも長加算 = 90
        Dim segment = Assert.Single(Draw())
        AssertBox(segment, 0, 0, 0, 10)
    End Sub

    <Fact>
    Public Sub PointPathDrawsSegmentsBetweenPoints()
        ' Successive points are joined into segments. The repeated (3,4) adds nothing, and the
        ' single segment carries its end row, number 2.
        AddPart(1, 1, 位置.i_差分, 形状.n15_点, 0).f_s座標 = "0,0"
        AddPart(1, 2, 位置.i_差分, 形状.n15_点, 0).f_s座標 = "3,4"
        AddPart(1, 3, 位置.i_差分, 形状.n15_点, 0).f_s座標 = "3,4"
        Dim segment = Assert.Single(Draw())
        AssertBox(segment, 0, 0, 3, 4)
        Assert.Equal(CShort(2), segment.m_row追加品.f_iひも番号)
    End Sub

    <Fact>
    Public Sub RowsOfOneNumberFormOnePartDrawnByItsFirstRow()
        ' Added out of order: the part's rows still come out together, led by its first row.
        AddPart(1, 2, 位置.i_中心, 形状.n1_横四角, 10).f_b描画区分 = False
        ' Part 2's first row is off, so its drawable second row is dropped too. Part 1's second
        ' row is drawn even though its own flag is off.
        AddPart(2, 1, 位置.i_中心, 形状.n1_横四角, 10).f_b描画区分 = False
        AddPart(2, 2, 位置.i_中心, 形状.n1_横四角, 10)
        AddPart(1, 1, 位置.i_中心, 形状.n1_横四角, 10)
        AddPart(3, 1, 位置.i_中心, 形状.n1_横四角, 10).f_i点数 = 0
        Dim items = Draw()

        Assert.Equal({1, 1}, items.Select(Function(i) i.m_row追加品.f_i番号))
        Assert.Equal({CShort(1), CShort(2)}, items.Select(Function(i) i.m_row追加品.f_iひも番号))
    End Sub

    <Fact>
    Public Sub BandWidthComesFromWidthListOrBandWidth()
        ' Two strands read the second list entry, 2.5. Four strands fall outside the list and use
        ' 15 × 4 / 12 = 5.
        SelectBand("1.2,2.5,3.7")
        AddPart(1, 1, 位置.i_中心, 形状.n0_横バンド, 10).f_i何本幅 = 2
        AddPart(2, 1, 位置.i_中心, 形状.n0_横バンド, 10).f_i何本幅 = 4
        Dim items = Draw()
        Assert.Equal(2.5, items(0).m_dひも幅)
        Assert.Equal(5.0, items(1).m_dひも幅)
    End Sub

End Class
