Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MuhOgretmenOdemeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MakbuzNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgretmenOdeme.MakbuzNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MakbuzNo' in table 'MuhOgretmenOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgretmenOdeme.MakbuzNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OdemeyiYapan() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgretmenOdeme.OdemeyiYapanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdemeyiYapan' in table 'MuhOgretmenOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgretmenOdeme.OdemeyiYapanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OdemeyiAlan() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgretmenOdeme.OdemeyiAlanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OdemeyiAlan' in table 'MuhOgretmenOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgretmenOdeme.OdemeyiAlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Notu() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuhOgretmenOdeme.NotuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notu' in table 'MuhOgretmenOdeme' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuhOgretmenOdeme.NotuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgretmenNoNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgretmenOdeme.OgretmenNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgretmenNoNull()
            Me(Me.tableMuhOgretmenOdeme.OgretmenNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOdemeTarihiNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgretmenOdeme.OdemeTarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOdemeTarihiNull()
            Me(Me.tableMuhOgretmenOdeme.OdemeTarihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOdemeTutariNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgretmenOdeme.OdemeTutariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOdemeTutariNull()
            Me(Me.tableMuhOgretmenOdeme.OdemeTutariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMakbuzNoNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgretmenOdeme.MakbuzNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMakbuzNoNull()
            Me(Me.tableMuhOgretmenOdeme.MakbuzNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOdemeyiYapanNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgretmenOdeme.OdemeyiYapanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOdemeyiYapanNull()
            Me(Me.tableMuhOgretmenOdeme.OdemeyiYapanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOdemeyiAlanNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgretmenOdeme.OdemeyiAlanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOdemeyiAlanNull()
            Me(Me.tableMuhOgretmenOdeme.OdemeyiAlanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNotuNull() As Boolean
            Return Me.IsNull(Me.tableMuhOgretmenOdeme.NotuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNotuNull()
            Me(Me.tableMuhOgretmenOdeme.NotuColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class OgretmenTelRow
        Inherits Global.System.Data.DataRow
        
        Private tableOgretmenTel As OgretmenTelDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOgretmenTel = CType(Me.Table,OgretmenTelDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kod() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenTel.KodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kod' in table 'OgretmenTel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenTel.KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Telno() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenTel.TelnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telno' in table 'OgretmenTel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenTel.TelnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AdiSoyadi() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenTel.AdiSoyadiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdiSoyadi' in table 'OgretmenTel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenTel.AdiSoyadiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKodNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenTel.KodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKodNull()
            Me(Me.tableOgretmenTel.KodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTelnoNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenTel.TelnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTelnoNull()
            Me(Me.tableOgretmenTel.TelnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdiSoyadiNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenTel.AdiSoyadiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAdiSoyadiNull()
            Me(Me.tableOgretmenTel.AdiSoyadiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DanismanRaporRow
        Inherits Global.System.Data.DataRow
        
        Private tableDanismanRapor As DanismanRaporDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDanismanRapor = CType(Me.Table,DanismanRaporDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciNumara() As String
            Get
                Try 
                    Return CType(Me(Me.tableDanismanRapor.OgrenciNumaraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciNumara' in table 'DanismanRapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDanismanRapor.OgrenciNumaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDanismanRapor.OgrenciAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciAdi' in table 'DanismanRapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDanismanRapor.OgrenciAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciSoyadi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDanismanRapor.OgrenciSoyadiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciSoyadi' in table 'DanismanRapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDanismanRapor.OgrenciSoyadiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sinifi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDanismanRapor.SinifiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sinifi' in table 'DanismanRapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDanismanRapor.SinifiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgretmenNumara() As String
            Get
                Try 
                    Return CType(Me(Me.tableDanismanRapor.OgretmenNumaraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgretmenNumara' in table 'DanismanRapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDanismanRapor.OgretmenNumaraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgretmenAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDanismanRapor.OgretmenAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgretmenAdi' in table 'DanismanRapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDanismanRapor.OgretmenAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgretmenSoyadi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDanismanRapor.OgretmenSoyadiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgretmenSoyadi' in table 'DanismanRapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDanismanRapor.OgretmenSoyadiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bransi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDanismanRapor.BransiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bransi' in table 'DanismanRapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDanismanRapor.BransiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KonuDusunce() As String
            Get
                Try 
                    Return CType(Me(Me.tableDanismanRapor.KonuDusunceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KonuDusunce' in table 'DanismanRapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDanismanRapor.KonuDusunceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Odev() As String
            Get
                Try 
                    Return CType(Me(Me.tableDanismanRapor.OdevColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Odev' in table 'DanismanRapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDanismanRapor.OdevColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaslangicSaat() As String
            Get
                Try 
                    Return CType(Me(Me.tableDanismanRapor.BaslangicSaatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BaslangicSaat' in table 'DanismanRapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDanismanRapor.BaslangicSaatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BitisSaat() As String
            Get
                Try 
                    Return CType(Me(Me.tableDanismanRapor.BitisSaatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BitisSaat' in table 'DanismanRapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDanismanRapor.BitisSaatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDanismanRapor.TarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarihi' in table 'DanismanRapor' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDanismanRapor.TarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgrenciNumaraNull() As Boolean
            Return Me.IsNull(Me.tableDanismanRapor.OgrenciNumaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgrenciNumaraNull()
            Me(Me.tableDanismanRapor.OgrenciNumaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgrenciAdiNull() As Boolean
            Return Me.IsNull(Me.tableDanismanRapor.OgrenciAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgrenciAdiNull()
            Me(Me.tableDanismanRapor.OgrenciAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgrenciSoyadiNull() As Boolean
            Return Me.IsNull(Me.tableDanismanRapor.OgrenciSoyadiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgrenciSoyadiNull()
            Me(Me.tableDanismanRapor.OgrenciSoyadiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSinifiNull() As Boolean
            Return Me.IsNull(Me.tableDanismanRapor.SinifiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSinifiNull()
            Me(Me.tableDanismanRapor.SinifiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgretmenNumaraNull() As Boolean
            Return Me.IsNull(Me.tableDanismanRapor.OgretmenNumaraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgretmenNumaraNull()
            Me(Me.tableDanismanRapor.OgretmenNumaraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgretmenAdiNull() As Boolean
            Return Me.IsNull(Me.tableDanismanRapor.OgretmenAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgretmenAdiNull()
            Me(Me.tableDanismanRapor.OgretmenAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgretmenSoyadiNull() As Boolean
            Return Me.IsNull(Me.tableDanismanRapor.OgretmenSoyadiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgretmenSoyadiNull()
            Me(Me.tableDanismanRapor.OgretmenSoyadiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBransiNull() As Boolean
            Return Me.IsNull(Me.tableDanismanRapor.BransiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBransiNull()
            Me(Me.tableDanismanRapor.BransiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKonuDusunceNull() As Boolean
            Return Me.IsNull(Me.tableDanismanRapor.KonuDusunceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKonuDusunceNull()
            Me(Me.tableDanismanRapor.KonuDusunceColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
