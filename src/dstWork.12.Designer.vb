Option Strict Off
Option Explicit On

Partial Public Class dstWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblOriColorDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblOriColorRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblOriColorRowDeleting As tblOriColorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblOriColorRowDeleted As tblOriColorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddtblOriColorRow(ByVal row As tblOriColorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddtblOriColorRow(ByVal f_index As Integer, ByVal f_iPlate As Short, ByVal f_iPosition As Short, ByVal f_s面名 As String, ByVal f_s位置 As String, ByVal f_s色_45 As String, ByVal f_iひも種_45 As Short, ByVal f_sひも名_45 As String, ByVal f_iひも番号_45 As Short, ByVal f_bTerminal_45 As Boolean, ByVal f_s端_45 As String, ByVal f_dひも長加算_45 As Double, ByVal f_iゼロ面_45 As Short, ByVal f_sゼロ面名_45 As String, ByVal f_iゼロ位置_45 As Short, ByVal f_s色_135 As String, ByVal f_iひも種_135 As Short, ByVal f_sひも名_135 As String, ByVal f_iひも番号_135 As Short, ByVal f_bTerminal_135 As Boolean, ByVal f_s端_135 As String, ByVal f_dひも長加算_135 As Double, ByVal f_iゼロ面_135 As Short, ByVal f_sゼロ面名_135 As String, ByVal f_iゼロ位置_135 As Short, ByVal f_b外側_45 As Boolean, ByVal f_s外側色_45 As String, ByVal f_s外側色_135 As String, ByVal f_b外側_135 As Boolean, ByVal f_b内側_135 As Boolean, ByVal f_s内側色_135 As String, ByVal f_s内側色_45 As String, ByVal f_b内側_45 As Boolean, ByVal f_bEdited As Boolean) As tblOriColorRow
            Dim rowtblOriColorRow As tblOriColorRow = CType(Me.NewRow,tblOriColorRow)
            Dim columnValuesArray() As Object = New Object() {f_index, f_iPlate, f_iPosition, f_s面名, f_s位置, f_s色_45, f_iひも種_45, f_sひも名_45, f_iひも番号_45, f_bTerminal_45, f_s端_45, f_dひも長加算_45, f_iゼロ面_45, f_sゼロ面名_45, f_iゼロ位置_45, f_s色_135, f_iひも種_135, f_sひも名_135, f_iひも番号_135, f_bTerminal_135, f_s端_135, f_dひも長加算_135, f_iゼロ面_135, f_sゼロ面名_135, f_iゼロ位置_135, f_b外側_45, f_s外側色_45, f_s外側色_135, f_b外側_135, f_b内側_135, f_s内側色_135, f_s内側色_45, f_b内側_45, f_bEdited}
            rowtblOriColorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblOriColorRow)
            Return rowtblOriColorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByf_index(ByVal f_index As Integer) As tblOriColorRow
            Return CType(Me.Rows.Find(New Object() {f_index}),tblOriColorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblOriColorDataTable = CType(MyBase.Clone,tblOriColorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblOriColorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnf_index = MyBase.Columns("f_index")
            Me.columnf_iPlate = MyBase.Columns("f_iPlate")
            Me.columnf_iPosition = MyBase.Columns("f_iPosition")
            Me.columnf_s面名 = MyBase.Columns("f_s面名")
            Me.columnf_s位置 = MyBase.Columns("f_s位置")
            Me.columnf_s色_45 = MyBase.Columns("f_s色_45")
            Me.columnf_iひも種_45 = MyBase.Columns("f_iひも種_45")
            Me.columnf_sひも名_45 = MyBase.Columns("f_sひも名_45")
            Me.columnf_iひも番号_45 = MyBase.Columns("f_iひも番号_45")
            Me.columnf_bTerminal_45 = MyBase.Columns("f_bTerminal_45")
            Me.columnf_s端_45 = MyBase.Columns("f_s端_45")
            Me.columnf_dひも長加算_45 = MyBase.Columns("f_dひも長加算_45")
            Me.columnf_iゼロ面_45 = MyBase.Columns("f_iゼロ面_45")
            Me.columnf_sゼロ面名_45 = MyBase.Columns("f_sゼロ面名_45")
            Me.columnf_iゼロ位置_45 = MyBase.Columns("f_iゼロ位置_45")
            Me.columnf_s色_135 = MyBase.Columns("f_s色_135")
            Me.columnf_iひも種_135 = MyBase.Columns("f_iひも種_135")
            Me.columnf_sひも名_135 = MyBase.Columns("f_sひも名_135")
            Me.columnf_iひも番号_135 = MyBase.Columns("f_iひも番号_135")
            Me.columnf_bTerminal_135 = MyBase.Columns("f_bTerminal_135")
            Me.columnf_s端_135 = MyBase.Columns("f_s端_135")
            Me.columnf_dひも長加算_135 = MyBase.Columns("f_dひも長加算_135")
            Me.columnf_iゼロ面_135 = MyBase.Columns("f_iゼロ面_135")
            Me.columnf_sゼロ面名_135 = MyBase.Columns("f_sゼロ面名_135")
            Me.columnf_iゼロ位置_135 = MyBase.Columns("f_iゼロ位置_135")
            Me.columnf_b外側_45 = MyBase.Columns("f_b外側_45")
            Me.columnf_s外側色_45 = MyBase.Columns("f_s外側色_45")
            Me.columnf_s外側色_135 = MyBase.Columns("f_s外側色_135")
            Me.columnf_b外側_135 = MyBase.Columns("f_b外側_135")
            Me.columnf_b内側_135 = MyBase.Columns("f_b内側_135")
            Me.columnf_s内側色_135 = MyBase.Columns("f_s内側色_135")
            Me.columnf_s内側色_45 = MyBase.Columns("f_s内側色_45")
            Me.columnf_b内側_45 = MyBase.Columns("f_b内側_45")
            Me.columnf_bEdited = MyBase.Columns("f_bEdited")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnf_index = New Global.System.Data.DataColumn("f_index", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_index)
            Me.columnf_iPlate = New Global.System.Data.DataColumn("f_iPlate", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iPlate)
            Me.columnf_iPosition = New Global.System.Data.DataColumn("f_iPosition", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iPosition)
            Me.columnf_s面名 = New Global.System.Data.DataColumn("f_s面名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s面名)
            Me.columnf_s位置 = New Global.System.Data.DataColumn("f_s位置", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s位置)
            Me.columnf_s色_45 = New Global.System.Data.DataColumn("f_s色_45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s色_45)
            Me.columnf_iひも種_45 = New Global.System.Data.DataColumn("f_iひも種_45", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iひも種_45)
            Me.columnf_sひも名_45 = New Global.System.Data.DataColumn("f_sひも名_45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sひも名_45)
            Me.columnf_iひも番号_45 = New Global.System.Data.DataColumn("f_iひも番号_45", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iひも番号_45)
            Me.columnf_bTerminal_45 = New Global.System.Data.DataColumn("f_bTerminal_45", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_bTerminal_45)
            Me.columnf_s端_45 = New Global.System.Data.DataColumn("f_s端_45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s端_45)
            Me.columnf_dひも長加算_45 = New Global.System.Data.DataColumn("f_dひも長加算_45", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長加算_45)
            Me.columnf_iゼロ面_45 = New Global.System.Data.DataColumn("f_iゼロ面_45", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iゼロ面_45)
            Me.columnf_sゼロ面名_45 = New Global.System.Data.DataColumn("f_sゼロ面名_45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sゼロ面名_45)
            Me.columnf_iゼロ位置_45 = New Global.System.Data.DataColumn("f_iゼロ位置_45", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iゼロ位置_45)
            Me.columnf_s色_135 = New Global.System.Data.DataColumn("f_s色_135", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s色_135)
            Me.columnf_iひも種_135 = New Global.System.Data.DataColumn("f_iひも種_135", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iひも種_135)
            Me.columnf_sひも名_135 = New Global.System.Data.DataColumn("f_sひも名_135", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sひも名_135)
            Me.columnf_iひも番号_135 = New Global.System.Data.DataColumn("f_iひも番号_135", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iひも番号_135)
            Me.columnf_bTerminal_135 = New Global.System.Data.DataColumn("f_bTerminal_135", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_bTerminal_135)
            Me.columnf_s端_135 = New Global.System.Data.DataColumn("f_s端_135", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s端_135)
            Me.columnf_dひも長加算_135 = New Global.System.Data.DataColumn("f_dひも長加算_135", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長加算_135)
            Me.columnf_iゼロ面_135 = New Global.System.Data.DataColumn("f_iゼロ面_135", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iゼロ面_135)
            Me.columnf_sゼロ面名_135 = New Global.System.Data.DataColumn("f_sゼロ面名_135", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sゼロ面名_135)
            Me.columnf_iゼロ位置_135 = New Global.System.Data.DataColumn("f_iゼロ位置_135", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iゼロ位置_135)
            Me.columnf_b外側_45 = New Global.System.Data.DataColumn("f_b外側_45", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b外側_45)
            Me.columnf_s外側色_45 = New Global.System.Data.DataColumn("f_s外側色_45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s外側色_45)
            Me.columnf_s外側色_135 = New Global.System.Data.DataColumn("f_s外側色_135", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s外側色_135)
            Me.columnf_b外側_135 = New Global.System.Data.DataColumn("f_b外側_135", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b外側_135)
            Me.columnf_b内側_135 = New Global.System.Data.DataColumn("f_b内側_135", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b内側_135)
            Me.columnf_s内側色_135 = New Global.System.Data.DataColumn("f_s内側色_135", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s内側色_135)
            Me.columnf_s内側色_45 = New Global.System.Data.DataColumn("f_s内側色_45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s内側色_45)
            Me.columnf_b内側_45 = New Global.System.Data.DataColumn("f_b内側_45", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b内側_45)
            Me.columnf_bEdited = New Global.System.Data.DataColumn("f_bEdited", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_bEdited)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnf_index}, true))
            Me.columnf_index.AllowDBNull = false
            Me.columnf_index.Unique = true
            Me.columnf_index.DefaultValue = CType(0,Integer)
            Me.columnf_iPlate.DefaultValue = CType(0,Short)
            Me.columnf_iPosition.DefaultValue = CType(0,Short)
            Me.columnf_s面名.DefaultValue = CType("",String)
            Me.columnf_s位置.DefaultValue = CType("",String)
            Me.columnf_s色_45.DefaultValue = CType("",String)
            Me.columnf_iひも種_45.DefaultValue = CType(0,Short)
            Me.columnf_sひも名_45.DefaultValue = CType("",String)
            Me.columnf_iひも番号_45.DefaultValue = CType(0,Short)
            Me.columnf_bTerminal_45.DefaultValue = CType(false,Boolean)
            Me.columnf_s端_45.DefaultValue = CType("",String)
            Me.columnf_dひも長加算_45.DefaultValue = CType(0,Double)
            Me.columnf_iゼロ面_45.DefaultValue = CType(0,Short)
            Me.columnf_sゼロ面名_45.DefaultValue = CType("",String)
            Me.columnf_iゼロ位置_45.DefaultValue = CType(0,Short)
            Me.columnf_s色_135.DefaultValue = CType("",String)
            Me.columnf_iひも種_135.DefaultValue = CType(0,Short)
            Me.columnf_sひも名_135.DefaultValue = CType("",String)
            Me.columnf_iひも番号_135.DefaultValue = CType(0,Short)
            Me.columnf_bTerminal_135.DefaultValue = CType(false,Boolean)
            Me.columnf_s端_135.DefaultValue = CType("",String)
            Me.columnf_dひも長加算_135.DefaultValue = CType(0,Double)
            Me.columnf_iゼロ面_135.DefaultValue = CType(0,Short)
            Me.columnf_sゼロ面名_135.DefaultValue = CType("",String)
            Me.columnf_iゼロ位置_135.DefaultValue = CType(0,Short)
            Me.columnf_b外側_45.DefaultValue = CType(false,Boolean)
            Me.columnf_s外側色_45.DefaultValue = CType("",String)
            Me.columnf_s外側色_135.DefaultValue = CType("",String)
            Me.columnf_b外側_135.DefaultValue = CType(false,Boolean)
            Me.columnf_b内側_135.DefaultValue = CType(false,Boolean)
            Me.columnf_s内側色_135.DefaultValue = CType("",String)
            Me.columnf_s内側色_45.DefaultValue = CType("",String)
            Me.columnf_b内側_45.DefaultValue = CType(false,Boolean)
            Me.columnf_bEdited.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewtblOriColorRow() As tblOriColorRow
            Return CType(Me.NewRow,tblOriColorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblOriColorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblOriColorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblOriColorRowChanged(Me, New tblOriColorRowChangeEvent(CType(e.Row,tblOriColorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblOriColorRowChanging(Me, New tblOriColorRowChangeEvent(CType(e.Row,tblOriColorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblOriColorRowDeleted(Me, New tblOriColorRowChangeEvent(CType(e.Row,tblOriColorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblOriColorRowDeleting(Me, New tblOriColorRowChangeEvent(CType(e.Row,tblOriColorRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovetblOriColorRow(ByVal row As tblOriColorRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dstWork = New dstWork()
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
            attribute2.FixedValue = "tblOriColorDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblColorRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblColor As tblColorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblColor = CType(Me.Table,tblColorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Display() As String
            Get
                If Me.IsDisplayNull Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblColor.DisplayColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblColor.DisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Value() As String
            Get
                Return CType(Me(Me.tabletblColor.ValueColumn),String)
            End Get
            Set
                Me(Me.tabletblColor.ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDisplayNull() As Boolean
            Return Me.IsNull(Me.tabletblColor.DisplayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDisplayNull()
            Me(Me.tabletblColor.DisplayColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblLaneRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLane As tblLaneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLane = CType(Me.Table,tblLaneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Display() As String
            Get
                If Me.IsDisplayNull Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblLane.DisplayColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblLane.DisplayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Value() As Short
            Get
                Return CType(Me(Me.tabletblLane.ValueColumn),Short)
            End Get
            Set
                Me(Me.tabletblLane.ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDisplayNull() As Boolean
            Return Me.IsNull(Me.tabletblLane.DisplayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDisplayNull()
            Me(Me.tabletblLane.DisplayColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblGaugeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblGauge As tblGaugeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblGauge = CType(Me.Table,tblGaugeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_sバンドの種類名() As String
            Get
                Return CType(Me(Me.tabletblGauge.f_sバンドの種類名Column),String)
            End Get
            Set
                Me(Me.tabletblGauge.f_sバンドの種類名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i本幅() As Short
            Get
                Return CType(Me(Me.tabletblGauge.f_i本幅Column),Short)
            End Get
            Set
                Me(Me.tabletblGauge.f_i本幅Column) = value
            End Set
        End Property
        
    End Class
    
End Class
