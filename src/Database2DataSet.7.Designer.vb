Option Strict Off
Option Explicit On

Partial Public Class Database2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DersKapatmaSinifRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s55s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s55sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's55s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s55sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s56s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s56sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's56s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s56sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s57s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s57sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's57s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s57sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s58s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s58sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's58s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s58sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s59s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s59sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's59s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s59sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s60s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s60sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's60s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s60sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s61s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s61sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's61s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s61sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s62s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s62sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's62s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s62sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s63s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s63sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's63s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s63sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s64s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s64sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's64s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s64sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s65s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s65sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's65s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s65sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s66s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s66sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's66s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s66sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s67s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s67sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's67s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s67sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s68s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s68sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's68s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s68sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s69s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s69sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's69s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s69sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s70s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s70sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's70s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s70sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s71s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s71sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's71s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s71sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s72s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s72sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's72s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s72sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s73s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s73sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's73s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s73sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s74s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s74sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's74s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s74sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s75s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s75sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's75s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s75sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s76s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s76sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's76s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s76sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s77s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s77sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's77s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s77sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s78s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s78sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's78s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s78sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s79s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s79sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's79s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s79sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s80s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s80sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's80s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s80sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s81s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s81sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's81s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s81sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s82s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s82sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's82s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s82sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s83s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s83sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's83s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s83sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s84s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s84sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's84s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s84sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s85s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s85sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's85s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s85sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s86s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s86sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's86s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s86sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s87s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s87sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's87s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s87sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s88s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s88sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's88s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s88sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s89s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s89sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's89s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s89sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s90s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s90sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's90s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s90sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s91s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s91sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's91s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s91sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s92s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s92sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's92s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s92sColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
