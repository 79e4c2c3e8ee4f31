Option Strict Off
Option Explicit On

Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NotlarRow
        Inherits Global.System.Data.DataRow
        
        Private tableNotlar As NotlarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiraNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNotlar.SiraNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiraNo' in table 'Notlar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNotlar.SiraNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Notu() As String
            Get
                Try 
                    Return CType(Me(Me.tableNotlar.NotuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notu' in table 'Notlar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNotlar.NotuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ekbilgi() As String
            Get
                Try 
                    Return CType(Me(Me.tableNotlar.EkbilgiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ekbilgi' in table 'Notlar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNotlar.EkbilgiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTurNull() As Boolean
            Return Me.IsNull(Me.tableNotlar.TurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTurNull()
            Me(Me.tableNotlar.TurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumarasiNull() As Boolean
            Return Me.IsNull(Me.tableNotlar.NumarasiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumarasiNull()
            Me(Me.tableNotlar.NumarasiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTarihNull() As Boolean
            Return Me.IsNull(Me.tableNotlar.TarihColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTarihNull()
            Me(Me.tableNotlar.TarihColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSiraNoNull() As Boolean
            Return Me.IsNull(Me.tableNotlar.SiraNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSiraNoNull()
            Me(Me.tableNotlar.SiraNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNotuNull() As Boolean
            Return Me.IsNull(Me.tableNotlar.NotuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNotuNull()
            Me(Me.tableNotlar.NotuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEkbilgiNull() As Boolean
            Return Me.IsNull(Me.tableNotlar.EkbilgiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEkbilgiNull()
            Me(Me.tableNotlar.EkbilgiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TaksitKalanBorclarRow
        Inherits Global.System.Data.DataRow
        
        Private tableTaksitKalanBorclar As TaksitKalanBorclarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTaksitKalanBorclar = CType(Me.Table,TaksitKalanBorclarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitKalanBorclar.OgrenciNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciNo' in table 'TaksitKalanBorclar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitKalanBorclar.OgrenciNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Adi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitKalanBorclar.AdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adi' in table 'TaksitKalanBorclar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitKalanBorclar.AdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Soyadi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitKalanBorclar.SoyadiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Soyadi' in table 'TaksitKalanBorclar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitKalanBorclar.SoyadiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sinifi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitKalanBorclar.SinifiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sinifi' in table 'TaksitKalanBorclar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitKalanBorclar.SinifiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ToplamBorc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitKalanBorclar.ToplamBorcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToplamBorc' in table 'TaksitKalanBorclar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitKalanBorclar.ToplamBorcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ToplamOdeme() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitKalanBorclar.ToplamOdemeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ToplamOdeme' in table 'TaksitKalanBorclar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitKalanBorclar.ToplamOdemeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KalanBorc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitKalanBorclar.KalanBorcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KalanBorc' in table 'TaksitKalanBorclar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitKalanBorclar.KalanBorcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitKalanBorclar.PlanAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanAdi' in table 'TaksitKalanBorclar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitKalanBorclar.PlanAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgrenciNoNull() As Boolean
            Return Me.IsNull(Me.tableTaksitKalanBorclar.OgrenciNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgrenciNoNull()
            Me(Me.tableTaksitKalanBorclar.OgrenciNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdiNull() As Boolean
            Return Me.IsNull(Me.tableTaksitKalanBorclar.AdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAdiNull()
            Me(Me.tableTaksitKalanBorclar.AdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSoyadiNull() As Boolean
            Return Me.IsNull(Me.tableTaksitKalanBorclar.SoyadiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSoyadiNull()
            Me(Me.tableTaksitKalanBorclar.SoyadiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSinifiNull() As Boolean
            Return Me.IsNull(Me.tableTaksitKalanBorclar.SinifiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSinifiNull()
            Me(Me.tableTaksitKalanBorclar.SinifiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToplamBorcNull() As Boolean
            Return Me.IsNull(Me.tableTaksitKalanBorclar.ToplamBorcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToplamBorcNull()
            Me(Me.tableTaksitKalanBorclar.ToplamBorcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsToplamOdemeNull() As Boolean
            Return Me.IsNull(Me.tableTaksitKalanBorclar.ToplamOdemeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetToplamOdemeNull()
            Me(Me.tableTaksitKalanBorclar.ToplamOdemeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKalanBorcNull() As Boolean
            Return Me.IsNull(Me.tableTaksitKalanBorclar.KalanBorcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKalanBorcNull()
            Me(Me.tableTaksitKalanBorclar.KalanBorcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPlanAdiNull() As Boolean
            Return Me.IsNull(Me.tableTaksitKalanBorclar.PlanAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPlanAdiNull()
            Me(Me.tableTaksitKalanBorclar.PlanAdiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TaksitOdemeleriRow
        Inherits Global.System.Data.DataRow
        
        Private tableTaksitOdemeleri As TaksitOdemeleriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTaksitOdemeleri = CType(Me.Table,TaksitOdemeleriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitOdemeleri.OgrenciNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciNo' in table 'TaksitOdemeleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitOdemeleri.OgrenciNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Adi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitOdemeleri.AdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adi' in table 'TaksitOdemeleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitOdemeleri.AdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Soyadi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitOdemeleri.SoyadiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Soyadi' in table 'TaksitOdemeleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitOdemeleri.SoyadiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sinifi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitOdemeleri.SinifiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sinifi' in table 'TaksitOdemeleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitOdemeleri.SinifiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OdemeTarihi() As       Date
            Get
                Try 
                    Return CType(Me(Me.tableTaksitOdemeleri.OdemeTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdemeTarihi' in table 'TaksitOdemeleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitOdemeleri.OdemeTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OdemeTutari() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitOdemeleri.OdemeTutariColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdemeTutari' in table 'TaksitOdemeleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitOdemeleri.OdemeTutariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MakbuzNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTaksitOdemeleri.MakbuzNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MakbuzNo' in table 'TaksitOdemeleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitOdemeleri.MakbuzNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OdemeyiYapan() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitOdemeleri.OdemeyiYapanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdemeyiYapan' in table 'TaksitOdemeleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitOdemeleri.OdemeyiYapanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OdemeyiAlan() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitOdemeleri.OdemeyiAlanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdemeyiAlan' in table 'TaksitOdemeleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitOdemeleri.OdemeyiAlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aciklama() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitOdemeleri.AciklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama' in table 'TaksitOdemeleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitOdemeleri.AciklamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitOdemeleri.PlanAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanAdi' in table 'TaksitOdemeleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitOdemeleri.PlanAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PesinKart() As String
            Get
                Try 
                    Return CType(Me(Me.tableTaksitOdemeleri.PesinKartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PesinKart' in table 'TaksitOdemeleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTaksitOdemeleri.PesinKartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgrenciNoNull() As Boolean
            Return Me.IsNull(Me.tableTaksitOdemeleri.OgrenciNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgrenciNoNull()
            Me(Me.tableTaksitOdemeleri.OgrenciNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdiNull() As Boolean
            Return Me.IsNull(Me.tableTaksitOdemeleri.AdiColumn)
        End Function
        
    End Class
    
End Class
