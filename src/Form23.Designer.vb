<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form23
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Numarasi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdiSoyadi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sinifi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.BilgilerTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OgrencilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.DerslerDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DerslerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.BilgilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BilgilerBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Tarih = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Brans = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrtmnAdi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrtKod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Saat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrenciAdi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Konusu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Derslik = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VeriSayisi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrupDersDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrupDersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrupGeciciDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrupGeciciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgrencilerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter()
        Me.DerslerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter()
        Me.GrupDersTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager()
        Me.GrupGeciciTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupGeciciTableAdapter()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.BeklePanel = New System.Windows.Forms.Panel()
        Me.BekleResmi = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupGeciciDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupGeciciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.BeklePanel.SuspendLayout()
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(208, 42)
        Me.TextBox1.MaxLength = 40
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(191, 22)
        Me.TextBox1.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(166, 177)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 134
        Me.Label10.Text = "Label10"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(42, 177)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 13)
        Me.Label3.TabIndex = 133
        Me.Label3.Text = "Secilen Ogrenci Sayisi :"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Numarasi, Me.AdiSoyadi, Me.Sinifi})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridView1.Location = New System.Drawing.Point(43, 13)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(360, 155)
        Me.DataGridView1.StandardTab = True
        Me.DataGridView1.TabIndex = 130
        Me.DataGridView1.TabStop = False
        '
        'Numarasi
        '
        Me.Numarasi.HeaderText = "Numarasi"
        Me.Numarasi.Name = "Numarasi"
        Me.Numarasi.ReadOnly = True
        Me.Numarasi.Width = 80
        '
        'AdiSoyadi
        '
        Me.AdiSoyadi.HeaderText = "Adi ve Soyadi"
        Me.AdiSoyadi.Name = "AdiSoyadi"
        Me.AdiSoyadi.ReadOnly = True
        Me.AdiSoyadi.Width = 180
        '
        'Sinifi
        '
        Me.Sinifi.HeaderText = "Sinifi"
        Me.Sinifi.Name = "Sinifi"
        Me.Sinifi.ReadOnly = True
        Me.Sinifi.Width = 80
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.Location = New System.Drawing.Point(27, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(153, 22)
        Me.Label18.TabIndex = 123
        Me.Label18.Text = "Ogrencinin Soyadi          "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label13.Location = New System.Drawing.Point(405, 43)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 16)
        Me.Label13.TabIndex = 67
        Me.Label13.Text = "<"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Visible = False
        '
        'BilgilerTableAdapter
        '
        Me.BilgilerTableAdapter.ClearBeforeFill = True
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label14.Location = New System.Drawing.Point(186, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 16)
        Me.Label14.TabIndex = 68
        Me.Label14.Text = ">"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(30, 355)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(420, 24)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "El Listesi Almak Istediginiz Ogrencileri Bulup Uzerine CIFT TIKLAYIN."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OgrencilerDataGridView
        '
        Me.OgrencilerDataGridView.AllowUserToAddRows = False
        Me.OgrencilerDataGridView.AllowUserToResizeColumns = False
        Me.OgrencilerDataGridView.AllowUserToResizeRows = False
        Me.OgrencilerDataGridView.AutoGenerateColumns = False
        Me.OgrencilerDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OgrencilerDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.OgrencilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgrencilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.OgrencilerDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OgrencilerDataGridView.DataSource = Me.OgrencilerBindingSource
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.OgrencilerDataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.OgrencilerDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.OgrencilerDataGridView.Location = New System.Drawing.Point(30, 109)
        Me.OgrencilerDataGridView.MultiSelect = False
        Me.OgrencilerDataGridView.Name = "OgrencilerDataGridView"
        Me.OgrencilerDataGridView.ReadOnly = True
        Me.OgrencilerDataGridView.RowHeadersVisible = False
        Me.OgrencilerDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OgrencilerDataGridView.Size = New System.Drawing.Size(420, 243)
        Me.OgrencilerDataGridView.StandardTab = True
        Me.OgrencilerDataGridView.TabIndex = 1
        Me.OgrencilerDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn15.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Adi"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Adi"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Soyadi"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Soyadi"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Sinifi"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Sinifi"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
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
        'DerslerDataGridView
        '
        Me.DerslerDataGridView.AllowUserToAddRows = False
        Me.DerslerDataGridView.AutoGenerateColumns = False
        Me.DerslerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DerslerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.DerslerDataGridView.DataSource = Me.DerslerBindingSource
        Me.DerslerDataGridView.Location = New System.Drawing.Point(1347, 114)
        Me.DerslerDataGridView.Name = "DerslerDataGridView"
        Me.DerslerDataGridView.Size = New System.Drawing.Size(29, 36)
        Me.DerslerDataGridView.TabIndex = 135
        Me.DerslerDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "DersTarihi"
        Me.DataGridViewTextBoxColumn1.HeaderText = "DersTarihi"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn2.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn5.HeaderText = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn7.HeaderText = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Konu"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Konu"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn9.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "DersSaati"
        Me.DataGridViewTextBoxColumn10.HeaderText = "DersSaati"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "OgrencininSinifi"
        Me.DataGridViewTextBoxColumn11.HeaderText = "OgrencininSinifi"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "DersinSinifi"
        Me.DataGridViewTextBoxColumn12.HeaderText = "DersinSinifi"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "DersinAdi"
        Me.DataGridViewTextBoxColumn14.HeaderText = "DersinAdi"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DerslerBindingSource
        '
        Me.DerslerBindingSource.DataMember = "Dersler"
        Me.DerslerBindingSource.DataSource = Me.Database3DataSet
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(19, 92)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(144, 17)
        Me.CheckBox3.TabIndex = 3
        Me.CheckBox3.Text = "Yazici Dostu Cikti Olustur"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Database2DataSet
        '
        Me.Database2DataSet.DataSetName = "Database2DataSet"
        Me.Database2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BilgilerDataGridView
        '
        Me.BilgilerDataGridView.AutoGenerateColumns = False
        Me.BilgilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BilgilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.BilgilerDataGridView.DataSource = Me.BilgilerBindingSource1
        Me.BilgilerDataGridView.Location = New System.Drawing.Point(1333, 36)
        Me.BilgilerDataGridView.Name = "BilgilerDataGridView"
        Me.BilgilerDataGridView.Size = New System.Drawing.Size(43, 35)
        Me.BilgilerDataGridView.TabIndex = 136
        Me.BilgilerDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "BilgiKodu"
        Me.DataGridViewTextBoxColumn24.HeaderText = "BilgiKodu"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Bilgi"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Bilgi"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'BilgilerBindingSource1
        '
        Me.BilgilerBindingSource1.DataMember = "Bilgiler"
        Me.BilgilerBindingSource1.DataSource = Me.Database2DataSet
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(19, 115)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(235, 17)
        Me.RadioButton2.TabIndex = 84
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Dersi Az Olan Ogrencileri Ayni Sayfaya Sigdir"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(19, 138)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(171, 17)
        Me.RadioButton1.TabIndex = 83
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Her Ogrenciyi Ayri Sayfaya Yaz"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label5.Location = New System.Drawing.Point(139, 54)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 82
        Me.Label5.Text = ">"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label6.Location = New System.Drawing.Point(353, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 16)
        Me.Label6.TabIndex = 81
        Me.Label6.Text = "<"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(78, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "Bitis Tarihi"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(161, 50)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(186, 20)
        Me.DateTimePicker2.TabIndex = 79
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label68.Location = New System.Drawing.Point(139, 28)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(16, 16)
        Me.Label68.TabIndex = 78
        Me.Label68.Text = ">"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label68.Visible = False
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label69.Location = New System.Drawing.Point(353, 28)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(16, 16)
        Me.Label69.TabIndex = 77
        Me.Label69.Text = "<"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label69.Visible = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(161, 24)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(186, 20)
        Me.DateTimePicker1.TabIndex = 75
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(51, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Baslangic Tarihi"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Tarih, Me.Brans, Me.OgrtmnAdi, Me.OgrtKod, Me.Saat, Me.OgrenciAdi, Me.DataGridViewTextBoxColumn19, Me.Konusu, Me.Derslik, Me.VeriSayisi})
        Me.DataGridView2.Location = New System.Drawing.Point(1347, 156)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(26, 29)
        Me.DataGridView2.TabIndex = 164
        Me.DataGridView2.Visible = False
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
        'OgrtmnAdi
        '
        Me.OgrtmnAdi.HeaderText = "OgrtmnAdi"
        Me.OgrtmnAdi.Name = "OgrtmnAdi"
        '
        'OgrtKod
        '
        Me.OgrtKod.HeaderText = "OgrtKod"
        Me.OgrtKod.Name = "OgrtKod"
        '
        'Saat
        '
        Me.Saat.HeaderText = "Saat"
        Me.Saat.Name = "Saat"
        '
        'OgrenciAdi
        '
        Me.OgrenciAdi.HeaderText = "OgrenciAdi"
        Me.OgrenciAdi.Name = "OgrenciAdi"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "Sinifi"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'Konusu
        '
        Me.Konusu.HeaderText = "Konusu"
        Me.Konusu.Name = "Konusu"
        '
        'Derslik
        '
        Me.Derslik.HeaderText = "Derslik"
        Me.Derslik.Name = "Derslik"
        '
        'VeriSayisi
        '
        Me.VeriSayisi.HeaderText = "VeriSayisi"
        Me.VeriSayisi.Name = "VeriSayisi"
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToResizeColumns = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.Lavender
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.DataGridView3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView3.Location = New System.Drawing.Point(1351, 5)
        Me.DataGridView3.MultiSelect = False
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(25, 36)
        Me.DataGridView3.StandardTab = True
        Me.DataGridView3.TabIndex = 165
        Me.DataGridView3.TabStop = False
        '
        'Column1
        '
        Me.Column1.HeaderText = "Tarih"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 80
        '
        'Column2
        '
        Me.Column2.HeaderText = "Saat"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 80
        '
        'Column3
        '
        Me.Column3.HeaderText = "Dersin Adi"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 90
        '
        'Column4
        '
        Me.Column4.HeaderText = "Konu"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 90
        '
        'Column5
        '
        Me.Column5.HeaderText = "Ogretmen"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 80
        '
        'Column6
        '
        Me.Column6.HeaderText = "Derslik"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 80
        '
        'GrupDersDataGridView
        '
        Me.GrupDersDataGridView.AllowUserToAddRows = False
        Me.GrupDersDataGridView.AutoGenerateColumns = False
        Me.GrupDersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrupDersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn35})
        Me.GrupDersDataGridView.DataSource = Me.GrupDersBindingSource
        Me.GrupDersDataGridView.Location = New System.Drawing.Point(1355, 65)
        Me.GrupDersDataGridView.Name = "GrupDersDataGridView"
        Me.GrupDersDataGridView.Size = New System.Drawing.Size(21, 26)
        Me.GrupDersDataGridView.TabIndex = 165
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "DersKodu"
        Me.DataGridViewTextBoxColumn20.HeaderText = "DersKodu"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Tarih"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Tarih"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Saat"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Saat"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "DersAdi"
        Me.DataGridViewTextBoxColumn26.HeaderText = "DersAdi"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn28.HeaderText = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn29.HeaderText = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn31.HeaderText = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn32.HeaderText = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "GrupAdi"
        Me.DataGridViewTextBoxColumn33.HeaderText = "GrupAdi"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Konu"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Konu"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'GrupDersBindingSource
        '
        Me.GrupDersBindingSource.DataMember = "GrupDers"
        Me.GrupDersBindingSource.DataSource = Me.Database3DataSet
        '
        'GrupGeciciDataGridView
        '
        Me.GrupGeciciDataGridView.AllowUserToAddRows = False
        Me.GrupGeciciDataGridView.AutoGenerateColumns = False
        Me.GrupGeciciDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrupGeciciDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47})
        Me.GrupGeciciDataGridView.DataSource = Me.GrupGeciciBindingSource
        Me.GrupGeciciDataGridView.Location = New System.Drawing.Point(1357, 91)
        Me.GrupGeciciDataGridView.Name = "GrupGeciciDataGridView"
        Me.GrupGeciciDataGridView.Size = New System.Drawing.Size(19, 17)
        Me.GrupGeciciDataGridView.TabIndex = 165
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Tarih"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Tarih"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "DersSaati"
        Me.DataGridViewTextBoxColumn38.HeaderText = "DersSaati"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "DersinAdi"
        Me.DataGridViewTextBoxColumn39.HeaderText = "DersinAdi"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Konu"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Konu"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn41.HeaderText = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn42.HeaderText = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn44.HeaderText = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn45.HeaderText = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "Sinifi"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Sinifi"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "Derslik"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Derslik"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'GrupGeciciBindingSource
        '
        Me.GrupGeciciBindingSource.DataMember = "GrupGecici"
        Me.GrupGeciciBindingSource.DataSource = Me.Database3DataSet
        '
        'OgrencilerTableAdapter1
        '
        Me.OgrencilerTableAdapter1.ClearBeforeFill = True
        '
        'DerslerTableAdapter1
        '
        Me.DerslerTableAdapter1.ClearBeforeFill = True
        '
        'GrupDersTableAdapter
        '
        Me.GrupDersTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DanismanRaporTableAdapter = Nothing
        Me.TableAdapterManager.DersKapatmaOgrTableAdapter = Nothing
        Me.TableAdapterManager.DersKapatmaTableAdapter = Nothing
        Me.TableAdapterManager.DerslerTableAdapter = Me.DerslerTableAdapter1
        Me.TableAdapterManager.DigerGelirlerTableAdapter = Nothing
        Me.TableAdapterManager.DigerGiderlerTableAdapter = Nothing
        Me.TableAdapterManager.EOzelTableAdapter = Nothing
        Me.TableAdapterManager.GrupAtamaTableAdapter = Nothing
        Me.TableAdapterManager.GrupBirebirGeciciDersTableAdapter = Nothing
        Me.TableAdapterManager.GrupDersOgrenciTableAdapter = Nothing
        Me.TableAdapterManager.GrupDersOgretmenTableAdapter = Nothing
        Me.TableAdapterManager.GrupDersTableAdapter = Me.GrupDersTableAdapter
        Me.TableAdapterManager.GrupGeciciTableAdapter = Me.GrupGeciciTableAdapter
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
        Me.TableAdapterManager.OgrencilerTableAdapter = Me.OgrencilerTableAdapter1
        Me.TableAdapterManager.OgretmenlerTableAdapter = Nothing
        Me.TableAdapterManager.OgretmenTelTableAdapter = Nothing
        Me.TableAdapterManager.SaatlerTableAdapter = Nothing
        Me.TableAdapterManager.TaksitKalanBorclarTableAdapter = Nothing
        Me.TableAdapterManager.TaksitOdemeleriTableAdapter = Nothing
        Me.TableAdapterManager.TaksitPlanlariTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'GrupGeciciTableAdapter
        '
        Me.GrupGeciciTableAdapter.ClearBeforeFill = True
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(66, 5)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(111, 16)
        Me.Basligimiz.TabIndex = 207
        Me.Basligimiz.Text = "Ogrenci El Listesi"
        Me.Basligimiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(185, 2)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.TabIndex = 205
        Me.Kapat.TabStop = False
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = My.Resources.Resources.PencereUstOrta
        Me.Baslik_Orta.Location = New System.Drawing.Point(42, 3)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(90, 31)
        Me.Baslik_Orta.TabIndex = 206
        Me.Baslik_Orta.TabStop = False
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(131, 3)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabIndex = 204
        Me.Baslik_Sag.TabStop = False
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = My.Resources.Resources.PencereUstSol
        Me.Baslik_Sol.Location = New System.Drawing.Point(2, 3)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.TabIndex = 203
        Me.Baslik_Sol.TabStop = False
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Location = New System.Drawing.Point(3, 606)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.TabIndex = 210
        Me.Zaman.Text = "Label1"
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(0, 604)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabIndex = 211
        Me.Alt_Sol.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox10.Location = New System.Drawing.Point(38, 577)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox10.TabIndex = 227
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox11.Location = New System.Drawing.Point(38, 96)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(7, 481)
        Me.PictureBox11.TabIndex = 226
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox12.Location = New System.Drawing.Point(513, 577)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox12.TabIndex = 225
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox13.Location = New System.Drawing.Point(48, 577)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(465, 10)
        Me.PictureBox13.TabIndex = 224
        Me.PictureBox13.TabStop = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(82, 69)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(209, 18)
        Me.Label11.TabIndex = 220
        Me.Label11.Text = "El Listesi Alinacak Ogrencilerin Secimi"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox14.Location = New System.Drawing.Point(503, 68)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox14.TabIndex = 223
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox15.Location = New System.Drawing.Point(79, 68)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(424, 21)
        Me.PictureBox15.TabIndex = 222
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox16.Location = New System.Drawing.Point(38, 63)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox16.TabIndex = 221
        Me.PictureBox16.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.OgrencilerDataGridView)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Location = New System.Drawing.Point(45, 89)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(478, 491)
        Me.Panel3.TabIndex = 219
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Image = My.Resources.Resources.ikn_sag24
        Me.Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label17.Location = New System.Drawing.Point(172, 387)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(132, 36)
        Me.Label17.TabIndex = 247
        Me.Label17.Text = " Tum Listeyi Sec"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox1.Location = New System.Drawing.Point(547, 347)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox1.TabIndex = 236
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox3.Location = New System.Drawing.Point(547, 96)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(7, 251)
        Me.PictureBox3.TabIndex = 235
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox2.Location = New System.Drawing.Point(992, 347)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox2.TabIndex = 234
        Me.PictureBox2.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox17.Location = New System.Drawing.Point(557, 347)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(435, 10)
        Me.PictureBox17.TabIndex = 233
        Me.PictureBox17.TabStop = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(591, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(176, 18)
        Me.Label9.TabIndex = 229
        Me.Label9.Text = "Secilen Ogrenciler"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox18.Location = New System.Drawing.Point(982, 68)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox18.TabIndex = 232
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox19.Location = New System.Drawing.Point(588, 68)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(394, 21)
        Me.PictureBox19.TabIndex = 231
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox20.Location = New System.Drawing.Point(547, 63)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox20.TabIndex = 230
        Me.PictureBox20.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.DataGridView1)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(554, 89)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(448, 261)
        Me.Panel2.TabIndex = 228
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(43, 230)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(360, 24)
        Me.Label19.TabIndex = 249
        Me.Label19.Text = "Secimini Kaldirmak Istediginiz Ogrencinin Uzerine CIFT TIKLAYIN."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Image = My.Resources.Resources.ikn_iptal24
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(140, 195)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(166, 30)
        Me.Label16.TabIndex = 248
        Me.Label16.Text = "       Tum Listeyi Temizle"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox4.Location = New System.Drawing.Point(547, 577)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox4.TabIndex = 245
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox5.Location = New System.Drawing.Point(547, 396)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(7, 181)
        Me.PictureBox5.TabIndex = 244
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox6.Location = New System.Drawing.Point(992, 577)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox6.TabIndex = 243
        Me.PictureBox6.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox21.Location = New System.Drawing.Point(557, 577)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(435, 10)
        Me.PictureBox21.TabIndex = 242
        Me.PictureBox21.TabStop = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(621, 369)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(180, 18)
        Me.Label12.TabIndex = 238
        Me.Label12.Text = "Yazdirma ve Rapor Secenekleri"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox22.Location = New System.Drawing.Point(982, 368)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox22.TabIndex = 241
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox23.Location = New System.Drawing.Point(588, 368)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(394, 21)
        Me.PictureBox23.TabIndex = 240
        Me.PictureBox23.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox24.Location = New System.Drawing.Point(547, 363)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox24.TabIndex = 239
        Me.PictureBox24.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.CheckBox1)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.RadioButton2)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.RadioButton1)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.CheckBox3)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.DateTimePicker1)
        Me.Panel4.Controls.Add(Me.DateTimePicker2)
        Me.Panel4.Controls.Add(Me.Label69)
        Me.Panel4.Controls.Add(Me.Label68)
        Me.Panel4.Location = New System.Drawing.Point(554, 389)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(448, 189)
        Me.Panel4.TabIndex = 237
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Image = My.Resources.Resources.ikn_excel32
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(270, 133)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 36)
        Me.Label8.TabIndex = 250
        Me.Label8.Text = "          Listeyi Excel e Aktar"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Image = My.Resources.Resources.ikn_yazdir32
        Me.Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.Location = New System.Drawing.Point(270, 94)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(168, 36)
        Me.Label15.TabIndex = 249
        Me.Label15.Text = "          Listeyi Yazdir"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BeklePanel
        '
        Me.BeklePanel.BackColor = System.Drawing.Color.Transparent
        Me.BeklePanel.Controls.Add(Me.BekleResmi)
        Me.BeklePanel.Location = New System.Drawing.Point(439, 234)
        Me.BeklePanel.Name = "BeklePanel"
        Me.BeklePanel.Size = New System.Drawing.Size(162, 162)
        Me.BeklePanel.TabIndex = 246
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
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(1074, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 247
        Me.Label7.Text = "Label7"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(19, 161)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(135, 17)
        Me.CheckBox1.TabIndex = 252
        Me.CheckBox1.Text = "Ogretmen Bilgisini Gizle"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Form23
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1040, 630)
        Me.Controls.Add(Me.BeklePanel)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PictureBox22)
        Me.Controls.Add(Me.PictureBox24)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.GrupGeciciDataGridView)
        Me.Controls.Add(Me.GrupDersDataGridView)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DerslerDataGridView)
        Me.Controls.Add(Me.BilgilerDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form23"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ogrenci El Listesi"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupGeciciDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupGeciciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.BeklePanel.ResumeLayout(False)
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
