Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DersKapatmaOgrRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n72n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n72nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n72n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n72nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n73n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n73nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n73n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n73nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n74n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n74nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n74n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n74nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n75n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n75nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n75n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n75nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n76n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n76nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n76n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n76nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n77n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n77nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n77n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n77nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n78n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n78nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n78n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n78nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n79n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n79nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n79n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n79nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n80n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n80nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n80n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n80nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n81n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n81nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n81n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n81nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n82n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n82nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n82n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n82nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n83n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n83nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n83n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n83nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n84n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n84nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n84n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n84nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n85n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n85nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n85n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n85nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n86n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n86nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n86n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n86nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n87n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n87nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n87n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n87nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n88n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n88nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n88n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n88nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n89n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n89nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n89n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n89nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n90n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n90nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n90n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n90nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n91n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n91nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n91n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n91nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n92n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n92nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n92n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n92nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n93n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n93nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n93n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n93nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n94n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n94nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n94n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n94nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n95n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n95nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n95n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n95nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n96n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n96nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n96n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n96nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n97n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n97nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n97n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n97nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n98n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n98nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n98n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n98nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n99n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n99nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n99n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n99nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n100n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n100nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n100n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n100nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n101n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n101nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n101n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n101nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n102n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n102nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n102n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n102nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n103n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n103nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n103n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n103nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n104n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n104nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n104n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n104nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n105n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n105nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n105n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n105nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n106n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n106nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n106n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n106nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n107n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n107nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n107n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n107nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n108n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n108nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n108n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n108nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n109n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n109nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n109n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n109nColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
