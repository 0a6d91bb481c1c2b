Option Strict Off
Option Explicit On

Partial Public Class dstMasterTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl編みかたDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl編みかたRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d厚さColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d厚さ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_bCraftBandMeshColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_bCraftBandMesh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_bCraftBandSquare45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_bCraftBandSquare45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_bCraftBandKnotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_bCraftBandKnot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_bCraftBandSquareColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_bCraftBandSquare
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_bCraftBandHexagonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_bCraftBandHexagon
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
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl編みかたRow
            Get
                Return CType(Me.Rows(index),tbl編みかたRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addtbl編みかたRow(ByVal row As tbl編みかたRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addtbl編みかたRow( _
                    ByVal f_s編みかた名 As String,  _
                    ByVal f_iひも番号 As Short,  _
                    ByVal f_s編みひも名 As String,  _
                    ByVal f_b縁専用区分 As Boolean,  _
                    ByVal f_b底使用区分 As Boolean,  _
                    ByVal f_i周あたり段数 As Short,  _
                    ByVal f_i本幅初期値 As Short,  _
                    ByVal f_iひも数 As Short,  _
                    ByVal f_b周連続区分 As Boolean,  _
                    ByVal f_d高さ比率対ひも幅 As Double,  _
                    ByVal f_d垂直ひも長比率対ひも幅 As Double,  _
                    ByVal f_dひも長比率対周長 As Double,  _
                    ByVal f_dひも長加算1目あたり As Double,  _
                    ByVal f_dひも1幅係数1目あたり As Double,  _
                    ByVal f_dひも長加算1周あたり As Double,  _
                    ByVal f_dひも長加算ひもあたり As Double,  _
                    ByVal f_dひも長加算初期値 As Double,  _
                    ByVal f_b集計対象外区分初期値 As Boolean,  _
                    ByVal f_d厚さ As Double,  _
                    ByVal f_bCraftBandMesh As Boolean,  _
                    ByVal f_bCraftBandSquare45 As Boolean,  _
                    ByVal f_bCraftBandKnot As Boolean,  _
                    ByVal f_bCraftBandSquare As Boolean,  _
                    ByVal f_bCraftBandHexagon As Boolean,  _
                    ByVal f_s備考 As String) As tbl編みかたRow
            Dim rowtbl編みかたRow As tbl編みかたRow = CType(Me.NewRow,tbl編みかたRow)
            Dim columnValuesArray() As Object = New Object() {f_s編みかた名, f_iひも番号, f_s編みひも名, f_b縁専用区分, f_b底使用区分, f_i周あたり段数, f_i本幅初期値, f_iひも数, f_b周連続区分, f_d高さ比率対ひも幅, f_d垂直ひも長比率対ひも幅, f_dひも長比率対周長, f_dひも長加算1目あたり, f_dひも1幅係数1目あたり, f_dひも長加算1周あたり, f_dひも長加算ひもあたり, f_dひも長加算初期値, f_b集計対象外区分初期値, f_d厚さ, f_bCraftBandMesh, f_bCraftBandSquare45, f_bCraftBandKnot, f_bCraftBandSquare, f_bCraftBandHexagon, f_s備考}
            rowtbl編みかたRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl編みかたRow)
            Return rowtbl編みかたRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByf_s編みかた名f_iひも番号(ByVal f_s編みかた名 As String, ByVal f_iひも番号 As Short) As tbl編みかたRow
            Return CType(Me.Rows.Find(New Object() {f_s編みかた名, f_iひも番号}),tbl編みかたRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl編みかたDataTable = CType(MyBase.Clone,tbl編みかたDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl編みかたDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnf_s編みかた名 = MyBase.Columns("f_s編みかた名")
            Me.columnf_iひも番号 = MyBase.Columns("f_iひも番号")
            Me.columnf_s編みひも名 = MyBase.Columns("f_s編みひも名")
            Me.columnf_b縁専用区分 = MyBase.Columns("f_b縁専用区分")
            Me.columnf_b底使用区分 = MyBase.Columns("f_b底使用区分")
            Me.columnf_i周あたり段数 = MyBase.Columns("f_i周あたり段数")
            Me.columnf_i本幅初期値 = MyBase.Columns("f_i本幅初期値")
            Me.columnf_iひも数 = MyBase.Columns("f_iひも数")
            Me.columnf_b周連続区分 = MyBase.Columns("f_b周連続区分")
            Me.columnf_d高さ比率対ひも幅 = MyBase.Columns("f_d高さ比率対ひも幅")
            Me.columnf_d垂直ひも長比率対ひも幅 = MyBase.Columns("f_d垂直ひも長比率対ひも幅")
            Me.columnf_dひも長比率対周長 = MyBase.Columns("f_dひも長比率対周長")
            Me.columnf_dひも長加算1目あたり = MyBase.Columns("f_dひも長加算1目あたり")
            Me.columnf_dひも1幅係数1目あたり = MyBase.Columns("f_dひも1幅係数1目あたり")
            Me.columnf_dひも長加算1周あたり = MyBase.Columns("f_dひも長加算1周あたり")
            Me.columnf_dひも長加算ひもあたり = MyBase.Columns("f_dひも長加算ひもあたり")
            Me.columnf_dひも長加算初期値 = MyBase.Columns("f_dひも長加算初期値")
            Me.columnf_b集計対象外区分初期値 = MyBase.Columns("f_b集計対象外区分初期値")
            Me.columnf_d厚さ = MyBase.Columns("f_d厚さ")
            Me.columnf_bCraftBandMesh = MyBase.Columns("f_bCraftBandMesh")
            Me.columnf_bCraftBandSquare45 = MyBase.Columns("f_bCraftBandSquare45")
            Me.columnf_bCraftBandKnot = MyBase.Columns("f_bCraftBandKnot")
            Me.columnf_bCraftBandSquare = MyBase.Columns("f_bCraftBandSquare")
            Me.columnf_bCraftBandHexagon = MyBase.Columns("f_bCraftBandHexagon")
            Me.columnf_s備考 = MyBase.Columns("f_s備考")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnf_s編みかた名 = New Global.System.Data.DataColumn("f_s編みかた名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s編みかた名)
            Me.columnf_iひも番号 = New Global.System.Data.DataColumn("f_iひも番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iひも番号)
            Me.columnf_s編みひも名 = New Global.System.Data.DataColumn("f_s編みひも名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s編みひも名)
            Me.columnf_b縁専用区分 = New Global.System.Data.DataColumn("f_b縁専用区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b縁専用区分)
            Me.columnf_b底使用区分 = New Global.System.Data.DataColumn("f_b底使用区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b底使用区分)
            Me.columnf_i周あたり段数 = New Global.System.Data.DataColumn("f_i周あたり段数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i周あたり段数)
            Me.columnf_i本幅初期値 = New Global.System.Data.DataColumn("f_i本幅初期値", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i本幅初期値)
            Me.columnf_iひも数 = New Global.System.Data.DataColumn("f_iひも数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iひも数)
            Me.columnf_b周連続区分 = New Global.System.Data.DataColumn("f_b周連続区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b周連続区分)
            Me.columnf_d高さ比率対ひも幅 = New Global.System.Data.DataColumn("f_d高さ比率対ひも幅", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d高さ比率対ひも幅)
            Me.columnf_d垂直ひも長比率対ひも幅 = New Global.System.Data.DataColumn("f_d垂直ひも長比率対ひも幅", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d垂直ひも長比率対ひも幅)
            Me.columnf_dひも長比率対周長 = New Global.System.Data.DataColumn("f_dひも長比率対周長", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長比率対周長)
            Me.columnf_dひも長加算1目あたり = New Global.System.Data.DataColumn("f_dひも長加算1目あたり", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長加算1目あたり)
            Me.columnf_dひも1幅係数1目あたり = New Global.System.Data.DataColumn("f_dひも1幅係数1目あたり", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも1幅係数1目あたり)
            Me.columnf_dひも長加算1周あたり = New Global.System.Data.DataColumn("f_dひも長加算1周あたり", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長加算1周あたり)
            Me.columnf_dひも長加算ひもあたり = New Global.System.Data.DataColumn("f_dひも長加算ひもあたり", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長加算ひもあたり)
            Me.columnf_dひも長加算初期値 = New Global.System.Data.DataColumn("f_dひも長加算初期値", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長加算初期値)
            Me.columnf_b集計対象外区分初期値 = New Global.System.Data.DataColumn("f_b集計対象外区分初期値", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b集計対象外区分初期値)
            Me.columnf_d厚さ = New Global.System.Data.DataColumn("f_d厚さ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d厚さ)
            Me.columnf_bCraftBandMesh = New Global.System.Data.DataColumn("f_bCraftBandMesh", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_bCraftBandMesh)
            Me.columnf_bCraftBandSquare45 = New Global.System.Data.DataColumn("f_bCraftBandSquare45", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_bCraftBandSquare45)
            Me.columnf_bCraftBandKnot = New Global.System.Data.DataColumn("f_bCraftBandKnot", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_bCraftBandKnot)
            Me.columnf_bCraftBandSquare = New Global.System.Data.DataColumn("f_bCraftBandSquare", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_bCraftBandSquare)
            Me.columnf_bCraftBandHexagon = New Global.System.Data.DataColumn("f_bCraftBandHexagon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_bCraftBandHexagon)
            Me.columnf_s備考 = New Global.System.Data.DataColumn("f_s備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s備考)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("tbl編みかたPKey", New Global.System.Data.DataColumn() {Me.columnf_s編みかた名, Me.columnf_iひも番号}, true))
            Me.columnf_s編みかた名.AllowDBNull = false
            Me.columnf_s編みかた名.Caption = "編みかた名"
            Me.columnf_s編みかた名.DefaultValue = CType("",String)
            Me.columnf_iひも番号.AllowDBNull = false
            Me.columnf_iひも番号.DefaultValue = CType(1,Short)
            Me.columnf_s編みひも名.AllowDBNull = false
            Me.columnf_s編みひも名.DefaultValue = CType("",String)
            Me.columnf_b縁専用区分.DefaultValue = CType(false,Boolean)
            Me.columnf_b底使用区分.DefaultValue = CType(false,Boolean)
            Me.columnf_i周あたり段数.DefaultValue = CType(1,Short)
            Me.columnf_i本幅初期値.DefaultValue = CType(0,Short)
            Me.columnf_iひも数.DefaultValue = CType(1,Short)
            Me.columnf_b周連続区分.DefaultValue = CType(false,Boolean)
            Me.columnf_d高さ比率対ひも幅.DefaultValue = CType(1,Double)
            Me.columnf_d垂直ひも長比率対ひも幅.DefaultValue = CType(1,Double)
            Me.columnf_dひも長比率対周長.DefaultValue = CType(1,Double)
            Me.columnf_dひも長加算1目あたり.DefaultValue = CType(0,Double)
            Me.columnf_dひも1幅係数1目あたり.DefaultValue = CType(0,Double)
            Me.columnf_dひも長加算1周あたり.DefaultValue = CType(0,Double)
            Me.columnf_dひも長加算ひもあたり.DefaultValue = CType(0,Double)
            Me.columnf_dひも長加算初期値.DefaultValue = CType(0,Double)
            Me.columnf_b集計対象外区分初期値.DefaultValue = CType(false,Boolean)
            Me.columnf_d厚さ.DefaultValue = CType(0,Double)
            Me.columnf_bCraftBandMesh.DefaultValue = CType(true,Boolean)
            Me.columnf_bCraftBandSquare45.DefaultValue = CType(true,Boolean)
            Me.columnf_bCraftBandKnot.DefaultValue = CType(true,Boolean)
            Me.columnf_bCraftBandSquare.DefaultValue = CType(true,Boolean)
            Me.columnf_bCraftBandHexagon.DefaultValue = CType(true,Boolean)
            Me.columnf_s備考.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newtbl編みかたRow() As tbl編みかたRow
            Return CType(Me.NewRow,tbl編みかたRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl編みかたRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl編みかたRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl編みかたRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl編みかたRowChanged(Me, New tbl編みかたRowChangeEvent(CType(e.Row,tbl編みかたRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl編みかたRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl編みかたRowChanging(Me, New tbl編みかたRowChangeEvent(CType(e.Row,tbl編みかたRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl編みかたRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl編みかたRowDeleted(Me, New tbl編みかたRowChangeEvent(CType(e.Row,tbl編みかたRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl編みかたRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl編みかたRowDeleting(Me, New tbl編みかたRowChangeEvent(CType(e.Row,tbl編みかたRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removetbl編みかたRow(ByVal row As tbl編みかたRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dstMasterTables = New dstMasterTables()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tbl編みかたDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
