Option Strict Off
Option Explicit On

Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DanismanRaporRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOdevNull() As Boolean
            Return Me.IsNull(Me.tableDanismanRapor.OdevColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOdevNull()
            Me(Me.tableDanismanRapor.OdevColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaslangicSaatNull() As Boolean
            Return Me.IsNull(Me.tableDanismanRapor.BaslangicSaatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaslangicSaatNull()
            Me(Me.tableDanismanRapor.BaslangicSaatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBitisSaatNull() As Boolean
            Return Me.IsNull(Me.tableDanismanRapor.BitisSaatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBitisSaatNull()
            Me(Me.tableDanismanRapor.BitisSaatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTarihiNull() As Boolean
            Return Me.IsNull(Me.tableDanismanRapor.TarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTarihiNull()
            Me(Me.tableDanismanRapor.TarihiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    Partial Public Class DersKapatmaOgrRow
        Inherits Global.System.Data.DataRow
        
        Private tableDersKapatmaOgr As DersKapatmaOgrDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDersKapatmaOgr = CType(Me.Table,DersKapatmaOgrDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrNomuz() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.OgrNomuzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrNomuz' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.OgrNomuzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n1n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n1nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n1n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n1nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n2n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n2nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n2n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n2nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n3n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n3nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n3n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n3nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n4n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n4nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n4n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n4nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n5n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n5nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n5n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n5nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n6n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n6nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n6n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n6nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n7n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n7nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n7n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n7nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n8n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n8nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n8n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n8nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n9n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n9nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n9n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n9nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n10n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n10nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n10n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n10nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n11n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n11nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n11n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n11nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n12n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n12nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n12n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n12nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n13n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n13nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n13n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n13nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n14n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n14nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n14n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n14nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n15n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n15nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n15n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n15nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n16n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n16nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n16n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n16nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n17n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n17nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n17n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n17nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n18n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n18nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n18n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n18nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n19n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n19nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n19n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n19nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n20n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n20nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n20n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n20nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n21n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n21nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n21n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n21nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n22n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n22nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n22n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n22nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n23n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n23nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n23n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n23nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n24n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n24nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n24n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n24nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n25n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n25nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n25n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n25nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n26n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n26nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n26n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n26nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n27n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n27nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n27n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n27nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n28n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n28nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n28n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n28nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n29n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n29nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n29n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n29nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n30n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n30nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n30n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n30nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n31n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n31nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n31n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n31nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n32n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n32nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n32n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n32nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n33n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n33nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n33n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n33nColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
