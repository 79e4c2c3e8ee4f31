<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form100
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Private and without WithEvents, so no Handles clause can bind to it and no other class can
    ''' reach it. It holds Nothing until something assigns a container to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The form reads from three typed datasets: Database1DataSet, Database2DataSet and this one.
    ''' Each dataset has its own generated adapter namespace, so an adapter from one cannot be
    ''' handed to another dataset's TableAdapterManager.
    ''' </summary>
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new object to the field moves any
    ''' Handles-based handlers onto it. An instance created and used through another variable gets
    ''' no handlers.
    ''' </summary>
    Friend WithEvents GrupDersBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The type comes from Database3DataSetTableAdapters, so this adapter pairs with
    ''' Database3DataSet and the TableAdapterManager field. It cannot be handed to
    ''' TableAdapterManager1 or TableAdapterManager2.
    ''' </summary>
    Friend WithEvents GrupDersTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersTableAdapter
    ''' <summary>
    ''' This manager serves only the Database3 adapters. The Database2 adapters go through
    ''' TableAdapterManager1, and the Database1 adapters go through TableAdapterManager2.
    ''' </summary>
    Friend WithEvents TableAdapterManager As WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' This is another Database3DataSetTableAdapters type. The form declares six data adapters from
    ''' that namespace: GrupDers, GrupDersOgretmen, MuhDersOgretmen, Ogrenciler, Dersler and
    ''' GrupDersOgrenci.
    ''' </summary>
    Friend WithEvents GrupDersOgretmenTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter
    ''' <summary>
    ''' Friend makes this grid, and every other Friend control here, reachable from any code in the
    ''' same assembly, so another form can read or change it directly. Fourteen column fields, 1
    ''' through 14, are declared after it. Declaration order alone does not attach a column to any
    ''' grid.
    ''' </summary>
    Friend WithEvents GrupDersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A BindingSource stands between a data source and its bound controls and tracks a current
    ''' item. Its Current property returns Nothing when the list is empty, so code that reads
    ''' Current must check for that first.
    ''' </summary>
    Friend WithEvents GrupDersOgretmenBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Its name matches MuhDersOgretmenBindingSource and MuhDersOgretmenDataGridView. Like the
    ''' other Database3 adapters, it belongs only with that dataset's TableAdapterManager.
    ''' </summary>
    Friend WithEvents MuhDersOgretmenTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter
    ''' <summary>
    ''' Twelve column fields, 15 through 26, follow this grid. The numbering runs on across grids,
    ''' so a column's number says nothing about its place inside any one grid.
    ''' </summary>
    Friend WithEvents GrupDersOgretmenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MuhDersOgretmenBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This adapter's name matches OgrencilerBindingSource and OgrencilerDataGridView, which are
    ''' declared after the MuhDersOgretmen columns.
    ''' </summary>
    Friend WithEvents OgrencilerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter
    ''' <summary>
    ''' Ten column fields, 27 through 36, follow this grid.
    ''' </summary>
    Friend WithEvents MuhDersOgretmenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrencilerBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Thirteen column fields, 37 through 49, follow this grid.
    ''' </summary>
    Friend WithEvents OgrencilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' DerslerTableAdapter, DerslerBindingSource and DerslerDataGridView are declared together.
    ''' This is the only named table whose three fields sit side by side.
    ''' </summary>
    Friend WithEvents DerslerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter
    Friend WithEvents DerslerBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Fourteen column fields, 50 through 63, follow this grid. A block of labels and plain input
    ''' controls comes after them.
    ''' </summary>
    Friend WithEvents DerslerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    ''' <summary>
    ''' No BindingSource or TableAdapter field shares this grid's name, unlike the named grids.
    ''' Column1 to Column5, further down, have generic names, and no field declaration ties them to
    ''' this grid or any other.
    ''' </summary>
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' With nothing chosen, a ComboBox reports SelectedIndex as -1 and SelectedItem as Nothing.
    ''' Code that reads the choice must handle that case before using the value.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox1 and TextBox25 are the only TextBox fields on the form. Their Text is a String, so
    ''' any numeric use needs an explicit conversion that can fail on non-numeric input.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GrupDersOgrenciBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This is the sixth Database3 adapter. Its binding source is declared before it, while the
    ''' other Database3 groups declare the adapter first. Field order has no effect on behavior.
    ''' </summary>
    Friend WithEvents GrupDersOgrenciTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgrenciTableAdapter
    ''' <summary>
    ''' Sixteen column fields, 64 through 79, follow this grid, the longest run of columns on the
    ''' form.
    ''' </summary>
    Friend WithEvents GrupDersOgrenciDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Column1 to Column5 break the DataGridViewTextBoxColumn numbering but have the same type.
    ''' They act like every other text-box column field.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' This second dataset supplies only the Konular table on this form.
    ''' </summary>
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents KonularBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' KonularTableAdapter is the only data adapter field from Database2DataSetTableAdapters, so
    ''' TableAdapterManager1 has just this one adapter field on the form to coordinate.
    ''' </summary>
    Friend WithEvents KonularTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.KonularTableAdapter
    ''' <summary>
    ''' This manager belongs to Database2DataSet and can coordinate only its adapters, such as
    ''' KonularTableAdapter.
    ''' </summary>
    Friend WithEvents TableAdapterManager1 As WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' Only two column fields, 80 and 81, follow this grid.
    ''' </summary>
    Friend WithEvents KonularDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The transaction history and fee reminder adapters below all come from this third dataset,
    ''' not from Database3DataSet.
    ''' </summary>
    Friend WithEvents Database1DataSet As WindowsApplication1.Database1DataSet
    ''' <summary>
    ''' No grid field carries this binding source's name, and the same holds for
    ''' IslemGecmisiOgretmenYeniBindingSource. Any control bound to them is not one of the named
    ''' grids.
    ''' </summary>
    Friend WithEvents IslemGecmisiOgrenciYeniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IslemGecmisiOgrenciYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter
    ''' <summary>
    ''' This manager belongs to Database1DataSet and can coordinate only its adapters, such as the
    ''' IslemGecmisi and UcretHatirla ones.
    ''' </summary>
    Friend WithEvents TableAdapterManager2 As WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' Together with IslemGecmisiOgrenciYeniTableAdapter and UcretHatirlaGrupOgretmenTableAdapter,
    ''' this gives three data adapters from Database1DataSetTableAdapters.
    ''' </summary>
    Friend WithEvents IslemGecmisiOgretmenYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgretmenYeniTableAdapter
    Friend WithEvents IslemGecmisiOgretmenYeniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UcretHatirlaGrupOgretmenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UcretHatirlaGrupOgretmenTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.UcretHatirlaGrupOgretmenTableAdapter
    ''' <summary>
    ''' Three column fields, 82 through 84, follow this grid. That makes 84 numbered text-box
    ''' columns plus Column1 to Column5 across the form.
    ''' </summary>
    Friend WithEvents UcretHatirlaGrupOgretmenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' From here on the fields are Labels, PictureBoxes and Panels rather than data objects. Label
    ''' and PictureBox both raise Click, so their WithEvents declarations let Handles clauses react
    ''' to them as if they were buttons.
    ''' </summary>
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    ''' <summary>
    ''' Soru, Kapat and the three Baslik_ pictures are separate PictureBox fields, so each can carry
    ''' its own Handles-based handler and image.
    ''' </summary>
    Friend WithEvents Soru As System.Windows.Forms.PictureBox
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Zaman is a plain Label, and its Text changes only when code assigns it. A Label does not
    ''' refresh its own content.
    ''' </summary>
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Panel4 is a container. Controls in its Controls collection move, hide and show with it, and
    ''' their Location is measured from the panel's top-left corner rather than the form's.
    ''' </summary>
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Panel1 follows the same container rule as Panel4. Moving a control between the two panels
    ''' changes the reference point of its Location.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents SAT As System.Windows.Forms.Label
    Friend WithEvents SUT As System.Windows.Forms.Label
    ''' <summary>
    ''' This flag is Public so other forms can set it before or after showing this one. Until
    ''' someone sets it, it is False.
    ''' </summary>
    Public GeciciMi As Boolean
    ''' <summary>
    ''' A class-level Dim is Private, so NewPoint, X and Y are visible only inside this class. Point
    ''' is a structure, so NewPoint starts at (0, 0) and is never Nothing.
    ''' </summary>
    Dim NewPoint As Point
    ''' <summary>
    ''' X and Y are Integers that start at 0, the same type as Point.X and Point.Y, so they combine
    ''' with NewPoint without conversion. For example, New Point(X, Y) with X = 5 and Y = 7 gives
    ''' (5, 7). As fields, they keep their values between calls for the life of the form instance.
    ''' </summary>
    Dim X As Integer
    ''' <summary>
    ''' Y goes with X. Changing NewPoint does not change X or Y, because Point is a structure and
    ''' its values are copied.
    ''' </summary>
    Dim Y As Integer
    ''' <summary>
    ''' This field starts as Nothing, not as an empty string. Any code that reads it before a value
    ''' is assigned must handle Nothing.
    ''' </summary>
    Public DersKodumuz As String
    ''' <summary>
    ''' Like DersKodumuz, this field stays Nothing until it is assigned.
    ''' </summary>
    Public IlkKonu As String
    ''' <summary>
    ''' Decimal keeps fee amounts exact; for example, 0.1 + 0.2 gives exactly 0.3, which Double does
    ''' not. The field starts at 0, so an unset value looks the same as a real zero fee.
    ''' </summary>
    Public IlkUcret As Decimal
End Class
