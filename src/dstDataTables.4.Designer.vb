Option Strict Off
Option Explicit On

Partial Public Class dstDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl底_縦横DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl底_縦横Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnf_i長い横ひもの本数 = New Global.System.Data.DataColumn("f_i長い横ひもの本数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i長い横ひもの本数)
            Me.columnf_i長い横ひも = New Global.System.Data.DataColumn("f_i長い横ひも", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i長い横ひも)
            Me.columnf_i短い横ひも = New Global.System.Data.DataColumn("f_i短い横ひも", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i短い横ひも)
            Me.columnf_i最上と最下の短いひも = New Global.System.Data.DataColumn("f_i最上と最下の短いひも", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i最上と最下の短いひも)
            Me.columnf_i最上と最下の短いひもの幅 = New Global.System.Data.DataColumn("f_i最上と最下の短いひもの幅", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i最上と最下の短いひもの幅)
            Me.columnf_d横ひも間のすき間 = New Global.System.Data.DataColumn("f_d横ひも間のすき間", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d横ひも間のすき間)
            Me.columnf_b補強ひも区分 = New Global.System.Data.DataColumn("f_b補強ひも区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b補強ひも区分)
            Me.columnf_s横ひものメモ = New Global.System.Data.DataColumn("f_s横ひものメモ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s横ひものメモ)
            Me.columnf_b斜めの補強ひも区分 = New Global.System.Data.DataColumn("f_b斜めの補強ひも区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b斜めの補強ひも区分)
            Me.columnf_b斜めの補強ひも2区分 = New Global.System.Data.DataColumn("f_b斜めの補強ひも2区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b斜めの補強ひも2区分)
            Me.columnf_d垂直ひも長加算 = New Global.System.Data.DataColumn("f_d垂直ひも長加算", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d垂直ひも長加算)
            Me.columnf_i縦ひも = New Global.System.Data.DataColumn("f_i縦ひも", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i縦ひも)
            Me.columnf_i縦ひもの本数 = New Global.System.Data.DataColumn("f_i縦ひもの本数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i縦ひもの本数)
            Me.columnf_dひとつのすき間の寸法 = New Global.System.Data.DataColumn("f_dひとつのすき間の寸法", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひとつのすき間の寸法)
            Me.columnf_b始末ひも区分 = New Global.System.Data.DataColumn("f_b始末ひも区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b始末ひも区分)
            Me.columnf_s縦ひものメモ = New Global.System.Data.DataColumn("f_s縦ひものメモ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_s縦ひものメモ)
            Me.columnf_b楕円底個別設定 = New Global.System.Data.DataColumn("f_b楕円底個別設定", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b楕円底個別設定)
            Me.columnf_d楕円底円弧の半径加算 = New Global.System.Data.DataColumn("f_d楕円底円弧の半径加算", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d楕円底円弧の半径加算)
            Me.columnf_d楕円底周の加算 = New Global.System.Data.DataColumn("f_d楕円底周の加算", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d楕円底周の加算)
            Me.columnf_b展開区分 = New Global.System.Data.DataColumn("f_b展開区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b展開区分)
            Me.columnf_i横の四角数 = New Global.System.Data.DataColumn("f_i横の四角数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i横の四角数)
            Me.columnf_i縦の四角数 = New Global.System.Data.DataColumn("f_i縦の四角数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i縦の四角数)
            Me.columnf_d高さの四角数 = New Global.System.Data.DataColumn("f_d高さの四角数", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d高さの四角数)
            Me.columnf_dひも間のすき間 = New Global.System.Data.DataColumn("f_dひも間のすき間", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも間のすき間)
            Me.columnf_dひも長係数 = New Global.System.Data.DataColumn("f_dひも長係数", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長係数)
            Me.columnf_dひも長加算 = New Global.System.Data.DataColumn("f_dひも長加算", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長加算)
            Me.columnf_iコマ上側の縦ひも = New Global.System.Data.DataColumn("f_iコマ上側の縦ひも", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iコマ上側の縦ひも)
            Me.columnf_i左から何番目 = New Global.System.Data.DataColumn("f_i左から何番目", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i左から何番目)
            Me.columnf_i左から何番目2 = New Global.System.Data.DataColumn("f_i左から何番目2", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i左から何番目2)
            Me.columnf_i上から何番目 = New Global.System.Data.DataColumn("f_i上から何番目", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i上から何番目)
            Me.columnf_i高さのコマ数 = New Global.System.Data.DataColumn("f_i高さのコマ数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i高さのコマ数)
            Me.columnf_i折り返しコマ数 = New Global.System.Data.DataColumn("f_i折り返しコマ数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i折り返しコマ数)
            Me.columnf_dひも長加算_側面 = New Global.System.Data.DataColumn("f_dひも長加算_側面", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_dひも長加算_側面)
            Me.columnf_d左端右端の目 = New Global.System.Data.DataColumn("f_d左端右端の目", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d左端右端の目)
            Me.columnf_d左端右端の目2 = New Global.System.Data.DataColumn("f_d左端右端の目2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d左端右端の目2)
            Me.columnf_d上端下端の目 = New Global.System.Data.DataColumn("f_d上端下端の目", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d上端下端の目)
            Me.columnf_d最下段の目 = New Global.System.Data.DataColumn("f_d最下段の目", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_d最下段の目)
            Me.columnf_i斜め60度ひも本数 = New Global.System.Data.DataColumn("f_i斜め60度ひも本数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i斜め60度ひも本数)
            Me.columnf_i斜め120度ひも本数 = New Global.System.Data.DataColumn("f_i斜め120度ひも本数", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i斜め120度ひも本数)
            Me.columnf_b斜め同数区分 = New Global.System.Data.DataColumn("f_b斜め同数区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b斜め同数区分)
            Me.columnf_bクロスひも区分 = New Global.System.Data.DataColumn("f_bクロスひも区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_bクロスひも区分)
            Me.columnf_b高さ調整区分 = New Global.System.Data.DataColumn("f_b高さ調整区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b高さ調整区分)
            Me.columnf_bひも中心区分 = New Global.System.Data.DataColumn("f_bひも中心区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_bひも中心区分)
            Me.columnf_i織りタイプ = New Global.System.Data.DataColumn("f_i織りタイプ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_i織りタイプ)
            Me.columnf_iひも上下の高さ数 = New Global.System.Data.DataColumn("f_iひも上下の高さ数", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_iひも上下の高さ数)
            Me.columnf_bひも上下1回区分 = New Global.System.Data.DataColumn("f_bひも上下1回区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_bひも上下1回区分)
            Me.columnf_b折りカラー区分 = New Global.System.Data.DataColumn("f_b折りカラー区分", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_b折りカラー区分)
            Me.columnf_i長い横ひもの本数.DefaultValue = CType(0,Short)
            Me.columnf_i長い横ひも.DefaultValue = CType(0,Short)
            Me.columnf_i短い横ひも.DefaultValue = CType(0,Short)
            Me.columnf_i最上と最下の短いひも.DefaultValue = CType(0,Short)
            Me.columnf_i最上と最下の短いひもの幅.DefaultValue = CType(0,Short)
            Me.columnf_d横ひも間のすき間.DefaultValue = CType(0,Double)
            Me.columnf_b補強ひも区分.DefaultValue = CType(false,Boolean)
            Me.columnf_s横ひものメモ.DefaultValue = ""
            Me.columnf_b斜めの補強ひも区分.DefaultValue = CType(false,Boolean)
            Me.columnf_b斜めの補強ひも2区分.DefaultValue = CType(false,Boolean)
            Me.columnf_d垂直ひも長加算.DefaultValue = CType(0,Double)
            Me.columnf_i縦ひも.DefaultValue = CType(0,Short)
            Me.columnf_i縦ひもの本数.DefaultValue = CType(0,Short)
            Me.columnf_dひとつのすき間の寸法.DefaultValue = CType(-1,Double)
            Me.columnf_b始末ひも区分.DefaultValue = CType(true,Boolean)
            Me.columnf_s縦ひものメモ.DefaultValue = ""
            Me.columnf_b楕円底個別設定.DefaultValue = CType(false,Boolean)
            Me.columnf_d楕円底円弧の半径加算.DefaultValue = CType(0,Double)
            Me.columnf_d楕円底周の加算.DefaultValue = CType(0,Double)
            Me.columnf_b展開区分.DefaultValue = CType(false,Boolean)
            Me.columnf_i横の四角数.DefaultValue = CType(0,Integer)
            Me.columnf_i縦の四角数.DefaultValue = CType(0,Integer)
            Me.columnf_d高さの四角数.DefaultValue = CType(0,Double)
            Me.columnf_dひも間のすき間.DefaultValue = CType(0,Double)
            Me.columnf_dひも長係数.DefaultValue = CType(1,Double)
            Me.columnf_dひも長加算.DefaultValue = CType(0,Double)
            Me.columnf_iコマ上側の縦ひも.DefaultValue = CType(0,Short)
            Me.columnf_i左から何番目.DefaultValue = CType(0,Short)
            Me.columnf_i左から何番目2.DefaultValue = CType(0,Short)
            Me.columnf_i上から何番目.DefaultValue = CType(0,Short)
            Me.columnf_i高さのコマ数.DefaultValue = CType(0,Integer)
            Me.columnf_i折り返しコマ数.DefaultValue = CType(0,Short)
            Me.columnf_dひも長加算_側面.DefaultValue = CType(0,Double)
            Me.columnf_d左端右端の目.DefaultValue = CType(0,Double)
            Me.columnf_d左端右端の目2.DefaultValue = CType(0,Double)
            Me.columnf_d上端下端の目.DefaultValue = CType(0,Double)
            Me.columnf_d最下段の目.DefaultValue = CType(1,Double)
            Me.columnf_i斜め60度ひも本数.DefaultValue = CType(0,Short)
            Me.columnf_i斜め120度ひも本数.DefaultValue = CType(0,Short)
            Me.columnf_b斜め同数区分.DefaultValue = CType(true,Boolean)
            Me.columnf_bクロスひも区分.DefaultValue = CType(false,Boolean)
            Me.columnf_b高さ調整区分.DefaultValue = CType(false,Boolean)
            Me.columnf_bひも中心区分.DefaultValue = CType(false,Boolean)
            Me.columnf_i織りタイプ.DefaultValue = CType(0,Short)
            Me.columnf_iひも上下の高さ数.DefaultValue = CType(0,Integer)
            Me.columnf_bひも上下1回区分.DefaultValue = CType(false,Boolean)
            Me.columnf_b折りカラー区分.DefaultValue = CType(false,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Newtbl底_縦横Row() As tbl底_縦横Row
            Return CType(Me.NewRow,tbl底_縦横Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl底_縦横Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl底_縦横Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl底_縦横RowChangedEvent) Is Nothing) Then
                RaiseEvent tbl底_縦横RowChanged(Me, New tbl底_縦横RowChangeEvent(CType(e.Row,tbl底_縦横Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl底_縦横RowChangingEvent) Is Nothing) Then
                RaiseEvent tbl底_縦横RowChanging(Me, New tbl底_縦横RowChangeEvent(CType(e.Row,tbl底_縦横Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl底_縦横RowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl底_縦横RowDeleted(Me, New tbl底_縦横RowChangeEvent(CType(e.Row,tbl底_縦横Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl底_縦横RowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl底_縦横RowDeleting(Me, New tbl底_縦横RowChangeEvent(CType(e.Row,tbl底_縦横Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Removetbl底_縦横Row(ByVal row As tbl底_縦横Row)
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
            attribute2.FixedValue = "tbl底_縦横DataTable"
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
    Partial Public Class tbl底_楕円DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl底_楕円Row)
        
        Private columnf_i番号 As Global.System.Data.DataColumn
        
        Private columnf_b差しひも区分 As Global.System.Data.DataColumn
        
        Private columnf_i差しひも本数 As Global.System.Data.DataColumn
        
        Private columnf_i差しひも累計 As Global.System.Data.DataColumn
        
        Private columnf_i差しひも種 As Global.System.Data.DataColumn
        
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
        
        Private columnf_d径 As Global.System.Data.DataColumn
        
        Private columnf_d径の累計 As Global.System.Data.DataColumn
        
        Private columnf_d円弧部分長 As Global.System.Data.DataColumn
        
        Private columnf_d差しひも間のすき間 As Global.System.Data.DataColumn
        
        Private columnf_d周長 As Global.System.Data.DataColumn
        
        Private columnf_dひも長加算 As Global.System.Data.DataColumn
        
        Private columnf_dひも長 As Global.System.Data.DataColumn
        
        Private columnf_d連続ひも長 As Global.System.Data.DataColumn
        
        Private columnf_iひも本数 As Global.System.Data.DataColumn
        
        Private columnf_s記号 As Global.System.Data.DataColumn
        
        Private columnf_sメモ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl底_楕円"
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
        Public ReadOnly Property f_b差しひも区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b差しひも区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i差しひも本数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i差しひも本数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i差しひも累計Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i差しひも累計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_i差しひも種Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i差しひも種
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s編みかた名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s編みかた名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_s編みひも名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s編みひも名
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
        Public ReadOnly Property f_i周数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i周数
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
        Public ReadOnly Property f_i段数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i段数
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_b周連続区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b周連続区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_b次周連続区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b次周連続区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d径Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d径
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d径の累計Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d径の累計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d円弧部分長Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d円弧部分長
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property f_d差しひも間のすき間Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d差しひも間のすき間
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl底_楕円RowChanging As tbl底_楕円RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl底_楕円RowChanged As tbl底_楕円RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl底_楕円RowDeleting As tbl底_楕円RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tbl底_楕円RowDeleted As tbl底_楕円RowChangeEventHandler
        
    End Class
    
End Class
