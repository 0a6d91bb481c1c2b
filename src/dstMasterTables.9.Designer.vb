Option Strict Off
Option Explicit On

Partial Public Class dstMasterTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl上下図DataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl上下図Row)
        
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
            attribute2.FixedValue = "tbl上下図DataTable"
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
    Partial Public Class tbl編みかたRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl編みかた As tbl編みかたDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl編みかた = CType(Me.Table,tbl編みかたDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s編みかた名() As String
            Get
                Return CType(Me(Me.tabletbl編みかた.f_s編みかた名Column),String)
            End Get
            Set
                Me(Me.tabletbl編みかた.f_s編みかた名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも番号() As Short
            Get
                Return CType(Me(Me.tabletbl編みかた.f_iひも番号Column),Short)
            End Get
            Set
                Me(Me.tabletbl編みかた.f_iひも番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s編みひも名() As String
            Get
                Return CType(Me(Me.tabletbl編みかた.f_s編みひも名Column),String)
            End Get
            Set
                Me(Me.tabletbl編みかた.f_s編みひも名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b縁専用区分() As Boolean
            Get
                If Me.Isf_b縁専用区分Null Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_b縁専用区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_b縁専用区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b底使用区分() As Boolean
            Get
                If Me.Isf_b底使用区分Null Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_b底使用区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_b底使用区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i周あたり段数() As Short
            Get
                If Me.Isf_i周あたり段数Null Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_i周あたり段数Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_i周あたり段数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i本幅初期値() As Short
            Get
                If Me.Isf_i本幅初期値Null Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_i本幅初期値Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_i本幅初期値Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも数() As Short
            Get
                If Me.Isf_iひも数Null Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_iひも数Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_iひも数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b周連続区分() As Boolean
            Get
                If Me.Isf_b周連続区分Null Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_b周連続区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_b周連続区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d高さ比率対ひも幅() As Double
            Get
                If Me.Isf_d高さ比率対ひも幅Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_d高さ比率対ひも幅Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_d高さ比率対ひも幅Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d垂直ひも長比率対ひも幅() As Double
            Get
                If Me.Isf_d垂直ひも長比率対ひも幅Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_d垂直ひも長比率対ひも幅Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_d垂直ひも長比率対ひも幅Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長比率対周長() As Double
            Get
                If Me.Isf_dひも長比率対周長Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_dひも長比率対周長Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_dひも長比率対周長Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長加算1目あたり() As Double
            Get
                If Me.Isf_dひも長加算1目あたりNull Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_dひも長加算1目あたりColumn),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_dひも長加算1目あたりColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも1幅係数1目あたり() As Double
            Get
                If Me.Isf_dひも1幅係数1目あたりNull Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_dひも1幅係数1目あたりColumn),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_dひも1幅係数1目あたりColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長加算1周あたり() As Double
            Get
                If Me.Isf_dひも長加算1周あたりNull Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_dひも長加算1周あたりColumn),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_dひも長加算1周あたりColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長加算ひもあたり() As Double
            Get
                If Me.Isf_dひも長加算ひもあたりNull Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_dひも長加算ひもあたりColumn),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_dひも長加算ひもあたりColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長加算初期値() As Double
            Get
                If Me.Isf_dひも長加算初期値Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_dひも長加算初期値Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_dひも長加算初期値Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b集計対象外区分初期値() As Boolean
            Get
                If Me.Isf_b集計対象外区分初期値Null Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_b集計対象外区分初期値Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_b集計対象外区分初期値Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d厚さ() As Double
            Get
                If Me.Isf_d厚さNull Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_d厚さColumn),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_d厚さColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bCraftBandMesh() As Boolean
            Get
                If Me.Isf_bCraftBandMeshNull Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_bCraftBandMeshColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_bCraftBandMeshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bCraftBandSquare45() As Boolean
            Get
                If Me.Isf_bCraftBandSquare45Null Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_bCraftBandSquare45Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_bCraftBandSquare45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bCraftBandKnot() As Boolean
            Get
                If Me.Isf_bCraftBandKnotNull Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_bCraftBandKnotColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_bCraftBandKnotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bCraftBandSquare() As Boolean
            Get
                If Me.Isf_bCraftBandSquareNull Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_bCraftBandSquareColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_bCraftBandSquareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bCraftBandHexagon() As Boolean
            Get
                If Me.Isf_bCraftBandHexagonNull Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_bCraftBandHexagonColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_bCraftBandHexagonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s備考() As String
            Get
                If Me.Isf_s備考Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl編みかた.f_s備考Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl編みかた.f_s備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b縁専用区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_b縁専用区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b縁専用区分Null()
            Me(Me.tabletbl編みかた.f_b縁専用区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b底使用区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_b底使用区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b底使用区分Null()
            Me(Me.tabletbl編みかた.f_b底使用区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i周あたり段数Null() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_i周あたり段数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i周あたり段数Null()
            Me(Me.tabletbl編みかた.f_i周あたり段数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i本幅初期値Null() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_i本幅初期値Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i本幅初期値Null()
            Me(Me.tabletbl編みかた.f_i本幅初期値Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_iひも数Null() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_iひも数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_iひも数Null()
            Me(Me.tabletbl編みかた.f_iひも数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b周連続区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_b周連続区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b周連続区分Null()
            Me(Me.tabletbl編みかた.f_b周連続区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d高さ比率対ひも幅Null() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_d高さ比率対ひも幅Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d高さ比率対ひも幅Null()
            Me(Me.tabletbl編みかた.f_d高さ比率対ひも幅Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d垂直ひも長比率対ひも幅Null() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_d垂直ひも長比率対ひも幅Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d垂直ひも長比率対ひも幅Null()
            Me(Me.tabletbl編みかた.f_d垂直ひも長比率対ひも幅Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長比率対周長Null() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_dひも長比率対周長Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長比率対周長Null()
            Me(Me.tabletbl編みかた.f_dひも長比率対周長Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長加算1目あたりNull() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_dひも長加算1目あたりColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長加算1目あたりNull()
            Me(Me.tabletbl編みかた.f_dひも長加算1目あたりColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも1幅係数1目あたりNull() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_dひも1幅係数1目あたりColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも1幅係数1目あたりNull()
            Me(Me.tabletbl編みかた.f_dひも1幅係数1目あたりColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長加算1周あたりNull() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_dひも長加算1周あたりColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長加算1周あたりNull()
            Me(Me.tabletbl編みかた.f_dひも長加算1周あたりColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長加算ひもあたりNull() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_dひも長加算ひもあたりColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長加算ひもあたりNull()
            Me(Me.tabletbl編みかた.f_dひも長加算ひもあたりColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長加算初期値Null() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_dひも長加算初期値Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長加算初期値Null()
            Me(Me.tabletbl編みかた.f_dひも長加算初期値Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b集計対象外区分初期値Null() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_b集計対象外区分初期値Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b集計対象外区分初期値Null()
            Me(Me.tabletbl編みかた.f_b集計対象外区分初期値Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d厚さNull() As Boolean
            Return Me.IsNull(Me.tabletbl編みかた.f_d厚さColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d厚さNull()
            Me(Me.tabletbl編みかた.f_d厚さColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
