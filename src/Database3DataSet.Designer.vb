Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Database3DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableDersler As DerslerDataTable
    
    Private tableOgrenciler As OgrencilerDataTable
    
    Private tableOgretmenler As OgretmenlerDataTable
    
    Private tableSaatler As SaatlerDataTable
    
    Private tableDersKapatma As DersKapatmaDataTable
    
    Private tableMuhDersOgrenci As MuhDersOgrenciDataTable
    
    Private tableMuhDersOgretmen As MuhDersOgretmenDataTable
    
    Private tableMuhOgrenciDetay As MuhOgrenciDetayDataTable
    
    Private tableMuhOgretmenUcretleri As MuhOgretmenUcretleriDataTable
    
    Private tableMuhMakbuzTakip As MuhMakbuzTakipDataTable
    
    Private tableMuhOgrenciOdeme As MuhOgrenciOdemeDataTable
    
    Private tableMuhOgretmenOdeme As MuhOgretmenOdemeDataTable
    
    Private tableOgretmenTel As OgretmenTelDataTable
    
    Private tableDanismanRapor As DanismanRaporDataTable
    
    Private tableDersKapatmaOgr As DersKapatmaOgrDataTable
    
    Private tableNotlar As NotlarDataTable
    
    Private tableTaksitKalanBorclar As TaksitKalanBorclarDataTable
    
    Private tableTaksitOdemeleri As TaksitOdemeleriDataTable
    
    Private tableTaksitPlanlari As TaksitPlanlariDataTable
    
    Private tableDigerGelirler As DigerGelirlerDataTable
    
    Private tableIslemGecmisiOgrenci As IslemGecmisiOgrenciDataTable
    
    Private tableIslemGecmisiOgretmen As IslemGecmisiOgretmenDataTable
    
    Private tableGrupAtama As GrupAtamaDataTable
    
    Private tableGrupDers As GrupDersDataTable
    
    Private tableGrupDersOgretmen As GrupDersOgretmenDataTable
    
    Private tableGruplar As GruplarDataTable
    
    Private tableGrupBirebirGeciciDers As GrupBirebirGeciciDersDataTable
    
    Private tableGrupGecici As GrupGeciciDataTable
    
    Private tableDigerGiderler As DigerGiderlerDataTable
    
    Private tableGrupDersOgrenci As GrupDersOgrenciDataTable
    
    Private tableEOzel As EOzelDataTable
    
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
            If (Not (ds.Tables("Dersler")) Is Nothing) Then
                MyBase.Tables.Add(New DerslerDataTable(ds.Tables("Dersler")))
            End If
            If (Not (ds.Tables("Ogrenciler")) Is Nothing) Then
                MyBase.Tables.Add(New OgrencilerDataTable(ds.Tables("Ogrenciler")))
            End If
            If (Not (ds.Tables("Ogretmenler")) Is Nothing) Then
                MyBase.Tables.Add(New OgretmenlerDataTable(ds.Tables("Ogretmenler")))
            End If
            If (Not (ds.Tables("Saatler")) Is Nothing) Then
                MyBase.Tables.Add(New SaatlerDataTable(ds.Tables("Saatler")))
            End If
            If (Not (ds.Tables("DersKapatma")) Is Nothing) Then
                MyBase.Tables.Add(New DersKapatmaDataTable(ds.Tables("DersKapatma")))
            End If
            If (Not (ds.Tables("MuhDersOgrenci")) Is Nothing) Then
                MyBase.Tables.Add(New MuhDersOgrenciDataTable(ds.Tables("MuhDersOgrenci")))
            End If
            If (Not (ds.Tables("MuhDersOgretmen")) Is Nothing) Then
                MyBase.Tables.Add(New MuhDersOgretmenDataTable(ds.Tables("MuhDersOgretmen")))
            End If
            If (Not (ds.Tables("MuhOgrenciDetay")) Is Nothing) Then
                MyBase.Tables.Add(New MuhOgrenciDetayDataTable(ds.Tables("MuhOgrenciDetay")))
            End If
            If (Not (ds.Tables("MuhOgretmenUcretleri")) Is Nothing) Then
                MyBase.Tables.Add(New MuhOgretmenUcretleriDataTable(ds.Tables("MuhOgretmenUcretleri")))
            End If
            If (Not (ds.Tables("MuhMakbuzTakip")) Is Nothing) Then
                MyBase.Tables.Add(New MuhMakbuzTakipDataTable(ds.Tables("MuhMakbuzTakip")))
            End If
            If (Not (ds.Tables("MuhOgrenciOdeme")) Is Nothing) Then
                MyBase.Tables.Add(New MuhOgrenciOdemeDataTable(ds.Tables("MuhOgrenciOdeme")))
            End If
            If (Not (ds.Tables("MuhOgretmenOdeme")) Is Nothing) Then
                MyBase.Tables.Add(New MuhOgretmenOdemeDataTable(ds.Tables("MuhOgretmenOdeme")))
            End If
            If (Not (ds.Tables("OgretmenTel")) Is Nothing) Then
                MyBase.Tables.Add(New OgretmenTelDataTable(ds.Tables("OgretmenTel")))
            End If
            If (Not (ds.Tables("DanismanRapor")) Is Nothing) Then
                MyBase.Tables.Add(New DanismanRaporDataTable(ds.Tables("DanismanRapor")))
            End If
            If (Not (ds.Tables("DersKapatmaOgr")) Is Nothing) Then
                MyBase.Tables.Add(New DersKapatmaOgrDataTable(ds.Tables("DersKapatmaOgr")))
            End If
            If (Not (ds.Tables("Notlar")) Is Nothing) Then
                MyBase.Tables.Add(New NotlarDataTable(ds.Tables("Notlar")))
            End If
            If (Not (ds.Tables("TaksitKalanBorclar")) Is Nothing) Then
                MyBase.Tables.Add(New TaksitKalanBorclarDataTable(ds.Tables("TaksitKalanBorclar")))
            End If
            If (Not (ds.Tables("TaksitOdemeleri")) Is Nothing) Then
                MyBase.Tables.Add(New TaksitOdemeleriDataTable(ds.Tables("TaksitOdemeleri")))
            End If
            If (Not (ds.Tables("TaksitPlanlari")) Is Nothing) Then
                MyBase.Tables.Add(New TaksitPlanlariDataTable(ds.Tables("TaksitPlanlari")))
            End If
            If (Not (ds.Tables("DigerGelirler")) Is Nothing) Then
                MyBase.Tables.Add(New DigerGelirlerDataTable(ds.Tables("DigerGelirler")))
            End If
            If (Not (ds.Tables("IslemGecmisiOgrenci")) Is Nothing) Then
                MyBase.Tables.Add(New IslemGecmisiOgrenciDataTable(ds.Tables("IslemGecmisiOgrenci")))
            End If
            If (Not (ds.Tables("IslemGecmisiOgretmen")) Is Nothing) Then
                MyBase.Tables.Add(New IslemGecmisiOgretmenDataTable(ds.Tables("IslemGecmisiOgretmen")))
            End If
            If (Not (ds.Tables("GrupAtama")) Is Nothing) Then
                MyBase.Tables.Add(New GrupAtamaDataTable(ds.Tables("GrupAtama")))
            End If
            If (Not (ds.Tables("GrupDers")) Is Nothing) Then
                MyBase.Tables.Add(New GrupDersDataTable(ds.Tables("GrupDers")))
            End If
            If (Not (ds.Tables("GrupDersOgretmen")) Is Nothing) Then
                MyBase.Tables.Add(New GrupDersOgretmenDataTable(ds.Tables("GrupDersOgretmen")))
            End If
            If (Not (ds.Tables("Gruplar")) Is Nothing) Then
                MyBase.Tables.Add(New GruplarDataTable(ds.Tables("Gruplar")))
            End If
            If (Not (ds.Tables("GrupBirebirGeciciDers")) Is Nothing) Then
                MyBase.Tables.Add(New GrupBirebirGeciciDersDataTable(ds.Tables("GrupBirebirGeciciDers")))
            End If
            If (Not (ds.Tables("GrupGecici")) Is Nothing) Then
                MyBase.Tables.Add(New GrupGeciciDataTable(ds.Tables("GrupGecici")))
            End If
            If (Not (ds.Tables("DigerGiderler")) Is Nothing) Then
                MyBase.Tables.Add(New DigerGiderlerDataTable(ds.Tables("DigerGiderler")))
            End If
            If (Not (ds.Tables("GrupDersOgrenci")) Is Nothing) Then
                MyBase.Tables.Add(New GrupDersOgrenciDataTable(ds.Tables("GrupDersOgrenci")))
            End If
            If (Not (ds.Tables("EOzel")) Is Nothing) Then
                MyBase.Tables.Add(New EOzelDataTable(ds.Tables("EOzel")))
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
    Public ReadOnly Property Dersler() As DerslerDataTable
        Get
            Return Me.tableDersler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ogrenciler() As OgrencilerDataTable
        Get
            Return Me.tableOgrenciler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ogretmenler() As OgretmenlerDataTable
        Get
            Return Me.tableOgretmenler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Saatler() As SaatlerDataTable
        Get
            Return Me.tableSaatler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DersKapatma() As DersKapatmaDataTable
        Get
            Return Me.tableDersKapatma
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MuhDersOgrenci() As MuhDersOgrenciDataTable
        Get
            Return Me.tableMuhDersOgrenci
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MuhDersOgretmen() As MuhDersOgretmenDataTable
        Get
            Return Me.tableMuhDersOgretmen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MuhOgrenciDetay() As MuhOgrenciDetayDataTable
        Get
            Return Me.tableMuhOgrenciDetay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MuhOgretmenUcretleri() As MuhOgretmenUcretleriDataTable
        Get
            Return Me.tableMuhOgretmenUcretleri
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MuhMakbuzTakip() As MuhMakbuzTakipDataTable
        Get
            Return Me.tableMuhMakbuzTakip
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MuhOgrenciOdeme() As MuhOgrenciOdemeDataTable
        Get
            Return Me.tableMuhOgrenciOdeme
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MuhOgretmenOdeme() As MuhOgretmenOdemeDataTable
        Get
            Return Me.tableMuhOgretmenOdeme
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OgretmenTel() As OgretmenTelDataTable
        Get
            Return Me.tableOgretmenTel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DanismanRapor() As DanismanRaporDataTable
        Get
            Return Me.tableDanismanRapor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DersKapatmaOgr() As DersKapatmaOgrDataTable
        Get
            Return Me.tableDersKapatmaOgr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Notlar() As NotlarDataTable
        Get
            Return Me.tableNotlar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TaksitKalanBorclar() As TaksitKalanBorclarDataTable
        Get
            Return Me.tableTaksitKalanBorclar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TaksitOdemeleri() As TaksitOdemeleriDataTable
        Get
            Return Me.tableTaksitOdemeleri
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TaksitPlanlari() As TaksitPlanlariDataTable
        Get
            Return Me.tableTaksitPlanlari
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DigerGelirler() As DigerGelirlerDataTable
        Get
            Return Me.tableDigerGelirler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IslemGecmisiOgrenci() As IslemGecmisiOgrenciDataTable
        Get
            Return Me.tableIslemGecmisiOgrenci
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IslemGecmisiOgretmen() As IslemGecmisiOgretmenDataTable
        Get
            Return Me.tableIslemGecmisiOgretmen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GrupAtama() As GrupAtamaDataTable
        Get
            Return Me.tableGrupAtama
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GrupDers() As GrupDersDataTable
        Get
            Return Me.tableGrupDers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GrupDersOgretmen() As GrupDersOgretmenDataTable
        Get
            Return Me.tableGrupDersOgretmen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gruplar() As GruplarDataTable
        Get
            Return Me.tableGruplar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GrupBirebirGeciciDers() As GrupBirebirGeciciDersDataTable
        Get
            Return Me.tableGrupBirebirGeciciDers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GrupGecici() As GrupGeciciDataTable
        Get
            Return Me.tableGrupGecici
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DigerGiderler() As DigerGiderlerDataTable
        Get
            Return Me.tableDigerGiderler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GrupDersOgrenci() As GrupDersOgrenciDataTable
        Get
            Return Me.tableGrupDersOgrenci
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EOzel() As EOzelDataTable
        Get
            Return Me.tableEOzel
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
        Dim cln As Database3DataSet = CType(MyBase.Clone,Database3DataSet)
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
    
End Class
