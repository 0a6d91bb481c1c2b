Partial Public Class dstWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCheckBoxDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblCheckBoxRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIndex = New Global.System.Data.DataColumn("Index", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndex)
            Me.columnCheckBox01 = New Global.System.Data.DataColumn("CheckBox01", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox01)
            Me.columnCheckBox02 = New Global.System.Data.DataColumn("CheckBox02", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox02)
            Me.columnCheckBox03 = New Global.System.Data.DataColumn("CheckBox03", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox03)
            Me.columnCheckBox04 = New Global.System.Data.DataColumn("CheckBox04", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox04)
            Me.columnCheckBox05 = New Global.System.Data.DataColumn("CheckBox05", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox05)
            Me.columnCheckBox06 = New Global.System.Data.DataColumn("CheckBox06", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox06)
            Me.columnCheckBox07 = New Global.System.Data.DataColumn("CheckBox07", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox07)
            Me.columnCheckBox08 = New Global.System.Data.DataColumn("CheckBox08", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox08)
            Me.columnCheckBox09 = New Global.System.Data.DataColumn("CheckBox09", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox09)
            Me.columnCheckBox10 = New Global.System.Data.DataColumn("CheckBox10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox10)
            Me.columnCheckBox11 = New Global.System.Data.DataColumn("CheckBox11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox11)
            Me.columnCheckBox12 = New Global.System.Data.DataColumn("CheckBox12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox12)
            Me.columnCheckBox13 = New Global.System.Data.DataColumn("CheckBox13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox13)
            Me.columnCheckBox14 = New Global.System.Data.DataColumn("CheckBox14", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox14)
            Me.columnCheckBox15 = New Global.System.Data.DataColumn("CheckBox15", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox15)
            Me.columnCheckBox16 = New Global.System.Data.DataColumn("CheckBox16", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox16)
            Me.columnCheckBox17 = New Global.System.Data.DataColumn("CheckBox17", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox17)
            Me.columnCheckBox18 = New Global.System.Data.DataColumn("CheckBox18", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox18)
            Me.columnCheckBox19 = New Global.System.Data.DataColumn("CheckBox19", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox19)
            Me.columnCheckBox20 = New Global.System.Data.DataColumn("CheckBox20", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox20)
            Me.columnCheckBox21 = New Global.System.Data.DataColumn("CheckBox21", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox21)
            Me.columnCheckBox22 = New Global.System.Data.DataColumn("CheckBox22", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox22)
            Me.columnCheckBox23 = New Global.System.Data.DataColumn("CheckBox23", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox23)
            Me.columnCheckBox24 = New Global.System.Data.DataColumn("CheckBox24", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox24)
            Me.columnCheckBox25 = New Global.System.Data.DataColumn("CheckBox25", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox25)
            Me.columnCheckBox26 = New Global.System.Data.DataColumn("CheckBox26", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox26)
            Me.columnCheckBox27 = New Global.System.Data.DataColumn("CheckBox27", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox27)
            Me.columnCheckBox28 = New Global.System.Data.DataColumn("CheckBox28", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox28)
            Me.columnCheckBox29 = New Global.System.Data.DataColumn("CheckBox29", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox29)
            Me.columnCheckBox30 = New Global.System.Data.DataColumn("CheckBox30", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox30)
            Me.columnCheckBox31 = New Global.System.Data.DataColumn("CheckBox31", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox31)
            Me.columnCheckBox32 = New Global.System.Data.DataColumn("CheckBox32", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox32)
            Me.columnCheckBox33 = New Global.System.Data.DataColumn("CheckBox33", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox33)
            Me.columnCheckBox34 = New Global.System.Data.DataColumn("CheckBox34", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox34)
            Me.columnCheckBox35 = New Global.System.Data.DataColumn("CheckBox35", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox35)
            Me.columnCheckBox36 = New Global.System.Data.DataColumn("CheckBox36", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox36)
            Me.columnCheckBox37 = New Global.System.Data.DataColumn("CheckBox37", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox37)
            Me.columnCheckBox38 = New Global.System.Data.DataColumn("CheckBox38", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox38)
            Me.columnCheckBox39 = New Global.System.Data.DataColumn("CheckBox39", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox39)
            Me.columnCheckBox40 = New Global.System.Data.DataColumn("CheckBox40", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox40)
            Me.columnCheckBox41 = New Global.System.Data.DataColumn("CheckBox41", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox41)
            Me.columnCheckBox42 = New Global.System.Data.DataColumn("CheckBox42", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox42)
            Me.columnCheckBox43 = New Global.System.Data.DataColumn("CheckBox43", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox43)
            Me.columnCheckBox44 = New Global.System.Data.DataColumn("CheckBox44", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox44)
            Me.columnCheckBox45 = New Global.System.Data.DataColumn("CheckBox45", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox45)
            Me.columnCheckBox46 = New Global.System.Data.DataColumn("CheckBox46", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox46)
            Me.columnCheckBox47 = New Global.System.Data.DataColumn("CheckBox47", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox47)
            Me.columnCheckBox48 = New Global.System.Data.DataColumn("CheckBox48", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox48)
            Me.columnCheckBox49 = New Global.System.Data.DataColumn("CheckBox49", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox49)
            Me.columnCheckBox50 = New Global.System.Data.DataColumn("CheckBox50", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox50)
            Me.columnCheckBox51 = New Global.System.Data.DataColumn("CheckBox51", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox51)
            Me.columnCheckBox52 = New Global.System.Data.DataColumn("CheckBox52", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox52)
            Me.columnCheckBox53 = New Global.System.Data.DataColumn("CheckBox53", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox53)
            Me.columnCheckBox54 = New Global.System.Data.DataColumn("CheckBox54", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox54)
            Me.columnCheckBox55 = New Global.System.Data.DataColumn("CheckBox55", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox55)
            Me.columnCheckBox56 = New Global.System.Data.DataColumn("CheckBox56", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox56)
            Me.columnCheckBox57 = New Global.System.Data.DataColumn("CheckBox57", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox57)
            Me.columnCheckBox58 = New Global.System.Data.DataColumn("CheckBox58", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox58)
            Me.columnCheckBox59 = New Global.System.Data.DataColumn("CheckBox59", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox59)
            Me.columnCheckBox60 = New Global.System.Data.DataColumn("CheckBox60", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox60)
            Me.columnCheckBox61 = New Global.System.Data.DataColumn("CheckBox61", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox61)
            Me.columnCheckBox62 = New Global.System.Data.DataColumn("CheckBox62", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox62)
            Me.columnCheckBox63 = New Global.System.Data.DataColumn("CheckBox63", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox63)
            Me.columnCheckBox64 = New Global.System.Data.DataColumn("CheckBox64", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox64)
            Me.columnCheckBox65 = New Global.System.Data.DataColumn("CheckBox65", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox65)
            Me.columnCheckBox66 = New Global.System.Data.DataColumn("CheckBox66", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox66)
            Me.columnCheckBox67 = New Global.System.Data.DataColumn("CheckBox67", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox67)
            Me.columnCheckBox68 = New Global.System.Data.DataColumn("CheckBox68", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox68)
            Me.columnCheckBox69 = New Global.System.Data.DataColumn("CheckBox69", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox69)
            Me.columnCheckBox70 = New Global.System.Data.DataColumn("CheckBox70", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox70)
            Me.columnCheckBox71 = New Global.System.Data.DataColumn("CheckBox71", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox71)
            Me.columnCheckBox72 = New Global.System.Data.DataColumn("CheckBox72", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox72)
            Me.columnCheckBox73 = New Global.System.Data.DataColumn("CheckBox73", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox73)
            Me.columnCheckBox74 = New Global.System.Data.DataColumn("CheckBox74", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox74)
            Me.columnCheckBox75 = New Global.System.Data.DataColumn("CheckBox75", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox75)
            Me.columnCheckBox76 = New Global.System.Data.DataColumn("CheckBox76", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox76)
            Me.columnCheckBox77 = New Global.System.Data.DataColumn("CheckBox77", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox77)
            Me.columnCheckBox78 = New Global.System.Data.DataColumn("CheckBox78", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox78)
            Me.columnCheckBox79 = New Global.System.Data.DataColumn("CheckBox79", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox79)
            Me.columnCheckBox80 = New Global.System.Data.DataColumn("CheckBox80", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox80)
            Me.columnCheckBox81 = New Global.System.Data.DataColumn("CheckBox81", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox81)
            Me.columnCheckBox82 = New Global.System.Data.DataColumn("CheckBox82", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox82)
            Me.columnCheckBox83 = New Global.System.Data.DataColumn("CheckBox83", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox83)
            Me.columnCheckBox84 = New Global.System.Data.DataColumn("CheckBox84", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox84)
            Me.columnCheckBox85 = New Global.System.Data.DataColumn("CheckBox85", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox85)
            Me.columnCheckBox86 = New Global.System.Data.DataColumn("CheckBox86", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox86)
            Me.columnCheckBox87 = New Global.System.Data.DataColumn("CheckBox87", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox87)
            Me.columnCheckBox88 = New Global.System.Data.DataColumn("CheckBox88", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox88)
            Me.columnCheckBox89 = New Global.System.Data.DataColumn("CheckBox89", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox89)
            Me.columnCheckBox90 = New Global.System.Data.DataColumn("CheckBox90", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox90)
            Me.columnCheckBox91 = New Global.System.Data.DataColumn("CheckBox91", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox91)
            Me.columnCheckBox92 = New Global.System.Data.DataColumn("CheckBox92", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox92)
            Me.columnCheckBox93 = New Global.System.Data.DataColumn("CheckBox93", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox93)
            Me.columnCheckBox94 = New Global.System.Data.DataColumn("CheckBox94", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox94)
            Me.columnCheckBox95 = New Global.System.Data.DataColumn("CheckBox95", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox95)
            Me.columnCheckBox96 = New Global.System.Data.DataColumn("CheckBox96", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox96)
            Me.columnCheckBox97 = New Global.System.Data.DataColumn("CheckBox97", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox97)
            Me.columnCheckBox98 = New Global.System.Data.DataColumn("CheckBox98", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox98)
            Me.columnCheckBox99 = New Global.System.Data.DataColumn("CheckBox99", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckBox99)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("tblCheckBoxPKey", New Global.System.Data.DataColumn() {Me.columnIndex}, true))
            Me.columnIndex.AllowDBNull = false
            Me.columnIndex.Unique = true
            Me.columnIndex.DefaultValue = CType(0,Short)
            Me.columnCheckBox01.DefaultValue = false
            Me.columnCheckBox02.DefaultValue = false
            Me.columnCheckBox03.DefaultValue = false
            Me.columnCheckBox04.DefaultValue = false
            Me.columnCheckBox05.DefaultValue = false
            Me.columnCheckBox06.DefaultValue = false
            Me.columnCheckBox07.DefaultValue = false
            Me.columnCheckBox08.DefaultValue = false
            Me.columnCheckBox09.DefaultValue = false
            Me.columnCheckBox10.DefaultValue = false
            Me.columnCheckBox11.DefaultValue = false
            Me.columnCheckBox12.DefaultValue = false
            Me.columnCheckBox13.DefaultValue = false
            Me.columnCheckBox14.DefaultValue = false
            Me.columnCheckBox15.DefaultValue = false
            Me.columnCheckBox16.DefaultValue = false
            Me.columnCheckBox17.DefaultValue = false
            Me.columnCheckBox18.DefaultValue = false
            Me.columnCheckBox19.DefaultValue = false
            Me.columnCheckBox20.DefaultValue = false
            Me.columnCheckBox21.DefaultValue = false
            Me.columnCheckBox22.DefaultValue = false
            Me.columnCheckBox23.DefaultValue = false
            Me.columnCheckBox24.DefaultValue = false
            Me.columnCheckBox25.DefaultValue = false
            Me.columnCheckBox26.DefaultValue = false
            Me.columnCheckBox27.DefaultValue = false
            Me.columnCheckBox28.DefaultValue = false
            Me.columnCheckBox29.DefaultValue = false
            Me.columnCheckBox30.DefaultValue = false
            Me.columnCheckBox31.DefaultValue = false
            Me.columnCheckBox32.DefaultValue = false
            Me.columnCheckBox33.DefaultValue = false
            Me.columnCheckBox34.DefaultValue = false
            Me.columnCheckBox35.DefaultValue = false
            Me.columnCheckBox36.DefaultValue = false
            Me.columnCheckBox37.DefaultValue = false
            Me.columnCheckBox38.DefaultValue = false
            Me.columnCheckBox39.DefaultValue = false
            Me.columnCheckBox40.DefaultValue = false
            Me.columnCheckBox41.DefaultValue = false
            Me.columnCheckBox42.DefaultValue = false
            Me.columnCheckBox43.DefaultValue = false
            Me.columnCheckBox44.DefaultValue = false
            Me.columnCheckBox45.DefaultValue = false
            Me.columnCheckBox46.DefaultValue = false
            Me.columnCheckBox47.DefaultValue = false
            Me.columnCheckBox48.DefaultValue = false
            Me.columnCheckBox49.DefaultValue = false
            Me.columnCheckBox50.DefaultValue = false
            Me.columnCheckBox51.DefaultValue = false
            Me.columnCheckBox52.DefaultValue = false
            Me.columnCheckBox53.DefaultValue = false
            Me.columnCheckBox54.DefaultValue = false
            Me.columnCheckBox55.DefaultValue = false
            Me.columnCheckBox56.DefaultValue = false
            Me.columnCheckBox57.DefaultValue = false
            Me.columnCheckBox58.DefaultValue = false
            Me.columnCheckBox59.DefaultValue = false
            Me.columnCheckBox60.DefaultValue = false
            Me.columnCheckBox61.DefaultValue = false
            Me.columnCheckBox62.DefaultValue = false
            Me.columnCheckBox63.DefaultValue = false
            Me.columnCheckBox64.DefaultValue = false
            Me.columnCheckBox65.DefaultValue = false
            Me.columnCheckBox66.DefaultValue = false
            Me.columnCheckBox67.DefaultValue = false
            Me.columnCheckBox68.DefaultValue = false
            Me.columnCheckBox69.DefaultValue = false
            Me.columnCheckBox70.DefaultValue = false
            Me.columnCheckBox71.DefaultValue = false
            Me.columnCheckBox72.DefaultValue = false
            Me.columnCheckBox73.DefaultValue = false
            Me.columnCheckBox74.DefaultValue = false
            Me.columnCheckBox75.DefaultValue = false
            Me.columnCheckBox76.DefaultValue = false
            Me.columnCheckBox77.DefaultValue = false
            Me.columnCheckBox78.DefaultValue = false
            Me.columnCheckBox79.DefaultValue = false
            Me.columnCheckBox80.DefaultValue = false
            Me.columnCheckBox81.DefaultValue = false
            Me.columnCheckBox82.DefaultValue = false
            Me.columnCheckBox83.DefaultValue = false
            Me.columnCheckBox84.DefaultValue = false
            Me.columnCheckBox85.DefaultValue = false
            Me.columnCheckBox86.DefaultValue = false
            Me.columnCheckBox87.DefaultValue = false
            Me.columnCheckBox88.DefaultValue = false
            Me.columnCheckBox89.DefaultValue = false
            Me.columnCheckBox90.DefaultValue = false
            Me.columnCheckBox91.DefaultValue = false
            Me.columnCheckBox92.DefaultValue = false
            Me.columnCheckBox93.DefaultValue = false
            Me.columnCheckBox94.DefaultValue = false
            Me.columnCheckBox95.DefaultValue = false
            Me.columnCheckBox96.DefaultValue = false
            Me.columnCheckBox97.DefaultValue = false
            Me.columnCheckBox98.DefaultValue = false
            Me.columnCheckBox99.DefaultValue = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewtblCheckBoxRow() As tblCheckBoxRow
            Return CType(Me.NewRow,tblCheckBoxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCheckBoxRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCheckBoxRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCheckBoxRowChanged(Me, New tblCheckBoxRowChangeEvent(CType(e.Row,tblCheckBoxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCheckBoxRowChanging(Me, New tblCheckBoxRowChangeEvent(CType(e.Row,tblCheckBoxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCheckBoxRowDeleted(Me, New tblCheckBoxRowChangeEvent(CType(e.Row,tblCheckBoxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCheckBoxRowDeleting(Me, New tblCheckBoxRowChangeEvent(CType(e.Row,tblCheckBoxRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovetblCheckBoxRow(ByVal row As tblCheckBoxRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
