Option Strict Off
Option Explicit On

Partial Public Class dstWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCheckBoxDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCheckBoxRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox68Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox68
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox69Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox69
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox70Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox70
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox71Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox71
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox72Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox72
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox73Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox73
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox74Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox74
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox75Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox75
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox76Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox76
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox77Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox77
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox78Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox78
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox79Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox79
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox80Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox80
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox81Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox81
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox82Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox82
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox83Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox83
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox84Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox84
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox85Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox85
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox86Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox86
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox87Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox87
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox88Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox88
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox89Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox89
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox90Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox90
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox91Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox91
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox92Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox92
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox93Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox93
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox94Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox94
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox95Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox95
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox96Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox96
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox97Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox97
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox98Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox98
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CheckBox99Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckBox99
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCheckBoxRow
            Get
                Return CType(Me.Rows(index),tblCheckBoxRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddtblCheckBoxRow(ByVal row As tblCheckBoxRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddtblCheckBoxRow(ByVal Index As Short, ByVal CheckBox01 As Boolean, ByVal CheckBox02 As Boolean, ByVal CheckBox03 As Boolean, ByVal CheckBox04 As Boolean, ByVal CheckBox05 As Boolean, ByVal CheckBox06 As Boolean, ByVal CheckBox07 As Boolean, ByVal CheckBox08 As Boolean, ByVal CheckBox09 As Boolean, ByVal CheckBox10 As Boolean, ByVal CheckBox11 As Boolean, ByVal CheckBox12 As Boolean, ByVal CheckBox13 As Boolean, ByVal CheckBox14 As Boolean, ByVal CheckBox15 As Boolean, ByVal CheckBox16 As Boolean, ByVal CheckBox17 As Boolean, ByVal CheckBox18 As Boolean, ByVal CheckBox19 As Boolean, ByVal CheckBox20 As Boolean, ByVal CheckBox21 As Boolean, ByVal CheckBox22 As Boolean, ByVal CheckBox23 As Boolean, ByVal CheckBox24 As Boolean, ByVal CheckBox25 As Boolean, ByVal CheckBox26 As Boolean, ByVal CheckBox27 As Boolean, ByVal CheckBox28 As Boolean, ByVal CheckBox29 As Boolean, ByVal CheckBox30 As Boolean, ByVal CheckBox31 As Boolean, ByVal CheckBox32 As Boolean, ByVal CheckBox33 As Boolean, ByVal CheckBox34 As Boolean, ByVal CheckBox35 As Boolean, ByVal CheckBox36 As Boolean, ByVal CheckBox37 As Boolean, ByVal CheckBox38 As Boolean, ByVal CheckBox39 As Boolean, ByVal CheckBox40 As Boolean, ByVal CheckBox41 As Boolean, ByVal CheckBox42 As Boolean, ByVal CheckBox43 As Boolean, ByVal CheckBox44 As Boolean, ByVal CheckBox45 As Boolean, ByVal CheckBox46 As Boolean, ByVal CheckBox47 As Boolean, ByVal CheckBox48 As Boolean, ByVal CheckBox49 As Boolean, ByVal CheckBox50 As Boolean, ByVal CheckBox51 As Boolean, ByVal CheckBox52 As Boolean, ByVal CheckBox53 As Boolean, ByVal CheckBox54 As Boolean, ByVal CheckBox55 As Boolean, ByVal CheckBox56 As Boolean, ByVal CheckBox57 As Boolean, ByVal CheckBox58 As Boolean, ByVal CheckBox59 As Boolean, ByVal CheckBox60 As Boolean, ByVal CheckBox61 As Boolean, ByVal CheckBox62 As Boolean, ByVal CheckBox63 As Boolean, ByVal CheckBox64 As Boolean, ByVal CheckBox65 As Boolean, ByVal CheckBox66 As Boolean, ByVal CheckBox67 As Boolean, ByVal CheckBox68 As Boolean, ByVal CheckBox69 As Boolean, ByVal CheckBox70 As Boolean, ByVal CheckBox71 As Boolean, ByVal CheckBox72 As Boolean, ByVal CheckBox73 As Boolean, ByVal CheckBox74 As Boolean, ByVal CheckBox75 As Boolean, ByVal CheckBox76 As Boolean, ByVal CheckBox77 As Boolean, ByVal CheckBox78 As Boolean, ByVal CheckBox79 As Boolean, ByVal CheckBox80 As Boolean, ByVal CheckBox81 As Boolean, ByVal CheckBox82 As Boolean, ByVal CheckBox83 As Boolean, ByVal CheckBox84 As Boolean, ByVal CheckBox85 As Boolean, ByVal CheckBox86 As Boolean, ByVal CheckBox87 As Boolean, ByVal CheckBox88 As Boolean, ByVal CheckBox89 As Boolean, ByVal CheckBox90 As Boolean, ByVal CheckBox91 As Boolean, ByVal CheckBox92 As Boolean, ByVal CheckBox93 As Boolean, ByVal CheckBox94 As Boolean, ByVal CheckBox95 As Boolean, ByVal CheckBox96 As Boolean, ByVal CheckBox97 As Boolean, ByVal CheckBox98 As Boolean, ByVal CheckBox99 As Boolean) As tblCheckBoxRow
            Dim rowtblCheckBoxRow As tblCheckBoxRow = CType(Me.NewRow,tblCheckBoxRow)
            Dim columnValuesArray() As Object = New Object() {Index, CheckBox01, CheckBox02, CheckBox03, CheckBox04, CheckBox05, CheckBox06, CheckBox07, CheckBox08, CheckBox09, CheckBox10, CheckBox11, CheckBox12, CheckBox13, CheckBox14, CheckBox15, CheckBox16, CheckBox17, CheckBox18, CheckBox19, CheckBox20, CheckBox21, CheckBox22, CheckBox23, CheckBox24, CheckBox25, CheckBox26, CheckBox27, CheckBox28, CheckBox29, CheckBox30, CheckBox31, CheckBox32, CheckBox33, CheckBox34, CheckBox35, CheckBox36, CheckBox37, CheckBox38, CheckBox39, CheckBox40, CheckBox41, CheckBox42, CheckBox43, CheckBox44, CheckBox45, CheckBox46, CheckBox47, CheckBox48, CheckBox49, CheckBox50, CheckBox51, CheckBox52, CheckBox53, CheckBox54, CheckBox55, CheckBox56, CheckBox57, CheckBox58, CheckBox59, CheckBox60, CheckBox61, CheckBox62, CheckBox63, CheckBox64, CheckBox65, CheckBox66, CheckBox67, CheckBox68, CheckBox69, CheckBox70, CheckBox71, CheckBox72, CheckBox73, CheckBox74, CheckBox75, CheckBox76, CheckBox77, CheckBox78, CheckBox79, CheckBox80, CheckBox81, CheckBox82, CheckBox83, CheckBox84, CheckBox85, CheckBox86, CheckBox87, CheckBox88, CheckBox89, CheckBox90, CheckBox91, CheckBox92, CheckBox93, CheckBox94, CheckBox95, CheckBox96, CheckBox97, CheckBox98, CheckBox99}
            rowtblCheckBoxRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCheckBoxRow)
            Return rowtblCheckBoxRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByIndex(ByVal Index As Short) As tblCheckBoxRow
            Return CType(Me.Rows.Find(New Object() {Index}),tblCheckBoxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblCheckBoxDataTable = CType(MyBase.Clone,tblCheckBoxDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblCheckBoxDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIndex = MyBase.Columns("Index")
            Me.columnCheckBox01 = MyBase.Columns("CheckBox01")
            Me.columnCheckBox02 = MyBase.Columns("CheckBox02")
            Me.columnCheckBox03 = MyBase.Columns("CheckBox03")
            Me.columnCheckBox04 = MyBase.Columns("CheckBox04")
            Me.columnCheckBox05 = MyBase.Columns("CheckBox05")
            Me.columnCheckBox06 = MyBase.Columns("CheckBox06")
            Me.columnCheckBox07 = MyBase.Columns("CheckBox07")
            Me.columnCheckBox08 = MyBase.Columns("CheckBox08")
            Me.columnCheckBox09 = MyBase.Columns("CheckBox09")
            Me.columnCheckBox10 = MyBase.Columns("CheckBox10")
            Me.columnCheckBox11 = MyBase.Columns("CheckBox11")
            Me.columnCheckBox12 = MyBase.Columns("CheckBox12")
            Me.columnCheckBox13 = MyBase.Columns("CheckBox13")
            Me.columnCheckBox14 = MyBase.Columns("CheckBox14")
            Me.columnCheckBox15 = MyBase.Columns("CheckBox15")
            Me.columnCheckBox16 = MyBase.Columns("CheckBox16")
            Me.columnCheckBox17 = MyBase.Columns("CheckBox17")
            Me.columnCheckBox18 = MyBase.Columns("CheckBox18")
            Me.columnCheckBox19 = MyBase.Columns("CheckBox19")
            Me.columnCheckBox20 = MyBase.Columns("CheckBox20")
            Me.columnCheckBox21 = MyBase.Columns("CheckBox21")
            Me.columnCheckBox22 = MyBase.Columns("CheckBox22")
            Me.columnCheckBox23 = MyBase.Columns("CheckBox23")
            Me.columnCheckBox24 = MyBase.Columns("CheckBox24")
            Me.columnCheckBox25 = MyBase.Columns("CheckBox25")
            Me.columnCheckBox26 = MyBase.Columns("CheckBox26")
            Me.columnCheckBox27 = MyBase.Columns("CheckBox27")
            Me.columnCheckBox28 = MyBase.Columns("CheckBox28")
            Me.columnCheckBox29 = MyBase.Columns("CheckBox29")
            Me.columnCheckBox30 = MyBase.Columns("CheckBox30")
            Me.columnCheckBox31 = MyBase.Columns("CheckBox31")
            Me.columnCheckBox32 = MyBase.Columns("CheckBox32")
            Me.columnCheckBox33 = MyBase.Columns("CheckBox33")
            Me.columnCheckBox34 = MyBase.Columns("CheckBox34")
            Me.columnCheckBox35 = MyBase.Columns("CheckBox35")
            Me.columnCheckBox36 = MyBase.Columns("CheckBox36")
            Me.columnCheckBox37 = MyBase.Columns("CheckBox37")
            Me.columnCheckBox38 = MyBase.Columns("CheckBox38")
            Me.columnCheckBox39 = MyBase.Columns("CheckBox39")
            Me.columnCheckBox40 = MyBase.Columns("CheckBox40")
            Me.columnCheckBox41 = MyBase.Columns("CheckBox41")
            Me.columnCheckBox42 = MyBase.Columns("CheckBox42")
            Me.columnCheckBox43 = MyBase.Columns("CheckBox43")
            Me.columnCheckBox44 = MyBase.Columns("CheckBox44")
            Me.columnCheckBox45 = MyBase.Columns("CheckBox45")
            Me.columnCheckBox46 = MyBase.Columns("CheckBox46")
            Me.columnCheckBox47 = MyBase.Columns("CheckBox47")
            Me.columnCheckBox48 = MyBase.Columns("CheckBox48")
            Me.columnCheckBox49 = MyBase.Columns("CheckBox49")
            Me.columnCheckBox50 = MyBase.Columns("CheckBox50")
            Me.columnCheckBox51 = MyBase.Columns("CheckBox51")
            Me.columnCheckBox52 = MyBase.Columns("CheckBox52")
            Me.columnCheckBox53 = MyBase.Columns("CheckBox53")
            Me.columnCheckBox54 = MyBase.Columns("CheckBox54")
            Me.columnCheckBox55 = MyBase.Columns("CheckBox55")
            Me.columnCheckBox56 = MyBase.Columns("CheckBox56")
            Me.columnCheckBox57 = MyBase.Columns("CheckBox57")
            Me.columnCheckBox58 = MyBase.Columns("CheckBox58")
            Me.columnCheckBox59 = MyBase.Columns("CheckBox59")
            Me.columnCheckBox60 = MyBase.Columns("CheckBox60")
            Me.columnCheckBox61 = MyBase.Columns("CheckBox61")
            Me.columnCheckBox62 = MyBase.Columns("CheckBox62")
            Me.columnCheckBox63 = MyBase.Columns("CheckBox63")
            Me.columnCheckBox64 = MyBase.Columns("CheckBox64")
            Me.columnCheckBox65 = MyBase.Columns("CheckBox65")
            Me.columnCheckBox66 = MyBase.Columns("CheckBox66")
            Me.columnCheckBox67 = MyBase.Columns("CheckBox67")
            Me.columnCheckBox68 = MyBase.Columns("CheckBox68")
            Me.columnCheckBox69 = MyBase.Columns("CheckBox69")
            Me.columnCheckBox70 = MyBase.Columns("CheckBox70")
            Me.columnCheckBox71 = MyBase.Columns("CheckBox71")
            Me.columnCheckBox72 = MyBase.Columns("CheckBox72")
            Me.columnCheckBox73 = MyBase.Columns("CheckBox73")
            Me.columnCheckBox74 = MyBase.Columns("CheckBox74")
            Me.columnCheckBox75 = MyBase.Columns("CheckBox75")
            Me.columnCheckBox76 = MyBase.Columns("CheckBox76")
            Me.columnCheckBox77 = MyBase.Columns("CheckBox77")
            Me.columnCheckBox78 = MyBase.Columns("CheckBox78")
            Me.columnCheckBox79 = MyBase.Columns("CheckBox79")
            Me.columnCheckBox80 = MyBase.Columns("CheckBox80")
            Me.columnCheckBox81 = MyBase.Columns("CheckBox81")
            Me.columnCheckBox82 = MyBase.Columns("CheckBox82")
            Me.columnCheckBox83 = MyBase.Columns("CheckBox83")
            Me.columnCheckBox84 = MyBase.Columns("CheckBox84")
            Me.columnCheckBox85 = MyBase.Columns("CheckBox85")
            Me.columnCheckBox86 = MyBase.Columns("CheckBox86")
            Me.columnCheckBox87 = MyBase.Columns("CheckBox87")
            Me.columnCheckBox88 = MyBase.Columns("CheckBox88")
            Me.columnCheckBox89 = MyBase.Columns("CheckBox89")
            Me.columnCheckBox90 = MyBase.Columns("CheckBox90")
            Me.columnCheckBox91 = MyBase.Columns("CheckBox91")
            Me.columnCheckBox92 = MyBase.Columns("CheckBox92")
            Me.columnCheckBox93 = MyBase.Columns("CheckBox93")
            Me.columnCheckBox94 = MyBase.Columns("CheckBox94")
            Me.columnCheckBox95 = MyBase.Columns("CheckBox95")
            Me.columnCheckBox96 = MyBase.Columns("CheckBox96")
            Me.columnCheckBox97 = MyBase.Columns("CheckBox97")
            Me.columnCheckBox98 = MyBase.Columns("CheckBox98")
            Me.columnCheckBox99 = MyBase.Columns("CheckBox99")
        End Sub
        
    End Class
    
End Class
