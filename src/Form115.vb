' Declares the fields of a Windows Forms window whose controls, data sets, binding sources and
' table adapters the Windows Form Designer owns, plus a few public and private fields used by the
' hand-written part of the class. The data-access fields form two independent chains: a
' Database3DataSet with adapters for Ogrenciler, Saatler, Dersler and GrupDers rows, and a
' Database2DataSet with an adapter for Bilgiler rows. Each chain has its own TableAdapterManager.
' The constructor calls InitializeComponent first, so the controls exist before any other code
' touches them. Dispose releases the designer's component container before handing off to the base
' Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form115
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is WithEvents, so any Handles clause that names one of these fields is
    ''' rewired automatically whenever the field is reassigned.
    ''' </summary>
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Soru As System.Windows.Forms.PictureBox
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Start of the first data chain: the binding source, table adapter and manager that follow all
    ''' use types from Database3DataSet, so rows loaded through them share one in-memory data set.
    ''' </summary>
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents OgrencilerBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The adapter's type comes from Database3DataSetTableAdapters, which ties it to the same
    ''' database as Database3DataSet.
    ''' </summary>
    Friend WithEvents OgrencilerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter
    ''' <summary>
    ''' Manager for Database3DataSet's adapters; TableAdapterManager1 below serves the Database2
    ''' chain, so the two are not interchangeable.
    ''' </summary>
    Friend WithEvents TableAdapterManager As WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CheckBox26 As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' This grid's columns start with the checkbox column Secim, followed by four text columns
    ''' whose names match DataGridView1's Sinifi, Adi, Soyadi and OgrenciNo columns. They are still
    ''' separate column objects.
    ''' </summary>
    Friend WithEvents OgrencilerDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' A DataGridViewCheckBoxColumn, so its cells hold Boolean-style checked values rather than
    ''' text.
    ''' </summary>
    Friend WithEvents Secim As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SinifiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SoyadiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrenciNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Carries its own Sinifi, Adi, Soyadi and OgrenciNo column fields. Changing a column on one of
    ''' the two student grids does not affect the other.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Sinifi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Adi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Soyadi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrenciNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Start of the second data chain. Database2DataSet is a different generated type from
    ''' Database3DataSet, so its tables and adapters cannot be mixed with the first chain's.
    ''' </summary>
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents BilgilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BilgilerTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter
    ''' <summary>
    ''' Paired with BilgilerTableAdapter through the Database2DataSetTableAdapters namespace, unlike
    ''' TableAdapterManager above.
    ''' </summary>
    Friend WithEvents TableAdapterManager1 As WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents BilgilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Saatler, Dersler and GrupDers each follow the same pattern: a binding source, an adapter
    ''' from Database3DataSetTableAdapters, then a grid with its own run of numbered text columns.
    ''' </summary>
    Friend WithEvents SaatlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SaatlerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.SaatlerTableAdapter
    Friend WithEvents SaatlerDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' The numbered columns DataGridViewTextBoxColumn3 through 24 appear right after
    ''' SaatlerDataGridView, so their order matters when matching a column to its grid.
    ''' </summary>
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
    Friend WithEvents DerslerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DerslerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter
    Friend WithEvents DerslerDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' DataGridViewTextBoxColumn25 through 38 come right after DerslerDataGridView, and the next
    ''' run, 39 through 51, comes after GrupDersDataGridView.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents GrupDersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GrupDersTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersTableAdapter
    Friend WithEvents GrupDersDataGridView As System.Windows.Forms.DataGridView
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
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Column1 is a checkbox column and Column2 a text column. Unlike the numbered columns, their
    ''' declaration position does not place them next to a particular grid.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Public, so any code holding a reference to this form can read or set it. It starts at 0 on
    ''' every new instance.
    ''' </summary>
    Public SecilenMiktar As Integer
    ''' <summary>
    ''' Public flag that starts False on every new instance and stays False until some code assigns
    ''' it.
    ''' </summary>
    Public IslemYap As Boolean

    ''' <summary>
    ''' Class-level Dim fields are Private. FromArgb with three arguments gives fully opaque colors,
    ''' and this one is darker than SecAltRenk: (28,113,170) against (140,198,236).
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)
    ''' <summary>
    ''' A new Point is (0,0), the same as the structure's default value, so the explicit New changes
    ''' nothing at start-up.
    ''' </summary>
    Dim NewPoint As Point = New Point
    ''' <summary>
    ''' X and Y are private Integer fields that start at 0 and are separate from NewPoint's own X
    ''' and Y.
    ''' </summary>
    Dim X As Integer
    Dim Y As Integer

    ''' <summary>
    ''' InitializeComponent must run before any other setup in the constructor, because every
    ''' control field above is Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally ensures the base Form is always disposed, even if disposing the component
        ' container throws.
        Try
            ' The managed container is released only on an explicit Dispose (disposing = True).
            ' When the call comes from finalization, managed objects are left alone. The Nothing
            ' check covers forms that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing the same disposing flag keeps the base class's cleanup consistent with the
            ' path taken above.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
