Option Strict Off
Option Explicit On

Partial Public Class dstDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl底_楕円Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s色Null()
            Me(Me.tabletbl底_楕円.f_s色Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i段数Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_i段数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i段数Null()
            Me(Me.tabletbl底_楕円.f_i段数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b周連続区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_b周連続区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b周連続区分Null()
            Me(Me.tabletbl底_楕円.f_b周連続区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b次周連続区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_b次周連続区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b次周連続区分Null()
            Me(Me.tabletbl底_楕円.f_b次周連続区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d径Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_d径Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d径Null()
            Me(Me.tabletbl底_楕円.f_d径Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d径の累計Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_d径の累計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d径の累計Null()
            Me(Me.tabletbl底_楕円.f_d径の累計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d円弧部分長Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_d円弧部分長Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d円弧部分長Null()
            Me(Me.tabletbl底_楕円.f_d円弧部分長Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d差しひも間のすき間Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_d差しひも間のすき間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d差しひも間のすき間Null()
            Me(Me.tabletbl底_楕円.f_d差しひも間のすき間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d周長Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_d周長Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d周長Null()
            Me(Me.tabletbl底_楕円.f_d周長Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長加算Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_dひも長加算Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長加算Null()
            Me(Me.tabletbl底_楕円.f_dひも長加算Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_dひも長Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長Null()
            Me(Me.tabletbl底_楕円.f_dひも長Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d連続ひも長Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_d連続ひも長Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d連続ひも長Null()
            Me(Me.tabletbl底_楕円.f_d連続ひも長Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_iひも本数Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_iひも本数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_iひも本数Null()
            Me(Me.tabletbl底_楕円.f_iひも本数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s記号Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_s記号Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s記号Null()
            Me(Me.tabletbl底_楕円.f_s記号Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_sメモNull() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_sメモColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_sメモNull()
            Me(Me.tabletbl底_楕円.f_sメモColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl側面Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl側面 As tbl側面DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl側面 = CType(Me.Table,tbl側面DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i番号() As UInteger
            Get
                Return CType(Me(Me.tabletbl側面.f_i番号Column),UInteger)
            End Get
            Set
                Me(Me.tabletbl側面.f_i番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s編みかた名() As String
            Get
                If Me.Isf_s編みかた名Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl側面.f_s編みかた名Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_s編みかた名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s編みひも名() As String
            Get
                If Me.Isf_s編みひも名Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl側面.f_s編みひも名Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_s編みひも名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも番号() As Short
            Get
                Return CType(Me(Me.tabletbl側面.f_iひも番号Column),Short)
            End Get
            Set
                Me(Me.tabletbl側面.f_iひも番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bError() As Boolean
            Get
                If Me.Isf_bErrorNull Then
                    Return False
                Else
                    Return CType(Me(Me.tabletbl側面.f_bErrorColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_bErrorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i何本幅() As Short
            Get
                If Me.Isf_i何本幅Null Then
                    Return CType(1,Short)
                Else
                    Return CType(Me(Me.tabletbl側面.f_i何本幅Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_i何本幅Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b集計対象外区分() As Boolean
            Get
                If Me.Isf_b集計対象外区分Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletbl側面.f_b集計対象外区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_b集計対象外区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i周数() As Integer
            Get
                If Me.Isf_i周数Null Then
                    Return CType(0,Integer)
                Else
                    Return CType(Me(Me.tabletbl側面.f_i周数Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_i周数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s色() As String
            Get
                If Me.Isf_s色Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl側面.f_s色Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_s色Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i段数() As Short
            Get
                If Me.Isf_i段数Null Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl側面.f_i段数Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_i段数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b周連続区分() As Boolean
            Get
                If Me.Isf_b周連続区分Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletbl側面.f_b周連続区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_b周連続区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b次周連続区分() As Boolean
            Get
                If Me.Isf_b次周連続区分Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletbl側面.f_b次周連続区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_b次周連続区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d高さ() As Double
            Get
                If Me.Isf_d高さNull Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl側面.f_d高さColumn),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_d高さColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d高さ比率() As Double
            Get
                If Me.Isf_d高さ比率Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl側面.f_d高さ比率Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_d高さ比率Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d垂直ひも長() As Double
            Get
                If Me.Isf_d垂直ひも長Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl側面.f_d垂直ひも長Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_d垂直ひも長Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d周長() As Double
            Get
                If Me.Isf_d周長Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl側面.f_d周長Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_d周長Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d周長比率対底の周() As String
            Get
                If Me.Isf_d周長比率対底の周Null Then
                    Return "0"
                Else
                    Return CType(Me(Me.tabletbl側面.f_d周長比率対底の周Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_d周長比率対底の周Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長加算() As Double
            Get
                If Me.Isf_dひも長加算Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl側面.f_dひも長加算Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_dひも長加算Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長() As Double
            Get
                If Me.Isf_dひも長Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl側面.f_dひも長Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_dひも長Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d厚さ() As Double
            Get
                If Me.Isf_d厚さNull Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl側面.f_d厚さColumn),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_d厚さColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d連続ひも長() As Double
            Get
                If Me.Isf_d連続ひも長Null Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl側面.f_d連続ひも長Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_d連続ひも長Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも本数() As Integer
            Get
                If Me.Isf_iひも本数Null Then
                    Return CType(0,Integer)
                Else
                    Return CType(Me(Me.tabletbl側面.f_iひも本数Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_iひも本数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s記号() As String
            Get
                If Me.Isf_s記号Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl側面.f_s記号Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_s記号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_sメモ() As String
            Get
                If Me.Isf_sメモNull Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl側面.f_sメモColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletbl側面.f_sメモColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s編みかた名Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_s編みかた名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s編みかた名Null()
            Me(Me.tabletbl側面.f_s編みかた名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s編みひも名Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_s編みひも名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s編みひも名Null()
            Me(Me.tabletbl側面.f_s編みひも名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_bErrorNull() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_bErrorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_bErrorNull()
            Me(Me.tabletbl側面.f_bErrorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i何本幅Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_i何本幅Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i何本幅Null()
            Me(Me.tabletbl側面.f_i何本幅Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b集計対象外区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_b集計対象外区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b集計対象外区分Null()
            Me(Me.tabletbl側面.f_b集計対象外区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i周数Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_i周数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i周数Null()
            Me(Me.tabletbl側面.f_i周数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s色Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_s色Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s色Null()
            Me(Me.tabletbl側面.f_s色Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i段数Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_i段数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i段数Null()
            Me(Me.tabletbl側面.f_i段数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b周連続区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_b周連続区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b周連続区分Null()
            Me(Me.tabletbl側面.f_b周連続区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b次周連続区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl側面.f_b次周連続区分Column)
        End Function
        
    End Class
    
End Class
