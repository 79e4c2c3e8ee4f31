<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form93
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
        Me.components = New System.ComponentModel.Container()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.OgrenciAd = New System.Windows.Forms.Label()
        Me.OgrenciSoyad = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TaksitPlanlariDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TaksitOdemeleriDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.OdemeTarihiDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.OdemeTutariTextBox = New System.Windows.Forms.TextBox()
        Me.MakbuzNoTextBox = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.TaksitPlanlariTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.TaksitPlanlariTableAdapter()
        Me.TaksitOdemeleriTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.TaksitOdemeleriTableAdapter()
        Me.TaksitKalanBorclarTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.TaksitKalanBorclarTableAdapter()
        Me.MuhMakbuzTakipTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhMakbuzTakipTableAdapter()
        Me.IslemGecmisiOgrenciYeniTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaksitPlanlariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaksitOdemeleriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = My.Resources.PencereUstSol
        Me.Baslik_Sol.Location = New System.Drawing.Point(2, 2)
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.TabStop = False
        Me.Baslik_Sol.Name = "Baslik_Sol"
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(817, 2)
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabStop = False
        Me.Baslik_Sag.Name = "Baslik_Sag"
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = My.Resources.PencereUstOrta
        Me.Baslik_Orta.Location = New System.Drawing.Point(42, 2)
        Me.Baslik_Orta.Size = New System.Drawing.Size(775, 31)
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Baslik_Orta.TabStop = False
        Me.Baslik_Orta.Name = "Baslik_Orta"
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(880, 6)
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.TabStop = False
        Me.Kapat.Name = "Kapat"
        '
        'Basligimiz
        '
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(45, 5)
        Me.Basligimiz.Size = New System.Drawing.Size(760, 20)
        Me.Basligimiz.Text = "Taksitli Odeme Alma"
        Me.Basligimiz.Name = "Basligimiz"
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 615)
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabStop = False
        Me.Alt_Sol.Name = "Alt_Sol"
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Location = New System.Drawing.Point(3, 616)
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.Text = "Label1"
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zaman.Name = "Zaman"
        '
        'PictureBox22
        '
        Me.PictureBox22.Location = New System.Drawing.Point(20, 45)
        Me.PictureBox22.Size = New System.Drawing.Size(100, 120)
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabStop = False
        Me.PictureBox22.Name = "PictureBox22"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(130, 48)
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "Ogrenci No :"
        Me.Label1.Name = "Label1"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(235, 48)
        Me.Label8.Size = New System.Drawing.Size(200, 20)
        Me.Label8.Text = "Label8"
        Me.Label8.Name = "Label8"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(130, 70)
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "Adi Soyadi :"
        Me.Label2.Name = "Label2"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(235, 70)
        Me.Label9.Size = New System.Drawing.Size(200, 20)
        Me.Label9.Text = "Label9"
        Me.Label9.Name = "Label9"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(130, 92)
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "Sinifi :"
        Me.Label3.Name = "Label3"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(235, 92)
        Me.Label10.Size = New System.Drawing.Size(200, 20)
        Me.Label10.Text = "Label10"
        Me.Label10.Name = "Label10"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(130, 114)
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.Text = "Kayit Tarihi :"
        Me.Label4.Name = "Label4"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(235, 114)
        Me.Label42.Size = New System.Drawing.Size(200, 20)
        Me.Label42.Text = "Label42"
        Me.Label42.Name = "Label42"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(460, 48)
        Me.Label5.Size = New System.Drawing.Size(110, 20)
        Me.Label5.Text = "Plan Adi :"
        Me.Label5.Name = "Label5"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(575, 48)
        Me.Label11.Size = New System.Drawing.Size(200, 20)
        Me.Label11.Text = "Label11"
        Me.Label11.Name = "Label11"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(460, 70)
        Me.Label6.Size = New System.Drawing.Size(110, 20)
        Me.Label6.Text = "Toplam Borc (₺) :"
        Me.Label6.Name = "Label6"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(575, 70)
        Me.Label12.Size = New System.Drawing.Size(200, 20)
        Me.Label12.Text = "Label12"
        Me.Label12.Name = "Label12"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(460, 92)
        Me.Label7.Size = New System.Drawing.Size(110, 20)
        Me.Label7.Text = "Toplam Odeme (₺) :"
        Me.Label7.Name = "Label7"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(575, 92)
        Me.Label13.Size = New System.Drawing.Size(200, 20)
        Me.Label13.Text = "Label13"
        Me.Label13.Name = "Label13"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(460, 114)
        Me.Label18.Size = New System.Drawing.Size(110, 20)
        Me.Label18.Text = "Kalan Borc (₺) :"
        Me.Label18.Name = "Label18"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(575, 114)
        Me.Label14.Size = New System.Drawing.Size(200, 20)
        Me.Label14.Text = "Label14"
        Me.Label14.Name = "Label14"
        '
        'OgrenciAd
        '
        Me.OgrenciAd.Location = New System.Drawing.Point(130, 136)
        Me.OgrenciAd.Size = New System.Drawing.Size(100, 20)
        Me.OgrenciAd.Visible = False
        Me.OgrenciAd.Name = "OgrenciAd"
        '
        'OgrenciSoyad
        '
        Me.OgrenciSoyad.Location = New System.Drawing.Point(235, 136)
        Me.OgrenciSoyad.Size = New System.Drawing.Size(100, 20)
        Me.OgrenciSoyad.Visible = False
        Me.OgrenciSoyad.Name = "OgrenciSoyad"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(20, 175)
        Me.Label19.Size = New System.Drawing.Size(200, 20)
        Me.Label19.Text = "Kalan Taksitler"
        Me.Label19.Name = "Label19"
        '
        'TaksitPlanlariDataGridView
        '
        Me.TaksitPlanlariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.TaksitPlanlariDataGridView.Location = New System.Drawing.Point(20, 195)
        Me.TaksitPlanlariDataGridView.Size = New System.Drawing.Size(385, 200)
        Me.TaksitPlanlariDataGridView.AllowUserToAddRows = False
        Me.TaksitPlanlariDataGridView.AllowUserToDeleteRows = False
        Me.TaksitPlanlariDataGridView.ReadOnly = True
        Me.TaksitPlanlariDataGridView.RowHeadersVisible = False
        Me.TaksitPlanlariDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TaksitPlanlariDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TaksitPlanlariDataGridView.MultiSelect = False
        Me.TaksitPlanlariDataGridView.Name = "TaksitPlanlariDataGridView"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(420, 175)
        Me.Label20.Size = New System.Drawing.Size(200, 20)
        Me.Label20.Text = "Yapilan Odemeler"
        Me.Label20.Name = "Label20"
        '
        'TaksitOdemeleriDataGridView
        '
        Me.TaksitOdemeleriDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10})
        Me.TaksitOdemeleriDataGridView.Location = New System.Drawing.Point(420, 195)
        Me.TaksitOdemeleriDataGridView.Size = New System.Drawing.Size(480, 200)
        Me.TaksitOdemeleriDataGridView.AllowUserToAddRows = False
        Me.TaksitOdemeleriDataGridView.AllowUserToDeleteRows = False
        Me.TaksitOdemeleriDataGridView.ReadOnly = True
        Me.TaksitOdemeleriDataGridView.RowHeadersVisible = False
        Me.TaksitOdemeleriDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TaksitOdemeleriDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TaksitOdemeleriDataGridView.MultiSelect = False
        Me.TaksitOdemeleriDataGridView.Name = "TaksitOdemeleriDataGridView"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(420, 403)
        Me.Label21.Size = New System.Drawing.Size(90, 20)
        Me.Label21.Text = "Secili Odeme :"
        Me.Label21.Name = "Label21"
        '
        'OdemeTarihiDateTimePicker
        '
        Me.OdemeTarihiDateTimePicker.Location = New System.Drawing.Point(510, 400)
        Me.OdemeTarihiDateTimePicker.Size = New System.Drawing.Size(100, 20)
        Me.OdemeTarihiDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.OdemeTarihiDateTimePicker.Enabled = False
        Me.OdemeTarihiDateTimePicker.Name = "OdemeTarihiDateTimePicker"
        '
        'OdemeTutariTextBox
        '
        Me.OdemeTutariTextBox.Location = New System.Drawing.Point(615, 400)
        Me.OdemeTutariTextBox.Size = New System.Drawing.Size(90, 20)
        Me.OdemeTutariTextBox.ReadOnly = True
        Me.OdemeTutariTextBox.Name = "OdemeTutariTextBox"
        '
        'MakbuzNoTextBox
        '
        Me.MakbuzNoTextBox.Location = New System.Drawing.Point(710, 400)
        Me.MakbuzNoTextBox.Size = New System.Drawing.Size(60, 20)
        Me.MakbuzNoTextBox.ReadOnly = True
        Me.MakbuzNoTextBox.Name = "MakbuzNoTextBox"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.Location = New System.Drawing.Point(420, 430)
        Me.Label16.Size = New System.Drawing.Size(230, 26)
        Me.Label16.Text = "Secili Odemeyi Sil"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.Name = "Label16"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label17.Location = New System.Drawing.Point(660, 430)
        Me.Label17.Size = New System.Drawing.Size(240, 26)
        Me.Label17.Text = "Secili Odemenin Makbuzunu Yazdir"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.Name = "Label17"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(20, 410)
        Me.Label22.Size = New System.Drawing.Size(110, 20)
        Me.Label22.Text = "Odeme Tarihi"
        Me.Label22.Name = "Label22"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(135, 407)
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(20, 438)
        Me.Label23.Size = New System.Drawing.Size(110, 20)
        Me.Label23.Text = "Odeme Tutari"
        Me.Label23.Name = "Label23"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(135, 435)
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        Me.TextBox1.Name = "TextBox1"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(257, 438)
        Me.Label24.Size = New System.Drawing.Size(10, 20)
        Me.Label24.Text = ","
        Me.Label24.Name = "Label24"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(270, 435)
        Me.ComboBox1.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99"})
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(20, 466)
        Me.Label25.Size = New System.Drawing.Size(110, 20)
        Me.Label25.Text = "Odemeyi Yapan"
        Me.Label25.Name = "Label25"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(135, 463)
        Me.TextBox2.Size = New System.Drawing.Size(270, 20)
        Me.TextBox2.MaxLength = 50
        Me.TextBox2.Name = "TextBox2"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(20, 494)
        Me.Label26.Size = New System.Drawing.Size(110, 20)
        Me.Label26.Text = "Odemeyi Alan"
        Me.Label26.Name = "Label26"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(135, 491)
        Me.TextBox3.Size = New System.Drawing.Size(270, 20)
        Me.TextBox3.MaxLength = 50
        Me.TextBox3.Name = "TextBox3"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(20, 522)
        Me.Label27.Size = New System.Drawing.Size(110, 20)
        Me.Label27.Text = "Aciklama"
        Me.Label27.Name = "Label27"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(135, 519)
        Me.TextBox4.Size = New System.Drawing.Size(270, 20)
        Me.TextBox4.MaxLength = 100
        Me.TextBox4.Name = "TextBox4"
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(135, 545)
        Me.RadioButton4.Size = New System.Drawing.Size(70, 20)
        Me.RadioButton4.Text = "NAKIT"
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Name = "RadioButton4"
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(210, 545)
        Me.RadioButton5.Size = New System.Drawing.Size(80, 20)
        Me.RadioButton5.Text = "K.KARTI"
        Me.RadioButton5.Name = "RadioButton5"
        '
        'RadioButton8
        '
        Me.RadioButton8.Location = New System.Drawing.Point(295, 545)
        Me.RadioButton8.Size = New System.Drawing.Size(60, 20)
        Me.RadioButton8.Text = "EFT"
        Me.RadioButton8.Name = "RadioButton8"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(135, 568)
        Me.CheckBox1.Size = New System.Drawing.Size(130, 20)
        Me.CheckBox1.Text = "Makbuz Yazdir"
        Me.CheckBox1.Name = "CheckBox1"
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(270, 568)
        Me.CheckBox2.Size = New System.Drawing.Size(130, 20)
        Me.CheckBox2.Text = "Fatura Yazdir"
        Me.CheckBox2.Name = "CheckBox2"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Location = New System.Drawing.Point(135, 592)
        Me.Label15.Size = New System.Drawing.Size(270, 26)
        Me.Label15.Text = "ODEMEYI KAYDET"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.Name = "Label15"
        '
        'Column1
        '
        Me.Column1.HeaderText = "Vade Tarihi"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 90
        '
        'Column2
        '
        Me.Column2.HeaderText = "Vade Tutari (₺)"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 100
        '
        'Column3
        '
        Me.Column3.HeaderText = "Aciklama"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 190
        '
        'Column4
        '
        Me.Column4.HeaderText = "Odeme Tarihi"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 85
        '
        'Column5
        '
        Me.Column5.HeaderText = "Tutari (₺)"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 80
        '
        'Column6
        '
        Me.Column6.HeaderText = "Makbuz No"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 70
        '
        'Column7
        '
        Me.Column7.HeaderText = "Odemeyi Yapan"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 100
        '
        'Column8
        '
        Me.Column8.HeaderText = "Odemeyi Alan"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 100
        '
        'Column9
        '
        Me.Column9.HeaderText = "Aciklama"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 100
        '
        'Column10
        '
        Me.Column10.HeaderText = "Odeme Turu"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Width = 70
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TaksitPlanlariTableAdapter
        '
        Me.TaksitPlanlariTableAdapter.ClearBeforeFill = True
        '
        'TaksitOdemeleriTableAdapter
        '
        Me.TaksitOdemeleriTableAdapter.ClearBeforeFill = True
        '
        'TaksitKalanBorclarTableAdapter
        '
        Me.TaksitKalanBorclarTableAdapter.ClearBeforeFill = True
        '
        'MuhMakbuzTakipTableAdapter
        '
        Me.MuhMakbuzTakipTableAdapter.ClearBeforeFill = True
        '
        'IslemGecmisiOgrenciYeniTableAdapter
        '
        Me.IslemGecmisiOgrenciYeniTableAdapter.ClearBeforeFill = True
        '
        'Form93
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(920, 640)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.RadioButton8)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.MakbuzNoTextBox)
        Me.Controls.Add(Me.OdemeTutariTextBox)
        Me.Controls.Add(Me.OdemeTarihiDateTimePicker)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TaksitOdemeleriDataGridView)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TaksitPlanlariDataGridView)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.OgrenciSoyad)
        Me.Controls.Add(Me.OgrenciAd)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Name = "Form93"
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaksitPlanlariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaksitOdemeleriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents OgrenciAd As System.Windows.Forms.Label
    Friend WithEvents OgrenciSoyad As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TaksitPlanlariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TaksitOdemeleriDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents OdemeTarihiDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents OdemeTutariTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MakbuzNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents TaksitPlanlariTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.TaksitPlanlariTableAdapter
    Friend WithEvents TaksitOdemeleriTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.TaksitOdemeleriTableAdapter
    Friend WithEvents TaksitKalanBorclarTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.TaksitKalanBorclarTableAdapter
    Friend WithEvents MuhMakbuzTakipTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhMakbuzTakipTableAdapter
    Friend WithEvents IslemGecmisiOgrenciYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter
End Class
