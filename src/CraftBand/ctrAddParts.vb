Imports CraftBand.Tables.dstDataTables

Namespace Global.CraftBand
Public Class ctrAddParts

    Private ReadOnly _table追加品 As tbl追加品DataTable

    ''' <summary>編集する追加品テーブルを受け取る</summary>
    Public Sub New(table追加品 As tbl追加品DataTable)
        _table追加品 = table追加品
    End Sub

    ''' <summary>追加品明細を番号・ひも番号の順に返す</summary>
    Public Function GetAddPartsRecords() As tbl追加品Row()
        ' Rows of one part must stand together, since AddPartsImage groups neighbouring rows.
        Return _table追加品.Select(Nothing, "f_i番号, f_iひも番号").Cast(Of tbl追加品Row)().ToArray()
    End Function

End Class
End Namespace
