Option Strict Off
Option Explicit On

Partial Public Class dstDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl目標寸法Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i基本のひも幅Null()
            Me(Me.tabletbl目標寸法.f_i基本のひも幅Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_sメモNull() As Boolean
            Return Me.IsNull(Me.tabletbl目標寸法.f_sメモColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_sメモNull()
            Me(Me.tabletbl目標寸法.f_sメモColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_sタイトルNull() As Boolean
            Return Me.IsNull(Me.tabletbl目標寸法.f_sタイトルColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_sタイトルNull()
            Me(Me.tabletbl目標寸法.f_sタイトルColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s作成者Null() As Boolean
            Return Me.IsNull(Me.tabletbl目標寸法.f_s作成者Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s作成者Null()
            Me(Me.tabletbl目標寸法.f_s作成者Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_sバージョンNull() As Boolean
            Return Me.IsNull(Me.tabletbl目標寸法.f_sバージョンColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_sバージョンNull()
            Me(Me.tabletbl目標寸法.f_sバージョンColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s単位Null() As Boolean
            Return Me.IsNull(Me.tabletbl目標寸法.f_s単位Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s単位Null()
            Me(Me.tabletbl目標寸法.f_s単位Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_sEXE名Null() As Boolean
            Return Me.IsNull(Me.tabletbl目標寸法.f_sEXE名Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_sEXE名Null()
            Me(Me.tabletbl目標寸法.f_sEXE名Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl底_縦横Row
        Inherits Global.System.Data.DataRow
        
        Private tabletbl底_縦横 As tbl底_縦横DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl底_縦横 = CType(Me.Table,tbl底_縦横DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i長い横ひもの本数() As Short
            Get
                If (Me.Isf_i長い横ひもの本数Null = True) Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i長い横ひもの本数Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i長い横ひもの本数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i長い横ひも() As Short
            Get
                If (Me.Isf_i長い横ひもNull = True) Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i長い横ひもColumn),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i長い横ひもColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i短い横ひも() As Short
            Get
                If (Me.Isf_i短い横ひもNull = True) Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i短い横ひもColumn),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i短い横ひもColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i最上と最下の短いひも() As Short
            Get
                If (Me.Isf_i最上と最下の短いひもNull = True) Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i最上と最下の短いひもColumn),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i最上と最下の短いひもColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i最上と最下の短いひもの幅() As Short
            Get
                If (Me.Isf_i最上と最下の短いひもの幅Null = True) Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i最上と最下の短いひもの幅Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i最上と最下の短いひもの幅Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d横ひも間のすき間() As Double
            Get
                If (Me.Isf_d横ひも間のすき間Null = True) Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_d横ひも間のすき間Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_d横ひも間のすき間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b補強ひも区分() As Boolean
            Get
                If (Me.Isf_b補強ひも区分Null = True) Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_b補強ひも区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_b補強ひも区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s横ひものメモ() As String
            Get
                If (Me.Isf_s横ひものメモNull = True) Then
                    Return CType("",String)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_s横ひものメモColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_s横ひものメモColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b斜めの補強ひも区分() As Boolean
            Get
                If (Me.Isf_b斜めの補強ひも区分Null = True) Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_b斜めの補強ひも区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_b斜めの補強ひも区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b斜めの補強ひも2区分() As Boolean
            Get
                If (Me.Isf_b斜めの補強ひも2区分Null = True) Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_b斜めの補強ひも2区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_b斜めの補強ひも2区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d垂直ひも長加算() As Double
            Get
                If (Me.Isf_d垂直ひも長加算Null = True) Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_d垂直ひも長加算Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_d垂直ひも長加算Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i縦ひも() As Short
            Get
                If (Me.Isf_i縦ひもNull = True) Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i縦ひもColumn),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i縦ひもColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i縦ひもの本数() As Short
            Get
                If (Me.Isf_i縦ひもの本数Null = True) Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i縦ひもの本数Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i縦ひもの本数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひとつのすき間の寸法() As Double
            Get
                If (Me.Isf_dひとつのすき間の寸法Null = True) Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_dひとつのすき間の寸法Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_dひとつのすき間の寸法Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b始末ひも区分() As Boolean
            Get
                If (Me.Isf_b始末ひも区分Null = True) Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_b始末ひも区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_b始末ひも区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s縦ひものメモ() As String
            Get
                If (Me.Isf_s縦ひものメモNull = True) Then
                    Return CType("",String)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_s縦ひものメモColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_s縦ひものメモColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b楕円底個別設定() As Boolean
            Get
                If (Me.Isf_b楕円底個別設定Null = True) Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_b楕円底個別設定Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_b楕円底個別設定Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d楕円底円弧の半径加算() As Double
            Get
                If (Me.Isf_d楕円底円弧の半径加算Null = True) Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_d楕円底円弧の半径加算Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_d楕円底円弧の半径加算Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d楕円底周の加算() As Double
            Get
                If (Me.Isf_d楕円底周の加算Null = True) Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_d楕円底周の加算Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_d楕円底周の加算Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b展開区分() As Boolean
            Get
                If (Me.Isf_b展開区分Null = True) Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_b展開区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_b展開区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i横の四角数() As Integer
            Get
                If (Me.Isf_i横の四角数Null = True) Then
                    Return CType(0,Integer)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i横の四角数Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i横の四角数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i縦の四角数() As Integer
            Get
                If (Me.Isf_i縦の四角数Null = True) Then
                    Return CType(0,Integer)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i縦の四角数Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i縦の四角数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d高さの四角数() As Double
            Get
                If (Me.Isf_d高さの四角数Null = True) Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_d高さの四角数Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_d高さの四角数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも間のすき間() As Double
            Get
                If (Me.Isf_dひも間のすき間Null = True) Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_dひも間のすき間Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_dひも間のすき間Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長係数() As Double
            Get
                If (Me.Isf_dひも長係数Null = True) Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_dひも長係数Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_dひも長係数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長加算() As Double
            Get
                If (Me.Isf_dひも長加算Null = True) Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_dひも長加算Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_dひも長加算Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iコマ上側の縦ひも() As Short
            Get
                If (Me.Isf_iコマ上側の縦ひもNull = True) Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_iコマ上側の縦ひもColumn),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_iコマ上側の縦ひもColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i左から何番目() As Short
            Get
                If (Me.Isf_i左から何番目Null = True) Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i左から何番目Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i左から何番目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i左から何番目2() As Short
            Get
                If (Me.Isf_i左から何番目2Null = True) Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i左から何番目2Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i左から何番目2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i上から何番目() As Short
            Get
                If (Me.Isf_i上から何番目Null = True) Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i上から何番目Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i上から何番目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i高さのコマ数() As Integer
            Get
                If (Me.Isf_i高さのコマ数Null = True) Then
                    Return CType(0,Integer)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i高さのコマ数Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i高さのコマ数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i折り返しコマ数() As Short
            Get
                If (Me.Isf_i折り返しコマ数Null = True) Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i折り返しコマ数Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i折り返しコマ数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長加算_側面() As Double
            Get
                If (Me.Isf_dひも長加算_側面Null = True) Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_dひも長加算_側面Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_dひも長加算_側面Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d左端右端の目() As Double
            Get
                If (Me.Isf_d左端右端の目Null = True) Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_d左端右端の目Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_d左端右端の目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d左端右端の目2() As Double
            Get
                If (Me.Isf_d左端右端の目2Null = True) Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_d左端右端の目2Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_d左端右端の目2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d上端下端の目() As Double
            Get
                If (Me.Isf_d上端下端の目Null = True) Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_d上端下端の目Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_d上端下端の目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_d最下段の目() As Double
            Get
                If (Me.Isf_d最下段の目Null = True) Then
                    Return CType(0,Double)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_d最下段の目Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_d最下段の目Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i斜め60度ひも本数() As Short
            Get
                If (Me.Isf_i斜め60度ひも本数Null = True) Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i斜め60度ひも本数Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i斜め60度ひも本数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i斜め120度ひも本数() As Short
            Get
                If (Me.Isf_i斜め120度ひも本数Null = True) Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i斜め120度ひも本数Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i斜め120度ひも本数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b斜め同数区分() As Boolean
            Get
                If (Me.Isf_b斜め同数区分Null = True) Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_b斜め同数区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_b斜め同数区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bクロスひも区分() As Boolean
            Get
                If (Me.Isf_bクロスひも区分Null = True) Then
                    Return CType(False,Boolean)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_bクロスひも区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_bクロスひも区分Column) = value
            End Set
        End Property
        
    End Class
    
End Class
