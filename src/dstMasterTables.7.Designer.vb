Option Strict Off
Option Explicit On

Partial Public Class dstMasterTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl描画色DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl描画色Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addtbl描画色Row( _
                    ByVal f_s色 As String,  _
                    ByVal f_sバンドの種類名 As String,  _
                    ByVal f_i赤 As Short,  _
                    ByVal f_i緑 As Short,  _
                    ByVal f_i青 As Short,  _
                    ByVal f_d線幅 As Double,  _
                    ByVal f_d中線幅 As Double,  _
                    ByVal f_i透明度 As Short,  _
                    ByVal f_s線色 As String,  _
                    ByVal f_s中線色 As String,  _
                    ByVal f_s画像情報 As String,  _
                    ByVal f_s画像文字列 As String,  _
                    ByVal f_s製品情報 As String,  _
                    ByVal f_s備考 As String) As tbl描画色Row
            Dim rowtbl描画色Row As tbl描画色Row = CType(Me.NewRow,tbl描画色Row)
            Dim columnValuesArray() As Object = New Object() {f_s色, f_sバンドの種類名, f_i赤, f_i緑, f_i青, f_d線幅, f_d中線幅, f_i透明度, f_s線色, f_s中線色, f_s画像情報, f_s画像文字列, f_s製品情報, f_s備考}
            rowtbl描画色Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl描画色Row)
            Return rowtbl描画色Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByf_s色f_sバンドの種類名(ByVal f_s色 As String, ByVal f_sバンドの種類名 As String) As tbl描画色Row
            Return CType(Me.Rows.Find(New Object() {f_s色, f_sバンドの種類名}),tbl描画色Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl描画色DataTable = CType(MyBase.Clone,tbl描画色DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl描画色DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnf_s色 = MyBase.Columns("f_s色")
            Me.columnf_sバンドの種類名 = MyBase.Columns("f_sバンドの種類名")
            Me.columnf_i赤 = MyBase.Columns("f_i赤")
            Me.columnf_i緑 = MyBase.Columns("f_i緑")
            Me.columnf_i青 = MyBase.Columns("f_i青")
            Me.columnf_d線幅 = MyBase.Columns("f_d線幅")
            Me.columnf_d中線幅 = MyBase.Columns("f_d中線幅")
            Me.columnf_i透明度 = MyBase.Columns("f_i透明度")
            Me.columnf_s線色 = MyBase.Columns("f_s線色")
            Me.columnf_s中線色 = MyBase.Columns("f_s中線色")
            Me.columnf_s画像情報 = MyBase.Columns("f_s画像情報")
            Me.columnf_s画像文字列 = MyBase.Columns("f_s画像文字列")
            Me.columnf_s製品情報 = MyBase.Columns("f_s製品情報")
            Me.columnf_s備考 = MyBase.Columns("f_s備考")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnf_s色 = New Global.System.Data.DataColumn("f_s色", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s色)
            Me.columnf_sバンドの種類名 = New Global.System.Data.DataColumn("f_sバンドの種類名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sバンドの種類名)
            Me.columnf_i赤 = New Global.System.Data.DataColumn("f_i赤", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i赤)
            Me.columnf_i緑 = New Global.System.Data.DataColumn("f_i緑", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i緑)
            Me.columnf_i青 = New Global.System.Data.DataColumn("f_i青", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i青)
            Me.columnf_d線幅 = New Global.System.Data.DataColumn("f_d線幅", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d線幅)
            Me.columnf_d中線幅 = New Global.System.Data.DataColumn("f_d中線幅", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d中線幅)
            Me.columnf_i透明度 = New Global.System.Data.DataColumn("f_i透明度", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i透明度)
            Me.columnf_s線色 = New Global.System.Data.DataColumn("f_s線色", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s線色)
            Me.columnf_s中線色 = New Global.System.Data.DataColumn("f_s中線色", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s中線色)
            Me.columnf_s画像情報 = New Global.System.Data.DataColumn("f_s画像情報", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s画像情報)
            Me.columnf_s画像文字列 = New Global.System.Data.DataColumn("f_s画像文字列", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s画像文字列)
            Me.columnf_s製品情報 = New Global.System.Data.DataColumn("f_s製品情報", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s製品情報)
            Me.columnf_s備考 = New Global.System.Data.DataColumn("f_s備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s備考)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnf_s色, Me.columnf_sバンドの種類名}, true))
            Me.columnf_s色.AllowDBNull = false
            Me.columnf_sバンドの種類名.AllowDBNull = false
            Me.columnf_sバンドの種類名.DefaultValue = CType("-",String)
            Me.columnf_i赤.DefaultValue = CType(0,Short)
            Me.columnf_i緑.DefaultValue = CType(0,Short)
            Me.columnf_i青.DefaultValue = CType(0,Short)
            Me.columnf_d線幅.DefaultValue = CType(1,Double)
            Me.columnf_d中線幅.DefaultValue = CType(0,Double)
            Me.columnf_i透明度.DefaultValue = CType(255,Short)
            Me.columnf_s線色.DefaultValue = CType("",String)
            Me.columnf_s中線色.DefaultValue = CType("",String)
            Me.columnf_s画像情報.DefaultValue = CType("",String)
            Me.columnf_s画像文字列.DefaultValue = CType("",String)
            Me.columnf_s製品情報.DefaultValue = CType("",String)
            Me.columnf_s備考.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newtbl描画色Row() As tbl描画色Row
            Return CType(Me.NewRow,tbl描画色Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl描画色Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl描画色Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl描画色RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl描画色RowChanged(Me, New tbl描画色RowChangeEvent(CType(e.Row,tbl描画色Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl描画色RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl描画色RowChanging(Me, New tbl描画色RowChangeEvent(CType(e.Row,tbl描画色Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl描画色RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl描画色RowDeleted(Me, New tbl描画色RowChangeEvent(CType(e.Row,tbl描画色Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl描画色RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl描画色RowDeleting(Me, New tbl描画色RowChangeEvent(CType(e.Row,tbl描画色Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removetbl描画色Row(ByVal row As tbl描画色Row)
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
            attribute2.FixedValue = "tbl描画色DataTable"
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
    Partial Public Class tblゲージDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblゲージRow)
        
        Private columnf_sバンドの種類名 As Global.System.Data.DataColumn
        
        Private columnf_i本幅 As Global.System.Data.DataColumn
        
        Private columnf_b実測値使用区分 As Global.System.Data.DataColumn
        
        Private columnf_dコマ寸法実測値 As Global.System.Data.DataColumn
        
        Private columnf_dコマ要尺実測値 As Global.System.Data.DataColumn
        
        Private columnf_s備考 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblゲージ"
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
        Public ReadOnly Property f_b実測値使用区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b実測値使用区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_dコマ寸法実測値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dコマ寸法実測値
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_dコマ要尺実測値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dコマ要尺実測値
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblゲージRow
            Get
                Return CType(Me.Rows(index),tblゲージRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblゲージRowChanging As tblゲージRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblゲージRowChanged As tblゲージRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblゲージRowDeleting As tblゲージRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblゲージRowDeleted As tblゲージRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddtblゲージRow(ByVal row As tblゲージRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddtblゲージRow( _
                    ByVal f_sバンドの種類名 As String,  _
                    ByVal f_i本幅 As Short,  _
                    ByVal f_b実測値使用区分 As Boolean,  _
                    ByVal f_dコマ寸法実測値 As Double,  _
                    ByVal f_dコマ要尺実測値 As Double,  _
                    ByVal f_s備考 As String) As tblゲージRow
            Dim rowtblゲージRow As tblゲージRow = CType(Me.NewRow,tblゲージRow)
            Dim columnValuesArray() As Object = New Object() {f_sバンドの種類名, f_i本幅, f_b実測値使用区分, f_dコマ寸法実測値, f_dコマ要尺実測値, f_s備考}
            rowtblゲージRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblゲージRow)
            Return rowtblゲージRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByf_sバンドの種類名f_i本幅(ByVal f_sバンドの種類名 As String, ByVal f_i本幅 As Short) As tblゲージRow
            Return CType(Me.Rows.Find(New Object() {f_sバンドの種類名, f_i本幅}),tblゲージRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblゲージDataTable = CType(MyBase.Clone,tblゲージDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblゲージDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnf_sバンドの種類名 = MyBase.Columns("f_sバンドの種類名")
            Me.columnf_i本幅 = MyBase.Columns("f_i本幅")
            Me.columnf_b実測値使用区分 = MyBase.Columns("f_b実測値使用区分")
            Me.columnf_dコマ寸法実測値 = MyBase.Columns("f_dコマ寸法実測値")
            Me.columnf_dコマ要尺実測値 = MyBase.Columns("f_dコマ要尺実測値")
            Me.columnf_s備考 = MyBase.Columns("f_s備考")
        End Sub
        
    End Class
    
End Class
