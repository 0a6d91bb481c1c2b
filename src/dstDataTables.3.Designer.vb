Option Strict Off
Option Explicit On

Partial Public Class dstDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl底_縦横DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl底_縦横Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_b始末ひも区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b始末ひも区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s縦ひものメモColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s縦ひものメモ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_b楕円底個別設定Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b楕円底個別設定
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d楕円底円弧の半径加算Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d楕円底円弧の半径加算
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d楕円底周の加算Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d楕円底周の加算
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_b展開区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b展開区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i横の四角数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i横の四角数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i縦の四角数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i縦の四角数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d高さの四角数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d高さの四角数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_dひも間のすき間Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひも間のすき間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_dひも長係数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひも長係数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_dひも長加算Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひも長加算
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_iコマ上側の縦ひもColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_iコマ上側の縦ひも
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i左から何番目Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i左から何番目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i左から何番目2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i左から何番目2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i上から何番目Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i上から何番目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i高さのコマ数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i高さのコマ数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i折り返しコマ数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i折り返しコマ数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_dひも長加算_側面Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひも長加算_側面
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d左端右端の目Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d左端右端の目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d左端右端の目2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d左端右端の目2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d上端下端の目Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d上端下端の目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d最下段の目Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d最下段の目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i斜め60度ひも本数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i斜め60度ひも本数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i斜め120度ひも本数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i斜め120度ひも本数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_b斜め同数区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b斜め同数区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_bクロスひも区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_bクロスひも区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_b高さ調整区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b高さ調整区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_bひも中心区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_bひも中心区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i織りタイプColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i織りタイプ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_iひも上下の高さ数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_iひも上下の高さ数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_bひも上下1回区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_bひも上下1回区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_b折りカラー区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b折りカラー区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl底_縦横Row
            Get
                Return CType(Me.Rows(index),tbl底_縦横Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl底_縦横RowChanging As tbl底_縦横RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl底_縦横RowChanged As tbl底_縦横RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl底_縦横RowDeleting As tbl底_縦横RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl底_縦横RowDeleted As tbl底_縦横RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addtbl底_縦横Row(ByVal row As tbl底_縦横Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addtbl底_縦横Row( _
                    ByVal f_i長い横ひもの本数 As Short,  _
                    ByVal f_i長い横ひも As Short,  _
                    ByVal f_i短い横ひも As Short,  _
                    ByVal f_i最上と最下の短いひも As Short,  _
                    ByVal f_i最上と最下の短いひもの幅 As Short,  _
                    ByVal f_d横ひも間のすき間 As Double,  _
                    ByVal f_b補強ひも区分 As Boolean,  _
                    ByVal f_s横ひものメモ As String,  _
                    ByVal f_b斜めの補強ひも区分 As Boolean,  _
                    ByVal f_b斜めの補強ひも2区分 As Boolean,  _
                    ByVal f_d垂直ひも長加算 As Double,  _
                    ByVal f_i縦ひも As Short,  _
                    ByVal f_i縦ひもの本数 As Short,  _
                    ByVal f_dひとつのすき間の寸法 As Double,  _
                    ByVal f_b始末ひも区分 As Boolean,  _
                    ByVal f_s縦ひものメモ As String,  _
                    ByVal f_b楕円底個別設定 As Boolean,  _
                    ByVal f_d楕円底円弧の半径加算 As Double,  _
                    ByVal f_d楕円底周の加算 As Double,  _
                    ByVal f_b展開区分 As Boolean,  _
                    ByVal f_i横の四角数 As Integer,  _
                    ByVal f_i縦の四角数 As Integer,  _
                    ByVal f_d高さの四角数 As Double,  _
                    ByVal f_dひも間のすき間 As Double,  _
                    ByVal f_dひも長係数 As Double,  _
                    ByVal f_dひも長加算 As Double,  _
                    ByVal f_iコマ上側の縦ひも As Short,  _
                    ByVal f_i左から何番目 As Short,  _
                    ByVal f_i左から何番目2 As Short,  _
                    ByVal f_i上から何番目 As Short,  _
                    ByVal f_i高さのコマ数 As Integer,  _
                    ByVal f_i折り返しコマ数 As Short,  _
                    ByVal f_dひも長加算_側面 As Double,  _
                    ByVal f_d左端右端の目 As Double,  _
                    ByVal f_d左端右端の目2 As Double,  _
                    ByVal f_d上端下端の目 As Double,  _
                    ByVal f_d最下段の目 As Double,  _
                    ByVal f_i斜め60度ひも本数 As Short,  _
                    ByVal f_i斜め120度ひも本数 As Short,  _
                    ByVal f_b斜め同数区分 As Boolean,  _
                    ByVal f_bクロスひも区分 As Boolean,  _
                    ByVal f_b高さ調整区分 As Boolean,  _
                    ByVal f_bひも中心区分 As Boolean,  _
                    ByVal f_i織りタイプ As Short,  _
                    ByVal f_iひも上下の高さ数 As Integer,  _
                    ByVal f_bひも上下1回区分 As Boolean,  _
                    ByVal f_b折りカラー区分 As Boolean) As tbl底_縦横Row
            Dim rowtbl底_縦横Row As tbl底_縦横Row = CType(Me.NewRow,tbl底_縦横Row)
            Dim columnValuesArray() As Object = New Object() {f_i長い横ひもの本数, f_i長い横ひも, f_i短い横ひも, f_i最上と最下の短いひも, f_i最上と最下の短いひもの幅, f_d横ひも間のすき間, f_b補強ひも区分, f_s横ひものメモ, f_b斜めの補強ひも区分, f_b斜めの補強ひも2区分, f_d垂直ひも長加算, f_i縦ひも, f_i縦ひもの本数, f_dひとつのすき間の寸法, f_b始末ひも区分, f_s縦ひものメモ, f_b楕円底個別設定, f_d楕円底円弧の半径加算, f_d楕円底周の加算, f_b展開区分, f_i横の四角数, f_i縦の四角数, f_d高さの四角数, f_dひも間のすき間, f_dひも長係数, f_dひも長加算, f_iコマ上側の縦ひも, f_i左から何番目, f_i左から何番目2, f_i上から何番目, f_i高さのコマ数, f_i折り返しコマ数, f_dひも長加算_側面, f_d左端右端の目, f_d左端右端の目2, f_d上端下端の目, f_d最下段の目, f_i斜め60度ひも本数, f_i斜め120度ひも本数, f_b斜め同数区分, f_bクロスひも区分, f_b高さ調整区分, f_bひも中心区分, f_i織りタイプ, f_iひも上下の高さ数, f_bひも上下1回区分, f_b折りカラー区分}
            rowtbl底_縦横Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl底_縦横Row)
            Return rowtbl底_縦横Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl底_縦横DataTable = CType(MyBase.Clone,tbl底_縦横DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl底_縦横DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnf_i長い横ひもの本数 = MyBase.Columns("f_i長い横ひもの本数")
            Me.columnf_i長い横ひも = MyBase.Columns("f_i長い横ひも")
            Me.columnf_i短い横ひも = MyBase.Columns("f_i短い横ひも")
            Me.columnf_i最上と最下の短いひも = MyBase.Columns("f_i最上と最下の短いひも")
            Me.columnf_i最上と最下の短いひもの幅 = MyBase.Columns("f_i最上と最下の短いひもの幅")
            Me.columnf_d横ひも間のすき間 = MyBase.Columns("f_d横ひも間のすき間")
            Me.columnf_b補強ひも区分 = MyBase.Columns("f_b補強ひも区分")
            Me.columnf_s横ひものメモ = MyBase.Columns("f_s横ひものメモ")
            Me.columnf_b斜めの補強ひも区分 = MyBase.Columns("f_b斜めの補強ひも区分")
            Me.columnf_b斜めの補強ひも2区分 = MyBase.Columns("f_b斜めの補強ひも2区分")
            Me.columnf_d垂直ひも長加算 = MyBase.Columns("f_d垂直ひも長加算")
            Me.columnf_i縦ひも = MyBase.Columns("f_i縦ひも")
            Me.columnf_i縦ひもの本数 = MyBase.Columns("f_i縦ひもの本数")
            Me.columnf_dひとつのすき間の寸法 = MyBase.Columns("f_dひとつのすき間の寸法")
            Me.columnf_b始末ひも区分 = MyBase.Columns("f_b始末ひも区分")
            Me.columnf_s縦ひものメモ = MyBase.Columns("f_s縦ひものメモ")
            Me.columnf_b楕円底個別設定 = MyBase.Columns("f_b楕円底個別設定")
            Me.columnf_d楕円底円弧の半径加算 = MyBase.Columns("f_d楕円底円弧の半径加算")
            Me.columnf_d楕円底周の加算 = MyBase.Columns("f_d楕円底周の加算")
            Me.columnf_b展開区分 = MyBase.Columns("f_b展開区分")
            Me.columnf_i横の四角数 = MyBase.Columns("f_i横の四角数")
            Me.columnf_i縦の四角数 = MyBase.Columns("f_i縦の四角数")
            Me.columnf_d高さの四角数 = MyBase.Columns("f_d高さの四角数")
            Me.columnf_dひも間のすき間 = MyBase.Columns("f_dひも間のすき間")
            Me.columnf_dひも長係数 = MyBase.Columns("f_dひも長係数")
            Me.columnf_dひも長加算 = MyBase.Columns("f_dひも長加算")
            Me.columnf_iコマ上側の縦ひも = MyBase.Columns("f_iコマ上側の縦ひも")
            Me.columnf_i左から何番目 = MyBase.Columns("f_i左から何番目")
            Me.columnf_i左から何番目2 = MyBase.Columns("f_i左から何番目2")
            Me.columnf_i上から何番目 = MyBase.Columns("f_i上から何番目")
            Me.columnf_i高さのコマ数 = MyBase.Columns("f_i高さのコマ数")
            Me.columnf_i折り返しコマ数 = MyBase.Columns("f_i折り返しコマ数")
            Me.columnf_dひも長加算_側面 = MyBase.Columns("f_dひも長加算_側面")
            Me.columnf_d左端右端の目 = MyBase.Columns("f_d左端右端の目")
            Me.columnf_d左端右端の目2 = MyBase.Columns("f_d左端右端の目2")
            Me.columnf_d上端下端の目 = MyBase.Columns("f_d上端下端の目")
            Me.columnf_d最下段の目 = MyBase.Columns("f_d最下段の目")
            Me.columnf_i斜め60度ひも本数 = MyBase.Columns("f_i斜め60度ひも本数")
            Me.columnf_i斜め120度ひも本数 = MyBase.Columns("f_i斜め120度ひも本数")
            Me.columnf_b斜め同数区分 = MyBase.Columns("f_b斜め同数区分")
            Me.columnf_bクロスひも区分 = MyBase.Columns("f_bクロスひも区分")
            Me.columnf_b高さ調整区分 = MyBase.Columns("f_b高さ調整区分")
            Me.columnf_bひも中心区分 = MyBase.Columns("f_bひも中心区分")
            Me.columnf_i織りタイプ = MyBase.Columns("f_i織りタイプ")
            Me.columnf_iひも上下の高さ数 = MyBase.Columns("f_iひも上下の高さ数")
            Me.columnf_bひも上下1回区分 = MyBase.Columns("f_bひも上下1回区分")
            Me.columnf_b折りカラー区分 = MyBase.Columns("f_b折りカラー区分")
        End Sub
        
    End Class
    
End Class
