Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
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
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDersler = CType(MyBase.Tables("Dersler"),DerslerDataTable)
        If (initTable = True) Then
            If (Not (Me.tableDersler) Is Nothing) Then
                Me.tableDersler.InitVars
            End If
        End If
        Me.tableOgrenciler = CType(MyBase.Tables("Ogrenciler"),OgrencilerDataTable)
        If (initTable = True) Then
            If (Not (Me.tableOgrenciler) Is Nothing) Then
                Me.tableOgrenciler.InitVars
            End If
        End If
        Me.tableOgretmenler = CType(MyBase.Tables("Ogretmenler"),OgretmenlerDataTable)
        If (initTable = True) Then
            If (Not (Me.tableOgretmenler) Is Nothing) Then
                Me.tableOgretmenler.InitVars
            End If
        End If
        Me.tableSaatler = CType(MyBase.Tables("Saatler"),SaatlerDataTable)
        If (initTable = True) Then
            If (Not (Me.tableSaatler) Is Nothing) Then
                Me.tableSaatler.InitVars
            End If
        End If
        Me.tableDersKapatma = CType(MyBase.Tables("DersKapatma"),DersKapatmaDataTable)
        If (initTable = True) Then
            If (Not (Me.tableDersKapatma) Is Nothing) Then
                Me.tableDersKapatma.InitVars
            End If
        End If
        Me.tableMuhDersOgrenci = CType(MyBase.Tables("MuhDersOgrenci"),MuhDersOgrenciDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMuhDersOgrenci) Is Nothing) Then
                Me.tableMuhDersOgrenci.InitVars
            End If
        End If
        Me.tableMuhDersOgretmen = CType(MyBase.Tables("MuhDersOgretmen"),MuhDersOgretmenDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMuhDersOgretmen) Is Nothing) Then
                Me.tableMuhDersOgretmen.InitVars
            End If
        End If
        Me.tableMuhOgrenciDetay = CType(MyBase.Tables("MuhOgrenciDetay"),MuhOgrenciDetayDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMuhOgrenciDetay) Is Nothing) Then
                Me.tableMuhOgrenciDetay.InitVars
            End If
        End If
        Me.tableMuhOgretmenUcretleri = CType(MyBase.Tables("MuhOgretmenUcretleri"),MuhOgretmenUcretleriDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMuhOgretmenUcretleri) Is Nothing) Then
                Me.tableMuhOgretmenUcretleri.InitVars
            End If
        End If
        Me.tableMuhMakbuzTakip = CType(MyBase.Tables("MuhMakbuzTakip"),MuhMakbuzTakipDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMuhMakbuzTakip) Is Nothing) Then
                Me.tableMuhMakbuzTakip.InitVars
            End If
        End If
        Me.tableMuhOgrenciOdeme = CType(MyBase.Tables("MuhOgrenciOdeme"),MuhOgrenciOdemeDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMuhOgrenciOdeme) Is Nothing) Then
                Me.tableMuhOgrenciOdeme.InitVars
            End If
        End If
        Me.tableMuhOgretmenOdeme = CType(MyBase.Tables("MuhOgretmenOdeme"),MuhOgretmenOdemeDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMuhOgretmenOdeme) Is Nothing) Then
                Me.tableMuhOgretmenOdeme.InitVars
            End If
        End If
        Me.tableOgretmenTel = CType(MyBase.Tables("OgretmenTel"),OgretmenTelDataTable)
        If (initTable = True) Then
            If (Not (Me.tableOgretmenTel) Is Nothing) Then
                Me.tableOgretmenTel.InitVars
            End If
        End If
        Me.tableDanismanRapor = CType(MyBase.Tables("DanismanRapor"),DanismanRaporDataTable)
        If (initTable = True) Then
            If (Not (Me.tableDanismanRapor) Is Nothing) Then
                Me.tableDanismanRapor.InitVars
            End If
        End If
        Me.tableDersKapatmaOgr = CType(MyBase.Tables("DersKapatmaOgr"),DersKapatmaOgrDataTable)
        If (initTable = True) Then
            If (Not (Me.tableDersKapatmaOgr) Is Nothing) Then
                Me.tableDersKapatmaOgr.InitVars
            End If
        End If
        Me.tableNotlar = CType(MyBase.Tables("Notlar"),NotlarDataTable)
        If (initTable = True) Then
            If (Not (Me.tableNotlar) Is Nothing) Then
                Me.tableNotlar.InitVars
            End If
        End If
        Me.tableTaksitKalanBorclar = CType(MyBase.Tables("TaksitKalanBorclar"),TaksitKalanBorclarDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTaksitKalanBorclar) Is Nothing) Then
                Me.tableTaksitKalanBorclar.InitVars
            End If
        End If
        Me.tableTaksitOdemeleri = CType(MyBase.Tables("TaksitOdemeleri"),TaksitOdemeleriDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTaksitOdemeleri) Is Nothing) Then
                Me.tableTaksitOdemeleri.InitVars
            End If
        End If
        Me.tableTaksitPlanlari = CType(MyBase.Tables("TaksitPlanlari"),TaksitPlanlariDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTaksitPlanlari) Is Nothing) Then
                Me.tableTaksitPlanlari.InitVars
            End If
        End If
        Me.tableDigerGelirler = CType(MyBase.Tables("DigerGelirler"),DigerGelirlerDataTable)
        If (initTable = True) Then
            If (Not (Me.tableDigerGelirler) Is Nothing) Then
                Me.tableDigerGelirler.InitVars
            End If
        End If
        Me.tableIslemGecmisiOgrenci = CType(MyBase.Tables("IslemGecmisiOgrenci"),IslemGecmisiOgrenciDataTable)
        If (initTable = True) Then
            If (Not (Me.tableIslemGecmisiOgrenci) Is Nothing) Then
                Me.tableIslemGecmisiOgrenci.InitVars
            End If
        End If
        Me.tableIslemGecmisiOgretmen = CType(MyBase.Tables("IslemGecmisiOgretmen"),IslemGecmisiOgretmenDataTable)
        If (initTable = True) Then
            If (Not (Me.tableIslemGecmisiOgretmen) Is Nothing) Then
                Me.tableIslemGecmisiOgretmen.InitVars
            End If
        End If
        Me.tableGrupAtama = CType(MyBase.Tables("GrupAtama"),GrupAtamaDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGrupAtama) Is Nothing) Then
                Me.tableGrupAtama.InitVars
            End If
        End If
        Me.tableGrupDers = CType(MyBase.Tables("GrupDers"),GrupDersDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGrupDers) Is Nothing) Then
                Me.tableGrupDers.InitVars
            End If
        End If
        Me.tableGrupDersOgretmen = CType(MyBase.Tables("GrupDersOgretmen"),GrupDersOgretmenDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGrupDersOgretmen) Is Nothing) Then
                Me.tableGrupDersOgretmen.InitVars
            End If
        End If
        Me.tableGruplar = CType(MyBase.Tables("Gruplar"),GruplarDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGruplar) Is Nothing) Then
                Me.tableGruplar.InitVars
            End If
        End If
        Me.tableGrupBirebirGeciciDers = CType(MyBase.Tables("GrupBirebirGeciciDers"),GrupBirebirGeciciDersDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGrupBirebirGeciciDers) Is Nothing) Then
                Me.tableGrupBirebirGeciciDers.InitVars
            End If
        End If
        Me.tableGrupGecici = CType(MyBase.Tables("GrupGecici"),GrupGeciciDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGrupGecici) Is Nothing) Then
                Me.tableGrupGecici.InitVars
            End If
        End If
        Me.tableDigerGiderler = CType(MyBase.Tables("DigerGiderler"),DigerGiderlerDataTable)
        If (initTable = True) Then
            If (Not (Me.tableDigerGiderler) Is Nothing) Then
                Me.tableDigerGiderler.InitVars
            End If
        End If
        Me.tableGrupDersOgrenci = CType(MyBase.Tables("GrupDersOgrenci"),GrupDersOgrenciDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGrupDersOgrenci) Is Nothing) Then
                Me.tableGrupDersOgrenci.InitVars
            End If
        End If
        Me.tableEOzel = CType(MyBase.Tables("EOzel"),EOzelDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEOzel) Is Nothing) Then
                Me.tableEOzel.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Database3DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Database3DataSet.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDersler = New DerslerDataTable()
        MyBase.Tables.Add(Me.tableDersler)
        Me.tableOgrenciler = New OgrencilerDataTable()
        MyBase.Tables.Add(Me.tableOgrenciler)
        Me.tableOgretmenler = New OgretmenlerDataTable()
        MyBase.Tables.Add(Me.tableOgretmenler)
        Me.tableSaatler = New SaatlerDataTable()
        MyBase.Tables.Add(Me.tableSaatler)
        Me.tableDersKapatma = New DersKapatmaDataTable()
        MyBase.Tables.Add(Me.tableDersKapatma)
        Me.tableMuhDersOgrenci = New MuhDersOgrenciDataTable()
        MyBase.Tables.Add(Me.tableMuhDersOgrenci)
        Me.tableMuhDersOgretmen = New MuhDersOgretmenDataTable()
        MyBase.Tables.Add(Me.tableMuhDersOgretmen)
        Me.tableMuhOgrenciDetay = New MuhOgrenciDetayDataTable()
        MyBase.Tables.Add(Me.tableMuhOgrenciDetay)
        Me.tableMuhOgretmenUcretleri = New MuhOgretmenUcretleriDataTable()
        MyBase.Tables.Add(Me.tableMuhOgretmenUcretleri)
        Me.tableMuhMakbuzTakip = New MuhMakbuzTakipDataTable()
        MyBase.Tables.Add(Me.tableMuhMakbuzTakip)
        Me.tableMuhOgrenciOdeme = New MuhOgrenciOdemeDataTable()
        MyBase.Tables.Add(Me.tableMuhOgrenciOdeme)
        Me.tableMuhOgretmenOdeme = New MuhOgretmenOdemeDataTable()
        MyBase.Tables.Add(Me.tableMuhOgretmenOdeme)
        Me.tableOgretmenTel = New OgretmenTelDataTable()
        MyBase.Tables.Add(Me.tableOgretmenTel)
        Me.tableDanismanRapor = New DanismanRaporDataTable()
        MyBase.Tables.Add(Me.tableDanismanRapor)
        Me.tableDersKapatmaOgr = New DersKapatmaOgrDataTable()
        MyBase.Tables.Add(Me.tableDersKapatmaOgr)
        Me.tableNotlar = New NotlarDataTable()
        MyBase.Tables.Add(Me.tableNotlar)
        Me.tableTaksitKalanBorclar = New TaksitKalanBorclarDataTable()
        MyBase.Tables.Add(Me.tableTaksitKalanBorclar)
        Me.tableTaksitOdemeleri = New TaksitOdemeleriDataTable()
        MyBase.Tables.Add(Me.tableTaksitOdemeleri)
        Me.tableTaksitPlanlari = New TaksitPlanlariDataTable()
        MyBase.Tables.Add(Me.tableTaksitPlanlari)
        Me.tableDigerGelirler = New DigerGelirlerDataTable()
        MyBase.Tables.Add(Me.tableDigerGelirler)
        Me.tableIslemGecmisiOgrenci = New IslemGecmisiOgrenciDataTable()
        MyBase.Tables.Add(Me.tableIslemGecmisiOgrenci)
        Me.tableIslemGecmisiOgretmen = New IslemGecmisiOgretmenDataTable()
        MyBase.Tables.Add(Me.tableIslemGecmisiOgretmen)
        Me.tableGrupAtama = New GrupAtamaDataTable()
        MyBase.Tables.Add(Me.tableGrupAtama)
        Me.tableGrupDers = New GrupDersDataTable()
        MyBase.Tables.Add(Me.tableGrupDers)
        Me.tableGrupDersOgretmen = New GrupDersOgretmenDataTable()
        MyBase.Tables.Add(Me.tableGrupDersOgretmen)
        Me.tableGruplar = New GruplarDataTable()
        MyBase.Tables.Add(Me.tableGruplar)
        Me.tableGrupBirebirGeciciDers = New GrupBirebirGeciciDersDataTable()
        MyBase.Tables.Add(Me.tableGrupBirebirGeciciDers)
        Me.tableGrupGecici = New GrupGeciciDataTable()
        MyBase.Tables.Add(Me.tableGrupGecici)
        Me.tableDigerGiderler = New DigerGiderlerDataTable()
        MyBase.Tables.Add(Me.tableDigerGiderler)
        Me.tableGrupDersOgrenci = New GrupDersOgrenciDataTable()
        MyBase.Tables.Add(Me.tableGrupDersOgrenci)
        Me.tableEOzel = New EOzelDataTable()
        MyBase.Tables.Add(Me.tableEOzel)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDersler() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOgrenciler() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOgretmenler() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSaatler() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDersKapatma() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMuhDersOgrenci() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMuhDersOgretmen() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMuhOgrenciDetay() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMuhOgretmenUcretleri() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMuhMakbuzTakip() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMuhOgrenciOdeme() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMuhOgretmenOdeme() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOgretmenTel() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDanismanRapor() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDersKapatmaOgr() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNotlar() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTaksitKalanBorclar() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTaksitOdemeleri() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTaksitPlanlari() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDigerGelirler() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeIslemGecmisiOgrenci() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeIslemGecmisiOgretmen() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGrupAtama() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGrupDers() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGrupDersOgretmen() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGruplar() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGrupBirebirGeciciDers() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGrupGecici() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDigerGiderler() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGrupDersOgrenci() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEOzel() As Boolean
        Return False
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
