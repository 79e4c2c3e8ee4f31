<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form86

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
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.MuhOgretmenOdemeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableAdapterManager = New WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager()
        Me.MuhOgretmenOdemeTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhOgretmenOdemeTableAdapter()
        Me.DigerGelirlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DigerGelirlerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.DigerGelirlerTableAdapter()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.BilgilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BilgilerTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter()
        Me.TableAdapterManager1 = New WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager()
        Me.DigerGelirTurleriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DigerGelirTurleriTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.DigerGelirTurleriTableAdapter()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DigerGelirTurleriDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DigerGelirlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PesinKart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GelirTuru = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KayitKodu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.BilgilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AciklamaTextBox = New System.Windows.Forms.TextBox()
        Me.GelirTutariTextBox = New System.Windows.Forms.TextBox()
        Me.GelirTarihiDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Basligimiz = New System.Windows.Forms.Label()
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BeklePanel = New System.Windows.Forms.Panel()
        Me.y1 = New System.Windows.Forms.Label()
        Me.BekleResmi = New System.Windows.Forms.PictureBox()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.MuhMakbuzTakipBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhMakbuzTakipTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhMakbuzTakipTableAdapter()
        Me.MuhMakbuzTakipDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.DataGridView1Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgretmenOdemeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigerGelirlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigerGelirTurleriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigerGelirTurleriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigerGelirlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhMakbuzTakipBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhMakbuzTakipDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.BeklePanel.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MuhOgretmenOdemeBindingSource
        '
        Me.MuhOgretmenOdemeBindingSource.DataMember = "MuhOgretmenOdeme"
        Me.MuhOgretmenOdemeBindingSource.DataSource = Me.Database3DataSet
        '
        'TableAdapterManager
        '
        '
        'MuhOgretmenOdemeTableAdapter
        '
        Me.MuhOgretmenOdemeTableAdapter.ClearBeforeFill = True
        '
        'DigerGelirlerBindingSource
        '
        Me.DigerGelirlerBindingSource.DataMember = "DigerGelirler"
        Me.DigerGelirlerBindingSource.DataSource = Me.Database3DataSet
        '
        'DigerGelirlerTableAdapter
        '
        Me.DigerGelirlerTableAdapter.ClearBeforeFill = True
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
        'DigerGelirTurleriBindingSource
        '
        Me.DigerGelirTurleriBindingSource.DataMember = "DigerGelirTurleri"
        Me.DigerGelirTurleriBindingSource.DataSource = Me.Database2DataSet
        '
        'DigerGelirTurleriTableAdapter
        '
        Me.DigerGelirTurleriTableAdapter.ClearBeforeFill = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.Text = "Tutari"
        Me.Label3.TabIndex = 0
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(116, 40)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Size = New System.Drawing.Size(130, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'RadioButton5
        '
        Me.RadioButton5.Location = New System.Drawing.Point(232, 144)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(110, 20)
        Me.RadioButton5.Text = "K.KARTI"
        Me.RadioButton5.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(368, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 20)
        Me.Label10.Text = "Label10"
        Me.Label10.TabIndex = 3
        '
        'DigerGelirTurleriDataGridView
        '
        Me.DigerGelirTurleriDataGridView.AllowUserToAddRows = False
        Me.DigerGelirTurleriDataGridView.AutoGenerateColumns = False
        Me.DigerGelirTurleriDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DigerGelirTurleriDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6})
        Me.DigerGelirTurleriDataGridView.DataSource = Me.DigerGelirTurleriBindingSource
        Me.DigerGelirTurleriDataGridView.Location = New System.Drawing.Point(10, 1271)
        Me.DigerGelirTurleriDataGridView.Name = "DigerGelirTurleriDataGridView"
        Me.DigerGelirTurleriDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.DigerGelirTurleriDataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn6
        '
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(862, 1271)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 20)
        Me.Label12.Text = "Label12"
        Me.Label12.TabIndex = 5
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(862, 1297)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(100, 20)
        Me.Label34.Text = "Label34"
        Me.Label34.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(862, 1323)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 20)
        Me.Label11.Text = "Label11"
        Me.Label11.TabIndex = 7
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(254, 66)
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99"})
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox1.TabIndex = 8
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(242, 92)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(180, 20)
        Me.Label15.Text = "Diger Gelir ve Gider Kalemleri"
        Me.Label15.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.Text = "Tarihi"
        Me.Label2.TabIndex = 10
        '
        'ComboBox2
        '
        Me.ComboBox2.Location = New System.Drawing.Point(116, 92)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox2.TabIndex = 11
        '
        'RadioButton4
        '
        Me.RadioButton4.Location = New System.Drawing.Point(116, 144)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(110, 20)
        Me.RadioButton4.Text = "NAKIT"
        Me.RadioButton4.TabIndex = 12
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(10, 223)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox1.Text = "Odeme Turu"
        Me.GroupBox1.Visible = False
        Me.GroupBox1.TabIndex = 13
        '
        'DigerGelirlerDataGridView
        '
        Me.DigerGelirlerDataGridView.AllowUserToAddRows = False
        Me.DigerGelirlerDataGridView.AutoGenerateColumns = False
        Me.DigerGelirlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DigerGelirlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.PesinKart, Me.GelirTuru, Me.KayitKodu})
        Me.DigerGelirlerDataGridView.DataSource = Me.DigerGelirlerBindingSource
        Me.DigerGelirlerDataGridView.Location = New System.Drawing.Point(436, 1271)
        Me.DigerGelirlerDataGridView.Name = "DigerGelirlerDataGridView"
        Me.DigerGelirlerDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.DigerGelirlerDataGridView.TabIndex = 14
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
        'PesinKart
        '
        '
        'GelirTuru
        '
        '
        'KayitKodu
        '
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(642, 223)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 20)
        Me.Label27.Text = "Label27"
        Me.Label27.TabIndex = 15
        '
        'BilgilerDataGridView
        '
        Me.BilgilerDataGridView.AllowUserToAddRows = False
        Me.BilgilerDataGridView.AutoGenerateColumns = False
        Me.BilgilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BilgilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.BilgilerDataGridView.DataSource = Me.BilgilerBindingSource
        Me.BilgilerDataGridView.Location = New System.Drawing.Point(10, 379)
        Me.BilgilerDataGridView.Name = "BilgilerDataGridView"
        Me.BilgilerDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.BilgilerDataGridView.TabIndex = 16
        '
        'DataGridViewTextBoxColumn4
        '
        '
        'DataGridViewTextBoxColumn5
        '
        '
        'AciklamaTextBox
        '
        Me.AciklamaTextBox.Location = New System.Drawing.Point(436, 379)
        Me.AciklamaTextBox.Name = "AciklamaTextBox"
        Me.AciklamaTextBox.Size = New System.Drawing.Size(120, 20)
        Me.AciklamaTextBox.TabIndex = 17
        '
        'GelirTutariTextBox
        '
        Me.GelirTutariTextBox.Location = New System.Drawing.Point(562, 379)
        Me.GelirTutariTextBox.Name = "GelirTutariTextBox"
        Me.GelirTutariTextBox.Size = New System.Drawing.Size(120, 20)
        Me.GelirTutariTextBox.TabIndex = 18
        '
        'GelirTarihiDateTimePicker
        '
        Me.GelirTarihiDateTimePicker.Location = New System.Drawing.Point(688, 379)
        Me.GelirTarihiDateTimePicker.Name = "GelirTarihiDateTimePicker"
        Me.GelirTarihiDateTimePicker.Size = New System.Drawing.Size(130, 20)
        Me.GelirTarihiDateTimePicker.TabIndex = 19
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(824, 379)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 20)
        Me.Label28.Text = "Label28"
        Me.Label28.TabIndex = 20
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(10, 535)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 100)
        Me.Panel3.TabIndex = 21
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.Text = "Kalemi"
        Me.Label6.TabIndex = 22
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(240, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 20)
        Me.Label5.Text = ","
        Me.Label5.TabIndex = 23
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 118)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 20)
        Me.Label7.Text = "Aciklama"
        Me.Label7.TabIndex = 24
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(534, 535)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.Text = "Label8"
        Me.Label8.TabIndex = 25
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(436, 200)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 20)
        Me.Label9.Text = "Label9"
        Me.Label9.TabIndex = 26
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(436, 226)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        Me.Label13.Text = "Label13"
        Me.Label13.TabIndex = 27
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridView1Column1, Me.DataGridView1Column2, Me.DataGridView1Column3, Me.DataGridView1Column4, Me.DataGridView1Column5, Me.DataGridView1Column6, Me.DataGridView1Column7, Me.DataGridView1Column8, Me.DataGridView1Column9, Me.DataGridView1Column10})
        Me.DataGridView1.Location = New System.Drawing.Point(10, 200)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(420, 150)
        Me.DataGridView1.TabIndex = 28
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(436, 641)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 20)
        Me.Label25.Text = "Label25"
        Me.Label25.TabIndex = 29
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(542, 641)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 20)
        Me.Label26.Text = "Label26"
        Me.Label26.TabIndex = 30
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(648, 641)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 20)
        Me.Label22.Text = "Label22"
        Me.Label22.TabIndex = 31
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(116, 118)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(340, 20)
        Me.TextBox2.TabIndex = 32
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(116, 66)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        Me.TextBox1.TabIndex = 33
        '
        'Basligimiz
        '
        Me.Basligimiz.Location = New System.Drawing.Point(3, 3)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(300, 20)
        Me.Basligimiz.Text = "Diger GELIR Islemleri"
        Me.Basligimiz.TabIndex = 34
        '
        'Kapat
        '
        Me.Kapat.Location = New System.Drawing.Point(960, 6)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(17, 17)
        Me.Kapat.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.TabIndex = 35
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Location = New System.Drawing.Point(42, 2)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(855, 30)
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Baslik_Orta.TabIndex = 36
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Location = New System.Drawing.Point(897, 2)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(100, 30)
        Me.Baslik_Sag.TabIndex = 37
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Location = New System.Drawing.Point(2, 2)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 30)
        Me.Baslik_Sol.TabIndex = 38
        '
        'Zaman
        '
        Me.Zaman.Location = New System.Drawing.Point(1, 4)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(250, 16)
        Me.Zaman.Text = "Zaman"
        Me.Zaman.TabIndex = 39
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 655)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(300, 22)
        Me.Alt_Sol.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Alt_Sol.TabIndex = 40
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(136, 797)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox13.TabIndex = 41
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(166, 797)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox14.TabIndex = 42
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(196, 797)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox15.TabIndex = 43
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(226, 797)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox16.TabIndex = 44
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(256, 797)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(100, 20)
        Me.Label59.Text = "Label59"
        Me.Label59.TabIndex = 45
        '
        'PictureBox17
        '
        Me.PictureBox17.Location = New System.Drawing.Point(362, 797)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox17.TabIndex = 46
        '
        'PictureBox18
        '
        Me.PictureBox18.Location = New System.Drawing.Point(392, 797)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox18.TabIndex = 47
        '
        'PictureBox19
        '
        Me.PictureBox19.Location = New System.Drawing.Point(422, 797)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox19.TabIndex = 48
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(452, 797)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(200, 100)
        Me.Panel5.TabIndex = 49
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(658, 797)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.TabIndex = 50
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(688, 797)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.TabIndex = 51
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(718, 797)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox3.TabIndex = 52
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(748, 797)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox4.TabIndex = 53
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(778, 797)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.Text = "Label1"
        Me.Label1.TabIndex = 54
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(884, 797)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox5.TabIndex = 55
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(914, 797)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox6.TabIndex = 56
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(944, 797)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox7.TabIndex = 57
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(10, 903)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 100)
        Me.Panel1.TabIndex = 58
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(222, 170)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(130, 20)
        Me.Label16.Text = "Secili Geliri Guncelle"
        Me.Label16.TabIndex = 59
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(358, 170)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 20)
        Me.Label17.Text = "Secili Geliri Sil"
        Me.Label17.TabIndex = 60
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(464, 170)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 20)
        Me.Label18.Text = "Excel'e Aktar"
        Me.Label18.TabIndex = 61
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(116, 170)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.Text = "Geliri Kaydet"
        Me.Label4.TabIndex = 62
        '
        'BeklePanel
        '
        Me.BeklePanel.Controls.Add(Me.y1)
        Me.BeklePanel.Controls.Add(Me.BekleResmi)
        Me.BeklePanel.Location = New System.Drawing.Point(10, 1009)
        Me.BeklePanel.Name = "BeklePanel"
        Me.BeklePanel.Size = New System.Drawing.Size(440, 60)
        Me.BeklePanel.Visible = False
        Me.BeklePanel.TabIndex = 63
        '
        'y1
        '
        Me.y1.Location = New System.Drawing.Point(10, 6)
        Me.y1.Name = "y1"
        Me.y1.Size = New System.Drawing.Size(100, 20)
        Me.y1.Text = "y1"
        Me.y1.TabIndex = 64
        '
        'BekleResmi
        '
        Me.BekleResmi.Location = New System.Drawing.Point(116, 6)
        Me.BekleResmi.Name = "BekleResmi"
        Me.BekleResmi.Size = New System.Drawing.Size(24, 24)
        Me.BekleResmi.TabIndex = 65
        '
        'Panel32
        '
        Me.Panel32.Location = New System.Drawing.Point(456, 1009)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(200, 100)
        Me.Panel32.TabIndex = 66
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(662, 1009)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 100)
        Me.Panel2.Visible = False
        Me.Panel2.TabIndex = 67
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(868, 1009)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 20)
        Me.Label14.Text = "Label14"
        Me.Label14.TabIndex = 68
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(862, 170)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(110, 20)
        Me.CheckBox2.Text = "Fatura Yazdir"
        Me.CheckBox2.TabIndex = 69
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(570, 170)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 20)
        Me.Label19.Text = "Fatura Yazdir"
        Me.Label19.TabIndex = 70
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
        Me.MuhMakbuzTakipDataGridView.Location = New System.Drawing.Point(232, 1115)
        Me.MuhMakbuzTakipDataGridView.Name = "MuhMakbuzTakipDataGridView"
        Me.MuhMakbuzTakipDataGridView.Size = New System.Drawing.Size(420, 150)
        Me.MuhMakbuzTakipDataGridView.TabIndex = 71
        '
        'DataGridViewTextBoxColumn7
        '
        '
        'DataGridViewTextBoxColumn8
        '
        '
        'Column1
        '
        '
        'Column2
        '
        '
        'Column3
        '
        '
        'Column4
        '
        '
        'Column5
        '
        '
        'Column6
        '
        '
        'Column7
        '
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(676, 170)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(180, 20)
        Me.Label62.Text = "Secili Gelirin Makbuzunu Yazdir"
        Me.Label62.TabIndex = 72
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
        'DataGridView1Column9
        '
        '
        'DataGridView1Column10
        '
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "DigerGelir"
        Me.DataGridViewTextBoxColumn6.HeaderText = "DigerGelir"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "GelirTarihi"
        Me.DataGridViewTextBoxColumn1.HeaderText = "GelirTarihi"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "GelirTutari"
        Me.DataGridViewTextBoxColumn2.HeaderText = "GelirTutari"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Aciklama"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Aciklama"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'PesinKart
        '
        Me.PesinKart.DataPropertyName = "PesinKart"
        Me.PesinKart.HeaderText = "PesinKart"
        Me.PesinKart.Name = "PesinKart"
        '
        'GelirTuru
        '
        Me.GelirTuru.DataPropertyName = "GelirTuru"
        Me.GelirTuru.HeaderText = "GelirTuru"
        Me.GelirTuru.Name = "GelirTuru"
        '
        'KayitKodu
        '
        Me.KayitKodu.DataPropertyName = "KayitKodu"
        Me.KayitKodu.HeaderText = "KayitKodu"
        Me.KayitKodu.Name = "KayitKodu"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "BilgiKodu"
        Me.DataGridViewTextBoxColumn4.HeaderText = "BilgiKodu"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Bilgi"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Bilgi"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridView1Column1
        '
        Me.DataGridView1Column1.HeaderText = "Gelir Tarihi"
        Me.DataGridView1Column1.Name = "DataGridView1Column1"
        '
        'DataGridView1Column2
        '
        Me.DataGridView1Column2.HeaderText = "Gelir Kalemi"
        Me.DataGridView1Column2.Name = "DataGridView1Column2"
        '
        'DataGridView1Column3
        '
        Me.DataGridView1Column3.HeaderText = "Odeme Turu"
        Me.DataGridView1Column3.Name = "DataGridView1Column3"
        '
        'DataGridView1Column4
        '
        Me.DataGridView1Column4.HeaderText = "Aciklama"
        Me.DataGridView1Column4.Name = "DataGridView1Column4"
        '
        'DataGridView1Column5
        '
        Me.DataGridView1Column5.HeaderText = "Tutari"
        Me.DataGridView1Column5.Name = "DataGridView1Column5"
        '
        'DataGridView1Column6
        '
        Me.DataGridView1Column6.HeaderText = "KayitKodu"
        Me.DataGridView1Column6.Name = "DataGridView1Column6"
        '
        'DataGridView1Column7
        '
        Me.DataGridView1Column7.HeaderText = "Makbuz No"
        Me.DataGridView1Column7.Name = "DataGridView1Column7"
        '
        'DataGridView1Column8
        '
        Me.DataGridView1Column8.HeaderText = "DataGridView1Column8"
        Me.DataGridView1Column8.Visible = False
        Me.DataGridView1Column8.Name = "DataGridView1Column8"
        '
        'DataGridView1Column9
        '
        Me.DataGridView1Column9.HeaderText = "DataGridView1Column9"
        Me.DataGridView1Column9.Visible = False
        Me.DataGridView1Column9.Name = "DataGridView1Column9"
        '
        'DataGridView1Column10
        '
        Me.DataGridView1Column10.HeaderText = "DataGridView1Column10"
        Me.DataGridView1Column10.Visible = False
        Me.DataGridView1Column10.Name = "DataGridView1Column10"
        '
        'Form86
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.MuhMakbuzTakipDataGridView)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.BeklePanel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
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
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.GelirTarihiDateTimePicker)
        Me.Controls.Add(Me.GelirTutariTextBox)
        Me.Controls.Add(Me.AciklamaTextBox)
        Me.Controls.Add(Me.BilgilerDataGridView)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.DigerGelirlerDataGridView)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.DigerGelirTurleriDataGridView)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form86"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Diger GELIR Islemleri"
        CType(Me.MuhMakbuzTakipDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhMakbuzTakipBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGelirlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGelirTurleriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGelirTurleriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BilgilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGelirlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgretmenOdemeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.BeklePanel.ResumeLayout(False)
        Me.BeklePanel.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridView1Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1Column10 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
