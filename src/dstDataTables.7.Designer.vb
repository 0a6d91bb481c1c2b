Partial Public Class dstDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl側面DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl側面Row)
        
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
            attribute2.FixedValue = "tbl側面DataTable"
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
    Partial Public Class tbl追加品DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl追加品Row)
        
        Private columnf_i番号 As Global.System.Data.DataColumn
        
        Private columnf_s付属品名 As Global.System.Data.DataColumn
        
        Private columnf_s付属品ひも名 As Global.System.Data.DataColumn
        
        Private columnf_iひも番号 As Global.System.Data.DataColumn
        
        Private columnf_bError As Global.System.Data.DataColumn
        
        Private columnf_b巻きひも区分 As Global.System.Data.DataColumn
        
        Private columnf_i何本幅 As Global.System.Data.DataColumn
        
        Private columnf_b集計対象外区分 As Global.System.Data.DataColumn
        
        Private columnf_i長さ参照 As Global.System.Data.DataColumn
        
        Private columnf_d縦対横比率 As Global.System.Data.DataColumn
        
        Private columnf_d長さ As Global.System.Data.DataColumn
        
        Private columnf_s座標 As Global.System.Data.DataColumn
        
        Private columnf_i点数 As Global.System.Data.DataColumn
        
        Private columnf_s色 As Global.System.Data.DataColumn
        
        Private columnf_dひも長加算 As Global.System.Data.DataColumn
        
        Private columnf_dひも長 As Global.System.Data.DataColumn
        
        Private columnf_d出力ひも長 As Global.System.Data.DataColumn
        
        Private columnf_iひも本数 As Global.System.Data.DataColumn
        
        Private columnf_s記号 As Global.System.Data.DataColumn
        
        Private columnf_b描画区分 As Global.System.Data.DataColumn
        
        Private columnf_i描画位置 As Global.System.Data.DataColumn
        
        Private columnf_d描画厚 As Global.System.Data.DataColumn
        
        Private columnf_i描画形状 As Global.System.Data.DataColumn
        
        Private columnf_bシステム区分 As Global.System.Data.DataColumn
        
        Private columnf_sメモ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl追加品"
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
        Public ReadOnly Property f_s付属品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s付属品名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s付属品ひも名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s付属品ひも名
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
        Public ReadOnly Property f_b巻きひも区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b巻きひも区分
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
        Public ReadOnly Property f_i長さ参照Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i長さ参照
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d縦対横比率Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d縦対横比率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d長さColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d長さ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s座標Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s座標
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i点数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i点数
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
        Public ReadOnly Property f_d出力ひも長Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d出力ひも長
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
        Public ReadOnly Property f_b描画区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b描画区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i描画位置Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i描画位置
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d描画厚Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d描画厚
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i描画形状Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i描画形状
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_bシステム区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_bシステム区分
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As tbl追加品Row
            Get
                Return CType(Me.Rows(index),tbl追加品Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl追加品RowChanging As tbl追加品RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl追加品RowChanged As tbl追加品RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl追加品RowDeleting As tbl追加品RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl追加品RowDeleted As tbl追加品RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addtbl追加品Row(ByVal row As tbl追加品Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addtbl追加品Row(ByVal f_i番号 As Integer, ByVal f_s付属品名 As String, ByVal f_s付属品ひも名 As String, ByVal f_iひも番号 As Short, ByVal f_bError As Boolean, ByVal f_b巻きひも区分 As Boolean, ByVal f_i何本幅 As Short, ByVal f_b集計対象外区分 As Boolean, ByVal f_i長さ参照 As Short, ByVal f_d縦対横比率 As Double, ByVal f_d長さ As Double, ByVal f_s座標 As String, ByVal f_i点数 As Integer, ByVal f_s色 As String, ByVal f_dひも長加算 As Double, ByVal f_dひも長 As Double, ByVal f_d出力ひも長 As Double, ByVal f_iひも本数 As Integer, ByVal f_s記号 As String, ByVal f_b描画区分 As Boolean, ByVal f_i描画位置 As Short, ByVal f_d描画厚 As Double, ByVal f_i描画形状 As Short, ByVal f_bシステム区分 As Boolean, ByVal f_sメモ As String) As tbl追加品Row
            Dim rowtbl追加品Row As tbl追加品Row = CType(Me.NewRow,tbl追加品Row)
            Dim columnValuesArray() As Object = New Object() {f_i番号, f_s付属品名, f_s付属品ひも名, f_iひも番号, f_bError, f_b巻きひも区分, f_i何本幅, f_b集計対象外区分, f_i長さ参照, f_d縦対横比率, f_d長さ, f_s座標, f_i点数, f_s色, f_dひも長加算, f_dひも長, f_d出力ひも長, f_iひも本数, f_s記号, f_b描画区分, f_i描画位置, f_d描画厚, f_i描画形状, f_bシステム区分, f_sメモ}
            rowtbl追加品Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl追加品Row)
            Return rowtbl追加品Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByf_i番号f_iひも番号(ByVal f_i番号 As Integer, ByVal f_iひも番号 As Short) As tbl追加品Row
            Return CType(Me.Rows.Find(New Object() {f_i番号, f_iひも番号}),tbl追加品Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl追加品DataTable = CType(MyBase.Clone,tbl追加品DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl追加品DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnf_i番号 = MyBase.Columns("f_i番号")
            Me.columnf_s付属品名 = MyBase.Columns("f_s付属品名")
            Me.columnf_s付属品ひも名 = MyBase.Columns("f_s付属品ひも名")
            Me.columnf_iひも番号 = MyBase.Columns("f_iひも番号")
            Me.columnf_bError = MyBase.Columns("f_bError")
            Me.columnf_b巻きひも区分 = MyBase.Columns("f_b巻きひも区分")
            Me.columnf_i何本幅 = MyBase.Columns("f_i何本幅")
            Me.columnf_b集計対象外区分 = MyBase.Columns("f_b集計対象外区分")
            Me.columnf_i長さ参照 = MyBase.Columns("f_i長さ参照")
            Me.columnf_d縦対横比率 = MyBase.Columns("f_d縦対横比率")
            Me.columnf_d長さ = MyBase.Columns("f_d長さ")
            Me.columnf_s座標 = MyBase.Columns("f_s座標")
            Me.columnf_i点数 = MyBase.Columns("f_i点数")
            Me.columnf_s色 = MyBase.Columns("f_s色")
            Me.columnf_dひも長加算 = MyBase.Columns("f_dひも長加算")
            Me.columnf_dひも長 = MyBase.Columns("f_dひも長")
            Me.columnf_d出力ひも長 = MyBase.Columns("f_d出力ひも長")
            Me.columnf_iひも本数 = MyBase.Columns("f_iひも本数")
            Me.columnf_s記号 = MyBase.Columns("f_s記号")
            Me.columnf_b描画区分 = MyBase.Columns("f_b描画区分")
            Me.columnf_i描画位置 = MyBase.Columns("f_i描画位置")
            Me.columnf_d描画厚 = MyBase.Columns("f_d描画厚")
            Me.columnf_i描画形状 = MyBase.Columns("f_i描画形状")
            Me.columnf_bシステム区分 = MyBase.Columns("f_bシステム区分")
            Me.columnf_sメモ = MyBase.Columns("f_sメモ")
        End Sub
        
    End Class
    
End Class
