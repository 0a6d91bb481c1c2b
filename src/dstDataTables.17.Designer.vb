Option Strict Off
Option Explicit On

Partial Public Class dstDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl追加品Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i点数Null()
            Me(Me.tabletbl追加品.f_i点数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s色Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_s色Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s色Null()
            Me(Me.tabletbl追加品.f_s色Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長加算Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_dひも長加算Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長加算Null()
            Me(Me.tabletbl追加品.f_dひも長加算Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_dひも長Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長Null()
            Me(Me.tabletbl追加品.f_dひも長Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d出力ひも長Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_d出力ひも長Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d出力ひも長Null()
            Me(Me.tabletbl追加品.f_d出力ひも長Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_iひも本数Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_iひも本数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_iひも本数Null()
            Me(Me.tabletbl追加品.f_iひも本数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s記号Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_s記号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s記号Null()
            Me(Me.tabletbl追加品.f_s記号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b描画区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_b描画区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b描画区分Null()
            Me(Me.tabletbl追加品.f_b描画区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i描画位置Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_i描画位置Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i描画位置Null()
            Me(Me.tabletbl追加品.f_i描画位置Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d描画厚Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_d描画厚Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d描画厚Null()
            Me(Me.tabletbl追加品.f_d描画厚Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i描画形状Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_i描画形状Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i描画形状Null()
            Me(Me.tabletbl追加品.f_i描画形状Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_bシステム区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_bシステム区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_bシステム区分Null()
            Me(Me.tabletbl追加品.f_bシステム区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_sメモNull() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_sメモColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_sメモNull()
            Me(Me.tabletbl追加品.f_sメモColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl縦横展開Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl縦横展開 As tbl縦横展開DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl縦横展開 = CType(Me.Table,tbl縦横展開DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも種() As Short
            Get
                If Me.Isf_iひも種Null Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_iひも種Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_iひも種Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i位置番号() As Integer
            Get
                If Me.Isf_i位置番号Null Then
                    Return CType(0,Integer)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_i位置番号Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_i位置番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_sひも名() As String
            Get
                If Me.Isf_sひも名Null Then
                    Return CType("",String)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_sひも名Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_sひも名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも番号() As Integer
            Get
                If Me.Isf_iひも番号Null Then
                    Return CType(0,Integer)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_iひも番号Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_iひも番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d長さ() As Double
            Get
                If Me.Isf_d長さNull Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_d長さColumn),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_d長さColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長() As Double
            Get
                If Me.Isf_dひも長Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_dひも長Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_dひも長Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s記号() As String
            Get
                If Me.Isf_s記号Null Then
                    Return CType("",String)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_s記号Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_s記号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i何本幅() As Short
            Get
                If Me.Isf_i何本幅Null Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_i何本幅Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_i何本幅Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s色() As String
            Get
                If Me.Isf_s色Null Then
                    Return CType("",String)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_s色Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_s色Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d幅() As Double
            Get
                If Me.Isf_d幅Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_d幅Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_d幅Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長加算() As Double
            Get
                If Me.Isf_dひも長加算Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_dひも長加算Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_dひも長加算Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長加算2() As Double
            Get
                If Me.Isf_dひも長加算2Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_dひも長加算2Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_dひも長加算2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d出力ひも長() As Double
            Get
                If Me.Isf_d出力ひも長Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_d出力ひも長Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_d出力ひも長Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b外側区分() As Boolean
            Get
                If Me.Isf_b外側区分Null Then
                    Return CType(false,Boolean)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_b外側区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_b外側区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b内側区分() As Boolean
            Get
                If Me.Isf_b内側区分Null Then
                    Return CType(false,Boolean)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_b内側区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_b内側区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b外側区分2() As Boolean
            Get
                If Me.Isf_b外側区分2Null Then
                    Return CType(false,Boolean)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_b外側区分2Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_b外側区分2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b内側区分2() As Boolean
            Get
                If Me.Isf_b内側区分2Null Then
                    Return CType(false,Boolean)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_b内側区分2Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_b内側区分2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s色2() As String
            Get
                If Me.Isf_s色2Null Then
                    Return CType("",String)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_s色2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_s色2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i描画種() As Short
            Get
                If Me.Isf_i描画種Null Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_i描画種Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_i描画種Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_sメモ() As String
            Get
                If Me.Isf_sメモNull Then
                    Return CType("",String)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_sメモColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_sメモColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iVal1() As Integer
            Get
                If Me.Isf_iVal1Null Then
                    Return CType(0,Integer)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_iVal1Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_iVal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iVal2() As Integer
            Get
                If Me.Isf_iVal2Null Then
                    Return CType(0,Integer)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_iVal2Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_iVal2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iVal3() As Integer
            Get
                If Me.Isf_iVal3Null Then
                    Return CType(0,Integer)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_iVal3Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_iVal3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iVal4() As Integer
            Get
                If Me.Isf_iVal4Null Then
                    Return CType(0,Integer)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_iVal4Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_iVal4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dVal1() As Double
            Get
                If Me.Isf_dVal1Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_dVal1Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_dVal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dVal2() As Double
            Get
                If Me.Isf_dVal2Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_dVal2Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_dVal2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dVal3() As Double
            Get
                If Me.Isf_dVal3Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_dVal3Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_dVal3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dVal4() As Double
            Get
                If Me.Isf_dVal4Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_dVal4Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_dVal4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_sVal1() As String
            Get
                If Me.Isf_sVal1Null Then
                    Return CType("",String)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_sVal1Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_sVal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_sVal2() As String
            Get
                If Me.Isf_sVal2Null Then
                    Return CType("",String)
                Else
                    Return CType(Me(Me.tabletbl縦横展開.f_sVal2Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl縦横展開.f_sVal2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_iひも種Null() As Boolean
            Return Me.IsNull(Me.tabletbl縦横展開.f_iひも種Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_iひも種Null()
            Me(Me.tabletbl縦横展開.f_iひも種Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i位置番号Null() As Boolean
            Return Me.IsNull(Me.tabletbl縦横展開.f_i位置番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i位置番号Null()
            Me(Me.tabletbl縦横展開.f_i位置番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_sひも名Null() As Boolean
            Return Me.IsNull(Me.tabletbl縦横展開.f_sひも名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_sひも名Null()
            Me(Me.tabletbl縦横展開.f_sひも名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_iひも番号Null() As Boolean
            Return Me.IsNull(Me.tabletbl縦横展開.f_iひも番号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_iひも番号Null()
            Me(Me.tabletbl縦横展開.f_iひも番号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d長さNull() As Boolean
            Return Me.IsNull(Me.tabletbl縦横展開.f_d長さColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d長さNull()
            Me(Me.tabletbl縦横展開.f_d長さColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長Null() As Boolean
            Return Me.IsNull(Me.tabletbl縦横展開.f_dひも長Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長Null()
            Me(Me.tabletbl縦横展開.f_dひも長Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
