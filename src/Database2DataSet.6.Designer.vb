Partial Public Class Database2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DersKapatmaSinifRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s17s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s17sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's17s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s17sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s18s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s18sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's18s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s18sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s19s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s19sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's19s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s19sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s20s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s20sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's20s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s20sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s21s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s21sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's21s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s21sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s22s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s22sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's22s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s22sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s23s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s23sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's23s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s23sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s24s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s24sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's24s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s24sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s25s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s25sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's25s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s25sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s26s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s26sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's26s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s26sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s27s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s27sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's27s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s27sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s28s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s28sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's28s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s28sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s29s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s29sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's29s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s29sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s30s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s30sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's30s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s30sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s31s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s31sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's31s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s31sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s32s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s32sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's32s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s32sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s33s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s33sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's33s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s33sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s34s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s34sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's34s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s34sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s35s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s35sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's35s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s35sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s36s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s36sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's36s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s36sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s37s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s37sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's37s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s37sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s38s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s38sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's38s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s38sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s39s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s39sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's39s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s39sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s40s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s40sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's40s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s40sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s41s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s41sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's41s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s41sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s42s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s42sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's42s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s42sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s43s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s43sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's43s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s43sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s44s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s44sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's44s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s44sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s45s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s45sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's45s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s45sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s46s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s46sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's46s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s46sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s47s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s47sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's47s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s47sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s48s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s48sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's48s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s48sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s49s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s49sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's49s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s49sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s50s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s50sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's50s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s50sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s51s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s51sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's51s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s51sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s52s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s52sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's52s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s52sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s53s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s53sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's53s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s53sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s54s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s54sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's54s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s54sColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
