Option Strict Off
Option Explicit On

Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SaatlerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDers19Null() As Boolean
            Return Me.IsNull(Me.tableSaatler.Ders19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDers19Null()
            Me(Me.tableSaatler.Ders19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDers20Null() As Boolean
            Return Me.IsNull(Me.tableSaatler.Ders20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDers20Null()
            Me(Me.tableSaatler.Ders20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGunNull() As Boolean
            Return Me.IsNull(Me.tableSaatler.GunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGunNull()
            Me(Me.tableSaatler.GunColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DersKapatmaRow
        Inherits Global.System.Data.DataRow
        
        Private tableDersKapatma As DersKapatmaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDersKapatma = CType(Me.Table,DersKapatmaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgretmenKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.OgretmenKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgretmenKodu' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.OgretmenKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m1m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m1mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm1m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m1mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m2m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m2mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm2m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m2mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m3m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m3mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm3m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m3mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m4m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m4mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm4m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m4mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m5m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m5mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm5m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m5mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m6m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m6mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm6m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m6mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m7m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m7mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm7m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m7mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m8m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m8mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm8m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m8mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m9m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m9mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm9m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m9mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m10m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m10mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm10m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m10mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m11m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m11mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm11m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m11mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m12m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m12mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm12m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m12mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m13m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m13mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm13m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m13mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m14m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m14mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm14m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m14mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m15m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m15mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm15m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m15mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m16m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m16mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm16m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m16mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m17m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m17mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm17m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m17mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m18m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m18mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm18m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m18mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m19m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m19mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm19m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m19mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m20m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m20mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm20m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m20mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m21m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m21mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm21m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m21mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m22m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m22mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm22m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m22mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m23m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m23mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm23m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m23mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m24m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m24mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm24m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m24mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m25m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m25mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm25m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m25mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m26m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m26mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm26m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m26mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m27m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m27mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm27m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m27mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m28m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m28mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm28m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m28mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m29m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m29mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm29m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m29mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m30m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m30mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm30m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m30mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m31m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m31mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm31m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m31mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m32m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m32mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm32m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m32mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m33m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m33mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm33m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m33mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m34m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m34mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm34m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m34mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property m35m() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatma.m35mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm35m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatma.m35mColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
