Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form104
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets Handles clauses in the other part of this partial class attach to
    ''' these controls. Renaming or removing a field breaks every handler that names it. Assigning a
    ''' new object to the field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Only a Label's Text and layout properties matter here, and a Label takes no keyboard focus.
    ''' Where it appears on screen comes from its Location and its parent's Controls collection, not
    ''' from the order or the numbers of these declarations.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' The table adapters above and below all fill and save tables of this one typed dataset
    ''' instance. Replacing it cuts the link to anything already bound to the old instance.
    ''' </summary>
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    ''' <summary>
    ''' A BindingSource keeps a current Position over its list. On an empty list Position is -1 and
    ''' Current is Nothing, so code reading Current must test for that first. EndEdit pushes a
    ''' pending grid edit into the row; skip it before saving and the cell still being edited may
    ''' never reach the dataset.
    ''' </summary>
    Friend WithEvents GrupDersOgretmenBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A generated TableAdapter's Fill clears its table first when ClearBeforeFill is True. Its
    ''' Update sends only rows whose RowState is Added, Modified or Deleted, then accepts them.
    ''' Calling Update twice writes nothing new the second time.
    ''' </summary>
    Friend WithEvents GrupDersOgretmenTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter
    ''' <summary>
    ''' A generated TableAdapterManager saves all tables of the typed dataset with one UpdateAll
    ''' call. It orders inserts, updates and deletes by the relations between the tables, so parent
    ''' rows exist before their child rows are written.
    ''' </summary>
    Friend WithEvents TableAdapterManager As WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' When a grid has a DataSource, its rows come from that list, and Rows.Add throws
    ''' InvalidOperationException. With AllowUserToAddRows on, Rows.Count also counts the blank new
    ''' row. For example, three data rows give a Count of 4, so loops over Rows must skip the row
    ''' whose IsNewRow is True.
    ''' </summary>
    Friend WithEvents GrupDersOgretmenDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' In a bound grid, a text box column takes its value from the field named by its
    ''' DataPropertyName. A null database field arrives as DBNull.Value, not Nothing, and
    ''' CStr(DBNull.Value) throws InvalidCastException, so test with IsDBNull before converting a
    ''' cell's Value.
    ''' </summary>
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
    ''' <summary>
    ''' The order of declarations in the class has no effect at run time. Which table an adapter
    ''' fills depends only on the table passed to its Fill call.
    ''' </summary>
    Friend WithEvents DerslerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter
    Friend WithEvents DerslerBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Cells(index) follows the grid's Columns collection order, not these field numbers. Removing
    ''' or inserting a column shifts the index of every later column. Reading cells by column Name
    ''' survives such changes.
    ''' </summary>
    Friend WithEvents DerslerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    ''' <summary>
    ''' Each of these labels is a separate control. Setting Text to Nothing shows an empty label
    ''' rather than raising an error.
    ''' </summary>
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents OgrencilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgrencilerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter
    ''' <summary>
    ''' A bound grid sorted by clicking a header changes only the view's order. A row's index in
    ''' Rows then no longer matches its index in the underlying DataTable, so map through
    ''' DataBoundItem when you need the data row.
    ''' </summary>
    Friend WithEvents OgrencilerDataGridView As System.Windows.Forms.DataGridView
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
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A BindingSource set to Filter keeps only the rows that match. Count and Position then refer
    ''' to the filtered list, so an index taken before filtering may point at a different row
    ''' afterwards.
    ''' </summary>
    Friend WithEvents GrupDersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GrupDersTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersTableAdapter
    Friend WithEvents GrupDersDataGridView As System.Windows.Forms.DataGridView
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
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MuhDersOgretmenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MuhDersOgretmenTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter
    ''' <summary>
    ''' Changing DataSource on a grid that has AutoGenerateColumns True can add columns for every
    ''' field. Declared columns with matching DataPropertyName values are kept, and the rest are
    ''' added beside them.
    ''' </summary>
    Friend WithEvents MuhDersOgretmenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A column object can sit in only one grid's Columns at a time. Adding the same
    ''' DataGridViewColumn instance to a second grid throws InvalidOperationException, so each grid
    ''' here needs its own column fields.
    ''' </summary>
    Friend WithEvents DGVGrupDers As System.Windows.Forms.DataGridView
    Friend WithEvents DGVGrupDersOgretmen As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Column names only need to be unique within the class. The gaps in the numbering are
    ''' harmless, and renaming one means updating every reference to it as well as any Cells lookup
    ''' by its Name.
    ''' </summary>
    Friend WithEvents Column26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column37 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Rows.Clear on an unbound grid removes every row, except that the blank new row stays when
    ''' AllowUserToAddRows is True. Rows.Count after clearing is then 1, not 0.
    ''' </summary>
    Friend WithEvents DGVGecici As System.Windows.Forms.DataGridView
    Friend WithEvents Column47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrupDersOgrenciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GrupDersOgrenciTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgrenciTableAdapter
    ''' <summary>
    ''' Deleting a row through a bound grid only marks the DataRow as Deleted. It leaves the
    ''' database until the adapter's Update runs, and reading fields of a Deleted row throws
    ''' DeletedRowInaccessibleException.
    ''' </summary>
    Friend WithEvents GrupDersOgrenciDataGridView As System.Windows.Forms.DataGridView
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
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Text box cells hold Object values. A number placed in one stays a number until formatted, so
    ''' comparing two cells' Values with = compares as Object and can differ from comparing their
    ''' displayed text.
    ''' </summary>
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column68 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A Label with AutoSize True resizes to its Text. Long text therefore grows the label rather
    ''' than clipping it, which can push it over neighbouring controls.
    ''' </summary>
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    ''' <summary>
    ''' A PictureBox takes no keyboard focus, so its Click reacts only to the mouse. Assigning a new
    ''' Image does not dispose the previous one.
    ''' </summary>
    Friend WithEvents Soru As System.Windows.Forms.PictureBox
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Label text must be set on the UI thread. A write from another thread raises
    ''' InvalidOperationException while cross-thread checks are on, which they are by default under
    ''' a debugger.
    ''' </summary>
    Friend WithEvents Zaman As System.Windows.Forms.Label
    ''' <summary>
    ''' PictureBox SizeMode decides whether the image is clipped, stretched or zoomed. A picture
    ''' larger than the control is clipped in Normal mode.
    ''' </summary>
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' This is the only check-box column declared here. Its cell Value stays Nothing until it is
    ''' set, and CBool(Nothing) gives False. An unticked box and an untouched one therefore read the
    ''' same.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' A check-box cell keeps its new value in edit state until the edit is committed.
    ''' CellValueChanged for a click fires only after the cell leaves edit mode, unless CommitEdit
    ''' is called from CurrentCellDirtyStateChanged.
    ''' </summary>
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Hiding a Panel hides all its child controls with it. A panel shown just before long work on
    ''' the UI thread is not painted until messages run again, so Refresh or Update is needed to
    ''' make it visible first.
    ''' </summary>
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' An animated GIF in a PictureBox advances frames only while the UI thread processes messages.
    ''' Blocking work on that thread freezes the animation.
    ''' </summary>
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Controls that overlap are drawn by z-order, and BringToFront or SendToBack changes it at run
    ''' time. The last control brought to front covers the others.
    ''' </summary>
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Panel clips its children to its own bounds. A child placed outside the panel's client area
    ''' is not drawn, and Docked children are laid out in reverse Controls order.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Anchor and Dock on these panels decide how they follow the form's size. A panel anchored
    ''' only Top and Left keeps its size when the form grows.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Labels inside a container move with it, because their Location is relative to their parent's
    ''' client area, not to the form.
    ''' </summary>
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only the MonthCalendar's SelectionStart and SelectionEnd give a range. SelectionEnd is never
    ''' earlier than SelectionStart, and both are dates without a time part.
    ''' </summary>
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar

#Region "SurukleBirak İş Yükü"
    ''' <summary>
    ''' GeciciMi is Public so another form can set it before this one is shown. A Boolean field
    ''' starts as False, so any code that never sets it gets the non-temporary path.
    ''' </summary>
    Public GeciciMi As Boolean ' +++++++++++++++++++ Bu Değer Geçici Taban ile Diğerlerini Birbirinden Ayırıyor ++++++++++++++++++++++

    ''' <summary>
    ''' Dim at class level makes these Private to the form. All three start at 0 and keep their
    ''' values between events, so whatever reads them sees the last value written, not a fresh one.
    ''' </summary>
    Dim X, Y, Eklenen As Integer
    ''' <summary>
    ''' Public, so other forms can read or set the range directly. Until assigned, both hold
    ''' Date.MinValue, which gives an empty range at the earliest possible date rather than an
    ''' error. Date also carries the time of day, so compare .Date values when only whole days
    ''' should count.
    ''' </summary>
    Public Kaynak_Bas, Kaynak_Bit As Date
#End Region

End Class
