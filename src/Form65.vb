' Form65 is a Windows Forms window that declares its components as fields: two typed datasets,
' Database3DataSet and Database2DataSet, with paired BindingSource and TableAdapter fields for
' tables such as MuhOgrenciOdeme, MuhOgretmenOdeme, Bilgiler, Ogrenciler, Ogretmenler,
' TaksitOdemeleri, DigerGelirler and DigerGiderler, plus grids, text boxes, check boxes, date
' pickers, labels, panels and picture boxes. The constructor runs InitializeComponent, which must
' finish before any of these fields is used. Public fields such as GeciciMi, SecilenMiktar and
' IslemYap hold state that other code can set and read. Dispose releases the components container
' and then hands off to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form65
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form is disposed even if disposing the components
        ' container throws.
        Try
            ' When disposing is False, the call comes from the finalizer, where other managed
            ' objects must not be touched. The Nothing check covers a form whose components
            ' container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base class frees the window handle and disposes its child controls. Skipping
            ' this would leak native window resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every WithEvents field lets a Sub in this class attach to it with a Handles clause.
    ''' Assigning a new object to such a field detaches those handlers from the old object and
    ''' attaches them to the new one.
    ''' </summary>
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    ''' <summary>
    ''' Each BindingSource sits between a table of a dataset and the controls bound to it. It tracks
    ''' the current row and passes edits back to that table.
    ''' </summary>
    Friend WithEvents MuhOgrenciOdemeBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A TableAdapter fills its table in Database3DataSet from the database and writes changes
    ''' back, one adapter per table.
    ''' </summary>
    Friend WithEvents MuhOgrenciOdemeTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciOdemeTableAdapter
    ''' <summary>
    ''' This manager belongs to the Database3DataSetTableAdapters namespace and coordinates updates
    ''' across that dataset's adapters.
    ''' </summary>
    Friend WithEvents TableAdapterManager As WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager
    Friend WithEvents MuhOgretmenOdemeTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhOgretmenOdemeTableAdapter
    Friend WithEvents MuhOgretmenOdemeBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This is a second, separate typed dataset. Its tables and adapters come from
    ''' Database2DataSetTableAdapters, so they cannot be mixed with those of Database3DataSet.
    ''' </summary>
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents BilgilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BilgilerTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter
    ''' <summary>
    ''' This field has the same type name as TableAdapterManager but lives in the Database2DataSet
    ''' namespace. The two managers are different types and are not interchangeable.
    ''' </summary>
    Friend WithEvents TableAdapterManager1 As WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents OgrencilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgrencilerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter
    Friend WithEvents TaksitOdemeleriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaksitOdemeleriTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.TaksitOdemeleriTableAdapter
    Friend WithEvents DigerGelirlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DigerGelirlerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.DigerGelirlerTableAdapter
    Friend WithEvents DigerGiderlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DigerGiderlerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.DigerGiderlerTableAdapter
    ''' <summary>
    ''' DigerGiderKalemTop, DigerGelirKalemTop, DigerGelirTut and DigerGiderTut are separate grids
    ''' from the DigerGelirlerDataGridView and DigerGiderlerDataGridView declared further down.
    ''' </summary>
    Friend WithEvents DigerGiderKalemTop As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DigerGelirKalemTop As System.Windows.Forms.DataGridView
    Friend WithEvents KalemAdi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tutari As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents DigerGelirTut As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GelirTuru As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DigerGiderTut As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KayitKodu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DigerGiderlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DigerGelirlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MuhOgrenciOdemeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Both pickers hold a DateTime value that reads the current date and time until something
    ''' changes it.
    ''' </summary>
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MuhOgretmenOdemeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TaksitOdemeleriDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BransiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SoyadiTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AdiTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SinifiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SoyadiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdiTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' BilgilerDataGridView is one of several grids here. The text box fields below it are separate
    ''' controls and have no link to its columns by declaration.
    ''' </summary>
    Friend WithEvents BilgilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PesinKart As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Adi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Soyadi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sinifi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    ''' <summary>
    ''' Kapat and the Baslik and Alt picture boxes are plain PictureBox controls. Any click behavior
    ''' would come from Handles clauses on these WithEvents fields.
    ''' </summary>
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' DataGridViewCheckBoxColumn1 and Column1 are check box columns. Their cell values are
    ''' Boolean-like and may also be Nothing for a new row.
    ''' </summary>
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' BeklePanel and BekleResmi are ordinary Panel and PictureBox fields. Showing or hiding them
    ''' is done through their Visible property.
    ''' </summary>
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents Panel32 As System.Windows.Forms.Panel

    ''' <summary>
    ''' This Boolean is False until another piece of code sets it. Because it is Public, any code
    ''' holding the form can change it at any time.
    ''' </summary>
    Public GeciciMi As Boolean
    ''' <summary>
    ''' Dim at class level makes these fields Private. Point is a structure, so New Point starts at
    ''' (0, 0), and X and Y start at 0.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer

    ''' <summary>
    ''' Both Integer fields start at 0, so reading one before it is assigned returns 0 rather than
    ''' failing. As Integer they cannot hold fractional amounts; a Double assigned to them under
    ''' Option Strict Off is rounded.
    ''' </summary>
    Public SecilenMiktar As Integer
    Public SecilenMiktar2 As Integer
    ''' <summary>
    ''' Both flags start False, so code that checks them before any assignment sees False.
    ''' </summary>
    Public IslemYap As Boolean
    Public IslemYap2 As Boolean

    ''' <summary>
    ''' FromArgb with three arguments gives a fully opaque color (alpha 255). For example,
    ''' SecAnaRenk has red 28, green 113 and blue 170. Both colors are Private instance fields fixed
    ''' when the form is constructed.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)

    ''' <summary>
    ''' Every designer-declared control field is Nothing until InitializeComponent creates it. Any
    ''' code added to this constructor that touches those fields must therefore come after that
    ''' call, or it will throw a NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
