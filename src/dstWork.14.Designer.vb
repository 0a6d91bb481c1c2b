Option Strict Off
Option Explicit On

Partial Public Class dstWork
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCheckBoxRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox34() As Boolean
            Get
                If Me.IsCheckBox34Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox34Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox35() As Boolean
            Get
                If Me.IsCheckBox35Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox35Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox36() As Boolean
            Get
                If Me.IsCheckBox36Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox36Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox37() As Boolean
            Get
                If Me.IsCheckBox37Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox37Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox38() As Boolean
            Get
                If Me.IsCheckBox38Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox38Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox39() As Boolean
            Get
                If Me.IsCheckBox39Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox39Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox40() As Boolean
            Get
                If Me.IsCheckBox40Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox40Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox41() As Boolean
            Get
                If Me.IsCheckBox41Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox41Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox42() As Boolean
            Get
                If Me.IsCheckBox42Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox42Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox43() As Boolean
            Get
                If Me.IsCheckBox43Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox43Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox44() As Boolean
            Get
                If Me.IsCheckBox44Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox44Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox45() As Boolean
            Get
                If Me.IsCheckBox45Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox45Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox46() As Boolean
            Get
                If Me.IsCheckBox46Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox46Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox47() As Boolean
            Get
                If Me.IsCheckBox47Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox47Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox48() As Boolean
            Get
                If Me.IsCheckBox48Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox48Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox49() As Boolean
            Get
                If Me.IsCheckBox49Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox49Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox49Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox50() As Boolean
            Get
                If Me.IsCheckBox50Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox50Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox51() As Boolean
            Get
                If Me.IsCheckBox51Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox51Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox51Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox52() As Boolean
            Get
                If Me.IsCheckBox52Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox52Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox52Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox53() As Boolean
            Get
                If Me.IsCheckBox53Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox53Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox53Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox54() As Boolean
            Get
                If Me.IsCheckBox54Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox54Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox54Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox55() As Boolean
            Get
                If Me.IsCheckBox55Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox55Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox55Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox56() As Boolean
            Get
                If Me.IsCheckBox56Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox56Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox56Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox57() As Boolean
            Get
                If Me.IsCheckBox57Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox57Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox57Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox58() As Boolean
            Get
                If Me.IsCheckBox58Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox58Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox58Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox59() As Boolean
            Get
                If Me.IsCheckBox59Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox59Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox59Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox60() As Boolean
            Get
                If Me.IsCheckBox60Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox60Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox60Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox61() As Boolean
            Get
                If Me.IsCheckBox61Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox61Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox61Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox62() As Boolean
            Get
                If Me.IsCheckBox62Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox62Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox62Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox63() As Boolean
            Get
                If Me.IsCheckBox63Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox63Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox63Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox64() As Boolean
            Get
                If Me.IsCheckBox64Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox64Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox64Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox65() As Boolean
            Get
                If Me.IsCheckBox65Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox65Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox65Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox66() As Boolean
            Get
                If Me.IsCheckBox66Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox66Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox66Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox67() As Boolean
            Get
                If Me.IsCheckBox67Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox67Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox67Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox68() As Boolean
            Get
                If Me.IsCheckBox68Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox68Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox68Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox69() As Boolean
            Get
                If Me.IsCheckBox69Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox69Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox69Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox70() As Boolean
            Get
                If Me.IsCheckBox70Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox70Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox70Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox71() As Boolean
            Get
                If Me.IsCheckBox71Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox71Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox71Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox72() As Boolean
            Get
                If Me.IsCheckBox72Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox72Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox72Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox73() As Boolean
            Get
                If Me.IsCheckBox73Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox73Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox73Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox74() As Boolean
            Get
                If Me.IsCheckBox74Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox74Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox74Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox75() As Boolean
            Get
                If Me.IsCheckBox75Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox75Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox75Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox76() As Boolean
            Get
                If Me.IsCheckBox76Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox76Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox76Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox77() As Boolean
            Get
                If Me.IsCheckBox77Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox77Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox77Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox78() As Boolean
            Get
                If Me.IsCheckBox78Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox78Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox78Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox79() As Boolean
            Get
                If Me.IsCheckBox79Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox79Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox79Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox80() As Boolean
            Get
                If Me.IsCheckBox80Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox80Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox80Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox81() As Boolean
            Get
                If Me.IsCheckBox81Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox81Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox81Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox82() As Boolean
            Get
                If Me.IsCheckBox82Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox82Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox82Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox83() As Boolean
            Get
                If Me.IsCheckBox83Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox83Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox83Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox84() As Boolean
            Get
                If Me.IsCheckBox84Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox84Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox84Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox85() As Boolean
            Get
                If Me.IsCheckBox85Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox85Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox85Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CheckBox86() As Boolean
            Get
                If Me.IsCheckBox86Null Then
                    Return False
                Else
                    Return CType(Me(Me.tabletblCheckBox.CheckBox86Column),Boolean)
                End If
            End Get
            Set
                Me(Me.tabletblCheckBox.CheckBox86Column) = value
            End Set
        End Property
        
    End Class
    
End Class
