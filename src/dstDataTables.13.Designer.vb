Partial Public Class dstDataTables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl底_縦横Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b高さ調整区分() As Boolean
            Get
                If Me.Isf_b高さ調整区分Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_b高さ調整区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_b高さ調整区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bひも中心区分() As Boolean
            Get
                If Me.Isf_bひも中心区分Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_bひも中心区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_bひも中心区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_i織りタイプ() As Short
            Get
                If Me.Isf_i織りタイプNull Then
                    Return CType(0,Short)
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_i織りタイプColumn),Short)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_i織りタイプColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも上下の高さ数() As Integer
            Get
                If Me.Isf_iひも上下の高さ数Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_iひも上下の高さ数Column),Integer)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_iひも上下の高さ数Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bひも上下1回区分() As Boolean
            Get
                If Me.Isf_bひも上下1回区分Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_bひも上下1回区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_bひも上下1回区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_b折りカラー区分() As Boolean
            Get
                If Me.Isf_b折りカラー区分Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletbl底_縦横.f_b折りカラー区分Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletbl底_縦横.f_b折りカラー区分Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i長い横ひもの本数Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i長い横ひもの本数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i長い横ひもの本数Null()
            Me(Me.tabletbl底_縦横.f_i長い横ひもの本数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i長い横ひもNull() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i長い横ひもColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i長い横ひもNull()
            Me(Me.tabletbl底_縦横.f_i長い横ひもColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i短い横ひもNull() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i短い横ひもColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i短い横ひもNull()
            Me(Me.tabletbl底_縦横.f_i短い横ひもColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i最上と最下の短いひもNull() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i最上と最下の短いひもColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i最上と最下の短いひもNull()
            Me(Me.tabletbl底_縦横.f_i最上と最下の短いひもColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i最上と最下の短いひもの幅Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i最上と最下の短いひもの幅Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i最上と最下の短いひもの幅Null()
            Me(Me.tabletbl底_縦横.f_i最上と最下の短いひもの幅Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d横ひも間のすき間Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_d横ひも間のすき間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d横ひも間のすき間Null()
            Me(Me.tabletbl底_縦横.f_d横ひも間のすき間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b補強ひも区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_b補強ひも区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b補強ひも区分Null()
            Me(Me.tabletbl底_縦横.f_b補強ひも区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s横ひものメモNull() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_s横ひものメモColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s横ひものメモNull()
            Me(Me.tabletbl底_縦横.f_s横ひものメモColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b斜めの補強ひも区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_b斜めの補強ひも区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b斜めの補強ひも区分Null()
            Me(Me.tabletbl底_縦横.f_b斜めの補強ひも区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b斜めの補強ひも2区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_b斜めの補強ひも2区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b斜めの補強ひも2区分Null()
            Me(Me.tabletbl底_縦横.f_b斜めの補強ひも2区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d垂直ひも長加算Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_d垂直ひも長加算Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d垂直ひも長加算Null()
            Me(Me.tabletbl底_縦横.f_d垂直ひも長加算Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i縦ひもNull() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i縦ひもColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i縦ひもNull()
            Me(Me.tabletbl底_縦横.f_i縦ひもColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i縦ひもの本数Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i縦ひもの本数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i縦ひもの本数Null()
            Me(Me.tabletbl底_縦横.f_i縦ひもの本数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひとつのすき間の寸法Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_dひとつのすき間の寸法Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひとつのすき間の寸法Null()
            Me(Me.tabletbl底_縦横.f_dひとつのすき間の寸法Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b始末ひも区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_b始末ひも区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b始末ひも区分Null()
            Me(Me.tabletbl底_縦横.f_b始末ひも区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_s縦ひものメモNull() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_s縦ひものメモColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_s縦ひものメモNull()
            Me(Me.tabletbl底_縦横.f_s縦ひものメモColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b楕円底個別設定Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_b楕円底個別設定Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b楕円底個別設定Null()
            Me(Me.tabletbl底_縦横.f_b楕円底個別設定Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d楕円底円弧の半径加算Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_d楕円底円弧の半径加算Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d楕円底円弧の半径加算Null()
            Me(Me.tabletbl底_縦横.f_d楕円底円弧の半径加算Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d楕円底周の加算Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_d楕円底周の加算Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d楕円底周の加算Null()
            Me(Me.tabletbl底_縦横.f_d楕円底周の加算Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_b展開区分Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_b展開区分Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_b展開区分Null()
            Me(Me.tabletbl底_縦横.f_b展開区分Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i横の四角数Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i横の四角数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i横の四角数Null()
            Me(Me.tabletbl底_縦横.f_i横の四角数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i縦の四角数Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i縦の四角数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i縦の四角数Null()
            Me(Me.tabletbl底_縦横.f_i縦の四角数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d高さの四角数Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_d高さの四角数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d高さの四角数Null()
            Me(Me.tabletbl底_縦横.f_d高さの四角数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも間のすき間Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_dひも間のすき間Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも間のすき間Null()
            Me(Me.tabletbl底_縦横.f_dひも間のすき間Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長係数Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_dひも長係数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長係数Null()
            Me(Me.tabletbl底_縦横.f_dひも長係数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長加算Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_dひも長加算Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長加算Null()
            Me(Me.tabletbl底_縦横.f_dひも長加算Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_iコマ上側の縦ひもNull() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_iコマ上側の縦ひもColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_iコマ上側の縦ひもNull()
            Me(Me.tabletbl底_縦横.f_iコマ上側の縦ひもColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i左から何番目Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i左から何番目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i左から何番目Null()
            Me(Me.tabletbl底_縦横.f_i左から何番目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i左から何番目2Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i左から何番目2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i左から何番目2Null()
            Me(Me.tabletbl底_縦横.f_i左から何番目2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i上から何番目Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i上から何番目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i上から何番目Null()
            Me(Me.tabletbl底_縦横.f_i上から何番目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i高さのコマ数Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i高さのコマ数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i高さのコマ数Null()
            Me(Me.tabletbl底_縦横.f_i高さのコマ数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_i折り返しコマ数Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_i折り返しコマ数Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_i折り返しコマ数Null()
            Me(Me.tabletbl底_縦横.f_i折り返しコマ数Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_dひも長加算_側面Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_dひも長加算_側面Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_dひも長加算_側面Null()
            Me(Me.tabletbl底_縦横.f_dひも長加算_側面Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d左端右端の目Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_d左端右端の目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d左端右端の目Null()
            Me(Me.tabletbl底_縦横.f_d左端右端の目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d左端右端の目2Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_d左端右端の目2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d左端右端の目2Null()
            Me(Me.tabletbl底_縦横.f_d左端右端の目2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d上端下端の目Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_d上端下端の目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d上端下端の目Null()
            Me(Me.tabletbl底_縦横.f_d上端下端の目Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isf_d最下段の目Null() As Boolean
            Return Me.IsNull(Me.tabletbl底_縦横.f_d最下段の目Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setf_d最下段の目Null()
            Me(Me.tabletbl底_縦横.f_d最下段の目Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
