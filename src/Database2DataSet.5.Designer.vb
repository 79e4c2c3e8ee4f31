Option Strict Off
Option Explicit On

Partial Public Class Database2DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DersliklerRow
        Inherits Global.System.Data.DataRow
        
        Private tableDerslikler As DersliklerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDersliklerNull() As Boolean
            Return Me.IsNull(Me.tableDerslikler.DersliklerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDersliklerNull()
            Me(Me.tableDerslikler.DersliklerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class OgrenciSiniflariRow
        Inherits Global.System.Data.DataRow
        
        Private tableOgrenciSiniflari As OgrenciSiniflariDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOgrenciSiniflari = CType(Me.Table,OgrenciSiniflariDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciSinif() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgrenciSiniflari.OgrenciSinifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciSinif' in table 'OgrenciSiniflari' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgrenciSiniflari.OgrenciSinifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgrenciSinifNull() As Boolean
            Return Me.IsNull(Me.tableOgrenciSiniflari.OgrenciSinifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgrenciSinifNull()
            Me(Me.tableOgrenciSiniflari.OgrenciSinifColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class KonularRow
        Inherits Global.System.Data.DataRow
        
        Private tableKonular As KonularDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKonular = CType(Me.Table,KonularDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Konu() As String
            Get
                Try 
                    Return CType(Me(Me.tableKonular.KonuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Konu' in table 'Konular' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKonular.KonuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KisaForm() As String
            Get
                Try 
                    Return CType(Me(Me.tableKonular.KisaFormColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KisaForm' in table 'Konular' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKonular.KisaFormColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKonuNull() As Boolean
            Return Me.IsNull(Me.tableKonular.KonuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKonuNull()
            Me(Me.tableKonular.KonuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKisaFormNull() As Boolean
            Return Me.IsNull(Me.tableKonular.KisaFormColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKisaFormNull()
            Me(Me.tableKonular.KisaFormColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BilgiSonRow
        Inherits Global.System.Data.DataRow
        
        Private tableBilgiSon As BilgiSonDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBilgiSon = CType(Me.Table,BilgiSonDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BilgiKodu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBilgiSon.BilgiKoduColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BilgiKodu' in table 'BilgiSon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilgiSon.BilgiKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bilgi() As String
            Get
                Try 
                    Return CType(Me(Me.tableBilgiSon.BilgiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bilgi' in table 'BilgiSon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBilgiSon.BilgiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBilgiKoduNull() As Boolean
            Return Me.IsNull(Me.tableBilgiSon.BilgiKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBilgiKoduNull()
            Me(Me.tableBilgiSon.BilgiKoduColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBilgiNull() As Boolean
            Return Me.IsNull(Me.tableBilgiSon.BilgiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBilgiNull()
            Me(Me.tableBilgiSon.BilgiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class KullanicilarRow
        Inherits Global.System.Data.DataRow
        
        Private tableKullanicilar As KullanicilarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKullanicilar = CType(Me.Table,KullanicilarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KullaniciAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableKullanicilar.KullaniciAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KullaniciAdi' in table 'Kullanicilar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKullanicilar.KullaniciAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sifresi() As String
            Get
                Try 
                    Return CType(Me(Me.tableKullanicilar.SifresiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sifresi' in table 'Kullanicilar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKullanicilar.SifresiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKullaniciAdiNull() As Boolean
            Return Me.IsNull(Me.tableKullanicilar.KullaniciAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKullaniciAdiNull()
            Me(Me.tableKullanicilar.KullaniciAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSifresiNull() As Boolean
            Return Me.IsNull(Me.tableKullanicilar.SifresiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSifresiNull()
            Me(Me.tableKullanicilar.SifresiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class YetkilerRow
        Inherits Global.System.Data.DataRow
        
        Private tableYetkiler As YetkilerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableYetkiler = CType(Me.Table,YetkilerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KullaniciAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableYetkiler.KullaniciAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KullaniciAdi' in table 'Yetkiler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableYetkiler.KullaniciAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YetkiKodu() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableYetkiler.YetkiKoduColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YetkiKodu' in table 'Yetkiler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableYetkiler.YetkiKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKullaniciAdiNull() As Boolean
            Return Me.IsNull(Me.tableYetkiler.KullaniciAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKullaniciAdiNull()
            Me(Me.tableYetkiler.KullaniciAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYetkiKoduNull() As Boolean
            Return Me.IsNull(Me.tableYetkiler.YetkiKoduColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYetkiKoduNull()
            Me(Me.tableYetkiler.YetkiKoduColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DersKapatmaSinifRow
        Inherits Global.System.Data.DataRow
        
        Private tableDersKapatmaSinif As DersKapatmaSinifDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDersKapatmaSinif = CType(Me.Table,DersKapatmaSinifDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PlanAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.PlanAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanAdi' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.PlanAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s1s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s1sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's1s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s1sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s2s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s2sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's2s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s2sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s3s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s3sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's3s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s3sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s4s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s4sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's4s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s4sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s5s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s5sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's5s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s5sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s6s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s6sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's6s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s6sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s7s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s7sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's7s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s7sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s8s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s8sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's8s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s8sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s9s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s9sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's9s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s9sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s10s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s10sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's10s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s10sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s11s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s11sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's11s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s11sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s12s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s12sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's12s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s12sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s13s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s13sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's13s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s13sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s14s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s14sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's14s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s14sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s15s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s15sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's15s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s15sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s16s() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersKapatmaSinif.s16sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's16s' in table 'DersKapatmaSinif' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersKapatmaSinif.s16sColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
