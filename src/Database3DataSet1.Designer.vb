Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DanismanRaporDataTable
        Inherits Global.System.Data.TypedTableBase(Of DanismanRaporRow)
        
        Private columnOgrenciNumara As Global.System.Data.DataColumn
        
        Private columnOgrenciAdi As Global.System.Data.DataColumn
        
        Private columnOgrenciSoyadi As Global.System.Data.DataColumn
        
        Private columnSinifi As Global.System.Data.DataColumn
        
        Private columnOgretmenNumara As Global.System.Data.DataColumn
        
        Private columnOgretmenAdi As Global.System.Data.DataColumn
        
        Private columnOgretmenSoyadi As Global.System.Data.DataColumn
        
        Private columnBransi As Global.System.Data.DataColumn
        
        Private columnKonuDusunce As Global.System.Data.DataColumn
        
        Private columnOdev As Global.System.Data.DataColumn
        
        Private columnBaslangicSaat As Global.System.Data.DataColumn
        
        Private columnBitisSaat As Global.System.Data.DataColumn
        
        Private columnTarihi As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OgretmenNumaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgretmenNumara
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
        Public ReadOnly Property BransiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBransi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KonuDusunceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKonuDusunce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OdevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOdev
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BaslangicSaatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaslangicSaat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BitisSaatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBitisSaat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TarihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DanismanRaporRow
            Get
                Return CType(Me.Rows(index),DanismanRaporRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DanismanRaporRowChanging As DanismanRaporRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DanismanRaporRowChanged As DanismanRaporRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DanismanRaporRowDeleting As DanismanRaporRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DanismanRaporRowDeleted As DanismanRaporRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDanismanRaporRow(ByVal row As DanismanRaporRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDanismanRaporRow(ByVal OgrenciNumara As String, ByVal OgrenciAdi As String, ByVal OgrenciSoyadi As String, ByVal Sinifi As String, ByVal OgretmenNumara As String, ByVal OgretmenAdi As String, ByVal OgretmenSoyadi As String, ByVal Bransi As String, ByVal KonuDusunce As String, ByVal Odev As String, ByVal BaslangicSaat As String, ByVal BitisSaat As String, ByVal Tarihi As Date) As DanismanRaporRow
            Dim rowDanismanRaporRow As DanismanRaporRow = CType(Me.NewRow,DanismanRaporRow)
            Dim columnValuesArray() As Object = New Object() {OgrenciNumara, OgrenciAdi, OgrenciSoyadi, Sinifi, OgretmenNumara, OgretmenAdi, OgretmenSoyadi, Bransi, KonuDusunce, Odev, BaslangicSaat, BitisSaat, Tarihi}
            rowDanismanRaporRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDanismanRaporRow)
            Return rowDanismanRaporRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DanismanRaporDataTable = CType(MyBase.Clone,DanismanRaporDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DanismanRaporDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOgrenciNumara = MyBase.Columns("OgrenciNumara")
            Me.columnOgrenciAdi = MyBase.Columns("OgrenciAdi")
            Me.columnOgrenciSoyadi = MyBase.Columns("OgrenciSoyadi")
            Me.columnSinifi = MyBase.Columns("Sinifi")
            Me.columnOgretmenNumara = MyBase.Columns("OgretmenNumara")
            Me.columnOgretmenAdi = MyBase.Columns("OgretmenAdi")
            Me.columnOgretmenSoyadi = MyBase.Columns("OgretmenSoyadi")
            Me.columnBransi = MyBase.Columns("Bransi")
            Me.columnKonuDusunce = MyBase.Columns("KonuDusunce")
            Me.columnOdev = MyBase.Columns("Odev")
            Me.columnBaslangicSaat = MyBase.Columns("BaslangicSaat")
            Me.columnBitisSaat = MyBase.Columns("BitisSaat")
            Me.columnTarihi = MyBase.Columns("Tarihi")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOgrenciNumara = New Global.System.Data.DataColumn("OgrenciNumara", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrenciNumara)
            Me.columnOgrenciAdi = New Global.System.Data.DataColumn("OgrenciAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrenciAdi)
            Me.columnOgrenciSoyadi = New Global.System.Data.DataColumn("OgrenciSoyadi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrenciSoyadi)
            Me.columnSinifi = New Global.System.Data.DataColumn("Sinifi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSinifi)
            Me.columnOgretmenNumara = New Global.System.Data.DataColumn("OgretmenNumara", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgretmenNumara)
            Me.columnOgretmenAdi = New Global.System.Data.DataColumn("OgretmenAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgretmenAdi)
            Me.columnOgretmenSoyadi = New Global.System.Data.DataColumn("OgretmenSoyadi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgretmenSoyadi)
            Me.columnBransi = New Global.System.Data.DataColumn("Bransi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBransi)
            Me.columnKonuDusunce = New Global.System.Data.DataColumn("KonuDusunce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKonuDusunce)
            Me.columnOdev = New Global.System.Data.DataColumn("Odev", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOdev)
            Me.columnBaslangicSaat = New Global.System.Data.DataColumn("BaslangicSaat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaslangicSaat)
            Me.columnBitisSaat = New Global.System.Data.DataColumn("BitisSaat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBitisSaat)
            Me.columnTarihi = New Global.System.Data.DataColumn("Tarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarihi)
            Me.columnOgrenciNumara.MaxLength = 15
            Me.columnOgrenciAdi.MaxLength = 20
            Me.columnOgrenciSoyadi.MaxLength = 25
            Me.columnSinifi.MaxLength = 15
            Me.columnOgretmenNumara.MaxLength = 15
            Me.columnOgretmenAdi.MaxLength = 20
            Me.columnOgretmenSoyadi.MaxLength = 25
            Me.columnBransi.MaxLength = 25
            Me.columnKonuDusunce.MaxLength = 800
            Me.columnOdev.MaxLength = 800
            Me.columnBaslangicSaat.MaxLength = 5
            Me.columnBitisSaat.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDanismanRaporRow() As DanismanRaporRow
            Return CType(Me.NewRow,DanismanRaporRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DanismanRaporRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DanismanRaporRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DanismanRaporRowChangedEvent) Is Nothing) Then
                RaiseEvent DanismanRaporRowChanged(Me, New DanismanRaporRowChangeEvent(CType(e.Row,DanismanRaporRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DanismanRaporRowChangingEvent) Is Nothing) Then
                RaiseEvent DanismanRaporRowChanging(Me, New DanismanRaporRowChangeEvent(CType(e.Row,DanismanRaporRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DanismanRaporRowDeletedEvent) Is Nothing) Then
                RaiseEvent DanismanRaporRowDeleted(Me, New DanismanRaporRowChangeEvent(CType(e.Row,DanismanRaporRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DanismanRaporRowDeletingEvent) Is Nothing) Then
                RaiseEvent DanismanRaporRowDeleting(Me, New DanismanRaporRowChangeEvent(CType(e.Row,DanismanRaporRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDanismanRaporRow(ByVal row As DanismanRaporRow)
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
            attribute2.FixedValue = "DanismanRaporDataTable"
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
    Partial Public Class DersKapatmaOgrDataTable
        Inherits Global.System.Data.TypedTableBase(Of DersKapatmaOgrRow)
        
        Private columnOgrNomuz As Global.System.Data.DataColumn
        
        Private columnn1n As Global.System.Data.DataColumn
        
        Private columnn2n As Global.System.Data.DataColumn
        
        Private columnn3n As Global.System.Data.DataColumn
        
        Private columnn4n As Global.System.Data.DataColumn
        
        Private columnn5n As Global.System.Data.DataColumn
        
        Private columnn6n As Global.System.Data.DataColumn
        
        Private columnn7n As Global.System.Data.DataColumn
        
        Private columnn8n As Global.System.Data.DataColumn
        
        Private columnn9n As Global.System.Data.DataColumn
        
        Private columnn10n As Global.System.Data.DataColumn
        
        Private columnn11n As Global.System.Data.DataColumn
        
        Private columnn12n As Global.System.Data.DataColumn
        
        Private columnn13n As Global.System.Data.DataColumn
        
        Private columnn14n As Global.System.Data.DataColumn
        
        Private columnn15n As Global.System.Data.DataColumn
        
        Private columnn16n As Global.System.Data.DataColumn
        
        Private columnn17n As Global.System.Data.DataColumn
        
        Private columnn18n As Global.System.Data.DataColumn
        
        Private columnn19n As Global.System.Data.DataColumn
        
        Private columnn20n As Global.System.Data.DataColumn
        
        Private columnn21n As Global.System.Data.DataColumn
        
        Private columnn22n As Global.System.Data.DataColumn
        
        Private columnn23n As Global.System.Data.DataColumn
        
        Private columnn24n As Global.System.Data.DataColumn
        
        Private columnn25n As Global.System.Data.DataColumn
        
        Private columnn26n As Global.System.Data.DataColumn
        
        Private columnn27n As Global.System.Data.DataColumn
        
        Private columnn28n As Global.System.Data.DataColumn
        
        Private columnn29n As Global.System.Data.DataColumn
        
        Private columnn30n As Global.System.Data.DataColumn
        
        Private columnn31n As Global.System.Data.DataColumn
        
        Private columnn32n As Global.System.Data.DataColumn
        
        Private columnn33n As Global.System.Data.DataColumn
        
        Private columnn34n As Global.System.Data.DataColumn
        
        Private columnn35n As Global.System.Data.DataColumn
        
        Private columnn36n As Global.System.Data.DataColumn
        
        Private columnn37n As Global.System.Data.DataColumn
        
        Private columnn38n As Global.System.Data.DataColumn
        
        Private columnn39n As Global.System.Data.DataColumn
        
        Private columnn40n As Global.System.Data.DataColumn
        
        Private columnn41n As Global.System.Data.DataColumn
        
        Private columnn42n As Global.System.Data.DataColumn
        
        Private columnn43n As Global.System.Data.DataColumn
        
        Private columnn44n As Global.System.Data.DataColumn
        
        Private columnn45n As Global.System.Data.DataColumn
        
        Private columnn46n As Global.System.Data.DataColumn
        
        Private columnn47n As Global.System.Data.DataColumn
        
        Private columnn48n As Global.System.Data.DataColumn
        
        Private columnn49n As Global.System.Data.DataColumn
        
        Private columnn50n As Global.System.Data.DataColumn
        
        Private columnn51n As Global.System.Data.DataColumn
        
        Private columnn52n As Global.System.Data.DataColumn
        
        Private columnn53n As Global.System.Data.DataColumn
        
        Private columnn54n As Global.System.Data.DataColumn
        
        Private columnn55n As Global.System.Data.DataColumn
        
        Private columnn56n As Global.System.Data.DataColumn
        
        Private columnn57n As Global.System.Data.DataColumn
        
        Private columnn58n As Global.System.Data.DataColumn
        
        Private columnn59n As Global.System.Data.DataColumn
        
        Private columnn60n As Global.System.Data.DataColumn
        
        Private columnn61n As Global.System.Data.DataColumn
        
        Private columnn62n As Global.System.Data.DataColumn
        
        Private columnn63n As Global.System.Data.DataColumn
        
        Private columnn64n As Global.System.Data.DataColumn
        
        Private columnn65n As Global.System.Data.DataColumn
        
        Private columnn66n As Global.System.Data.DataColumn
        
        Private columnn67n As Global.System.Data.DataColumn
        
        Private columnn68n As Global.System.Data.DataColumn
        
        Private columnn69n As Global.System.Data.DataColumn
        
        Private columnn70n As Global.System.Data.DataColumn
        
        Private columnn71n As Global.System.Data.DataColumn
        
        Private columnn72n As Global.System.Data.DataColumn
        
        Private columnn73n As Global.System.Data.DataColumn
        
        Private columnn74n As Global.System.Data.DataColumn
        
        Private columnn75n As Global.System.Data.DataColumn
        
        Private columnn76n As Global.System.Data.DataColumn
        
        Private columnn77n As Global.System.Data.DataColumn
        
        Private columnn78n As Global.System.Data.DataColumn
        
        Private columnn79n As Global.System.Data.DataColumn
        
        Private columnn80n As Global.System.Data.DataColumn
        
        Private columnn81n As Global.System.Data.DataColumn
        
        Private columnn82n As Global.System.Data.DataColumn
        
        Private columnn83n As Global.System.Data.DataColumn
        
        Private columnn84n As Global.System.Data.DataColumn
        
        Private columnn85n As Global.System.Data.DataColumn
        
        Private columnn86n As Global.System.Data.DataColumn
        
        Private columnn87n As Global.System.Data.DataColumn
        
        Private columnn88n As Global.System.Data.DataColumn
        
        Private columnn89n As Global.System.Data.DataColumn
        
        Private columnn90n As Global.System.Data.DataColumn
        
        Private columnn91n As Global.System.Data.DataColumn
        
        Private columnn92n As Global.System.Data.DataColumn
        
        Private columnn93n As Global.System.Data.DataColumn
        
        Private columnn94n As Global.System.Data.DataColumn
        
        Private columnn95n As Global.System.Data.DataColumn
        
        Private columnn96n As Global.System.Data.DataColumn
        
        Private columnn97n As Global.System.Data.DataColumn
        
        Private columnn98n As Global.System.Data.DataColumn
        
        Private columnn99n As Global.System.Data.DataColumn
        
        Private columnn100n As Global.System.Data.DataColumn
        
        Private columnn101n As Global.System.Data.DataColumn
        
        Private columnn102n As Global.System.Data.DataColumn
        
        Private columnn103n As Global.System.Data.DataColumn
        
        Private columnn104n As Global.System.Data.DataColumn
        
        Private columnn105n As Global.System.Data.DataColumn
        
        Private columnn106n As Global.System.Data.DataColumn
        
        Private columnn107n As Global.System.Data.DataColumn
        
        Private columnn108n As Global.System.Data.DataColumn
        
        Private columnn109n As Global.System.Data.DataColumn
        
        Private columnn110n As Global.System.Data.DataColumn
        
        Private columnn111n As Global.System.Data.DataColumn
        
        Private columnn112n As Global.System.Data.DataColumn
        
        Private columnn113n As Global.System.Data.DataColumn
        
        Private columnn114n As Global.System.Data.DataColumn
        
        Private columnn115n As Global.System.Data.DataColumn
        
        Private columnn116n As Global.System.Data.DataColumn
        
        Private columnn117n As Global.System.Data.DataColumn
        
        Private columnn118n As Global.System.Data.DataColumn
        
        Private columnn119n As Global.System.Data.DataColumn
        
        Private columnn120n As Global.System.Data.DataColumn
        
        Private columnn121n As Global.System.Data.DataColumn
        
        Private columnn122n As Global.System.Data.DataColumn
        
        Private columnn123n As Global.System.Data.DataColumn
        
        Private columnn124n As Global.System.Data.DataColumn
        
        Private columnn125n As Global.System.Data.DataColumn
        
        Private columnn126n As Global.System.Data.DataColumn
        
        Private columnn127n As Global.System.Data.DataColumn
        
        Private columnn128n As Global.System.Data.DataColumn
        
        Private columnn129n As Global.System.Data.DataColumn
        
        Private columnn130n As Global.System.Data.DataColumn
        
        Private columnn131n As Global.System.Data.DataColumn
        
        Private columnn132n As Global.System.Data.DataColumn
        
        Private columnn133n As Global.System.Data.DataColumn
        
        Private columnn134n As Global.System.Data.DataColumn
        
        Private columnn135n As Global.System.Data.DataColumn
        
        Private columnn136n As Global.System.Data.DataColumn
        
        Private columnn137n As Global.System.Data.DataColumn
        
        Private columnn138n As Global.System.Data.DataColumn
        
        Private columnn139n As Global.System.Data.DataColumn
        
        Private columnn140n As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DersKapatmaOgr"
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
        Public ReadOnly Property OgrNomuzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgrNomuz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n1nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn1n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n2nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn2n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n3nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn3n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n4nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn4n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n5nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn5n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n6nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn6n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n7nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn7n
            End Get
        End Property
        
    End Class
    
End Class
