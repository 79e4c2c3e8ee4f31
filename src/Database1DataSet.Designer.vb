Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Database1DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Database1DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableIslemGecmisiOgrenciYeni As IslemGecmisiOgrenciYeniDataTable
    
    Private tableIslemGecmisiOgretmenYeni As IslemGecmisiOgretmenYeniDataTable
    
    Private tableSilinenOgrenciler As SilinenOgrencilerDataTable
    
    Private tableSilinenOgretmenler As SilinenOgretmenlerDataTable
    
    Private tableSms_Gecmisi As Sms_GecmisiDataTable
    
    Private tableSms_Gonderen_Adlari As Sms_Gonderen_AdlariDataTable
    
    Private tableUcretHatirlaBirebir As UcretHatirlaBirebirDataTable
    
    Private tableUcretHatirlaGrup As UcretHatirlaGrupDataTable
    
    Private tableUcretHatirlaGrupOgretmen As UcretHatirlaGrupOgretmenDataTable
    
    Private tableYanBranslar As YanBranslarDataTable
    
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
            If (Not (ds.Tables("IslemGecmisiOgrenciYeni")) Is Nothing) Then
                MyBase.Tables.Add(New IslemGecmisiOgrenciYeniDataTable(ds.Tables("IslemGecmisiOgrenciYeni")))
            End If
            If (Not (ds.Tables("IslemGecmisiOgretmenYeni")) Is Nothing) Then
                MyBase.Tables.Add(New IslemGecmisiOgretmenYeniDataTable(ds.Tables("IslemGecmisiOgretmenYeni")))
            End If
            If (Not (ds.Tables("SilinenOgrenciler")) Is Nothing) Then
                MyBase.Tables.Add(New SilinenOgrencilerDataTable(ds.Tables("SilinenOgrenciler")))
            End If
            If (Not (ds.Tables("SilinenOgretmenler")) Is Nothing) Then
                MyBase.Tables.Add(New SilinenOgretmenlerDataTable(ds.Tables("SilinenOgretmenler")))
            End If
            If (Not (ds.Tables("Sms_Gecmisi")) Is Nothing) Then
                MyBase.Tables.Add(New Sms_GecmisiDataTable(ds.Tables("Sms_Gecmisi")))
            End If
            If (Not (ds.Tables("Sms_Gonderen_Adlari")) Is Nothing) Then
                MyBase.Tables.Add(New Sms_Gonderen_AdlariDataTable(ds.Tables("Sms_Gonderen_Adlari")))
            End If
            If (Not (ds.Tables("UcretHatirlaBirebir")) Is Nothing) Then
                MyBase.Tables.Add(New UcretHatirlaBirebirDataTable(ds.Tables("UcretHatirlaBirebir")))
            End If
            If (Not (ds.Tables("UcretHatirlaGrup")) Is Nothing) Then
                MyBase.Tables.Add(New UcretHatirlaGrupDataTable(ds.Tables("UcretHatirlaGrup")))
            End If
            If (Not (ds.Tables("UcretHatirlaGrupOgretmen")) Is Nothing) Then
                MyBase.Tables.Add(New UcretHatirlaGrupOgretmenDataTable(ds.Tables("UcretHatirlaGrupOgretmen")))
            End If
            If (Not (ds.Tables("YanBranslar")) Is Nothing) Then
                MyBase.Tables.Add(New YanBranslarDataTable(ds.Tables("YanBranslar")))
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
    Public ReadOnly Property IslemGecmisiOgrenciYeni() As IslemGecmisiOgrenciYeniDataTable
        Get
            Return Me.tableIslemGecmisiOgrenciYeni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IslemGecmisiOgretmenYeni() As IslemGecmisiOgretmenYeniDataTable
        Get
            Return Me.tableIslemGecmisiOgretmenYeni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SilinenOgrenciler() As SilinenOgrencilerDataTable
        Get
            Return Me.tableSilinenOgrenciler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SilinenOgretmenler() As SilinenOgretmenlerDataTable
        Get
            Return Me.tableSilinenOgretmenler
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sms_Gecmisi() As Sms_GecmisiDataTable
        Get
            Return Me.tableSms_Gecmisi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sms_Gonderen_Adlari() As Sms_Gonderen_AdlariDataTable
        Get
            Return Me.tableSms_Gonderen_Adlari
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UcretHatirlaBirebir() As UcretHatirlaBirebirDataTable
        Get
            Return Me.tableUcretHatirlaBirebir
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UcretHatirlaGrup() As UcretHatirlaGrupDataTable
        Get
            Return Me.tableUcretHatirlaGrup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UcretHatirlaGrupOgretmen() As UcretHatirlaGrupOgretmenDataTable
        Get
            Return Me.tableUcretHatirlaGrupOgretmen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property YanBranslar() As YanBranslarDataTable
        Get
            Return Me.tableYanBranslar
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
        Dim cln As Database1DataSet = CType(MyBase.Clone,Database1DataSet)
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
            If (Not (ds.Tables("IslemGecmisiOgrenciYeni")) Is Nothing) Then
                MyBase.Tables.Add(New IslemGecmisiOgrenciYeniDataTable(ds.Tables("IslemGecmisiOgrenciYeni")))
            End If
            If (Not (ds.Tables("IslemGecmisiOgretmenYeni")) Is Nothing) Then
                MyBase.Tables.Add(New IslemGecmisiOgretmenYeniDataTable(ds.Tables("IslemGecmisiOgretmenYeni")))
            End If
            If (Not (ds.Tables("SilinenOgrenciler")) Is Nothing) Then
                MyBase.Tables.Add(New SilinenOgrencilerDataTable(ds.Tables("SilinenOgrenciler")))
            End If
            If (Not (ds.Tables("SilinenOgretmenler")) Is Nothing) Then
                MyBase.Tables.Add(New SilinenOgretmenlerDataTable(ds.Tables("SilinenOgretmenler")))
            End If
            If (Not (ds.Tables("Sms_Gecmisi")) Is Nothing) Then
                MyBase.Tables.Add(New Sms_GecmisiDataTable(ds.Tables("Sms_Gecmisi")))
            End If
            If (Not (ds.Tables("Sms_Gonderen_Adlari")) Is Nothing) Then
                MyBase.Tables.Add(New Sms_Gonderen_AdlariDataTable(ds.Tables("Sms_Gonderen_Adlari")))
            End If
            If (Not (ds.Tables("UcretHatirlaBirebir")) Is Nothing) Then
                MyBase.Tables.Add(New UcretHatirlaBirebirDataTable(ds.Tables("UcretHatirlaBirebir")))
            End If
            If (Not (ds.Tables("UcretHatirlaGrup")) Is Nothing) Then
                MyBase.Tables.Add(New UcretHatirlaGrupDataTable(ds.Tables("UcretHatirlaGrup")))
            End If
            If (Not (ds.Tables("UcretHatirlaGrupOgretmen")) Is Nothing) Then
                MyBase.Tables.Add(New UcretHatirlaGrupOgretmenDataTable(ds.Tables("UcretHatirlaGrupOgretmen")))
            End If
            If (Not (ds.Tables("YanBranslar")) Is Nothing) Then
                MyBase.Tables.Add(New YanBranslarDataTable(ds.Tables("YanBranslar")))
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
        Me.tableIslemGecmisiOgrenciYeni = CType(MyBase.Tables("IslemGecmisiOgrenciYeni"),IslemGecmisiOgrenciYeniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIslemGecmisiOgrenciYeni) Is Nothing) Then
                Me.tableIslemGecmisiOgrenciYeni.InitVars
            End If
        End If
        Me.tableIslemGecmisiOgretmenYeni = CType(MyBase.Tables("IslemGecmisiOgretmenYeni"),IslemGecmisiOgretmenYeniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIslemGecmisiOgretmenYeni) Is Nothing) Then
                Me.tableIslemGecmisiOgretmenYeni.InitVars
            End If
        End If
        Me.tableSilinenOgrenciler = CType(MyBase.Tables("SilinenOgrenciler"),SilinenOgrencilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSilinenOgrenciler) Is Nothing) Then
                Me.tableSilinenOgrenciler.InitVars
            End If
        End If
        Me.tableSilinenOgretmenler = CType(MyBase.Tables("SilinenOgretmenler"),SilinenOgretmenlerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSilinenOgretmenler) Is Nothing) Then
                Me.tableSilinenOgretmenler.InitVars
            End If
        End If
        Me.tableSms_Gecmisi = CType(MyBase.Tables("Sms_Gecmisi"),Sms_GecmisiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSms_Gecmisi) Is Nothing) Then
                Me.tableSms_Gecmisi.InitVars
            End If
        End If
        Me.tableSms_Gonderen_Adlari = CType(MyBase.Tables("Sms_Gonderen_Adlari"),Sms_Gonderen_AdlariDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSms_Gonderen_Adlari) Is Nothing) Then
                Me.tableSms_Gonderen_Adlari.InitVars
            End If
        End If
        Me.tableUcretHatirlaBirebir = CType(MyBase.Tables("UcretHatirlaBirebir"),UcretHatirlaBirebirDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUcretHatirlaBirebir) Is Nothing) Then
                Me.tableUcretHatirlaBirebir.InitVars
            End If
        End If
        Me.tableUcretHatirlaGrup = CType(MyBase.Tables("UcretHatirlaGrup"),UcretHatirlaGrupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUcretHatirlaGrup) Is Nothing) Then
                Me.tableUcretHatirlaGrup.InitVars
            End If
        End If
        Me.tableUcretHatirlaGrupOgretmen = CType(MyBase.Tables("UcretHatirlaGrupOgretmen"),UcretHatirlaGrupOgretmenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUcretHatirlaGrupOgretmen) Is Nothing) Then
                Me.tableUcretHatirlaGrupOgretmen.InitVars
            End If
        End If
        Me.tableYanBranslar = CType(MyBase.Tables("YanBranslar"),YanBranslarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableYanBranslar) Is Nothing) Then
                Me.tableYanBranslar.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Database1DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Database1DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableIslemGecmisiOgrenciYeni = New IslemGecmisiOgrenciYeniDataTable()
        MyBase.Tables.Add(Me.tableIslemGecmisiOgrenciYeni)
        Me.tableIslemGecmisiOgretmenYeni = New IslemGecmisiOgretmenYeniDataTable()
        MyBase.Tables.Add(Me.tableIslemGecmisiOgretmenYeni)
        Me.tableSilinenOgrenciler = New SilinenOgrencilerDataTable()
        MyBase.Tables.Add(Me.tableSilinenOgrenciler)
        Me.tableSilinenOgretmenler = New SilinenOgretmenlerDataTable()
        MyBase.Tables.Add(Me.tableSilinenOgretmenler)
        Me.tableSms_Gecmisi = New Sms_GecmisiDataTable()
        MyBase.Tables.Add(Me.tableSms_Gecmisi)
        Me.tableSms_Gonderen_Adlari = New Sms_Gonderen_AdlariDataTable()
        MyBase.Tables.Add(Me.tableSms_Gonderen_Adlari)
        Me.tableUcretHatirlaBirebir = New UcretHatirlaBirebirDataTable()
        MyBase.Tables.Add(Me.tableUcretHatirlaBirebir)
        Me.tableUcretHatirlaGrup = New UcretHatirlaGrupDataTable()
        MyBase.Tables.Add(Me.tableUcretHatirlaGrup)
        Me.tableUcretHatirlaGrupOgretmen = New UcretHatirlaGrupOgretmenDataTable()
        MyBase.Tables.Add(Me.tableUcretHatirlaGrupOgretmen)
        Me.tableYanBranslar = New YanBranslarDataTable()
        MyBase.Tables.Add(Me.tableYanBranslar)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeIslemGecmisiOgrenciYeni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeIslemGecmisiOgretmenYeni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSilinenOgrenciler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSilinenOgretmenler() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSms_Gecmisi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSms_Gonderen_Adlari() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUcretHatirlaBirebir() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUcretHatirlaGrup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUcretHatirlaGrupOgretmen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeYanBranslar() As Boolean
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
        Dim ds As Database1DataSet = New Database1DataSet()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub IslemGecmisiOgrenciYeniRowChangeEventHandler(ByVal sender As Object, ByVal e As IslemGecmisiOgrenciYeniRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub IslemGecmisiOgretmenYeniRowChangeEventHandler(ByVal sender As Object, ByVal e As IslemGecmisiOgretmenYeniRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SilinenOgrencilerRowChangeEventHandler(ByVal sender As Object, ByVal e As SilinenOgrencilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SilinenOgretmenlerRowChangeEventHandler(ByVal sender As Object, ByVal e As SilinenOgretmenlerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Sms_GecmisiRowChangeEventHandler(ByVal sender As Object, ByVal e As Sms_GecmisiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Sms_Gonderen_AdlariRowChangeEventHandler(ByVal sender As Object, ByVal e As Sms_Gonderen_AdlariRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UcretHatirlaBirebirRowChangeEventHandler(ByVal sender As Object, ByVal e As UcretHatirlaBirebirRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UcretHatirlaGrupRowChangeEventHandler(ByVal sender As Object, ByVal e As UcretHatirlaGrupRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UcretHatirlaGrupOgretmenRowChangeEventHandler(ByVal sender As Object, ByVal e As UcretHatirlaGrupOgretmenRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub YanBranslarRowChangeEventHandler(ByVal sender As Object, ByVal e As YanBranslarRowChangeEvent)
    
End Class
