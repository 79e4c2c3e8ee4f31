Partial Class Form6

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.OgrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Pazartesi = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Sali = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Carsamba = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Persembe = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Cuma = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Cumartesi = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Pazar = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.SaatlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaatlerDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn187 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn188 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn189 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn190 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn191 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn192 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn193 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgrenciSiniflariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgrenciSiniflariDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranslarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranslarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.OgrencilerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter()
        Me.OgretmenlerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter()
        Me.SaatlerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.SaatlerTableAdapter()
        Me.DersKapatmaTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaTableAdapter()
        Me.DerslerTableAdapter1 = New WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter()
        Me.Database2DataSet = New WindowsApplication1.Database2DataSet()
        Me.OgrenciSiniflariTableAdapter1 = New WindowsApplication1.Database2DataSetTableAdapters.OgrenciSiniflariTableAdapter()
        Me.BranslarTableAdapter1 = New WindowsApplication1.Database2DataSetTableAdapters.BranslarTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager()
        Me.MuhOgrenciDetayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhOgrenciDetayTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciDetayTableAdapter()
        Me.MuhOgrenciDetayDataGridView = New System.Windows.Forms.DataGridView()
        Me.MuhOgretmenUcretleriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhOgretmenUcretleriTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhOgretmenUcretleriTableAdapter()
        Me.MuhOgretmenUcretleriDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn351 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn352 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn353 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.OgretmenTelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenTelTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgretmenTelTableAdapter()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.DersKapatmaSinifBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DersKapatmaSinifTableAdapter = New WindowsApplication1.Database2DataSetTableAdapters.DersKapatmaSinifTableAdapter()
        Me.DersKapatmaOgrTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaOgrTableAdapter()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn845 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn846 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn847 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn848 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn849 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn850 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn851 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn852 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn853 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn854 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn855 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn856 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn857 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn858 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn859 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn860 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn861 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn862 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn863 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn864 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn865 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn866 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn867 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn868 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn869 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn870 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn871 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn872 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn873 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn874 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn875 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn876 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn877 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn878 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn879 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn880 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn881 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn882 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn883 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn884 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn885 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn886 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn887 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn888 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn889 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn890 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn891 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn892 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn893 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn894 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn895 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn896 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn897 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn898 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn899 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn900 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn901 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn902 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn903 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn904 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn905 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn906 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn907 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn908 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn909 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn910 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn911 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn912 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn913 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn914 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn915 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn916 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn917 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn918 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn919 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn920 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn921 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn922 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn923 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn924 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn925 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn926 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn927 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn928 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn929 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn930 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn931 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn932 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn933 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn934 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn935 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn936 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn937 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn938 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn939 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn940 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn941 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn942 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn943 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn944 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn945 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn946 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn947 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn948 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn949 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn950 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn951 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn952 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn953 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn954 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn955 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn956 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn957 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn958 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn959 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn960 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn961 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn962 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn963 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn964 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn965 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn966 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn967 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn968 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn969 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn970 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn971 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn972 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn973 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn974 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn975 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn976 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn977 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn978 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn979 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn980 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn981 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn982 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn983 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn984 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn985 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.Label273 = New System.Windows.Forms.Label()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn704 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn705 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn706 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn707 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn708 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn709 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn710 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn711 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn712 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn713 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn714 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn715 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn716 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn717 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn718 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn719 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn720 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn721 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn722 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn723 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn724 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn725 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn726 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn727 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn728 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn729 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn730 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn731 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn732 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn733 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn734 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn735 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn736 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn737 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn738 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn739 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn740 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn741 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn742 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn743 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn744 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn745 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn746 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn747 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn748 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn749 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn750 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn751 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn752 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn753 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn754 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn755 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn756 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn757 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn758 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn759 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn760 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn761 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn762 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn763 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn764 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn765 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn766 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn767 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn768 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn769 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn770 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn771 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn772 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn773 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn774 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn775 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn776 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn777 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn778 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn779 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn780 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn781 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn782 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn783 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn784 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn785 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn786 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn787 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn788 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn789 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn790 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn791 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn792 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn793 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn794 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn795 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn796 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn797 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn798 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn799 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn800 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn801 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn802 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn803 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn804 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn805 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn806 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn807 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn808 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn809 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn810 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn811 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn812 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn813 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn814 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn815 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn816 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn817 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn818 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn819 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn820 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn821 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn822 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn823 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn824 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn825 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn826 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn827 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn828 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn829 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn830 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn831 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn832 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn833 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn834 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn835 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn836 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn837 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn838 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn839 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn840 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn841 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn842 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn843 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn844 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Database1DataSet = New WindowsApplication1.Database1DataSet()
        Me.SilinenOgrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SilinenOgrencilerTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.SilinenOgrencilerTableAdapter()
        Me.TableAdapterManager2 = New WindowsApplication1.Database1DataSetTableAdapters.TableAdapterManager()
        Me.SilinenOgrencilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn194 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn195 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SilinenOgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SilinenOgretmenlerTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.SilinenOgretmenlerTableAdapter()
        Me.SilinenOgretmenlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.PictureBox73 = New System.Windows.Forms.PictureBox()
        Me.PictureBox74 = New System.Windows.Forms.PictureBox()
        Me.PictureBox75 = New System.Windows.Forms.PictureBox()
        Me.PictureBox76 = New System.Windows.Forms.PictureBox()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.PictureBox77 = New System.Windows.Forms.PictureBox()
        Me.PictureBox78 = New System.Windows.Forms.PictureBox()
        Me.PictureBox79 = New System.Windows.Forms.PictureBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.Label267 = New System.Windows.Forms.Label()
        Me.Label268 = New System.Windows.Forms.Label()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.Label264 = New System.Windows.Forms.Label()
        Me.Label265 = New System.Windows.Forms.Label()
        Me.Label266 = New System.Windows.Forms.Label()
        Me.EOzelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EOzelTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.EOzelTableAdapter()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.IslemGecmisiOgretmenYeniTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgretmenYeniTableAdapter()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label192 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Soru = New System.Windows.Forms.PictureBox()
        Me.YanBranslarTableAdapter = New WindowsApplication1.Database1DataSetTableAdapters.YanBranslarTableAdapter()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.DataGridView3Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridView3Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView4Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridView4Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaatlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaatlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrenciSiniflariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrenciSiniflariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranslarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranslarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgrenciDetayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgrenciDetayDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgretmenUcretleriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhOgretmenUcretleriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenTelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DersKapatmaSinifBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SilinenOgrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SilinenOgrencilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SilinenOgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SilinenOgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EOzelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(10, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(980, 462)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.NumericUpDown1)
        Me.TabPage1.Controls.Add(Me.NumericUpDown2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.DateTimePicker1)
        Me.TabPage1.Controls.Add(Me.TextBox19)
        Me.TabPage1.Controls.Add(Me.TextBox20)
        Me.TabPage1.Controls.Add(Me.TextBox16)
        Me.TabPage1.Controls.Add(Me.Label247)
        Me.TabPage1.Controls.Add(Me.CheckBox1)
        Me.TabPage1.Controls.Add(Me.Label248)
        Me.TabPage1.Controls.Add(Me.Label267)
        Me.TabPage1.Controls.Add(Me.TextBox41)
        Me.TabPage1.Controls.Add(Me.Label274)
        Me.TabPage1.Controls.Add(Me.Label280)
        Me.TabPage1.Controls.Add(Me.TextBox42)
        Me.TabPage1.Controls.Add(Me.TextBox43)
        Me.TabPage1.Controls.Add(Me.Label281)
        Me.TabPage1.Controls.Add(Me.Label282)
        Me.TabPage1.Controls.Add(Me.TextBox32)
        Me.TabPage1.Controls.Add(Me.Label249)
        Me.TabPage1.Controls.Add(Me.Label250)
        Me.TabPage1.Controls.Add(Me.Label251)
        Me.TabPage1.Controls.Add(Me.Label252)
        Me.TabPage1.Controls.Add(Me.TextBox33)
        Me.TabPage1.Controls.Add(Me.TextBox34)
        Me.TabPage1.Controls.Add(Me.Label253)
        Me.TabPage1.Controls.Add(Me.Label254)
        Me.TabPage1.Controls.Add(Me.Label255)
        Me.TabPage1.Controls.Add(Me.Label256)
        Me.TabPage1.Controls.Add(Me.Label257)
        Me.TabPage1.Controls.Add(Me.TextBox35)
        Me.TabPage1.Controls.Add(Me.Label258)
        Me.TabPage1.Controls.Add(Me.TextBox36)
        Me.TabPage1.Controls.Add(Me.TextBox37)
        Me.TabPage1.Controls.Add(Me.TextBox38)
        Me.TabPage1.Controls.Add(Me.TextBox39)
        Me.TabPage1.Controls.Add(Me.Label259)
        Me.TabPage1.Controls.Add(Me.TextBox40)
        Me.TabPage1.Controls.Add(Me.Label260)
        Me.TabPage1.Controls.Add(Me.Label261)
        Me.TabPage1.Controls.Add(Me.Label262)
        Me.TabPage1.Controls.Add(Me.Label263)
        Me.TabPage1.Controls.Add(Me.Label264)
        Me.TabPage1.Controls.Add(Me.Label265)
        Me.TabPage1.Controls.Add(Me.Label266)
        Me.TabPage1.Controls.Add(Me.Label155)
        Me.TabPage1.Controls.Add(Me.Label156)
        Me.TabPage1.Controls.Add(Me.Label157)
        Me.TabPage1.Controls.Add(Me.Label158)
        Me.TabPage1.Controls.Add(Me.Label159)
        Me.TabPage1.Controls.Add(Me.Label160)
        Me.TabPage1.Controls.Add(Me.Label161)
        Me.TabPage1.Controls.Add(Me.Label163)
        Me.TabPage1.Controls.Add(Me.Label164)
        Me.TabPage1.Controls.Add(Me.Label165)
        Me.TabPage1.Controls.Add(Me.Label166)
        Me.TabPage1.Controls.Add(Me.Label167)
        Me.TabPage1.Controls.Add(Me.Label168)
        Me.TabPage1.Controls.Add(Me.Label169)
        Me.TabPage1.Controls.Add(Me.Label170)
        Me.TabPage1.Controls.Add(Me.Label171)
        Me.TabPage1.Controls.Add(Me.Label172)
        Me.TabPage1.Controls.Add(Me.Label173)
        Me.TabPage1.Controls.Add(Me.Label174)
        Me.TabPage1.Controls.Add(Me.Label175)
        Me.TabPage1.Controls.Add(Me.Label176)
        Me.TabPage1.Controls.Add(Me.Label177)
        Me.TabPage1.Controls.Add(Me.Label178)
        Me.TabPage1.Controls.Add(Me.Label179)
        Me.TabPage1.Controls.Add(Me.Label180)
        Me.TabPage1.Controls.Add(Me.Label181)
        Me.TabPage1.Controls.Add(Me.Label182)
        Me.TabPage1.Controls.Add(Me.Label184)
        Me.TabPage1.Controls.Add(Me.Label185)
        Me.TabPage1.Controls.Add(Me.Label186)
        Me.TabPage1.Controls.Add(Me.Label187)
        Me.TabPage1.Controls.Add(Me.Label188)
        Me.TabPage1.Controls.Add(Me.Label189)
        Me.TabPage1.Controls.Add(Me.Label190)
        Me.TabPage1.Controls.Add(Me.Label191)
        Me.TabPage1.Controls.Add(Me.Label192)
        Me.TabPage1.Controls.Add(Me.Label193)
        Me.TabPage1.Controls.Add(Me.Label194)
        Me.TabPage1.Controls.Add(Me.Label195)
        Me.TabPage1.Controls.Add(Me.Label196)
        Me.TabPage1.Controls.Add(Me.Label197)
        Me.TabPage1.Controls.Add(Me.Label198)
        Me.TabPage1.Controls.Add(Me.Label199)
        Me.TabPage1.Controls.Add(Me.Label200)
        Me.TabPage1.Controls.Add(Me.Label201)
        Me.TabPage1.Controls.Add(Me.Label202)
        Me.TabPage1.Controls.Add(Me.Label203)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(972, 436)
        Me.TabPage1.Text = "Ogrenci"
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.OgretmenlerDataGridView)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.TextBox6)
        Me.TabPage2.Controls.Add(Me.TextBox5)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Controls.Add(Me.Label56)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label57)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.Label52)
        Me.TabPage2.Controls.Add(Me.Label53)
        Me.TabPage2.Controls.Add(Me.Label54)
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.Label61)
        Me.TabPage2.Controls.Add(Me.Label60)
        Me.TabPage2.Controls.Add(Me.Label59)
        Me.TabPage2.Controls.Add(Me.Label58)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label62)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.TextBox8)
        Me.TabPage2.Controls.Add(Me.TextBox7)
        Me.TabPage2.Controls.Add(Me.Label65)
        Me.TabPage2.Controls.Add(Me.Label72)
        Me.TabPage2.Controls.Add(Me.Label73)
        Me.TabPage2.Controls.Add(Me.Label70)
        Me.TabPage2.Controls.Add(Me.Label71)
        Me.TabPage2.Controls.Add(Me.Label68)
        Me.TabPage2.Controls.Add(Me.Label69)
        Me.TabPage2.Controls.Add(Me.Label78)
        Me.TabPage2.Controls.Add(Me.Label79)
        Me.TabPage2.Controls.Add(Me.Label76)
        Me.TabPage2.Controls.Add(Me.Label77)
        Me.TabPage2.Controls.Add(Me.Label74)
        Me.TabPage2.Controls.Add(Me.Label75)
        Me.TabPage2.Controls.Add(Me.Label88)
        Me.TabPage2.Controls.Add(Me.Label89)
        Me.TabPage2.Controls.Add(Me.Label84)
        Me.TabPage2.Controls.Add(Me.Label85)
        Me.TabPage2.Controls.Add(Me.Label67)
        Me.TabPage2.Controls.Add(Me.Label93)
        Me.TabPage2.Controls.Add(Me.ComboBox3)
        Me.TabPage2.Controls.Add(Me.ComboBox4)
        Me.TabPage2.Controls.Add(Me.Label96)
        Me.TabPage2.Controls.Add(Me.Label94)
        Me.TabPage2.Controls.Add(Me.Label95)
        Me.TabPage2.Controls.Add(Me.Label64)
        Me.TabPage2.Controls.Add(Me.Label97)
        Me.TabPage2.Controls.Add(Me.Label98)
        Me.TabPage2.Controls.Add(Me.TextBox9)
        Me.TabPage2.Controls.Add(Me.Label105)
        Me.TabPage2.Controls.Add(Me.Label99)
        Me.TabPage2.Controls.Add(Me.Label100)
        Me.TabPage2.Controls.Add(Me.Label101)
        Me.TabPage2.Controls.Add(Me.Label102)
        Me.TabPage2.Controls.Add(Me.Label103)
        Me.TabPage2.Controls.Add(Me.Label104)
        Me.TabPage2.Controls.Add(Me.TextBox27)
        Me.TabPage2.Controls.Add(Me.Label80)
        Me.TabPage2.Controls.Add(Me.ComboBox5)
        Me.TabPage2.Controls.Add(Me.Label81)
        Me.TabPage2.Controls.Add(Me.Label82)
        Me.TabPage2.Controls.Add(Me.ComboBox6)
        Me.TabPage2.Controls.Add(Me.TextBox28)
        Me.TabPage2.Controls.Add(Me.Label83)
        Me.TabPage2.Controls.Add(Me.Label92)
        Me.TabPage2.Controls.Add(Me.DataGridView3)
        Me.TabPage2.Controls.Add(Me.DataGridView4)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label227)
        Me.TabPage2.Controls.Add(Me.Label228)
        Me.TabPage2.Controls.Add(Me.Label229)
        Me.TabPage2.Controls.Add(Me.Label230)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(972, 436)
        Me.TabPage2.Text = "Ogretmen"
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.TabIndex = 2
        '
        'OgrencilerBindingSource
        '
        Me.OgrencilerBindingSource.DataMember = "Ogrenciler"
        Me.OgrencilerBindingSource.DataSource = Me.Database3DataSet
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(165, 66)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(150, 20)
        Me.TextBox3.TabIndex = 3
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(165, 38)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(150, 20)
        Me.TextBox2.TabIndex = 4
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(165, 10)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(150, 20)
        Me.TextBox1.TabIndex = 5
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(165, 94)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(150, 20)
        Me.ComboBox1.TabIndex = 6
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(165, 122)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown1.TabIndex = 7
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(165, 150)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown2.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Location = New System.Drawing.Point(765, 305)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 24)
        Me.Label1.Text = "Excel'den Ogrenci Aktar"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.TabIndex = 9
        '
        'OgretmenlerBindingSource
        '
        Me.OgretmenlerBindingSource.DataMember = "Ogretmenler"
        Me.OgretmenlerBindingSource.DataSource = Me.Database3DataSet
        '
        'OgretmenlerDataGridView
        '
        Me.OgretmenlerDataGridView.AllowUserToAddRows = False
        Me.OgretmenlerDataGridView.AutoGenerateColumns = False
        Me.OgretmenlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgretmenlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.OgretmenlerDataGridView.DataSource = Me.OgretmenlerBindingSource
        Me.OgretmenlerDataGridView.Location = New System.Drawing.Point(940, 370)
        Me.OgretmenlerDataGridView.Name = "OgretmenlerDataGridView"
        Me.OgretmenlerDataGridView.Size = New System.Drawing.Size(22, 23)
        Me.OgretmenlerDataGridView.TabIndex = 10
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
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 18)
        Me.Label2.Text = "Ogretmen Kodu :"
        Me.Label2.TabIndex = 11
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(215, 66)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(150, 20)
        Me.TextBox6.TabIndex = 12
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(215, 38)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(150, 20)
        Me.TextBox5.TabIndex = 13
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(215, 10)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(150, 20)
        Me.TextBox4.TabIndex = 14
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Pazartesi, Me.Sali, Me.Carsamba, Me.Persembe, Me.Cuma, Me.Cumartesi, Me.Pazar})
        Me.DataGridView1.Location = New System.Drawing.Point(540, 34)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 18
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(388, 363)
        Me.DataGridView1.TabIndex = 15
        '
        'Pazartesi
        '
        '
        'Sali
        '
        '
        'Carsamba
        '
        '
        'Persembe
        '
        '
        'Cuma
        '
        '
        'Cumartesi
        '
        '
        'Pazar
        '
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(10, 153)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(200, 18)
        Me.Label56.Text = "Ogretmene Verilecek (Ders Basi) :"
        Me.Label56.TabIndex = 16
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(440, 376)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(48, 18)
        Me.Label35.Text = ""
        Me.Label35.TabIndex = 17
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(440, 358)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(48, 18)
        Me.Label34.Text = ""
        Me.Label34.TabIndex = 18
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(440, 340)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 18)
        Me.Label33.Text = ""
        Me.Label33.TabIndex = 19
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(440, 322)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 18)
        Me.Label32.Text = ""
        Me.Label32.TabIndex = 20
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(440, 304)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(48, 18)
        Me.Label31.Text = ""
        Me.Label31.TabIndex = 21
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(440, 286)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(48, 18)
        Me.Label30.Text = ""
        Me.Label30.TabIndex = 22
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(440, 268)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(48, 18)
        Me.Label29.Text = ""
        Me.Label29.TabIndex = 23
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(440, 250)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 18)
        Me.Label28.Text = ""
        Me.Label28.TabIndex = 24
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(440, 232)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(48, 18)
        Me.Label27.Text = ""
        Me.Label27.TabIndex = 25
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(440, 214)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(48, 18)
        Me.Label26.Text = ""
        Me.Label26.TabIndex = 26
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(440, 196)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 18)
        Me.Label25.Text = ""
        Me.Label25.TabIndex = 27
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(440, 178)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 18)
        Me.Label24.Text = ""
        Me.Label24.TabIndex = 28
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(440, 160)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 18)
        Me.Label23.Text = ""
        Me.Label23.TabIndex = 29
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(440, 142)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 18)
        Me.Label22.Text = ""
        Me.Label22.TabIndex = 30
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(440, 124)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 18)
        Me.Label21.Text = ""
        Me.Label21.TabIndex = 31
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(440, 106)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 18)
        Me.Label20.Text = ""
        Me.Label20.TabIndex = 32
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(440, 88)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 18)
        Me.Label19.Text = ""
        Me.Label19.TabIndex = 33
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(440, 70)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 18)
        Me.Label18.Text = ""
        Me.Label18.TabIndex = 34
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(440, 52)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 18)
        Me.Label17.Text = ""
        Me.Label17.TabIndex = 35
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(440, 34)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 18)
        Me.Label16.Text = ""
        Me.Label16.TabIndex = 36
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(10, 181)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(200, 18)
        Me.Label57.Text = "Grup Ders Kuruma Gelen :"
        Me.Label57.TabIndex = 37
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(490, 376)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(48, 18)
        Me.Label36.Text = ""
        Me.Label36.TabIndex = 38
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(490, 358)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 18)
        Me.Label37.Text = ""
        Me.Label37.TabIndex = 39
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(490, 340)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(48, 18)
        Me.Label38.Text = ""
        Me.Label38.TabIndex = 40
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(490, 322)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(48, 18)
        Me.Label39.Text = ""
        Me.Label39.TabIndex = 41
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(490, 304)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(48, 18)
        Me.Label40.Text = ""
        Me.Label40.TabIndex = 42
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(490, 286)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(48, 18)
        Me.Label41.Text = ""
        Me.Label41.TabIndex = 43
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(490, 268)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(48, 18)
        Me.Label42.Text = ""
        Me.Label42.TabIndex = 44
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(490, 250)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(48, 18)
        Me.Label43.Text = ""
        Me.Label43.TabIndex = 45
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(490, 232)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(48, 18)
        Me.Label44.Text = ""
        Me.Label44.TabIndex = 46
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(490, 214)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(48, 18)
        Me.Label45.Text = ""
        Me.Label45.TabIndex = 47
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(490, 196)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(48, 18)
        Me.Label46.Text = ""
        Me.Label46.TabIndex = 48
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(490, 178)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(48, 18)
        Me.Label47.Text = ""
        Me.Label47.TabIndex = 49
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(490, 160)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(48, 18)
        Me.Label48.Text = ""
        Me.Label48.TabIndex = 50
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(490, 142)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(48, 18)
        Me.Label49.Text = ""
        Me.Label49.TabIndex = 51
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(490, 124)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(48, 18)
        Me.Label50.Text = ""
        Me.Label50.TabIndex = 52
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(490, 106)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(48, 18)
        Me.Label51.Text = ""
        Me.Label51.TabIndex = 53
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(490, 88)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(48, 18)
        Me.Label52.Text = ""
        Me.Label52.TabIndex = 54
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(490, 70)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(48, 18)
        Me.Label53.Text = ""
        Me.Label53.TabIndex = 55
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(490, 52)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(48, 18)
        Me.Label54.Text = ""
        Me.Label54.TabIndex = 56
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(490, 34)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(48, 18)
        Me.Label55.Text = ""
        Me.Label55.TabIndex = 57
        '
        'SaatlerBindingSource
        '
        Me.SaatlerBindingSource.DataMember = "Saatler"
        Me.SaatlerBindingSource.DataSource = Me.Database3DataSet
        '
        'SaatlerDataGridView
        '
        Me.SaatlerDataGridView.AllowUserToAddRows = False
        Me.SaatlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SaatlerDataGridView.DataSource = Me.SaatlerBindingSource
        Me.SaatlerDataGridView.Location = New System.Drawing.Point(970, 650)
        Me.SaatlerDataGridView.Name = "SaatlerDataGridView"
        Me.SaatlerDataGridView.Size = New System.Drawing.Size(22, 23)
        Me.SaatlerDataGridView.TabIndex = 58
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
        'DataGridViewTextBoxColumn29
        '
        '
        'DataGridViewTextBoxColumn30
        '
        '
        'DataGridViewTextBoxColumn187
        '
        '
        'DataGridViewTextBoxColumn188
        '
        '
        'DataGridViewTextBoxColumn189
        '
        '
        'DataGridViewTextBoxColumn190
        '
        '
        'DataGridViewTextBoxColumn191
        '
        '
        'DataGridViewTextBoxColumn192
        '
        '
        'DataGridViewTextBoxColumn193
        '
        '
        'OgrenciSiniflariBindingSource
        '
        Me.OgrenciSiniflariBindingSource.DataMember = "OgrenciSiniflari"
        Me.OgrenciSiniflariBindingSource.DataSource = Me.Database2DataSet
        '
        'OgrenciSiniflariDataGridView
        '
        Me.OgrenciSiniflariDataGridView.AllowUserToAddRows = False
        Me.OgrenciSiniflariDataGridView.AutoGenerateColumns = False
        Me.OgrenciSiniflariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgrenciSiniflariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10})
        Me.OgrenciSiniflariDataGridView.DataMember = "OgrenciSiniflari"
        Me.OgrenciSiniflariDataGridView.DataSource = Me.Database2DataSet
        Me.OgrenciSiniflariDataGridView.Location = New System.Drawing.Point(970, 650)
        Me.OgrenciSiniflariDataGridView.Name = "OgrenciSiniflariDataGridView"
        Me.OgrenciSiniflariDataGridView.Size = New System.Drawing.Size(22, 23)
        Me.OgrenciSiniflariDataGridView.TabIndex = 59
        '
        'DataGridViewTextBoxColumn10
        '
        '
        'BranslarBindingSource
        '
        Me.BranslarBindingSource.DataMember = "Branslar"
        Me.BranslarBindingSource.DataSource = Me.Database2DataSet
        '
        'BranslarDataGridView
        '
        Me.BranslarDataGridView.AutoGenerateColumns = False
        Me.BranslarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BranslarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16})
        Me.BranslarDataGridView.DataSource = Me.BranslarBindingSource
        Me.BranslarDataGridView.Location = New System.Drawing.Point(970, 650)
        Me.BranslarDataGridView.Name = "BranslarDataGridView"
        Me.BranslarDataGridView.Size = New System.Drawing.Size(22, 23)
        Me.BranslarDataGridView.TabIndex = 60
        '
        'DataGridViewTextBoxColumn16
        '
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(116, 422)
        Me.Label61.Name = "Label61"
        Me.Label61.Visible = False
        Me.Label61.Size = New System.Drawing.Size(100, 20)
        Me.Label61.Text = "Label61"
        Me.Label61.TabIndex = 61
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(220, 238)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(200, 18)
        Me.Label60.Text = "Yan Branslar :"
        Me.Label60.TabIndex = 62
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(10, 238)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(200, 18)
        Me.Label59.Text = "Ana Brans :"
        Me.Label59.TabIndex = 63
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(10, 209)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(200, 18)
        Me.Label58.Text = "Grup Ders Ogretmene Verilecek :"
        Me.Label58.TabIndex = 64
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 125)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(200, 18)
        Me.Label8.Text = "Kuruma Gelen (Ders Basi) :"
        Me.Label8.TabIndex = 65
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 97)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 18)
        Me.Label7.Text = "Cep Telefonu :"
        Me.Label7.TabIndex = 66
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(752, 422)
        Me.Label62.Name = "Label62"
        Me.Label62.Visible = False
        Me.Label62.Size = New System.Drawing.Size(100, 20)
        Me.Label62.Text = "Label62"
        Me.Label62.TabIndex = 67
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 18)
        Me.Label4.Text = "Soyadi :"
        Me.Label4.TabIndex = 68
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 18)
        Me.Label3.Text = "Adi :"
        Me.Label3.TabIndex = 69
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OgrencilerTableAdapter1
        '
        Me.OgrencilerTableAdapter1.ClearBeforeFill = True
        '
        'OgretmenlerTableAdapter1
        '
        Me.OgretmenlerTableAdapter1.ClearBeforeFill = True
        '
        'SaatlerTableAdapter1
        '
        Me.SaatlerTableAdapter1.ClearBeforeFill = True
        '
        'DersKapatmaTableAdapter1
        '
        Me.DersKapatmaTableAdapter1.ClearBeforeFill = True
        '
        'DerslerTableAdapter1
        '
        Me.DerslerTableAdapter1.ClearBeforeFill = True
        '
        'Database2DataSet
        '
        Me.Database2DataSet.DataSetName = "Database2DataSet"
        Me.Database2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OgrenciSiniflariTableAdapter1
        '
        Me.OgrenciSiniflariTableAdapter1.ClearBeforeFill = True
        '
        'BranslarTableAdapter1
        '
        Me.BranslarTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager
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
        'MuhOgrenciDetayDataGridView
        '
        Me.MuhOgrenciDetayDataGridView.AllowUserToAddRows = False
        Me.MuhOgrenciDetayDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhOgrenciDetayDataGridView.DataSource = Me.MuhOgrenciDetayBindingSource
        Me.MuhOgrenciDetayDataGridView.Location = New System.Drawing.Point(970, 650)
        Me.MuhOgrenciDetayDataGridView.Name = "MuhOgrenciDetayDataGridView"
        Me.MuhOgrenciDetayDataGridView.Size = New System.Drawing.Size(22, 23)
        Me.MuhOgrenciDetayDataGridView.TabIndex = 70
        '
        'MuhOgretmenUcretleriBindingSource
        '
        Me.MuhOgretmenUcretleriBindingSource.DataMember = "MuhOgretmenUcretleri"
        Me.MuhOgretmenUcretleriBindingSource.DataSource = Me.Database3DataSet
        '
        'MuhOgretmenUcretleriTableAdapter
        '
        Me.MuhOgretmenUcretleriTableAdapter.ClearBeforeFill = True
        '
        'MuhOgretmenUcretleriDataGridView
        '
        Me.MuhOgretmenUcretleriDataGridView.AllowUserToAddRows = False
        Me.MuhOgretmenUcretleriDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhOgretmenUcretleriDataGridView.DataSource = Me.MuhOgretmenUcretleriBindingSource
        Me.MuhOgretmenUcretleriDataGridView.Location = New System.Drawing.Point(970, 650)
        Me.MuhOgretmenUcretleriDataGridView.Name = "MuhOgretmenUcretleriDataGridView"
        Me.MuhOgretmenUcretleriDataGridView.Size = New System.Drawing.Size(22, 23)
        Me.MuhOgretmenUcretleriDataGridView.TabIndex = 71
        '
        'DataGridViewTextBoxColumn351
        '
        '
        'DataGridViewTextBoxColumn352
        '
        '
        'DataGridViewTextBoxColumn353
        '
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(215, 122)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(70, 20)
        Me.TextBox8.TabIndex = 72
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(215, 150)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(70, 20)
        Me.TextBox7.TabIndex = 73
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(368, 448)
        Me.Label65.Name = "Label65"
        Me.Label65.Visible = False
        Me.Label65.Size = New System.Drawing.Size(100, 20)
        Me.Label65.Text = "Label65"
        Me.Label65.TabIndex = 74
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(474, 448)
        Me.Label72.Name = "Label72"
        Me.Label72.Visible = False
        Me.Label72.Size = New System.Drawing.Size(100, 20)
        Me.Label72.Text = "Label72"
        Me.Label72.TabIndex = 75
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(580, 448)
        Me.Label73.Name = "Label73"
        Me.Label73.Visible = False
        Me.Label73.Size = New System.Drawing.Size(100, 20)
        Me.Label73.Text = "Label73"
        Me.Label73.TabIndex = 76
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(686, 448)
        Me.Label70.Name = "Label70"
        Me.Label70.Visible = False
        Me.Label70.Size = New System.Drawing.Size(100, 20)
        Me.Label70.Text = "Label70"
        Me.Label70.TabIndex = 77
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(792, 448)
        Me.Label71.Name = "Label71"
        Me.Label71.Visible = False
        Me.Label71.Size = New System.Drawing.Size(100, 20)
        Me.Label71.Text = "Label71"
        Me.Label71.TabIndex = 78
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(10, 474)
        Me.Label68.Name = "Label68"
        Me.Label68.Visible = False
        Me.Label68.Size = New System.Drawing.Size(100, 20)
        Me.Label68.Text = "Label68"
        Me.Label68.TabIndex = 79
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(116, 474)
        Me.Label69.Name = "Label69"
        Me.Label69.Visible = False
        Me.Label69.Size = New System.Drawing.Size(100, 20)
        Me.Label69.Text = "Label69"
        Me.Label69.TabIndex = 80
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(222, 474)
        Me.Label78.Name = "Label78"
        Me.Label78.Visible = False
        Me.Label78.Size = New System.Drawing.Size(100, 20)
        Me.Label78.Text = "Label78"
        Me.Label78.TabIndex = 81
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(328, 474)
        Me.Label79.Name = "Label79"
        Me.Label79.Visible = False
        Me.Label79.Size = New System.Drawing.Size(100, 20)
        Me.Label79.Text = "Label79"
        Me.Label79.TabIndex = 82
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(434, 474)
        Me.Label76.Name = "Label76"
        Me.Label76.Visible = False
        Me.Label76.Size = New System.Drawing.Size(100, 20)
        Me.Label76.Text = "Label76"
        Me.Label76.TabIndex = 83
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(540, 474)
        Me.Label77.Name = "Label77"
        Me.Label77.Visible = False
        Me.Label77.Size = New System.Drawing.Size(100, 20)
        Me.Label77.Text = "Label77"
        Me.Label77.TabIndex = 84
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(646, 474)
        Me.Label74.Name = "Label74"
        Me.Label74.Visible = False
        Me.Label74.Size = New System.Drawing.Size(100, 20)
        Me.Label74.Text = "Label74"
        Me.Label74.TabIndex = 85
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(752, 474)
        Me.Label75.Name = "Label75"
        Me.Label75.Visible = False
        Me.Label75.Size = New System.Drawing.Size(100, 20)
        Me.Label75.Text = "Label75"
        Me.Label75.TabIndex = 86
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(858, 474)
        Me.Label88.Name = "Label88"
        Me.Label88.Visible = False
        Me.Label88.Size = New System.Drawing.Size(100, 20)
        Me.Label88.Text = "Label88"
        Me.Label88.TabIndex = 87
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(10, 500)
        Me.Label89.Name = "Label89"
        Me.Label89.Visible = False
        Me.Label89.Size = New System.Drawing.Size(100, 20)
        Me.Label89.Text = "Label89"
        Me.Label89.TabIndex = 88
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(116, 500)
        Me.Label84.Name = "Label84"
        Me.Label84.Visible = False
        Me.Label84.Size = New System.Drawing.Size(100, 20)
        Me.Label84.Text = "Label84"
        Me.Label84.TabIndex = 89
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(222, 500)
        Me.Label85.Name = "Label85"
        Me.Label85.Visible = False
        Me.Label85.Size = New System.Drawing.Size(100, 20)
        Me.Label85.Text = "Label85"
        Me.Label85.TabIndex = 90
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(328, 500)
        Me.Label67.Name = "Label67"
        Me.Label67.Visible = False
        Me.Label67.Size = New System.Drawing.Size(100, 20)
        Me.Label67.Text = "Label67"
        Me.Label67.TabIndex = 91
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(434, 500)
        Me.Label93.Name = "Label93"
        Me.Label93.Visible = False
        Me.Label93.Size = New System.Drawing.Size(100, 20)
        Me.Label93.Text = "Label93"
        Me.Label93.TabIndex = 92
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(290, 150)
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99"})
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox3.TabIndex = 93
        '
        'ComboBox4
        '
        Me.ComboBox4.Location = New System.Drawing.Point(290, 122)
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99"})
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox4.TabIndex = 94
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(792, 500)
        Me.Label96.Name = "Label96"
        Me.Label96.Visible = False
        Me.Label96.Size = New System.Drawing.Size(100, 20)
        Me.Label96.Text = "Label96"
        Me.Label96.TabIndex = 95
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(10, 527)
        Me.Label94.Name = "Label94"
        Me.Label94.Visible = False
        Me.Label94.Size = New System.Drawing.Size(100, 20)
        Me.Label94.Text = "Label94"
        Me.Label94.TabIndex = 96
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(116, 527)
        Me.Label95.Name = "Label95"
        Me.Label95.Visible = False
        Me.Label95.Size = New System.Drawing.Size(100, 20)
        Me.Label95.Text = "Label95"
        Me.Label95.TabIndex = 97
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(222, 527)
        Me.Label64.Name = "Label64"
        Me.Label64.Visible = False
        Me.Label64.Size = New System.Drawing.Size(100, 20)
        Me.Label64.Text = "Label64"
        Me.Label64.TabIndex = 98
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(328, 527)
        Me.Label97.Name = "Label97"
        Me.Label97.Visible = False
        Me.Label97.Size = New System.Drawing.Size(100, 20)
        Me.Label97.Text = "Label97"
        Me.Label97.TabIndex = 99
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(434, 527)
        Me.Label98.Name = "Label98"
        Me.Label98.Visible = False
        Me.Label98.Size = New System.Drawing.Size(100, 20)
        Me.Label98.Text = "Label98"
        Me.Label98.TabIndex = 100
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(215, 94)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(150, 20)
        Me.TextBox9.TabIndex = 101
        '
        'OgretmenTelBindingSource
        '
        Me.OgretmenTelBindingSource.DataMember = "OgretmenTel"
        Me.OgretmenTelBindingSource.DataSource = Me.Database3DataSet
        '
        'OgretmenTelTableAdapter
        '
        Me.OgretmenTelTableAdapter.ClearBeforeFill = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(165, 178)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePicker1.TabIndex = 102
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(666, 527)
        Me.Label105.Name = "Label105"
        Me.Label105.Visible = False
        Me.Label105.Size = New System.Drawing.Size(100, 20)
        Me.Label105.Text = "Label105"
        Me.Label105.TabIndex = 103
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(772, 527)
        Me.Label99.Name = "Label99"
        Me.Label99.Visible = False
        Me.Label99.Size = New System.Drawing.Size(100, 20)
        Me.Label99.Text = "Label99"
        Me.Label99.TabIndex = 104
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(10, 553)
        Me.Label100.Name = "Label100"
        Me.Label100.Visible = False
        Me.Label100.Size = New System.Drawing.Size(100, 20)
        Me.Label100.Text = "Label100"
        Me.Label100.TabIndex = 105
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(116, 553)
        Me.Label101.Name = "Label101"
        Me.Label101.Visible = False
        Me.Label101.Size = New System.Drawing.Size(100, 20)
        Me.Label101.Text = "Label101"
        Me.Label101.TabIndex = 106
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(222, 553)
        Me.Label102.Name = "Label102"
        Me.Label102.Visible = False
        Me.Label102.Size = New System.Drawing.Size(100, 20)
        Me.Label102.Text = "Label102"
        Me.Label102.TabIndex = 107
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(328, 553)
        Me.Label103.Name = "Label103"
        Me.Label103.Visible = False
        Me.Label103.Size = New System.Drawing.Size(100, 20)
        Me.Label103.Text = "Label103"
        Me.Label103.TabIndex = 108
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(434, 553)
        Me.Label104.Name = "Label104"
        Me.Label104.Visible = False
        Me.Label104.Size = New System.Drawing.Size(100, 20)
        Me.Label104.Text = "Label104"
        Me.Label104.TabIndex = 109
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(165, 234)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(150, 20)
        Me.TextBox19.TabIndex = 110
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(165, 262)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(150, 20)
        Me.TextBox20.TabIndex = 111
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(165, 290)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(150, 20)
        Me.TextBox16.TabIndex = 112
        '
        'Label275
        '
        Me.Label275.Location = New System.Drawing.Point(436, 788)
        Me.Label275.Name = "Label275"
        Me.Label275.Visible = False
        Me.Label275.Size = New System.Drawing.Size(100, 20)
        Me.Label275.Text = "Label275"
        Me.Label275.TabIndex = 113
        '
        'Label276
        '
        Me.Label276.Location = New System.Drawing.Point(542, 788)
        Me.Label276.Name = "Label276"
        Me.Label276.Visible = False
        Me.Label276.Size = New System.Drawing.Size(100, 20)
        Me.Label276.Text = "Label276"
        Me.Label276.TabIndex = 114
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(648, 788)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Visible = False
        Me.TextBox25.Size = New System.Drawing.Size(120, 20)
        Me.TextBox25.TabIndex = 115
        '
        'DersKapatmaSinifBindingSource
        '
        Me.DersKapatmaSinifBindingSource.DataMember = "DersKapatmaSinif"
        Me.DersKapatmaSinifBindingSource.DataSource = Me.Database2DataSet
        '
        'DersKapatmaSinifTableAdapter
        '
        Me.DersKapatmaSinifTableAdapter.ClearBeforeFill = True
        '
        'DersKapatmaOgrTableAdapter
        '
        Me.DersKapatmaOgrTableAdapter.ClearBeforeFill = True
        '
        'Label278
        '
        Me.Label278.Location = New System.Drawing.Point(774, 788)
        Me.Label278.Name = "Label278"
        Me.Label278.Visible = False
        Me.Label278.Size = New System.Drawing.Size(100, 20)
        Me.Label278.Text = "Label278"
        Me.Label278.TabIndex = 116
        '
        'DataGridView6
        '
        Me.DataGridView6.AllowUserToAddRows = False
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn845, Me.DataGridViewTextBoxColumn846, Me.DataGridViewTextBoxColumn847, Me.DataGridViewTextBoxColumn848, Me.DataGridViewTextBoxColumn849, Me.DataGridViewTextBoxColumn850, Me.DataGridViewTextBoxColumn851, Me.DataGridViewTextBoxColumn852, Me.DataGridViewTextBoxColumn853, Me.DataGridViewTextBoxColumn854, Me.DataGridViewTextBoxColumn855, Me.DataGridViewTextBoxColumn856, Me.DataGridViewTextBoxColumn857, Me.DataGridViewTextBoxColumn858, Me.DataGridViewTextBoxColumn859, Me.DataGridViewTextBoxColumn860, Me.DataGridViewTextBoxColumn861, Me.DataGridViewTextBoxColumn862, Me.DataGridViewTextBoxColumn863, Me.DataGridViewTextBoxColumn864, Me.DataGridViewTextBoxColumn865, Me.DataGridViewTextBoxColumn866, Me.DataGridViewTextBoxColumn867, Me.DataGridViewTextBoxColumn868, Me.DataGridViewTextBoxColumn869, Me.DataGridViewTextBoxColumn870, Me.DataGridViewTextBoxColumn871, Me.DataGridViewTextBoxColumn872, Me.DataGridViewTextBoxColumn873, Me.DataGridViewTextBoxColumn874, Me.DataGridViewTextBoxColumn875, Me.DataGridViewTextBoxColumn876, Me.DataGridViewTextBoxColumn877, Me.DataGridViewTextBoxColumn878, Me.DataGridViewTextBoxColumn879, Me.DataGridViewTextBoxColumn880, Me.DataGridViewTextBoxColumn881, Me.DataGridViewTextBoxColumn882, Me.DataGridViewTextBoxColumn883, Me.DataGridViewTextBoxColumn884, Me.DataGridViewTextBoxColumn885, Me.DataGridViewTextBoxColumn886, Me.DataGridViewTextBoxColumn887, Me.DataGridViewTextBoxColumn888, Me.DataGridViewTextBoxColumn889, Me.DataGridViewTextBoxColumn890, Me.DataGridViewTextBoxColumn891, Me.DataGridViewTextBoxColumn892, Me.DataGridViewTextBoxColumn893, Me.DataGridViewTextBoxColumn894, Me.DataGridViewTextBoxColumn895, Me.DataGridViewTextBoxColumn896, Me.DataGridViewTextBoxColumn897, Me.DataGridViewTextBoxColumn898, Me.DataGridViewTextBoxColumn899, Me.DataGridViewTextBoxColumn900, Me.DataGridViewTextBoxColumn901, Me.DataGridViewTextBoxColumn902, Me.DataGridViewTextBoxColumn903, Me.DataGridViewTextBoxColumn904, Me.DataGridViewTextBoxColumn905, Me.DataGridViewTextBoxColumn906, Me.DataGridViewTextBoxColumn907, Me.DataGridViewTextBoxColumn908, Me.DataGridViewTextBoxColumn909, Me.DataGridViewTextBoxColumn910, Me.DataGridViewTextBoxColumn911, Me.DataGridViewTextBoxColumn912, Me.DataGridViewTextBoxColumn913, Me.DataGridViewTextBoxColumn914, Me.DataGridViewTextBoxColumn915, Me.DataGridViewTextBoxColumn916, Me.DataGridViewTextBoxColumn917, Me.DataGridViewTextBoxColumn918, Me.DataGridViewTextBoxColumn919, Me.DataGridViewTextBoxColumn920, Me.DataGridViewTextBoxColumn921, Me.DataGridViewTextBoxColumn922, Me.DataGridViewTextBoxColumn923, Me.DataGridViewTextBoxColumn924, Me.DataGridViewTextBoxColumn925, Me.DataGridViewTextBoxColumn926, Me.DataGridViewTextBoxColumn927, Me.DataGridViewTextBoxColumn928, Me.DataGridViewTextBoxColumn929, Me.DataGridViewTextBoxColumn930, Me.DataGridViewTextBoxColumn931, Me.DataGridViewTextBoxColumn932, Me.DataGridViewTextBoxColumn933, Me.DataGridViewTextBoxColumn934, Me.DataGridViewTextBoxColumn935, Me.DataGridViewTextBoxColumn936, Me.DataGridViewTextBoxColumn937, Me.DataGridViewTextBoxColumn938, Me.DataGridViewTextBoxColumn939, Me.DataGridViewTextBoxColumn940, Me.DataGridViewTextBoxColumn941, Me.DataGridViewTextBoxColumn942, Me.DataGridViewTextBoxColumn943, Me.DataGridViewTextBoxColumn944, Me.DataGridViewTextBoxColumn945, Me.DataGridViewTextBoxColumn946, Me.DataGridViewTextBoxColumn947, Me.DataGridViewTextBoxColumn948, Me.DataGridViewTextBoxColumn949, Me.DataGridViewTextBoxColumn950, Me.DataGridViewTextBoxColumn951, Me.DataGridViewTextBoxColumn952, Me.DataGridViewTextBoxColumn953, Me.DataGridViewTextBoxColumn954, Me.DataGridViewTextBoxColumn955, Me.DataGridViewTextBoxColumn956, Me.DataGridViewTextBoxColumn957, Me.DataGridViewTextBoxColumn958, Me.DataGridViewTextBoxColumn959, Me.DataGridViewTextBoxColumn960, Me.DataGridViewTextBoxColumn961, Me.DataGridViewTextBoxColumn962, Me.DataGridViewTextBoxColumn963, Me.DataGridViewTextBoxColumn964, Me.DataGridViewTextBoxColumn965, Me.DataGridViewTextBoxColumn966, Me.DataGridViewTextBoxColumn967, Me.DataGridViewTextBoxColumn968, Me.DataGridViewTextBoxColumn969, Me.DataGridViewTextBoxColumn970, Me.DataGridViewTextBoxColumn971, Me.DataGridViewTextBoxColumn972, Me.DataGridViewTextBoxColumn973, Me.DataGridViewTextBoxColumn974, Me.DataGridViewTextBoxColumn975, Me.DataGridViewTextBoxColumn976, Me.DataGridViewTextBoxColumn977, Me.DataGridViewTextBoxColumn978, Me.DataGridViewTextBoxColumn979, Me.DataGridViewTextBoxColumn980, Me.DataGridViewTextBoxColumn981, Me.DataGridViewTextBoxColumn982, Me.DataGridViewTextBoxColumn983, Me.DataGridViewTextBoxColumn984, Me.DataGridViewTextBoxColumn985})
        Me.DataGridView6.Location = New System.Drawing.Point(970, 650)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.Size = New System.Drawing.Size(22, 23)
        Me.DataGridView6.TabIndex = 117
        '
        'DataGridViewTextBoxColumn845
        '
        '
        'DataGridViewTextBoxColumn846
        '
        '
        'DataGridViewTextBoxColumn847
        '
        '
        'DataGridViewTextBoxColumn848
        '
        '
        'DataGridViewTextBoxColumn849
        '
        '
        'DataGridViewTextBoxColumn850
        '
        '
        'DataGridViewTextBoxColumn851
        '
        '
        'DataGridViewTextBoxColumn852
        '
        '
        'DataGridViewTextBoxColumn853
        '
        '
        'DataGridViewTextBoxColumn854
        '
        '
        'DataGridViewTextBoxColumn855
        '
        '
        'DataGridViewTextBoxColumn856
        '
        '
        'DataGridViewTextBoxColumn857
        '
        '
        'DataGridViewTextBoxColumn858
        '
        '
        'DataGridViewTextBoxColumn859
        '
        '
        'DataGridViewTextBoxColumn860
        '
        '
        'DataGridViewTextBoxColumn861
        '
        '
        'DataGridViewTextBoxColumn862
        '
        '
        'DataGridViewTextBoxColumn863
        '
        '
        'DataGridViewTextBoxColumn864
        '
        '
        'DataGridViewTextBoxColumn865
        '
        '
        'DataGridViewTextBoxColumn866
        '
        '
        'DataGridViewTextBoxColumn867
        '
        '
        'DataGridViewTextBoxColumn868
        '
        '
        'DataGridViewTextBoxColumn869
        '
        '
        'DataGridViewTextBoxColumn870
        '
        '
        'DataGridViewTextBoxColumn871
        '
        '
        'DataGridViewTextBoxColumn872
        '
        '
        'DataGridViewTextBoxColumn873
        '
        '
        'DataGridViewTextBoxColumn874
        '
        '
        'DataGridViewTextBoxColumn875
        '
        '
        'DataGridViewTextBoxColumn876
        '
        '
        'DataGridViewTextBoxColumn877
        '
        '
        'DataGridViewTextBoxColumn878
        '
        '
        'DataGridViewTextBoxColumn879
        '
        '
        'DataGridViewTextBoxColumn880
        '
        '
        'DataGridViewTextBoxColumn881
        '
        '
        'DataGridViewTextBoxColumn882
        '
        '
        'DataGridViewTextBoxColumn883
        '
        '
        'DataGridViewTextBoxColumn884
        '
        '
        'DataGridViewTextBoxColumn885
        '
        '
        'DataGridViewTextBoxColumn886
        '
        '
        'DataGridViewTextBoxColumn887
        '
        '
        'DataGridViewTextBoxColumn888
        '
        '
        'DataGridViewTextBoxColumn889
        '
        '
        'DataGridViewTextBoxColumn890
        '
        '
        'DataGridViewTextBoxColumn891
        '
        '
        'DataGridViewTextBoxColumn892
        '
        '
        'DataGridViewTextBoxColumn893
        '
        '
        'DataGridViewTextBoxColumn894
        '
        '
        'DataGridViewTextBoxColumn895
        '
        '
        'DataGridViewTextBoxColumn896
        '
        '
        'DataGridViewTextBoxColumn897
        '
        '
        'DataGridViewTextBoxColumn898
        '
        '
        'DataGridViewTextBoxColumn899
        '
        '
        'DataGridViewTextBoxColumn900
        '
        '
        'DataGridViewTextBoxColumn901
        '
        '
        'DataGridViewTextBoxColumn902
        '
        '
        'DataGridViewTextBoxColumn903
        '
        '
        'DataGridViewTextBoxColumn904
        '
        '
        'DataGridViewTextBoxColumn905
        '
        '
        'DataGridViewTextBoxColumn906
        '
        '
        'DataGridViewTextBoxColumn907
        '
        '
        'DataGridViewTextBoxColumn908
        '
        '
        'DataGridViewTextBoxColumn909
        '
        '
        'DataGridViewTextBoxColumn910
        '
        '
        'DataGridViewTextBoxColumn911
        '
        '
        'DataGridViewTextBoxColumn912
        '
        '
        'DataGridViewTextBoxColumn913
        '
        '
        'DataGridViewTextBoxColumn914
        '
        '
        'DataGridViewTextBoxColumn915
        '
        '
        'DataGridViewTextBoxColumn916
        '
        '
        'DataGridViewTextBoxColumn917
        '
        '
        'DataGridViewTextBoxColumn918
        '
        '
        'DataGridViewTextBoxColumn919
        '
        '
        'DataGridViewTextBoxColumn920
        '
        '
        'DataGridViewTextBoxColumn921
        '
        '
        'DataGridViewTextBoxColumn922
        '
        '
        'DataGridViewTextBoxColumn923
        '
        '
        'DataGridViewTextBoxColumn924
        '
        '
        'DataGridViewTextBoxColumn925
        '
        '
        'DataGridViewTextBoxColumn926
        '
        '
        'DataGridViewTextBoxColumn927
        '
        '
        'DataGridViewTextBoxColumn928
        '
        '
        'DataGridViewTextBoxColumn929
        '
        '
        'DataGridViewTextBoxColumn930
        '
        '
        'DataGridViewTextBoxColumn931
        '
        '
        'DataGridViewTextBoxColumn932
        '
        '
        'DataGridViewTextBoxColumn933
        '
        '
        'DataGridViewTextBoxColumn934
        '
        '
        'DataGridViewTextBoxColumn935
        '
        '
        'DataGridViewTextBoxColumn936
        '
        '
        'DataGridViewTextBoxColumn937
        '
        '
        'DataGridViewTextBoxColumn938
        '
        '
        'DataGridViewTextBoxColumn939
        '
        '
        'DataGridViewTextBoxColumn940
        '
        '
        'DataGridViewTextBoxColumn941
        '
        '
        'DataGridViewTextBoxColumn942
        '
        '
        'DataGridViewTextBoxColumn943
        '
        '
        'DataGridViewTextBoxColumn944
        '
        '
        'DataGridViewTextBoxColumn945
        '
        '
        'DataGridViewTextBoxColumn946
        '
        '
        'DataGridViewTextBoxColumn947
        '
        '
        'DataGridViewTextBoxColumn948
        '
        '
        'DataGridViewTextBoxColumn949
        '
        '
        'DataGridViewTextBoxColumn950
        '
        '
        'DataGridViewTextBoxColumn951
        '
        '
        'DataGridViewTextBoxColumn952
        '
        '
        'DataGridViewTextBoxColumn953
        '
        '
        'DataGridViewTextBoxColumn954
        '
        '
        'DataGridViewTextBoxColumn955
        '
        '
        'DataGridViewTextBoxColumn956
        '
        '
        'DataGridViewTextBoxColumn957
        '
        '
        'DataGridViewTextBoxColumn958
        '
        '
        'DataGridViewTextBoxColumn959
        '
        '
        'DataGridViewTextBoxColumn960
        '
        '
        'DataGridViewTextBoxColumn961
        '
        '
        'DataGridViewTextBoxColumn962
        '
        '
        'DataGridViewTextBoxColumn963
        '
        '
        'DataGridViewTextBoxColumn964
        '
        '
        'DataGridViewTextBoxColumn965
        '
        '
        'DataGridViewTextBoxColumn966
        '
        '
        'DataGridViewTextBoxColumn967
        '
        '
        'DataGridViewTextBoxColumn968
        '
        '
        'DataGridViewTextBoxColumn969
        '
        '
        'DataGridViewTextBoxColumn970
        '
        '
        'DataGridViewTextBoxColumn971
        '
        '
        'DataGridViewTextBoxColumn972
        '
        '
        'DataGridViewTextBoxColumn973
        '
        '
        'DataGridViewTextBoxColumn974
        '
        '
        'DataGridViewTextBoxColumn975
        '
        '
        'DataGridViewTextBoxColumn976
        '
        '
        'DataGridViewTextBoxColumn977
        '
        '
        'DataGridViewTextBoxColumn978
        '
        '
        'DataGridViewTextBoxColumn979
        '
        '
        'DataGridViewTextBoxColumn980
        '
        '
        'DataGridViewTextBoxColumn981
        '
        '
        'DataGridViewTextBoxColumn982
        '
        '
        'DataGridViewTextBoxColumn983
        '
        '
        'DataGridViewTextBoxColumn984
        '
        '
        'DataGridViewTextBoxColumn985
        '
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Label269)
        Me.Panel15.Controls.Add(Me.Label270)
        Me.Panel15.Controls.Add(Me.TextBox26)
        Me.Panel15.Location = New System.Drawing.Point(436, 944)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(440, 60)
        Me.Panel15.Visible = False
        Me.Panel15.TabIndex = 118
        '
        'Label269
        '
        Me.Label269.Location = New System.Drawing.Point(10, 6)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(100, 20)
        Me.Label269.Text = "Kaydet"
        Me.Label269.TabIndex = 119
        '
        'Label270
        '
        Me.Label270.Location = New System.Drawing.Point(10, 32)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(100, 20)
        Me.Label270.Text = "Vazgec"
        Me.Label270.TabIndex = 120
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(10, 58)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(120, 20)
        Me.TextBox26.TabIndex = 121
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Label272)
        Me.Panel16.Controls.Add(Me.Label273)
        Me.Panel16.Controls.Add(Me.DataGridView5)
        Me.Panel16.Location = New System.Drawing.Point(10, 1100)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(440, 248)
        Me.Panel16.Visible = False
        Me.Panel16.TabIndex = 122
        '
        'Label272
        '
        Me.Label272.Location = New System.Drawing.Point(10, 6)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(100, 20)
        Me.Label272.Text = "Plani Uygula"
        Me.Label272.TabIndex = 123
        '
        'Label273
        '
        Me.Label273.Location = New System.Drawing.Point(10, 32)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(100, 20)
        Me.Label273.Text = "Kapat"
        Me.Label273.TabIndex = 124
        '
        'DataGridView5
        '
        Me.DataGridView5.AllowUserToAddRows = False
        Me.DataGridView5.AutoGenerateColumns = False
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn704, Me.DataGridViewTextBoxColumn705, Me.DataGridViewTextBoxColumn706, Me.DataGridViewTextBoxColumn707, Me.DataGridViewTextBoxColumn708, Me.DataGridViewTextBoxColumn709, Me.DataGridViewTextBoxColumn710, Me.DataGridViewTextBoxColumn711, Me.DataGridViewTextBoxColumn712, Me.DataGridViewTextBoxColumn713, Me.DataGridViewTextBoxColumn714, Me.DataGridViewTextBoxColumn715, Me.DataGridViewTextBoxColumn716, Me.DataGridViewTextBoxColumn717, Me.DataGridViewTextBoxColumn718, Me.DataGridViewTextBoxColumn719, Me.DataGridViewTextBoxColumn720, Me.DataGridViewTextBoxColumn721, Me.DataGridViewTextBoxColumn722, Me.DataGridViewTextBoxColumn723, Me.DataGridViewTextBoxColumn724, Me.DataGridViewTextBoxColumn725, Me.DataGridViewTextBoxColumn726, Me.DataGridViewTextBoxColumn727, Me.DataGridViewTextBoxColumn728, Me.DataGridViewTextBoxColumn729, Me.DataGridViewTextBoxColumn730, Me.DataGridViewTextBoxColumn731, Me.DataGridViewTextBoxColumn732, Me.DataGridViewTextBoxColumn733, Me.DataGridViewTextBoxColumn734, Me.DataGridViewTextBoxColumn735, Me.DataGridViewTextBoxColumn736, Me.DataGridViewTextBoxColumn737, Me.DataGridViewTextBoxColumn738, Me.DataGridViewTextBoxColumn739, Me.DataGridViewTextBoxColumn740, Me.DataGridViewTextBoxColumn741, Me.DataGridViewTextBoxColumn742, Me.DataGridViewTextBoxColumn743, Me.DataGridViewTextBoxColumn744, Me.DataGridViewTextBoxColumn745, Me.DataGridViewTextBoxColumn746, Me.DataGridViewTextBoxColumn747, Me.DataGridViewTextBoxColumn748, Me.DataGridViewTextBoxColumn749, Me.DataGridViewTextBoxColumn750, Me.DataGridViewTextBoxColumn751, Me.DataGridViewTextBoxColumn752, Me.DataGridViewTextBoxColumn753, Me.DataGridViewTextBoxColumn754, Me.DataGridViewTextBoxColumn755, Me.DataGridViewTextBoxColumn756, Me.DataGridViewTextBoxColumn757, Me.DataGridViewTextBoxColumn758, Me.DataGridViewTextBoxColumn759, Me.DataGridViewTextBoxColumn760, Me.DataGridViewTextBoxColumn761, Me.DataGridViewTextBoxColumn762, Me.DataGridViewTextBoxColumn763, Me.DataGridViewTextBoxColumn764, Me.DataGridViewTextBoxColumn765, Me.DataGridViewTextBoxColumn766, Me.DataGridViewTextBoxColumn767, Me.DataGridViewTextBoxColumn768, Me.DataGridViewTextBoxColumn769, Me.DataGridViewTextBoxColumn770, Me.DataGridViewTextBoxColumn771, Me.DataGridViewTextBoxColumn772, Me.DataGridViewTextBoxColumn773, Me.DataGridViewTextBoxColumn774, Me.DataGridViewTextBoxColumn775, Me.DataGridViewTextBoxColumn776, Me.DataGridViewTextBoxColumn777, Me.DataGridViewTextBoxColumn778, Me.DataGridViewTextBoxColumn779, Me.DataGridViewTextBoxColumn780, Me.DataGridViewTextBoxColumn781, Me.DataGridViewTextBoxColumn782, Me.DataGridViewTextBoxColumn783, Me.DataGridViewTextBoxColumn784, Me.DataGridViewTextBoxColumn785, Me.DataGridViewTextBoxColumn786, Me.DataGridViewTextBoxColumn787, Me.DataGridViewTextBoxColumn788, Me.DataGridViewTextBoxColumn789, Me.DataGridViewTextBoxColumn790, Me.DataGridViewTextBoxColumn791, Me.DataGridViewTextBoxColumn792, Me.DataGridViewTextBoxColumn793, Me.DataGridViewTextBoxColumn794, Me.DataGridViewTextBoxColumn795, Me.DataGridViewTextBoxColumn796, Me.DataGridViewTextBoxColumn797, Me.DataGridViewTextBoxColumn798, Me.DataGridViewTextBoxColumn799, Me.DataGridViewTextBoxColumn800, Me.DataGridViewTextBoxColumn801, Me.DataGridViewTextBoxColumn802, Me.DataGridViewTextBoxColumn803, Me.DataGridViewTextBoxColumn804, Me.DataGridViewTextBoxColumn805, Me.DataGridViewTextBoxColumn806, Me.DataGridViewTextBoxColumn807, Me.DataGridViewTextBoxColumn808, Me.DataGridViewTextBoxColumn809, Me.DataGridViewTextBoxColumn810, Me.DataGridViewTextBoxColumn811, Me.DataGridViewTextBoxColumn812, Me.DataGridViewTextBoxColumn813, Me.DataGridViewTextBoxColumn814, Me.DataGridViewTextBoxColumn815, Me.DataGridViewTextBoxColumn816, Me.DataGridViewTextBoxColumn817, Me.DataGridViewTextBoxColumn818, Me.DataGridViewTextBoxColumn819, Me.DataGridViewTextBoxColumn820, Me.DataGridViewTextBoxColumn821, Me.DataGridViewTextBoxColumn822, Me.DataGridViewTextBoxColumn823, Me.DataGridViewTextBoxColumn824, Me.DataGridViewTextBoxColumn825, Me.DataGridViewTextBoxColumn826, Me.DataGridViewTextBoxColumn827, Me.DataGridViewTextBoxColumn828, Me.DataGridViewTextBoxColumn829, Me.DataGridViewTextBoxColumn830, Me.DataGridViewTextBoxColumn831, Me.DataGridViewTextBoxColumn832, Me.DataGridViewTextBoxColumn833, Me.DataGridViewTextBoxColumn834, Me.DataGridViewTextBoxColumn835, Me.DataGridViewTextBoxColumn836, Me.DataGridViewTextBoxColumn837, Me.DataGridViewTextBoxColumn838, Me.DataGridViewTextBoxColumn839, Me.DataGridViewTextBoxColumn840, Me.DataGridViewTextBoxColumn841, Me.DataGridViewTextBoxColumn842, Me.DataGridViewTextBoxColumn843, Me.DataGridViewTextBoxColumn844})
        Me.DataGridView5.DataSource = Me.DersKapatmaSinifBindingSource
        Me.DataGridView5.Location = New System.Drawing.Point(10, 58)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.Size = New System.Drawing.Size(420, 150)
        Me.DataGridView5.TabIndex = 125
        '
        'DataGridViewTextBoxColumn704
        '
        '
        'DataGridViewTextBoxColumn705
        '
        '
        'DataGridViewTextBoxColumn706
        '
        '
        'DataGridViewTextBoxColumn707
        '
        '
        'DataGridViewTextBoxColumn708
        '
        '
        'DataGridViewTextBoxColumn709
        '
        '
        'DataGridViewTextBoxColumn710
        '
        '
        'DataGridViewTextBoxColumn711
        '
        '
        'DataGridViewTextBoxColumn712
        '
        '
        'DataGridViewTextBoxColumn713
        '
        '
        'DataGridViewTextBoxColumn714
        '
        '
        'DataGridViewTextBoxColumn715
        '
        '
        'DataGridViewTextBoxColumn716
        '
        '
        'DataGridViewTextBoxColumn717
        '
        '
        'DataGridViewTextBoxColumn718
        '
        '
        'DataGridViewTextBoxColumn719
        '
        '
        'DataGridViewTextBoxColumn720
        '
        '
        'DataGridViewTextBoxColumn721
        '
        '
        'DataGridViewTextBoxColumn722
        '
        '
        'DataGridViewTextBoxColumn723
        '
        '
        'DataGridViewTextBoxColumn724
        '
        '
        'DataGridViewTextBoxColumn725
        '
        '
        'DataGridViewTextBoxColumn726
        '
        '
        'DataGridViewTextBoxColumn727
        '
        '
        'DataGridViewTextBoxColumn728
        '
        '
        'DataGridViewTextBoxColumn729
        '
        '
        'DataGridViewTextBoxColumn730
        '
        '
        'DataGridViewTextBoxColumn731
        '
        '
        'DataGridViewTextBoxColumn732
        '
        '
        'DataGridViewTextBoxColumn733
        '
        '
        'DataGridViewTextBoxColumn734
        '
        '
        'DataGridViewTextBoxColumn735
        '
        '
        'DataGridViewTextBoxColumn736
        '
        '
        'DataGridViewTextBoxColumn737
        '
        '
        'DataGridViewTextBoxColumn738
        '
        '
        'DataGridViewTextBoxColumn739
        '
        '
        'DataGridViewTextBoxColumn740
        '
        '
        'DataGridViewTextBoxColumn741
        '
        '
        'DataGridViewTextBoxColumn742
        '
        '
        'DataGridViewTextBoxColumn743
        '
        '
        'DataGridViewTextBoxColumn744
        '
        '
        'DataGridViewTextBoxColumn745
        '
        '
        'DataGridViewTextBoxColumn746
        '
        '
        'DataGridViewTextBoxColumn747
        '
        '
        'DataGridViewTextBoxColumn748
        '
        '
        'DataGridViewTextBoxColumn749
        '
        '
        'DataGridViewTextBoxColumn750
        '
        '
        'DataGridViewTextBoxColumn751
        '
        '
        'DataGridViewTextBoxColumn752
        '
        '
        'DataGridViewTextBoxColumn753
        '
        '
        'DataGridViewTextBoxColumn754
        '
        '
        'DataGridViewTextBoxColumn755
        '
        '
        'DataGridViewTextBoxColumn756
        '
        '
        'DataGridViewTextBoxColumn757
        '
        '
        'DataGridViewTextBoxColumn758
        '
        '
        'DataGridViewTextBoxColumn759
        '
        '
        'DataGridViewTextBoxColumn760
        '
        '
        'DataGridViewTextBoxColumn761
        '
        '
        'DataGridViewTextBoxColumn762
        '
        '
        'DataGridViewTextBoxColumn763
        '
        '
        'DataGridViewTextBoxColumn764
        '
        '
        'DataGridViewTextBoxColumn765
        '
        '
        'DataGridViewTextBoxColumn766
        '
        '
        'DataGridViewTextBoxColumn767
        '
        '
        'DataGridViewTextBoxColumn768
        '
        '
        'DataGridViewTextBoxColumn769
        '
        '
        'DataGridViewTextBoxColumn770
        '
        '
        'DataGridViewTextBoxColumn771
        '
        '
        'DataGridViewTextBoxColumn772
        '
        '
        'DataGridViewTextBoxColumn773
        '
        '
        'DataGridViewTextBoxColumn774
        '
        '
        'DataGridViewTextBoxColumn775
        '
        '
        'DataGridViewTextBoxColumn776
        '
        '
        'DataGridViewTextBoxColumn777
        '
        '
        'DataGridViewTextBoxColumn778
        '
        '
        'DataGridViewTextBoxColumn779
        '
        '
        'DataGridViewTextBoxColumn780
        '
        '
        'DataGridViewTextBoxColumn781
        '
        '
        'DataGridViewTextBoxColumn782
        '
        '
        'DataGridViewTextBoxColumn783
        '
        '
        'DataGridViewTextBoxColumn784
        '
        '
        'DataGridViewTextBoxColumn785
        '
        '
        'DataGridViewTextBoxColumn786
        '
        '
        'DataGridViewTextBoxColumn787
        '
        '
        'DataGridViewTextBoxColumn788
        '
        '
        'DataGridViewTextBoxColumn789
        '
        '
        'DataGridViewTextBoxColumn790
        '
        '
        'DataGridViewTextBoxColumn791
        '
        '
        'DataGridViewTextBoxColumn792
        '
        '
        'DataGridViewTextBoxColumn793
        '
        '
        'DataGridViewTextBoxColumn794
        '
        '
        'DataGridViewTextBoxColumn795
        '
        '
        'DataGridViewTextBoxColumn796
        '
        '
        'DataGridViewTextBoxColumn797
        '
        '
        'DataGridViewTextBoxColumn798
        '
        '
        'DataGridViewTextBoxColumn799
        '
        '
        'DataGridViewTextBoxColumn800
        '
        '
        'DataGridViewTextBoxColumn801
        '
        '
        'DataGridViewTextBoxColumn802
        '
        '
        'DataGridViewTextBoxColumn803
        '
        '
        'DataGridViewTextBoxColumn804
        '
        '
        'DataGridViewTextBoxColumn805
        '
        '
        'DataGridViewTextBoxColumn806
        '
        '
        'DataGridViewTextBoxColumn807
        '
        '
        'DataGridViewTextBoxColumn808
        '
        '
        'DataGridViewTextBoxColumn809
        '
        '
        'DataGridViewTextBoxColumn810
        '
        '
        'DataGridViewTextBoxColumn811
        '
        '
        'DataGridViewTextBoxColumn812
        '
        '
        'DataGridViewTextBoxColumn813
        '
        '
        'DataGridViewTextBoxColumn814
        '
        '
        'DataGridViewTextBoxColumn815
        '
        '
        'DataGridViewTextBoxColumn816
        '
        '
        'DataGridViewTextBoxColumn817
        '
        '
        'DataGridViewTextBoxColumn818
        '
        '
        'DataGridViewTextBoxColumn819
        '
        '
        'DataGridViewTextBoxColumn820
        '
        '
        'DataGridViewTextBoxColumn821
        '
        '
        'DataGridViewTextBoxColumn822
        '
        '
        'DataGridViewTextBoxColumn823
        '
        '
        'DataGridViewTextBoxColumn824
        '
        '
        'DataGridViewTextBoxColumn825
        '
        '
        'DataGridViewTextBoxColumn826
        '
        '
        'DataGridViewTextBoxColumn827
        '
        '
        'DataGridViewTextBoxColumn828
        '
        '
        'DataGridViewTextBoxColumn829
        '
        '
        'DataGridViewTextBoxColumn830
        '
        '
        'DataGridViewTextBoxColumn831
        '
        '
        'DataGridViewTextBoxColumn832
        '
        '
        'DataGridViewTextBoxColumn833
        '
        '
        'DataGridViewTextBoxColumn834
        '
        '
        'DataGridViewTextBoxColumn835
        '
        '
        'DataGridViewTextBoxColumn836
        '
        '
        'DataGridViewTextBoxColumn837
        '
        '
        'DataGridViewTextBoxColumn838
        '
        '
        'DataGridViewTextBoxColumn839
        '
        '
        'DataGridViewTextBoxColumn840
        '
        '
        'DataGridViewTextBoxColumn841
        '
        '
        'DataGridViewTextBoxColumn842
        '
        '
        'DataGridViewTextBoxColumn843
        '
        '
        'DataGridViewTextBoxColumn844
        '
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(456, 1100)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Visible = False
        Me.Panel2.Size = New System.Drawing.Size(200, 100)
        Me.Panel2.TabIndex = 126
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(215, 206)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(70, 20)
        Me.TextBox27.TabIndex = 127
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(666, 553)
        Me.Label80.Name = "Label80"
        Me.Label80.Visible = False
        Me.Label80.Size = New System.Drawing.Size(100, 20)
        Me.Label80.Text = "Label80"
        Me.Label80.TabIndex = 128
        '
        'ComboBox5
        '
        Me.ComboBox5.Location = New System.Drawing.Point(290, 206)
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99"})
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox5.TabIndex = 129
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(10, 580)
        Me.Label81.Name = "Label81"
        Me.Label81.Visible = False
        Me.Label81.Size = New System.Drawing.Size(100, 20)
        Me.Label81.Text = "Label81"
        Me.Label81.TabIndex = 130
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(116, 580)
        Me.Label82.Name = "Label82"
        Me.Label82.Visible = False
        Me.Label82.Size = New System.Drawing.Size(100, 20)
        Me.Label82.Text = "Label82"
        Me.Label82.TabIndex = 131
        '
        'Panel13
        '
        Me.Panel13.Location = New System.Drawing.Point(662, 1100)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Visible = False
        Me.Panel13.Size = New System.Drawing.Size(200, 100)
        Me.Panel13.TabIndex = 132
        '
        'ComboBox6
        '
        Me.ComboBox6.Location = New System.Drawing.Point(290, 178)
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99"})
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox6.TabIndex = 133
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(215, 178)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(70, 20)
        Me.TextBox28.TabIndex = 134
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(474, 580)
        Me.Label83.Name = "Label83"
        Me.Label83.Visible = False
        Me.Label83.Size = New System.Drawing.Size(100, 20)
        Me.Label83.Text = "Label83"
        Me.Label83.TabIndex = 135
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(580, 580)
        Me.Label92.Name = "Label92"
        Me.Label92.Visible = False
        Me.Label92.Size = New System.Drawing.Size(100, 20)
        Me.Label92.Text = "Label92"
        Me.Label92.TabIndex = 136
        '
        'Label212
        '
        Me.Label212.Location = New System.Drawing.Point(868, 1100)
        Me.Label212.Name = "Label212"
        Me.Label212.Visible = False
        Me.Label212.Size = New System.Drawing.Size(100, 20)
        Me.Label212.Text = "Label212"
        Me.Label212.TabIndex = 137
        '
        'Label213
        '
        Me.Label213.Location = New System.Drawing.Point(10, 1354)
        Me.Label213.Name = "Label213"
        Me.Label213.Visible = False
        Me.Label213.Size = New System.Drawing.Size(100, 20)
        Me.Label213.Text = "Label213"
        Me.Label213.TabIndex = 138
        '
        'Label214
        '
        Me.Label214.Location = New System.Drawing.Point(116, 1354)
        Me.Label214.Name = "Label214"
        Me.Label214.Visible = False
        Me.Label214.Size = New System.Drawing.Size(100, 20)
        Me.Label214.Text = "Label214"
        Me.Label214.TabIndex = 139
        '
        'Panel12
        '
        Me.Panel12.Location = New System.Drawing.Point(222, 1354)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Visible = False
        Me.Panel12.Size = New System.Drawing.Size(200, 100)
        Me.Panel12.TabIndex = 140
        '
        'Panel11
        '
        Me.Panel11.Location = New System.Drawing.Point(428, 1354)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Visible = False
        Me.Panel11.Size = New System.Drawing.Size(200, 100)
        Me.Panel11.TabIndex = 141
        '
        'Label211
        '
        Me.Label211.Location = New System.Drawing.Point(634, 1354)
        Me.Label211.Name = "Label211"
        Me.Label211.Visible = False
        Me.Label211.Size = New System.Drawing.Size(100, 20)
        Me.Label211.Text = "Label211"
        Me.Label211.TabIndex = 142
        '
        'Label209
        '
        Me.Label209.Location = New System.Drawing.Point(740, 1354)
        Me.Label209.Name = "Label209"
        Me.Label209.Visible = False
        Me.Label209.Size = New System.Drawing.Size(100, 20)
        Me.Label209.Text = "Label209"
        Me.Label209.TabIndex = 143
        '
        'Database1DataSet
        '
        Me.Database1DataSet.DataSetName = "Database1DataSet"
        Me.Database1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SilinenOgrencilerBindingSource
        '
        Me.SilinenOgrencilerBindingSource.DataMember = "SilinenOgrenciler"
        Me.SilinenOgrencilerBindingSource.DataSource = Me.Database1DataSet
        '
        'SilinenOgrencilerTableAdapter
        '
        Me.SilinenOgrencilerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        '
        'SilinenOgrencilerDataGridView
        '
        Me.SilinenOgrencilerDataGridView.AllowUserToAddRows = False
        Me.SilinenOgrencilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SilinenOgrencilerDataGridView.DataSource = Me.SilinenOgrencilerBindingSource
        Me.SilinenOgrencilerDataGridView.Location = New System.Drawing.Point(970, 650)
        Me.SilinenOgrencilerDataGridView.Name = "SilinenOgrencilerDataGridView"
        Me.SilinenOgrencilerDataGridView.Size = New System.Drawing.Size(22, 23)
        Me.SilinenOgrencilerDataGridView.TabIndex = 144
        '
        'DataGridViewTextBoxColumn3
        '
        '
        'DataGridViewTextBoxColumn4
        '
        '
        'DataGridViewTextBoxColumn39
        '
        '
        'DataGridViewTextBoxColumn194
        '
        '
        'DataGridViewTextBoxColumn195
        '
        '
        'SilinenOgretmenlerBindingSource
        '
        Me.SilinenOgretmenlerBindingSource.DataMember = "SilinenOgretmenler"
        Me.SilinenOgretmenlerBindingSource.DataSource = Me.Database1DataSet
        '
        'SilinenOgretmenlerTableAdapter
        '
        Me.SilinenOgretmenlerTableAdapter.ClearBeforeFill = True
        '
        'SilinenOgretmenlerDataGridView
        '
        Me.SilinenOgretmenlerDataGridView.AllowUserToAddRows = False
        Me.SilinenOgretmenlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SilinenOgretmenlerDataGridView.DataSource = Me.SilinenOgretmenlerBindingSource
        Me.SilinenOgretmenlerDataGridView.Location = New System.Drawing.Point(970, 650)
        Me.SilinenOgretmenlerDataGridView.Name = "SilinenOgretmenlerDataGridView"
        Me.SilinenOgretmenlerDataGridView.Size = New System.Drawing.Size(22, 23)
        Me.SilinenOgretmenlerDataGridView.TabIndex = 145
        '
        'Label247
        '
        Me.Label247.Location = New System.Drawing.Point(765, 340)
        Me.Label247.Name = "Label247"
        Me.Label247.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label247.Size = New System.Drawing.Size(190, 24)
        Me.Label247.Text = "Ogrenciyi Kaydet"
        Me.Label247.TabIndex = 146
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(165, 206)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(250, 20)
        Me.CheckBox1.Text = "Taksitli Odeme (Taksit Plani Olacak)"
        Me.CheckBox1.TabIndex = 147
        '
        'PictureBox73
        '
        Me.PictureBox73.Location = New System.Drawing.Point(862, 1460)
        Me.PictureBox73.Name = "PictureBox73"
        Me.PictureBox73.Visible = False
        Me.PictureBox73.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox73.TabIndex = 148
        '
        'PictureBox74
        '
        Me.PictureBox74.Location = New System.Drawing.Point(892, 1460)
        Me.PictureBox74.Name = "PictureBox74"
        Me.PictureBox74.Visible = False
        Me.PictureBox74.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox74.TabIndex = 149
        '
        'PictureBox75
        '
        Me.PictureBox75.Location = New System.Drawing.Point(922, 1460)
        Me.PictureBox75.Name = "PictureBox75"
        Me.PictureBox75.Visible = False
        Me.PictureBox75.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox75.TabIndex = 150
        '
        'PictureBox76
        '
        Me.PictureBox76.Location = New System.Drawing.Point(952, 1460)
        Me.PictureBox76.Name = "PictureBox76"
        Me.PictureBox76.Visible = False
        Me.PictureBox76.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox76.TabIndex = 151
        '
        'Label210
        '
        Me.Label210.Location = New System.Drawing.Point(10, 1616)
        Me.Label210.Name = "Label210"
        Me.Label210.Visible = False
        Me.Label210.Size = New System.Drawing.Size(100, 20)
        Me.Label210.Text = "Label210"
        Me.Label210.TabIndex = 152
        '
        'PictureBox77
        '
        Me.PictureBox77.Location = New System.Drawing.Point(116, 1616)
        Me.PictureBox77.Name = "PictureBox77"
        Me.PictureBox77.Visible = False
        Me.PictureBox77.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox77.TabIndex = 153
        '
        'PictureBox78
        '
        Me.PictureBox78.Location = New System.Drawing.Point(146, 1616)
        Me.PictureBox78.Name = "PictureBox78"
        Me.PictureBox78.Visible = False
        Me.PictureBox78.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox78.TabIndex = 154
        '
        'PictureBox79
        '
        Me.PictureBox79.Location = New System.Drawing.Point(176, 1616)
        Me.PictureBox79.Name = "PictureBox79"
        Me.PictureBox79.Visible = False
        Me.PictureBox79.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox79.TabIndex = 155
        '
        'Panel22
        '
        Me.Panel22.Location = New System.Drawing.Point(206, 1616)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Visible = False
        Me.Panel22.Size = New System.Drawing.Size(200, 100)
        Me.Panel22.TabIndex = 156
        '
        'Label248
        '
        Me.Label248.Location = New System.Drawing.Point(10, 41)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(150, 18)
        Me.Label248.Text = "Adi :"
        Me.Label248.TabIndex = 157
        '
        'Label267
        '
        Me.Label267.Location = New System.Drawing.Point(10, 69)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(150, 18)
        Me.Label267.Text = "Soyadi :"
        Me.Label267.TabIndex = 158
        '
        'Label268
        '
        Me.Label268.Location = New System.Drawing.Point(412, 1616)
        Me.Label268.Name = "Label268"
        Me.Label268.Visible = False
        Me.Label268.Size = New System.Drawing.Size(100, 20)
        Me.Label268.Text = "Label268"
        Me.Label268.TabIndex = 159
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(765, 94)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(190, 20)
        Me.TextBox41.TabIndex = 160
        '
        'Label274
        '
        Me.Label274.Location = New System.Drawing.Point(10, 97)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(150, 18)
        Me.Label274.Text = "Sinifi :"
        Me.Label274.TabIndex = 161
        '
        'Label280
        '
        Me.Label280.Location = New System.Drawing.Point(10, 125)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(150, 18)
        Me.Label280.Text = "Ders Hakki :"
        Me.Label280.TabIndex = 162
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(765, 122)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(190, 20)
        Me.TextBox42.TabIndex = 163
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(765, 150)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(190, 20)
        Me.TextBox43.TabIndex = 164
        '
        'Label281
        '
        Me.Label281.Location = New System.Drawing.Point(10, 153)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(150, 18)
        Me.Label281.Text = "Ileri Tarih Ders Siniri :"
        Me.Label281.TabIndex = 165
        '
        'Label282
        '
        Me.Label282.Location = New System.Drawing.Point(10, 181)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(150, 18)
        Me.Label282.Text = "Dogum Tarihi :"
        Me.Label282.TabIndex = 166
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(465, 10)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(170, 20)
        Me.TextBox32.TabIndex = 167
        '
        'Label249
        '
        Me.Label249.Location = New System.Drawing.Point(10, 237)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(150, 18)
        Me.Label249.Text = "Ogrenci Cep :"
        Me.Label249.TabIndex = 168
        '
        'Label250
        '
        Me.Label250.Location = New System.Drawing.Point(10, 265)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(150, 18)
        Me.Label250.Text = "Veli Cep :"
        Me.Label250.TabIndex = 169
        '
        'Label251
        '
        Me.Label251.Location = New System.Drawing.Point(10, 293)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(150, 18)
        Me.Label251.Text = "Ev Telefonu :"
        Me.Label251.TabIndex = 170
        '
        'Label252
        '
        Me.Label252.Location = New System.Drawing.Point(330, 13)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(130, 18)
        Me.Label252.Text = "Anne Adi :"
        Me.Label252.TabIndex = 171
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(465, 38)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(170, 20)
        Me.TextBox33.TabIndex = 172
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(465, 66)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(170, 20)
        Me.TextBox34.TabIndex = 173
        '
        'Label253
        '
        Me.Label253.Location = New System.Drawing.Point(330, 41)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(130, 18)
        Me.Label253.Text = "Baba Adi :"
        Me.Label253.TabIndex = 174
        '
        'Label254
        '
        Me.Label254.Location = New System.Drawing.Point(330, 69)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(130, 18)
        Me.Label254.Text = "Anne Meslek :"
        Me.Label254.TabIndex = 175
        '
        'Label255
        '
        Me.Label255.Location = New System.Drawing.Point(330, 97)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(130, 18)
        Me.Label255.Text = "Baba Meslek :"
        Me.Label255.TabIndex = 176
        '
        'Label256
        '
        Me.Label256.Location = New System.Drawing.Point(330, 125)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(130, 18)
        Me.Label256.Text = "Veli Adi :"
        Me.Label256.TabIndex = 177
        '
        'Label257
        '
        Me.Label257.Location = New System.Drawing.Point(330, 153)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(130, 18)
        Me.Label257.Text = "Yakinlik :"
        Me.Label257.TabIndex = 178
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(465, 94)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(170, 20)
        Me.TextBox35.TabIndex = 179
        '
        'Label258
        '
        Me.Label258.Location = New System.Drawing.Point(650, 13)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(110, 18)
        Me.Label258.Text = "Ogrenci TC :"
        Me.Label258.TabIndex = 180
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(465, 122)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(170, 20)
        Me.TextBox36.TabIndex = 181
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(465, 150)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(170, 20)
        Me.TextBox37.TabIndex = 182
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(765, 10)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(190, 20)
        Me.TextBox38.TabIndex = 183
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(765, 38)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(190, 20)
        Me.TextBox39.TabIndex = 184
        '
        'Label259
        '
        Me.Label259.Location = New System.Drawing.Point(650, 41)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(110, 18)
        Me.Label259.Text = "Anne TC :"
        Me.Label259.TabIndex = 185
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(765, 66)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(190, 20)
        Me.TextBox40.TabIndex = 186
        '
        'Label260
        '
        Me.Label260.Location = New System.Drawing.Point(650, 69)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(110, 18)
        Me.Label260.Text = "Baba TC :"
        Me.Label260.TabIndex = 187
        '
        'Label261
        '
        Me.Label261.Location = New System.Drawing.Point(650, 97)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(110, 18)
        Me.Label261.Text = "Veli TC :"
        Me.Label261.TabIndex = 188
        '
        'Label262
        '
        Me.Label262.Location = New System.Drawing.Point(650, 125)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(110, 18)
        Me.Label262.Text = "E-Posta :"
        Me.Label262.TabIndex = 189
        '
        'Label263
        '
        Me.Label263.Location = New System.Drawing.Point(650, 153)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(110, 18)
        Me.Label263.Text = "Adres :"
        Me.Label263.TabIndex = 190
        '
        'Label264
        '
        Me.Label264.Location = New System.Drawing.Point(666, 137)
        Me.Label264.Name = "Label264"
        Me.Label264.Visible = False
        Me.Label264.Size = New System.Drawing.Size(100, 20)
        Me.Label264.Text = "Label264"
        Me.Label264.TabIndex = 191
        '
        'Label265
        '
        Me.Label265.Location = New System.Drawing.Point(772, 137)
        Me.Label265.Name = "Label265"
        Me.Label265.Visible = False
        Me.Label265.Size = New System.Drawing.Size(100, 20)
        Me.Label265.Text = "Label265"
        Me.Label265.TabIndex = 192
        '
        'Label266
        '
        Me.Label266.Location = New System.Drawing.Point(10, 163)
        Me.Label266.Name = "Label266"
        Me.Label266.Visible = False
        Me.Label266.Size = New System.Drawing.Size(100, 20)
        Me.Label266.Text = "Label266"
        Me.Label266.TabIndex = 193
        '
        'EOzelBindingSource
        '
        Me.EOzelBindingSource.DataMember = "EOzel"
        Me.EOzelBindingSource.DataSource = Me.Database3DataSet
        '
        'EOzelTableAdapter
        '
        Me.EOzelTableAdapter.ClearBeforeFill = True
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 655)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(300, 22)
        Me.Alt_Sol.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Alt_Sol.TabIndex = 194
        '
        'Basligimiz
        '
        Me.Basligimiz.Location = New System.Drawing.Point(3, 3)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(300, 20)
        Me.Basligimiz.Text = "Yeni Kayit"
        Me.Basligimiz.TabIndex = 195
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Location = New System.Drawing.Point(42, 2)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(855, 30)
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Baslik_Orta.TabIndex = 196
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Location = New System.Drawing.Point(897, 2)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(100, 30)
        Me.Baslik_Sag.TabIndex = 197
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Location = New System.Drawing.Point(2, 2)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 30)
        Me.Baslik_Sol.TabIndex = 198
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridView3Column1, Me.DataGridView3Column2})
        Me.DataGridView3.Location = New System.Drawing.Point(10, 258)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.Size = New System.Drawing.Size(200, 108)
        Me.DataGridView3.TabIndex = 199
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridView4Column1, Me.DataGridView4Column2})
        Me.DataGridView4.Location = New System.Drawing.Point(220, 258)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.RowHeadersVisible = False
        Me.DataGridView4.Size = New System.Drawing.Size(200, 108)
        Me.DataGridView4.TabIndex = 200
        '
        'IslemGecmisiOgretmenYeniTableAdapter
        '
        Me.IslemGecmisiOgretmenYeniTableAdapter.ClearBeforeFill = True
        '
        'Kapat
        '
        Me.Kapat.Location = New System.Drawing.Point(960, 6)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(17, 17)
        Me.Kapat.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.TabIndex = 201
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(540, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.Size = New System.Drawing.Size(55, 18)
        Me.Label9.Text = "Pazartesi"
        Me.Label9.TabIndex = 202
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(595, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.Size = New System.Drawing.Size(55, 18)
        Me.Label10.Text = "Sali"
        Me.Label10.TabIndex = 203
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(650, 14)
        Me.Label11.Name = "Label11"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.Size = New System.Drawing.Size(55, 18)
        Me.Label11.Text = "Carsamba"
        Me.Label11.TabIndex = 204
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(705, 14)
        Me.Label12.Name = "Label12"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.Size = New System.Drawing.Size(55, 18)
        Me.Label12.Text = "Persembe"
        Me.Label12.TabIndex = 205
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(760, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.Size = New System.Drawing.Size(55, 18)
        Me.Label13.Text = "Cuma"
        Me.Label13.TabIndex = 206
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(815, 14)
        Me.Label14.Name = "Label14"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.Size = New System.Drawing.Size(55, 18)
        Me.Label14.Text = "Cumartesi"
        Me.Label14.TabIndex = 207
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(870, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.Size = New System.Drawing.Size(55, 18)
        Me.Label15.Text = "Pazar"
        Me.Label15.TabIndex = 208
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(116, 163)
        Me.Label155.Name = "Label155"
        Me.Label155.Visible = False
        Me.Label155.Size = New System.Drawing.Size(100, 20)
        Me.Label155.Text = "Label155"
        Me.Label155.TabIndex = 209
        '
        'Label156
        '
        Me.Label156.Location = New System.Drawing.Point(222, 163)
        Me.Label156.Name = "Label156"
        Me.Label156.Visible = False
        Me.Label156.Size = New System.Drawing.Size(100, 20)
        Me.Label156.Text = "Label156"
        Me.Label156.TabIndex = 210
        '
        'Label157
        '
        Me.Label157.Location = New System.Drawing.Point(328, 163)
        Me.Label157.Name = "Label157"
        Me.Label157.Visible = False
        Me.Label157.Size = New System.Drawing.Size(100, 20)
        Me.Label157.Text = "Label157"
        Me.Label157.TabIndex = 211
        '
        'Label158
        '
        Me.Label158.Location = New System.Drawing.Point(434, 163)
        Me.Label158.Name = "Label158"
        Me.Label158.Visible = False
        Me.Label158.Size = New System.Drawing.Size(100, 20)
        Me.Label158.Text = "Label158"
        Me.Label158.TabIndex = 212
        '
        'Label159
        '
        Me.Label159.Location = New System.Drawing.Point(540, 163)
        Me.Label159.Name = "Label159"
        Me.Label159.Visible = False
        Me.Label159.Size = New System.Drawing.Size(100, 20)
        Me.Label159.Text = "Label159"
        Me.Label159.TabIndex = 213
        '
        'Label160
        '
        Me.Label160.Location = New System.Drawing.Point(646, 163)
        Me.Label160.Name = "Label160"
        Me.Label160.Visible = False
        Me.Label160.Size = New System.Drawing.Size(100, 20)
        Me.Label160.Text = "Label160"
        Me.Label160.TabIndex = 214
        '
        'Label161
        '
        Me.Label161.Location = New System.Drawing.Point(752, 163)
        Me.Label161.Name = "Label161"
        Me.Label161.Visible = False
        Me.Label161.Size = New System.Drawing.Size(100, 20)
        Me.Label161.Text = "Label161"
        Me.Label161.TabIndex = 215
        '
        'Label163
        '
        Me.Label163.Location = New System.Drawing.Point(858, 163)
        Me.Label163.Name = "Label163"
        Me.Label163.Visible = False
        Me.Label163.Size = New System.Drawing.Size(100, 20)
        Me.Label163.Text = "Label163"
        Me.Label163.TabIndex = 216
        '
        'Label164
        '
        Me.Label164.Location = New System.Drawing.Point(10, 189)
        Me.Label164.Name = "Label164"
        Me.Label164.Visible = False
        Me.Label164.Size = New System.Drawing.Size(100, 20)
        Me.Label164.Text = "Label164"
        Me.Label164.TabIndex = 217
        '
        'Label165
        '
        Me.Label165.Location = New System.Drawing.Point(116, 189)
        Me.Label165.Name = "Label165"
        Me.Label165.Visible = False
        Me.Label165.Size = New System.Drawing.Size(100, 20)
        Me.Label165.Text = "Label165"
        Me.Label165.TabIndex = 218
        '
        'Label166
        '
        Me.Label166.Location = New System.Drawing.Point(222, 189)
        Me.Label166.Name = "Label166"
        Me.Label166.Visible = False
        Me.Label166.Size = New System.Drawing.Size(100, 20)
        Me.Label166.Text = "Label166"
        Me.Label166.TabIndex = 219
        '
        'Label167
        '
        Me.Label167.Location = New System.Drawing.Point(328, 189)
        Me.Label167.Name = "Label167"
        Me.Label167.Visible = False
        Me.Label167.Size = New System.Drawing.Size(100, 20)
        Me.Label167.Text = "Label167"
        Me.Label167.TabIndex = 220
        '
        'Label168
        '
        Me.Label168.Location = New System.Drawing.Point(434, 189)
        Me.Label168.Name = "Label168"
        Me.Label168.Visible = False
        Me.Label168.Size = New System.Drawing.Size(100, 20)
        Me.Label168.Text = "Label168"
        Me.Label168.TabIndex = 221
        '
        'Label169
        '
        Me.Label169.Location = New System.Drawing.Point(540, 189)
        Me.Label169.Name = "Label169"
        Me.Label169.Visible = False
        Me.Label169.Size = New System.Drawing.Size(100, 20)
        Me.Label169.Text = "Label169"
        Me.Label169.TabIndex = 222
        '
        'Label170
        '
        Me.Label170.Location = New System.Drawing.Point(646, 189)
        Me.Label170.Name = "Label170"
        Me.Label170.Visible = False
        Me.Label170.Size = New System.Drawing.Size(100, 20)
        Me.Label170.Text = "Label170"
        Me.Label170.TabIndex = 223
        '
        'Label171
        '
        Me.Label171.Location = New System.Drawing.Point(752, 189)
        Me.Label171.Name = "Label171"
        Me.Label171.Visible = False
        Me.Label171.Size = New System.Drawing.Size(100, 20)
        Me.Label171.Text = "Label171"
        Me.Label171.TabIndex = 224
        '
        'Label172
        '
        Me.Label172.Location = New System.Drawing.Point(858, 189)
        Me.Label172.Name = "Label172"
        Me.Label172.Visible = False
        Me.Label172.Size = New System.Drawing.Size(100, 20)
        Me.Label172.Text = "Label172"
        Me.Label172.TabIndex = 225
        '
        'Label173
        '
        Me.Label173.Location = New System.Drawing.Point(10, 215)
        Me.Label173.Name = "Label173"
        Me.Label173.Visible = False
        Me.Label173.Size = New System.Drawing.Size(100, 20)
        Me.Label173.Text = "Label173"
        Me.Label173.TabIndex = 226
        '
        'Label174
        '
        Me.Label174.Location = New System.Drawing.Point(116, 215)
        Me.Label174.Name = "Label174"
        Me.Label174.Visible = False
        Me.Label174.Size = New System.Drawing.Size(100, 20)
        Me.Label174.Text = "Label174"
        Me.Label174.TabIndex = 227
        '
        'Label175
        '
        Me.Label175.Location = New System.Drawing.Point(222, 215)
        Me.Label175.Name = "Label175"
        Me.Label175.Visible = False
        Me.Label175.Size = New System.Drawing.Size(100, 20)
        Me.Label175.Text = "Label175"
        Me.Label175.TabIndex = 228
        '
        'Label176
        '
        Me.Label176.Location = New System.Drawing.Point(328, 215)
        Me.Label176.Name = "Label176"
        Me.Label176.Visible = False
        Me.Label176.Size = New System.Drawing.Size(100, 20)
        Me.Label176.Text = "Label176"
        Me.Label176.TabIndex = 229
        '
        'Label177
        '
        Me.Label177.Location = New System.Drawing.Point(434, 215)
        Me.Label177.Name = "Label177"
        Me.Label177.Visible = False
        Me.Label177.Size = New System.Drawing.Size(100, 20)
        Me.Label177.Text = "Label177"
        Me.Label177.TabIndex = 230
        '
        'Label178
        '
        Me.Label178.Location = New System.Drawing.Point(540, 215)
        Me.Label178.Name = "Label178"
        Me.Label178.Visible = False
        Me.Label178.Size = New System.Drawing.Size(100, 20)
        Me.Label178.Text = "Label178"
        Me.Label178.TabIndex = 231
        '
        'Label179
        '
        Me.Label179.Location = New System.Drawing.Point(646, 215)
        Me.Label179.Name = "Label179"
        Me.Label179.Visible = False
        Me.Label179.Size = New System.Drawing.Size(100, 20)
        Me.Label179.Text = "Label179"
        Me.Label179.TabIndex = 232
        '
        'Label180
        '
        Me.Label180.Location = New System.Drawing.Point(752, 215)
        Me.Label180.Name = "Label180"
        Me.Label180.Visible = False
        Me.Label180.Size = New System.Drawing.Size(100, 20)
        Me.Label180.Text = "Label180"
        Me.Label180.TabIndex = 233
        '
        'Label181
        '
        Me.Label181.Location = New System.Drawing.Point(858, 215)
        Me.Label181.Name = "Label181"
        Me.Label181.Visible = False
        Me.Label181.Size = New System.Drawing.Size(100, 20)
        Me.Label181.Text = "Label181"
        Me.Label181.TabIndex = 234
        '
        'Label182
        '
        Me.Label182.Location = New System.Drawing.Point(10, 241)
        Me.Label182.Name = "Label182"
        Me.Label182.Visible = False
        Me.Label182.Size = New System.Drawing.Size(100, 20)
        Me.Label182.Text = "Label182"
        Me.Label182.TabIndex = 235
        '
        'Label184
        '
        Me.Label184.Location = New System.Drawing.Point(116, 241)
        Me.Label184.Name = "Label184"
        Me.Label184.Visible = False
        Me.Label184.Size = New System.Drawing.Size(100, 20)
        Me.Label184.Text = "Label184"
        Me.Label184.TabIndex = 236
        '
        'Label185
        '
        Me.Label185.Location = New System.Drawing.Point(222, 241)
        Me.Label185.Name = "Label185"
        Me.Label185.Visible = False
        Me.Label185.Size = New System.Drawing.Size(100, 20)
        Me.Label185.Text = "Label185"
        Me.Label185.TabIndex = 237
        '
        'Label186
        '
        Me.Label186.Location = New System.Drawing.Point(328, 241)
        Me.Label186.Name = "Label186"
        Me.Label186.Visible = False
        Me.Label186.Size = New System.Drawing.Size(100, 20)
        Me.Label186.Text = "Label186"
        Me.Label186.TabIndex = 238
        '
        'Label187
        '
        Me.Label187.Location = New System.Drawing.Point(434, 241)
        Me.Label187.Name = "Label187"
        Me.Label187.Visible = False
        Me.Label187.Size = New System.Drawing.Size(100, 20)
        Me.Label187.Text = "Label187"
        Me.Label187.TabIndex = 239
        '
        'Label188
        '
        Me.Label188.Location = New System.Drawing.Point(540, 241)
        Me.Label188.Name = "Label188"
        Me.Label188.Visible = False
        Me.Label188.Size = New System.Drawing.Size(100, 20)
        Me.Label188.Text = "Label188"
        Me.Label188.TabIndex = 240
        '
        'Label189
        '
        Me.Label189.Location = New System.Drawing.Point(646, 241)
        Me.Label189.Name = "Label189"
        Me.Label189.Visible = False
        Me.Label189.Size = New System.Drawing.Size(100, 20)
        Me.Label189.Text = "Label189"
        Me.Label189.TabIndex = 241
        '
        'Label190
        '
        Me.Label190.Location = New System.Drawing.Point(752, 241)
        Me.Label190.Name = "Label190"
        Me.Label190.Visible = False
        Me.Label190.Size = New System.Drawing.Size(100, 20)
        Me.Label190.Text = "Label190"
        Me.Label190.TabIndex = 242
        '
        'Label191
        '
        Me.Label191.Location = New System.Drawing.Point(858, 241)
        Me.Label191.Name = "Label191"
        Me.Label191.Visible = False
        Me.Label191.Size = New System.Drawing.Size(100, 20)
        Me.Label191.Text = "Label191"
        Me.Label191.TabIndex = 243
        '
        'Label192
        '
        Me.Label192.Location = New System.Drawing.Point(10, 267)
        Me.Label192.Name = "Label192"
        Me.Label192.Visible = False
        Me.Label192.Size = New System.Drawing.Size(100, 20)
        Me.Label192.Text = "Label192"
        Me.Label192.TabIndex = 244
        '
        'Label193
        '
        Me.Label193.Location = New System.Drawing.Point(116, 267)
        Me.Label193.Name = "Label193"
        Me.Label193.Visible = False
        Me.Label193.Size = New System.Drawing.Size(100, 20)
        Me.Label193.Text = "Label193"
        Me.Label193.TabIndex = 245
        '
        'Label194
        '
        Me.Label194.Location = New System.Drawing.Point(222, 267)
        Me.Label194.Name = "Label194"
        Me.Label194.Visible = False
        Me.Label194.Size = New System.Drawing.Size(100, 20)
        Me.Label194.Text = "Label194"
        Me.Label194.TabIndex = 246
        '
        'Label195
        '
        Me.Label195.Location = New System.Drawing.Point(328, 267)
        Me.Label195.Name = "Label195"
        Me.Label195.Visible = False
        Me.Label195.Size = New System.Drawing.Size(100, 20)
        Me.Label195.Text = "Label195"
        Me.Label195.TabIndex = 247
        '
        'Label196
        '
        Me.Label196.Location = New System.Drawing.Point(434, 267)
        Me.Label196.Name = "Label196"
        Me.Label196.Visible = False
        Me.Label196.Size = New System.Drawing.Size(100, 20)
        Me.Label196.Text = "Label196"
        Me.Label196.TabIndex = 248
        '
        'Label197
        '
        Me.Label197.Location = New System.Drawing.Point(540, 267)
        Me.Label197.Name = "Label197"
        Me.Label197.Visible = False
        Me.Label197.Size = New System.Drawing.Size(100, 20)
        Me.Label197.Text = "Label197"
        Me.Label197.TabIndex = 249
        '
        'Label198
        '
        Me.Label198.Location = New System.Drawing.Point(646, 267)
        Me.Label198.Name = "Label198"
        Me.Label198.Visible = False
        Me.Label198.Size = New System.Drawing.Size(100, 20)
        Me.Label198.Text = "Label198"
        Me.Label198.TabIndex = 250
        '
        'Label199
        '
        Me.Label199.Location = New System.Drawing.Point(752, 267)
        Me.Label199.Name = "Label199"
        Me.Label199.Visible = False
        Me.Label199.Size = New System.Drawing.Size(100, 20)
        Me.Label199.Text = "Label199"
        Me.Label199.TabIndex = 251
        '
        'Label200
        '
        Me.Label200.Location = New System.Drawing.Point(858, 267)
        Me.Label200.Name = "Label200"
        Me.Label200.Visible = False
        Me.Label200.Size = New System.Drawing.Size(100, 20)
        Me.Label200.Text = "Label200"
        Me.Label200.TabIndex = 252
        '
        'Label201
        '
        Me.Label201.Location = New System.Drawing.Point(10, 293)
        Me.Label201.Name = "Label201"
        Me.Label201.Visible = False
        Me.Label201.Size = New System.Drawing.Size(100, 20)
        Me.Label201.Text = "Label201"
        Me.Label201.TabIndex = 253
        '
        'Label202
        '
        Me.Label202.Location = New System.Drawing.Point(116, 293)
        Me.Label202.Name = "Label202"
        Me.Label202.Visible = False
        Me.Label202.Size = New System.Drawing.Size(100, 20)
        Me.Label202.Text = "Label202"
        Me.Label202.TabIndex = 254
        '
        'Label203
        '
        Me.Label203.Location = New System.Drawing.Point(222, 293)
        Me.Label203.Name = "Label203"
        Me.Label203.Visible = False
        Me.Label203.Size = New System.Drawing.Size(100, 20)
        Me.Label203.Text = "Label203"
        Me.Label203.TabIndex = 255
        '
        'Label227
        '
        Me.Label227.Location = New System.Drawing.Point(10, 374)
        Me.Label227.Name = "Label227"
        Me.Label227.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label227.Size = New System.Drawing.Size(200, 24)
        Me.Label227.Text = "Ogretmeni Kaydet"
        Me.Label227.TabIndex = 256
        '
        'Label228
        '
        Me.Label228.Location = New System.Drawing.Point(220, 374)
        Me.Label228.Name = "Label228"
        Me.Label228.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label228.Size = New System.Drawing.Size(200, 24)
        Me.Label228.Text = "Temizle"
        Me.Label228.TabIndex = 257
        '
        'Label229
        '
        Me.Label229.Location = New System.Drawing.Point(540, 404)
        Me.Label229.Name = "Label229"
        Me.Label229.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label229.Size = New System.Drawing.Size(120, 24)
        Me.Label229.Text = "Tumu Dolu"
        Me.Label229.TabIndex = 258
        '
        'Label230
        '
        Me.Label230.Location = New System.Drawing.Point(670, 404)
        Me.Label230.Name = "Label230"
        Me.Label230.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label230.Size = New System.Drawing.Size(120, 24)
        Me.Label230.Text = "Tumu Bos"
        Me.Label230.TabIndex = 259
        '
        'Label231
        '
        Me.Label231.Location = New System.Drawing.Point(540, 512)
        Me.Label231.Name = "Label231"
        Me.Label231.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label231.Size = New System.Drawing.Size(190, 24)
        Me.Label231.Text = "Haftalik Plani Kaydet"
        Me.Label231.TabIndex = 260
        '
        'Label232
        '
        Me.Label232.Location = New System.Drawing.Point(740, 512)
        Me.Label232.Name = "Label232"
        Me.Label232.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label232.Size = New System.Drawing.Size(190, 24)
        Me.Label232.Text = "Kayitli Haftalik Planlar"
        Me.Label232.TabIndex = 261
        '
        'Soru
        '
        Me.Soru.Location = New System.Drawing.Point(943, 6)
        Me.Soru.Name = "Soru"
        Me.Soru.Size = New System.Drawing.Size(17, 17)
        Me.Soru.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonSoruPasif
        Me.Soru.TabIndex = 262
        '
        'YanBranslarTableAdapter
        '
        Me.YanBranslarTableAdapter.ClearBeforeFill = True
        '
        'Zaman
        '
        Me.Zaman.Location = New System.Drawing.Point(1, 4)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(250, 16)
        Me.Zaman.Text = "Zaman"
        Me.Zaman.TabIndex = 263
        '
        'DataGridView3Column1
        '
        '
        'DataGridView3Column2
        '
        '
        'DataGridView4Column1
        '
        '
        'DataGridView4Column2
        '
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "OgretmenKodu"
        Me.DataGridViewTextBoxColumn11.HeaderText = "OgretmenKodu"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Adi"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Adi"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Soyadi"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Soyadi"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Bransi"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Bransi"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "VerdigiDers"
        Me.DataGridViewTextBoxColumn15.HeaderText = "VerdigiDers"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'Pazartesi
        '
        Me.Pazartesi.HeaderText = "Pazartesi"
        Me.Pazartesi.Name = "Pazartesi"
        Me.Pazartesi.Width = 55
        '
        'Sali
        '
        Me.Sali.HeaderText = "Sali"
        Me.Sali.Name = "Sali"
        Me.Sali.Width = 55
        '
        'Carsamba
        '
        Me.Carsamba.HeaderText = "Carsamba"
        Me.Carsamba.Name = "Carsamba"
        Me.Carsamba.Width = 55
        '
        'Persembe
        '
        Me.Persembe.HeaderText = "Persembe"
        Me.Persembe.Name = "Persembe"
        Me.Persembe.Width = 55
        '
        'Cuma
        '
        Me.Cuma.HeaderText = "Cuma"
        Me.Cuma.Name = "Cuma"
        Me.Cuma.Width = 55
        '
        'Cumartesi
        '
        Me.Cumartesi.HeaderText = "Cumartesi"
        Me.Cumartesi.Name = "Cumartesi"
        Me.Cumartesi.Width = 55
        '
        'Pazar
        '
        Me.Pazar.HeaderText = "Pazar"
        Me.Pazar.Name = "Pazar"
        Me.Pazar.Width = 55
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "OgrenciSinif"
        Me.DataGridViewTextBoxColumn10.HeaderText = "OgrenciSinif"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "BransAdi"
        Me.DataGridViewTextBoxColumn16.HeaderText = "BransAdi"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn845
        '
        Me.DataGridViewTextBoxColumn845.HeaderText = "DataGridViewTextBoxColumn845"
        Me.DataGridViewTextBoxColumn845.Name = "DataGridViewTextBoxColumn845"
        '
        'DataGridViewTextBoxColumn846
        '
        Me.DataGridViewTextBoxColumn846.HeaderText = "DataGridViewTextBoxColumn846"
        Me.DataGridViewTextBoxColumn846.Name = "DataGridViewTextBoxColumn846"
        '
        'DataGridViewTextBoxColumn847
        '
        Me.DataGridViewTextBoxColumn847.HeaderText = "DataGridViewTextBoxColumn847"
        Me.DataGridViewTextBoxColumn847.Name = "DataGridViewTextBoxColumn847"
        '
        'DataGridViewTextBoxColumn848
        '
        Me.DataGridViewTextBoxColumn848.HeaderText = "DataGridViewTextBoxColumn848"
        Me.DataGridViewTextBoxColumn848.Name = "DataGridViewTextBoxColumn848"
        '
        'DataGridViewTextBoxColumn849
        '
        Me.DataGridViewTextBoxColumn849.HeaderText = "DataGridViewTextBoxColumn849"
        Me.DataGridViewTextBoxColumn849.Name = "DataGridViewTextBoxColumn849"
        '
        'DataGridViewTextBoxColumn850
        '
        Me.DataGridViewTextBoxColumn850.HeaderText = "DataGridViewTextBoxColumn850"
        Me.DataGridViewTextBoxColumn850.Name = "DataGridViewTextBoxColumn850"
        '
        'DataGridViewTextBoxColumn851
        '
        Me.DataGridViewTextBoxColumn851.HeaderText = "DataGridViewTextBoxColumn851"
        Me.DataGridViewTextBoxColumn851.Name = "DataGridViewTextBoxColumn851"
        '
        'DataGridViewTextBoxColumn852
        '
        Me.DataGridViewTextBoxColumn852.HeaderText = "DataGridViewTextBoxColumn852"
        Me.DataGridViewTextBoxColumn852.Name = "DataGridViewTextBoxColumn852"
        '
        'DataGridViewTextBoxColumn853
        '
        Me.DataGridViewTextBoxColumn853.HeaderText = "DataGridViewTextBoxColumn853"
        Me.DataGridViewTextBoxColumn853.Name = "DataGridViewTextBoxColumn853"
        '
        'DataGridViewTextBoxColumn854
        '
        Me.DataGridViewTextBoxColumn854.HeaderText = "DataGridViewTextBoxColumn854"
        Me.DataGridViewTextBoxColumn854.Name = "DataGridViewTextBoxColumn854"
        '
        'DataGridViewTextBoxColumn855
        '
        Me.DataGridViewTextBoxColumn855.HeaderText = "DataGridViewTextBoxColumn855"
        Me.DataGridViewTextBoxColumn855.Name = "DataGridViewTextBoxColumn855"
        '
        'DataGridViewTextBoxColumn856
        '
        Me.DataGridViewTextBoxColumn856.HeaderText = "DataGridViewTextBoxColumn856"
        Me.DataGridViewTextBoxColumn856.Name = "DataGridViewTextBoxColumn856"
        '
        'DataGridViewTextBoxColumn857
        '
        Me.DataGridViewTextBoxColumn857.HeaderText = "DataGridViewTextBoxColumn857"
        Me.DataGridViewTextBoxColumn857.Name = "DataGridViewTextBoxColumn857"
        '
        'DataGridViewTextBoxColumn858
        '
        Me.DataGridViewTextBoxColumn858.HeaderText = "DataGridViewTextBoxColumn858"
        Me.DataGridViewTextBoxColumn858.Name = "DataGridViewTextBoxColumn858"
        '
        'DataGridViewTextBoxColumn859
        '
        Me.DataGridViewTextBoxColumn859.HeaderText = "DataGridViewTextBoxColumn859"
        Me.DataGridViewTextBoxColumn859.Name = "DataGridViewTextBoxColumn859"
        '
        'DataGridViewTextBoxColumn860
        '
        Me.DataGridViewTextBoxColumn860.HeaderText = "DataGridViewTextBoxColumn860"
        Me.DataGridViewTextBoxColumn860.Name = "DataGridViewTextBoxColumn860"
        '
        'DataGridViewTextBoxColumn861
        '
        Me.DataGridViewTextBoxColumn861.HeaderText = "DataGridViewTextBoxColumn861"
        Me.DataGridViewTextBoxColumn861.Name = "DataGridViewTextBoxColumn861"
        '
        'DataGridViewTextBoxColumn862
        '
        Me.DataGridViewTextBoxColumn862.HeaderText = "DataGridViewTextBoxColumn862"
        Me.DataGridViewTextBoxColumn862.Name = "DataGridViewTextBoxColumn862"
        '
        'DataGridViewTextBoxColumn863
        '
        Me.DataGridViewTextBoxColumn863.HeaderText = "DataGridViewTextBoxColumn863"
        Me.DataGridViewTextBoxColumn863.Name = "DataGridViewTextBoxColumn863"
        '
        'DataGridViewTextBoxColumn864
        '
        Me.DataGridViewTextBoxColumn864.HeaderText = "DataGridViewTextBoxColumn864"
        Me.DataGridViewTextBoxColumn864.Name = "DataGridViewTextBoxColumn864"
        '
        'DataGridViewTextBoxColumn865
        '
        Me.DataGridViewTextBoxColumn865.HeaderText = "DataGridViewTextBoxColumn865"
        Me.DataGridViewTextBoxColumn865.Name = "DataGridViewTextBoxColumn865"
        '
        'DataGridViewTextBoxColumn866
        '
        Me.DataGridViewTextBoxColumn866.HeaderText = "DataGridViewTextBoxColumn866"
        Me.DataGridViewTextBoxColumn866.Name = "DataGridViewTextBoxColumn866"
        '
        'DataGridViewTextBoxColumn867
        '
        Me.DataGridViewTextBoxColumn867.HeaderText = "DataGridViewTextBoxColumn867"
        Me.DataGridViewTextBoxColumn867.Name = "DataGridViewTextBoxColumn867"
        '
        'DataGridViewTextBoxColumn868
        '
        Me.DataGridViewTextBoxColumn868.HeaderText = "DataGridViewTextBoxColumn868"
        Me.DataGridViewTextBoxColumn868.Name = "DataGridViewTextBoxColumn868"
        '
        'DataGridViewTextBoxColumn869
        '
        Me.DataGridViewTextBoxColumn869.HeaderText = "DataGridViewTextBoxColumn869"
        Me.DataGridViewTextBoxColumn869.Name = "DataGridViewTextBoxColumn869"
        '
        'DataGridViewTextBoxColumn870
        '
        Me.DataGridViewTextBoxColumn870.HeaderText = "DataGridViewTextBoxColumn870"
        Me.DataGridViewTextBoxColumn870.Name = "DataGridViewTextBoxColumn870"
        '
        'DataGridViewTextBoxColumn871
        '
        Me.DataGridViewTextBoxColumn871.HeaderText = "DataGridViewTextBoxColumn871"
        Me.DataGridViewTextBoxColumn871.Name = "DataGridViewTextBoxColumn871"
        '
        'DataGridViewTextBoxColumn872
        '
        Me.DataGridViewTextBoxColumn872.HeaderText = "DataGridViewTextBoxColumn872"
        Me.DataGridViewTextBoxColumn872.Name = "DataGridViewTextBoxColumn872"
        '
        'DataGridViewTextBoxColumn873
        '
        Me.DataGridViewTextBoxColumn873.HeaderText = "DataGridViewTextBoxColumn873"
        Me.DataGridViewTextBoxColumn873.Name = "DataGridViewTextBoxColumn873"
        '
        'DataGridViewTextBoxColumn874
        '
        Me.DataGridViewTextBoxColumn874.HeaderText = "DataGridViewTextBoxColumn874"
        Me.DataGridViewTextBoxColumn874.Name = "DataGridViewTextBoxColumn874"
        '
        'DataGridViewTextBoxColumn875
        '
        Me.DataGridViewTextBoxColumn875.HeaderText = "DataGridViewTextBoxColumn875"
        Me.DataGridViewTextBoxColumn875.Name = "DataGridViewTextBoxColumn875"
        '
        'DataGridViewTextBoxColumn876
        '
        Me.DataGridViewTextBoxColumn876.HeaderText = "DataGridViewTextBoxColumn876"
        Me.DataGridViewTextBoxColumn876.Name = "DataGridViewTextBoxColumn876"
        '
        'DataGridViewTextBoxColumn877
        '
        Me.DataGridViewTextBoxColumn877.HeaderText = "DataGridViewTextBoxColumn877"
        Me.DataGridViewTextBoxColumn877.Name = "DataGridViewTextBoxColumn877"
        '
        'DataGridViewTextBoxColumn878
        '
        Me.DataGridViewTextBoxColumn878.HeaderText = "DataGridViewTextBoxColumn878"
        Me.DataGridViewTextBoxColumn878.Name = "DataGridViewTextBoxColumn878"
        '
        'DataGridViewTextBoxColumn879
        '
        Me.DataGridViewTextBoxColumn879.HeaderText = "DataGridViewTextBoxColumn879"
        Me.DataGridViewTextBoxColumn879.Name = "DataGridViewTextBoxColumn879"
        '
        'DataGridViewTextBoxColumn880
        '
        Me.DataGridViewTextBoxColumn880.HeaderText = "DataGridViewTextBoxColumn880"
        Me.DataGridViewTextBoxColumn880.Name = "DataGridViewTextBoxColumn880"
        '
        'DataGridViewTextBoxColumn881
        '
        Me.DataGridViewTextBoxColumn881.HeaderText = "DataGridViewTextBoxColumn881"
        Me.DataGridViewTextBoxColumn881.Name = "DataGridViewTextBoxColumn881"
        '
        'DataGridViewTextBoxColumn882
        '
        Me.DataGridViewTextBoxColumn882.HeaderText = "DataGridViewTextBoxColumn882"
        Me.DataGridViewTextBoxColumn882.Name = "DataGridViewTextBoxColumn882"
        '
        'DataGridViewTextBoxColumn883
        '
        Me.DataGridViewTextBoxColumn883.HeaderText = "DataGridViewTextBoxColumn883"
        Me.DataGridViewTextBoxColumn883.Name = "DataGridViewTextBoxColumn883"
        '
        'DataGridViewTextBoxColumn884
        '
        Me.DataGridViewTextBoxColumn884.HeaderText = "DataGridViewTextBoxColumn884"
        Me.DataGridViewTextBoxColumn884.Name = "DataGridViewTextBoxColumn884"
        '
        'DataGridViewTextBoxColumn885
        '
        Me.DataGridViewTextBoxColumn885.HeaderText = "DataGridViewTextBoxColumn885"
        Me.DataGridViewTextBoxColumn885.Name = "DataGridViewTextBoxColumn885"
        '
        'DataGridViewTextBoxColumn886
        '
        Me.DataGridViewTextBoxColumn886.HeaderText = "DataGridViewTextBoxColumn886"
        Me.DataGridViewTextBoxColumn886.Name = "DataGridViewTextBoxColumn886"
        '
        'DataGridViewTextBoxColumn887
        '
        Me.DataGridViewTextBoxColumn887.HeaderText = "DataGridViewTextBoxColumn887"
        Me.DataGridViewTextBoxColumn887.Name = "DataGridViewTextBoxColumn887"
        '
        'DataGridViewTextBoxColumn888
        '
        Me.DataGridViewTextBoxColumn888.HeaderText = "DataGridViewTextBoxColumn888"
        Me.DataGridViewTextBoxColumn888.Name = "DataGridViewTextBoxColumn888"
        '
        'DataGridViewTextBoxColumn889
        '
        Me.DataGridViewTextBoxColumn889.HeaderText = "DataGridViewTextBoxColumn889"
        Me.DataGridViewTextBoxColumn889.Name = "DataGridViewTextBoxColumn889"
        '
        'DataGridViewTextBoxColumn890
        '
        Me.DataGridViewTextBoxColumn890.HeaderText = "DataGridViewTextBoxColumn890"
        Me.DataGridViewTextBoxColumn890.Name = "DataGridViewTextBoxColumn890"
        '
        'DataGridViewTextBoxColumn891
        '
        Me.DataGridViewTextBoxColumn891.HeaderText = "DataGridViewTextBoxColumn891"
        Me.DataGridViewTextBoxColumn891.Name = "DataGridViewTextBoxColumn891"
        '
        'DataGridViewTextBoxColumn892
        '
        Me.DataGridViewTextBoxColumn892.HeaderText = "DataGridViewTextBoxColumn892"
        Me.DataGridViewTextBoxColumn892.Name = "DataGridViewTextBoxColumn892"
        '
        'DataGridViewTextBoxColumn893
        '
        Me.DataGridViewTextBoxColumn893.HeaderText = "DataGridViewTextBoxColumn893"
        Me.DataGridViewTextBoxColumn893.Name = "DataGridViewTextBoxColumn893"
        '
        'DataGridViewTextBoxColumn894
        '
        Me.DataGridViewTextBoxColumn894.HeaderText = "DataGridViewTextBoxColumn894"
        Me.DataGridViewTextBoxColumn894.Name = "DataGridViewTextBoxColumn894"
        '
        'DataGridViewTextBoxColumn895
        '
        Me.DataGridViewTextBoxColumn895.HeaderText = "DataGridViewTextBoxColumn895"
        Me.DataGridViewTextBoxColumn895.Name = "DataGridViewTextBoxColumn895"
        '
        'DataGridViewTextBoxColumn896
        '
        Me.DataGridViewTextBoxColumn896.HeaderText = "DataGridViewTextBoxColumn896"
        Me.DataGridViewTextBoxColumn896.Name = "DataGridViewTextBoxColumn896"
        '
        'DataGridViewTextBoxColumn897
        '
        Me.DataGridViewTextBoxColumn897.HeaderText = "DataGridViewTextBoxColumn897"
        Me.DataGridViewTextBoxColumn897.Name = "DataGridViewTextBoxColumn897"
        '
        'DataGridViewTextBoxColumn898
        '
        Me.DataGridViewTextBoxColumn898.HeaderText = "DataGridViewTextBoxColumn898"
        Me.DataGridViewTextBoxColumn898.Name = "DataGridViewTextBoxColumn898"
        '
        'DataGridViewTextBoxColumn899
        '
        Me.DataGridViewTextBoxColumn899.HeaderText = "DataGridViewTextBoxColumn899"
        Me.DataGridViewTextBoxColumn899.Name = "DataGridViewTextBoxColumn899"
        '
        'DataGridViewTextBoxColumn900
        '
        Me.DataGridViewTextBoxColumn900.HeaderText = "DataGridViewTextBoxColumn900"
        Me.DataGridViewTextBoxColumn900.Name = "DataGridViewTextBoxColumn900"
        '
        'DataGridViewTextBoxColumn901
        '
        Me.DataGridViewTextBoxColumn901.HeaderText = "DataGridViewTextBoxColumn901"
        Me.DataGridViewTextBoxColumn901.Name = "DataGridViewTextBoxColumn901"
        '
        'DataGridViewTextBoxColumn902
        '
        Me.DataGridViewTextBoxColumn902.HeaderText = "DataGridViewTextBoxColumn902"
        Me.DataGridViewTextBoxColumn902.Name = "DataGridViewTextBoxColumn902"
        '
        'DataGridViewTextBoxColumn903
        '
        Me.DataGridViewTextBoxColumn903.HeaderText = "DataGridViewTextBoxColumn903"
        Me.DataGridViewTextBoxColumn903.Name = "DataGridViewTextBoxColumn903"
        '
        'DataGridViewTextBoxColumn904
        '
        Me.DataGridViewTextBoxColumn904.HeaderText = "DataGridViewTextBoxColumn904"
        Me.DataGridViewTextBoxColumn904.Name = "DataGridViewTextBoxColumn904"
        '
        'DataGridViewTextBoxColumn905
        '
        Me.DataGridViewTextBoxColumn905.HeaderText = "DataGridViewTextBoxColumn905"
        Me.DataGridViewTextBoxColumn905.Name = "DataGridViewTextBoxColumn905"
        '
        'DataGridViewTextBoxColumn906
        '
        Me.DataGridViewTextBoxColumn906.HeaderText = "DataGridViewTextBoxColumn906"
        Me.DataGridViewTextBoxColumn906.Name = "DataGridViewTextBoxColumn906"
        '
        'DataGridViewTextBoxColumn907
        '
        Me.DataGridViewTextBoxColumn907.HeaderText = "DataGridViewTextBoxColumn907"
        Me.DataGridViewTextBoxColumn907.Name = "DataGridViewTextBoxColumn907"
        '
        'DataGridViewTextBoxColumn908
        '
        Me.DataGridViewTextBoxColumn908.HeaderText = "DataGridViewTextBoxColumn908"
        Me.DataGridViewTextBoxColumn908.Name = "DataGridViewTextBoxColumn908"
        '
        'DataGridViewTextBoxColumn909
        '
        Me.DataGridViewTextBoxColumn909.HeaderText = "DataGridViewTextBoxColumn909"
        Me.DataGridViewTextBoxColumn909.Name = "DataGridViewTextBoxColumn909"
        '
        'DataGridViewTextBoxColumn910
        '
        Me.DataGridViewTextBoxColumn910.HeaderText = "DataGridViewTextBoxColumn910"
        Me.DataGridViewTextBoxColumn910.Name = "DataGridViewTextBoxColumn910"
        '
        'DataGridViewTextBoxColumn911
        '
        Me.DataGridViewTextBoxColumn911.HeaderText = "DataGridViewTextBoxColumn911"
        Me.DataGridViewTextBoxColumn911.Name = "DataGridViewTextBoxColumn911"
        '
        'DataGridViewTextBoxColumn912
        '
        Me.DataGridViewTextBoxColumn912.HeaderText = "DataGridViewTextBoxColumn912"
        Me.DataGridViewTextBoxColumn912.Name = "DataGridViewTextBoxColumn912"
        '
        'DataGridViewTextBoxColumn913
        '
        Me.DataGridViewTextBoxColumn913.HeaderText = "DataGridViewTextBoxColumn913"
        Me.DataGridViewTextBoxColumn913.Name = "DataGridViewTextBoxColumn913"
        '
        'DataGridViewTextBoxColumn914
        '
        Me.DataGridViewTextBoxColumn914.HeaderText = "DataGridViewTextBoxColumn914"
        Me.DataGridViewTextBoxColumn914.Name = "DataGridViewTextBoxColumn914"
        '
        'DataGridViewTextBoxColumn915
        '
        Me.DataGridViewTextBoxColumn915.HeaderText = "DataGridViewTextBoxColumn915"
        Me.DataGridViewTextBoxColumn915.Name = "DataGridViewTextBoxColumn915"
        '
        'DataGridViewTextBoxColumn916
        '
        Me.DataGridViewTextBoxColumn916.HeaderText = "DataGridViewTextBoxColumn916"
        Me.DataGridViewTextBoxColumn916.Name = "DataGridViewTextBoxColumn916"
        '
        'DataGridViewTextBoxColumn917
        '
        Me.DataGridViewTextBoxColumn917.HeaderText = "DataGridViewTextBoxColumn917"
        Me.DataGridViewTextBoxColumn917.Name = "DataGridViewTextBoxColumn917"
        '
        'DataGridViewTextBoxColumn918
        '
        Me.DataGridViewTextBoxColumn918.HeaderText = "DataGridViewTextBoxColumn918"
        Me.DataGridViewTextBoxColumn918.Name = "DataGridViewTextBoxColumn918"
        '
        'DataGridViewTextBoxColumn919
        '
        Me.DataGridViewTextBoxColumn919.HeaderText = "DataGridViewTextBoxColumn919"
        Me.DataGridViewTextBoxColumn919.Name = "DataGridViewTextBoxColumn919"
        '
        'DataGridViewTextBoxColumn920
        '
        Me.DataGridViewTextBoxColumn920.HeaderText = "DataGridViewTextBoxColumn920"
        Me.DataGridViewTextBoxColumn920.Name = "DataGridViewTextBoxColumn920"
        '
        'DataGridViewTextBoxColumn921
        '
        Me.DataGridViewTextBoxColumn921.HeaderText = "DataGridViewTextBoxColumn921"
        Me.DataGridViewTextBoxColumn921.Name = "DataGridViewTextBoxColumn921"
        '
        'DataGridViewTextBoxColumn922
        '
        Me.DataGridViewTextBoxColumn922.HeaderText = "DataGridViewTextBoxColumn922"
        Me.DataGridViewTextBoxColumn922.Name = "DataGridViewTextBoxColumn922"
        '
        'DataGridViewTextBoxColumn923
        '
        Me.DataGridViewTextBoxColumn923.HeaderText = "DataGridViewTextBoxColumn923"
        Me.DataGridViewTextBoxColumn923.Name = "DataGridViewTextBoxColumn923"
        '
        'DataGridViewTextBoxColumn924
        '
        Me.DataGridViewTextBoxColumn924.HeaderText = "DataGridViewTextBoxColumn924"
        Me.DataGridViewTextBoxColumn924.Name = "DataGridViewTextBoxColumn924"
        '
        'DataGridViewTextBoxColumn925
        '
        Me.DataGridViewTextBoxColumn925.HeaderText = "DataGridViewTextBoxColumn925"
        Me.DataGridViewTextBoxColumn925.Name = "DataGridViewTextBoxColumn925"
        '
        'DataGridViewTextBoxColumn926
        '
        Me.DataGridViewTextBoxColumn926.HeaderText = "DataGridViewTextBoxColumn926"
        Me.DataGridViewTextBoxColumn926.Name = "DataGridViewTextBoxColumn926"
        '
        'DataGridViewTextBoxColumn927
        '
        Me.DataGridViewTextBoxColumn927.HeaderText = "DataGridViewTextBoxColumn927"
        Me.DataGridViewTextBoxColumn927.Name = "DataGridViewTextBoxColumn927"
        '
        'DataGridViewTextBoxColumn928
        '
        Me.DataGridViewTextBoxColumn928.HeaderText = "DataGridViewTextBoxColumn928"
        Me.DataGridViewTextBoxColumn928.Name = "DataGridViewTextBoxColumn928"
        '
        'DataGridViewTextBoxColumn929
        '
        Me.DataGridViewTextBoxColumn929.HeaderText = "DataGridViewTextBoxColumn929"
        Me.DataGridViewTextBoxColumn929.Name = "DataGridViewTextBoxColumn929"
        '
        'DataGridViewTextBoxColumn930
        '
        Me.DataGridViewTextBoxColumn930.HeaderText = "DataGridViewTextBoxColumn930"
        Me.DataGridViewTextBoxColumn930.Name = "DataGridViewTextBoxColumn930"
        '
        'DataGridViewTextBoxColumn931
        '
        Me.DataGridViewTextBoxColumn931.HeaderText = "DataGridViewTextBoxColumn931"
        Me.DataGridViewTextBoxColumn931.Name = "DataGridViewTextBoxColumn931"
        '
        'DataGridViewTextBoxColumn932
        '
        Me.DataGridViewTextBoxColumn932.HeaderText = "DataGridViewTextBoxColumn932"
        Me.DataGridViewTextBoxColumn932.Name = "DataGridViewTextBoxColumn932"
        '
        'DataGridViewTextBoxColumn933
        '
        Me.DataGridViewTextBoxColumn933.HeaderText = "DataGridViewTextBoxColumn933"
        Me.DataGridViewTextBoxColumn933.Name = "DataGridViewTextBoxColumn933"
        '
        'DataGridViewTextBoxColumn934
        '
        Me.DataGridViewTextBoxColumn934.HeaderText = "DataGridViewTextBoxColumn934"
        Me.DataGridViewTextBoxColumn934.Name = "DataGridViewTextBoxColumn934"
        '
        'DataGridViewTextBoxColumn935
        '
        Me.DataGridViewTextBoxColumn935.HeaderText = "DataGridViewTextBoxColumn935"
        Me.DataGridViewTextBoxColumn935.Name = "DataGridViewTextBoxColumn935"
        '
        'DataGridViewTextBoxColumn936
        '
        Me.DataGridViewTextBoxColumn936.HeaderText = "DataGridViewTextBoxColumn936"
        Me.DataGridViewTextBoxColumn936.Name = "DataGridViewTextBoxColumn936"
        '
        'DataGridViewTextBoxColumn937
        '
        Me.DataGridViewTextBoxColumn937.HeaderText = "DataGridViewTextBoxColumn937"
        Me.DataGridViewTextBoxColumn937.Name = "DataGridViewTextBoxColumn937"
        '
        'DataGridViewTextBoxColumn938
        '
        Me.DataGridViewTextBoxColumn938.HeaderText = "DataGridViewTextBoxColumn938"
        Me.DataGridViewTextBoxColumn938.Name = "DataGridViewTextBoxColumn938"
        '
        'DataGridViewTextBoxColumn939
        '
        Me.DataGridViewTextBoxColumn939.HeaderText = "DataGridViewTextBoxColumn939"
        Me.DataGridViewTextBoxColumn939.Name = "DataGridViewTextBoxColumn939"
        '
        'DataGridViewTextBoxColumn940
        '
        Me.DataGridViewTextBoxColumn940.HeaderText = "DataGridViewTextBoxColumn940"
        Me.DataGridViewTextBoxColumn940.Name = "DataGridViewTextBoxColumn940"
        '
        'DataGridViewTextBoxColumn941
        '
        Me.DataGridViewTextBoxColumn941.HeaderText = "DataGridViewTextBoxColumn941"
        Me.DataGridViewTextBoxColumn941.Name = "DataGridViewTextBoxColumn941"
        '
        'DataGridViewTextBoxColumn942
        '
        Me.DataGridViewTextBoxColumn942.HeaderText = "DataGridViewTextBoxColumn942"
        Me.DataGridViewTextBoxColumn942.Name = "DataGridViewTextBoxColumn942"
        '
        'DataGridViewTextBoxColumn943
        '
        Me.DataGridViewTextBoxColumn943.HeaderText = "DataGridViewTextBoxColumn943"
        Me.DataGridViewTextBoxColumn943.Name = "DataGridViewTextBoxColumn943"
        '
        'DataGridViewTextBoxColumn944
        '
        Me.DataGridViewTextBoxColumn944.HeaderText = "DataGridViewTextBoxColumn944"
        Me.DataGridViewTextBoxColumn944.Name = "DataGridViewTextBoxColumn944"
        '
        'DataGridViewTextBoxColumn945
        '
        Me.DataGridViewTextBoxColumn945.HeaderText = "DataGridViewTextBoxColumn945"
        Me.DataGridViewTextBoxColumn945.Name = "DataGridViewTextBoxColumn945"
        '
        'DataGridViewTextBoxColumn946
        '
        Me.DataGridViewTextBoxColumn946.HeaderText = "DataGridViewTextBoxColumn946"
        Me.DataGridViewTextBoxColumn946.Name = "DataGridViewTextBoxColumn946"
        '
        'DataGridViewTextBoxColumn947
        '
        Me.DataGridViewTextBoxColumn947.HeaderText = "DataGridViewTextBoxColumn947"
        Me.DataGridViewTextBoxColumn947.Name = "DataGridViewTextBoxColumn947"
        '
        'DataGridViewTextBoxColumn948
        '
        Me.DataGridViewTextBoxColumn948.HeaderText = "DataGridViewTextBoxColumn948"
        Me.DataGridViewTextBoxColumn948.Name = "DataGridViewTextBoxColumn948"
        '
        'DataGridViewTextBoxColumn949
        '
        Me.DataGridViewTextBoxColumn949.HeaderText = "DataGridViewTextBoxColumn949"
        Me.DataGridViewTextBoxColumn949.Name = "DataGridViewTextBoxColumn949"
        '
        'DataGridViewTextBoxColumn950
        '
        Me.DataGridViewTextBoxColumn950.HeaderText = "DataGridViewTextBoxColumn950"
        Me.DataGridViewTextBoxColumn950.Name = "DataGridViewTextBoxColumn950"
        '
        'DataGridViewTextBoxColumn951
        '
        Me.DataGridViewTextBoxColumn951.HeaderText = "DataGridViewTextBoxColumn951"
        Me.DataGridViewTextBoxColumn951.Name = "DataGridViewTextBoxColumn951"
        '
        'DataGridViewTextBoxColumn952
        '
        Me.DataGridViewTextBoxColumn952.HeaderText = "DataGridViewTextBoxColumn952"
        Me.DataGridViewTextBoxColumn952.Name = "DataGridViewTextBoxColumn952"
        '
        'DataGridViewTextBoxColumn953
        '
        Me.DataGridViewTextBoxColumn953.HeaderText = "DataGridViewTextBoxColumn953"
        Me.DataGridViewTextBoxColumn953.Name = "DataGridViewTextBoxColumn953"
        '
        'DataGridViewTextBoxColumn954
        '
        Me.DataGridViewTextBoxColumn954.HeaderText = "DataGridViewTextBoxColumn954"
        Me.DataGridViewTextBoxColumn954.Name = "DataGridViewTextBoxColumn954"
        '
        'DataGridViewTextBoxColumn955
        '
        Me.DataGridViewTextBoxColumn955.HeaderText = "DataGridViewTextBoxColumn955"
        Me.DataGridViewTextBoxColumn955.Name = "DataGridViewTextBoxColumn955"
        '
        'DataGridViewTextBoxColumn956
        '
        Me.DataGridViewTextBoxColumn956.HeaderText = "DataGridViewTextBoxColumn956"
        Me.DataGridViewTextBoxColumn956.Name = "DataGridViewTextBoxColumn956"
        '
        'DataGridViewTextBoxColumn957
        '
        Me.DataGridViewTextBoxColumn957.HeaderText = "DataGridViewTextBoxColumn957"
        Me.DataGridViewTextBoxColumn957.Name = "DataGridViewTextBoxColumn957"
        '
        'DataGridViewTextBoxColumn958
        '
        Me.DataGridViewTextBoxColumn958.HeaderText = "DataGridViewTextBoxColumn958"
        Me.DataGridViewTextBoxColumn958.Name = "DataGridViewTextBoxColumn958"
        '
        'DataGridViewTextBoxColumn959
        '
        Me.DataGridViewTextBoxColumn959.HeaderText = "DataGridViewTextBoxColumn959"
        Me.DataGridViewTextBoxColumn959.Name = "DataGridViewTextBoxColumn959"
        '
        'DataGridViewTextBoxColumn960
        '
        Me.DataGridViewTextBoxColumn960.HeaderText = "DataGridViewTextBoxColumn960"
        Me.DataGridViewTextBoxColumn960.Name = "DataGridViewTextBoxColumn960"
        '
        'DataGridViewTextBoxColumn961
        '
        Me.DataGridViewTextBoxColumn961.HeaderText = "DataGridViewTextBoxColumn961"
        Me.DataGridViewTextBoxColumn961.Name = "DataGridViewTextBoxColumn961"
        '
        'DataGridViewTextBoxColumn962
        '
        Me.DataGridViewTextBoxColumn962.HeaderText = "DataGridViewTextBoxColumn962"
        Me.DataGridViewTextBoxColumn962.Name = "DataGridViewTextBoxColumn962"
        '
        'DataGridViewTextBoxColumn963
        '
        Me.DataGridViewTextBoxColumn963.HeaderText = "DataGridViewTextBoxColumn963"
        Me.DataGridViewTextBoxColumn963.Name = "DataGridViewTextBoxColumn963"
        '
        'DataGridViewTextBoxColumn964
        '
        Me.DataGridViewTextBoxColumn964.HeaderText = "DataGridViewTextBoxColumn964"
        Me.DataGridViewTextBoxColumn964.Name = "DataGridViewTextBoxColumn964"
        '
        'DataGridViewTextBoxColumn965
        '
        Me.DataGridViewTextBoxColumn965.HeaderText = "DataGridViewTextBoxColumn965"
        Me.DataGridViewTextBoxColumn965.Name = "DataGridViewTextBoxColumn965"
        '
        'DataGridViewTextBoxColumn966
        '
        Me.DataGridViewTextBoxColumn966.HeaderText = "DataGridViewTextBoxColumn966"
        Me.DataGridViewTextBoxColumn966.Name = "DataGridViewTextBoxColumn966"
        '
        'DataGridViewTextBoxColumn967
        '
        Me.DataGridViewTextBoxColumn967.HeaderText = "DataGridViewTextBoxColumn967"
        Me.DataGridViewTextBoxColumn967.Name = "DataGridViewTextBoxColumn967"
        '
        'DataGridViewTextBoxColumn968
        '
        Me.DataGridViewTextBoxColumn968.HeaderText = "DataGridViewTextBoxColumn968"
        Me.DataGridViewTextBoxColumn968.Name = "DataGridViewTextBoxColumn968"
        '
        'DataGridViewTextBoxColumn969
        '
        Me.DataGridViewTextBoxColumn969.HeaderText = "DataGridViewTextBoxColumn969"
        Me.DataGridViewTextBoxColumn969.Name = "DataGridViewTextBoxColumn969"
        '
        'DataGridViewTextBoxColumn970
        '
        Me.DataGridViewTextBoxColumn970.HeaderText = "DataGridViewTextBoxColumn970"
        Me.DataGridViewTextBoxColumn970.Name = "DataGridViewTextBoxColumn970"
        '
        'DataGridViewTextBoxColumn971
        '
        Me.DataGridViewTextBoxColumn971.HeaderText = "DataGridViewTextBoxColumn971"
        Me.DataGridViewTextBoxColumn971.Name = "DataGridViewTextBoxColumn971"
        '
        'DataGridViewTextBoxColumn972
        '
        Me.DataGridViewTextBoxColumn972.HeaderText = "DataGridViewTextBoxColumn972"
        Me.DataGridViewTextBoxColumn972.Name = "DataGridViewTextBoxColumn972"
        '
        'DataGridViewTextBoxColumn973
        '
        Me.DataGridViewTextBoxColumn973.HeaderText = "DataGridViewTextBoxColumn973"
        Me.DataGridViewTextBoxColumn973.Name = "DataGridViewTextBoxColumn973"
        '
        'DataGridViewTextBoxColumn974
        '
        Me.DataGridViewTextBoxColumn974.HeaderText = "DataGridViewTextBoxColumn974"
        Me.DataGridViewTextBoxColumn974.Name = "DataGridViewTextBoxColumn974"
        '
        'DataGridViewTextBoxColumn975
        '
        Me.DataGridViewTextBoxColumn975.HeaderText = "DataGridViewTextBoxColumn975"
        Me.DataGridViewTextBoxColumn975.Name = "DataGridViewTextBoxColumn975"
        '
        'DataGridViewTextBoxColumn976
        '
        Me.DataGridViewTextBoxColumn976.HeaderText = "DataGridViewTextBoxColumn976"
        Me.DataGridViewTextBoxColumn976.Name = "DataGridViewTextBoxColumn976"
        '
        'DataGridViewTextBoxColumn977
        '
        Me.DataGridViewTextBoxColumn977.HeaderText = "DataGridViewTextBoxColumn977"
        Me.DataGridViewTextBoxColumn977.Name = "DataGridViewTextBoxColumn977"
        '
        'DataGridViewTextBoxColumn978
        '
        Me.DataGridViewTextBoxColumn978.HeaderText = "DataGridViewTextBoxColumn978"
        Me.DataGridViewTextBoxColumn978.Name = "DataGridViewTextBoxColumn978"
        '
        'DataGridViewTextBoxColumn979
        '
        Me.DataGridViewTextBoxColumn979.HeaderText = "DataGridViewTextBoxColumn979"
        Me.DataGridViewTextBoxColumn979.Name = "DataGridViewTextBoxColumn979"
        '
        'DataGridViewTextBoxColumn980
        '
        Me.DataGridViewTextBoxColumn980.HeaderText = "DataGridViewTextBoxColumn980"
        Me.DataGridViewTextBoxColumn980.Name = "DataGridViewTextBoxColumn980"
        '
        'DataGridViewTextBoxColumn981
        '
        Me.DataGridViewTextBoxColumn981.HeaderText = "DataGridViewTextBoxColumn981"
        Me.DataGridViewTextBoxColumn981.Name = "DataGridViewTextBoxColumn981"
        '
        'DataGridViewTextBoxColumn982
        '
        Me.DataGridViewTextBoxColumn982.HeaderText = "DataGridViewTextBoxColumn982"
        Me.DataGridViewTextBoxColumn982.Name = "DataGridViewTextBoxColumn982"
        '
        'DataGridViewTextBoxColumn983
        '
        Me.DataGridViewTextBoxColumn983.HeaderText = "DataGridViewTextBoxColumn983"
        Me.DataGridViewTextBoxColumn983.Name = "DataGridViewTextBoxColumn983"
        '
        'DataGridViewTextBoxColumn984
        '
        Me.DataGridViewTextBoxColumn984.HeaderText = "DataGridViewTextBoxColumn984"
        Me.DataGridViewTextBoxColumn984.Name = "DataGridViewTextBoxColumn984"
        '
        'DataGridViewTextBoxColumn985
        '
        Me.DataGridViewTextBoxColumn985.HeaderText = "DataGridViewTextBoxColumn985"
        Me.DataGridViewTextBoxColumn985.Name = "DataGridViewTextBoxColumn985"
        '
        'DataGridViewTextBoxColumn704
        '
        Me.DataGridViewTextBoxColumn704.DataPropertyName = "PlanAdi"
        Me.DataGridViewTextBoxColumn704.HeaderText = "PlanAdi"
        Me.DataGridViewTextBoxColumn704.Name = "DataGridViewTextBoxColumn704"
        '
        'DataGridViewTextBoxColumn705
        '
        Me.DataGridViewTextBoxColumn705.DataPropertyName = "s1s"
        Me.DataGridViewTextBoxColumn705.HeaderText = "s1s"
        Me.DataGridViewTextBoxColumn705.Name = "DataGridViewTextBoxColumn705"
        '
        'DataGridViewTextBoxColumn706
        '
        Me.DataGridViewTextBoxColumn706.DataPropertyName = "s2s"
        Me.DataGridViewTextBoxColumn706.HeaderText = "s2s"
        Me.DataGridViewTextBoxColumn706.Name = "DataGridViewTextBoxColumn706"
        '
        'DataGridViewTextBoxColumn707
        '
        Me.DataGridViewTextBoxColumn707.DataPropertyName = "s3s"
        Me.DataGridViewTextBoxColumn707.HeaderText = "s3s"
        Me.DataGridViewTextBoxColumn707.Name = "DataGridViewTextBoxColumn707"
        '
        'DataGridViewTextBoxColumn708
        '
        Me.DataGridViewTextBoxColumn708.DataPropertyName = "s4s"
        Me.DataGridViewTextBoxColumn708.HeaderText = "s4s"
        Me.DataGridViewTextBoxColumn708.Name = "DataGridViewTextBoxColumn708"
        '
        'DataGridViewTextBoxColumn709
        '
        Me.DataGridViewTextBoxColumn709.DataPropertyName = "s5s"
        Me.DataGridViewTextBoxColumn709.HeaderText = "s5s"
        Me.DataGridViewTextBoxColumn709.Name = "DataGridViewTextBoxColumn709"
        '
        'DataGridViewTextBoxColumn710
        '
        Me.DataGridViewTextBoxColumn710.DataPropertyName = "s6s"
        Me.DataGridViewTextBoxColumn710.HeaderText = "s6s"
        Me.DataGridViewTextBoxColumn710.Name = "DataGridViewTextBoxColumn710"
        '
        'DataGridViewTextBoxColumn711
        '
        Me.DataGridViewTextBoxColumn711.DataPropertyName = "s7s"
        Me.DataGridViewTextBoxColumn711.HeaderText = "s7s"
        Me.DataGridViewTextBoxColumn711.Name = "DataGridViewTextBoxColumn711"
        '
        'DataGridViewTextBoxColumn712
        '
        Me.DataGridViewTextBoxColumn712.DataPropertyName = "s8s"
        Me.DataGridViewTextBoxColumn712.HeaderText = "s8s"
        Me.DataGridViewTextBoxColumn712.Name = "DataGridViewTextBoxColumn712"
        '
        'DataGridViewTextBoxColumn713
        '
        Me.DataGridViewTextBoxColumn713.DataPropertyName = "s9s"
        Me.DataGridViewTextBoxColumn713.HeaderText = "s9s"
        Me.DataGridViewTextBoxColumn713.Name = "DataGridViewTextBoxColumn713"
        '
        'DataGridViewTextBoxColumn714
        '
        Me.DataGridViewTextBoxColumn714.DataPropertyName = "s10s"
        Me.DataGridViewTextBoxColumn714.HeaderText = "s10s"
        Me.DataGridViewTextBoxColumn714.Name = "DataGridViewTextBoxColumn714"
        '
        'DataGridViewTextBoxColumn715
        '
        Me.DataGridViewTextBoxColumn715.DataPropertyName = "s11s"
        Me.DataGridViewTextBoxColumn715.HeaderText = "s11s"
        Me.DataGridViewTextBoxColumn715.Name = "DataGridViewTextBoxColumn715"
        '
        'DataGridViewTextBoxColumn716
        '
        Me.DataGridViewTextBoxColumn716.DataPropertyName = "s12s"
        Me.DataGridViewTextBoxColumn716.HeaderText = "s12s"
        Me.DataGridViewTextBoxColumn716.Name = "DataGridViewTextBoxColumn716"
        '
        'DataGridViewTextBoxColumn717
        '
        Me.DataGridViewTextBoxColumn717.DataPropertyName = "s13s"
        Me.DataGridViewTextBoxColumn717.HeaderText = "s13s"
        Me.DataGridViewTextBoxColumn717.Name = "DataGridViewTextBoxColumn717"
        '
        'DataGridViewTextBoxColumn718
        '
        Me.DataGridViewTextBoxColumn718.DataPropertyName = "s14s"
        Me.DataGridViewTextBoxColumn718.HeaderText = "s14s"
        Me.DataGridViewTextBoxColumn718.Name = "DataGridViewTextBoxColumn718"
        '
        'DataGridViewTextBoxColumn719
        '
        Me.DataGridViewTextBoxColumn719.DataPropertyName = "s15s"
        Me.DataGridViewTextBoxColumn719.HeaderText = "s15s"
        Me.DataGridViewTextBoxColumn719.Name = "DataGridViewTextBoxColumn719"
        '
        'DataGridViewTextBoxColumn720
        '
        Me.DataGridViewTextBoxColumn720.DataPropertyName = "s16s"
        Me.DataGridViewTextBoxColumn720.HeaderText = "s16s"
        Me.DataGridViewTextBoxColumn720.Name = "DataGridViewTextBoxColumn720"
        '
        'DataGridViewTextBoxColumn721
        '
        Me.DataGridViewTextBoxColumn721.DataPropertyName = "s17s"
        Me.DataGridViewTextBoxColumn721.HeaderText = "s17s"
        Me.DataGridViewTextBoxColumn721.Name = "DataGridViewTextBoxColumn721"
        '
        'DataGridViewTextBoxColumn722
        '
        Me.DataGridViewTextBoxColumn722.DataPropertyName = "s18s"
        Me.DataGridViewTextBoxColumn722.HeaderText = "s18s"
        Me.DataGridViewTextBoxColumn722.Name = "DataGridViewTextBoxColumn722"
        '
        'DataGridViewTextBoxColumn723
        '
        Me.DataGridViewTextBoxColumn723.DataPropertyName = "s19s"
        Me.DataGridViewTextBoxColumn723.HeaderText = "s19s"
        Me.DataGridViewTextBoxColumn723.Name = "DataGridViewTextBoxColumn723"
        '
        'DataGridViewTextBoxColumn724
        '
        Me.DataGridViewTextBoxColumn724.DataPropertyName = "s20s"
        Me.DataGridViewTextBoxColumn724.HeaderText = "s20s"
        Me.DataGridViewTextBoxColumn724.Name = "DataGridViewTextBoxColumn724"
        '
        'DataGridViewTextBoxColumn725
        '
        Me.DataGridViewTextBoxColumn725.DataPropertyName = "s21s"
        Me.DataGridViewTextBoxColumn725.HeaderText = "s21s"
        Me.DataGridViewTextBoxColumn725.Name = "DataGridViewTextBoxColumn725"
        '
        'DataGridViewTextBoxColumn726
        '
        Me.DataGridViewTextBoxColumn726.DataPropertyName = "s22s"
        Me.DataGridViewTextBoxColumn726.HeaderText = "s22s"
        Me.DataGridViewTextBoxColumn726.Name = "DataGridViewTextBoxColumn726"
        '
        'DataGridViewTextBoxColumn727
        '
        Me.DataGridViewTextBoxColumn727.DataPropertyName = "s23s"
        Me.DataGridViewTextBoxColumn727.HeaderText = "s23s"
        Me.DataGridViewTextBoxColumn727.Name = "DataGridViewTextBoxColumn727"
        '
        'DataGridViewTextBoxColumn728
        '
        Me.DataGridViewTextBoxColumn728.DataPropertyName = "s24s"
        Me.DataGridViewTextBoxColumn728.HeaderText = "s24s"
        Me.DataGridViewTextBoxColumn728.Name = "DataGridViewTextBoxColumn728"
        '
        'DataGridViewTextBoxColumn729
        '
        Me.DataGridViewTextBoxColumn729.DataPropertyName = "s25s"
        Me.DataGridViewTextBoxColumn729.HeaderText = "s25s"
        Me.DataGridViewTextBoxColumn729.Name = "DataGridViewTextBoxColumn729"
        '
        'DataGridViewTextBoxColumn730
        '
        Me.DataGridViewTextBoxColumn730.DataPropertyName = "s26s"
        Me.DataGridViewTextBoxColumn730.HeaderText = "s26s"
        Me.DataGridViewTextBoxColumn730.Name = "DataGridViewTextBoxColumn730"
        '
        'DataGridViewTextBoxColumn731
        '
        Me.DataGridViewTextBoxColumn731.DataPropertyName = "s27s"
        Me.DataGridViewTextBoxColumn731.HeaderText = "s27s"
        Me.DataGridViewTextBoxColumn731.Name = "DataGridViewTextBoxColumn731"
        '
        'DataGridViewTextBoxColumn732
        '
        Me.DataGridViewTextBoxColumn732.DataPropertyName = "s28s"
        Me.DataGridViewTextBoxColumn732.HeaderText = "s28s"
        Me.DataGridViewTextBoxColumn732.Name = "DataGridViewTextBoxColumn732"
        '
        'DataGridViewTextBoxColumn733
        '
        Me.DataGridViewTextBoxColumn733.DataPropertyName = "s29s"
        Me.DataGridViewTextBoxColumn733.HeaderText = "s29s"
        Me.DataGridViewTextBoxColumn733.Name = "DataGridViewTextBoxColumn733"
        '
        'DataGridViewTextBoxColumn734
        '
        Me.DataGridViewTextBoxColumn734.DataPropertyName = "s30s"
        Me.DataGridViewTextBoxColumn734.HeaderText = "s30s"
        Me.DataGridViewTextBoxColumn734.Name = "DataGridViewTextBoxColumn734"
        '
        'DataGridViewTextBoxColumn735
        '
        Me.DataGridViewTextBoxColumn735.DataPropertyName = "s31s"
        Me.DataGridViewTextBoxColumn735.HeaderText = "s31s"
        Me.DataGridViewTextBoxColumn735.Name = "DataGridViewTextBoxColumn735"
        '
        'DataGridViewTextBoxColumn736
        '
        Me.DataGridViewTextBoxColumn736.DataPropertyName = "s32s"
        Me.DataGridViewTextBoxColumn736.HeaderText = "s32s"
        Me.DataGridViewTextBoxColumn736.Name = "DataGridViewTextBoxColumn736"
        '
        'DataGridViewTextBoxColumn737
        '
        Me.DataGridViewTextBoxColumn737.DataPropertyName = "s33s"
        Me.DataGridViewTextBoxColumn737.HeaderText = "s33s"
        Me.DataGridViewTextBoxColumn737.Name = "DataGridViewTextBoxColumn737"
        '
        'DataGridViewTextBoxColumn738
        '
        Me.DataGridViewTextBoxColumn738.DataPropertyName = "s34s"
        Me.DataGridViewTextBoxColumn738.HeaderText = "s34s"
        Me.DataGridViewTextBoxColumn738.Name = "DataGridViewTextBoxColumn738"
        '
        'DataGridViewTextBoxColumn739
        '
        Me.DataGridViewTextBoxColumn739.DataPropertyName = "s35s"
        Me.DataGridViewTextBoxColumn739.HeaderText = "s35s"
        Me.DataGridViewTextBoxColumn739.Name = "DataGridViewTextBoxColumn739"
        '
        'DataGridViewTextBoxColumn740
        '
        Me.DataGridViewTextBoxColumn740.DataPropertyName = "s36s"
        Me.DataGridViewTextBoxColumn740.HeaderText = "s36s"
        Me.DataGridViewTextBoxColumn740.Name = "DataGridViewTextBoxColumn740"
        '
        'DataGridViewTextBoxColumn741
        '
        Me.DataGridViewTextBoxColumn741.DataPropertyName = "s37s"
        Me.DataGridViewTextBoxColumn741.HeaderText = "s37s"
        Me.DataGridViewTextBoxColumn741.Name = "DataGridViewTextBoxColumn741"
        '
        'DataGridViewTextBoxColumn742
        '
        Me.DataGridViewTextBoxColumn742.DataPropertyName = "s38s"
        Me.DataGridViewTextBoxColumn742.HeaderText = "s38s"
        Me.DataGridViewTextBoxColumn742.Name = "DataGridViewTextBoxColumn742"
        '
        'DataGridViewTextBoxColumn743
        '
        Me.DataGridViewTextBoxColumn743.DataPropertyName = "s39s"
        Me.DataGridViewTextBoxColumn743.HeaderText = "s39s"
        Me.DataGridViewTextBoxColumn743.Name = "DataGridViewTextBoxColumn743"
        '
        'DataGridViewTextBoxColumn744
        '
        Me.DataGridViewTextBoxColumn744.DataPropertyName = "s40s"
        Me.DataGridViewTextBoxColumn744.HeaderText = "s40s"
        Me.DataGridViewTextBoxColumn744.Name = "DataGridViewTextBoxColumn744"
        '
        'DataGridViewTextBoxColumn745
        '
        Me.DataGridViewTextBoxColumn745.DataPropertyName = "s41s"
        Me.DataGridViewTextBoxColumn745.HeaderText = "s41s"
        Me.DataGridViewTextBoxColumn745.Name = "DataGridViewTextBoxColumn745"
        '
        'DataGridViewTextBoxColumn746
        '
        Me.DataGridViewTextBoxColumn746.DataPropertyName = "s42s"
        Me.DataGridViewTextBoxColumn746.HeaderText = "s42s"
        Me.DataGridViewTextBoxColumn746.Name = "DataGridViewTextBoxColumn746"
        '
        'DataGridViewTextBoxColumn747
        '
        Me.DataGridViewTextBoxColumn747.DataPropertyName = "s43s"
        Me.DataGridViewTextBoxColumn747.HeaderText = "s43s"
        Me.DataGridViewTextBoxColumn747.Name = "DataGridViewTextBoxColumn747"
        '
        'DataGridViewTextBoxColumn748
        '
        Me.DataGridViewTextBoxColumn748.DataPropertyName = "s44s"
        Me.DataGridViewTextBoxColumn748.HeaderText = "s44s"
        Me.DataGridViewTextBoxColumn748.Name = "DataGridViewTextBoxColumn748"
        '
        'DataGridViewTextBoxColumn749
        '
        Me.DataGridViewTextBoxColumn749.DataPropertyName = "s45s"
        Me.DataGridViewTextBoxColumn749.HeaderText = "s45s"
        Me.DataGridViewTextBoxColumn749.Name = "DataGridViewTextBoxColumn749"
        '
        'DataGridViewTextBoxColumn750
        '
        Me.DataGridViewTextBoxColumn750.DataPropertyName = "s46s"
        Me.DataGridViewTextBoxColumn750.HeaderText = "s46s"
        Me.DataGridViewTextBoxColumn750.Name = "DataGridViewTextBoxColumn750"
        '
        'DataGridViewTextBoxColumn751
        '
        Me.DataGridViewTextBoxColumn751.DataPropertyName = "s47s"
        Me.DataGridViewTextBoxColumn751.HeaderText = "s47s"
        Me.DataGridViewTextBoxColumn751.Name = "DataGridViewTextBoxColumn751"
        '
        'DataGridViewTextBoxColumn752
        '
        Me.DataGridViewTextBoxColumn752.DataPropertyName = "s48s"
        Me.DataGridViewTextBoxColumn752.HeaderText = "s48s"
        Me.DataGridViewTextBoxColumn752.Name = "DataGridViewTextBoxColumn752"
        '
        'DataGridViewTextBoxColumn753
        '
        Me.DataGridViewTextBoxColumn753.DataPropertyName = "s49s"
        Me.DataGridViewTextBoxColumn753.HeaderText = "s49s"
        Me.DataGridViewTextBoxColumn753.Name = "DataGridViewTextBoxColumn753"
        '
        'DataGridViewTextBoxColumn754
        '
        Me.DataGridViewTextBoxColumn754.DataPropertyName = "s50s"
        Me.DataGridViewTextBoxColumn754.HeaderText = "s50s"
        Me.DataGridViewTextBoxColumn754.Name = "DataGridViewTextBoxColumn754"
        '
        'DataGridViewTextBoxColumn755
        '
        Me.DataGridViewTextBoxColumn755.DataPropertyName = "s51s"
        Me.DataGridViewTextBoxColumn755.HeaderText = "s51s"
        Me.DataGridViewTextBoxColumn755.Name = "DataGridViewTextBoxColumn755"
        '
        'DataGridViewTextBoxColumn756
        '
        Me.DataGridViewTextBoxColumn756.DataPropertyName = "s52s"
        Me.DataGridViewTextBoxColumn756.HeaderText = "s52s"
        Me.DataGridViewTextBoxColumn756.Name = "DataGridViewTextBoxColumn756"
        '
        'DataGridViewTextBoxColumn757
        '
        Me.DataGridViewTextBoxColumn757.DataPropertyName = "s53s"
        Me.DataGridViewTextBoxColumn757.HeaderText = "s53s"
        Me.DataGridViewTextBoxColumn757.Name = "DataGridViewTextBoxColumn757"
        '
        'DataGridViewTextBoxColumn758
        '
        Me.DataGridViewTextBoxColumn758.DataPropertyName = "s54s"
        Me.DataGridViewTextBoxColumn758.HeaderText = "s54s"
        Me.DataGridViewTextBoxColumn758.Name = "DataGridViewTextBoxColumn758"
        '
        'DataGridViewTextBoxColumn759
        '
        Me.DataGridViewTextBoxColumn759.DataPropertyName = "s55s"
        Me.DataGridViewTextBoxColumn759.HeaderText = "s55s"
        Me.DataGridViewTextBoxColumn759.Name = "DataGridViewTextBoxColumn759"
        '
        'DataGridViewTextBoxColumn760
        '
        Me.DataGridViewTextBoxColumn760.DataPropertyName = "s56s"
        Me.DataGridViewTextBoxColumn760.HeaderText = "s56s"
        Me.DataGridViewTextBoxColumn760.Name = "DataGridViewTextBoxColumn760"
        '
        'DataGridViewTextBoxColumn761
        '
        Me.DataGridViewTextBoxColumn761.DataPropertyName = "s57s"
        Me.DataGridViewTextBoxColumn761.HeaderText = "s57s"
        Me.DataGridViewTextBoxColumn761.Name = "DataGridViewTextBoxColumn761"
        '
        'DataGridViewTextBoxColumn762
        '
        Me.DataGridViewTextBoxColumn762.DataPropertyName = "s58s"
        Me.DataGridViewTextBoxColumn762.HeaderText = "s58s"
        Me.DataGridViewTextBoxColumn762.Name = "DataGridViewTextBoxColumn762"
        '
        'DataGridViewTextBoxColumn763
        '
        Me.DataGridViewTextBoxColumn763.DataPropertyName = "s59s"
        Me.DataGridViewTextBoxColumn763.HeaderText = "s59s"
        Me.DataGridViewTextBoxColumn763.Name = "DataGridViewTextBoxColumn763"
        '
        'DataGridViewTextBoxColumn764
        '
        Me.DataGridViewTextBoxColumn764.DataPropertyName = "s60s"
        Me.DataGridViewTextBoxColumn764.HeaderText = "s60s"
        Me.DataGridViewTextBoxColumn764.Name = "DataGridViewTextBoxColumn764"
        '
        'DataGridViewTextBoxColumn765
        '
        Me.DataGridViewTextBoxColumn765.DataPropertyName = "s61s"
        Me.DataGridViewTextBoxColumn765.HeaderText = "s61s"
        Me.DataGridViewTextBoxColumn765.Name = "DataGridViewTextBoxColumn765"
        '
        'DataGridViewTextBoxColumn766
        '
        Me.DataGridViewTextBoxColumn766.DataPropertyName = "s62s"
        Me.DataGridViewTextBoxColumn766.HeaderText = "s62s"
        Me.DataGridViewTextBoxColumn766.Name = "DataGridViewTextBoxColumn766"
        '
        'DataGridViewTextBoxColumn767
        '
        Me.DataGridViewTextBoxColumn767.DataPropertyName = "s63s"
        Me.DataGridViewTextBoxColumn767.HeaderText = "s63s"
        Me.DataGridViewTextBoxColumn767.Name = "DataGridViewTextBoxColumn767"
        '
        'DataGridViewTextBoxColumn768
        '
        Me.DataGridViewTextBoxColumn768.DataPropertyName = "s64s"
        Me.DataGridViewTextBoxColumn768.HeaderText = "s64s"
        Me.DataGridViewTextBoxColumn768.Name = "DataGridViewTextBoxColumn768"
        '
        'DataGridViewTextBoxColumn769
        '
        Me.DataGridViewTextBoxColumn769.DataPropertyName = "s65s"
        Me.DataGridViewTextBoxColumn769.HeaderText = "s65s"
        Me.DataGridViewTextBoxColumn769.Name = "DataGridViewTextBoxColumn769"
        '
        'DataGridViewTextBoxColumn770
        '
        Me.DataGridViewTextBoxColumn770.DataPropertyName = "s66s"
        Me.DataGridViewTextBoxColumn770.HeaderText = "s66s"
        Me.DataGridViewTextBoxColumn770.Name = "DataGridViewTextBoxColumn770"
        '
        'DataGridViewTextBoxColumn771
        '
        Me.DataGridViewTextBoxColumn771.DataPropertyName = "s67s"
        Me.DataGridViewTextBoxColumn771.HeaderText = "s67s"
        Me.DataGridViewTextBoxColumn771.Name = "DataGridViewTextBoxColumn771"
        '
        'DataGridViewTextBoxColumn772
        '
        Me.DataGridViewTextBoxColumn772.DataPropertyName = "s68s"
        Me.DataGridViewTextBoxColumn772.HeaderText = "s68s"
        Me.DataGridViewTextBoxColumn772.Name = "DataGridViewTextBoxColumn772"
        '
        'DataGridViewTextBoxColumn773
        '
        Me.DataGridViewTextBoxColumn773.DataPropertyName = "s69s"
        Me.DataGridViewTextBoxColumn773.HeaderText = "s69s"
        Me.DataGridViewTextBoxColumn773.Name = "DataGridViewTextBoxColumn773"
        '
        'DataGridViewTextBoxColumn774
        '
        Me.DataGridViewTextBoxColumn774.DataPropertyName = "s70s"
        Me.DataGridViewTextBoxColumn774.HeaderText = "s70s"
        Me.DataGridViewTextBoxColumn774.Name = "DataGridViewTextBoxColumn774"
        '
        'DataGridViewTextBoxColumn775
        '
        Me.DataGridViewTextBoxColumn775.DataPropertyName = "s71s"
        Me.DataGridViewTextBoxColumn775.HeaderText = "s71s"
        Me.DataGridViewTextBoxColumn775.Name = "DataGridViewTextBoxColumn775"
        '
        'DataGridViewTextBoxColumn776
        '
        Me.DataGridViewTextBoxColumn776.DataPropertyName = "s72s"
        Me.DataGridViewTextBoxColumn776.HeaderText = "s72s"
        Me.DataGridViewTextBoxColumn776.Name = "DataGridViewTextBoxColumn776"
        '
        'DataGridViewTextBoxColumn777
        '
        Me.DataGridViewTextBoxColumn777.DataPropertyName = "s73s"
        Me.DataGridViewTextBoxColumn777.HeaderText = "s73s"
        Me.DataGridViewTextBoxColumn777.Name = "DataGridViewTextBoxColumn777"
        '
        'DataGridViewTextBoxColumn778
        '
        Me.DataGridViewTextBoxColumn778.DataPropertyName = "s74s"
        Me.DataGridViewTextBoxColumn778.HeaderText = "s74s"
        Me.DataGridViewTextBoxColumn778.Name = "DataGridViewTextBoxColumn778"
        '
        'DataGridViewTextBoxColumn779
        '
        Me.DataGridViewTextBoxColumn779.DataPropertyName = "s75s"
        Me.DataGridViewTextBoxColumn779.HeaderText = "s75s"
        Me.DataGridViewTextBoxColumn779.Name = "DataGridViewTextBoxColumn779"
        '
        'DataGridViewTextBoxColumn780
        '
        Me.DataGridViewTextBoxColumn780.DataPropertyName = "s76s"
        Me.DataGridViewTextBoxColumn780.HeaderText = "s76s"
        Me.DataGridViewTextBoxColumn780.Name = "DataGridViewTextBoxColumn780"
        '
        'DataGridViewTextBoxColumn781
        '
        Me.DataGridViewTextBoxColumn781.DataPropertyName = "s77s"
        Me.DataGridViewTextBoxColumn781.HeaderText = "s77s"
        Me.DataGridViewTextBoxColumn781.Name = "DataGridViewTextBoxColumn781"
        '
        'DataGridViewTextBoxColumn782
        '
        Me.DataGridViewTextBoxColumn782.DataPropertyName = "s78s"
        Me.DataGridViewTextBoxColumn782.HeaderText = "s78s"
        Me.DataGridViewTextBoxColumn782.Name = "DataGridViewTextBoxColumn782"
        '
        'DataGridViewTextBoxColumn783
        '
        Me.DataGridViewTextBoxColumn783.DataPropertyName = "s79s"
        Me.DataGridViewTextBoxColumn783.HeaderText = "s79s"
        Me.DataGridViewTextBoxColumn783.Name = "DataGridViewTextBoxColumn783"
        '
        'DataGridViewTextBoxColumn784
        '
        Me.DataGridViewTextBoxColumn784.DataPropertyName = "s80s"
        Me.DataGridViewTextBoxColumn784.HeaderText = "s80s"
        Me.DataGridViewTextBoxColumn784.Name = "DataGridViewTextBoxColumn784"
        '
        'DataGridViewTextBoxColumn785
        '
        Me.DataGridViewTextBoxColumn785.DataPropertyName = "s81s"
        Me.DataGridViewTextBoxColumn785.HeaderText = "s81s"
        Me.DataGridViewTextBoxColumn785.Name = "DataGridViewTextBoxColumn785"
        '
        'DataGridViewTextBoxColumn786
        '
        Me.DataGridViewTextBoxColumn786.DataPropertyName = "s82s"
        Me.DataGridViewTextBoxColumn786.HeaderText = "s82s"
        Me.DataGridViewTextBoxColumn786.Name = "DataGridViewTextBoxColumn786"
        '
        'DataGridViewTextBoxColumn787
        '
        Me.DataGridViewTextBoxColumn787.DataPropertyName = "s83s"
        Me.DataGridViewTextBoxColumn787.HeaderText = "s83s"
        Me.DataGridViewTextBoxColumn787.Name = "DataGridViewTextBoxColumn787"
        '
        'DataGridViewTextBoxColumn788
        '
        Me.DataGridViewTextBoxColumn788.DataPropertyName = "s84s"
        Me.DataGridViewTextBoxColumn788.HeaderText = "s84s"
        Me.DataGridViewTextBoxColumn788.Name = "DataGridViewTextBoxColumn788"
        '
        'DataGridViewTextBoxColumn789
        '
        Me.DataGridViewTextBoxColumn789.DataPropertyName = "s85s"
        Me.DataGridViewTextBoxColumn789.HeaderText = "s85s"
        Me.DataGridViewTextBoxColumn789.Name = "DataGridViewTextBoxColumn789"
        '
        'DataGridViewTextBoxColumn790
        '
        Me.DataGridViewTextBoxColumn790.DataPropertyName = "s86s"
        Me.DataGridViewTextBoxColumn790.HeaderText = "s86s"
        Me.DataGridViewTextBoxColumn790.Name = "DataGridViewTextBoxColumn790"
        '
        'DataGridViewTextBoxColumn791
        '
        Me.DataGridViewTextBoxColumn791.DataPropertyName = "s87s"
        Me.DataGridViewTextBoxColumn791.HeaderText = "s87s"
        Me.DataGridViewTextBoxColumn791.Name = "DataGridViewTextBoxColumn791"
        '
        'DataGridViewTextBoxColumn792
        '
        Me.DataGridViewTextBoxColumn792.DataPropertyName = "s88s"
        Me.DataGridViewTextBoxColumn792.HeaderText = "s88s"
        Me.DataGridViewTextBoxColumn792.Name = "DataGridViewTextBoxColumn792"
        '
        'DataGridViewTextBoxColumn793
        '
        Me.DataGridViewTextBoxColumn793.DataPropertyName = "s89s"
        Me.DataGridViewTextBoxColumn793.HeaderText = "s89s"
        Me.DataGridViewTextBoxColumn793.Name = "DataGridViewTextBoxColumn793"
        '
        'DataGridViewTextBoxColumn794
        '
        Me.DataGridViewTextBoxColumn794.DataPropertyName = "s90s"
        Me.DataGridViewTextBoxColumn794.HeaderText = "s90s"
        Me.DataGridViewTextBoxColumn794.Name = "DataGridViewTextBoxColumn794"
        '
        'DataGridViewTextBoxColumn795
        '
        Me.DataGridViewTextBoxColumn795.DataPropertyName = "s91s"
        Me.DataGridViewTextBoxColumn795.HeaderText = "s91s"
        Me.DataGridViewTextBoxColumn795.Name = "DataGridViewTextBoxColumn795"
        '
        'DataGridViewTextBoxColumn796
        '
        Me.DataGridViewTextBoxColumn796.DataPropertyName = "s92s"
        Me.DataGridViewTextBoxColumn796.HeaderText = "s92s"
        Me.DataGridViewTextBoxColumn796.Name = "DataGridViewTextBoxColumn796"
        '
        'DataGridViewTextBoxColumn797
        '
        Me.DataGridViewTextBoxColumn797.DataPropertyName = "s93s"
        Me.DataGridViewTextBoxColumn797.HeaderText = "s93s"
        Me.DataGridViewTextBoxColumn797.Name = "DataGridViewTextBoxColumn797"
        '
        'DataGridViewTextBoxColumn798
        '
        Me.DataGridViewTextBoxColumn798.DataPropertyName = "s94s"
        Me.DataGridViewTextBoxColumn798.HeaderText = "s94s"
        Me.DataGridViewTextBoxColumn798.Name = "DataGridViewTextBoxColumn798"
        '
        'DataGridViewTextBoxColumn799
        '
        Me.DataGridViewTextBoxColumn799.DataPropertyName = "s95s"
        Me.DataGridViewTextBoxColumn799.HeaderText = "s95s"
        Me.DataGridViewTextBoxColumn799.Name = "DataGridViewTextBoxColumn799"
        '
        'DataGridViewTextBoxColumn800
        '
        Me.DataGridViewTextBoxColumn800.DataPropertyName = "s96s"
        Me.DataGridViewTextBoxColumn800.HeaderText = "s96s"
        Me.DataGridViewTextBoxColumn800.Name = "DataGridViewTextBoxColumn800"
        '
        'DataGridViewTextBoxColumn801
        '
        Me.DataGridViewTextBoxColumn801.DataPropertyName = "s97s"
        Me.DataGridViewTextBoxColumn801.HeaderText = "s97s"
        Me.DataGridViewTextBoxColumn801.Name = "DataGridViewTextBoxColumn801"
        '
        'DataGridViewTextBoxColumn802
        '
        Me.DataGridViewTextBoxColumn802.DataPropertyName = "s98s"
        Me.DataGridViewTextBoxColumn802.HeaderText = "s98s"
        Me.DataGridViewTextBoxColumn802.Name = "DataGridViewTextBoxColumn802"
        '
        'DataGridViewTextBoxColumn803
        '
        Me.DataGridViewTextBoxColumn803.DataPropertyName = "s99s"
        Me.DataGridViewTextBoxColumn803.HeaderText = "s99s"
        Me.DataGridViewTextBoxColumn803.Name = "DataGridViewTextBoxColumn803"
        '
        'DataGridViewTextBoxColumn804
        '
        Me.DataGridViewTextBoxColumn804.DataPropertyName = "s100s"
        Me.DataGridViewTextBoxColumn804.HeaderText = "s100s"
        Me.DataGridViewTextBoxColumn804.Name = "DataGridViewTextBoxColumn804"
        '
        'DataGridViewTextBoxColumn805
        '
        Me.DataGridViewTextBoxColumn805.DataPropertyName = "s101s"
        Me.DataGridViewTextBoxColumn805.HeaderText = "s101s"
        Me.DataGridViewTextBoxColumn805.Name = "DataGridViewTextBoxColumn805"
        '
        'DataGridViewTextBoxColumn806
        '
        Me.DataGridViewTextBoxColumn806.DataPropertyName = "s102s"
        Me.DataGridViewTextBoxColumn806.HeaderText = "s102s"
        Me.DataGridViewTextBoxColumn806.Name = "DataGridViewTextBoxColumn806"
        '
        'DataGridViewTextBoxColumn807
        '
        Me.DataGridViewTextBoxColumn807.DataPropertyName = "s103s"
        Me.DataGridViewTextBoxColumn807.HeaderText = "s103s"
        Me.DataGridViewTextBoxColumn807.Name = "DataGridViewTextBoxColumn807"
        '
        'DataGridViewTextBoxColumn808
        '
        Me.DataGridViewTextBoxColumn808.DataPropertyName = "s104s"
        Me.DataGridViewTextBoxColumn808.HeaderText = "s104s"
        Me.DataGridViewTextBoxColumn808.Name = "DataGridViewTextBoxColumn808"
        '
        'DataGridViewTextBoxColumn809
        '
        Me.DataGridViewTextBoxColumn809.DataPropertyName = "s105s"
        Me.DataGridViewTextBoxColumn809.HeaderText = "s105s"
        Me.DataGridViewTextBoxColumn809.Name = "DataGridViewTextBoxColumn809"
        '
        'DataGridViewTextBoxColumn810
        '
        Me.DataGridViewTextBoxColumn810.DataPropertyName = "s106s"
        Me.DataGridViewTextBoxColumn810.HeaderText = "s106s"
        Me.DataGridViewTextBoxColumn810.Name = "DataGridViewTextBoxColumn810"
        '
        'DataGridViewTextBoxColumn811
        '
        Me.DataGridViewTextBoxColumn811.DataPropertyName = "s107s"
        Me.DataGridViewTextBoxColumn811.HeaderText = "s107s"
        Me.DataGridViewTextBoxColumn811.Name = "DataGridViewTextBoxColumn811"
        '
        'DataGridViewTextBoxColumn812
        '
        Me.DataGridViewTextBoxColumn812.DataPropertyName = "s108s"
        Me.DataGridViewTextBoxColumn812.HeaderText = "s108s"
        Me.DataGridViewTextBoxColumn812.Name = "DataGridViewTextBoxColumn812"
        '
        'DataGridViewTextBoxColumn813
        '
        Me.DataGridViewTextBoxColumn813.DataPropertyName = "s109s"
        Me.DataGridViewTextBoxColumn813.HeaderText = "s109s"
        Me.DataGridViewTextBoxColumn813.Name = "DataGridViewTextBoxColumn813"
        '
        'DataGridViewTextBoxColumn814
        '
        Me.DataGridViewTextBoxColumn814.DataPropertyName = "s110s"
        Me.DataGridViewTextBoxColumn814.HeaderText = "s110s"
        Me.DataGridViewTextBoxColumn814.Name = "DataGridViewTextBoxColumn814"
        '
        'DataGridViewTextBoxColumn815
        '
        Me.DataGridViewTextBoxColumn815.DataPropertyName = "s111s"
        Me.DataGridViewTextBoxColumn815.HeaderText = "s111s"
        Me.DataGridViewTextBoxColumn815.Name = "DataGridViewTextBoxColumn815"
        '
        'DataGridViewTextBoxColumn816
        '
        Me.DataGridViewTextBoxColumn816.DataPropertyName = "s112s"
        Me.DataGridViewTextBoxColumn816.HeaderText = "s112s"
        Me.DataGridViewTextBoxColumn816.Name = "DataGridViewTextBoxColumn816"
        '
        'DataGridViewTextBoxColumn817
        '
        Me.DataGridViewTextBoxColumn817.DataPropertyName = "s113s"
        Me.DataGridViewTextBoxColumn817.HeaderText = "s113s"
        Me.DataGridViewTextBoxColumn817.Name = "DataGridViewTextBoxColumn817"
        '
        'DataGridViewTextBoxColumn818
        '
        Me.DataGridViewTextBoxColumn818.DataPropertyName = "s114s"
        Me.DataGridViewTextBoxColumn818.HeaderText = "s114s"
        Me.DataGridViewTextBoxColumn818.Name = "DataGridViewTextBoxColumn818"
        '
        'DataGridViewTextBoxColumn819
        '
        Me.DataGridViewTextBoxColumn819.DataPropertyName = "s115s"
        Me.DataGridViewTextBoxColumn819.HeaderText = "s115s"
        Me.DataGridViewTextBoxColumn819.Name = "DataGridViewTextBoxColumn819"
        '
        'DataGridViewTextBoxColumn820
        '
        Me.DataGridViewTextBoxColumn820.DataPropertyName = "s116s"
        Me.DataGridViewTextBoxColumn820.HeaderText = "s116s"
        Me.DataGridViewTextBoxColumn820.Name = "DataGridViewTextBoxColumn820"
        '
        'DataGridViewTextBoxColumn821
        '
        Me.DataGridViewTextBoxColumn821.DataPropertyName = "s117s"
        Me.DataGridViewTextBoxColumn821.HeaderText = "s117s"
        Me.DataGridViewTextBoxColumn821.Name = "DataGridViewTextBoxColumn821"
        '
        'DataGridViewTextBoxColumn822
        '
        Me.DataGridViewTextBoxColumn822.DataPropertyName = "s118s"
        Me.DataGridViewTextBoxColumn822.HeaderText = "s118s"
        Me.DataGridViewTextBoxColumn822.Name = "DataGridViewTextBoxColumn822"
        '
        'DataGridViewTextBoxColumn823
        '
        Me.DataGridViewTextBoxColumn823.DataPropertyName = "s119s"
        Me.DataGridViewTextBoxColumn823.HeaderText = "s119s"
        Me.DataGridViewTextBoxColumn823.Name = "DataGridViewTextBoxColumn823"
        '
        'DataGridViewTextBoxColumn824
        '
        Me.DataGridViewTextBoxColumn824.DataPropertyName = "s120s"
        Me.DataGridViewTextBoxColumn824.HeaderText = "s120s"
        Me.DataGridViewTextBoxColumn824.Name = "DataGridViewTextBoxColumn824"
        '
        'DataGridViewTextBoxColumn825
        '
        Me.DataGridViewTextBoxColumn825.DataPropertyName = "s121s"
        Me.DataGridViewTextBoxColumn825.HeaderText = "s121s"
        Me.DataGridViewTextBoxColumn825.Name = "DataGridViewTextBoxColumn825"
        '
        'DataGridViewTextBoxColumn826
        '
        Me.DataGridViewTextBoxColumn826.DataPropertyName = "s122s"
        Me.DataGridViewTextBoxColumn826.HeaderText = "s122s"
        Me.DataGridViewTextBoxColumn826.Name = "DataGridViewTextBoxColumn826"
        '
        'DataGridViewTextBoxColumn827
        '
        Me.DataGridViewTextBoxColumn827.DataPropertyName = "s123s"
        Me.DataGridViewTextBoxColumn827.HeaderText = "s123s"
        Me.DataGridViewTextBoxColumn827.Name = "DataGridViewTextBoxColumn827"
        '
        'DataGridViewTextBoxColumn828
        '
        Me.DataGridViewTextBoxColumn828.DataPropertyName = "s124s"
        Me.DataGridViewTextBoxColumn828.HeaderText = "s124s"
        Me.DataGridViewTextBoxColumn828.Name = "DataGridViewTextBoxColumn828"
        '
        'DataGridViewTextBoxColumn829
        '
        Me.DataGridViewTextBoxColumn829.DataPropertyName = "s125s"
        Me.DataGridViewTextBoxColumn829.HeaderText = "s125s"
        Me.DataGridViewTextBoxColumn829.Name = "DataGridViewTextBoxColumn829"
        '
        'DataGridViewTextBoxColumn830
        '
        Me.DataGridViewTextBoxColumn830.DataPropertyName = "s126s"
        Me.DataGridViewTextBoxColumn830.HeaderText = "s126s"
        Me.DataGridViewTextBoxColumn830.Name = "DataGridViewTextBoxColumn830"
        '
        'DataGridViewTextBoxColumn831
        '
        Me.DataGridViewTextBoxColumn831.DataPropertyName = "s127s"
        Me.DataGridViewTextBoxColumn831.HeaderText = "s127s"
        Me.DataGridViewTextBoxColumn831.Name = "DataGridViewTextBoxColumn831"
        '
        'DataGridViewTextBoxColumn832
        '
        Me.DataGridViewTextBoxColumn832.DataPropertyName = "s128s"
        Me.DataGridViewTextBoxColumn832.HeaderText = "s128s"
        Me.DataGridViewTextBoxColumn832.Name = "DataGridViewTextBoxColumn832"
        '
        'DataGridViewTextBoxColumn833
        '
        Me.DataGridViewTextBoxColumn833.DataPropertyName = "s129s"
        Me.DataGridViewTextBoxColumn833.HeaderText = "s129s"
        Me.DataGridViewTextBoxColumn833.Name = "DataGridViewTextBoxColumn833"
        '
        'DataGridViewTextBoxColumn834
        '
        Me.DataGridViewTextBoxColumn834.DataPropertyName = "s130s"
        Me.DataGridViewTextBoxColumn834.HeaderText = "s130s"
        Me.DataGridViewTextBoxColumn834.Name = "DataGridViewTextBoxColumn834"
        '
        'DataGridViewTextBoxColumn835
        '
        Me.DataGridViewTextBoxColumn835.DataPropertyName = "s131s"
        Me.DataGridViewTextBoxColumn835.HeaderText = "s131s"
        Me.DataGridViewTextBoxColumn835.Name = "DataGridViewTextBoxColumn835"
        '
        'DataGridViewTextBoxColumn836
        '
        Me.DataGridViewTextBoxColumn836.DataPropertyName = "s132s"
        Me.DataGridViewTextBoxColumn836.HeaderText = "s132s"
        Me.DataGridViewTextBoxColumn836.Name = "DataGridViewTextBoxColumn836"
        '
        'DataGridViewTextBoxColumn837
        '
        Me.DataGridViewTextBoxColumn837.DataPropertyName = "s133s"
        Me.DataGridViewTextBoxColumn837.HeaderText = "s133s"
        Me.DataGridViewTextBoxColumn837.Name = "DataGridViewTextBoxColumn837"
        '
        'DataGridViewTextBoxColumn838
        '
        Me.DataGridViewTextBoxColumn838.DataPropertyName = "s134s"
        Me.DataGridViewTextBoxColumn838.HeaderText = "s134s"
        Me.DataGridViewTextBoxColumn838.Name = "DataGridViewTextBoxColumn838"
        '
        'DataGridViewTextBoxColumn839
        '
        Me.DataGridViewTextBoxColumn839.DataPropertyName = "s135s"
        Me.DataGridViewTextBoxColumn839.HeaderText = "s135s"
        Me.DataGridViewTextBoxColumn839.Name = "DataGridViewTextBoxColumn839"
        '
        'DataGridViewTextBoxColumn840
        '
        Me.DataGridViewTextBoxColumn840.DataPropertyName = "s136s"
        Me.DataGridViewTextBoxColumn840.HeaderText = "s136s"
        Me.DataGridViewTextBoxColumn840.Name = "DataGridViewTextBoxColumn840"
        '
        'DataGridViewTextBoxColumn841
        '
        Me.DataGridViewTextBoxColumn841.DataPropertyName = "s137s"
        Me.DataGridViewTextBoxColumn841.HeaderText = "s137s"
        Me.DataGridViewTextBoxColumn841.Name = "DataGridViewTextBoxColumn841"
        '
        'DataGridViewTextBoxColumn842
        '
        Me.DataGridViewTextBoxColumn842.DataPropertyName = "s138s"
        Me.DataGridViewTextBoxColumn842.HeaderText = "s138s"
        Me.DataGridViewTextBoxColumn842.Name = "DataGridViewTextBoxColumn842"
        '
        'DataGridViewTextBoxColumn843
        '
        Me.DataGridViewTextBoxColumn843.DataPropertyName = "s139s"
        Me.DataGridViewTextBoxColumn843.HeaderText = "s139s"
        Me.DataGridViewTextBoxColumn843.Name = "DataGridViewTextBoxColumn843"
        '
        'DataGridViewTextBoxColumn844
        '
        Me.DataGridViewTextBoxColumn844.DataPropertyName = "s140s"
        Me.DataGridViewTextBoxColumn844.HeaderText = "s140s"
        Me.DataGridViewTextBoxColumn844.Name = "DataGridViewTextBoxColumn844"
        '
        'DataGridView3Column1
        '
        Me.DataGridView3Column1.HeaderText = ""
        Me.DataGridView3Column1.Name = "DataGridView3Column1"
        Me.DataGridView3Column1.Width = 30
        '
        'DataGridView3Column2
        '
        Me.DataGridView3Column2.HeaderText = "Brans"
        Me.DataGridView3Column2.Name = "DataGridView3Column2"
        Me.DataGridView3Column2.Width = 140
        '
        'DataGridView4Column1
        '
        Me.DataGridView4Column1.HeaderText = ""
        Me.DataGridView4Column1.Name = "DataGridView4Column1"
        Me.DataGridView4Column1.Width = 30
        '
        'DataGridView4Column2
        '
        Me.DataGridView4Column2.HeaderText = "Brans"
        Me.DataGridView4Column2.Name = "DataGridView4Column2"
        Me.DataGridView4Column2.Width = 140
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = False
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Soru)
        Me.Controls.Add(Me.Label232)
        Me.Controls.Add(Me.Label231)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Label268)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.PictureBox79)
        Me.Controls.Add(Me.PictureBox78)
        Me.Controls.Add(Me.PictureBox77)
        Me.Controls.Add(Me.Label210)
        Me.Controls.Add(Me.PictureBox76)
        Me.Controls.Add(Me.PictureBox75)
        Me.Controls.Add(Me.PictureBox74)
        Me.Controls.Add(Me.PictureBox73)
        Me.Controls.Add(Me.SilinenOgretmenlerDataGridView)
        Me.Controls.Add(Me.SilinenOgrencilerDataGridView)
        Me.Controls.Add(Me.Label209)
        Me.Controls.Add(Me.Label211)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Label214)
        Me.Controls.Add(Me.Label213)
        Me.Controls.Add(Me.Label212)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.DataGridView6)
        Me.Controls.Add(Me.Label278)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.Label276)
        Me.Controls.Add(Me.Label275)
        Me.Controls.Add(Me.MuhOgretmenUcretleriDataGridView)
        Me.Controls.Add(Me.MuhOgrenciDetayDataGridView)
        Me.Controls.Add(Me.BranslarDataGridView)
        Me.Controls.Add(Me.OgrenciSiniflariDataGridView)
        Me.Controls.Add(Me.SaatlerDataGridView)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form6"
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EOzelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SilinenOgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SilinenOgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SilinenOgrencilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SilinenOgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersKapatmaSinifBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenTelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgretmenUcretleriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgretmenUcretleriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgrenciDetayDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhOgrenciDetayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranslarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranslarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrenciSiniflariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrenciSiniflariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaatlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaatlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    Friend WithEvents IslemGecmisiOgretmenYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgretmenYeniTableAdapter
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Soru As System.Windows.Forms.PictureBox
    Friend WithEvents YanBranslarTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.YanBranslarTableAdapter
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents DataGridView3Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridView3Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView4Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridView4Column2 As System.Windows.Forms.DataGridViewTextBoxColumn

    Dim X As Integer
    Dim Y As Integer
    Dim OncekiSat, OncekiSut As Integer
    Dim OncekiSatOgr, OncekiSutOgr As Integer

    Friend WithEvents DersKapatmaOgrTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaOgrTableAdapter
End Class
