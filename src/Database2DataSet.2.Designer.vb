Option Strict Off
Option Explicit On

Partial Public Class Database2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KullanicilarDataTable
        Inherits Global.System.Data.TypedTableBase(Of KullanicilarRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KullanicilarRowDeletedEvent) Is Nothing) Then
                RaiseEvent KullanicilarRowDeleted(Me, New KullanicilarRowChangeEvent(CType(e.Row,KullanicilarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KullanicilarRowDeletingEvent) Is Nothing) Then
                RaiseEvent KullanicilarRowDeleting(Me, New KullanicilarRowChangeEvent(CType(e.Row,KullanicilarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveKullanicilarRow(ByVal row As KullanicilarRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Database2DataSet = New Database2DataSet()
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
            attribute2.FixedValue = "KullanicilarDataTable"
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
    Public Class YetkilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of YetkilerRow)
        
        Private columnKullaniciAdi As Global.System.Data.DataColumn
        
        Private columnYetkiKodu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Yetkiler"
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
        Public ReadOnly Property KullaniciAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKullaniciAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YetkiKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYetkiKodu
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As YetkilerRow
            Get
                Return CType(Me.Rows(index),YetkilerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event YetkilerRowChanging As YetkilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event YetkilerRowChanged As YetkilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event YetkilerRowDeleting As YetkilerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event YetkilerRowDeleted As YetkilerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddYetkilerRow(ByVal row As YetkilerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddYetkilerRow(ByVal KullaniciAdi As String, ByVal YetkiKodu As Integer) As YetkilerRow
            Dim rowYetkilerRow As YetkilerRow = CType(Me.NewRow,YetkilerRow)
            Dim columnValuesArray() As Object = New Object() {KullaniciAdi, YetkiKodu}
            rowYetkilerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowYetkilerRow)
            Return rowYetkilerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As YetkilerDataTable = CType(MyBase.Clone,YetkilerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New YetkilerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKullaniciAdi = MyBase.Columns("KullaniciAdi")
            Me.columnYetkiKodu = MyBase.Columns("YetkiKodu")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKullaniciAdi = New Global.System.Data.DataColumn("KullaniciAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKullaniciAdi)
            Me.columnYetkiKodu = New Global.System.Data.DataColumn("YetkiKodu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYetkiKodu)
            Me.columnKullaniciAdi.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewYetkilerRow() As YetkilerRow
            Return CType(Me.NewRow,YetkilerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New YetkilerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(YetkilerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.YetkilerRowChangedEvent) Is Nothing) Then
                RaiseEvent YetkilerRowChanged(Me, New YetkilerRowChangeEvent(CType(e.Row,YetkilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.YetkilerRowChangingEvent) Is Nothing) Then
                RaiseEvent YetkilerRowChanging(Me, New YetkilerRowChangeEvent(CType(e.Row,YetkilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.YetkilerRowDeletedEvent) Is Nothing) Then
                RaiseEvent YetkilerRowDeleted(Me, New YetkilerRowChangeEvent(CType(e.Row,YetkilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.YetkilerRowDeletingEvent) Is Nothing) Then
                RaiseEvent YetkilerRowDeleting(Me, New YetkilerRowChangeEvent(CType(e.Row,YetkilerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveYetkilerRow(ByVal row As YetkilerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Database2DataSet = New Database2DataSet()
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
            attribute2.FixedValue = "YetkilerDataTable"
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
    Partial Public Class DersKapatmaSinifDataTable
        Inherits Global.System.Data.TypedTableBase(Of DersKapatmaSinifRow)
        
        Private columnPlanAdi As Global.System.Data.DataColumn
        
        Private columns1s As Global.System.Data.DataColumn
        
        Private columns2s As Global.System.Data.DataColumn
        
        Private columns3s As Global.System.Data.DataColumn
        
        Private columns4s As Global.System.Data.DataColumn
        
        Private columns5s As Global.System.Data.DataColumn
        
        Private columns6s As Global.System.Data.DataColumn
        
        Private columns7s As Global.System.Data.DataColumn
        
        Private columns8s As Global.System.Data.DataColumn
        
        Private columns9s As Global.System.Data.DataColumn
        
        Private columns10s As Global.System.Data.DataColumn
        
        Private columns11s As Global.System.Data.DataColumn
        
        Private columns12s As Global.System.Data.DataColumn
        
        Private columns13s As Global.System.Data.DataColumn
        
        Private columns14s As Global.System.Data.DataColumn
        
        Private columns15s As Global.System.Data.DataColumn
        
        Private columns16s As Global.System.Data.DataColumn
        
        Private columns17s As Global.System.Data.DataColumn
        
        Private columns18s As Global.System.Data.DataColumn
        
        Private columns19s As Global.System.Data.DataColumn
        
        Private columns20s As Global.System.Data.DataColumn
        
        Private columns21s As Global.System.Data.DataColumn
        
        Private columns22s As Global.System.Data.DataColumn
        
        Private columns23s As Global.System.Data.DataColumn
        
        Private columns24s As Global.System.Data.DataColumn
        
        Private columns25s As Global.System.Data.DataColumn
        
        Private columns26s As Global.System.Data.DataColumn
        
        Private columns27s As Global.System.Data.DataColumn
        
        Private columns28s As Global.System.Data.DataColumn
        
        Private columns29s As Global.System.Data.DataColumn
        
        Private columns30s As Global.System.Data.DataColumn
        
        Private columns31s As Global.System.Data.DataColumn
        
        Private columns32s As Global.System.Data.DataColumn
        
        Private columns33s As Global.System.Data.DataColumn
        
        Private columns34s As Global.System.Data.DataColumn
        
        Private columns35s As Global.System.Data.DataColumn
        
        Private columns36s As Global.System.Data.DataColumn
        
        Private columns37s As Global.System.Data.DataColumn
        
        Private columns38s As Global.System.Data.DataColumn
        
        Private columns39s As Global.System.Data.DataColumn
        
        Private columns40s As Global.System.Data.DataColumn
        
        Private columns41s As Global.System.Data.DataColumn
        
        Private columns42s As Global.System.Data.DataColumn
        
        Private columns43s As Global.System.Data.DataColumn
        
        Private columns44s As Global.System.Data.DataColumn
        
        Private columns45s As Global.System.Data.DataColumn
        
        Private columns46s As Global.System.Data.DataColumn
        
        Private columns47s As Global.System.Data.DataColumn
        
        Private columns48s As Global.System.Data.DataColumn
        
        Private columns49s As Global.System.Data.DataColumn
        
        Private columns50s As Global.System.Data.DataColumn
        
        Private columns51s As Global.System.Data.DataColumn
        
        Private columns52s As Global.System.Data.DataColumn
        
        Private columns53s As Global.System.Data.DataColumn
        
        Private columns54s As Global.System.Data.DataColumn
        
        Private columns55s As Global.System.Data.DataColumn
        
        Private columns56s As Global.System.Data.DataColumn
        
        Private columns57s As Global.System.Data.DataColumn
        
        Private columns58s As Global.System.Data.DataColumn
        
        Private columns59s As Global.System.Data.DataColumn
        
        Private columns60s As Global.System.Data.DataColumn
        
        Private columns61s As Global.System.Data.DataColumn
        
        Private columns62s As Global.System.Data.DataColumn
        
        Private columns63s As Global.System.Data.DataColumn
        
        Private columns64s As Global.System.Data.DataColumn
        
        Private columns65s As Global.System.Data.DataColumn
        
        Private columns66s As Global.System.Data.DataColumn
        
        Private columns67s As Global.System.Data.DataColumn
        
        Private columns68s As Global.System.Data.DataColumn
        
        Private columns69s As Global.System.Data.DataColumn
        
        Private columns70s As Global.System.Data.DataColumn
        
        Private columns71s As Global.System.Data.DataColumn
        
        Private columns72s As Global.System.Data.DataColumn
        
        Private columns73s As Global.System.Data.DataColumn
        
        Private columns74s As Global.System.Data.DataColumn
        
        Private columns75s As Global.System.Data.DataColumn
        
        Private columns76s As Global.System.Data.DataColumn
        
        Private columns77s As Global.System.Data.DataColumn
        
        Private columns78s As Global.System.Data.DataColumn
        
        Private columns79s As Global.System.Data.DataColumn
        
        Private columns80s As Global.System.Data.DataColumn
        
        Private columns81s As Global.System.Data.DataColumn
        
        Private columns82s As Global.System.Data.DataColumn
        
        Private columns83s As Global.System.Data.DataColumn
        
        Private columns84s As Global.System.Data.DataColumn
        
        Private columns85s As Global.System.Data.DataColumn
        
        Private columns86s As Global.System.Data.DataColumn
        
        Private columns87s As Global.System.Data.DataColumn
        
        Private columns88s As Global.System.Data.DataColumn
        
        Private columns89s As Global.System.Data.DataColumn
        
        Private columns90s As Global.System.Data.DataColumn
        
        Private columns91s As Global.System.Data.DataColumn
        
        Private columns92s As Global.System.Data.DataColumn
        
        Private columns93s As Global.System.Data.DataColumn
        
        Private columns94s As Global.System.Data.DataColumn
        
        Private columns95s As Global.System.Data.DataColumn
        
        Private columns96s As Global.System.Data.DataColumn
        
        Private columns97s As Global.System.Data.DataColumn
        
        Private columns98s As Global.System.Data.DataColumn
        
        Private columns99s As Global.System.Data.DataColumn
        
        Private columns100s As Global.System.Data.DataColumn
        
        Private columns101s As Global.System.Data.DataColumn
        
        Private columns102s As Global.System.Data.DataColumn
        
        Private columns103s As Global.System.Data.DataColumn
        
        Private columns104s As Global.System.Data.DataColumn
        
        Private columns105s As Global.System.Data.DataColumn
        
        Private columns106s As Global.System.Data.DataColumn
        
        Private columns107s As Global.System.Data.DataColumn
        
        Private columns108s As Global.System.Data.DataColumn
        
        Private columns109s As Global.System.Data.DataColumn
        
        Private columns110s As Global.System.Data.DataColumn
        
        Private columns111s As Global.System.Data.DataColumn
        
        Private columns112s As Global.System.Data.DataColumn
        
        Private columns113s As Global.System.Data.DataColumn
        
        Private columns114s As Global.System.Data.DataColumn
        
        Private columns115s As Global.System.Data.DataColumn
        
        Private columns116s As Global.System.Data.DataColumn
        
        Private columns117s As Global.System.Data.DataColumn
        
        Private columns118s As Global.System.Data.DataColumn
        
        Private columns119s As Global.System.Data.DataColumn
        
        Private columns120s As Global.System.Data.DataColumn
        
        Private columns121s As Global.System.Data.DataColumn
        
        Private columns122s As Global.System.Data.DataColumn
        
        Private columns123s As Global.System.Data.DataColumn
        
        Private columns124s As Global.System.Data.DataColumn
        
        Private columns125s As Global.System.Data.DataColumn
        
        Private columns126s As Global.System.Data.DataColumn
        
        Private columns127s As Global.System.Data.DataColumn
        
        Private columns128s As Global.System.Data.DataColumn
        
        Private columns129s As Global.System.Data.DataColumn
        
        Private columns130s As Global.System.Data.DataColumn
        
        Private columns131s As Global.System.Data.DataColumn
        
        Private columns132s As Global.System.Data.DataColumn
        
        Private columns133s As Global.System.Data.DataColumn
        
        Private columns134s As Global.System.Data.DataColumn
        
        Private columns135s As Global.System.Data.DataColumn
        
        Private columns136s As Global.System.Data.DataColumn
        
        Private columns137s As Global.System.Data.DataColumn
        
        Private columns138s As Global.System.Data.DataColumn
        
        Private columns139s As Global.System.Data.DataColumn
        
        Private columns140s As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DersKapatmaSinif"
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
        Public ReadOnly Property PlanAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanAdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s1sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns1s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s2sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns2s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s3sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns3s
            End Get
        End Property
        
    End Class
    
End Class
