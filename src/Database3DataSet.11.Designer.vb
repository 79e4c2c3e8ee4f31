Option Strict Off
Option Explicit On

Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MuhOgrenciOdemeDataTable
        Inherits Global.System.Data.TypedTableBase(Of MuhOgrenciOdemeRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OdemeyiAlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOdemeyiAlan
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotu
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PesinKartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPesinKart
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdi
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SoyadiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoyadi
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SinifiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSinifi
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MuhOgrenciOdemeRow
            Get
                Return CType(Me.Rows(index),MuhOgrenciOdemeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MuhOgrenciOdemeRowChanging As MuhOgrenciOdemeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MuhOgrenciOdemeRowChanged As MuhOgrenciOdemeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MuhOgrenciOdemeRowDeleting As MuhOgrenciOdemeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MuhOgrenciOdemeRowDeleted As MuhOgrenciOdemeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMuhOgrenciOdemeRow(ByVal row As MuhOgrenciOdemeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMuhOgrenciOdemeRow(ByVal OgrenciNo As String, ByVal OdemeTarihi As Date, ByVal OdemeTutari As String, ByVal MakbuzNo As Integer, ByVal OdemeyiYapan As String, ByVal OdemeyiAlan As String, ByVal Notu As String, ByVal PesinKart As String, ByVal Adi As String, ByVal Soyadi As String, ByVal Sinifi As String) As MuhOgrenciOdemeRow
            Dim rowMuhOgrenciOdemeRow As MuhOgrenciOdemeRow = CType(Me.NewRow,MuhOgrenciOdemeRow)
            Dim columnValuesArray() As Object = New Object() {OgrenciNo, OdemeTarihi, OdemeTutari, MakbuzNo, OdemeyiYapan, OdemeyiAlan, Notu, PesinKart, Adi, Soyadi, Sinifi}
            rowMuhOgrenciOdemeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMuhOgrenciOdemeRow)
            Return rowMuhOgrenciOdemeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MuhOgrenciOdemeDataTable = CType(MyBase.Clone,MuhOgrenciOdemeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MuhOgrenciOdemeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOgrenciNo = MyBase.Columns("OgrenciNo")
            Me.columnOdemeTarihi = MyBase.Columns("OdemeTarihi")
            Me.columnOdemeTutari = MyBase.Columns("OdemeTutari")
            Me.columnMakbuzNo = MyBase.Columns("MakbuzNo")
            Me.columnOdemeyiYapan = MyBase.Columns("OdemeyiYapan")
            Me.columnOdemeyiAlan = MyBase.Columns("OdemeyiAlan")
            Me.columnNotu = MyBase.Columns("Notu")
            Me.columnPesinKart = MyBase.Columns("PesinKart")
            Me.columnAdi = MyBase.Columns("Adi")
            Me.columnSoyadi = MyBase.Columns("Soyadi")
            Me.columnSinifi = MyBase.Columns("Sinifi")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOgrenciNo = New Global.System.Data.DataColumn("OgrenciNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrenciNo)
            Me.columnOdemeTarihi = New Global.System.Data.DataColumn("OdemeTarihi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOdemeTarihi)
            Me.columnOdemeTutari = New Global.System.Data.DataColumn("OdemeTutari", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOdemeTutari)
            Me.columnMakbuzNo = New Global.System.Data.DataColumn("MakbuzNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMakbuzNo)
            Me.columnOdemeyiYapan = New Global.System.Data.DataColumn("OdemeyiYapan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOdemeyiYapan)
            Me.columnOdemeyiAlan = New Global.System.Data.DataColumn("OdemeyiAlan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOdemeyiAlan)
            Me.columnNotu = New Global.System.Data.DataColumn("Notu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotu)
            Me.columnPesinKart = New Global.System.Data.DataColumn("PesinKart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesinKart)
            Me.columnAdi = New Global.System.Data.DataColumn("Adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdi)
            Me.columnSoyadi = New Global.System.Data.DataColumn("Soyadi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoyadi)
            Me.columnSinifi = New Global.System.Data.DataColumn("Sinifi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSinifi)
            Me.columnOgrenciNo.MaxLength = 15
            Me.columnOdemeTutari.MaxLength = 15
            Me.columnOdemeyiYapan.MaxLength = 45
            Me.columnOdemeyiAlan.MaxLength = 45
            Me.columnNotu.MaxLength = 55
            Me.columnPesinKart.MaxLength = 11
            Me.columnAdi.MaxLength = 20
            Me.columnSoyadi.MaxLength = 25
            Me.columnSinifi.MaxLength = 15
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMuhOgrenciOdemeRow() As MuhOgrenciOdemeRow
            Return CType(Me.NewRow,MuhOgrenciOdemeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MuhOgrenciOdemeRow(builder)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MuhOgrenciOdemeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MuhOgrenciOdemeRowChangedEvent) Is Nothing) Then
                RaiseEvent MuhOgrenciOdemeRowChanged(Me, New MuhOgrenciOdemeRowChangeEvent(CType(e.Row,MuhOgrenciOdemeRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MuhOgrenciOdemeRowChangingEvent) Is Nothing) Then
                RaiseEvent MuhOgrenciOdemeRowChanging(Me, New MuhOgrenciOdemeRowChangeEvent(CType(e.Row,MuhOgrenciOdemeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MuhOgrenciOdemeRowDeletedEvent) Is Nothing) Then
                RaiseEvent MuhOgrenciOdemeRowDeleted(Me, New MuhOgrenciOdemeRowChangeEvent(CType(e.Row,MuhOgrenciOdemeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MuhOgrenciOdemeRowDeletingEvent) Is Nothing) Then
                RaiseEvent MuhOgrenciOdemeRowDeleting(Me, New MuhOgrenciOdemeRowChangeEvent(CType(e.Row,MuhOgrenciOdemeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMuhOgrenciOdemeRow(ByVal row As MuhOgrenciOdemeRow)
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
            attribute2.FixedValue = "MuhOgrenciOdemeDataTable"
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
    Partial Public Class MuhOgretmenOdemeDataTable
        Inherits Global.System.Data.TypedTableBase(Of MuhOgretmenOdemeRow)
        
        Private columnOgretmenNo As Global.System.Data.DataColumn
        
        Private columnOdemeTarihi As Global.System.Data.DataColumn
        
        Private columnOdemeTutari As Global.System.Data.DataColumn
        
        Private columnMakbuzNo As Global.System.Data.DataColumn
        
        Private columnOdemeyiYapan As Global.System.Data.DataColumn
        
        Private columnOdemeyiAlan As Global.System.Data.DataColumn
        
        Private columnNotu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MuhOgretmenOdeme"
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
        Public ReadOnly Property OdemeTarihiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOdemeTarihi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OdemeTutariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOdemeTutari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MakbuzNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakbuzNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OdemeyiYapanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOdemeyiYapan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OdemeyiAlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOdemeyiAlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MuhOgretmenOdemeRow
            Get
                Return CType(Me.Rows(index),MuhOgretmenOdemeRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MuhOgretmenOdemeRowChanging As MuhOgretmenOdemeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MuhOgretmenOdemeRowChanged As MuhOgretmenOdemeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MuhOgretmenOdemeRowDeleting As MuhOgretmenOdemeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MuhOgretmenOdemeRowDeleted As MuhOgretmenOdemeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMuhOgretmenOdemeRow(ByVal row As MuhOgretmenOdemeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMuhOgretmenOdemeRow(ByVal OgretmenNo As String, ByVal OdemeTarihi As Date, ByVal OdemeTutari As String, ByVal MakbuzNo As Integer, ByVal OdemeyiYapan As String, ByVal OdemeyiAlan As String, ByVal Notu As String) As MuhOgretmenOdemeRow
            Dim rowMuhOgretmenOdemeRow As MuhOgretmenOdemeRow = CType(Me.NewRow,MuhOgretmenOdemeRow)
            Dim columnValuesArray() As Object = New Object() {OgretmenNo, OdemeTarihi, OdemeTutari, MakbuzNo, OdemeyiYapan, OdemeyiAlan, Notu}
            rowMuhOgretmenOdemeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMuhOgretmenOdemeRow)
            Return rowMuhOgretmenOdemeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MuhOgretmenOdemeDataTable = CType(MyBase.Clone,MuhOgretmenOdemeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MuhOgretmenOdemeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOgretmenNo = MyBase.Columns("OgretmenNo")
            Me.columnOdemeTarihi = MyBase.Columns("OdemeTarihi")
            Me.columnOdemeTutari = MyBase.Columns("OdemeTutari")
            Me.columnMakbuzNo = MyBase.Columns("MakbuzNo")
            Me.columnOdemeyiYapan = MyBase.Columns("OdemeyiYapan")
            Me.columnOdemeyiAlan = MyBase.Columns("OdemeyiAlan")
            Me.columnNotu = MyBase.Columns("Notu")
        End Sub
        
    End Class
    
End Class
