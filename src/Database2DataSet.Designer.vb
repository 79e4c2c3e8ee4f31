Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Database2DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Database2DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableArsiv As ArsivDataTable
    
    Private tableBilgiler As BilgilerDataTable
    
    Private tableBranslar As BranslarDataTable
    
    Private tableDerslikler As DersliklerDataTable
    
    Private tableOgrenciSiniflari As OgrenciSiniflariDataTable
    
    Private tableKonular As KonularDataTable
    
    Private tableBilgiSon As BilgiSonDataTable
    
    Private tableKullanicilar As KullanicilarDataTable
    
    Private tableYetkiler As YetkilerDataTable
    
    Private tableDersKapatmaSinif As DersKapatmaSinifDataTable
    
    Private tableDigerGelirTurleri As DigerGelirTurleriDataTable
    
    Private tableDigerGiderTurleri As DigerGiderTurleriDataTable
    
    Private tableSozlesmeler As SozlesmelerDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Arsiv")) Is Nothing) Then
                MyBase.Tables.Add(New ArsivDataTable(ds.Tables("Arsiv")))
            End If
            If (Not (ds.Tables("Bilgiler")) Is Nothing) Then
                MyBase.Tables.Add(New BilgilerDataTable(ds.Tables("Bilgiler")))
            End If
            If (Not (ds.Tables("Branslar")) Is Nothing) Then
                MyBase.Tables.Add(New BranslarDataTable(ds.Tables("Branslar")))
            End If
            If (Not (ds.Tables("Derslikler")) Is Nothing) Then
                MyBase.Tables.Add(New DersliklerDataTable(ds.Tables("Derslikler")))
            End If
            If (Not (ds.Tables("OgrenciSiniflari")) Is Nothing) Then
                MyBase.Tables.Add(New OgrenciSiniflariDataTable(ds.Tables("OgrenciSiniflari")))
            End If
            If (Not (ds.Tables("Konular")) Is Nothing) Then
                MyBase.Tables.Add(New KonularDataTable(ds.Tables("Konular")))
            End If
            If (Not (ds.Tables("BilgiSon")) Is Nothing) Then
                MyBase.Tables.Add(New BilgiSonDataTable(ds.Tables("BilgiSon")))
            End If
            If (Not (ds.Tables("Kullanicilar")) Is Nothing) Then
                MyBase.Tables.Add(New KullanicilarDataTable(ds.Tables("Kullanicilar")))
            End If
            If (Not (ds.Tables("Yetkiler")) Is Nothing) Then
                MyBase.Tables.Add(New YetkilerDataTable(ds.Tables("Yetkiler")))
            End If
            If (Not (ds.Tables("DersKapatmaSinif")) Is Nothing) Then
                MyBase.Tables.Add(New DersKapatmaSinifDataTable(ds.Tables("DersKapatmaSinif")))
            End If
            If (Not (ds.Tables("DigerGelirTurleri")) Is Nothing) Then
                MyBase.Tables.Add(New DigerGelirTurleriDataTable(ds.Tables("DigerGelirTurleri")))
            End If
            If (Not (ds.Tables("DigerGiderTurleri")) Is Nothing) Then
                MyBase.Tables.Add(New DigerGiderTurleriDataTable(ds.Tables("DigerGiderTurleri")))
            End If
            If (Not (ds.Tables("Sozlesmeler")) Is Nothing) Then
                MyBase.Tables.Add(New SozlesmelerDataTable(ds.Tables("Sozlesmeler")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Arsiv() As ArsivDataTable
        Get
            Return Me.tableArsiv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bilgiler() As BilgilerDataTable
        Get
            Return Me.tableBilgiler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Branslar() As BranslarDataTable
        Get
            Return Me.tableBranslar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Derslikler() As DersliklerDataTable
        Get
            Return Me.tableDerslikler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OgrenciSiniflari() As OgrenciSiniflariDataTable
        Get
            Return Me.tableOgrenciSiniflari
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Konular() As KonularDataTable
        Get
            Return Me.tableKonular
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BilgiSon() As BilgiSonDataTable
        Get
            Return Me.tableBilgiSon
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Kullanicilar() As KullanicilarDataTable
        Get
            Return Me.tableKullanicilar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Yetkiler() As YetkilerDataTable
        Get
            Return Me.tableYetkiler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DersKapatmaSinif() As DersKapatmaSinifDataTable
        Get
            Return Me.tableDersKapatmaSinif
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DigerGelirTurleri() As DigerGelirTurleriDataTable
        Get
            Return Me.tableDigerGelirTurleri
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DigerGiderTurleri() As DigerGiderTurleriDataTable
        Get
            Return Me.tableDigerGiderTurleri
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sozlesmeler() As SozlesmelerDataTable
        Get
            Return Me.tableSozlesmeler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Database2DataSet = CType(MyBase.Clone,Database2DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Arsiv")) Is Nothing) Then
                MyBase.Tables.Add(New ArsivDataTable(ds.Tables("Arsiv")))
            End If
            If (Not (ds.Tables("Bilgiler")) Is Nothing) Then
                MyBase.Tables.Add(New BilgilerDataTable(ds.Tables("Bilgiler")))
            End If
            If (Not (ds.Tables("Branslar")) Is Nothing) Then
                MyBase.Tables.Add(New BranslarDataTable(ds.Tables("Branslar")))
            End If
            If (Not (ds.Tables("Derslikler")) Is Nothing) Then
                MyBase.Tables.Add(New DersliklerDataTable(ds.Tables("Derslikler")))
            End If
            If (Not (ds.Tables("OgrenciSiniflari")) Is Nothing) Then
                MyBase.Tables.Add(New OgrenciSiniflariDataTable(ds.Tables("OgrenciSiniflari")))
            End If
            If (Not (ds.Tables("Konular")) Is Nothing) Then
                MyBase.Tables.Add(New KonularDataTable(ds.Tables("Konular")))
            End If
            If (Not (ds.Tables("BilgiSon")) Is Nothing) Then
                MyBase.Tables.Add(New BilgiSonDataTable(ds.Tables("BilgiSon")))
            End If
            If (Not (ds.Tables("Kullanicilar")) Is Nothing) Then
                MyBase.Tables.Add(New KullanicilarDataTable(ds.Tables("Kullanicilar")))
            End If
            If (Not (ds.Tables("Yetkiler")) Is Nothing) Then
                MyBase.Tables.Add(New YetkilerDataTable(ds.Tables("Yetkiler")))
            End If
            If (Not (ds.Tables("DersKapatmaSinif")) Is Nothing) Then
                MyBase.Tables.Add(New DersKapatmaSinifDataTable(ds.Tables("DersKapatmaSinif")))
            End If
            If (Not (ds.Tables("DigerGelirTurleri")) Is Nothing) Then
                MyBase.Tables.Add(New DigerGelirTurleriDataTable(ds.Tables("DigerGelirTurleri")))
            End If
            If (Not (ds.Tables("DigerGiderTurleri")) Is Nothing) Then
                MyBase.Tables.Add(New DigerGiderTurleriDataTable(ds.Tables("DigerGiderTurleri")))
            End If
            If (Not (ds.Tables("Sozlesmeler")) Is Nothing) Then
                MyBase.Tables.Add(New SozlesmelerDataTable(ds.Tables("Sozlesmeler")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableArsiv = CType(MyBase.Tables("Arsiv"),ArsivDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArsiv) Is Nothing) Then
                Me.tableArsiv.InitVars
            End If
        End If
        Me.tableBilgiler = CType(MyBase.Tables("Bilgiler"),BilgilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBilgiler) Is Nothing) Then
                Me.tableBilgiler.InitVars
            End If
        End If
        Me.tableBranslar = CType(MyBase.Tables("Branslar"),BranslarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBranslar) Is Nothing) Then
                Me.tableBranslar.InitVars
            End If
        End If
        Me.tableDerslikler = CType(MyBase.Tables("Derslikler"),DersliklerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDerslikler) Is Nothing) Then
                Me.tableDerslikler.InitVars
            End If
        End If
        Me.tableOgrenciSiniflari = CType(MyBase.Tables("OgrenciSiniflari"),OgrenciSiniflariDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOgrenciSiniflari) Is Nothing) Then
                Me.tableOgrenciSiniflari.InitVars
            End If
        End If
        Me.tableKonular = CType(MyBase.Tables("Konular"),KonularDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKonular) Is Nothing) Then
                Me.tableKonular.InitVars
            End If
        End If
        Me.tableBilgiSon = CType(MyBase.Tables("BilgiSon"),BilgiSonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBilgiSon) Is Nothing) Then
                Me.tableBilgiSon.InitVars
            End If
        End If
        Me.tableKullanicilar = CType(MyBase.Tables("Kullanicilar"),KullanicilarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKullanicilar) Is Nothing) Then
                Me.tableKullanicilar.InitVars
            End If
        End If
        Me.tableYetkiler = CType(MyBase.Tables("Yetkiler"),YetkilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableYetkiler) Is Nothing) Then
                Me.tableYetkiler.InitVars
            End If
        End If
        Me.tableDersKapatmaSinif = CType(MyBase.Tables("DersKapatmaSinif"),DersKapatmaSinifDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDersKapatmaSinif) Is Nothing) Then
                Me.tableDersKapatmaSinif.InitVars
            End If
        End If
        Me.tableDigerGelirTurleri = CType(MyBase.Tables("DigerGelirTurleri"),DigerGelirTurleriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDigerGelirTurleri) Is Nothing) Then
                Me.tableDigerGelirTurleri.InitVars
            End If
        End If
        Me.tableDigerGiderTurleri = CType(MyBase.Tables("DigerGiderTurleri"),DigerGiderTurleriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDigerGiderTurleri) Is Nothing) Then
                Me.tableDigerGiderTurleri.InitVars
            End If
        End If
        Me.tableSozlesmeler = CType(MyBase.Tables("Sozlesmeler"),SozlesmelerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSozlesmeler) Is Nothing) Then
                Me.tableSozlesmeler.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Database2DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Database2DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableArsiv = New ArsivDataTable()
        MyBase.Tables.Add(Me.tableArsiv)
        Me.tableBilgiler = New BilgilerDataTable()
        MyBase.Tables.Add(Me.tableBilgiler)
        Me.tableBranslar = New BranslarDataTable()
        MyBase.Tables.Add(Me.tableBranslar)
        Me.tableDerslikler = New DersliklerDataTable()
        MyBase.Tables.Add(Me.tableDerslikler)
        Me.tableOgrenciSiniflari = New OgrenciSiniflariDataTable()
        MyBase.Tables.Add(Me.tableOgrenciSiniflari)
        Me.tableKonular = New KonularDataTable()
        MyBase.Tables.Add(Me.tableKonular)
        Me.tableBilgiSon = New BilgiSonDataTable()
        MyBase.Tables.Add(Me.tableBilgiSon)
        Me.tableKullanicilar = New KullanicilarDataTable()
        MyBase.Tables.Add(Me.tableKullanicilar)
        Me.tableYetkiler = New YetkilerDataTable()
        MyBase.Tables.Add(Me.tableYetkiler)
        Me.tableDersKapatmaSinif = New DersKapatmaSinifDataTable()
        MyBase.Tables.Add(Me.tableDersKapatmaSinif)
        Me.tableDigerGelirTurleri = New DigerGelirTurleriDataTable()
        MyBase.Tables.Add(Me.tableDigerGelirTurleri)
        Me.tableDigerGiderTurleri = New DigerGiderTurleriDataTable()
        MyBase.Tables.Add(Me.tableDigerGiderTurleri)
        Me.tableSozlesmeler = New SozlesmelerDataTable()
        MyBase.Tables.Add(Me.tableSozlesmeler)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeArsiv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBilgiler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBranslar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDerslikler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOgrenciSiniflari() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKonular() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBilgiSon() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKullanicilar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeYetkiler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDersKapatmaSinif() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDigerGelirTurleri() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDigerGiderTurleri() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSozlesmeler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Database2DataSet = New Database2DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
