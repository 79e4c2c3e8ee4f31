Partial Class Form65

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.MuhOgrenciOdemeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhOgrenciOdemeTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciOdemeTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager()
        Me.MuhOgretmenOdemeTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhOgretmenOdemeTableAdapter()
        Me.MuhOgretmenOdemeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.BilgilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BilgilerTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter()
        Me.TableAdapterManager1 = New WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager()
        Me.OgrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgrencilerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter()
        Me.OgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenlerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter()
        Me.TaksitOdemeleriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaksitOdemeleriTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.TaksitOdemeleriTableAdapter()
        Me.DigerGelirlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DigerGelirlerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.DigerGelirlerTableAdapter()
        Me.DigerGiderlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DigerGiderlerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.DigerGiderlerTableAdapter()
        Me.DigerGiderKalemTop = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DigerGelirKalemTop = New System.Windows.Forms.DataGridView()
        Me.KalemAdi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tutari = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.DigerGelirTut = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GelirTuru = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DigerGiderTut = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KayitKodu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DigerGiderlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DigerGelirlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MuhOgrenciOdemeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MuhOgretmenOdemeDataGridView = New System.Windows.Forms.DataGridView()
        Me.TaksitOdemeleriDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BransiTextBox = New System.Windows.Forms.TextBox()
        Me.SoyadiTextBox1 = New System.Windows.Forms.TextBox()
        Me.AdiTextBox1 = New System.Windows.Forms.TextBox()
        Me.SinifiTextBox = New System.Windows.Forms.TextBox()
        Me.SoyadiTextBox = New System.Windows.Forms.TextBox()
        Me.AdiTextBox = New System.Windows.Forms.TextBox()
        Me.BilgilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PesinKart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Adi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Soyadi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sinifi = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.BeklePanel = New System.Windows.Forms.Panel()
        Me.BekleResmi = New System.Windows.Forms.PictureBox()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.DataGridView2Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView2Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgrenciOdemeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgretmenOdemeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaksitOdemeleriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigerGelirlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigerGiderlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigerGiderKalemTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigerGelirKalemTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigerGelirTut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigerGiderTut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigerGiderlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigerGelirlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgrenciOdemeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgretmenOdemeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaksitOdemeleriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.BeklePanel.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.SuspendLayout()
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MuhOgrenciOdemeBindingSource
        '
        Me.MuhOgrenciOdemeBindingSource.DataMember = "MuhOgrenciOdeme"
        Me.MuhOgrenciOdemeBindingSource.DataSource = Me.Database3DataSet
        '
        'MuhOgrenciOdemeTableAdapter
        '
        Me.MuhOgrenciOdemeTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        '
        'MuhOgretmenOdemeTableAdapter
        '
        Me.MuhOgretmenOdemeTableAdapter.ClearBeforeFill = True
        '
        'MuhOgretmenOdemeBindingSource
        '
        Me.MuhOgretmenOdemeBindingSource.DataMember = "MuhOgretmenOdeme"
        Me.MuhOgretmenOdemeBindingSource.DataSource = Me.Database3DataSet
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
        'TableAdapterManager1
        '
        '
        'OgrencilerBindingSource
        '
        Me.OgrencilerBindingSource.DataMember = "Ogrenciler"
        Me.OgrencilerBindingSource.DataSource = Me.Database3DataSet
        '
        'OgrencilerTableAdapter
        '
        Me.OgrencilerTableAdapter.ClearBeforeFill = True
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
        'TaksitOdemeleriBindingSource
        '
        Me.TaksitOdemeleriBindingSource.DataMember = "TaksitOdemeleri"
        Me.TaksitOdemeleriBindingSource.DataSource = Me.Database3DataSet
        '
        'TaksitOdemeleriTableAdapter
        '
        Me.TaksitOdemeleriTableAdapter.ClearBeforeFill = True
        '
        'DigerGelirlerBindingSource
        '
        Me.DigerGelirlerBindingSource.DataMember = "DigerGelirler"
        Me.DigerGelirlerBindingSource.DataSource = Me.Database3DataSet
        '
        'DigerGelirlerTableAdapter
        '
        Me.DigerGelirlerTableAdapter.ClearBeforeFill = True
        '
        'DigerGiderlerBindingSource
        '
        Me.DigerGiderlerBindingSource.DataMember = "DigerGiderler"
        Me.DigerGiderlerBindingSource.DataSource = Me.Database3DataSet
        '
        'DigerGiderlerTableAdapter
        '
        Me.DigerGiderlerTableAdapter.ClearBeforeFill = True
        '
        'DigerGiderKalemTop
        '
        Me.DigerGiderKalemTop.AllowUserToAddRows = False
        Me.DigerGiderKalemTop.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DigerGiderKalemTop.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40})
        Me.DigerGiderKalemTop.Location = New System.Drawing.Point(10, 1500)
        Me.DigerGiderKalemTop.Name = "DigerGiderKalemTop"
        Me.DigerGiderKalemTop.Size = New System.Drawing.Size(420, 150)
        Me.DigerGiderKalemTop.TabIndex = 0
        '
        'DataGridViewTextBoxColumn39
        '
        '
        'DataGridViewTextBoxColumn40
        '
        '
        'DigerGelirKalemTop
        '
        Me.DigerGelirKalemTop.AllowUserToAddRows = False
        Me.DigerGelirKalemTop.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DigerGelirKalemTop.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KalemAdi, Me.Tutari, Me.DataGridViewTextBoxColumn23})
        Me.DigerGelirKalemTop.Location = New System.Drawing.Point(436, 1500)
        Me.DigerGelirKalemTop.Name = "DigerGelirKalemTop"
        Me.DigerGelirKalemTop.Size = New System.Drawing.Size(420, 150)
        Me.DigerGelirKalemTop.TabIndex = 1
        '
        'KalemAdi
        '
        '
        'Tutari
        '
        '
        'DataGridViewTextBoxColumn23
        '
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(550, 396)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 20)
        Me.Label10.Text = "Label10"
        Me.Label10.TabIndex = 2
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(670, 230)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(300, 20)
        Me.CheckBox6.Text = "Kalem Toplamlari"
        Me.CheckBox6.TabIndex = 3
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(670, 202)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(300, 20)
        Me.CheckBox5.Text = "Diger Giderler"
        Me.CheckBox5.TabIndex = 4
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(670, 174)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(300, 20)
        Me.CheckBox4.Text = "Ogretmen Odemeleri"
        Me.CheckBox4.TabIndex = 5
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(670, 118)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(300, 20)
        Me.CheckBox2.Text = "Taksit Tahsilatlari"
        Me.CheckBox2.TabIndex = 6
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(670, 146)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(300, 20)
        Me.CheckBox3.Text = "Diger Gelirler"
        Me.CheckBox3.TabIndex = 7
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(670, 90)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(300, 20)
        Me.CheckBox1.Text = "Ders Ucreti Tahsilatlari"
        Me.CheckBox1.TabIndex = 8
        '
        'DigerGelirTut
        '
        Me.DigerGelirTut.AllowUserToAddRows = False
        Me.DigerGelirTut.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DigerGelirTut.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.DataGridViewTextBoxColumn26, Me.GelirTuru, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.DigerGelirTut.Location = New System.Drawing.Point(10, 1660)
        Me.DigerGelirTut.Name = "DigerGelirTut"
        Me.DigerGelirTut.Size = New System.Drawing.Size(420, 150)
        Me.DigerGelirTut.TabIndex = 9
        '
        'DataGridViewTextBoxColumn41
        '
        '
        'DataGridViewTextBoxColumn42
        '
        '
        'Column3
        '
        '
        'Column4
        '
        '
        'Column5
        '
        '
        'Column6
        '
        '
        'DataGridViewTextBoxColumn26
        '
        '
        'GelirTuru
        '
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(436, 1660)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.Text = "Label8"
        Me.Label8.TabIndex = 10
        '
        'DataGridViewTextBoxColumn27
        '
        '
        'DataGridViewTextBoxColumn24
        '
        '
        'DataGridViewTextBoxColumn25
        '
        '
        'DigerGiderTut
        '
        Me.DigerGiderTut.AllowUserToAddRows = False
        Me.DigerGiderTut.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DigerGiderTut.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.KayitKodu, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn30})
        Me.DigerGiderTut.Location = New System.Drawing.Point(542, 1660)
        Me.DigerGiderTut.Name = "DigerGiderTut"
        Me.DigerGiderTut.Size = New System.Drawing.Size(420, 150)
        Me.DigerGiderTut.TabIndex = 11
        '
        'DataGridViewTextBoxColumn43
        '
        '
        'DataGridViewTextBoxColumn44
        '
        '
        'DataGridViewTextBoxColumn45
        '
        '
        'DataGridViewTextBoxColumn46
        '
        '
        'KayitKodu
        '
        '
        'DataGridViewTextBoxColumn28
        '
        '
        'DataGridViewTextBoxColumn29
        '
        '
        'DataGridViewTextBoxColumn32
        '
        '
        'DataGridViewTextBoxColumn31
        '
        '
        'DataGridViewTextBoxColumn30
        '
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn33})
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.Location = New System.Drawing.Point(340, 90)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(300, 300)
        Me.DataGridView2.TabIndex = 12
        '
        'DigerGiderlerDataGridView
        '
        Me.DigerGiderlerDataGridView.AutoGenerateColumns = False
        Me.DigerGiderlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DigerGiderlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38})
        Me.DigerGiderlerDataGridView.DataSource = Me.DigerGiderlerBindingSource
        Me.DigerGiderlerDataGridView.Location = New System.Drawing.Point(436, 1820)
        Me.DigerGiderlerDataGridView.Name = "DigerGiderlerDataGridView"
        Me.DigerGiderlerDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.DigerGiderlerDataGridView.TabIndex = 13
        '
        'DataGridViewTextBoxColumn34
        '
        '
        'DataGridViewTextBoxColumn35
        '
        '
        'DataGridViewTextBoxColumn36
        '
        '
        'DataGridViewTextBoxColumn37
        '
        '
        'DataGridViewTextBoxColumn38
        '
        '
        'DigerGelirlerDataGridView
        '
        Me.DigerGelirlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DigerGelirlerDataGridView.DataSource = Me.DigerGelirlerBindingSource
        Me.DigerGelirlerDataGridView.Location = New System.Drawing.Point(10, 1980)
        Me.DigerGelirlerDataGridView.Name = "DigerGelirlerDataGridView"
        Me.DigerGelirlerDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.DigerGelirlerDataGridView.TabIndex = 14
        '
        'DataGridViewTextBoxColumn22
        '
        '
        'MuhOgrenciOdemeDataGridView
        '
        Me.MuhOgrenciOdemeDataGridView.AllowUserToAddRows = False
        Me.MuhOgrenciOdemeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhOgrenciOdemeDataGridView.DataSource = Me.MuhOgrenciOdemeBindingSource
        Me.MuhOgrenciOdemeDataGridView.Location = New System.Drawing.Point(436, 1980)
        Me.MuhOgrenciOdemeDataGridView.Name = "MuhOgrenciOdemeDataGridView"
        Me.MuhOgrenciOdemeDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.MuhOgrenciOdemeDataGridView.TabIndex = 15
        '
        'DataGridViewTextBoxColumn21
        '
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(862, 1980)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.Text = "Label5"
        Me.Label5.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 2140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "Label2"
        Me.Label2.TabIndex = 17
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(116, 2140)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "Label3"
        Me.Label3.TabIndex = 18
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(222, 2140)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 20)
        Me.Label14.Text = "Label14"
        Me.Label14.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(328, 2140)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.Text = "Label4"
        Me.Label4.TabIndex = 20
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(434, 2140)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        Me.Label13.Text = "Label13"
        Me.Label13.TabIndex = 21
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(340, 50)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker2.Size = New System.Drawing.Size(130, 20)
        Me.DateTimePicker2.TabIndex = 22
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(20, 50)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Size = New System.Drawing.Size(130, 20)
        Me.DateTimePicker1.TabIndex = 23
        '
        'DataGridViewTextBoxColumn14
        '
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(230, 396)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 20)
        Me.Label9.Text = "Label9"
        Me.Label9.TabIndex = 24
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 2170)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.Text = "Label6"
        Me.Label6.TabIndex = 25
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Location = New System.Drawing.Point(20, 90)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(300, 300)
        Me.DataGridView1.TabIndex = 26
        '
        'DataGridViewTextBoxColumn13
        '
        '
        'DataGridViewTextBoxColumn12
        '
        '
        'DataGridViewTextBoxColumn11
        '
        '
        'DataGridViewTextBoxColumn10
        '
        '
        'DataGridViewTextBoxColumn9
        '
        '
        'DataGridViewTextBoxColumn8
        '
        '
        'MuhOgretmenOdemeDataGridView
        '
        Me.MuhOgretmenOdemeDataGridView.AllowUserToAddRows = False
        Me.MuhOgretmenOdemeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhOgretmenOdemeDataGridView.DataSource = Me.MuhOgretmenOdemeBindingSource
        Me.MuhOgretmenOdemeDataGridView.Location = New System.Drawing.Point(542, 2170)
        Me.MuhOgretmenOdemeDataGridView.Name = "MuhOgretmenOdemeDataGridView"
        Me.MuhOgretmenOdemeDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.MuhOgretmenOdemeDataGridView.TabIndex = 27
        '
        'TaksitOdemeleriDataGridView
        '
        Me.TaksitOdemeleriDataGridView.AllowUserToAddRows = False
        Me.TaksitOdemeleriDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TaksitOdemeleriDataGridView.DataSource = Me.TaksitOdemeleriBindingSource
        Me.TaksitOdemeleriDataGridView.Location = New System.Drawing.Point(10, 872)
        Me.TaksitOdemeleriDataGridView.Name = "TaksitOdemeleriDataGridView"
        Me.TaksitOdemeleriDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.TaksitOdemeleriDataGridView.TabIndex = 28
        '
        'DataGridViewTextBoxColumn17
        '
        '
        'DataGridViewTextBoxColumn18
        '
        '
        'DataGridViewTextBoxColumn19
        '
        '
        'DataGridViewTextBoxColumn20
        '
        '
        'DataGridViewTextBoxColumn16
        '
        '
        'DataGridViewTextBoxColumn15
        '
        '
        'BransiTextBox
        '
        Me.BransiTextBox.Location = New System.Drawing.Point(436, 872)
        Me.BransiTextBox.Name = "BransiTextBox"
        Me.BransiTextBox.Size = New System.Drawing.Size(120, 20)
        Me.BransiTextBox.TabIndex = 29
        '
        'SoyadiTextBox1
        '
        Me.SoyadiTextBox1.Location = New System.Drawing.Point(562, 872)
        Me.SoyadiTextBox1.Name = "SoyadiTextBox1"
        Me.SoyadiTextBox1.Size = New System.Drawing.Size(120, 20)
        Me.SoyadiTextBox1.TabIndex = 30
        '
        'AdiTextBox1
        '
        Me.AdiTextBox1.Location = New System.Drawing.Point(688, 872)
        Me.AdiTextBox1.Name = "AdiTextBox1"
        Me.AdiTextBox1.Size = New System.Drawing.Size(120, 20)
        Me.AdiTextBox1.TabIndex = 31
        '
        'SinifiTextBox
        '
        Me.SinifiTextBox.Location = New System.Drawing.Point(814, 872)
        Me.SinifiTextBox.Name = "SinifiTextBox"
        Me.SinifiTextBox.Size = New System.Drawing.Size(120, 20)
        Me.SinifiTextBox.TabIndex = 32
        '
        'SoyadiTextBox
        '
        Me.SoyadiTextBox.Location = New System.Drawing.Point(10, 1028)
        Me.SoyadiTextBox.Name = "SoyadiTextBox"
        Me.SoyadiTextBox.Size = New System.Drawing.Size(120, 20)
        Me.SoyadiTextBox.TabIndex = 33
        '
        'AdiTextBox
        '
        Me.AdiTextBox.Location = New System.Drawing.Point(136, 1028)
        Me.AdiTextBox.Name = "AdiTextBox"
        Me.AdiTextBox.Size = New System.Drawing.Size(120, 20)
        Me.AdiTextBox.TabIndex = 34
        '
        'BilgilerDataGridView
        '
        Me.BilgilerDataGridView.AllowUserToAddRows = False
        Me.BilgilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BilgilerDataGridView.DataSource = Me.BilgilerBindingSource
        Me.BilgilerDataGridView.Location = New System.Drawing.Point(262, 1028)
        Me.BilgilerDataGridView.Name = "BilgilerDataGridView"
        Me.BilgilerDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.BilgilerDataGridView.TabIndex = 35
        '
        'DataGridViewTextBoxColumn1
        '
        '
        'DataGridViewTextBoxColumn2
        '
        '
        'DataGridViewTextBoxColumn3
        '
        '
        'DataGridViewTextBoxColumn4
        '
        '
        'DataGridViewTextBoxColumn5
        '
        '
        'DataGridViewTextBoxColumn6
        '
        '
        'DataGridViewTextBoxColumn7
        '
        '
        'PesinKart
        '
        '
        'Adi
        '
        '
        'Soyadi
        '
        '
        'Sinifi
        '
        '
        'Basligimiz
        '
        Me.Basligimiz.Location = New System.Drawing.Point(3, 3)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(300, 20)
        Me.Basligimiz.Text = "Tahsil - Tediye Tablosu"
        Me.Basligimiz.TabIndex = 36
        '
        'Kapat
        '
        Me.Kapat.Location = New System.Drawing.Point(960, 6)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(17, 17)
        Me.Kapat.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.TabIndex = 37
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Location = New System.Drawing.Point(42, 2)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(855, 30)
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Baslik_Orta.TabIndex = 38
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Location = New System.Drawing.Point(897, 2)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(100, 30)
        Me.Baslik_Sag.TabIndex = 39
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Location = New System.Drawing.Point(2, 2)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 30)
        Me.Baslik_Sol.TabIndex = 40
        '
        'Zaman
        '
        Me.Zaman.Location = New System.Drawing.Point(1, 4)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(250, 16)
        Me.Zaman.Text = "Zaman"
        Me.Zaman.TabIndex = 41
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 655)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(300, 22)
        Me.Alt_Sol.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Alt_Sol.TabIndex = 42
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(688, 1028)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox13.TabIndex = 43
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(718, 1028)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox14.TabIndex = 44
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(748, 1028)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox15.TabIndex = 45
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(778, 1028)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox16.TabIndex = 46
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(808, 1028)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 20)
        Me.Label18.Text = "Label18"
        Me.Label18.TabIndex = 47
        '
        'PictureBox17
        '
        Me.PictureBox17.Location = New System.Drawing.Point(914, 1028)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox17.TabIndex = 48
        '
        'PictureBox18
        '
        Me.PictureBox18.Location = New System.Drawing.Point(944, 1028)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox18.TabIndex = 49
        '
        'PictureBox19
        '
        Me.PictureBox19.Location = New System.Drawing.Point(10, 1184)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox19.TabIndex = 50
        '
        'Panel8
        '
        Me.Panel8.Location = New System.Drawing.Point(40, 1184)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(200, 100)
        Me.Panel8.TabIndex = 51
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(246, 1184)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.TabIndex = 52
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(276, 1184)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.TabIndex = 53
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(306, 1184)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox3.TabIndex = 54
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(336, 1184)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox4.TabIndex = 55
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(366, 1184)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "Label1"
        Me.Label1.TabIndex = 56
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(472, 1184)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox5.TabIndex = 57
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(502, 1184)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox6.TabIndex = 58
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(532, 1184)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox7.TabIndex = 59
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(562, 1184)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 100)
        Me.Panel2.TabIndex = 60
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(20, 396)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(200, 20)
        Me.CheckBox7.Text = "Tum Gelir Kalemleri"
        Me.CheckBox7.TabIndex = 61
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(340, 396)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(200, 20)
        Me.CheckBox8.Text = "Tum Gider Kalemleri"
        Me.CheckBox8.TabIndex = 62
        '
        'DataGridViewCheckBoxColumn1
        '
        '
        'DataGridViewTextBoxColumn33
        '
        '
        'Column1
        '
        '
        'Column2
        '
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(126, 1290)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox8.TabIndex = 63
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(156, 1290)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox9.TabIndex = 64
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(186, 1290)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox10.TabIndex = 65
        '
        'PictureBox28
        '
        Me.PictureBox28.Location = New System.Drawing.Point(216, 1290)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox28.TabIndex = 66
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(246, 1290)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 20)
        Me.Label7.Text = "Label7"
        Me.Label7.TabIndex = 67
        '
        'PictureBox29
        '
        Me.PictureBox29.Location = New System.Drawing.Point(352, 1290)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox29.TabIndex = 68
        '
        'PictureBox30
        '
        Me.PictureBox30.Location = New System.Drawing.Point(382, 1290)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox30.TabIndex = 69
        '
        'PictureBox31
        '
        Me.PictureBox31.Location = New System.Drawing.Point(412, 1290)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox31.TabIndex = 70
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(442, 1290)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 100)
        Me.Panel3.TabIndex = 71
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(670, 270)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(225, 46)
        Me.Label11.Text = "Tabloyu Excel'e Aktar"
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.TabIndex = 72
        '
        'BeklePanel
        '
        Me.BeklePanel.Controls.Add(Me.BekleResmi)
        Me.BeklePanel.Location = New System.Drawing.Point(350, 250)
        Me.BeklePanel.Name = "BeklePanel"
        Me.BeklePanel.Size = New System.Drawing.Size(440, 60)
        Me.BeklePanel.Visible = False
        Me.BeklePanel.TabIndex = 73
        '
        'BekleResmi
        '
        Me.BekleResmi.Location = New System.Drawing.Point(10, 6)
        Me.BekleResmi.Name = "BekleResmi"
        Me.BekleResmi.Size = New System.Drawing.Size(24, 24)
        Me.BekleResmi.TabIndex = 74
        '
        'Panel32
        '
        Me.Panel32.Location = New System.Drawing.Point(456, 1396)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(200, 100)
        Me.Panel32.TabIndex = 75
        '
        'DataGridView2Column1
        '
        '
        'DataGridView2Column2
        '
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.HeaderText = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.HeaderText = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'KalemAdi
        '
        Me.KalemAdi.HeaderText = "KalemAdi"
        Me.KalemAdi.Name = "KalemAdi"
        '
        'Tutari
        '
        Me.Tutari.HeaderText = "Tutari"
        Me.Tutari.Name = "Tutari"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.HeaderText = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.HeaderText = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Column5"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "Column6"
        Me.Column6.Name = "Column6"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'GelirTuru
        '
        Me.GelirTuru.HeaderText = "GelirTuru"
        Me.GelirTuru.Name = "GelirTuru"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.HeaderText = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.HeaderText = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.HeaderText = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.HeaderText = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'KayitKodu
        '
        Me.KayitKodu.HeaderText = "KayitKodu"
        Me.KayitKodu.Name = "KayitKodu"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridView2Column1
        '
        Me.DataGridView2Column1.HeaderText = "DataGridView2Column1"
        Me.DataGridView2Column1.Name = "DataGridView2Column1"
        '
        'DataGridView2Column2
        '
        Me.DataGridView2Column2.HeaderText = "DataGridView2Column2"
        Me.DataGridView2Column2.Name = "DataGridView2Column2"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "KayitKodu"
        Me.DataGridViewTextBoxColumn34.HeaderText = "KayitKodu"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "GiderTuru"
        Me.DataGridViewTextBoxColumn35.HeaderText = "GiderTuru"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Aciklamasi"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Aciklamasi"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "GiderTarihi"
        Me.DataGridViewTextBoxColumn37.HeaderText = "GiderTarihi"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Tutari"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Tutari"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'Form65
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.BeklePanel)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PictureBox31)
        Me.Controls.Add(Me.PictureBox30)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.BilgilerDataGridView)
        Me.Controls.Add(Me.AdiTextBox)
        Me.Controls.Add(Me.SoyadiTextBox)
        Me.Controls.Add(Me.SinifiTextBox)
        Me.Controls.Add(Me.AdiTextBox1)
        Me.Controls.Add(Me.SoyadiTextBox1)
        Me.Controls.Add(Me.BransiTextBox)
        Me.Controls.Add(Me.TaksitOdemeleriDataGridView)
        Me.Controls.Add(Me.MuhOgretmenOdemeDataGridView)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.MuhOgrenciOdemeDataGridView)
        Me.Controls.Add(Me.DigerGelirlerDataGridView)
        Me.Controls.Add(Me.DigerGiderlerDataGridView)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DigerGiderTut)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DigerGelirTut)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DigerGelirKalemTop)
        Me.Controls.Add(Me.DigerGiderKalemTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form65"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form65"
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaksitOdemeleriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgretmenOdemeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgrenciOdemeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGelirlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGiderlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGiderTut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGelirTut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGelirKalemTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGiderKalemTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGiderlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGelirlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaksitOdemeleriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgretmenOdemeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgrenciOdemeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.BeklePanel.ResumeLayout(False)
        Me.BeklePanel.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridView2Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2Column2 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
