Option Strict Off
Option Explicit On

Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MuhOgrenciDetayDataTable
        Inherits Global.System.Data.TypedTableBase(Of MuhOgrenciDetayRow)
        
        Private columnOgrenciNo As Global.System.Data.DataColumn
        
        Private columnAdi As Global.System.Data.DataColumn
        
        Private columnSoyadi As Global.System.Data.DataColumn
        
        Private columnSinifi As Global.System.Data.DataColumn
        
        Private columnDogumTarihi As Global.System.Data.DataColumn
        
        Private columnAnneAdi As Global.System.Data.DataColumn
        
        Private columnBabaAdi As Global.System.Data.DataColumn
        
        Private columnEvTelefonu As Global.System.Data.DataColumn
        
        Private columnOgrenciCep As Global.System.Data.DataColumn
        
        Private columnVeliCep As Global.System.Data.DataColumn
        
        Private columnAdres As Global.System.Data.DataColumn
        
        Private columnNotumuz As Global.System.Data.DataColumn
        
        Private columnOgrenciTC As Global.System.Data.DataColumn
        
        Private columnAnneTC As Global.System.Data.DataColumn
        
        Private columnBabaTC As Global.System.Data.DataColumn
        
        Private columnEposta As Global.System.Data.DataColumn
        
        Private columnVeliCepiki As Global.System.Data.DataColumn
        
        Private columnEposta2 As Global.System.Data.DataColumn
        
        Private columnAnneMeslek As Global.System.Data.DataColumn
        
        Private columnBabaMeslek As Global.System.Data.DataColumn
        
        Private columnVeliAdi As Global.System.Data.DataColumn
        
        Private columnYakinlik As Global.System.Data.DataColumn
        
        Private columnVeliTC As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MuhOgrenciDetayRowChanged As MuhOgrenciDetayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MuhOgrenciDetayRowDeleted As MuhOgrenciDetayRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MuhOgrenciDetayRowDeleting As MuhOgrenciDetayRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMuhOgrenciDetayRow(ByVal row As MuhOgrenciDetayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMuhOgrenciDetayRow( _
                    ByVal OgrenciNo As String,  _
                    ByVal Adi As String,  _
                    ByVal Soyadi As String,  _
                    ByVal Sinifi As String,  _
                    ByVal DogumTarihi As Date,  _
                    ByVal AnneAdi As String,  _
                    ByVal BabaAdi As String,  _
                    ByVal EvTelefonu As String,  _
                    ByVal OgrenciCep As String,  _
                    ByVal VeliCep As String,  _
                    ByVal Adres As String,  _
                    ByVal Notumuz As String,  _
                    ByVal OgrenciTC As String,  _
                    ByVal AnneTC As String,  _
                    ByVal BabaTC As String,  _
                    ByVal Eposta As String,  _
                    ByVal VeliCepiki As String,  _
                    ByVal Eposta2 As String,  _
                    ByVal AnneMeslek As String,  _
                    ByVal BabaMeslek As String,  _
                    ByVal VeliAdi As String,  _
                    ByVal Yakinlik As String,  _
                    ByVal VeliTC As String) As MuhOgrenciDetayRow
            Dim rowMuhOgrenciDetayRow As MuhOgrenciDetayRow = CType(Me.NewRow,MuhOgrenciDetayRow)
            Dim columnValuesArray() As Object = New Object() {OgrenciNo, Adi, Soyadi, Sinifi, DogumTarihi, AnneAdi, BabaAdi, EvTelefonu, OgrenciCep, VeliCep, Adres, Notumuz, OgrenciTC, AnneTC, BabaTC, Eposta, VeliCepiki, Eposta2, AnneMeslek, BabaMeslek, VeliAdi, Yakinlik, VeliTC}
            rowMuhOgrenciDetayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMuhOgrenciDetayRow)
            Return rowMuhOgrenciDetayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MuhOgrenciDetayDataTable = CType(MyBase.Clone,MuhOgrenciDetayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MuhOgrenciDetayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOgrenciNo = MyBase.Columns("OgrenciNo")
            Me.columnAdi = MyBase.Columns("Adi")
            Me.columnSoyadi = MyBase.Columns("Soyadi")
            Me.columnSinifi = MyBase.Columns("Sinifi")
            Me.columnDogumTarihi = MyBase.Columns("DogumTarihi")
            Me.columnAnneAdi = MyBase.Columns("AnneAdi")
            Me.columnBabaAdi = MyBase.Columns("BabaAdi")
            Me.columnEvTelefonu = MyBase.Columns("EvTelefonu")
            Me.columnOgrenciCep = MyBase.Columns("OgrenciCep")
            Me.columnVeliCep = MyBase.Columns("VeliCep")
            Me.columnAdres = MyBase.Columns("Adres")
            Me.columnNotumuz = MyBase.Columns("Notumuz")
            Me.columnOgrenciTC = MyBase.Columns("OgrenciTC")
            Me.columnAnneTC = MyBase.Columns("AnneTC")
            Me.columnBabaTC = MyBase.Columns("BabaTC")
            Me.columnEposta = MyBase.Columns("Eposta")
            Me.columnVeliCepiki = MyBase.Columns("VeliCepiki")
            Me.columnEposta2 = MyBase.Columns("Eposta2")
            Me.columnAnneMeslek = MyBase.Columns("AnneMeslek")
            Me.columnBabaMeslek = MyBase.Columns("BabaMeslek")
            Me.columnVeliAdi = MyBase.Columns("VeliAdi")
            Me.columnYakinlik = MyBase.Columns("Yakinlik")
            Me.columnVeliTC = MyBase.Columns("VeliTC")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOgrenciNo = New Global.System.Data.DataColumn("OgrenciNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrenciNo)
            Me.columnAdi = New Global.System.Data.DataColumn("Adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdi)
            Me.columnSoyadi = New Global.System.Data.DataColumn("Soyadi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoyadi)
            Me.columnSinifi = New Global.System.Data.DataColumn("Sinifi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSinifi)
            Me.columnDogumTarihi = New Global.System.Data.DataColumn("DogumTarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDogumTarihi)
            Me.columnAnneAdi = New Global.System.Data.DataColumn("AnneAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnneAdi)
            Me.columnBabaAdi = New Global.System.Data.DataColumn("BabaAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBabaAdi)
            Me.columnEvTelefonu = New Global.System.Data.DataColumn("EvTelefonu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvTelefonu)
            Me.columnOgrenciCep = New Global.System.Data.DataColumn("OgrenciCep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrenciCep)
            Me.columnVeliCep = New Global.System.Data.DataColumn("VeliCep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeliCep)
            Me.columnAdres = New Global.System.Data.DataColumn("Adres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdres)
            Me.columnNotumuz = New Global.System.Data.DataColumn("Notumuz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotumuz)
            Me.columnOgrenciTC = New Global.System.Data.DataColumn("OgrenciTC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrenciTC)
            Me.columnAnneTC = New Global.System.Data.DataColumn("AnneTC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnneTC)
            Me.columnBabaTC = New Global.System.Data.DataColumn("BabaTC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBabaTC)
            Me.columnEposta = New Global.System.Data.DataColumn("Eposta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEposta)
            Me.columnVeliCepiki = New Global.System.Data.DataColumn("VeliCepiki", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeliCepiki)
            Me.columnEposta2 = New Global.System.Data.DataColumn("Eposta2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEposta2)
            Me.columnAnneMeslek = New Global.System.Data.DataColumn("AnneMeslek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnneMeslek)
            Me.columnBabaMeslek = New Global.System.Data.DataColumn("BabaMeslek", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBabaMeslek)
            Me.columnVeliAdi = New Global.System.Data.DataColumn("VeliAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeliAdi)
            Me.columnYakinlik = New Global.System.Data.DataColumn("Yakinlik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakinlik)
            Me.columnVeliTC = New Global.System.Data.DataColumn("VeliTC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVeliTC)
            Me.columnOgrenciNo.MaxLength = 15
            Me.columnAdi.MaxLength = 20
            Me.columnSoyadi.MaxLength = 25
            Me.columnSinifi.MaxLength = 15
            Me.columnAnneAdi.MaxLength = 40
            Me.columnBabaAdi.MaxLength = 40
            Me.columnEvTelefonu.MaxLength = 13
            Me.columnOgrenciCep.MaxLength = 13
            Me.columnVeliCep.MaxLength = 13
            Me.columnAdres.MaxLength = 150
            Me.columnNotumuz.MaxLength = 150
            Me.columnOgrenciTC.MaxLength = 13
            Me.columnAnneTC.MaxLength = 13
            Me.columnBabaTC.MaxLength = 13
            Me.columnEposta.MaxLength = 60
            Me.columnVeliCepiki.MaxLength = 50
            Me.columnEposta2.MaxLength = 60
            Me.columnAnneMeslek.MaxLength = 40
            Me.columnBabaMeslek.MaxLength = 40
            Me.columnVeliAdi.MaxLength = 40
            Me.columnYakinlik.MaxLength = 20
            Me.columnVeliTC.MaxLength = 13
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMuhOgrenciDetayRow() As MuhOgrenciDetayRow
            Return CType(Me.NewRow,MuhOgrenciDetayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MuhOgrenciDetayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MuhOgrenciDetayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MuhOgrenciDetayRowChangedEvent) Is Nothing) Then
                RaiseEvent MuhOgrenciDetayRowChanged(Me, New MuhOgrenciDetayRowChangeEvent(CType(e.Row,MuhOgrenciDetayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MuhOgrenciDetayRowChangingEvent) Is Nothing) Then
                RaiseEvent MuhOgrenciDetayRowChanging(Me, New MuhOgrenciDetayRowChangeEvent(CType(e.Row,MuhOgrenciDetayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MuhOgrenciDetayRowDeletedEvent) Is Nothing) Then
                RaiseEvent MuhOgrenciDetayRowDeleted(Me, New MuhOgrenciDetayRowChangeEvent(CType(e.Row,MuhOgrenciDetayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MuhOgrenciDetayRowDeletingEvent) Is Nothing) Then
                RaiseEvent MuhOgrenciDetayRowDeleting(Me, New MuhOgrenciDetayRowChangeEvent(CType(e.Row,MuhOgrenciDetayRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMuhOgrenciDetayRow(ByVal row As MuhOgrenciDetayRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Database3DataSet = New Database3DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MuhOgrenciDetayDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MuhOgretmenUcretleriDataTable
        Inherits Global.System.Data.TypedTableBase(Of MuhOgretmenUcretleriRow)
        
        Private columnOgretmenNo As Global.System.Data.DataColumn
        
        Private columnKurumaGelen As Global.System.Data.DataColumn
        
        Private columnOgretmeneVerilecek As Global.System.Data.DataColumn
        
        Private columnGRPKurumaGelen As Global.System.Data.DataColumn
        
        Private columnGRPOgretmeneVerilecek As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MuhOgretmenUcretleri"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OgretmenNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgretmenNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KurumaGelenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKurumaGelen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OgretmeneVerilecekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgretmeneVerilecek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GRPKurumaGelenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRPKurumaGelen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GRPOgretmeneVerilecekColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRPOgretmeneVerilecek
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MuhOgretmenUcretleriRow
            Get
                Return CType(Me.Rows(index),MuhOgretmenUcretleriRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MuhOgretmenUcretleriRowChanging As MuhOgretmenUcretleriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MuhOgretmenUcretleriRowChanged As MuhOgretmenUcretleriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MuhOgretmenUcretleriRowDeleting As MuhOgretmenUcretleriRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MuhOgretmenUcretleriRowDeleted As MuhOgretmenUcretleriRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMuhOgretmenUcretleriRow(ByVal row As MuhOgretmenUcretleriRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMuhOgretmenUcretleriRow(ByVal OgretmenNo As String, ByVal KurumaGelen As String, ByVal OgretmeneVerilecek As String, ByVal GRPKurumaGelen As String, ByVal GRPOgretmeneVerilecek As String) As MuhOgretmenUcretleriRow
            Dim rowMuhOgretmenUcretleriRow As MuhOgretmenUcretleriRow = CType(Me.NewRow,MuhOgretmenUcretleriRow)
            Dim columnValuesArray() As Object = New Object() {OgretmenNo, KurumaGelen, OgretmeneVerilecek, GRPKurumaGelen, GRPOgretmeneVerilecek}
            rowMuhOgretmenUcretleriRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMuhOgretmenUcretleriRow)
            Return rowMuhOgretmenUcretleriRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MuhOgretmenUcretleriDataTable = CType(MyBase.Clone,MuhOgretmenUcretleriDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MuhOgretmenUcretleriDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOgretmenNo = MyBase.Columns("OgretmenNo")
            Me.columnKurumaGelen = MyBase.Columns("KurumaGelen")
            Me.columnOgretmeneVerilecek = MyBase.Columns("OgretmeneVerilecek")
            Me.columnGRPKurumaGelen = MyBase.Columns("GRPKurumaGelen")
            Me.columnGRPOgretmeneVerilecek = MyBase.Columns("GRPOgretmeneVerilecek")
        End Sub
        
    End Class
    
End Class
