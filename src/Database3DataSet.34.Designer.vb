Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DersKapatmaOgrRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n110n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n110nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n110n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n110nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n111n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n111nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n111n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n111nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n112n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n112nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n112n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n112nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n113n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n113nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n113n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n113nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n114n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n114nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n114n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n114nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n115n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n115nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n115n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n115nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n116n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n116nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n116n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n116nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n117n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n117nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n117n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n117nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n118n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n118nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n118n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n118nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n119n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n119nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n119n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n119nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n120n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n120nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n120n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n120nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n121n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n121nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n121n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n121nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n122n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n122nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n122n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n122nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n123n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n123nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n123n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n123nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n124n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n124nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n124n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n124nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n125n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n125nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n125n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n125nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n126n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n126nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n126n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n126nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n127n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n127nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n127n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n127nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n128n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n128nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n128n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n128nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n129n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n129nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n129n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n129nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n130n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n130nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n130n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n130nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n131n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n131nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n131n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n131nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n132n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n132nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n132n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n132nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n133n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n133nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n133n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n133nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n134n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n134nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n134n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n134nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n135n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n135nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n135n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n135nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n136n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n136nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n136n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n136nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n137n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n137nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n137n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n137nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n138n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n138nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n138n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n138nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n139n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n139nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n139n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n139nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n140n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n140nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n140n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n140nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgrNomuzNull() As Boolean
            Return Me.IsNull(Me.tableDersKapatmaOgr.OgrNomuzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgrNomuzNull()
            Me(Me.tableDersKapatmaOgr.OgrNomuzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn1nNull() As Boolean
            Return Me.IsNull(Me.tableDersKapatmaOgr.n1nColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn1nNull()
            Me(Me.tableDersKapatmaOgr.n1nColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn2nNull() As Boolean
            Return Me.IsNull(Me.tableDersKapatmaOgr.n2nColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn2nNull()
            Me(Me.tableDersKapatmaOgr.n2nColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn3nNull() As Boolean
            Return Me.IsNull(Me.tableDersKapatmaOgr.n3nColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn3nNull()
            Me(Me.tableDersKapatmaOgr.n3nColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn4nNull() As Boolean
            Return Me.IsNull(Me.tableDersKapatmaOgr.n4nColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn4nNull()
            Me(Me.tableDersKapatmaOgr.n4nColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn5nNull() As Boolean
            Return Me.IsNull(Me.tableDersKapatmaOgr.n5nColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn5nNull()
            Me(Me.tableDersKapatmaOgr.n5nColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn6nNull() As Boolean
            Return Me.IsNull(Me.tableDersKapatmaOgr.n6nColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn6nNull()
            Me(Me.tableDersKapatmaOgr.n6nColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn7nNull() As Boolean
            Return Me.IsNull(Me.tableDersKapatmaOgr.n7nColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn7nNull()
            Me(Me.tableDersKapatmaOgr.n7nColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn8nNull() As Boolean
            Return Me.IsNull(Me.tableDersKapatmaOgr.n8nColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn8nNull()
            Me(Me.tableDersKapatmaOgr.n8nColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
