<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form88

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
        Me.components = New System.ComponentModel.Container()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Soru = New System.Windows.Forms.PictureBox()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.MuhOgrenciDetayDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VeliAdi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.BilgilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenTelDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.MuhOgrenciDetayTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciDetayTableAdapter()
        Me.BilgilerTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter()
        Me.OgretmenTelTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgretmenTelTableAdapter()
        Me.OgretmenlerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter()
        Me.Database1DataSet = New WindowsApplication1.Database1DataSet()
        Me.Sms_Gonderen_AdlariTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.Sms_Gonderen_AdlariTableAdapter()
        Me.Sms_Gonderen_AdlariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sms_GecmisiTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.Sms_GecmisiTableAdapter()
        Me.Sms_Gonderen_AdlariComboBox = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView2Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView2Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridView1Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MuhOgrenciDetayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BilgilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenTelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgrenciDetayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenTelDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sms_Gonderen_AdlariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgrenciDetayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenTelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(10, 40)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(100, 20)
        Me.Label113.Text = "Label113"
        Me.Label113.TabIndex = 0
        '
        'Soru
        '
        Me.Soru.Location = New System.Drawing.Point(943, 6)
        Me.Soru.Name = "Soru"
        Me.Soru.Size = New System.Drawing.Size(17, 17)
        Me.Soru.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonSoruPasif
        Me.Soru.TabIndex = 1
        '
        'Basligimiz
        '
        Me.Basligimiz.Location = New System.Drawing.Point(3, 3)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(300, 20)
        Me.Basligimiz.Text = "Serbest Sms Gonderme"
        Me.Basligimiz.TabIndex = 2
        '
        'PictureBox20
        '
        Me.PictureBox20.Location = New System.Drawing.Point(116, 40)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox20.TabIndex = 3
        '
        'PictureBox21
        '
        Me.PictureBox21.Location = New System.Drawing.Point(146, 40)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox21.TabIndex = 4
        '
        'PictureBox37
        '
        Me.PictureBox37.Location = New System.Drawing.Point(176, 40)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox37.TabIndex = 5
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(206, 40)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(200, 100)
        Me.Panel4.TabIndex = 6
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(412, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 20)
        Me.Label23.Text = "Label23"
        Me.Label23.TabIndex = 7
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(518, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 20)
        Me.Label15.Text = "Label15"
        Me.Label15.TabIndex = 8
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(624, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 20)
        Me.Label22.Text = "Label22"
        Me.Label22.TabIndex = 9
        '
        'MuhOgrenciDetayDataGridView
        '
        Me.MuhOgrenciDetayDataGridView.AutoGenerateColumns = False
        Me.MuhOgrenciDetayDataGridView.AllowUserToAddRows = False
        Me.MuhOgrenciDetayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhOgrenciDetayDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.VeliAdi})
        Me.MuhOgrenciDetayDataGridView.DataSource = Me.MuhOgrenciDetayBindingSource
        Me.MuhOgrenciDetayDataGridView.Location = New System.Drawing.Point(10, 146)
        Me.MuhOgrenciDetayDataGridView.Name = "MuhOgrenciDetayDataGridView"
        Me.MuhOgrenciDetayDataGridView.Size = New System.Drawing.Size(593, 135)
        Me.MuhOgrenciDetayDataGridView.AllowUserToResizeRows = False
        Me.MuhOgrenciDetayDataGridView.ColumnHeadersVisible = False
        Me.MuhOgrenciDetayDataGridView.ReadOnly = True
        Me.MuhOgrenciDetayDataGridView.RowHeadersVisible = False
        Me.MuhOgrenciDetayDataGridView.TabIndex = 10
        '
        'Column1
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
        'DataGridViewTextBoxColumn9
        '
        '
        'DataGridViewTextBoxColumn10
        '
        '
        'VeliAdi
        '
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(436, 1000)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 20)
        Me.Label20.Text = "Label20"
        Me.Label20.TabIndex = 11
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(542, 1000)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 20)
        Me.Label16.Text = "Label16"
        Me.Label16.TabIndex = 12
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(648, 146)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 20)
        Me.Label17.Text = "Label17"
        Me.Label17.TabIndex = 13
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(754, 146)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(110, 20)
        Me.RadioButton1.Text = "Ogrencinin Cebine"
        Me.RadioButton1.TabIndex = 14
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(870, 146)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 20)
        Me.Label18.Text = "Label18"
        Me.Label18.TabIndex = 15
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(10, 302)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(110, 20)
        Me.RadioButton2.Text = "Velinin Cebine"
        Me.RadioButton2.TabIndex = 16
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(126, 302)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 20)
        Me.Label19.Text = "Label19"
        Me.Label19.TabIndex = 17
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(232, 302)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 20)
        Me.Label11.Text = "Label11"
        Me.Label11.TabIndex = 18
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(338, 302)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        Me.Label13.Text = "Label13"
        Me.Label13.TabIndex = 19
        '
        'Zaman
        '
        Me.Zaman.Location = New System.Drawing.Point(1, 4)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(250, 16)
        Me.Zaman.Text = "Zaman"
        Me.Zaman.TabIndex = 20
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 655)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(300, 22)
        Me.Alt_Sol.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Alt_Sol.TabIndex = 21
        '
        'Kapat
        '
        Me.Kapat.Location = New System.Drawing.Point(960, 6)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(17, 17)
        Me.Kapat.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.TabIndex = 22
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Location = New System.Drawing.Point(42, 2)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(855, 30)
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Baslik_Orta.TabIndex = 23
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Location = New System.Drawing.Point(897, 2)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(100, 30)
        Me.Baslik_Sag.TabIndex = 24
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Location = New System.Drawing.Point(2, 2)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 30)
        Me.Baslik_Sol.TabIndex = 25
        '
        'BilgilerDataGridView
        '
        Me.BilgilerDataGridView.AllowUserToAddRows = False
        Me.BilgilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BilgilerDataGridView.DataSource = Me.BilgilerBindingSource
        Me.BilgilerDataGridView.Location = New System.Drawing.Point(10, 1000)
        Me.BilgilerDataGridView.Name = "BilgilerDataGridView"
        Me.BilgilerDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.BilgilerDataGridView.TabIndex = 26
        '
        'DataGridViewTextBoxColumn19
        '
        '
        'DataGridViewTextBoxColumn20
        '
        '
        'DataGridViewTextBoxColumn12
        '
        '
        'DataGridViewTextBoxColumn11
        '
        '
        'DataGridViewTextBoxColumn8
        '
        '
        'DataGridViewTextBoxColumn7
        '
        '
        'DataGridViewTextBoxColumn15
        '
        '
        'OgretmenlerDataGridView
        '
        Me.OgretmenlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgretmenlerDataGridView.DataSource = Me.OgretmenlerBindingSource
        Me.OgretmenlerDataGridView.Location = New System.Drawing.Point(10, 1156)
        Me.OgretmenlerDataGridView.Name = "OgretmenlerDataGridView"
        Me.OgretmenlerDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.OgretmenlerDataGridView.TabIndex = 27
        '
        'DataGridViewTextBoxColumn6
        '
        '
        'DataGridViewTextBoxColumn14
        '
        '
        'OgretmenTelDataGridView
        '
        Me.OgretmenTelDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgretmenTelDataGridView.DataSource = Me.OgretmenTelBindingSource
        Me.OgretmenTelDataGridView.Location = New System.Drawing.Point(436, 1156)
        Me.OgretmenTelDataGridView.Name = "OgretmenTelDataGridView"
        Me.OgretmenTelDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.OgretmenTelDataGridView.TabIndex = 28
        '
        'DataGridViewTextBoxColumn13
        '
        '
        'Database2DataSet
        '
        Me.Database2DataSet.DataSetName = "Database2DataSet"
        Me.Database2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MuhOgrenciDetayTableAdapter
        '
        Me.MuhOgrenciDetayTableAdapter.ClearBeforeFill = True
        '
        'BilgilerTableAdapter
        '
        Me.BilgilerTableAdapter.ClearBeforeFill = True
        '
        'OgretmenTelTableAdapter
        '
        Me.OgretmenTelTableAdapter.ClearBeforeFill = True
        '
        'OgretmenlerTableAdapter
        '
        Me.OgretmenlerTableAdapter.ClearBeforeFill = True
        '
        'Database1DataSet
        '
        Me.Database1DataSet.DataSetName = "Database1DataSet"
        Me.Database1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Sms_Gonderen_AdlariTableAdapter
        '
        Me.Sms_Gonderen_AdlariTableAdapter.ClearBeforeFill = True
        '
        'Sms_Gonderen_AdlariBindingSource
        '
        Me.Sms_Gonderen_AdlariBindingSource.DataMember = "Sms_Gonderen_Adlari"
        Me.Sms_Gonderen_AdlariBindingSource.DataSource = Me.Database1DataSet
        '
        'Sms_GecmisiTableAdapter
        '
        Me.Sms_GecmisiTableAdapter.ClearBeforeFill = True
        '
        'Sms_Gonderen_AdlariComboBox
        '
        Me.Sms_Gonderen_AdlariComboBox.DataSource = Me.Sms_Gonderen_AdlariBindingSource
        Me.Sms_Gonderen_AdlariComboBox.DisplayMember = "gonderen_adi"
        Me.Sms_Gonderen_AdlariComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Sms_Gonderen_AdlariComboBox.FormattingEnabled = True
        Me.Sms_Gonderen_AdlariComboBox.Location = New System.Drawing.Point(580, 584)
        Me.Sms_Gonderen_AdlariComboBox.Name = "Sms_Gonderen_AdlariComboBox"
        Me.Sms_Gonderen_AdlariComboBox.Size = New System.Drawing.Size(140, 21)
        Me.Sms_Gonderen_AdlariComboBox.TabIndex = 47
        Me.Sms_Gonderen_AdlariComboBox.ValueMember = "gonderen_adi"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(862, 458)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "Label2"
        Me.Label2.TabIndex = 29
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(10, 614)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(110, 20)
        Me.CheckBox7.Text = "Tumunu Sec"
        Me.CheckBox7.TabIndex = 30
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(126, 614)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "Label3"
        Me.Label3.TabIndex = 31
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(232, 614)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(100, 20)
        Me.Label34.Text = "Label34"
        Me.Label34.TabIndex = 32
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(338, 614)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox16.TabIndex = 33
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(368, 614)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 20)
        Me.Label36.Text = "Sms'leri GONDER!"
        Me.Label36.TabIndex = 34
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(474, 614)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 20)
        Me.Label35.Text = "Sms'leri Olustur"
        Me.Label35.TabIndex = 35
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(580, 614)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        Me.TextBox1.TabIndex = 36
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridView2Column1, Me.DataGridView2Column2, Me.DataGridView2Column3})
        Me.DataGridView2.Location = New System.Drawing.Point(10, 644)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(383, 135)
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.ColumnHeadersVisible = False
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.TabIndex = 37
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(436, 644)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 20)
        Me.Label10.Text = "Label10"
        Me.Label10.TabIndex = 38
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(542, 644)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 20)
        Me.Label9.Text = "Label9"
        Me.Label9.TabIndex = 39
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(648, 644)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(200, 100)
        Me.Panel5.TabIndex = 40
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(854, 644)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 20)
        Me.Label33.Text = "Grup Secimi"
        Me.Label33.TabIndex = 41
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(338, 330)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 20)
        Me.Label14.Text = "Label14"
        Me.Label14.TabIndex = 42
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(116, 800)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 20)
        Me.Label21.Text = "Label21"
        Me.Label21.TabIndex = 43
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(10, 330)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox9.TabIndex = 44
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(40, 330)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(110, 20)
        Me.CheckBox1.Text = "Tumunu Sec"
        Me.CheckBox1.TabIndex = 45
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridView1Column1, Me.DataGridView1Column2, Me.DataGridView1Column3, Me.DataGridView1Column4, Me.DataGridView1Column5, Me.DataGridView1Column6})
        Me.DataGridView1.Location = New System.Drawing.Point(10, 356)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(593, 135)
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.TabIndex = 46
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
        'MuhOgrenciDetayBindingSource
        '
        Me.MuhOgrenciDetayBindingSource.DataMember = "MuhOgrenciDetay"
        Me.MuhOgrenciDetayBindingSource.DataSource = Me.Database3DataSet
        '
        'BilgilerBindingSource
        '
        Me.BilgilerBindingSource.DataMember = "Bilgiler"
        Me.BilgilerBindingSource.DataSource = Me.Database2DataSet
        '
        'OgretmenlerBindingSource
        '
        Me.OgretmenlerBindingSource.DataMember = "Ogretmenler"
        Me.OgretmenlerBindingSource.DataSource = Me.Database3DataSet
        '
        'OgretmenTelBindingSource
        '
        Me.OgretmenTelBindingSource.DataMember = "OgretmenTel"
        Me.OgretmenTelBindingSource.DataSource = Me.Database3DataSet
        '
        'Column1
        '
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 25
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn1.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 55
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Adi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Adi"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 75
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Soyadi"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Soyadi"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Sinifi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Sinifi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 45
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "EvTelefonu"
        Me.DataGridViewTextBoxColumn5.HeaderText = "EvTelefonu"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 75
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "OgrenciCep"
        Me.DataGridViewTextBoxColumn9.HeaderText = "OgrenciCep"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "VeliCep"
        Me.DataGridViewTextBoxColumn10.HeaderText = "VeliCep"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 80
        '
        'VeliAdi
        '
        Me.VeliAdi.DataPropertyName = "VeliAdi"
        Me.VeliAdi.HeaderText = "VeliAdi"
        Me.VeliAdi.Name = "VeliAdi"
        Me.VeliAdi.Width = 75
        '
        'DataGridView2Column1
        '
        Me.DataGridView2Column1.HeaderText = "DataGridView2Column1"
        Me.DataGridView2Column1.Name = "DataGridView2Column1"
        Me.DataGridView2Column1.Width = 130
        '
        'DataGridView2Column2
        '
        Me.DataGridView2Column2.HeaderText = "DataGridView2Column2"
        Me.DataGridView2Column2.Name = "DataGridView2Column2"
        Me.DataGridView2Column2.Width = 90
        '
        'DataGridView2Column3
        '
        Me.DataGridView2Column3.HeaderText = "DataGridView2Column3"
        Me.DataGridView2Column3.Name = "DataGridView2Column3"
        Me.DataGridView2Column3.Width = 160
        '
        'DataGridView1Column1
        '
        Me.DataGridView1Column1.HeaderText = "DataGridView1Column1"
        Me.DataGridView1Column1.Name = "DataGridView1Column1"
        Me.DataGridView1Column1.Width = 25
        '
        'DataGridView1Column2
        '
        Me.DataGridView1Column2.HeaderText = "DataGridView1Column2"
        Me.DataGridView1Column2.Name = "DataGridView1Column2"
        Me.DataGridView1Column2.Width = 60
        '
        'DataGridView1Column3
        '
        Me.DataGridView1Column3.HeaderText = "DataGridView1Column3"
        Me.DataGridView1Column3.Name = "DataGridView1Column3"
        Me.DataGridView1Column3.Width = 110
        '
        'DataGridView1Column4
        '
        Me.DataGridView1Column4.HeaderText = "DataGridView1Column4"
        Me.DataGridView1Column4.Name = "DataGridView1Column4"
        Me.DataGridView1Column4.Width = 110
        '
        'DataGridView1Column5
        '
        Me.DataGridView1Column5.HeaderText = "DataGridView1Column5"
        Me.DataGridView1Column5.Name = "DataGridView1Column5"
        Me.DataGridView1Column5.Width = 130
        '
        'DataGridView1Column6
        '
        Me.DataGridView1Column6.HeaderText = "DataGridView1Column6"
        Me.DataGridView1Column6.Name = "DataGridView1Column6"
        Me.DataGridView1Column6.Width = 155
        '
        'Form88
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.Sms_Gonderen_AdlariComboBox)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.OgretmenTelDataGridView)
        Me.Controls.Add(Me.OgretmenlerDataGridView)
        Me.Controls.Add(Me.BilgilerDataGridView)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Soru)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.MuhOgrenciDetayDataGridView)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PictureBox37)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Label113)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form88"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form88"
        CType(Me.OgretmenTelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgrenciDetayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sms_Gonderen_AdlariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenTelDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgrenciDetayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridView2Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridView1Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MuhOgrenciDetayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BilgilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenTelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sms_Gonderen_AdlariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sms_GecmisiTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.Sms_GecmisiTableAdapter
    Friend WithEvents Sms_Gonderen_AdlariComboBox As System.Windows.Forms.ComboBox

    Public Numaralar(9999) As String
    Public Mesajlar(9999) As String
    Public Mesaj_Adeti As Integer
    Public Kullanici_Adi, Sifresi, Gonderen_Adi, Mesaj_ID As String

End Class
