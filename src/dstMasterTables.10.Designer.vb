Option Strict Off
Option Explicit On

Partial Public Class dstMasterTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblバンドの種類Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblバンドの種類 As tblバンドの種類DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d立ち上げ時の楕円底周の増分Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_d立ち上げ時の楕円底周の増分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d立ち上げ時の楕円底周の増分Null()
            Me(Me.tabletblバンドの種類.f_d立ち上げ時の楕円底周の増分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d楕円底円弧の半径加算Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_d楕円底円弧の半径加算Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d楕円底円弧の半径加算Null()
            Me(Me.tabletblバンドの種類.f_d楕円底円弧の半径加算Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d楕円底周の加算Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_d楕円底周の加算Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d楕円底周の加算Null()
            Me(Me.tabletblバンドの種類.f_d楕円底周の加算Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも間のすき間初期値Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_dひも間のすき間初期値Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも間のすき間初期値Null()
            Me(Me.tabletblバンドの種類.f_dひも間のすき間初期値Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長係数初期値Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_dひも長係数初期値Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長係数初期値Null()
            Me(Me.tabletblバンドの種類.f_dひも長係数初期値Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長加算初期値Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_dひも長加算初期値Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長加算初期値Null()
            Me(Me.tabletblバンドの種類.f_dひも長加算初期値Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s色リストNull() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_s色リストColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s色リストNull()
            Me(Me.tabletblバンドの種類.f_s色リストColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dコマ寸法係数aNull() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_dコマ寸法係数aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dコマ寸法係数aNull()
            Me(Me.tabletblバンドの種類.f_dコマ寸法係数aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dコマ寸法係数bNull() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_dコマ寸法係数bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dコマ寸法係数bNull()
            Me(Me.tabletblバンドの種類.f_dコマ寸法係数bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dコマ要尺係数aNull() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_dコマ要尺係数aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dコマ要尺係数aNull()
            Me(Me.tabletblバンドの種類.f_dコマ要尺係数aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dコマ要尺係数bNull() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_dコマ要尺係数bColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dコマ要尺係数bNull()
            Me(Me.tabletblバンドの種類.f_dコマ要尺係数bColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d四つ畳みひも長加算初期値Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_d四つ畳みひも長加算初期値Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d四つ畳みひも長加算初期値Null()
            Me(Me.tabletblバンドの種類.f_d四つ畳みひも長加算初期値Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d目と数える端の目Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_d目と数える端の目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d目と数える端の目Null()
            Me(Me.tabletblバンドの種類.f_d目と数える端の目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s本幅の幅リストNull() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_s本幅の幅リストColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s本幅の幅リストNull()
            Me(Me.tabletblバンドの種類.f_s本幅の幅リストColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s製品情報Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_s製品情報Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s製品情報Null()
            Me(Me.tabletblバンドの種類.f_s製品情報Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s備考Null() As Boolean
            Return Me.IsNull(Me.tabletblバンドの種類.f_s備考Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s備考Null()
            Me(Me.tabletblバンドの種類.f_s備考Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl付属品Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl付属品 As tbl付属品DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl付属品 = CType(Me.Table,tbl付属品DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s付属品名 As String
            Get
                Return CType(Me(Me.tabletbl付属品.f_s付属品名Column),String)
            End Get
            Set
                Me(Me.tabletbl付属品.f_s付属品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも番号 As Short
            Get
                Return CType(Me(Me.tabletbl付属品.f_iひも番号Column),Short)
            End Get
            Set
                Me(Me.tabletbl付属品.f_iひも番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s付属品ひも名 As String
            Get
                Return CType(Me(Me.tabletbl付属品.f_s付属品ひも名Column),String)
            End Get
            Set
                Me(Me.tabletbl付属品.f_s付属品ひも名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b巻きひも区分 As Boolean
            Get
                If Me.Isf_b巻きひも区分Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletbl付属品.f_b巻きひも区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_b巻きひも区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i本幅初期値 As Short
            Get
                If Me.Isf_i本幅初期値Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletbl付属品.f_i本幅初期値Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_i本幅初期値Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも数 As Short
            Get
                If Me.Isf_iひも数Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletbl付属品.f_iひも数Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_iひも数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d長さ比率対ひも1 As Double
            Get
                If Me.Isf_d長さ比率対ひも1Null Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletbl付属品.f_d長さ比率対ひも1Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_d長さ比率対ひも1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d長さ加減対ひも1 As Double
            Get
                If Me.Isf_d長さ加減対ひも1Null Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletbl付属品.f_d長さ加減対ひも1Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_d長さ加減対ひも1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長比率対長さ As Double
            Get
                If Me.Isf_dひも長比率対長さNull Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletbl付属品.f_dひも長比率対長さColumn),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_dひも長比率対長さColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長加算 As Double
            Get
                If Me.Isf_dひも長加算Null Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletbl付属品.f_dひも長加算Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_dひも長加算Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d巻きの厚み As Double
            Get
                If Me.Isf_d巻きの厚みNull Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletbl付属品.f_d巻きの厚みColumn),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_d巻きの厚みColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d巻き回数比率 As Double
            Get
                If Me.Isf_d巻き回数比率Null Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletbl付属品.f_d巻き回数比率Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_d巻き回数比率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長加算初期値 As Double
            Get
                If Me.Isf_dひも長加算初期値Null Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletbl付属品.f_dひも長加算初期値Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_dひも長加算初期値Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b集計対象外区分初期値 As Boolean
            Get
                If Me.Isf_b集計対象外区分初期値Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletbl付属品.f_b集計対象外区分初期値Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_b集計対象外区分初期値Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i描画形状 As Short
            Get
                If Me.Isf_i描画形状Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletbl付属品.f_i描画形状Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_i描画形状Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i描画位置 As Short
            Get
                If Me.Isf_i描画位置Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletbl付属品.f_i描画位置Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_i描画位置Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d描画厚初期値 As Double
            Get
                If Me.Isf_d描画厚初期値Null Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletbl付属品.f_d描画厚初期値Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_d描画厚初期値Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b描画区分初期値 As Boolean
            Get
                If Me.Isf_b描画区分初期値Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletbl付属品.f_b描画区分初期値Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_b描画区分初期値Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bCraftBandMesh As Boolean
            Get
                If Me.Isf_bCraftBandMeshNull Then
                    Return False
                Else
                    Return CType(Me(Me.tabletbl付属品.f_bCraftBandMeshColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_bCraftBandMeshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bCraftBandSquare45 As Boolean
            Get
                If Me.Isf_bCraftBandSquare45Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletbl付属品.f_bCraftBandSquare45Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_bCraftBandSquare45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bCraftBandKnot As Boolean
            Get
                If Me.Isf_bCraftBandKnotNull Then
                    Return False
                Else
                    Return CType(Me(Me.tabletbl付属品.f_bCraftBandKnotColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_bCraftBandKnotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bCraftBandSquare As Boolean
            Get
                If Me.Isf_bCraftBandSquareNull Then
                    Return False
                Else
                    Return CType(Me(Me.tabletbl付属品.f_bCraftBandSquareColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_bCraftBandSquareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bCraftBandHexagon As Boolean
            Get
                If Me.Isf_bCraftBandHexagonNull Then
                    Return False
                Else
                    Return CType(Me(Me.tabletbl付属品.f_bCraftBandHexagonColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_bCraftBandHexagonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s備考 As String
            Get
                If Me.Isf_s備考Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl付属品.f_s備考Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl付属品.f_s備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b巻きひも区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl付属品.f_b巻きひも区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b巻きひも区分Null()
            Me(Me.tabletbl付属品.f_b巻きひも区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i本幅初期値Null() As Boolean
            Return Me.IsNull(Me.tabletbl付属品.f_i本幅初期値Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i本幅初期値Null()
            Me(Me.tabletbl付属品.f_i本幅初期値Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_iひも数Null() As Boolean
            Return Me.IsNull(Me.tabletbl付属品.f_iひも数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_iひも数Null()
            Me(Me.tabletbl付属品.f_iひも数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d長さ比率対ひも1Null() As Boolean
            Return Me.IsNull(Me.tabletbl付属品.f_d長さ比率対ひも1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d長さ比率対ひも1Null()
            Me(Me.tabletbl付属品.f_d長さ比率対ひも1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d長さ加減対ひも1Null() As Boolean
            Return Me.IsNull(Me.tabletbl付属品.f_d長さ加減対ひも1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d長さ加減対ひも1Null()
            Me(Me.tabletbl付属品.f_d長さ加減対ひも1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長比率対長さNull() As Boolean
            Return Me.IsNull(Me.tabletbl付属品.f_dひも長比率対長さColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長比率対長さNull()
            Me(Me.tabletbl付属品.f_dひも長比率対長さColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
