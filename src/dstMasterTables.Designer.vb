'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),
 Global.System.ComponentModel.ToolboxItem(True),
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),
 Global.System.Xml.Serialization.XmlRootAttribute("dstMasterTables"),
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>
Partial Public Class dstMasterTables
    Inherits Global.System.Data.DataSet

    Private tabletbl編みかた As tbl編みかたDataTable

    Private tabletblバンドの種類 As tblバンドの種類DataTable

    Private tabletbl付属品 As tbl付属品DataTable

    Private tabletbl基本値 As tbl基本値DataTable

    Private tabletbl描画色 As tbl描画色DataTable

    Private tabletblゲージ As tblゲージDataTable

    Private tabletbl上下図 As tbl上下図DataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Protected Sub New(info As Global.System.Runtime.Serialization.SerializationInfo, context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tbl編みかた")) Is Nothing) Then
                MyBase.Tables.Add(New tbl編みかたDataTable(ds.Tables("tbl編みかた")))
            End If
            If (Not (ds.Tables("tblバンドの種類")) Is Nothing) Then
                MyBase.Tables.Add(New tblバンドの種類DataTable(ds.Tables("tblバンドの種類")))
            End If
            If (Not (ds.Tables("tbl付属品")) Is Nothing) Then
                MyBase.Tables.Add(New tbl付属品DataTable(ds.Tables("tbl付属品")))
            End If
            If (Not (ds.Tables("tbl基本値")) Is Nothing) Then
                MyBase.Tables.Add(New tbl基本値DataTable(ds.Tables("tbl基本値")))
            End If
            If (Not (ds.Tables("tbl描画色")) Is Nothing) Then
                MyBase.Tables.Add(New tbl描画色DataTable(ds.Tables("tbl描画色")))
            End If
            If (Not (ds.Tables("tblゲージ")) Is Nothing) Then
                MyBase.Tables.Add(New tblゲージDataTable(ds.Tables("tblゲージ")))
            End If
            If (Not (ds.Tables("tbl上下図")) Is Nothing) Then
                MyBase.Tables.Add(New tbl上下図DataTable(ds.Tables("tbl上下図")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
     Global.System.ComponentModel.Browsable(False),
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property tbl編みかた() As tbl編みかたDataTable
        Get
            Return Me.tabletbl編みかた
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
     Global.System.ComponentModel.Browsable(False),
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property tblバンドの種類() As tblバンドの種類DataTable
        Get
            Return Me.tabletblバンドの種類
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
     Global.System.ComponentModel.Browsable(False),
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property tbl付属品() As tbl付属品DataTable
        Get
            Return Me.tabletbl付属品
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
     Global.System.ComponentModel.Browsable(False),
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property tbl基本値() As tbl基本値DataTable
        Get
            Return Me.tabletbl基本値
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
     Global.System.ComponentModel.Browsable(False),
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property tbl描画色() As tbl描画色DataTable
        Get
            Return Me.tabletbl描画色
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
     Global.System.ComponentModel.Browsable(False),
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property tblゲージ() As tblゲージDataTable
        Get
            Return Me.tabletblゲージ
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
     Global.System.ComponentModel.Browsable(False),
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public ReadOnly Property tbl上下図() As tbl上下図DataTable
        Get
            Return Me.tabletbl上下図
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
     Global.System.ComponentModel.BrowsableAttribute(True),
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dstMasterTables = CType(MyBase.Clone, dstMasterTables)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Protected Overrides Sub ReadXmlSerializable(reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tbl編みかた")) Is Nothing) Then
                MyBase.Tables.Add(New tbl編みかたDataTable(ds.Tables("tbl編みかた")))
            End If
            If (Not (ds.Tables("tblバンドの種類")) Is Nothing) Then
                MyBase.Tables.Add(New tblバンドの種類DataTable(ds.Tables("tblバンドの種類")))
            End If
            If (Not (ds.Tables("tbl付属品")) Is Nothing) Then
                MyBase.Tables.Add(New tbl付属品DataTable(ds.Tables("tbl付属品")))
            End If
            If (Not (ds.Tables("tbl基本値")) Is Nothing) Then
                MyBase.Tables.Add(New tbl基本値DataTable(ds.Tables("tbl基本値")))
            End If
            If (Not (ds.Tables("tbl描画色")) Is Nothing) Then
                MyBase.Tables.Add(New tbl描画色DataTable(ds.Tables("tbl描画色")))
            End If
            If (Not (ds.Tables("tblゲージ")) Is Nothing) Then
                MyBase.Tables.Add(New tblゲージDataTable(ds.Tables("tblゲージ")))
            End If
            If (Not (ds.Tables("tbl上下図")) Is Nothing) Then
                MyBase.Tables.Add(New tbl上下図DataTable(ds.Tables("tbl上下図")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Friend Overloads Sub InitVars(initTable As Boolean)
        Me.tabletbl編みかた = CType(MyBase.Tables("tbl編みかた"), tbl編みかたDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletbl編みかた) Is Nothing) Then
                Me.tabletbl編みかた.InitVars()
            End If
        End If
        Me.tabletblバンドの種類 = CType(MyBase.Tables("tblバンドの種類"), tblバンドの種類DataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblバンドの種類) Is Nothing) Then
                Me.tabletblバンドの種類.InitVars()
            End If
        End If
        Me.tabletbl付属品 = CType(MyBase.Tables("tbl付属品"), tbl付属品DataTable)
        If (initTable = True) Then
            If (Not (Me.tabletbl付属品) Is Nothing) Then
                Me.tabletbl付属品.InitVars()
            End If
        End If
        Me.tabletbl基本値 = CType(MyBase.Tables("tbl基本値"), tbl基本値DataTable)
        If (initTable = True) Then
            If (Not (Me.tabletbl基本値) Is Nothing) Then
                Me.tabletbl基本値.InitVars()
            End If
        End If
        Me.tabletbl描画色 = CType(MyBase.Tables("tbl描画色"), tbl描画色DataTable)
        If (initTable = True) Then
            If (Not (Me.tabletbl描画色) Is Nothing) Then
                Me.tabletbl描画色.InitVars()
            End If
        End If
        Me.tabletblゲージ = CType(MyBase.Tables("tblゲージ"), tblゲージDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblゲージ) Is Nothing) Then
                Me.tabletblゲージ.InitVars()
            End If
        End If
        Me.tabletbl上下図 = CType(MyBase.Tables("tbl上下図"), tbl上下図DataTable)
        If (initTable = True) Then
            If (Not (Me.tabletbl上下図) Is Nothing) Then
                Me.tabletbl上下図.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Sub InitClass()
        Me.DataSetName = "dstMasterTables"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dstMasterTables.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletbl編みかた = New tbl編みかたDataTable()
        MyBase.Tables.Add(Me.tabletbl編みかた)
        Me.tabletblバンドの種類 = New tblバンドの種類DataTable()
        MyBase.Tables.Add(Me.tabletblバンドの種類)
        Me.tabletbl付属品 = New tbl付属品DataTable()
        MyBase.Tables.Add(Me.tabletbl付属品)
        Me.tabletbl基本値 = New tbl基本値DataTable()
        MyBase.Tables.Add(Me.tabletbl基本値)
        Me.tabletbl描画色 = New tbl描画色DataTable()
        MyBase.Tables.Add(Me.tabletbl描画色)
        Me.tabletblゲージ = New tblゲージDataTable()
        MyBase.Tables.Add(Me.tabletblゲージ)
        Me.tabletbl上下図 = New tbl上下図DataTable()
        MyBase.Tables.Add(Me.tabletbl上下図)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Function ShouldSerializetbl編みかた() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Function ShouldSerializetblバンドの種類() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Function ShouldSerializetbl付属品() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Function ShouldSerializetbl基本値() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Function ShouldSerializetbl描画色() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Function ShouldSerializetblゲージ() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Function ShouldSerializetbl上下図() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Private Sub SchemaChanged(sender As Object, e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
    Public Shared Function GetTypedDataSetSchema(xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dstMasterTables = New dstMasterTables()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class tbl編みかたDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl編みかたRow)

        Private columnf_s編みかた名 As Global.System.Data.DataColumn

        Private columnf_iひも番号 As Global.System.Data.DataColumn

        Private columnf_s編みひも名 As Global.System.Data.DataColumn

        Private columnf_b縁専用区分 As Global.System.Data.DataColumn

        Private columnf_b底使用区分 As Global.System.Data.DataColumn

        Private columnf_i周あたり段数 As Global.System.Data.DataColumn

        Private columnf_i本幅初期値 As Global.System.Data.DataColumn

        Private columnf_iひも数 As Global.System.Data.DataColumn

        Private columnf_b周連続区分 As Global.System.Data.DataColumn

        Private columnf_d高さ比率対ひも幅 As Global.System.Data.DataColumn

        Private columnf_d垂直ひも長比率対ひも幅 As Global.System.Data.DataColumn

        Private columnf_dひも長比率対周長 As Global.System.Data.DataColumn

        Private columnf_dひも長加算1目あたり As Global.System.Data.DataColumn

        Private columnf_dひも1幅係数1目あたり As Global.System.Data.DataColumn

        Private columnf_dひも長加算1周あたり As Global.System.Data.DataColumn

        Private columnf_dひも長加算ひもあたり As Global.System.Data.DataColumn

        Private columnf_dひも長加算初期値 As Global.System.Data.DataColumn

        Private columnf_b集計対象外区分初期値 As Global.System.Data.DataColumn

        Private columnf_d厚さ As Global.System.Data.DataColumn

        Private columnf_bCraftBandMesh As Global.System.Data.DataColumn

        Private columnf_bCraftBandSquare45 As Global.System.Data.DataColumn

        Private columnf_bCraftBandKnot As Global.System.Data.DataColumn

        Private columnf_bCraftBandSquare As Global.System.Data.DataColumn

        Private columnf_bCraftBandHexagon As Global.System.Data.DataColumn

        Private columnf_s備考 As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "tbl編みかた"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Sub New(info As Global.System.Runtime.Serialization.SerializationInfo, context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_s編みかた名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s編みかた名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_iひも番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_iひも番号
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_s編みひも名Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_s編みひも名
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_b縁専用区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b縁専用区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_b底使用区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b底使用区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_i周あたり段数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i周あたり段数
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_i本幅初期値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_i本幅初期値
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_iひも数Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_iひも数
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_b周連続区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b周連続区分
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_d高さ比率対ひも幅Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d高さ比率対ひも幅
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_d垂直ひも長比率対ひも幅Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_d垂直ひも長比率対ひも幅
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_dひも長比率対周長Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひも長比率対周長
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_dひも長加算1目あたりColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひも長加算1目あたり
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_dひも1幅係数1目あたりColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひも1幅係数1目あたり
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_dひも長加算1周あたりColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひも長加算1周あたり
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_dひも長加算ひもあたりColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひも長加算ひもあたり
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_dひも長加算初期値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_dひも長加算初期値
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property f_b集計対象外区分初期値Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnf_b集計対象外区分初期値
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event tbl編みかたRowChanging As tbl編みかたRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event tbl編みかたRowChanged As tbl編みかたRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event tbl編みかたRowDeleting As tbl編みかたRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event tbl編みかたRowDeleted As tbl編みかたRowChangeEventHandler

    End Class

End Class
