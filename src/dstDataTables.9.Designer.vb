Option Strict Off
Option Explicit On

Partial Public Class dstDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl縦横展開DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl縦横展開Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl縦横展開RowDeleting As tbl縦横展開RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl縦横展開RowDeleted As tbl縦横展開RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addtbl縦横展開Row(ByVal row As tbl縦横展開Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addtbl縦横展開Row( _
                    ByVal f_iひも種 As Short,  _
                    ByVal f_i位置番号 As Integer,  _
                    ByVal f_sひも名 As String,  _
                    ByVal f_iひも番号 As Integer,  _
                    ByVal f_d長さ As Double,  _
                    ByVal f_dひも長 As Double,  _
                    ByVal f_s記号 As String,  _
                    ByVal f_i何本幅 As Short,  _
                    ByVal f_s色 As String,  _
                    ByVal f_d幅 As Double,  _
                    ByVal f_dひも長加算 As Double,  _
                    ByVal f_dひも長加算2 As Double,  _
                    ByVal f_d出力ひも長 As Double,  _
                    ByVal f_b外側区分 As Boolean,  _
                    ByVal f_b内側区分 As Boolean,  _
                    ByVal f_b外側区分2 As Boolean,  _
                    ByVal f_b内側区分2 As Boolean,  _
                    ByVal f_s色2 As String,  _
                    ByVal f_i描画種 As Short,  _
                    ByVal f_sメモ As String,  _
                    ByVal f_iVal1 As Integer,  _
                    ByVal f_iVal2 As Integer,  _
                    ByVal f_iVal3 As Integer,  _
                    ByVal f_iVal4 As Integer,  _
                    ByVal f_dVal1 As Double,  _
                    ByVal f_dVal2 As Double,  _
                    ByVal f_dVal3 As Double,  _
                    ByVal f_dVal4 As Double,  _
                    ByVal f_sVal1 As String,  _
                    ByVal f_sVal2 As String) As tbl縦横展開Row
            Dim rowtbl縦横展開Row As tbl縦横展開Row = CType(Me.NewRow,tbl縦横展開Row)
            Dim columnValuesArray() As Object = New Object() {f_iひも種, f_i位置番号, f_sひも名, f_iひも番号, f_d長さ, f_dひも長, f_s記号, f_i何本幅, f_s色, f_d幅, f_dひも長加算, f_dひも長加算2, f_d出力ひも長, f_b外側区分, f_b内側区分, f_b外側区分2, f_b内側区分2, f_s色2, f_i描画種, f_sメモ, f_iVal1, f_iVal2, f_iVal3, f_iVal4, f_dVal1, f_dVal2, f_dVal3, f_dVal4, f_sVal1, f_sVal2}
            rowtbl縦横展開Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl縦横展開Row)
            Return rowtbl縦横展開Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl縦横展開DataTable = CType(MyBase.Clone,tbl縦横展開DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl縦横展開DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnf_iひも種 = MyBase.Columns("f_iひも種")
            Me.columnf_i位置番号 = MyBase.Columns("f_i位置番号")
            Me.columnf_sひも名 = MyBase.Columns("f_sひも名")
            Me.columnf_iひも番号 = MyBase.Columns("f_iひも番号")
            Me.columnf_d長さ = MyBase.Columns("f_d長さ")
            Me.columnf_dひも長 = MyBase.Columns("f_dひも長")
            Me.columnf_s記号 = MyBase.Columns("f_s記号")
            Me.columnf_i何本幅 = MyBase.Columns("f_i何本幅")
            Me.columnf_s色 = MyBase.Columns("f_s色")
            Me.columnf_d幅 = MyBase.Columns("f_d幅")
            Me.columnf_dひも長加算 = MyBase.Columns("f_dひも長加算")
            Me.columnf_dひも長加算2 = MyBase.Columns("f_dひも長加算2")
            Me.columnf_d出力ひも長 = MyBase.Columns("f_d出力ひも長")
            Me.columnf_b外側区分 = MyBase.Columns("f_b外側区分")
            Me.columnf_b内側区分 = MyBase.Columns("f_b内側区分")
            Me.columnf_b外側区分2 = MyBase.Columns("f_b外側区分2")
            Me.columnf_b内側区分2 = MyBase.Columns("f_b内側区分2")
            Me.columnf_s色2 = MyBase.Columns("f_s色2")
            Me.columnf_i描画種 = MyBase.Columns("f_i描画種")
            Me.columnf_sメモ = MyBase.Columns("f_sメモ")
            Me.columnf_iVal1 = MyBase.Columns("f_iVal1")
            Me.columnf_iVal2 = MyBase.Columns("f_iVal2")
            Me.columnf_iVal3 = MyBase.Columns("f_iVal3")
            Me.columnf_iVal4 = MyBase.Columns("f_iVal4")
            Me.columnf_dVal1 = MyBase.Columns("f_dVal1")
            Me.columnf_dVal2 = MyBase.Columns("f_dVal2")
            Me.columnf_dVal3 = MyBase.Columns("f_dVal3")
            Me.columnf_dVal4 = MyBase.Columns("f_dVal4")
            Me.columnf_sVal1 = MyBase.Columns("f_sVal1")
            Me.columnf_sVal2 = MyBase.Columns("f_sVal2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnf_iひも種 = New Global.System.Data.DataColumn("f_iひも種", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iひも種)
            Me.columnf_i位置番号 = New Global.System.Data.DataColumn("f_i位置番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i位置番号)
            Me.columnf_sひも名 = New Global.System.Data.DataColumn("f_sひも名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sひも名)
            Me.columnf_iひも番号 = New Global.System.Data.DataColumn("f_iひも番号", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iひも番号)
            Me.columnf_d長さ = New Global.System.Data.DataColumn("f_d長さ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d長さ)
            Me.columnf_dひも長 = New Global.System.Data.DataColumn("f_dひも長", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長)
            Me.columnf_s記号 = New Global.System.Data.DataColumn("f_s記号", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s記号)
            Me.columnf_i何本幅 = New Global.System.Data.DataColumn("f_i何本幅", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i何本幅)
            Me.columnf_s色 = New Global.System.Data.DataColumn("f_s色", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s色)
            Me.columnf_d幅 = New Global.System.Data.DataColumn("f_d幅", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d幅)
            Me.columnf_dひも長加算 = New Global.System.Data.DataColumn("f_dひも長加算", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長加算)
            Me.columnf_dひも長加算2 = New Global.System.Data.DataColumn("f_dひも長加算2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長加算2)
            Me.columnf_d出力ひも長 = New Global.System.Data.DataColumn("f_d出力ひも長", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d出力ひも長)
            Me.columnf_b外側区分 = New Global.System.Data.DataColumn("f_b外側区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b外側区分)
            Me.columnf_b内側区分 = New Global.System.Data.DataColumn("f_b内側区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b内側区分)
            Me.columnf_b外側区分2 = New Global.System.Data.DataColumn("f_b外側区分2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b外側区分2)
            Me.columnf_b内側区分2 = New Global.System.Data.DataColumn("f_b内側区分2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b内側区分2)
            Me.columnf_s色2 = New Global.System.Data.DataColumn("f_s色2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s色2)
            Me.columnf_i描画種 = New Global.System.Data.DataColumn("f_i描画種", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i描画種)
            Me.columnf_sメモ = New Global.System.Data.DataColumn("f_sメモ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sメモ)
            Me.columnf_iVal1 = New Global.System.Data.DataColumn("f_iVal1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iVal1)
            Me.columnf_iVal2 = New Global.System.Data.DataColumn("f_iVal2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iVal2)
            Me.columnf_iVal3 = New Global.System.Data.DataColumn("f_iVal3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iVal3)
            Me.columnf_iVal4 = New Global.System.Data.DataColumn("f_iVal4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iVal4)
            Me.columnf_dVal1 = New Global.System.Data.DataColumn("f_dVal1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dVal1)
            Me.columnf_dVal2 = New Global.System.Data.DataColumn("f_dVal2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dVal2)
            Me.columnf_dVal3 = New Global.System.Data.DataColumn("f_dVal3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dVal3)
            Me.columnf_dVal4 = New Global.System.Data.DataColumn("f_dVal4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dVal4)
            Me.columnf_sVal1 = New Global.System.Data.DataColumn("f_sVal1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sVal1)
            Me.columnf_sVal2 = New Global.System.Data.DataColumn("f_sVal2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sVal2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("tbl縦横展開Key1", New Global.System.Data.DataColumn() {Me.columnf_iひも種, Me.columnf_iひも番号}, false))
            Me.columnf_iひも種.DefaultValue = CType(0,Short)
            Me.columnf_i位置番号.DefaultValue = CType(0,Integer)
            Me.columnf_sひも名.DefaultValue = CType("",String)
            Me.columnf_iひも番号.DefaultValue = CType(0,Integer)
            Me.columnf_d長さ.DefaultValue = CType(0,Double)
            Me.columnf_dひも長.DefaultValue = CType(0,Double)
            Me.columnf_s記号.DefaultValue = CType("",String)
            Me.columnf_i何本幅.DefaultValue = CType(0,Short)
            Me.columnf_s色.DefaultValue = CType("",String)
            Me.columnf_d幅.DefaultValue = CType(0,Double)
            Me.columnf_dひも長加算.DefaultValue = CType(0,Double)
            Me.columnf_dひも長加算2.DefaultValue = CType(0,Double)
            Me.columnf_d出力ひも長.DefaultValue = CType(0,Double)
            Me.columnf_b外側区分.DefaultValue = CType(false,Boolean)
            Me.columnf_b内側区分.DefaultValue = CType(false,Boolean)
            Me.columnf_b外側区分2.DefaultValue = CType(false,Boolean)
            Me.columnf_b内側区分2.DefaultValue = CType(false,Boolean)
            Me.columnf_s色2.DefaultValue = CType("",String)
            Me.columnf_i描画種.DefaultValue = CType(0,Short)
            Me.columnf_sメモ.DefaultValue = CType("",String)
            Me.columnf_iVal1.DefaultValue = CType(0,Integer)
            Me.columnf_iVal2.DefaultValue = CType(0,Integer)
            Me.columnf_iVal3.DefaultValue = CType(0,Integer)
            Me.columnf_iVal4.DefaultValue = CType(0,Integer)
            Me.columnf_dVal1.DefaultValue = CType(0,Double)
            Me.columnf_dVal2.DefaultValue = CType(0,Double)
            Me.columnf_dVal3.DefaultValue = CType(0,Double)
            Me.columnf_dVal4.DefaultValue = CType(0,Double)
            Me.columnf_sVal1.DefaultValue = CType("",String)
            Me.columnf_sVal2.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newtbl縦横展開Row() As tbl縦横展開Row
            Return CType(Me.NewRow,tbl縦横展開Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl縦横展開Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl縦横展開Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl縦横展開RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl縦横展開RowChanged(Me, New tbl縦横展開RowChangeEvent(CType(e.Row,tbl縦横展開Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl縦横展開RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl縦横展開RowChanging(Me, New tbl縦横展開RowChangeEvent(CType(e.Row,tbl縦横展開Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl縦横展開RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl縦横展開RowDeleted(Me, New tbl縦横展開RowChangeEvent(CType(e.Row,tbl縦横展開Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl縦横展開RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl縦横展開RowDeleting(Me, New tbl縦横展開RowChangeEvent(CType(e.Row,tbl縦横展開Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removetbl縦横展開Row(ByVal row As tbl縦横展開Row)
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
            attribute2.FixedValue = "tbl縦横展開DataTable"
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
    Partial Public Class tblひも上下DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblひも上下Row)
        
        Private columnf_i番号 As Global.System.Data.DataColumn
        
        Private columnf_i水平本数 As Global.System.Data.DataColumn
        
        Private columnf_i垂直本数 As Global.System.Data.DataColumn
        
        Private columnf_s上下 As Global.System.Data.DataColumn
        
        Private columnf_sメモ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblひも上下"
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
        Public ReadOnly Property f_i水平本数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i水平本数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i垂直本数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i垂直本数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s上下Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s上下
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblひも上下Row
            Get
                Return CType(Me.Rows(index),tblひも上下Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblひも上下RowChanging As tblひも上下RowChangeEventHandler
        
    End Class
    
End Class
