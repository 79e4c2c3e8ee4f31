Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MuhOgretmenUcretleriRow
        Inherits Global.System.Data.DataRow
        
        Private tableMuhOgretmenUcretleri As MuhOgretmenUcretleriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRPKurumaGelen() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgretmenUcretleri.GRPKurumaGelenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRPKurumaGelen' in table 'MuhOgretmenUcretleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgretmenUcretleri.GRPKurumaGelenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRPOgretmeneVerilecek() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgretmenUcretleri.GRPOgretmeneVerilecekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRPOgretmeneVerilecek' in table 'MuhOgretmenUcretleri' is " &  _
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgretmenUcretleri.GRPOgretmeneVerilecekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgretmenNoNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgretmenUcretleri.OgretmenNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgretmenNoNull()
            Me(Me.tableMuhOgretmenUcretleri.OgretmenNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKurumaGelenNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgretmenUcretleri.KurumaGelenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKurumaGelenNull()
            Me(Me.tableMuhOgretmenUcretleri.KurumaGelenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgretmeneVerilecekNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgretmenUcretleri.OgretmeneVerilecekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgretmeneVerilecekNull()
            Me(Me.tableMuhOgretmenUcretleri.OgretmeneVerilecekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGRPKurumaGelenNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgretmenUcretleri.GRPKurumaGelenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGRPKurumaGelenNull()
            Me(Me.tableMuhOgretmenUcretleri.GRPKurumaGelenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGRPOgretmeneVerilecekNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgretmenUcretleri.GRPOgretmeneVerilecekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGRPOgretmeneVerilecekNull()
            Me(Me.tableMuhOgretmenUcretleri.GRPOgretmeneVerilecekColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MuhMakbuzTakipRow
        Inherits Global.System.Data.DataRow
        
        Private tableMuhMakbuzTakip As MuhMakbuzTakipDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMuhMakbuzTakip = CType(Me.Table,MuhMakbuzTakipDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogretmen() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuhMakbuzTakip.OgretmenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogretmen' in table 'MuhMakbuzTakip' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhMakbuzTakip.OgretmenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogrenci() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuhMakbuzTakip.OgrenciColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogrenci' in table 'MuhMakbuzTakip' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhMakbuzTakip.OgrenciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgretmenNull() As Boolean
            Return Me.IsNull(Me.tableMuhMakbuzTakip.OgretmenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgretmenNull()
            Me(Me.tableMuhMakbuzTakip.OgretmenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgrenciNull() As Boolean
            Return Me.IsNull(Me.tableMuhMakbuzTakip.OgrenciColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgrenciNull()
            Me(Me.tableMuhMakbuzTakip.OgrenciColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MuhOgrenciOdemeRow
        Inherits Global.System.Data.DataRow
        
        Private tableMuhOgrenciOdeme As MuhOgrenciOdemeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMuhOgrenciOdeme = CType(Me.Table,MuhOgrenciOdemeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciOdeme.OgrenciNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciNo' in table 'MuhOgrenciOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciOdeme.OgrenciNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OdemeTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciOdeme.OdemeTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdemeTarihi' in table 'MuhOgrenciOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciOdeme.OdemeTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OdemeTutari() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciOdeme.OdemeTutariColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdemeTutari' in table 'MuhOgrenciOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciOdeme.OdemeTutariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MakbuzNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciOdeme.MakbuzNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MakbuzNo' in table 'MuhOgrenciOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciOdeme.MakbuzNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OdemeyiYapan() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciOdeme.OdemeyiYapanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdemeyiYapan' in table 'MuhOgrenciOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciOdeme.OdemeyiYapanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OdemeyiAlan() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciOdeme.OdemeyiAlanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdemeyiAlan' in table 'MuhOgrenciOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciOdeme.OdemeyiAlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Notu() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciOdeme.NotuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notu' in table 'MuhOgrenciOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciOdeme.NotuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PesinKart() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciOdeme.PesinKartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PesinKart' in table 'MuhOgrenciOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciOdeme.PesinKartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Adi() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciOdeme.AdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adi' in table 'MuhOgrenciOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciOdeme.AdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Soyadi() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciOdeme.SoyadiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Soyadi' in table 'MuhOgrenciOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciOdeme.SoyadiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sinifi() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgrenciOdeme.SinifiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sinifi' in table 'MuhOgrenciOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgrenciOdeme.SinifiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgrenciNoNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgrenciOdeme.OgrenciNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgrenciNoNull()
            Me(Me.tableMuhOgrenciOdeme.OgrenciNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOdemeTarihiNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgrenciOdeme.OdemeTarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOdemeTarihiNull()
            Me(Me.tableMuhOgrenciOdeme.OdemeTarihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOdemeTutariNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgrenciOdeme.OdemeTutariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOdemeTutariNull()
            Me(Me.tableMuhOgrenciOdeme.OdemeTutariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMakbuzNoNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgrenciOdeme.MakbuzNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMakbuzNoNull()
            Me(Me.tableMuhOgrenciOdeme.MakbuzNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOdemeyiYapanNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgrenciOdeme.OdemeyiYapanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOdemeyiYapanNull()
            Me(Me.tableMuhOgrenciOdeme.OdemeyiYapanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOdemeyiAlanNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgrenciOdeme.OdemeyiAlanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOdemeyiAlanNull()
            Me(Me.tableMuhOgrenciOdeme.OdemeyiAlanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNotuNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgrenciOdeme.NotuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNotuNull()
            Me(Me.tableMuhOgrenciOdeme.NotuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPesinKartNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgrenciOdeme.PesinKartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPesinKartNull()
            Me(Me.tableMuhOgrenciOdeme.PesinKartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdiNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgrenciOdeme.AdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAdiNull()
            Me(Me.tableMuhOgrenciOdeme.AdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSoyadiNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgrenciOdeme.SoyadiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSoyadiNull()
            Me(Me.tableMuhOgrenciOdeme.SoyadiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSinifiNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgrenciOdeme.SinifiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSinifiNull()
            Me(Me.tableMuhOgrenciOdeme.SinifiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MuhOgretmenOdemeRow
        Inherits Global.System.Data.DataRow
        
        Private tableMuhOgretmenOdeme As MuhOgretmenOdemeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMuhOgretmenOdeme = CType(Me.Table,MuhOgretmenOdemeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgretmenNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgretmenOdeme.OgretmenNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgretmenNo' in table 'MuhOgretmenOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgretmenOdeme.OgretmenNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OdemeTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgretmenOdeme.OdemeTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdemeTarihi' in table 'MuhOgretmenOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgretmenOdeme.OdemeTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OdemeTutari() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgretmenOdeme.OdemeTutariColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdemeTutari' in table 'MuhOgretmenOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgretmenOdeme.OdemeTutariColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
