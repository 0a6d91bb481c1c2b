Option Strict Off
Option Explicit On

Partial Public Class dstMasterTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl付属品DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl付属品Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl付属品RowChanged As tbl付属品RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl付属品RowDeleting As tbl付属品RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl付属品RowDeleted As tbl付属品RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addtbl付属品Row(ByVal row As tbl付属品Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addtbl付属品Row( _
                    ByVal f_s付属品名 As String,  _
                    ByVal f_iひも番号 As Short,  _
                    ByVal f_s付属品ひも名 As String,  _
                    ByVal f_b巻きひも区分 As Boolean,  _
                    ByVal f_i本幅初期値 As Short,  _
                    ByVal f_iひも数 As Short,  _
                    ByVal f_d長さ比率対ひも1 As Double,  _
                    ByVal f_d長さ加減対ひも1 As Double,  _
                    ByVal f_dひも長比率対長さ As Double,  _
                    ByVal f_dひも長加算 As Double,  _
                    ByVal f_d巻きの厚み As Double,  _
                    ByVal f_d巻き回数比率 As Double,  _
                    ByVal f_dひも長加算初期値 As Double,  _
                    ByVal f_b集計対象外区分初期値 As Boolean,  _
                    ByVal f_i描画形状 As Short,  _
                    ByVal f_i描画位置 As Short,  _
                    ByVal f_d描画厚初期値 As Double,  _
                    ByVal f_b描画区分初期値 As Boolean,  _
                    ByVal f_bCraftBandMesh As Boolean,  _
                    ByVal f_bCraftBandSquare45 As Boolean,  _
                    ByVal f_bCraftBandKnot As Boolean,  _
                    ByVal f_bCraftBandSquare As Boolean,  _
                    ByVal f_bCraftBandHexagon As Boolean,  _
                    ByVal f_s備考 As String) As tbl付属品Row
            Dim rowtbl付属品Row As tbl付属品Row = CType(Me.NewRow,tbl付属品Row)
            Dim columnValuesArray() As Object = New Object() {f_s付属品名, f_iひも番号, f_s付属品ひも名, f_b巻きひも区分, f_i本幅初期値, f_iひも数, f_d長さ比率対ひも1, f_d長さ加減対ひも1, f_dひも長比率対長さ, f_dひも長加算, f_d巻きの厚み, f_d巻き回数比率, f_dひも長加算初期値, f_b集計対象外区分初期値, f_i描画形状, f_i描画位置, f_d描画厚初期値, f_b描画区分初期値, f_bCraftBandMesh, f_bCraftBandSquare45, f_bCraftBandKnot, f_bCraftBandSquare, f_bCraftBandHexagon, f_s備考}
            rowtbl付属品Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl付属品Row)
            Return rowtbl付属品Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByf_s付属品名f_iひも番号(ByVal f_s付属品名 As String, ByVal f_iひも番号 As Short) As tbl付属品Row
            Return CType(Me.Rows.Find(New Object() {f_s付属品名, f_iひも番号}),tbl付属品Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl付属品DataTable = CType(MyBase.Clone,tbl付属品DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl付属品DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnf_s付属品名 = MyBase.Columns("f_s付属品名")
            Me.columnf_iひも番号 = MyBase.Columns("f_iひも番号")
            Me.columnf_s付属品ひも名 = MyBase.Columns("f_s付属品ひも名")
            Me.columnf_b巻きひも区分 = MyBase.Columns("f_b巻きひも区分")
            Me.columnf_i本幅初期値 = MyBase.Columns("f_i本幅初期値")
            Me.columnf_iひも数 = MyBase.Columns("f_iひも数")
            Me.columnf_d長さ比率対ひも1 = MyBase.Columns("f_d長さ比率対ひも1")
            Me.columnf_d長さ加減対ひも1 = MyBase.Columns("f_d長さ加減対ひも1")
            Me.columnf_dひも長比率対長さ = MyBase.Columns("f_dひも長比率対長さ")
            Me.columnf_dひも長加算 = MyBase.Columns("f_dひも長加算")
            Me.columnf_d巻きの厚み = MyBase.Columns("f_d巻きの厚み")
            Me.columnf_d巻き回数比率 = MyBase.Columns("f_d巻き回数比率")
            Me.columnf_dひも長加算初期値 = MyBase.Columns("f_dひも長加算初期値")
            Me.columnf_b集計対象外区分初期値 = MyBase.Columns("f_b集計対象外区分初期値")
            Me.columnf_i描画形状 = MyBase.Columns("f_i描画形状")
            Me.columnf_i描画位置 = MyBase.Columns("f_i描画位置")
            Me.columnf_d描画厚初期値 = MyBase.Columns("f_d描画厚初期値")
            Me.columnf_b描画区分初期値 = MyBase.Columns("f_b描画区分初期値")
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
            Me.columnf_s付属品名 = New Global.System.Data.DataColumn("f_s付属品名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s付属品名)
            Me.columnf_iひも番号 = New Global.System.Data.DataColumn("f_iひも番号", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iひも番号)
            Me.columnf_s付属品ひも名 = New Global.System.Data.DataColumn("f_s付属品ひも名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s付属品ひも名)
            Me.columnf_b巻きひも区分 = New Global.System.Data.DataColumn("f_b巻きひも区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b巻きひも区分)
            Me.columnf_i本幅初期値 = New Global.System.Data.DataColumn("f_i本幅初期値", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i本幅初期値)
            Me.columnf_iひも数 = New Global.System.Data.DataColumn("f_iひも数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iひも数)
            Me.columnf_d長さ比率対ひも1 = New Global.System.Data.DataColumn("f_d長さ比率対ひも1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d長さ比率対ひも1)
            Me.columnf_d長さ加減対ひも1 = New Global.System.Data.DataColumn("f_d長さ加減対ひも1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d長さ加減対ひも1)
            Me.columnf_dひも長比率対長さ = New Global.System.Data.DataColumn("f_dひも長比率対長さ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長比率対長さ)
            Me.columnf_dひも長加算 = New Global.System.Data.DataColumn("f_dひも長加算", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長加算)
            Me.columnf_d巻きの厚み = New Global.System.Data.DataColumn("f_d巻きの厚み", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d巻きの厚み)
            Me.columnf_d巻き回数比率 = New Global.System.Data.DataColumn("f_d巻き回数比率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d巻き回数比率)
            Me.columnf_dひも長加算初期値 = New Global.System.Data.DataColumn("f_dひも長加算初期値", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長加算初期値)
            Me.columnf_b集計対象外区分初期値 = New Global.System.Data.DataColumn("f_b集計対象外区分初期値", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b集計対象外区分初期値)
            Me.columnf_i描画形状 = New Global.System.Data.DataColumn("f_i描画形状", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i描画形状)
            Me.columnf_i描画位置 = New Global.System.Data.DataColumn("f_i描画位置", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i描画位置)
            Me.columnf_d描画厚初期値 = New Global.System.Data.DataColumn("f_d描画厚初期値", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d描画厚初期値)
            Me.columnf_b描画区分初期値 = New Global.System.Data.DataColumn("f_b描画区分初期値", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b描画区分初期値)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("tbl付属品PKey", New Global.System.Data.DataColumn() {Me.columnf_s付属品名, Me.columnf_iひも番号}, true))
            Me.columnf_s付属品名.AllowDBNull = false
            Me.columnf_s付属品名.DefaultValue = CType("",String)
            Me.columnf_iひも番号.AllowDBNull = false
            Me.columnf_iひも番号.DefaultValue = CType(1,Short)
            Me.columnf_s付属品ひも名.AllowDBNull = false
            Me.columnf_s付属品ひも名.DefaultValue = CType("",String)
            Me.columnf_b巻きひも区分.DefaultValue = CType(false,Boolean)
            Me.columnf_i本幅初期値.DefaultValue = CType(0,Short)
            Me.columnf_iひも数.DefaultValue = CType(1,Short)
            Me.columnf_d長さ比率対ひも1.DefaultValue = CType(1,Double)
            Me.columnf_d長さ加減対ひも1.DefaultValue = CType(0,Double)
            Me.columnf_dひも長比率対長さ.DefaultValue = CType(1,Double)
            Me.columnf_dひも長加算.DefaultValue = CType(0,Double)
            Me.columnf_d巻きの厚み.DefaultValue = CType(0,Double)
            Me.columnf_d巻き回数比率.DefaultValue = CType(1,Double)
            Me.columnf_dひも長加算初期値.DefaultValue = CType(0,Double)
            Me.columnf_b集計対象外区分初期値.DefaultValue = CType(false,Boolean)
            Me.columnf_i描画形状.DefaultValue = CType(0,Short)
            Me.columnf_i描画位置.DefaultValue = CType(0,Short)
            Me.columnf_d描画厚初期値.DefaultValue = CType(0,Double)
            Me.columnf_b描画区分初期値.DefaultValue = CType(false,Boolean)
            Me.columnf_bCraftBandMesh.DefaultValue = CType(true,Boolean)
            Me.columnf_bCraftBandSquare45.DefaultValue = CType(true,Boolean)
            Me.columnf_bCraftBandKnot.DefaultValue = CType(true,Boolean)
            Me.columnf_bCraftBandSquare.DefaultValue = CType(true,Boolean)
            Me.columnf_bCraftBandHexagon.DefaultValue = CType(true,Boolean)
            Me.columnf_s備考.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newtbl付属品Row() As tbl付属品Row
            Return CType(Me.NewRow,tbl付属品Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl付属品Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl付属品Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl付属品RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl付属品RowChanged(Me, New tbl付属品RowChangeEvent(CType(e.Row,tbl付属品Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl付属品RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl付属品RowChanging(Me, New tbl付属品RowChangeEvent(CType(e.Row,tbl付属品Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl付属品RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl付属品RowDeleted(Me, New tbl付属品RowChangeEvent(CType(e.Row,tbl付属品Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl付属品RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl付属品RowDeleting(Me, New tbl付属品RowChangeEvent(CType(e.Row,tbl付属品Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removetbl付属品Row(ByVal row As tbl付属品Row)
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
            attribute2.FixedValue = "tbl付属品DataTable"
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
    Partial Public Class tbl基本値DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl基本値Row)
        
        Private columnf_s単位 As Global.System.Data.DataColumn
        
        Private columnf_sバージョン As Global.System.Data.DataColumn
        
        Private columnf_s識別情報 As Global.System.Data.DataColumn
        
        Private columnf_s備考 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl基本値"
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
        Public ReadOnly Property f_s単位Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s単位
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_sバージョンColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_sバージョン
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s識別情報Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s識別情報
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl基本値Row
            Get
                Return CType(Me.Rows(index),tbl基本値Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl基本値RowChanging As tbl基本値RowChangeEventHandler
        
    End Class
    
End Class
