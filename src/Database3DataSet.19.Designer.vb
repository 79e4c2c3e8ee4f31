Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GrupBirebirGeciciDersDataTable
        Inherits Global.System.Data.TypedTableBase(Of GrupBirebirGeciciDersRow)
        
        Private columnTarih As Global.System.Data.DataColumn
        
        Private columnDersSaati As Global.System.Data.DataColumn
        
        Private columnDersinAdi As Global.System.Data.DataColumn
        
        Private columnKonu As Global.System.Data.DataColumn
        
        Private columnOgretmenAdi As Global.System.Data.DataColumn
        
        Private columnOgretmenSoyadi As Global.System.Data.DataColumn
        
        Private columnYoklama As Global.System.Data.DataColumn
        
        Private columnOgrenciAdi As Global.System.Data.DataColumn
        
        Private columnOgrenciSoyadi As Global.System.Data.DataColumn
        
        Private columnSinifi As Global.System.Data.DataColumn
        
        Private columnDerslik As Global.System.Data.DataColumn
        
        Private columnYedekSutun As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGrupBirebirGeciciDersRow(ByVal Tarih As Date, ByVal DersSaati As String, ByVal DersinAdi As String, ByVal Konu As String, ByVal OgretmenAdi As String, ByVal OgretmenSoyadi As String, ByVal Yoklama As String, ByVal OgrenciAdi As String, ByVal OgrenciSoyadi As String, ByVal Sinifi As String, ByVal Derslik As String, ByVal YedekSutun As String) As GrupBirebirGeciciDersRow
            Dim rowGrupBirebirGeciciDersRow As GrupBirebirGeciciDersRow = CType(Me.NewRow,GrupBirebirGeciciDersRow)
            Dim columnValuesArray() As Object = New Object() {Tarih, DersSaati, DersinAdi, Konu, OgretmenAdi, OgretmenSoyadi, Yoklama, OgrenciAdi, OgrenciSoyadi, Sinifi, Derslik, YedekSutun}
            rowGrupBirebirGeciciDersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGrupBirebirGeciciDersRow)
            Return rowGrupBirebirGeciciDersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GrupBirebirGeciciDersDataTable = CType(MyBase.Clone,GrupBirebirGeciciDersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GrupBirebirGeciciDersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTarih = MyBase.Columns("Tarih")
            Me.columnDersSaati = MyBase.Columns("DersSaati")
            Me.columnDersinAdi = MyBase.Columns("DersinAdi")
            Me.columnKonu = MyBase.Columns("Konu")
            Me.columnOgretmenAdi = MyBase.Columns("OgretmenAdi")
            Me.columnOgretmenSoyadi = MyBase.Columns("OgretmenSoyadi")
            Me.columnYoklama = MyBase.Columns("Yoklama")
            Me.columnOgrenciAdi = MyBase.Columns("OgrenciAdi")
            Me.columnOgrenciSoyadi = MyBase.Columns("OgrenciSoyadi")
            Me.columnSinifi = MyBase.Columns("Sinifi")
            Me.columnDerslik = MyBase.Columns("Derslik")
            Me.columnYedekSutun = MyBase.Columns("YedekSutun")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTarih = New Global.System.Data.DataColumn("Tarih", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarih)
            Me.columnDersSaati = New Global.System.Data.DataColumn("DersSaati", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDersSaati)
            Me.columnDersinAdi = New Global.System.Data.DataColumn("DersinAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDersinAdi)
            Me.columnKonu = New Global.System.Data.DataColumn("Konu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonu)
            Me.columnOgretmenAdi = New Global.System.Data.DataColumn("OgretmenAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgretmenAdi)
            Me.columnOgretmenSoyadi = New Global.System.Data.DataColumn("OgretmenSoyadi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgretmenSoyadi)
            Me.columnYoklama = New Global.System.Data.DataColumn("Yoklama", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYoklama)
            Me.columnOgrenciAdi = New Global.System.Data.DataColumn("OgrenciAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrenciAdi)
            Me.columnOgrenciSoyadi = New Global.System.Data.DataColumn("OgrenciSoyadi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrenciSoyadi)
            Me.columnSinifi = New Global.System.Data.DataColumn("Sinifi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSinifi)
            Me.columnDerslik = New Global.System.Data.DataColumn("Derslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDerslik)
            Me.columnYedekSutun = New Global.System.Data.DataColumn("YedekSutun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYedekSutun)
            Me.columnDersSaati.MaxLength = 10
            Me.columnDersinAdi.MaxLength = 25
            Me.columnKonu.MaxLength = 75
            Me.columnOgretmenAdi.MaxLength = 25
            Me.columnOgretmenSoyadi.MaxLength = 25
            Me.columnYoklama.MaxLength = 7
            Me.columnOgrenciAdi.MaxLength = 25
            Me.columnOgrenciSoyadi.MaxLength = 25
            Me.columnSinifi.MaxLength = 15
            Me.columnDerslik.MaxLength = 20
            Me.columnYedekSutun.MaxLength = 35
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGrupBirebirGeciciDersRow() As GrupBirebirGeciciDersRow
            Return CType(Me.NewRow,GrupBirebirGeciciDersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GrupBirebirGeciciDersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GrupBirebirGeciciDersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GrupBirebirGeciciDersRowChangedEvent) Is Nothing) Then
                RaiseEvent GrupBirebirGeciciDersRowChanged(Me, New GrupBirebirGeciciDersRowChangeEvent(CType(e.Row,GrupBirebirGeciciDersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GrupBirebirGeciciDersRowChangingEvent) Is Nothing) Then
                RaiseEvent GrupBirebirGeciciDersRowChanging(Me, New GrupBirebirGeciciDersRowChangeEvent(CType(e.Row,GrupBirebirGeciciDersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GrupBirebirGeciciDersRowDeletedEvent) Is Nothing) Then
                RaiseEvent GrupBirebirGeciciDersRowDeleted(Me, New GrupBirebirGeciciDersRowChangeEvent(CType(e.Row,GrupBirebirGeciciDersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GrupBirebirGeciciDersRowDeletingEvent) Is Nothing) Then
                RaiseEvent GrupBirebirGeciciDersRowDeleting(Me, New GrupBirebirGeciciDersRowChangeEvent(CType(e.Row,GrupBirebirGeciciDersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGrupBirebirGeciciDersRow(ByVal row As GrupBirebirGeciciDersRow)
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
            attribute2.FixedValue = "GrupBirebirGeciciDersDataTable"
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
    Partial Public Class GrupGeciciDataTable
        Inherits Global.System.Data.TypedTableBase(Of GrupGeciciRow)
        
        Private columnTarih As Global.System.Data.DataColumn
        
        Private columnDersSaati As Global.System.Data.DataColumn
        
        Private columnDersinAdi As Global.System.Data.DataColumn
        
        Private columnKonu As Global.System.Data.DataColumn
        
        Private columnOgretmenAdi As Global.System.Data.DataColumn
        
        Private columnOgretmenSoyadi As Global.System.Data.DataColumn
        
        Private columnYoklama As Global.System.Data.DataColumn
        
        Private columnOgrenciAdi As Global.System.Data.DataColumn
        
        Private columnOgrenciSoyadi As Global.System.Data.DataColumn
        
        Private columnSinifi As Global.System.Data.DataColumn
        
        Private columnDerslik As Global.System.Data.DataColumn
        
        Private columnYedekSutun As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GrupGecici"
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
        Public ReadOnly Property TarihColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarih
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DersSaatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDersSaati
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DersinAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDersinAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KonuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKonu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OgretmenAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgretmenAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OgretmenSoyadiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgretmenSoyadi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YoklamaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYoklama
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OgrenciAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgrenciAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OgrenciSoyadiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgrenciSoyadi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SinifiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSinifi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DerslikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDerslik
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YedekSutunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYedekSutun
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GrupGeciciRow
            Get
                Return CType(Me.Rows(index),GrupGeciciRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GrupGeciciRowChanging As GrupGeciciRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GrupGeciciRowChanged As GrupGeciciRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GrupGeciciRowDeleting As GrupGeciciRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event GrupGeciciRowDeleted As GrupGeciciRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGrupGeciciRow(ByVal row As GrupGeciciRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGrupGeciciRow(ByVal Tarih As Date, ByVal DersSaati As String, ByVal DersinAdi As String, ByVal Konu As String, ByVal OgretmenAdi As String, ByVal OgretmenSoyadi As String, ByVal Yoklama As String, ByVal OgrenciAdi As String, ByVal OgrenciSoyadi As String, ByVal Sinifi As String, ByVal Derslik As String, ByVal YedekSutun As String) As GrupGeciciRow
            Dim rowGrupGeciciRow As GrupGeciciRow = CType(Me.NewRow,GrupGeciciRow)
            Dim columnValuesArray() As Object = New Object() {Tarih, DersSaati, DersinAdi, Konu, OgretmenAdi, OgretmenSoyadi, Yoklama, OgrenciAdi, OgrenciSoyadi, Sinifi, Derslik, YedekSutun}
            rowGrupGeciciRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGrupGeciciRow)
            Return rowGrupGeciciRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GrupGeciciDataTable = CType(MyBase.Clone,GrupGeciciDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GrupGeciciDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTarih = MyBase.Columns("Tarih")
            Me.columnDersSaati = MyBase.Columns("DersSaati")
            Me.columnDersinAdi = MyBase.Columns("DersinAdi")
            Me.columnKonu = MyBase.Columns("Konu")
            Me.columnOgretmenAdi = MyBase.Columns("OgretmenAdi")
            Me.columnOgretmenSoyadi = MyBase.Columns("OgretmenSoyadi")
            Me.columnYoklama = MyBase.Columns("Yoklama")
            Me.columnOgrenciAdi = MyBase.Columns("OgrenciAdi")
            Me.columnOgrenciSoyadi = MyBase.Columns("OgrenciSoyadi")
            Me.columnSinifi = MyBase.Columns("Sinifi")
            Me.columnDerslik = MyBase.Columns("Derslik")
            Me.columnYedekSutun = MyBase.Columns("YedekSutun")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTarih = New Global.System.Data.DataColumn("Tarih", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarih)
            Me.columnDersSaati = New Global.System.Data.DataColumn("DersSaati", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDersSaati)
            Me.columnDersinAdi = New Global.System.Data.DataColumn("DersinAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDersinAdi)
            Me.columnKonu = New Global.System.Data.DataColumn("Konu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonu)
            Me.columnOgretmenAdi = New Global.System.Data.DataColumn("OgretmenAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgretmenAdi)
            Me.columnOgretmenSoyadi = New Global.System.Data.DataColumn("OgretmenSoyadi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgretmenSoyadi)
            Me.columnYoklama = New Global.System.Data.DataColumn("Yoklama", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYoklama)
            Me.columnOgrenciAdi = New Global.System.Data.DataColumn("OgrenciAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrenciAdi)
            Me.columnOgrenciSoyadi = New Global.System.Data.DataColumn("OgrenciSoyadi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrenciSoyadi)
            Me.columnSinifi = New Global.System.Data.DataColumn("Sinifi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSinifi)
            Me.columnDerslik = New Global.System.Data.DataColumn("Derslik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDerslik)
            Me.columnYedekSutun = New Global.System.Data.DataColumn("YedekSutun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYedekSutun)
            Me.columnDersSaati.MaxLength = 10
            Me.columnDersinAdi.MaxLength = 25
            Me.columnKonu.MaxLength = 75
            Me.columnOgretmenAdi.MaxLength = 25
            Me.columnOgretmenSoyadi.MaxLength = 25
            Me.columnYoklama.MaxLength = 7
            Me.columnOgrenciAdi.MaxLength = 25
            Me.columnOgrenciSoyadi.MaxLength = 25
            Me.columnSinifi.MaxLength = 15
            Me.columnDerslik.MaxLength = 20
            Me.columnYedekSutun.MaxLength = 35
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGrupGeciciRow() As GrupGeciciRow
            Return CType(Me.NewRow,GrupGeciciRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GrupGeciciRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GrupGeciciRow)
        End Function
        
    End Class
    
End Class
