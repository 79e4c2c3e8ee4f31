Partial Class Form104
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrupDersOgretmenDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.GrupDersOgretmenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.DerslerDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DerslerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrupDersOgretmenTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgretmenTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager()
        Me.DerslerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter()
        Me.OgrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgrencilerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter()
        Me.OgrencilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrupDersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrupDersTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersTableAdapter()
        Me.GrupDersDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MuhDersOgretmenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhDersOgretmenTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter()
        Me.MuhDersOgretmenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVGrupDers = New System.Windows.Forms.DataGridView()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVGrupDersOgretmen = New System.Windows.Forms.DataGridView()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGVGecici = New System.Windows.Forms.DataGridView()
        Me.Column47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrupDersOgrenciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrupDersOgrenciTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgrenciTableAdapter()
        Me.GrupDersOgrenciDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Soru = New System.Windows.Forms.PictureBox()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.BeklePanel = New System.Windows.Forms.Panel()
        Me.BekleResmi = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVGrupDers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVGrupDersOgretmen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGVGecici, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersOgrenciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrupDersOgrenciDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BeklePanel.SuspendLayout()
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(66, 404)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(247, 13)
        Me.Label9.TabIndex = 243
        Me.Label9.Text = ": Ogretmenin Hedef Tarihte Baska Bir 1-1 Dersi Var"
        'Label16
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(46, 400)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 20)
        Me.Label16.TabIndex = 242
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(66, 383)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(255, 13)
        Me.Label58.TabIndex = 241
        Me.Label58.Text = ": Ogretmenin Hedef Tarihte Baska Bir Grup Dersi Var"
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(66, 425)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(242, 13)
        Me.Label59.TabIndex = 240
        Me.Label59.Text = ": Hedef Tarihte Gruba Yazilmis Baska Bir Ders Var"
        'Label61
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Location = New System.Drawing.Point(46, 421)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(20, 20)
        Me.Label61.TabIndex = 239
        'Label132
        Me.Label132.BackColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.Label132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label132.Location = New System.Drawing.Point(46, 379)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(20, 20)
        Me.Label132.TabIndex = 238
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(43, 357)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(246, 13)
        Me.Label6.TabIndex = 230
        Me.Label6.Text = "Kopyalanmasi Uygun Olmayan Ders Turleri"
        'Label5
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(237, 33)
        Me.Label5.TabIndex = 229
        Me.Label5.Text = "Label5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label3
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(237, 33)
        Me.Label3.TabIndex = 228
        Me.Label3.Text = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(75, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 13)
        Me.Label4.TabIndex = 227
        Me.Label4.Text = "HEDEF HAFTA"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(118, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 16)
        Me.Label1.TabIndex = 226
        Me.Label1.Text = "Label1"
        'Label213
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label213.Location = New System.Drawing.Point(6, 5)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(80, 16)
        Me.Label213.TabIndex = 223
        Me.Label213.Text = "GRUP ADI"
        'DGV1
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeColumns = False
        Me.DGV1.AllowUserToResizeRows = False
        Me.DGV1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column5})
        Me.DGV1.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DGV1.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DGV1.Location = New System.Drawing.Point(46, 65)
        Me.DGV1.MultiSelect = False
        Me.DGV1.Name = "DGV1"
        Me.DGV1.ReadOnly = True
        Me.DGV1.RowHeadersVisible = False
        Me.DGV1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV1.Size = New System.Drawing.Size(550, 243)
        Me.DGV1.StandardTab = True
        Me.DGV1.TabIndex = 220
        Me.DGV1.TabStop = False
        'Column1
        Me.Column1.HeaderText = "Sec"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column1.Width = 40
        'Column2
        Me.Column2.HeaderText = "Ders Adi"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        'Column3
        Me.Column3.HeaderText = "Tarih"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 80
        'Column4
        Me.Column4.HeaderText = "Saat"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 70
        'Column8
        Me.Column8.HeaderText = "Ogretmen Adi"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 120
        'Column9
        Me.Column9.HeaderText = "Ogretmen Soyadi"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 120
        'Column10
        Me.Column10.HeaderText = "DersKodu"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        'Column11
        Me.Column11.HeaderText = "SaatNo"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.Width = 150
        'Column12
        Me.Column12.HeaderText = "Konu"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        'Column13
        Me.Column13.HeaderText = "OgretmenAlacak"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Width = 150
        'Column5
        Me.Column5.HeaderText = "OgrtmnKd"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        'GrupDersOgretmenDataGridView
        Me.GrupDersOgretmenDataGridView.AllowUserToAddRows = False
        Me.GrupDersOgretmenDataGridView.AutoGenerateColumns = False
        Me.GrupDersOgretmenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrupDersOgretmenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.GrupDersOgretmenDataGridView.DataSource = Me.GrupDersOgretmenBindingSource
        Me.GrupDersOgretmenDataGridView.Location = New System.Drawing.Point(1289, 181)
        Me.GrupDersOgretmenDataGridView.Name = "GrupDersOgretmenDataGridView"
        Me.GrupDersOgretmenDataGridView.Size = New System.Drawing.Size(22, 23)
        Me.GrupDersOgretmenDataGridView.TabIndex = 225
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "DersKodu"
        Me.DataGridViewTextBoxColumn1.HeaderText = "DersKodu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Tarih"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Tarih"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        'DataGridViewTextBoxColumn3
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Saat"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Saat"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        'DataGridViewTextBoxColumn4
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn4.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        'DataGridViewTextBoxColumn5
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DersAdi"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DersAdi"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        'DataGridViewTextBoxColumn6
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "GrupAdi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "GrupAdi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        'DataGridViewTextBoxColumn7
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "GrupKodu"
        Me.DataGridViewTextBoxColumn7.HeaderText = "GrupKodu"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        'DataGridViewTextBoxColumn8
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Alacagi"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Alacagi"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        'DataGridViewTextBoxColumn9
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "OgretmenKodu"
        Me.DataGridViewTextBoxColumn9.HeaderText = "OgretmenKodu"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        'DataGridViewTextBoxColumn10
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "OgretmenAd"
        Me.DataGridViewTextBoxColumn10.HeaderText = "OgretmenAd"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        'DataGridViewTextBoxColumn11
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "OgretmenSoyad"
        Me.DataGridViewTextBoxColumn11.HeaderText = "OgretmenSoyad"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        'DataGridViewTextBoxColumn12
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Konu"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Konu"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        'GrupDersOgretmenBindingSource
        Me.GrupDersOgretmenBindingSource.DataMember = "GrupDersOgretmen"
        Me.GrupDersOgretmenBindingSource.DataSource = Me.Database3DataSet
        'Database3DataSet
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'DerslerDataGridView
        Me.DerslerDataGridView.AllowUserToAddRows = False
        Me.DerslerDataGridView.AutoGenerateColumns = False
        Me.DerslerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DerslerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26})
        Me.DerslerDataGridView.DataSource = Me.DerslerBindingSource
        Me.DerslerDataGridView.Location = New System.Drawing.Point(1289, 126)
        Me.DerslerDataGridView.Name = "DerslerDataGridView"
        Me.DerslerDataGridView.Size = New System.Drawing.Size(15, 16)
        Me.DerslerDataGridView.TabIndex = 225
        'DataGridViewTextBoxColumn13
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "DersTarihi"
        Me.DataGridViewTextBoxColumn13.HeaderText = "DersTarihi"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        'DataGridViewTextBoxColumn14
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn14.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        'DataGridViewTextBoxColumn15
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn15.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        'DataGridViewTextBoxColumn16
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn16.HeaderText = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        'DataGridViewTextBoxColumn17
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn17.HeaderText = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        'DataGridViewTextBoxColumn18
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn18.HeaderText = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        'DataGridViewTextBoxColumn19
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn19.HeaderText = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        'DataGridViewTextBoxColumn20
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Konu"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Konu"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        'DataGridViewTextBoxColumn21
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn21.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        'DataGridViewTextBoxColumn22
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "DersSaati"
        Me.DataGridViewTextBoxColumn22.HeaderText = "DersSaati"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        'DataGridViewTextBoxColumn23
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "OgrencininSinifi"
        Me.DataGridViewTextBoxColumn23.HeaderText = "OgrencininSinifi"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        'DataGridViewTextBoxColumn24
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "DersinSinifi"
        Me.DataGridViewTextBoxColumn24.HeaderText = "DersinSinifi"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        'DataGridViewTextBoxColumn25
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        'DataGridViewTextBoxColumn26
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "DersinAdi"
        Me.DataGridViewTextBoxColumn26.HeaderText = "DersinAdi"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        'DerslerBindingSource
        Me.DerslerBindingSource.DataMember = "Dersler"
        Me.DerslerBindingSource.DataSource = Me.Database3DataSet
        'GrupDersOgretmenTableAdapter
        Me.GrupDersOgretmenTableAdapter.ClearBeforeFill = True
        'TableAdapterManager
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DanismanRaporTableAdapter = Nothing
        Me.TableAdapterManager.DersKapatmaOgrTableAdapter = Nothing
        Me.TableAdapterManager.DersKapatmaTableAdapter = Nothing
        Me.TableAdapterManager.DerslerTableAdapter = Me.DerslerTableAdapter
        Me.TableAdapterManager.DigerGelirlerTableAdapter = Nothing
        Me.TableAdapterManager.DigerGiderlerTableAdapter = Nothing
        Me.TableAdapterManager.EOzelTableAdapter = Nothing
        Me.TableAdapterManager.GrupAtamaTableAdapter = Nothing
        Me.TableAdapterManager.GrupBirebirGeciciDersTableAdapter = Nothing
        Me.TableAdapterManager.GrupDersOgrenciTableAdapter = Nothing
        Me.TableAdapterManager.GrupDersOgretmenTableAdapter = Me.GrupDersOgretmenTableAdapter
        Me.TableAdapterManager.GrupDersTableAdapter = Nothing
        Me.TableAdapterManager.GrupGeciciTableAdapter = Nothing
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
        Me.TableAdapterManager.OgrencilerTableAdapter = Nothing
        Me.TableAdapterManager.OgretmenlerTableAdapter = Nothing
        Me.TableAdapterManager.OgretmenTelTableAdapter = Nothing
        Me.TableAdapterManager.SaatlerTableAdapter = Nothing
        Me.TableAdapterManager.TaksitKalanBorclarTableAdapter = Nothing
        Me.TableAdapterManager.TaksitOdemeleriTableAdapter = Nothing
        Me.TableAdapterManager.TaksitPlanlariTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        'DerslerTableAdapter
        Me.DerslerTableAdapter.ClearBeforeFill = True
        'OgrencilerBindingSource
        Me.OgrencilerBindingSource.DataMember = "Ogrenciler"
        Me.OgrencilerBindingSource.DataSource = Me.Database3DataSet
        'OgrencilerTableAdapter
        Me.OgrencilerTableAdapter.ClearBeforeFill = True
        'OgrencilerDataGridView
        Me.OgrencilerDataGridView.AllowUserToAddRows = False
        Me.OgrencilerDataGridView.AutoGenerateColumns = False
        Me.OgrencilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgrencilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39})
        Me.OgrencilerDataGridView.DataSource = Me.OgrencilerBindingSource
        Me.OgrencilerDataGridView.Location = New System.Drawing.Point(1296, 301)
        Me.OgrencilerDataGridView.Name = "OgrencilerDataGridView"
        Me.OgrencilerDataGridView.Size = New System.Drawing.Size(17, 21)
        Me.OgrencilerDataGridView.TabIndex = 225
        'DataGridViewTextBoxColumn27
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn27.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        'DataGridViewTextBoxColumn28
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Adi"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Adi"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        'DataGridViewTextBoxColumn29
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Soyadi"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Soyadi"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        'DataGridViewTextBoxColumn30
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Sinifi"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Sinifi"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        'DataGridViewTextBoxColumn31
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "DersHakki"
        Me.DataGridViewTextBoxColumn31.HeaderText = "DersHakki"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        'DataGridViewTextBoxColumn32
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "CezaBaslangic"
        Me.DataGridViewTextBoxColumn32.HeaderText = "CezaBaslangic"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        'DataGridViewTextBoxColumn33
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "CezaBitis"
        Me.DataGridViewTextBoxColumn33.HeaderText = "CezaBitis"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        'DataGridViewTextBoxColumn34
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "AldigiDers"
        Me.DataGridViewTextBoxColumn34.HeaderText = "AldigiDers"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        'DataGridViewTextBoxColumn35
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "IleriTarihDersSiniri"
        Me.DataGridViewTextBoxColumn35.HeaderText = "IleriTarihDersSiniri"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        'DataGridViewTextBoxColumn36
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "OdemeTuru"
        Me.DataGridViewTextBoxColumn36.HeaderText = "OdemeTuru"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        'DataGridViewTextBoxColumn37
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "TaksitPlaniVarmi"
        Me.DataGridViewTextBoxColumn37.HeaderText = "TaksitPlaniVarmi"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        'DataGridViewTextBoxColumn38
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "KayitTarihi"
        Me.DataGridViewTextBoxColumn38.HeaderText = "KayitTarihi"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        'DataGridViewTextBoxColumn39
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "GrupHakki"
        Me.DataGridViewTextBoxColumn39.HeaderText = "GrupHakki"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        'GrupDersBindingSource
        Me.GrupDersBindingSource.DataMember = "GrupDers"
        Me.GrupDersBindingSource.DataSource = Me.Database3DataSet
        'GrupDersTableAdapter
        Me.GrupDersTableAdapter.ClearBeforeFill = True
        'GrupDersDataGridView
        Me.GrupDersDataGridView.AllowUserToAddRows = False
        Me.GrupDersDataGridView.AutoGenerateColumns = False
        Me.GrupDersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrupDersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54})
        Me.GrupDersDataGridView.DataSource = Me.GrupDersBindingSource
        Me.GrupDersDataGridView.Location = New System.Drawing.Point(1295, 279)
        Me.GrupDersDataGridView.Name = "GrupDersDataGridView"
        Me.GrupDersDataGridView.Size = New System.Drawing.Size(16, 16)
        Me.GrupDersDataGridView.TabIndex = 225
        'DataGridViewTextBoxColumn40
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "DersKodu"
        Me.DataGridViewTextBoxColumn40.HeaderText = "DersKodu"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        'DataGridViewTextBoxColumn41
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Tarih"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Tarih"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        'DataGridViewTextBoxColumn42
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Saat"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Saat"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        'DataGridViewTextBoxColumn43
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn43.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        'DataGridViewTextBoxColumn44
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "DersAdi"
        Me.DataGridViewTextBoxColumn44.HeaderText = "DersAdi"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        'DataGridViewTextBoxColumn45
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn45.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        'DataGridViewTextBoxColumn46
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn46.HeaderText = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        'DataGridViewTextBoxColumn47
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn47.HeaderText = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        'DataGridViewTextBoxColumn48
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn48.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        'DataGridViewTextBoxColumn49
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn49.HeaderText = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        'DataGridViewTextBoxColumn50
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn50.HeaderText = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        'DataGridViewTextBoxColumn51
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "GrupAdi"
        Me.DataGridViewTextBoxColumn51.HeaderText = "GrupAdi"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        'DataGridViewTextBoxColumn52
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "GrupKodu"
        Me.DataGridViewTextBoxColumn52.HeaderText = "GrupKodu"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        'DataGridViewTextBoxColumn53
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "Konu"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Konu"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        'DataGridViewTextBoxColumn54
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        'MuhDersOgretmenBindingSource
        Me.MuhDersOgretmenBindingSource.DataMember = "MuhDersOgretmen"
        Me.MuhDersOgretmenBindingSource.DataSource = Me.Database3DataSet
        'MuhDersOgretmenTableAdapter
        Me.MuhDersOgretmenTableAdapter.ClearBeforeFill = True
        'MuhDersOgretmenDataGridView
        Me.MuhDersOgretmenDataGridView.AllowUserToAddRows = False
        Me.MuhDersOgretmenDataGridView.AutoGenerateColumns = False
        Me.MuhDersOgretmenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhDersOgretmenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64})
        Me.MuhDersOgretmenDataGridView.DataSource = Me.MuhDersOgretmenBindingSource
        Me.MuhDersOgretmenDataGridView.Location = New System.Drawing.Point(1289, 234)
        Me.MuhDersOgretmenDataGridView.Name = "MuhDersOgretmenDataGridView"
        Me.MuhDersOgretmenDataGridView.Size = New System.Drawing.Size(24, 15)
        Me.MuhDersOgretmenDataGridView.TabIndex = 225
        'DataGridViewTextBoxColumn55
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn55.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        'DataGridViewTextBoxColumn56
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn56.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        'DataGridViewTextBoxColumn57
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "OgrenciAd"
        Me.DataGridViewTextBoxColumn57.HeaderText = "OgrenciAd"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        'DataGridViewTextBoxColumn58
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "OgrenciSoyad"
        Me.DataGridViewTextBoxColumn58.HeaderText = "OgrenciSoyad"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        'DataGridViewTextBoxColumn59
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "DersTarihi"
        Me.DataGridViewTextBoxColumn59.HeaderText = "DersTarihi"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        'DataGridViewTextBoxColumn60
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn60.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        'DataGridViewTextBoxColumn61
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "Konusu"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Konusu"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        'DataGridViewTextBoxColumn62
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "Alacagi"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Alacagi"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        'DataGridViewTextBoxColumn63
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        'DataGridViewTextBoxColumn64
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "OgrenciSinifi"
        Me.DataGridViewTextBoxColumn64.HeaderText = "OgrenciSinifi"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        'DGVGrupDers
        Me.DGVGrupDers.AllowUserToAddRows = False
        Me.DGVGrupDers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVGrupDers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column6, Me.Column7, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column19, Me.Column20, Me.Column21, Me.Column22, Me.Column23, Me.Column24, Me.Column25, Me.Column48, Me.Column49, Me.Column50, Me.Column51, Me.Column52, Me.Column67, Me.Column68})
        Me.DGVGrupDers.Location = New System.Drawing.Point(1281, 148)
        Me.DGVGrupDers.Name = "DGVGrupDers"
        Me.DGVGrupDers.Size = New System.Drawing.Size(30, 27)
        Me.DGVGrupDers.TabIndex = 226
        'Column6
        Me.Column6.HeaderText = "DersKodu"
        Me.Column6.Name = "Column6"
        'Column7
        Me.Column7.HeaderText = "Tarih"
        Me.Column7.Name = "Column7"
        'Column14
        Me.Column14.HeaderText = "Saat"
        Me.Column14.Name = "Column14"
        'Column15
        Me.Column15.HeaderText = "Dersno"
        Me.Column15.Name = "Column15"
        'Column16
        Me.Column16.HeaderText = "DersAdi"
        Me.Column16.Name = "Column16"
        'Column17
        Me.Column17.HeaderText = "OgrenciNo"
        Me.Column17.Name = "Column17"
        'Column18
        Me.Column18.HeaderText = "OgrenciAd"
        Me.Column18.Name = "Column18"
        'Column19
        Me.Column19.HeaderText = "OgrenciSoyad"
        Me.Column19.Name = "Column19"
        'Column20
        Me.Column20.HeaderText = "OgretmenNo"
        Me.Column20.Name = "Column20"
        'Column21
        Me.Column21.HeaderText = "Ogretmenad"
        Me.Column21.Name = "Column21"
        'Column22
        Me.Column22.HeaderText = "OgretmenSoyad"
        Me.Column22.Name = "Column22"
        'Column23
        Me.Column23.HeaderText = "GrupAdi"
        Me.Column23.Name = "Column23"
        'Column24
        Me.Column24.HeaderText = "GrupKodu"
        Me.Column24.Name = "Column24"
        'Column25
        Me.Column25.HeaderText = "Konu"
        Me.Column25.Name = "Column25"
        'Column48
        Me.Column48.HeaderText = "SilinecekDers(1-1 veya Grup)"
        Me.Column48.Name = "Column48"
        'Column49
        Me.Column49.HeaderText = "SilinecekTarih"
        Me.Column49.Name = "Column49"
        'Column50
        Me.Column50.HeaderText = "SilinecekSaatNo"
        Me.Column50.Name = "Column50"
        'Column51
        Me.Column51.HeaderText = "SilinecekOgretmenNo"
        Me.Column51.Name = "Column51"
        'Column52
        Me.Column52.HeaderText = "SilinecekGrupDersKodu"
        Me.Column52.Name = "Column52"
        'Column67
        Me.Column67.HeaderText = "Kaydolayacakmi E-H"
        Me.Column67.Name = "Column67"
        'Column68
        Me.Column68.HeaderText = "KaynakDersKodu"
        Me.Column68.Name = "Column68"
        'DGVGrupDersOgretmen
        Me.DGVGrupDersOgretmen.AllowUserToAddRows = False
        Me.DGVGrupDersOgretmen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVGrupDersOgretmen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column26, Me.Column27, Me.Column28, Me.Column29, Me.Column30, Me.Column31, Me.Column32, Me.Column33, Me.Column34, Me.Column35, Me.Column36, Me.Column37})
        Me.DGVGrupDersOgretmen.Location = New System.Drawing.Point(1289, 210)
        Me.DGVGrupDersOgretmen.Name = "DGVGrupDersOgretmen"
        Me.DGVGrupDersOgretmen.Size = New System.Drawing.Size(22, 18)
        Me.DGVGrupDersOgretmen.TabIndex = 227
        'Column26
        Me.Column26.HeaderText = "DersKodu"
        Me.Column26.Name = "Column26"
        'Column27
        Me.Column27.HeaderText = "Tarih"
        Me.Column27.Name = "Column27"
        'Column28
        Me.Column28.HeaderText = "Saat"
        Me.Column28.Name = "Column28"
        'Column29
        Me.Column29.HeaderText = "DersNo"
        Me.Column29.Name = "Column29"
        'Column30
        Me.Column30.HeaderText = "DersAdi"
        Me.Column30.Name = "Column30"
        'Column31
        Me.Column31.HeaderText = "GrupAdi"
        Me.Column31.Name = "Column31"
        'Column32
        Me.Column32.HeaderText = "GrupKodu"
        Me.Column32.Name = "Column32"
        'Column33
        Me.Column33.HeaderText = "Alacagi"
        Me.Column33.Name = "Column33"
        'Column34
        Me.Column34.HeaderText = "OgretmenKodu"
        Me.Column34.Name = "Column34"
        'Column35
        Me.Column35.HeaderText = "OgretmenAd"
        Me.Column35.Name = "Column35"
        'Column36
        Me.Column36.HeaderText = "OgretmenSoyad"
        Me.Column36.Name = "Column36"
        'Column37
        Me.Column37.HeaderText = "Konu"
        Me.Column37.Name = "Column37"
        'DGVGecici
        Me.DGVGecici.AllowUserToAddRows = False
        Me.DGVGecici.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVGecici.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column47, Me.Column53, Me.Column54, Me.Column55, Me.Column56, Me.Column57, Me.Column58, Me.Column59, Me.Column60, Me.Column61, Me.Column62, Me.Column63, Me.Column64, Me.Column65, Me.Column66})
        Me.DGVGecici.Location = New System.Drawing.Point(1292, 255)
        Me.DGVGecici.Name = "DGVGecici"
        Me.DGVGecici.Size = New System.Drawing.Size(21, 18)
        Me.DGVGecici.TabIndex = 229
        'Column47
        Me.Column47.HeaderText = "Derskodu"
        Me.Column47.Name = "Column47"
        'Column53
        Me.Column53.HeaderText = "Tarih"
        Me.Column53.Name = "Column53"
        'Column54
        Me.Column54.HeaderText = "Saat"
        Me.Column54.Name = "Column54"
        'Column55
        Me.Column55.HeaderText = "DersNo"
        Me.Column55.Name = "Column55"
        'Column56
        Me.Column56.HeaderText = "DersAdi"
        Me.Column56.Name = "Column56"
        'Column57
        Me.Column57.HeaderText = "OgrNo"
        Me.Column57.Name = "Column57"
        'Column58
        Me.Column58.HeaderText = "OgrAd"
        Me.Column58.Name = "Column58"
        'Column59
        Me.Column59.HeaderText = "OgrSoyad"
        Me.Column59.Name = "Column59"
        'Column60
        Me.Column60.HeaderText = "OgretmenNo"
        Me.Column60.Name = "Column60"
        'Column61
        Me.Column61.HeaderText = "OgretmenAd"
        Me.Column61.Name = "Column61"
        'Column62
        Me.Column62.HeaderText = "OgretmenSoyad"
        Me.Column62.Name = "Column62"
        'Column63
        Me.Column63.HeaderText = "GrupAdi"
        Me.Column63.Name = "Column63"
        'Column64
        Me.Column64.HeaderText = "GrupKodu"
        Me.Column64.Name = "Column64"
        'Column65
        Me.Column65.HeaderText = "Konu"
        Me.Column65.Name = "Column65"
        'Column66
        Me.Column66.HeaderText = "Yoklama"
        Me.Column66.Name = "Column66"
        'GrupDersOgrenciBindingSource
        Me.GrupDersOgrenciBindingSource.DataMember = "GrupDersOgrenci"
        Me.GrupDersOgrenciBindingSource.DataSource = Me.Database3DataSet
        'GrupDersOgrenciTableAdapter
        Me.GrupDersOgrenciTableAdapter.ClearBeforeFill = True
        'GrupDersOgrenciDataGridView
        Me.GrupDersOgrenciDataGridView.AllowUserToAddRows = False
        Me.GrupDersOgrenciDataGridView.AutoGenerateColumns = False
        Me.GrupDersOgrenciDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrupDersOgrenciDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80})
        Me.GrupDersOgrenciDataGridView.DataSource = Me.GrupDersOgrenciBindingSource
        Me.GrupDersOgrenciDataGridView.Location = New System.Drawing.Point(1295, 328)
        Me.GrupDersOgrenciDataGridView.Name = "GrupDersOgrenciDataGridView"
        Me.GrupDersOgrenciDataGridView.Size = New System.Drawing.Size(21, 15)
        Me.GrupDersOgrenciDataGridView.TabIndex = 229
        'DataGridViewTextBoxColumn65
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "DersKodu"
        Me.DataGridViewTextBoxColumn65.HeaderText = "DersKodu"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        'DataGridViewTextBoxColumn66
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "Tarih"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Tarih"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        'DataGridViewTextBoxColumn67
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "Saat"
        Me.DataGridViewTextBoxColumn67.HeaderText = "Saat"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        'DataGridViewTextBoxColumn68
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn68.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        'DataGridViewTextBoxColumn69
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "DersAdi"
        Me.DataGridViewTextBoxColumn69.HeaderText = "DersAdi"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        'DataGridViewTextBoxColumn70
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "GrupAdi"
        Me.DataGridViewTextBoxColumn70.HeaderText = "GrupAdi"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        'DataGridViewTextBoxColumn71
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "GrupKodu"
        Me.DataGridViewTextBoxColumn71.HeaderText = "GrupKodu"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        'DataGridViewTextBoxColumn72
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "Borcu"
        Me.DataGridViewTextBoxColumn72.HeaderText = "Borcu"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        'DataGridViewTextBoxColumn73
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn73.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        'DataGridViewTextBoxColumn74
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "Adi"
        Me.DataGridViewTextBoxColumn74.HeaderText = "Adi"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        'DataGridViewTextBoxColumn75
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "Soyadi"
        Me.DataGridViewTextBoxColumn75.HeaderText = "Soyadi"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        'DataGridViewTextBoxColumn76
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "Konu"
        Me.DataGridViewTextBoxColumn76.HeaderText = "Konu"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        'DataGridViewTextBoxColumn77
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn77.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        'DataGridViewTextBoxColumn78
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "OgretmenAd"
        Me.DataGridViewTextBoxColumn78.HeaderText = "OgretmenAd"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        'DataGridViewTextBoxColumn79
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "OgretmenSoyad"
        Me.DataGridViewTextBoxColumn79.HeaderText = "OgretmenSoyad"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        'DataGridViewTextBoxColumn80
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn80.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        'Basligimiz
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(41, 8)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(141, 16)
        Me.Basligimiz.TabIndex = 235
        Me.Basligimiz.Text = "Grup Ders Kopyalama"
        Me.Basligimiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Soru
        Me.Soru.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Soru.Image = My.Resources.Resources.PencereButonSoruPasif
        Me.Soru.Location = New System.Drawing.Point(182, 20)
        Me.Soru.Name = "Soru"
        Me.Soru.Size = New System.Drawing.Size(14, 14)
        Me.Soru.TabIndex = 233
        Me.Soru.TabStop = False
        'Kapat
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(182, 2)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.TabIndex = 232
        Me.Kapat.TabStop = False
        'Baslik_Orta
        Me.Baslik_Orta.Image = My.Resources.Resources.PencereUstOrta
        Me.Baslik_Orta.Location = New System.Drawing.Point(39, 3)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(90, 31)
        Me.Baslik_Orta.TabIndex = 234
        Me.Baslik_Orta.TabStop = False
        'Baslik_Sag
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(128, 3)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabIndex = 231
        Me.Baslik_Sag.TabStop = False
        'Baslik_Sol
        Me.Baslik_Sol.Image = My.Resources.Resources.PencereUstSol
        Me.Baslik_Sol.Location = New System.Drawing.Point(-1, 3)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.TabIndex = 230
        Me.Baslik_Sol.TabStop = False
        'Zaman
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Location = New System.Drawing.Point(26, 575)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.TabIndex = 236
        Me.Zaman.Text = "Label1"
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Alt_Sol
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(23, 573)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabIndex = 237
        Me.Alt_Sol.TabStop = False
        'BeklePanel
        Me.BeklePanel.BackColor = System.Drawing.Color.Transparent
        Me.BeklePanel.Controls.Add(Me.BekleResmi)
        Me.BeklePanel.Location = New System.Drawing.Point(361, 148)
        Me.BeklePanel.Name = "BeklePanel"
        Me.BeklePanel.Size = New System.Drawing.Size(162, 162)
        Me.BeklePanel.TabIndex = 247
        'BekleResmi
        Me.BekleResmi.Image = My.Resources.Resources.Bekle
        Me.BekleResmi.Location = New System.Drawing.Point(0, 0)
        Me.BekleResmi.Name = "BekleResmi"
        Me.BekleResmi.Size = New System.Drawing.Size(162, 162)
        Me.BekleResmi.TabIndex = 203
        Me.BekleResmi.TabStop = False
        'PictureBox4
        Me.PictureBox4.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox4.Location = New System.Drawing.Point(29, 543)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox4.TabIndex = 246
        Me.PictureBox4.TabStop = False
        'PictureBox5
        Me.PictureBox5.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox5.Location = New System.Drawing.Point(29, 90)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(7, 453)
        Me.PictureBox5.TabIndex = 245
        Me.PictureBox5.TabStop = False
        'PictureBox6
        Me.PictureBox6.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox6.Location = New System.Drawing.Point(913, 543)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox6.TabIndex = 244
        Me.PictureBox6.TabStop = False
        'PictureBox14
        Me.PictureBox14.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox14.Location = New System.Drawing.Point(39, 543)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(874, 10)
        Me.PictureBox14.TabIndex = 243
        Me.PictureBox14.TabStop = False
        'Label7
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(73, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(242, 18)
        Me.Label7.TabIndex = 239
        Me.Label7.Text = "Sonraki Haftaya Kopyalanacak Dersler"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'PictureBox15
        Me.PictureBox15.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox15.Location = New System.Drawing.Point(903, 62)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox15.TabIndex = 242
        Me.PictureBox15.TabStop = False
        'PictureBox16
        Me.PictureBox16.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox16.Location = New System.Drawing.Point(70, 62)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(833, 21)
        Me.PictureBox16.TabIndex = 241
        Me.PictureBox16.TabStop = False
        'PictureBox17
        Me.PictureBox17.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox17.Location = New System.Drawing.Point(29, 57)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox17.TabIndex = 240
        Me.PictureBox17.TabStop = False
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.BeklePanel)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.DGV1)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Label59)
        Me.Panel1.Controls.Add(Me.Label61)
        Me.Panel1.Controls.Add(Me.Label132)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Location = New System.Drawing.Point(36, 83)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(887, 461)
        Me.Panel1.TabIndex = 238
        'Label12
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Image = My.Resources.Resources.ikn_sec_kaldir16
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(185, 315)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(136, 24)
        Me.Label12.TabIndex = 276
        Me.Label12.Text = "     Tum Secimi Kaldir"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label11
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Image = My.Resources.Resources.ikn_sec16
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(46, 315)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 24)
        Me.Label11.TabIndex = 275
        Me.Label11.Text = "     Tumunu Sec"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(49, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(445, 16)
        Me.Label2.TabIndex = 254
        Me.Label2.Text = "Kaynak Haftanin, Hedef Haftaya Kopyalanacak Derslerini Secin"
        'Panel4
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label213)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Location = New System.Drawing.Point(71, 10)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(496, 29)
        Me.Panel4.TabIndex = 253
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(105, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(12, 16)
        Me.Label10.TabIndex = 246
        Me.Label10.Text = ":"
        'Panel3
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(619, 10)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(245, 68)
        Me.Panel3.TabIndex = 252
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.Location = New System.Drawing.Point(71, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 13)
        Me.Label17.TabIndex = 227
        Me.Label17.Text = "KAYNAK HAFTA"
        'Panel2
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.MonthCalendar1)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Location = New System.Drawing.Point(619, 84)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(245, 260)
        Me.Panel2.TabIndex = 251
        'Label14
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Image = My.Resources.Resources.ikn_sag24
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.Location = New System.Drawing.Point(124, 225)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 26)
        Me.Label14.TabIndex = 250
        Me.Label14.Text = "1 Hafta Ileri"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label13
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Image = My.Resources.Resources.ikn_sol24
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(8, 225)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 26)
        Me.Label13.TabIndex = 249
        Me.Label13.Text = "       1 Hafta Geri"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label8
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Image = My.Resources.Resources.ikn_kopyala32
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(629, 349)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(226, 50)
        Me.Label8.TabIndex = 245
        Me.Label8.Text = "          Secili Dersleri Hedef" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          Haftaya Kopyala"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'MonthCalendar1
        Me.MonthCalendar1.Enabled = False
        Me.MonthCalendar1.FirstDayOfWeek = System.Windows.Forms.Day.Monday
        Me.MonthCalendar1.Location = New System.Drawing.Point(4, 58)
        Me.MonthCalendar1.Name = "MonthCalendar1"
        Me.MonthCalendar1.ShowTodayCircle = False
        Me.MonthCalendar1.TabIndex = 247
        'Form104
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(954, 613)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Soru)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.GrupDersOgrenciDataGridView)
        Me.Controls.Add(Me.DGVGecici)
        Me.Controls.Add(Me.DGVGrupDersOgretmen)
        Me.Controls.Add(Me.DGVGrupDers)
        Me.Controls.Add(Me.MuhDersOgretmenDataGridView)
        Me.Controls.Add(Me.GrupDersDataGridView)
        Me.Controls.Add(Me.OgrencilerDataGridView)
        Me.Controls.Add(Me.DerslerDataGridView)
        Me.Controls.Add(Me.GrupDersOgretmenDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form104"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Grup Ders Kopyalama"
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVGrupDers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVGrupDersOgretmen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGVGecici, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgrenciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrupDersOgrenciDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BeklePanel.ResumeLayout(False)
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
