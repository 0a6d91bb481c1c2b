Partial Public Class dstDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl差しひもDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl差しひもRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl差しひもRowDeleted As tbl差しひもRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addtbl差しひもRow(ByVal row As tbl差しひもRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addtbl差しひもRow( _
                    ByVal f_i番号 As Integer,  _
                    ByVal f_b有効区分 As Boolean,  _
                    ByVal f_i配置面 As Short,  _
                    ByVal f_i角度 As Short,  _
                    ByVal f_i中心点 As Short,  _
                    ByVal f_i何本幅 As Short,  _
                    ByVal f_s色 As String,  _
                    ByVal f_i開始位置 As Integer,  _
                    ByVal f_i何本ごと As Integer,  _
                    ByVal f_i同位置数 As Short,  _
                    ByVal f_i同位置順 As Short,  _
                    ByVal f_i差し位置 As Short,  _
                    ByVal f_dひも長 As Double,  _
                    ByVal f_dひも長加算 As Double,  _
                    ByVal f_d出力ひも長 As Double,  _
                    ByVal f_iひも本数 As Integer,  _
                    ByVal f_s記号 As String,  _
                    ByVal f_s無効理由 As String,  _
                    ByVal f_sメモ As String) As tbl差しひもRow
            Dim rowtbl差しひもRow As tbl差しひもRow = CType(Me.NewRow,tbl差しひもRow)
            Dim columnValuesArray() As Object = New Object() {f_i番号, f_b有効区分, f_i配置面, f_i角度, f_i中心点, f_i何本幅, f_s色, f_i開始位置, f_i何本ごと, f_i同位置数, f_i同位置順, f_i差し位置, f_dひも長, f_dひも長加算, f_d出力ひも長, f_iひも本数, f_s記号, f_s無効理由, f_sメモ}
            rowtbl差しひもRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl差しひもRow)
            Return rowtbl差しひもRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByf_i番号(ByVal f_i番号 As Integer) As tbl差しひもRow
            Return CType(Me.Rows.Find(New Object() {f_i番号}),tbl差しひもRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl差しひもDataTable = CType(MyBase.Clone,tbl差しひもDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl差しひもDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnf_i番号 = MyBase.Columns("f_i番号")
            Me.columnf_b有効区分 = MyBase.Columns("f_b有効区分")
            Me.columnf_i配置面 = MyBase.Columns("f_i配置面")
            Me.columnf_i角度 = MyBase.Columns("f_i角度")
            Me.columnf_i中心点 = MyBase.Columns("f_i中心点")
            Me.columnf_i何本幅 = MyBase.Columns("f_i何本幅")
            Me.columnf_s色 = MyBase.Columns("f_s色")
            Me.columnf_i開始位置 = MyBase.Columns("f_i開始位置")
            Me.columnf_i何本ごと = MyBase.Columns("f_i何本ごと")
            Me.columnf_i同位置数 = MyBase.Columns("f_i同位置数")
            Me.columnf_i同位置順 = MyBase.Columns("f_i同位置順")
            Me.columnf_i差し位置 = MyBase.Columns("f_i差し位置")
            Me.columnf_dひも長 = MyBase.Columns("f_dひも長")
            Me.columnf_dひも長加算 = MyBase.Columns("f_dひも長加算")
            Me.columnf_d出力ひも長 = MyBase.Columns("f_d出力ひも長")
            Me.columnf_iひも本数 = MyBase.Columns("f_iひも本数")
            Me.columnf_s記号 = MyBase.Columns("f_s記号")
            Me.columnf_s無効理由 = MyBase.Columns("f_s無効理由")
            Me.columnf_sメモ = MyBase.Columns("f_sメモ")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnf_i番号 = New Global.System.Data.DataColumn("f_i番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i番号)
            Me.columnf_b有効区分 = New Global.System.Data.DataColumn("f_b有効区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b有効区分)
            Me.columnf_i配置面 = New Global.System.Data.DataColumn("f_i配置面", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i配置面)
            Me.columnf_i角度 = New Global.System.Data.DataColumn("f_i角度", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i角度)
            Me.columnf_i中心点 = New Global.System.Data.DataColumn("f_i中心点", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i中心点)
            Me.columnf_i何本幅 = New Global.System.Data.DataColumn("f_i何本幅", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i何本幅)
            Me.columnf_s色 = New Global.System.Data.DataColumn("f_s色", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s色)
            Me.columnf_i開始位置 = New Global.System.Data.DataColumn("f_i開始位置", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i開始位置)
            Me.columnf_i何本ごと = New Global.System.Data.DataColumn("f_i何本ごと", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i何本ごと)
            Me.columnf_i同位置数 = New Global.System.Data.DataColumn("f_i同位置数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i同位置数)
            Me.columnf_i同位置順 = New Global.System.Data.DataColumn("f_i同位置順", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i同位置順)
            Me.columnf_i差し位置 = New Global.System.Data.DataColumn("f_i差し位置", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i差し位置)
            Me.columnf_dひも長 = New Global.System.Data.DataColumn("f_dひも長", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長)
            Me.columnf_dひも長加算 = New Global.System.Data.DataColumn("f_dひも長加算", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長加算)
            Me.columnf_d出力ひも長 = New Global.System.Data.DataColumn("f_d出力ひも長", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d出力ひも長)
            Me.columnf_iひも本数 = New Global.System.Data.DataColumn("f_iひも本数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iひも本数)
            Me.columnf_s記号 = New Global.System.Data.DataColumn("f_s記号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s記号)
            Me.columnf_s無効理由 = New Global.System.Data.DataColumn("f_s無効理由", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s無効理由)
            Me.columnf_sメモ = New Global.System.Data.DataColumn("f_sメモ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sメモ)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("tbl差しひもPKey", New Global.System.Data.DataColumn() {Me.columnf_i番号}, true))
            Me.columnf_i番号.AllowDBNull = false
            Me.columnf_i番号.Unique = true
            Me.columnf_i番号.DefaultValue = CType(0,Integer)
            Me.columnf_b有効区分.DefaultValue = false
            Me.columnf_i配置面.DefaultValue = CType(0,Short)
            Me.columnf_i角度.DefaultValue = CType(0,Short)
            Me.columnf_i中心点.DefaultValue = CType(0,Short)
            Me.columnf_i何本幅.DefaultValue = CType(1,Short)
            Me.columnf_s色.DefaultValue = CType("",String)
            Me.columnf_i開始位置.DefaultValue = CType(1,Integer)
            Me.columnf_i何本ごと.DefaultValue = CType(1,Integer)
            Me.columnf_i同位置数.DefaultValue = CType(0,Short)
            Me.columnf_i同位置順.DefaultValue = CType(0,Short)
            Me.columnf_i差し位置.DefaultValue = CType(0,Short)
            Me.columnf_dひも長.DefaultValue = CType(0,Double)
            Me.columnf_dひも長加算.DefaultValue = CType(0,Double)
            Me.columnf_d出力ひも長.DefaultValue = CType(0,Double)
            Me.columnf_iひも本数.DefaultValue = CType(0,Integer)
            Me.columnf_s記号.DefaultValue = CType("",String)
            Me.columnf_s無効理由.DefaultValue = CType("",String)
            Me.columnf_sメモ.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newtbl差しひもRow() As tbl差しひもRow
            Return CType(Me.NewRow,tbl差しひもRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl差しひもRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl差しひもRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl差しひもRowChanged(Me, New tbl差しひもRowChangeEvent(CType(e.Row,tbl差しひもRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl差しひもRowChanging(Me, New tbl差しひもRowChangeEvent(CType(e.Row,tbl差しひもRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl差しひもRowDeleted(Me, New tbl差しひもRowChangeEvent(CType(e.Row,tbl差しひもRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl差しひもRowDeleting(Me, New tbl差しひもRowChangeEvent(CType(e.Row,tbl差しひもRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removetbl差しひもRow(ByVal row As tbl差しひもRow)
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
            attribute2.FixedValue = "tbl差しひもDataTable"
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
    
    Partial Public Class tbl目標寸法Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl目標寸法 As tbl目標寸法DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl目標寸法 = CType(Me.Table,tbl目標寸法DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_sバンドの種類名() As String
            Get
                If Me.Isf_sバンドの種類名Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl目標寸法.f_sバンドの種類名Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl目標寸法.f_sバンドの種類名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b内側区分() As Boolean
            Get
                If Me.Isf_b内側区分Null Then
                    Return false
                Else
                    Return CType(Me(Me.tabletbl目標寸法.f_b内側区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl目標寸法.f_b内側区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d横寸法() As Double
            Get
                If Me.Isf_d横寸法Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletbl目標寸法.f_d横寸法Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl目標寸法.f_d横寸法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d縦寸法() As Double
            Get
                If Me.Isf_d縦寸法Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletbl目標寸法.f_d縦寸法Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl目標寸法.f_d縦寸法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d高さ寸法() As Double
            Get
                If Me.Isf_d高さ寸法Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletbl目標寸法.f_d高さ寸法Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl目標寸法.f_d高さ寸法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s基本色() As String
            Get
                If Me.Isf_s基本色Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl目標寸法.f_s基本色Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl目標寸法.f_s基本色Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i基本のひも幅() As Short
            Get
                If Me.Isf_i基本のひも幅Null Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl目標寸法.f_i基本のひも幅Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl目標寸法.f_i基本のひも幅Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_sメモ() As String
            Get
                If Me.Isf_sメモNull Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl目標寸法.f_sメモColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletbl目標寸法.f_sメモColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_sタイトル() As String
            Get
                If Me.Isf_sタイトルNull Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl目標寸法.f_sタイトルColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletbl目標寸法.f_sタイトルColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s作成者() As String
            Get
                If Me.Isf_s作成者Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl目標寸法.f_s作成者Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl目標寸法.f_s作成者Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_sバージョン() As String
            Get
                If Me.Isf_sバージョンNull Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl目標寸法.f_sバージョンColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletbl目標寸法.f_sバージョンColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s単位() As String
            Get
                If Me.Isf_s単位Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl目標寸法.f_s単位Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl目標寸法.f_s単位Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_sEXE名() As String
            Get
                If Me.Isf_sEXE名Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl目標寸法.f_sEXE名Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl目標寸法.f_sEXE名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_sバンドの種類名Null() As Boolean
            Return Me.IsNull(Me.tabletbl目標寸法.f_sバンドの種類名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_sバンドの種類名Null()
            Me(Me.tabletbl目標寸法.f_sバンドの種類名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b内側区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl目標寸法.f_b内側区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b内側区分Null()
            Me(Me.tabletbl目標寸法.f_b内側区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d横寸法Null() As Boolean
            Return Me.IsNull(Me.tabletbl目標寸法.f_d横寸法Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d横寸法Null()
            Me(Me.tabletbl目標寸法.f_d横寸法Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d縦寸法Null() As Boolean
            Return Me.IsNull(Me.tabletbl目標寸法.f_d縦寸法Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d縦寸法Null()
            Me(Me.tabletbl目標寸法.f_d縦寸法Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d高さ寸法Null() As Boolean
            Return Me.IsNull(Me.tabletbl目標寸法.f_d高さ寸法Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d高さ寸法Null()
            Me(Me.tabletbl目標寸法.f_d高さ寸法Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s基本色Null() As Boolean
            Return Me.IsNull(Me.tabletbl目標寸法.f_s基本色Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s基本色Null()
            Me(Me.tabletbl目標寸法.f_s基本色Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i基本のひも幅Null() As Boolean
            Return Me.IsNull(Me.tabletbl目標寸法.f_i基本のひも幅Column)
        End Function
        
    End Class
    
End Class
