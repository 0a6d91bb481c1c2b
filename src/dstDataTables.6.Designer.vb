Option Strict Off
Option Explicit On

Partial Public Class dstDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl側面DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl側面Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl側面"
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
        Public ReadOnly Property f_i番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s編みかた名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s編みかた名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s編みひも名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s編みひも名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_iひも番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_iひも番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_bErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_bError
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i何本幅Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i何本幅
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_b集計対象外区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b集計対象外区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i周数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i周数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s色Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s色
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i段数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i段数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_b周連続区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b周連続区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_b次周連続区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b次周連続区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d高さColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d高さ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d高さ比率Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d高さ比率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d垂直ひも長Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d垂直ひも長
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d周長Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d周長
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d周長比率対底の周Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d周長比率対底の周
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
        Public ReadOnly Property f_dひも長Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひも長
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d厚さColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d厚さ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d連続ひも長Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d連続ひも長
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_iひも本数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_iひも本数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s記号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s記号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_sメモColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_sメモ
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl側面Row
            Get
                Return CType(Me.Rows(index),tbl側面Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl側面RowChanging As tbl側面RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl側面RowChanged As tbl側面RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl側面RowDeleting As tbl側面RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl側面RowDeleted As tbl側面RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addtbl側面Row(ByVal row As tbl側面Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addtbl側面Row( _
                    ByVal f_i番号 As UInteger,  _
                    ByVal f_s編みかた名 As String,  _
                    ByVal f_s編みひも名 As String,  _
                    ByVal f_iひも番号 As Short,  _
                    ByVal f_bError As Boolean,  _
                    ByVal f_i何本幅 As Short,  _
                    ByVal f_b集計対象外区分 As Boolean,  _
                    ByVal f_i周数 As Integer,  _
                    ByVal f_s色 As String,  _
                    ByVal f_i段数 As Short,  _
                    ByVal f_b周連続区分 As Boolean,  _
                    ByVal f_b次周連続区分 As Boolean,  _
                    ByVal f_d高さ As Double,  _
                    ByVal f_d高さ比率 As Double,  _
                    ByVal f_d垂直ひも長 As Double,  _
                    ByVal f_d周長 As Double,  _
                    ByVal f_d周長比率対底の周 As String,  _
                    ByVal f_dひも長加算 As Double,  _
                    ByVal f_dひも長 As Double,  _
                    ByVal f_d厚さ As Double,  _
                    ByVal f_d連続ひも長 As Double,  _
                    ByVal f_iひも本数 As Integer,  _
                    ByVal f_s記号 As String,  _
                    ByVal f_sメモ As String) As tbl側面Row
            Dim rowtbl側面Row As tbl側面Row = CType(Me.NewRow,tbl側面Row)
            Dim columnValuesArray() As Object = New Object() {f_i番号, f_s編みかた名, f_s編みひも名, f_iひも番号, f_bError, f_i何本幅, f_b集計対象外区分, f_i周数, f_s色, f_i段数, f_b周連続区分, f_b次周連続区分, f_d高さ, f_d高さ比率, f_d垂直ひも長, f_d周長, f_d周長比率対底の周, f_dひも長加算, f_dひも長, f_d厚さ, f_d連続ひも長, f_iひも本数, f_s記号, f_sメモ}
            rowtbl側面Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl側面Row)
            Return rowtbl側面Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByf_i番号f_iひも番号(ByVal f_i番号 As UInteger, ByVal f_iひも番号 As Short) As tbl側面Row
            Return CType(Me.Rows.Find(New Object() {f_i番号, f_iひも番号}),tbl側面Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl側面DataTable = CType(MyBase.Clone,tbl側面DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl側面DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnf_i番号 = MyBase.Columns("f_i番号")
            Me.columnf_s編みかた名 = MyBase.Columns("f_s編みかた名")
            Me.columnf_s編みひも名 = MyBase.Columns("f_s編みひも名")
            Me.columnf_iひも番号 = MyBase.Columns("f_iひも番号")
            Me.columnf_bError = MyBase.Columns("f_bError")
            Me.columnf_i何本幅 = MyBase.Columns("f_i何本幅")
            Me.columnf_b集計対象外区分 = MyBase.Columns("f_b集計対象外区分")
            Me.columnf_i周数 = MyBase.Columns("f_i周数")
            Me.columnf_s色 = MyBase.Columns("f_s色")
            Me.columnf_i段数 = MyBase.Columns("f_i段数")
            Me.columnf_b周連続区分 = MyBase.Columns("f_b周連続区分")
            Me.columnf_b次周連続区分 = MyBase.Columns("f_b次周連続区分")
            Me.columnf_d高さ = MyBase.Columns("f_d高さ")
            Me.columnf_d高さ比率 = MyBase.Columns("f_d高さ比率")
            Me.columnf_d垂直ひも長 = MyBase.Columns("f_d垂直ひも長")
            Me.columnf_d周長 = MyBase.Columns("f_d周長")
            Me.columnf_d周長比率対底の周 = MyBase.Columns("f_d周長比率対底の周")
            Me.columnf_dひも長加算 = MyBase.Columns("f_dひも長加算")
            Me.columnf_dひも長 = MyBase.Columns("f_dひも長")
            Me.columnf_d厚さ = MyBase.Columns("f_d厚さ")
            Me.columnf_d連続ひも長 = MyBase.Columns("f_d連続ひも長")
            Me.columnf_iひも本数 = MyBase.Columns("f_iひも本数")
            Me.columnf_s記号 = MyBase.Columns("f_s記号")
            Me.columnf_sメモ = MyBase.Columns("f_sメモ")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnf_i番号 = New Global.System.Data.DataColumn("f_i番号", GetType(UInteger), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i番号)
            Me.columnf_s編みかた名 = New Global.System.Data.DataColumn("f_s編みかた名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s編みかた名)
            Me.columnf_s編みひも名 = New Global.System.Data.DataColumn("f_s編みひも名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s編みひも名)
            Me.columnf_iひも番号 = New Global.System.Data.DataColumn("f_iひも番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iひも番号)
            Me.columnf_bError = New Global.System.Data.DataColumn("f_bError", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_bError)
            Me.columnf_i何本幅 = New Global.System.Data.DataColumn("f_i何本幅", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i何本幅)
            Me.columnf_b集計対象外区分 = New Global.System.Data.DataColumn("f_b集計対象外区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b集計対象外区分)
            Me.columnf_i周数 = New Global.System.Data.DataColumn("f_i周数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i周数)
            Me.columnf_s色 = New Global.System.Data.DataColumn("f_s色", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s色)
            Me.columnf_i段数 = New Global.System.Data.DataColumn("f_i段数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i段数)
            Me.columnf_b周連続区分 = New Global.System.Data.DataColumn("f_b周連続区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b周連続区分)
            Me.columnf_b次周連続区分 = New Global.System.Data.DataColumn("f_b次周連続区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b次周連続区分)
            Me.columnf_d高さ = New Global.System.Data.DataColumn("f_d高さ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d高さ)
            Me.columnf_d高さ比率 = New Global.System.Data.DataColumn("f_d高さ比率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d高さ比率)
            Me.columnf_d垂直ひも長 = New Global.System.Data.DataColumn("f_d垂直ひも長", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d垂直ひも長)
            Me.columnf_d周長 = New Global.System.Data.DataColumn("f_d周長", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d周長)
            Me.columnf_d周長比率対底の周 = New Global.System.Data.DataColumn("f_d周長比率対底の周", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d周長比率対底の周)
            Me.columnf_dひも長加算 = New Global.System.Data.DataColumn("f_dひも長加算", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長加算)
            Me.columnf_dひも長 = New Global.System.Data.DataColumn("f_dひも長", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長)
            Me.columnf_d厚さ = New Global.System.Data.DataColumn("f_d厚さ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d厚さ)
            Me.columnf_d連続ひも長 = New Global.System.Data.DataColumn("f_d連続ひも長", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d連続ひも長)
            Me.columnf_iひも本数 = New Global.System.Data.DataColumn("f_iひも本数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iひも本数)
            Me.columnf_s記号 = New Global.System.Data.DataColumn("f_s記号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s記号)
            Me.columnf_sメモ = New Global.System.Data.DataColumn("f_sメモ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sメモ)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnf_i番号, Me.columnf_iひも番号}, true))
            Me.columnf_i番号.AllowDBNull = false
            Me.columnf_i番号.DefaultValue = CType(1,UInteger)
            Me.columnf_s編みかた名.DefaultValue = CType("",String)
            Me.columnf_s編みひも名.DefaultValue = CType("",String)
            Me.columnf_iひも番号.AllowDBNull = false
            Me.columnf_iひも番号.DefaultValue = CType(1,Short)
            Me.columnf_bError.DefaultValue = CType(false,Boolean)
            Me.columnf_i何本幅.DefaultValue = CType(1,Short)
            Me.columnf_b集計対象外区分.DefaultValue = CType(false,Boolean)
            Me.columnf_i周数.DefaultValue = CType(1,Integer)
            Me.columnf_s色.DefaultValue = CType("",String)
            Me.columnf_i段数.DefaultValue = CType(0,Short)
            Me.columnf_b周連続区分.DefaultValue = CType(false,Boolean)
            Me.columnf_b次周連続区分.DefaultValue = CType(false,Boolean)
            Me.columnf_d高さ比率.DefaultValue = CType(0,Double)
            Me.columnf_d周長比率対底の周.DefaultValue = CType("1",String)
            Me.columnf_dひも長加算.DefaultValue = CType(0,Double)
            Me.columnf_d厚さ.DefaultValue = CType(0,Double)
            Me.columnf_d連続ひも長.DefaultValue = CType(0,Double)
            Me.columnf_s記号.DefaultValue = CType("",String)
            Me.columnf_sメモ.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newtbl側面Row() As tbl側面Row
            Return CType(Me.NewRow,tbl側面Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl側面Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl側面Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl側面RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl側面RowChanged(Me, New tbl側面RowChangeEvent(CType(e.Row,tbl側面Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl側面RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl側面RowChanging(Me, New tbl側面RowChangeEvent(CType(e.Row,tbl側面Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl側面RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl側面RowDeleted(Me, New tbl側面RowChangeEvent(CType(e.Row,tbl側面Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl側面RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl側面RowDeleting(Me, New tbl側面RowChangeEvent(CType(e.Row,tbl側面Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removetbl側面Row(ByVal row As tbl側面Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
