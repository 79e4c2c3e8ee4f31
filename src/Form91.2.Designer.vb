<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form91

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
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaksitPlanlariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaksitPlanlariDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.MuhMakbuzTakipBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhMakbuzTakipTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhMakbuzTakipTableAdapter()
        Me.MuhMakbuzTakipDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenTextBox = New System.Windows.Forms.TextBox()
        Me.OgrenciTextBox = New System.Windows.Forms.TextBox()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.BilgilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BilgilerTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter()
        Me.TableAdapterManager1 = New WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager()
        Me.BilgilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Database1DataSet = New WindowsApplication1.Database1DataSet()
        Me.IslemGecmisiOgrenciYeniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IslemGecmisiOgrenciYeniTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter()
        Me.TableAdapterManager2 = New WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Soru = New System.Windows.Forms.PictureBox()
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
        Me.Label59 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TaksitKalanBorclarTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.TaksitKalanBorclarTableAdapter()
        Me.TaksitOdemeleriTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.TaksitOdemeleriTableAdapter()
        Me.TaksitPlanlariTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.TaksitPlanlariTableAdapter()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.BeklePanel = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        CType(Me.TaksitPlanlariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaksitPlanlariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhMakbuzTakipBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhMakbuzTakipDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IslemGecmisiOgrenciYeniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.BeklePanel.SuspendLayout()
        Me.SuspendLayout()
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
        'TaksitPlanlariBindingSource
        '
        Me.TaksitPlanlariBindingSource.DataMember = "TaksitPlanlari"
        Me.TaksitPlanlariBindingSource.DataSource = Me.Database3DataSet
        '
        'TaksitPlanlariDataGridView
        '
        Me.TaksitPlanlariDataGridView.AllowUserToAddRows = False
        Me.TaksitPlanlariDataGridView.AutoGenerateColumns = False
        Me.TaksitPlanlariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TaksitPlanlariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28})
        Me.TaksitPlanlariDataGridView.DataSource = Me.TaksitPlanlariBindingSource
        Me.TaksitPlanlariDataGridView.Location = New System.Drawing.Point(970, 610)
        Me.TaksitPlanlariDataGridView.Name = "TaksitPlanlariDataGridView"
        Me.TaksitPlanlariDataGridView.Size = New System.Drawing.Size(22, 23)
        Me.TaksitPlanlariDataGridView.TabIndex = 0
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
        'DataGridViewTextBoxColumn25
        '
        '
        'DataGridViewTextBoxColumn26
        '
        '
        'DataGridViewTextBoxColumn27
        '
        '
        'DataGridViewTextBoxColumn28
        '
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(436, 40)
        Me.Label40.Name = "Label40"
        Me.Label40.Visible = False
        Me.Label40.Size = New System.Drawing.Size(100, 20)
        Me.Label40.Text = "Label40"
        Me.Label40.TabIndex = 1
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(542, 40)
        Me.Label41.Name = "Label41"
        Me.Label41.Visible = False
        Me.Label41.Size = New System.Drawing.Size(100, 20)
        Me.Label41.Text = "Label41"
        Me.Label41.TabIndex = 2
        '
        'MuhMakbuzTakipBindingSource
        '
        Me.MuhMakbuzTakipBindingSource.DataMember = "MuhMakbuzTakip"
        Me.MuhMakbuzTakipBindingSource.DataSource = Me.Database3DataSet
        '
        'MuhMakbuzTakipTableAdapter
        '
        Me.MuhMakbuzTakipTableAdapter.ClearBeforeFill = True
        '
        'MuhMakbuzTakipDataGridView
        '
        Me.MuhMakbuzTakipDataGridView.AllowUserToAddRows = False
        Me.MuhMakbuzTakipDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhMakbuzTakipDataGridView.DataSource = Me.MuhMakbuzTakipBindingSource
        Me.MuhMakbuzTakipDataGridView.Location = New System.Drawing.Point(970, 610)
        Me.MuhMakbuzTakipDataGridView.Name = "MuhMakbuzTakipDataGridView"
        Me.MuhMakbuzTakipDataGridView.Size = New System.Drawing.Size(22, 23)
        Me.MuhMakbuzTakipDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn29
        '
        '
        'DataGridViewTextBoxColumn30
        '
        '
        'OgretmenTextBox
        '
        Me.OgretmenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhMakbuzTakipBindingSource, "Ogretmen", True))
        Me.OgretmenTextBox.Location = New System.Drawing.Point(970, 610)
        Me.OgretmenTextBox.Name = "OgretmenTextBox"
        Me.OgretmenTextBox.Size = New System.Drawing.Size(22, 23)
        Me.OgretmenTextBox.TabIndex = 4
        '
        'OgrenciTextBox
        '
        Me.OgrenciTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhMakbuzTakipBindingSource, "Ogrenci", True))
        Me.OgrenciTextBox.Location = New System.Drawing.Point(970, 610)
        Me.OgrenciTextBox.Name = "OgrenciTextBox"
        Me.OgrenciTextBox.Size = New System.Drawing.Size(22, 23)
        Me.OgrenciTextBox.TabIndex = 5
        '
        'Column1
        '
        Me.Column1.HeaderText = "Vade Tarihi"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 130
        '
        'Column2
        '
        Me.Column2.HeaderText = "Tutar (₺)"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 130
        '
        'Column3
        '
        Me.Column3.HeaderText = "Aciklama"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 210
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton8)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 280)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(430, 50)
        Me.GroupBox1.Text = "Odeme Sekli"
        Me.GroupBox1.TabIndex = 6
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(120, 20)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(100, 20)
        Me.RadioButton5.Text = "K.KARTI"
        Me.RadioButton5.TabIndex = 7
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Size = New System.Drawing.Size(100, 20)
        Me.RadioButton4.Text = "NAKIT"
        Me.RadioButton4.TabIndex = 8
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(20, 160)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(200, 20)
        Me.Label42.Text = "Pesinat Tarihi :"
        Me.Label42.TabIndex = 9
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(220, 160)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker2.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePicker2.TabIndex = 10
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(20, 190)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(200, 20)
        Me.Label43.Text = "Odemeyi Yapan :"
        Me.Label43.TabIndex = 11
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(20, 220)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(200, 20)
        Me.Label44.Text = "Odemeyi Alan :"
        Me.Label44.TabIndex = 12
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(20, 250)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(200, 20)
        Me.Label45.Text = "Aciklama :"
        Me.Label45.TabIndex = 13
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
        'BilgilerDataGridView
        '
        Me.BilgilerDataGridView.AllowUserToAddRows = False
        Me.BilgilerDataGridView.AutoGenerateColumns = False
        Me.BilgilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BilgilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32})
        Me.BilgilerDataGridView.DataSource = Me.BilgilerBindingSource
        Me.BilgilerDataGridView.Location = New System.Drawing.Point(970, 610)
        Me.BilgilerDataGridView.Name = "BilgilerDataGridView"
        Me.BilgilerDataGridView.Size = New System.Drawing.Size(22, 23)
        Me.BilgilerDataGridView.TabIndex = 14
        '
        'DataGridViewTextBoxColumn31
        '
        '
        'DataGridViewTextBoxColumn32
        '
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
        'Basligimiz
        '
        Me.Basligimiz.Location = New System.Drawing.Point(3, 3)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(300, 20)
        Me.Basligimiz.Text = "Ogrenci Taksit Plani Olusturma"
        Me.Basligimiz.TabIndex = 15
        '
        'Soru
        '
        Me.Soru.Location = New System.Drawing.Point(943, 6)
        Me.Soru.Name = "Soru"
        Me.Soru.Size = New System.Drawing.Size(17, 17)
        Me.Soru.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonSoruPasif
        Me.Soru.TabIndex = 16
        '
        'Kapat
        '
        Me.Kapat.Location = New System.Drawing.Point(960, 6)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(17, 17)
        Me.Kapat.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.TabIndex = 17
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Location = New System.Drawing.Point(42, 2)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(855, 30)
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Baslik_Orta.TabIndex = 18
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Location = New System.Drawing.Point(897, 2)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(100, 30)
        Me.Baslik_Sag.TabIndex = 19
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Location = New System.Drawing.Point(2, 2)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 30)
        Me.Baslik_Sol.TabIndex = 20
        '
        'Zaman
        '
        Me.Zaman.Location = New System.Drawing.Point(1, 4)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(250, 16)
        Me.Zaman.Text = "Zaman"
        Me.Zaman.TabIndex = 21
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 655)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(300, 22)
        Me.Alt_Sol.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Alt_Sol.TabIndex = 22
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(436, 378)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Visible = False
        Me.PictureBox13.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox13.TabIndex = 23
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(466, 378)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Visible = False
        Me.PictureBox14.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox14.TabIndex = 24
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(496, 378)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Visible = False
        Me.PictureBox15.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox15.TabIndex = 25
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(526, 378)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Visible = False
        Me.PictureBox16.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox16.TabIndex = 26
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(20, 410)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(200, 20)
        Me.Label59.Text = "Ilk Vade / Taksit Sayisi :"
        Me.Label59.TabIndex = 27
        '
        'PictureBox17
        '
        Me.PictureBox17.Location = New System.Drawing.Point(662, 378)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Visible = False
        Me.PictureBox17.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox17.TabIndex = 28
        '
        'PictureBox18
        '
        Me.PictureBox18.Location = New System.Drawing.Point(692, 378)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Visible = False
        Me.PictureBox18.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox18.TabIndex = 29
        '
        'PictureBox19
        '
        Me.PictureBox19.Location = New System.Drawing.Point(722, 378)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Visible = False
        Me.PictureBox19.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox19.TabIndex = 30
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(752, 378)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Visible = False
        Me.Panel5.Size = New System.Drawing.Size(200, 100)
        Me.Panel5.TabIndex = 31
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(20, 100)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(200, 20)
        Me.Label46.Text = "Taksitlendirilecek Toplam Borc :"
        Me.Label46.TabIndex = 32
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(116, 534)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Visible = False
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.TabIndex = 33
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(146, 534)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Visible = False
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.TabIndex = 34
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(176, 534)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Visible = False
        Me.PictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox3.TabIndex = 35
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(206, 534)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Visible = False
        Me.PictureBox4.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox4.TabIndex = 36
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 130)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 20)
        Me.Label1.Text = "Pesinat Tutari :"
        Me.Label1.TabIndex = 37
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(342, 534)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Visible = False
        Me.PictureBox5.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox5.TabIndex = 38
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(372, 534)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Visible = False
        Me.PictureBox6.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox6.TabIndex = 39
        '
        'PictureBox20
        '
        Me.PictureBox20.Location = New System.Drawing.Point(402, 534)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Visible = False
        Me.PictureBox20.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox20.TabIndex = 40
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(432, 534)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Visible = False
        Me.Panel1.Size = New System.Drawing.Size(200, 100)
        Me.Panel1.TabIndex = 41
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(638, 534)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Visible = False
        Me.PictureBox7.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox7.TabIndex = 42
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(668, 534)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Visible = False
        Me.PictureBox8.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox8.TabIndex = 43
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(698, 534)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Visible = False
        Me.PictureBox9.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox9.TabIndex = 44
        '
        'PictureBox24
        '
        Me.PictureBox24.Location = New System.Drawing.Point(728, 534)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Visible = False
        Me.PictureBox24.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox24.TabIndex = 45
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(758, 534)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Visible = False
        Me.Panel2.Size = New System.Drawing.Size(200, 100)
        Me.Panel2.TabIndex = 46
        '
        'PictureBox21
        '
        Me.PictureBox21.Location = New System.Drawing.Point(964, 534)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Visible = False
        Me.PictureBox21.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox21.TabIndex = 47
        '
        'PictureBox22
        '
        Me.PictureBox22.Location = New System.Drawing.Point(10, 640)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Visible = False
        Me.PictureBox22.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox22.TabIndex = 48
        '
        'PictureBox23
        '
        Me.PictureBox23.Location = New System.Drawing.Point(40, 640)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Visible = False
        Me.PictureBox23.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox23.TabIndex = 49
        '
        'PictureBox25
        '
        Me.PictureBox25.Location = New System.Drawing.Point(70, 640)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Visible = False
        Me.PictureBox25.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox25.TabIndex = 50
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 380)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(430, 20)
        Me.Label3.Text = "Taksitlendirme Bilgileri"
        Me.Label3.TabIndex = 51
        '
        'PictureBox26
        '
        Me.PictureBox26.Location = New System.Drawing.Point(206, 640)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Visible = False
        Me.PictureBox26.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox26.TabIndex = 52
        '
        'PictureBox27
        '
        Me.PictureBox27.Location = New System.Drawing.Point(236, 640)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Visible = False
        Me.PictureBox27.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox27.TabIndex = 53
        '
        'PictureBox28
        '
        Me.PictureBox28.Location = New System.Drawing.Point(266, 640)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Visible = False
        Me.PictureBox28.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox28.TabIndex = 54
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(296, 640)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Visible = False
        Me.Panel3.Size = New System.Drawing.Size(200, 100)
        Me.Panel3.TabIndex = 55
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(220, 505)
        Me.Label4.Name = "Label4"
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Size = New System.Drawing.Size(230, 25)
        Me.Label4.Text = "Taksit Planini Olustur >>"
        Me.Label4.TabIndex = 56
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(325, 100)
        Me.ComboBox1.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99"})
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox1.TabIndex = 57
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(220, 100)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 58
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(220, 410)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Size = New System.Drawing.Size(130, 20)
        Me.DateTimePicker1.TabIndex = 59
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(360, 410)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown1.TabIndex = 60
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(325, 130)
        Me.ComboBox3.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99"})
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox3.TabIndex = 61
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(220, 130)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.TabIndex = 62
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(210, 440)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(90, 20)
        Me.RadioButton3.Text = "3 Aylik"
        Me.RadioButton3.TabIndex = 63
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(115, 440)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(90, 20)
        Me.RadioButton2.Text = "2 Aylik"
        Me.RadioButton2.TabIndex = 64
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(20, 440)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Size = New System.Drawing.Size(90, 20)
        Me.RadioButton1.Text = "Aylik"
        Me.RadioButton1.TabIndex = 65
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(220, 250)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(230, 20)
        Me.TextBox4.TabIndex = 66
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(220, 220)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(230, 20)
        Me.TextBox3.TabIndex = 67
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(220, 190)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(230, 20)
        Me.TextBox2.TabIndex = 68
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(20, 340)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(200, 20)
        Me.CheckBox1.Text = "Tahsilat Makbuzu Yazdir"
        Me.CheckBox1.TabIndex = 69
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.DataGridView1.Location = New System.Drawing.Point(480, 50)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(500, 380)
        Me.DataGridView1.TabIndex = 70
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(820, 440)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(160, 20)
        Me.Label20.Text = "Label20"
        Me.Label20.TabIndex = 71
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(650, 440)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(160, 20)
        Me.Label19.Text = "Label19"
        Me.Label19.TabIndex = 72
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(480, 440)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(160, 20)
        Me.Label18.Text = "Label18"
        Me.Label18.TabIndex = 73
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(330, 50)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(140, 20)
        Me.Label17.Text = "Label17"
        Me.Label17.TabIndex = 74
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(20, 50)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(300, 20)
        Me.Label16.Text = "Label16"
        Me.Label16.TabIndex = 75
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(20, 72)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 20)
        Me.Label15.Text = "Label15"
        Me.Label15.TabIndex = 76
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(820, 470)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(160, 20)
        Me.Label36.Text = "Label36"
        Me.Label36.TabIndex = 77
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(480, 505)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(250, 20)
        Me.TextBox5.TabIndex = 78
        '
        'TaksitKalanBorclarTableAdapter
        '
        Me.TaksitKalanBorclarTableAdapter.ClearBeforeFill = True
        '
        'TaksitOdemeleriTableAdapter
        '
        Me.TaksitOdemeleriTableAdapter.ClearBeforeFill = True
        '
        'TaksitPlanlariTableAdapter
        '
        Me.TaksitPlanlariTableAdapter.ClearBeforeFill = True
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(220, 470)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Size = New System.Drawing.Size(60, 20)
        Me.NumericUpDown2.TabIndex = 79
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(20, 470)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(200, 20)
        Me.Label51.Text = "Ayin Odeme Gunu :"
        Me.Label51.TabIndex = 80
        '
        'RadioButton6
        '
        Me.RadioButton6.Location = New System.Drawing.Point(305, 440)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(90, 20)
        Me.RadioButton6.Text = "Haftalik"
        Me.RadioButton6.TabIndex = 81
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(230, 340)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(200, 20)
        Me.CheckBox2.Text = "Fatura Yazdir"
        Me.CheckBox2.TabIndex = 82
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(230, 20)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(100, 20)
        Me.RadioButton8.Text = "EFT"
        Me.RadioButton8.TabIndex = 83
        '
        'BeklePanel
        '
        Me.BeklePanel.Location = New System.Drawing.Point(400, 300)
        Me.BeklePanel.Name = "BeklePanel"
        Me.BeklePanel.Size = New System.Drawing.Size(200, 100)
        Me.BeklePanel.Visible = False
        Me.BeklePanel.TabIndex = 84
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(480, 575)
        Me.Label33.Name = "Label33"
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Size = New System.Drawing.Size(240, 25)
        Me.Label33.Text = "Excel'e Aktar"
        Me.Label33.TabIndex = 85
        '
        'Label47
        '
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(240, 25)
        Me.Label47.Location = New System.Drawing.Point(740, 540)
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Text = "Senet Olustur"
        Me.Label47.TabIndex = 86
        '
        'Label48
        '
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(240, 25)
        Me.Label48.Location = New System.Drawing.Point(480, 540)
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Text = "Taksit Planini Kaydet"
        Me.Label48.TabIndex = 87
        '
        'Label49
        '
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(240, 25)
        Me.Label49.Location = New System.Drawing.Point(740, 575)
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Text = "Ogrenciye Ait Tum Borc Planlari"
        Me.Label49.TabIndex = 88
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn20.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Adi"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Adi"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Soyadi"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Soyadi"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Sinifi"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Sinifi"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "VadeTarihi"
        Me.DataGridViewTextBoxColumn24.HeaderText = "VadeTarihi"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "VadeTutari"
        Me.DataGridViewTextBoxColumn25.HeaderText = "VadeTutari"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "ToplamTutar"
        Me.DataGridViewTextBoxColumn26.HeaderText = "ToplamTutar"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Aciklama"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Aciklama"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "PlanAdi"
        Me.DataGridViewTextBoxColumn28.HeaderText = "PlanAdi"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "BilgiKodu"
        Me.DataGridViewTextBoxColumn31.HeaderText = "BilgiKodu"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Bilgi"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Bilgi"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'Form91
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = False
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.BeklePanel)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.RadioButton6)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PictureBox28)
        Me.Controls.Add(Me.PictureBox27)
        Me.Controls.Add(Me.PictureBox26)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox25)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Soru)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.BilgilerDataGridView)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.OgrenciTextBox)
        Me.Controls.Add(Me.OgretmenTextBox)
        Me.Controls.Add(Me.MuhMakbuzTakipDataGridView)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TaksitPlanlariDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form91"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form91"
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IslemGecmisiOgrenciYeniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhMakbuzTakipDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhMakbuzTakipBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaksitPlanlariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaksitPlanlariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BeklePanel.ResumeLayout(False)
        Me.BeklePanel.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet

End Class
