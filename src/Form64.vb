' Designer half of a Windows Forms window that holds several grids, labels, two date pickers,
' panels and many picture boxes, plus two typed datasets (Database3DataSet with its Ogrenciler
' adapter, and Database2DataSet with its Bilgiler adapter), each with its own binding source and
' TableAdapterManager. The constructor calls InitializeComponent, which creates and lays out these
' controls. Dispose tears down the designer's component container before the base form. A few
' plain fields hold a point, two integer coordinates and two preset colours for use by the rest of
' the class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form64
    Inherits System.Windows.Forms.Form

    'Form, Windows Form Tasarımcısının Dosya Silmesini Engelliyor 
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base disposal run even if disposing the container throws, so the
        ' form's own resources are still released.
        Try
            ' disposing is True only on an explicit Dispose call, not during finalization, when
            ' other managed objects may already be gone; the Nothing check skips forms whose
            ' container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs last so the container's components are released before the form they belong to.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form Tasarımcısı için Gerekli
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the other part of this class attach handlers to these
    ''' controls. Each field stays Nothing until InitializeComponent assigns it.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgrencilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The binding source sits between the Ogrenciler table in Database3DataSet and any grid bound
    ''' to it, so position and edits pass through it rather than directly to the table.
    ''' </summary>
    Friend WithEvents OgrencilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Label11 As Label
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Label3 As Label
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The TableAdapterManager coordinates saves across the adapters of one dataset.
    ''' Database3DataSet and Database2DataSet each have their own manager, so a save through one
    ''' does not touch the other.
    ''' </summary>
    Friend WithEvents TableAdapterManager As WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager
    Friend WithEvents OgrencilerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents BilgilerDataGridView As DataGridView
    ''' <summary>
    ''' This binding source plays the same role for the Bilgiler table of Database2DataSet, kept
    ''' separate from the Ogrenciler binding above.
    ''' </summary>
    Friend WithEvents BilgilerBindingSource As BindingSource
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents TableAdapterManager1 As WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents BilgilerTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Sinifi As DataGridViewTextBoxColumn
    Friend WithEvents Mevcudu As DataGridViewTextBoxColumn
    Friend WithEvents Label9 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents DateTimePicker2 As DateTimePicker
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Basligimiz As Label
    Friend WithEvents Kapat As PictureBox
    Friend WithEvents Baslik_Orta As PictureBox
    Friend WithEvents Baslik_Sag As PictureBox
    Friend WithEvents Baslik_Sol As PictureBox
    Friend WithEvents Zaman As Label
    Friend WithEvents Alt_Sol As PictureBox
    Friend WithEvents PictureBox13 As PictureBox
    Friend WithEvents PictureBox14 As PictureBox
    Friend WithEvents PictureBox15 As PictureBox
    Friend WithEvents PictureBox16 As PictureBox
    Friend WithEvents Label15 As Label
    Friend WithEvents PictureBox17 As PictureBox
    Friend WithEvents PictureBox18 As PictureBox
    Friend WithEvents PictureBox19 As PictureBox
    Friend WithEvents Panel6 As Panel
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox10 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents PictureBox11 As PictureBox
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents PictureBox20 As PictureBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox21 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox22 As PictureBox
    Friend WithEvents PictureBox23 As PictureBox
    Friend WithEvents PictureBox24 As PictureBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
    Friend WithEvents PictureBox9 As PictureBox
    Friend WithEvents PictureBox25 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents PictureBox26 As PictureBox
    Friend WithEvents PictureBox27 As PictureBox
    Friend WithEvents PictureBox28 As PictureBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents BeklePanel As Panel
    Friend WithEvents BekleResmi As PictureBox
    Friend WithEvents BeklePanel2 As Panel
    Friend WithEvents PictureBox29 As PictureBox
    Friend WithEvents y1 As Label
    Friend WithEvents y2 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Panel4 As Panel

    Dim NewPoint As New Point  'Tıkladığımız yeri almak için gerekli değişkenler
    ''' <summary>
    ''' FromArgb with three arguments sets alpha to 255, so both colours are fully opaque. Each
    ''' channel of the alt colour (140, 198, 236) is higher than the matching channel of the main
    ''' colour (28, 113, 170), so the alt colour is the lighter of the two.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170) 'Secilen ana renk
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236) 'Secilen alt renk
    ''' <summary>
    ''' X and Y start at 0 and, like NewPoint, are only assigned by code in the other part of this
    ''' class.
    ''' </summary>
    Dim X As Integer
    Dim Y As Integer

    ''' <summary>
    ''' InitializeComponent must run before any other code touches the control fields, because until
    ''' then every one of them is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
