<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form51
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
        Dim OgretmenSoyadiLabel As System.Windows.Forms.Label
        Dim OgretmenAdiLabel As System.Windows.Forms.Label
        Dim OgrenciSoyadiLabel As System.Windows.Forms.Label
        Dim OgrenciAdiLabel As System.Windows.Forms.Label
        Dim TarihiLabel As System.Windows.Forms.Label
        Dim BitisSaatLabel As System.Windows.Forms.Label
        Dim BaslangicSaatLabel As System.Windows.Forms.Label
        Dim OdevLabel As System.Windows.Forms.Label
        Dim KonuDusunceLabel As System.Windows.Forms.Label
        Dim OgretmenNumaraLabel As System.Windows.Forms.Label
        Dim OgrenciNumaraLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.OgretmenSoyadiTextBox = New System.Windows.Forms.TextBox()
        Me.DanismanRaporBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.OgretmenNumaraTextBox = New System.Windows.Forms.TextBox()
        Me.OgretmenAdiTextBox = New System.Windows.Forms.TextBox()
        Me.OgrenciSoyadiTextBox = New System.Windows.Forms.TextBox()
        Me.DanismanRaporDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrenciAdiTextBox = New System.Windows.Forms.TextBox()
        Me.TarihiDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.BitisSaatTextBox = New System.Windows.Forms.TextBox()
        Me.BaslangicSaatTextBox = New System.Windows.Forms.TextBox()
        Me.OdevTextBox = New System.Windows.Forms.TextBox()
        Me.KonuDusunceTextBox = New System.Windows.Forms.TextBox()
        Me.OgrenciNumaraTextBox = New System.Windows.Forms.TextBox()
        Me.TableAdapterManager = New WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager()
        Me.DanismanRaporTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.DanismanRaporTableAdapter()
        Me.Database1DataSet = New WindowsApplication1.Database1DataSet()
        Me.IslemGecmisiOgrenciYeniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IslemGecmisiOgrenciYeniTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter()
        Me.TableAdapterManager1 = New WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        OgretmenSoyadiLabel = New System.Windows.Forms.Label()
        OgretmenAdiLabel = New System.Windows.Forms.Label()
        OgrenciSoyadiLabel = New System.Windows.Forms.Label()
        OgrenciAdiLabel = New System.Windows.Forms.Label()
        TarihiLabel = New System.Windows.Forms.Label()
        BitisSaatLabel = New System.Windows.Forms.Label()
        BaslangicSaatLabel = New System.Windows.Forms.Label()
        OdevLabel = New System.Windows.Forms.Label()
        KonuDusunceLabel = New System.Windows.Forms.Label()
        OgretmenNumaraLabel = New System.Windows.Forms.Label()
        OgrenciNumaraLabel = New System.Windows.Forms.Label()
        CType(Me.DanismanRaporBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DanismanRaporDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IslemGecmisiOgrenciYeniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'OgretmenSoyadiLabel
        '
        OgretmenSoyadiLabel.AutoSize = True
        OgretmenSoyadiLabel.Location = New System.Drawing.Point(1129, 153)
        OgretmenSoyadiLabel.Name = "OgretmenSoyadiLabel"
        OgretmenSoyadiLabel.Size = New System.Drawing.Size(91, 13)
        OgretmenSoyadiLabel.TabIndex = 187
        OgretmenSoyadiLabel.Text = "Ogretmen Soyadi:"
        '
        'OgretmenAdiLabel
        '
        OgretmenAdiLabel.AutoSize = True
        OgretmenAdiLabel.Location = New System.Drawing.Point(1146, 128)
        OgretmenAdiLabel.Name = "OgretmenAdiLabel"
        OgretmenAdiLabel.Size = New System.Drawing.Size(74, 13)
        OgretmenAdiLabel.TabIndex = 185
        OgretmenAdiLabel.Text = "Ogretmen Adi:"
        '
        'OgrenciSoyadiLabel
        '
        OgrenciSoyadiLabel.AutoSize = True
        OgrenciSoyadiLabel.Location = New System.Drawing.Point(1138, 102)
        OgrenciSoyadiLabel.Name = "OgrenciSoyadiLabel"
        OgrenciSoyadiLabel.Size = New System.Drawing.Size(82, 13)
        OgrenciSoyadiLabel.TabIndex = 183
        OgrenciSoyadiLabel.Text = "Ogrenci Soyadi:"
        '
        'OgrenciAdiLabel
        '
        OgrenciAdiLabel.AutoSize = True
        OgrenciAdiLabel.Location = New System.Drawing.Point(1155, 76)
        OgrenciAdiLabel.Name = "OgrenciAdiLabel"
        OgrenciAdiLabel.Size = New System.Drawing.Size(65, 13)
        OgrenciAdiLabel.TabIndex = 182
        OgrenciAdiLabel.Text = "Ogrenci Adi:"
        '
        'TarihiLabel
        '
        TarihiLabel.AutoSize = True
        TarihiLabel.Location = New System.Drawing.Point(1056, 257)
        TarihiLabel.Name = "TarihiLabel"
        TarihiLabel.Size = New System.Drawing.Size(36, 13)
        TarihiLabel.TabIndex = 179
        TarihiLabel.Text = "Tarihi:"
        '
        'BitisSaatLabel
        '
        BitisSaatLabel.AutoSize = True
        BitisSaatLabel.Location = New System.Drawing.Point(1038, 230)
        BitisSaatLabel.Name = "BitisSaatLabel"
        BitisSaatLabel.Size = New System.Drawing.Size(54, 13)
        BitisSaatLabel.TabIndex = 177
        BitisSaatLabel.Text = "Bitis Saat:"
        '
        'BaslangicSaatLabel
        '
        BaslangicSaatLabel.AutoSize = True
        BaslangicSaatLabel.Location = New System.Drawing.Point(1011, 204)
        BaslangicSaatLabel.Name = "BaslangicSaatLabel"
        BaslangicSaatLabel.Size = New System.Drawing.Size(81, 13)
        BaslangicSaatLabel.TabIndex = 176
        BaslangicSaatLabel.Text = "Baslangic Saat:"
        '
        'OdevLabel
        '
        OdevLabel.AutoSize = True
        OdevLabel.Location = New System.Drawing.Point(1056, 178)
        OdevLabel.Name = "OdevLabel"
        OdevLabel.Size = New System.Drawing.Size(36, 13)
        OdevLabel.TabIndex = 173
        OdevLabel.Text = "Odev:"
        '
        'KonuDusunceLabel
        '
        KonuDusunceLabel.AutoSize = True
        KonuDusunceLabel.Location = New System.Drawing.Point(1011, 152)
        KonuDusunceLabel.Name = "KonuDusunceLabel"
        KonuDusunceLabel.Size = New System.Drawing.Size(81, 13)
        KonuDusunceLabel.TabIndex = 172
        KonuDusunceLabel.Text = "Konu Dusunce:"
        '
        'OgretmenNumaraLabel
        '
        OgretmenNumaraLabel.AutoSize = True
        OgretmenNumaraLabel.Location = New System.Drawing.Point(996, 126)
        OgretmenNumaraLabel.Name = "OgretmenNumaraLabel"
        OgretmenNumaraLabel.Size = New System.Drawing.Size(96, 13)
        OgretmenNumaraLabel.TabIndex = 169
        OgretmenNumaraLabel.Text = "Ogretmen Numara:"
        '
        'OgrenciNumaraLabel
        '
        OgrenciNumaraLabel.AutoSize = True
        OgrenciNumaraLabel.Location = New System.Drawing.Point(1005, 100)
        OgrenciNumaraLabel.Name = "OgrenciNumaraLabel"
        OgrenciNumaraLabel.Size = New System.Drawing.Size(87, 13)
        OgrenciNumaraLabel.TabIndex = 167
        OgrenciNumaraLabel.Text = "Ogrenci Numara:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(298, 40)
        Me.TextBox4.MaxLength = 800
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(200, 120)
        Me.TextBox4.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(120, 142)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 13)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = ":"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(120, 113)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(10, 13)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = ":"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.Location = New System.Drawing.Point(19, 144)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(51, 13)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "Ogrenci"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.Location = New System.Drawing.Point(19, 114)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 13)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "Ogretmen"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(120, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(10, 13)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = ":"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(120, 54)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = ":"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(120, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = ":"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 84)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Bitis Saati"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Baslangic Saati"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(137, 143)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Label9"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(137, 113)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Label8"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(137, 77)
        Me.TextBox3.MaxLength = 5
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(55, 20)
        Me.TextBox3.TabIndex = 3
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(137, 47)
        Me.TextBox2.MaxLength = 5
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(55, 20)
        Me.TextBox2.TabIndex = 2
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(137, 18)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(590, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 13)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = ":"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(410, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(10, 13)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = ":"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.Location = New System.Drawing.Point(501, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 13)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "Verilen Odev"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(295, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(108, 13)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "Konu ve Dusunce"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(19, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Tarih"
        '
        'OgretmenSoyadiTextBox
        '
        Me.OgretmenSoyadiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DanismanRaporBindingSource, "OgretmenSoyadi", True))
        Me.OgretmenSoyadiTextBox.Location = New System.Drawing.Point(1226, 150)
        Me.OgretmenSoyadiTextBox.Name = "OgretmenSoyadiTextBox"
        Me.OgretmenSoyadiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OgretmenSoyadiTextBox.TabIndex = 189
        '
        'DanismanRaporBindingSource
        '
        Me.DanismanRaporBindingSource.DataMember = "DanismanRapor"
        Me.DanismanRaporBindingSource.DataSource = Me.Database3DataSet
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(504, 41)
        Me.TextBox5.MaxLength = 800
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(200, 120)
        Me.TextBox5.TabIndex = 5
        '
        'OgretmenNumaraTextBox
        '
        Me.OgretmenNumaraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DanismanRaporBindingSource, "OgretmenNumara", True))
        Me.OgretmenNumaraTextBox.Location = New System.Drawing.Point(1098, 123)
        Me.OgretmenNumaraTextBox.Name = "OgretmenNumaraTextBox"
        Me.OgretmenNumaraTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OgretmenNumaraTextBox.TabIndex = 171
        '
        'OgretmenAdiTextBox
        '
        Me.OgretmenAdiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DanismanRaporBindingSource, "OgretmenAdi", True))
        Me.OgretmenAdiTextBox.Location = New System.Drawing.Point(1226, 125)
        Me.OgretmenAdiTextBox.Name = "OgretmenAdiTextBox"
        Me.OgretmenAdiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OgretmenAdiTextBox.TabIndex = 188
        '
        'OgrenciSoyadiTextBox
        '
        Me.OgrenciSoyadiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DanismanRaporBindingSource, "OgrenciSoyadi", True))
        Me.OgrenciSoyadiTextBox.Location = New System.Drawing.Point(1226, 99)
        Me.OgrenciSoyadiTextBox.Name = "OgrenciSoyadiTextBox"
        Me.OgrenciSoyadiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OgrenciSoyadiTextBox.TabIndex = 186
        '
        'DanismanRaporDataGridView
        '
        Me.DanismanRaporDataGridView.AllowUserToAddRows = False
        Me.DanismanRaporDataGridView.AllowUserToResizeColumns = False
        Me.DanismanRaporDataGridView.AllowUserToResizeRows = False
        Me.DanismanRaporDataGridView.AutoGenerateColumns = False
        Me.DanismanRaporDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.DanismanRaporDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DanismanRaporDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8})
        Me.DanismanRaporDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DanismanRaporDataGridView.DataSource = Me.DanismanRaporBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DanismanRaporDataGridView.DefaultCellStyle = DataGridViewCellStyle1
        Me.DanismanRaporDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DanismanRaporDataGridView.Location = New System.Drawing.Point(23, 22)
        Me.DanismanRaporDataGridView.MultiSelect = False
        Me.DanismanRaporDataGridView.Name = "DanismanRaporDataGridView"
        Me.DanismanRaporDataGridView.ReadOnly = True
        Me.DanismanRaporDataGridView.RowHeadersVisible = False
        Me.DanismanRaporDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DanismanRaporDataGridView.Size = New System.Drawing.Size(800, 243)
        Me.DanismanRaporDataGridView.StandardTab = True
        Me.DanismanRaporDataGridView.TabIndex = 0
        Me.DanismanRaporDataGridView.TabStop = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Tarihi"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Tarihi"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 80
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "BaslangicSaat"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Baslangic"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "BitisSaat"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Bitis"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 80
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Ogrenci Adi"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Ogrenci Soyadi"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Ogretmen Adi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Ogretmen Soyadi"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 120
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Bransi"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Ders"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'OgrenciAdiTextBox
        '
        Me.OgrenciAdiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DanismanRaporBindingSource, "OgrenciAdi", True))
        Me.OgrenciAdiTextBox.Location = New System.Drawing.Point(1226, 73)
        Me.OgrenciAdiTextBox.Name = "OgrenciAdiTextBox"
        Me.OgrenciAdiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OgrenciAdiTextBox.TabIndex = 184
        '
        'TarihiDateTimePicker
        '
        Me.TarihiDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DanismanRaporBindingSource, "Tarihi", True))
        Me.TarihiDateTimePicker.Location = New System.Drawing.Point(1098, 253)
        Me.TarihiDateTimePicker.Name = "TarihiDateTimePicker"
        Me.TarihiDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.TarihiDateTimePicker.TabIndex = 181
        '
        'BitisSaatTextBox
        '
        Me.BitisSaatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DanismanRaporBindingSource, "BitisSaat", True))
        Me.BitisSaatTextBox.Location = New System.Drawing.Point(1098, 227)
        Me.BitisSaatTextBox.Name = "BitisSaatTextBox"
        Me.BitisSaatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BitisSaatTextBox.TabIndex = 180
        '
        'BaslangicSaatTextBox
        '
        Me.BaslangicSaatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DanismanRaporBindingSource, "BaslangicSaat", True))
        Me.BaslangicSaatTextBox.Location = New System.Drawing.Point(1098, 201)
        Me.BaslangicSaatTextBox.Name = "BaslangicSaatTextBox"
        Me.BaslangicSaatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BaslangicSaatTextBox.TabIndex = 178
        '
        'OdevTextBox
        '
        Me.OdevTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DanismanRaporBindingSource, "Odev", True))
        Me.OdevTextBox.Location = New System.Drawing.Point(1098, 175)
        Me.OdevTextBox.Name = "OdevTextBox"
        Me.OdevTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OdevTextBox.TabIndex = 175
        '
        'KonuDusunceTextBox
        '
        Me.KonuDusunceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DanismanRaporBindingSource, "KonuDusunce", True))
        Me.KonuDusunceTextBox.Location = New System.Drawing.Point(1098, 149)
        Me.KonuDusunceTextBox.Name = "KonuDusunceTextBox"
        Me.KonuDusunceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KonuDusunceTextBox.TabIndex = 174
        '
        'OgrenciNumaraTextBox
        '
        Me.OgrenciNumaraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DanismanRaporBindingSource, "OgrenciNumara", True))
        Me.OgrenciNumaraTextBox.Location = New System.Drawing.Point(1098, 97)
        Me.OgrenciNumaraTextBox.Name = "OgrenciNumaraTextBox"
        Me.OgrenciNumaraTextBox.Size = New System.Drawing.Size(100, 20)
        Me.OgrenciNumaraTextBox.TabIndex = 170
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DanismanRaporTableAdapter = Me.DanismanRaporTableAdapter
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
        '
        'DanismanRaporTableAdapter
        '
        Me.DanismanRaporTableAdapter.ClearBeforeFill = True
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
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.IslemGecmisiOgrenciYeniTableAdapter = Me.IslemGecmisiOgrenciYeniTableAdapter
        Me.TableAdapterManager1.IslemGecmisiOgretmenYeniTableAdapter = Nothing
        Me.TableAdapterManager1.SilinenOgrencilerTableAdapter = Nothing
        Me.TableAdapterManager1.SilinenOgretmenlerTableAdapter = Nothing
        Me.TableAdapterManager1.UcretHatirlaBirebirTableAdapter = Nothing
        Me.TableAdapterManager1.UcretHatirlaGrupOgretmenTableAdapter = Nothing
        Me.TableAdapterManager1.UcretHatirlaGrupTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.YanBranslarTableAdapter = Nothing
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(67, 5)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(181, 16)
        Me.Basligimiz.TabIndex = 212
        Me.Basligimiz.Text = "1-1 Ders Raporu Guncelleme"
        Me.Basligimiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(186, 2)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.TabIndex = 210
        Me.Kapat.TabStop = False
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = Global.WindowsApplication1.My.Resources.Resources.PencereUstOrta
        Me.Baslik_Orta.Location = New System.Drawing.Point(43, 3)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(90, 31)
        Me.Baslik_Orta.TabIndex = 211
        Me.Baslik_Orta.TabStop = False
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = Global.WindowsApplication1.My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(132, 3)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabIndex = 209
        Me.Baslik_Sag.TabStop = False
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = Global.WindowsApplication1.My.Resources.Resources.PencereUstSol
        Me.Baslik_Sol.Location = New System.Drawing.Point(3, 3)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.TabIndex = 208
        Me.Baslik_Sol.TabStop = False
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Location = New System.Drawing.Point(4, 598)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.TabIndex = 213
        Me.Zaman.Text = "Label1"
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = Global.WindowsApplication1.My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(1, 596)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabIndex = 214
        Me.Alt_Sol.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = Global.WindowsApplication1.My.Resources.Resources.MenuAltSol
        Me.PictureBox15.Location = New System.Drawing.Point(52, 358)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox15.TabIndex = 245
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = Global.WindowsApplication1.My.Resources.Resources.MenuYanSol
        Me.PictureBox16.Location = New System.Drawing.Point(52, 80)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(7, 278)
        Me.PictureBox16.TabIndex = 244
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = Global.WindowsApplication1.My.Resources.Resources.MenuAltSag
        Me.PictureBox17.Location = New System.Drawing.Point(897, 358)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox17.TabIndex = 243
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = Global.WindowsApplication1.My.Resources.Resources.MenuAltOrta
        Me.PictureBox18.Location = New System.Drawing.Point(62, 358)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(835, 10)
        Me.PictureBox18.TabIndex = 242
        Me.PictureBox18.TabStop = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(157, 53)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(387, 18)
        Me.Label10.TabIndex = 238
        Me.Label10.Text = "Guncellemek veya Silmek Istediginiz Raporu Bulup Tiklayin"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = Global.WindowsApplication1.My.Resources.Resources.MenuUstSag
        Me.PictureBox19.Location = New System.Drawing.Point(887, 52)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox19.TabIndex = 241
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = Global.WindowsApplication1.My.Resources.Resources.MenuUstOrta
        Me.PictureBox20.Location = New System.Drawing.Point(93, 52)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(794, 21)
        Me.PictureBox20.TabIndex = 240
        Me.PictureBox20.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = Global.WindowsApplication1.My.Resources.Resources.MenuUstSol
        Me.PictureBox21.Location = New System.Drawing.Point(52, 47)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox21.TabIndex = 239
        Me.PictureBox21.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.DanismanRaporDataGridView)
        Me.Panel2.Location = New System.Drawing.Point(59, 73)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(848, 288)
        Me.Panel2.TabIndex = 237
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.WindowsApplication1.My.Resources.Resources.MenuAltSol
        Me.PictureBox1.Location = New System.Drawing.Point(52, 578)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox1.TabIndex = 254
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.WindowsApplication1.My.Resources.Resources.MenuYanSol
        Me.PictureBox2.Location = New System.Drawing.Point(52, 407)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(7, 171)
        Me.PictureBox2.TabIndex = 253
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.WindowsApplication1.My.Resources.Resources.MenuAltSag
        Me.PictureBox3.Location = New System.Drawing.Point(897, 578)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox3.TabIndex = 252
        Me.PictureBox3.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = Global.WindowsApplication1.My.Resources.Resources.MenuAltOrta
        Me.PictureBox7.Location = New System.Drawing.Point(62, 578)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(835, 10)
        Me.PictureBox7.TabIndex = 251
        Me.PictureBox7.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(126, 380)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(172, 18)
        Me.Label1.TabIndex = 247
        Me.Label1.Text = "Secilen Rapor ve Detaylari"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = Global.WindowsApplication1.My.Resources.Resources.MenuUstSag
        Me.PictureBox8.Location = New System.Drawing.Point(887, 379)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox8.TabIndex = 250
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = Global.WindowsApplication1.My.Resources.Resources.MenuUstOrta
        Me.PictureBox9.Location = New System.Drawing.Point(93, 379)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(794, 21)
        Me.PictureBox9.TabIndex = 249
        Me.PictureBox9.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = Global.WindowsApplication1.My.Resources.Resources.MenuUstSol
        Me.PictureBox14.Location = New System.Drawing.Point(52, 374)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox14.TabIndex = 248
        Me.PictureBox14.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.TextBox5)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.TextBox4)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.TextBox3)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.DateTimePicker1)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Location = New System.Drawing.Point(59, 400)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(848, 181)
        Me.Panel3.TabIndex = 246
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Image = Global.WindowsApplication1.My.Resources.Resources.ikn_kaydet24
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(710, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(131, 43)
        Me.Label2.TabIndex = 234
        Me.Label2.Text = "        Raporu Kaydet"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Image = Global.WindowsApplication1.My.Resources.Resources.ikn_iptal24
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(710, 118)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(131, 43)
        Me.Label12.TabIndex = 235
        Me.Label12.Text = "        Raporu Sil"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form51
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(958, 618)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(OgretmenSoyadiLabel)
        Me.Controls.Add(Me.OgretmenSoyadiTextBox)
        Me.Controls.Add(OgretmenAdiLabel)
        Me.Controls.Add(OgrenciSoyadiLabel)
        Me.Controls.Add(OgrenciAdiLabel)
        Me.Controls.Add(TarihiLabel)
        Me.Controls.Add(BitisSaatLabel)
        Me.Controls.Add(BaslangicSaatLabel)
        Me.Controls.Add(OdevLabel)
        Me.Controls.Add(KonuDusunceLabel)
        Me.Controls.Add(OgretmenNumaraLabel)
        Me.Controls.Add(Me.OgretmenNumaraTextBox)
        Me.Controls.Add(Me.OgretmenAdiTextBox)
        Me.Controls.Add(Me.OgrenciSoyadiTextBox)
        Me.Controls.Add(Me.OgrenciAdiTextBox)
        Me.Controls.Add(Me.TarihiDateTimePicker)
        Me.Controls.Add(Me.BitisSaatTextBox)
        Me.Controls.Add(Me.BaslangicSaatTextBox)
        Me.Controls.Add(Me.OdevTextBox)
        Me.Controls.Add(Me.KonuDusunceTextBox)
        Me.Controls.Add(OgrenciNumaraLabel)
        Me.Controls.Add(Me.OgrenciNumaraTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form51"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "1-1 Ders Raporu Guncelleme"
        CType(Me.DanismanRaporBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DanismanRaporDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IslemGecmisiOgrenciYeniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents OgretmenSoyadiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DanismanRaporBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents OgretmenNumaraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OgretmenAdiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OgrenciSoyadiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DanismanRaporDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents OgrenciAdiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TarihiDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents BitisSaatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BaslangicSaatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OdevTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KonuDusunceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OgrenciNumaraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TableAdapterManager As WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DanismanRaporTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.DanismanRaporTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Database1DataSet As WindowsApplication1.Database1DataSet
    Friend WithEvents IslemGecmisiOgrenciYeniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IslemGecmisiOgrenciYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgrenciYeniTableAdapter
    Friend WithEvents TableAdapterManager1 As WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
