<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form101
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
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.GruplarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GruplarTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GruplarTableAdapter()
        Me.TableAdapterManager = New WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager()
        Me.OgretmenlerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter()
        Me.GruplarDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OgretmenlerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OgretmenlerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GruplarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GruplarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GruplarBindingSource
        '
        Me.GruplarBindingSource.DataMember = "Gruplar"
        Me.GruplarBindingSource.DataSource = Me.Database3DataSet
        '
        'GruplarTableAdapter
        '
        Me.GruplarTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.GruplarTableAdapter = Me.GruplarTableAdapter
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
        Me.TableAdapterManager.OgretmenlerTableAdapter = Me.OgretmenlerTableAdapter
        Me.TableAdapterManager.OgretmenTelTableAdapter = Nothing
        Me.TableAdapterManager.SaatlerTableAdapter = Nothing
        Me.TableAdapterManager.TaksitKalanBorclarTableAdapter = Nothing
        Me.TableAdapterManager.TaksitOdemeleriTableAdapter = Nothing
        Me.TableAdapterManager.TaksitPlanlariTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OgretmenlerTableAdapter
        '
        Me.OgretmenlerTableAdapter.ClearBeforeFill = True
        '
        'GruplarDataGridView
        '
        Me.GruplarDataGridView.AllowUserToAddRows = False
        Me.GruplarDataGridView.AutoGenerateColumns = False
        Me.GruplarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GruplarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.GruplarDataGridView.DataSource = Me.GruplarBindingSource
        Me.GruplarDataGridView.Location = New System.Drawing.Point(665, 159)
        Me.GruplarDataGridView.Name = "GruplarDataGridView"
        Me.GruplarDataGridView.Size = New System.Drawing.Size(25, 17)
        Me.GruplarDataGridView.TabIndex = 102
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "GrupAdi"
        Me.DataGridViewTextBoxColumn1.HeaderText = "GrupAdi"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "GrupKodu"
        Me.DataGridViewTextBoxColumn2.HeaderText = "GrupKodu"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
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
        Me.OgretmenlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.OgretmenlerDataGridView.DataSource = Me.OgretmenlerBindingSource
        Me.OgretmenlerDataGridView.Location = New System.Drawing.Point(715, 130)
        Me.OgretmenlerDataGridView.Name = "OgretmenlerDataGridView"
        Me.OgretmenlerDataGridView.Size = New System.Drawing.Size(27, 17)
        Me.OgretmenlerDataGridView.TabIndex = 102
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "OgretmenKodu"
        Me.DataGridViewTextBoxColumn3.HeaderText = "OgretmenKodu"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Adi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Adi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Soyadi"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Soyadi"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Bransi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Bransi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "VerdigiDers"
        Me.DataGridViewTextBoxColumn7.HeaderText = "VerdigiDers"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(65, 5)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(111, 16)
        Me.Basligimiz.TabIndex = 222
        Me.Basligimiz.Text = "Ders Turu Secimi"
        Me.Basligimiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(184, 2)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.TabIndex = 220
        Me.Kapat.TabStop = False
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = My.Resources.Resources.PencereUstOrta
        Me.Baslik_Orta.Location = New System.Drawing.Point(41, 3)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(90, 31)
        Me.Baslik_Orta.TabIndex = 221
        Me.Baslik_Orta.TabStop = False
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(130, 3)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabIndex = 219
        Me.Baslik_Sag.TabStop = False
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = My.Resources.Resources.PencereUstSol
        Me.Baslik_Sol.Location = New System.Drawing.Point(1, 3)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.TabIndex = 218
        Me.Baslik_Sol.TabStop = False
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Location = New System.Drawing.Point(0, 388)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.TabIndex = 223
        Me.Zaman.Text = "Label1"
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(-3, 386)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabIndex = 224
        Me.Alt_Sol.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Image = My.Resources.Resources.ikn_grup32
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(68, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 50)
        Me.Label5.TabIndex = 226
        Me.Label5.Text = "Grup Ders" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Duzenleme"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Image = My.Resources.Resources.ikn_birebir32
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(68, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 50)
        Me.Label3.TabIndex = 225
        Me.Label3.Text = "1-1 Ders" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Duzenleme"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox4.Location = New System.Drawing.Point(46, 328)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox4.TabIndex = 283
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox5.Location = New System.Drawing.Point(46, 102)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(7, 226)
        Me.PictureBox5.TabIndex = 282
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox6.Location = New System.Drawing.Point(341, 328)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox6.TabIndex = 281
        Me.PictureBox6.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox10.Location = New System.Drawing.Point(56, 328)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(285, 10)
        Me.PictureBox10.TabIndex = 280
        Me.PictureBox10.TabStop = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(92, 75)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(224, 18)
        Me.Label18.TabIndex = 276
        Me.Label18.Text = "Duzenlemek Istediginiz Ders Turunu Seciniz"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox11.Location = New System.Drawing.Point(331, 74)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox11.TabIndex = 279
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox12.Location = New System.Drawing.Point(87, 74)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(244, 21)
        Me.PictureBox12.TabIndex = 278
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox13.Location = New System.Drawing.Point(46, 69)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox13.TabIndex = 277
        Me.PictureBox13.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(53, 95)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(298, 236)
        Me.Panel1.TabIndex = 275
        '
        'Form101
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(396, 407)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.OgretmenlerDataGridView)
        Me.Controls.Add(Me.GruplarDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form101"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ders Turu Secimi"
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GruplarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GruplarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgretmenlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents GruplarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GruplarTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GruplarTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.Database3DataSetTableAdapters.TableAdapterManager
    Friend WithEvents OgretmenlerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter
    Friend WithEvents GruplarDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgretmenlerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
