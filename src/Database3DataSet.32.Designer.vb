Option Strict Off
Option Explicit On

Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DersKapatmaOgrRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n34n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n34nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n34n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n34nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n35n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n35nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n35n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n35nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n36n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n36nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n36n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n36nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n37n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n37nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n37n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n37nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n38n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n38nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n38n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n38nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n39n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n39nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n39n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n39nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n40n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n40nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n40n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n40nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n41n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n41nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n41n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n41nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n42n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n42nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n42n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n42nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n43n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n43nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n43n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n43nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n44n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n44nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n44n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n44nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n45n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n45nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n45n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n45nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n46n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n46nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n46n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n46nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n47n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n47nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n47n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n47nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n48n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n48nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n48n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n48nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n49n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n49nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n49n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n49nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n50n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n50nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n50n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n50nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n51n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n51nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n51n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n51nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n52n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n52nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n52n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n52nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n53n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n53nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n53n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n53nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n54n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n54nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n54n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n54nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n55n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n55nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n55n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n55nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n56n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n56nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n56n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n56nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n57n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n57nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n57n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n57nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n58n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n58nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n58n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n58nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n59n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n59nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n59n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n59nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n60n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n60nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n60n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n60nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n61n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n61nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n61n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n61nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n62n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n62nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n62n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n62nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n63n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n63nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n63n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n63nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n64n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n64nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n64n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n64nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n65n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n65nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n65n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n65nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n66n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n66nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n66n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n66nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n67n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n67nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n67n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n67nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n68n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n68nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n68n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n68nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n69n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n69nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n69n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n69nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n70n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n70nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n70n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n70nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n71n() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaOgr.n71nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n71n' in table 'DersKapatmaOgr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaOgr.n71nColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
