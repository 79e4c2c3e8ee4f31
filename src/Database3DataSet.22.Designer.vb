Option Strict Off
Option Explicit On

Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EOzelDataTable
        Inherits Global.System.Data.TypedTableBase(Of EOzelRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEOzelRow(ByVal ogrno As String, ByVal dogumyeri As String, ByVal babatelefon As String, ByVal annetelefon As String, ByVal okulno As String, ByVal kursveetkinlik As String, ByVal sistemgiristarihi As String, ByVal sistembitistarihi As String, ByVal ayrilistarihi As String, ByVal yemekucreti As String, ByVal servisucreti As String, ByVal kitapucreti As String, ByVal aylikodemetutari As String) As EOzelRow
            Dim rowEOzelRow As EOzelRow = CType(Me.NewRow,EOzelRow)
            Dim columnValuesArray() As Object = New Object() {ogrno, dogumyeri, babatelefon, annetelefon, okulno, kursveetkinlik, sistemgiristarihi, sistembitistarihi, ayrilistarihi, yemekucreti, servisucreti, kitapucreti, aylikodemetutari}
            rowEOzelRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEOzelRow)
            Return rowEOzelRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EOzelDataTable = CType(MyBase.Clone,EOzelDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EOzelDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnogrno = MyBase.Columns("ogrno")
            Me.columndogumyeri = MyBase.Columns("dogumyeri")
            Me.columnbabatelefon = MyBase.Columns("babatelefon")
            Me.columnannetelefon = MyBase.Columns("annetelefon")
            Me.columnokulno = MyBase.Columns("okulno")
            Me.columnkursveetkinlik = MyBase.Columns("kursveetkinlik")
            Me.columnsistemgiristarihi = MyBase.Columns("sistemgiristarihi")
            Me.columnsistembitistarihi = MyBase.Columns("sistembitistarihi")
            Me.columnayrilistarihi = MyBase.Columns("ayrilistarihi")
            Me.columnyemekucreti = MyBase.Columns("yemekucreti")
            Me.columnservisucreti = MyBase.Columns("servisucreti")
            Me.columnkitapucreti = MyBase.Columns("kitapucreti")
            Me.columnaylikodemetutari = MyBase.Columns("aylikodemetutari")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnogrno = New Global.System.Data.DataColumn("ogrno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnogrno)
            Me.columndogumyeri = New Global.System.Data.DataColumn("dogumyeri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndogumyeri)
            Me.columnbabatelefon = New Global.System.Data.DataColumn("babatelefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbabatelefon)
            Me.columnannetelefon = New Global.System.Data.DataColumn("annetelefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnannetelefon)
            Me.columnokulno = New Global.System.Data.DataColumn("okulno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnokulno)
            Me.columnkursveetkinlik = New Global.System.Data.DataColumn("kursveetkinlik", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkursveetkinlik)
            Me.columnsistemgiristarihi = New Global.System.Data.DataColumn("sistemgiristarihi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsistemgiristarihi)
            Me.columnsistembitistarihi = New Global.System.Data.DataColumn("sistembitistarihi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsistembitistarihi)
            Me.columnayrilistarihi = New Global.System.Data.DataColumn("ayrilistarihi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnayrilistarihi)
            Me.columnyemekucreti = New Global.System.Data.DataColumn("yemekucreti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnyemekucreti)
            Me.columnservisucreti = New Global.System.Data.DataColumn("servisucreti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnservisucreti)
            Me.columnkitapucreti = New Global.System.Data.DataColumn("kitapucreti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkitapucreti)
            Me.columnaylikodemetutari = New Global.System.Data.DataColumn("aylikodemetutari", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaylikodemetutari)
            Me.columnogrno.MaxLength = 20
            Me.columndogumyeri.MaxLength = 50
            Me.columnbabatelefon.MaxLength = 13
            Me.columnannetelefon.MaxLength = 13
            Me.columnokulno.MaxLength = 13
            Me.columnkursveetkinlik.MaxLength = 120
            Me.columnsistemgiristarihi.MaxLength = 20
            Me.columnsistembitistarihi.MaxLength = 20
            Me.columnayrilistarihi.MaxLength = 20
            Me.columnyemekucreti.MaxLength = 25
            Me.columnservisucreti.MaxLength = 25
            Me.columnkitapucreti.MaxLength = 25
            Me.columnaylikodemetutari.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEOzelRow() As EOzelRow
            Return CType(Me.NewRow,EOzelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EOzelRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EOzelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EOzelRowChangedEvent) Is Nothing) Then
                RaiseEvent EOzelRowChanged(Me, New EOzelRowChangeEvent(CType(e.Row,EOzelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EOzelRowChangingEvent) Is Nothing) Then
                RaiseEvent EOzelRowChanging(Me, New EOzelRowChangeEvent(CType(e.Row,EOzelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EOzelRowDeletedEvent) Is Nothing) Then
                RaiseEvent EOzelRowDeleted(Me, New EOzelRowChangeEvent(CType(e.Row,EOzelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EOzelRowDeletingEvent) Is Nothing) Then
                RaiseEvent EOzelRowDeleting(Me, New EOzelRowChangeEvent(CType(e.Row,EOzelRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEOzelRow(ByVal row As EOzelRow)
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
            attribute2.FixedValue = "EOzelDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DerslerRow
        Inherits Global.System.Data.DataRow
        
        Private tableDersler As DerslerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDersler = CType(Me.Table,DerslerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DersTarihi() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDersler.DersTarihiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DersTarihi' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.DersTarihiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.OgrenciNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciNo' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.OgrenciNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgretmenNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.OgretmenNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgretmenNo' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.OgretmenNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.OgrenciAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciAdi' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.OgrenciAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciSoyadi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.OgrenciSoyadiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciSoyadi' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.OgrenciSoyadiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgretmenAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.OgretmenAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgretmenAdi' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.OgretmenAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgretmenSoyadi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.OgretmenSoyadiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgretmenSoyadi' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.OgretmenSoyadiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Konu() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.KonuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Konu' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.KonuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DersNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDersler.DersNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DersNo' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.DersNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DersSaati() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.DersSaatiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DersSaati' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.DersSaatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrencininSinifi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.OgrencininSinifiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrencininSinifi' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.OgrencininSinifiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DersinSinifi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.DersinSinifiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DersinSinifi' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.DersinSinifiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Yoklama() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.YoklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yoklama' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.YoklamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DersinAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.DersinAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DersinAdi' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.DersinAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDersTarihiNull() As Boolean
            Return Me.IsNull(Me.tableDersler.DersTarihiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDersTarihiNull()
            Me(Me.tableDersler.DersTarihiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgrenciNoNull() As Boolean
            Return Me.IsNull(Me.tableDersler.OgrenciNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgrenciNoNull()
            Me(Me.tableDersler.OgrenciNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgretmenNoNull() As Boolean
            Return Me.IsNull(Me.tableDersler.OgretmenNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgretmenNoNull()
            Me(Me.tableDersler.OgretmenNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgrenciAdiNull() As Boolean
            Return Me.IsNull(Me.tableDersler.OgrenciAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgrenciAdiNull()
            Me(Me.tableDersler.OgrenciAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgrenciSoyadiNull() As Boolean
            Return Me.IsNull(Me.tableDersler.OgrenciSoyadiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgrenciSoyadiNull()
            Me(Me.tableDersler.OgrenciSoyadiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgretmenAdiNull() As Boolean
            Return Me.IsNull(Me.tableDersler.OgretmenAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgretmenAdiNull()
            Me(Me.tableDersler.OgretmenAdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgretmenSoyadiNull() As Boolean
            Return Me.IsNull(Me.tableDersler.OgretmenSoyadiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgretmenSoyadiNull()
            Me(Me.tableDersler.OgretmenSoyadiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKonuNull() As Boolean
            Return Me.IsNull(Me.tableDersler.KonuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKonuNull()
            Me(Me.tableDersler.KonuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDersNoNull() As Boolean
            Return Me.IsNull(Me.tableDersler.DersNoColumn)
        End Function
        
    End Class
    
End Class
