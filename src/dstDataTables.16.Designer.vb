Option Strict Off
Option Explicit On

Partial Public Class dstDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl側面Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b次周連続区分Null()
            Me(Me.tabletbl側面.f_b次周連続区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d高さNull() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_d高さColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d高さNull()
            Me(Me.tabletbl側面.f_d高さColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d高さ比率Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_d高さ比率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d高さ比率Null()
            Me(Me.tabletbl側面.f_d高さ比率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d垂直ひも長Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_d垂直ひも長Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d垂直ひも長Null()
            Me(Me.tabletbl側面.f_d垂直ひも長Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d周長Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_d周長Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d周長Null()
            Me(Me.tabletbl側面.f_d周長Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d周長比率対底の周Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_d周長比率対底の周Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d周長比率対底の周Null()
            Me(Me.tabletbl側面.f_d周長比率対底の周Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長加算Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_dひも長加算Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長加算Null()
            Me(Me.tabletbl側面.f_dひも長加算Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_dひも長Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長Null()
            Me(Me.tabletbl側面.f_dひも長Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d厚さNull() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_d厚さColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d厚さNull()
            Me(Me.tabletbl側面.f_d厚さColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d連続ひも長Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_d連続ひも長Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d連続ひも長Null()
            Me(Me.tabletbl側面.f_d連続ひも長Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_iひも本数Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_iひも本数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_iひも本数Null()
            Me(Me.tabletbl側面.f_iひも本数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s記号Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_s記号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s記号Null()
            Me(Me.tabletbl側面.f_s記号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_sメモNull() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_sメモColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_sメモNull()
            Me(Me.tabletbl側面.f_sメモColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl追加品Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl追加品 As tbl追加品DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl追加品 = CType(Me.Table,tbl追加品DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i番号 As Integer
            Get
                Return CType(Me(Me.tabletbl追加品.f_i番号Column),Integer)
            End Get
            Set
                Me(Me.tabletbl追加品.f_i番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s付属品名 As String
            Get
                If Me.Isf_s付属品名Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl追加品.f_s付属品名Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_s付属品名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s付属品ひも名 As String
            Get
                If Me.Isf_s付属品ひも名Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl追加品.f_s付属品ひも名Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_s付属品ひも名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも番号 As Short
            Get
                Return CType(Me(Me.tabletbl追加品.f_iひも番号Column),Short)
            End Get
            Set
                Me(Me.tabletbl追加品.f_iひも番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bError As Boolean
            Get
                If Me.Isf_bErrorNull Then
                    Return false
                Else
                    Return CType(Me(Me.tabletbl追加品.f_bErrorColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_bErrorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b巻きひも区分 As Boolean
            Get
                If Me.Isf_b巻きひも区分Null Then
                    Return false
                Else
                    Return CType(Me(Me.tabletbl追加品.f_b巻きひも区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_b巻きひも区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i何本幅 As Short
            Get
                If Me.Isf_i何本幅Null Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl追加品.f_i何本幅Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_i何本幅Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b集計対象外区分 As Boolean
            Get
                If Me.Isf_b集計対象外区分Null Then
                    Return false
                Else
                    Return CType(Me(Me.tabletbl追加品.f_b集計対象外区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_b集計対象外区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i長さ参照 As Short
            Get
                If Me.Isf_i長さ参照Null Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl追加品.f_i長さ参照Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_i長さ参照Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d縦対横比率 As Double
            Get
                If Me.Isf_d縦対横比率Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl追加品.f_d縦対横比率Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_d縦対横比率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d長さ As Double
            Get
                If Me.Isf_d長さNull Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl追加品.f_d長さColumn),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_d長さColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s座標 As String
            Get
                If Me.Isf_s座標Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl追加品.f_s座標Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_s座標Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i点数 As Integer
            Get
                If Me.Isf_i点数Null Then
                    Return CType(0,Integer)
                Else
                    Return CType(Me(Me.tabletbl追加品.f_i点数Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_i点数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s色 As String
            Get
                If Me.Isf_s色Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl追加品.f_s色Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_s色Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長加算 As Double
            Get
                If Me.Isf_dひも長加算Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl追加品.f_dひも長加算Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_dひも長加算Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長 As Double
            Get
                If Me.Isf_dひも長Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl追加品.f_dひも長Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_dひも長Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d出力ひも長 As Double
            Get
                If Me.Isf_d出力ひも長Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl追加品.f_d出力ひも長Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_d出力ひも長Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも本数 As Integer
            Get
                If Me.Isf_iひも本数Null Then
                    Return CType(0,Integer)
                Else
                    Return CType(Me(Me.tabletbl追加品.f_iひも本数Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_iひも本数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s記号 As String
            Get
                If Me.Isf_s記号Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl追加品.f_s記号Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_s記号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b描画区分 As Boolean
            Get
                If Me.Isf_b描画区分Null Then
                    Return false
                Else
                    Return CType(Me(Me.tabletbl追加品.f_b描画区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_b描画区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i描画位置 As Short
            Get
                If Me.Isf_i描画位置Null Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl追加品.f_i描画位置Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_i描画位置Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d描画厚 As Double
            Get
                If Me.Isf_d描画厚Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl追加品.f_d描画厚Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_d描画厚Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i描画形状 As Short
            Get
                If Me.Isf_i描画形状Null Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl追加品.f_i描画形状Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_i描画形状Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bシステム区分 As Boolean
            Get
                If Me.Isf_bシステム区分Null Then
                    Return false
                Else
                    Return CType(Me(Me.tabletbl追加品.f_bシステム区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_bシステム区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_sメモ As String
            Get
                If Me.Isf_sメモNull Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl追加品.f_sメモColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletbl追加品.f_sメモColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s付属品名Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_s付属品名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s付属品名Null()
            Me(Me.tabletbl追加品.f_s付属品名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s付属品ひも名Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_s付属品ひも名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s付属品ひも名Null()
            Me(Me.tabletbl追加品.f_s付属品ひも名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_bErrorNull() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_bErrorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_bErrorNull()
            Me(Me.tabletbl追加品.f_bErrorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b巻きひも区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_b巻きひも区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b巻きひも区分Null()
            Me(Me.tabletbl追加品.f_b巻きひも区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i何本幅Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_i何本幅Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i何本幅Null()
            Me(Me.tabletbl追加品.f_i何本幅Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b集計対象外区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_b集計対象外区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b集計対象外区分Null()
            Me(Me.tabletbl追加品.f_b集計対象外区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i長さ参照Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_i長さ参照Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i長さ参照Null()
            Me(Me.tabletbl追加品.f_i長さ参照Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d縦対横比率Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_d縦対横比率Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d縦対横比率Null()
            Me(Me.tabletbl追加品.f_d縦対横比率Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d長さNull() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_d長さColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d長さNull()
            Me(Me.tabletbl追加品.f_d長さColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s座標Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_s座標Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s座標Null()
            Me(Me.tabletbl追加品.f_s座標Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i点数Null() As Boolean
            Return Me.IsNull(Me.tabletbl追加品.f_i点数Column)
        End Function
        
    End Class
    
End Class
