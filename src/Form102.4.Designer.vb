Partial Class Form102
    Inherits System.Windows.Forms.Form

    'NOTE: the following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'DataGridViewTextBoxColumn281
        '
        Me.DataGridViewTextBoxColumn281.HeaderText = "OgrenciNo"
        Me.DataGridViewTextBoxColumn281.Name = "DataGridViewTextBoxColumn281"
        '
        'DataGridViewTextBoxColumn285
        '
        Me.DataGridViewTextBoxColumn285.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn285.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn285.Name = "DataGridViewTextBoxColumn285"
        '
        'DataGridViewTextBoxColumn289
        '
        Me.DataGridViewTextBoxColumn289.DataPropertyName = "Ucret"
        Me.DataGridViewTextBoxColumn289.HeaderText = "Ucret"
        Me.DataGridViewTextBoxColumn289.Name = "DataGridViewTextBoxColumn289"
        '
        'UcretHatirlaGrupOgretmenBindingSource
        '
        Me.UcretHatirlaGrupOgretmenBindingSource.DataMember = "UcretHatirlaGrupOgretmen"
        Me.UcretHatirlaGrupOgretmenBindingSource.DataSource = Me.Database1DataSet
        '
        'UcretHatirlaGrupOgretmenTableAdapter
        '
        Me.UcretHatirlaGrupOgretmenTableAdapter.ClearBeforeFill = True
        '
        'UcretHatirlaGrupOgretmenDataGridView
        '
        Me.UcretHatirlaGrupOgretmenDataGridView.AllowUserToAddRows = False
        Me.UcretHatirlaGrupOgretmenDataGridView.AutoGenerateColumns = False
        Me.UcretHatirlaGrupOgretmenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.UcretHatirlaGrupOgretmenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn282, Me.DataGridViewTextBoxColumn283, Me.DataGridViewTextBoxColumn284})
        Me.UcretHatirlaGrupOgretmenDataGridView.DataSource = Me.UcretHatirlaGrupOgretmenBindingSource
        Me.UcretHatirlaGrupOgretmenDataGridView.Location = New System.Drawing.Point(1314, 462)
        Me.UcretHatirlaGrupOgretmenDataGridView.Name = "UcretHatirlaGrupOgretmenDataGridView"
        Me.UcretHatirlaGrupOgretmenDataGridView.Size = New System.Drawing.Size(21, 25)
        Me.UcretHatirlaGrupOgretmenDataGridView.TabIndex = 249
        '
        'DataGridViewTextBoxColumn282
        '
        Me.DataGridViewTextBoxColumn282.DataPropertyName = "GrupKodu"
        Me.DataGridViewTextBoxColumn282.HeaderText = "GrupKodu"
        Me.DataGridViewTextBoxColumn282.Name = "DataGridViewTextBoxColumn282"
        '
        'DataGridViewTextBoxColumn283
        '
        Me.DataGridViewTextBoxColumn283.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn283.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn283.Name = "DataGridViewTextBoxColumn283"
        '
        'DataGridViewTextBoxColumn284
        '
        Me.DataGridViewTextBoxColumn284.DataPropertyName = "Ucret"
        Me.DataGridViewTextBoxColumn284.HeaderText = "Ucret"
        Me.DataGridViewTextBoxColumn284.Name = "DataGridViewTextBoxColumn284"
        '
        'YanBranslarBindingSource
        '
        Me.YanBranslarBindingSource.DataMember = "YanBranslar"
        Me.YanBranslarBindingSource.DataSource = Me.Database1DataSet
        '
        'YanBranslarTableAdapter
        '
        Me.YanBranslarTableAdapter.ClearBeforeFill = True
        '
        'YanBranslarDataGridView
        '
        Me.YanBranslarDataGridView.AllowUserToAddRows = False
        Me.YanBranslarDataGridView.AutoGenerateColumns = False
        Me.YanBranslarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.YanBranslarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn286, Me.DataGridViewTextBoxColumn287})
        Me.YanBranslarDataGridView.DataSource = Me.YanBranslarBindingSource
        Me.YanBranslarDataGridView.Location = New System.Drawing.Point(1311, 447)
        Me.YanBranslarDataGridView.Name = "YanBranslarDataGridView"
        Me.YanBranslarDataGridView.Size = New System.Drawing.Size(18, 15)
        Me.YanBranslarDataGridView.TabIndex = 250
        '
        'DataGridViewTextBoxColumn286
        '
        Me.DataGridViewTextBoxColumn286.DataPropertyName = "OgretmenNo"
        Me.DataGridViewTextBoxColumn286.HeaderText = "OgretmenNo"
        Me.DataGridViewTextBoxColumn286.Name = "DataGridViewTextBoxColumn286"
        '
        'DataGridViewTextBoxColumn287
        '
        Me.DataGridViewTextBoxColumn287.DataPropertyName = "YanBransi"
        Me.DataGridViewTextBoxColumn287.HeaderText = "YanBransi"
        Me.DataGridViewTextBoxColumn287.Name = "DataGridViewTextBoxColumn287"
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(50, 7)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(140, 16)
        Me.Basligimiz.TabIndex = 256
        Me.Basligimiz.Text = "Grup Ders Duzenleme"
        Me.Basligimiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Soru
        '
        Me.Soru.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Soru.Image = My.Resources.Resources.PencereButonSoruPasif
        Me.Soru.Location = New System.Drawing.Point(187, 21)
        Me.Soru.Name = "Soru"
        Me.Soru.Size = New System.Drawing.Size(14, 14)
        Me.Soru.TabIndex = 254
        Me.Soru.TabStop = False
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(187, 3)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.TabIndex = 253
        Me.Kapat.TabStop = False
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = My.Resources.Resources.PencereUstOrta
        Me.Baslik_Orta.Location = New System.Drawing.Point(44, 4)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(90, 31)
        Me.Baslik_Orta.TabIndex = 255
        Me.Baslik_Orta.TabStop = False
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(133, 4)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabIndex = 252
        Me.Baslik_Sag.TabStop = False
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = My.Resources.Resources.PencereUstSol
        Me.Baslik_Sol.Location = New System.Drawing.Point(4, 4)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.TabIndex = 251
        Me.Baslik_Sol.TabStop = False
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Location = New System.Drawing.Point(5, 701)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.TabIndex = 257
        Me.Zaman.Text = "Label1"
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 699)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabIndex = 258
        Me.Alt_Sol.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox13.Location = New System.Drawing.Point(7, 684)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox13.TabIndex = 267
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox14.Location = New System.Drawing.Point(7, 88)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(7, 596)
        Me.PictureBox14.TabIndex = 266
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox15.Location = New System.Drawing.Point(332, 684)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox15.TabIndex = 265
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox16.Location = New System.Drawing.Point(17, 684)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(315, 10)
        Me.PictureBox16.TabIndex = 264
        Me.PictureBox16.TabStop = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(52, 61)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(176, 18)
        Me.Label14.TabIndex = 260
        Me.Label14.Text = "Grup Secimi"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox17.Location = New System.Drawing.Point(322, 60)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox17.TabIndex = 263
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox18.Location = New System.Drawing.Point(48, 60)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(274, 21)
        Me.PictureBox18.TabIndex = 262
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox19.Location = New System.Drawing.Point(7, 55)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox19.TabIndex = 261
        Me.PictureBox19.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.Label8)
        Me.Panel7.Controls.Add(Me.GruplarDataGridView)
        Me.Panel7.Controls.Add(Me.Label17)
        Me.Panel7.Controls.Add(Me.Label221)
        Me.Panel7.Controls.Add(Me.DataGridView3)
        Me.Panel7.Controls.Add(Me.Label3)
        Me.Panel7.Location = New System.Drawing.Point(14, 81)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(328, 606)
        Me.Panel7.TabIndex = 259
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Image = My.Resources.Resources.ikn_kullanici_cikar32
        Me.Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.Location = New System.Drawing.Point(46, 510)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(235, 36)
        Me.Label18.TabIndex = 230
        Me.Label18.Text = "          Secili Ogrenciyi Gruptan Cikart"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Image = My.Resources.Resources.ikn_kullanici_ekle32
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(46, 471)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(235, 36)
        Me.Label8.TabIndex = 229
        Me.Label8.Text = "          Gruba Ogrenci Ekle"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox4.Location = New System.Drawing.Point(348, 684)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox4.TabIndex = 276
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox5.Location = New System.Drawing.Point(348, 88)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(7, 596)
        Me.PictureBox5.TabIndex = 275
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox6.Location = New System.Drawing.Point(893, 684)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox6.TabIndex = 274
        Me.PictureBox6.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox20.Location = New System.Drawing.Point(358, 684)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(535, 10)
        Me.PictureBox20.TabIndex = 273
        Me.PictureBox20.TabStop = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(393, 61)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(176, 18)
        Me.Label20.TabIndex = 269
        Me.Label20.Text = "Grubun Haftalik Ders Programi"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox21.Location = New System.Drawing.Point(883, 60)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox21.TabIndex = 272
        Me.PictureBox21.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox22.Location = New System.Drawing.Point(389, 60)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(494, 21)
        Me.PictureBox22.TabIndex = 271
        Me.PictureBox22.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox23.Location = New System.Drawing.Point(348, 55)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox23.TabIndex = 270
        Me.PictureBox23.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label19)
        Me.Panel8.Controls.Add(Me.Label138)
        Me.Panel8.Controls.Add(Me.Label135)
        Me.Panel8.Controls.Add(Me.Label134)
        Me.Panel8.Controls.Add(Me.Panel5)
        Me.Panel8.Controls.Add(Me.Panel3)
        Me.Panel8.Location = New System.Drawing.Point(355, 81)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(548, 606)
        Me.Panel8.TabIndex = 268
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Image = My.Resources.Resources.ikn_kopyala32
        Me.Label19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.Location = New System.Drawing.Point(95, 544)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(357, 46)
        Me.Label19.TabIndex = 241
        Me.Label19.Text = "Bu Haftanin Derslerini Sonraki Haftalara Kopyala"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label138.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.Image = My.Resources.Resources.ikn_sag24
        Me.Label138.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label138.Location = New System.Drawing.Point(337, 493)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(115, 46)
        Me.Label138.TabIndex = 240
        Me.Label138.Text = "Sonraki Hafta"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label135.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Black
        Me.Label135.Location = New System.Drawing.Point(216, 493)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(115, 46)
        Me.Label135.TabIndex = 239
        Me.Label135.Text = "Bu Hafta"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label134.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Black
        Me.Label134.Image = My.Resources.Resources.ikn_sol24
        Me.Label134.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label134.Location = New System.Drawing.Point(95, 493)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(115, 46)
        Me.Label134.TabIndex = 238
        Me.Label134.Text = "Onceki Hafta"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox1.Location = New System.Drawing.Point(909, 684)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox1.TabIndex = 285
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox2.Location = New System.Drawing.Point(909, 88)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(7, 596)
        Me.PictureBox2.TabIndex = 284
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox3.Location = New System.Drawing.Point(1234, 684)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox3.TabIndex = 283
        Me.PictureBox3.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox7.Location = New System.Drawing.Point(919, 684)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(315, 10)
        Me.PictureBox7.TabIndex = 282
        Me.PictureBox7.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(954, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(251, 18)
        Me.Label5.TabIndex = 278
        Me.Label5.Text = "Ogretmen Secimi - Ucretlendirme ve Dersin Konusu"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox8.Location = New System.Drawing.Point(1224, 60)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox8.TabIndex = 281
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox9.Location = New System.Drawing.Point(950, 60)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(274, 21)
        Me.PictureBox9.TabIndex = 280
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox10.Location = New System.Drawing.Point(909, 55)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox10.TabIndex = 279
        Me.PictureBox10.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.OgretmenlerDataGridView)
        Me.Panel1.Location = New System.Drawing.Point(916, 81)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 606)
        Me.Panel1.TabIndex = 277
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label22)
        Me.Panel4.Controls.Add(Me.TextBox25)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Label23)
        Me.Panel4.Location = New System.Drawing.Point(18, 427)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(289, 100)
        Me.Panel4.TabIndex = 231
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label22.Location = New System.Drawing.Point(267, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 16)
        Me.Label22.TabIndex = 165
        Me.Label22.Text = "<"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.Visible = False
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label23.Location = New System.Drawing.Point(4, 46)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 16)
        Me.Label23.TabIndex = 166
        Me.Label23.Text = ">"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.ComboBox1)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Location = New System.Drawing.Point(18, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(290, 160)
        Me.Panel2.TabIndex = 230
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Image = My.Resources.Resources.ikn_hatirla24
        Me.Label21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.Location = New System.Drawing.Point(44, 103)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(201, 30)
        Me.Label21.TabIndex = 240
        Me.Label21.Text = "Ucreti Ileride Hatirla.!"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BeklePanel
        '
        Me.BeklePanel.BackColor = System.Drawing.Color.Transparent
        Me.BeklePanel.Controls.Add(Me.BekleResmi)
        Me.BeklePanel.Location = New System.Drawing.Point(544, 275)
        Me.BeklePanel.Name = "BeklePanel"
        Me.BeklePanel.Size = New System.Drawing.Size(162, 162)
        Me.BeklePanel.TabIndex = 302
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
        Me.DersKapatmaOgrDataGridView.AllowUserToAddRows = False
        Me.DersKapatmaOgrDataGridView.AutoGenerateColumns = False
        Me.DersKapatmaOgrDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DersKapatmaOgrDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn288, Me.DataGridViewTextBoxColumn290, Me.DataGridViewTextBoxColumn291, Me.DataGridViewTextBoxColumn292, Me.DataGridViewTextBoxColumn293, Me.DataGridViewTextBoxColumn294, Me.DataGridViewTextBoxColumn295, Me.DataGridViewTextBoxColumn296, Me.DataGridViewTextBoxColumn297, Me.DataGridViewTextBoxColumn298, Me.DataGridViewTextBoxColumn299, Me.DataGridViewTextBoxColumn300, Me.DataGridViewTextBoxColumn301, Me.DataGridViewTextBoxColumn302, Me.DataGridViewTextBoxColumn303, Me.DataGridViewTextBoxColumn304, Me.DataGridViewTextBoxColumn305, Me.DataGridViewTextBoxColumn306, Me.DataGridViewTextBoxColumn307, Me.DataGridViewTextBoxColumn308, Me.DataGridViewTextBoxColumn309, Me.DataGridViewTextBoxColumn310, Me.DataGridViewTextBoxColumn311, Me.DataGridViewTextBoxColumn312, Me.DataGridViewTextBoxColumn313, Me.DataGridViewTextBoxColumn314, Me.DataGridViewTextBoxColumn315, Me.DataGridViewTextBoxColumn316, Me.DataGridViewTextBoxColumn317, Me.DataGridViewTextBoxColumn318, Me.DataGridViewTextBoxColumn319, Me.DataGridViewTextBoxColumn320, Me.DataGridViewTextBoxColumn321, Me.DataGridViewTextBoxColumn322, Me.DataGridViewTextBoxColumn323, Me.DataGridViewTextBoxColumn324, Me.DataGridViewTextBoxColumn325, Me.DataGridViewTextBoxColumn326, Me.DataGridViewTextBoxColumn327, Me.DataGridViewTextBoxColumn328, Me.DataGridViewTextBoxColumn329, Me.DataGridViewTextBoxColumn330, Me.DataGridViewTextBoxColumn331, Me.DataGridViewTextBoxColumn332, Me.DataGridViewTextBoxColumn333, Me.DataGridViewTextBoxColumn334, Me.DataGridViewTextBoxColumn335, Me.DataGridViewTextBoxColumn336, Me.DataGridViewTextBoxColumn337, Me.DataGridViewTextBoxColumn338, Me.DataGridViewTextBoxColumn339, Me.DataGridViewTextBoxColumn340, Me.DataGridViewTextBoxColumn341, Me.DataGridViewTextBoxColumn342, Me.DataGridViewTextBoxColumn343, Me.DataGridViewTextBoxColumn344, Me.DataGridViewTextBoxColumn345, Me.DataGridViewTextBoxColumn346, Me.DataGridViewTextBoxColumn347, Me.DataGridViewTextBoxColumn348, Me.DataGridViewTextBoxColumn349, Me.DataGridViewTextBoxColumn350, Me.DataGridViewTextBoxColumn351, Me.DataGridViewTextBoxColumn352, Me.DataGridViewTextBoxColumn353, Me.DataGridViewTextBoxColumn354, Me.DataGridViewTextBoxColumn355, Me.DataGridViewTextBoxColumn356, Me.DataGridViewTextBoxColumn357, Me.DataGridViewTextBoxColumn358, Me.DataGridViewTextBoxColumn359, Me.DataGridViewTextBoxColumn360, Me.DataGridViewTextBoxColumn361, Me.DataGridViewTextBoxColumn362, Me.DataGridViewTextBoxColumn363, Me.DataGridViewTextBoxColumn364, Me.DataGridViewTextBoxColumn365, Me.DataGridViewTextBoxColumn366, Me.DataGridViewTextBoxColumn367, Me.DataGridViewTextBoxColumn368, Me.DataGridViewTextBoxColumn369, Me.DataGridViewTextBoxColumn370, Me.DataGridViewTextBoxColumn371, Me.DataGridViewTextBoxColumn372, Me.DataGridViewTextBoxColumn373, Me.DataGridViewTextBoxColumn374, Me.DataGridViewTextBoxColumn375, Me.DataGridViewTextBoxColumn376, Me.DataGridViewTextBoxColumn377, Me.DataGridViewTextBoxColumn378, Me.DataGridViewTextBoxColumn379, Me.DataGridViewTextBoxColumn380, Me.DataGridViewTextBoxColumn381, Me.DataGridViewTextBoxColumn382, Me.DataGridViewTextBoxColumn383, Me.DataGridViewTextBoxColumn384, Me.DataGridViewTextBoxColumn385, Me.DataGridViewTextBoxColumn386, Me.DataGridViewTextBoxColumn387, Me.DataGridViewTextBoxColumn388, Me.DataGridViewTextBoxColumn389, Me.DataGridViewTextBoxColumn390, Me.DataGridViewTextBoxColumn391, Me.DataGridViewTextBoxColumn392, Me.DataGridViewTextBoxColumn393, Me.DataGridViewTextBoxColumn394, Me.DataGridViewTextBoxColumn395, Me.DataGridViewTextBoxColumn396, Me.DataGridViewTextBoxColumn397, Me.DataGridViewTextBoxColumn398, Me.DataGridViewTextBoxColumn399, Me.DataGridViewTextBoxColumn400, Me.DataGridViewTextBoxColumn401, Me.DataGridViewTextBoxColumn402, Me.DataGridViewTextBoxColumn403, Me.DataGridViewTextBoxColumn404, Me.DataGridViewTextBoxColumn405, Me.DataGridViewTextBoxColumn406, Me.DataGridViewTextBoxColumn407, Me.DataGridViewTextBoxColumn408, Me.DataGridViewTextBoxColumn409, Me.DataGridViewTextBoxColumn410, Me.DataGridViewTextBoxColumn411, Me.DataGridViewTextBoxColumn412, Me.DataGridViewTextBoxColumn413, Me.DataGridViewTextBoxColumn414, Me.DataGridViewTextBoxColumn415, Me.DataGridViewTextBoxColumn416, Me.DataGridViewTextBoxColumn417, Me.DataGridViewTextBoxColumn418, Me.DataGridViewTextBoxColumn419, Me.DataGridViewTextBoxColumn420, Me.DataGridViewTextBoxColumn421, Me.DataGridViewTextBoxColumn422, Me.DataGridViewTextBoxColumn423, Me.DataGridViewTextBoxColumn424, Me.DataGridViewTextBoxColumn425, Me.DataGridViewTextBoxColumn426, Me.DataGridViewTextBoxColumn427, Me.DataGridViewTextBoxColumn428, Me.DataGridViewTextBoxColumn429})
        Me.DersKapatmaOgrDataGridView.DataSource = Me.DersKapatmaOgrBindingSource
        Me.DersKapatmaOgrDataGridView.Location = New System.Drawing.Point(1290, 245)
        Me.DersKapatmaOgrDataGridView.Name = "DersKapatmaOgrDataGridView"
        Me.DersKapatmaOgrDataGridView.Size = New System.Drawing.Size(40, 26)
        Me.DersKapatmaOgrDataGridView.TabIndex = 230
        '
        'DataGridViewTextBoxColumn288
        '
        Me.DataGridViewTextBoxColumn288.DataPropertyName = "OgrNomuz"
        Me.DataGridViewTextBoxColumn288.HeaderText = "OgrNomuz"
        Me.DataGridViewTextBoxColumn288.Name = "DataGridViewTextBoxColumn288"
        '
        'DataGridViewTextBoxColumn290
        '
        Me.DataGridViewTextBoxColumn290.DataPropertyName = "n1n"
        Me.DataGridViewTextBoxColumn290.HeaderText = "n1n"
        Me.DataGridViewTextBoxColumn290.Name = "DataGridViewTextBoxColumn290"
        '
        'DataGridViewTextBoxColumn291
        '
        Me.DataGridViewTextBoxColumn291.DataPropertyName = "n2n"
        Me.DataGridViewTextBoxColumn291.HeaderText = "n2n"
        Me.DataGridViewTextBoxColumn291.Name = "DataGridViewTextBoxColumn291"
        '
        'DataGridViewTextBoxColumn292
        '
        Me.DataGridViewTextBoxColumn292.DataPropertyName = "n3n"
        Me.DataGridViewTextBoxColumn292.HeaderText = "n3n"
        Me.DataGridViewTextBoxColumn292.Name = "DataGridViewTextBoxColumn292"
        '
        'DataGridViewTextBoxColumn293
        '
        Me.DataGridViewTextBoxColumn293.DataPropertyName = "n4n"
        Me.DataGridViewTextBoxColumn293.HeaderText = "n4n"
        Me.DataGridViewTextBoxColumn293.Name = "DataGridViewTextBoxColumn293"
        '
        'DataGridViewTextBoxColumn294
        '
        Me.DataGridViewTextBoxColumn294.DataPropertyName = "n5n"
        Me.DataGridViewTextBoxColumn294.HeaderText = "n5n"
        Me.DataGridViewTextBoxColumn294.Name = "DataGridViewTextBoxColumn294"
        '
        'DataGridViewTextBoxColumn295
        '
        Me.DataGridViewTextBoxColumn295.DataPropertyName = "n6n"
        Me.DataGridViewTextBoxColumn295.HeaderText = "n6n"
        Me.DataGridViewTextBoxColumn295.Name = "DataGridViewTextBoxColumn295"
        '
        'DataGridViewTextBoxColumn296
        '
        Me.DataGridViewTextBoxColumn296.DataPropertyName = "n7n"
        Me.DataGridViewTextBoxColumn296.HeaderText = "n7n"
        Me.DataGridViewTextBoxColumn296.Name = "DataGridViewTextBoxColumn296"
        '
        'DataGridViewTextBoxColumn297
        '
        Me.DataGridViewTextBoxColumn297.DataPropertyName = "n8n"
        Me.DataGridViewTextBoxColumn297.HeaderText = "n8n"
        Me.DataGridViewTextBoxColumn297.Name = "DataGridViewTextBoxColumn297"
        '
        'DataGridViewTextBoxColumn298
        '
        Me.DataGridViewTextBoxColumn298.DataPropertyName = "n9n"
        Me.DataGridViewTextBoxColumn298.HeaderText = "n9n"
        Me.DataGridViewTextBoxColumn298.Name = "DataGridViewTextBoxColumn298"
        '
        'DataGridViewTextBoxColumn299
        '
        Me.DataGridViewTextBoxColumn299.DataPropertyName = "n10n"
        Me.DataGridViewTextBoxColumn299.HeaderText = "n10n"
        Me.DataGridViewTextBoxColumn299.Name = "DataGridViewTextBoxColumn299"
        '
        'DataGridViewTextBoxColumn300
        '
        Me.DataGridViewTextBoxColumn300.DataPropertyName = "n11n"
        Me.DataGridViewTextBoxColumn300.HeaderText = "n11n"
        Me.DataGridViewTextBoxColumn300.Name = "DataGridViewTextBoxColumn300"
        '
        'DataGridViewTextBoxColumn301
        '
        Me.DataGridViewTextBoxColumn301.DataPropertyName = "n12n"
        Me.DataGridViewTextBoxColumn301.HeaderText = "n12n"
        Me.DataGridViewTextBoxColumn301.Name = "DataGridViewTextBoxColumn301"
        '
        'DataGridViewTextBoxColumn302
        '
        Me.DataGridViewTextBoxColumn302.DataPropertyName = "n13n"
        Me.DataGridViewTextBoxColumn302.HeaderText = "n13n"
        Me.DataGridViewTextBoxColumn302.Name = "DataGridViewTextBoxColumn302"
        '
        'DataGridViewTextBoxColumn303
        '
        Me.DataGridViewTextBoxColumn303.DataPropertyName = "n14n"
        Me.DataGridViewTextBoxColumn303.HeaderText = "n14n"
        Me.DataGridViewTextBoxColumn303.Name = "DataGridViewTextBoxColumn303"
        '
        'DataGridViewTextBoxColumn304
        '
        Me.DataGridViewTextBoxColumn304.DataPropertyName = "n15n"
        Me.DataGridViewTextBoxColumn304.HeaderText = "n15n"
        Me.DataGridViewTextBoxColumn304.Name = "DataGridViewTextBoxColumn304"
        '
        'DataGridViewTextBoxColumn305
        '
        Me.DataGridViewTextBoxColumn305.DataPropertyName = "n16n"
        Me.DataGridViewTextBoxColumn305.HeaderText = "n16n"
        Me.DataGridViewTextBoxColumn305.Name = "DataGridViewTextBoxColumn305"
        '
        'DataGridViewTextBoxColumn306
        '
        Me.DataGridViewTextBoxColumn306.DataPropertyName = "n17n"
        Me.DataGridViewTextBoxColumn306.HeaderText = "n17n"
        Me.DataGridViewTextBoxColumn306.Name = "DataGridViewTextBoxColumn306"
        '
        'DataGridViewTextBoxColumn307
        '
        Me.DataGridViewTextBoxColumn307.DataPropertyName = "n18n"
        Me.DataGridViewTextBoxColumn307.HeaderText = "n18n"
        Me.DataGridViewTextBoxColumn307.Name = "DataGridViewTextBoxColumn307"
        '
        'DataGridViewTextBoxColumn308
        '
        Me.DataGridViewTextBoxColumn308.DataPropertyName = "n19n"
        Me.DataGridViewTextBoxColumn308.HeaderText = "n19n"
        Me.DataGridViewTextBoxColumn308.Name = "DataGridViewTextBoxColumn308"
        '
        'DataGridViewTextBoxColumn309
        '
        Me.DataGridViewTextBoxColumn309.DataPropertyName = "n20n"
        Me.DataGridViewTextBoxColumn309.HeaderText = "n20n"
        Me.DataGridViewTextBoxColumn309.Name = "DataGridViewTextBoxColumn309"
        '
        'DataGridViewTextBoxColumn310
        '
        Me.DataGridViewTextBoxColumn310.DataPropertyName = "n21n"
        Me.DataGridViewTextBoxColumn310.HeaderText = "n21n"
        Me.DataGridViewTextBoxColumn310.Name = "DataGridViewTextBoxColumn310"
        '
        'DataGridViewTextBoxColumn311
        '
        Me.DataGridViewTextBoxColumn311.DataPropertyName = "n22n"
        Me.DataGridViewTextBoxColumn311.HeaderText = "n22n"
        Me.DataGridViewTextBoxColumn311.Name = "DataGridViewTextBoxColumn311"
        '
        'DataGridViewTextBoxColumn312
        '
        Me.DataGridViewTextBoxColumn312.DataPropertyName = "n23n"
        Me.DataGridViewTextBoxColumn312.HeaderText = "n23n"
        Me.DataGridViewTextBoxColumn312.Name = "DataGridViewTextBoxColumn312"
        '
        'DataGridViewTextBoxColumn313
        '
        Me.DataGridViewTextBoxColumn313.DataPropertyName = "n24n"
        Me.DataGridViewTextBoxColumn313.HeaderText = "n24n"
        Me.DataGridViewTextBoxColumn313.Name = "DataGridViewTextBoxColumn313"
        '
        'DataGridViewTextBoxColumn314
        '
        Me.DataGridViewTextBoxColumn314.DataPropertyName = "n25n"
        Me.DataGridViewTextBoxColumn314.HeaderText = "n25n"
        Me.DataGridViewTextBoxColumn314.Name = "DataGridViewTextBoxColumn314"
        '
        'DataGridViewTextBoxColumn315
        '
        Me.DataGridViewTextBoxColumn315.DataPropertyName = "n26n"
        Me.DataGridViewTextBoxColumn315.HeaderText = "n26n"
        Me.DataGridViewTextBoxColumn315.Name = "DataGridViewTextBoxColumn315"
        '
        'DataGridViewTextBoxColumn316
        '
        Me.DataGridViewTextBoxColumn316.DataPropertyName = "n27n"
        Me.DataGridViewTextBoxColumn316.HeaderText = "n27n"
        Me.DataGridViewTextBoxColumn316.Name = "DataGridViewTextBoxColumn316"
        '
        'DataGridViewTextBoxColumn317
        '
        Me.DataGridViewTextBoxColumn317.DataPropertyName = "n28n"
        Me.DataGridViewTextBoxColumn317.HeaderText = "n28n"
        Me.DataGridViewTextBoxColumn317.Name = "DataGridViewTextBoxColumn317"
        '
        'DataGridViewTextBoxColumn318
        '
        Me.DataGridViewTextBoxColumn318.DataPropertyName = "n29n"
        Me.DataGridViewTextBoxColumn318.HeaderText = "n29n"
        Me.DataGridViewTextBoxColumn318.Name = "DataGridViewTextBoxColumn318"
        '
        'DataGridViewTextBoxColumn319
        '
        Me.DataGridViewTextBoxColumn319.DataPropertyName = "n30n"
        Me.DataGridViewTextBoxColumn319.HeaderText = "n30n"
        Me.DataGridViewTextBoxColumn319.Name = "DataGridViewTextBoxColumn319"
        '
        'DataGridViewTextBoxColumn320
        '
        Me.DataGridViewTextBoxColumn320.DataPropertyName = "n31n"
        Me.DataGridViewTextBoxColumn320.HeaderText = "n31n"
        Me.DataGridViewTextBoxColumn320.Name = "DataGridViewTextBoxColumn320"
        '
        'DataGridViewTextBoxColumn321
        '
        Me.DataGridViewTextBoxColumn321.DataPropertyName = "n32n"
        Me.DataGridViewTextBoxColumn321.HeaderText = "n32n"
        Me.DataGridViewTextBoxColumn321.Name = "DataGridViewTextBoxColumn321"
        '
        'DataGridViewTextBoxColumn322
        '
        Me.DataGridViewTextBoxColumn322.DataPropertyName = "n33n"
        Me.DataGridViewTextBoxColumn322.HeaderText = "n33n"
        Me.DataGridViewTextBoxColumn322.Name = "DataGridViewTextBoxColumn322"
        '
        'DataGridViewTextBoxColumn323
        '
        Me.DataGridViewTextBoxColumn323.DataPropertyName = "n34n"
        Me.DataGridViewTextBoxColumn323.HeaderText = "n34n"
        Me.DataGridViewTextBoxColumn323.Name = "DataGridViewTextBoxColumn323"
        '
        'DataGridViewTextBoxColumn324
        '
        Me.DataGridViewTextBoxColumn324.DataPropertyName = "n35n"
        Me.DataGridViewTextBoxColumn324.HeaderText = "n35n"
        Me.DataGridViewTextBoxColumn324.Name = "DataGridViewTextBoxColumn324"
        '
        'DataGridViewTextBoxColumn325
        '
        Me.DataGridViewTextBoxColumn325.DataPropertyName = "n36n"
        Me.DataGridViewTextBoxColumn325.HeaderText = "n36n"
        Me.DataGridViewTextBoxColumn325.Name = "DataGridViewTextBoxColumn325"
        '
        'DataGridViewTextBoxColumn326
        '
        Me.DataGridViewTextBoxColumn326.DataPropertyName = "n37n"
        Me.DataGridViewTextBoxColumn326.HeaderText = "n37n"
        Me.DataGridViewTextBoxColumn326.Name = "DataGridViewTextBoxColumn326"
        '
        'DataGridViewTextBoxColumn327
        '
        Me.DataGridViewTextBoxColumn327.DataPropertyName = "n38n"
        Me.DataGridViewTextBoxColumn327.HeaderText = "n38n"
        Me.DataGridViewTextBoxColumn327.Name = "DataGridViewTextBoxColumn327"
        '
        'DataGridViewTextBoxColumn328
        '
        Me.DataGridViewTextBoxColumn328.DataPropertyName = "n39n"
        Me.DataGridViewTextBoxColumn328.HeaderText = "n39n"
        Me.DataGridViewTextBoxColumn328.Name = "DataGridViewTextBoxColumn328"
        '
        'DataGridViewTextBoxColumn329
        '
        Me.DataGridViewTextBoxColumn329.DataPropertyName = "n40n"
        Me.DataGridViewTextBoxColumn329.HeaderText = "n40n"
        Me.DataGridViewTextBoxColumn329.Name = "DataGridViewTextBoxColumn329"
        '
        'DataGridViewTextBoxColumn330
        '
        Me.DataGridViewTextBoxColumn330.DataPropertyName = "n41n"
        Me.DataGridViewTextBoxColumn330.HeaderText = "n41n"
        Me.DataGridViewTextBoxColumn330.Name = "DataGridViewTextBoxColumn330"
        '
        'DataGridViewTextBoxColumn331
        '
        Me.DataGridViewTextBoxColumn331.DataPropertyName = "n42n"
        Me.DataGridViewTextBoxColumn331.HeaderText = "n42n"
        Me.DataGridViewTextBoxColumn331.Name = "DataGridViewTextBoxColumn331"
        '
        'DataGridViewTextBoxColumn332
        '
        Me.DataGridViewTextBoxColumn332.DataPropertyName = "n43n"
        Me.DataGridViewTextBoxColumn332.HeaderText = "n43n"
        Me.DataGridViewTextBoxColumn332.Name = "DataGridViewTextBoxColumn332"
        '
        'DataGridViewTextBoxColumn333
        '
        Me.DataGridViewTextBoxColumn333.DataPropertyName = "n44n"
        Me.DataGridViewTextBoxColumn333.HeaderText = "n44n"
        Me.DataGridViewTextBoxColumn333.Name = "DataGridViewTextBoxColumn333"
        '
        'DataGridViewTextBoxColumn334
        '
        Me.DataGridViewTextBoxColumn334.DataPropertyName = "n45n"
        Me.DataGridViewTextBoxColumn334.HeaderText = "n45n"
        Me.DataGridViewTextBoxColumn334.Name = "DataGridViewTextBoxColumn334"
        '
        'DataGridViewTextBoxColumn335
        '
        Me.DataGridViewTextBoxColumn335.DataPropertyName = "n46n"
        Me.DataGridViewTextBoxColumn335.HeaderText = "n46n"
        Me.DataGridViewTextBoxColumn335.Name = "DataGridViewTextBoxColumn335"
        '
        'DataGridViewTextBoxColumn336
        '
        Me.DataGridViewTextBoxColumn336.DataPropertyName = "n47n"
        Me.DataGridViewTextBoxColumn336.HeaderText = "n47n"
        Me.DataGridViewTextBoxColumn336.Name = "DataGridViewTextBoxColumn336"
        '
        'DataGridViewTextBoxColumn337
        '
        Me.DataGridViewTextBoxColumn337.DataPropertyName = "n48n"
        Me.DataGridViewTextBoxColumn337.HeaderText = "n48n"
        Me.DataGridViewTextBoxColumn337.Name = "DataGridViewTextBoxColumn337"
        '
        'DataGridViewTextBoxColumn338
        '
        Me.DataGridViewTextBoxColumn338.DataPropertyName = "n49n"
        Me.DataGridViewTextBoxColumn338.HeaderText = "n49n"
        Me.DataGridViewTextBoxColumn338.Name = "DataGridViewTextBoxColumn338"
        '
        'DataGridViewTextBoxColumn339
        '
        Me.DataGridViewTextBoxColumn339.DataPropertyName = "n50n"
        Me.DataGridViewTextBoxColumn339.HeaderText = "n50n"
        Me.DataGridViewTextBoxColumn339.Name = "DataGridViewTextBoxColumn339"
        '
        'DataGridViewTextBoxColumn340
        '
        Me.DataGridViewTextBoxColumn340.DataPropertyName = "n51n"
        Me.DataGridViewTextBoxColumn340.HeaderText = "n51n"
        Me.DataGridViewTextBoxColumn340.Name = "DataGridViewTextBoxColumn340"
        '
        'DataGridViewTextBoxColumn341
        '
        Me.DataGridViewTextBoxColumn341.DataPropertyName = "n52n"
        Me.DataGridViewTextBoxColumn341.HeaderText = "n52n"
        Me.DataGridViewTextBoxColumn341.Name = "DataGridViewTextBoxColumn341"
        '
        'DataGridViewTextBoxColumn342
        '
        Me.DataGridViewTextBoxColumn342.DataPropertyName = "n53n"
        Me.DataGridViewTextBoxColumn342.HeaderText = "n53n"
        Me.DataGridViewTextBoxColumn342.Name = "DataGridViewTextBoxColumn342"
        '
        'DataGridViewTextBoxColumn343
        '
        Me.DataGridViewTextBoxColumn343.DataPropertyName = "n54n"
        Me.DataGridViewTextBoxColumn343.HeaderText = "n54n"
        Me.DataGridViewTextBoxColumn343.Name = "DataGridViewTextBoxColumn343"
        '
        'DataGridViewTextBoxColumn344
        '
        Me.DataGridViewTextBoxColumn344.DataPropertyName = "n55n"
        Me.DataGridViewTextBoxColumn344.HeaderText = "n55n"
        Me.DataGridViewTextBoxColumn344.Name = "DataGridViewTextBoxColumn344"
        '
        'DataGridViewTextBoxColumn345
        '
        Me.DataGridViewTextBoxColumn345.DataPropertyName = "n56n"
        Me.DataGridViewTextBoxColumn345.HeaderText = "n56n"
        Me.DataGridViewTextBoxColumn345.Name = "DataGridViewTextBoxColumn345"
        '
        'DataGridViewTextBoxColumn346
        '
        Me.DataGridViewTextBoxColumn346.DataPropertyName = "n57n"
        Me.DataGridViewTextBoxColumn346.HeaderText = "n57n"
        Me.DataGridViewTextBoxColumn346.Name = "DataGridViewTextBoxColumn346"
        '
        'DataGridViewTextBoxColumn347
        '
        Me.DataGridViewTextBoxColumn347.DataPropertyName = "n58n"
        Me.DataGridViewTextBoxColumn347.HeaderText = "n58n"
        Me.DataGridViewTextBoxColumn347.Name = "DataGridViewTextBoxColumn347"
        '
        'DataGridViewTextBoxColumn348
        '
        Me.DataGridViewTextBoxColumn348.DataPropertyName = "n59n"
        Me.DataGridViewTextBoxColumn348.HeaderText = "n59n"
        Me.DataGridViewTextBoxColumn348.Name = "DataGridViewTextBoxColumn348"
        '
        'DataGridViewTextBoxColumn349
        '
        Me.DataGridViewTextBoxColumn349.DataPropertyName = "n60n"
        Me.DataGridViewTextBoxColumn349.HeaderText = "n60n"
        Me.DataGridViewTextBoxColumn349.Name = "DataGridViewTextBoxColumn349"
        '
        'DataGridViewTextBoxColumn350
        '
        Me.DataGridViewTextBoxColumn350.DataPropertyName = "n61n"
        Me.DataGridViewTextBoxColumn350.HeaderText = "n61n"
        Me.DataGridViewTextBoxColumn350.Name = "DataGridViewTextBoxColumn350"
        '
        'DataGridViewTextBoxColumn351
        '
        Me.DataGridViewTextBoxColumn351.DataPropertyName = "n62n"
        Me.DataGridViewTextBoxColumn351.HeaderText = "n62n"
        Me.DataGridViewTextBoxColumn351.Name = "DataGridViewTextBoxColumn351"
        '
        'DataGridViewTextBoxColumn352
        '
        Me.DataGridViewTextBoxColumn352.DataPropertyName = "n63n"
        Me.DataGridViewTextBoxColumn352.HeaderText = "n63n"
        Me.DataGridViewTextBoxColumn352.Name = "DataGridViewTextBoxColumn352"
        '
        'DataGridViewTextBoxColumn353
        '
        Me.DataGridViewTextBoxColumn353.DataPropertyName = "n64n"
        Me.DataGridViewTextBoxColumn353.HeaderText = "n64n"
        Me.DataGridViewTextBoxColumn353.Name = "DataGridViewTextBoxColumn353"
        '
        'DataGridViewTextBoxColumn354
        '
        Me.DataGridViewTextBoxColumn354.DataPropertyName = "n65n"
        Me.DataGridViewTextBoxColumn354.HeaderText = "n65n"
        Me.DataGridViewTextBoxColumn354.Name = "DataGridViewTextBoxColumn354"
        '
        'DataGridViewTextBoxColumn355
        '
        Me.DataGridViewTextBoxColumn355.DataPropertyName = "n66n"
        Me.DataGridViewTextBoxColumn355.HeaderText = "n66n"
        Me.DataGridViewTextBoxColumn355.Name = "DataGridViewTextBoxColumn355"
        '
        'DataGridViewTextBoxColumn356
        '
        Me.DataGridViewTextBoxColumn356.DataPropertyName = "n67n"
        Me.DataGridViewTextBoxColumn356.HeaderText = "n67n"
        Me.DataGridViewTextBoxColumn356.Name = "DataGridViewTextBoxColumn356"
        '
        'DataGridViewTextBoxColumn357
        '
        Me.DataGridViewTextBoxColumn357.DataPropertyName = "n68n"
        Me.DataGridViewTextBoxColumn357.HeaderText = "n68n"
        Me.DataGridViewTextBoxColumn357.Name = "DataGridViewTextBoxColumn357"
        '
        'DataGridViewTextBoxColumn358
        '
        Me.DataGridViewTextBoxColumn358.DataPropertyName = "n69n"
        Me.DataGridViewTextBoxColumn358.HeaderText = "n69n"
        Me.DataGridViewTextBoxColumn358.Name = "DataGridViewTextBoxColumn358"
        '
        'DataGridViewTextBoxColumn359
        '
        Me.DataGridViewTextBoxColumn359.DataPropertyName = "n70n"
        Me.DataGridViewTextBoxColumn359.HeaderText = "n70n"
        Me.DataGridViewTextBoxColumn359.Name = "DataGridViewTextBoxColumn359"
        '
        'DataGridViewTextBoxColumn360
        '
        Me.DataGridViewTextBoxColumn360.DataPropertyName = "n71n"
        Me.DataGridViewTextBoxColumn360.HeaderText = "n71n"
        Me.DataGridViewTextBoxColumn360.Name = "DataGridViewTextBoxColumn360"
        '
        'DataGridViewTextBoxColumn361
        '
        Me.DataGridViewTextBoxColumn361.DataPropertyName = "n72n"
        Me.DataGridViewTextBoxColumn361.HeaderText = "n72n"
        Me.DataGridViewTextBoxColumn361.Name = "DataGridViewTextBoxColumn361"
        '
        'DataGridViewTextBoxColumn362
        '
        Me.DataGridViewTextBoxColumn362.DataPropertyName = "n73n"
        Me.DataGridViewTextBoxColumn362.HeaderText = "n73n"
        Me.DataGridViewTextBoxColumn362.Name = "DataGridViewTextBoxColumn362"
        '
        'DataGridViewTextBoxColumn363
        '
        Me.DataGridViewTextBoxColumn363.DataPropertyName = "n74n"
        Me.DataGridViewTextBoxColumn363.HeaderText = "n74n"
        Me.DataGridViewTextBoxColumn363.Name = "DataGridViewTextBoxColumn363"
        '
        'DataGridViewTextBoxColumn364
        '
        Me.DataGridViewTextBoxColumn364.DataPropertyName = "n75n"
        Me.DataGridViewTextBoxColumn364.HeaderText = "n75n"
        Me.DataGridViewTextBoxColumn364.Name = "DataGridViewTextBoxColumn364"
        '
        'DataGridViewTextBoxColumn365
        '
        Me.DataGridViewTextBoxColumn365.DataPropertyName = "n76n"
        Me.DataGridViewTextBoxColumn365.HeaderText = "n76n"
        Me.DataGridViewTextBoxColumn365.Name = "DataGridViewTextBoxColumn365"
        '
        'DataGridViewTextBoxColumn366
        '
        Me.DataGridViewTextBoxColumn366.DataPropertyName = "n77n"
        Me.DataGridViewTextBoxColumn366.HeaderText = "n77n"
        Me.DataGridViewTextBoxColumn366.Name = "DataGridViewTextBoxColumn366"
        '
        'DataGridViewTextBoxColumn367
        '
        Me.DataGridViewTextBoxColumn367.DataPropertyName = "n78n"
        Me.DataGridViewTextBoxColumn367.HeaderText = "n78n"
        Me.DataGridViewTextBoxColumn367.Name = "DataGridViewTextBoxColumn367"
        '
        'DataGridViewTextBoxColumn368
        '
        Me.DataGridViewTextBoxColumn368.DataPropertyName = "n79n"
        Me.DataGridViewTextBoxColumn368.HeaderText = "n79n"
        Me.DataGridViewTextBoxColumn368.Name = "DataGridViewTextBoxColumn368"
        '
        'DataGridViewTextBoxColumn369
        '
        Me.DataGridViewTextBoxColumn369.DataPropertyName = "n80n"
        Me.DataGridViewTextBoxColumn369.HeaderText = "n80n"
        Me.DataGridViewTextBoxColumn369.Name = "DataGridViewTextBoxColumn369"
        '
        'DataGridViewTextBoxColumn370
        '
        Me.DataGridViewTextBoxColumn370.DataPropertyName = "n81n"
        Me.DataGridViewTextBoxColumn370.HeaderText = "n81n"
        Me.DataGridViewTextBoxColumn370.Name = "DataGridViewTextBoxColumn370"
        '
        'DataGridViewTextBoxColumn371
        '
        Me.DataGridViewTextBoxColumn371.DataPropertyName = "n82n"
        Me.DataGridViewTextBoxColumn371.HeaderText = "n82n"
        Me.DataGridViewTextBoxColumn371.Name = "DataGridViewTextBoxColumn371"
        '
        'DataGridViewTextBoxColumn372
        '
        Me.DataGridViewTextBoxColumn372.DataPropertyName = "n83n"
        Me.DataGridViewTextBoxColumn372.HeaderText = "n83n"
        Me.DataGridViewTextBoxColumn372.Name = "DataGridViewTextBoxColumn372"

    End Sub

End Class
