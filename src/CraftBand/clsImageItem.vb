' Describes one drawing item: the additional-part row it comes from, a box or segment in real
' coordinates, a line width and an optional label position. Nested value types hold points, point
' differences, segments and boxes. A difference can be rotated and then added to a point to move
' it.
Imports CraftBand.Tables.dstDataTables

Namespace Global.CraftBand
''' <summary>描画アイテム1つ</summary>
Public Class clsImageItem

    Public Enum ImageTypeEnum
        _付属品
    End Enum

    ''' <summary>座標</summary>
    Public Structure S実座標
        Public X As Double
        Public Y As Double

        Public Sub New(x As Double, y As Double)
            Me.X = x
            Me.Y = y
        End Sub

        ''' <summary>"10,-5" のような文字列から設定する。数値2つでなければFalseを返し、値は変えない</summary>
        Public Function FromString(s As String) As Boolean
            If s Is Nothing Then Return False
            Dim parts() As String = s.Split(","c)
            Dim x As Double
            Dim y As Double
            ' Exactly one comma is required, so "10;-5" gives one field and fails. Both numbers
            ' are parsed with the invariant culture, so the decimal mark is a point.
            If parts.Length <> 2 OrElse
                Not Double.TryParse(parts(0), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, x) OrElse
                Not Double.TryParse(parts(1), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, y) Then
                Return False
            End If
            ' X and Y are assigned only after both numbers parse, so a failure leaves the point as
            ' it was.
            Me.X = x
            Me.Y = y
            Return True
        End Function

        Public Shared Operator +(p As S実座標, d As S差分) As S実座標
            Return New S実座標(p.X + d.dX, p.Y + d.dY)
        End Operator
    End Structure

    ''' <summary>2点の差分</summary>
    Public Structure S差分
        Public dX As Double
        Public dY As Double

        Public Sub New(p開始 As S実座標, p終了 As S実座標)
            dX = p終了.X - p開始.X
            dY = p終了.Y - p開始.Y
        End Sub

        ''' <summary>反時計回りに angle 度回転した差分</summary>
        Public Function Rotate(angle As Double) As S差分
            ' Degrees become radians. For example, (10,0) turned by 90 gives about (0,10), with
            ' the cosine term leaving a tiny non-zero X.
            Dim rad As Double = angle * Math.PI / 180
            Dim rotated As S差分
            rotated.dX = dX * Math.Cos(rad) - dY * Math.Sin(rad)
            rotated.dY = dX * Math.Sin(rad) + dY * Math.Cos(rad)
            Return rotated
        End Function
    End Structure

    ''' <summary>線分</summary>
    Public Structure S線分
        Public p開始 As S実座標
        Public p終了 As S実座標

        Public Sub New(p開始 As S実座標, p終了 As S実座標)
            Me.p開始 = p開始
            Me.p終了 = p終了
        End Sub
    End Structure

    ''' <summary>領域</summary>
    Public Structure S領域
        Public p左下 As S実座標
        Public p右上 As S実座標

        Public ReadOnly Property y高さ As Double
            Get
                ' For a segment this is end Y minus start Y, and it can be negative.
                Return p右上.Y - p左下.Y
            End Get
        End Property

        Public ReadOnly Property IsDot As Boolean
            Get
                Return p左下.X = p右上.X AndAlso p左下.Y = p右上.Y
            End Get
        End Property
    End Structure

    Public Shared ReadOnly pOrigin As New S実座標(0, 0)

    Public ReadOnly m_ImageType As ImageTypeEnum
    Public ReadOnly m_row追加品 As tbl追加品Row

    ''' <summary>領域。線分では p左下 が始点、p右上 が終点</summary>
    Public m_rひも位置 As S領域
    ''' <summary>線の幅</summary>
    Public m_dひも幅 As Double
    ''' <summary>記号の位置。記号を表示しない時は Nothing</summary>
    Public Property p_p文字位置 As S実座標?

    ''' <summary>
    ''' The row may be Nothing. Type and row are fixed once the item is built, while position, width
    ''' and label stay writable.
    ''' </summary>
    Public Sub New(imageType As ImageTypeEnum, row追加品 As tbl追加品Row)
        m_ImageType = imageType
        m_row追加品 = row追加品
    End Sub

End Class
End Namespace
