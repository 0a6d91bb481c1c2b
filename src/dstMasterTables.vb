' Adds typed, null-aware column access to the rows of two tables in a typed DataSet. Each accessor
' goes through a typed-table reference that the row keeps, and reads or writes the field through
' the base DataRow indexer. Getters turn DBNull into a fixed default (zero, the text "0", or an
' empty string) rather than throwing. Each matching Is…Null and Set…Null pair lets callers tell an
' unset field apart from a stored default, and clear a field back to DBNull.
Option Strict Off
Option Explicit On

Partial Public Class dstMasterTables
    Inherits Global.System.Data.DataSet

    Partial Public Class tbl編みかたRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Passes the DataColumn object from the typed table to DataRow.IsNull, so the test follows
        ''' that column even if it is renamed. The result is True only while the field holds DBNull.
        ''' </summary>
        Public Function Isf_bCraftBandMeshNull() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_bCraftBandMeshColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull rather than Nothing, so the Is…Null check above returns True afterwards.
        ''' If the column's schema disallows nulls, the DataRow setter raises an exception here
        ''' instead.
        ''' </summary>
        Public Sub Setf_bCraftBandMeshNull()
            Me(Me.tabletbl編みかた.f_bCraftBandMeshColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same null test as the mesh flag, applied to the Square45 column.
        ''' </summary>
        Public Function Isf_bCraftBandSquare45Null() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_bCraftBandSquare45Column)
        End Function

        ''' <summary>
        ''' Clears the Square45 field to DBNull; the other columns of the row are left unchanged.
        ''' </summary>
        Public Sub Setf_bCraftBandSquare45Null()
            Me(Me.tabletbl編みかた.f_bCraftBandSquare45Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the Knot column, used to tell an unset value from a stored one.
        ''' </summary>
        Public Function Isf_bCraftBandKnotNull() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_bCraftBandKnotColumn)
        End Function

        ''' <summary>
        ''' Clears the Knot field to DBNull.
        ''' </summary>
        Public Sub Setf_bCraftBandKnotNull()
            Me(Me.tabletbl編みかた.f_bCraftBandKnotColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the Square column.
        ''' </summary>
        Public Function Isf_bCraftBandSquareNull() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_bCraftBandSquareColumn)
        End Function

        ''' <summary>
        ''' Clears the Square field to DBNull.
        ''' </summary>
        Public Sub Setf_bCraftBandSquareNull()
            Me(Me.tabletbl編みかた.f_bCraftBandSquareColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the Hexagon column, the last of the five CraftBand columns handled here.
        ''' </summary>
        Public Function Isf_bCraftBandHexagonNull() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_bCraftBandHexagonColumn)
        End Function

        ''' <summary>
        ''' Clears the Hexagon field to DBNull.
        ''' </summary>
        Public Sub Setf_bCraftBandHexagonNull()
            Me(Me.tabletbl編みかた.f_bCraftBandHexagonColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test for the remarks column of this table.
        ''' </summary>
        Public Function Isf_s備考Null() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_s備考Column)
        End Function

        ''' <summary>
        ''' Clears the remarks field to DBNull.
        ''' </summary>
        Public Sub Setf_s備考Null()
            Me(Me.tabletbl編みかた.f_s備考Column) = System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class tblバンドの種類Row
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Runs when the table's row machinery builds a row from the DataRowBuilder. It caches the
        ''' owning table, cast to its typed class, in tabletblバンドの種類. Every property and null helper
        ''' below dereferences that field, so the cast must succeed before any of them is usable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblバンドの種類 = CType(Me.Table, tblバンドの種類DataTable)
        End Sub

        ''' <summary>
        ''' Unlike the getters below, this getter reads the field with no DBNull check, so it
        ''' expects the name column always to hold a value.
        ''' </summary>
        Public Property f_sバンドの種類名() As String
            Get
                Return CType(Me(Me.tabletblバンドの種類.f_sバンドの種類名Column), String)
            End Get
            Set(value As String)
                Me(Me.tabletblバンドの種類.f_sバンドの種類名Column) = value
            End Set
        End Property

        ''' <summary>
        ''' When the field is DBNull the getter returns 0, so a stored 0 and an unset field read the
        ''' same. For example, a new row with no value set reads as 0. Use Isf_i本幅Null to tell the
        ''' two cases apart.
        ''' </summary>
        Public Property f_i本幅() As Short
            Get
                If (Me.Isf_i本幅Null) Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_i本幅Column), Short)
                End If
            End Get
            Set(value As Short)
                Me(Me.tabletblバンドの種類.f_i本幅Column) = value
            End Set
        End Property

        ''' <summary>
        ''' DBNull reads as 0.0; any stored value is cast to Double. The setter writes the value as
        ''' given, with no range check.
        ''' </summary>
        Public Property f_dバンド幅() As Double
            Get
                If (Me.Isf_dバンド幅Null) Then
                    Return 0.0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_dバンド幅Column), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_dバンド幅Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The property is typed String, so a null field yields the text "0", not a number. Callers
        ''' that parse it get zero for an unset row.
        ''' </summary>
        Public Property f_i基本のひも幅() As String
            Get
                If (Me.Isf_i基本のひも幅Null) Then
                    Return "0"
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_i基本のひも幅Column), String)
                End If
            End Get
            Set(value As String)
                Me(Me.tabletblバンドの種類.f_i基本のひも幅Column) = value
            End Set
        End Property

        ''' <summary>
        ''' A null field reads as an empty string, so callers cannot tell an unset field from one
        ''' set to "" without Isf_s長さと重さNull.
        ''' </summary>
        Public Property f_s長さと重さ() As String
            Get
                If (Me.Isf_s長さと重さNull) Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_s長さと重さColumn), String)
                End If
            End Get
            Set(value As String)
                Me(Me.tabletblバンドの種類.f_s長さと重さColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the Double pattern: DBNull becomes 0.0R, and anything else goes through CType to
        ''' Double.
        ''' </summary>
        Public Property f_d短い横ひも長のばらつき() As Double
            Get
                If (Me.Isf_d短い横ひも長のばらつきNull) Then
                    Return 0.0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_d短い横ひも長のばらつきColumn), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_d短い横ひも長のばらつきColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null reads as 0.0, so code using this value as a lower bound sees no minimum on an unset
        ''' row.
        ''' </summary>
        Public Property f_d縦ひも間の最小間隔() As Double
            Get
                If (Me.Isf_d縦ひも間の最小間隔Null) Then
                    Return 0.0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_d縦ひも間の最小間隔Column), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_d縦ひも間の最小間隔Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull-to-0.0 fallback as the other Double columns.
        ''' </summary>
        Public Property f_d差しひもの径() As Double
            Get
                If (Me.Isf_d差しひもの径Null) Then
                    Return 0.0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_d差しひもの径Column), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_d差しひもの径Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Unset reads as 0.0. A value is only kept once the setter assigns it.
        ''' </summary>
        Public Property f_d差しひも長加算初期値() As Double
            Get
                If (Me.Isf_d差しひも長加算初期値Null) Then
                    Return 0.0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_d差しひも長加算初期値Column), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_d差しひも長加算初期値Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Null-aware Double accessor; a cleared field reads back as 0.0.
        ''' </summary>
        Public Property f_d垂直ひも加算初期値() As Double
            Get
                If (Me.Isf_d垂直ひも加算初期値Null) Then
                    Return 0.0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_d垂直ひも加算初期値Column), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_d垂直ひも加算初期値Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Null-aware Double accessor with the same 0.0 default.
        ''' </summary>
        Public Property f_d底の厚さ() As Double
            Get
                If (Me.Isf_d底の厚さNull) Then
                    Return 0.0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_d底の厚さColumn), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_d底の厚さColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads 0.0 when the field is DBNull.
        ''' </summary>
        Public Property f_d立ち上げ時の四角底周の増分() As Double
            Get
                If (Me.Isf_d立ち上げ時の四角底周の増分Null) Then
                    Return 0.0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_d立ち上げ時の四角底周の増分Column), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_d立ち上げ時の四角底周の増分Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Same 0.0 fallback as the square-base counterpart above.
        ''' </summary>
        Public Property f_d立ち上げ時の楕円底周の増分() As Double
            Get
                If (Me.Isf_d立ち上げ時の楕円底周の増分Null) Then
                    Return 0.0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_d立ち上げ時の楕円底周の増分Column), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_d立ち上げ時の楕円底周の増分Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Null-aware Double accessor; unset reads as 0.0.
        ''' </summary>
        Public Property f_d楕円底円弧の半径加算() As Double
            Get
                If (Me.Isf_d楕円底円弧の半径加算Null) Then
                    Return 0.0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_d楕円底円弧の半径加算Column), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_d楕円底円弧の半径加算Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Null-aware Double accessor; unset reads as 0.0.
        ''' </summary>
        Public Property f_d楕円底周の加算() As Double
            Get
                If (Me.Isf_d楕円底周の加算Null) Then
                    Return 0.0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_d楕円底周の加算Column), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_d楕円底周の加算Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Null-aware Double accessor; unset reads as 0.0.
        ''' </summary>
        Public Property f_dひも間のすき間初期値() As Double
            Get
                If (Me.Isf_dひも間のすき間初期値Null) Then
                    Return 0.0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_dひも間のすき間初期値Column), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_dひも間のすき間初期値Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Null reads as 0.0, so a product with this value gives zero for an unset row rather than
        ''' leaving the other factor unchanged.
        ''' </summary>
        Public Property f_dひも長係数初期値() As Double
            Get
                If (Me.Isf_dひも長係数初期値Null) Then
                    Return 0.0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_dひも長係数初期値Column), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_dひも長係数初期値Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Unset reads as 0.0, which adds nothing when the value is used as an increment.
        ''' </summary>
        Public Property f_dひも長加算初期値() As Double
            Get
                If (Me.Isf_dひも長加算初期値Null) Then
                    Return 0.0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_dひも長加算初期値Column), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_dひも長加算初期値Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Null reads as an empty string, so an unset list and an empty list look the same to
        ''' callers.
        ''' </summary>
        Public Property f_s色リスト() As String
            Get
                If (Me.Isf_s色リストNull) Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_s色リストColumn), String)
                End If
            End Get
            Set(value As String)
                Me(Me.tabletblバンドの種類.f_s色リストColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' 0R is the same Double zero as 0.0R used elsewhere. This and the next three coefficient
        ''' properties share the same null fallback.
        ''' </summary>
        Public Property f_dコマ寸法係数a() As Double
            Get
                If (Me.Isf_dコマ寸法係数aNull) Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_dコマ寸法係数aColumn), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_dコマ寸法係数aColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same zero fallback as coefficient a.
        ''' </summary>
        Public Property f_dコマ寸法係数b() As Double
            Get
                If (Me.Isf_dコマ寸法係数bNull) Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_dコマ寸法係数bColumn), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_dコマ寸法係数bColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null-aware Double accessor; unset reads as 0.
        ''' </summary>
        Public Property f_dコマ要尺係数a() As Double
            Get
                If (Me.Isf_dコマ要尺係数aNull) Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_dコマ要尺係数aColumn), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_dコマ要尺係数aColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null-aware Double accessor; unset reads as 0.
        ''' </summary>
        Public Property f_dコマ要尺係数b() As Double
            Get
                If (Me.Isf_dコマ要尺係数bNull) Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_dコマ要尺係数bColumn), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_dコマ要尺係数bColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unset reads as 0.0.
        ''' </summary>
        Public Property f_d四つ畳みひも長加算初期値() As Double
            Get
                If (Me.Isf_d四つ畳みひも長加算初期値Null) Then
                    Return 0.0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_d四つ畳みひも長加算初期値Column), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_d四つ畳みひも長加算初期値Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as Double, and a null field reads as 0.0.
        ''' </summary>
        Public Property f_d目と数える端の目() As Double
            Get
                If (Me.Isf_d目と数える端の目Null) Then
                    Return 0.0R
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_d目と数える端の目Column), Double)
                End If
            End Get
            Set(value As Double)
                Me(Me.tabletblバンドの種類.f_d目と数える端の目Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Null reads as an empty string.
        ''' </summary>
        Public Property f_s本幅の幅リスト() As String
            Get
                If (Me.Isf_s本幅の幅リストNull) Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_s本幅の幅リストColumn), String)
                End If
            End Get
            Set(value As String)
                Me(Me.tabletblバンドの種類.f_s本幅の幅リストColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Null reads as an empty string.
        ''' </summary>
        Public Property f_s製品情報() As String
            Get
                If (Me.Isf_s製品情報Null) Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_s製品情報Column), String)
                End If
            End Get
            Set(value As String)
                Me(Me.tabletblバンドの種類.f_s製品情報Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Null reads as an empty string. The remarks column here belongs to this table, not to the
        ''' tbl編みかた row above.
        ''' </summary>
        Public Property f_s備考() As String
            Get
                If (Me.Isf_s備考Null) Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblバンドの種類.f_s備考Column), String)
                End If
            End Get
            Set(value As String)
                Me(Me.tabletblバンドの種類.f_s備考Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Lets callers tell an unset width count from a stored 0, which the f_i本幅 getter cannot
        ''' show.
        ''' </summary>
        Public Function Isf_i本幅Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_i本幅Column)
        End Function

        ''' <summary>
        ''' After this call f_i本幅 reads as 0 again, and Isf_i本幅Null returns True.
        ''' </summary>
        Public Sub Setf_i本幅Null()
            Me(Me.tabletblバンドの種類.f_i本幅Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test behind the f_dバンド幅 getter's 0.0 fallback.
        ''' </summary>
        Public Function Isf_dバンド幅Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_dバンド幅Column)
        End Function

        ''' <summary>
        ''' Clears the band width field; the property then reads 0.0.
        ''' </summary>
        Public Sub Setf_dバンド幅Null()
            Me(Me.tabletblバンドの種類.f_dバンド幅Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test that decides whether f_i基本のひも幅 returns the text "0".
        ''' </summary>
        Public Function Isf_i基本のひも幅Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_i基本のひも幅Column)
        End Function

        ''' <summary>
        ''' Clears the field so the getter falls back to "0".
        ''' </summary>
        Public Sub Setf_i基本のひも幅Null()
            Me(Me.tabletblバンドの種類.f_i基本のひも幅Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test behind the empty-string fallback of f_s長さと重さ.
        ''' </summary>
        Public Function Isf_s長さと重さNull() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_s長さと重さColumn)
        End Function

        ''' <summary>
        ''' Clears the field; the property then returns "".
        ''' </summary>
        Public Sub Setf_s長さと重さNull()
            Me(Me.tabletblバンドの種類.f_s長さと重さColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test used by the matching Double getter.
        ''' </summary>
        Public Function Isf_d短い横ひも長のばらつきNull() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_d短い横ひも長のばらつきColumn)
        End Function

        ''' <summary>
        ''' Clears the field to DBNull; the getter then reads 0.0.
        ''' </summary>
        Public Sub Setf_d短い横ひも長のばらつきNull()
            Me(Me.tabletblバンドの種類.f_d短い横ひも長のばらつきColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test used by the matching Double getter.
        ''' </summary>
        Public Function Isf_d縦ひも間の最小間隔Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_d縦ひも間の最小間隔Column)
        End Function

        ''' <summary>
        ''' Clears the field to DBNull; the getter then reads 0.0.
        ''' </summary>
        Public Sub Setf_d縦ひも間の最小間隔Null()
            Me(Me.tabletblバンドの種類.f_d縦ひも間の最小間隔Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test used by the matching Double getter.
        ''' </summary>
        Public Function Isf_d差しひもの径Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_d差しひもの径Column)
        End Function

        ''' <summary>
        ''' Clears the field to DBNull; the getter then reads 0.0.
        ''' </summary>
        Public Sub Setf_d差しひもの径Null()
            Me(Me.tabletblバンドの種類.f_d差しひもの径Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test used by the matching Double getter.
        ''' </summary>
        Public Function Isf_d差しひも長加算初期値Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_d差しひも長加算初期値Column)
        End Function

        ''' <summary>
        ''' Clears the field to DBNull; the getter then reads 0.0.
        ''' </summary>
        Public Sub Setf_d差しひも長加算初期値Null()
            Me(Me.tabletblバンドの種類.f_d差しひも長加算初期値Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test used by the matching Double getter.
        ''' </summary>
        Public Function Isf_d垂直ひも加算初期値Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_d垂直ひも加算初期値Column)
        End Function

        ''' <summary>
        ''' Clears the field to DBNull; the getter then reads 0.0.
        ''' </summary>
        Public Sub Setf_d垂直ひも加算初期値Null()
            Me(Me.tabletblバンドの種類.f_d垂直ひも加算初期値Column) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test used by the matching Double getter.
        ''' </summary>
        Public Function Isf_d底の厚さNull() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_d底の厚さColumn)
        End Function

        ''' <summary>
        ''' Clears the field to DBNull; the getter then reads 0.0.
        ''' </summary>
        Public Sub Setf_d底の厚さNull()
            Me(Me.tabletblバンドの種類.f_d底の厚さColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Null test used by the matching Double getter.
        ''' </summary>
        Public Function Isf_d立ち上げ時の四角底周の増分Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_d立ち上げ時の四角底周の増分Column)
        End Function

        ''' <summary>
        ''' Clears the field to DBNull; the getter then reads 0.0.
        ''' </summary>
        Public Sub Setf_d立ち上げ時の四角底周の増分Null()
            Me(Me.tabletblバンドの種類.f_d立ち上げ時の四角底周の増分Column) = System.Convert.DBNull
        End Sub

    End Class

End Class
