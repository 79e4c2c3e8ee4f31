Option Strict Off
Option Explicit On

Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OgretmenlerDataTable
        Inherits Global.System.Data.TypedTableBase(Of OgretmenlerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OgretmenlerRowChangedEvent) Is Nothing) Then
                RaiseEvent OgretmenlerRowChanged(Me, New OgretmenlerRowChangeEvent(CType(e.Row,OgretmenlerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OgretmenlerRowChangingEvent) Is Nothing) Then
                RaiseEvent OgretmenlerRowChanging(Me, New OgretmenlerRowChangeEvent(CType(e.Row,OgretmenlerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OgretmenlerRowDeletedEvent) Is Nothing) Then
                RaiseEvent OgretmenlerRowDeleted(Me, New OgretmenlerRowChangeEvent(CType(e.Row,OgretmenlerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OgretmenlerRowDeletingEvent) Is Nothing) Then
                RaiseEvent OgretmenlerRowDeleting(Me, New OgretmenlerRowChangeEvent(CType(e.Row,OgretmenlerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveOgretmenlerRow(ByVal row As OgretmenlerRow)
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
            attribute2.FixedValue = "OgretmenlerDataTable"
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
    Partial Public Class SaatlerDataTable
        Inherits Global.System.Data.TypedTableBase(Of SaatlerRow)
        
        Private columnDersSayisi As Global.System.Data.DataColumn
        
        Private columnDers1 As Global.System.Data.DataColumn
        
        Private columnDers2 As Global.System.Data.DataColumn
        
        Private columnDers3 As Global.System.Data.DataColumn
        
        Private columnDers4 As Global.System.Data.DataColumn
        
        Private columnDers5 As Global.System.Data.DataColumn
        
        Private columnDers6 As Global.System.Data.DataColumn
        
        Private columnDers7 As Global.System.Data.DataColumn
        
        Private columnDers8 As Global.System.Data.DataColumn
        
        Private columnDers9 As Global.System.Data.DataColumn
        
        Private columnDers10 As Global.System.Data.DataColumn
        
        Private columnDers11 As Global.System.Data.DataColumn
        
        Private columnDers12 As Global.System.Data.DataColumn
        
        Private columnDers13 As Global.System.Data.DataColumn
        
        Private columnDers14 As Global.System.Data.DataColumn
        
        Private columnDers15 As Global.System.Data.DataColumn
        
        Private columnDers16 As Global.System.Data.DataColumn
        
        Private columnDers17 As Global.System.Data.DataColumn
        
        Private columnDers18 As Global.System.Data.DataColumn
        
        Private columnDers19 As Global.System.Data.DataColumn
        
        Private columnDers20 As Global.System.Data.DataColumn
        
        Private columnGun As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Saatler"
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
        Public ReadOnly Property DersSayisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDersSayisi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGun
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SaatlerRow
            Get
                Return CType(Me.Rows(index),SaatlerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SaatlerRowChanging As SaatlerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SaatlerRowChanged As SaatlerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SaatlerRowDeleting As SaatlerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event SaatlerRowDeleted As SaatlerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSaatlerRow(ByVal row As SaatlerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSaatlerRow( _
                    ByVal DersSayisi As Integer,  _
                    ByVal Ders1 As String,  _
                    ByVal Ders2 As String,  _
                    ByVal Ders3 As String,  _
                    ByVal Ders4 As String,  _
                    ByVal Ders5 As String,  _
                    ByVal Ders6 As String,  _
                    ByVal Ders7 As String,  _
                    ByVal Ders8 As String,  _
                    ByVal Ders9 As String,  _
                    ByVal Ders10 As String,  _
                    ByVal Ders11 As String,  _
                    ByVal Ders12 As String,  _
                    ByVal Ders13 As String,  _
                    ByVal Ders14 As String,  _
                    ByVal Ders15 As String,  _
                    ByVal Ders16 As String,  _
                    ByVal Ders17 As String,  _
                    ByVal Ders18 As String,  _
                    ByVal Ders19 As String,  _
                    ByVal Ders20 As String,  _
                    ByVal Gun As String) As SaatlerRow
            Dim rowSaatlerRow As SaatlerRow = CType(Me.NewRow,SaatlerRow)
            Dim columnValuesArray() As Object = New Object() {DersSayisi, Ders1, Ders2, Ders3, Ders4, Ders5, Ders6, Ders7, Ders8, Ders9, Ders10, Ders11, Ders12, Ders13, Ders14, Ders15, Ders16, Ders17, Ders18, Ders19, Ders20, Gun}
            rowSaatlerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSaatlerRow)
            Return rowSaatlerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SaatlerDataTable = CType(MyBase.Clone,SaatlerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SaatlerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDersSayisi = MyBase.Columns("DersSayisi")
            Me.columnDers1 = MyBase.Columns("Ders1")
            Me.columnDers2 = MyBase.Columns("Ders2")
            Me.columnDers3 = MyBase.Columns("Ders3")
            Me.columnDers4 = MyBase.Columns("Ders4")
            Me.columnDers5 = MyBase.Columns("Ders5")
            Me.columnDers6 = MyBase.Columns("Ders6")
            Me.columnDers7 = MyBase.Columns("Ders7")
            Me.columnDers8 = MyBase.Columns("Ders8")
            Me.columnDers9 = MyBase.Columns("Ders9")
            Me.columnDers10 = MyBase.Columns("Ders10")
            Me.columnDers11 = MyBase.Columns("Ders11")
            Me.columnDers12 = MyBase.Columns("Ders12")
            Me.columnDers13 = MyBase.Columns("Ders13")
            Me.columnDers14 = MyBase.Columns("Ders14")
            Me.columnDers15 = MyBase.Columns("Ders15")
            Me.columnDers16 = MyBase.Columns("Ders16")
            Me.columnDers17 = MyBase.Columns("Ders17")
            Me.columnDers18 = MyBase.Columns("Ders18")
            Me.columnDers19 = MyBase.Columns("Ders19")
            Me.columnDers20 = MyBase.Columns("Ders20")
            Me.columnGun = MyBase.Columns("Gun")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDersSayisi = New Global.System.Data.DataColumn("DersSayisi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDersSayisi)
            Me.columnDers1 = New Global.System.Data.DataColumn("Ders1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers1)
            Me.columnDers2 = New Global.System.Data.DataColumn("Ders2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers2)
            Me.columnDers3 = New Global.System.Data.DataColumn("Ders3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers3)
            Me.columnDers4 = New Global.System.Data.DataColumn("Ders4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers4)
            Me.columnDers5 = New Global.System.Data.DataColumn("Ders5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers5)
            Me.columnDers6 = New Global.System.Data.DataColumn("Ders6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers6)
            Me.columnDers7 = New Global.System.Data.DataColumn("Ders7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers7)
            Me.columnDers8 = New Global.System.Data.DataColumn("Ders8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers8)
            Me.columnDers9 = New Global.System.Data.DataColumn("Ders9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers9)
            Me.columnDers10 = New Global.System.Data.DataColumn("Ders10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers10)
            Me.columnDers11 = New Global.System.Data.DataColumn("Ders11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers11)
            Me.columnDers12 = New Global.System.Data.DataColumn("Ders12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers12)
            Me.columnDers13 = New Global.System.Data.DataColumn("Ders13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers13)
            Me.columnDers14 = New Global.System.Data.DataColumn("Ders14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers14)
            Me.columnDers15 = New Global.System.Data.DataColumn("Ders15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers15)
            Me.columnDers16 = New Global.System.Data.DataColumn("Ders16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers16)
            Me.columnDers17 = New Global.System.Data.DataColumn("Ders17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers17)
            Me.columnDers18 = New Global.System.Data.DataColumn("Ders18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers18)
            Me.columnDers19 = New Global.System.Data.DataColumn("Ders19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers19)
            Me.columnDers20 = New Global.System.Data.DataColumn("Ders20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers20)
            Me.columnGun = New Global.System.Data.DataColumn("Gun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGun)
            Me.columnDers1.MaxLength = 10
            Me.columnDers2.MaxLength = 10
            Me.columnDers3.MaxLength = 10
            Me.columnDers4.MaxLength = 10
            Me.columnDers5.MaxLength = 10
            Me.columnDers6.MaxLength = 10
            Me.columnDers7.MaxLength = 10
            Me.columnDers8.MaxLength = 10
            Me.columnDers9.MaxLength = 10
            Me.columnDers10.MaxLength = 10
            Me.columnDers11.MaxLength = 10
            Me.columnDers12.MaxLength = 10
            Me.columnDers13.MaxLength = 10
            Me.columnDers14.MaxLength = 10
            Me.columnDers15.MaxLength = 10
            Me.columnDers16.MaxLength = 10
            Me.columnDers17.MaxLength = 10
            Me.columnDers18.MaxLength = 10
            Me.columnDers19.MaxLength = 10
            Me.columnDers20.MaxLength = 10
            Me.columnGun.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSaatlerRow() As SaatlerRow
            Return CType(Me.NewRow,SaatlerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SaatlerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SaatlerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SaatlerRowChangedEvent) Is Nothing) Then
                RaiseEvent SaatlerRowChanged(Me, New SaatlerRowChangeEvent(CType(e.Row,SaatlerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SaatlerRowChangingEvent) Is Nothing) Then
                RaiseEvent SaatlerRowChanging(Me, New SaatlerRowChangeEvent(CType(e.Row,SaatlerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SaatlerRowDeletedEvent) Is Nothing) Then
                RaiseEvent SaatlerRowDeleted(Me, New SaatlerRowChangeEvent(CType(e.Row,SaatlerRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
