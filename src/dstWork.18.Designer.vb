Partial Public Class dstWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSaveTemporarilyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeString() As String
            Get
                If Me.IsTimeStringNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSaveTemporarily.TimeStringColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSaveTemporarily.TimeStringColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsFileExist() As Boolean
            Get
                If Me.IsIsFileExistNull Then
                    Return false
                Else
                    Return CType(Me(Me.tabletblSaveTemporarily.IsFileExistColumn),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblSaveTemporarily.IsFileExistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                If Me.IsDescriptionNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tabletblSaveTemporarily.DescriptionColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblSaveTemporarily.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTimeStringNull() As Boolean
            Return Me.IsNull(Me.tabletblSaveTemporarily.TimeStringColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTimeStringNull()
            Me(Me.tabletblSaveTemporarily.TimeStringColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIsFileExistNull() As Boolean
            Return Me.IsNull(Me.tabletblSaveTemporarily.IsFileExistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIsFileExistNull()
            Me(Me.tabletblSaveTemporarily.IsFileExistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblSaveTemporarily.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabletblSaveTemporarily.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tblDefaultDataRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblDefaultData As tblDefaultDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblDefaultData = CType(Me.Table,tblDefaultDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FileName() As String
            Get
                If Me.IsFileNameNull Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblDefaultData.FileNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblDefaultData.FileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FilePath() As String
            Get
                If Me.IsFilePathNull Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblDefaultData.FilePathColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblDefaultData.FilePathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExeName() As String
            Get
                If Me.IsExeNameNull Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblDefaultData.ExeNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblDefaultData.ExeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BandTypeName() As String
            Get
                If Me.IsBandTypeNameNull Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblDefaultData.BandTypeNameColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblDefaultData.BandTypeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TargetWidth() As Short
            Get
                If Me.IsTargetWidthNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletblDefaultData.TargetWidthColumn),Short)
                End If
            End Get
            Set
                Me(Me.tabletblDefaultData.TargetWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TargetDepth() As Double
            Get
                If Me.IsTargetDepthNull Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletblDefaultData.TargetDepthColumn),Double)
                End If
            End Get
            Set
                Me(Me.tabletblDefaultData.TargetDepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TargetHeight() As Double
            Get
                If Me.IsTargetHeightNull Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletblDefaultData.TargetHeightColumn),Double)
                End If
            End Get
            Set
                Me(Me.tabletblDefaultData.TargetHeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BasicBandWidth() As Double
            Get
                If Me.IsBasicBandWidthNull Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletblDefaultData.BasicBandWidthColumn),Double)
                End If
            End Get
            Set
                Me(Me.tabletblDefaultData.BasicBandWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Title() As String
            Get
                If Me.IsTitleNull Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblDefaultData.TitleColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblDefaultData.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Creator() As String
            Get
                If Me.IsCreatorNull Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblDefaultData.CreatorColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblDefaultData.CreatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Memo() As String
            Get
                If Me.IsMemoNull Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblDefaultData.MemoColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblDefaultData.MemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFileNameNull() As Boolean
            Return Me.IsNull(Me.tabletblDefaultData.FileNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFileNameNull()
            Me(Me.tabletblDefaultData.FileNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFilePathNull() As Boolean
            Return Me.IsNull(Me.tabletblDefaultData.FilePathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFilePathNull()
            Me(Me.tabletblDefaultData.FilePathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblDefaultData.ExeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExeNameNull()
            Me(Me.tabletblDefaultData.ExeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBandTypeNameNull() As Boolean
            Return Me.IsNull(Me.tabletblDefaultData.BandTypeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBandTypeNameNull()
            Me(Me.tabletblDefaultData.BandTypeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTargetWidthNull() As Boolean
            Return Me.IsNull(Me.tabletblDefaultData.TargetWidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTargetWidthNull()
            Me(Me.tabletblDefaultData.TargetWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTargetDepthNull() As Boolean
            Return Me.IsNull(Me.tabletblDefaultData.TargetDepthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTargetDepthNull()
            Me(Me.tabletblDefaultData.TargetDepthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTargetHeightNull() As Boolean
            Return Me.IsNull(Me.tabletblDefaultData.TargetHeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTargetHeightNull()
            Me(Me.tabletblDefaultData.TargetHeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBasicBandWidthNull() As Boolean
            Return Me.IsNull(Me.tabletblDefaultData.BasicBandWidthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBasicBandWidthNull()
            Me(Me.tabletblDefaultData.BasicBandWidthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tabletblDefaultData.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTitleNull()
            Me(Me.tabletblDefaultData.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCreatorNull() As Boolean
            Return Me.IsNull(Me.tabletblDefaultData.CreatorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCreatorNull()
            Me(Me.tabletblDefaultData.CreatorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMemoNull() As Boolean
            Return Me.IsNull(Me.tabletblDefaultData.MemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMemoNull()
            Me(Me.tabletblDefaultData.MemoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblOriColorRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblOriColor As tblOriColorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblOriColor = CType(Me.Table,tblOriColorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_index() As Integer
            Get
                Return CType(Me(Me.tabletblOriColor.f_indexColumn),Integer)
            End Get
            Set
                Me(Me.tabletblOriColor.f_indexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iPlate() As Short
            Get
                If Me.Isf_iPlateNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletblOriColor.f_iPlateColumn),Short)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_iPlateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iPosition() As Short
            Get
                If Me.Isf_iPositionNull Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletblOriColor.f_iPositionColumn),Short)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_iPositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s面名() As String
            Get
                If Me.Isf_s面名Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblOriColor.f_s面名Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_s面名Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s位置() As String
            Get
                If Me.Isf_s位置Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblOriColor.f_s位置Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_s位置Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s色_45() As String
            Get
                If Me.Isf_s色_45Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblOriColor.f_s色_45Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_s色_45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも種_45() As Short
            Get
                If Me.Isf_iひも種_45Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletblOriColor.f_iひも種_45Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_iひも種_45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_sひも名_45() As String
            Get
                If Me.Isf_sひも名_45Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblOriColor.f_sひも名_45Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_sひも名_45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも番号_45() As Short
            Get
                If Me.Isf_iひも番号_45Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletblOriColor.f_iひも番号_45Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_iひも番号_45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bTerminal_45() As Boolean
            Get
                If Me.Isf_bTerminal_45Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblOriColor.f_bTerminal_45Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_bTerminal_45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s端_45() As String
            Get
                If Me.Isf_s端_45Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblOriColor.f_s端_45Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_s端_45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_dひも長加算_45() As Double
            Get
                If Me.Isf_dひも長加算_45Null Then
                    Return 0R
                Else
                    Return CType(Me(Me.tabletblOriColor.f_dひも長加算_45Column),Double)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_dひも長加算_45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iゼロ面_45() As Short
            Get
                If Me.Isf_iゼロ面_45Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletblOriColor.f_iゼロ面_45Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_iゼロ面_45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_sゼロ面名_45() As String
            Get
                If Me.Isf_sゼロ面名_45Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblOriColor.f_sゼロ面名_45Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_sゼロ面名_45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iゼロ位置_45() As Short
            Get
                If Me.Isf_iゼロ位置_45Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletblOriColor.f_iゼロ位置_45Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_iゼロ位置_45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s色_135() As String
            Get
                If Me.Isf_s色_135Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblOriColor.f_s色_135Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_s色_135Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも種_135() As Short
            Get
                If Me.Isf_iひも種_135Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletblOriColor.f_iひも種_135Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_iひも種_135Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_sひも名_135() As String
            Get
                If Me.Isf_sひも名_135Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblOriColor.f_sひも名_135Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_sひも名_135Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_iひも番号_135() As Short
            Get
                If Me.Isf_iひも番号_135Null Then
                    Return 0
                Else
                    Return CType(Me(Me.tabletblOriColor.f_iひも番号_135Column),Short)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_iひも番号_135Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_bTerminal_135() As Boolean
            Get
                If Me.Isf_bTerminal_135Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblOriColor.f_bTerminal_135Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_bTerminal_135Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property f_s端_135() As String
            Get
                If Me.Isf_s端_135Null Then
                    Return ""
                Else
                    Return CType(Me(Me.tabletblOriColor.f_s端_135Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblOriColor.f_s端_135Column) = value
            End Set
        End Property
        
    End Class
    
End Class
