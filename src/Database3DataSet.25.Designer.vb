Option Strict Off
Option Explicit On

Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DersKapatmaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m36m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m36mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm36m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m36mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m37m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m37mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm37m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m37mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m38m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m38mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm38m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m38mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m39m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m39mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm39m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m39mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m40m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m40mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm40m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m40mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m41m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m41mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm41m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m41mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m42m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m42mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm42m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m42mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m43m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m43mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm43m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m43mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m44m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m44mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm44m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m44mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m45m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m45mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm45m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m45mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m46m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m46mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm46m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m46mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m47m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m47mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm47m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m47mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m48m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m48mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm48m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m48mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m49m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m49mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm49m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m49mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m50m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m50mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm50m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m50mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m51m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m51mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm51m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m51mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m52m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m52mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm52m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m52mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m53m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m53mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm53m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m53mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m54m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m54mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm54m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m54mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m55m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m55mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm55m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m55mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m56m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m56mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm56m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m56mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m57m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m57mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm57m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m57mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m58m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m58mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm58m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m58mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m59m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m59mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm59m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m59mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m60m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m60mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm60m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m60mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m61m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m61mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm61m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m61mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m62m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m62mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm62m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m62mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m63m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m63mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm63m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m63mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m64m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m64mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm64m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m64mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m65m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m65mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm65m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m65mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m66m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m66mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm66m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m66mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m67m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m67mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm67m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m67mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m68m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m68mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm68m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m68mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m69m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m69mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm69m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m69mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m70m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m70mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm70m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m70mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m71m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m71mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm71m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m71mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m72m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m72mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm72m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m72mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m73m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m73mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm73m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m73mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m74m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m74mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm74m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m74mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m75m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m75mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm75m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m75mColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
