<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form47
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.OgretmenTextBox = New System.Windows.Forms.TextBox()
        Me.MuhMakbuzTakipBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.OgrenciTextBox = New System.Windows.Forms.TextBox()
        Me.MuhOgrenciOdemeDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OdemeyiYapan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OdemeyiAlan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PesinKart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MuhOgrenciOdemeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhDersOgrenciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhDersOgrenciTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgrenciTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager()
        Me.MuhMakbuzTakipTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhMakbuzTakipTableAdapter()
        Me.MuhOgrenciOdemeTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciOdemeTableAdapter()
        Me.MuhDersOgrenciDataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DersTarihiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenAdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenSoyadDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DersinAdiDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KonusuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YoklamaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BorcuDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.OdemeTutariTextBox = New System.Windows.Forms.TextBox()
        Me.OdemeTarihiDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.MakbuzNoTextBox = New System.Windows.Forms.TextBox()
        Me.OdemeyiYapanTextBox = New System.Windows.Forms.TextBox()
        Me.OdemeyiAlanTextBox = New System.Windows.Forms.TextBox()
        Me.NotuTextBox = New System.Windows.Forms.TextBox()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.BilgilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BilgilerTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter()
        Me.TableAdapterManager1 = New WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager()
        Me.BilgilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.OGRAD = New System.Windows.Forms.Label()
        Me.OGRSOYAD = New System.Windows.Forms.Label()
        Me.GrupDersOgrenciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrupDersOgrenciTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgrenciTableAdapter()
        Me.GrupDersOgrenciDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TUMDERSLER = New System.Windows.Forms.DataGridView()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.BeklePanel = New System.Windows.Forms.Panel()
        Me.BekleResmi = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        CType(Me.MuhMakbuzTakipBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgrenciOdemeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgrenciOdemeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgrenciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgrenciDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.GrupDersOgrenciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersOgrenciDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TUMDERSLER, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.BeklePanel.SuspendLayout()
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Location = New System.Drawing.Point(351, 416)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(416, 135)
        Me.Panel1.TabIndex = 0
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(309, 99)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 13)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "Label24"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(309, 73)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Label9"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(309, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Label8"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(309, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Label7"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(299, 99)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = ":"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(299, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = ":"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(299, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(10, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = ":"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(299, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(10, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = ":"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label23.Location = New System.Drawing.Point(3, 99)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(298, 13)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "TABLODAKI DERSLERE AIT OGRENCININ KALAN BORCU"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.Location = New System.Drawing.Point(10, 73)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(291, 13)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "TABLODAKI DERSLERE AIT YAPILMIS ODEMELER TOP."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(79, 47)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(222, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "TABLODAKI DERSLERIN TOPLAM TUTARI"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(165, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "TABLODAKI DERS ADEDI"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.Location = New System.Drawing.Point(1232, 609)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(86, 16)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "Ogrenci No"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(106, 14)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 16)
        Me.Label14.TabIndex = 51
        Me.Label14.Text = "Ogrenci"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.Location = New System.Drawing.Point(106, 34)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 16)
        Me.Label15.TabIndex = 52
        Me.Label15.Text = "Sinifi"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.Location = New System.Drawing.Point(1245, 625)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 16)
        Me.Label16.TabIndex = 53
        Me.Label16.Text = "Label16"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.Location = New System.Drawing.Point(205, 14)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 16)
        Me.Label17.TabIndex = 54
        Me.Label17.Text = "Label17"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.Location = New System.Drawing.Point(205, 34)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 16)
        Me.Label18.TabIndex = 55
        Me.Label18.Text = "Label18"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.Location = New System.Drawing.Point(192, 14)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(12, 16)
        Me.Label20.TabIndex = 57
        Me.Label20.Text = ":"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(192, 34)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(12, 16)
        Me.Label21.TabIndex = 58
        Me.Label21.Text = ":"
        '
        'OgretmenTextBox
        '
        Me.OgretmenTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhMakbuzTakipBindingSource, "Ogretmen", True))
        Me.OgretmenTextBox.Location = New System.Drawing.Point(1290, 457)
        Me.OgretmenTextBox.Name = "OgretmenTextBox"
        Me.OgretmenTextBox.Size = New System.Drawing.Size(69, 20)
        Me.OgretmenTextBox.TabIndex = 59
        '
        'MuhMakbuzTakipBindingSource
        '
        Me.MuhMakbuzTakipBindingSource.DataMember = "MuhMakbuzTakip"
        Me.MuhMakbuzTakipBindingSource.DataSource = Me.Database3DataSet
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OgrenciTextBox
        '
        Me.OgrenciTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhMakbuzTakipBindingSource, "Ogrenci", True))
        Me.OgrenciTextBox.Location = New System.Drawing.Point(1212, 458)
        Me.OgrenciTextBox.Name = "OgrenciTextBox"
        Me.OgrenciTextBox.Size = New System.Drawing.Size(72, 20)
        Me.OgrenciTextBox.TabIndex = 60
        '
        'MuhOgrenciOdemeDataGridView
        '
        Me.MuhOgrenciOdemeDataGridView.AllowUserToAddRows = False
        Me.MuhOgrenciOdemeDataGridView.AllowUserToResizeColumns = False
        Me.MuhOgrenciOdemeDataGridView.AllowUserToResizeRows = False
        Me.MuhOgrenciOdemeDataGridView.AutoGenerateColumns = False
        Me.MuhOgrenciOdemeDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.MuhOgrenciOdemeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhOgrenciOdemeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.OdemeyiYapan, Me.OdemeyiAlan, Me.PesinKart})
        Me.MuhOgrenciOdemeDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MuhOgrenciOdemeDataGridView.DataSource = Me.MuhOgrenciOdemeBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.MuhOgrenciOdemeDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.MuhOgrenciOdemeDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.MuhOgrenciOdemeDataGridView.Location = New System.Drawing.Point(23, 147)
        Me.MuhOgrenciOdemeDataGridView.MultiSelect = False
        Me.MuhOgrenciOdemeDataGridView.Name = "MuhOgrenciOdemeDataGridView"
        Me.MuhOgrenciOdemeDataGridView.ReadOnly = True
        Me.MuhOgrenciOdemeDataGridView.RowHeadersVisible = False
        Me.MuhOgrenciOdemeDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MuhOgrenciOdemeDataGridView.Size = New System.Drawing.Size(321, 225)
        Me.MuhOgrenciOdemeDataGridView.TabIndex = 7
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "OdemeTarihi"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Odeme Tarihi"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "OdemeTutari"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Tutar"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "MakbuzNo"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Makbuz No"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'OdemeyiYapan
        '
        Me.OdemeyiYapan.DataPropertyName = "OdemeyiYapan"
        Me.OdemeyiYapan.HeaderText = "Odemeyi Yapan"
        Me.OdemeyiYapan.Name = "OdemeyiYapan"
        Me.OdemeyiYapan.ReadOnly = True
        Me.OdemeyiYapan.Width = 130
        '
        'OdemeyiAlan
        '
        Me.OdemeyiAlan.DataPropertyName = "OdemeyiAlan"
        Me.OdemeyiAlan.HeaderText = "Odemeyi Alan"
        Me.OdemeyiAlan.Name = "OdemeyiAlan"
        Me.OdemeyiAlan.ReadOnly = True
        Me.OdemeyiAlan.Width = 130
        '
        'PesinKart
        '
        Me.PesinKart.DataPropertyName = "PesinKart"
        Me.PesinKart.HeaderText = "Odeme Turu"
        Me.PesinKart.Name = "PesinKart"
        Me.PesinKart.ReadOnly = True
        '
        'MuhOgrenciOdemeBindingSource
        '
        Me.MuhOgrenciOdemeBindingSource.DataMember = "MuhOgrenciOdeme"
        Me.MuhOgrenciOdemeBindingSource.DataSource = Me.Database3DataSet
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
        Me.TableAdapterManager.EOzelTableAdapter = Nothing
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
        Me.TableAdapterManager.MuhDersOgretmenTableAdapter = Nothing
        Me.TableAdapterManager.MuhMakbuzTakipTableAdapter = Nothing
        Me.TableAdapterManager.MuhOgrenciDetayTableAdapter = Nothing
        Me.TableAdapterManager.MuhOgrenciOdemeTableAdapter = Nothing
        Me.TableAdapterManager.MuhOgretmenOdemeTableAdapter = Nothing
        Me.TableAdapterManager.MuhOgretmenUcretleriTableAdapter = Nothing
        Me.TableAdapterManager.NotlarTableAdapter = Nothing
        Me.TableAdapterManager.OgrencilerTableAdapter = Nothing
        Me.TableAdapterManager.OgretmenlerTableAdapter = Nothing
        Me.TableAdapterManager.OgretmenTelTableAdapter = Nothing
        Me.TableAdapterManager.SaatlerTableAdapter = Nothing
        Me.TableAdapterManager.TaksitKalanBorclarTableAdapter = Nothing
        Me.TableAdapterManager.TaksitOdemeleriTableAdapter = Nothing
        Me.TableAdapterManager.TaksitPlanlariTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MuhMakbuzTakipTableAdapter
        '
        Me.MuhMakbuzTakipTableAdapter.ClearBeforeFill = True
        '
        'MuhOgrenciOdemeTableAdapter
        '
        Me.MuhOgrenciOdemeTableAdapter.ClearBeforeFill = True
        '
        'MuhDersOgrenciDataGridView2
        '
        Me.MuhDersOgrenciDataGridView2.AllowUserToAddRows = False
        Me.MuhDersOgrenciDataGridView2.AllowUserToResizeColumns = False
        Me.MuhDersOgrenciDataGridView2.AllowUserToResizeRows = False
        Me.MuhDersOgrenciDataGridView2.AutoGenerateColumns = False
        Me.MuhDersOgrenciDataGridView2.BackgroundColor = System.Drawing.Color.Lavender
        Me.MuhDersOgrenciDataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MuhDersOgrenciDataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhDersOgrenciDataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DersTarihiDataGridViewTextBoxColumn, Me.OgretmenAdDataGridViewTextBoxColumn, Me.OgretmenSoyadDataGridViewTextBoxColumn, Me.DersinAdiDataGridViewTextBoxColumn, Me.KonusuDataGridViewTextBoxColumn, Me.YoklamaDataGridViewTextBoxColumn, Me.BorcuDataGridViewTextBoxColumn})
        Me.MuhDersOgrenciDataGridView2.DataSource = Me.MuhDersOgrenciBindingSource
        Me.MuhDersOgrenciDataGridView2.Location = New System.Drawing.Point(1282, 578)
        Me.MuhDersOgrenciDataGridView2.Name = "MuhDersOgrenciDataGridView2"
        Me.MuhDersOgrenciDataGridView2.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MuhDersOgrenciDataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.MuhDersOgrenciDataGridView2.RowHeadersVisible = False
        Me.MuhDersOgrenciDataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MuhDersOgrenciDataGridView2.Size = New System.Drawing.Size(26, 26)
        Me.MuhDersOgrenciDataGridView2.TabIndex = 61
        '
        'DersTarihiDataGridViewTextBoxColumn
        '
        Me.DersTarihiDataGridViewTextBoxColumn.DataPropertyName = "DersTarihi"
        Me.DersTarihiDataGridViewTextBoxColumn.HeaderText = "Tarih"
        Me.DersTarihiDataGridViewTextBoxColumn.Name = "DersTarihiDataGridViewTextBoxColumn"
        Me.DersTarihiDataGridViewTextBoxColumn.ReadOnly = True
        Me.DersTarihiDataGridViewTextBoxColumn.Width = 80
        '
        'OgretmenAdDataGridViewTextBoxColumn
        '
        Me.OgretmenAdDataGridViewTextBoxColumn.DataPropertyName = "OgretmenAd"
        Me.OgretmenAdDataGridViewTextBoxColumn.HeaderText = "Ogretmen Adi"
        Me.OgretmenAdDataGridViewTextBoxColumn.Name = "OgretmenAdDataGridViewTextBoxColumn"
        Me.OgretmenAdDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OgretmenSoyadDataGridViewTextBoxColumn
        '
        Me.OgretmenSoyadDataGridViewTextBoxColumn.DataPropertyName = "OgretmenSoyad"
        Me.OgretmenSoyadDataGridViewTextBoxColumn.HeaderText = "Ogretmen Soyadi"
        Me.OgretmenSoyadDataGridViewTextBoxColumn.Name = "OgretmenSoyadDataGridViewTextBoxColumn"
        Me.OgretmenSoyadDataGridViewTextBoxColumn.ReadOnly = True
        Me.OgretmenSoyadDataGridViewTextBoxColumn.Width = 115
        '
        'DersinAdiDataGridViewTextBoxColumn
        '
        Me.DersinAdiDataGridViewTextBoxColumn.DataPropertyName = "DersinAdi"
        Me.DersinAdiDataGridViewTextBoxColumn.HeaderText = "Ders"
        Me.DersinAdiDataGridViewTextBoxColumn.Name = "DersinAdiDataGridViewTextBoxColumn"
        Me.DersinAdiDataGridViewTextBoxColumn.ReadOnly = True
        '
        'KonusuDataGridViewTextBoxColumn
        '
        Me.KonusuDataGridViewTextBoxColumn.DataPropertyName = "Konusu"
        Me.KonusuDataGridViewTextBoxColumn.HeaderText = "Konusu"
        Me.KonusuDataGridViewTextBoxColumn.Name = "KonusuDataGridViewTextBoxColumn"
        Me.KonusuDataGridViewTextBoxColumn.ReadOnly = True
        Me.KonusuDataGridViewTextBoxColumn.Width = 90
        '
        'YoklamaDataGridViewTextBoxColumn
        '
        Me.YoklamaDataGridViewTextBoxColumn.DataPropertyName = "Yoklama"
        Me.YoklamaDataGridViewTextBoxColumn.HeaderText = "Yoklama"
        Me.YoklamaDataGridViewTextBoxColumn.Name = "YoklamaDataGridViewTextBoxColumn"
        Me.YoklamaDataGridViewTextBoxColumn.ReadOnly = True
        Me.YoklamaDataGridViewTextBoxColumn.Width = 75
        '
        'BorcuDataGridViewTextBoxColumn
        '
        Me.BorcuDataGridViewTextBoxColumn.DataPropertyName = "Borcu"
        Me.BorcuDataGridViewTextBoxColumn.HeaderText = "Borcu"
        Me.BorcuDataGridViewTextBoxColumn.Name = "BorcuDataGridViewTextBoxColumn"
        Me.BorcuDataGridViewTextBoxColumn.ReadOnly = True
        Me.BorcuDataGridViewTextBoxColumn.Width = 75
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "OgretmenAd"
        Me.DataGridViewTextBoxColumn1.HeaderText = "OgretmenAd"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 120
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "OgretmenSoyad"
        Me.DataGridViewTextBoxColumn2.HeaderText = "OgretmenSoyad"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 140
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DersinAdi"
        Me.DataGridViewTextBoxColumn3.HeaderText = "DersinAdi"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 140
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DersTarihi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "DersTarihi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 110
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Konusu"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Konusu"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 110
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Borcu"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Borcu"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 110
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "DersTarihi"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Ders Tarihi"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 90
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "OgretmenAd"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Ogretmenin Adi"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 105
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Borcu"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Ucret (₺)"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 120
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "DersTarihi"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Ders Tarihi"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 90
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Konusu"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Konusu"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Borcu"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Ucret (₺)"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn22.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Konusu"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Konusu"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Borcu"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Borcu"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "DersinAdi"
        Me.DataGridViewTextBoxColumn26.HeaderText = "DersinAdi"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label56.Location = New System.Drawing.Point(108, 106)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(79, 15)
        Me.Label56.TabIndex = 238
        Me.Label56.Text = "Ders Turu"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(236, 310)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(162, 17)
        Me.CheckBox2.TabIndex = 237
        Me.CheckBox2.Text = "Grup Ders Borclarini Hesapla"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(236, 287)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(154, 17)
        Me.CheckBox1.TabIndex = 236
        Me.CheckBox1.Text = "1-1 Ders Borclarini Hesapla"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(236, 333)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(263, 17)
        Me.RadioButton4.TabIndex = 234
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Sadece Yoklamasi ""GELDI"" Olan Dersleri Hesapla"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(236, 356)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(298, 17)
        Me.RadioButton5.TabIndex = 235
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Hem ""GELDI"" Hem de ""GELMEDI"" Olan Dersleri Hesapla"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label44.Location = New System.Drawing.Point(669, 106)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(79, 15)
        Me.Label44.TabIndex = 225
        Me.Label44.Text = "Kalan (₺)"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label43.Location = New System.Drawing.Point(588, 106)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(80, 15)
        Me.Label43.TabIndex = 224
        Me.Label43.Text = "Odenen (₺)"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(46, 291)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(135, 13)
        Me.Label42.TabIndex = 223
        Me.Label42.Text = ": Borcu Odenmemis Dersler"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(46, 312)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(181, 13)
        Me.Label41.TabIndex = 222
        Me.Label41.Text = ": Borcunun Bir Kismi Odenmis Dersler"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(46, 333)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(121, 13)
        Me.Label40.TabIndex = 221
        Me.Label40.Text = ": Borcu Odenmis Dersler"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(26, 308)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(20, 20)
        Me.Label39.TabIndex = 220
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(26, 329)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 20)
        Me.Label38.TabIndex = 219
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(26, 287)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(20, 20)
        Me.Label31.TabIndex = 218
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(192, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 20)
        Me.Label1.TabIndex = 211
        Me.Label1.Text = "Tablo Baslangic Tarihi"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(192, 72)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 0
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2.Location = New System.Drawing.Point(398, 72)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker2.TabIndex = 1
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label37.Location = New System.Drawing.Point(508, 106)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(79, 15)
        Me.Label37.TabIndex = 216
        Me.Label37.Text = "Tutar (₺)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(398, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 20)
        Me.Label2.TabIndex = 212
        Me.Label2.Text = "Tablo Bitis Tarihi"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label36.Location = New System.Drawing.Point(418, 106)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(89, 15)
        Me.Label36.TabIndex = 215
        Me.Label36.Text = "Konu"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label35.Location = New System.Drawing.Point(318, 106)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(99, 15)
        Me.Label35.TabIndex = 214
        Me.Label35.Text = "Ders"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label34.Location = New System.Drawing.Point(188, 106)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(129, 15)
        Me.Label34.TabIndex = 213
        Me.Label34.Text = "Ogretmen"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label32.Location = New System.Drawing.Point(28, 106)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(79, 15)
        Me.Label32.TabIndex = 212
        Me.Label32.Text = "Ders Tarihi"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column16, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridView1.Location = New System.Drawing.Point(26, 124)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(741, 157)
        Me.DataGridView1.TabIndex = 210
        '
        'Column1
        '
        Me.Column1.HeaderText = "Tarih"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 80
        '
        'Column16
        '
        Me.Column16.HeaderText = "Ders Turu"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.Width = 80
        '
        'Column2
        '
        Me.Column2.HeaderText = "Ogretmen"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 130
        '
        'Column3
        '
        Me.Column3.HeaderText = "Ders"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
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
        Me.Column5.HeaderText = "Tutar"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 80
        '
        'Column6
        '
        Me.Column6.HeaderText = "Yapilan"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 81
        '
        'Column7
        '
        Me.Column7.HeaderText = "Kalan"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 80
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label57.Location = New System.Drawing.Point(106, 54)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(86, 16)
        Me.Label57.TabIndex = 181
        Me.Label57.Text = "Kayit Tarihi"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label58.Location = New System.Drawing.Point(205, 54)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(56, 16)
        Me.Label58.TabIndex = 182
        Me.Label58.Text = "Label58"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label59.Location = New System.Drawing.Point(192, 54)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(12, 16)
        Me.Label59.TabIndex = 183
        Me.Label59.Text = ":"
        '
        'PictureBox22
        '
        Me.PictureBox22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox22.Location = New System.Drawing.Point(23, 16)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(74, 90)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox22.TabIndex = 180
        Me.PictureBox22.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(164, 386)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(10, 13)
        Me.Label30.TabIndex = 17
        Me.Label30.Text = ":"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(164, 409)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(10, 13)
        Me.Label29.TabIndex = 16
        Me.Label29.Text = ":"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(180, 409)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(45, 13)
        Me.Label28.TabIndex = 15
        Me.Label28.Text = "Label28"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(180, 386)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 13)
        Me.Label27.TabIndex = 14
        Me.Label27.Text = "Label27"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label26.Location = New System.Drawing.Point(22, 410)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(136, 13)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "TOPLAM ODEME TUTARI"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label25.Location = New System.Drawing.Point(22, 386)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(129, 13)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "TOPLAM ODEME ADEDI"
        '
        'OdemeTutariTextBox
        '
        Me.OdemeTutariTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciOdemeBindingSource, "OdemeTutari", True))
        Me.OdemeTutariTextBox.Location = New System.Drawing.Point(1220, 535)
        Me.OdemeTutariTextBox.Name = "OdemeTutariTextBox"
        Me.OdemeTutariTextBox.Size = New System.Drawing.Size(64, 20)
        Me.OdemeTutariTextBox.TabIndex = 64
        '
        'OdemeTarihiDateTimePicker
        '
        Me.OdemeTarihiDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MuhOgrenciOdemeBindingSource, "OdemeTarihi", True))
        Me.OdemeTarihiDateTimePicker.Location = New System.Drawing.Point(1212, 484)
        Me.OdemeTarihiDateTimePicker.Name = "OdemeTarihiDateTimePicker"
        Me.OdemeTarihiDateTimePicker.Size = New System.Drawing.Size(64, 20)
        Me.OdemeTarihiDateTimePicker.TabIndex = 217
        '
        'MakbuzNoTextBox
        '
        Me.MakbuzNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciOdemeBindingSource, "MakbuzNo", True))
        Me.MakbuzNoTextBox.Location = New System.Drawing.Point(1282, 483)
        Me.MakbuzNoTextBox.Name = "MakbuzNoTextBox"
        Me.MakbuzNoTextBox.Size = New System.Drawing.Size(77, 20)
        Me.MakbuzNoTextBox.TabIndex = 218
        '
        'OdemeyiYapanTextBox
        '
        Me.OdemeyiYapanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciOdemeBindingSource, "OdemeyiYapan", True))
        Me.OdemeyiYapanTextBox.Location = New System.Drawing.Point(1224, 562)
        Me.OdemeyiYapanTextBox.Name = "OdemeyiYapanTextBox"
        Me.OdemeyiYapanTextBox.Size = New System.Drawing.Size(44, 20)
        Me.OdemeyiYapanTextBox.TabIndex = 219
        '
        'OdemeyiAlanTextBox
        '
        Me.OdemeyiAlanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciOdemeBindingSource, "OdemeyiAlan", True))
        Me.OdemeyiAlanTextBox.Location = New System.Drawing.Point(1212, 509)
        Me.OdemeyiAlanTextBox.Name = "OdemeyiAlanTextBox"
        Me.OdemeyiAlanTextBox.Size = New System.Drawing.Size(72, 20)
        Me.OdemeyiAlanTextBox.TabIndex = 220
        '
        'NotuTextBox
        '
        Me.NotuTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MuhOgrenciOdemeBindingSource, "Notu", True))
        Me.NotuTextBox.Location = New System.Drawing.Point(1290, 510)
        Me.NotuTextBox.Name = "NotuTextBox"
        Me.NotuTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NotuTextBox.TabIndex = 221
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
        Me.TableAdapterManager1.ArsivTableAdapter = Nothing
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.BilgilerTableAdapter = Me.BilgilerTableAdapter
        Me.TableAdapterManager1.BilgiSonTableAdapter = Nothing
        Me.TableAdapterManager1.BranslarTableAdapter = Nothing
        Me.TableAdapterManager1.DersKapatmaSinifTableAdapter = Nothing
        Me.TableAdapterManager1.DersliklerTableAdapter = Nothing
        Me.TableAdapterManager1.DigerGelirTurleriTableAdapter = Nothing
        Me.TableAdapterManager1.DigerGiderTurleriTableAdapter = Nothing
        Me.TableAdapterManager1.KonularTableAdapter = Nothing
        Me.TableAdapterManager1.KullanicilarTableAdapter = Nothing
        Me.TableAdapterManager1.OgrenciSiniflariTableAdapter = Nothing
        Me.TableAdapterManager1.SozlesmelerTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.YetkilerTableAdapter = Nothing
        '
        'BilgilerDataGridView
        '
        Me.BilgilerDataGridView.AutoGenerateColumns = False
        Me.BilgilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BilgilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn19})
        Me.BilgilerDataGridView.DataSource = Me.BilgilerBindingSource
        Me.BilgilerDataGridView.Location = New System.Drawing.Point(1225, 587)
        Me.BilgilerDataGridView.Name = "BilgilerDataGridView"
        Me.BilgilerDataGridView.Size = New System.Drawing.Size(51, 15)
        Me.BilgilerDataGridView.TabIndex = 221
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "BilgiKodu"
        Me.DataGridViewTextBoxColumn11.HeaderText = "BilgiKodu"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Bilgi"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Bilgi"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Controls.Add(Me.Label46)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Controls.Add(Me.Label49)
        Me.Panel2.Controls.Add(Me.Label50)
        Me.Panel2.Controls.Add(Me.Label51)
        Me.Panel2.Controls.Add(Me.Label53)
        Me.Panel2.Controls.Add(Me.Label54)
        Me.Panel2.Controls.Add(Me.Label55)
        Me.Panel2.Location = New System.Drawing.Point(26, 416)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(319, 135)
        Me.Panel2.TabIndex = 222
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(204, 83)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(45, 13)
        Me.Label45.TabIndex = 10
        Me.Label45.Text = "Label45"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(204, 60)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(45, 13)
        Me.Label46.TabIndex = 9
        Me.Label46.Text = "Label46"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(204, 37)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(45, 13)
        Me.Label47.TabIndex = 8
        Me.Label47.Text = "Label47"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(198, 83)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(10, 13)
        Me.Label49.TabIndex = 6
        Me.Label49.Text = ":"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(198, 60)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(10, 13)
        Me.Label50.TabIndex = 5
        Me.Label50.Text = ":"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(198, 37)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(10, 13)
        Me.Label51.TabIndex = 4
        Me.Label51.Text = ":"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label53.Location = New System.Drawing.Point(73, 83)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(130, 13)
        Me.Label53.TabIndex = 2
        Me.Label53.Text = "KALAN TOPLAM BORCU"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label54.Location = New System.Drawing.Point(3, 60)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(200, 13)
        Me.Label54.TabIndex = 1
        Me.Label54.Text = "YAPTIGI TUM ODEMELERIN TOPLAMI"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label55.Location = New System.Drawing.Point(1, 37)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(202, 13)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "YAZILMIS TUM DERSLERININ TUTARI"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label48.Location = New System.Drawing.Point(26, 390)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(319, 23)
        Me.Label48.TabIndex = 223
        Me.Label48.Text = "GENEL BORC BILGILERI"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label52.Location = New System.Drawing.Point(351, 390)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(416, 23)
        Me.Label52.TabIndex = 224
        Me.Label52.Text = "TABLODAKI DERSLERE AIT BORC BILGILERI"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OGRAD
        '
        Me.OGRAD.AutoSize = True
        Me.OGRAD.Location = New System.Drawing.Point(1213, 443)
        Me.OGRAD.Name = "OGRAD"
        Me.OGRAD.Size = New System.Drawing.Size(46, 13)
        Me.OGRAD.TabIndex = 226
        Me.OGRAD.Text = "OGRAD"
        '
        'OGRSOYAD
        '
        Me.OGRSOYAD.AutoSize = True
        Me.OGRSOYAD.Location = New System.Drawing.Point(1257, 441)
        Me.OGRSOYAD.Name = "OGRSOYAD"
        Me.OGRSOYAD.Size = New System.Drawing.Size(68, 13)
        Me.OGRSOYAD.TabIndex = 227
        Me.OGRSOYAD.Text = "OGRSOYAD"
        '
        'GrupDersOgrenciBindingSource
        '
        Me.GrupDersOgrenciBindingSource.DataMember = "GrupDersOgrenci"
        Me.GrupDersOgrenciBindingSource.DataSource = Me.Database3DataSet
        '
        'GrupDersOgrenciTableAdapter
        '
        Me.GrupDersOgrenciTableAdapter.ClearBeforeFill = True
        '
        'GrupDersOgrenciDataGridView
        '
        Me.GrupDersOgrenciDataGridView.AllowUserToAddRows = False
        Me.GrupDersOgrenciDataGridView.AutoGenerateColumns = False
        Me.GrupDersOgrenciDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrupDersOgrenciDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40})
        Me.GrupDersOgrenciDataGridView.DataSource = Me.GrupDersOgrenciBindingSource
        Me.GrupDersOgrenciDataGridView.Location = New System.Drawing.Point(1324, 532)
        Me.GrupDersOgrenciDataGridView.Name = "GrupDersOgrenciDataGridView"
        Me.GrupDersOgrenciDataGridView.Size = New System.Drawing.Size(20, 37)
        Me.GrupDersOgrenciDataGridView.TabIndex = 227
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Tarih"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Tarih"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "DersAdi"
        Me.DataGridViewTextBoxColumn29.HeaderText = "DersAdi"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Borcu"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Borcu"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Konu"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Konu"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "OgretmenAd"
        Me.DataGridViewTextBoxColumn38.HeaderText = "OgretmenAd"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "OgretmenSoyad"
        Me.DataGridViewTextBoxColumn39.HeaderText = "OgretmenSoyad"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'TUMDERSLER
        '
        Me.TUMDERSLER.AllowUserToAddRows = False
        Me.TUMDERSLER.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TUMDERSLER.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15})
        Me.TUMDERSLER.Location = New System.Drawing.Point(1284, 532)
        Me.TUMDERSLER.Name = "TUMDERSLER"
        Me.TUMDERSLER.Size = New System.Drawing.Size(34, 36)
        Me.TUMDERSLER.TabIndex = 228
        '
        'Column8
        '
        Me.Column8.HeaderText = "Tarih"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = "OgretmenAd"
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        Me.Column10.HeaderText = "OgretmenSoyad"
        Me.Column10.Name = "Column10"
        '
        'Column11
        '
        Me.Column11.HeaderText = "Ders"
        Me.Column11.Name = "Column11"
        '
        'Column12
        '
        Me.Column12.HeaderText = "Konu"
        Me.Column12.Name = "Column12"
        '
        'Column13
        '
        Me.Column13.HeaderText = "Yoklama"
        Me.Column13.Name = "Column13"
        '
        'Column14
        '
        Me.Column14.HeaderText = "Borc"
        Me.Column14.Name = "Column14"
        '
        'Column15
        '
        Me.Column15.HeaderText = "DersTuru"
        Me.Column15.Name = "Column15"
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
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.IslemGecmisiOgrenciYeniTableAdapter = Me.IslemGecmisiOgrenciYeniTableAdapter
        Me.TableAdapterManager2.IslemGecmisiOgretmenYeniTableAdapter = Nothing
        Me.TableAdapterManager2.SilinenOgrencilerTableAdapter = Nothing
        Me.TableAdapterManager2.SilinenOgretmenlerTableAdapter = Nothing
        Me.TableAdapterManager2.UcretHatirlaBirebirTableAdapter = Nothing
        Me.TableAdapterManager2.UcretHatirlaGrupOgretmenTableAdapter = Nothing
        Me.TableAdapterManager2.UcretHatirlaGrupTableAdapter = Nothing
        Me.TableAdapterManager2.UpdateOrder = WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager2.YanBranslarTableAdapter = Nothing
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(63, 2)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(156, 16)
        Me.Basligimiz.TabIndex = 234
        Me.Basligimiz.Text = "Ogrenci Odeme Islemleri"
        Me.Basligimiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Soru
        '
        Me.Soru.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Soru.Image = My.Resources.Resources.PencereButonSoruPasif
        Me.Soru.Location = New System.Drawing.Point(182, 17)
        Me.Soru.Name = "Soru"
        Me.Soru.Size = New System.Drawing.Size(14, 14)
        Me.Soru.TabIndex = 232
        Me.Soru.TabStop = False
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(182, -1)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.TabIndex = 231
        Me.Kapat.TabStop = False
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = My.Resources.Resources.PencereUstOrta
        Me.Baslik_Orta.Location = New System.Drawing.Point(39, 0)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(90, 31)
        Me.Baslik_Orta.TabIndex = 233
        Me.Baslik_Orta.TabStop = False
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(128, 0)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabIndex = 230
        Me.Baslik_Sag.TabStop = False
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = My.Resources.Resources.PencereUstSol
        Me.Baslik_Sol.Location = New System.Drawing.Point(-1, 0)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.TabIndex = 229
        Me.Baslik_Sol.TabStop = False
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Location = New System.Drawing.Point(8, 688)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.TabIndex = 235
        Me.Zaman.Text = "Label1"
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(5, 686)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabIndex = 236
        Me.Alt_Sol.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox13.Location = New System.Drawing.Point(11, 663)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox13.TabIndex = 301
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox14.Location = New System.Drawing.Point(11, 87)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(7, 576)
        Me.PictureBox14.TabIndex = 300
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox15.Location = New System.Drawing.Point(376, 663)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox15.TabIndex = 299
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox16.Location = New System.Drawing.Point(21, 663)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(355, 10)
        Me.PictureBox16.TabIndex = 298
        Me.PictureBox16.TabStop = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(57, 60)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(222, 18)
        Me.Label19.TabIndex = 294
        Me.Label19.Text = "Yeni Odeme Alma ve Odeme Gecmisi"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox17.Location = New System.Drawing.Point(366, 59)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox17.TabIndex = 297
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox18.Location = New System.Drawing.Point(52, 59)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(314, 21)
        Me.PictureBox18.TabIndex = 296
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox19.Location = New System.Drawing.Point(11, 54)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox19.TabIndex = 295
        Me.PictureBox19.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Panel3)
        Me.Panel4.Controls.Add(Me.Label67)
        Me.Panel4.Controls.Add(Me.Label33)
        Me.Panel4.Controls.Add(Me.Label66)
        Me.Panel4.Controls.Add(Me.Label63)
        Me.Panel4.Controls.Add(Me.Label62)
        Me.Panel4.Controls.Add(Me.Label61)
        Me.Panel4.Controls.Add(Me.Label60)
        Me.Panel4.Controls.Add(Me.Label57)
        Me.Panel4.Controls.Add(Me.PictureBox22)
        Me.Panel4.Controls.Add(Me.Label58)
        Me.Panel4.Controls.Add(Me.Label59)
        Me.Panel4.Controls.Add(Me.MuhOgrenciOdemeDataGridView)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Controls.Add(Me.Label30)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Controls.Add(Me.Label25)
        Me.Panel4.Controls.Add(Me.Label28)
        Me.Panel4.Controls.Add(Me.Label26)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.Label27)
        Me.Panel4.Location = New System.Drawing.Point(18, 80)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(368, 586)
        Me.Panel4.TabIndex = 293
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label68)
        Me.Panel3.Controls.Add(Me.DateTimePicker3)
        Me.Panel3.Controls.Add(Me.Label69)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.ComboBox1)
        Me.Panel3.Controls.Add(Me.Label70)
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Controls.Add(Me.Label71)
        Me.Panel3.Controls.Add(Me.TextBox3)
        Me.Panel3.Controls.Add(Me.Label72)
        Me.Panel3.Controls.Add(Me.TextBox4)
        Me.Panel3.Controls.Add(Me.RadioButton6)
        Me.Panel3.Controls.Add(Me.RadioButton7)
        Me.Panel3.Controls.Add(Me.RadioButton8)
        Me.Panel3.Controls.Add(Me.CheckBox3)
        Me.Panel3.Controls.Add(Me.CheckBox4)
        Me.Panel3.Controls.Add(Me.Label73)
        Me.Panel3.Controls.Add(Me.Label74)
        Me.Panel3.Location = New System.Drawing.Point(23, 147)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(321, 290)
        Me.Panel3.TabIndex = 340
        Me.Panel3.Visible = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(10, 14)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(100, 13)
        Me.Label68.TabIndex = 341
        Me.Label68.Text = "Odeme Tarihi"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Location = New System.Drawing.Point(120, 10)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(185, 20)
        Me.DateTimePicker3.TabIndex = 342
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(10, 44)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(100, 13)
        Me.Label69.TabIndex = 343
        Me.Label69.Text = "Odeme Tutari (₺)"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(120, 40)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        Me.TextBox1.TabIndex = 344
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99"})
        Me.ComboBox1.Location = New System.Drawing.Point(250, 40)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(55, 21)
        Me.ComboBox1.TabIndex = 345
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(10, 74)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(100, 13)
        Me.Label70.TabIndex = 346
        Me.Label70.Text = "Odemeyi Yapan"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(120, 70)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(185, 20)
        Me.TextBox2.TabIndex = 347
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(10, 104)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(100, 13)
        Me.Label71.TabIndex = 348
        Me.Label71.Text = "Odemeyi Alan"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(120, 100)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(185, 20)
        Me.TextBox3.TabIndex = 349
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(10, 134)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(100, 13)
        Me.Label72.TabIndex = 350
        Me.Label72.Text = "Aciklama"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(120, 130)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(185, 50)
        Me.TextBox4.TabIndex = 351
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Checked = True
        Me.RadioButton6.Location = New System.Drawing.Point(120, 186)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton6.TabIndex = 352
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "NAKIT"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(180, 186)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(70, 17)
        Me.RadioButton7.TabIndex = 353
        Me.RadioButton7.Text = "K.KARTI"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(255, 186)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(50, 17)
        Me.RadioButton8.TabIndex = 354
        Me.RadioButton8.Text = "EFT"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(120, 210)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(95, 17)
        Me.CheckBox3.TabIndex = 355
        Me.CheckBox3.Text = "Makbuz Yazdir"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(215, 210)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(90, 17)
        Me.CheckBox4.TabIndex = 356
        Me.CheckBox4.Text = "Fatura Yazdir"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(10, 238)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(145, 40)
        Me.Label73.TabIndex = 357
        Me.Label73.Text = "ODEMEYI KAYDET"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(160, 238)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(145, 40)
        Me.Label74.TabIndex = 358
        Me.Label74.Text = "VAZGEC"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Image = My.Resources.Resources.fatura32
        Me.Label67.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label67.Location = New System.Drawing.Point(26, 532)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(155, 40)
        Me.Label67.TabIndex = 336
        Me.Label67.Text = "          Fatura Yazdir"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Image = My.Resources.Resources.ikn_para32
        Me.Label33.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.Location = New System.Drawing.Point(109, 76)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(235, 30)
        Me.Label33.TabIndex = 311
        Me.Label33.Text = "YENI ODEME AL"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Image = My.Resources.Resources.ikn_birebir32
        Me.Label66.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label66.Location = New System.Drawing.Point(23, 109)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(321, 36)
        Me.Label66.TabIndex = 317
        Me.Label66.Text = "          Ogrencinin Kayit Bilgilerine Gozat"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Image = My.Resources.Resources.ikn_sil_dosya32
        Me.Label63.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label63.Location = New System.Drawing.Point(186, 487)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(155, 40)
        Me.Label63.TabIndex = 315
        Me.Label63.Text = "          Odemeyi Sil"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Image = My.Resources.Resources.ikn_fatura32
        Me.Label62.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label62.Location = New System.Drawing.Point(26, 487)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(155, 40)
        Me.Label62.TabIndex = 314
        Me.Label62.Text = "          Makbuz Yazdir"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Image = My.Resources.Resources.ikn_yazdir32
        Me.Label61.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label61.Location = New System.Drawing.Point(186, 442)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(155, 40)
        Me.Label61.TabIndex = 313
        Me.Label61.Text = "          Tabloyu Yazdir"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Image = My.Resources.Resources.ikn_excel32
        Me.Label60.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label60.Location = New System.Drawing.Point(26, 442)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(155, 40)
        Me.Label60.TabIndex = 312
        Me.Label60.Text = "          Excel'e Aktar"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox1.Location = New System.Drawing.Point(392, 663)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox1.TabIndex = 310
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox2.Location = New System.Drawing.Point(392, 87)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(7, 576)
        Me.PictureBox2.TabIndex = 309
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox3.Location = New System.Drawing.Point(1177, 663)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox3.TabIndex = 308
        Me.PictureBox3.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox7.Location = New System.Drawing.Point(402, 663)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(775, 10)
        Me.PictureBox7.TabIndex = 307
        Me.PictureBox7.TabStop = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(438, 60)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(295, 18)
        Me.Label12.TabIndex = 303
        Me.Label12.Text = "Ogrencinin Ders Tablosu ve Borc Bilgisi"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox8.Location = New System.Drawing.Point(1167, 59)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox8.TabIndex = 306
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox9.Location = New System.Drawing.Point(433, 59)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(734, 21)
        Me.PictureBox9.TabIndex = 305
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox10.Location = New System.Drawing.Point(392, 54)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox10.TabIndex = 304
        Me.PictureBox10.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label65)
        Me.Panel5.Controls.Add(Me.Label64)
        Me.Panel5.Controls.Add(Me.Label56)
        Me.Panel5.Controls.Add(Me.DataGridView1)
        Me.Panel5.Controls.Add(Me.CheckBox2)
        Me.Panel5.Controls.Add(Me.Label32)
        Me.Panel5.Controls.Add(Me.CheckBox1)
        Me.Panel5.Controls.Add(Me.Label34)
        Me.Panel5.Controls.Add(Me.RadioButton4)
        Me.Panel5.Controls.Add(Me.Label35)
        Me.Panel5.Controls.Add(Me.RadioButton5)
        Me.Panel5.Controls.Add(Me.Label36)
        Me.Panel5.Controls.Add(Me.Label44)
        Me.Panel5.Controls.Add(Me.Label43)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.Label42)
        Me.Panel5.Controls.Add(Me.Label37)
        Me.Panel5.Controls.Add(Me.Label41)
        Me.Panel5.Controls.Add(Me.DateTimePicker2)
        Me.Panel5.Controls.Add(Me.Label40)
        Me.Panel5.Controls.Add(Me.Label39)
        Me.Panel5.Controls.Add(Me.DateTimePicker1)
        Me.Panel5.Controls.Add(Me.Label38)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Controls.Add(Me.Label31)
        Me.Panel5.Controls.Add(Me.Label48)
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.Panel5.Controls.Add(Me.Label52)
        Me.Panel5.Controls.Add(Me.Panel1)
        Me.Panel5.Location = New System.Drawing.Point(399, 80)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(788, 586)
        Me.Panel5.TabIndex = 302
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Image = My.Resources.Resources.ikn_excel32
        Me.Label65.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label65.Location = New System.Drawing.Point(542, 336)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(225, 40)
        Me.Label65.TabIndex = 317
        Me.Label65.Text = "          Tabloyu Excel'e Aktar"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Image = My.Resources.Resources.ikn_kontrol32
        Me.Label64.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label64.Location = New System.Drawing.Point(542, 287)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(225, 40)
        Me.Label64.TabIndex = 316
        Me.Label64.Text = "          Ogrencinin TUM DERSLERINI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          Tabloya Doldur"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BeklePanel
        '
        Me.BeklePanel.BackColor = System.Drawing.Color.Transparent
        Me.BeklePanel.Controls.Add(Me.BekleResmi)
        Me.BeklePanel.Location = New System.Drawing.Point(518, 272)
        Me.BeklePanel.Name = "BeklePanel"
        Me.BeklePanel.Size = New System.Drawing.Size(162, 162)
        Me.BeklePanel.TabIndex = 311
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
        'Form47
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1198, 707)
        Me.Controls.Add(Me.BeklePanel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Soru)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.TUMDERSLER)
        Me.Controls.Add(Me.GrupDersOgrenciDataGridView)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.OGRSOYAD)
        Me.Controls.Add(Me.OGRAD)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.MuhDersOgrenciDataGridView2)
        Me.Controls.Add(Me.BilgilerDataGridView)
        Me.Controls.Add(Me.NotuTextBox)
        Me.Controls.Add(Me.OdemeyiAlanTextBox)
        Me.Controls.Add(Me.OdemeyiYapanTextBox)
        Me.Controls.Add(Me.MakbuzNoTextBox)
        Me.Controls.Add(Me.OdemeTarihiDateTimePicker)
        Me.Controls.Add(Me.OdemeTutariTextBox)
        Me.Controls.Add(Me.OgrenciTextBox)
        Me.Controls.Add(Me.OgretmenTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form47"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ogrenci Odeme Islemleri"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.MuhMakbuzTakipBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgrenciOdemeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgrenciOdemeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgrenciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgrenciDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.GrupDersOgrenciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgrenciDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TUMDERSLER, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IslemGecmisiOgrenciYeniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.BeklePanel.ResumeLayout(False)
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents OgretmenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MuhMakbuzTakipBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgrenciTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OdemeyiYapan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OdemeyiAlan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PesinKart As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MuhOgrenciOdemeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MuhDersOgrenciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MuhDersOgrenciTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgrenciTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager
    Friend WithEvents MuhDersOgrenciDataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DersTarihiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgretmenAdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgretmenSoyadDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DersinAdiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KonusuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YoklamaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BorcuDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents BilgilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BilgilerTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter
    Friend WithEvents TableAdapterManager1 As WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents BilgilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents GrupDersOgrenciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GrupDersOgrenciTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgrenciTableAdapter
    Friend WithEvents GrupDersOgrenciDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Database1DataSet As WindowsApplication1.Database1DataSet
    Friend WithEvents IslemGecmisiOgrenciYeniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterManager2 As WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Soru As System.Windows.Forms.PictureBox
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
End Class
