Partial Class Form64
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container()
Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form64))
Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.OgrencilerDataGridView = New System.Windows.Forms.DataGridView()
Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.OgrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
Me.Label11 = New System.Windows.Forms.Label()
Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.Label3 = New System.Windows.Forms.Label()
Me.DataGridView3 = New System.Windows.Forms.DataGridView()
Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.TableAdapterManager = New WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager()
Me.OgrencilerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter()
Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.BilgilerDataGridView = New System.Windows.Forms.DataGridView()
Me.BilgilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
Me.TableAdapterManager1 = New WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager()
Me.BilgilerTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter()
Me.Label7 = New System.Windows.Forms.Label()
Me.Label8 = New System.Windows.Forms.Label()
Me.DataGridView2 = New System.Windows.Forms.DataGridView()
Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.Label6 = New System.Windows.Forms.Label()
Me.Label5 = New System.Windows.Forms.Label()
Me.DataGridView1 = New System.Windows.Forms.DataGridView()
Me.Sinifi = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.Mevcudu = New System.Windows.Forms.DataGridViewTextBoxColumn()
Me.Label9 = New System.Windows.Forms.Label()
Me.Label13 = New System.Windows.Forms.Label()
Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
Me.Basligimiz = New System.Windows.Forms.Label()
Me.Kapat = New System.Windows.Forms.PictureBox()
Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
Me.Zaman = New System.Windows.Forms.Label()
Me.Alt_Sol = New System.Windows.Forms.PictureBox()
Me.PictureBox13 = New System.Windows.Forms.PictureBox()
Me.PictureBox14 = New System.Windows.Forms.PictureBox()
Me.PictureBox15 = New System.Windows.Forms.PictureBox()
Me.PictureBox16 = New System.Windows.Forms.PictureBox()
Me.Label15 = New System.Windows.Forms.Label()
Me.PictureBox17 = New System.Windows.Forms.PictureBox()
Me.PictureBox18 = New System.Windows.Forms.PictureBox()
Me.PictureBox19 = New System.Windows.Forms.PictureBox()
Me.Panel6 = New System.Windows.Forms.Panel()
Me.Label12 = New System.Windows.Forms.Label()
Me.Label10 = New System.Windows.Forms.Label()
Me.PictureBox4 = New System.Windows.Forms.PictureBox()
Me.PictureBox5 = New System.Windows.Forms.PictureBox()
Me.PictureBox6 = New System.Windows.Forms.PictureBox()
Me.PictureBox10 = New System.Windows.Forms.PictureBox()
Me.Label4 = New System.Windows.Forms.Label()
Me.PictureBox11 = New System.Windows.Forms.PictureBox()
Me.PictureBox12 = New System.Windows.Forms.PictureBox()
Me.PictureBox20 = New System.Windows.Forms.PictureBox()
Me.Panel2 = New System.Windows.Forms.Panel()
Me.Panel4 = New System.Windows.Forms.Panel()
Me.Label16 = New System.Windows.Forms.Label()
Me.Label14 = New System.Windows.Forms.Label()
Me.PictureBox1 = New System.Windows.Forms.PictureBox()
Me.PictureBox2 = New System.Windows.Forms.PictureBox()
Me.PictureBox3 = New System.Windows.Forms.PictureBox()
Me.PictureBox21 = New System.Windows.Forms.PictureBox()
Me.Label1 = New System.Windows.Forms.Label()
Me.PictureBox22 = New System.Windows.Forms.PictureBox()
Me.PictureBox23 = New System.Windows.Forms.PictureBox()
Me.PictureBox24 = New System.Windows.Forms.PictureBox()
Me.Panel1 = New System.Windows.Forms.Panel()
Me.Label17 = New System.Windows.Forms.Label()
Me.BeklePanel = New System.Windows.Forms.Panel()
Me.y1 = New System.Windows.Forms.Label()
Me.BekleResmi = New System.Windows.Forms.PictureBox()
Me.PictureBox7 = New System.Windows.Forms.PictureBox()
Me.PictureBox8 = New System.Windows.Forms.PictureBox()
Me.PictureBox9 = New System.Windows.Forms.PictureBox()
Me.PictureBox25 = New System.Windows.Forms.PictureBox()
Me.Label2 = New System.Windows.Forms.Label()
Me.PictureBox26 = New System.Windows.Forms.PictureBox()
Me.PictureBox27 = New System.Windows.Forms.PictureBox()
Me.PictureBox28 = New System.Windows.Forms.PictureBox()
Me.Panel3 = New System.Windows.Forms.Panel()
Me.Label18 = New System.Windows.Forms.Label()
Me.BeklePanel2 = New System.Windows.Forms.Panel()
Me.y2 = New System.Windows.Forms.Label()
Me.PictureBox29 = New System.Windows.Forms.PictureBox()
CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
Me.Panel6.SuspendLayout()
CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
Me.Panel2.SuspendLayout()
Me.Panel4.SuspendLayout()
CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
Me.Panel1.SuspendLayout()
Me.BeklePanel.SuspendLayout()
CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
Me.Panel3.SuspendLayout()
Me.BeklePanel2.SuspendLayout()
CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'DataGridViewTextBoxColumn2
'
Me.DataGridViewTextBoxColumn2.DataPropertyName = "Adi"
Me.DataGridViewTextBoxColumn2.HeaderText = "Adi"
Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
'
'DataGridViewTextBoxColumn3
'
Me.DataGridViewTextBoxColumn3.DataPropertyName = "Soyadi"
Me.DataGridViewTextBoxColumn3.HeaderText = "Soyadi"
Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
'
'DataGridViewTextBoxColumn1
'
Me.DataGridViewTextBoxColumn1.DataPropertyName = "OgrenciNo"
Me.DataGridViewTextBoxColumn1.HeaderText = "OgrenciNo"
Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
'
'DataGridViewTextBoxColumn4
'
Me.DataGridViewTextBoxColumn4.DataPropertyName = "Sinifi"
Me.DataGridViewTextBoxColumn4.HeaderText = "Sinifi"
Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
'
'DataGridViewTextBoxColumn7
'
Me.DataGridViewTextBoxColumn7.DataPropertyName = "CezaBitis"
Me.DataGridViewTextBoxColumn7.HeaderText = "CezaBitis"
Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
'
'DataGridViewTextBoxColumn5
'
Me.DataGridViewTextBoxColumn5.DataPropertyName = "DersHakki"
Me.DataGridViewTextBoxColumn5.HeaderText = "DersHakki"
Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
'
'OgrencilerDataGridView
'
Me.OgrencilerDataGridView.AllowUserToAddRows = False
Me.OgrencilerDataGridView.AutoGenerateColumns = False
Me.OgrencilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.OgrencilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
Me.OgrencilerDataGridView.DataSource = Me.OgrencilerBindingSource
Me.OgrencilerDataGridView.Location = New System.Drawing.Point(1247, 284)
Me.OgrencilerDataGridView.Name = "OgrencilerDataGridView"
Me.OgrencilerDataGridView.Size = New System.Drawing.Size(40, 33)
Me.OgrencilerDataGridView.TabIndex = 174
'
'DataGridViewTextBoxColumn6
'
Me.DataGridViewTextBoxColumn6.DataPropertyName = "CezaBaslangic"
Me.DataGridViewTextBoxColumn6.HeaderText = "CezaBaslangic"
Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
'
'DataGridViewTextBoxColumn8
'
Me.DataGridViewTextBoxColumn8.DataPropertyName = "AldigiDers"
Me.DataGridViewTextBoxColumn8.HeaderText = "AldigiDers"
Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
'
'DataGridViewTextBoxColumn9
'
Me.DataGridViewTextBoxColumn9.DataPropertyName = "IleriTarihDersSiniri"
Me.DataGridViewTextBoxColumn9.HeaderText = "IleriTarihDersSiniri"
Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
'
'DataGridViewTextBoxColumn10
'
Me.DataGridViewTextBoxColumn10.DataPropertyName = "OdemeTuru"
Me.DataGridViewTextBoxColumn10.HeaderText = "OdemeTuru"
Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
'
'DataGridViewTextBoxColumn11
'
Me.DataGridViewTextBoxColumn11.DataPropertyName = "TaksitPlaniVarmi"
Me.DataGridViewTextBoxColumn11.HeaderText = "TaksitPlaniVarmi"
Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
'
'DataGridViewTextBoxColumn12
'
Me.DataGridViewTextBoxColumn12.DataPropertyName = "KayitTarihi"
Me.DataGridViewTextBoxColumn12.HeaderText = "KayitTarihi"
Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
'
'OgrencilerBindingSource
'
Me.OgrencilerBindingSource.DataMember = "Ogrenciler"
Me.OgrencilerBindingSource.DataSource = Me.Database3DataSet
'
'Database3DataSet
'
Me.Database3DataSet.DataSetName = "Database3DataSet"
Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
'
'Column1
'
Me.Column1.HeaderText = "Secim"
Me.Column1.Name = "Column1"
Me.Column1.ReadOnly = True
Me.Column1.Width = 50
'
'Label11
'
Me.Label11.AutoSize = True
Me.Label11.Location = New System.Drawing.Point(140, 258)
Me.Label11.Name = "Label11"
Me.Label11.Size = New System.Drawing.Size(45, 13)
Me.Label11.TabIndex = 141
Me.Label11.Text = "Label11"
'
'Column2
'
Me.Column2.HeaderText = "Sinif Adi"
Me.Column2.Name = "Column2"
Me.Column2.ReadOnly = True
Me.Column2.Width = 120
'
'Label3
'
Me.Label3.AutoSize = True
Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label3.Location = New System.Drawing.Point(15, 258)
Me.Label3.Name = "Label3"
Me.Label3.Size = New System.Drawing.Size(119, 13)
Me.Label3.TabIndex = 140
Me.Label3.Text = "Secilen Sinif Adeti :"
'
'DataGridView3
'
Me.DataGridView3.AllowUserToAddRows = False
Me.DataGridView3.AllowUserToResizeColumns = False
Me.DataGridView3.AllowUserToResizeRows = False
Me.DataGridView3.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
Me.DataGridView3.Cursor = System.Windows.Forms.Cursors.Hand
DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
Me.DataGridView3.DefaultCellStyle = DataGridViewCellStyle1
Me.DataGridView3.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
Me.DataGridView3.Location = New System.Drawing.Point(18, 12)
Me.DataGridView3.MultiSelect = False
Me.DataGridView3.Name = "DataGridView3"
Me.DataGridView3.ReadOnly = True
Me.DataGridView3.RowHeadersVisible = False
Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
Me.DataGridView3.Size = New System.Drawing.Size(190, 243)
Me.DataGridView3.StandardTab = True
Me.DataGridView3.TabIndex = 136
Me.DataGridView3.TabStop = False
'
'DataGridViewTextBoxColumn16
'
Me.DataGridViewTextBoxColumn16.DataPropertyName = "Bilgi"
Me.DataGridViewTextBoxColumn16.HeaderText = "Bilgi"
Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
'
'TableAdapterManager
'
Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
Me.TableAdapterManager.DanismanRaporTableAdapter = Nothing
Me.TableAdapterManager.DersKapatmaOgrTableAdapter = Nothing
Me.TableAdapterManager.DersKapatmaTableAdapter = Nothing
Me.TableAdapterManager.DerslerTableAdapter = Nothing
Me.TableAdapterManager.DigerGelirlerTableAdapter = Nothing
Me.TableAdapterManager.DigerGiderlerTableAdapter = Nothing
Me.TableAdapterManager.GrupAtamaTableAdapter = Nothing
Me.TableAdapterManager.GrupBirebirGeciciDersTableAdapter = Nothing
Me.TableAdapterManager.GrupDersOgrenciTableAdapter = Nothing
Me.TableAdapterManager.GrupDersOgretmenTableAdapter = Nothing
Me.TableAdapterManager.GrupDersTableAdapter = Nothing
Me.TableAdapterManager.GrupGeciciTableAdapter = Nothing
Me.TableAdapterManager.GruplarTableAdapter = Nothing
Me.TableAdapterManager.IslemGecmisiOgrenciTableAdapter = Nothing
Me.TableAdapterManager.IslemGecmisiOgretmenTableAdapter = Nothing
Me.TableAdapterManager.MuhDersOgrenciTableAdapter = Nothing
Me.TableAdapterManager.MuhDersOgretmenTableAdapter = Nothing
Me.TableAdapterManager.MuhMakbuzTakipTableAdapter = Nothing
Me.TableAdapterManager.MuhOgrenciDetayTableAdapter = Nothing
Me.TableAdapterManager.MuhOgrenciOdemeTableAdapter = Nothing
Me.TableAdapterManager.MuhOgretmenOdemeTableAdapter = Nothing
Me.TableAdapterManager.MuhOgretmenUcretleriTableAdapter = Nothing
Me.TableAdapterManager.NotlarTableAdapter = Nothing
Me.TableAdapterManager.OgrencilerTableAdapter = Me.OgrencilerTableAdapter
Me.TableAdapterManager.OgretmenlerTableAdapter = Nothing
Me.TableAdapterManager.OgretmenTelTableAdapter = Nothing
Me.TableAdapterManager.SaatlerTableAdapter = Nothing
Me.TableAdapterManager.TaksitKalanBorclarTableAdapter = Nothing
Me.TableAdapterManager.TaksitOdemeleriTableAdapter = Nothing
Me.TableAdapterManager.TaksitPlanlariTableAdapter = Nothing
Me.TableAdapterManager.UpdateOrder = WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
'
'OgrencilerTableAdapter
'
Me.OgrencilerTableAdapter.ClearBeforeFill = True
'
'DataGridViewTextBoxColumn15
'
Me.DataGridViewTextBoxColumn15.DataPropertyName = "BilgiKodu"
Me.DataGridViewTextBoxColumn15.HeaderText = "BilgiKodu"
Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
'
'BilgilerDataGridView
'
Me.BilgilerDataGridView.AutoGenerateColumns = False
Me.BilgilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.BilgilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
Me.BilgilerDataGridView.DataSource = Me.BilgilerBindingSource
Me.BilgilerDataGridView.Location = New System.Drawing.Point(1227, 323)
Me.BilgilerDataGridView.Name = "BilgilerDataGridView"
Me.BilgilerDataGridView.Size = New System.Drawing.Size(60, 43)
Me.BilgilerDataGridView.TabIndex = 173
'
'BilgilerBindingSource
'
Me.BilgilerBindingSource.DataMember = "Bilgiler"
Me.BilgilerBindingSource.DataSource = Me.Database2DataSet
'
'Database2DataSet
'
Me.Database2DataSet.DataSetName = "Database2DataSet"
Me.Database2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
'
'TableAdapterManager1
'
Me.TableAdapterManager1.ArsivTableAdapter = Nothing
Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
Me.TableAdapterManager1.BilgilerTableAdapter = Me.BilgilerTableAdapter
Me.TableAdapterManager1.BilgiSonTableAdapter = Nothing
Me.TableAdapterManager1.BranslarTableAdapter = Nothing
Me.TableAdapterManager1.DersKapatmaSinifTableAdapter = Nothing
Me.TableAdapterManager1.DersliklerTableAdapter = Nothing
Me.TableAdapterManager1.DigerGelirTurleriTableAdapter = Nothing
Me.TableAdapterManager1.DigerGiderTurleriTableAdapter = Nothing
Me.TableAdapterManager1.KonularTableAdapter = Nothing
Me.TableAdapterManager1.KullanicilarTableAdapter = Nothing
Me.TableAdapterManager1.OgrenciSiniflariTableAdapter = Nothing
Me.TableAdapterManager1.SozlesmelerTableAdapter = Nothing
Me.TableAdapterManager1.UpdateOrder = WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
Me.TableAdapterManager1.YetkilerTableAdapter = Nothing
'
'BilgilerTableAdapter
'
Me.BilgilerTableAdapter.ClearBeforeFill = True
'
'Label7
'
Me.Label7.AutoSize = True
Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label7.ForeColor = System.Drawing.Color.Red
Me.Label7.Location = New System.Drawing.Point(79, 239)
Me.Label7.Name = "Label7"
Me.Label7.Size = New System.Drawing.Size(45, 13)
Me.Label7.TabIndex = 113
Me.Label7.Text = "Label7"
'
'Label8
'
Me.Label8.AutoSize = True
Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label8.Location = New System.Drawing.Point(7, 239)
Me.Label8.Name = "Label8"
Me.Label8.Size = New System.Drawing.Size(65, 13)
Me.Label8.TabIndex = 112
Me.Label8.Text = "TOPLAM :"
'
'DataGridView2
'
Me.DataGridView2.AllowUserToAddRows = False
Me.DataGridView2.AllowUserToResizeColumns = False
Me.DataGridView2.AllowUserToResizeRows = False
Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
Me.DataGridView2.Cursor = System.Windows.Forms.Cursors.Hand
DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle2
Me.DataGridView2.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
Me.DataGridView2.Location = New System.Drawing.Point(10, 12)
Me.DataGridView2.MultiSelect = False
Me.DataGridView2.Name = "DataGridView2"
Me.DataGridView2.ReadOnly = True
Me.DataGridView2.RowHeadersVisible = False
Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
Me.DataGridView2.Size = New System.Drawing.Size(300, 221)
Me.DataGridView2.StandardTab = True
Me.DataGridView2.TabIndex = 109
Me.DataGridView2.TabStop = False
'
'DataGridViewTextBoxColumn13
'
Me.DataGridViewTextBoxColumn13.HeaderText = "Adi Soyadi"
Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
Me.DataGridViewTextBoxColumn13.ReadOnly = True
Me.DataGridViewTextBoxColumn13.Width = 160
'
'DataGridViewTextBoxColumn14
'
Me.DataGridViewTextBoxColumn14.HeaderText = "Sinifi"
Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
Me.DataGridViewTextBoxColumn14.ReadOnly = True
Me.DataGridViewTextBoxColumn14.Width = 120
'
'Label6
'
Me.Label6.AutoSize = True
Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label6.ForeColor = System.Drawing.Color.Red
Me.Label6.Location = New System.Drawing.Point(80, 239)
Me.Label6.Name = "Label6"
Me.Label6.Size = New System.Drawing.Size(45, 13)
Me.Label6.TabIndex = 111
Me.Label6.Text = "Label6"
'
'Label5
'
Me.Label5.AutoSize = True
Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label5.Location = New System.Drawing.Point(8, 239)
Me.Label5.Name = "Label5"
Me.Label5.Size = New System.Drawing.Size(65, 13)
Me.Label5.TabIndex = 110
Me.Label5.Text = "TOPLAM :"
'
'DataGridView1
'
Me.DataGridView1.AllowUserToAddRows = False
Me.DataGridView1.AllowUserToResizeColumns = False
Me.DataGridView1.AllowUserToResizeRows = False
Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Sinifi, Me.Mevcudu})
Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle3
Me.DataGridView1.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
Me.DataGridView1.Location = New System.Drawing.Point(8, 12)
Me.DataGridView1.MultiSelect = False
Me.DataGridView1.Name = "DataGridView1"
Me.DataGridView1.ReadOnly = True
Me.DataGridView1.RowHeadersVisible = False
Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
Me.DataGridView1.Size = New System.Drawing.Size(261, 221)
Me.DataGridView1.StandardTab = True
Me.DataGridView1.TabIndex = 109
Me.DataGridView1.TabStop = False
'
'Sinifi
'
Me.Sinifi.HeaderText = "Sinifi"
Me.Sinifi.Name = "Sinifi"
Me.Sinifi.ReadOnly = True
Me.Sinifi.Width = 120
'
'Mevcudu
'
Me.Mevcudu.HeaderText = "Alinan Kayit Adeti"
Me.Mevcudu.Name = "Mevcudu"
Me.Mevcudu.ReadOnly = True
Me.Mevcudu.Width = 120
'
'Label9
'
Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label9.Location = New System.Drawing.Point(13, 66)
Me.Label9.Name = "Label9"
Me.Label9.Size = New System.Drawing.Size(200, 22)
Me.Label9.TabIndex = 140
Me.Label9.Text = "Kayit Tarihi UST Sinir"
Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label13
'
Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label13.Location = New System.Drawing.Point(13, 12)
Me.Label13.Name = "Label13"
Me.Label13.Size = New System.Drawing.Size(200, 22)
Me.Label13.TabIndex = 134
Me.Label13.Text = "Kayit Tarihi ALT Sinir"
Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'DateTimePicker2
'
Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
Me.DateTimePicker2.Location = New System.Drawing.Point(13, 87)
Me.DateTimePicker2.Name = "DateTimePicker2"
Me.DateTimePicker2.Size = New System.Drawing.Size(200, 20)
Me.DateTimePicker2.TabIndex = 133
'
'DateTimePicker1
'
Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
Me.DateTimePicker1.Location = New System.Drawing.Point(13, 33)
Me.DateTimePicker1.Name = "DateTimePicker1"
Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
Me.DateTimePicker1.TabIndex = 132
'
'Basligimiz
'
Me.Basligimiz.AutoSize = True
Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
Me.Basligimiz.Location = New System.Drawing.Point(65, 4)
Me.Basligimiz.Name = "Basligimiz"
Me.Basligimiz.Size = New System.Drawing.Size(248, 16)
Me.Basligimiz.TabIndex = 222
Me.Basligimiz.Text = "Kayit Durumu ve Sinif Mevcudu Inceleme"
Me.Basligimiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Kapat
'
Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
Me.Kapat.Location = New System.Drawing.Point(184, 1)
Me.Kapat.Name = "Kapat"
Me.Kapat.Size = New System.Drawing.Size(14, 14)
Me.Kapat.TabIndex = 220
Me.Kapat.TabStop = False
'
'Baslik_Orta
'
Me.Baslik_Orta.Image = My.Resources.Resources.PencereUstOrta
Me.Baslik_Orta.Location = New System.Drawing.Point(41, 2)
Me.Baslik_Orta.Name = "Baslik_Orta"
Me.Baslik_Orta.Size = New System.Drawing.Size(90, 31)
Me.Baslik_Orta.TabIndex = 221
Me.Baslik_Orta.TabStop = False
'
'Baslik_Sag
'
Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
Me.Baslik_Sag.Location = New System.Drawing.Point(130, 2)
Me.Baslik_Sag.Name = "Baslik_Sag"
Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
Me.Baslik_Sag.TabIndex = 219
Me.Baslik_Sag.TabStop = False
'
'Baslik_Sol
'
Me.Baslik_Sol.Image = My.Resources.Resources.PencereUstSol
Me.Baslik_Sol.Location = New System.Drawing.Point(1, 2)
Me.Baslik_Sol.Name = "Baslik_Sol"
Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
Me.Baslik_Sol.TabIndex = 218
Me.Baslik_Sol.TabStop = False
'
'Zaman
'
Me.Zaman.BackColor = System.Drawing.Color.Transparent
Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
Me.Zaman.Location = New System.Drawing.Point(7, 449)
Me.Zaman.Name = "Zaman"
Me.Zaman.Size = New System.Drawing.Size(198, 19)
Me.Zaman.TabIndex = 223
Me.Zaman.Text = "Label1"
Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Alt_Sol
'
Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
Me.Alt_Sol.Location = New System.Drawing.Point(4, 447)
Me.Alt_Sol.Name = "Alt_Sol"
Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
Me.Alt_Sol.TabIndex = 224
Me.Alt_Sol.TabStop = False
'
'PictureBox13
'
Me.PictureBox13.Image = My.Resources.Resources.MenuAltSol
Me.PictureBox13.Location = New System.Drawing.Point(11, 411)
Me.PictureBox13.Name = "PictureBox13"
Me.PictureBox13.Size = New System.Drawing.Size(10, 10)
Me.PictureBox13.TabIndex = 236
Me.PictureBox13.TabStop = False
'
'PictureBox14
'
Me.PictureBox14.Image = My.Resources.Resources.MenuYanSol
Me.PictureBox14.Location = New System.Drawing.Point(11, 85)
Me.PictureBox14.Name = "PictureBox14"
Me.PictureBox14.Size = New System.Drawing.Size(7, 326)
Me.PictureBox14.TabIndex = 235
Me.PictureBox14.TabStop = False
'
'PictureBox15
'
Me.PictureBox15.Image = My.Resources.Resources.MenuAltSag
Me.PictureBox15.Location = New System.Drawing.Point(236, 411)
Me.PictureBox15.Name = "PictureBox15"
Me.PictureBox15.Size = New System.Drawing.Size(10, 10)
Me.PictureBox15.TabIndex = 234
Me.PictureBox15.TabStop = False
'
'PictureBox16
'
Me.PictureBox16.Image = My.Resources.Resources.MenuAltOrta
Me.PictureBox16.Location = New System.Drawing.Point(21, 411)
Me.PictureBox16.Name = "PictureBox16"
Me.PictureBox16.Size = New System.Drawing.Size(215, 10)
Me.PictureBox16.TabIndex = 233
Me.PictureBox16.TabStop = False
'
'Label15
'
Me.Label15.BackColor = System.Drawing.Color.Transparent
Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
Me.Label15.Location = New System.Drawing.Point(85, 58)
Me.Label15.Name = "Label15"
Me.Label15.Size = New System.Drawing.Size(126, 18)
Me.Label15.TabIndex = 229
Me.Label15.Text = "Incelenecek Siniflar"
Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'PictureBox17
'
Me.PictureBox17.Image = My.Resources.Resources.MenuUstSag
Me.PictureBox17.Location = New System.Drawing.Point(226, 57)
Me.PictureBox17.Name = "PictureBox17"
Me.PictureBox17.Size = New System.Drawing.Size(20, 21)
Me.PictureBox17.TabIndex = 232
Me.PictureBox17.TabStop = False
'
'PictureBox18
'
Me.PictureBox18.Image = My.Resources.Resources.MenuUstOrta
Me.PictureBox18.Location = New System.Drawing.Point(52, 57)
Me.PictureBox18.Name = "PictureBox18"
Me.PictureBox18.Size = New System.Drawing.Size(174, 21)
Me.PictureBox18.TabIndex = 231
Me.PictureBox18.TabStop = False
'
'PictureBox19
'
Me.PictureBox19.Image = My.Resources.Resources.MenuUstSol
Me.PictureBox19.Location = New System.Drawing.Point(11, 52)
Me.PictureBox19.Name = "PictureBox19"
Me.PictureBox19.Size = New System.Drawing.Size(41, 33)
Me.PictureBox19.TabIndex = 230
Me.PictureBox19.TabStop = False
'
'Panel6
'
Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Panel6.Controls.Add(Me.Label12)
Me.Panel6.Controls.Add(Me.Label11)
Me.Panel6.Controls.Add(Me.Label10)
Me.Panel6.Controls.Add(Me.DataGridView3)
Me.Panel6.Controls.Add(Me.Label3)
Me.Panel6.Location = New System.Drawing.Point(18, 78)
Me.Panel6.Name = "Panel6"
Me.Panel6.Size = New System.Drawing.Size(228, 336)
Me.Panel6.TabIndex = 228
'
'Label12
'
Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label12.ForeColor = System.Drawing.Color.Black
Me.Label12.Image = My.Resources.Resources.ikn_sec_kaldir16
Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
Me.Label12.Location = New System.Drawing.Point(45, 304)
Me.Label12.Name = "Label12"
Me.Label12.Size = New System.Drawing.Size(136, 24)
Me.Label12.TabIndex = 265
Me.Label12.Text = "     Tum Secimi Kaldir"
Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'Label10
'
Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Label10.Cursor = System.Windows.Forms.Cursors.Hand
Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label10.ForeColor = System.Drawing.Color.Black
Me.Label10.Image = My.Resources.Resources.ikn_sec16
Me.Label10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
Me.Label10.Location = New System.Drawing.Point(45, 278)
Me.Label10.Name = "Label10"
Me.Label10.Size = New System.Drawing.Size(136, 24)
Me.Label10.TabIndex = 264
Me.Label10.Text = "     Tumunu Sec"
Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'PictureBox4
'
Me.PictureBox4.Image = My.Resources.Resources.MenuAltSol
Me.PictureBox4.Location = New System.Drawing.Point(252, 411)
Me.PictureBox4.Name = "PictureBox4"
Me.PictureBox4.Size = New System.Drawing.Size(10, 10)
Me.PictureBox4.TabIndex = 245
Me.PictureBox4.TabStop = False
'
'PictureBox5
'
Me.PictureBox5.Image = My.Resources.Resources.MenuYanSol
Me.PictureBox5.Location = New System.Drawing.Point(252, 85)
Me.PictureBox5.Name = "PictureBox5"
Me.PictureBox5.Size = New System.Drawing.Size(7, 326)
Me.PictureBox5.TabIndex = 244
Me.PictureBox5.TabStop = False
'
'PictureBox6
'
Me.PictureBox6.Image = My.Resources.Resources.MenuAltSag
Me.PictureBox6.Location = New System.Drawing.Point(477, 411)
Me.PictureBox6.Name = "PictureBox6"
Me.PictureBox6.Size = New System.Drawing.Size(10, 10)
Me.PictureBox6.TabIndex = 243
Me.PictureBox6.TabStop = False
'
'PictureBox10
'
Me.PictureBox10.Image = My.Resources.Resources.MenuAltOrta
Me.PictureBox10.Location = New System.Drawing.Point(262, 411)
Me.PictureBox10.Name = "PictureBox10"
Me.PictureBox10.Size = New System.Drawing.Size(215, 10)
Me.PictureBox10.TabIndex = 242
Me.PictureBox10.TabStop = False
'
'Label4
'
Me.Label4.BackColor = System.Drawing.Color.Transparent
Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
Me.Label4.Location = New System.Drawing.Point(326, 58)
Me.Label4.Name = "Label4"
Me.Label4.Size = New System.Drawing.Size(126, 18)
Me.Label4.TabIndex = 238
Me.Label4.Text = "Kayit Tarih Araligi"
Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'PictureBox11
'
Me.PictureBox11.Image = My.Resources.Resources.MenuUstSag
Me.PictureBox11.Location = New System.Drawing.Point(467, 57)
Me.PictureBox11.Name = "PictureBox11"
Me.PictureBox11.Size = New System.Drawing.Size(20, 21)
Me.PictureBox11.TabIndex = 241
Me.PictureBox11.TabStop = False
'
'PictureBox12
'
Me.PictureBox12.Image = My.Resources.Resources.MenuUstOrta
Me.PictureBox12.Location = New System.Drawing.Point(293, 57)
Me.PictureBox12.Name = "PictureBox12"
Me.PictureBox12.Size = New System.Drawing.Size(174, 21)
Me.PictureBox12.TabIndex = 240
Me.PictureBox12.TabStop = False
'
'PictureBox20
'
Me.PictureBox20.Image = My.Resources.Resources.MenuUstSol
Me.PictureBox20.Location = New System.Drawing.Point(252, 52)
Me.PictureBox20.Name = "PictureBox20"
Me.PictureBox20.Size = New System.Drawing.Size(41, 33)
Me.PictureBox20.TabIndex = 239
Me.PictureBox20.TabStop = False
'
'Panel2
'
Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Panel2.Controls.Add(Me.Panel4)
Me.Panel2.Controls.Add(Me.Label14)
Me.Panel2.Controls.Add(Me.Label13)
Me.Panel2.Controls.Add(Me.DateTimePicker1)
Me.Panel2.Controls.Add(Me.DateTimePicker2)
Me.Panel2.Controls.Add(Me.Label9)
Me.Panel2.Location = New System.Drawing.Point(259, 78)
Me.Panel2.Name = "Panel2"
Me.Panel2.Size = New System.Drawing.Size(228, 336)
Me.Panel2.TabIndex = 237
'
'Panel4
'
Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(190, Byte), Integer))
Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Panel4.Controls.Add(Me.Label16)
Me.Panel4.Location = New System.Drawing.Point(11, 189)
Me.Panel4.Name = "Panel4"
Me.Panel4.Size = New System.Drawing.Size(204, 44)
Me.Panel4.TabIndex = 268
'
'Label16
'
Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label16.ForeColor = System.Drawing.Color.Black
Me.Label16.Image = My.Resources.Resources.ikn_hesapla32
Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
Me.Label16.Location = New System.Drawing.Point(1, 1)
Me.Label16.Name = "Label16"
Me.Label16.Size = New System.Drawing.Size(200, 40)
Me.Label16.TabIndex = 267
Me.Label16.Text = "Secenekler Dahilinde" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listeleri Hesapla >>"
Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label14
'
Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Label14.Cursor = System.Windows.Forms.Cursors.Hand
Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label14.ForeColor = System.Drawing.Color.Black
Me.Label14.Location = New System.Drawing.Point(13, 120)
Me.Label14.Name = "Label14"
Me.Label14.Size = New System.Drawing.Size(200, 30)
Me.Label14.TabIndex = 266
Me.Label14.Text = "Tum Tarih Araligini Getir"
Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'PictureBox1
'
Me.PictureBox1.Image = My.Resources.Resources.MenuAltSol
Me.PictureBox1.Location = New System.Drawing.Point(493, 411)
Me.PictureBox1.Name = "PictureBox1"
Me.PictureBox1.Size = New System.Drawing.Size(10, 10)
Me.PictureBox1.TabIndex = 254
Me.PictureBox1.TabStop = False
'
'PictureBox2
'
Me.PictureBox2.Image = My.Resources.Resources.MenuYanSol
Me.PictureBox2.Location = New System.Drawing.Point(493, 85)
Me.PictureBox2.Name = "PictureBox2"
Me.PictureBox2.Size = New System.Drawing.Size(7, 326)
Me.PictureBox2.TabIndex = 253
Me.PictureBox2.TabStop = False
'
'PictureBox3
'
Me.PictureBox3.Image = My.Resources.Resources.MenuAltSag
Me.PictureBox3.Location = New System.Drawing.Point(768, 411)
Me.PictureBox3.Name = "PictureBox3"
Me.PictureBox3.Size = New System.Drawing.Size(10, 10)
Me.PictureBox3.TabIndex = 252
Me.PictureBox3.TabStop = False
'
'PictureBox21
'
Me.PictureBox21.Image = My.Resources.Resources.MenuAltOrta
Me.PictureBox21.Location = New System.Drawing.Point(503, 411)
Me.PictureBox21.Name = "PictureBox21"
Me.PictureBox21.Size = New System.Drawing.Size(265, 10)
Me.PictureBox21.TabIndex = 251
Me.PictureBox21.TabStop = False
'
'Label1
'
Me.Label1.BackColor = System.Drawing.Color.Transparent
Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
Me.Label1.Location = New System.Drawing.Point(567, 58)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(126, 18)
Me.Label1.TabIndex = 247
Me.Label1.Text = "Genel Liste"
Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'PictureBox22
'
Me.PictureBox22.Image = My.Resources.Resources.MenuUstSag
Me.PictureBox22.Location = New System.Drawing.Point(758, 57)
Me.PictureBox22.Name = "PictureBox22"
Me.PictureBox22.Size = New System.Drawing.Size(20, 21)
Me.PictureBox22.TabIndex = 250
Me.PictureBox22.TabStop = False
'
'PictureBox23
'
Me.PictureBox23.Image = My.Resources.Resources.MenuUstOrta
Me.PictureBox23.Location = New System.Drawing.Point(534, 57)
Me.PictureBox23.Name = "PictureBox23"
Me.PictureBox23.Size = New System.Drawing.Size(224, 21)
Me.PictureBox23.TabIndex = 249
Me.PictureBox23.TabStop = False
'
'PictureBox24
'
Me.PictureBox24.Image = My.Resources.Resources.MenuUstSol
Me.PictureBox24.Location = New System.Drawing.Point(493, 52)
Me.PictureBox24.Name = "PictureBox24"
Me.PictureBox24.Size = New System.Drawing.Size(41, 33)
Me.PictureBox24.TabIndex = 248
Me.PictureBox24.TabStop = False
'
'Panel1
'
Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Panel1.Controls.Add(Me.Label17)
Me.Panel1.Controls.Add(Me.BeklePanel)
Me.Panel1.Controls.Add(Me.Label5)
Me.Panel1.Controls.Add(Me.Label6)
Me.Panel1.Controls.Add(Me.DataGridView1)
Me.Panel1.Location = New System.Drawing.Point(500, 78)
Me.Panel1.Name = "Panel1"
Me.Panel1.Size = New System.Drawing.Size(278, 336)
Me.Panel1.TabIndex = 246
'
'Label17
'
Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Label17.Cursor = System.Windows.Forms.Cursors.Hand
Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label17.ForeColor = System.Drawing.Color.Black
Me.Label17.Image = CType(resources.GetObject("Label17.Image"), System.Drawing.Image)
Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
Me.Label17.Location = New System.Drawing.Point(55, 275)
Me.Label17.Name = "Label17"
Me.Label17.Size = New System.Drawing.Size(166, 40)
Me.Label17.TabIndex = 268
Me.Label17.Text = "          Listeyi Excel'e Aktar"
Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'BeklePanel
'
Me.BeklePanel.BackColor = System.Drawing.Color.Transparent
Me.BeklePanel.Controls.Add(Me.y1)
Me.BeklePanel.Controls.Add(Me.BekleResmi)
Me.BeklePanel.Location = New System.Drawing.Point(57, 51)
Me.BeklePanel.Name = "BeklePanel"
Me.BeklePanel.Size = New System.Drawing.Size(162, 162)
Me.BeklePanel.TabIndex = 265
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
'PictureBox7
'
Me.PictureBox7.Image = My.Resources.Resources.MenuAltSol
Me.PictureBox7.Location = New System.Drawing.Point(784, 411)
Me.PictureBox7.Name = "PictureBox7"
Me.PictureBox7.Size = New System.Drawing.Size(10, 10)
Me.PictureBox7.TabIndex = 263
Me.PictureBox7.TabStop = False
'
'PictureBox8
'
Me.PictureBox8.Image = My.Resources.Resources.MenuYanSol
Me.PictureBox8.Location = New System.Drawing.Point(784, 85)
Me.PictureBox8.Name = "PictureBox8"
Me.PictureBox8.Size = New System.Drawing.Size(7, 326)
Me.PictureBox8.TabIndex = 262
Me.PictureBox8.TabStop = False
'
'PictureBox9
'
Me.PictureBox9.Image = My.Resources.Resources.MenuAltSag
Me.PictureBox9.Location = New System.Drawing.Point(1099, 411)
Me.PictureBox9.Name = "PictureBox9"
Me.PictureBox9.Size = New System.Drawing.Size(10, 10)
Me.PictureBox9.TabIndex = 261
Me.PictureBox9.TabStop = False
'
'PictureBox25
'
Me.PictureBox25.Image = My.Resources.Resources.MenuAltOrta
Me.PictureBox25.Location = New System.Drawing.Point(794, 411)
Me.PictureBox25.Name = "PictureBox25"
Me.PictureBox25.Size = New System.Drawing.Size(305, 10)
Me.PictureBox25.TabIndex = 260
Me.PictureBox25.TabStop = False
'
'Label2
'
Me.Label2.BackColor = System.Drawing.Color.Transparent
Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
Me.Label2.Location = New System.Drawing.Point(858, 58)
Me.Label2.Name = "Label2"
Me.Label2.Size = New System.Drawing.Size(126, 18)
Me.Label2.TabIndex = 256
Me.Label2.Text = "Detayli Liste"
Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'PictureBox26
'
Me.PictureBox26.Image = My.Resources.Resources.MenuUstSag
Me.PictureBox26.Location = New System.Drawing.Point(1089, 57)
Me.PictureBox26.Name = "PictureBox26"
Me.PictureBox26.Size = New System.Drawing.Size(20, 21)
Me.PictureBox26.TabIndex = 259
Me.PictureBox26.TabStop = False
'
'PictureBox27
'
Me.PictureBox27.Image = My.Resources.Resources.MenuUstOrta
Me.PictureBox27.Location = New System.Drawing.Point(825, 57)
Me.PictureBox27.Name = "PictureBox27"
Me.PictureBox27.Size = New System.Drawing.Size(264, 21)
Me.PictureBox27.TabIndex = 258
Me.PictureBox27.TabStop = False
'
'PictureBox28
'
Me.PictureBox28.Image = My.Resources.Resources.MenuUstSol
Me.PictureBox28.Location = New System.Drawing.Point(784, 52)
Me.PictureBox28.Name = "PictureBox28"
Me.PictureBox28.Size = New System.Drawing.Size(41, 33)
Me.PictureBox28.TabIndex = 257
Me.PictureBox28.TabStop = False
'
'Panel3
'
Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Panel3.Controls.Add(Me.Label18)
Me.Panel3.Controls.Add(Me.BeklePanel2)
Me.Panel3.Controls.Add(Me.Label8)
Me.Panel3.Controls.Add(Me.Label7)
Me.Panel3.Controls.Add(Me.DataGridView2)
Me.Panel3.Location = New System.Drawing.Point(791, 78)
Me.Panel3.Name = "Panel3"
Me.Panel3.Size = New System.Drawing.Size(318, 336)
Me.Panel3.TabIndex = 255
'
'Label18
'
Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
Me.Label18.Cursor = System.Windows.Forms.Cursors.Hand
Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
Me.Label18.ForeColor = System.Drawing.Color.Black
Me.Label18.Image = CType(resources.GetObject("Label18.Image"), System.Drawing.Image)
Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
Me.Label18.Location = New System.Drawing.Point(75, 275)
Me.Label18.Name = "Label18"
Me.Label18.Size = New System.Drawing.Size(166, 40)
Me.Label18.TabIndex = 269
Me.Label18.Text = "          Listeyi Excel'e Aktar"
Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
'
'BeklePanel2
'
Me.BeklePanel2.BackColor = System.Drawing.Color.Transparent
Me.BeklePanel2.Controls.Add(Me.y2)
Me.BeklePanel2.Controls.Add(Me.PictureBox29)
Me.BeklePanel2.Location = New System.Drawing.Point(77, 51)
Me.BeklePanel2.Name = "BeklePanel2"
Me.BeklePanel2.Size = New System.Drawing.Size(162, 162)
Me.BeklePanel2.TabIndex = 265
'
'y2
'
Me.y2.BackColor = System.Drawing.Color.White
Me.y2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
Me.y2.Location = New System.Drawing.Point(61, 126)
Me.y2.Name = "y2"
Me.y2.Size = New System.Drawing.Size(40, 20)
Me.y2.TabIndex = 205
Me.y2.Text = "% 0"
Me.y2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'PictureBox29
'
Me.PictureBox29.Image = My.Resources.Resources.Bekle
Me.PictureBox29.Location = New System.Drawing.Point(0, 0)
Me.PictureBox29.Name = "PictureBox29"
Me.PictureBox29.Size = New System.Drawing.Size(162, 162)
Me.PictureBox29.TabIndex = 203
Me.PictureBox29.TabStop = False
'
'Form64
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
Me.ClientSize = New System.Drawing.Size(1120, 480)
Me.Controls.Add(Me.PictureBox7)
Me.Controls.Add(Me.PictureBox8)
Me.Controls.Add(Me.PictureBox9)
Me.Controls.Add(Me.PictureBox25)
Me.Controls.Add(Me.Label2)
Me.Controls.Add(Me.PictureBox26)
Me.Controls.Add(Me.PictureBox27)
Me.Controls.Add(Me.PictureBox28)
Me.Controls.Add(Me.Panel3)
Me.Controls.Add(Me.PictureBox1)
Me.Controls.Add(Me.PictureBox2)
Me.Controls.Add(Me.PictureBox3)
Me.Controls.Add(Me.PictureBox21)
Me.Controls.Add(Me.Label1)
Me.Controls.Add(Me.PictureBox22)
Me.Controls.Add(Me.PictureBox23)
Me.Controls.Add(Me.PictureBox24)
Me.Controls.Add(Me.Panel1)
Me.Controls.Add(Me.PictureBox4)
Me.Controls.Add(Me.PictureBox5)
Me.Controls.Add(Me.PictureBox6)
Me.Controls.Add(Me.PictureBox10)
Me.Controls.Add(Me.Label4)
Me.Controls.Add(Me.PictureBox11)
Me.Controls.Add(Me.PictureBox12)
Me.Controls.Add(Me.PictureBox20)
Me.Controls.Add(Me.Panel2)
Me.Controls.Add(Me.PictureBox13)
Me.Controls.Add(Me.PictureBox14)
Me.Controls.Add(Me.PictureBox15)
Me.Controls.Add(Me.PictureBox16)
Me.Controls.Add(Me.Label15)
Me.Controls.Add(Me.PictureBox17)
Me.Controls.Add(Me.PictureBox18)
Me.Controls.Add(Me.PictureBox19)
Me.Controls.Add(Me.Panel6)
Me.Controls.Add(Me.Zaman)
Me.Controls.Add(Me.Alt_Sol)
Me.Controls.Add(Me.Basligimiz)
Me.Controls.Add(Me.Kapat)
Me.Controls.Add(Me.Baslik_Orta)
Me.Controls.Add(Me.Baslik_Sag)
Me.Controls.Add(Me.Baslik_Sol)
Me.Controls.Add(Me.OgrencilerDataGridView)
Me.Controls.Add(Me.BilgilerDataGridView)
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
Me.Name = "Form64"
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.Text = "Ogrenci Mevcudu Inceleme"
CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
Me.Panel6.ResumeLayout(False)
Me.Panel6.PerformLayout()
CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
Me.Panel2.ResumeLayout(False)
Me.Panel4.ResumeLayout(False)
CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
Me.Panel1.ResumeLayout(False)
Me.Panel1.PerformLayout()
Me.BeklePanel.ResumeLayout(False)
CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
Me.Panel3.ResumeLayout(False)
Me.Panel3.PerformLayout()
Me.BeklePanel2.ResumeLayout(False)
CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

    End Sub
End Class
