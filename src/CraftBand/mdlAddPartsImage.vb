' Turns the additional-item detail rows held by a ctrAddParts editor into shape image items and
' hands them to a clsImageData. AddPartsImage walks the rows in runs that share the same f_i番号,
' decides whether and how often each run is drawn, and resolves each row's anchor point. It then
' dispatches on f_i描画形状 to one add_ function per shape, and each of those adds clsImageItem
' objects to a shared clsImageItemList and returns how many it added. Module fields carry the
' shared state: the fixed centre point, a lower-left cursor that stacks successive 左下 shapes
' downward, and a point list that chains 点 rows into segments.
Imports CraftBand.Tables
Imports CraftBand.Tables.dstDataTables

Namespace Global.CraftBand
Public Module mdlAddPartsImage

    ''' <summary>追加品明細を元に図形作成する</summary>
    Public Function AddPartsImage(imgData As clsImageData, editAddParts As ctrAddParts) As Integer
        ' Returns -1 when either input is missing, 0 when there are no rows, and otherwise the
        ' total number of image items created.
        If imgData Is Nothing OrElse editAddParts Is Nothing Then Return -1

        Dim rowsAddParts() As tbl追加品Row = editAddParts.GetAddPartsRecords
        If rowsAddParts.Count = 0 Then Return 0

        ' Both module fields are reset on every call. The 左下 shape functions move __p左下 downward
        ' as they draw, so each call starts stacking again from the lower-left of the current
        ' drawing rectangle.
        __p左下 = imgData.CurrentItemDrawingRect.p左下
        __p中心 = imgData.CenterCoordinates
        Dim il As New clsImageItemList()
        Dim ctImage As Integer = 0

        '追加品追加
        Dim n As Integer = 0
        ' Each pass of this loop handles one run of consecutive rows sharing f_i番号, indexed
        ' ns..ne. For example, with numbers [1,1,2] the first pass covers indexes 0..1 and the
        ' second covers index 2.
        While n < rowsAddParts.Count
            Dim r As tbl追加品Row = rowsAddParts(n)
            ' The repeat count and the 描画区分 flag of the whole run are taken from its first row
            ' only.
            Dim cntRow As Integer = r.f_i点数
            Dim d As clsMasterTables.enum描画位置 = clsMasterTables.enum描画位置.i_なし
            Dim ns As Integer = n
            Dim ne As Integer
            ' Scans forward from n until the number changes. The first index always matches
            ' itself, so ne is at least n after the scan.
            For r代 = n To rowsAddParts.Count - 1
                ' Remembers the first non-none drawing position seen, which decides whether the
                ' run repeats.
                If d = clsMasterTables.enum描画位置.i_なし Then
                    d = rowsAddParts(r代).f_i描画位置
                End If
                Dim r次 As tbl追加品Row = rowsAddParts(r代)
                If r次.f_i番号 <> r.f_i番号 Then Exit For
                ne = r代
            Next

            ' A run is drawn only when its first row has a positive count, a drawing position was
            ' found and its drawing flag is on; any other run is skipped as a whole.
            If 0 < cntRow AndAlso d <> clsMasterTables.enum描画位置.i_なし AndAlso rowsAddParts(ns).f_b描画区分 = True Then '描画条件クリア
                ' Centre-based placements are drawn once, because repeated copies would land on
                ' the same spot. Only 左下 placements repeat f_i点数 times, each copy stacking further
                ' down.
                Dim drawCenter = d <> clsMasterTables.enum描画位置.i_左下
                If drawCenter Then
                    cntRow = 1
                End If
                ' Each repetition gets a fresh point list, so 点 rows only chain to points from the
                ' same repetition.
                For icntDlear = 1 To cntRow
                    _list点 = New List(Of clsImageItem.S実座標)
                    For r代 = ns To ne
                        Dim r子 As tbl追加品Row = rowsAddParts(r代)
                        ' Rows without a drawing position are skipped, but they still belong to
                        ' the run.
                        If r子.f_i描画位置 = clsMasterTables.enum描画位置.i_なし Then Continue For
                        ' The centre/lower-left choice is made again per row, so rows in one run
                        ' can mix placements.
                        drawCenter = (r子.f_i描画位置 <> clsMasterTables.enum描画位置.i_左下)
                        ' The symbol text is attached only on the first repetition and only when
                        ' the row has a non-blank symbol.
                        Dim isMark As Boolean = (icntDlear = 1 AndAlso Not String.IsNullOrWhiteSpace(r子.f_s記号))
                        Dim p中心 As clsImageItem.S実座標 = __p中心
                        Select Case r子.f_i描画位置
                            Case clsMasterTables.enum描画位置.i_中心
                                p中心 = __p中心
                            Case clsMasterTables.enum描画位置.i_差分
                                ' For 差分 rows f_s座標 is parsed into a point. If the parse fails the
                                ' row draws nothing.
                                If p中心.FromString(r子.f_s座標) = False Then Continue For
                                ' The parsed point is an offset from the centre. For example, a
                                ' centre of (50,40) and a parsed (3,-2) give an anchor of (53,38).
                                p中心 = __p中心 + New clsImageItem.S差分(clsImageItem.pOrigin, p中心)
                        End Select
                        ' Shape values with no matching case draw nothing and add nothing to the
                        ' count.
                        Select Case r子.f_i描画形状
                            Case clsMasterTables.enum描画形状.n0_横バンド : ctImage += add_横バンド(il, drawCenter, p中心, isMark, r子)
                            Case clsMasterTables.enum描画形状.n1_横四角 : ctImage += add_横四角(il, drawCenter, p中心, isMark, r子)
                            Case clsMasterTables.enum描画形状.n2_正方形_辺 : ctImage += add_正方形_辺(il, drawCenter, p中心, isMark, r子)
                            Case clsMasterTables.enum描画形状.n3_長方形_横 : ctImage += add_長方形_横(il, drawCenter, p中心, isMark, r子)
                            Case clsMasterTables.enum描画形状.n7_正方形_周 : ctImage += add_正方形_周(il, drawCenter, p中心, isMark, r子)
                            Case clsMasterTables.enum描画形状.n8_長方形_周 : ctImage += add_長方形_周(il, drawCenter, p中心, isMark, r子)
                            Case clsMasterTables.enum描画形状.n4_円_径 : ctImage += add_円_径(il, drawCenter, p中心, isMark, r子)
                            Case clsMasterTables.enum描画形状.n5_楕円_横径 : ctImage += add_楕円_横径(il, drawCenter, p中心, isMark, r子)
                            Case clsMasterTables.enum描画形状.n9_円_周 : ctImage += add_円_周(il, drawCenter, p中心, isMark, r子)
                            Case clsMasterTables.enum描画形状.n10_楕円_周 : ctImage += add_楕円_周(il, drawCenter, p中心, isMark, r子)
                            Case clsMasterTables.enum描画形状.n6_上半円_径 : ctImage += add_上半円_径(il, drawCenter, p中心, isMark, r子)
                            Case clsMasterTables.enum描画形状.n11_上半円_周 : ctImage += add_上半円_周(il, drawCenter, p中心, isMark, r子)
                            Case clsMasterTables.enum描画形状.n12_横線 : ctImage += add_横線(il, drawCenter, p中心, isMark, r子)
                            Case clsMasterTables.enum描画形状.n13_縦線 : ctImage += add_縦線(il, drawCenter, p中心, isMark, r子)
                            Case clsMasterTables.enum描画形状.n14_線分 : ctImage += add_線分(il, drawCenter, p中心, isMark, r子)
                            Case clsMasterTables.enum描画形状.n15_点 : ctImage += add_点(il, drawCenter, p中心, isMark, r子)
                        End Select
                    Next
                    ' Empties the point list so that a chain cannot continue past the end of the
                    ' repetition.
                    _list点.Clear()
                Next
            End If

            ' Jumps past the whole run, so every row is visited exactly once by the outer loop.
            n = ne + 1
        End While

        ' The list is handed to imgData only when at least one item was built.
        If 0 < ctImage Then
            imgData.MoveList(il)
        End If
        il = Nothing
        Return ctImage

    End Function

    '================================================================================

    ''' <summary>明細情報を元に横バンドを追加する</summary>
    ''' <param name="isCenter">詳細設定が"中央"と"左下"でtrue,falseが異なる</param>
    ''' <param name="isMark">記号を表示する場合true</param>
    ''' <param name="row">明細情報</param>
    Private Function add_横バンド(itemlist As clsImageItemList, isCenter As Boolean, p中心 As clsImageItem.S実座標, isMark As Boolean, row As tbl追加品Row) As Integer
        Dim ct As Integer = 0

        ' On 左下 placement the band is split evenly across the repetitions. For example, 6 strings
        ' over 3 points gives 2 bands per repetition, while centre placement draws a single band.
        Dim ctTimes As Integer = IIf(isCenter, 1, row.f_iひも本数 / row.f_i点数)
        ' The band height comes from the configured width for the row's f_i何本幅.
        Dim dw As Double = mdlDllMain.g_clsSelectBasics.p_d指定本幅(row.f_i何本幅)

        For n = 1 To ctTimes
            Dim img As New clsImageItem(clsImageItem.ImageTypeEnum._付属品, row)

            If isCenter Then
                ' Centred band: a rectangle f_d長さ wide and dw tall, centred on p中心.
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(p中心.X - row.f_d長さ / 2, p中心.Y - dw / 2)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(p中心.X + row.f_d長さ / 2, p中心.Y + dw / 2)
            Else
                ' The 左下 band hangs below the cursor with its top edge on the cursor line.
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(__p左下.X, __p左下.Y - dw)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(__p左下.X + row.f_d長さ, __p左下.Y)
                ' Moves the cursor down by twice the band height, leaving a gap of one band height
                ' before the next shape.
                __p左下.Y -= dw * 2
            End If
            img.m_dひも幅 = dw
            ' The symbol is placed at the upper-right corner of the first band only.
            If isMark AndAlso n = 1 Then
                img.p_p文字位置 = img.m_rひも位置.p右上
            End If

            itemlist.AddItem(img)
            ct += 1
        Next

        Return ct
    End Function

    ''' <summary>明細情報を元に横四角を追加する</summary>
    ''' <param name="isCenter">詳細設定が"中央"と"左下"でtrue,falseが異なる</param>
    ''' <param name="isMark">記号を表示する場合true</param>
    ''' <param name="row">明細情報</param>
    Private Function add_横四角(itemlist As clsImageItemList, isCenter As Boolean, p中心 As clsImageItem.S実座標, isMark As Boolean, row As tbl追加品Row) As Integer
        Dim ct As Integer = 0

        Dim ctTimes As Integer = 1
        ' Rows flagged 集計対象外 are sized by f_d出力ひも長 instead of f_d長さ. The same choice is made by
        ' every shape below except 横バンド and 線分.
        Dim dtate As Double = IIf(row.f_b集計対象外区分, row.f_d出力ひも長, row.f_d長さ)
        ' The rectangle's height is the drawing thickness itself, so the cursor step below is also
        ' twice that thickness.
        Dim dw As Double = row.f_d描画厚

        For n = 1 To ctTimes
            Dim img As New clsImageItem(clsImageItem.ImageTypeEnum._付属品, row)

            If isCenter Then
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(p中心.X - dtate / 2, p中心.Y - dw / 2)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(p中心.X + dtate / 2, p中心.Y + dw / 2)
            Else
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(__p左下.X, __p左下.Y - dw)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(__p左下.X + dtate, __p左下.Y)
                __p左下.Y -= dw * 2
            End If

            img.m_dひも幅 = dw
            If isMark AndAlso n = 1 Then
                img.p_p文字位置 = img.m_rひも位置.p右上
            End If

            itemlist.AddItem(img)
            ct += 1
        Next

        Return ct
    End Function

    ''' <summary>明細情報を元に正方形(長さを一辺とする)を追加する</summary>
    ''' <param name="isCenter">詳細設定が"中央"と"左下"でtrue,falseが異なる</param>
    ''' <param name="isMark">記号を表示する場合true</param>
    ''' <param name="row">明細情報</param>
    Private Function add_正方形_辺(itemlist As clsImageItemList, isCenter As Boolean, p中心 As clsImageItem.S実座標, isMark As Boolean, row As tbl追加品Row) As Integer
        Dim ct As Integer = 0

        Dim ctTimes As Integer = 1
        ' Side of the square. In 左下 placement the square hangs below the cursor.
        Dim dtate As Double = IIf(row.f_b集計対象外区分, row.f_d出力ひも長, row.f_d長さ)

        For n = 1 To ctTimes
            Dim img As New clsImageItem(clsImageItem.ImageTypeEnum._付属品, row)

            If isCenter Then
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(p中心.X - dtate / 2, p中心.Y - dtate / 2)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(p中心.X + dtate / 2, p中心.Y + dtate / 2)
            Else
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(__p左下.X, __p左下.Y - dtate)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(__p左下.X + dtate, __p左下.Y)
                ' Moves the cursor down by the square's side plus one drawing thickness as a gap.
                ' For example, side 10 and thickness 1 move it 11 down.
                __p左下.Y -= (dtate + row.f_d描画厚)
            End If

            ' Unlike the band and the flat rectangle, outlined shapes store the drawing thickness
            ' here rather than their height.
            img.m_dひも幅 = row.f_d描画厚
            If isMark AndAlso n = 1 Then
                img.p_p文字位置 = img.m_rひも位置.p右上
            End If

            itemlist.AddItem(img)
            ct += 1
        Next

        Return ct
    End Function

    ''' <summary>明細情報を元に長方形(長さを横とする)を追加する</summary>
    ''' <param name="isCenter">詳細設定が"中央"と"左下"でtrue,falseが異なる</param>
    ''' <param name="isMark">記号を表示する場合true</param>
    ''' <param name="row">明細情報</param>
    Private Function add_長方形_横(itemlist As clsImageItemList, isCenter As Boolean, p中心 As clsImageItem.S実座標, isMark As Boolean, row As tbl追加品Row) As Integer
        Dim accessRatio As Double = row.f_d縦対横比率
        ' A zero height-to-width ratio adds nothing and returns 0, leaving the cursor where it
        ' was.
        If accessRatio = 0.0 Then Return 0

        Dim ct As Integer = 0

        Dim ctTimes As Integer = 1
        Dim w As Double = IIf(row.f_b集計対象外区分, row.f_d出力ひも長, row.f_d長さ)
        ' Height is width times ratio. For example, width 10 and ratio 0.5 give height 5.
        Dim h As Double = w * accessRatio
        For n = 1 To ctTimes
            Dim img As New clsImageItem(clsImageItem.ImageTypeEnum._付属品, row)

            If isCenter Then
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(p中心.X - w / 2, p中心.Y - h / 2)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(p中心.X + w / 2, p中心.Y + h / 2)
            Else
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(__p左下.X, __p左下.Y - h)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(__p左下.X + w, __p左下.Y)
                __p左下.Y -= (h + row.f_d描画厚)
            End If

            img.m_dひも幅 = row.f_d描画厚
            If isMark AndAlso n = 1 Then
                img.p_p文字位置 = img.m_rひも位置.p右上
            End If

            itemlist.AddItem(img)
            ct += 1
        Next

        Return ct
    End Function

    ''' <summary>明細情報を元に正方形(周を4等分した値を一辺にする)を追加する</summary>
    ''' <param name="isCenter">詳細設定が"中央"と"左下"でtrue,falseが異なる</param>
    ''' <param name="isMark">記号を表示する場合true</param>
    ''' <param name="row">明細情報</param>
    Private Function add_正方形_周(itemlist As clsImageItemList, isCenter As Boolean, p中心 As clsImageItem.S実座標, isMark As Boolean, row As tbl追加品Row) As Integer
        Dim ct As Integer = 0

        Dim ctTimes As Integer = 1
        ' The length is treated as a perimeter, so the side is a quarter of it. For example, 40
        ' gives a side of 10.
        Dim dtate As Double = IIf(row.f_b集計対象外区分, row.f_d出力ひも長, row.f_d長さ) / 4

        For n = 1 To ctTimes
            Dim img As New clsImageItem(clsImageItem.ImageTypeEnum._付属品, row)

            If isCenter Then
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(p中心.X - dtate / 2, p中心.Y - dtate / 2)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(p中心.X + dtate / 2, p中心.Y + dtate / 2)
            Else
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(__p左下.X, __p左下.Y - dtate)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(__p左下.X + dtate, __p左下.Y)
                __p左下.Y -= (dtate + row.f_d描画厚)
            End If

            img.m_dひも幅 = row.f_d描画厚
            If isMark AndAlso n = 1 Then
                img.p_p文字位置 = img.m_rひも位置.p右上
            End If

            itemlist.AddItem(img)
            ct += 1
        Next

        Return ct
    End Function

    ''' <summary>明細情報を元に長方形(周と縦対横比率から辺を求める)を追加する</summary>
    ''' <param name="isCenter">詳細設定が"中央"と"左下"でtrue,falseが異なる</param>
    ''' <param name="isMark">記号を表示する場合true</param>
    ''' <param name="row">明細情報</param>
    Private Function add_長方形_周(itemlist As clsImageItemList, isCenter As Boolean, p中心 As clsImageItem.S実座標, isMark As Boolean, row As tbl追加品Row) As Integer
        Dim accessRatio As Double = row.f_d縦対横比率
        If accessRatio = 0.0 Then Return 0

        Dim ct As Integer = 0

        Dim ctTimes As Integer = 1
        ' Solves the perimeter 2w + 2h with h = w × ratio for w. For example, perimeter 30 and
        ' ratio 0.5 give w = 30 / 3 = 10 and h = 5.
        Dim w As Double = IIf(row.f_b集計対象外区分, row.f_d出力ひも長, row.f_d長さ) / (2 + 2 * accessRatio)
        Dim h As Double = w * accessRatio
        For n = 1 To ctTimes
            Dim img As New clsImageItem(clsImageItem.ImageTypeEnum._付属品, row)

            If isCenter Then
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(p中心.X - w / 2, p中心.Y - h / 2)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(p中心.X + w / 2, p中心.Y + h / 2)
            Else
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(__p左下.X, __p左下.Y - h)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(__p左下.X + w, __p左下.Y)
                __p左下.Y -= (h + row.f_d描画厚)
            End If

            img.m_dひも幅 = row.f_d描画厚
            If isMark AndAlso n = 1 Then
                img.p_p文字位置 = img.m_rひも位置.p右上
            End If

            itemlist.AddItem(img)
            ct += 1
        Next

        Return ct
    End Function

    ''' <summary>明細情報を元に円(長さを径とする)を追加する</summary>
    ''' <param name="isCenter">詳細設定が"中央"と"左下"でtrue,falseが異なる</param>
    ''' <param name="isMark">記号を表示する場合true</param>
    ''' <param name="row">明細情報</param>
    Private Function add_円_径(itemlist As clsImageItemList, isCenter As Boolean, p中心 As clsImageItem.S実座標, isMark As Boolean, row As tbl追加品Row) As Integer
        Dim ct As Integer = 0

        Dim ctTimes As Integer = 1
        ' The length is the diameter, and the stored rectangle is the circle's bounding square.
        Dim dtate As Double = IIf(row.f_b集計対象外区分, row.f_d出力ひも長, row.f_d長さ)

        For n = 1 To ctTimes
            Dim img As New clsImageItem(clsImageItem.ImageTypeEnum._付属品, row)

            If isCenter Then
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(p中心.X - dtate / 2, p中心.Y - dtate / 2)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(p中心.X + dtate / 2, p中心.Y + dtate / 2)
            Else
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(__p左下.X, __p左下.Y - dtate)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(__p左下.X + dtate, __p左下.Y)
                __p左下.Y -= (dtate + row.f_d描画厚)
            End If

            img.m_dひも幅 = row.f_d描画厚
            If isMark AndAlso n = 1 Then
                img.p_p文字位置 = img.m_rひも位置.p右上
            End If

            itemlist.AddItem(img)
            ct += 1
        Next

        Return ct
    End Function

    ''' <summary>明細情報を元に楕円を追加する</summary>
    ''' <param name="isCenter">詳細設定が"中央"と"左下"でtrue,falseが異なる</param>
    ''' <param name="isMark">記号を表示する場合true</param>
    ''' <param name="row">明細情報</param>
    Private Function add_楕円_横径(itemlist As clsImageItemList, isCenter As Boolean, p中心 As clsImageItem.S実座標, isMark As Boolean, row As tbl追加品Row) As Integer
        Dim accessRatio As Double = row.f_d縦対横比率
        ' A zero ratio adds nothing and returns 0, the same as the ratio-based rectangles.
        If accessRatio = 0.0 Then Return 0

        Dim ct As Integer = 0

        Dim ctTimes As Integer = 1
        Dim w As Double = IIf(row.f_b集計対象外区分, row.f_d出力ひも長, row.f_d長さ)
        ' Width is the horizontal diameter, and the vertical diameter is width times ratio. The
        ' stored rectangle is the ellipse's bounding box.
        Dim h As Double = w * accessRatio
        For n = 1 To ctTimes
            Dim img As New clsImageItem(clsImageItem.ImageTypeEnum._付属品, row)

            If isCenter Then
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(p中心.X - w / 2, p中心.Y - h / 2)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(p中心.X + w / 2, p中心.Y + h / 2)
            Else
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(__p左下.X, __p左下.Y - h)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(__p左下.X + w, __p左下.Y)
                __p左下.Y -= (h + row.f_d描画厚)
            End If

            img.m_dひも幅 = row.f_d描画厚
            If isMark AndAlso n = 1 Then
                img.p_p文字位置 = img.m_rひも位置.p右上
            End If

            itemlist.AddItem(img)
            ct += 1
        Next

        Return ct
    End Function

    ''' <summary>明細情報を元に円(長さを周長とする)を追加する</summary>
    ''' <param name="isCenter">詳細設定が"中央"と"左下"でtrue,falseが異なる</param>
    ''' <param name="isMark">記号を表示する場合true</param>
    ''' <param name="row">明細情報</param>
    Private Function add_円_周(itemlist As clsImageItemList, isCenter As Boolean, p中心 As clsImageItem.S実座標, isMark As Boolean, row As tbl追加品Row) As Integer
        Dim ct As Integer = 0

        Dim ctTimes As Integer = 1
        Const piRadius As Double = System.Math.PI
        ' The length is the circumference, so the diameter is length / π. For example, 31.4159
        ' gives about 10.
        Dim dtate As Double = IIf(row.f_b集計対象外区分, row.f_d出力ひも長, row.f_d長さ) / piRadius

        For n = 1 To ctTimes
            Dim img As New clsImageItem(clsImageItem.ImageTypeEnum._付属品, row)

            If isCenter Then
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(p中心.X - dtate / 2, p中心.Y - dtate / 2)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(p中心.X + dtate / 2, p中心.Y + dtate / 2)
            Else
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(__p左下.X, __p左下.Y - dtate)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(__p左下.X + dtate, __p左下.Y)
                __p左下.Y -= (dtate + row.f_d描画厚)
            End If

            img.m_dひも幅 = row.f_d描画厚
            If isMark AndAlso n = 1 Then
                img.p_p文字位置 = img.m_rひも位置.p右上
            End If

            itemlist.AddItem(img)
            ct += 1
        Next

        Return ct
    End Function

    ''' <summary>明細情報を元に楕円を追加する</summary>
    ''' <param name="isCenter">詳細設定が"中央"と"左下"でtrue,falseが異なる</param>
    ''' <param name="isMark">記号を表示する場合true</param>
    ''' <param name="row">明細情報</param>
    Private Function add_楕円_周(itemlist As clsImageItemList, isCenter As Boolean, p中心 As clsImageItem.S実座標, isMark As Boolean, row As tbl追加品Row) As Integer
        Dim accessRatio As Double = row.f_d縦対横比率
        If accessRatio = 0.0 Then Return 0

        Dim ct As Integer = 0

        Dim ctTimes As Integer = 1
        Dim hyoshu As Double = IIf(row.f_b集計対象外区分, row.f_d出力ひも長, row.f_d長さ)
        ' radRatio is width over height, the inverse of the stored height-to-width ratio.
        Dim radRatio As Double = 1 / accessRatio
        ' Ramanujan's ellipse perimeter approximation π(3(a+b) − √((3a+b)(a+3b))) evaluated with
        ' semi-axes radRatio and 1. The result is the perimeter per unit of vertical semi-axis.
        Dim piCoefficient As Double = Math.PI * (3 * (radRatio + 1) - Math.Sqrt((3 * radRatio + 1) * (radRatio + 3)))
        ' Dividing the perimeter by that coefficient gives the vertical semi-axis, and doubling it
        ' gives the full height. For example, ratio 0.5 (radRatio 2) gives a coefficient of about
        ' 9.689, so a perimeter of 48.44 yields h ≈ 10 and w ≈ 20. For ratio 1 the coefficient is
        ' 2π and h is the circle's diameter.
        Dim piRadius As Double = 2 * hyoshu / piCoefficient
        Dim h As Double = piRadius
        Dim w As Double = piRadius * radRatio

        For n = 1 To ctTimes
            Dim img As New clsImageItem(clsImageItem.ImageTypeEnum._付属品, row)

            If isCenter Then
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(p中心.X - w / 2, p中心.Y - h / 2)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(p中心.X + w / 2, p中心.Y + h / 2)
            Else
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(__p左下.X, __p左下.Y - h)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(__p左下.X + w, __p左下.Y)
                __p左下.Y -= (h + row.f_d描画厚)
            End If

            img.m_dひも幅 = row.f_d描画厚
            If isMark AndAlso n = 1 Then
                img.p_p文字位置 = img.m_rひも位置.p右上
            End If

            itemlist.AddItem(img)
            ct += 1
        Next

        Return ct

    End Function

    ''' <summary>明細情報を元に上半円(長さを径とする半円)を追加する</summary>
    ''' <param name="isCenter">詳細設定が"中央"と"左下"でtrue,falseが異なる</param>
    ''' <param name="isMark">記号を表示する場合true</param>
    ''' <param name="row">明細情報</param>
    Private Function add_上半円_径(itemlist As clsImageItemList, isCenter As Boolean, p中心 As clsImageItem.S実座標, isMark As Boolean, row As tbl追加品Row) As Integer
        Dim ct As Integer = 0

        Dim ctTimes As Integer = 1
        Dim dtate As Double = IIf(row.f_b集計対象外区分, row.f_d出力ひも長, row.f_d長さ)

        For n = 1 To ctTimes
            Dim img As New clsImageItem(clsImageItem.ImageTypeEnum._付属品, row)

            If isCenter Then
                ' Centred half circle: the bounding box runs from the centre line up by half the
                ' diameter, so p中心 sits on the flat edge.
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(p中心.X - dtate / 2, p中心.Y)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(p中心.X + dtate / 2, p中心.Y + dtate / 2)
            Else
                ' In 左下 placement the half circle's box is half as tall as it is wide and hangs
                ' below the cursor.
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(__p左下.X, __p左下.Y - dtate / 2)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(__p左下.X + dtate, __p左下.Y)
                ' Moves the cursor down by the box height, half the diameter, plus one drawing
                ' thickness.
                __p左下.Y -= (dtate / 2 + row.f_d描画厚)
            End If

            img.m_dひも幅 = row.f_d描画厚
            If isMark AndAlso n = 1 Then
                img.p_p文字位置 = img.m_rひも位置.p右上
            End If

            itemlist.AddItem(img)
            ct += 1
        Next

        Return ct
    End Function

    ''' <summary>明細情報を元に上半円(長さを半円の弧長とする)を追加する</summary>
    ''' <param name="isCenter">詳細設定が"中央"と"左下"でtrue,falseが異なる</param>
    ''' <param name="isMark">記号を表示する場合true</param>
    ''' <param name="row">明細情報</param>
    Private Function add_上半円_周(itemlist As clsImageItemList, isCenter As Boolean, p中心 As clsImageItem.S実座標, isMark As Boolean, row As tbl追加品Row) As Integer
        Dim ct As Integer = 0

        Dim ctTimes As Integer = 1
        Const piRadius As Double = System.Math.PI
        ' The length is the arc of the half circle, πd/2, so d = 2 × length / π. For example,
        ' 15.708 gives about 10.
        Dim dtate As Double = IIf(row.f_b集計対象外区分, row.f_d出力ひも長, row.f_d長さ) * 2 / piRadius

        For n = 1 To ctTimes
            Dim img As New clsImageItem(clsImageItem.ImageTypeEnum._付属品, row)

            If isCenter Then
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(p中心.X - dtate / 2, p中心.Y)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(p中心.X + dtate / 2, p中心.Y + dtate / 2)
            Else
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(__p左下.X, __p左下.Y - dtate / 2)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(__p左下.X + dtate, __p左下.Y)
                __p左下.Y -= (dtate / 2 + row.f_d描画厚)
            End If

            img.m_dひも幅 = row.f_d描画厚
            If isMark AndAlso n = 1 Then
                img.p_p文字位置 = img.m_rひも位置.p右上
            End If

            itemlist.AddItem(img)
            ct += 1
        Next

        Return ct
    End Function

    ''' <summary>明細情報を元に横線を追加する</summary>
    ''' <param name="isCenter">詳細設定が"中央"と"左下"でtrue,falseが異なる</param>
    ''' <param name="isMark">記号を表示する場合true</param>
    ''' <param name="row">明細情報</param>
    Private Function add_横線(itemlist As clsImageItemList, isCenter As Boolean, p中心 As clsImageItem.S実座標, isMark As Boolean, row As tbl追加品Row) As Integer
        Dim ct As Integer = 0
        Dim img As clsImageItem

        Dim cntTimes As Integer = row.f_iひも本数
        ' Centre placement draws all f_iひも本数 lines. 左下 placement spreads them over the
        ' repetitions, for example 6 lines over 2 points gives 3 per repetition.
        If isCenter = False Then cntTimes /= row.f_i点数

        Dim w As Double = IIf(row.f_b集計対象外区分, row.f_d出力ひも長, row.f_d長さ)
        For n = 1 To cntTimes
            img = New clsImageItem(clsImageItem.ImageTypeEnum._付属品, row)
            If isCenter Then
                ' Each line's two points share one Y, so the item is a horizontal segment. Lines
                ' start one thickness above the centre and step upward by one thickness each.
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(p中心.X - w / 2, p中心.Y + n * row.f_d描画厚)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(p中心.X + w / 2, p中心.Y + n * row.f_d描画厚)
            Else
                ' 左下 lines start one thickness below the cursor and step downward. For example,
                ' thickness 0.5 and 3 lines sit at 0.5, 1.0 and 1.5 below it.
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(__p左下.X, __p左下.Y - n * row.f_d描画厚)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(__p左下.X + w, __p左下.Y - n * row.f_d描画厚)
            End If
            If isMark AndAlso n = 1 Then
                img.p_p文字位置 = img.m_rひも位置.p右上
            End If

            itemlist.AddItem(img)
            ct += 1
            ' With zero thickness every line would coincide, so only the first one is added.
            If row.f_d描画厚 = 0.0 Then Exit For
        Next n

        If Not isCenter Then
            ' Moves the cursor past the lines by count × thickness. With zero thickness it does
            ' not move.
            __p左下.Y -= (cntTimes * row.f_d描画厚)
        End If

        Return ct

    End Function

    ''' <summary>明細情報を元に縦線を追加する</summary>
    ''' <param name="isCenter">詳細設定が"中央"と"左下"でtrue,falseが異なる</param>
    ''' <param name="isMark">記号を表示する場合true</param>
    ''' <param name="row">明細情報</param>
    Private Function add_縦線(itemlist As clsImageItemList, isCenter As Boolean, p中心 As clsImageItem.S実座標, isMark As Boolean, row As tbl追加品Row) As Integer
        Dim ct As Integer = 0
        Dim img As clsImageItem

        Dim cntTimes As Integer = row.f_iひも本数
        ' The count is divided as in the horizontal-line case.
        If isCenter = False Then cntTimes /= row.f_i点数

        Dim h As Double = IIf(row.f_b集計対象外区分, row.f_d出力ひも長, row.f_d長さ)
        For n = 1 To cntTimes
            img = New clsImageItem(clsImageItem.ImageTypeEnum._付属品, row)
            If isCenter Then
                ' Each line's two points share one X, so the item is a vertical segment. Lines sit
                ' side by side, one thickness apart, starting one thickness right of the anchor.
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(p中心.X + n * row.f_d描画厚, p中心.Y - h / 2)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(p中心.X + n * row.f_d描画厚, p中心.Y + h / 2)
            Else
                img.m_rひも位置.p左下 = New clsImageItem.S実座標(__p左下.X + n * row.f_d描画厚, __p左下.Y - h)
                img.m_rひも位置.p右上 = New clsImageItem.S実座標(__p左下.X + n * row.f_d描画厚, __p左下.Y)
            End If
            If isMark AndAlso n = 1 Then
                img.p_p文字位置 = img.m_rひも位置.p右上
            End If

            itemlist.AddItem(img)
            ct += 1
            If row.f_d描画厚 = 0.0 Then Exit For
        Next n

        If Not isCenter Then
            ' The lines are side by side, so the cursor moves down only by their length.
            __p左下.Y -= h
        End If

        Return ct

    End Function

    ''' <summary>明細情報を元に線分を追加する</summary>
    ''' <param name="isCenter">詳細設定が"中央"と"左下"でtrue,falseが異なる</param>
    ''' <param name="isMark">記号を表示する場合true</param>
    ''' <param name="row">明細情報</param>
    Public Function add_線分(itemlist As clsImageItemList, isCenter As Boolean, p中心 As clsImageItem.S実座標, isMark As Boolean, row As tbl追加品Row) As Integer
        Dim ct As Integer = 0

        ' The segment length always uses f_d長さ and ignores the 集計対象外 flag.
        Dim len As Double = row.f_d長さ
        Dim add As Double = row.f_dひも長加算
        ' Starts as a horizontal vector of the given length. f_dひも長加算 is then passed to Rotate to
        ' turn it.
        Dim dispRot As New clsImageItem.S差分(New clsImageItem.S実座標(0.0, 0.0), New clsImageItem.S実座標(len, 0.0))

        Dim img As New clsImageItem(clsImageItem.ImageTypeEnum._付属品, row)

        Dim line As clsImageItem.S線分
        If isCenter Then
            ' The segment starts at the anchor and ends at the anchor plus the rotated vector.
            line = New clsImageItem.S線分(p中心, p中心 + dispRot.Rotate(add))
        Else
            line = New clsImageItem.S線分(__p左下, __p左下 + dispRot.Rotate(add))
        End If
        ' Start and end are stored directly as p左下 and p右上, so after rotation these two points
        ' need not be the lower-left and upper-right corners.
        img.m_rひも位置.p左下 = line.p開始
        img.m_rひも位置.p右上 = line.p終了

        img.m_dひも幅 = row.f_d描画厚
        ' Unlike the other shapes there is no first-copy check here. The caller already limits
        ' isMark to the first repetition.
        If isMark Then
            img.p_p文字位置 = img.m_rひも位置.p右上
        End If

        itemlist.AddItem(img)
        ct += 1

        If Not isCenter Then
            ' The cursor moves down by the stored rectangle's y高さ plus one drawing thickness.
            __p左下.Y -= (img.m_rひも位置.y高さ + row.f_d描画厚)
        End If

        Return ct
    End Function

    ''' <summary>明細情報を元に点に追加する</summary>
    ''' <param name="isCenter">詳細設定が"中央"と"左下"でtrue,falseが異なる</param>
    ''' <param name="isMark">記号を表示する場合true</param>
    ''' <param name="row">明細情報</param>
    Public Function add_点(itemlist As clsImageItemList, isCenter As Boolean, p中心 As clsImageItem.S実座標, isMark As Boolean, row As tbl追加品Row) As Integer
        Dim ct As Integer = 0

        ' The first point row of a repetition only records its position and draws nothing.
        If _list点.Count = 0 Then
            If isCenter Then
                _list点.Add(p中心)
            Else
                _list点.Add(__p左下)
            End If
            ' Returns 0 so that the recorded starting point does not count as an image.
            Return ct
        End If

        ' Every later point row joins the previously recorded point to its own position, so a
        ' sequence of point rows forms a polyline in row order.
        Dim p As clsImageItem.S実座標 = _list点(_list点.Count - 1)
        Dim img As New clsImageItem(clsImageItem.ImageTypeEnum._付属品, row)
        If isCenter Then
            img.m_rひも位置.p左下 = p
            img.m_rひも位置.p右上 = p中心
            ' The new point is recorded before the empty-segment check below, so an unmarked
            ' zero-length step still becomes the start of the next segment.
            _list点.Add(p中心)
        Else
            img.m_rひも位置.p左下 = p
            img.m_rひも位置.p右上 = __p左下
            _list点.Add(__p左下)
        End If
        If isMark Then
            img.p_p文字位置 = img.m_rひも位置.p右上
        Else
            ' An unmarked zero-length segment is dropped and counted as 0. A marked one is kept so
            ' that its symbol still shows.
            If img.m_rひも位置.IsDot Then Return 0
        End If

        img.m_dひも幅 = row.f_d描画厚
        itemlist.AddItem(img)
        ct += 1

        Return ct

    End Function
    ''' <summary>
    ''' Anchor for centre-based placement. It is set once per AddPartsImage call from the image
    ''' data's centre coordinates and is only read afterwards.
    ''' </summary>
    Private __p中心 As clsImageItem.S実座標
    ''' <summary>
    ''' Lower-left cursor shared by every 左下 shape. Each of those functions draws from it and then
    ''' moves it down, except the point rows, which use it without moving it.
    ''' </summary>
    Private __p左下 As clsImageItem.S実座標

    ''' <summary>
    ''' Points recorded by point rows during one repetition of a run. AddPartsImage creates the list
    ''' before each repetition and clears it afterwards, so add_点 relies on being called only from
    ''' inside that loop.
    ''' </summary>
    Private _list点 As List(Of clsImageItem.S実座標)


End Module
End Namespace
