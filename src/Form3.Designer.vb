Partial Class Form3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim AldigiDersLabel As System.Windows.Forms.Label
        Dim CezaBaslangicLabel As System.Windows.Forms.Label
        Dim CezaBitisLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Dgv = New System.Windows.Forms.DataGridView()
        Me.OgrenciAdi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Soyadi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Numarasi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sinifi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AldigiDersTextBox = New System.Windows.Forms.TextBox()
        Me.OgrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DersliklerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DersliklerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.OgretmeneVerilcek = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.derstarihi = New System.Windows.Forms.Label()
        Me.derssaati = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.aNumarasi = New System.Windows.Forms.Label()
        Me.aDersHakki = New System.Windows.Forms.Label()
        Me.aAdi = New System.Windows.Forms.Label()
        Me.aSinifi = New System.Windows.Forms.Label()
        Me.aSoyadi = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.bKodu = New System.Windows.Forms.Label()
        Me.bAdi = New System.Windows.Forms.Label()
        Me.bSoyadi = New System.Windows.Forms.Label()
        Me.bBransi = New System.Windows.Forms.Label()
        Me.OgrencidenAlincak = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.DersliklerTableAdapter1 = New WindowsApplication1.Database2DataSetTableAdapters.DersliklerTableAdapter()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DersinSinifi = New System.Windows.Forms.Label()
        Me.OgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgrencilerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter()
        Me.OgretmenlerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter()
        Me.MuhDersOgrenciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhDersOgrenciTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgrenciTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager()
        Me.MuhDersOgretmenTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter()
        Me.MuhDersOgretmenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhDersOgretmenDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.Database1DataSet = New WindowsApplication1.Database1DataSet()
        Me.UcretHatirlaBirebirBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UcretHatirlaBirebirTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.UcretHatirlaBirebirTableAdapter()
        Me.TableAdapterManager1 = New WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager()
        Me.UcretHatirlaBirebirDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        CezaBaslangicLabel = New System.Windows.Forms.Label()
        CezaBitisLabel = New System.Windows.Forms.Label()
        AldigiDersLabel = New System.Windows.Forms.Label()
        CType(Me.Dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DersliklerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DersliklerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgrenciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UcretHatirlaBirebirBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UcretHatirlaBirebirDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CezaBaslangicLabel
        '
        CezaBaslangicLabel.AutoSize = True
        CezaBaslangicLabel.Location = New System.Drawing.Point(202, 626)
        CezaBaslangicLabel.Name = "CezaBaslangicLabel"
        CezaBaslangicLabel.Size = New System.Drawing.Size(83, 13)
        CezaBaslangicLabel.TabIndex = 23
        CezaBaslangicLabel.Text = "Ceza Baslangic:"
        '
        'CezaBitisLabel
        '
        CezaBitisLabel.AutoSize = True
        CezaBitisLabel.Location = New System.Drawing.Point(496, 620)
        CezaBitisLabel.Name = "CezaBitisLabel"
        CezaBitisLabel.Size = New System.Drawing.Size(56, 13)
        CezaBitisLabel.TabIndex = 25
        CezaBitisLabel.Text = "Ceza Bitis:"
        '
        'AldigiDersLabel
        '
        AldigiDersLabel.AutoSize = True
        AldigiDersLabel.Location = New System.Drawing.Point(800, 619)
        AldigiDersLabel.Name = "AldigiDersLabel"
        AldigiDersLabel.Size = New System.Drawing.Size(60, 13)
        AldigiDersLabel.TabIndex = 27
        AldigiDersLabel.Text = "Aldigi Ders:"
        '
        'Dgv
        '
        Me.Dgv.AllowUserToAddRows = False
        Me.Dgv.AllowUserToResizeColumns = False
        Me.Dgv.AllowUserToResizeRows = False
        Me.Dgv.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OgrenciAdi, Me.Soyadi, Me.Numarasi, Me.Sinifi})
        Me.Dgv.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Dgv.DefaultCellStyle = DataGridViewCellStyle1
        Me.Dgv.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Dgv.Location = New System.Drawing.Point(94, 145)
        Me.Dgv.MultiSelect = False
        Me.Dgv.Name = "Dgv"
        Me.Dgv.RowHeadersVisible = False
        Me.Dgv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Dgv.Size = New System.Drawing.Size(295, 159)
        Me.Dgv.StandardTab = True
        Me.Dgv.TabIndex = 2
        Me.Dgv.TabStop = False
        '
        'OgrenciAdi
        '
        Me.OgrenciAdi.HeaderText = "Adi"
        Me.OgrenciAdi.Name = "OgrenciAdi"
        Me.OgrenciAdi.ReadOnly = True
        Me.OgrenciAdi.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.OgrenciAdi.Width = 73
        '
        'Soyadi
        '
        Me.Soyadi.HeaderText = "Soyadi"
        Me.Soyadi.Name = "Soyadi"
        Me.Soyadi.ReadOnly = True
        Me.Soyadi.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Soyadi.Width = 73
        '
        'Numarasi
        '
        Me.Numarasi.HeaderText = "Numarasi"
        Me.Numarasi.Name = "Numarasi"
        Me.Numarasi.ReadOnly = True
        Me.Numarasi.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Numarasi.Width = 73
        '
        'Sinifi
        '
        Me.Sinifi.HeaderText = "Sinifi"
        Me.Sinifi.Name = "Sinifi"
        Me.Sinifi.ReadOnly = True
        Me.Sinifi.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Sinifi.Width = 73
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(91, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Derslik Adi"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(91, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Dersin Konusu"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(230, 89)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Degistir"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.MidnightBlue
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(407, 291)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(243, 18)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Derse Kayitli Hic Ogrenci Kalmadi"
        Me.Label5.Visible = False
        '
        'AldigiDersTextBox
        '
        Me.AldigiDersTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OgrencilerBindingSource, "AldigiDers", True))
        Me.AldigiDersTextBox.Location = New System.Drawing.Point(866, 616)
        Me.AldigiDersTextBox.Name = "AldigiDersTextBox"
        Me.AldigiDersTextBox.Size = New System.Drawing.Size(200, 20)
        Me.AldigiDersTextBox.TabIndex = 28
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
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(20, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Ogrenci No          "
        '
        'DersliklerDataGridView
        '
        Me.DersliklerDataGridView.AllowUserToAddRows = False
        Me.DersliklerDataGridView.AutoGenerateColumns = False
        Me.DersliklerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DersliklerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.DersliklerDataGridView.DataSource = Me.DersliklerBindingSource
        Me.DersliklerDataGridView.Location = New System.Drawing.Point(1228, 108)
        Me.DersliklerDataGridView.Name = "DersliklerDataGridView"
        Me.DersliklerDataGridView.Size = New System.Drawing.Size(47, 23)
        Me.DersliklerDataGridView.TabIndex = 31
        Me.DersliklerDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Derslikler"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Derslikler"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DersliklerBindingSource
        '
        Me.DersliklerBindingSource.DataMember = "Derslikler"
        Me.DersliklerBindingSource.DataSource = Me.Database2DataSet
        '
        'Database2DataSet
        '
        Me.Database2DataSet.DataSetName = "Database2DataSet"
        Me.Database2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(230, 120)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(137, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(1168, 138)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(140, 20)
        Me.TextBox2.TabIndex = 43
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 13)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Adi                     "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 13)
        Me.Label4.TabIndex = 53
        Me.Label4.Text = "Soyadi                "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(20, 87)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 13)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "Sinifi                  "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 111)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 13)
        Me.Label8.TabIndex = 55
        Me.Label8.Text = "Ders Hakki         "
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.TextBox4)
        Me.Panel5.Controls.Add(Me.Label111)
        Me.Panel5.Controls.Add(Me.Label110)
        Me.Panel5.Controls.Add(Me.Label117)
        Me.Panel5.Controls.Add(Me.Label116)
        Me.Panel5.Controls.Add(Me.Label115)
        Me.Panel5.Controls.Add(Me.ComboBox4)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.OgretmeneVerilcek)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.derstarihi)
        Me.Panel5.Controls.Add(Me.derssaati)
        Me.Panel5.Location = New System.Drawing.Point(14, 20)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(284, 173)
        Me.Panel5.TabIndex = 75
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Location = New System.Drawing.Point(55, 121)
        Me.TextBox4.MaxLength = 15
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(76, 20)
        Me.TextBox4.TabIndex = 177
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label111.Location = New System.Drawing.Point(216, 121)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(16, 16)
        Me.Label111.TabIndex = 179
        Me.Label111.Text = "<"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label111.Visible = False
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label110.Location = New System.Drawing.Point(26, 121)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(16, 16)
        Me.Label110.TabIndex = 180
        Me.Label110.Text = ">"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label110.Visible = False
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(79, 105)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(31, 13)
        Me.Label117.TabIndex = 183
        Me.Label117.Text = "LIRA"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label116.Location = New System.Drawing.Point(131, 123)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(14, 20)
        Me.Label116.TabIndex = 181
        Me.Label116.Text = ","
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(153, 105)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(45, 13)
        Me.Label115.TabIndex = 182
        Me.Label115.Text = "KURUS"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownHeight = 250
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.IntegralHeight = False
        Me.ComboBox4.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99"})
        Me.ComboBox4.Location = New System.Drawing.Point(146, 121)
        Me.ComboBox4.MaxDropDownItems = 25
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox4.TabIndex = 178
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.Location = New System.Drawing.Point(20, 79)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(171, 13)
        Me.Label18.TabIndex = 74
        Me.Label18.Text = "Ogrenciden Alinacak Tutar   "
        '
        'OgretmeneVerilcek
        '
        Me.OgretmeneVerilcek.AutoSize = True
        Me.OgretmeneVerilcek.Location = New System.Drawing.Point(197, 58)
        Me.OgretmeneVerilcek.Name = "OgretmeneVerilcek"
        Me.OgretmeneVerilcek.Size = New System.Drawing.Size(49, 13)
        Me.OgretmeneVerilcek.TabIndex = 98
        Me.OgretmeneVerilcek.Text = "OgretVer"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.Location = New System.Drawing.Point(20, 58)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(172, 13)
        Me.Label17.TabIndex = 73
        Me.Label17.Text = "Ogretmene Odenecek Tutar  "
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.Location = New System.Drawing.Point(20, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(171, 13)
        Me.Label15.TabIndex = 69
        Me.Label15.Text = "Dersin Tarihi                       "
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.Location = New System.Drawing.Point(20, 37)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(172, 13)
        Me.Label16.TabIndex = 70
        Me.Label16.Text = "Dersin Saati                        "
        '
        'derstarihi
        '
        Me.derstarihi.AutoSize = True
        Me.derstarihi.Location = New System.Drawing.Point(197, 16)
        Me.derstarihi.Name = "derstarihi"
        Me.derstarihi.Size = New System.Drawing.Size(45, 13)
        Me.derstarihi.TabIndex = 71
        Me.derstarihi.Text = "Label11"
        '
        'derssaati
        '
        Me.derssaati.AutoSize = True
        Me.derssaati.Location = New System.Drawing.Point(197, 37)
        Me.derssaati.Name = "derssaati"
        Me.derssaati.Size = New System.Drawing.Size(45, 13)
        Me.derssaati.TabIndex = 72
        Me.derssaati.Text = "Label11"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.aNumarasi)
        Me.Panel4.Controls.Add(Me.aDersHakki)
        Me.Panel4.Controls.Add(Me.aAdi)
        Me.Panel4.Controls.Add(Me.aSinifi)
        Me.Panel4.Controls.Add(Me.aSoyadi)
        Me.Panel4.Location = New System.Drawing.Point(14, 315)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(284, 140)
        Me.Panel4.TabIndex = 74
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.Location = New System.Drawing.Point(17, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(249, 109)
        Me.Label19.TabIndex = 76
        Me.Label19.Text = "Sectiginiz ..... ................ Adli Ogrencinin Bu Saatte Dersi Oldugundan Ogren" & _
    "ciyi Derse Ekleyemezsiniz. Bu Ekrandan Sadece Ogretmenin Dersini Duzenleyebilir" & _
    "siniz."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Visible = False
        '
        'aNumarasi
        '
        Me.aNumarasi.AutoSize = True
        Me.aNumarasi.Location = New System.Drawing.Point(137, 15)
        Me.aNumarasi.Name = "aNumarasi"
        Me.aNumarasi.Size = New System.Drawing.Size(45, 13)
        Me.aNumarasi.TabIndex = 56
        Me.aNumarasi.Text = "Label11"
        '
        'aDersHakki
        '
        Me.aDersHakki.AutoSize = True
        Me.aDersHakki.Location = New System.Drawing.Point(137, 111)
        Me.aDersHakki.Name = "aDersHakki"
        Me.aDersHakki.Size = New System.Drawing.Size(45, 13)
        Me.aDersHakki.TabIndex = 60
        Me.aDersHakki.Text = "Label15"
        '
        'aAdi
        '
        Me.aAdi.AutoSize = True
        Me.aAdi.Location = New System.Drawing.Point(137, 39)
        Me.aAdi.Name = "aAdi"
        Me.aAdi.Size = New System.Drawing.Size(45, 13)
        Me.aAdi.TabIndex = 57
        Me.aAdi.Text = "Label12"
        '
        'aSinifi
        '
        Me.aSinifi.AutoSize = True
        Me.aSinifi.Location = New System.Drawing.Point(137, 87)
        Me.aSinifi.Name = "aSinifi"
        Me.aSinifi.Size = New System.Drawing.Size(45, 13)
        Me.aSinifi.TabIndex = 59
        Me.aSinifi.Text = "Label14"
        '
        'aSoyadi
        '
        Me.aSoyadi.AutoSize = True
        Me.aSoyadi.Location = New System.Drawing.Point(137, 63)
        Me.aSoyadi.Name = "aSoyadi"
        Me.aSoyadi.Size = New System.Drawing.Size(45, 13)
        Me.aSoyadi.TabIndex = 58
        Me.aSoyadi.Text = "Label13"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.bKodu)
        Me.Panel3.Controls.Add(Me.bAdi)
        Me.Panel3.Controls.Add(Me.bSoyadi)
        Me.Panel3.Location = New System.Drawing.Point(14, 199)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(284, 110)
        Me.Panel3.TabIndex = 73
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.Location = New System.Drawing.Point(20, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(148, 13)
        Me.Label13.TabIndex = 63
        Me.Label13.Text = "Ogretmenin Kodu           "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(20, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(149, 13)
        Me.Label11.TabIndex = 61
        Me.Label11.Text = "Ogretmenin Adi              "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(20, 71)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(149, 13)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "Ogretmenin Soyadi         "
        '
        'bKodu
        '
        Me.bKodu.AutoSize = True
        Me.bKodu.Location = New System.Drawing.Point(174, 25)
        Me.bKodu.Name = "bKodu"
        Me.bKodu.Size = New System.Drawing.Size(45, 13)
        Me.bKodu.TabIndex = 65
        Me.bKodu.Text = "Label11"
        '
        'bAdi
        '
        Me.bAdi.AutoSize = True
        Me.bAdi.Location = New System.Drawing.Point(174, 48)
        Me.bAdi.Name = "bAdi"
        Me.bAdi.Size = New System.Drawing.Size(45, 13)
        Me.bAdi.TabIndex = 66
        Me.bAdi.Text = "Label11"
        '
        'bSoyadi
        '
        Me.bSoyadi.AutoSize = True
        Me.bSoyadi.Location = New System.Drawing.Point(174, 71)
        Me.bSoyadi.Name = "bSoyadi"
        Me.bSoyadi.Size = New System.Drawing.Size(45, 13)
        Me.bSoyadi.TabIndex = 67
        Me.bSoyadi.Text = "Label11"
        '
        'bBransi
        '
        Me.bBransi.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.bBransi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bBransi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bBransi.Location = New System.Drawing.Point(230, 60)
        Me.bBransi.Name = "bBransi"
        Me.bBransi.Size = New System.Drawing.Size(136, 23)
        Me.bBransi.TabIndex = 68
        Me.bBransi.Text = "Label11"
        Me.bBransi.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OgrencidenAlincak
        '
        Me.OgrencidenAlincak.AutoSize = True
        Me.OgrencidenAlincak.Location = New System.Drawing.Point(1165, 249)
        Me.OgrencidenAlincak.Name = "OgrencidenAlincak"
        Me.OgrencidenAlincak.Size = New System.Drawing.Size(36, 13)
        Me.OgrencidenAlincak.TabIndex = 99
        Me.OgrencidenAlincak.Text = "ogrnal"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label23.Location = New System.Drawing.Point(197, 121)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(12, 16)
        Me.Label23.TabIndex = 84
        Me.Label23.Text = ":"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.Location = New System.Drawing.Point(197, 63)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(12, 16)
        Me.Label22.TabIndex = 83
        Me.Label22.Text = ":"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(197, 92)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(12, 16)
        Me.Label21.TabIndex = 82
        Me.Label21.Text = ":"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.Location = New System.Drawing.Point(91, 63)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 16)
        Me.Label20.TabIndex = 81
        Me.Label20.Text = "Dersin Adi"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label9.Location = New System.Drawing.Point(208, 92)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 16)
        Me.Label9.TabIndex = 78
        Me.Label9.Text = ">"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label10.Location = New System.Drawing.Point(372, 92)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(16, 16)
        Me.Label10.TabIndex = 77
        Me.Label10.Text = "<"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.Visible = False
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label84.Location = New System.Drawing.Point(208, 121)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(16, 16)
        Me.Label84.TabIndex = 76
        Me.Label84.Text = ">"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label84.Visible = False
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label85.Location = New System.Drawing.Point(373, 121)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(16, 16)
        Me.Label85.TabIndex = 75
        Me.Label85.Text = "<"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label85.Visible = False
        '
        'DersliklerTableAdapter1
        '
        Me.DersliklerTableAdapter1.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Adi"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.Width = 73
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Soyadi"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.Width = 73
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Numarasi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.Width = 73
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Sinifi"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.Width = 73
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(1168, 200)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 96
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(1168, 226)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker2.TabIndex = 97
        '
        'DersinSinifi
        '
        Me.DersinSinifi.AutoSize = True
        Me.DersinSinifi.Location = New System.Drawing.Point(1207, 180)
        Me.DersinSinifi.Name = "DersinSinifi"
        Me.DersinSinifi.Size = New System.Drawing.Size(60, 13)
        Me.DersinSinifi.TabIndex = 98
        Me.DersinSinifi.Text = "Dersin sinifi"
        '
        'OgretmenlerBindingSource
        '
        Me.OgretmenlerBindingSource.DataMember = "Ogretmenler"
        Me.OgretmenlerBindingSource.DataSource = Me.Database3DataSet
        '
        'OgrencilerTableAdapter1
        '
        Me.OgrencilerTableAdapter1.ClearBeforeFill = True
        '
        'OgretmenlerTableAdapter1
        '
        Me.OgretmenlerTableAdapter1.ClearBeforeFill = True
        '
        'MuhDersOgrenciBindingSource
        '
        Me.MuhDersOgrenciBindingSource.DataMember = "MuhDersOgrenci"
        Me.MuhDersOgrenciBindingSource.DataSource = Me.Database3DataSet
        '
        'MuhDersOgrenciTableAdapter
        '
        Me.MuhDersOgrenciTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.MuhDersOgrenciTableAdapter = Me.MuhDersOgrenciTableAdapter
        Me.TableAdapterManager.MuhDersOgretmenTableAdapter = Me.MuhDersOgretmenTableAdapter
        Me.TableAdapterManager.MuhMakbuzTakipTableAdapter = Nothing
        Me.TableAdapterManager.MuhOgrenciDetayTableAdapter = Nothing
        Me.TableAdapterManager.MuhOgrenciOdemeTableAdapter = Nothing
        Me.TableAdapterManager.MuhOgretmenOdemeTableAdapter = Nothing
        Me.TableAdapterManager.MuhOgretmenUcretleriTableAdapter = Nothing
        Me.TableAdapterManager.NotlarTableAdapter = Nothing
        Me.TableAdapterManager.OgrencilerTableAdapter = Me.OgrencilerTableAdapter1
        Me.TableAdapterManager.OgretmenlerTableAdapter = Me.OgretmenlerTableAdapter1
        Me.TableAdapterManager.OgretmenTelTableAdapter = Nothing
        Me.TableAdapterManager.SaatlerTableAdapter = Nothing
        Me.TableAdapterManager.TaksitKalanBorclarTableAdapter = Nothing
        Me.TableAdapterManager.TaksitOdemeleriTableAdapter = Nothing
        Me.TableAdapterManager.TaksitPlanlariTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MuhDersOgretmenTableAdapter
        '
        Me.MuhDersOgretmenTableAdapter.ClearBeforeFill = True
        '
        'MuhDersOgretmenBindingSource
        '
        Me.MuhDersOgretmenBindingSource.DataMember = "MuhDersOgretmen"
        Me.MuhDersOgretmenBindingSource.DataSource = Me.Database3DataSet
        '
        'MuhDersOgretmenDataGridView
        '
        Me.MuhDersOgretmenDataGridView.AutoGenerateColumns = False
        Me.MuhDersOgretmenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhDersOgretmenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.MuhDersOgretmenDataGridView.DataSource = Me.MuhDersOgretmenBindingSource
        Me.MuhDersOgretmenDataGridView.Location = New System.Drawing.Point(1199, 106)
        Me.MuhDersOgretmenDataGridView.Name = "MuhDersOgretmenDataGridView"
        Me.MuhDersOgretmenDataGridView.Size = New System.Drawing.Size(23, 24)
        Me.MuhDersOgretmenDataGridView.TabIndex = 78
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn6.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn7.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "OgrenciAd"
        Me.DataGridViewTextBoxColumn8.HeaderText = "OgrenciAd"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "OgrenciSoyad"
        Me.DataGridViewTextBoxColumn9.HeaderText = "OgrenciSoyad"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "DersTarihi"
        Me.DataGridViewTextBoxColumn10.HeaderText = "DersTarihi"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn11.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Konusu"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Konusu"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Alacagi"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Alacagi"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "OgrenciSinifi"
        Me.DataGridViewTextBoxColumn15.HeaderText = "OgrenciSinifi"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'Database1DataSet
        '
        Me.Database1DataSet.DataSetName = "Database1DataSet"
        Me.Database1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UcretHatirlaBirebirBindingSource
        '
        Me.UcretHatirlaBirebirBindingSource.DataMember = "UcretHatirlaBirebir"
        Me.UcretHatirlaBirebirBindingSource.DataSource = Me.Database1DataSet
        '
        'UcretHatirlaBirebirTableAdapter
        '
        Me.UcretHatirlaBirebirTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.IslemGecmisiOgrenciYeniTableAdapter = Nothing
        Me.TableAdapterManager1.IslemGecmisiOgretmenYeniTableAdapter = Nothing
        Me.TableAdapterManager1.SilinenOgrencilerTableAdapter = Nothing
        Me.TableAdapterManager1.SilinenOgretmenlerTableAdapter = Nothing
        Me.TableAdapterManager1.UcretHatirlaBirebirTableAdapter = Me.UcretHatirlaBirebirTableAdapter
        Me.TableAdapterManager1.UcretHatirlaGrupOgretmenTableAdapter = Nothing
        Me.TableAdapterManager1.UcretHatirlaGrupTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.YanBranslarTableAdapter = Nothing
        '
        'UcretHatirlaBirebirDataGridView
        '
        Me.UcretHatirlaBirebirDataGridView.AllowUserToAddRows = False
        Me.UcretHatirlaBirebirDataGridView.AutoGenerateColumns = False
        Me.UcretHatirlaBirebirDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UcretHatirlaBirebirDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19})
        Me.UcretHatirlaBirebirDataGridView.DataSource = Me.UcretHatirlaBirebirBindingSource
        Me.UcretHatirlaBirebirDataGridView.Location = New System.Drawing.Point(1168, 108)
        Me.UcretHatirlaBirebirDataGridView.Name = "UcretHatirlaBirebirDataGridView"
        Me.UcretHatirlaBirebirDataGridView.Size = New System.Drawing.Size(25, 24)
        Me.UcretHatirlaBirebirDataGridView.TabIndex = 99
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn16.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn17.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "OgrenciUcreti"
        Me.DataGridViewTextBoxColumn18.HeaderText = "OgrenciUcreti"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "OgretmenUcreti"
        Me.DataGridViewTextBoxColumn19.HeaderText = "OgretmenUcreti"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(47, 7)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(165, 16)
        Me.Basligimiz.TabIndex = 118
        Me.Basligimiz.Text = "Ders Bilgilerini Duzenleme"
        Me.Basligimiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Soru
        '
        Me.Soru.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Soru.Image = My.Resources.Resources.PencereButonSoruPasif
        Me.Soru.Location = New System.Drawing.Point(185, 20)
        Me.Soru.Name = "Soru"
        Me.Soru.Size = New System.Drawing.Size(14, 14)
        Me.Soru.TabIndex = 116
        Me.Soru.TabStop = False
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(185, 2)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.TabIndex = 115
        Me.Kapat.TabStop = False
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = My.Resources.Resources.PencereUstOrta
        Me.Baslik_Orta.Location = New System.Drawing.Point(42, 3)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(90, 31)
        Me.Baslik_Orta.TabIndex = 117
        Me.Baslik_Orta.TabStop = False
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(131, 3)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabIndex = 114
        Me.Baslik_Sag.TabStop = False
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = My.Resources.Resources.PencereUstSol
        Me.Baslik_Sol.Location = New System.Drawing.Point(2, 3)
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
        Me.Zaman.Location = New System.Drawing.Point(1, 582)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.TabIndex = 119
        Me.Zaman.Text = "Label1"
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(-2, 580)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabIndex = 120
        Me.Alt_Sol.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox7.Location = New System.Drawing.Point(36, 545)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox7.TabIndex = 193
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox8.Location = New System.Drawing.Point(36, 79)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(7, 466)
        Me.PictureBox8.TabIndex = 192
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox9.Location = New System.Drawing.Point(515, 545)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox9.TabIndex = 191
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox10.Location = New System.Drawing.Point(46, 545)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(469, 10)
        Me.PictureBox10.TabIndex = 190
        Me.PictureBox10.TabStop = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(80, 52)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(176, 18)
        Me.Label14.TabIndex = 186
        Me.Label14.Text = "Ders ve Ucretlendirme Detaylari"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox11.Location = New System.Drawing.Point(505, 51)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox11.TabIndex = 189
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox12.Location = New System.Drawing.Point(77, 51)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(428, 21)
        Me.PictureBox12.TabIndex = 188
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox13.Location = New System.Drawing.Point(36, 46)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox13.TabIndex = 187
        Me.PictureBox13.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label25)
        Me.Panel6.Controls.Add(Me.Panel5)
        Me.Panel6.Controls.Add(Me.Panel4)
        Me.Panel6.Controls.Add(Me.Panel3)
        Me.Panel6.Location = New System.Drawing.Point(43, 72)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(482, 476)
        Me.Panel6.TabIndex = 185
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Image = My.Resources.Resources.ikn_sag24
        Me.Label25.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label25.Location = New System.Drawing.Point(309, 212)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(155, 50)
        Me.Label25.TabIndex = 76
        Me.Label25.Text = "Ögrenciyi Derse Ekle"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox1.Location = New System.Drawing.Point(531, 545)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox1.TabIndex = 202
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox2.Location = New System.Drawing.Point(531, 79)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(7, 466)
        Me.PictureBox2.TabIndex = 201
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox3.Location = New System.Drawing.Point(1010, 545)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox3.TabIndex = 200
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox4.Location = New System.Drawing.Point(541, 545)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(469, 10)
        Me.PictureBox4.TabIndex = 199
        Me.PictureBox4.TabStop = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(575, 52)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(237, 18)
        Me.Label24.TabIndex = 195
        Me.Label24.Text = "Derse Kayitli Ogrenciler ve Diger Bilgiler"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox5.Location = New System.Drawing.Point(1000, 51)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox5.TabIndex = 198
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox6.Location = New System.Drawing.Point(572, 51)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(428, 21)
        Me.PictureBox6.TabIndex = 197
        Me.PictureBox6.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox14.Location = New System.Drawing.Point(531, 46)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox14.TabIndex = 196
        Me.PictureBox14.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.bBransi)
        Me.Panel1.Controls.Add(Me.Dgv)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label85)
        Me.Panel1.Controls.Add(Me.Label84)
        Me.Panel1.Location = New System.Drawing.Point(538, 72)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(482, 476)
        Me.Panel1.TabIndex = 194
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Image = My.Resources.Resources.ikn_guncelle32
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(127, 368)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(227, 50)
        Me.Label27.TabIndex = 86
        Me.Label27.Text = "          Ders Ucretlerini Guncelle"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Image = My.Resources.Resources.ikn_kullanici_cikar32
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(127, 311)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(227, 50)
        Me.Label26.TabIndex = 85
        Me.Label26.Text = "          Secili Ögrenciyi Dersten Cikar"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1057, 600)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Soru)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.UcretHatirlaBirebirDataGridView)
        Me.Controls.Add(Me.OgrencidenAlincak)
        Me.Controls.Add(Me.MuhDersOgretmenDataGridView)
        Me.Controls.Add(Me.DersinSinifi)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.DersliklerDataGridView)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(CezaBaslangicLabel)
        Me.Controls.Add(CezaBitisLabel)
        Me.Controls.Add(AldigiDersLabel)
        Me.Controls.Add(Me.AldigiDersTextBox)
        Me.Controls.Add(Me.Label5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ders Bilgilerini Duzenleme"
        CType(Me.Dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersliklerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersliklerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgrenciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcretHatirlaBirebirBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UcretHatirlaBirebirDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
