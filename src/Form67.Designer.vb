<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form67
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label2 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet
        Me.BilgilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BilgilerTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter
        Me.TableAdapterManager = New WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager
        Me.BilgilerDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet
        Me.OgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenlerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter
        Me.TableAdapterManager1 = New WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager
        Me.MuhDersOgretmenTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter
        Me.MuhOgretmenOdemeTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhOgretmenOdemeTableAdapter
        Me.OgretmenlerDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MuhDersOgretmenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhDersOgretmenDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DersTarihi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MuhOgretmenOdemeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhOgretmenOdemeDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker4 = New System.Windows.Forms.DateTimePicker
        Me.Database1DataSet = New WindowsApplication1.Database1DataSet
        Me.SilinenOgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SilinenOgretmenlerTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.SilinenOgretmenlerTableAdapter
        Me.TableAdapterManager2 = New WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager
        Me.SilinenOgretmenlerDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GrupDersOgretmenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrupDersOgretmenTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter
        Me.GrupDersOgretmenDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGVOGRT = New System.Windows.Forms.DataGridView
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DGVMUH = New System.Windows.Forms.DataGridView
        Me.DersTrh = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Borccu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.YapilanOdemesi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Basligimiz = New System.Windows.Forms.Label
        Me.Soru = New System.Windows.Forms.PictureBox
        Me.Kapat = New System.Windows.Forms.PictureBox
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox
        Me.Zaman = New System.Windows.Forms.Label
        Me.Alt_Sol = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.BeklePanel = New System.Windows.Forms.Panel
        Me.y1 = New System.Windows.Forms.Label
        Me.BekleResmi = New System.Windows.Forms.PictureBox
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgretmenOdemeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgretmenOdemeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SilinenOgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SilinenOgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVOGRT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVMUH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.BeklePanel.SuspendLayout()
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(64, 530)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(756, 25)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "Ogretmenlerin Kalan Alacaklari Toplami :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridView1.Location = New System.Drawing.Point(64, 306)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(756, 221)
        Me.DataGridView1.TabIndex = 60
        '
        'Column1
        '
        Me.Column1.HeaderText = "Ogretmen No"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.HeaderText = "Adi ve Soyadi"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 150
        '
        'Column3
        '
        Me.Column3.HeaderText = "Bransi"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 90
        '
        'Column4
        '
        Me.Column4.HeaderText = "Toplam Alacak (₺)"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 130
        '
        'Column5
        '
        Me.Column5.HeaderText = "Yapilan Odemeler (₺)"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 135
        '
        'Column6
        '
        Me.Column6.HeaderText = "Kalan Alacak (₺)"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 130
        '
        'Database2DataSet
        '
        Me.Database2DataSet.DataSetName = "Database2DataSet"
        Me.Database2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BilgilerBindingSource
        '
        Me.BilgilerBindingSource.DataMember = "Bilgiler"
        Me.BilgilerBindingSource.DataSource = Me.Database2DataSet
        '
        'BilgilerTableAdapter
        '
        Me.BilgilerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ArsivTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BilgilerTableAdapter = Me.BilgilerTableAdapter
        Me.TableAdapterManager.BilgiSonTableAdapter = Nothing
        Me.TableAdapterManager.BranslarTableAdapter = Nothing
        Me.TableAdapterManager.DersKapatmaSinifTableAdapter = Nothing
        Me.TableAdapterManager.DersliklerTableAdapter = Nothing
        Me.TableAdapterManager.DigerGelirTurleriTableAdapter = Nothing
        Me.TableAdapterManager.DigerGiderTurleriTableAdapter = Nothing
        Me.TableAdapterManager.KonularTableAdapter = Nothing
        Me.TableAdapterManager.KullanicilarTableAdapter = Nothing
        Me.TableAdapterManager.OgrenciSiniflariTableAdapter = Nothing
        Me.TableAdapterManager.SozlesmelerTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.YetkilerTableAdapter = Nothing
        '
        'BilgilerDataGridView
        '
        Me.BilgilerDataGridView.AutoGenerateColumns = False
        Me.BilgilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BilgilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.BilgilerDataGridView.DataSource = Me.BilgilerBindingSource
        Me.BilgilerDataGridView.Location = New System.Drawing.Point(1323, 620)
        Me.BilgilerDataGridView.Name = "BilgilerDataGridView"
        Me.BilgilerDataGridView.Size = New System.Drawing.Size(20, 24)
        Me.BilgilerDataGridView.TabIndex = 62
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "BilgiKodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "BilgiKodu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Bilgi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Bilgi"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OgretmenlerBindingSource
        '
        Me.OgretmenlerBindingSource.DataMember = "Ogretmenler"
        Me.OgretmenlerBindingSource.DataSource = Me.Database3DataSet
        '
        'OgretmenlerTableAdapter
        '
        Me.OgretmenlerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.DanismanRaporTableAdapter = Nothing
        Me.TableAdapterManager1.DersKapatmaOgrTableAdapter = Nothing
        Me.TableAdapterManager1.DersKapatmaTableAdapter = Nothing
        Me.TableAdapterManager1.DerslerTableAdapter = Nothing
        Me.TableAdapterManager1.DigerGelirlerTableAdapter = Nothing
        Me.TableAdapterManager1.DigerGiderlerTableAdapter = Nothing
        Me.TableAdapterManager1.GrupAtamaTableAdapter = Nothing
        Me.TableAdapterManager1.GrupBirebirGeciciDersTableAdapter = Nothing
        Me.TableAdapterManager1.GrupDersOgrenciTableAdapter = Nothing
        Me.TableAdapterManager1.GrupDersOgretmenTableAdapter = Nothing
        Me.TableAdapterManager1.GrupDersTableAdapter = Nothing
        Me.TableAdapterManager1.GrupGeciciTableAdapter = Nothing
        Me.TableAdapterManager1.GruplarTableAdapter = Nothing
        Me.TableAdapterManager1.IslemGecmisiOgrenciTableAdapter = Nothing
        Me.TableAdapterManager1.IslemGecmisiOgretmenTableAdapter = Nothing
        Me.TableAdapterManager1.MuhDersOgrenciTableAdapter = Nothing
        Me.TableAdapterManager1.MuhDersOgretmenTableAdapter = Me.MuhDersOgretmenTableAdapter
        Me.TableAdapterManager1.MuhMakbuzTakipTableAdapter = Nothing
        Me.TableAdapterManager1.MuhOgrenciDetayTableAdapter = Nothing
        Me.TableAdapterManager1.MuhOgrenciOdemeTableAdapter = Nothing
        Me.TableAdapterManager1.MuhOgretmenOdemeTableAdapter = Me.MuhOgretmenOdemeTableAdapter
        Me.TableAdapterManager1.MuhOgretmenUcretleriTableAdapter = Nothing
        Me.TableAdapterManager1.NotlarTableAdapter = Nothing
        Me.TableAdapterManager1.OgrencilerTableAdapter = Nothing
        Me.TableAdapterManager1.OgretmenlerTableAdapter = Me.OgretmenlerTableAdapter
        Me.TableAdapterManager1.OgretmenTelTableAdapter = Nothing
        Me.TableAdapterManager1.SaatlerTableAdapter = Nothing
        Me.TableAdapterManager1.TaksitKalanBorclarTableAdapter = Nothing
        Me.TableAdapterManager1.TaksitOdemeleriTableAdapter = Nothing
        Me.TableAdapterManager1.TaksitPlanlariTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MuhDersOgretmenTableAdapter
        '
        Me.MuhDersOgretmenTableAdapter.ClearBeforeFill = True
        '
        'MuhOgretmenOdemeTableAdapter
        '
        Me.MuhOgretmenOdemeTableAdapter.ClearBeforeFill = True
        '
        'OgretmenlerDataGridView
        '
        Me.OgretmenlerDataGridView.AllowUserToAddRows = False
        Me.OgretmenlerDataGridView.AutoGenerateColumns = False
        Me.OgretmenlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgretmenlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.OgretmenlerDataGridView.DataSource = Me.OgretmenlerBindingSource
        Me.OgretmenlerDataGridView.Location = New System.Drawing.Point(1299, 620)
        Me.OgretmenlerDataGridView.Name = "OgretmenlerDataGridView"
        Me.OgretmenlerDataGridView.Size = New System.Drawing.Size(16, 20)
        Me.OgretmenlerDataGridView.TabIndex = 62
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "OgretmenKodu"
        Me.DataGridViewTextBoxColumn3.HeaderText = "OgretmenKodu"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Adi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Adi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Soyadi"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Soyadi"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Bransi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Bransi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'MuhDersOgretmenBindingSource
        '
        Me.MuhDersOgretmenBindingSource.DataMember = "MuhDersOgretmen"
        Me.MuhDersOgretmenBindingSource.DataSource = Me.Database3DataSet
        '
        'MuhDersOgretmenDataGridView
        '
        Me.MuhDersOgretmenDataGridView.AllowUserToAddRows = False
        Me.MuhDersOgretmenDataGridView.AutoGenerateColumns = False
        Me.MuhDersOgretmenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhDersOgretmenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DersTarihi})
        Me.MuhDersOgretmenDataGridView.DataSource = Me.MuhDersOgretmenBindingSource
        Me.MuhDersOgretmenDataGridView.Location = New System.Drawing.Point(1323, 594)
        Me.MuhDersOgretmenDataGridView.Name = "MuhDersOgretmenDataGridView"
        Me.MuhDersOgretmenDataGridView.Size = New System.Drawing.Size(21, 20)
        Me.MuhDersOgretmenDataGridView.TabIndex = 62
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn9.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Alacagi"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Alacagi"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DersTarihi
        '
        Me.DersTarihi.DataPropertyName = "DersTarihi"
        Me.DersTarihi.HeaderText = "DersTarihi"
        Me.DersTarihi.Name = "DersTarihi"
        '
        'MuhOgretmenOdemeBindingSource
        '
        Me.MuhOgretmenOdemeBindingSource.DataMember = "MuhOgretmenOdeme"
        Me.MuhOgretmenOdemeBindingSource.DataSource = Me.Database3DataSet
        '
        'MuhOgretmenOdemeDataGridView
        '
        Me.MuhOgretmenOdemeDataGridView.AllowUserToAddRows = False
        Me.MuhOgretmenOdemeDataGridView.AutoGenerateColumns = False
        Me.MuhOgretmenOdemeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhOgretmenOdemeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn20})
        Me.MuhOgretmenOdemeDataGridView.DataSource = Me.MuhOgretmenOdemeBindingSource
        Me.MuhOgretmenOdemeDataGridView.Location = New System.Drawing.Point(1299, 594)
        Me.MuhOgretmenOdemeDataGridView.Name = "MuhOgretmenOdemeDataGridView"
        Me.MuhOgretmenOdemeDataGridView.Size = New System.Drawing.Size(18, 17)
        Me.MuhOgretmenOdemeDataGridView.TabIndex = 62
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn18.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "OdemeTutari"
        Me.DataGridViewTextBoxColumn20.HeaderText = "OdemeTutari"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(306, 121)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(173, 17)
        Me.CheckBox4.TabIndex = 237
        Me.CheckBox4.Text = "Grup Ders Alacaklarini Hesapla"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(306, 85)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(165, 17)
        Me.CheckBox3.TabIndex = 236
        Me.CheckBox3.Text = "1-1 Ders Alacaklarini Hesapla"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(18, 78)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(231, 30)
        Me.CheckBox2.TabIndex = 235
        Me.CheckBox2.Text = "1-1 Dersler Icin, Sadece Ogrenci Yoklamasi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """GELDI"" Olan Dersle" & _
            "ri Hesapla"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(18, 114)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(221, 30)
        Me.CheckBox1.TabIndex = 234
        Me.CheckBox1.Text = "Kaydi Silinmis Ogretmenlerin de Alacaklari" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Varsa Hesaba Kat"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(267, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 13)
        Me.Label9.TabIndex = 107
        Me.Label9.Text = "Derslerin Bitisi :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(67, 26)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(127, 13)
        Me.Label10.TabIndex = 106
        Me.Label10.Text = "Derslerin Baslangici :"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Location = New System.Drawing.Point(70, 42)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker3.TabIndex = 105
        '
        'DateTimePicker4
        '
        Me.DateTimePicker4.Location = New System.Drawing.Point(270, 42)
        Me.DateTimePicker4.Name = "DateTimePicker4"
        Me.DateTimePicker4.Size = New System.Drawing.Size(160, 20)
        Me.DateTimePicker4.TabIndex = 104
        '
        'Database1DataSet
        '
        Me.Database1DataSet.DataSetName = "Database1DataSet"
        Me.Database1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SilinenOgretmenlerBindingSource
        '
        Me.SilinenOgretmenlerBindingSource.DataMember = "SilinenOgretmenler"
        Me.SilinenOgretmenlerBindingSource.DataSource = Me.Database1DataSet
        '
        'SilinenOgretmenlerTableAdapter
        '
        Me.SilinenOgretmenlerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.IslemGecmisiOgrenciYeniTableAdapter = Nothing
        Me.TableAdapterManager2.IslemGecmisiOgretmenYeniTableAdapter = Nothing
        Me.TableAdapterManager2.SilinenOgrencilerTableAdapter = Nothing
        Me.TableAdapterManager2.SilinenOgretmenlerTableAdapter = Me.SilinenOgretmenlerTableAdapter
        Me.TableAdapterManager2.UcretHatirlaBirebirTableAdapter = Nothing
        Me.TableAdapterManager2.UcretHatirlaGrupOgretmenTableAdapter = Nothing
        Me.TableAdapterManager2.UcretHatirlaGrupTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager2.YanBranslarTableAdapter = Nothing
        '
        'SilinenOgretmenlerDataGridView
        '
        Me.SilinenOgretmenlerDataGridView.AllowUserToAddRows = False
        Me.SilinenOgretmenlerDataGridView.AutoGenerateColumns = False
        Me.SilinenOgretmenlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SilinenOgretmenlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.SilinenOgretmenlerDataGridView.DataSource = Me.SilinenOgretmenlerBindingSource
        Me.SilinenOgretmenlerDataGridView.Location = New System.Drawing.Point(1349, 620)
        Me.SilinenOgretmenlerDataGridView.Name = "SilinenOgretmenlerDataGridView"
        Me.SilinenOgretmenlerDataGridView.Size = New System.Drawing.Size(17, 22)
        Me.SilinenOgretmenlerDataGridView.TabIndex = 236
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "OgretmenKodu"
        Me.DataGridViewTextBoxColumn7.HeaderText = "OgretmenKodu"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Adi"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Adi"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Soyadi"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Soyadi"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Bransi"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Bransi"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'GrupDersOgretmenBindingSource
        '
        Me.GrupDersOgretmenBindingSource.DataMember = "GrupDersOgretmen"
        Me.GrupDersOgretmenBindingSource.DataSource = Me.Database3DataSet
        '
        'GrupDersOgretmenTableAdapter
        '
        Me.GrupDersOgretmenTableAdapter.ClearBeforeFill = True
        '
        'GrupDersOgretmenDataGridView
        '
        Me.GrupDersOgretmenDataGridView.AllowUserToAddRows = False
        Me.GrupDersOgretmenDataGridView.AutoGenerateColumns = False
        Me.GrupDersOgretmenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrupDersOgretmenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn23})
        Me.GrupDersOgretmenDataGridView.DataSource = Me.GrupDersOgretmenBindingSource
        Me.GrupDersOgretmenDataGridView.Location = New System.Drawing.Point(1350, 595)
        Me.GrupDersOgretmenDataGridView.Name = "GrupDersOgretmenDataGridView"
        Me.GrupDersOgretmenDataGridView.Size = New System.Drawing.Size(22, 19)
        Me.GrupDersOgretmenDataGridView.TabIndex = 236
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Tarih"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Tarih"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Alacagi"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Alacagi"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DGVOGRT
        '
        Me.DGVOGRT.AllowUserToAddRows = False
        Me.DGVOGRT.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVOGRT.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.Column8, Me.Column9, Me.Column10})
        Me.DGVOGRT.Location = New System.Drawing.Point(1274, 620)
        Me.DGVOGRT.Name = "DGVOGRT"
        Me.DGVOGRT.Size = New System.Drawing.Size(19, 20)
        Me.DGVOGRT.TabIndex = 237
        '
        'Column7
        '
        Me.Column7.HeaderText = "kodu"
        Me.Column7.Name = "Column7"
        '
        'Column8
        '
        Me.Column8.HeaderText = "adi"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = "soyadi"
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        Me.Column10.HeaderText = "bransi"
        Me.Column10.Name = "Column10"
        '
        'DGVMUH
        '
        Me.DGVMUH.AllowUserToAddRows = False
        Me.DGVMUH.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVMUH.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DersTrh, Me.Borccu, Me.YapilanOdemesi})
        Me.DGVMUH.Location = New System.Drawing.Point(1274, 594)
        Me.DGVMUH.Name = "DGVMUH"
        Me.DGVMUH.Size = New System.Drawing.Size(19, 20)
        Me.DGVMUH.TabIndex = 238
        '
        'DersTrh
        '
        Me.DersTrh.HeaderText = "DersTrh"
        Me.DersTrh.Name = "DersTrh"
        '
        'Borccu
        '
        Me.Borccu.HeaderText = "Alacagi"
        Me.Borccu.Name = "Borccu"
        '
        'YapilanOdemesi
        '
        Me.YapilanOdemesi.HeaderText = "YapilanOdemesi"
        Me.YapilanOdemesi.Name = "YapilanOdemesi"
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(64, 3)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(162, 16)
        Me.Basligimiz.TabIndex = 246
        Me.Basligimiz.Text = "Alacagi Olan Ogretmenler"
        Me.Basligimiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Soru
        '
        Me.Soru.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Soru.Image = My.Resources.Resources.PencereButonSoruPasif
        Me.Soru.Location = New System.Drawing.Point(183, 18)
        Me.Soru.Name = "Soru"
        Me.Soru.Size = New System.Drawing.Size(14, 14)
        Me.Soru.TabIndex = 244
        Me.Soru.TabStop = False
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(183, 0)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.TabIndex = 243
        Me.Kapat.TabStop = False
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = My.Resources.Resources.PencereUstOrta
        Me.Baslik_Orta.Location = New System.Drawing.Point(40, 1)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(90, 31)
        Me.Baslik_Orta.TabIndex = 245
        Me.Baslik_Orta.TabStop = False
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(129, 1)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabIndex = 242
        Me.Baslik_Sag.TabStop = False
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = My.Resources.Resources.PencereUstSol
        Me.Baslik_Sol.Location = New System.Drawing.Point(0, 1)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.TabIndex = 241
        Me.Baslik_Sol.TabStop = False
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Location = New System.Drawing.Point(-1, 635)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.TabIndex = 247
        Me.Zaman.Text = "Label1"
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(-4, 633)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabIndex = 248
        Me.Alt_Sol.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox7.Location = New System.Drawing.Point(190, 287)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox7.TabIndex = 328
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox8.Location = New System.Drawing.Point(190, 71)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(7, 216)
        Me.PictureBox8.TabIndex = 327
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox9.Location = New System.Drawing.Point(685, 287)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox9.TabIndex = 326
        Me.PictureBox9.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox28.Location = New System.Drawing.Point(200, 287)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(485, 10)
        Me.PictureBox28.TabIndex = 325
        Me.PictureBox28.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(236, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 18)
        Me.Label1.TabIndex = 321
        Me.Label1.Text = "Listeleme Secenekleri"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox29.Location = New System.Drawing.Point(675, 43)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox29.TabIndex = 324
        Me.PictureBox29.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox30.Location = New System.Drawing.Point(231, 43)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(444, 21)
        Me.PictureBox30.TabIndex = 323
        Me.PictureBox30.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox31.Location = New System.Drawing.Point(190, 38)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox31.TabIndex = 322
        Me.PictureBox31.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel32)
        Me.Panel2.Controls.Add(Me.CheckBox4)
        Me.Panel2.Controls.Add(Me.CheckBox3)
        Me.Panel2.Controls.Add(Me.DateTimePicker4)
        Me.Panel2.Controls.Add(Me.CheckBox2)
        Me.Panel2.Controls.Add(Me.DateTimePicker3)
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Location = New System.Drawing.Point(197, 64)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(498, 226)
        Me.Panel2.TabIndex = 320
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Label3)
        Me.Panel32.Location = New System.Drawing.Point(100, 164)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(297, 36)
        Me.Panel32.TabIndex = 332
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Image = My.Resources.Resources.ikn_guncelle24
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(1, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(293, 32)
        Me.Label3.TabIndex = 330
        Me.Label3.Text = "LISTEYI GUNCELLE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Image = My.Resources.Resources.ikn_yazdir32
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(221, 570)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(218, 38)
        Me.Label4.TabIndex = 329
        Me.Label4.Text = "          Baski Onizleme ve Yazdirma"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Image = My.Resources.Resources.ikn_excel32
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(445, 570)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(218, 38)
        Me.Label5.TabIndex = 331
        Me.Label5.Text = "          Tabloyu Excele Aktar"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BeklePanel
        '
        Me.BeklePanel.BackColor = System.Drawing.Color.Transparent
        Me.BeklePanel.Controls.Add(Me.y1)
        Me.BeklePanel.Controls.Add(Me.BekleResmi)
        Me.BeklePanel.Location = New System.Drawing.Point(361, 246)
        Me.BeklePanel.Name = "BeklePanel"
        Me.BeklePanel.Size = New System.Drawing.Size(162, 162)
        Me.BeklePanel.TabIndex = 332
        '
        'y1
        '
        Me.y1.BackColor = System.Drawing.Color.White
        Me.y1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.y1.Location = New System.Drawing.Point(61, 126)
        Me.y1.Name = "y1"
        Me.y1.Size = New System.Drawing.Size(40, 20)
        Me.y1.TabIndex = 204
        Me.y1.Text = "% 0"
        Me.y1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BekleResmi
        '
        Me.BekleResmi.Image = My.Resources.Resources.Bekle
        Me.BekleResmi.Location = New System.Drawing.Point(0, 0)
        Me.BekleResmi.Name = "BekleResmi"
        Me.BekleResmi.Size = New System.Drawing.Size(162, 162)
        Me.BekleResmi.TabIndex = 203
        Me.BekleResmi.TabStop = False
        '
        'Form67
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(885, 654)
        Me.Controls.Add(Me.BeklePanel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Soru)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.DGVMUH)
        Me.Controls.Add(Me.DGVOGRT)
        Me.Controls.Add(Me.GrupDersOgretmenDataGridView)
        Me.Controls.Add(Me.SilinenOgretmenlerDataGridView)
        Me.Controls.Add(Me.MuhOgretmenOdemeDataGridView)
        Me.Controls.Add(Me.MuhDersOgretmenDataGridView)
        Me.Controls.Add(Me.OgretmenlerDataGridView)
        Me.Controls.Add(Me.BilgilerDataGridView)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form67"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alacagi Olan Ogretmenler"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgretmenOdemeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgretmenOdemeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SilinenOgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SilinenOgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVOGRT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVMUH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.BeklePanel.ResumeLayout(False)
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents BilgilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BilgilerTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents BilgilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter
    Friend WithEvents TableAdapterManager1 As WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager
    Friend WithEvents OgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MuhDersOgretmenTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter
    Friend WithEvents MuhDersOgretmenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MuhOgretmenOdemeTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhOgretmenOdemeTableAdapter
    Friend WithEvents MuhDersOgretmenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MuhOgretmenOdemeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MuhOgretmenOdemeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Database1DataSet As WindowsApplication1.Database1DataSet
    Friend WithEvents SilinenOgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SilinenOgretmenlerTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.SilinenOgretmenlerTableAdapter
    Friend WithEvents TableAdapterManager2 As WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents SilinenOgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrupDersOgretmenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GrupDersOgretmenTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter
    Friend WithEvents GrupDersOgretmenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DGVOGRT As System.Windows.Forms.DataGridView
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGVMUH As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DersTarihi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DersTrh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Borccu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YapilanOdemesi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Soru As System.Windows.Forms.PictureBox
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents y1 As System.Windows.Forms.Label
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
End Class
