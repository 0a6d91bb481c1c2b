' Writes each typed DataSet to XML in memory and reads it into a fresh instance. The checks cover
' values, column defaults, null markers and primary-key lookups after the round trip. One test
' each covers the design, master, output and work sets.
Imports System.IO
Imports CraftBand.Tables

Public Class DataSetTests

    ''' <summary>
    ''' The New constraint lets the copy start as an empty instance of the same set type.
    ''' </summary>
    Private Shared Function RoundTrip(Of T As {DataSet, New})(ds As T) As T
        Dim stream As New MemoryStream()
        ds.WriteXml(stream)
        ' The stream is rewound after writing, otherwise ReadXml would start reading at its end.
        stream.Position = 0
        Dim read As New T()
        read.ReadXml(stream)
        Return read
    End Function

    <Fact>
    Public Sub DesignIsSavedAndReadBackWithDefaultsAndKeys()
        Dim design As New dstDataTables()
        Dim target = design.tbl目標寸法.Newtbl目標寸法Row()
        target.f_sバンドの種類名 = "Band15"
        target.f_d縦寸法 = 120.5
        design.tbl目標寸法.Addtbl目標寸法Row(target)
        Dim part = design.tbl追加品.Newtbl追加品Row()
        part.f_i番号 = 1
        part.f_iひも番号 = 1
        part.f_s付属品名 = "Handle"
        part.f_d長さ = 250
        design.tbl追加品.Addtbl追加品Row(part)
        Dim second = design.tbl追加品.Newtbl追加品Row()
        second.f_i番号 = 1
        second.f_iひも番号 = 2
        second.f_s記号 = "H2"
        design.tbl追加品.Addtbl追加品Row(second)

        Dim read = RoundTrip(design)

        Dim readTarget = read.tbl目標寸法(0)
        Assert.Equal("Band15", readTarget.f_sバンドの種類名)
        Assert.Equal(120.5, readTarget.f_d縦寸法)
        ' f_d横寸法 was never set, so -1 here is the column default carried through XML.
        Assert.Equal(-1.0, readTarget.f_d横寸法)
        Assert.Equal(2, read.tbl追加品.Count)
        ' Rows are found by the (f_i番号, f_iひも番号) key, and an absent key gives Nothing.
        Dim found = read.tbl追加品.FindByf_i番号f_iひも番号(1, 2)
        Assert.Equal("H2", found.f_s記号)
        ' f_i点数 was never set and reads back as 1.
        Assert.Equal(1, found.f_i点数)
        Assert.Equal(250.0, read.tbl追加品.FindByf_i番号f_iひも番号(1, 1).f_d長さ)
        Assert.Null(read.tbl追加品.FindByf_i番号f_iひも番号(2, 1))
    End Sub

    <Fact>
    Public Sub MasterNullColumnsReadDefaultsAndSurviveRoundTrip()
        Dim master As New dstMasterTables()
        Dim band = master.tblバンドの種類.Newtblバンドの種類Row()
        band.f_sバンドの種類名 = "Band15"
        band.f_dバンド幅 = 15.0
        band.f_i本幅 = 12
        band.f_i基本のひも幅 = "6"
        master.tblバンドの種類.Addtblバンドの種類Row(band)
        Dim empty = master.tblバンドの種類.Newtblバンドの種類Row()
        empty.f_sバンドの種類名 = "Unset"
        ' After SetNull, the typed getters below return "0", 0 and an empty string rather than
        ' failing.
        empty.Setf_i基本のひも幅Null()
        empty.Setf_dバンド幅Null()
        empty.Setf_s本幅の幅リストNull()
        master.tblバンドの種類.Addtblバンドの種類Row(empty)

        Assert.True(empty.Isf_i基本のひも幅Null())
        Assert.Equal("0", empty.f_i基本のひも幅)
        Assert.Equal(0.0, empty.f_dバンド幅)
        Assert.Equal("", empty.f_s本幅の幅リスト)
        Assert.False(band.Isf_i基本のひも幅Null())

        Dim read = RoundTrip(master)
        Dim readBand = read.tblバンドの種類.FindByf_sバンドの種類名("Band15")
        Assert.Equal(15.0, readBand.f_dバンド幅)
        Assert.Equal(CShort(12), readBand.f_i本幅)
        Assert.Equal("6", readBand.f_i基本のひも幅)
        ' The row of null columns is written and read back too, which makes two rows.
        Assert.Equal(2, read.tblバンドの種類.Count)
    End Sub

    <Fact>
    Public Sub OutputAndCutListAreSavedAndReadBack()
        Dim output As New dstOutput()
        ' Columns are filled by position in table order, and only some of them are checked after
        ' reading.
        output.tblOutput.AddtblOutputRow(1, False, "Side", "A", "1", "Band", "Weave", "String", 3, 2, "10", "200", "6", "4", "800", "red", "memo")
        output.tblCutList.AddtblCutListRow(1, "A", "A-B", 6, 200.5, "200.5", "red", 4)

        Dim read = RoundTrip(output)

        Dim row = read.tblOutput.FindByf_iNo(1)
        Assert.Equal("Side", row.f_sカテゴリー)
        Assert.Equal("800", row.f_sひも長)
        Assert.Equal(CShort(2), row.f_i段数)
        Dim cut = read.tblCutList(0)
        Assert.Equal("A-B", cut.f_s記号範囲)
        Assert.Equal(200.5, cut.f_d長さ)
        Assert.Equal(4, cut.f_i合計本数)
    End Sub

    <Fact>
    Public Sub WorkTablesAreSavedAndReadBack()
        Dim work As New dstWork()
        work.tblColor.AddtblColorRow("Red", "red")
        work.tblGauge.AddtblGaugeRow("Band15", 6, 7.5, 1.1, 2.2, True, False, 1.3, 2.4, "note")

        Dim read = RoundTrip(work)

        ' Colours are found by their Value key, and gauges by band name and strand width together.
        Assert.Equal("Red", read.tblColor.FindByValue("red").Display)
        Dim gauge = read.tblGauge.FindByf_sバンドの種類名f_i本幅("Band15", 6)
        Assert.Equal(7.5, gauge.f_dひも幅)
        Assert.True(gauge.f_b実測値使用区分)
        Assert.Equal(2.4, gauge.f_dコマ要尺実測値)
    End Sub

End Class
