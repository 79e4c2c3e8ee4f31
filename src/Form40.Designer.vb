Partial Class Form40
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DerslerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DerslerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.MuhDersOgrenciDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.MuhDersOgrenciBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MuhDersOgretmenDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.MuhDersOgretmenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DerslerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager()
        Me.MuhDersOgrenciTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgrenciTableAdapter()
        Me.MuhDersOgretmenTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter()
        Me.DersKapatmaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DersKapatmaTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaTableAdapter()
        Me.DersKapatmaDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn124 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn125 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn126 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn127 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn128 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn129 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn130 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn131 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn132 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn133 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn134 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn135 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn136 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn137 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn138 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn139 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn140 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn141 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn145 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn146 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn147 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn148 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn149 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn150 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn151 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn152 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn153 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn154 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn155 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn156 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn157 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn158 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn159 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn160 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn161 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn162 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn163 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn164 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn165 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn166 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn167 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn168 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn169 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn170 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn171 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn172 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn173 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn174 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn175 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn176 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn177 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn178 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn179 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn180 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn181 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DersKapatmaOgrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DersKapatmaOgrTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaOgrTableAdapter()
        Me.DersKapatmaOgrDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn182 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn183 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn184 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn185 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn186 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn187 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn188 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn189 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn190 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn191 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn192 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn193 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn194 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn195 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn196 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn197 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn198 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn199 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn200 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn201 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn202 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn203 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn204 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn205 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn206 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn207 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn208 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn209 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn210 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn211 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn212 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn213 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn214 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn215 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn216 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn217 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn218 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn219 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn220 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn221 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn222 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn223 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn224 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn225 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn226 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn227 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn228 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn229 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn230 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn231 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn232 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn233 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn234 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn235 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn236 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn237 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn238 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn239 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn240 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn241 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn242 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn243 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn244 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn245 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn246 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn247 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn248 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn249 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn250 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn251 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn252 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn253 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn254 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn255 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn256 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn257 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn258 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn259 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn260 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn261 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn262 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn263 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn264 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn265 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn266 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn267 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn268 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn269 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn270 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn271 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn272 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn273 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn274 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn275 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn276 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn277 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn278 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn279 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn280 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn281 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn282 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn283 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn284 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn285 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn286 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn287 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn288 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn289 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn290 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn291 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn292 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn293 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn294 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn295 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn296 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn297 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn298 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn299 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn300 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn301 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn302 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn303 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn304 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn305 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn306 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn307 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn308 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn309 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn310 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn311 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn312 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn313 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn314 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn315 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn316 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn317 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn318 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn319 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn320 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn321 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn322 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Soru = New System.Windows.Forms.PictureBox()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.BeklePanel = New System.Windows.Forms.Panel()
        Me.y2 = New System.Windows.Forms.Label()
        Me.y1 = New System.Windows.Forms.Label()
        Me.BekleResmi = New System.Windows.Forms.PictureBox()
        Me.OgrencilerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgrencilerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter()
        Me.OgrencilerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn328 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn329 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.MuhDersOgrenciDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgrenciBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuhDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DersKapatmaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DersKapatmaDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DersKapatmaOgrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DersKapatmaOgrDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BeklePanel.SuspendLayout()
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DersinAdi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "DersinAdi"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn3.HeaderText = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Konu"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Konu"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column6, Me.Column1, Me.Column3, Me.Column4, Me.Column5, Me.Column7, Me.Column8})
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
        Me.DataGridView1.Location = New System.Drawing.Point(19, 39)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(760, 201)
        Me.DataGridView1.TabIndex = 96
        '
        'Column6
        '
        Me.Column6.HeaderText = "Secim"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 60
        '
        'Column1
        '
        Me.Column1.HeaderText = "Tarih"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 80
        '
        'Column3
        '
        Me.Column3.HeaderText = "Ders"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 110
        '
        'Column4
        '
        Me.Column4.HeaderText = "Ogretmen"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 150
        '
        'Column5
        '
        Me.Column5.HeaderText = "Sira No"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 80
        '
        'Column7
        '
        Me.Column7.HeaderText = "Ogrencinin Odeyecegi"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 140
        '
        'Column8
        '
        Me.Column8.HeaderText = "Ogretmenin Alacagi"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 120
        '
        'DerslerDataGridView
        '
        Me.DerslerDataGridView.AutoGenerateColumns = False
        Me.DerslerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DerslerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.DerslerDataGridView.DataSource = Me.DerslerBindingSource
        Me.DerslerDataGridView.Location = New System.Drawing.Point(1283, 711)
        Me.DerslerDataGridView.Name = "DerslerDataGridView"
        Me.DerslerDataGridView.Size = New System.Drawing.Size(20, 20)
        Me.DerslerDataGridView.TabIndex = 96
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "DersTarihi"
        Me.DataGridViewTextBoxColumn1.HeaderText = "DersTarihi"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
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
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn8.HeaderText = "OgrenciAdi"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn9.HeaderText = "OgrenciSoyadi"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn10.HeaderText = "OgretmenAdi"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn11.HeaderText = "OgretmenSoyadi"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Konu"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Konu"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn13.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "DersSaati"
        Me.DataGridViewTextBoxColumn14.HeaderText = "DersSaati"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "OgrencininSinifi"
        Me.DataGridViewTextBoxColumn15.HeaderText = "OgrencininSinifi"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "DersinSinifi"
        Me.DataGridViewTextBoxColumn16.HeaderText = "DersinSinifi"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "DersinAdi"
        Me.DataGridViewTextBoxColumn18.HeaderText = "DersinAdi"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DerslerBindingSource
        '
        Me.DerslerBindingSource.DataMember = "Dersler"
        Me.DerslerBindingSource.DataSource = Me.Database3DataSet
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label30.Location = New System.Drawing.Point(161, 18)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(109, 20)
        Me.Label30.TabIndex = 223
        Me.Label30.Text = "Ders"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label27.Location = New System.Drawing.Point(21, 18)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(59, 20)
        Me.Label27.TabIndex = 220
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label28.Location = New System.Drawing.Point(81, 18)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(79, 20)
        Me.Label28.TabIndex = 221
        Me.Label28.Text = "Tarih"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(271, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(149, 20)
        Me.Label3.TabIndex = 224
        Me.Label3.Text = "Ogretmen"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(421, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 20)
        Me.Label4.TabIndex = 225
        Me.Label4.Text = "Sira No"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(30, 59)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(346, 17)
        Me.CheckBox1.TabIndex = 2
        Me.CheckBox1.Text = "Dersin Yapilacagi Derslik Icin Cakisma Olup Olmadigini da Kontrol Et"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(227, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Hafta Boyunca, Bu Haftanin Derslerini Kopyala"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(30, 28)
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown1.TabIndex = 0
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Location = New System.Drawing.Point(525, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(254, 144)
        Me.Panel1.TabIndex = 229
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Location = New System.Drawing.Point(59, 93)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(134, 42)
        Me.Panel2.TabIndex = 273
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Image = My.Resources.Resources.ikn_kopyala32
        Me.Label36.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.Location = New System.Drawing.Point(1, 1)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(130, 38)
        Me.Label36.TabIndex = 231
        Me.Label36.Text = "          KOPYALA"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(178, 28)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 13)
        Me.Label19.TabIndex = 249
        Me.Label19.Text = "Label19"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(178, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 13)
        Me.Label20.TabIndex = 248
        Me.Label20.Text = "Label20"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Image = My.Resources.Resources.ikn_kontrol32
        Me.Label37.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.Location = New System.Drawing.Point(59, 48)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(134, 42)
        Me.Label37.TabIndex = 230
        Me.Label37.Text = "          KONTROL ET"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(162, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(10, 13)
        Me.Label21.TabIndex = 247
        Me.Label21.Text = ":"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(162, 28)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(10, 13)
        Me.Label22.TabIndex = 246
        Me.Label22.Text = ":"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(29, 28)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 13)
        Me.Label23.TabIndex = 245
        Me.Label23.Text = "Ileri Tarih Ders Siniri"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(29, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 13)
        Me.Label24.TabIndex = 244
        Me.Label24.Text = "Kalan Ders Hakki"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 13)
        Me.Label8.TabIndex = 235
        Me.Label8.Text = "Tablodaki Ders Adedi"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 13)
        Me.Label9.TabIndex = 236
        Me.Label9.Text = "Secilen Ders Adedi"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(9, 51)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 13)
        Me.Label10.TabIndex = 237
        Me.Label10.Text = "Kopyalanacak Ders Adedi"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(142, 51)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(10, 13)
        Me.Label11.TabIndex = 238
        Me.Label11.Text = ":"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(158, 51)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 243
        Me.Label16.Text = "Label16"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(142, 31)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 13)
        Me.Label12.TabIndex = 239
        Me.Label12.Text = ":"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(158, 31)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 13)
        Me.Label15.TabIndex = 242
        Me.Label15.Text = "Label15"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(142, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 13)
        Me.Label13.TabIndex = 240
        Me.Label13.Text = ":"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(158, 11)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 241
        Me.Label14.Text = "Label14"
        '
        'MuhDersOgrenciDataGridView
        '
        Me.MuhDersOgrenciDataGridView.AutoGenerateColumns = False
        Me.MuhDersOgrenciDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhDersOgrenciDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29})
        Me.MuhDersOgrenciDataGridView.DataSource = Me.MuhDersOgrenciBindingSource
        Me.MuhDersOgrenciDataGridView.Location = New System.Drawing.Point(1283, 659)
        Me.MuhDersOgrenciDataGridView.Name = "MuhDersOgrenciDataGridView"
        Me.MuhDersOgrenciDataGridView.Size = New System.Drawing.Size(20, 20)
        Me.MuhDersOgrenciDataGridView.TabIndex = 229
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn19.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn20.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "OgretmenAd"
        Me.DataGridViewTextBoxColumn21.HeaderText = "OgretmenAd"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "OgretmenSoyad"
        Me.DataGridViewTextBoxColumn22.HeaderText = "OgretmenSoyad"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "DersTarihi"
        Me.DataGridViewTextBoxColumn23.HeaderText = "DersTarihi"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn24.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Konusu"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Konusu"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Borcu"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Borcu"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "DersinAdi"
        Me.DataGridViewTextBoxColumn28.HeaderText = "DersinAdi"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "OdemeTuru"
        Me.DataGridViewTextBoxColumn29.HeaderText = "OdemeTuru"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'MuhDersOgrenciBindingSource
        '
        Me.MuhDersOgrenciBindingSource.DataMember = "MuhDersOgrenci"
        Me.MuhDersOgrenciBindingSource.DataSource = Me.Database3DataSet
        '
        'MuhDersOgretmenDataGridView
        '
        Me.MuhDersOgretmenDataGridView.AutoGenerateColumns = False
        Me.MuhDersOgretmenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MuhDersOgretmenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39})
        Me.MuhDersOgretmenDataGridView.DataSource = Me.MuhDersOgretmenBindingSource
        Me.MuhDersOgretmenDataGridView.Location = New System.Drawing.Point(1257, 737)
        Me.MuhDersOgretmenDataGridView.Name = "MuhDersOgretmenDataGridView"
        Me.MuhDersOgretmenDataGridView.Size = New System.Drawing.Size(20, 20)
        Me.MuhDersOgretmenDataGridView.TabIndex = 229
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "OgrenciNo"
        Me.DataGridViewTextBoxColumn30.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn31.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "OgrenciAd"
        Me.DataGridViewTextBoxColumn32.HeaderText = "OgrenciAd"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "OgrenciSoyad"
        Me.DataGridViewTextBoxColumn33.HeaderText = "OgrenciSoyad"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "DersTarihi"
        Me.DataGridViewTextBoxColumn34.HeaderText = "DersTarihi"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "DersNo"
        Me.DataGridViewTextBoxColumn35.HeaderText = "DersNo"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "Konusu"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Konusu"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "Alacagi"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Alacagi"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Yoklama"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Yoklama"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "OgrenciSinifi"
        Me.DataGridViewTextBoxColumn39.HeaderText = "OgrenciSinifi"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'MuhDersOgretmenBindingSource
        '
        Me.MuhDersOgretmenBindingSource.DataMember = "MuhDersOgretmen"
        Me.MuhDersOgretmenBindingSource.DataSource = Me.Database3DataSet
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(501, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(139, 20)
        Me.Label5.TabIndex = 230
        Me.Label5.Text = "Ogrencinin Odeyecegi"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(641, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 20)
        Me.Label6.TabIndex = 231
        Me.Label6.Text = "Ogretmenin Alacagi"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(30, 118)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(248, 17)
        Me.CheckBox3.TabIndex = 4
        Me.CheckBox3.Text = "Ogrencinin Cezali Olup Olmadigini da Kontrol Et"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(30, 82)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(363, 30)
        Me.CheckBox2.TabIndex = 3
        Me.CheckBox2.Text = "Dersin Kopyalanacagi Saatte, Ogretmenin Baska Dersi Varsa, Ogrenciyi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bu Derse Dahil Et"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column9})
        Me.DataGridView2.Location = New System.Drawing.Point(1257, 659)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(20, 20)
        Me.DataGridView2.TabIndex = 234
        '
        'Column9
        '
        Me.Column9.HeaderText = "Aciklama"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 600
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn40, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column2, Me.Column14})
        Me.DataGridView3.Location = New System.Drawing.Point(1257, 685)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(20, 20)
        Me.DataGridView3.TabIndex = 238
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.HeaderText = "Ogretmen No"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'Column10
        '
        Me.Column10.HeaderText = "Konu"
        Me.Column10.Name = "Column10"
        '
        'Column11
        '
        Me.Column11.HeaderText = "Ders Saati"
        Me.Column11.Name = "Column11"
        '
        'Column12
        '
        Me.Column12.HeaderText = "Derslik"
        Me.Column12.Name = "Column12"
        '
        'Column13
        '
        Me.Column13.HeaderText = "Odeme Turu"
        Me.Column13.Name = "Column13"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Ogretmen Adi"
        Me.Column2.Name = "Column2"
        '
        'Column14
        '
        Me.Column14.HeaderText = "Ogretmen Soyadi"
        Me.Column14.Name = "Column14"
        '
        'DerslerTableAdapter
        '
        Me.DerslerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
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
        'MuhDersOgrenciTableAdapter
        '
        Me.MuhDersOgrenciTableAdapter.ClearBeforeFill = True
        '
        'MuhDersOgretmenTableAdapter
        '
        Me.MuhDersOgretmenTableAdapter.ClearBeforeFill = True
        '
        'DersKapatmaBindingSource
        '
        Me.DersKapatmaBindingSource.DataMember = "DersKapatma"
        Me.DersKapatmaBindingSource.DataSource = Me.Database3DataSet
        '
        'DersKapatmaTableAdapter
        '
        Me.DersKapatmaTableAdapter.ClearBeforeFill = True
        '
        'DersKapatmaDataGridView
        '
        Me.DersKapatmaDataGridView.AutoGenerateColumns = False
        Me.DersKapatmaDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DersKapatmaDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.DataGridViewTextBoxColumn130, Me.DataGridViewTextBoxColumn131, Me.DataGridViewTextBoxColumn132, Me.DataGridViewTextBoxColumn133, Me.DataGridViewTextBoxColumn134, Me.DataGridViewTextBoxColumn135, Me.DataGridViewTextBoxColumn136, Me.DataGridViewTextBoxColumn137, Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139, Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145, Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148, Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150, Me.DataGridViewTextBoxColumn151, Me.DataGridViewTextBoxColumn152, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154, Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn158, Me.DataGridViewTextBoxColumn159, Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn162, Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164, Me.DataGridViewTextBoxColumn165, Me.DataGridViewTextBoxColumn166, Me.DataGridViewTextBoxColumn167, Me.DataGridViewTextBoxColumn168, Me.DataGridViewTextBoxColumn169, Me.DataGridViewTextBoxColumn170, Me.DataGridViewTextBoxColumn171, Me.DataGridViewTextBoxColumn172, Me.DataGridViewTextBoxColumn173, Me.DataGridViewTextBoxColumn174, Me.DataGridViewTextBoxColumn175, Me.DataGridViewTextBoxColumn176, Me.DataGridViewTextBoxColumn177, Me.DataGridViewTextBoxColumn178, Me.DataGridViewTextBoxColumn179, Me.DataGridViewTextBoxColumn180, Me.DataGridViewTextBoxColumn181})
        Me.DersKapatmaDataGridView.DataSource = Me.DersKapatmaBindingSource
        Me.DersKapatmaDataGridView.Location = New System.Drawing.Point(1283, 685)
        Me.DersKapatmaDataGridView.Name = "DersKapatmaDataGridView"
        Me.DersKapatmaDataGridView.Size = New System.Drawing.Size(20, 20)
        Me.DersKapatmaDataGridView.TabIndex = 238
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "OgretmenKodu"
        Me.DataGridViewTextBoxColumn41.HeaderText = "OgretmenKodu"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "m1m"
        Me.DataGridViewTextBoxColumn42.HeaderText = "m1m"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "m2m"
        Me.DataGridViewTextBoxColumn43.HeaderText = "m2m"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "m3m"
        Me.DataGridViewTextBoxColumn44.HeaderText = "m3m"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "m4m"
        Me.DataGridViewTextBoxColumn45.HeaderText = "m4m"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "m5m"
        Me.DataGridViewTextBoxColumn46.HeaderText = "m5m"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "m6m"
        Me.DataGridViewTextBoxColumn47.HeaderText = "m6m"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "m7m"
        Me.DataGridViewTextBoxColumn48.HeaderText = "m7m"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "m8m"
        Me.DataGridViewTextBoxColumn49.HeaderText = "m8m"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "m9m"
        Me.DataGridViewTextBoxColumn50.HeaderText = "m9m"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "m10m"
        Me.DataGridViewTextBoxColumn51.HeaderText = "m10m"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "m11m"
        Me.DataGridViewTextBoxColumn52.HeaderText = "m11m"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "m12m"
        Me.DataGridViewTextBoxColumn53.HeaderText = "m12m"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "m13m"
        Me.DataGridViewTextBoxColumn54.HeaderText = "m13m"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "m14m"
        Me.DataGridViewTextBoxColumn55.HeaderText = "m14m"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "m15m"
        Me.DataGridViewTextBoxColumn56.HeaderText = "m15m"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "m16m"
        Me.DataGridViewTextBoxColumn57.HeaderText = "m16m"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "m17m"
        Me.DataGridViewTextBoxColumn58.HeaderText = "m17m"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "m18m"
        Me.DataGridViewTextBoxColumn59.HeaderText = "m18m"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "m19m"
        Me.DataGridViewTextBoxColumn60.HeaderText = "m19m"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "m20m"
        Me.DataGridViewTextBoxColumn61.HeaderText = "m20m"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "m21m"
        Me.DataGridViewTextBoxColumn62.HeaderText = "m21m"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "m22m"
        Me.DataGridViewTextBoxColumn63.HeaderText = "m22m"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "m23m"
        Me.DataGridViewTextBoxColumn64.HeaderText = "m23m"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "m24m"
        Me.DataGridViewTextBoxColumn65.HeaderText = "m24m"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "m25m"
        Me.DataGridViewTextBoxColumn66.HeaderText = "m25m"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "m26m"
        Me.DataGridViewTextBoxColumn67.HeaderText = "m26m"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "m27m"
        Me.DataGridViewTextBoxColumn68.HeaderText = "m27m"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "m28m"
        Me.DataGridViewTextBoxColumn69.HeaderText = "m28m"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "m29m"
        Me.DataGridViewTextBoxColumn70.HeaderText = "m29m"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "m30m"
        Me.DataGridViewTextBoxColumn71.HeaderText = "m30m"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "m31m"
        Me.DataGridViewTextBoxColumn72.HeaderText = "m31m"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "m32m"
        Me.DataGridViewTextBoxColumn73.HeaderText = "m32m"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "m33m"
        Me.DataGridViewTextBoxColumn74.HeaderText = "m33m"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "m34m"
        Me.DataGridViewTextBoxColumn75.HeaderText = "m34m"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "m35m"
        Me.DataGridViewTextBoxColumn76.HeaderText = "m35m"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "m36m"
        Me.DataGridViewTextBoxColumn77.HeaderText = "m36m"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "m37m"
        Me.DataGridViewTextBoxColumn78.HeaderText = "m37m"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "m38m"
        Me.DataGridViewTextBoxColumn79.HeaderText = "m38m"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "m39m"
        Me.DataGridViewTextBoxColumn80.HeaderText = "m39m"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "m40m"
        Me.DataGridViewTextBoxColumn81.HeaderText = "m40m"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "m41m"
        Me.DataGridViewTextBoxColumn82.HeaderText = "m41m"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "m42m"
        Me.DataGridViewTextBoxColumn83.HeaderText = "m42m"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "m43m"
        Me.DataGridViewTextBoxColumn84.HeaderText = "m43m"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "m44m"
        Me.DataGridViewTextBoxColumn85.HeaderText = "m44m"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "m45m"
        Me.DataGridViewTextBoxColumn86.HeaderText = "m45m"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "m46m"
        Me.DataGridViewTextBoxColumn87.HeaderText = "m46m"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "m47m"
        Me.DataGridViewTextBoxColumn88.HeaderText = "m47m"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "m48m"
        Me.DataGridViewTextBoxColumn89.HeaderText = "m48m"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "m49m"
        Me.DataGridViewTextBoxColumn90.HeaderText = "m49m"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "m50m"
        Me.DataGridViewTextBoxColumn91.HeaderText = "m50m"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "m51m"
        Me.DataGridViewTextBoxColumn92.HeaderText = "m51m"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "m52m"
        Me.DataGridViewTextBoxColumn93.HeaderText = "m52m"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "m53m"
        Me.DataGridViewTextBoxColumn94.HeaderText = "m53m"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "m54m"
        Me.DataGridViewTextBoxColumn95.HeaderText = "m54m"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "m55m"
        Me.DataGridViewTextBoxColumn96.HeaderText = "m55m"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "m56m"
        Me.DataGridViewTextBoxColumn97.HeaderText = "m56m"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "m57m"
        Me.DataGridViewTextBoxColumn98.HeaderText = "m57m"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "m58m"
        Me.DataGridViewTextBoxColumn99.HeaderText = "m58m"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "m59m"
        Me.DataGridViewTextBoxColumn100.HeaderText = "m59m"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "m60m"
        Me.DataGridViewTextBoxColumn101.HeaderText = "m60m"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "m61m"
        Me.DataGridViewTextBoxColumn102.HeaderText = "m61m"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "m62m"
        Me.DataGridViewTextBoxColumn103.HeaderText = "m62m"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "m63m"
        Me.DataGridViewTextBoxColumn104.HeaderText = "m63m"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "m64m"
        Me.DataGridViewTextBoxColumn105.HeaderText = "m64m"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "m65m"
        Me.DataGridViewTextBoxColumn106.HeaderText = "m65m"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "m66m"
        Me.DataGridViewTextBoxColumn107.HeaderText = "m66m"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "m67m"
        Me.DataGridViewTextBoxColumn108.HeaderText = "m67m"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "m68m"
        Me.DataGridViewTextBoxColumn109.HeaderText = "m68m"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "m69m"
        Me.DataGridViewTextBoxColumn110.HeaderText = "m69m"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "m70m"
        Me.DataGridViewTextBoxColumn111.HeaderText = "m70m"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "m71m"
        Me.DataGridViewTextBoxColumn112.HeaderText = "m71m"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "m72m"
        Me.DataGridViewTextBoxColumn113.HeaderText = "m72m"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "m73m"
        Me.DataGridViewTextBoxColumn114.HeaderText = "m73m"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "m74m"
        Me.DataGridViewTextBoxColumn115.HeaderText = "m74m"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "m75m"
        Me.DataGridViewTextBoxColumn116.HeaderText = "m75m"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "m76m"
        Me.DataGridViewTextBoxColumn117.HeaderText = "m76m"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "m77m"
        Me.DataGridViewTextBoxColumn118.HeaderText = "m77m"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "m78m"
        Me.DataGridViewTextBoxColumn119.HeaderText = "m78m"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "m79m"
        Me.DataGridViewTextBoxColumn120.HeaderText = "m79m"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "m80m"
        Me.DataGridViewTextBoxColumn121.HeaderText = "m80m"
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "m81m"
        Me.DataGridViewTextBoxColumn122.HeaderText = "m81m"
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "m82m"
        Me.DataGridViewTextBoxColumn123.HeaderText = "m82m"
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "m83m"
        Me.DataGridViewTextBoxColumn124.HeaderText = "m83m"
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "m84m"
        Me.DataGridViewTextBoxColumn125.HeaderText = "m84m"
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "m85m"
        Me.DataGridViewTextBoxColumn126.HeaderText = "m85m"
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.DataPropertyName = "m86m"
        Me.DataGridViewTextBoxColumn127.HeaderText = "m86m"
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "m87m"
        Me.DataGridViewTextBoxColumn128.HeaderText = "m87m"
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.DataPropertyName = "m88m"
        Me.DataGridViewTextBoxColumn129.HeaderText = "m88m"
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        '
        'DataGridViewTextBoxColumn130
        '
        Me.DataGridViewTextBoxColumn130.DataPropertyName = "m89m"
        Me.DataGridViewTextBoxColumn130.HeaderText = "m89m"
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "m90m"
        Me.DataGridViewTextBoxColumn131.HeaderText = "m90m"
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        '
        'DataGridViewTextBoxColumn132
        '
        Me.DataGridViewTextBoxColumn132.DataPropertyName = "m91m"
        Me.DataGridViewTextBoxColumn132.HeaderText = "m91m"
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        '
        'DataGridViewTextBoxColumn133
        '
        Me.DataGridViewTextBoxColumn133.DataPropertyName = "m92m"
        Me.DataGridViewTextBoxColumn133.HeaderText = "m92m"
        Me.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        '
        'DataGridViewTextBoxColumn134
        '
        Me.DataGridViewTextBoxColumn134.DataPropertyName = "m93m"
        Me.DataGridViewTextBoxColumn134.HeaderText = "m93m"
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        '
        'DataGridViewTextBoxColumn135
        '
        Me.DataGridViewTextBoxColumn135.DataPropertyName = "m94m"
        Me.DataGridViewTextBoxColumn135.HeaderText = "m94m"
        Me.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        '
        'DataGridViewTextBoxColumn136
        '
        Me.DataGridViewTextBoxColumn136.DataPropertyName = "m95m"
        Me.DataGridViewTextBoxColumn136.HeaderText = "m95m"
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        '
        'DataGridViewTextBoxColumn137
        '
        Me.DataGridViewTextBoxColumn137.DataPropertyName = "m96m"
        Me.DataGridViewTextBoxColumn137.HeaderText = "m96m"
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        '
        'DataGridViewTextBoxColumn138
        '
        Me.DataGridViewTextBoxColumn138.DataPropertyName = "m97m"
        Me.DataGridViewTextBoxColumn138.HeaderText = "m97m"
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        '
        'DataGridViewTextBoxColumn139
        '
        Me.DataGridViewTextBoxColumn139.DataPropertyName = "m98m"
        Me.DataGridViewTextBoxColumn139.HeaderText = "m98m"
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        '
        'DataGridViewTextBoxColumn140
        '
        Me.DataGridViewTextBoxColumn140.DataPropertyName = "m99m"
        Me.DataGridViewTextBoxColumn140.HeaderText = "m99m"
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        '
        'DataGridViewTextBoxColumn141
        '
        Me.DataGridViewTextBoxColumn141.DataPropertyName = "m100m"
        Me.DataGridViewTextBoxColumn141.HeaderText = "m100m"
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        '
        'DataGridViewTextBoxColumn142
        '
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "m101m"
        Me.DataGridViewTextBoxColumn142.HeaderText = "m101m"
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        '
        'DataGridViewTextBoxColumn143
        '
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "m102m"
        Me.DataGridViewTextBoxColumn143.HeaderText = "m102m"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        '
        'DataGridViewTextBoxColumn144
        '
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "m103m"
        Me.DataGridViewTextBoxColumn144.HeaderText = "m103m"
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        '
        'DataGridViewTextBoxColumn145
        '
        Me.DataGridViewTextBoxColumn145.DataPropertyName = "m104m"
        Me.DataGridViewTextBoxColumn145.HeaderText = "m104m"
        Me.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        '
        'DataGridViewTextBoxColumn146
        '
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "m105m"
        Me.DataGridViewTextBoxColumn146.HeaderText = "m105m"
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        '
        'DataGridViewTextBoxColumn147
        '
        Me.DataGridViewTextBoxColumn147.DataPropertyName = "m106m"
        Me.DataGridViewTextBoxColumn147.HeaderText = "m106m"
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        '
        'DataGridViewTextBoxColumn148
        '
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "m107m"
        Me.DataGridViewTextBoxColumn148.HeaderText = "m107m"
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        '
        'DataGridViewTextBoxColumn149
        '
        Me.DataGridViewTextBoxColumn149.DataPropertyName = "m108m"
        Me.DataGridViewTextBoxColumn149.HeaderText = "m108m"
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        '
        'DataGridViewTextBoxColumn150
        '
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "m109m"
        Me.DataGridViewTextBoxColumn150.HeaderText = "m109m"
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        '
        'DataGridViewTextBoxColumn151
        '
        Me.DataGridViewTextBoxColumn151.DataPropertyName = "m110m"
        Me.DataGridViewTextBoxColumn151.HeaderText = "m110m"
        Me.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151"
        '
        'DataGridViewTextBoxColumn152
        '
        Me.DataGridViewTextBoxColumn152.DataPropertyName = "m111m"
        Me.DataGridViewTextBoxColumn152.HeaderText = "m111m"
        Me.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        '
        'DataGridViewTextBoxColumn153
        '
        Me.DataGridViewTextBoxColumn153.DataPropertyName = "m112m"
        Me.DataGridViewTextBoxColumn153.HeaderText = "m112m"
        Me.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        '
        'DataGridViewTextBoxColumn154
        '
        Me.DataGridViewTextBoxColumn154.DataPropertyName = "m113m"
        Me.DataGridViewTextBoxColumn154.HeaderText = "m113m"
        Me.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        '
        'DataGridViewTextBoxColumn155
        '
        Me.DataGridViewTextBoxColumn155.DataPropertyName = "m114m"
        Me.DataGridViewTextBoxColumn155.HeaderText = "m114m"
        Me.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        '
        'DataGridViewTextBoxColumn156
        '
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "m115m"
        Me.DataGridViewTextBoxColumn156.HeaderText = "m115m"
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        '
        'DataGridViewTextBoxColumn157
        '
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "m116m"
        Me.DataGridViewTextBoxColumn157.HeaderText = "m116m"
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        '
        'DataGridViewTextBoxColumn158
        '
        Me.DataGridViewTextBoxColumn158.DataPropertyName = "m117m"
        Me.DataGridViewTextBoxColumn158.HeaderText = "m117m"
        Me.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        '
        'DataGridViewTextBoxColumn159
        '
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "m118m"
        Me.DataGridViewTextBoxColumn159.HeaderText = "m118m"
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        '
        'DataGridViewTextBoxColumn160
        '
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "m119m"
        Me.DataGridViewTextBoxColumn160.HeaderText = "m119m"
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        '
        'DataGridViewTextBoxColumn161
        '
        Me.DataGridViewTextBoxColumn161.DataPropertyName = "m120m"
        Me.DataGridViewTextBoxColumn161.HeaderText = "m120m"
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        '
        'DataGridViewTextBoxColumn162
        '
        Me.DataGridViewTextBoxColumn162.DataPropertyName = "m121m"
        Me.DataGridViewTextBoxColumn162.HeaderText = "m121m"
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        '
        'DataGridViewTextBoxColumn163
        '
        Me.DataGridViewTextBoxColumn163.DataPropertyName = "m122m"
        Me.DataGridViewTextBoxColumn163.HeaderText = "m122m"
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        '
        'DataGridViewTextBoxColumn164
        '
        Me.DataGridViewTextBoxColumn164.DataPropertyName = "m123m"
        Me.DataGridViewTextBoxColumn164.HeaderText = "m123m"
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        '
        'DataGridViewTextBoxColumn165
        '
        Me.DataGridViewTextBoxColumn165.DataPropertyName = "m124m"
        Me.DataGridViewTextBoxColumn165.HeaderText = "m124m"
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        '
        'DataGridViewTextBoxColumn166
        '
        Me.DataGridViewTextBoxColumn166.DataPropertyName = "m125m"
        Me.DataGridViewTextBoxColumn166.HeaderText = "m125m"
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        '
        'DataGridViewTextBoxColumn167
        '
        Me.DataGridViewTextBoxColumn167.DataPropertyName = "m126m"
        Me.DataGridViewTextBoxColumn167.HeaderText = "m126m"
        Me.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        '
        'DataGridViewTextBoxColumn168
        '
        Me.DataGridViewTextBoxColumn168.DataPropertyName = "m127m"
        Me.DataGridViewTextBoxColumn168.HeaderText = "m127m"
        Me.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        '
        'DataGridViewTextBoxColumn169
        '
        Me.DataGridViewTextBoxColumn169.DataPropertyName = "m128m"
        Me.DataGridViewTextBoxColumn169.HeaderText = "m128m"
        Me.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169"
        '
        'DataGridViewTextBoxColumn170
        '
        Me.DataGridViewTextBoxColumn170.DataPropertyName = "m129m"
        Me.DataGridViewTextBoxColumn170.HeaderText = "m129m"
        Me.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170"
        '
        'DataGridViewTextBoxColumn171
        '
        Me.DataGridViewTextBoxColumn171.DataPropertyName = "m130m"
        Me.DataGridViewTextBoxColumn171.HeaderText = "m130m"
        Me.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        '
        'DataGridViewTextBoxColumn172
        '
        Me.DataGridViewTextBoxColumn172.DataPropertyName = "m131m"
        Me.DataGridViewTextBoxColumn172.HeaderText = "m131m"
        Me.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        '
        'DataGridViewTextBoxColumn173
        '
        Me.DataGridViewTextBoxColumn173.DataPropertyName = "m132m"
        Me.DataGridViewTextBoxColumn173.HeaderText = "m132m"
        Me.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        '
        'DataGridViewTextBoxColumn174
        '
        Me.DataGridViewTextBoxColumn174.DataPropertyName = "m133m"
        Me.DataGridViewTextBoxColumn174.HeaderText = "m133m"
        Me.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174"
        '
        'DataGridViewTextBoxColumn175
        '
        Me.DataGridViewTextBoxColumn175.DataPropertyName = "m134m"
        Me.DataGridViewTextBoxColumn175.HeaderText = "m134m"
        Me.DataGridViewTextBoxColumn175.Name = "DataGridViewTextBoxColumn175"
        '
        'DataGridViewTextBoxColumn176
        '
        Me.DataGridViewTextBoxColumn176.DataPropertyName = "m135m"
        Me.DataGridViewTextBoxColumn176.HeaderText = "m135m"
        Me.DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176"
        '
        'DataGridViewTextBoxColumn177
        '
        Me.DataGridViewTextBoxColumn177.DataPropertyName = "m136m"
        Me.DataGridViewTextBoxColumn177.HeaderText = "m136m"
        Me.DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177"
        '
        'DataGridViewTextBoxColumn178
        '
        Me.DataGridViewTextBoxColumn178.DataPropertyName = "m137m"
        Me.DataGridViewTextBoxColumn178.HeaderText = "m137m"
        Me.DataGridViewTextBoxColumn178.Name = "DataGridViewTextBoxColumn178"
        '
        'DataGridViewTextBoxColumn179
        '
        Me.DataGridViewTextBoxColumn179.DataPropertyName = "m138m"
        Me.DataGridViewTextBoxColumn179.HeaderText = "m138m"
        Me.DataGridViewTextBoxColumn179.Name = "DataGridViewTextBoxColumn179"
        '
        'DataGridViewTextBoxColumn180
        '
        Me.DataGridViewTextBoxColumn180.DataPropertyName = "m139m"
        Me.DataGridViewTextBoxColumn180.HeaderText = "m139m"
        Me.DataGridViewTextBoxColumn180.Name = "DataGridViewTextBoxColumn180"
        '
        'DataGridViewTextBoxColumn181
        '
        Me.DataGridViewTextBoxColumn181.DataPropertyName = "m140m"
        Me.DataGridViewTextBoxColumn181.HeaderText = "m140m"
        Me.DataGridViewTextBoxColumn181.Name = "DataGridViewTextBoxColumn181"
        '
        'DersKapatmaOgrBindingSource
        '
        Me.DersKapatmaOgrBindingSource.DataMember = "DersKapatmaOgr"
        Me.DersKapatmaOgrBindingSource.DataSource = Me.Database3DataSet
        '
        'DersKapatmaOgrTableAdapter
        '
        Me.DersKapatmaOgrTableAdapter.ClearBeforeFill = True
        '
        'DersKapatmaOgrDataGridView
        '
        Me.DersKapatmaOgrDataGridView.AutoGenerateColumns = False
        Me.DersKapatmaOgrDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DersKapatmaOgrDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn182, Me.DataGridViewTextBoxColumn183, Me.DataGridViewTextBoxColumn184, Me.DataGridViewTextBoxColumn185, Me.DataGridViewTextBoxColumn186, Me.DataGridViewTextBoxColumn187, Me.DataGridViewTextBoxColumn188, Me.DataGridViewTextBoxColumn189, Me.DataGridViewTextBoxColumn190, Me.DataGridViewTextBoxColumn191, Me.DataGridViewTextBoxColumn192, Me.DataGridViewTextBoxColumn193, Me.DataGridViewTextBoxColumn194, Me.DataGridViewTextBoxColumn195, Me.DataGridViewTextBoxColumn196, Me.DataGridViewTextBoxColumn197, Me.DataGridViewTextBoxColumn198, Me.DataGridViewTextBoxColumn199, Me.DataGridViewTextBoxColumn200, Me.DataGridViewTextBoxColumn201, Me.DataGridViewTextBoxColumn202, Me.DataGridViewTextBoxColumn203, Me.DataGridViewTextBoxColumn204, Me.DataGridViewTextBoxColumn205, Me.DataGridViewTextBoxColumn206, Me.DataGridViewTextBoxColumn207, Me.DataGridViewTextBoxColumn208, Me.DataGridViewTextBoxColumn209, Me.DataGridViewTextBoxColumn210, Me.DataGridViewTextBoxColumn211, Me.DataGridViewTextBoxColumn212, Me.DataGridViewTextBoxColumn213, Me.DataGridViewTextBoxColumn214, Me.DataGridViewTextBoxColumn215, Me.DataGridViewTextBoxColumn216, Me.DataGridViewTextBoxColumn217, Me.DataGridViewTextBoxColumn218, Me.DataGridViewTextBoxColumn219, Me.DataGridViewTextBoxColumn220, Me.DataGridViewTextBoxColumn221, Me.DataGridViewTextBoxColumn222, Me.DataGridViewTextBoxColumn223, Me.DataGridViewTextBoxColumn224, Me.DataGridViewTextBoxColumn225, Me.DataGridViewTextBoxColumn226, Me.DataGridViewTextBoxColumn227, Me.DataGridViewTextBoxColumn228, Me.DataGridViewTextBoxColumn229, Me.DataGridViewTextBoxColumn230, Me.DataGridViewTextBoxColumn231, Me.DataGridViewTextBoxColumn232, Me.DataGridViewTextBoxColumn233, Me.DataGridViewTextBoxColumn234, Me.DataGridViewTextBoxColumn235, Me.DataGridViewTextBoxColumn236, Me.DataGridViewTextBoxColumn237, Me.DataGridViewTextBoxColumn238, Me.DataGridViewTextBoxColumn239, Me.DataGridViewTextBoxColumn240, Me.DataGridViewTextBoxColumn241, Me.DataGridViewTextBoxColumn242, Me.DataGridViewTextBoxColumn243, Me.DataGridViewTextBoxColumn244, Me.DataGridViewTextBoxColumn245, Me.DataGridViewTextBoxColumn246, Me.DataGridViewTextBoxColumn247, Me.DataGridViewTextBoxColumn248, Me.DataGridViewTextBoxColumn249, Me.DataGridViewTextBoxColumn250, Me.DataGridViewTextBoxColumn251, Me.DataGridViewTextBoxColumn252, Me.DataGridViewTextBoxColumn253, Me.DataGridViewTextBoxColumn254, Me.DataGridViewTextBoxColumn255, Me.DataGridViewTextBoxColumn256, Me.DataGridViewTextBoxColumn257, Me.DataGridViewTextBoxColumn258, Me.DataGridViewTextBoxColumn259, Me.DataGridViewTextBoxColumn260, Me.DataGridViewTextBoxColumn261, Me.DataGridViewTextBoxColumn262, Me.DataGridViewTextBoxColumn263, Me.DataGridViewTextBoxColumn264, Me.DataGridViewTextBoxColumn265, Me.DataGridViewTextBoxColumn266, Me.DataGridViewTextBoxColumn267, Me.DataGridViewTextBoxColumn268, Me.DataGridViewTextBoxColumn269, Me.DataGridViewTextBoxColumn270, Me.DataGridViewTextBoxColumn271, Me.DataGridViewTextBoxColumn272, Me.DataGridViewTextBoxColumn273, Me.DataGridViewTextBoxColumn274, Me.DataGridViewTextBoxColumn275, Me.DataGridViewTextBoxColumn276, Me.DataGridViewTextBoxColumn277, Me.DataGridViewTextBoxColumn278, Me.DataGridViewTextBoxColumn279, Me.DataGridViewTextBoxColumn280, Me.DataGridViewTextBoxColumn281, Me.DataGridViewTextBoxColumn282, Me.DataGridViewTextBoxColumn283, Me.DataGridViewTextBoxColumn284, Me.DataGridViewTextBoxColumn285, Me.DataGridViewTextBoxColumn286, Me.DataGridViewTextBoxColumn287, Me.DataGridViewTextBoxColumn288, Me.DataGridViewTextBoxColumn289, Me.DataGridViewTextBoxColumn290, Me.DataGridViewTextBoxColumn291, Me.DataGridViewTextBoxColumn292, Me.DataGridViewTextBoxColumn293, Me.DataGridViewTextBoxColumn294, Me.DataGridViewTextBoxColumn295, Me.DataGridViewTextBoxColumn296, Me.DataGridViewTextBoxColumn297, Me.DataGridViewTextBoxColumn298, Me.DataGridViewTextBoxColumn299, Me.DataGridViewTextBoxColumn300, Me.DataGridViewTextBoxColumn301, Me.DataGridViewTextBoxColumn302, Me.DataGridViewTextBoxColumn303, Me.DataGridViewTextBoxColumn304, Me.DataGridViewTextBoxColumn305, Me.DataGridViewTextBoxColumn306, Me.DataGridViewTextBoxColumn307, Me.DataGridViewTextBoxColumn308, Me.DataGridViewTextBoxColumn309, Me.DataGridViewTextBoxColumn310, Me.DataGridViewTextBoxColumn311, Me.DataGridViewTextBoxColumn312, Me.DataGridViewTextBoxColumn313, Me.DataGridViewTextBoxColumn314, Me.DataGridViewTextBoxColumn315, Me.DataGridViewTextBoxColumn316, Me.DataGridViewTextBoxColumn317, Me.DataGridViewTextBoxColumn318, Me.DataGridViewTextBoxColumn319, Me.DataGridViewTextBoxColumn320, Me.DataGridViewTextBoxColumn321, Me.DataGridViewTextBoxColumn322})
        Me.DersKapatmaOgrDataGridView.DataSource = Me.DersKapatmaOgrBindingSource
        Me.DersKapatmaOgrDataGridView.Location = New System.Drawing.Point(1257, 711)
        Me.DersKapatmaOgrDataGridView.Name = "DersKapatmaOgrDataGridView"
        Me.DersKapatmaOgrDataGridView.Size = New System.Drawing.Size(20, 20)
        Me.DersKapatmaOgrDataGridView.TabIndex = 238
        '
        'DataGridViewTextBoxColumn182
        '
        Me.DataGridViewTextBoxColumn182.DataPropertyName = "OgrNomuz"
        Me.DataGridViewTextBoxColumn182.HeaderText = "OgrNomuz"
        Me.DataGridViewTextBoxColumn182.Name = "DataGridViewTextBoxColumn182"
        '
        'DataGridViewTextBoxColumn183
        '
        Me.DataGridViewTextBoxColumn183.DataPropertyName = "n1n"
        Me.DataGridViewTextBoxColumn183.HeaderText = "n1n"
        Me.DataGridViewTextBoxColumn183.Name = "DataGridViewTextBoxColumn183"
        '
        'DataGridViewTextBoxColumn184
        '
        Me.DataGridViewTextBoxColumn184.DataPropertyName = "n2n"
        Me.DataGridViewTextBoxColumn184.HeaderText = "n2n"
        Me.DataGridViewTextBoxColumn184.Name = "DataGridViewTextBoxColumn184"
        '
        'DataGridViewTextBoxColumn185
        '
        Me.DataGridViewTextBoxColumn185.DataPropertyName = "n3n"
        Me.DataGridViewTextBoxColumn185.HeaderText = "n3n"
        Me.DataGridViewTextBoxColumn185.Name = "DataGridViewTextBoxColumn185"
        '
        'DataGridViewTextBoxColumn186
        '
        Me.DataGridViewTextBoxColumn186.DataPropertyName = "n4n"
        Me.DataGridViewTextBoxColumn186.HeaderText = "n4n"
        Me.DataGridViewTextBoxColumn186.Name = "DataGridViewTextBoxColumn186"
        '
        'DataGridViewTextBoxColumn187
        '
        Me.DataGridViewTextBoxColumn187.DataPropertyName = "n5n"
        Me.DataGridViewTextBoxColumn187.HeaderText = "n5n"
        Me.DataGridViewTextBoxColumn187.Name = "DataGridViewTextBoxColumn187"
        '
        'DataGridViewTextBoxColumn188
        '
        Me.DataGridViewTextBoxColumn188.DataPropertyName = "n6n"
        Me.DataGridViewTextBoxColumn188.HeaderText = "n6n"
        Me.DataGridViewTextBoxColumn188.Name = "DataGridViewTextBoxColumn188"
        '
        'DataGridViewTextBoxColumn189
        '
        Me.DataGridViewTextBoxColumn189.DataPropertyName = "n7n"
        Me.DataGridViewTextBoxColumn189.HeaderText = "n7n"
        Me.DataGridViewTextBoxColumn189.Name = "DataGridViewTextBoxColumn189"
        '
        'DataGridViewTextBoxColumn190
        '
        Me.DataGridViewTextBoxColumn190.DataPropertyName = "n8n"
        Me.DataGridViewTextBoxColumn190.HeaderText = "n8n"
        Me.DataGridViewTextBoxColumn190.Name = "DataGridViewTextBoxColumn190"
        '
        'DataGridViewTextBoxColumn191
        '
        Me.DataGridViewTextBoxColumn191.DataPropertyName = "n9n"
        Me.DataGridViewTextBoxColumn191.HeaderText = "n9n"
        Me.DataGridViewTextBoxColumn191.Name = "DataGridViewTextBoxColumn191"
        '
        'DataGridViewTextBoxColumn192
        '
        Me.DataGridViewTextBoxColumn192.DataPropertyName = "n10n"
        Me.DataGridViewTextBoxColumn192.HeaderText = "n10n"
        Me.DataGridViewTextBoxColumn192.Name = "DataGridViewTextBoxColumn192"
        '
        'DataGridViewTextBoxColumn193
        '
        Me.DataGridViewTextBoxColumn193.DataPropertyName = "n11n"
        Me.DataGridViewTextBoxColumn193.HeaderText = "n11n"
        Me.DataGridViewTextBoxColumn193.Name = "DataGridViewTextBoxColumn193"
        '
        'DataGridViewTextBoxColumn194
        '
        Me.DataGridViewTextBoxColumn194.DataPropertyName = "n12n"
        Me.DataGridViewTextBoxColumn194.HeaderText = "n12n"
        Me.DataGridViewTextBoxColumn194.Name = "DataGridViewTextBoxColumn194"
        '
        'DataGridViewTextBoxColumn195
        '
        Me.DataGridViewTextBoxColumn195.DataPropertyName = "n13n"
        Me.DataGridViewTextBoxColumn195.HeaderText = "n13n"
        Me.DataGridViewTextBoxColumn195.Name = "DataGridViewTextBoxColumn195"
        '
        'DataGridViewTextBoxColumn196
        '
        Me.DataGridViewTextBoxColumn196.DataPropertyName = "n14n"
        Me.DataGridViewTextBoxColumn196.HeaderText = "n14n"
        Me.DataGridViewTextBoxColumn196.Name = "DataGridViewTextBoxColumn196"
        '
        'DataGridViewTextBoxColumn197
        '
        Me.DataGridViewTextBoxColumn197.DataPropertyName = "n15n"
        Me.DataGridViewTextBoxColumn197.HeaderText = "n15n"
        Me.DataGridViewTextBoxColumn197.Name = "DataGridViewTextBoxColumn197"
        '
        'DataGridViewTextBoxColumn198
        '
        Me.DataGridViewTextBoxColumn198.DataPropertyName = "n16n"
        Me.DataGridViewTextBoxColumn198.HeaderText = "n16n"
        Me.DataGridViewTextBoxColumn198.Name = "DataGridViewTextBoxColumn198"
        '
        'DataGridViewTextBoxColumn199
        '
        Me.DataGridViewTextBoxColumn199.DataPropertyName = "n17n"
        Me.DataGridViewTextBoxColumn199.HeaderText = "n17n"
        Me.DataGridViewTextBoxColumn199.Name = "DataGridViewTextBoxColumn199"
        '
        'DataGridViewTextBoxColumn200
        '
        Me.DataGridViewTextBoxColumn200.DataPropertyName = "n18n"
        Me.DataGridViewTextBoxColumn200.HeaderText = "n18n"
        Me.DataGridViewTextBoxColumn200.Name = "DataGridViewTextBoxColumn200"
        '
        'DataGridViewTextBoxColumn201
        '
        Me.DataGridViewTextBoxColumn201.DataPropertyName = "n19n"
        Me.DataGridViewTextBoxColumn201.HeaderText = "n19n"
        Me.DataGridViewTextBoxColumn201.Name = "DataGridViewTextBoxColumn201"
        '
        'DataGridViewTextBoxColumn202
        '
        Me.DataGridViewTextBoxColumn202.DataPropertyName = "n20n"
        Me.DataGridViewTextBoxColumn202.HeaderText = "n20n"
        Me.DataGridViewTextBoxColumn202.Name = "DataGridViewTextBoxColumn202"
        '
        'DataGridViewTextBoxColumn203
        '
        Me.DataGridViewTextBoxColumn203.DataPropertyName = "n21n"
        Me.DataGridViewTextBoxColumn203.HeaderText = "n21n"
        Me.DataGridViewTextBoxColumn203.Name = "DataGridViewTextBoxColumn203"
        '
        'DataGridViewTextBoxColumn204
        '
        Me.DataGridViewTextBoxColumn204.DataPropertyName = "n22n"
        Me.DataGridViewTextBoxColumn204.HeaderText = "n22n"
        Me.DataGridViewTextBoxColumn204.Name = "DataGridViewTextBoxColumn204"
        '
        'DataGridViewTextBoxColumn205
        '
        Me.DataGridViewTextBoxColumn205.DataPropertyName = "n23n"
        Me.DataGridViewTextBoxColumn205.HeaderText = "n23n"
        Me.DataGridViewTextBoxColumn205.Name = "DataGridViewTextBoxColumn205"
        '
        'DataGridViewTextBoxColumn206
        '
        Me.DataGridViewTextBoxColumn206.DataPropertyName = "n24n"
        Me.DataGridViewTextBoxColumn206.HeaderText = "n24n"
        Me.DataGridViewTextBoxColumn206.Name = "DataGridViewTextBoxColumn206"
        '
        'DataGridViewTextBoxColumn207
        '
        Me.DataGridViewTextBoxColumn207.DataPropertyName = "n25n"
        Me.DataGridViewTextBoxColumn207.HeaderText = "n25n"
        Me.DataGridViewTextBoxColumn207.Name = "DataGridViewTextBoxColumn207"
        '
        'DataGridViewTextBoxColumn208
        '
        Me.DataGridViewTextBoxColumn208.DataPropertyName = "n26n"
        Me.DataGridViewTextBoxColumn208.HeaderText = "n26n"
        Me.DataGridViewTextBoxColumn208.Name = "DataGridViewTextBoxColumn208"
        '
        'DataGridViewTextBoxColumn209
        '
        Me.DataGridViewTextBoxColumn209.DataPropertyName = "n27n"
        Me.DataGridViewTextBoxColumn209.HeaderText = "n27n"
        Me.DataGridViewTextBoxColumn209.Name = "DataGridViewTextBoxColumn209"
        '
        'DataGridViewTextBoxColumn210
        '
        Me.DataGridViewTextBoxColumn210.DataPropertyName = "n28n"
        Me.DataGridViewTextBoxColumn210.HeaderText = "n28n"
        Me.DataGridViewTextBoxColumn210.Name = "DataGridViewTextBoxColumn210"
        '
        'DataGridViewTextBoxColumn211
        '
        Me.DataGridViewTextBoxColumn211.DataPropertyName = "n29n"
        Me.DataGridViewTextBoxColumn211.HeaderText = "n29n"
        Me.DataGridViewTextBoxColumn211.Name = "DataGridViewTextBoxColumn211"
        '
        'DataGridViewTextBoxColumn212
        '
        Me.DataGridViewTextBoxColumn212.DataPropertyName = "n30n"
        Me.DataGridViewTextBoxColumn212.HeaderText = "n30n"
        Me.DataGridViewTextBoxColumn212.Name = "DataGridViewTextBoxColumn212"
        '
        'DataGridViewTextBoxColumn213
        '
        Me.DataGridViewTextBoxColumn213.DataPropertyName = "n31n"
        Me.DataGridViewTextBoxColumn213.HeaderText = "n31n"
        Me.DataGridViewTextBoxColumn213.Name = "DataGridViewTextBoxColumn213"
        '
        'DataGridViewTextBoxColumn214
        '
        Me.DataGridViewTextBoxColumn214.DataPropertyName = "n32n"
        Me.DataGridViewTextBoxColumn214.HeaderText = "n32n"
        Me.DataGridViewTextBoxColumn214.Name = "DataGridViewTextBoxColumn214"
        '
        'DataGridViewTextBoxColumn215
        '
        Me.DataGridViewTextBoxColumn215.DataPropertyName = "n33n"
        Me.DataGridViewTextBoxColumn215.HeaderText = "n33n"
        Me.DataGridViewTextBoxColumn215.Name = "DataGridViewTextBoxColumn215"
        '
        'DataGridViewTextBoxColumn216
        '
        Me.DataGridViewTextBoxColumn216.DataPropertyName = "n34n"
        Me.DataGridViewTextBoxColumn216.HeaderText = "n34n"
        Me.DataGridViewTextBoxColumn216.Name = "DataGridViewTextBoxColumn216"
        '
        'DataGridViewTextBoxColumn217
        '
        Me.DataGridViewTextBoxColumn217.DataPropertyName = "n35n"
        Me.DataGridViewTextBoxColumn217.HeaderText = "n35n"
        Me.DataGridViewTextBoxColumn217.Name = "DataGridViewTextBoxColumn217"
        '
        'DataGridViewTextBoxColumn218
        '
        Me.DataGridViewTextBoxColumn218.DataPropertyName = "n36n"
        Me.DataGridViewTextBoxColumn218.HeaderText = "n36n"
        Me.DataGridViewTextBoxColumn218.Name = "DataGridViewTextBoxColumn218"
        '
        'DataGridViewTextBoxColumn219
        '
        Me.DataGridViewTextBoxColumn219.DataPropertyName = "n37n"
        Me.DataGridViewTextBoxColumn219.HeaderText = "n37n"
        Me.DataGridViewTextBoxColumn219.Name = "DataGridViewTextBoxColumn219"
        '
        'DataGridViewTextBoxColumn220
        '
        Me.DataGridViewTextBoxColumn220.DataPropertyName = "n38n"
        Me.DataGridViewTextBoxColumn220.HeaderText = "n38n"
        Me.DataGridViewTextBoxColumn220.Name = "DataGridViewTextBoxColumn220"
        '
        'DataGridViewTextBoxColumn221
        '
        Me.DataGridViewTextBoxColumn221.DataPropertyName = "n39n"
        Me.DataGridViewTextBoxColumn221.HeaderText = "n39n"
        Me.DataGridViewTextBoxColumn221.Name = "DataGridViewTextBoxColumn221"
        '
        'DataGridViewTextBoxColumn222
        '
        Me.DataGridViewTextBoxColumn222.DataPropertyName = "n40n"
        Me.DataGridViewTextBoxColumn222.HeaderText = "n40n"
        Me.DataGridViewTextBoxColumn222.Name = "DataGridViewTextBoxColumn222"
        '
        'DataGridViewTextBoxColumn223
        '
        Me.DataGridViewTextBoxColumn223.DataPropertyName = "n41n"
        Me.DataGridViewTextBoxColumn223.HeaderText = "n41n"
        Me.DataGridViewTextBoxColumn223.Name = "DataGridViewTextBoxColumn223"
        '
        'DataGridViewTextBoxColumn224
        '
        Me.DataGridViewTextBoxColumn224.DataPropertyName = "n42n"
        Me.DataGridViewTextBoxColumn224.HeaderText = "n42n"
        Me.DataGridViewTextBoxColumn224.Name = "DataGridViewTextBoxColumn224"
        '
        'DataGridViewTextBoxColumn225
        '
        Me.DataGridViewTextBoxColumn225.DataPropertyName = "n43n"
        Me.DataGridViewTextBoxColumn225.HeaderText = "n43n"
        Me.DataGridViewTextBoxColumn225.Name = "DataGridViewTextBoxColumn225"
        '
        'DataGridViewTextBoxColumn226
        '
        Me.DataGridViewTextBoxColumn226.DataPropertyName = "n44n"
        Me.DataGridViewTextBoxColumn226.HeaderText = "n44n"
        Me.DataGridViewTextBoxColumn226.Name = "DataGridViewTextBoxColumn226"
        '
        'DataGridViewTextBoxColumn227
        '
        Me.DataGridViewTextBoxColumn227.DataPropertyName = "n45n"
        Me.DataGridViewTextBoxColumn227.HeaderText = "n45n"
        Me.DataGridViewTextBoxColumn227.Name = "DataGridViewTextBoxColumn227"
        '
        'DataGridViewTextBoxColumn228
        '
        Me.DataGridViewTextBoxColumn228.DataPropertyName = "n46n"
        Me.DataGridViewTextBoxColumn228.HeaderText = "n46n"
        Me.DataGridViewTextBoxColumn228.Name = "DataGridViewTextBoxColumn228"
        '
        'DataGridViewTextBoxColumn229
        '
        Me.DataGridViewTextBoxColumn229.DataPropertyName = "n47n"
        Me.DataGridViewTextBoxColumn229.HeaderText = "n47n"
        Me.DataGridViewTextBoxColumn229.Name = "DataGridViewTextBoxColumn229"
        '
        'DataGridViewTextBoxColumn230
        '
        Me.DataGridViewTextBoxColumn230.DataPropertyName = "n48n"
        Me.DataGridViewTextBoxColumn230.HeaderText = "n48n"
        Me.DataGridViewTextBoxColumn230.Name = "DataGridViewTextBoxColumn230"
        '
        'DataGridViewTextBoxColumn231
        '
        Me.DataGridViewTextBoxColumn231.DataPropertyName = "n49n"
        Me.DataGridViewTextBoxColumn231.HeaderText = "n49n"
        Me.DataGridViewTextBoxColumn231.Name = "DataGridViewTextBoxColumn231"
        '
        'DataGridViewTextBoxColumn232
        '
        Me.DataGridViewTextBoxColumn232.DataPropertyName = "n50n"
        Me.DataGridViewTextBoxColumn232.HeaderText = "n50n"
        Me.DataGridViewTextBoxColumn232.Name = "DataGridViewTextBoxColumn232"
        '
        'DataGridViewTextBoxColumn233
        '
        Me.DataGridViewTextBoxColumn233.DataPropertyName = "n51n"
        Me.DataGridViewTextBoxColumn233.HeaderText = "n51n"
        Me.DataGridViewTextBoxColumn233.Name = "DataGridViewTextBoxColumn233"
        '
        'DataGridViewTextBoxColumn234
        '
        Me.DataGridViewTextBoxColumn234.DataPropertyName = "n52n"
        Me.DataGridViewTextBoxColumn234.HeaderText = "n52n"
        Me.DataGridViewTextBoxColumn234.Name = "DataGridViewTextBoxColumn234"
        '
        'DataGridViewTextBoxColumn235
        '
        Me.DataGridViewTextBoxColumn235.DataPropertyName = "n53n"
        Me.DataGridViewTextBoxColumn235.HeaderText = "n53n"
        Me.DataGridViewTextBoxColumn235.Name = "DataGridViewTextBoxColumn235"
        '
        'DataGridViewTextBoxColumn236
        '
        Me.DataGridViewTextBoxColumn236.DataPropertyName = "n54n"
        Me.DataGridViewTextBoxColumn236.HeaderText = "n54n"
        Me.DataGridViewTextBoxColumn236.Name = "DataGridViewTextBoxColumn236"
        '
        'DataGridViewTextBoxColumn237
        '
        Me.DataGridViewTextBoxColumn237.DataPropertyName = "n55n"
        Me.DataGridViewTextBoxColumn237.HeaderText = "n55n"
        Me.DataGridViewTextBoxColumn237.Name = "DataGridViewTextBoxColumn237"
        '
        'DataGridViewTextBoxColumn238
        '
        Me.DataGridViewTextBoxColumn238.DataPropertyName = "n56n"
        Me.DataGridViewTextBoxColumn238.HeaderText = "n56n"
        Me.DataGridViewTextBoxColumn238.Name = "DataGridViewTextBoxColumn238"
        '
        'DataGridViewTextBoxColumn239
        '
        Me.DataGridViewTextBoxColumn239.DataPropertyName = "n57n"
        Me.DataGridViewTextBoxColumn239.HeaderText = "n57n"
        Me.DataGridViewTextBoxColumn239.Name = "DataGridViewTextBoxColumn239"
        '
        'DataGridViewTextBoxColumn240
        '
        Me.DataGridViewTextBoxColumn240.DataPropertyName = "n58n"
        Me.DataGridViewTextBoxColumn240.HeaderText = "n58n"
        Me.DataGridViewTextBoxColumn240.Name = "DataGridViewTextBoxColumn240"
        '
        'DataGridViewTextBoxColumn241
        '
        Me.DataGridViewTextBoxColumn241.DataPropertyName = "n59n"
        Me.DataGridViewTextBoxColumn241.HeaderText = "n59n"
        Me.DataGridViewTextBoxColumn241.Name = "DataGridViewTextBoxColumn241"
        '
        'DataGridViewTextBoxColumn242
        '
        Me.DataGridViewTextBoxColumn242.DataPropertyName = "n60n"
        Me.DataGridViewTextBoxColumn242.HeaderText = "n60n"
        Me.DataGridViewTextBoxColumn242.Name = "DataGridViewTextBoxColumn242"
        '
        'DataGridViewTextBoxColumn243
        '
        Me.DataGridViewTextBoxColumn243.DataPropertyName = "n61n"
        Me.DataGridViewTextBoxColumn243.HeaderText = "n61n"
        Me.DataGridViewTextBoxColumn243.Name = "DataGridViewTextBoxColumn243"
        '
        'DataGridViewTextBoxColumn244
        '
        Me.DataGridViewTextBoxColumn244.DataPropertyName = "n62n"
        Me.DataGridViewTextBoxColumn244.HeaderText = "n62n"
        Me.DataGridViewTextBoxColumn244.Name = "DataGridViewTextBoxColumn244"
        '
        'DataGridViewTextBoxColumn245
        '
        Me.DataGridViewTextBoxColumn245.DataPropertyName = "n63n"
        Me.DataGridViewTextBoxColumn245.HeaderText = "n63n"
        Me.DataGridViewTextBoxColumn245.Name = "DataGridViewTextBoxColumn245"
        '
        'DataGridViewTextBoxColumn246
        '
        Me.DataGridViewTextBoxColumn246.DataPropertyName = "n64n"
        Me.DataGridViewTextBoxColumn246.HeaderText = "n64n"
        Me.DataGridViewTextBoxColumn246.Name = "DataGridViewTextBoxColumn246"
        '
        'DataGridViewTextBoxColumn247
        '
        Me.DataGridViewTextBoxColumn247.DataPropertyName = "n65n"
        Me.DataGridViewTextBoxColumn247.HeaderText = "n65n"
        Me.DataGridViewTextBoxColumn247.Name = "DataGridViewTextBoxColumn247"
        '
        'DataGridViewTextBoxColumn248
        '
        Me.DataGridViewTextBoxColumn248.DataPropertyName = "n66n"
        Me.DataGridViewTextBoxColumn248.HeaderText = "n66n"
        Me.DataGridViewTextBoxColumn248.Name = "DataGridViewTextBoxColumn248"
        '
        'DataGridViewTextBoxColumn249
        '
        Me.DataGridViewTextBoxColumn249.DataPropertyName = "n67n"
        Me.DataGridViewTextBoxColumn249.HeaderText = "n67n"
        Me.DataGridViewTextBoxColumn249.Name = "DataGridViewTextBoxColumn249"
        '
        'DataGridViewTextBoxColumn250
        '
        Me.DataGridViewTextBoxColumn250.DataPropertyName = "n68n"
        Me.DataGridViewTextBoxColumn250.HeaderText = "n68n"
        Me.DataGridViewTextBoxColumn250.Name = "DataGridViewTextBoxColumn250"
        '
        'DataGridViewTextBoxColumn251
        '
        Me.DataGridViewTextBoxColumn251.DataPropertyName = "n69n"
        Me.DataGridViewTextBoxColumn251.HeaderText = "n69n"
        Me.DataGridViewTextBoxColumn251.Name = "DataGridViewTextBoxColumn251"
        '
        'DataGridViewTextBoxColumn252
        '
        Me.DataGridViewTextBoxColumn252.DataPropertyName = "n70n"
        Me.DataGridViewTextBoxColumn252.HeaderText = "n70n"
        Me.DataGridViewTextBoxColumn252.Name = "DataGridViewTextBoxColumn252"
        '
        'DataGridViewTextBoxColumn253
        '
        Me.DataGridViewTextBoxColumn253.DataPropertyName = "n71n"
        Me.DataGridViewTextBoxColumn253.HeaderText = "n71n"
        Me.DataGridViewTextBoxColumn253.Name = "DataGridViewTextBoxColumn253"
        '
        'DataGridViewTextBoxColumn254
        '
        Me.DataGridViewTextBoxColumn254.DataPropertyName = "n72n"
        Me.DataGridViewTextBoxColumn254.HeaderText = "n72n"
        Me.DataGridViewTextBoxColumn254.Name = "DataGridViewTextBoxColumn254"
        '
        'DataGridViewTextBoxColumn255
        '
        Me.DataGridViewTextBoxColumn255.DataPropertyName = "n73n"
        Me.DataGridViewTextBoxColumn255.HeaderText = "n73n"
        Me.DataGridViewTextBoxColumn255.Name = "DataGridViewTextBoxColumn255"
        '
        'DataGridViewTextBoxColumn256
        '
        Me.DataGridViewTextBoxColumn256.DataPropertyName = "n74n"
        Me.DataGridViewTextBoxColumn256.HeaderText = "n74n"
        Me.DataGridViewTextBoxColumn256.Name = "DataGridViewTextBoxColumn256"
        '
        'DataGridViewTextBoxColumn257
        '
        Me.DataGridViewTextBoxColumn257.DataPropertyName = "n75n"
        Me.DataGridViewTextBoxColumn257.HeaderText = "n75n"
        Me.DataGridViewTextBoxColumn257.Name = "DataGridViewTextBoxColumn257"
        '
        'DataGridViewTextBoxColumn258
        '
        Me.DataGridViewTextBoxColumn258.DataPropertyName = "n76n"
        Me.DataGridViewTextBoxColumn258.HeaderText = "n76n"
        Me.DataGridViewTextBoxColumn258.Name = "DataGridViewTextBoxColumn258"
        '
        'DataGridViewTextBoxColumn259
        '
        Me.DataGridViewTextBoxColumn259.DataPropertyName = "n77n"
        Me.DataGridViewTextBoxColumn259.HeaderText = "n77n"
        Me.DataGridViewTextBoxColumn259.Name = "DataGridViewTextBoxColumn259"
        '
        'DataGridViewTextBoxColumn260
        '
        Me.DataGridViewTextBoxColumn260.DataPropertyName = "n78n"
        Me.DataGridViewTextBoxColumn260.HeaderText = "n78n"
        Me.DataGridViewTextBoxColumn260.Name = "DataGridViewTextBoxColumn260"
        '
        'DataGridViewTextBoxColumn261
        '
        Me.DataGridViewTextBoxColumn261.DataPropertyName = "n79n"
        Me.DataGridViewTextBoxColumn261.HeaderText = "n79n"
        Me.DataGridViewTextBoxColumn261.Name = "DataGridViewTextBoxColumn261"
        '
        'DataGridViewTextBoxColumn262
        '
        Me.DataGridViewTextBoxColumn262.DataPropertyName = "n80n"
        Me.DataGridViewTextBoxColumn262.HeaderText = "n80n"
        Me.DataGridViewTextBoxColumn262.Name = "DataGridViewTextBoxColumn262"
        '
        'DataGridViewTextBoxColumn263
        '
        Me.DataGridViewTextBoxColumn263.DataPropertyName = "n81n"
        Me.DataGridViewTextBoxColumn263.HeaderText = "n81n"
        Me.DataGridViewTextBoxColumn263.Name = "DataGridViewTextBoxColumn263"
        '
        'DataGridViewTextBoxColumn264
        '
        Me.DataGridViewTextBoxColumn264.DataPropertyName = "n82n"
        Me.DataGridViewTextBoxColumn264.HeaderText = "n82n"
        Me.DataGridViewTextBoxColumn264.Name = "DataGridViewTextBoxColumn264"
        '
        'DataGridViewTextBoxColumn265
        '
        Me.DataGridViewTextBoxColumn265.DataPropertyName = "n83n"
        Me.DataGridViewTextBoxColumn265.HeaderText = "n83n"
        Me.DataGridViewTextBoxColumn265.Name = "DataGridViewTextBoxColumn265"
        '
        'DataGridViewTextBoxColumn266
        '
        Me.DataGridViewTextBoxColumn266.DataPropertyName = "n84n"
        Me.DataGridViewTextBoxColumn266.HeaderText = "n84n"
        Me.DataGridViewTextBoxColumn266.Name = "DataGridViewTextBoxColumn266"
        '
        'DataGridViewTextBoxColumn267
        '
        Me.DataGridViewTextBoxColumn267.DataPropertyName = "n85n"
        Me.DataGridViewTextBoxColumn267.HeaderText = "n85n"
        Me.DataGridViewTextBoxColumn267.Name = "DataGridViewTextBoxColumn267"
        '
        'DataGridViewTextBoxColumn268
        '
        Me.DataGridViewTextBoxColumn268.DataPropertyName = "n86n"
        Me.DataGridViewTextBoxColumn268.HeaderText = "n86n"
        Me.DataGridViewTextBoxColumn268.Name = "DataGridViewTextBoxColumn268"
        '
        'DataGridViewTextBoxColumn269
        '
        Me.DataGridViewTextBoxColumn269.DataPropertyName = "n87n"
        Me.DataGridViewTextBoxColumn269.HeaderText = "n87n"
        Me.DataGridViewTextBoxColumn269.Name = "DataGridViewTextBoxColumn269"
        '
        'DataGridViewTextBoxColumn270
        '
        Me.DataGridViewTextBoxColumn270.DataPropertyName = "n88n"
        Me.DataGridViewTextBoxColumn270.HeaderText = "n88n"
        Me.DataGridViewTextBoxColumn270.Name = "DataGridViewTextBoxColumn270"
        '
        'DataGridViewTextBoxColumn271
        '
        Me.DataGridViewTextBoxColumn271.DataPropertyName = "n89n"
        Me.DataGridViewTextBoxColumn271.HeaderText = "n89n"
        Me.DataGridViewTextBoxColumn271.Name = "DataGridViewTextBoxColumn271"
        '
        'DataGridViewTextBoxColumn272
        '
        Me.DataGridViewTextBoxColumn272.DataPropertyName = "n90n"
        Me.DataGridViewTextBoxColumn272.HeaderText = "n90n"
        Me.DataGridViewTextBoxColumn272.Name = "DataGridViewTextBoxColumn272"
        '
        'DataGridViewTextBoxColumn273
        '
        Me.DataGridViewTextBoxColumn273.DataPropertyName = "n91n"
        Me.DataGridViewTextBoxColumn273.HeaderText = "n91n"
        Me.DataGridViewTextBoxColumn273.Name = "DataGridViewTextBoxColumn273"
        '
        'DataGridViewTextBoxColumn274
        '
        Me.DataGridViewTextBoxColumn274.DataPropertyName = "n92n"
        Me.DataGridViewTextBoxColumn274.HeaderText = "n92n"
        Me.DataGridViewTextBoxColumn274.Name = "DataGridViewTextBoxColumn274"
        '
        'DataGridViewTextBoxColumn275
        '
        Me.DataGridViewTextBoxColumn275.DataPropertyName = "n93n"
        Me.DataGridViewTextBoxColumn275.HeaderText = "n93n"
        Me.DataGridViewTextBoxColumn275.Name = "DataGridViewTextBoxColumn275"
        '
        'DataGridViewTextBoxColumn276
        '
        Me.DataGridViewTextBoxColumn276.DataPropertyName = "n94n"
        Me.DataGridViewTextBoxColumn276.HeaderText = "n94n"
        Me.DataGridViewTextBoxColumn276.Name = "DataGridViewTextBoxColumn276"
        '
        'DataGridViewTextBoxColumn277
        '
        Me.DataGridViewTextBoxColumn277.DataPropertyName = "n95n"
        Me.DataGridViewTextBoxColumn277.HeaderText = "n95n"
        Me.DataGridViewTextBoxColumn277.Name = "DataGridViewTextBoxColumn277"
        '
        'DataGridViewTextBoxColumn278
        '
        Me.DataGridViewTextBoxColumn278.DataPropertyName = "n96n"
        Me.DataGridViewTextBoxColumn278.HeaderText = "n96n"
        Me.DataGridViewTextBoxColumn278.Name = "DataGridViewTextBoxColumn278"
        '
        'DataGridViewTextBoxColumn279
        '
        Me.DataGridViewTextBoxColumn279.DataPropertyName = "n97n"
        Me.DataGridViewTextBoxColumn279.HeaderText = "n97n"
        Me.DataGridViewTextBoxColumn279.Name = "DataGridViewTextBoxColumn279"
        '
        'DataGridViewTextBoxColumn280
        '
        Me.DataGridViewTextBoxColumn280.DataPropertyName = "n98n"
        Me.DataGridViewTextBoxColumn280.HeaderText = "n98n"
        Me.DataGridViewTextBoxColumn280.Name = "DataGridViewTextBoxColumn280"
        '
        'DataGridViewTextBoxColumn281
        '
        Me.DataGridViewTextBoxColumn281.DataPropertyName = "n99n"
        Me.DataGridViewTextBoxColumn281.HeaderText = "n99n"
        Me.DataGridViewTextBoxColumn281.Name = "DataGridViewTextBoxColumn281"
        '
        'DataGridViewTextBoxColumn282
        '
        Me.DataGridViewTextBoxColumn282.DataPropertyName = "n100n"
        Me.DataGridViewTextBoxColumn282.HeaderText = "n100n"
        Me.DataGridViewTextBoxColumn282.Name = "DataGridViewTextBoxColumn282"
        '
        'DataGridViewTextBoxColumn283
        '
        Me.DataGridViewTextBoxColumn283.DataPropertyName = "n101n"
        Me.DataGridViewTextBoxColumn283.HeaderText = "n101n"
        Me.DataGridViewTextBoxColumn283.Name = "DataGridViewTextBoxColumn283"
        '
        'DataGridViewTextBoxColumn284
        '
        Me.DataGridViewTextBoxColumn284.DataPropertyName = "n102n"
        Me.DataGridViewTextBoxColumn284.HeaderText = "n102n"
        Me.DataGridViewTextBoxColumn284.Name = "DataGridViewTextBoxColumn284"
        '
        'DataGridViewTextBoxColumn285
        '
        Me.DataGridViewTextBoxColumn285.DataPropertyName = "n103n"
        Me.DataGridViewTextBoxColumn285.HeaderText = "n103n"
        Me.DataGridViewTextBoxColumn285.Name = "DataGridViewTextBoxColumn285"
        '
        'DataGridViewTextBoxColumn286
        '
        Me.DataGridViewTextBoxColumn286.DataPropertyName = "n104n"
        Me.DataGridViewTextBoxColumn286.HeaderText = "n104n"
        Me.DataGridViewTextBoxColumn286.Name = "DataGridViewTextBoxColumn286"
        '
        'DataGridViewTextBoxColumn287
        '
        Me.DataGridViewTextBoxColumn287.DataPropertyName = "n105n"
        Me.DataGridViewTextBoxColumn287.HeaderText = "n105n"
        Me.DataGridViewTextBoxColumn287.Name = "DataGridViewTextBoxColumn287"
        '
        'DataGridViewTextBoxColumn288
        '
        Me.DataGridViewTextBoxColumn288.DataPropertyName = "n106n"
        Me.DataGridViewTextBoxColumn288.HeaderText = "n106n"
        Me.DataGridViewTextBoxColumn288.Name = "DataGridViewTextBoxColumn288"
        '
        'DataGridViewTextBoxColumn289
        '
        Me.DataGridViewTextBoxColumn289.DataPropertyName = "n107n"
        Me.DataGridViewTextBoxColumn289.HeaderText = "n107n"
        Me.DataGridViewTextBoxColumn289.Name = "DataGridViewTextBoxColumn289"
        '
        'DataGridViewTextBoxColumn290
        '
        Me.DataGridViewTextBoxColumn290.DataPropertyName = "n108n"
        Me.DataGridViewTextBoxColumn290.HeaderText = "n108n"
        Me.DataGridViewTextBoxColumn290.Name = "DataGridViewTextBoxColumn290"
        '
        'DataGridViewTextBoxColumn291
        '
        Me.DataGridViewTextBoxColumn291.DataPropertyName = "n109n"
        Me.DataGridViewTextBoxColumn291.HeaderText = "n109n"
        Me.DataGridViewTextBoxColumn291.Name = "DataGridViewTextBoxColumn291"
        '
        'DataGridViewTextBoxColumn292
        '
        Me.DataGridViewTextBoxColumn292.DataPropertyName = "n110n"
        Me.DataGridViewTextBoxColumn292.HeaderText = "n110n"
        Me.DataGridViewTextBoxColumn292.Name = "DataGridViewTextBoxColumn292"
        '
        'DataGridViewTextBoxColumn293
        '
        Me.DataGridViewTextBoxColumn293.DataPropertyName = "n111n"
        Me.DataGridViewTextBoxColumn293.HeaderText = "n111n"
        Me.DataGridViewTextBoxColumn293.Name = "DataGridViewTextBoxColumn293"
        '
        'DataGridViewTextBoxColumn294
        '
        Me.DataGridViewTextBoxColumn294.DataPropertyName = "n112n"
        Me.DataGridViewTextBoxColumn294.HeaderText = "n112n"
        Me.DataGridViewTextBoxColumn294.Name = "DataGridViewTextBoxColumn294"
        '
        'DataGridViewTextBoxColumn295
        '
        Me.DataGridViewTextBoxColumn295.DataPropertyName = "n113n"
        Me.DataGridViewTextBoxColumn295.HeaderText = "n113n"
        Me.DataGridViewTextBoxColumn295.Name = "DataGridViewTextBoxColumn295"
        '
        'DataGridViewTextBoxColumn296
        '
        Me.DataGridViewTextBoxColumn296.DataPropertyName = "n114n"
        Me.DataGridViewTextBoxColumn296.HeaderText = "n114n"
        Me.DataGridViewTextBoxColumn296.Name = "DataGridViewTextBoxColumn296"
        '
        'DataGridViewTextBoxColumn297
        '
        Me.DataGridViewTextBoxColumn297.DataPropertyName = "n115n"
        Me.DataGridViewTextBoxColumn297.HeaderText = "n115n"
        Me.DataGridViewTextBoxColumn297.Name = "DataGridViewTextBoxColumn297"
        '
        'DataGridViewTextBoxColumn298
        '
        Me.DataGridViewTextBoxColumn298.DataPropertyName = "n116n"
        Me.DataGridViewTextBoxColumn298.HeaderText = "n116n"
        Me.DataGridViewTextBoxColumn298.Name = "DataGridViewTextBoxColumn298"
        '
        'DataGridViewTextBoxColumn299
        '
        Me.DataGridViewTextBoxColumn299.DataPropertyName = "n117n"
        Me.DataGridViewTextBoxColumn299.HeaderText = "n117n"
        Me.DataGridViewTextBoxColumn299.Name = "DataGridViewTextBoxColumn299"
        '
        'DataGridViewTextBoxColumn300
        '
        Me.DataGridViewTextBoxColumn300.DataPropertyName = "n118n"
        Me.DataGridViewTextBoxColumn300.HeaderText = "n118n"
        Me.DataGridViewTextBoxColumn300.Name = "DataGridViewTextBoxColumn300"
        '
        'DataGridViewTextBoxColumn301
        '
        Me.DataGridViewTextBoxColumn301.DataPropertyName = "n119n"
        Me.DataGridViewTextBoxColumn301.HeaderText = "n119n"
        Me.DataGridViewTextBoxColumn301.Name = "DataGridViewTextBoxColumn301"
        '
        'DataGridViewTextBoxColumn302
        '
        Me.DataGridViewTextBoxColumn302.DataPropertyName = "n120n"
        Me.DataGridViewTextBoxColumn302.HeaderText = "n120n"
        Me.DataGridViewTextBoxColumn302.Name = "DataGridViewTextBoxColumn302"
        '
        'DataGridViewTextBoxColumn303
        '
        Me.DataGridViewTextBoxColumn303.DataPropertyName = "n121n"
        Me.DataGridViewTextBoxColumn303.HeaderText = "n121n"
        Me.DataGridViewTextBoxColumn303.Name = "DataGridViewTextBoxColumn303"
        '
        'DataGridViewTextBoxColumn304
        '
        Me.DataGridViewTextBoxColumn304.DataPropertyName = "n122n"
        Me.DataGridViewTextBoxColumn304.HeaderText = "n122n"
        Me.DataGridViewTextBoxColumn304.Name = "DataGridViewTextBoxColumn304"
        '
        'DataGridViewTextBoxColumn305
        '
        Me.DataGridViewTextBoxColumn305.DataPropertyName = "n123n"
        Me.DataGridViewTextBoxColumn305.HeaderText = "n123n"
        Me.DataGridViewTextBoxColumn305.Name = "DataGridViewTextBoxColumn305"
        '
        'DataGridViewTextBoxColumn306
        '
        Me.DataGridViewTextBoxColumn306.DataPropertyName = "n124n"
        Me.DataGridViewTextBoxColumn306.HeaderText = "n124n"
        Me.DataGridViewTextBoxColumn306.Name = "DataGridViewTextBoxColumn306"
        '
        'DataGridViewTextBoxColumn307
        '
        Me.DataGridViewTextBoxColumn307.DataPropertyName = "n125n"
        Me.DataGridViewTextBoxColumn307.HeaderText = "n125n"
        Me.DataGridViewTextBoxColumn307.Name = "DataGridViewTextBoxColumn307"
        '
        'DataGridViewTextBoxColumn308
        '
        Me.DataGridViewTextBoxColumn308.DataPropertyName = "n126n"
        Me.DataGridViewTextBoxColumn308.HeaderText = "n126n"
        Me.DataGridViewTextBoxColumn308.Name = "DataGridViewTextBoxColumn308"
        '
        'DataGridViewTextBoxColumn309
        '
        Me.DataGridViewTextBoxColumn309.DataPropertyName = "n127n"
        Me.DataGridViewTextBoxColumn309.HeaderText = "n127n"
        Me.DataGridViewTextBoxColumn309.Name = "DataGridViewTextBoxColumn309"
        '
        'DataGridViewTextBoxColumn310
        '
        Me.DataGridViewTextBoxColumn310.DataPropertyName = "n128n"
        Me.DataGridViewTextBoxColumn310.HeaderText = "n128n"
        Me.DataGridViewTextBoxColumn310.Name = "DataGridViewTextBoxColumn310"
        '
        'DataGridViewTextBoxColumn311
        '
        Me.DataGridViewTextBoxColumn311.DataPropertyName = "n129n"
        Me.DataGridViewTextBoxColumn311.HeaderText = "n129n"
        Me.DataGridViewTextBoxColumn311.Name = "DataGridViewTextBoxColumn311"
        '
        'DataGridViewTextBoxColumn312
        '
        Me.DataGridViewTextBoxColumn312.DataPropertyName = "n130n"
        Me.DataGridViewTextBoxColumn312.HeaderText = "n130n"
        Me.DataGridViewTextBoxColumn312.Name = "DataGridViewTextBoxColumn312"
        '
        'DataGridViewTextBoxColumn313
        '
        Me.DataGridViewTextBoxColumn313.DataPropertyName = "n131n"
        Me.DataGridViewTextBoxColumn313.HeaderText = "n131n"
        Me.DataGridViewTextBoxColumn313.Name = "DataGridViewTextBoxColumn313"
        '
        'DataGridViewTextBoxColumn314
        '
        Me.DataGridViewTextBoxColumn314.DataPropertyName = "n132n"
        Me.DataGridViewTextBoxColumn314.HeaderText = "n132n"
        Me.DataGridViewTextBoxColumn314.Name = "DataGridViewTextBoxColumn314"
        '
        'DataGridViewTextBoxColumn315
        '
        Me.DataGridViewTextBoxColumn315.DataPropertyName = "n133n"
        Me.DataGridViewTextBoxColumn315.HeaderText = "n133n"
        Me.DataGridViewTextBoxColumn315.Name = "DataGridViewTextBoxColumn315"
        '
        'DataGridViewTextBoxColumn316
        '
        Me.DataGridViewTextBoxColumn316.DataPropertyName = "n134n"
        Me.DataGridViewTextBoxColumn316.HeaderText = "n134n"
        Me.DataGridViewTextBoxColumn316.Name = "DataGridViewTextBoxColumn316"
        '
        'DataGridViewTextBoxColumn317
        '
        Me.DataGridViewTextBoxColumn317.DataPropertyName = "n135n"
        Me.DataGridViewTextBoxColumn317.HeaderText = "n135n"
        Me.DataGridViewTextBoxColumn317.Name = "DataGridViewTextBoxColumn317"
        '
        'DataGridViewTextBoxColumn318
        '
        Me.DataGridViewTextBoxColumn318.DataPropertyName = "n136n"
        Me.DataGridViewTextBoxColumn318.HeaderText = "n136n"
        Me.DataGridViewTextBoxColumn318.Name = "DataGridViewTextBoxColumn318"
        '
        'DataGridViewTextBoxColumn319
        '
        Me.DataGridViewTextBoxColumn319.DataPropertyName = "n137n"
        Me.DataGridViewTextBoxColumn319.HeaderText = "n137n"
        Me.DataGridViewTextBoxColumn319.Name = "DataGridViewTextBoxColumn319"
        '
        'DataGridViewTextBoxColumn320
        '
        Me.DataGridViewTextBoxColumn320.DataPropertyName = "n138n"
        Me.DataGridViewTextBoxColumn320.HeaderText = "n138n"
        Me.DataGridViewTextBoxColumn320.Name = "DataGridViewTextBoxColumn320"
        '
        'DataGridViewTextBoxColumn321
        '
        Me.DataGridViewTextBoxColumn321.DataPropertyName = "n139n"
        Me.DataGridViewTextBoxColumn321.HeaderText = "n139n"
        Me.DataGridViewTextBoxColumn321.Name = "DataGridViewTextBoxColumn321"
        '
        'DataGridViewTextBoxColumn322
        '
        Me.DataGridViewTextBoxColumn322.DataPropertyName = "n140n"
        Me.DataGridViewTextBoxColumn322.HeaderText = "n140n"
        Me.DataGridViewTextBoxColumn322.Name = "DataGridViewTextBoxColumn322"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(208, 268)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(190, 13)
        Me.Label29.TabIndex = 231
        Me.Label29.Text = ": Kopyalamaya Uygun Olmayan Dersler"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(55, Byte), Integer))
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(188, 264)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(20, 20)
        Me.Label32.TabIndex = 230
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(208, 247)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(114, 13)
        Me.Label33.TabIndex = 229
        Me.Label33.Text = ": Kopyalanabilir Dersler"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(83, Byte), Integer))
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(188, 243)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(20, 20)
        Me.Label35.TabIndex = 228
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(39, 268)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(131, 13)
        Me.Label25.TabIndex = 227
        Me.Label25.Text = ": Kontrol Edilmemis Dersler"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(19, 264)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 20)
        Me.Label26.TabIndex = 226
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(39, 247)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(87, 13)
        Me.Label42.TabIndex = 225
        Me.Label42.Text = ": Secilmis Dersler"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(113, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(19, 243)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(20, 20)
        Me.Label31.TabIndex = 224
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(47, 1)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(225, 16)
        Me.Basligimiz.TabIndex = 249
        Me.Basligimiz.Text = "Ogrencinin 1-1 Derslerini Kopyalama"
        Me.Basligimiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Soru
        '
        Me.Soru.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Soru.Image = My.Resources.Resources.PencereButonSoruPasif
        Me.Soru.Location = New System.Drawing.Point(184, 18)
        Me.Soru.Name = "Soru"
        Me.Soru.Size = New System.Drawing.Size(14, 14)
        Me.Soru.TabIndex = 247
        Me.Soru.TabStop = False
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(184, 0)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.TabIndex = 246
        Me.Kapat.TabStop = False
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = My.Resources.Resources.PencereUstOrta
        Me.Baslik_Orta.Location = New System.Drawing.Point(41, 1)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(90, 31)
        Me.Baslik_Orta.TabIndex = 248
        Me.Baslik_Orta.TabStop = False
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(130, 1)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabIndex = 245
        Me.Baslik_Sag.TabStop = False
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = My.Resources.Resources.PencereUstSol
        Me.Baslik_Sol.Location = New System.Drawing.Point(1, 1)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.TabIndex = 244
        Me.Baslik_Sol.TabStop = False
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Location = New System.Drawing.Point(33, 659)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.TabIndex = 250
        Me.Zaman.Text = "Label1"
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(30, 657)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabIndex = 251
        Me.Alt_Sol.TabStop = False
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox7.Location = New System.Drawing.Point(44, 21)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 252
        Me.CheckBox7.UseVisualStyleBackColor = False
        '
        'BeklePanel
        '
        Me.BeklePanel.BackColor = System.Drawing.Color.Transparent
        Me.BeklePanel.Controls.Add(Me.y2)
        Me.BeklePanel.Controls.Add(Me.y1)
        Me.BeklePanel.Controls.Add(Me.BekleResmi)
        Me.BeklePanel.Location = New System.Drawing.Point(359, 259)
        Me.BeklePanel.Name = "BeklePanel"
        Me.BeklePanel.Size = New System.Drawing.Size(162, 162)
        Me.BeklePanel.TabIndex = 267
        '
        'y2
        '
        Me.y2.BackColor = System.Drawing.Color.White
        Me.y2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.y2.Location = New System.Drawing.Point(61, 134)
        Me.y2.Name = "y2"
        Me.y2.Size = New System.Drawing.Size(40, 13)
        Me.y2.TabIndex = 205
        Me.y2.Text = "% 100"
        Me.y2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'y1
        '
        Me.y1.BackColor = System.Drawing.Color.White
        Me.y1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.y1.Location = New System.Drawing.Point(43, 121)
        Me.y1.Name = "y1"
        Me.y1.Size = New System.Drawing.Size(82, 13)
        Me.y1.TabIndex = 204
        Me.y1.Text = "Kopyalaniyor.."
        Me.y1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'OgrencilerBindingSource
        '
        Me.OgrencilerBindingSource.DataMember = "Ogrenciler"
        Me.OgrencilerBindingSource.DataSource = Me.Database3DataSet
        '
        'OgrencilerTableAdapter
        '
        Me.OgrencilerTableAdapter.ClearBeforeFill = True
        '
        'OgrencilerDataGridView
        '
        Me.OgrencilerDataGridView.AllowUserToAddRows = False
        Me.OgrencilerDataGridView.AutoGenerateColumns = False
        Me.OgrencilerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgrencilerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn328, Me.DataGridViewTextBoxColumn329})
        Me.OgrencilerDataGridView.DataSource = Me.OgrencilerBindingSource
        Me.OgrencilerDataGridView.Location = New System.Drawing.Point(1283, 737)
        Me.OgrencilerDataGridView.Name = "OgrencilerDataGridView"
        Me.OgrencilerDataGridView.Size = New System.Drawing.Size(20, 20)
        Me.OgrencilerDataGridView.TabIndex = 267
        '
        'DataGridViewTextBoxColumn328
        '
        Me.DataGridViewTextBoxColumn328.DataPropertyName = "CezaBaslangic"
        Me.DataGridViewTextBoxColumn328.HeaderText = "CezaBaslangic"
        Me.DataGridViewTextBoxColumn328.Name = "DataGridViewTextBoxColumn328"
        '
        'DataGridViewTextBoxColumn329
        '
        Me.DataGridViewTextBoxColumn329.DataPropertyName = "CezaBitis"
        Me.DataGridViewTextBoxColumn329.HeaderText = "CezaBitis"
        Me.DataGridViewTextBoxColumn329.Name = "DataGridViewTextBoxColumn329"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox4.Location = New System.Drawing.Point(37, 420)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox4.TabIndex = 276
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox5.Location = New System.Drawing.Point(37, 76)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(7, 344)
        Me.PictureBox5.TabIndex = 275
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox6.Location = New System.Drawing.Point(834, 420)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox6.TabIndex = 274
        Me.PictureBox6.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox13.Location = New System.Drawing.Point(47, 420)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(787, 10)
        Me.PictureBox13.TabIndex = 273
        Me.PictureBox13.TabStop = False
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label130.Location = New System.Drawing.Point(81, 57)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(710, 18)
        Me.Label130.TabIndex = 269
        Me.Label130.Text = "..."
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox18.Location = New System.Drawing.Point(824, 56)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox18.TabIndex = 272
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox19.Location = New System.Drawing.Point(78, 56)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(746, 21)
        Me.PictureBox19.TabIndex = 271
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox20.Location = New System.Drawing.Point(37, 51)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox20.TabIndex = 270
        Me.PictureBox20.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Controls.Add(Me.Panel3)
        Me.Panel6.Controls.Add(Me.Label29)
        Me.Panel6.Controls.Add(Me.DataGridView1)
        Me.Panel6.Controls.Add(Me.Label32)
        Me.Panel6.Controls.Add(Me.Label28)
        Me.Panel6.Controls.Add(Me.Label33)
        Me.Panel6.Controls.Add(Me.Label30)
        Me.Panel6.Controls.Add(Me.Label35)
        Me.Panel6.Controls.Add(Me.Label3)
        Me.Panel6.Controls.Add(Me.Label25)
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Controls.Add(Me.Label26)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.Label42)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.Label31)
        Me.Panel6.Controls.Add(Me.CheckBox7)
        Me.Panel6.Controls.Add(Me.Label27)
        Me.Panel6.Location = New System.Drawing.Point(44, 77)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(800, 344)
        Me.Panel6.TabIndex = 268
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(43, 320)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(249, 13)
        Me.Label17.TabIndex = 255
        Me.Label17.Text = "Ogrenmek Icin Satirin Uzerine SAG Tus Ile Tiklayin."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(19, 305)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(409, 13)
        Me.Label7.TabIndex = 254
        Me.Label7.Text = "Not: 'Kontrol' Isleminden Sonra Kirmiziya Donusen Derslerin Kopyalanamama Sebebini"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Location = New System.Drawing.Point(525, 243)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(254, 76)
        Me.Panel3.TabIndex = 253
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox1.Location = New System.Drawing.Point(37, 625)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox1.TabIndex = 285
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox2.Location = New System.Drawing.Point(37, 461)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(7, 164)
        Me.PictureBox2.TabIndex = 284
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox3.Location = New System.Drawing.Point(834, 625)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox3.TabIndex = 283
        Me.PictureBox3.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox7.Location = New System.Drawing.Point(47, 625)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(787, 10)
        Me.PictureBox7.TabIndex = 282
        Me.PictureBox7.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(81, 442)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(710, 18)
        Me.Label1.TabIndex = 278
        Me.Label1.Text = "Kopyalama Secenekleri, Kontrol ve Kopyalama Islemi"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox8.Location = New System.Drawing.Point(824, 441)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox8.TabIndex = 281
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox9.Location = New System.Drawing.Point(78, 441)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(746, 21)
        Me.PictureBox9.TabIndex = 280
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox10.Location = New System.Drawing.Point(37, 436)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox10.TabIndex = 279
        Me.PictureBox10.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.CheckBox3)
        Me.Panel4.Controls.Add(Me.NumericUpDown1)
        Me.Panel4.Controls.Add(Me.CheckBox2)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.CheckBox1)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Location = New System.Drawing.Point(44, 462)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(800, 164)
        Me.Panel4.TabIndex = 277
        '
        'Form40
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(880, 680)
        Me.Controls.Add(Me.BeklePanel)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.OgrencilerDataGridView)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Soru)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.DersKapatmaOgrDataGridView)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.DersKapatmaDataGridView)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.MuhDersOgretmenDataGridView)
        Me.Controls.Add(Me.MuhDersOgrenciDataGridView)
        Me.Controls.Add(Me.DerslerDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form40"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ogrencinin 1-1 Derslerini Kopyalama"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DerslerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.MuhDersOgrenciDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgrenciBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgretmenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuhDersOgretmenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersKapatmaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersKapatmaDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersKapatmaOgrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersKapatmaOgrDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BeklePanel.ResumeLayout(False)
        CType(Me.BekleResmi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrencilerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DerslerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents MuhDersOgrenciDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MuhDersOgrenciBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MuhDersOgretmenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MuhDersOgretmenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableAdapterManager As WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager
    Friend WithEvents MuhDersOgrenciTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgrenciTableAdapter
    Friend WithEvents MuhDersOgretmenTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter
    Friend WithEvents DersKapatmaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn104 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn111 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn119 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn121 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn122 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn123 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn124 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn125 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn126 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn127 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn128 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn129 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn130 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn131 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn132 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn133 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn134 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn135 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn136 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn137 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn138 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn139 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn140 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn141 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn142 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn143 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn144 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn145 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn146 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn147 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn148 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn149 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn150 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn151 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn152 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn153 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn154 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn155 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn156 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn157 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn158 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn159 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn160 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn161 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn162 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn163 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn164 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn165 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn166 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn167 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn168 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn169 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn170 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn171 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn172 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn173 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn174 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn175 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn176 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn177 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn178 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn179 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn180 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn181 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DersKapatmaOgrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn182 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn183 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn184 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn185 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn186 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn187 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn188 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn189 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn190 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn191 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn192 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn193 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn194 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn195 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn196 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn197 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn198 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn199 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn200 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn201 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn202 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn203 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn204 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn205 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn206 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn207 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn208 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn209 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn210 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn211 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn212 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn213 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn214 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn215 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn216 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn217 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn218 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn219 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn220 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn221 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn222 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn223 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn224 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn225 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn226 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn227 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn228 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn229 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn230 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn231 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn232 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn233 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn234 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn235 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn236 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn237 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn238 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn239 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn240 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn241 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn242 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn243 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn244 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn245 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn246 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn247 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn248 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn249 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn250 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn251 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn252 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn253 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn254 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn255 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn256 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn257 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn258 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn259 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn260 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn261 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn262 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn263 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn264 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn265 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn266 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn267 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn268 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn269 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn270 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn271 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn272 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn273 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn274 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn275 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn276 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn277 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn278 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn279 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn280 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn281 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn282 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn283 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn284 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn285 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn286 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn287 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn288 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn289 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn290 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn291 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn292 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn293 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn294 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn295 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn296 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn297 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn298 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn299 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn300 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn301 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn302 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn303 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn304 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn305 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn306 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn307 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn308 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn309 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn310 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn311 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn312 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn313 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn314 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn315 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn316 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn317 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn318 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn319 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn320 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn321 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn322 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Soru As System.Windows.Forms.PictureBox
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents OgrencilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgrencilerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter
    Friend WithEvents OgrencilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn328 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn329 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
End Class
