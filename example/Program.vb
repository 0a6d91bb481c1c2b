Imports System.Globalization
Imports CraftBand
Imports CraftBand.Tables

' Does a calling program's part: reads a design and the master data, selects the design's band
' type, and lists the drawing items of the design's additional parts. Showing them is left to
' the caller; this prints them.
Module Program

    Function Main(args As String()) As Integer
        If args.Length <> 2 Then
            Console.Error.WriteLine("usage: dotnet run --project example -- DESIGN.xml MASTER.xml")
            Return 2
        End If
        Dim design As New dstDataTables()
        design.ReadXml(args(0))
        Dim master As New dstMasterTables()
        master.ReadXml(args(1))

        Dim bandName As String = design.tbl目標寸法(0).f_sバンドの種類名
        Dim band = master.tblバンドの種類.FindByf_sバンドの種類名(bandName)
        If band Is Nothing Then
            Console.Error.WriteLine($"band type '{bandName}' is not in {args(1)}")
            Return 1
        End If
        g_clsSelectBasics = New clsSelectBasics(band)

        Dim imgData As New clsImageData()
        Console.WriteLine($"items added: {AddPartsImage(imgData, New ctrAddParts(design.tbl追加品))}")
        For Each item As clsImageItem In imgData.ItemList
            Dim row = item.m_row追加品
            Dim line As String = $"part {row.f_i番号}-{row.f_iひも番号}: {Point(item.m_rひも位置.p左下)} {Point(item.m_rひも位置.p右上)} width {Number(item.m_dひも幅)}"
            If item.p_p文字位置.HasValue Then
                line &= $" label {row.f_s記号} at {Point(item.p_p文字位置.Value)}"
            End If
            Console.WriteLine(line)
        Next
        Return 0
    End Function

    Private Function Number(value As Double) As String
        Return value.ToString("0.##", CultureInfo.InvariantCulture)
    End Function

    Private Function Point(p As clsImageItem.S実座標) As String
        Return $"({Number(p.X)}, {Number(p.Y)})"
    End Function

End Module
