Partial Class Form75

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
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MuhOgrenciDetayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhOgrenciDetayTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciDetayTableAdapter()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.BilgilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BilgilerTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter()
        Me.TableAdapterManager1 = New WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager()
        Me.GrupDersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrupDersTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersTableAdapter()
        Me.GrupGeciciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrupGeciciTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupGeciciTableAdapter()
        Me.Database1DataSet = New WindowsApplication1.Database1DataSet()
        Me.Sms_Gonderen_AdlariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sms_Gonderen_AdlariTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.Sms_Gonderen_AdlariTableAdapter()
        Me.TableAdapterManager2 = New WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager()
        Me.Sms_GecmisiTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.Sms_GecmisiTableAdapter()
        Me.Sms_GecmisiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Gonderen_adiComboBox = New System.Windows.Forms.ComboBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.OgrSinifi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdSoyad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Telno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesajMetni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kontor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Soru = New System.Windows.Forms.PictureBox()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.GrupDersDataGridView = New System.Windows.Forms.DataGridView()
        Me.DerslerDataGridView = New System.Windows.Forms.DataGridView()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.VeliCepTextBox = New System.Windows.Forms.TextBox()
        Me.OgrenciCepTextBox = New System.Windows.Forms.TextBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.BeklePanel = New System.Windows.Forms.Panel()
        Me.BilgilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.DataGridView2Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridView2Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView2Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView2Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView2Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView5Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView5Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView5Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView5Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView5Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView5Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView5Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView5Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView5Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView5Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView5Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView5Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView5Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView5Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgrenciDetayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupGeciciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sms_Gonderen_AdlariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sms_GecmisiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel32.SuspendLayout()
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
        'DataGridViewTextBoxColumn8
        '
        '
        'DataGridViewTextBoxColumn9
        '
        '
        'DataGridViewTextBoxColumn10
        '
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
        'MuhOgrenciDetayBindingSource
        '
        Me.MuhOgrenciDetayBindingSource.DataMember = "MuhOgrenciDetay"
        Me.MuhOgrenciDetayBindingSource.DataSource = Me.Database3DataSet
        '
        'MuhOgrenciDetayTableAdapter
        '
        Me.MuhOgrenciDetayTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn23
        '
        '
        'DataGridViewTextBoxColumn24
        '
        '
        'DataGridViewTextBoxColumn25
        '
        '
        'DataGridViewTextBoxColumn26
        '
        '
        'DataGridViewTextBoxColumn27
        '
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
        'GrupDersBindingSource
        '
        Me.GrupDersBindingSource.DataMember = "GrupDers"
        Me.GrupDersBindingSource.DataSource = Me.Database3DataSet
        '
        'GrupDersTableAdapter
        '
        Me.GrupDersTableAdapter.ClearBeforeFill = True
        '
        'GrupGeciciBindingSource
        '
        Me.GrupGeciciBindingSource.DataMember = "GrupGecici"
        Me.GrupGeciciBindingSource.DataSource = Me.Database3DataSet
        '
        'GrupGeciciTableAdapter
        '
        Me.GrupGeciciTableAdapter.ClearBeforeFill = True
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
        'DataGridView6
        '
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73})
        Me.DataGridView6.Location = New System.Drawing.Point(10, 1270)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.Size = New System.Drawing.Size(420, 150)
        Me.DataGridView6.TabIndex = 27
        '
        'DataGridViewTextBoxColumn60
        '
        '
        'DataGridViewTextBoxColumn61
        '
        '
        'DataGridViewTextBoxColumn62
        '
        '
        'DataGridViewTextBoxColumn63
        '
        '
        'DataGridViewTextBoxColumn64
        '
        '
        'DataGridViewTextBoxColumn65
        '
        '
        'DataGridViewTextBoxColumn66
        '
        '
        'DataGridViewTextBoxColumn67
        '
        '
        'DataGridViewTextBoxColumn68
        '
        '
        'DataGridViewTextBoxColumn69
        '
        '
        'DataGridViewTextBoxColumn70
        '
        '
        'DataGridViewTextBoxColumn71
        '
        '
        'DataGridViewTextBoxColumn72
        '
        '
        'DataGridViewTextBoxColumn73
        '
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(10, 1426)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox7.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(40, 1426)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.Text = "Label5"
        Me.Label5.TabIndex = 2
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(146, 1426)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox8.TabIndex = 3
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(176, 1426)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox9.TabIndex = 4
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(206, 1426)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox10.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(236, 1426)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "Label2"
        Me.Label2.TabIndex = 6
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(342, 1426)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox11.TabIndex = 7
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(372, 1426)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox12.TabIndex = 8
        '
        'PictureBox23
        '
        Me.PictureBox23.Location = New System.Drawing.Point(402, 1426)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox23.TabIndex = 9
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(436, 1270)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 100)
        Me.Panel2.TabIndex = 10
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(432, 1426)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 20)
        Me.Label17.Text = "Label17"
        Me.Label17.TabIndex = 11
        '
        'Gonderen_adiComboBox
        '
        Me.Gonderen_adiComboBox.DataSource = Me.Sms_Gonderen_AdlariBindingSource
        Me.Gonderen_adiComboBox.DisplayMember = "gonderen_adi"
        Me.Gonderen_adiComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Gonderen_adiComboBox.FormattingEnabled = True
        Me.Gonderen_adiComboBox.Location = New System.Drawing.Point(150, 66)
        Me.Gonderen_adiComboBox.Name = "Gonderen_adiComboBox"
        Me.Gonderen_adiComboBox.Size = New System.Drawing.Size(120, 21)
        Me.Gonderen_adiComboBox.TabIndex = 12
        Me.Gonderen_adiComboBox.ValueMember = "gonderen_adi"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(10, 66)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(110, 20)
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.TabIndex = 13
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(538, 1426)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(110, 20)
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.TabIndex = 14
        '
        'Panel32
        '
        Me.Panel32.Location = New System.Drawing.Point(642, 1270)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(200, 100)
        Me.Panel32.TabIndex = 15
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(406, 66)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 20)
        Me.Label11.Text = "Sms'leri GONDER!"
        Me.Label11.TabIndex = 16
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(300, 66)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 20)
        Me.Label25.Text = "Sms'leri Olustur"
        Me.Label25.TabIndex = 17
        '
        'DataGridView3
        '
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OgrSinifi, Me.AdSoyad, Me.Telno, Me.MesajMetni, Me.Kontor})
        Me.DataGridView3.Location = New System.Drawing.Point(2, 300)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(979, 157)
        Me.DataGridView3.TabIndex = 18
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
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridView2Column1, Me.DataGridView2Column2, Me.DataGridView2Column3, Me.DataGridView2Column4, Me.DataGridView2Column5})
        Me.DataGridView2.Location = New System.Drawing.Point(10, 118)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(481, 157)
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.ColumnHeadersVisible = False
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.TabIndex = 19
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridView1Column1, Me.DataGridView1Column2, Me.DataGridView1Column3, Me.DataGridView1Column4, Me.DataGridView1Column5, Me.DataGridView1Column6, Me.DataGridView1Column7, Me.DataGridView1Column8})
        Me.DataGridView1.Location = New System.Drawing.Point(520, 118)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(433, 157)
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.TabIndex = 20
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(520, 278)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(200, 20)
        Me.Label12.Text = "Label12"
        Me.Label12.TabIndex = 21
        '
        'Soru
        '
        Me.Soru.Location = New System.Drawing.Point(943, 6)
        Me.Soru.Name = "Soru"
        Me.Soru.Size = New System.Drawing.Size(17, 17)
        Me.Soru.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonSoruPasif
        Me.Soru.TabIndex = 22
        '
        'Kapat
        '
        Me.Kapat.Location = New System.Drawing.Point(960, 6)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(17, 17)
        Me.Kapat.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.TabIndex = 23
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(512, 66)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 20)
        Me.Label20.Text = "Label20"
        Me.Label20.TabIndex = 24
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(10, 92)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(110, 20)
        Me.CheckBox7.Text = "Tumunu Sec"
        Me.CheckBox7.TabIndex = 25
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(764, 458)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "Label1"
        Me.Label1.TabIndex = 26
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(10, 40)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Size = New System.Drawing.Size(130, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(146, 614)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.Text = "Label6"
        Me.Label6.TabIndex = 28
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(150, 40)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton2.Text = "Veli Cep - Ders Hatirlatma"
        Me.RadioButton2.TabIndex = 29
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(326, 40)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton3.Text = "Ogrenci Cep - Ders Katilim"
        Me.RadioButton3.TabIndex = 30
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(502, 40)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton1.Text = "Ogrenci Cep - Ders Hatirlatma"
        Me.RadioButton1.TabIndex = 31
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridView5Column1, Me.DataGridView5Column2, Me.DataGridView5Column3, Me.DataGridView5Column4, Me.DataGridView5Column5, Me.DataGridView5Column6, Me.DataGridView5Column7, Me.DataGridView5Column8, Me.DataGridView5Column9, Me.DataGridView5Column10, Me.DataGridView5Column11, Me.DataGridView5Column12, Me.DataGridView5Column13, Me.DataGridView5Column14})
        Me.DataGridView5.Location = New System.Drawing.Point(10, 640)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.Size = New System.Drawing.Size(420, 150)
        Me.DataGridView5.TabIndex = 32
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(436, 640)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(100, 20)
        Me.Label113.Text = "Label113"
        Me.Label113.TabIndex = 33
        '
        'PictureBox21
        '
        Me.PictureBox21.Location = New System.Drawing.Point(542, 640)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox21.TabIndex = 34
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(572, 640)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 20)
        Me.Label18.Text = "GONDEREN ADI"
        Me.Label18.TabIndex = 35
        '
        'PictureBox35
        '
        Me.PictureBox35.Location = New System.Drawing.Point(678, 640)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox35.TabIndex = 36
        '
        'PictureBox18
        '
        Me.PictureBox18.Location = New System.Drawing.Point(708, 640)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox18.TabIndex = 37
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(738, 640)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(100, 20)
        Me.Label91.Text = "Label91"
        Me.Label91.TabIndex = 38
        '
        'GrupDersDataGridView
        '
        Me.GrupDersDataGridView.AllowUserToAddRows = False
        Me.GrupDersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrupDersDataGridView.DataSource = Me.GrupDersBindingSource
        Me.GrupDersDataGridView.Location = New System.Drawing.Point(10, 796)
        Me.GrupDersDataGridView.Name = "GrupDersDataGridView"
        Me.GrupDersDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.GrupDersDataGridView.TabIndex = 39
        '
        'DerslerDataGridView
        '
        Me.DerslerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DerslerDataGridView.DataSource = Me.DerslerBindingSource
        Me.DerslerDataGridView.Location = New System.Drawing.Point(436, 796)
        Me.DerslerDataGridView.Name = "DerslerDataGridView"
        Me.DerslerDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.DerslerDataGridView.TabIndex = 40
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(10, 952)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(200, 100)
        Me.Panel5.Visible = False
        Me.Panel5.TabIndex = 41
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridView4Column1, Me.DataGridView4Column2, Me.DataGridView4Column3, Me.DataGridView4Column4, Me.DataGridView4Column5, Me.DataGridView4Column6, Me.DataGridView4Column7, Me.DataGridView4Column8, Me.DataGridView4Column9, Me.DataGridView4Column10, Me.DataGridView4Column11, Me.DataGridView4Column12, Me.DataGridView4Column13, Me.DataGridView4Column14})
        Me.DataGridView4.Location = New System.Drawing.Point(216, 952)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.Size = New System.Drawing.Size(420, 150)
        Me.DataGridView4.TabIndex = 42
        '
        'VeliCepTextBox
        '
        Me.VeliCepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "VeliCep", True))
        Me.VeliCepTextBox.Location = New System.Drawing.Point(642, 952)
        Me.VeliCepTextBox.Name = "VeliCepTextBox"
        Me.VeliCepTextBox.Size = New System.Drawing.Size(120, 20)
        Me.VeliCepTextBox.TabIndex = 43
        '
        'OgrenciCepTextBox
        '
        Me.OgrenciCepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciDetayBindingSource, "OgrenciCep", True))
        Me.OgrenciCepTextBox.Location = New System.Drawing.Point(768, 952)
        Me.OgrenciCepTextBox.Name = "OgrenciCepTextBox"
        Me.OgrenciCepTextBox.Size = New System.Drawing.Size(120, 20)
        Me.OgrenciCepTextBox.TabIndex = 44
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(678, 40)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(170, 20)
        Me.RadioButton4.Text = "Veli Cep - Ders Katilim"
        Me.RadioButton4.TabIndex = 45
        '
        'BeklePanel
        '
        Me.BeklePanel.Location = New System.Drawing.Point(126, 1108)
        Me.BeklePanel.Name = "BeklePanel"
        Me.BeklePanel.Size = New System.Drawing.Size(200, 100)
        Me.BeklePanel.TabIndex = 46
        '
        'BilgilerDataGridView
        '
        Me.BilgilerDataGridView.AllowUserToAddRows = False
        Me.BilgilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BilgilerDataGridView.DataSource = Me.BilgilerBindingSource
        Me.BilgilerDataGridView.Location = New System.Drawing.Point(332, 1108)
        Me.BilgilerDataGridView.Name = "BilgilerDataGridView"
        Me.BilgilerDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.BilgilerDataGridView.TabIndex = 47
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Location = New System.Drawing.Point(2, 2)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 30)
        Me.Baslik_Sol.TabIndex = 48
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Location = New System.Drawing.Point(42, 2)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(855, 30)
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Baslik_Orta.TabIndex = 49
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Location = New System.Drawing.Point(897, 2)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(100, 30)
        Me.Baslik_Sag.TabIndex = 50
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 655)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(300, 22)
        Me.Alt_Sol.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Alt_Sol.TabIndex = 51
        '
        'Basligimiz
        '
        Me.Basligimiz.Location = New System.Drawing.Point(3, 3)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(300, 20)
        Me.Basligimiz.Text = "Ders Hatirlatma ve Katilim Bilgisi"
        Me.Basligimiz.TabIndex = 52
        '
        'Zaman
        '
        Me.Zaman.Location = New System.Drawing.Point(1, 4)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(250, 16)
        Me.Zaman.Text = "Zaman"
        Me.Zaman.TabIndex = 53
        '
        'DataGridView2Column1
        '
        '
        'DataGridView2Column2
        '
        '
        'DataGridView2Column3
        '
        '
        'DataGridView2Column4
        '
        '
        'DataGridView2Column5
        '
        '
        'DataGridView1Column1
        '
        '
        'DataGridView1Column2
        '
        '
        'DataGridView1Column3
        '
        '
        'DataGridView1Column4
        '
        '
        'DataGridView1Column5
        '
        '
        'DataGridView1Column6
        '
        '
        'DataGridView1Column7
        '
        '
        'DataGridView1Column8
        '
        '
        'DataGridView5Column1
        '
        '
        'DataGridView5Column2
        '
        '
        'DataGridView5Column3
        '
        '
        'DataGridView5Column4
        '
        '
        'DataGridView5Column5
        '
        '
        'DataGridView5Column6
        '
        '
        'DataGridView5Column7
        '
        '
        'DataGridView5Column8
        '
        '
        'DataGridView5Column9
        '
        '
        'DataGridView5Column10
        '
        '
        'DataGridView5Column11
        '
        '
        'DataGridView5Column12
        '
        '
        'DataGridView5Column13
        '
        '
        'DataGridView5Column14
        '
        '
        'DataGridView4Column1
        '
        '
        'DataGridView4Column2
        '
        '
        'DataGridView4Column3
        '
        '
        'DataGridView4Column4
        '
        '
        'DataGridView4Column5
        '
        '
        'DataGridView4Column6
        '
        '
        'DataGridView4Column7
        '
        '
        'DataGridView4Column8
        '
        '
        'DataGridView4Column9
        '
        '
        'DataGridView4Column10
        '
        '
        'DataGridView4Column11
        '
        '
        'DataGridView4Column12
        '
        '
        'DataGridView4Column13
        '
        '
        'DataGridView4Column14
        '
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.HeaderText = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.HeaderText = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.HeaderText = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.HeaderText = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.HeaderText = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.HeaderText = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.HeaderText = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.HeaderText = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.HeaderText = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.HeaderText = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.HeaderText = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.HeaderText = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.HeaderText = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.HeaderText = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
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
        Me.MesajMetni.HeaderText = "Mesaj Metni"
        Me.MesajMetni.Name = "MesajMetni"
        '
        'Kontor
        '
        Me.Kontor.HeaderText = "Kontor"
        Me.Kontor.Name = "Kontor"
        '
        'DataGridView2Column1
        '
        Me.DataGridView2Column1.HeaderText = "DataGridView2Column1"
        Me.DataGridView2Column1.Name = "DataGridView2Column1"
        Me.DataGridView2Column1.Width = 25
        '
        'DataGridView2Column2
        '
        Me.DataGridView2Column2.HeaderText = "DataGridView2Column2"
        Me.DataGridView2Column2.Name = "DataGridView2Column2"
        Me.DataGridView2Column2.Width = 70
        '
        'DataGridView2Column3
        '
        Me.DataGridView2Column3.HeaderText = "DataGridView2Column3"
        Me.DataGridView2Column3.Name = "DataGridView2Column3"
        Me.DataGridView2Column3.Width = 150
        '
        'DataGridView2Column4
        '
        Me.DataGridView2Column4.HeaderText = "DataGridView2Column4"
        Me.DataGridView2Column4.Name = "DataGridView2Column4"
        Me.DataGridView2Column4.Width = 150
        '
        'DataGridView2Column5
        '
        Me.DataGridView2Column5.HeaderText = "DataGridView2Column5"
        Me.DataGridView2Column5.Name = "DataGridView2Column5"
        Me.DataGridView2Column5.Width = 83
        '
        'DataGridView1Column1
        '
        Me.DataGridView1Column1.HeaderText = "DataGridView1Column1"
        Me.DataGridView1Column1.Name = "DataGridView1Column1"
        Me.DataGridView1Column1.Width = 70
        '
        'DataGridView1Column2
        '
        Me.DataGridView1Column2.HeaderText = "DataGridView1Column2"
        Me.DataGridView1Column2.Name = "DataGridView1Column2"
        Me.DataGridView1Column2.Width = 140
        '
        'DataGridView1Column3
        '
        Me.DataGridView1Column3.HeaderText = "DataGridView1Column3"
        Me.DataGridView1Column3.Name = "DataGridView1Column3"
        Me.DataGridView1Column3.Width = 140
        '
        'DataGridView1Column4
        '
        Me.DataGridView1Column4.HeaderText = "DataGridView1Column4"
        Me.DataGridView1Column4.Name = "DataGridView1Column4"
        Me.DataGridView1Column4.Width = 80
        '
        'DataGridView1Column5
        '
        Me.DataGridView1Column5.HeaderText = "DataGridView1Column5"
        Me.DataGridView1Column5.Name = "DataGridView1Column5"
        Me.DataGridView1Column5.Visible = False
        '
        'DataGridView1Column6
        '
        Me.DataGridView1Column6.HeaderText = "DataGridView1Column6"
        Me.DataGridView1Column6.Name = "DataGridView1Column6"
        Me.DataGridView1Column6.Visible = False
        '
        'DataGridView1Column7
        '
        Me.DataGridView1Column7.HeaderText = "DataGridView1Column7"
        Me.DataGridView1Column7.Name = "DataGridView1Column7"
        Me.DataGridView1Column7.Visible = False
        '
        'DataGridView1Column8
        '
        Me.DataGridView1Column8.HeaderText = "DataGridView1Column8"
        Me.DataGridView1Column8.Name = "DataGridView1Column8"
        Me.DataGridView1Column8.Visible = False
        '
        'DataGridView5Column1
        '
        Me.DataGridView5Column1.HeaderText = "DataGridView5Column1"
        Me.DataGridView5Column1.Name = "DataGridView5Column1"
        '
        'DataGridView5Column2
        '
        Me.DataGridView5Column2.HeaderText = "DataGridView5Column2"
        Me.DataGridView5Column2.Name = "DataGridView5Column2"
        '
        'DataGridView5Column3
        '
        Me.DataGridView5Column3.HeaderText = "DataGridView5Column3"
        Me.DataGridView5Column3.Name = "DataGridView5Column3"
        '
        'DataGridView5Column4
        '
        Me.DataGridView5Column4.HeaderText = "DataGridView5Column4"
        Me.DataGridView5Column4.Name = "DataGridView5Column4"
        '
        'DataGridView5Column5
        '
        Me.DataGridView5Column5.HeaderText = "DataGridView5Column5"
        Me.DataGridView5Column5.Name = "DataGridView5Column5"
        '
        'DataGridView5Column6
        '
        Me.DataGridView5Column6.HeaderText = "DataGridView5Column6"
        Me.DataGridView5Column6.Name = "DataGridView5Column6"
        '
        'DataGridView5Column7
        '
        Me.DataGridView5Column7.HeaderText = "DataGridView5Column7"
        Me.DataGridView5Column7.Name = "DataGridView5Column7"
        '
        'DataGridView5Column8
        '
        Me.DataGridView5Column8.HeaderText = "DataGridView5Column8"
        Me.DataGridView5Column8.Name = "DataGridView5Column8"
        '
        'DataGridView5Column9
        '
        Me.DataGridView5Column9.HeaderText = "DataGridView5Column9"
        Me.DataGridView5Column9.Name = "DataGridView5Column9"
        '
        'DataGridView5Column10
        '
        Me.DataGridView5Column10.HeaderText = "DataGridView5Column10"
        Me.DataGridView5Column10.Name = "DataGridView5Column10"
        '
        'DataGridView5Column11
        '
        Me.DataGridView5Column11.HeaderText = "DataGridView5Column11"
        Me.DataGridView5Column11.Name = "DataGridView5Column11"
        '
        'DataGridView5Column12
        '
        Me.DataGridView5Column12.HeaderText = "DataGridView5Column12"
        Me.DataGridView5Column12.Name = "DataGridView5Column12"
        '
        'DataGridView5Column13
        '
        Me.DataGridView5Column13.HeaderText = "DataGridView5Column13"
        Me.DataGridView5Column13.Name = "DataGridView5Column13"
        '
        'DataGridView5Column14
        '
        Me.DataGridView5Column14.HeaderText = "DataGridView5Column14"
        Me.DataGridView5Column14.Name = "DataGridView5Column14"
        '
        'DataGridView4Column1
        '
        Me.DataGridView4Column1.HeaderText = "DataGridView4Column1"
        Me.DataGridView4Column1.Name = "DataGridView4Column1"
        '
        'DataGridView4Column2
        '
        Me.DataGridView4Column2.HeaderText = "DataGridView4Column2"
        Me.DataGridView4Column2.Name = "DataGridView4Column2"
        '
        'DataGridView4Column3
        '
        Me.DataGridView4Column3.HeaderText = "DataGridView4Column3"
        Me.DataGridView4Column3.Name = "DataGridView4Column3"
        '
        'DataGridView4Column4
        '
        Me.DataGridView4Column4.HeaderText = "DataGridView4Column4"
        Me.DataGridView4Column4.Name = "DataGridView4Column4"
        '
        'DataGridView4Column5
        '
        Me.DataGridView4Column5.HeaderText = "DataGridView4Column5"
        Me.DataGridView4Column5.Name = "DataGridView4Column5"
        '
        'DataGridView4Column6
        '
        Me.DataGridView4Column6.HeaderText = "DataGridView4Column6"
        Me.DataGridView4Column6.Name = "DataGridView4Column6"
        '
        'DataGridView4Column7
        '
        Me.DataGridView4Column7.HeaderText = "DataGridView4Column7"
        Me.DataGridView4Column7.Name = "DataGridView4Column7"
        '
        'DataGridView4Column8
        '
        Me.DataGridView4Column8.HeaderText = "DataGridView4Column8"
        Me.DataGridView4Column8.Name = "DataGridView4Column8"
        '
        'DataGridView4Column9
        '
        Me.DataGridView4Column9.HeaderText = "DataGridView4Column9"
        Me.DataGridView4Column9.Name = "DataGridView4Column9"
        '
        'DataGridView4Column10
        '
        Me.DataGridView4Column10.HeaderText = "DataGridView4Column10"
        Me.DataGridView4Column10.Name = "DataGridView4Column10"
        '
        'DataGridView4Column11
        '
        Me.DataGridView4Column11.HeaderText = "DataGridView4Column11"
        Me.DataGridView4Column11.Name = "DataGridView4Column11"
        '
        'DataGridView4Column12
        '
        Me.DataGridView4Column12.HeaderText = "DataGridView4Column12"
        Me.DataGridView4Column12.Name = "DataGridView4Column12"
        '
        'DataGridView4Column13
        '
        Me.DataGridView4Column13.HeaderText = "DataGridView4Column13"
        Me.DataGridView4Column13.Name = "DataGridView4Column13"
        '
        'DataGridView4Column14
        '
        Me.DataGridView4Column14.HeaderText = "DataGridView4Column14"
        Me.DataGridView4Column14.Name = "DataGridView4Column14"
        '
        'Form75
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Soru)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.BilgilerDataGridView)
        Me.Controls.Add(Me.BeklePanel)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.OgrenciCepTextBox)
        Me.Controls.Add(Me.VeliCepTextBox)
        Me.Controls.Add(Me.DataGridView4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.DerslerDataGridView)
        Me.Controls.Add(Me.GrupDersDataGridView)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox35)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.DataGridView5)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Gonderen_adiComboBox)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.DataGridView6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form75"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form75"
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sms_GecmisiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sms_Gonderen_AdlariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupGeciciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgrenciDetayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BeklePanel.ResumeLayout(False)
        Me.BeklePanel.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents DataGridView2Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridView2Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView5Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView5Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView5Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView5Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView5Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView5Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView5Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView5Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView5Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView5Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView5Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView5Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView5Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView5Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesajMetni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kontor As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
