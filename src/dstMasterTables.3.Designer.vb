Option Strict Off
Option Explicit On

Partial Public Class dstMasterTables
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblバンドの種類DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblバンドの種類Row)
        
        Private columnf_sバンドの種類名 As Global.System.Data.DataColumn
        
        Private columnf_i本幅 As Global.System.Data.DataColumn
        
        Private columnf_dバンド幅 As Global.System.Data.DataColumn
        
        Private columnf_i基本のひも幅 As Global.System.Data.DataColumn
        
        Private columnf_s長さと重さ As Global.System.Data.DataColumn
        
        Private columnf_d短い横ひも長のばらつき As Global.System.Data.DataColumn
        
        Private columnf_d縦ひも間の最小間隔 As Global.System.Data.DataColumn
        
        Private columnf_d差しひもの径 As Global.System.Data.DataColumn
        
        Private columnf_d差しひも長加算初期値 As Global.System.Data.DataColumn
        
        Private columnf_d垂直ひも加算初期値 As Global.System.Data.DataColumn
        
        Private columnf_d底の厚さ As Global.System.Data.DataColumn
        
        Private columnf_d立ち上げ時の四角底周の増分 As Global.System.Data.DataColumn
        
        Private columnf_d立ち上げ時の楕円底周の増分 As Global.System.Data.DataColumn
        
        Private columnf_d楕円底円弧の半径加算 As Global.System.Data.DataColumn
        
        Private columnf_d楕円底周の加算 As Global.System.Data.DataColumn
        
        Private columnf_dひも間のすき間初期値 As Global.System.Data.DataColumn
        
        Private columnf_dひも長係数初期値 As Global.System.Data.DataColumn
        
        Private columnf_dひも長加算初期値 As Global.System.Data.DataColumn
        
        Private columnf_s色リスト As Global.System.Data.DataColumn
        
        Private columnf_dコマ寸法係数a As Global.System.Data.DataColumn
        
        Private columnf_dコマ寸法係数b As Global.System.Data.DataColumn
        
        Private columnf_dコマ要尺係数a As Global.System.Data.DataColumn
        
        Private columnf_dコマ要尺係数b As Global.System.Data.DataColumn
        
        Private columnf_d四つ畳みひも長加算初期値 As Global.System.Data.DataColumn
        
        Private columnf_d目と数える端の目 As Global.System.Data.DataColumn
        
        Private columnf_s本幅の幅リスト As Global.System.Data.DataColumn
        
        Private columnf_s製品情報 As Global.System.Data.DataColumn
        
        Private columnf_s備考 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblバンドの種類"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_sバンドの種類名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_sバンドの種類名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i本幅Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i本幅
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_dバンド幅Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dバンド幅
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i基本のひも幅Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i基本のひも幅
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s長さと重さColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s長さと重さ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d短い横ひも長のばらつきColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d短い横ひも長のばらつき
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d縦ひも間の最小間隔Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d縦ひも間の最小間隔
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d差しひもの径Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d差しひもの径
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d差しひも長加算初期値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d差しひも長加算初期値
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d垂直ひも加算初期値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d垂直ひも加算初期値
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d底の厚さColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d底の厚さ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d立ち上げ時の四角底周の増分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d立ち上げ時の四角底周の増分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d立ち上げ時の楕円底周の増分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d立ち上げ時の楕円底周の増分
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
        Public ReadOnly Property f_dひも間のすき間初期値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひも間のすき間初期値
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_dひも長係数初期値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひも長係数初期値
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_dひも長加算初期値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひも長加算初期値
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s色リストColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s色リスト
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_dコマ寸法係数aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dコマ寸法係数a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_dコマ寸法係数bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dコマ寸法係数b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_dコマ要尺係数aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dコマ要尺係数a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_dコマ要尺係数bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dコマ要尺係数b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d四つ畳みひも長加算初期値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d四つ畳みひも長加算初期値
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d目と数える端の目Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d目と数える端の目
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s本幅の幅リストColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s本幅の幅リスト
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s製品情報Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s製品情報
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s備考Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s備考
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblバンドの種類Row
            Get
                Return CType(Me.Rows(index),tblバンドの種類Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblバンドの種類RowChanging As tblバンドの種類RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblバンドの種類RowChanged As tblバンドの種類RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblバンドの種類RowDeleting As tblバンドの種類RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblバンドの種類RowDeleted As tblバンドの種類RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addtblバンドの種類Row(ByVal row As tblバンドの種類Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addtblバンドの種類Row( _
                    ByVal f_sバンドの種類名 As String,  _
                    ByVal f_i本幅 As Short,  _
                    ByVal f_dバンド幅 As Double,  _
                    ByVal f_i基本のひも幅 As String,  _
                    ByVal f_s長さと重さ As String,  _
                    ByVal f_d短い横ひも長のばらつき As Double,  _
                    ByVal f_d縦ひも間の最小間隔 As Double,  _
                    ByVal f_d差しひもの径 As Double,  _
                    ByVal f_d差しひも長加算初期値 As Double,  _
                    ByVal f_d垂直ひも加算初期値 As Double,  _
                    ByVal f_d底の厚さ As Double,  _
                    ByVal f_d立ち上げ時の四角底周の増分 As Double,  _
                    ByVal f_d立ち上げ時の楕円底周の増分 As Double,  _
                    ByVal f_d楕円底円弧の半径加算 As Double,  _
                    ByVal f_d楕円底周の加算 As Double,  _
                    ByVal f_dひも間のすき間初期値 As Double,  _
                    ByVal f_dひも長係数初期値 As Double,  _
                    ByVal f_dひも長加算初期値 As Double,  _
                    ByVal f_s色リスト As String,  _
                    ByVal f_dコマ寸法係数a As Double,  _
                    ByVal f_dコマ寸法係数b As Double,  _
                    ByVal f_dコマ要尺係数a As Double,  _
                    ByVal f_dコマ要尺係数b As Double,  _
                    ByVal f_d四つ畳みひも長加算初期値 As Double,  _
                    ByVal f_d目と数える端の目 As Double,  _
                    ByVal f_s本幅の幅リスト As String,  _
                    ByVal f_s製品情報 As String,  _
                    ByVal f_s備考 As String) As tblバンドの種類Row
            Dim rowtblバンドの種類Row As tblバンドの種類Row = CType(Me.NewRow,tblバンドの種類Row)
            Dim columnValuesArray() As Object = New Object() {f_sバンドの種類名, f_i本幅, f_dバンド幅, f_i基本のひも幅, f_s長さと重さ, f_d短い横ひも長のばらつき, f_d縦ひも間の最小間隔, f_d差しひもの径, f_d差しひも長加算初期値, f_d垂直ひも加算初期値, f_d底の厚さ, f_d立ち上げ時の四角底周の増分, f_d立ち上げ時の楕円底周の増分, f_d楕円底円弧の半径加算, f_d楕円底周の加算, f_dひも間のすき間初期値, f_dひも長係数初期値, f_dひも長加算初期値, f_s色リスト, f_dコマ寸法係数a, f_dコマ寸法係数b, f_dコマ要尺係数a, f_dコマ要尺係数b, f_d四つ畳みひも長加算初期値, f_d目と数える端の目, f_s本幅の幅リスト, f_s製品情報, f_s備考}
            rowtblバンドの種類Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblバンドの種類Row)
            Return rowtblバンドの種類Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByf_sバンドの種類名(ByVal f_sバンドの種類名 As String) As tblバンドの種類Row
            Return CType(Me.Rows.Find(New Object() {f_sバンドの種類名}),tblバンドの種類Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblバンドの種類DataTable = CType(MyBase.Clone,tblバンドの種類DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblバンドの種類DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnf_sバンドの種類名 = MyBase.Columns("f_sバンドの種類名")
            Me.columnf_i本幅 = MyBase.Columns("f_i本幅")
            Me.columnf_dバンド幅 = MyBase.Columns("f_dバンド幅")
            Me.columnf_i基本のひも幅 = MyBase.Columns("f_i基本のひも幅")
            Me.columnf_s長さと重さ = MyBase.Columns("f_s長さと重さ")
            Me.columnf_d短い横ひも長のばらつき = MyBase.Columns("f_d短い横ひも長のばらつき")
            Me.columnf_d縦ひも間の最小間隔 = MyBase.Columns("f_d縦ひも間の最小間隔")
            Me.columnf_d差しひもの径 = MyBase.Columns("f_d差しひもの径")
            Me.columnf_d差しひも長加算初期値 = MyBase.Columns("f_d差しひも長加算初期値")
            Me.columnf_d垂直ひも加算初期値 = MyBase.Columns("f_d垂直ひも加算初期値")
            Me.columnf_d底の厚さ = MyBase.Columns("f_d底の厚さ")
            Me.columnf_d立ち上げ時の四角底周の増分 = MyBase.Columns("f_d立ち上げ時の四角底周の増分")
            Me.columnf_d立ち上げ時の楕円底周の増分 = MyBase.Columns("f_d立ち上げ時の楕円底周の増分")
            Me.columnf_d楕円底円弧の半径加算 = MyBase.Columns("f_d楕円底円弧の半径加算")
            Me.columnf_d楕円底周の加算 = MyBase.Columns("f_d楕円底周の加算")
            Me.columnf_dひも間のすき間初期値 = MyBase.Columns("f_dひも間のすき間初期値")
            Me.columnf_dひも長係数初期値 = MyBase.Columns("f_dひも長係数初期値")
            Me.columnf_dひも長加算初期値 = MyBase.Columns("f_dひも長加算初期値")
            Me.columnf_s色リスト = MyBase.Columns("f_s色リスト")
            Me.columnf_dコマ寸法係数a = MyBase.Columns("f_dコマ寸法係数a")
            Me.columnf_dコマ寸法係数b = MyBase.Columns("f_dコマ寸法係数b")
            Me.columnf_dコマ要尺係数a = MyBase.Columns("f_dコマ要尺係数a")
            Me.columnf_dコマ要尺係数b = MyBase.Columns("f_dコマ要尺係数b")
            Me.columnf_d四つ畳みひも長加算初期値 = MyBase.Columns("f_d四つ畳みひも長加算初期値")
            Me.columnf_d目と数える端の目 = MyBase.Columns("f_d目と数える端の目")
            Me.columnf_s本幅の幅リスト = MyBase.Columns("f_s本幅の幅リスト")
            Me.columnf_s製品情報 = MyBase.Columns("f_s製品情報")
            Me.columnf_s備考 = MyBase.Columns("f_s備考")
        End Sub
        
    End Class
    
End Class
