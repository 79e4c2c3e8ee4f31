Partial Class Form1

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DataGridViewTextBoxColumn438 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn439 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn440 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn441 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn442 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn443 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn444 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn445 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn446 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn447 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn448 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn449 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn450 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn451 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn452 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn453 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn454 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn455 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn456 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn457 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn458 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MuhOgretmenUcretleriDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn459 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn460 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn461 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MuhDersOgretmenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn462 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn463 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn464 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn465 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn466 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn467 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn468 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn469 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn470 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn471 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MuhDersOgrenciDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn472 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn473 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn474 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn475 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn476 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn477 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn478 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn479 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn480 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn481 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NotlarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NotlarTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.NotlarTableAdapter()
        Me.NotlarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn482 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn483 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn484 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OdemeTurumuz = New System.Windows.Forms.TextBox()
        Me.IslemGecmisiOgrenciDataGridView = New System.Windows.Forms.DataGridView()
        Me.IslemGecmisiOgretmenDataGridView = New System.Windows.Forms.DataGridView()
        Me.GrupDersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrupDersTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersTableAdapter()
        Me.GrupDersDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn501 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn502 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn503 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn504 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn505 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn506 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn507 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn508 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn509 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn510 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn511 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn512 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn513 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrupDersOgretmenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrupDersOgretmenTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter()
        Me.GrupDersOgretmenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn514 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn515 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn516 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn517 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn518 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn519 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn520 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn521 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenKodu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenAd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenSoyad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Database1DataSet = New WindowsApplication1.Database1DataSet()
        Me.IslemGecmisiOgrenciYeniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IslemGecmisiOgrenciYeniTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter()
        Me.TableAdapterManager2 = New WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager()
        Me.IslemGecmisiOgretmenYeniTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgretmenYeniTableAdapter()
        Me.IslemGecmisiOgretmenYeniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Soru = New System.Windows.Forms.PictureBox()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.DataGridView = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SaatlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DerslerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DerslerDataGridView = New System.Windows.Forms.DataGridView()
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.DerslerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter()
        Me.DersKapatmaTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaTableAdapter()
        Me.DersKapatmaDataGridView = New System.Windows.Forms.DataGridView()
        Me.OgrtKodu = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.OgrNumara = New System.Windows.Forms.TextBox()
        Me.OgrSinifi = New System.Windows.Forms.TextBox()
        Me.OgrSoyadi = New System.Windows.Forms.TextBox()
        Me.OgrAdi = New System.Windows.Forms.TextBox()
        Me.OgrtSoyadi = New System.Windows.Forms.TextBox()
        Me.OgrtAdi = New System.Windows.Forms.TextBox()
        Me.OgrCezaBaslangic = New System.Windows.Forms.DateTimePicker()
        Me.OgrCezaBitis = New System.Windows.Forms.DateTimePicker()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.OgrKalanDersHakki = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.BilgilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.BilgilerTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter()
        Me.DersKapatmaOgrDataGridView = New System.Windows.Forms.DataGridView()
        Me.DersKapatmaOgrTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaOgrTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.MuhDersOgrenciTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgrenciTableAdapter()
        Me.MuhDersOgretmenTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter()
        Me.OgrencilerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter()
        Me.OgretmenlerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.SaatlerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.SaatlerTableAdapter()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.BilgilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgrtKurumaGelen = New System.Windows.Forms.TextBox()
        Me.OgrtOgretmeneVerilecek = New System.Windows.Forms.TextBox()
        Me.OgrAldigiDersSayisi = New System.Windows.Forms.TextBox()
        Me.OgrIleriTarihDersSiniri = New System.Windows.Forms.TextBox()
        Me.MuhOgretmenUcretleriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhDersOgretmenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhDersOgrenciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IslemGecmisiOgrenciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IslemGecmisiOgretmenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaatlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DersKapatmaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DersKapatmaOgrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.MuhOgretmenUcretleriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgrenciDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotlarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotlarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IslemGecmisiOgrenciDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IslemGecmisiOgretmenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IslemGecmisiOgrenciYeniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IslemGecmisiOgretmenYeniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaatlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DersKapatmaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DersKapatmaOgrDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgretmenUcretleriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgrenciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IslemGecmisiOgrenciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IslemGecmisiOgretmenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaatlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DersKapatmaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DersKapatmaOgrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridViewTextBoxColumn438
        '
        '
        'DataGridViewTextBoxColumn439
        '
        '
        'DataGridViewTextBoxColumn440
        '
        '
        'DataGridViewTextBoxColumn441
        '
        '
        'DataGridViewTextBoxColumn442
        '
        '
        'DataGridViewTextBoxColumn443
        '
        '
        'DataGridViewTextBoxColumn444
        '
        '
        'DataGridViewTextBoxColumn445
        '
        '
        'DataGridViewTextBoxColumn446
        '
        '
        'DataGridViewTextBoxColumn447
        '
        '
        'DataGridViewTextBoxColumn448
        '
        '
        'DataGridViewTextBoxColumn449
        '
        '
        'DataGridViewTextBoxColumn450
        '
        '
        'DataGridViewTextBoxColumn451
        '
        '
        'DataGridViewTextBoxColumn452
        '
        '
        'DataGridViewTextBoxColumn453
        '
        '
        'DataGridViewTextBoxColumn454
        '
        '
        'DataGridViewTextBoxColumn455
        '
        '
        'DataGridViewTextBoxColumn456
        '
        '
        'DataGridViewTextBoxColumn457
        '
        '
        'DataGridViewTextBoxColumn458
        '
        '
        'MuhOgretmenUcretleriDataGridView
        '
        Me.MuhOgretmenUcretleriDataGridView.AllowUserToAddRows = False
        Me.MuhOgretmenUcretleriDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhOgretmenUcretleriDataGridView.DataSource = Me.MuhOgretmenUcretleriBindingSource
        Me.MuhOgretmenUcretleriDataGridView.Location = New System.Drawing.Point(10, 2560)
        Me.MuhOgretmenUcretleriDataGridView.Name = "MuhOgretmenUcretleriDataGridView"
        Me.MuhOgretmenUcretleriDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.MuhOgretmenUcretleriDataGridView.TabIndex = 75
        '
        'DataGridViewTextBoxColumn459
        '
        '
        'DataGridViewTextBoxColumn460
        '
        '
        'DataGridViewTextBoxColumn461
        '
        '
        'MuhDersOgretmenDataGridView
        '
        Me.MuhDersOgretmenDataGridView.AutoGenerateColumns = False
        Me.MuhDersOgretmenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhDersOgretmenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn462, Me.DataGridViewTextBoxColumn463, Me.DataGridViewTextBoxColumn464, Me.DataGridViewTextBoxColumn465, Me.DataGridViewTextBoxColumn466, Me.DataGridViewTextBoxColumn467, Me.DataGridViewTextBoxColumn468, Me.DataGridViewTextBoxColumn469, Me.DataGridViewTextBoxColumn470, Me.DataGridViewTextBoxColumn471})
        Me.MuhDersOgretmenDataGridView.DataSource = Me.MuhDersOgretmenBindingSource
        Me.MuhDersOgretmenDataGridView.Location = New System.Drawing.Point(436, 2560)
        Me.MuhDersOgretmenDataGridView.Name = "MuhDersOgretmenDataGridView"
        Me.MuhDersOgretmenDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.MuhDersOgretmenDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn462
        '
        '
        'DataGridViewTextBoxColumn463
        '
        '
        'DataGridViewTextBoxColumn464
        '
        '
        'DataGridViewTextBoxColumn465
        '
        '
        'DataGridViewTextBoxColumn466
        '
        '
        'DataGridViewTextBoxColumn467
        '
        '
        'DataGridViewTextBoxColumn468
        '
        '
        'DataGridViewTextBoxColumn469
        '
        '
        'DataGridViewTextBoxColumn470
        '
        '
        'DataGridViewTextBoxColumn471
        '
        '
        'MuhDersOgrenciDataGridView
        '
        Me.MuhDersOgrenciDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhDersOgrenciDataGridView.DataSource = Me.MuhDersOgrenciBindingSource
        Me.MuhDersOgrenciDataGridView.Location = New System.Drawing.Point(10, 2716)
        Me.MuhDersOgrenciDataGridView.Name = "MuhDersOgrenciDataGridView"
        Me.MuhDersOgrenciDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.MuhDersOgrenciDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn472
        '
        '
        'DataGridViewTextBoxColumn473
        '
        '
        'DataGridViewTextBoxColumn474
        '
        '
        'DataGridViewTextBoxColumn475
        '
        '
        'DataGridViewTextBoxColumn476
        '
        '
        'DataGridViewTextBoxColumn477
        '
        '
        'DataGridViewTextBoxColumn478
        '
        '
        'DataGridViewTextBoxColumn479
        '
        '
        'DataGridViewTextBoxColumn480
        '
        '
        'DataGridViewTextBoxColumn481
        '
        '
        'Column8
        '
        '
        'Column9
        '
        '
        'Column10
        '
        '
        'Column11
        '
        '
        'Column12
        '
        '
        'Column13
        '
        '
        'Column14
        '
        '
        'Column1
        '
        '
        'Column2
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
        'Column7
        '
        '
        'NotlarBindingSource
        '
        Me.NotlarBindingSource.DataMember = "Notlar"
        Me.NotlarBindingSource.DataSource = Me.Database3DataSet
        '
        'NotlarTableAdapter
        '
        Me.NotlarTableAdapter.ClearBeforeFill = True
        '
        'NotlarDataGridView
        '
        Me.NotlarDataGridView.AllowUserToAddRows = False
        Me.NotlarDataGridView.AutoGenerateColumns = False
        Me.NotlarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.NotlarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn482, Me.DataGridViewTextBoxColumn483, Me.DataGridViewTextBoxColumn484})
        Me.NotlarDataGridView.DataSource = Me.NotlarBindingSource
        Me.NotlarDataGridView.Location = New System.Drawing.Point(436, 2716)
        Me.NotlarDataGridView.Name = "NotlarDataGridView"
        Me.NotlarDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.NotlarDataGridView.TabIndex = 3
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
        'DataGridViewTextBoxColumn482
        '
        '
        'DataGridViewTextBoxColumn483
        '
        '
        'DataGridViewTextBoxColumn484
        '
        '
        'OdemeTurumuz
        '
        Me.OdemeTurumuz.Location = New System.Drawing.Point(862, 2716)
        Me.OdemeTurumuz.Name = "OdemeTurumuz"
        Me.OdemeTurumuz.Size = New System.Drawing.Size(120, 20)
        Me.OdemeTurumuz.TabIndex = 4
        '
        'IslemGecmisiOgrenciDataGridView
        '
        Me.IslemGecmisiOgrenciDataGridView.AllowUserToAddRows = False
        Me.IslemGecmisiOgrenciDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IslemGecmisiOgrenciDataGridView.DataSource = Me.IslemGecmisiOgrenciBindingSource
        Me.IslemGecmisiOgrenciDataGridView.Location = New System.Drawing.Point(10, 2872)
        Me.IslemGecmisiOgrenciDataGridView.Name = "IslemGecmisiOgrenciDataGridView"
        Me.IslemGecmisiOgrenciDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.IslemGecmisiOgrenciDataGridView.TabIndex = 5
        '
        'IslemGecmisiOgretmenDataGridView
        '
        Me.IslemGecmisiOgretmenDataGridView.AllowUserToAddRows = False
        Me.IslemGecmisiOgretmenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IslemGecmisiOgretmenDataGridView.DataSource = Me.IslemGecmisiOgretmenBindingSource
        Me.IslemGecmisiOgretmenDataGridView.Location = New System.Drawing.Point(436, 2872)
        Me.IslemGecmisiOgretmenDataGridView.Name = "IslemGecmisiOgretmenDataGridView"
        Me.IslemGecmisiOgretmenDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.IslemGecmisiOgretmenDataGridView.TabIndex = 6
        '
        'GrupDersBindingSource
        '
        Me.GrupDersBindingSource.DataMember = "GrupDers"
        Me.GrupDersBindingSource.DataSource = Me.Database3DataSet
        '
        'GrupDersTableAdapter
        '
        Me.GrupDersTableAdapter.ClearBeforeFill = True
        '
        'GrupDersDataGridView
        '
        Me.GrupDersDataGridView.AllowUserToAddRows = False
        Me.GrupDersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrupDersDataGridView.DataSource = Me.GrupDersBindingSource
        Me.GrupDersDataGridView.Location = New System.Drawing.Point(10, 508)
        Me.GrupDersDataGridView.Name = "GrupDersDataGridView"
        Me.GrupDersDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.GrupDersDataGridView.TabIndex = 7
        '
        'DataGridViewTextBoxColumn501
        '
        '
        'DataGridViewTextBoxColumn502
        '
        '
        'DataGridViewTextBoxColumn503
        '
        '
        'DataGridViewTextBoxColumn504
        '
        '
        'DataGridViewTextBoxColumn505
        '
        '
        'DataGridViewTextBoxColumn506
        '
        '
        'DataGridViewTextBoxColumn507
        '
        '
        'DataGridViewTextBoxColumn508
        '
        '
        'DataGridViewTextBoxColumn509
        '
        '
        'DataGridViewTextBoxColumn510
        '
        '
        'DataGridViewTextBoxColumn511
        '
        '
        'DataGridViewTextBoxColumn512
        '
        '
        'DataGridViewTextBoxColumn513
        '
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
        Me.GrupDersOgretmenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrupDersOgretmenDataGridView.DataSource = Me.GrupDersOgretmenBindingSource
        Me.GrupDersOgretmenDataGridView.Location = New System.Drawing.Point(436, 508)
        Me.GrupDersOgretmenDataGridView.Name = "GrupDersOgretmenDataGridView"
        Me.GrupDersOgretmenDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.GrupDersOgretmenDataGridView.TabIndex = 8
        '
        'DataGridViewTextBoxColumn514
        '
        '
        'DataGridViewTextBoxColumn515
        '
        '
        'DataGridViewTextBoxColumn516
        '
        '
        'DataGridViewTextBoxColumn517
        '
        '
        'DataGridViewTextBoxColumn518
        '
        '
        'DataGridViewTextBoxColumn519
        '
        '
        'DataGridViewTextBoxColumn520
        '
        '
        'DataGridViewTextBoxColumn521
        '
        '
        'OgretmenKodu
        '
        '
        'OgretmenAd
        '
        '
        'OgretmenSoyad
        '
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(862, 508)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(100, 20)
        Me.Label58.Text = "Label58"
        Me.Label58.TabIndex = 9
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(10, 664)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(100, 20)
        Me.Label59.Text = "Label59"
        Me.Label59.TabIndex = 10
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(116, 664)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(100, 20)
        Me.Label60.Text = "Label60"
        Me.Label60.TabIndex = 11
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(222, 664)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(100, 20)
        Me.Label61.Text = "Label61"
        Me.Label61.TabIndex = 12
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(328, 664)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(100, 20)
        Me.Label124.Text = "Label124"
        Me.Label124.TabIndex = 13
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(434, 664)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(100, 20)
        Me.Label132.Text = "Label132"
        Me.Label132.TabIndex = 14
        '
        'PictureBox22
        '
        Me.PictureBox22.Location = New System.Drawing.Point(540, 664)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox22.TabIndex = 15
        '
        'Database1DataSet
        '
        Me.Database1DataSet.DataSetName = "Database1DataSet"
        Me.Database1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IslemGecmisiOgrenciYeniBindingSource
        '
        Me.IslemGecmisiOgrenciYeniBindingSource.DataMember = "IslemGecmisiOgrenciYeni"
        Me.IslemGecmisiOgrenciYeniBindingSource.DataSource = Me.Database1DataSet
        '
        'IslemGecmisiOgrenciYeniTableAdapter
        '
        Me.IslemGecmisiOgrenciYeniTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        '
        'IslemGecmisiOgretmenYeniTableAdapter
        '
        Me.IslemGecmisiOgretmenYeniTableAdapter.ClearBeforeFill = True
        '
        'IslemGecmisiOgretmenYeniBindingSource
        '
        Me.IslemGecmisiOgretmenYeniBindingSource.DataMember = "IslemGecmisiOgretmenYeni"
        Me.IslemGecmisiOgretmenYeniBindingSource.DataSource = Me.Database1DataSet
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(332, 64)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(128, 21)
        Me.ComboBox1.TabIndex = 16
        '
        'Basligimiz
        '
        Me.Basligimiz.Location = New System.Drawing.Point(3, 3)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(300, 20)
        Me.Basligimiz.Text = "1-1 Ders Duzenleme"
        Me.Basligimiz.TabIndex = 17
        '
        'Soru
        '
        Me.Soru.Location = New System.Drawing.Point(943, 6)
        Me.Soru.Name = "Soru"
        Me.Soru.Size = New System.Drawing.Size(17, 17)
        Me.Soru.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonSoruPasif
        Me.Soru.TabIndex = 18
        '
        'Kapat
        '
        Me.Kapat.Location = New System.Drawing.Point(960, 6)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(17, 17)
        Me.Kapat.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.TabIndex = 19
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Location = New System.Drawing.Point(42, 2)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(855, 30)
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Baslik_Orta.TabIndex = 20
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Location = New System.Drawing.Point(897, 2)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(100, 30)
        Me.Baslik_Sag.TabIndex = 21
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Location = New System.Drawing.Point(2, 2)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 30)
        Me.Baslik_Sol.TabIndex = 22
        '
        'Zaman
        '
        Me.Zaman.Location = New System.Drawing.Point(1, 4)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(250, 16)
        Me.Zaman.Text = "Zaman"
        Me.Zaman.TabIndex = 23
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 655)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(300, 22)
        Me.Alt_Sol.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Alt_Sol.TabIndex = 24
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(696, 664)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox7.TabIndex = 25
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(726, 664)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox8.TabIndex = 26
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(756, 664)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox9.TabIndex = 27
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(786, 664)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox14.TabIndex = 28
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(816, 664)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(100, 20)
        Me.Label131.Text = "Label131"
        Me.Label131.TabIndex = 29
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(922, 664)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox15.TabIndex = 30
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(952, 664)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox16.TabIndex = 31
        '
        'PictureBox17
        '
        Me.PictureBox17.Location = New System.Drawing.Point(10, 694)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox17.TabIndex = 32
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(40, 694)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(200, 100)
        Me.Panel4.TabIndex = 33
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(845, 40)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(100, 20)
        Me.Label142.Text = "Ogrenci Toplu Ders Sil"
        Me.Label142.TabIndex = 34
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(739, 40)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(100, 20)
        Me.Label141.Text = "Ogrenci El Listesi"
        Me.Label141.TabIndex = 35
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(633, 40)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(100, 20)
        Me.Label137.Text = "Ogrenci Ders Kopyala"
        Me.Label137.TabIndex = 36
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(527, 40)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(100, 20)
        Me.Label136.Text = "Ogrenci Bul"
        Me.Label136.TabIndex = 37
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(670, 694)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox4.TabIndex = 38
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(700, 694)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox5.TabIndex = 39
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(730, 694)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox6.TabIndex = 40
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(760, 694)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox13.TabIndex = 41
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(790, 694)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(100, 20)
        Me.Label130.Text = "Label130"
        Me.Label130.TabIndex = 42
        '
        'PictureBox18
        '
        Me.PictureBox18.Location = New System.Drawing.Point(896, 694)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox18.TabIndex = 43
        '
        'PictureBox19
        '
        Me.PictureBox19.Location = New System.Drawing.Point(926, 694)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox19.TabIndex = 44
        '
        'PictureBox20
        '
        Me.PictureBox20.Location = New System.Drawing.Point(956, 694)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox20.TabIndex = 45
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(10, 800)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(200, 100)
        Me.Panel6.TabIndex = 46
        '
        'Label143
        '
        Me.Label143.Location = New System.Drawing.Point(40, 40)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(100, 20)
        Me.Label143.Text = "Ogretmen Bul"
        Me.Label143.TabIndex = 47
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(322, 800)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.TabIndex = 48
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(352, 800)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.TabIndex = 49
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(382, 800)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox3.TabIndex = 50
        '
        'PictureBox21
        '
        Me.PictureBox21.Location = New System.Drawing.Point(412, 800)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox21.TabIndex = 51
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(442, 800)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(100, 20)
        Me.Label123.Text = "Label123"
        Me.Label123.TabIndex = 52
        '
        'PictureBox23
        '
        Me.PictureBox23.Location = New System.Drawing.Point(548, 800)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox23.TabIndex = 53
        '
        'PictureBox24
        '
        Me.PictureBox24.Location = New System.Drawing.Point(578, 800)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox24.TabIndex = 54
        '
        'PictureBox25
        '
        Me.PictureBox25.Location = New System.Drawing.Point(608, 800)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox25.TabIndex = 55
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(638, 800)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(200, 100)
        Me.Panel5.TabIndex = 56
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(844, 800)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox10.TabIndex = 57
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(874, 800)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox11.TabIndex = 58
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(904, 800)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox12.TabIndex = 59
        '
        'PictureBox26
        '
        Me.PictureBox26.Location = New System.Drawing.Point(934, 800)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox26.TabIndex = 60
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(10, 906)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(100, 20)
        Me.Label133.Text = "Label133"
        Me.Label133.TabIndex = 61
        '
        'PictureBox27
        '
        Me.PictureBox27.Location = New System.Drawing.Point(116, 906)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox27.TabIndex = 62
        '
        'PictureBox28
        '
        Me.PictureBox28.Location = New System.Drawing.Point(146, 906)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox28.TabIndex = 63
        '
        'PictureBox29
        '
        Me.PictureBox29.Location = New System.Drawing.Point(176, 906)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox29.TabIndex = 64
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(206, 906)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 100)
        Me.Panel1.TabIndex = 65
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(739, 88)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(100, 20)
        Me.Label138.Text = "Sonraki Hafta"
        Me.Label138.TabIndex = 66
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(633, 88)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(100, 20)
        Me.Label135.Text = "Bu Hafta"
        Me.Label135.TabIndex = 67
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(527, 88)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(100, 20)
        Me.Label134.Text = "Onceki Hafta"
        Me.Label134.TabIndex = 68
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(146, 40)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(100, 20)
        Me.Label139.Text = "Ogretmen Ders Kopyala"
        Me.Label139.TabIndex = 69
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(252, 40)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(100, 20)
        Me.Label140.Text = "Ogretmen El Listesi"
        Me.Label140.TabIndex = 70
        '
        'Label144
        '
        Me.Label144.Location = New System.Drawing.Point(358, 40)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(100, 20)
        Me.Label144.Text = "Ogretmen Toplu Ders Sil"
        Me.Label144.TabIndex = 71
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(116, 1012)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 100)
        Me.Panel2.TabIndex = 72
        '
        'Panel10
        '
        Me.Panel10.Location = New System.Drawing.Point(322, 1012)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(200, 100)
        Me.Panel10.TabIndex = 73
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(845, 88)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(100, 20)
        Me.Label145.Text = "Ogrenci Kayit Bilgileri"
        Me.Label145.TabIndex = 74
        '
        'DataGridView
        '
        Me.DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        Me.DataGridView.Location = New System.Drawing.Point(40, 142)
        Me.DataGridView.Name = "DataGridView"
        Me.DataGridView.Size = New System.Drawing.Size(415, 283)
        Me.DataGridView.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!)
        Me.DataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView.AllowUserToResizeRows = False
        Me.DataGridView.ColumnHeadersVisible = False
        Me.DataGridView.RowHeadersVisible = False
        Me.DataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView.MultiSelect = False
        Me.DataGridView.ReadOnly = True
        Me.DataGridView.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(41, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 16)
        Me.Label2.Text = "Label2"
        Me.Label2.TabIndex = 76
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(395, 108)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 16)
        Me.Label8.Text = "Label8"
        Me.Label8.TabIndex = 77
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(336, 108)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 16)
        Me.Label7.Text = "Label7"
        Me.Label7.TabIndex = 78
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(277, 108)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 16)
        Me.Label6.Text = "Label6"
        Me.Label6.TabIndex = 79
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(218, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 16)
        Me.Label5.Text = "Label5"
        Me.Label5.TabIndex = 80
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(159, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 16)
        Me.Label4.Text = "Label4"
        Me.Label4.TabIndex = 81
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(100, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 16)
        Me.Label3.Text = "Label3"
        Me.Label3.TabIndex = 82
        '
        'SaatlerDataGridView
        '
        Me.SaatlerDataGridView.AllowUserToAddRows = False
        Me.SaatlerDataGridView.AutoGenerateColumns = False
        Me.SaatlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SaatlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn438, Me.DataGridViewTextBoxColumn439, Me.DataGridViewTextBoxColumn440, Me.DataGridViewTextBoxColumn441, Me.DataGridViewTextBoxColumn442, Me.DataGridViewTextBoxColumn443, Me.DataGridViewTextBoxColumn444, Me.DataGridViewTextBoxColumn445, Me.DataGridViewTextBoxColumn446, Me.DataGridViewTextBoxColumn447, Me.DataGridViewTextBoxColumn448, Me.DataGridViewTextBoxColumn449, Me.DataGridViewTextBoxColumn450, Me.DataGridViewTextBoxColumn451, Me.DataGridViewTextBoxColumn452, Me.DataGridViewTextBoxColumn453, Me.DataGridViewTextBoxColumn454, Me.DataGridViewTextBoxColumn455, Me.DataGridViewTextBoxColumn456, Me.DataGridViewTextBoxColumn457, Me.DataGridViewTextBoxColumn458})
        Me.SaatlerDataGridView.DataSource = Me.SaatlerBindingSource
        Me.SaatlerDataGridView.Location = New System.Drawing.Point(222, 1274)
        Me.SaatlerDataGridView.Name = "SaatlerDataGridView"
        Me.SaatlerDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.SaatlerDataGridView.TabIndex = 83
        '
        'DerslerBindingSource
        '
        Me.DerslerBindingSource.DataMember = "Dersler"
        Me.DerslerBindingSource.DataSource = Me.Database3DataSet
        '
        'DerslerDataGridView
        '
        Me.DerslerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DerslerDataGridView.DataSource = Me.DerslerBindingSource
        Me.DerslerDataGridView.Location = New System.Drawing.Point(10, 1430)
        Me.DerslerDataGridView.Name = "DerslerDataGridView"
        Me.DerslerDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.DerslerDataGridView.TabIndex = 84
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DerslerTableAdapter1
        '
        Me.DerslerTableAdapter1.ClearBeforeFill = True
        '
        'DersKapatmaTableAdapter1
        '
        Me.DersKapatmaTableAdapter1.ClearBeforeFill = True
        '
        'DersKapatmaDataGridView
        '
        Me.DersKapatmaDataGridView.AllowUserToAddRows = False
        Me.DersKapatmaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DersKapatmaDataGridView.DataSource = Me.DersKapatmaBindingSource
        Me.DersKapatmaDataGridView.Location = New System.Drawing.Point(436, 1430)
        Me.DersKapatmaDataGridView.Name = "DersKapatmaDataGridView"
        Me.DersKapatmaDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.DersKapatmaDataGridView.TabIndex = 85
        '
        'OgrtKodu
        '
        Me.OgrtKodu.Location = New System.Drawing.Point(40, 64)
        Me.OgrtKodu.Name = "OgrtKodu"
        Me.OgrtKodu.Size = New System.Drawing.Size(60, 20)
        Me.OgrtKodu.TabIndex = 86
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(2, 199)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(36, 14)
        Me.Label20.Visible = False
        Me.Label20.Text = "Label20"
        Me.Label20.TabIndex = 87
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(2, 185)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(36, 14)
        Me.Label19.Visible = False
        Me.Label19.Text = "Label19"
        Me.Label19.TabIndex = 88
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14})
        Me.DataGridView1.Location = New System.Drawing.Point(527, 142)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(415, 283)
        Me.DataGridView1.DefaultCellStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.5!)
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.TabIndex = 89
        '
        'OgrNumara
        '
        Me.OgrNumara.Location = New System.Drawing.Point(527, 64)
        Me.OgrNumara.Name = "OgrNumara"
        Me.OgrNumara.Size = New System.Drawing.Size(60, 20)
        Me.OgrNumara.TabIndex = 90
        '
        'OgrSinifi
        '
        Me.OgrSinifi.Location = New System.Drawing.Point(819, 64)
        Me.OgrSinifi.Name = "OgrSinifi"
        Me.OgrSinifi.Size = New System.Drawing.Size(60, 20)
        Me.OgrSinifi.TabIndex = 91
        '
        'OgrSoyadi
        '
        Me.OgrSoyadi.Location = New System.Drawing.Point(705, 64)
        Me.OgrSoyadi.Name = "OgrSoyadi"
        Me.OgrSoyadi.Size = New System.Drawing.Size(110, 20)
        Me.OgrSoyadi.TabIndex = 92
        '
        'OgrAdi
        '
        Me.OgrAdi.Location = New System.Drawing.Point(591, 64)
        Me.OgrAdi.Name = "OgrAdi"
        Me.OgrAdi.Size = New System.Drawing.Size(110, 20)
        Me.OgrAdi.TabIndex = 93
        '
        'OgrtSoyadi
        '
        Me.OgrtSoyadi.Location = New System.Drawing.Point(218, 64)
        Me.OgrtSoyadi.Name = "OgrtSoyadi"
        Me.OgrtSoyadi.Size = New System.Drawing.Size(110, 20)
        Me.OgrtSoyadi.TabIndex = 94
        '
        'OgrtAdi
        '
        Me.OgrtAdi.Location = New System.Drawing.Point(104, 64)
        Me.OgrtAdi.Name = "OgrtAdi"
        Me.OgrtAdi.Size = New System.Drawing.Size(110, 20)
        Me.OgrtAdi.TabIndex = 95
        '
        'OgrCezaBaslangic
        '
        Me.OgrCezaBaslangic.Location = New System.Drawing.Point(514, 1742)
        Me.OgrCezaBaslangic.Name = "OgrCezaBaslangic"
        Me.OgrCezaBaslangic.Size = New System.Drawing.Size(130, 20)
        Me.OgrCezaBaslangic.TabIndex = 96
        '
        'OgrCezaBitis
        '
        Me.OgrCezaBitis.Location = New System.Drawing.Point(650, 1742)
        Me.OgrCezaBitis.Name = "OgrCezaBitis"
        Me.OgrCezaBitis.Size = New System.Drawing.Size(130, 20)
        Me.OgrCezaBitis.TabIndex = 97
        '
        'Panel9
        '
        Me.Panel9.Location = New System.Drawing.Point(786, 1742)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(200, 100)
        Me.Panel9.TabIndex = 98
        '
        'OgrKalanDersHakki
        '
        Me.OgrKalanDersHakki.Location = New System.Drawing.Point(883, 64)
        Me.OgrKalanDersHakki.Name = "OgrKalanDersHakki"
        Me.OgrKalanDersHakki.Size = New System.Drawing.Size(60, 20)
        Me.OgrKalanDersHakki.TabIndex = 99
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(395, 124)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 16)
        Me.Label15.Text = "Pazar"
        Me.Label15.TabIndex = 100
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(218, 124)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 16)
        Me.Label12.Text = "Perşembe"
        Me.Label12.TabIndex = 101
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(159, 124)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 16)
        Me.Label11.Text = "Çarşamba"
        Me.Label11.TabIndex = 102
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(528, 108)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(59, 16)
        Me.Label69.Text = "Label69"
        Me.Label69.TabIndex = 103
        '
        'BilgilerDataGridView
        '
        Me.BilgilerDataGridView.AllowUserToAddRows = False
        Me.BilgilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BilgilerDataGridView.DataSource = Me.BilgilerBindingSource
        Me.BilgilerDataGridView.Location = New System.Drawing.Point(560, 1848)
        Me.BilgilerDataGridView.Name = "BilgilerDataGridView"
        Me.BilgilerDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.BilgilerDataGridView.TabIndex = 104
        '
        'BilgilerTableAdapter
        '
        Me.BilgilerTableAdapter.ClearBeforeFill = True
        '
        'DersKapatmaOgrDataGridView
        '
        Me.DersKapatmaOgrDataGridView.AllowUserToAddRows = False
        Me.DersKapatmaOgrDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DersKapatmaOgrDataGridView.DataSource = Me.DersKapatmaOgrBindingSource
        Me.DersKapatmaOgrDataGridView.Location = New System.Drawing.Point(10, 2004)
        Me.DersKapatmaOgrDataGridView.Name = "DersKapatmaOgrDataGridView"
        Me.DersKapatmaOgrDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.DersKapatmaOgrDataGridView.TabIndex = 105
        '
        'DersKapatmaOgrTableAdapter
        '
        Me.DersKapatmaOgrTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(41, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 16)
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Bugun"
        Me.Label1.TabIndex = 106
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(41, 124)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 16)
        Me.Label9.Text = "Pazartesi"
        Me.Label9.TabIndex = 107
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(100, 124)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 16)
        Me.Label10.Text = "Salı"
        Me.Label10.TabIndex = 108
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(277, 124)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 16)
        Me.Label13.Text = "Cuma"
        Me.Label13.TabIndex = 109
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(336, 124)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 16)
        Me.Label14.Text = "Cumartesi"
        Me.Label14.TabIndex = 110
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(2, 143)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 14)
        Me.Label16.Visible = False
        Me.Label16.Text = "Label16"
        Me.Label16.TabIndex = 111
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(2, 157)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 14)
        Me.Label17.Visible = False
        Me.Label17.Text = "Label17"
        Me.Label17.TabIndex = 112
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(2, 171)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(36, 14)
        Me.Label18.Visible = False
        Me.Label18.Text = "Label18"
        Me.Label18.TabIndex = 113
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(2, 213)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(36, 14)
        Me.Label21.Visible = False
        Me.Label21.Text = "Label21"
        Me.Label21.TabIndex = 114
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(2, 227)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 14)
        Me.Label22.Visible = False
        Me.Label22.Text = "Label22"
        Me.Label22.TabIndex = 115
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(2, 241)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(36, 14)
        Me.Label23.Visible = False
        Me.Label23.Text = "Label23"
        Me.Label23.TabIndex = 116
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(2, 255)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(36, 14)
        Me.Label24.Visible = False
        Me.Label24.Text = "Label24"
        Me.Label24.TabIndex = 117
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(2, 269)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(36, 14)
        Me.Label25.Visible = False
        Me.Label25.Text = "Label25"
        Me.Label25.TabIndex = 118
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(2, 283)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(36, 14)
        Me.Label26.Visible = False
        Me.Label26.Text = "Label26"
        Me.Label26.TabIndex = 119
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(2, 297)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(36, 14)
        Me.Label27.Visible = False
        Me.Label27.Text = "Label27"
        Me.Label27.TabIndex = 120
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(2, 311)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(36, 14)
        Me.Label28.Visible = False
        Me.Label28.Text = "Label28"
        Me.Label28.TabIndex = 121
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(2, 325)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(36, 14)
        Me.Label29.Visible = False
        Me.Label29.Text = "Label29"
        Me.Label29.TabIndex = 122
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(2, 339)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 14)
        Me.Label30.Visible = False
        Me.Label30.Text = "Label30"
        Me.Label30.TabIndex = 123
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(2, 353)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(36, 14)
        Me.Label31.Visible = False
        Me.Label31.Text = "Label31"
        Me.Label31.TabIndex = 124
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(2, 367)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(36, 14)
        Me.Label32.Visible = False
        Me.Label32.Text = "Label32"
        Me.Label32.TabIndex = 125
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(2, 381)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(36, 14)
        Me.Label33.Visible = False
        Me.Label33.Text = "Label33"
        Me.Label33.TabIndex = 126
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(2, 395)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(36, 14)
        Me.Label34.Visible = False
        Me.Label34.Text = "Label34"
        Me.Label34.TabIndex = 127
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(2, 409)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(36, 14)
        Me.Label35.Visible = False
        Me.Label35.Text = "Label35"
        Me.Label35.TabIndex = 128
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(457, 409)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(33, 14)
        Me.Label36.Visible = False
        Me.Label36.Text = "Label36"
        Me.Label36.TabIndex = 129
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(457, 395)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(33, 14)
        Me.Label37.Visible = False
        Me.Label37.Text = "Label37"
        Me.Label37.TabIndex = 130
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(457, 381)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(33, 14)
        Me.Label38.Visible = False
        Me.Label38.Text = "Label38"
        Me.Label38.TabIndex = 131
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(457, 367)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(33, 14)
        Me.Label39.Visible = False
        Me.Label39.Text = "Label39"
        Me.Label39.TabIndex = 132
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(457, 353)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(33, 14)
        Me.Label40.Visible = False
        Me.Label40.Text = "Label40"
        Me.Label40.TabIndex = 133
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(457, 339)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(33, 14)
        Me.Label41.Visible = False
        Me.Label41.Text = "Label41"
        Me.Label41.TabIndex = 134
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(457, 325)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(33, 14)
        Me.Label42.Visible = False
        Me.Label42.Text = "Label42"
        Me.Label42.TabIndex = 135
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(457, 311)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(33, 14)
        Me.Label43.Visible = False
        Me.Label43.Text = "Label43"
        Me.Label43.TabIndex = 136
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(457, 297)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(33, 14)
        Me.Label44.Visible = False
        Me.Label44.Text = "Label44"
        Me.Label44.TabIndex = 137
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(457, 283)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(33, 14)
        Me.Label45.Visible = False
        Me.Label45.Text = "Label45"
        Me.Label45.TabIndex = 138
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(457, 269)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(33, 14)
        Me.Label46.Visible = False
        Me.Label46.Text = "Label46"
        Me.Label46.TabIndex = 139
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(457, 255)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(33, 14)
        Me.Label47.Visible = False
        Me.Label47.Text = "Label47"
        Me.Label47.TabIndex = 140
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(457, 241)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(33, 14)
        Me.Label48.Visible = False
        Me.Label48.Text = "Label48"
        Me.Label48.TabIndex = 141
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(457, 227)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(33, 14)
        Me.Label49.Visible = False
        Me.Label49.Text = "Label49"
        Me.Label49.TabIndex = 142
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(457, 213)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(33, 14)
        Me.Label50.Visible = False
        Me.Label50.Text = "Label50"
        Me.Label50.TabIndex = 143
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(457, 199)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(33, 14)
        Me.Label51.Visible = False
        Me.Label51.Text = "Label51"
        Me.Label51.TabIndex = 144
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(457, 185)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(33, 14)
        Me.Label52.Visible = False
        Me.Label52.Text = "Label52"
        Me.Label52.TabIndex = 145
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(457, 171)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(33, 14)
        Me.Label53.Visible = False
        Me.Label53.Text = "Label53"
        Me.Label53.TabIndex = 146
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(457, 157)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(33, 14)
        Me.Label54.Visible = False
        Me.Label54.Text = "Label54"
        Me.Label54.TabIndex = 147
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(457, 143)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(33, 14)
        Me.Label55.Visible = False
        Me.Label55.Text = "Label55"
        Me.Label55.TabIndex = 148
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(41, 90)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(30, 16)
        Me.Label67.AutoSize = True
        Me.Label67.Text = "Bugun"
        Me.Label67.TabIndex = 149
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(587, 108)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(59, 16)
        Me.Label70.Text = "Label70"
        Me.Label70.TabIndex = 150
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(944, 409)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(33, 14)
        Me.Label71.Visible = False
        Me.Label71.Text = "Label71"
        Me.Label71.TabIndex = 151
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(646, 108)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(59, 16)
        Me.Label72.Text = "Label72"
        Me.Label72.TabIndex = 152
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(944, 395)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(33, 14)
        Me.Label73.Visible = False
        Me.Label73.Text = "Label73"
        Me.Label73.TabIndex = 153
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(705, 108)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(59, 16)
        Me.Label74.Text = "Label74"
        Me.Label74.TabIndex = 154
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(764, 108)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(59, 16)
        Me.Label75.Text = "Label75"
        Me.Label75.TabIndex = 155
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(823, 108)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(59, 16)
        Me.Label76.Text = "Label76"
        Me.Label76.TabIndex = 156
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(882, 108)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(59, 16)
        Me.Label77.Text = "Label77"
        Me.Label77.TabIndex = 157
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(528, 124)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(59, 16)
        Me.Label78.Text = "Pazartesi"
        Me.Label78.TabIndex = 158
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(587, 124)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(59, 16)
        Me.Label79.Text = "Salı"
        Me.Label79.TabIndex = 159
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(944, 381)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(33, 14)
        Me.Label80.Visible = False
        Me.Label80.Text = "Label80"
        Me.Label80.TabIndex = 160
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(646, 124)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(59, 16)
        Me.Label81.Text = "Çarşamba"
        Me.Label81.TabIndex = 161
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(944, 367)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(33, 14)
        Me.Label82.Visible = False
        Me.Label82.Text = "Label82"
        Me.Label82.TabIndex = 162
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(705, 124)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(59, 16)
        Me.Label83.Text = "Perşembe"
        Me.Label83.TabIndex = 163
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(944, 353)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(33, 14)
        Me.Label84.Visible = False
        Me.Label84.Text = "Label84"
        Me.Label84.TabIndex = 164
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(764, 124)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(59, 16)
        Me.Label85.Text = "Cuma"
        Me.Label85.TabIndex = 165
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(944, 339)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(33, 14)
        Me.Label86.Visible = False
        Me.Label86.Text = "Label86"
        Me.Label86.TabIndex = 166
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(823, 124)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(59, 16)
        Me.Label87.Text = "Cumartesi"
        Me.Label87.TabIndex = 167
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(944, 325)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(33, 14)
        Me.Label88.Visible = False
        Me.Label88.Text = "Label88"
        Me.Label88.TabIndex = 168
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(882, 124)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(59, 16)
        Me.Label89.Text = "Pazar"
        Me.Label89.TabIndex = 169
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(944, 311)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(33, 14)
        Me.Label90.Visible = False
        Me.Label90.Text = "Label90"
        Me.Label90.TabIndex = 170
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(492, 143)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(33, 14)
        Me.Label91.Visible = False
        Me.Label91.Text = "Label91"
        Me.Label91.TabIndex = 171
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(944, 297)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(33, 14)
        Me.Label92.Visible = False
        Me.Label92.Text = "Label92"
        Me.Label92.TabIndex = 172
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(492, 157)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(33, 14)
        Me.Label93.Visible = False
        Me.Label93.Text = "Label93"
        Me.Label93.TabIndex = 173
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(944, 283)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(33, 14)
        Me.Label94.Visible = False
        Me.Label94.Text = "Label94"
        Me.Label94.TabIndex = 174
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(492, 171)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(33, 14)
        Me.Label95.Visible = False
        Me.Label95.Text = "Label95"
        Me.Label95.TabIndex = 175
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(944, 269)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(33, 14)
        Me.Label96.Visible = False
        Me.Label96.Text = "Label96"
        Me.Label96.TabIndex = 176
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(492, 185)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(33, 14)
        Me.Label97.Visible = False
        Me.Label97.Text = "Label97"
        Me.Label97.TabIndex = 177
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(944, 255)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(33, 14)
        Me.Label98.Visible = False
        Me.Label98.Text = "Label98"
        Me.Label98.TabIndex = 178
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(492, 199)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(33, 14)
        Me.Label99.Visible = False
        Me.Label99.Text = "Label99"
        Me.Label99.TabIndex = 179
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(944, 241)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(33, 14)
        Me.Label100.Visible = False
        Me.Label100.Text = "Label100"
        Me.Label100.TabIndex = 180
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(492, 213)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(33, 14)
        Me.Label101.Visible = False
        Me.Label101.Text = "Label101"
        Me.Label101.TabIndex = 181
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(944, 227)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(33, 14)
        Me.Label102.Visible = False
        Me.Label102.Text = "Label102"
        Me.Label102.TabIndex = 182
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(492, 227)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(33, 14)
        Me.Label103.Visible = False
        Me.Label103.Text = "Label103"
        Me.Label103.TabIndex = 183
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(944, 213)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(33, 14)
        Me.Label104.Visible = False
        Me.Label104.Text = "Label104"
        Me.Label104.TabIndex = 184
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(492, 241)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(33, 14)
        Me.Label105.Visible = False
        Me.Label105.Text = "Label105"
        Me.Label105.TabIndex = 185
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(944, 199)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(33, 14)
        Me.Label106.Visible = False
        Me.Label106.Text = "Label106"
        Me.Label106.TabIndex = 186
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(492, 255)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(33, 14)
        Me.Label107.Visible = False
        Me.Label107.Text = "Label107"
        Me.Label107.TabIndex = 187
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(944, 185)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(33, 14)
        Me.Label108.Visible = False
        Me.Label108.Text = "Label108"
        Me.Label108.TabIndex = 188
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(492, 269)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(33, 14)
        Me.Label109.Visible = False
        Me.Label109.Text = "Label109"
        Me.Label109.TabIndex = 189
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(944, 171)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(33, 14)
        Me.Label110.Visible = False
        Me.Label110.Text = "Label110"
        Me.Label110.TabIndex = 190
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(492, 283)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(33, 14)
        Me.Label111.Visible = False
        Me.Label111.Text = "Label111"
        Me.Label111.TabIndex = 191
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(944, 157)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(33, 14)
        Me.Label112.Visible = False
        Me.Label112.Text = "Label112"
        Me.Label112.TabIndex = 192
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(492, 297)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(33, 14)
        Me.Label113.Visible = False
        Me.Label113.Text = "Label113"
        Me.Label113.TabIndex = 193
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(944, 143)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(33, 14)
        Me.Label114.Visible = False
        Me.Label114.Text = "Label114"
        Me.Label114.TabIndex = 194
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(492, 311)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(33, 14)
        Me.Label115.Visible = False
        Me.Label115.Text = "Label115"
        Me.Label115.TabIndex = 195
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(492, 409)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(33, 14)
        Me.Label116.Visible = False
        Me.Label116.Text = "Label116"
        Me.Label116.TabIndex = 196
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(492, 325)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(33, 14)
        Me.Label117.Visible = False
        Me.Label117.Text = "Label117"
        Me.Label117.TabIndex = 197
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(492, 395)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(33, 14)
        Me.Label118.Visible = False
        Me.Label118.Text = "Label118"
        Me.Label118.TabIndex = 198
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(492, 339)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(33, 14)
        Me.Label119.Visible = False
        Me.Label119.Text = "Label119"
        Me.Label119.TabIndex = 199
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(492, 381)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(33, 14)
        Me.Label120.Visible = False
        Me.Label120.Text = "Label120"
        Me.Label120.TabIndex = 200
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(492, 353)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(33, 14)
        Me.Label121.Visible = False
        Me.Label121.Text = "Label121"
        Me.Label121.TabIndex = 201
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(492, 367)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(33, 14)
        Me.Label122.Visible = False
        Me.Label122.Text = "Label122"
        Me.Label122.TabIndex = 202
        '
        'MuhDersOgrenciTableAdapter
        '
        Me.MuhDersOgrenciTableAdapter.ClearBeforeFill = True
        '
        'MuhDersOgretmenTableAdapter
        '
        Me.MuhDersOgretmenTableAdapter.ClearBeforeFill = True
        '
        'OgrencilerTableAdapter1
        '
        Me.OgrencilerTableAdapter1.ClearBeforeFill = True
        '
        'OgretmenlerTableAdapter1
        '
        Me.OgretmenlerTableAdapter1.ClearBeforeFill = True
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(222, 2420)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 100)
        Me.Panel3.TabIndex = 203
        '
        'Panel8
        '
        Me.Panel8.Location = New System.Drawing.Point(428, 2420)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(200, 100)
        Me.Panel8.TabIndex = 204
        '
        'SaatlerTableAdapter1
        '
        Me.SaatlerTableAdapter1.ClearBeforeFill = True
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
        'OgrtKurumaGelen
        '
        Me.OgrtKurumaGelen.Location = New System.Drawing.Point(634, 2420)
        Me.OgrtKurumaGelen.Name = "OgrtKurumaGelen"
        Me.OgrtKurumaGelen.Size = New System.Drawing.Size(120, 20)
        Me.OgrtKurumaGelen.TabIndex = 205
        '
        'OgrtOgretmeneVerilecek
        '
        Me.OgrtOgretmeneVerilecek.Location = New System.Drawing.Point(760, 2420)
        Me.OgrtOgretmeneVerilecek.Name = "OgrtOgretmeneVerilecek"
        Me.OgrtOgretmeneVerilecek.Size = New System.Drawing.Size(120, 20)
        Me.OgrtOgretmeneVerilecek.TabIndex = 206
        '
        'OgrAldigiDersSayisi
        '
        Me.OgrAldigiDersSayisi.Location = New System.Drawing.Point(10, 2526)
        Me.OgrAldigiDersSayisi.Name = "OgrAldigiDersSayisi"
        Me.OgrAldigiDersSayisi.Size = New System.Drawing.Size(120, 20)
        Me.OgrAldigiDersSayisi.TabIndex = 207
        '
        'OgrIleriTarihDersSiniri
        '
        Me.OgrIleriTarihDersSiniri.Location = New System.Drawing.Point(136, 2526)
        Me.OgrIleriTarihDersSiniri.Name = "OgrIleriTarihDersSiniri"
        Me.OgrIleriTarihDersSiniri.Size = New System.Drawing.Size(120, 20)
        Me.OgrIleriTarihDersSiniri.TabIndex = 208
        '
        'MuhOgretmenUcretleriBindingSource
        '
        Me.MuhOgretmenUcretleriBindingSource.DataMember = "MuhOgretmenUcretleri"
        Me.MuhOgretmenUcretleriBindingSource.DataSource = Me.Database3DataSet
        '
        'MuhDersOgretmenBindingSource
        '
        Me.MuhDersOgretmenBindingSource.DataMember = "MuhDersOgretmen"
        Me.MuhDersOgretmenBindingSource.DataSource = Me.Database3DataSet
        '
        'MuhDersOgrenciBindingSource
        '
        Me.MuhDersOgrenciBindingSource.DataMember = "MuhDersOgrenci"
        Me.MuhDersOgrenciBindingSource.DataSource = Me.Database3DataSet
        '
        'IslemGecmisiOgrenciBindingSource
        '
        Me.IslemGecmisiOgrenciBindingSource.DataMember = "IslemGecmisiOgrenci"
        Me.IslemGecmisiOgrenciBindingSource.DataSource = Me.Database3DataSet
        '
        'IslemGecmisiOgretmenBindingSource
        '
        Me.IslemGecmisiOgretmenBindingSource.DataMember = "IslemGecmisiOgretmen"
        Me.IslemGecmisiOgretmenBindingSource.DataSource = Me.Database3DataSet
        '
        'SaatlerBindingSource
        '
        Me.SaatlerBindingSource.DataMember = "Saatler"
        Me.SaatlerBindingSource.DataSource = Me.Database3DataSet
        '
        'DersKapatmaBindingSource
        '
        Me.DersKapatmaBindingSource.DataMember = "DersKapatma"
        Me.DersKapatmaBindingSource.DataSource = Me.Database3DataSet
        '
        'DersKapatmaOgrBindingSource
        '
        Me.DersKapatmaOgrBindingSource.DataMember = "DersKapatmaOgr"
        Me.DersKapatmaOgrBindingSource.DataSource = Me.Database3DataSet
        '
        'DataGridViewTextBoxColumn462
        '
        Me.DataGridViewTextBoxColumn462.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn462.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn462.Name = "DataGridViewTextBoxColumn462"
        '
        'DataGridViewTextBoxColumn463
        '
        Me.DataGridViewTextBoxColumn463.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn463.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn463.Name = "DataGridViewTextBoxColumn463"
        '
        'DataGridViewTextBoxColumn464
        '
        Me.DataGridViewTextBoxColumn464.DataPropertyName = "OgrenciAd"
        Me.DataGridViewTextBoxColumn464.HeaderText = "OgrenciAd"
        Me.DataGridViewTextBoxColumn464.Name = "DataGridViewTextBoxColumn464"
        '
        'DataGridViewTextBoxColumn465
        '
        Me.DataGridViewTextBoxColumn465.DataPropertyName = "OgrenciSoyad"
        Me.DataGridViewTextBoxColumn465.HeaderText = "OgrenciSoyad"
        Me.DataGridViewTextBoxColumn465.Name = "DataGridViewTextBoxColumn465"
        '
        'DataGridViewTextBoxColumn466
        '
        Me.DataGridViewTextBoxColumn466.DataPropertyName = "DersTarihi"
        Me.DataGridViewTextBoxColumn466.HeaderText = "DersTarihi"
        Me.DataGridViewTextBoxColumn466.Name = "DataGridViewTextBoxColumn466"
        '
        'DataGridViewTextBoxColumn467
        '
        Me.DataGridViewTextBoxColumn467.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn467.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn467.Name = "DataGridViewTextBoxColumn467"
        '
        'DataGridViewTextBoxColumn468
        '
        Me.DataGridViewTextBoxColumn468.DataPropertyName = "Konusu"
        Me.DataGridViewTextBoxColumn468.HeaderText = "Konusu"
        Me.DataGridViewTextBoxColumn468.Name = "DataGridViewTextBoxColumn468"
        '
        'DataGridViewTextBoxColumn469
        '
        Me.DataGridViewTextBoxColumn469.DataPropertyName = "Alacagi"
        Me.DataGridViewTextBoxColumn469.HeaderText = "Alacagi"
        Me.DataGridViewTextBoxColumn469.Name = "DataGridViewTextBoxColumn469"
        '
        'DataGridViewTextBoxColumn470
        '
        Me.DataGridViewTextBoxColumn470.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn470.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn470.Name = "DataGridViewTextBoxColumn470"
        '
        'DataGridViewTextBoxColumn471
        '
        Me.DataGridViewTextBoxColumn471.DataPropertyName = "OgrenciSinifi"
        Me.DataGridViewTextBoxColumn471.HeaderText = "OgrenciSinifi"
        Me.DataGridViewTextBoxColumn471.Name = "DataGridViewTextBoxColumn471"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Tur"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Tur"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Numarasi"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Numarasi"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Tarih"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Tarih"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn482
        '
        Me.DataGridViewTextBoxColumn482.DataPropertyName = "SiraNo"
        Me.DataGridViewTextBoxColumn482.HeaderText = "SiraNo"
        Me.DataGridViewTextBoxColumn482.Name = "DataGridViewTextBoxColumn482"
        '
        'DataGridViewTextBoxColumn483
        '
        Me.DataGridViewTextBoxColumn483.DataPropertyName = "Notu"
        Me.DataGridViewTextBoxColumn483.HeaderText = "Notu"
        Me.DataGridViewTextBoxColumn483.Name = "DataGridViewTextBoxColumn483"
        '
        'DataGridViewTextBoxColumn484
        '
        Me.DataGridViewTextBoxColumn484.DataPropertyName = "Ekbilgi"
        Me.DataGridViewTextBoxColumn484.HeaderText = "Ekbilgi"
        Me.DataGridViewTextBoxColumn484.Name = "DataGridViewTextBoxColumn484"
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 59
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 59
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 59
        '
        'Column4
        '
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 59
        '
        'Column5
        '
        Me.Column5.HeaderText = "Column5"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 59
        '
        'Column6
        '
        Me.Column6.HeaderText = "Column6"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 59
        '
        'Column7
        '
        Me.Column7.HeaderText = "Column7"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 59
        '
        'DataGridViewTextBoxColumn438
        '
        Me.DataGridViewTextBoxColumn438.DataPropertyName = "DersSayisi"
        Me.DataGridViewTextBoxColumn438.HeaderText = "DersSayisi"
        Me.DataGridViewTextBoxColumn438.Name = "DataGridViewTextBoxColumn438"
        '
        'DataGridViewTextBoxColumn439
        '
        Me.DataGridViewTextBoxColumn439.DataPropertyName = "Ders1"
        Me.DataGridViewTextBoxColumn439.HeaderText = "Ders1"
        Me.DataGridViewTextBoxColumn439.Name = "DataGridViewTextBoxColumn439"
        '
        'DataGridViewTextBoxColumn440
        '
        Me.DataGridViewTextBoxColumn440.DataPropertyName = "Ders2"
        Me.DataGridViewTextBoxColumn440.HeaderText = "Ders2"
        Me.DataGridViewTextBoxColumn440.Name = "DataGridViewTextBoxColumn440"
        '
        'DataGridViewTextBoxColumn441
        '
        Me.DataGridViewTextBoxColumn441.DataPropertyName = "Ders3"
        Me.DataGridViewTextBoxColumn441.HeaderText = "Ders3"
        Me.DataGridViewTextBoxColumn441.Name = "DataGridViewTextBoxColumn441"
        '
        'DataGridViewTextBoxColumn442
        '
        Me.DataGridViewTextBoxColumn442.DataPropertyName = "Ders4"
        Me.DataGridViewTextBoxColumn442.HeaderText = "Ders4"
        Me.DataGridViewTextBoxColumn442.Name = "DataGridViewTextBoxColumn442"
        '
        'DataGridViewTextBoxColumn443
        '
        Me.DataGridViewTextBoxColumn443.DataPropertyName = "Ders5"
        Me.DataGridViewTextBoxColumn443.HeaderText = "Ders5"
        Me.DataGridViewTextBoxColumn443.Name = "DataGridViewTextBoxColumn443"
        '
        'DataGridViewTextBoxColumn444
        '
        Me.DataGridViewTextBoxColumn444.DataPropertyName = "Ders6"
        Me.DataGridViewTextBoxColumn444.HeaderText = "Ders6"
        Me.DataGridViewTextBoxColumn444.Name = "DataGridViewTextBoxColumn444"
        '
        'DataGridViewTextBoxColumn445
        '
        Me.DataGridViewTextBoxColumn445.DataPropertyName = "Ders7"
        Me.DataGridViewTextBoxColumn445.HeaderText = "Ders7"
        Me.DataGridViewTextBoxColumn445.Name = "DataGridViewTextBoxColumn445"
        '
        'DataGridViewTextBoxColumn446
        '
        Me.DataGridViewTextBoxColumn446.DataPropertyName = "Ders8"
        Me.DataGridViewTextBoxColumn446.HeaderText = "Ders8"
        Me.DataGridViewTextBoxColumn446.Name = "DataGridViewTextBoxColumn446"
        '
        'DataGridViewTextBoxColumn447
        '
        Me.DataGridViewTextBoxColumn447.DataPropertyName = "Ders9"
        Me.DataGridViewTextBoxColumn447.HeaderText = "Ders9"
        Me.DataGridViewTextBoxColumn447.Name = "DataGridViewTextBoxColumn447"
        '
        'DataGridViewTextBoxColumn448
        '
        Me.DataGridViewTextBoxColumn448.DataPropertyName = "Ders10"
        Me.DataGridViewTextBoxColumn448.HeaderText = "Ders10"
        Me.DataGridViewTextBoxColumn448.Name = "DataGridViewTextBoxColumn448"
        '
        'DataGridViewTextBoxColumn449
        '
        Me.DataGridViewTextBoxColumn449.DataPropertyName = "Ders11"
        Me.DataGridViewTextBoxColumn449.HeaderText = "Ders11"
        Me.DataGridViewTextBoxColumn449.Name = "DataGridViewTextBoxColumn449"
        '
        'DataGridViewTextBoxColumn450
        '
        Me.DataGridViewTextBoxColumn450.DataPropertyName = "Ders12"
        Me.DataGridViewTextBoxColumn450.HeaderText = "Ders12"
        Me.DataGridViewTextBoxColumn450.Name = "DataGridViewTextBoxColumn450"
        '
        'DataGridViewTextBoxColumn451
        '
        Me.DataGridViewTextBoxColumn451.DataPropertyName = "Ders13"
        Me.DataGridViewTextBoxColumn451.HeaderText = "Ders13"
        Me.DataGridViewTextBoxColumn451.Name = "DataGridViewTextBoxColumn451"
        '
        'DataGridViewTextBoxColumn452
        '
        Me.DataGridViewTextBoxColumn452.DataPropertyName = "Ders14"
        Me.DataGridViewTextBoxColumn452.HeaderText = "Ders14"
        Me.DataGridViewTextBoxColumn452.Name = "DataGridViewTextBoxColumn452"
        '
        'DataGridViewTextBoxColumn453
        '
        Me.DataGridViewTextBoxColumn453.DataPropertyName = "Ders15"
        Me.DataGridViewTextBoxColumn453.HeaderText = "Ders15"
        Me.DataGridViewTextBoxColumn453.Name = "DataGridViewTextBoxColumn453"
        '
        'DataGridViewTextBoxColumn454
        '
        Me.DataGridViewTextBoxColumn454.DataPropertyName = "Ders16"
        Me.DataGridViewTextBoxColumn454.HeaderText = "Ders16"
        Me.DataGridViewTextBoxColumn454.Name = "DataGridViewTextBoxColumn454"
        '
        'DataGridViewTextBoxColumn455
        '
        Me.DataGridViewTextBoxColumn455.DataPropertyName = "Ders17"
        Me.DataGridViewTextBoxColumn455.HeaderText = "Ders17"
        Me.DataGridViewTextBoxColumn455.Name = "DataGridViewTextBoxColumn455"
        '
        'DataGridViewTextBoxColumn456
        '
        Me.DataGridViewTextBoxColumn456.DataPropertyName = "Ders18"
        Me.DataGridViewTextBoxColumn456.HeaderText = "Ders18"
        Me.DataGridViewTextBoxColumn456.Name = "DataGridViewTextBoxColumn456"
        '
        'DataGridViewTextBoxColumn457
        '
        Me.DataGridViewTextBoxColumn457.DataPropertyName = "Ders19"
        Me.DataGridViewTextBoxColumn457.HeaderText = "Ders19"
        Me.DataGridViewTextBoxColumn457.Name = "DataGridViewTextBoxColumn457"
        '
        'DataGridViewTextBoxColumn458
        '
        Me.DataGridViewTextBoxColumn458.DataPropertyName = "Ders20"
        Me.DataGridViewTextBoxColumn458.HeaderText = "Ders20"
        Me.DataGridViewTextBoxColumn458.Name = "DataGridViewTextBoxColumn458"
        '
        'Column8
        '
        Me.Column8.HeaderText = "Column8"
        Me.Column8.Name = "Column8"
        Me.Column8.Width = 59
        '
        'Column9
        '
        Me.Column9.HeaderText = "Column9"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 59
        '
        'Column10
        '
        Me.Column10.HeaderText = "Column10"
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 59
        '
        'Column11
        '
        Me.Column11.HeaderText = "Column11"
        Me.Column11.Name = "Column11"
        Me.Column11.Width = 59
        '
        'Column12
        '
        Me.Column12.HeaderText = "Column12"
        Me.Column12.Name = "Column12"
        Me.Column12.Width = 59
        '
        'Column13
        '
        Me.Column13.HeaderText = "Column13"
        Me.Column13.Name = "Column13"
        Me.Column13.Width = 59
        '
        'Column14
        '
        Me.Column14.HeaderText = "Column14"
        Me.Column14.Name = "Column14"
        Me.Column14.Width = 59
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.OgrIleriTarihDersSiniri)
        Me.Controls.Add(Me.OgrAldigiDersSayisi)
        Me.Controls.Add(Me.OgrtOgretmeneVerilecek)
        Me.Controls.Add(Me.OgrtKurumaGelen)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DersKapatmaOgrDataGridView)
        Me.Controls.Add(Me.BilgilerDataGridView)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.OgrKalanDersHakki)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.OgrCezaBitis)
        Me.Controls.Add(Me.OgrCezaBaslangic)
        Me.Controls.Add(Me.OgrtAdi)
        Me.Controls.Add(Me.OgrtSoyadi)
        Me.Controls.Add(Me.OgrAdi)
        Me.Controls.Add(Me.OgrSoyadi)
        Me.Controls.Add(Me.OgrSinifi)
        Me.Controls.Add(Me.OgrNumara)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.OgrtKodu)
        Me.Controls.Add(Me.DersKapatmaDataGridView)
        Me.Controls.Add(Me.DerslerDataGridView)
        Me.Controls.Add(Me.SaatlerDataGridView)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView)
        Me.Controls.Add(Me.Label145)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.Label140)
        Me.Controls.Add(Me.Label139)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label143)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Soru)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.GrupDersOgretmenDataGridView)
        Me.Controls.Add(Me.GrupDersDataGridView)
        Me.Controls.Add(Me.IslemGecmisiOgretmenDataGridView)
        Me.Controls.Add(Me.IslemGecmisiOgrenciDataGridView)
        Me.Controls.Add(Me.OdemeTurumuz)
        Me.Controls.Add(Me.NotlarDataGridView)
        Me.Controls.Add(Me.MuhDersOgrenciDataGridView)
        Me.Controls.Add(Me.MuhDersOgretmenDataGridView)
        Me.Controls.Add(Me.MuhOgretmenUcretleriDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.DersKapatmaOgrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersKapatmaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaatlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IslemGecmisiOgretmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IslemGecmisiOgrenciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgrenciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgretmenUcretleriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersKapatmaOgrDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersKapatmaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaatlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IslemGecmisiOgretmenYeniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IslemGecmisiOgrenciYeniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IslemGecmisiOgretmenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IslemGecmisiOgrenciDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotlarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotlarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgrenciDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgretmenUcretleriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BilgilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BilgilerTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter
    Friend WithEvents DersKapatmaOgrDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DersKapatmaOgrTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaOgrTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents MuhDersOgrenciTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgrenciTableAdapter
    Friend WithEvents MuhDersOgretmenTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter
    Friend WithEvents OgrencilerTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter
    Friend WithEvents OgretmenlerTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents SaatlerTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.SaatlerTableAdapter
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents BilgilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgrtKurumaGelen As System.Windows.Forms.TextBox
    Friend WithEvents OgrtOgretmeneVerilecek As System.Windows.Forms.TextBox
    Friend WithEvents OgrAldigiDersSayisi As System.Windows.Forms.TextBox
    Friend WithEvents OgrIleriTarihDersSiniri As System.Windows.Forms.TextBox
    Friend WithEvents MuhOgretmenUcretleriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MuhDersOgretmenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MuhDersOgrenciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IslemGecmisiOgrenciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IslemGecmisiOgretmenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SaatlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DersKapatmaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DersKapatmaOgrBindingSource As System.Windows.Forms.BindingSource

    Dim CKontrol As Boolean

End Class
