Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MuhDersOgrenciRow
        Inherits Global.System.Data.DataRow
        
        Private tableMuhDersOgrenci As MuhDersOgrenciDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgretmenAdNull()
            Me(Me.tableMuhDersOgrenci.OgretmenAdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgretmenSoyadNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgrenci.OgretmenSoyadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgretmenSoyadNull()
            Me(Me.tableMuhDersOgrenci.OgretmenSoyadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDersTarihiNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgrenci.DersTarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDersTarihiNull()
            Me(Me.tableMuhDersOgrenci.DersTarihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDersNoNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgrenci.DersNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDersNoNull()
            Me(Me.tableMuhDersOgrenci.DersNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKonusuNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgrenci.KonusuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKonusuNull()
            Me(Me.tableMuhDersOgrenci.KonusuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBorcuNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgrenci.BorcuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBorcuNull()
            Me(Me.tableMuhDersOgrenci.BorcuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYoklamaNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgrenci.YoklamaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYoklamaNull()
            Me(Me.tableMuhDersOgrenci.YoklamaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDersinAdiNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgrenci.DersinAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDersinAdiNull()
            Me(Me.tableMuhDersOgrenci.DersinAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOdemeTuruNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgrenci.OdemeTuruColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOdemeTuruNull()
            Me(Me.tableMuhDersOgrenci.OdemeTuruColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MuhDersOgretmenRow
        Inherits Global.System.Data.DataRow
        
        Private tableMuhDersOgretmen As MuhDersOgretmenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMuhDersOgretmen = CType(Me.Table,MuhDersOgretmenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhDersOgretmen.OgrenciNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciNo' in table 'MuhDersOgretmen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhDersOgretmen.OgrenciNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgretmenNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhDersOgretmen.OgretmenNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgretmenNo' in table 'MuhDersOgretmen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhDersOgretmen.OgretmenNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciAd() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhDersOgretmen.OgrenciAdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciAd' in table 'MuhDersOgretmen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhDersOgretmen.OgrenciAdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciSoyad() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhDersOgretmen.OgrenciSoyadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciSoyad' in table 'MuhDersOgretmen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhDersOgretmen.OgrenciSoyadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DersTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMuhDersOgretmen.DersTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DersTarihi' in table 'MuhDersOgretmen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhDersOgretmen.DersTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DersNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuhDersOgretmen.DersNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DersNo' in table 'MuhDersOgretmen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhDersOgretmen.DersNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Konusu() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhDersOgretmen.KonusuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Konusu' in table 'MuhDersOgretmen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhDersOgretmen.KonusuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alacagi() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhDersOgretmen.AlacagiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alacagi' in table 'MuhDersOgretmen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhDersOgretmen.AlacagiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Yoklama() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhDersOgretmen.YoklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yoklama' in table 'MuhDersOgretmen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhDersOgretmen.YoklamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciSinifi() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhDersOgretmen.OgrenciSinifiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciSinifi' in table 'MuhDersOgretmen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhDersOgretmen.OgrenciSinifiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgrenciNoNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgretmen.OgrenciNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgrenciNoNull()
            Me(Me.tableMuhDersOgretmen.OgrenciNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgretmenNoNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgretmen.OgretmenNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgretmenNoNull()
            Me(Me.tableMuhDersOgretmen.OgretmenNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgrenciAdNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgretmen.OgrenciAdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgrenciAdNull()
            Me(Me.tableMuhDersOgretmen.OgrenciAdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgrenciSoyadNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgretmen.OgrenciSoyadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgrenciSoyadNull()
            Me(Me.tableMuhDersOgretmen.OgrenciSoyadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDersTarihiNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgretmen.DersTarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDersTarihiNull()
            Me(Me.tableMuhDersOgretmen.DersTarihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDersNoNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgretmen.DersNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDersNoNull()
            Me(Me.tableMuhDersOgretmen.DersNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKonusuNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgretmen.KonusuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKonusuNull()
            Me(Me.tableMuhDersOgretmen.KonusuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlacagiNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgretmen.AlacagiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlacagiNull()
            Me(Me.tableMuhDersOgretmen.AlacagiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYoklamaNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgretmen.YoklamaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYoklamaNull()
            Me(Me.tableMuhDersOgretmen.YoklamaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgrenciSinifiNull() As Boolean
            Return Me.IsNull(Me.tableMuhDersOgretmen.OgrenciSinifiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgrenciSinifiNull()
            Me(Me.tableMuhDersOgretmen.OgrenciSinifiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MuhOgrenciDetayRow
        Inherits Global.System.Data.DataRow
        
        Private tableMuhOgrenciDetay As MuhOgrenciDetayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMuhOgrenciDetay = CType(Me.Table,MuhOgrenciDetayDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciDetay.OgrenciNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciNo' in table 'MuhOgrenciDetay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciDetay.OgrenciNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Adi() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciDetay.AdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adi' in table 'MuhOgrenciDetay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciDetay.AdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Soyadi() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciDetay.SoyadiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Soyadi' in table 'MuhOgrenciDetay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciDetay.SoyadiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sinifi() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciDetay.SinifiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sinifi' in table 'MuhOgrenciDetay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciDetay.SinifiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DogumTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciDetay.DogumTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DogumTarihi' in table 'MuhOgrenciDetay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciDetay.DogumTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnneAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciDetay.AnneAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnneAdi' in table 'MuhOgrenciDetay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciDetay.AnneAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BabaAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciDetay.BabaAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BabaAdi' in table 'MuhOgrenciDetay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciDetay.BabaAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EvTelefonu() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciDetay.EvTelefonuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EvTelefonu' in table 'MuhOgrenciDetay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciDetay.EvTelefonuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciCep() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciDetay.OgrenciCepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciCep' in table 'MuhOgrenciDetay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciDetay.OgrenciCepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VeliCep() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciDetay.VeliCepColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VeliCep' in table 'MuhOgrenciDetay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciDetay.VeliCepColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
