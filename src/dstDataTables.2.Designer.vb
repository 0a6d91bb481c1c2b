Option Strict Off
Option Explicit On

Partial Public Class dstDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl目標寸法DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl目標寸法Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub Addtbl目標寸法Row(ByVal row As tbl目標寸法Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function Addtbl目標寸法Row( _
                    ByVal f_sバンドの種類名 As String,  _
                    ByVal f_b内側区分 As Boolean,  _
                    ByVal f_d横寸法 As Double,  _
                    ByVal f_d縦寸法 As Double,  _
                    ByVal f_d高さ寸法 As Double,  _
                    ByVal f_s基本色 As String,  _
                    ByVal f_i基本のひも幅 As Short,  _
                    ByVal f_sメモ As String,  _
                    ByVal f_sタイトル As String,  _
                    ByVal f_s作成者 As String,  _
                    ByVal f_sバージョン As String,  _
                    ByVal f_s単位 As String,  _
                    ByVal f_sEXE名 As String) As tbl目標寸法Row
            Dim rowtbl目標寸法Row As tbl目標寸法Row = CType(Me.NewRow,tbl目標寸法Row)
            Dim columnValuesArray() As Object = New Object() {f_sバンドの種類名, f_b内側区分, f_d横寸法, f_d縦寸法, f_d高さ寸法, f_s基本色, f_i基本のひも幅, f_sメモ, f_sタイトル, f_s作成者, f_sバージョン, f_s単位, f_sEXE名}
            rowtbl目標寸法Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl目標寸法Row)
            Return rowtbl目標寸法Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl目標寸法DataTable = CType(MyBase.Clone,tbl目標寸法DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl目標寸法DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnf_sバンドの種類名 = MyBase.Columns("f_sバンドの種類名")
            Me.columnf_b内側区分 = MyBase.Columns("f_b内側区分")
            Me.columnf_d横寸法 = MyBase.Columns("f_d横寸法")
            Me.columnf_d縦寸法 = MyBase.Columns("f_d縦寸法")
            Me.columnf_d高さ寸法 = MyBase.Columns("f_d高さ寸法")
            Me.columnf_s基本色 = MyBase.Columns("f_s基本色")
            Me.columnf_i基本のひも幅 = MyBase.Columns("f_i基本のひも幅")
            Me.columnf_sメモ = MyBase.Columns("f_sメモ")
            Me.columnf_sタイトル = MyBase.Columns("f_sタイトル")
            Me.columnf_s作成者 = MyBase.Columns("f_s作成者")
            Me.columnf_sバージョン = MyBase.Columns("f_sバージョン")
            Me.columnf_s単位 = MyBase.Columns("f_s単位")
            Me.columnf_sEXE名 = MyBase.Columns("f_sEXE名")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnf_sバンドの種類名 = New Global.System.Data.DataColumn("f_sバンドの種類名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sバンドの種類名)
            Me.columnf_b内側区分 = New Global.System.Data.DataColumn("f_b内側区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b内側区分)
            Me.columnf_d横寸法 = New Global.System.Data.DataColumn("f_d横寸法", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d横寸法)
            Me.columnf_d縦寸法 = New Global.System.Data.DataColumn("f_d縦寸法", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d縦寸法)
            Me.columnf_d高さ寸法 = New Global.System.Data.DataColumn("f_d高さ寸法", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d高さ寸法)
            Me.columnf_s基本色 = New Global.System.Data.DataColumn("f_s基本色", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s基本色)
            Me.columnf_i基本のひも幅 = New Global.System.Data.DataColumn("f_i基本のひも幅", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i基本のひも幅)
            Me.columnf_sメモ = New Global.System.Data.DataColumn("f_sメモ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sメモ)
            Me.columnf_sタイトル = New Global.System.Data.DataColumn("f_sタイトル", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sタイトル)
            Me.columnf_s作成者 = New Global.System.Data.DataColumn("f_s作成者", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s作成者)
            Me.columnf_sバージョン = New Global.System.Data.DataColumn("f_sバージョン", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sバージョン)
            Me.columnf_s単位 = New Global.System.Data.DataColumn("f_s単位", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s単位)
            Me.columnf_sEXE名 = New Global.System.Data.DataColumn("f_sEXE名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sEXE名)
            Me.columnf_sバンドの種類名.DefaultValue = CType("",String)
            Me.columnf_b内側区分.DefaultValue = CType(false,Boolean)
            Me.columnf_d横寸法.DefaultValue = CType(-1,Double)
            Me.columnf_d縦寸法.DefaultValue = CType(-1,Double)
            Me.columnf_d高さ寸法.DefaultValue = CType(-1,Double)
            Me.columnf_s基本色.DefaultValue = CType("",String)
            Me.columnf_i基本のひも幅.DefaultValue = CType(0,Short)
            Me.columnf_sメモ.DefaultValue = CType("",String)
            Me.columnf_sタイトル.DefaultValue = CType("",String)
            Me.columnf_s作成者.DefaultValue = CType("",String)
            Me.columnf_sバージョン.DefaultValue = CType("1.8.3",String)
            Me.columnf_s単位.DefaultValue = CType("",String)
            Me.columnf_sEXE名.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newtbl目標寸法Row() As tbl目標寸法Row
            Return CType(Me.NewRow,tbl目標寸法Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl目標寸法Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl目標寸法Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl目標寸法RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl目標寸法RowChanged(Me, New tbl目標寸法RowChangeEvent(CType(e.Row,tbl目標寸法Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl目標寸法RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl目標寸法RowChanging(Me, New tbl目標寸法RowChangeEvent(CType(e.Row,tbl目標寸法Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl目標寸法RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl目標寸法RowDeleted(Me, New tbl目標寸法RowChangeEvent(CType(e.Row,tbl目標寸法Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl目標寸法RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl目標寸法RowDeleting(Me, New tbl目標寸法RowChangeEvent(CType(e.Row,tbl目標寸法Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removetbl目標寸法Row(ByVal row As tbl目標寸法Row)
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
            attribute2.FixedValue = "tbl目標寸法DataTable"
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
    Partial Public Class tbl底_縦横DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl底_縦横Row)
        
        Private columnf_i長い横ひもの本数 As Global.System.Data.DataColumn
        
        Private columnf_i長い横ひも As Global.System.Data.DataColumn
        
        Private columnf_i短い横ひも As Global.System.Data.DataColumn
        
        Private columnf_i最上と最下の短いひも As Global.System.Data.DataColumn
        
        Private columnf_i最上と最下の短いひもの幅 As Global.System.Data.DataColumn
        
        Private columnf_d横ひも間のすき間 As Global.System.Data.DataColumn
        
        Private columnf_b補強ひも区分 As Global.System.Data.DataColumn
        
        Private columnf_s横ひものメモ As Global.System.Data.DataColumn
        
        Private columnf_b斜めの補強ひも区分 As Global.System.Data.DataColumn
        
        Private columnf_b斜めの補強ひも2区分 As Global.System.Data.DataColumn
        
        Private columnf_d垂直ひも長加算 As Global.System.Data.DataColumn
        
        Private columnf_i縦ひも As Global.System.Data.DataColumn
        
        Private columnf_i縦ひもの本数 As Global.System.Data.DataColumn
        
        Private columnf_dひとつのすき間の寸法 As Global.System.Data.DataColumn
        
        Private columnf_b始末ひも区分 As Global.System.Data.DataColumn
        
        Private columnf_s縦ひものメモ As Global.System.Data.DataColumn
        
        Private columnf_b楕円底個別設定 As Global.System.Data.DataColumn
        
        Private columnf_d楕円底円弧の半径加算 As Global.System.Data.DataColumn
        
        Private columnf_d楕円底周の加算 As Global.System.Data.DataColumn
        
        Private columnf_b展開区分 As Global.System.Data.DataColumn
        
        Private columnf_i横の四角数 As Global.System.Data.DataColumn
        
        Private columnf_i縦の四角数 As Global.System.Data.DataColumn
        
        Private columnf_d高さの四角数 As Global.System.Data.DataColumn
        
        Private columnf_dひも間のすき間 As Global.System.Data.DataColumn
        
        Private columnf_dひも長係数 As Global.System.Data.DataColumn
        
        Private columnf_dひも長加算 As Global.System.Data.DataColumn
        
        Private columnf_iコマ上側の縦ひも As Global.System.Data.DataColumn
        
        Private columnf_i左から何番目 As Global.System.Data.DataColumn
        
        Private columnf_i左から何番目2 As Global.System.Data.DataColumn
        
        Private columnf_i上から何番目 As Global.System.Data.DataColumn
        
        Private columnf_i高さのコマ数 As Global.System.Data.DataColumn
        
        Private columnf_i折り返しコマ数 As Global.System.Data.DataColumn
        
        Private columnf_dひも長加算_側面 As Global.System.Data.DataColumn
        
        Private columnf_d左端右端の目 As Global.System.Data.DataColumn
        
        Private columnf_d左端右端の目2 As Global.System.Data.DataColumn
        
        Private columnf_d上端下端の目 As Global.System.Data.DataColumn
        
        Private columnf_d最下段の目 As Global.System.Data.DataColumn
        
        Private columnf_i斜め60度ひも本数 As Global.System.Data.DataColumn
        
        Private columnf_i斜め120度ひも本数 As Global.System.Data.DataColumn
        
        Private columnf_b斜め同数区分 As Global.System.Data.DataColumn
        
        Private columnf_bクロスひも区分 As Global.System.Data.DataColumn
        
        Private columnf_b高さ調整区分 As Global.System.Data.DataColumn
        
        Private columnf_bひも中心区分 As Global.System.Data.DataColumn
        
        Private columnf_i織りタイプ As Global.System.Data.DataColumn
        
        Private columnf_iひも上下の高さ数 As Global.System.Data.DataColumn
        
        Private columnf_bひも上下1回区分 As Global.System.Data.DataColumn
        
        Private columnf_b折りカラー区分 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl底_縦横"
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
        Public ReadOnly Property f_i長い横ひもの本数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i長い横ひもの本数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i長い横ひもColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i長い横ひも
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i短い横ひもColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i短い横ひも
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i最上と最下の短いひもColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i最上と最下の短いひも
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i最上と最下の短いひもの幅Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i最上と最下の短いひもの幅
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d横ひも間のすき間Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d横ひも間のすき間
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_b補強ひも区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b補強ひも区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s横ひものメモColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s横ひものメモ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_b斜めの補強ひも区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b斜めの補強ひも区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_b斜めの補強ひも2区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b斜めの補強ひも2区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d垂直ひも長加算Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d垂直ひも長加算
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i縦ひもColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i縦ひも
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i縦ひもの本数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i縦ひもの本数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_dひとつのすき間の寸法Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひとつのすき間の寸法
            End Get
        End Property
        
    End Class
    
End Class
