Option Strict Off
Option Explicit On

Partial Public Class dstWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblGaugeDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblGaugeRow)
        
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
            attribute2.FixedValue = "tblGaugeDataTable"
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
    Partial Public Class tblCheckBoxDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCheckBoxRow)
        
        Private columnIndex As Global.System.Data.DataColumn
        
        Private columnCheckBox01 As Global.System.Data.DataColumn
        
        Private columnCheckBox02 As Global.System.Data.DataColumn
        
        Private columnCheckBox03 As Global.System.Data.DataColumn
        
        Private columnCheckBox04 As Global.System.Data.DataColumn
        
        Private columnCheckBox05 As Global.System.Data.DataColumn
        
        Private columnCheckBox06 As Global.System.Data.DataColumn
        
        Private columnCheckBox07 As Global.System.Data.DataColumn
        
        Private columnCheckBox08 As Global.System.Data.DataColumn
        
        Private columnCheckBox09 As Global.System.Data.DataColumn
        
        Private columnCheckBox10 As Global.System.Data.DataColumn
        
        Private columnCheckBox11 As Global.System.Data.DataColumn
        
        Private columnCheckBox12 As Global.System.Data.DataColumn
        
        Private columnCheckBox13 As Global.System.Data.DataColumn
        
        Private columnCheckBox14 As Global.System.Data.DataColumn
        
        Private columnCheckBox15 As Global.System.Data.DataColumn
        
        Private columnCheckBox16 As Global.System.Data.DataColumn
        
        Private columnCheckBox17 As Global.System.Data.DataColumn
        
        Private columnCheckBox18 As Global.System.Data.DataColumn
        
        Private columnCheckBox19 As Global.System.Data.DataColumn
        
        Private columnCheckBox20 As Global.System.Data.DataColumn
        
        Private columnCheckBox21 As Global.System.Data.DataColumn
        
        Private columnCheckBox22 As Global.System.Data.DataColumn
        
        Private columnCheckBox23 As Global.System.Data.DataColumn
        
        Private columnCheckBox24 As Global.System.Data.DataColumn
        
        Private columnCheckBox25 As Global.System.Data.DataColumn
        
        Private columnCheckBox26 As Global.System.Data.DataColumn
        
        Private columnCheckBox27 As Global.System.Data.DataColumn
        
        Private columnCheckBox28 As Global.System.Data.DataColumn
        
        Private columnCheckBox29 As Global.System.Data.DataColumn
        
        Private columnCheckBox30 As Global.System.Data.DataColumn
        
        Private columnCheckBox31 As Global.System.Data.DataColumn
        
        Private columnCheckBox32 As Global.System.Data.DataColumn
        
        Private columnCheckBox33 As Global.System.Data.DataColumn
        
        Private columnCheckBox34 As Global.System.Data.DataColumn
        
        Private columnCheckBox35 As Global.System.Data.DataColumn
        
        Private columnCheckBox36 As Global.System.Data.DataColumn
        
        Private columnCheckBox37 As Global.System.Data.DataColumn
        
        Private columnCheckBox38 As Global.System.Data.DataColumn
        
        Private columnCheckBox39 As Global.System.Data.DataColumn
        
        Private columnCheckBox40 As Global.System.Data.DataColumn
        
        Private columnCheckBox41 As Global.System.Data.DataColumn
        
        Private columnCheckBox42 As Global.System.Data.DataColumn
        
        Private columnCheckBox43 As Global.System.Data.DataColumn
        
        Private columnCheckBox44 As Global.System.Data.DataColumn
        
        Private columnCheckBox45 As Global.System.Data.DataColumn
        
        Private columnCheckBox46 As Global.System.Data.DataColumn
        
        Private columnCheckBox47 As Global.System.Data.DataColumn
        
        Private columnCheckBox48 As Global.System.Data.DataColumn
        
        Private columnCheckBox49 As Global.System.Data.DataColumn
        
        Private columnCheckBox50 As Global.System.Data.DataColumn
        
        Private columnCheckBox51 As Global.System.Data.DataColumn
        
        Private columnCheckBox52 As Global.System.Data.DataColumn
        
        Private columnCheckBox53 As Global.System.Data.DataColumn
        
        Private columnCheckBox54 As Global.System.Data.DataColumn
        
        Private columnCheckBox55 As Global.System.Data.DataColumn
        
        Private columnCheckBox56 As Global.System.Data.DataColumn
        
        Private columnCheckBox57 As Global.System.Data.DataColumn
        
        Private columnCheckBox58 As Global.System.Data.DataColumn
        
        Private columnCheckBox59 As Global.System.Data.DataColumn
        
        Private columnCheckBox60 As Global.System.Data.DataColumn
        
        Private columnCheckBox61 As Global.System.Data.DataColumn
        
        Private columnCheckBox62 As Global.System.Data.DataColumn
        
        Private columnCheckBox63 As Global.System.Data.DataColumn
        
        Private columnCheckBox64 As Global.System.Data.DataColumn
        
        Private columnCheckBox65 As Global.System.Data.DataColumn
        
        Private columnCheckBox66 As Global.System.Data.DataColumn
        
        Private columnCheckBox67 As Global.System.Data.DataColumn
        
        Private columnCheckBox68 As Global.System.Data.DataColumn
        
        Private columnCheckBox69 As Global.System.Data.DataColumn
        
        Private columnCheckBox70 As Global.System.Data.DataColumn
        
        Private columnCheckBox71 As Global.System.Data.DataColumn
        
        Private columnCheckBox72 As Global.System.Data.DataColumn
        
        Private columnCheckBox73 As Global.System.Data.DataColumn
        
        Private columnCheckBox74 As Global.System.Data.DataColumn
        
        Private columnCheckBox75 As Global.System.Data.DataColumn
        
        Private columnCheckBox76 As Global.System.Data.DataColumn
        
        Private columnCheckBox77 As Global.System.Data.DataColumn
        
        Private columnCheckBox78 As Global.System.Data.DataColumn
        
        Private columnCheckBox79 As Global.System.Data.DataColumn
        
        Private columnCheckBox80 As Global.System.Data.DataColumn
        
        Private columnCheckBox81 As Global.System.Data.DataColumn
        
        Private columnCheckBox82 As Global.System.Data.DataColumn
        
        Private columnCheckBox83 As Global.System.Data.DataColumn
        
        Private columnCheckBox84 As Global.System.Data.DataColumn
        
        Private columnCheckBox85 As Global.System.Data.DataColumn
        
        Private columnCheckBox86 As Global.System.Data.DataColumn
        
        Private columnCheckBox87 As Global.System.Data.DataColumn
        
        Private columnCheckBox88 As Global.System.Data.DataColumn
        
        Private columnCheckBox89 As Global.System.Data.DataColumn
        
        Private columnCheckBox90 As Global.System.Data.DataColumn
        
        Private columnCheckBox91 As Global.System.Data.DataColumn
        
        Private columnCheckBox92 As Global.System.Data.DataColumn
        
        Private columnCheckBox93 As Global.System.Data.DataColumn
        
        Private columnCheckBox94 As Global.System.Data.DataColumn
        
        Private columnCheckBox95 As Global.System.Data.DataColumn
        
        Private columnCheckBox96 As Global.System.Data.DataColumn
        
        Private columnCheckBox97 As Global.System.Data.DataColumn
        
        Private columnCheckBox98 As Global.System.Data.DataColumn
        
        Private columnCheckBox99 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCheckBox"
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
        Public ReadOnly Property IndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox21
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox22
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox23
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox25
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox26
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox37
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox38
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox39
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox46
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox47
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox48
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox49Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox49
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox51Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox51
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox52Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox52
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox53Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox53
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox54Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox54
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox55Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox55
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox56Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox56
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox57Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox57
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox58Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox58
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox59Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox59
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox60Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox60
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox61Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox61
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox62Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox62
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox63Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox63
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox64Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox64
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox65Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox65
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox66Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox66
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox67Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox67
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblCheckBoxRowChanging As tblCheckBoxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblCheckBoxRowChanged As tblCheckBoxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblCheckBoxRowDeleting As tblCheckBoxRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event tblCheckBoxRowDeleted As tblCheckBoxRowChangeEventHandler
        
    End Class
    
End Class
