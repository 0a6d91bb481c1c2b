Partial Public Class dstDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl底_楕円DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl底_楕円Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d周長Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d周長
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl底_楕円Row
            Get
                Return CType(Me.Rows(index),tbl底_楕円Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addtbl底_楕円Row(ByVal row As tbl底_楕円Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addtbl底_楕円Row( _
                    ByVal f_i番号 As Integer,  _
                    ByVal f_b差しひも区分 As Boolean,  _
                    ByVal f_i差しひも本数 As Short,  _
                    ByVal f_i差しひも累計 As Integer,  _
                    ByVal f_i差しひも種 As Short,  _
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
                    ByVal f_d径 As Double,  _
                    ByVal f_d径の累計 As Double,  _
                    ByVal f_d円弧部分長 As Double,  _
                    ByVal f_d差しひも間のすき間 As Double,  _
                    ByVal f_d周長 As Double,  _
                    ByVal f_dひも長加算 As Double,  _
                    ByVal f_dひも長 As Double,  _
                    ByVal f_d連続ひも長 As Double,  _
                    ByVal f_iひも本数 As Integer,  _
                    ByVal f_s記号 As String,  _
                    ByVal f_sメモ As String) As tbl底_楕円Row
            Dim rowtbl底_楕円Row As tbl底_楕円Row = CType(Me.NewRow,tbl底_楕円Row)
            Dim columnValuesArray() As Object = New Object() {f_i番号, f_b差しひも区分, f_i差しひも本数, f_i差しひも累計, f_i差しひも種, f_s編みかた名, f_s編みひも名, f_iひも番号, f_bError, f_i何本幅, f_b集計対象外区分, f_i周数, f_s色, f_i段数, f_b周連続区分, f_b次周連続区分, f_d径, f_d径の累計, f_d円弧部分長, f_d差しひも間のすき間, f_d周長, f_dひも長加算, f_dひも長, f_d連続ひも長, f_iひも本数, f_s記号, f_sメモ}
            rowtbl底_楕円Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl底_楕円Row)
            Return rowtbl底_楕円Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByf_i番号f_iひも番号(ByVal f_i番号 As Integer, ByVal f_iひも番号 As Short) As tbl底_楕円Row
            Return CType(Me.Rows.Find(New Object() {f_i番号, f_iひも番号}),tbl底_楕円Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl底_楕円DataTable = CType(MyBase.Clone,tbl底_楕円DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl底_楕円DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnf_i番号 = MyBase.Columns("f_i番号")
            Me.columnf_b差しひも区分 = MyBase.Columns("f_b差しひも区分")
            Me.columnf_i差しひも本数 = MyBase.Columns("f_i差しひも本数")
            Me.columnf_i差しひも累計 = MyBase.Columns("f_i差しひも累計")
            Me.columnf_i差しひも種 = MyBase.Columns("f_i差しひも種")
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
            Me.columnf_d径 = MyBase.Columns("f_d径")
            Me.columnf_d径の累計 = MyBase.Columns("f_d径の累計")
            Me.columnf_d円弧部分長 = MyBase.Columns("f_d円弧部分長")
            Me.columnf_d差しひも間のすき間 = MyBase.Columns("f_d差しひも間のすき間")
            Me.columnf_d周長 = MyBase.Columns("f_d周長")
            Me.columnf_dひも長加算 = MyBase.Columns("f_dひも長加算")
            Me.columnf_dひも長 = MyBase.Columns("f_dひも長")
            Me.columnf_d連続ひも長 = MyBase.Columns("f_d連続ひも長")
            Me.columnf_iひも本数 = MyBase.Columns("f_iひも本数")
            Me.columnf_s記号 = MyBase.Columns("f_s記号")
            Me.columnf_sメモ = MyBase.Columns("f_sメモ")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnf_i番号 = New Global.System.Data.DataColumn("f_i番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i番号)
            Me.columnf_b差しひも区分 = New Global.System.Data.DataColumn("f_b差しひも区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b差しひも区分)
            Me.columnf_i差しひも本数 = New Global.System.Data.DataColumn("f_i差しひも本数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i差しひも本数)
            Me.columnf_i差しひも累計 = New Global.System.Data.DataColumn("f_i差しひも累計", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i差しひも累計)
            Me.columnf_i差しひも種 = New Global.System.Data.DataColumn("f_i差しひも種", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i差しひも種)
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
            Me.columnf_d径 = New Global.System.Data.DataColumn("f_d径", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d径)
            Me.columnf_d径の累計 = New Global.System.Data.DataColumn("f_d径の累計", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d径の累計)
            Me.columnf_d円弧部分長 = New Global.System.Data.DataColumn("f_d円弧部分長", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d円弧部分長)
            Me.columnf_d差しひも間のすき間 = New Global.System.Data.DataColumn("f_d差しひも間のすき間", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d差しひも間のすき間)
            Me.columnf_d周長 = New Global.System.Data.DataColumn("f_d周長", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d周長)
            Me.columnf_dひも長加算 = New Global.System.Data.DataColumn("f_dひも長加算", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長加算)
            Me.columnf_dひも長 = New Global.System.Data.DataColumn("f_dひも長", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長)
            Me.columnf_d連続ひも長 = New Global.System.Data.DataColumn("f_d連続ひも長", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d連続ひも長)
            Me.columnf_iひも本数 = New Global.System.Data.DataColumn("f_iひも本数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iひも本数)
            Me.columnf_s記号 = New Global.System.Data.DataColumn("f_s記号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s記号)
            Me.columnf_sメモ = New Global.System.Data.DataColumn("f_sメモ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sメモ)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("tbl底_楕円PKey", New Global.System.Data.DataColumn() {Me.columnf_i番号, Me.columnf_iひも番号}, true))
            Me.columnf_i番号.AllowDBNull = false
            Me.columnf_i番号.DefaultValue = CType(1,Integer)
            Me.columnf_b差しひも区分.DefaultValue = CType(false,Boolean)
            Me.columnf_i差しひも本数.DefaultValue = CType(0,Short)
            Me.columnf_i差しひも累計.DefaultValue = CType(0,Integer)
            Me.columnf_i差しひも種.DefaultValue = CType(0,Short)
            Me.columnf_s編みかた名.DefaultValue = CType("",String)
            Me.columnf_s編みひも名.DefaultValue = CType("",String)
            Me.columnf_iひも番号.AllowDBNull = false
            Me.columnf_iひも番号.DefaultValue = CType(1,Short)
            Me.columnf_bError.DefaultValue = CType(false,Boolean)
            Me.columnf_i何本幅.DefaultValue = CType(1,Short)
            Me.columnf_b集計対象外区分.DefaultValue = CType(false,Boolean)
            Me.columnf_i周数.DefaultValue = CType(1,Integer)
            Me.columnf_s色.DefaultValue = CType("",String)
            Me.columnf_b周連続区分.DefaultValue = CType(false,Boolean)
            Me.columnf_b次周連続区分.DefaultValue = CType(false,Boolean)
            Me.columnf_d径の累計.DefaultValue = CType(0.0R,Double)
            Me.columnf_dひも長加算.DefaultValue = CType(0.0R,Double)
            Me.columnf_d連続ひも長.DefaultValue = CType(0.0R,Double)
            Me.columnf_s記号.DefaultValue = CType("",String)
            Me.columnf_sメモ.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newtbl底_楕円Row() As tbl底_楕円Row
            Return CType(Me.NewRow,tbl底_楕円Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl底_楕円Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl底_楕円Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl底_楕円RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl底_楕円RowChanged(Me, New tbl底_楕円RowChangeEvent(CType(e.Row,tbl底_楕円Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl底_楕円RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl底_楕円RowChanging(Me, New tbl底_楕円RowChangeEvent(CType(e.Row,tbl底_楕円Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl底_楕円RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl底_楕円RowDeleted(Me, New tbl底_楕円RowChangeEvent(CType(e.Row,tbl底_楕円Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl底_楕円RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl底_楕円RowDeleting(Me, New tbl底_楕円RowChangeEvent(CType(e.Row,tbl底_楕円Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removetbl底_楕円Row(ByVal row As tbl底_楕円Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dstDataTables = New dstDataTables()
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
            attribute2.FixedValue = "tbl底_楕円DataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl側面DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl側面Row)
        
        Private columnf_i番号 As Global.System.Data.DataColumn
        
        Private columnf_s編みかた名 As Global.System.Data.DataColumn
        
        Private columnf_s編みひも名 As Global.System.Data.DataColumn
        
        Private columnf_iひも番号 As Global.System.Data.DataColumn
        
        Private columnf_bError As Global.System.Data.DataColumn
        
        Private columnf_i何本幅 As Global.System.Data.DataColumn
        
        Private columnf_b集計対象外区分 As Global.System.Data.DataColumn
        
        Private columnf_i周数 As Global.System.Data.DataColumn
        
        Private columnf_s色 As Global.System.Data.DataColumn
        
        Private columnf_i段数 As Global.System.Data.DataColumn
        
        Private columnf_b周連続区分 As Global.System.Data.DataColumn
        
        Private columnf_b次周連続区分 As Global.System.Data.DataColumn
        
        Private columnf_d高さ As Global.System.Data.DataColumn
        
        Private columnf_d高さ比率 As Global.System.Data.DataColumn
        
        Private columnf_d垂直ひも長 As Global.System.Data.DataColumn
        
        Private columnf_d周長 As Global.System.Data.DataColumn
        
        Private columnf_d周長比率対底の周 As Global.System.Data.DataColumn
        
        Private columnf_dひも長加算 As Global.System.Data.DataColumn
        
        Private columnf_dひも長 As Global.System.Data.DataColumn
        
        Private columnf_d厚さ As Global.System.Data.DataColumn
        
        Private columnf_d連続ひも長 As Global.System.Data.DataColumn
        
        Private columnf_iひも本数 As Global.System.Data.DataColumn
        
        Private columnf_s記号 As Global.System.Data.DataColumn
        
        Private columnf_sメモ As Global.System.Data.DataColumn
        
    End Class
    
End Class
