Partial Class Form55
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim AdiLabel As System.Windows.Forms.Label
        Dim SoyadiLabel As System.Windows.Forms.Label
        Dim SinifiLabel As System.Windows.Forms.Label
        Dim DogumTarihiLabel As System.Windows.Forms.Label
        Dim AnneAdiLabel As System.Windows.Forms.Label
        Dim BabaAdiLabel As System.Windows.Forms.Label
        Dim EvTelefonuLabel As System.Windows.Forms.Label
        Dim OgrenciCepLabel As System.Windows.Forms.Label
        Dim VeliCepLabel As System.Windows.Forms.Label
        Dim AdresLabel As System.Windows.Forms.Label
        Dim NotumuzLabel As System.Windows.Forms.Label
        Dim OgrenciTCLabel As System.Windows.Forms.Label
        Dim AnneTCLabel As System.Windows.Forms.Label
        Dim BabaTCLabel As System.Windows.Forms.Label
        Dim EpostaLabel As System.Windows.Forms.Label
        Dim VeliCepikiLabel As System.Windows.Forms.Label
        Dim Eposta2Label As System.Windows.Forms.Label
        Dim AnneMeslekLabel As System.Windows.Forms.Label
        Dim BabaMeslekLabel As System.Windows.Forms.Label
        Dim KayitTarihiLabel As System.Windows.Forms.Label
        Dim VeliAdiLabel As System.Windows.Forms.Label
        Dim YakinlikLabel As System.Windows.Forms.Label
        Dim VeliTCLabel As System.Windows.Forms.Label
        Dim IcerikLabel As System.Windows.Forms.Label
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.MuhOgrenciDetayDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MuhOgrenciDetayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.TaksitPlanlariDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaksitPlanlariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaksitOdemeleriDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaksitOdemeleriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhOgrenciDetayTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciDetayTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager()
        Me.TaksitOdemeleriTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.TaksitOdemeleriTableAdapter()
        Me.TaksitPlanlariTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.TaksitPlanlariTableAdapter()
        Me.AdiTextBox = New System.Windows.Forms.TextBox()
        Me.SoyadiTextBox = New System.Windows.Forms.TextBox()
        Me.SinifiTextBox = New System.Windows.Forms.TextBox()
        Me.DogumTarihiDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.AnneAdiTextBox = New System.Windows.Forms.TextBox()
        Me.BabaAdiTextBox = New System.Windows.Forms.TextBox()
        Me.EvTelefonuTextBox = New System.Windows.Forms.TextBox()
        Me.OgrenciCepTextBox = New System.Windows.Forms.TextBox()
        Me.VeliCepTextBox = New System.Windows.Forms.TextBox()
        Me.AdresTextBox = New System.Windows.Forms.TextBox()
        Me.NotumuzTextBox = New System.Windows.Forms.TextBox()
        Me.OgrenciTCTextBox = New System.Windows.Forms.TextBox()
        Me.AnneTCTextBox = New System.Windows.Forms.TextBox()
        Me.BabaTCTextBox = New System.Windows.Forms.TextBox()
        Me.EpostaTextBox = New System.Windows.Forms.TextBox()
        Me.VeliCepikiTextBox = New System.Windows.Forms.TextBox()
        Me.Eposta2TextBox = New System.Windows.Forms.TextBox()
        Me.AnneMeslekTextBox = New System.Windows.Forms.TextBox()
        Me.BabaMeslekTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.MuhOgrenciOdemeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhOgrenciOdemeTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciOdemeTableAdapter()
        Me.MuhOgrenciOdemeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.VeliTCTextBox = New System.Windows.Forms.TextBox()
        Me.YakinlikTextBox = New System.Windows.Forms.TextBox()
        Me.VeliAdiTextBox = New System.Windows.Forms.TextBox()
        Me.KayitTarihiDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.OgrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SozlesmelerComboBox = New System.Windows.Forms.ComboBox()
        Me.SozlesmelerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.OgrencilerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter()
        Me.OgrencilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeklePanel = New System.Windows.Forms.Panel()
        Me.BekleResmi = New System.Windows.Forms.PictureBox()
        Me.SozlesmelerTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.SozlesmelerTableAdapter()
        Me.TableAdapterManager1 = New WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager()
        Me.IcerikTextBox = New System.Windows.Forms.TextBox()
        AdiLabel = New System.Windows.Forms.Label()
        SoyadiLabel = New System.Windows.Forms.Label()
        SinifiLabel = New System.Windows.Forms.Label()
        DogumTarihiLabel = New System.Windows.Forms.Label()
        AnneAdiLabel = New System.Windows.Forms.Label()
        BabaAdiLabel = New System.Windows.Forms.Label()
        EvTelefonuLabel = New System.Windows.Forms.Label()
        OgrenciCepLabel = New System.Windows.Forms.Label()
        VeliCepLabel = New System.Windows.Forms.Label()
        AdresLabel = New System.Windows.Forms.Label()
        NotumuzLabel = New System.Windows.Forms.Label()
        OgrenciTCLabel = New System.Windows.Forms.Label()
        AnneTCLabel = New System.Windows.Forms.Label()
        BabaTCLabel = New System.Windows.Forms.Label()
        EpostaLabel = New System.Windows.Forms.Label()
        VeliCepikiLabel = New System.Windows.Forms.Label()
        Eposta2Label = New System.Windows.Forms.Label()
        AnneMeslekLabel = New System.Windows.Forms.Label()
        BabaMeslekLabel = New System.Windows.Forms.Label()
        KayitTarihiLabel = New System.Windows.Forms.Label()
        VeliAdiLabel = New System.Windows.Forms.Label()
        YakinlikLabel = New System.Windows.Forms.Label()
        VeliTCLabel = New System.Windows.Forms.Label()
        IcerikLabel = New System.Windows.Forms.Label()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgrenciDetayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgrenciDetayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaksitPlanlariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaksitPlanlariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaksitOdemeleriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaksitOdemeleriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgrenciOdemeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgrenciOdemeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.SozlesmelerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel32.SuspendLayout()
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BeklePanel.SuspendLayout()
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AdiLabel
        '
        AdiLabel.AutoSize = True
        AdiLabel.Location = New System.Drawing.Point(219, 37)
        AdiLabel.Name = "AdiLabel"
        AdiLabel.Size = New System.Drawing.Size(25, 13)
        AdiLabel.TabIndex = 121
        AdiLabel.Text = "Adi:"
        '
        'SoyadiLabel
        '
        SoyadiLabel.AutoSize = True
        SoyadiLabel.Location = New System.Drawing.Point(202, 63)
        SoyadiLabel.Name = "SoyadiLabel"
        SoyadiLabel.Size = New System.Drawing.Size(42, 13)
        SoyadiLabel.TabIndex = 122
        SoyadiLabel.Text = "Soyadi:"
        '
        'SinifiLabel
        '
        SinifiLabel.AutoSize = True
        SinifiLabel.Location = New System.Drawing.Point(212, 89)
        SinifiLabel.Name = "SinifiLabel"
        SinifiLabel.Size = New System.Drawing.Size(32, 13)
        SinifiLabel.TabIndex = 123
        SinifiLabel.Text = "Sinifi:"
        '
        'DogumTarihiLabel
        '
        DogumTarihiLabel.AutoSize = True
        DogumTarihiLabel.Location = New System.Drawing.Point(33, 181)
        DogumTarihiLabel.Name = "DogumTarihiLabel"
        DogumTarihiLabel.Size = New System.Drawing.Size(73, 13)
        DogumTarihiLabel.TabIndex = 124
        DogumTarihiLabel.Text = "Dogum Tarihi:"
        '
        'AnneAdiLabel
        '
        AnneAdiLabel.AutoSize = True
        AnneAdiLabel.Location = New System.Drawing.Point(53, 206)
        AnneAdiLabel.Name = "AnneAdiLabel"
        AnneAdiLabel.Size = New System.Drawing.Size(53, 13)
        AnneAdiLabel.TabIndex = 125
        AnneAdiLabel.Text = "Anne Adi:"
        '
        'BabaAdiLabel
        '
        BabaAdiLabel.AutoSize = True
        BabaAdiLabel.Location = New System.Drawing.Point(53, 232)
        BabaAdiLabel.Name = "BabaAdiLabel"
        BabaAdiLabel.Size = New System.Drawing.Size(53, 13)
        BabaAdiLabel.TabIndex = 126
        BabaAdiLabel.Text = "Baba Adi:"
        '
        'EvTelefonuLabel
        '
        EvTelefonuLabel.AutoSize = True
        EvTelefonuLabel.Location = New System.Drawing.Point(38, 258)
        EvTelefonuLabel.Name = "EvTelefonuLabel"
        EvTelefonuLabel.Size = New System.Drawing.Size(68, 13)
        EvTelefonuLabel.TabIndex = 127
        EvTelefonuLabel.Text = "Ev Telefonu:"
        '
        'OgrenciCepLabel
        '
        OgrenciCepLabel.AutoSize = True
        OgrenciCepLabel.Location = New System.Drawing.Point(37, 284)
        OgrenciCepLabel.Name = "OgrenciCepLabel"
        OgrenciCepLabel.Size = New System.Drawing.Size(69, 13)
        OgrenciCepLabel.TabIndex = 128
        OgrenciCepLabel.Text = "Ogrenci Cep:"
        '
        'VeliCepLabel
        '
        VeliCepLabel.AutoSize = True
        VeliCepLabel.Location = New System.Drawing.Point(57, 310)
        VeliCepLabel.Name = "VeliCepLabel"
        VeliCepLabel.Size = New System.Drawing.Size(49, 13)
        VeliCepLabel.TabIndex = 129
        VeliCepLabel.Text = "Veli Cep:"
        '
        'AdresLabel
        '
        AdresLabel.AutoSize = True
        AdresLabel.Location = New System.Drawing.Point(69, 414)
        AdresLabel.Name = "AdresLabel"
        AdresLabel.Size = New System.Drawing.Size(37, 13)
        AdresLabel.TabIndex = 130
        AdresLabel.Text = "Adres:"
        '
        'NotumuzLabel
        '
        NotumuzLabel.AutoSize = True
        NotumuzLabel.Location = New System.Drawing.Point(54, 388)
        NotumuzLabel.Name = "NotumuzLabel"
        NotumuzLabel.Size = New System.Drawing.Size(52, 13)
        NotumuzLabel.TabIndex = 131
        NotumuzLabel.Text = "Notumuz:"
        '
        'OgrenciTCLabel
        '
        OgrenciTCLabel.AutoSize = True
        OgrenciTCLabel.Location = New System.Drawing.Point(248, 180)
        OgrenciTCLabel.Name = "OgrenciTCLabel"
        OgrenciTCLabel.Size = New System.Drawing.Size(64, 13)
        OgrenciTCLabel.TabIndex = 132
        OgrenciTCLabel.Text = "Ogrenci TC:"
        '
        'AnneTCLabel
        '
        AnneTCLabel.AutoSize = True
        AnneTCLabel.Location = New System.Drawing.Point(260, 206)
        AnneTCLabel.Name = "AnneTCLabel"
        AnneTCLabel.Size = New System.Drawing.Size(52, 13)
        AnneTCLabel.TabIndex = 133
        AnneTCLabel.Text = "Anne TC:"
        '
        'BabaTCLabel
        '
        BabaTCLabel.AutoSize = True
        BabaTCLabel.Location = New System.Drawing.Point(260, 232)
        BabaTCLabel.Name = "BabaTCLabel"
        BabaTCLabel.Size = New System.Drawing.Size(52, 13)
        BabaTCLabel.TabIndex = 134
        BabaTCLabel.Text = "Baba TC:"
        '
        'EpostaLabel
        '
        EpostaLabel.AutoSize = True
        EpostaLabel.Location = New System.Drawing.Point(229, 285)
        EpostaLabel.Name = "EpostaLabel"
        EpostaLabel.Size = New System.Drawing.Size(83, 13)
        EpostaLabel.TabIndex = 135
        EpostaLabel.Text = "Eposta Ogrenci:"
        '
        'VeliCepikiLabel
        '
        VeliCepikiLabel.AutoSize = True
        VeliCepikiLabel.Location = New System.Drawing.Point(274, 310)
        VeliCepikiLabel.Name = "VeliCepikiLabel"
        VeliCepikiLabel.Size = New System.Drawing.Size(38, 13)
        VeliCepikiLabel.TabIndex = 136
        VeliCepikiLabel.Text = "Okulu:"
        '
        'Eposta2Label
        '
        Eposta2Label.AutoSize = True
        Eposta2Label.Location = New System.Drawing.Point(249, 336)
        Eposta2Label.Name = "Eposta2Label"
        Eposta2Label.Size = New System.Drawing.Size(63, 13)
        Eposta2Label.TabIndex = 137
        Eposta2Label.Text = "Eposta Veli:"
        '
        'AnneMeslekLabel
        '
        AnneMeslekLabel.AutoSize = True
        AnneMeslekLabel.Location = New System.Drawing.Point(240, 362)
        AnneMeslekLabel.Name = "AnneMeslekLabel"
        AnneMeslekLabel.Size = New System.Drawing.Size(72, 13)
        AnneMeslekLabel.TabIndex = 138
        AnneMeslekLabel.Text = "Anne Meslek:"
        '
        'BabaMeslekLabel
        '
        BabaMeslekLabel.AutoSize = True
        BabaMeslekLabel.Location = New System.Drawing.Point(240, 388)
        BabaMeslekLabel.Name = "BabaMeslekLabel"
        BabaMeslekLabel.Size = New System.Drawing.Size(72, 13)
        BabaMeslekLabel.TabIndex = 139
        BabaMeslekLabel.Text = "Baba Meslek:"
        '
        'KayitTarihiLabel
        '
        KayitTarihiLabel.AutoSize = True
        KayitTarihiLabel.Location = New System.Drawing.Point(182, 116)
        KayitTarihiLabel.Name = "KayitTarihiLabel"
        KayitTarihiLabel.Size = New System.Drawing.Size(62, 13)
        KayitTarihiLabel.TabIndex = 181
        KayitTarihiLabel.Text = "Kayit Tarihi:"
        '
        'VeliAdiLabel
        '
        VeliAdiLabel.AutoSize = True
        VeliAdiLabel.Location = New System.Drawing.Point(61, 336)
        VeliAdiLabel.Name = "VeliAdiLabel"
        VeliAdiLabel.Size = New System.Drawing.Size(45, 13)
        VeliAdiLabel.TabIndex = 182
        VeliAdiLabel.Text = "Veli Adi:"
        '
        'YakinlikLabel
        '
        YakinlikLabel.AutoSize = True
        YakinlikLabel.Location = New System.Drawing.Point(59, 362)
        YakinlikLabel.Name = "YakinlikLabel"
        YakinlikLabel.Size = New System.Drawing.Size(47, 13)
        YakinlikLabel.TabIndex = 183
        YakinlikLabel.Text = "Yakinlik:"
        '
        'VeliTCLabel
        '
        VeliTCLabel.AutoSize = True
        VeliTCLabel.Location = New System.Drawing.Point(268, 258)
        VeliTCLabel.Name = "VeliTCLabel"
        VeliTCLabel.Size = New System.Drawing.Size(44, 13)
        VeliTCLabel.TabIndex = 184
        VeliTCLabel.Text = "Veli TC:"
        '
        'IcerikLabel
        '
        IcerikLabel.AutoSize = True
        IcerikLabel.Location = New System.Drawing.Point(1284, 114)
        IcerikLabel.Name = "IcerikLabel"
        IcerikLabel.Size = New System.Drawing.Size(36, 13)
        IcerikLabel.TabIndex = 358
        IcerikLabel.Text = "Icerik:"
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(63, 4)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(175, 16)
        Me.Basligimiz.TabIndex = 118
        Me.Basligimiz.Text = "Ogrenci Kayit Bilgileri Formu"
        Me.Basligimiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(182, 1)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.TabIndex = 115
        Me.Kapat.TabStop = False
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = My.Resources.Resources.PencereUstOrta
        Me.Baslik_Orta.Location = New System.Drawing.Point(39, 2)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(90, 31)
        Me.Baslik_Orta.TabIndex = 117
        Me.Baslik_Orta.TabStop = False
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(128, 2)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabIndex = 114
        Me.Baslik_Sag.TabStop = False
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = My.Resources.Resources.PencereUstSol
        Me.Baslik_Sol.Location = New System.Drawing.Point(-1, 2)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.TabIndex = 113
        Me.Baslik_Sol.TabStop = False
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Location = New System.Drawing.Point(-2, 582)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.TabIndex = 119
        Me.Zaman.Text = "Label1"
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(-5, 580)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabIndex = 120
        Me.Alt_Sol.TabStop = False
        '
        'MuhOgrenciDetayDataGridView
        '
        Me.MuhOgrenciDetayDataGridView.AllowUserToAddRows = False
        Me.MuhOgrenciDetayDataGridView.AutoGenerateColumns = False
        Me.MuhOgrenciDetayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhOgrenciDetayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.MuhOgrenciDetayDataGridView.DataSource = Me.MuhOgrenciDetayBindingSource
        Me.MuhOgrenciDetayDataGridView.Location = New System.Drawing.Point(1264, 199)
        Me.MuhOgrenciDetayDataGridView.Name = "MuhOgrenciDetayDataGridView"
        Me.MuhOgrenciDetayDataGridView.Size = New System.Drawing.Size(220, 42)
        Me.MuhOgrenciDetayDataGridView.TabIndex = 121
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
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
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Sinifi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Sinifi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DogumTarihi"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DogumTarihi"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "AnneAdi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "AnneAdi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "BabaAdi"
        Me.DataGridViewTextBoxColumn7.HeaderText = "BabaAdi"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "EvTelefonu"
        Me.DataGridViewTextBoxColumn8.HeaderText = "EvTelefonu"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "OgrenciCep"
        Me.DataGridViewTextBoxColumn9.HeaderText = "OgrenciCep"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "VeliCep"
        Me.DataGridViewTextBoxColumn10.HeaderText = "VeliCep"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Adres"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Adres"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Notumuz"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Notumuz"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "OgrenciTC"
        Me.DataGridViewTextBoxColumn13.HeaderText = "OgrenciTC"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "AnneTC"
        Me.DataGridViewTextBoxColumn14.HeaderText = "AnneTC"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "BabaTC"
        Me.DataGridViewTextBoxColumn15.HeaderText = "BabaTC"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Eposta"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Eposta"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "VeliCepiki"
        Me.DataGridViewTextBoxColumn17.HeaderText = "VeliCepiki"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Eposta2"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Eposta2"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "AnneMeslek"
        Me.DataGridViewTextBoxColumn19.HeaderText = "AnneMeslek"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "BabaMeslek"
        Me.DataGridViewTextBoxColumn20.HeaderText = "BabaMeslek"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'MuhOgrenciDetayBindingSource
        '
        Me.MuhOgrenciDetayBindingSource.DataMember = "MuhOgrenciDetay"
        Me.MuhOgrenciDetayBindingSource.DataSource = Me.Database3DataSet
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TaksitPlanlariDataGridView
        '
        Me.TaksitPlanlariDataGridView.AllowUserToAddRows = False
        Me.TaksitPlanlariDataGridView.AllowUserToResizeColumns = False
        Me.TaksitPlanlariDataGridView.AllowUserToResizeRows = False
        Me.TaksitPlanlariDataGridView.AutoGenerateColumns = False
        Me.TaksitPlanlariDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.TaksitPlanlariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TaksitPlanlariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26})
        Me.TaksitPlanlariDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TaksitPlanlariDataGridView.DataSource = Me.TaksitPlanlariBindingSource
        Me.TaksitPlanlariDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.TaksitPlanlariDataGridView.Location = New System.Drawing.Point(13, 22)
        Me.TaksitPlanlariDataGridView.MultiSelect = False
        Me.TaksitPlanlariDataGridView.Name = "TaksitPlanlariDataGridView"
        Me.TaksitPlanlariDataGridView.ReadOnly = True
        Me.TaksitPlanlariDataGridView.RowHeadersVisible = False
        Me.TaksitPlanlariDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TaksitPlanlariDataGridView.Size = New System.Drawing.Size(220, 160)
        Me.TaksitPlanlariDataGridView.TabIndex = 121
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "VadeTarihi"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Vade Tarihi"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "VadeTutari"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Vade Tutari"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'TaksitPlanlariBindingSource
        '
        Me.TaksitPlanlariBindingSource.DataMember = "TaksitPlanlari"
        Me.TaksitPlanlariBindingSource.DataSource = Me.Database3DataSet
        '
        'TaksitOdemeleriDataGridView
        '
        Me.TaksitOdemeleriDataGridView.AllowUserToAddRows = False
        Me.TaksitOdemeleriDataGridView.AllowUserToResizeColumns = False
        Me.TaksitOdemeleriDataGridView.AllowUserToResizeRows = False
        Me.TaksitOdemeleriDataGridView.AutoGenerateColumns = False
        Me.TaksitOdemeleriDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.TaksitOdemeleriDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TaksitOdemeleriDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36})
        Me.TaksitOdemeleriDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TaksitOdemeleriDataGridView.DataSource = Me.TaksitOdemeleriBindingSource
        Me.TaksitOdemeleriDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.TaksitOdemeleriDataGridView.Location = New System.Drawing.Point(14, 21)
        Me.TaksitOdemeleriDataGridView.MultiSelect = False
        Me.TaksitOdemeleriDataGridView.Name = "TaksitOdemeleriDataGridView"
        Me.TaksitOdemeleriDataGridView.ReadOnly = True
        Me.TaksitOdemeleriDataGridView.RowHeadersVisible = False
        Me.TaksitOdemeleriDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TaksitOdemeleriDataGridView.Size = New System.Drawing.Size(320, 160)
        Me.TaksitOdemeleriDataGridView.TabIndex = 121
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "OdemeTarihi"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Odeme Tarihi"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "OdemeTutari"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Odeme Tutari"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "MakbuzNo"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Makbuz No"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'TaksitOdemeleriBindingSource
        '
        Me.TaksitOdemeleriBindingSource.DataMember = "TaksitOdemeleri"
        Me.TaksitOdemeleriBindingSource.DataSource = Me.Database3DataSet
        '
        'MuhOgrenciDetayTableAdapter
        '
        Me.MuhOgrenciDetayTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.MuhOgrenciDetayTableAdapter = Me.MuhOgrenciDetayTableAdapter
        Me.TableAdapterManager.MuhOgrenciOdemeTableAdapter = Nothing
        Me.TableAdapterManager.MuhOgretmenOdemeTableAdapter = Nothing
        Me.TableAdapterManager.MuhOgretmenUcretleriTableAdapter = Nothing
        Me.TableAdapterManager.NotlarTableAdapter = Nothing
        Me.TableAdapterManager.OgrencilerTableAdapter = Nothing
        Me.TableAdapterManager.OgretmenlerTableAdapter = Nothing
        Me.TableAdapterManager.OgretmenTelTableAdapter = Nothing
        Me.TableAdapterManager.SaatlerTableAdapter = Nothing
        Me.TableAdapterManager.TaksitKalanBorclarTableAdapter = Nothing
        Me.TableAdapterManager.TaksitOdemeleriTableAdapter = Me.TaksitOdemeleriTableAdapter
        Me.TableAdapterManager.TaksitPlanlariTableAdapter = Me.TaksitPlanlariTableAdapter
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TaksitOdemeleriTableAdapter
        '
        Me.TaksitOdemeleriTableAdapter.ClearBeforeFill = True
        '
        'TaksitPlanlariTableAdapter
        '
        Me.TaksitPlanlariTableAdapter.ClearBeforeFill = True
        '
        'AdiTextBox
        '
        Me.AdiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "Adi", True))
        Me.AdiTextBox.Location = New System.Drawing.Point(250, 34)
        Me.AdiTextBox.Name = "AdiTextBox"
        Me.AdiTextBox.ReadOnly = True
        Me.AdiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AdiTextBox.TabIndex = 122
        '
        'SoyadiTextBox
        '
        Me.SoyadiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "Soyadi", True))
        Me.SoyadiTextBox.Location = New System.Drawing.Point(250, 60)
        Me.SoyadiTextBox.Name = "SoyadiTextBox"
        Me.SoyadiTextBox.ReadOnly = True
        Me.SoyadiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SoyadiTextBox.TabIndex = 123
        '
        'SinifiTextBox
        '
        Me.SinifiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "Sinifi", True))
        Me.SinifiTextBox.Location = New System.Drawing.Point(250, 86)
        Me.SinifiTextBox.Name = "SinifiTextBox"
        Me.SinifiTextBox.ReadOnly = True
        Me.SinifiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SinifiTextBox.TabIndex = 124
        '
        'DogumTarihiDateTimePicker
        '
        Me.DogumTarihiDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MuhOgrenciDetayBindingSource, "DogumTarihi", True))
        Me.DogumTarihiDateTimePicker.Location = New System.Drawing.Point(112, 177)
        Me.DogumTarihiDateTimePicker.Name = "DogumTarihiDateTimePicker"
        Me.DogumTarihiDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.DogumTarihiDateTimePicker.TabIndex = 125
        '
        'AnneAdiTextBox
        '
        Me.AnneAdiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "AnneAdi", True))
        Me.AnneAdiTextBox.Location = New System.Drawing.Point(112, 203)
        Me.AnneAdiTextBox.Name = "AnneAdiTextBox"
        Me.AnneAdiTextBox.ReadOnly = True
        Me.AnneAdiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AnneAdiTextBox.TabIndex = 126
        '
        'BabaAdiTextBox
        '
        Me.BabaAdiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "BabaAdi", True))
        Me.BabaAdiTextBox.Location = New System.Drawing.Point(112, 229)
        Me.BabaAdiTextBox.Name = "BabaAdiTextBox"
        Me.BabaAdiTextBox.ReadOnly = True
        Me.BabaAdiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BabaAdiTextBox.TabIndex = 127
        '
        'EvTelefonuTextBox
        '
        Me.EvTelefonuTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "EvTelefonu", True))
        Me.EvTelefonuTextBox.Location = New System.Drawing.Point(112, 255)
        Me.EvTelefonuTextBox.Name = "EvTelefonuTextBox"
        Me.EvTelefonuTextBox.ReadOnly = True
        Me.EvTelefonuTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EvTelefonuTextBox.TabIndex = 128
        '
        'OgrenciCepTextBox
        '
        Me.OgrenciCepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "OgrenciCep", True))
        Me.OgrenciCepTextBox.Location = New System.Drawing.Point(112, 281)
        Me.OgrenciCepTextBox.Name = "OgrenciCepTextBox"
        Me.OgrenciCepTextBox.ReadOnly = True
        Me.OgrenciCepTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OgrenciCepTextBox.TabIndex = 129
        '
        'VeliCepTextBox
        '
        Me.VeliCepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "VeliCep", True))
        Me.VeliCepTextBox.Location = New System.Drawing.Point(112, 307)
        Me.VeliCepTextBox.Name = "VeliCepTextBox"
        Me.VeliCepTextBox.ReadOnly = True
        Me.VeliCepTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VeliCepTextBox.TabIndex = 130
        '
        'AdresTextBox
        '
        Me.AdresTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "Adres", True))
        Me.AdresTextBox.Location = New System.Drawing.Point(112, 411)
        Me.AdresTextBox.Name = "AdresTextBox"
        Me.AdresTextBox.ReadOnly = True
        Me.AdresTextBox.Size = New System.Drawing.Size(306, 20)
        Me.AdresTextBox.TabIndex = 131
        '
        'NotumuzTextBox
        '
        Me.NotumuzTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "Notumuz", True))
        Me.NotumuzTextBox.Location = New System.Drawing.Point(112, 385)
        Me.NotumuzTextBox.Name = "NotumuzTextBox"
        Me.NotumuzTextBox.ReadOnly = True
        Me.NotumuzTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NotumuzTextBox.TabIndex = 132
        '
        'OgrenciTCTextBox
        '
        Me.OgrenciTCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "OgrenciTC", True))
        Me.OgrenciTCTextBox.Location = New System.Drawing.Point(318, 177)
        Me.OgrenciTCTextBox.Name = "OgrenciTCTextBox"
        Me.OgrenciTCTextBox.ReadOnly = True
        Me.OgrenciTCTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OgrenciTCTextBox.TabIndex = 133
        '
        'AnneTCTextBox
        '
        Me.AnneTCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "AnneTC", True))
        Me.AnneTCTextBox.Location = New System.Drawing.Point(318, 203)
        Me.AnneTCTextBox.Name = "AnneTCTextBox"
        Me.AnneTCTextBox.ReadOnly = True
        Me.AnneTCTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AnneTCTextBox.TabIndex = 134
        '
        'BabaTCTextBox
        '
        Me.BabaTCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "BabaTC", True))
        Me.BabaTCTextBox.Location = New System.Drawing.Point(318, 229)
        Me.BabaTCTextBox.Name = "BabaTCTextBox"
        Me.BabaTCTextBox.ReadOnly = True
        Me.BabaTCTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BabaTCTextBox.TabIndex = 135
        '
        'EpostaTextBox
        '
        Me.EpostaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "Eposta", True))
        Me.EpostaTextBox.Location = New System.Drawing.Point(318, 281)
        Me.EpostaTextBox.Name = "EpostaTextBox"
        Me.EpostaTextBox.ReadOnly = True
        Me.EpostaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EpostaTextBox.TabIndex = 136
        '
        'VeliCepikiTextBox
        '
        Me.VeliCepikiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "VeliCepiki", True))
        Me.VeliCepikiTextBox.Location = New System.Drawing.Point(318, 307)
        Me.VeliCepikiTextBox.Name = "VeliCepikiTextBox"
        Me.VeliCepikiTextBox.ReadOnly = True
        Me.VeliCepikiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VeliCepikiTextBox.TabIndex = 137
        '
        'Eposta2TextBox
        '
        Me.Eposta2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "Eposta2", True))
        Me.Eposta2TextBox.Location = New System.Drawing.Point(318, 333)
        Me.Eposta2TextBox.Name = "Eposta2TextBox"
        Me.Eposta2TextBox.ReadOnly = True
        Me.Eposta2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Eposta2TextBox.TabIndex = 138
        '
        'AnneMeslekTextBox
        '
        Me.AnneMeslekTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "AnneMeslek", True))
        Me.AnneMeslekTextBox.Location = New System.Drawing.Point(318, 359)
        Me.AnneMeslekTextBox.Name = "AnneMeslekTextBox"
        Me.AnneMeslekTextBox.ReadOnly = True
        Me.AnneMeslekTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AnneMeslekTextBox.TabIndex = 139
        '
        'BabaMeslekTextBox
        '
        Me.BabaMeslekTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "BabaMeslek", True))
        Me.BabaMeslekTextBox.Location = New System.Drawing.Point(318, 385)
        Me.BabaMeslekTextBox.Name = "BabaMeslekTextBox"
        Me.BabaMeslekTextBox.ReadOnly = True
        Me.BabaMeslekTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BabaMeslekTextBox.TabIndex = 140
        '
        'PictureBox22
        '
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox22.Location = New System.Drawing.Point(101, 37)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(74, 90)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 181
        Me.PictureBox22.TabStop = False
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
        'MuhOgrenciOdemeDataGridView
        '
        Me.MuhOgrenciOdemeDataGridView.AllowUserToAddRows = False
        Me.MuhOgrenciOdemeDataGridView.AllowUserToResizeColumns = False
        Me.MuhOgrenciOdemeDataGridView.AllowUserToResizeRows = False
        Me.MuhOgrenciOdemeDataGridView.AutoGenerateColumns = False
        Me.MuhOgrenciOdemeDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.MuhOgrenciOdemeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhOgrenciOdemeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.MuhOgrenciOdemeDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MuhOgrenciOdemeDataGridView.DataSource = Me.MuhOgrenciOdemeBindingSource
        Me.MuhOgrenciOdemeDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.MuhOgrenciOdemeDataGridView.Location = New System.Drawing.Point(15, 21)
        Me.MuhOgrenciOdemeDataGridView.MultiSelect = False
        Me.MuhOgrenciOdemeDataGridView.Name = "MuhOgrenciOdemeDataGridView"
        Me.MuhOgrenciOdemeDataGridView.ReadOnly = True
        Me.MuhOgrenciOdemeDataGridView.RowHeadersVisible = False
        Me.MuhOgrenciOdemeDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MuhOgrenciOdemeDataGridView.Size = New System.Drawing.Size(320, 160)
        Me.MuhOgrenciOdemeDataGridView.TabIndex = 181
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "OdemeTarihi"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Odeme Tarihi"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "OdemeTutari"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Odeme Tutari"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "MakbuzNo"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Makbuz No"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox1.Location = New System.Drawing.Point(12, 562)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox1.TabIndex = 190
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox3.Location = New System.Drawing.Point(12, 85)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(7, 477)
        Me.PictureBox3.TabIndex = 189
        Me.PictureBox3.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox7.Location = New System.Drawing.Point(462, 562)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox7.TabIndex = 188
        Me.PictureBox7.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox9.Location = New System.Drawing.Point(22, 562)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(440, 10)
        Me.PictureBox9.TabIndex = 187
        Me.PictureBox9.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(57, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(176, 18)
        Me.Label4.TabIndex = 183
        Me.Label4.Text = "Ogrenci Bilgileri"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox4.Location = New System.Drawing.Point(452, 57)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox4.TabIndex = 186
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox5.Location = New System.Drawing.Point(53, 57)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(399, 21)
        Me.PictureBox5.TabIndex = 185
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox6.Location = New System.Drawing.Point(12, 52)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox6.TabIndex = 184
        Me.PictureBox6.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(VeliTCLabel)
        Me.Panel2.Controls.Add(Me.VeliTCTextBox)
        Me.Panel2.Controls.Add(YakinlikLabel)
        Me.Panel2.Controls.Add(Me.YakinlikTextBox)
        Me.Panel2.Controls.Add(VeliAdiLabel)
        Me.Panel2.Controls.Add(Me.VeliAdiTextBox)
        Me.Panel2.Controls.Add(KayitTarihiLabel)
        Me.Panel2.Controls.Add(Me.KayitTarihiDateTimePicker)
        Me.Panel2.Controls.Add(Me.PictureBox22)
        Me.Panel2.Controls.Add(Me.SinifiTextBox)
        Me.Panel2.Controls.Add(Me.AdiTextBox)
        Me.Panel2.Controls.Add(AdiLabel)
        Me.Panel2.Controls.Add(Me.SoyadiTextBox)
        Me.Panel2.Controls.Add(SoyadiLabel)
        Me.Panel2.Controls.Add(SinifiLabel)
        Me.Panel2.Controls.Add(Me.DogumTarihiDateTimePicker)
        Me.Panel2.Controls.Add(DogumTarihiLabel)
        Me.Panel2.Controls.Add(Me.AnneAdiTextBox)
        Me.Panel2.Controls.Add(BabaMeslekLabel)
        Me.Panel2.Controls.Add(AnneAdiLabel)
        Me.Panel2.Controls.Add(Me.BabaMeslekTextBox)
        Me.Panel2.Controls.Add(Me.BabaAdiTextBox)
        Me.Panel2.Controls.Add(AnneMeslekLabel)
        Me.Panel2.Controls.Add(BabaAdiLabel)
        Me.Panel2.Controls.Add(Me.AnneMeslekTextBox)
        Me.Panel2.Controls.Add(Me.EvTelefonuTextBox)
        Me.Panel2.Controls.Add(Eposta2Label)
        Me.Panel2.Controls.Add(EvTelefonuLabel)
        Me.Panel2.Controls.Add(Me.Eposta2TextBox)
        Me.Panel2.Controls.Add(Me.OgrenciCepTextBox)
        Me.Panel2.Controls.Add(VeliCepikiLabel)
        Me.Panel2.Controls.Add(OgrenciCepLabel)
        Me.Panel2.Controls.Add(Me.VeliCepikiTextBox)
        Me.Panel2.Controls.Add(Me.VeliCepTextBox)
        Me.Panel2.Controls.Add(EpostaLabel)
        Me.Panel2.Controls.Add(VeliCepLabel)
        Me.Panel2.Controls.Add(Me.EpostaTextBox)
        Me.Panel2.Controls.Add(Me.AdresTextBox)
        Me.Panel2.Controls.Add(BabaTCLabel)
        Me.Panel2.Controls.Add(AdresLabel)
        Me.Panel2.Controls.Add(Me.BabaTCTextBox)
        Me.Panel2.Controls.Add(Me.NotumuzTextBox)
        Me.Panel2.Controls.Add(AnneTCLabel)
        Me.Panel2.Controls.Add(NotumuzLabel)
        Me.Panel2.Controls.Add(Me.AnneTCTextBox)
        Me.Panel2.Controls.Add(OgrenciTCLabel)
        Me.Panel2.Controls.Add(Me.OgrenciTCTextBox)
        Me.Panel2.Location = New System.Drawing.Point(19, 78)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(453, 485)
        Me.Panel2.TabIndex = 182
        '
        'VeliTCTextBox
        '
        Me.VeliTCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "VeliTC", True))
        Me.VeliTCTextBox.Location = New System.Drawing.Point(318, 255)
        Me.VeliTCTextBox.Name = "VeliTCTextBox"
        Me.VeliTCTextBox.ReadOnly = True
        Me.VeliTCTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VeliTCTextBox.TabIndex = 185
        '
        'YakinlikTextBox
        '
        Me.YakinlikTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "Yakinlik", True))
        Me.YakinlikTextBox.Location = New System.Drawing.Point(112, 359)
        Me.YakinlikTextBox.Name = "YakinlikTextBox"
        Me.YakinlikTextBox.ReadOnly = True
        Me.YakinlikTextBox.Size = New System.Drawing.Size(100, 20)
        Me.YakinlikTextBox.TabIndex = 184
        '
        'VeliAdiTextBox
        '
        Me.VeliAdiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "VeliAdi", True))
        Me.VeliAdiTextBox.Location = New System.Drawing.Point(112, 333)
        Me.VeliAdiTextBox.Name = "VeliAdiTextBox"
        Me.VeliAdiTextBox.ReadOnly = True
        Me.VeliAdiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VeliAdiTextBox.TabIndex = 183
        '
        'KayitTarihiDateTimePicker
        '
        Me.KayitTarihiDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.OgrencilerBindingSource, "KayitTarihi", True))
        Me.KayitTarihiDateTimePicker.Location = New System.Drawing.Point(250, 112)
        Me.KayitTarihiDateTimePicker.Name = "KayitTarihiDateTimePicker"
        Me.KayitTarihiDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.KayitTarihiDateTimePicker.TabIndex = 182
        '
        'OgrencilerBindingSource
        '
        Me.OgrencilerBindingSource.DataMember = "Ogrenciler"
        Me.OgrencilerBindingSource.DataSource = Me.Database3DataSet
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox8.Location = New System.Drawing.Point(478, 302)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox8.TabIndex = 199
        Me.PictureBox8.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox16.Location = New System.Drawing.Point(478, 90)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(7, 212)
        Me.PictureBox16.TabIndex = 198
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox17.Location = New System.Drawing.Point(723, 302)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox17.TabIndex = 197
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox18.Location = New System.Drawing.Point(488, 302)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(235, 10)
        Me.PictureBox18.TabIndex = 196
        Me.PictureBox18.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(522, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 18)
        Me.Label1.TabIndex = 192
        Me.Label1.Text = "Odenecek Taksit Borclari"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox19.Location = New System.Drawing.Point(713, 62)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox19.TabIndex = 195
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox20.Location = New System.Drawing.Point(519, 62)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(194, 21)
        Me.PictureBox20.TabIndex = 194
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox21.Location = New System.Drawing.Point(478, 57)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox21.TabIndex = 193
        Me.PictureBox21.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TaksitPlanlariDataGridView)
        Me.Panel1.Location = New System.Drawing.Point(485, 83)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(248, 220)
        Me.Panel1.TabIndex = 191
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(145, 195)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 123
        Me.Label3.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 195)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 13)
        Me.Label2.TabIndex = 122
        Me.Label2.Text = "Odenecek Toplam Tutar :"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox2.Location = New System.Drawing.Point(739, 302)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox2.TabIndex = 208
        Me.PictureBox2.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox10.Location = New System.Drawing.Point(739, 91)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(7, 211)
        Me.PictureBox10.TabIndex = 207
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox11.Location = New System.Drawing.Point(1087, 302)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox11.TabIndex = 206
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox12.Location = New System.Drawing.Point(749, 302)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(338, 10)
        Me.PictureBox12.TabIndex = 205
        Me.PictureBox12.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(783, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(176, 18)
        Me.Label5.TabIndex = 201
        Me.Label5.Text = "Yaptigi Taksit Odemeleri"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox13.Location = New System.Drawing.Point(1077, 63)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox13.TabIndex = 204
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox14.Location = New System.Drawing.Point(780, 63)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(297, 21)
        Me.PictureBox14.TabIndex = 203
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox15.Location = New System.Drawing.Point(739, 58)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox15.TabIndex = 202
        Me.PictureBox15.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.TaksitOdemeleriDataGridView)
        Me.Panel3.Location = New System.Drawing.Point(746, 84)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(351, 219)
        Me.Panel3.TabIndex = 200
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(134, 194)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 125
        Me.Label7.Text = "Label7"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(11, 194)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(117, 13)
        Me.Label8.TabIndex = 124
        Me.Label8.Text = "Odenen Toplam Tutar :"
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox23.Location = New System.Drawing.Point(478, 562)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox23.TabIndex = 217
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox24.Location = New System.Drawing.Point(478, 351)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(7, 211)
        Me.PictureBox24.TabIndex = 216
        Me.PictureBox24.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox25.Location = New System.Drawing.Point(828, 562)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox25.TabIndex = 215
        Me.PictureBox25.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox26.Location = New System.Drawing.Point(488, 562)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(340, 10)
        Me.PictureBox26.TabIndex = 214
        Me.PictureBox26.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(522, 324)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(176, 18)
        Me.Label6.TabIndex = 210
        Me.Label6.Text = "Yaptigi Ders Ucreti Odemeleri"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox27.Location = New System.Drawing.Point(818, 323)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox27.TabIndex = 213
        Me.PictureBox27.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox28.Location = New System.Drawing.Point(519, 323)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(299, 21)
        Me.PictureBox28.TabIndex = 212
        Me.PictureBox28.TabStop = False
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox29.Location = New System.Drawing.Point(478, 318)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox29.TabIndex = 211
        Me.PictureBox29.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.MuhOgrenciOdemeDataGridView)
        Me.Panel4.Location = New System.Drawing.Point(485, 344)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(353, 219)
        Me.Panel4.TabIndex = 209
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(135, 193)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 183
        Me.Label9.Text = "Label9"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 193)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(117, 13)
        Me.Label10.TabIndex = 182
        Me.Label10.Text = "Odenen Toplam Tutar :"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.SozlesmelerComboBox)
        Me.Panel5.Controls.Add(Me.CheckBox1)
        Me.Panel5.Controls.Add(Me.Panel32)
        Me.Panel5.Location = New System.Drawing.Point(844, 324)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(253, 238)
        Me.Panel5.TabIndex = 218
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(37, 58)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(94, 13)
        Me.Label11.TabIndex = 359
        Me.Label11.Text = "Sozlesme Metniniz"
        '
        'SozlesmelerComboBox
        '
        Me.SozlesmelerComboBox.DataSource = Me.SozlesmelerBindingSource
        Me.SozlesmelerComboBox.DisplayMember = "Metin_Adi"
        Me.SozlesmelerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SozlesmelerComboBox.FormattingEnabled = True
        Me.SozlesmelerComboBox.Location = New System.Drawing.Point(39, 74)
        Me.SozlesmelerComboBox.Name = "SozlesmelerComboBox"
        Me.SozlesmelerComboBox.Size = New System.Drawing.Size(175, 21)
        Me.SozlesmelerComboBox.TabIndex = 358
        Me.SozlesmelerComboBox.ValueMember = "Metin_Kodu"
        '
        'SozlesmelerBindingSource
        '
        Me.SozlesmelerBindingSource.DataMember = "Sozlesmeler"
        Me.SozlesmelerBindingSource.DataSource = Me.Database2DataSet
        '
        'Database2DataSet
        '
        Me.Database2DataSet.DataSetName = "Database2DataSet"
        Me.Database2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(59, 115)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(132, 17)
        Me.CheckBox1.TabIndex = 358
        Me.CheckBox1.Text = "Sozlesme Metnini Ekle"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Label23)
        Me.Panel32.Location = New System.Drawing.Point(40, 138)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(174, 44)
        Me.Panel32.TabIndex = 357
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Image = My.Resources.Resources.ikn_fatura32
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(1, 1)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(170, 40)
        Me.Label23.TabIndex = 356
        Me.Label23.Text = "          FORMU OLUSTUR"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OgrencilerTableAdapter
        '
        Me.OgrencilerTableAdapter.ClearBeforeFill = True
        '
        'OgrencilerDataGridView
        '
        Me.OgrencilerDataGridView.AllowUserToAddRows = False
        Me.OgrencilerDataGridView.AutoGenerateColumns = False
        Me.OgrencilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgrencilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn40})
        Me.OgrencilerDataGridView.DataSource = Me.OgrencilerBindingSource
        Me.OgrencilerDataGridView.Location = New System.Drawing.Point(1264, 165)
        Me.OgrencilerDataGridView.Name = "OgrencilerDataGridView"
        Me.OgrencilerDataGridView.Size = New System.Drawing.Size(155, 28)
        Me.OgrencilerDataGridView.TabIndex = 218
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "KayitTarihi"
        Me.DataGridViewTextBoxColumn40.HeaderText = "KayitTarihi"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'BeklePanel
        '
        Me.BeklePanel.BackColor = System.Drawing.Color.Transparent
        Me.BeklePanel.Controls.Add(Me.BekleResmi)
        Me.BeklePanel.Location = New System.Drawing.Point(474, 222)
        Me.BeklePanel.Name = "BeklePanel"
        Me.BeklePanel.Size = New System.Drawing.Size(162, 162)
        Me.BeklePanel.TabIndex = 357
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
        'SozlesmelerTableAdapter
        '
        Me.SozlesmelerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.ArsivTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.BilgilerTableAdapter = Nothing
        Me.TableAdapterManager1.BilgiSonTableAdapter = Nothing
        Me.TableAdapterManager1.BranslarTableAdapter = Nothing
        Me.TableAdapterManager1.DersKapatmaSinifTableAdapter = Nothing
        Me.TableAdapterManager1.DersliklerTableAdapter = Nothing
        Me.TableAdapterManager1.DigerGelirTurleriTableAdapter = Nothing
        Me.TableAdapterManager1.DigerGiderTurleriTableAdapter = Nothing
        Me.TableAdapterManager1.KonularTableAdapter = Nothing
        Me.TableAdapterManager1.KullanicilarTableAdapter = Nothing
        Me.TableAdapterManager1.OgrenciSiniflariTableAdapter = Nothing
        Me.TableAdapterManager1.SozlesmelerTableAdapter = Me.SozlesmelerTableAdapter
        Me.TableAdapterManager1.UpdateOrder = WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.YetkilerTableAdapter = Nothing
        '
        'IcerikTextBox
        '
        Me.IcerikTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SozlesmelerBindingSource, "Icerik", True))
        Me.IcerikTextBox.Location = New System.Drawing.Point(1326, 111)
        Me.IcerikTextBox.MaxLength = 536870911
        Me.IcerikTextBox.Name = "IcerikTextBox"
        Me.IcerikTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IcerikTextBox.TabIndex = 359
        '
        'Form55
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1110, 610)
        Me.Controls.Add(IcerikLabel)
        Me.Controls.Add(Me.IcerikTextBox)
        Me.Controls.Add(Me.BeklePanel)
        Me.Controls.Add(Me.OgrencilerDataGridView)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.MuhOgrenciDetayDataGridView)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form55"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ogrenci Kayit Bilgileri Formu"
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgrenciDetayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgrenciDetayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaksitPlanlariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaksitPlanlariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaksitOdemeleriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaksitOdemeleriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgrenciOdemeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgrenciOdemeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.SozlesmelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel32.ResumeLayout(False)
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BeklePanel.ResumeLayout(False)
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
