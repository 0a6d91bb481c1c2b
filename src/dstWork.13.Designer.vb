Option Strict Off
Option Explicit On

Partial Public Class dstWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblGaugeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも幅() As Double
            Get
                If (Me.Isf_dひも幅Null = true) Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletblGauge.f_dひも幅Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletblGauge.f_dひも幅Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dコマ寸法計算値() As Double
            Get
                If (Me.Isf_dコマ寸法計算値Null = true) Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletblGauge.f_dコマ寸法計算値Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletblGauge.f_dコマ寸法計算値Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dコマ要尺計算値() As Double
            Get
                If (Me.Isf_dコマ要尺計算値Null = true) Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletblGauge.f_dコマ要尺計算値Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletblGauge.f_dコマ要尺計算値Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b実測値使用区分() As Boolean
            Get
                If (Me.Isf_b実測値使用区分Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblGauge.f_b実測値使用区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblGauge.f_b実測値使用区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b係数取得区分() As Boolean
            Get
                If (Me.Isf_b係数取得区分Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblGauge.f_b係数取得区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblGauge.f_b係数取得区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dコマ寸法実測値() As Double
            Get
                If (Me.Isf_dコマ寸法実測値Null = true) Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletblGauge.f_dコマ寸法実測値Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletblGauge.f_dコマ寸法実測値Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dコマ要尺実測値() As Double
            Get
                If (Me.Isf_dコマ要尺実測値Null = true) Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletblGauge.f_dコマ要尺実測値Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletblGauge.f_dコマ要尺実測値Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s備考() As String
            Get
                If (Me.Isf_s備考Null = true) Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblGauge.f_s備考Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblGauge.f_s備考Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも幅Null() As Boolean
            Return Me.IsNull(Me.tabletblGauge.f_dひも幅Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも幅Null()
            Me(Me.tabletblGauge.f_dひも幅Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dコマ寸法計算値Null() As Boolean
            Return Me.IsNull(Me.tabletblGauge.f_dコマ寸法計算値Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dコマ寸法計算値Null()
            Me(Me.tabletblGauge.f_dコマ寸法計算値Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dコマ要尺計算値Null() As Boolean
            Return Me.IsNull(Me.tabletblGauge.f_dコマ要尺計算値Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dコマ要尺計算値Null()
            Me(Me.tabletblGauge.f_dコマ要尺計算値Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b実測値使用区分Null() As Boolean
            Return Me.IsNull(Me.tabletblGauge.f_b実測値使用区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b実測値使用区分Null()
            Me(Me.tabletblGauge.f_b実測値使用区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b係数取得区分Null() As Boolean
            Return Me.IsNull(Me.tabletblGauge.f_b係数取得区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b係数取得区分Null()
            Me(Me.tabletblGauge.f_b係数取得区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dコマ寸法実測値Null() As Boolean
            Return Me.IsNull(Me.tabletblGauge.f_dコマ寸法実測値Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dコマ寸法実測値Null()
            Me(Me.tabletblGauge.f_dコマ寸法実測値Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dコマ要尺実測値Null() As Boolean
            Return Me.IsNull(Me.tabletblGauge.f_dコマ要尺実測値Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dコマ要尺実測値Null()
            Me(Me.tabletblGauge.f_dコマ要尺実測値Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s備考Null() As Boolean
            Return Me.IsNull(Me.tabletblGauge.f_s備考Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s備考Null()
            Me(Me.tabletblGauge.f_s備考Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblCheckBoxRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCheckBox As tblCheckBoxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCheckBox = CType(Me.Table,tblCheckBoxDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Index() As Short
            Get
                Return CType(Me(Me.tabletblCheckBox.IndexColumn),Short)
            End Get
            Set
                Me(Me.tabletblCheckBox.IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox01() As Boolean
            Get
                If (Me.IsCheckBox01Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox01Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox02() As Boolean
            Get
                If (Me.IsCheckBox02Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox02Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox03() As Boolean
            Get
                If (Me.IsCheckBox03Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox03Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox04() As Boolean
            Get
                If (Me.IsCheckBox04Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox04Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox05() As Boolean
            Get
                If (Me.IsCheckBox05Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox05Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox06() As Boolean
            Get
                If (Me.IsCheckBox06Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox06Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox07() As Boolean
            Get
                If (Me.IsCheckBox07Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox07Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox08() As Boolean
            Get
                If (Me.IsCheckBox08Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox08Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox09() As Boolean
            Get
                If (Me.IsCheckBox09Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox09Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox10() As Boolean
            Get
                If (Me.IsCheckBox10Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox10Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox11() As Boolean
            Get
                If (Me.IsCheckBox11Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox11Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox12() As Boolean
            Get
                If (Me.IsCheckBox12Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox12Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox13() As Boolean
            Get
                If (Me.IsCheckBox13Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox13Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox14() As Boolean
            Get
                If (Me.IsCheckBox14Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox14Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox15() As Boolean
            Get
                If (Me.IsCheckBox15Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox15Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox16() As Boolean
            Get
                If (Me.IsCheckBox16Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox16Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox17() As Boolean
            Get
                If (Me.IsCheckBox17Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox17Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox18() As Boolean
            Get
                If (Me.IsCheckBox18Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox18Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox19() As Boolean
            Get
                If (Me.IsCheckBox19Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox19Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox20() As Boolean
            Get
                If (Me.IsCheckBox20Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox20Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox21() As Boolean
            Get
                If (Me.IsCheckBox21Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox21Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox22() As Boolean
            Get
                If (Me.IsCheckBox22Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox22Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox23() As Boolean
            Get
                If (Me.IsCheckBox23Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox23Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox24() As Boolean
            Get
                If (Me.IsCheckBox24Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox24Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox25() As Boolean
            Get
                If (Me.IsCheckBox25Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox25Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox26() As Boolean
            Get
                If (Me.IsCheckBox26Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox26Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox27() As Boolean
            Get
                If (Me.IsCheckBox27Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox27Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox28() As Boolean
            Get
                If (Me.IsCheckBox28Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox28Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox29() As Boolean
            Get
                If (Me.IsCheckBox29Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox29Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox30() As Boolean
            Get
                If (Me.IsCheckBox30Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox30Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox31() As Boolean
            Get
                If (Me.IsCheckBox31Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox31Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox32() As Boolean
            Get
                If (Me.IsCheckBox32Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox32Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox33() As Boolean
            Get
                If (Me.IsCheckBox33Null = true) Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox33Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox33Column) = value
            End Set
        End Property
        
    End Class
    
End Class
