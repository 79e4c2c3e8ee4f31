Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class DersKapatmaRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m76m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m76mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm76m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m76mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m77m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m77mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm77m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m77mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m78m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m78mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm78m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m78mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m79m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m79mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm79m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m79mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m80m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m80mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm80m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m80mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m81m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m81mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm81m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m81mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m82m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m82mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm82m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m82mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m83m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m83mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm83m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m83mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m84m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m84mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm84m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m84mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m85m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m85mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm85m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m85mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m86m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m86mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm86m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m86mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m87m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m87mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm87m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m87mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m88m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m88mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm88m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m88mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m89m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m89mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm89m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m89mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m90m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m90mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm90m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m90mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m91m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m91mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm91m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m91mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m92m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m92mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm92m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m92mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m93m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m93mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm93m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m93mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m94m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m94mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm94m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m94mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m95m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m95mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm95m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m95mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m96m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m96mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm96m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m96mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m97m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m97mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm97m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m97mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m98m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m98mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm98m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m98mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m99m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m99mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm99m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m99mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m100m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m100mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm100m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m100mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m101m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m101mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm101m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m101mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m102m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m102mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm102m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m102mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m103m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m103mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm103m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m103mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m104m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m104mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm104m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m104mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m105m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m105mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm105m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m105mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m106m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m106mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm106m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m106mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m107m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m107mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm107m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m107mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m108m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m108mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm108m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m108mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m109m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m109mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm109m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m109mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m110m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m110mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm110m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m110mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m111m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m111mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm111m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m111mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m112m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m112mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm112m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m112mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m113m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m113mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm113m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m113mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m114m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m114mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm114m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m114mColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property m115m() As String
            Get
                Try
                    Return CType(Me(Me.tableDersKapatma.m115mColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm115m' in table 'DersKapatma' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDersKapatma.m115mColumn) = value
            End Set
        End Property

    End Class

End Class
