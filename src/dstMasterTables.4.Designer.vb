Option Strict Off
Option Explicit On

Partial Public Class dstMasterTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblバンドの種類DataTable
        Inherits Global.System.Data.TypedTableBase(Of tblバンドの種類Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnf_sバンドの種類名 = New Global.System.Data.DataColumn("f_sバンドの種類名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_sバンドの種類名)
            Me.columnf_i本幅 = New Global.System.Data.DataColumn("f_i本幅", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i本幅)
            Me.columnf_dバンド幅 = New Global.System.Data.DataColumn("f_dバンド幅", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dバンド幅)
            Me.columnf_i基本のひも幅 = New Global.System.Data.DataColumn("f_i基本のひも幅", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i基本のひも幅)
            Me.columnf_s長さと重さ = New Global.System.Data.DataColumn("f_s長さと重さ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s長さと重さ)
            Me.columnf_d短い横ひも長のばらつき = New Global.System.Data.DataColumn("f_d短い横ひも長のばらつき", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d短い横ひも長のばらつき)
            Me.columnf_d縦ひも間の最小間隔 = New Global.System.Data.DataColumn("f_d縦ひも間の最小間隔", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d縦ひも間の最小間隔)
            Me.columnf_d差しひもの径 = New Global.System.Data.DataColumn("f_d差しひもの径", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d差しひもの径)
            Me.columnf_d差しひも長加算初期値 = New Global.System.Data.DataColumn("f_d差しひも長加算初期値", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d差しひも長加算初期値)
            Me.columnf_d垂直ひも加算初期値 = New Global.System.Data.DataColumn("f_d垂直ひも加算初期値", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d垂直ひも加算初期値)
            Me.columnf_d底の厚さ = New Global.System.Data.DataColumn("f_d底の厚さ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d底の厚さ)
            Me.columnf_d立ち上げ時の四角底周の増分 = New Global.System.Data.DataColumn("f_d立ち上げ時の四角底周の増分", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d立ち上げ時の四角底周の増分)
            Me.columnf_d立ち上げ時の楕円底周の増分 = New Global.System.Data.DataColumn("f_d立ち上げ時の楕円底周の増分", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d立ち上げ時の楕円底周の増分)
            Me.columnf_d楕円底円弧の半径加算 = New Global.System.Data.DataColumn("f_d楕円底円弧の半径加算", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d楕円底円弧の半径加算)
            Me.columnf_d楕円底周の加算 = New Global.System.Data.DataColumn("f_d楕円底周の加算", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d楕円底周の加算)
            Me.columnf_dひも間のすき間初期値 = New Global.System.Data.DataColumn("f_dひも間のすき間初期値", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも間のすき間初期値)
            Me.columnf_dひも長係数初期値 = New Global.System.Data.DataColumn("f_dひも長係数初期値", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長係数初期値)
            Me.columnf_dひも長加算初期値 = New Global.System.Data.DataColumn("f_dひも長加算初期値", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長加算初期値)
            Me.columnf_s色リスト = New Global.System.Data.DataColumn("f_s色リスト", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s色リスト)
            Me.columnf_dコマ寸法係数a = New Global.System.Data.DataColumn("f_dコマ寸法係数a", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dコマ寸法係数a)
            Me.columnf_dコマ寸法係数b = New Global.System.Data.DataColumn("f_dコマ寸法係数b", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dコマ寸法係数b)
            Me.columnf_dコマ要尺係数a = New Global.System.Data.DataColumn("f_dコマ要尺係数a", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dコマ要尺係数a)
            Me.columnf_dコマ要尺係数b = New Global.System.Data.DataColumn("f_dコマ要尺係数b", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dコマ要尺係数b)
            Me.columnf_d四つ畳みひも長加算初期値 = New Global.System.Data.DataColumn("f_d四つ畳みひも長加算初期値", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d四つ畳みひも長加算初期値)
            Me.columnf_d目と数える端の目 = New Global.System.Data.DataColumn("f_d目と数える端の目", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d目と数える端の目)
            Me.columnf_s本幅の幅リスト = New Global.System.Data.DataColumn("f_s本幅の幅リスト", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s本幅の幅リスト)
            Me.columnf_s製品情報 = New Global.System.Data.DataColumn("f_s製品情報", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s製品情報)
            Me.columnf_s備考 = New Global.System.Data.DataColumn("f_s備考", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s備考)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("tblバンドの種類_PKey", New Global.System.Data.DataColumn() {Me.columnf_sバンドの種類名}, true))
            Me.columnf_sバンドの種類名.AllowDBNull = false
            Me.columnf_sバンドの種類名.Unique = true
            Me.columnf_i本幅.DefaultValue = CType(1,Short)
            Me.columnf_dバンド幅.DefaultValue = CType(1R,Double)
            Me.columnf_i基本のひも幅.DefaultValue = "0"
            Me.columnf_s長さと重さ.DefaultValue = ""
            Me.columnf_d短い横ひも長のばらつき.DefaultValue = CType(0R,Double)
            Me.columnf_d縦ひも間の最小間隔.DefaultValue = CType(0R,Double)
            Me.columnf_d差しひもの径.DefaultValue = CType(0R,Double)
            Me.columnf_d差しひも長加算初期値.DefaultValue = CType(0R,Double)
            Me.columnf_d垂直ひも加算初期値.DefaultValue = CType(0R,Double)
            Me.columnf_d底の厚さ.DefaultValue = CType(0R,Double)
            Me.columnf_d立ち上げ時の四角底周の増分.DefaultValue = CType(0R,Double)
            Me.columnf_d立ち上げ時の楕円底周の増分.DefaultValue = CType(0R,Double)
            Me.columnf_d楕円底円弧の半径加算.DefaultValue = CType(0R,Double)
            Me.columnf_d楕円底周の加算.DefaultValue = CType(0R,Double)
            Me.columnf_dひも間のすき間初期値.DefaultValue = CType(0R,Double)
            Me.columnf_dひも長係数初期値.DefaultValue = CType(1R,Double)
            Me.columnf_dひも長加算初期値.DefaultValue = CType(0R,Double)
            Me.columnf_s色リスト.Caption = "色リスト"
            Me.columnf_s色リスト.DefaultValue = ""
            Me.columnf_dコマ寸法係数a.DefaultValue = 0.95
            Me.columnf_dコマ寸法係数b.DefaultValue = 0.2
            Me.columnf_dコマ要尺係数a.DefaultValue = 0.98
            Me.columnf_dコマ要尺係数b.DefaultValue = 0.7
            Me.columnf_d四つ畳みひも長加算初期値.DefaultValue = CType(0R,Double)
            Me.columnf_d目と数える端の目.DefaultValue = CType(1R,Double)
            Me.columnf_s本幅の幅リスト.DefaultValue = ""
            Me.columnf_s製品情報.DefaultValue = ""
            Me.columnf_s備考.DefaultValue = ""
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newtblバンドの種類Row() As tblバンドの種類Row
            Return CType(Me.NewRow,tblバンドの種類Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblバンドの種類Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblバンドの種類Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblバンドの種類RowChangedEvent) Is Nothing) Then
                RaiseEvent tblバンドの種類RowChanged(Me, New tblバンドの種類RowChangeEvent(CType(e.Row,tblバンドの種類Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblバンドの種類RowChangingEvent) Is Nothing) Then
                RaiseEvent tblバンドの種類RowChanging(Me, New tblバンドの種類RowChangeEvent(CType(e.Row,tblバンドの種類Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblバンドの種類RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblバンドの種類RowDeleted(Me, New tblバンドの種類RowChangeEvent(CType(e.Row,tblバンドの種類Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblバンドの種類RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblバンドの種類RowDeleting(Me, New tblバンドの種類RowChangeEvent(CType(e.Row,tblバンドの種類Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removetblバンドの種類Row(ByVal row As tblバンドの種類Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dstMasterTables = New dstMasterTables
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblバンドの種類DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class tbl付属品DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl付属品Row)
        
        Private columnf_s付属品名 As Global.System.Data.DataColumn
        
        Private columnf_iひも番号 As Global.System.Data.DataColumn
        
        Private columnf_s付属品ひも名 As Global.System.Data.DataColumn
        
        Private columnf_b巻きひも区分 As Global.System.Data.DataColumn
        
        Private columnf_i本幅初期値 As Global.System.Data.DataColumn
        
        Private columnf_iひも数 As Global.System.Data.DataColumn
        
        Private columnf_d長さ比率対ひも1 As Global.System.Data.DataColumn
        
        Private columnf_d長さ加減対ひも1 As Global.System.Data.DataColumn
        
        Private columnf_dひも長比率対長さ As Global.System.Data.DataColumn
        
        Private columnf_dひも長加算 As Global.System.Data.DataColumn
        
        Private columnf_d巻きの厚み As Global.System.Data.DataColumn
        
        Private columnf_d巻き回数比率 As Global.System.Data.DataColumn
        
        Private columnf_dひも長加算初期値 As Global.System.Data.DataColumn
        
        Private columnf_b集計対象外区分初期値 As Global.System.Data.DataColumn
        
        Private columnf_i描画形状 As Global.System.Data.DataColumn
        
        Private columnf_i描画位置 As Global.System.Data.DataColumn
        
        Private columnf_d描画厚初期値 As Global.System.Data.DataColumn
        
        Private columnf_b描画区分初期値 As Global.System.Data.DataColumn
        
        Private columnf_bCraftBandMesh As Global.System.Data.DataColumn
        
        Private columnf_bCraftBandSquare45 As Global.System.Data.DataColumn
        
        Private columnf_bCraftBandKnot As Global.System.Data.DataColumn
        
        Private columnf_bCraftBandSquare As Global.System.Data.DataColumn
        
        Private columnf_bCraftBandHexagon As Global.System.Data.DataColumn
        
        Private columnf_s備考 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl付属品"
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
        Public ReadOnly Property f_s付属品名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s付属品名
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
        Public ReadOnly Property f_s付属品ひも名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s付属品ひも名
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
        Public ReadOnly Property f_i本幅初期値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i本幅初期値
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_iひも数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_iひも数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d長さ比率対ひも1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d長さ比率対ひも1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d長さ加減対ひも1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d長さ加減対ひも1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_dひも長比率対長さColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひも長比率対長さ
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
        Public ReadOnly Property f_d巻きの厚みColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d巻きの厚み
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d巻き回数比率Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d巻き回数比率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_dひも長加算初期値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひも長加算初期値
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_b集計対象外区分初期値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b集計対象外区分初期値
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
        Public ReadOnly Property f_i描画位置Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i描画位置
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d描画厚初期値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d描画厚初期値
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_b描画区分初期値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b描画区分初期値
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl付属品Row
            Get
                Return CType(Me.Rows(index),tbl付属品Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl付属品RowChanging As tbl付属品RowChangeEventHandler
        
    End Class
    
End Class
