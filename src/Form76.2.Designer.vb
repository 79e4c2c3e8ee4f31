Partial Class Form76

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.DerslerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DerslerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager()
        Me.OgretmenTelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenTelTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgretmenTelTableAdapter()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.BilgilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BilgilerTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter()
        Me.TableAdapterManager1 = New WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager()
        Me.GrupDersOgretmenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrupDersOgretmenTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter()
        Me.Database1DataSet = New WindowsApplication1.Database1DataSet()
        Me.Sms_Gonderen_AdlariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sms_Gonderen_AdlariTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.Sms_Gonderen_AdlariTableAdapter()
        Me.TableAdapterManager2 = New WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager()
        Me.Sms_GecmisiTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.Sms_GecmisiTableAdapter()
        Me.Sms_GecmisiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Konusu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Sms_Gonderen_AdlariComboBox = New System.Windows.Forms.ComboBox()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.OgrSinifi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdSoyad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Telno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesajMetni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kontor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Brns = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdiveSyd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Secim = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Bransim = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddSyadd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kodu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Derslik = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.VeriSayisi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Soru = New System.Windows.Forms.PictureBox()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.GrupDersOgretmenDataGridView = New System.Windows.Forms.DataGridView()
        Me.OgrenciAdi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Saat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DerslerDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenTelDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.BeklePanel = New System.Windows.Forms.Panel()
        Me.BekleResmi = New System.Windows.Forms.PictureBox()
        Me.BilgilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.OgrtKod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrtmnAdi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.Tarih = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Brans = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelnoTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenTelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sms_Gonderen_AdlariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sms_GecmisiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenTelDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.BeklePanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DerslerBindingSource
        '
        Me.DerslerBindingSource.DataMember = "Dersler"
        Me.DerslerBindingSource.DataSource = Me.Database3DataSet
        '
        'DerslerTableAdapter
        '
        Me.DerslerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        '
        'OgretmenTelBindingSource
        '
        Me.OgretmenTelBindingSource.DataMember = "OgretmenTel"
        Me.OgretmenTelBindingSource.DataSource = Me.Database3DataSet
        '
        'OgretmenTelTableAdapter
        '
        Me.OgretmenTelTableAdapter.ClearBeforeFill = True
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
        'GrupDersOgretmenBindingSource
        '
        Me.GrupDersOgretmenBindingSource.DataMember = "GrupDersOgretmen"
        Me.GrupDersOgretmenBindingSource.DataSource = Me.Database3DataSet
        '
        'GrupDersOgretmenTableAdapter
        '
        Me.GrupDersOgretmenTableAdapter.ClearBeforeFill = True
        '
        'Database1DataSet
        '
        Me.Database1DataSet.DataSetName = "Database1DataSet"
        Me.Database1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Sms_Gonderen_AdlariBindingSource
        '
        Me.Sms_Gonderen_AdlariBindingSource.DataMember = "Sms_Gonderen_Adlari"
        Me.Sms_Gonderen_AdlariBindingSource.DataSource = Me.Database1DataSet
        '
        'Sms_Gonderen_AdlariTableAdapter
        '
        Me.Sms_Gonderen_AdlariTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        '
        'Sms_GecmisiTableAdapter
        '
        Me.Sms_GecmisiTableAdapter.ClearBeforeFill = True
        '
        'Sms_GecmisiBindingSource
        '
        Me.Sms_GecmisiBindingSource.DataMember = "Sms_Gecmisi"
        Me.Sms_GecmisiBindingSource.DataSource = Me.Database1DataSet
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(10, 40)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox7.TabIndex = 0
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(40, 40)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox8.TabIndex = 1
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(70, 40)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox9.TabIndex = 2
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(100, 40)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox10.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(130, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "Label2"
        Me.Label2.TabIndex = 4
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(236, 40)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox12.TabIndex = 5
        '
        'PictureBox23
        '
        Me.PictureBox23.Location = New System.Drawing.Point(266, 40)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox23.TabIndex = 6
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(296, 40)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox11.TabIndex = 7
        '
        'Konusu
        '
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(326, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 100)
        Me.Panel2.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(532, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 20)
        Me.Label7.Text = "Label7"
        Me.Label7.TabIndex = 9
        '
        'Sms_Gonderen_AdlariComboBox
        '
        Me.Sms_Gonderen_AdlariComboBox.DataSource = Me.Sms_Gonderen_AdlariBindingSource
        Me.Sms_Gonderen_AdlariComboBox.DisplayMember = "gonderen_adi"
        Me.Sms_Gonderen_AdlariComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Sms_Gonderen_AdlariComboBox.FormattingEnabled = True
        Me.Sms_Gonderen_AdlariComboBox.Location = New System.Drawing.Point(638, 40)
        Me.Sms_Gonderen_AdlariComboBox.Name = "Sms_Gonderen_AdlariComboBox"
        Me.Sms_Gonderen_AdlariComboBox.Size = New System.Drawing.Size(120, 21)
        Me.Sms_Gonderen_AdlariComboBox.TabIndex = 10
        Me.Sms_Gonderen_AdlariComboBox.ValueMember = "gonderen_adi"
        '
        'Panel32
        '
        Me.Panel32.Location = New System.Drawing.Point(764, 40)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(200, 100)
        Me.Panel32.TabIndex = 11
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 146)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 20)
        Me.Label11.Text = "Sms'leri GONDER!"
        Me.Label11.TabIndex = 12
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(116, 146)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 20)
        Me.Label25.Text = "Sms'leri Olustur"
        Me.Label25.TabIndex = 13
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(222, 146)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 20)
        Me.Label20.Text = "Label20"
        Me.Label20.TabIndex = 14
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(328, 146)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 20)
        Me.Label19.Text = "Label19"
        Me.Label19.TabIndex = 15
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OgrSinifi, Me.AdSoyad, Me.Telno, Me.MesajMetni, Me.Kontor, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn35})
        Me.DataGridView3.Location = New System.Drawing.Point(434, 146)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(420, 150)
        Me.DataGridView3.TabIndex = 16
        '
        'OgrSinifi
        '
        '
        'AdSoyad
        '
        '
        'Telno
        '
        '
        'MesajMetni
        '
        '
        'Kontor
        '
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(860, 146)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox4.TabIndex = 17
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(890, 146)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox5.TabIndex = 18
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(920, 146)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox6.TabIndex = 19
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(950, 146)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox16.TabIndex = 20
        '
        'DataGridViewTextBoxColumn32
        '
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 302)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "Label1"
        Me.Label1.TabIndex = 21
        '
        'DataGridViewTextBoxColumn33
        '
        '
        'DataGridViewTextBoxColumn31
        '
        '
        'DataGridViewTextBoxColumn34
        '
        '
        'DataGridViewTextBoxColumn37
        '
        '
        'DataGridViewTextBoxColumn38
        '
        '
        'DataGridViewTextBoxColumn36
        '
        '
        'PictureBox17
        '
        Me.PictureBox17.Location = New System.Drawing.Point(116, 302)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox17.TabIndex = 22
        '
        'DataGridViewTextBoxColumn35
        '
        '
        'Panel8
        '
        Me.Panel8.Location = New System.Drawing.Point(146, 302)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(200, 100)
        Me.Panel8.TabIndex = 23
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(352, 302)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 20)
        Me.Label16.Text = "Label16"
        Me.Label16.TabIndex = 24
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Brns, Me.AdiveSyd, Me.Kd, Me.DataGridViewTextBoxColumn30, Me.Column3, Me.DataGridViewTextBoxColumn29, Me.Column2})
        Me.DataGridView1.Location = New System.Drawing.Point(458, 302)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(420, 150)
        Me.DataGridView1.TabIndex = 25
        '
        'Brns
        '
        '
        'AdiveSyd
        '
        '
        'Kd
        '
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(884, 302)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 20)
        Me.Label15.Text = "Label15"
        Me.Label15.TabIndex = 26
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 458)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 20)
        Me.Label12.Text = "Label12"
        Me.Label12.TabIndex = 27
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(116, 458)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        Me.Label13.Text = "Label13"
        Me.Label13.TabIndex = 28
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(222, 458)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.TabIndex = 29
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(252, 458)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.TabIndex = 30
        '
        'DataGridViewTextBoxColumn30
        '
        '
        'PictureBox18
        '
        Me.PictureBox18.Location = New System.Drawing.Point(282, 458)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox18.TabIndex = 31
        '
        'PictureBox22
        '
        Me.PictureBox22.Location = New System.Drawing.Point(312, 458)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox22.TabIndex = 32
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(342, 458)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox3.TabIndex = 33
        '
        'PictureBox19
        '
        Me.PictureBox19.Location = New System.Drawing.Point(372, 458)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox19.TabIndex = 34
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(402, 458)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(100, 20)
        Me.Label113.Text = "Label113"
        Me.Label113.TabIndex = 35
        '
        'PictureBox20
        '
        Me.PictureBox20.Location = New System.Drawing.Point(508, 458)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox20.TabIndex = 36
        '
        'PictureBox21
        '
        Me.PictureBox21.Location = New System.Drawing.Point(538, 458)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox21.TabIndex = 37
        '
        'Column3
        '
        '
        'DataGridViewTextBoxColumn29
        '
        '
        'Column2
        '
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(568, 458)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 100)
        Me.Panel1.TabIndex = 38
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(774, 458)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(110, 20)
        Me.CheckBox7.Text = "Tumunu Sec"
        Me.CheckBox7.TabIndex = 39
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(890, 458)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 20)
        Me.Label18.Text = "Label18"
        Me.Label18.TabIndex = 40
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 564)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.Text = "Label4"
        Me.Label4.TabIndex = 41
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Secim, Me.Bransim, Me.AddSyadd, Me.Kodu, Me.Derslik, Me.Column1, Me.VeriSayisi, Me.Column4, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn40})
        Me.DataGridView2.Location = New System.Drawing.Point(116, 564)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(420, 150)
        Me.DataGridView2.TabIndex = 42
        '
        'Secim
        '
        '
        'Bransim
        '
        '
        'AddSyadd
        '
        '
        'Kodu
        '
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(542, 564)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 20)
        Me.Label10.Text = "Label10"
        Me.Label10.TabIndex = 43
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(648, 564)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 20)
        Me.Label9.Text = "Label9"
        Me.Label9.TabIndex = 44
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(754, 564)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.Text = "Label8"
        Me.Label8.TabIndex = 45
        '
        'Derslik
        '
        '
        'Column1
        '
        '
        'PictureBox37
        '
        Me.PictureBox37.Location = New System.Drawing.Point(860, 564)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox37.TabIndex = 46
        '
        'VeriSayisi
        '
        '
        'Column4
        '
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(890, 564)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox13.TabIndex = 47
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(920, 564)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox14.TabIndex = 48
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(950, 564)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox15.TabIndex = 49
        '
        'PictureBox33
        '
        Me.PictureBox33.Location = New System.Drawing.Point(10, 720)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox33.TabIndex = 50
        '
        'DataGridViewTextBoxColumn39
        '
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(40, 720)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(100, 20)
        Me.Label91.Text = "Label91"
        Me.Label91.TabIndex = 51
        '
        'PictureBox34
        '
        Me.PictureBox34.Location = New System.Drawing.Point(146, 720)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox34.TabIndex = 52
        '
        'PictureBox35
        '
        Me.PictureBox35.Location = New System.Drawing.Point(176, 720)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox35.TabIndex = 53
        '
        'DataGridViewTextBoxColumn43
        '
        '
        'DataGridViewTextBoxColumn40
        '
        '
        'PictureBox36
        '
        Me.PictureBox36.Location = New System.Drawing.Point(206, 720)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox36.TabIndex = 54
        '
        'Panel11
        '
        Me.Panel11.Location = New System.Drawing.Point(236, 720)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(200, 100)
        Me.Panel11.TabIndex = 55
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(442, 720)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.Text = "Label5"
        Me.Label5.TabIndex = 56
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(548, 720)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "Label3"
        Me.Label3.TabIndex = 57
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(654, 720)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.Text = "Label6"
        Me.Label6.TabIndex = 58
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(760, 720)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Size = New System.Drawing.Size(130, 20)
        Me.DateTimePicker1.TabIndex = 59
        '
        'Zaman
        '
        Me.Zaman.Location = New System.Drawing.Point(1, 4)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(250, 16)
        Me.Zaman.Text = "Zaman"
        Me.Zaman.TabIndex = 60
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 655)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(300, 22)
        Me.Alt_Sol.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Alt_Sol.TabIndex = 61
        '
        'Basligimiz
        '
        Me.Basligimiz.Location = New System.Drawing.Point(3, 3)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(300, 20)
        Me.Basligimiz.Text = "Ders Hatirlatma"
        Me.Basligimiz.TabIndex = 62
        '
        'Soru
        '
        Me.Soru.Location = New System.Drawing.Point(943, 6)
        Me.Soru.Name = "Soru"
        Me.Soru.Size = New System.Drawing.Size(17, 17)
        Me.Soru.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonSoruPasif
        Me.Soru.TabIndex = 63
        '
        'Kapat
        '
        Me.Kapat.Location = New System.Drawing.Point(960, 6)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(17, 17)
        Me.Kapat.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.TabIndex = 64
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Location = New System.Drawing.Point(42, 2)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(855, 30)
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Baslik_Orta.TabIndex = 65
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Location = New System.Drawing.Point(897, 2)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(100, 30)
        Me.Baslik_Sag.TabIndex = 66
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Location = New System.Drawing.Point(2, 2)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 30)
        Me.Baslik_Sol.TabIndex = 67
        '
        'GrupDersOgretmenDataGridView
        '
        Me.GrupDersOgretmenDataGridView.AllowUserToAddRows = False
        Me.GrupDersOgretmenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrupDersOgretmenDataGridView.DataSource = Me.GrupDersOgretmenBindingSource
        Me.GrupDersOgretmenDataGridView.Location = New System.Drawing.Point(10, 826)
        Me.GrupDersOgretmenDataGridView.Name = "GrupDersOgretmenDataGridView"
        Me.GrupDersOgretmenDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.GrupDersOgretmenDataGridView.TabIndex = 68
        '
        'OgrenciAdi
        '
        '
        'Saat
        '
        '
        'DerslerDataGridView
        '
        Me.DerslerDataGridView.AllowUserToAddRows = False
        Me.DerslerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DerslerDataGridView.DataSource = Me.DerslerBindingSource
        Me.DerslerDataGridView.Location = New System.Drawing.Point(436, 826)
        Me.DerslerDataGridView.Name = "DerslerDataGridView"
        Me.DerslerDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.DerslerDataGridView.TabIndex = 69
        '
        'DataGridViewTextBoxColumn11
        '
        '
        'DataGridViewTextBoxColumn12
        '
        '
        'DataGridViewTextBoxColumn13
        '
        '
        'DataGridViewTextBoxColumn14
        '
        '
        'DataGridViewTextBoxColumn15
        '
        '
        'DataGridViewTextBoxColumn16
        '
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
        'DataGridViewTextBoxColumn21
        '
        '
        'DataGridViewTextBoxColumn22
        '
        '
        'DataGridViewTextBoxColumn23
        '
        '
        'DataGridViewTextBoxColumn24
        '
        '
        'DataGridViewTextBoxColumn26
        '
        '
        'DataGridViewTextBoxColumn25
        '
        '
        'OgretmenTelDataGridView
        '
        Me.OgretmenTelDataGridView.AllowUserToAddRows = False
        Me.OgretmenTelDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgretmenTelDataGridView.DataSource = Me.OgretmenTelBindingSource
        Me.OgretmenTelDataGridView.Location = New System.Drawing.Point(10, 982)
        Me.OgretmenTelDataGridView.Name = "OgretmenTelDataGridView"
        Me.OgretmenTelDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.OgretmenTelDataGridView.TabIndex = 70
        '
        'DataGridViewTextBoxColumn28
        '
        '
        'DataGridViewTextBoxColumn27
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
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(436, 982)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(200, 100)
        Me.Panel5.TabIndex = 71
        '
        'BeklePanel
        '
        Me.BeklePanel.Controls.Add(Me.BekleResmi)
        Me.BeklePanel.Location = New System.Drawing.Point(10, 1138)
        Me.BeklePanel.Name = "BeklePanel"
        Me.BeklePanel.Size = New System.Drawing.Size(440, 60)
        Me.BeklePanel.TabIndex = 72
        '
        'BekleResmi
        '
        Me.BekleResmi.Location = New System.Drawing.Point(10, 6)
        Me.BekleResmi.Name = "BekleResmi"
        Me.BekleResmi.Size = New System.Drawing.Size(24, 24)
        Me.BekleResmi.TabIndex = 73
        '
        'BilgilerDataGridView
        '
        Me.BilgilerDataGridView.AllowUserToAddRows = False
        Me.BilgilerDataGridView.AutoGenerateColumns = False
        Me.BilgilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BilgilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OgrtKod, Me.OgrtmnAdi})
        Me.BilgilerDataGridView.DataSource = Me.BilgilerBindingSource
        Me.BilgilerDataGridView.Location = New System.Drawing.Point(456, 1138)
        Me.BilgilerDataGridView.Name = "BilgilerDataGridView"
        Me.BilgilerDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.BilgilerDataGridView.TabIndex = 74
        '
        'OgrtKod
        '
        '
        'OgrtmnAdi
        '
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Tarih, Me.Brans, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn1})
        Me.DataGridView4.Location = New System.Drawing.Point(10, 1294)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(420, 150)
        Me.DataGridView4.TabIndex = 75
        '
        'Tarih
        '
        '
        'Brans
        '
        '
        'TelnoTextBox
        '
        Me.TelnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OgretmenTelBindingSource, "Telno", True))
        Me.TelnoTextBox.Location = New System.Drawing.Point(436, 1294)
        Me.TelnoTextBox.Name = "TelnoTextBox"
        Me.TelnoTextBox.Size = New System.Drawing.Size(120, 20)
        Me.TelnoTextBox.TabIndex = 76
        '
        'DataGridViewTextBoxColumn7
        '
        '
        'DataGridViewTextBoxColumn6
        '
        '
        'DataGridViewTextBoxColumn5
        '
        '
        'DataGridViewTextBoxColumn3
        '
        '
        'DataGridViewTextBoxColumn2
        '
        '
        'DataGridViewTextBoxColumn4
        '
        '
        'DataGridViewTextBoxColumn1
        '
        '
        'OgrSinifi
        '
        Me.OgrSinifi.HeaderText = "OgrSinifi"
        Me.OgrSinifi.Name = "OgrSinifi"
        '
        'AdSoyad
        '
        Me.AdSoyad.HeaderText = "AdSoyad"
        Me.AdSoyad.Name = "AdSoyad"
        '
        'Telno
        '
        Me.Telno.HeaderText = "Telno"
        Me.Telno.Name = "Telno"
        '
        'MesajMetni
        '
        Me.MesajMetni.HeaderText = "MesajMetni"
        Me.MesajMetni.Name = "MesajMetni"
        '
        'Kontor
        '
        Me.Kontor.HeaderText = "Kontor"
        Me.Kontor.Name = "Kontor"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.HeaderText = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.HeaderText = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.HeaderText = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.HeaderText = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.HeaderText = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'Brns
        '
        Me.Brns.HeaderText = "Brns"
        Me.Brns.Name = "Brns"
        '
        'AdiveSyd
        '
        Me.AdiveSyd.HeaderText = "AdiveSyd"
        Me.AdiveSyd.Name = "AdiveSyd"
        '
        'Kd
        '
        Me.Kd.HeaderText = "Kd"
        Me.Kd.Name = "Kd"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Column3"
        Me.Column3.Name = "Column3"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'Secim
        '
        Me.Secim.HeaderText = "Secim"
        Me.Secim.Name = "Secim"
        '
        'Bransim
        '
        Me.Bransim.HeaderText = "Bransim"
        Me.Bransim.Name = "Bransim"
        '
        'AddSyadd
        '
        Me.AddSyadd.HeaderText = "AddSyadd"
        Me.AddSyadd.Name = "AddSyadd"
        '
        'Kodu
        '
        Me.Kodu.HeaderText = "Kodu"
        Me.Kodu.Name = "Kodu"
        '
        'Derslik
        '
        Me.Derslik.HeaderText = "Derslik"
        Me.Derslik.Name = "Derslik"
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'VeriSayisi
        '
        Me.VeriSayisi.HeaderText = "VeriSayisi"
        Me.VeriSayisi.Name = "VeriSayisi"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Column4"
        Me.Column4.Name = "Column4"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.HeaderText = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.HeaderText = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.HeaderText = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'OgrtKod
        '
        Me.OgrtKod.DataPropertyName = "BilgiKodu"
        Me.OgrtKod.HeaderText = "BilgiKodu"
        Me.OgrtKod.Name = "OgrtKod"
        '
        'OgrtmnAdi
        '
        Me.OgrtmnAdi.DataPropertyName = "Bilgi"
        Me.OgrtmnAdi.HeaderText = "Bilgi"
        Me.OgrtmnAdi.Name = "OgrtmnAdi"
        '
        'Tarih
        '
        Me.Tarih.HeaderText = "Tarih"
        Me.Tarih.Name = "Tarih"
        '
        'Brans
        '
        Me.Brans.HeaderText = "Brans"
        Me.Brans.Name = "Brans"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'Form76
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.TelnoTextBox)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.BilgilerDataGridView)
        Me.Controls.Add(Me.BeklePanel)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.OgretmenTelDataGridView)
        Me.Controls.Add(Me.DerslerDataGridView)
        Me.Controls.Add(Me.GrupDersOgretmenDataGridView)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Soru)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.PictureBox36)
        Me.Controls.Add(Me.PictureBox35)
        Me.Controls.Add(Me.PictureBox34)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.PictureBox33)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox37)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Sms_Gonderen_AdlariComboBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form76"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form76"
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenTelDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sms_GecmisiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sms_Gonderen_AdlariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenTelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BeklePanel.ResumeLayout(False)
        Me.BeklePanel.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
