Option Strict Off
Option Explicit On

Partial Public Class dstDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl底_縦横Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i斜め60度ひも本数Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i斜め60度ひも本数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i斜め60度ひも本数Null()
            Me(Me.tabletbl底_縦横.f_i斜め60度ひも本数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i斜め120度ひも本数Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i斜め120度ひも本数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i斜め120度ひも本数Null()
            Me(Me.tabletbl底_縦横.f_i斜め120度ひも本数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b斜め同数区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_b斜め同数区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b斜め同数区分Null()
            Me(Me.tabletbl底_縦横.f_b斜め同数区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_bクロスひも区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_bクロスひも区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_bクロスひも区分Null()
            Me(Me.tabletbl底_縦横.f_bクロスひも区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b高さ調整区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_b高さ調整区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b高さ調整区分Null()
            Me(Me.tabletbl底_縦横.f_b高さ調整区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_bひも中心区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_bひも中心区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_bひも中心区分Null()
            Me(Me.tabletbl底_縦横.f_bひも中心区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i織りタイプNull() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i織りタイプColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i織りタイプNull()
            Me(Me.tabletbl底_縦横.f_i織りタイプColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_iひも上下の高さ数Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_iひも上下の高さ数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_iひも上下の高さ数Null()
            Me(Me.tabletbl底_縦横.f_iひも上下の高さ数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_bひも上下1回区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_bひも上下1回区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_bひも上下1回区分Null()
            Me(Me.tabletbl底_縦横.f_bひも上下1回区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b折りカラー区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_b折りカラー区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b折りカラー区分Null()
            Me(Me.tabletbl底_縦横.f_b折りカラー区分Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl底_楕円Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl底_楕円 As tbl底_楕円DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl底_楕円 = CType(Me.Table,tbl底_楕円DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i番号() As Integer
            Get
                Return CType(Me(Me.tabletbl底_楕円.f_i番号Column),Integer)
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_i番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b差しひも区分() As Boolean
            Get
                If Me.Isf_b差しひも区分Null Then
                    Return false
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_b差しひも区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_b差しひも区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i差しひも本数() As Short
            Get
                If Me.Isf_i差しひも本数Null Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_i差しひも本数Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_i差しひも本数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i差しひも累計() As Integer
            Get
                If Me.Isf_i差しひも累計Null Then
                    Return CType(0,Integer)
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_i差しひも累計Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_i差しひも累計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i差しひも種() As Short
            Get
                If Me.Isf_i差しひも種Null Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_i差しひも種Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_i差しひも種Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s編みかた名() As String
            Get
                If Me.Isf_s編みかた名Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_s編みかた名Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_s編みかた名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s編みひも名() As String
            Get
                If Me.Isf_s編みひも名Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_s編みひも名Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_s編みひも名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも番号() As Short
            Get
                Return CType(Me(Me.tabletbl底_楕円.f_iひも番号Column),Short)
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_iひも番号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bError() As Boolean
            Get
                If Me.Isf_bErrorNull Then
                    Return false
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_bErrorColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_bErrorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i何本幅() As Short
            Get
                If Me.Isf_i何本幅Null Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_i何本幅Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_i何本幅Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b集計対象外区分() As Boolean
            Get
                If Me.Isf_b集計対象外区分Null Then
                    Return false
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_b集計対象外区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_b集計対象外区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i周数() As Integer
            Get
                If Me.Isf_i周数Null Then
                    Return CType(0,Integer)
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_i周数Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_i周数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s色() As String
            Get
                If Me.Isf_s色Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_s色Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_s色Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i段数() As Short
            Get
                If Me.Isf_i段数Null Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_i段数Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_i段数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b周連続区分() As Boolean
            Get
                If Me.Isf_b周連続区分Null Then
                    Return false
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_b周連続区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_b周連続区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b次周連続区分() As Boolean
            Get
                If Me.Isf_b次周連続区分Null Then
                    Return false
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_b次周連続区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_b次周連続区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d径() As Double
            Get
                If Me.Isf_d径Null Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_d径Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_d径Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d径の累計() As Double
            Get
                If Me.Isf_d径の累計Null Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_d径の累計Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_d径の累計Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d円弧部分長() As Double
            Get
                If Me.Isf_d円弧部分長Null Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_d円弧部分長Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_d円弧部分長Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d差しひも間のすき間() As Double
            Get
                If Me.Isf_d差しひも間のすき間Null Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_d差しひも間のすき間Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_d差しひも間のすき間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d周長() As Double
            Get
                If Me.Isf_d周長Null Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_d周長Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_d周長Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長加算() As Double
            Get
                If Me.Isf_dひも長加算Null Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_dひも長加算Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_dひも長加算Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長() As Double
            Get
                If Me.Isf_dひも長Null Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_dひも長Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_dひも長Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d連続ひも長() As Double
            Get
                If Me.Isf_d連続ひも長Null Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_d連続ひも長Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_d連続ひも長Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも本数() As Integer
            Get
                If Me.Isf_iひも本数Null Then
                    Return CType(0,Integer)
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_iひも本数Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_iひも本数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s記号() As String
            Get
                If Me.Isf_s記号Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_s記号Column),String)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_s記号Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_sメモ() As String
            Get
                If Me.Isf_sメモNull Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletbl底_楕円.f_sメモColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletbl底_楕円.f_sメモColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b差しひも区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_b差しひも区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b差しひも区分Null()
            Me(Me.tabletbl底_楕円.f_b差しひも区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i差しひも本数Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_i差しひも本数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i差しひも本数Null()
            Me(Me.tabletbl底_楕円.f_i差しひも本数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i差しひも累計Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_i差しひも累計Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i差しひも累計Null()
            Me(Me.tabletbl底_楕円.f_i差しひも累計Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i差しひも種Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_i差しひも種Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i差しひも種Null()
            Me(Me.tabletbl底_楕円.f_i差しひも種Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s編みかた名Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_s編みかた名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s編みかた名Null()
            Me(Me.tabletbl底_楕円.f_s編みかた名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s編みひも名Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_s編みひも名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s編みひも名Null()
            Me(Me.tabletbl底_楕円.f_s編みひも名Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_bErrorNull() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_bErrorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_bErrorNull()
            Me(Me.tabletbl底_楕円.f_bErrorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i何本幅Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_i何本幅Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i何本幅Null()
            Me(Me.tabletbl底_楕円.f_i何本幅Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b集計対象外区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_b集計対象外区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b集計対象外区分Null()
            Me(Me.tabletbl底_楕円.f_b集計対象外区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i周数Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_i周数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i周数Null()
            Me(Me.tabletbl底_楕円.f_i周数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s色Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_楕円.f_s色Column)
        End Function
        
    End Class
    
End Class
