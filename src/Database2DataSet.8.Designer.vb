Partial Public Class Database2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DersKapatmaSinifRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s93s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s93sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's93s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s93sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s94s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s94sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's94s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s94sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s95s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s95sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's95s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s95sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s96s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s96sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's96s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s96sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s97s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s97sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's97s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s97sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s98s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s98sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's98s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s98sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s99s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s99sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's99s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s99sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s100s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s100sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's100s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s100sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s101s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s101sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's101s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s101sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s102s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s102sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's102s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s102sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s103s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s103sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's103s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s103sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s104s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s104sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's104s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s104sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s105s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s105sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's105s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s105sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s106s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s106sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's106s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s106sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s107s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s107sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's107s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s107sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s108s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s108sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's108s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s108sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s109s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s109sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's109s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s109sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s110s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s110sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's110s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s110sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s111s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s111sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's111s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s111sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s112s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s112sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's112s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s112sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s113s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s113sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's113s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s113sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s114s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s114sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's114s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s114sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s115s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s115sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's115s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s115sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s116s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s116sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's116s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s116sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s117s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s117sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's117s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s117sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s118s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s118sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's118s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s118sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s119s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s119sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's119s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s119sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s120s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s120sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's120s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s120sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s121s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s121sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's121s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s121sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s122s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s122sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's122s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s122sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s123s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s123sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's123s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s123sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s124s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s124sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's124s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s124sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s125s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s125sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's125s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s125sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s126s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s126sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's126s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s126sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s127s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s127sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's127s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s127sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s128s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s128sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's128s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s128sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s129s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s129sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's129s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s129sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s130s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s130sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's130s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s130sColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
