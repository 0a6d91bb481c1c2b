Imports CraftBand.Tables

Namespace Global.CraftBand
Public Class clsSelectBasics

    Private ReadOnly _rowバンドの種類 As dstMasterTables.tblバンドの種類Row

    ''' <summary>選択されたバンドの種類のレコードから作る</summary>
    Public Sub New(rowバンドの種類 As dstMasterTables.tblバンドの種類Row)
        _rowバンドの種類 = rowバンドの種類
    End Sub

    ''' <summary>i何本幅 本幅のひもの幅</summary>
    ''' <param name="i何本幅">何本幅</param>
    Public ReadOnly Property p_d指定本幅(i何本幅 As Integer) As Double
        Get
            ' Entry k of the comma-separated width list is the width of k strands. Where the list
            ' has no number for i何本幅, the width is the band width shared out over its strands.
            Dim widths() As String = _rowバンドの種類.f_s本幅の幅リスト.Split(","c)
            Dim width As Double
            If 0 < i何本幅 AndAlso i何本幅 <= widths.Length AndAlso
                Double.TryParse(widths(i何本幅 - 1), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, width) Then
                Return width
            End If
            Return _rowバンドの種類.f_dバンド幅 * i何本幅 / _rowバンドの種類.f_i本幅
        End Get
    End Property

End Class
End Namespace
