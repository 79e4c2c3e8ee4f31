Partial Class Form7
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        'Label167
        '
        Label167.Cursor = System.Windows.Forms.Cursors.Hand
        Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label167.ForeColor = System.Drawing.Color.Black
        Label167.Image = My.Resources.Resources.ikn_iptal24
        Label167.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label167.Location = New System.Drawing.Point(111, 219)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(135, 30)
        Label167.TabIndex = 263
        Label167.Text = "       Secili Sinifi Sil"
        Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel8.Controls.Add(Me.Label168)
        Panel8.Controls.Add(Me.TextBox3)
        Panel8.Controls.Add(Me.Label3)
        Panel8.Controls.Add(Me.Label62)
        Panel8.Controls.Add(Me.Label61)
        Panel8.Location = New System.Drawing.Point(63, 270)
        Panel8.Name = "Panel8"
        Panel8.Size = New System.Drawing.Size(230, 111)
        Panel8.TabIndex = 145
        '
        'Label168
        '
        Label168.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Label168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label168.Cursor = System.Windows.Forms.Cursors.Hand
        Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label168.ForeColor = System.Drawing.Color.Black
        Label168.Image = My.Resources.Resources.ikn_ekle24
        Label168.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label168.Location = New System.Drawing.Point(47, 58)
        Label168.Name = "Label168"
        Label168.Size = New System.Drawing.Size(135, 30)
        Label168.TabIndex = 264
        Label168.Text = "        Listeye Ekle"
        Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox3
        '
        TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TextBox3.Location = New System.Drawing.Point(47, 35)
        TextBox3.MaxLength = 15
        TextBox3.Name = "TextBox3"
        TextBox3.Size = New System.Drawing.Size(135, 20)
        TextBox3.TabIndex = 0
        '
        'Label3
        '
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label3.Location = New System.Drawing.Point(41, 18)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(147, 14)
        Label3.TabIndex = 4
        Label3.Text = "       Yeni Sinif Adi       "
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label62.ForeColor = System.Drawing.Color.Goldenrod
        Label62.Location = New System.Drawing.Point(188, 35)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(16, 16)
        Label62.TabIndex = 69
        Label62.Text = "<"
        Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label62.Visible = False
        '
        'Label61
        '
        Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label61.ForeColor = System.Drawing.Color.Goldenrod
        Label61.Location = New System.Drawing.Point(25, 35)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(16, 16)
        Label61.TabIndex = 70
        Label61.Text = ">"
        Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label61.Visible = False
        '
        'OgrenciSiniflariDataGridView
        '
        OgrenciSiniflariDataGridView.AllowUserToAddRows = False
        OgrenciSiniflariDataGridView.AllowUserToResizeColumns = False
        OgrenciSiniflariDataGridView.AllowUserToResizeRows = False
        OgrenciSiniflariDataGridView.AutoGenerateColumns = False
        OgrenciSiniflariDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        OgrenciSiniflariDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        OgrenciSiniflariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.OgrenciSiniflariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        OgrenciSiniflariDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        OgrenciSiniflariDataGridView.DataSource = Me.OgrenciSiniflariBindingSource1
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        OgrenciSiniflariDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        OgrenciSiniflariDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        OgrenciSiniflariDataGridView.Location = New System.Drawing.Point(111, 29)
        OgrenciSiniflariDataGridView.MultiSelect = False
        OgrenciSiniflariDataGridView.Name = "OgrenciSiniflariDataGridView"
        OgrenciSiniflariDataGridView.ReadOnly = True
        OgrenciSiniflariDataGridView.RowHeadersVisible = False
        OgrenciSiniflariDataGridView.Size = New System.Drawing.Size(135, 187)
        OgrenciSiniflariDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "OgrenciSinif"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Sinif Türleri"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 115
        '
        'OgrenciSiniflariBindingSource1
        '
        Me.OgrenciSiniflariBindingSource1.DataMember = "OgrenciSiniflari"
        Me.OgrenciSiniflariBindingSource1.DataSource = Me.Database2DataSet
        '
        'TabPage4
        '
        TabPage4.AutoScroll = True
        TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        TabPage4.Controls.Add(Me.PictureBox35)
        TabPage4.Controls.Add(Me.PictureBox1)
        TabPage4.Controls.Add(Me.PictureBox27)
        TabPage4.Controls.Add(Me.PictureBox2)
        TabPage4.Controls.Add(Me.PictureBox28)
        TabPage4.Controls.Add(Me.PictureBox3)
        TabPage4.Controls.Add(Me.PictureBox39)
        TabPage4.Controls.Add(Me.Label155)
        TabPage4.Controls.Add(Me.PictureBox40)
        TabPage4.Controls.Add(Me.PictureBox41)
        TabPage4.Controls.Add(Me.PictureBox30)
        TabPage4.Controls.Add(Me.PictureBox42)
        TabPage4.Controls.Add(Me.Panel2)
        TabPage4.Controls.Add(Me.PictureBox4)
        TabPage4.Controls.Add(Me.PictureBox31)
        TabPage4.Controls.Add(Me.PictureBox5)
        TabPage4.Controls.Add(Me.PictureBox38)
        TabPage4.Controls.Add(Me.PictureBox34)
        TabPage4.Controls.Add(Me.Label163)
        TabPage4.Controls.Add(Me.PictureBox6)
        TabPage4.Controls.Add(Me.Panel18)
        TabPage4.Controls.Add(Me.Panel1)
        TabPage4.Controls.Add(Me.PictureBox33)
        TabPage4.Controls.Add(Me.Label63)
        TabPage4.Controls.Add(Me.PictureBox32)
        TabPage4.Controls.Add(Me.PictureBox36)
        TabPage4.Controls.Add(Me.SaatlerDataGridView)
        TabPage4.Controls.Add(Me.PictureBox37)
        TabPage4.Location = New System.Drawing.Point(4, 22)
        TabPage4.Name = "TabPage4"
        TabPage4.Padding = New System.Windows.Forms.Padding(3)
        TabPage4.Size = New System.Drawing.Size(730, 569)
        TabPage4.TabIndex = 3
        TabPage4.Text = "Ders Saatleri Cizelgesi"
        '
        'PictureBox35
        '
        Me.PictureBox35.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox35.Location = New System.Drawing.Point(21, 553)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(171, 10)
        Me.PictureBox35.TabIndex = 274
        Me.PictureBox35.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox1.Location = New System.Drawing.Point(206, 553)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox1.TabIndex = 286
        Me.PictureBox1.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox27.Location = New System.Drawing.Point(401, 553)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox27.TabIndex = 268
        Me.PictureBox27.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox2.Location = New System.Drawing.Point(206, 39)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(7, 515)
        Me.PictureBox2.TabIndex = 285
        Me.PictureBox2.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox28.Location = New System.Drawing.Point(401, 39)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(7, 515)
        Me.PictureBox28.TabIndex = 267
        Me.PictureBox28.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox3.Location = New System.Drawing.Point(385, 553)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox3.TabIndex = 284
        Me.PictureBox3.TabStop = False
        '
        'PictureBox39
        '
        Me.PictureBox39.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox39.Location = New System.Drawing.Point(216, 553)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(171, 10)
        Me.PictureBox39.TabIndex = 283
        Me.PictureBox39.TabStop = False
        '
        'Label155
        '
        Label155.BackColor = System.Drawing.Color.Transparent
        Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label155.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Label155.Location = New System.Drawing.Point(250, 12)
        Label155.Name = "Label155"
        Label155.Size = New System.Drawing.Size(125, 18)
        Label155.TabIndex = 279
        Label155.Text = "Hafta Sonu Giris Saatleri"
        Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox40
        '
        Me.PictureBox40.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox40.Location = New System.Drawing.Point(375, 11)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox40.TabIndex = 282
        Me.PictureBox40.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox41.Location = New System.Drawing.Point(247, 11)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(128, 21)
        Me.PictureBox41.TabIndex = 281
        Me.PictureBox41.TabStop = False
        '
        'PictureBox30
        '
        Me.PictureBox30.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox30.Location = New System.Drawing.Point(710, 553)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox30.TabIndex = 266
        Me.PictureBox30.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox42.Location = New System.Drawing.Point(206, 6)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox42.TabIndex = 280
        Me.PictureBox42.TabStop = False
        '
        'Panel2
        '
        Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2.Controls.Add(Me.Label149)
        Panel2.Controls.Add(Me.Label43)
        Panel2.Controls.Add(Me.Label24)
        Panel2.Controls.Add(Me.Label150)
        Panel2.Controls.Add(Me.Label112)
        Panel2.Controls.Add(Me.MaskedTextBox37)
        Panel2.Controls.Add(Me.Label25)
        Panel2.Controls.Add(Me.Label147)
        Panel2.Controls.Add(Me.Label111)
        Panel2.Controls.Add(Me.MaskedTextBox36)
        Panel2.Controls.Add(Me.Label26)
        Panel2.Controls.Add(Me.Label148)
        Panel2.Controls.Add(Me.Label114)
        Panel2.Controls.Add(Me.MaskedTextBox38)
        Panel2.Controls.Add(Me.Label27)
        Panel2.Controls.Add(Me.Label145)
        Panel2.Controls.Add(Me.Label113)
        Panel2.Controls.Add(Me.MaskedTextBox35)
        Panel2.Controls.Add(Me.Label28)
        Panel2.Controls.Add(Me.Label146)
        Panel2.Controls.Add(Me.Label116)
        Panel2.Controls.Add(Me.MaskedTextBox39)
        Panel2.Controls.Add(Me.Label29)
        Panel2.Controls.Add(Me.Label143)
        Panel2.Controls.Add(Me.Label115)
        Panel2.Controls.Add(Me.MaskedTextBox34)
        Panel2.Controls.Add(Me.Label30)
        Panel2.Controls.Add(Me.Label144)
        Panel2.Controls.Add(Me.Label118)
        Panel2.Controls.Add(Me.MaskedTextBox40)
        Panel2.Controls.Add(Me.Label31)
        Panel2.Controls.Add(Me.Label141)
        Panel2.Controls.Add(Me.Label117)
        Panel2.Controls.Add(Me.MaskedTextBox33)
        Panel2.Controls.Add(Me.Label32)
        Panel2.Controls.Add(Me.Label142)
        Panel2.Controls.Add(Me.Label120)
        Panel2.Controls.Add(Me.MaskedTextBox32)
        Panel2.Controls.Add(Me.Label33)
        Panel2.Controls.Add(Me.Label139)
        Panel2.Controls.Add(Me.Label119)
        Panel2.Controls.Add(Me.MaskedTextBox31)
        Panel2.Controls.Add(Me.Label34)
        Panel2.Controls.Add(Me.Label140)
        Panel2.Controls.Add(Me.Label122)
        Panel2.Controls.Add(Me.MaskedTextBox30)
        Panel2.Controls.Add(Me.Label35)
        Panel2.Controls.Add(Me.Label137)
        Panel2.Controls.Add(Me.Label121)
        Panel2.Controls.Add(Me.MaskedTextBox29)
        Panel2.Controls.Add(Me.Label36)
        Panel2.Controls.Add(Me.Label138)
        Panel2.Controls.Add(Me.Label124)
        Panel2.Controls.Add(Me.MaskedTextBox28)
        Panel2.Controls.Add(Me.Label37)
        Panel2.Controls.Add(Me.Label135)
        Panel2.Controls.Add(Me.Label123)
        Panel2.Controls.Add(Me.MaskedTextBox27)
        Panel2.Controls.Add(Me.Label38)
        Panel2.Controls.Add(Me.Label136)
        Panel2.Controls.Add(Me.Label126)
        Panel2.Controls.Add(Me.MaskedTextBox26)
        Panel2.Controls.Add(Me.Label39)
        Panel2.Controls.Add(Me.Label133)
        Panel2.Controls.Add(Me.Label125)
        Panel2.Controls.Add(Me.MaskedTextBox25)
        Panel2.Controls.Add(Me.Label40)
        Panel2.Controls.Add(Me.Label134)
        Panel2.Controls.Add(Me.Label128)
        Panel2.Controls.Add(Me.MaskedTextBox24)
        Panel2.Controls.Add(Me.Label41)
        Panel2.Controls.Add(Me.Label131)
        Panel2.Controls.Add(Me.Label127)
        Panel2.Controls.Add(Me.MaskedTextBox23)
        Panel2.Controls.Add(Me.Label42)
        Panel2.Controls.Add(Me.Label132)
        Panel2.Controls.Add(Me.Label130)
        Panel2.Controls.Add(Me.MaskedTextBox22)
        Panel2.Controls.Add(Me.MaskedTextBox21)
        Panel2.Controls.Add(Me.Label129)
        Panel2.Location = New System.Drawing.Point(213, 32)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(182, 524)
        Panel2.TabIndex = 278
        '
        'Label149
        '
        Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label149.ForeColor = System.Drawing.Color.Goldenrod
        Label149.Location = New System.Drawing.Point(82, 490)
        Label149.Name = "Label149"
        Label149.Size = New System.Drawing.Size(16, 16)
        Label149.TabIndex = 185
        Label149.Text = ">"
        Label149.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label149.Visible = False
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label43.Location = New System.Drawing.Point(28, 17)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(56, 13)
        Label43.TabIndex = 61
        Label43.Text = "1. Ders  "
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label24.Location = New System.Drawing.Point(22, 492)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(63, 13)
        Label24.TabIndex = 80
        Label24.Text = "20. Ders  "
        '
        'Label150
        '
        Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label150.ForeColor = System.Drawing.Color.Goldenrod
        Label150.Location = New System.Drawing.Point(143, 490)
        Label150.Name = "Label150"
        Label150.Size = New System.Drawing.Size(16, 16)
        Label150.TabIndex = 184
        Label150.Text = "<"
        Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label150.Visible = False
        '
        'Label112
        '
        Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label112.ForeColor = System.Drawing.Color.Goldenrod
        Label112.Location = New System.Drawing.Point(143, 15)
        Label112.Name = "Label112"
        Label112.Size = New System.Drawing.Size(16, 16)
        Label112.TabIndex = 146
        Label112.Text = "<"
        Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label112.Visible = False
        '
        'MaskedTextBox37
        '
        MaskedTextBox37.BackColor = System.Drawing.Color.White
        MaskedTextBox37.Location = New System.Drawing.Point(104, 89)
        MaskedTextBox37.Mask = "00:00"
        MaskedTextBox37.Name = "MaskedTextBox37"
        MaskedTextBox37.Size = New System.Drawing.Size(33, 20)
        MaskedTextBox37.TabIndex = 31
        MaskedTextBox37.ValidatingType = GetType(Date)
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label25.Location = New System.Drawing.Point(22, 467)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(63, 13)
        Label25.TabIndex = 79
        Label25.Text = "19. Ders  "
        '
        'Label147
        '
        Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label147.ForeColor = System.Drawing.Color.Goldenrod
        Label147.Location = New System.Drawing.Point(82, 465)
        Label147.Name = "Label147"
        Label147.Size = New System.Drawing.Size(16, 16)
        Label147.TabIndex = 183
        Label147.Text = ">"
        Label147.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label147.Visible = False
        '
        'Label111
        '
        Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label111.ForeColor = System.Drawing.Color.Goldenrod
        Label111.Location = New System.Drawing.Point(82, 15)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(16, 16)
        Label111.TabIndex = 147
        Label111.Text = ">"
        Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label111.Visible = False
        '
        'MaskedTextBox36
        '
        MaskedTextBox36.BackColor = System.Drawing.Color.White
        MaskedTextBox36.Location = New System.Drawing.Point(104, 114)
        MaskedTextBox36.Mask = "00:00"
        MaskedTextBox36.Name = "MaskedTextBox36"
        MaskedTextBox36.Size = New System.Drawing.Size(33, 20)
        MaskedTextBox36.TabIndex = 32
        MaskedTextBox36.ValidatingType = GetType(Date)
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label26.Location = New System.Drawing.Point(22, 442)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(63, 13)
        Label26.TabIndex = 78
        Label26.Text = "18. Ders  "
        '
        'Label148
        '
        Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label148.ForeColor = System.Drawing.Color.Goldenrod
        Label148.Location = New System.Drawing.Point(143, 465)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(16, 16)
        Label148.TabIndex = 182
        Label148.Text = "<"
        Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label148.Visible = False
        '
        'Label114
        '
        Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label114.ForeColor = System.Drawing.Color.Goldenrod
        Label114.Location = New System.Drawing.Point(143, 40)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(16, 16)
        Label114.TabIndex = 148
        Label114.Text = "<"
        Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label114.Visible = False
        '
        'MaskedTextBox38
        '
        MaskedTextBox38.BackColor = System.Drawing.Color.White
        MaskedTextBox38.Location = New System.Drawing.Point(104, 64)
        MaskedTextBox38.Mask = "00:00"
        MaskedTextBox38.Name = "MaskedTextBox38"
        MaskedTextBox38.Size = New System.Drawing.Size(33, 20)
        MaskedTextBox38.TabIndex = 30
        MaskedTextBox38.ValidatingType = GetType(Date)
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label27.Location = New System.Drawing.Point(22, 417)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(63, 13)
        Label27.TabIndex = 77
        Label27.Text = "17. Ders  "
        '
        'Label145
        '
        Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label145.ForeColor = System.Drawing.Color.Goldenrod
        Label145.Location = New System.Drawing.Point(82, 440)
        Label145.Name = "Label145"
        Label145.Size = New System.Drawing.Size(16, 16)
        Label145.TabIndex = 181
        Label145.Text = ">"
        Label145.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label145.Visible = False
        '
        'Label113
        '
        Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label113.ForeColor = System.Drawing.Color.Goldenrod
        Label113.Location = New System.Drawing.Point(82, 40)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(16, 16)
        Label113.TabIndex = 149
        Label113.Text = ">"
        Label113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label113.Visible = False
        '
        'MaskedTextBox35
        '
        MaskedTextBox35.BackColor = System.Drawing.Color.White
        MaskedTextBox35.Location = New System.Drawing.Point(104, 139)
        MaskedTextBox35.Mask = "00:00"
        MaskedTextBox35.Name = "MaskedTextBox35"
        MaskedTextBox35.Size = New System.Drawing.Size(33, 20)
        MaskedTextBox35.TabIndex = 33
        MaskedTextBox35.ValidatingType = GetType(Date)
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label28.Location = New System.Drawing.Point(22, 392)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(63, 13)
        Label28.TabIndex = 76
        Label28.Text = "16. Ders  "
        '
        'Label146
        '
        Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label146.ForeColor = System.Drawing.Color.Goldenrod
        Label146.Location = New System.Drawing.Point(143, 440)
        Label146.Name = "Label146"
        Label146.Size = New System.Drawing.Size(16, 16)
        Label146.TabIndex = 180
        Label146.Text = "<"
        Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label146.Visible = False
        '
        'Label116
        '
        Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label116.ForeColor = System.Drawing.Color.Goldenrod
        Label116.Location = New System.Drawing.Point(143, 65)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(16, 16)
        Label116.TabIndex = 150
        Label116.Text = "<"
        Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label116.Visible = False
        '
        'MaskedTextBox39
        '
        MaskedTextBox39.BackColor = System.Drawing.Color.White
        MaskedTextBox39.Location = New System.Drawing.Point(104, 39)
        MaskedTextBox39.Mask = "00:00"
        MaskedTextBox39.Name = "MaskedTextBox39"
        MaskedTextBox39.Size = New System.Drawing.Size(33, 20)
        MaskedTextBox39.TabIndex = 29
        MaskedTextBox39.ValidatingType = GetType(Date)
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label29.Location = New System.Drawing.Point(22, 367)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(63, 13)
        Label29.TabIndex = 75
        Label29.Text = "15. Ders  "
        '
        'Label143
        '
        Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label143.ForeColor = System.Drawing.Color.Goldenrod
        Label143.Location = New System.Drawing.Point(82, 415)
        Label143.Name = "Label143"
        Label143.Size = New System.Drawing.Size(16, 16)
        Label143.TabIndex = 179
        Label143.Text = ">"
        Label143.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label143.Visible = False
        '
        'Label115
        '
        Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label115.ForeColor = System.Drawing.Color.Goldenrod
        Label115.Location = New System.Drawing.Point(82, 65)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(16, 16)
        Label115.TabIndex = 151
        Label115.Text = ">"
        Label115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label115.Visible = False
        '
        'MaskedTextBox34
        '
        MaskedTextBox34.BackColor = System.Drawing.Color.White
        MaskedTextBox34.Location = New System.Drawing.Point(104, 164)
        MaskedTextBox34.Mask = "00:00"
        MaskedTextBox34.Name = "MaskedTextBox34"
        MaskedTextBox34.Size = New System.Drawing.Size(33, 20)
        MaskedTextBox34.TabIndex = 34
        MaskedTextBox34.ValidatingType = GetType(Date)
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label30.Location = New System.Drawing.Point(22, 342)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(63, 13)
        Label30.TabIndex = 74
        Label30.Text = "14. Ders  "
        '
        'Label144
        '
        Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label144.ForeColor = System.Drawing.Color.Goldenrod
        Label144.Location = New System.Drawing.Point(143, 415)
        Label144.Name = "Label144"
        Label144.Size = New System.Drawing.Size(16, 16)
        Label144.TabIndex = 178
        Label144.Text = "<"
        Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label144.Visible = False
        '
        'Label118
        '
        Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label118.ForeColor = System.Drawing.Color.Goldenrod
        Label118.Location = New System.Drawing.Point(143, 90)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(16, 16)
        Label118.TabIndex = 152
        Label118.Text = "<"
        Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label118.Visible = False
        '
        'MaskedTextBox40
        '
        MaskedTextBox40.BackColor = System.Drawing.Color.White
        MaskedTextBox40.Location = New System.Drawing.Point(104, 14)
        MaskedTextBox40.Mask = "00:00"
        MaskedTextBox40.Name = "MaskedTextBox40"
        MaskedTextBox40.Size = New System.Drawing.Size(33, 20)
        MaskedTextBox40.TabIndex = 28
        MaskedTextBox40.ValidatingType = GetType(Date)
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label31.Location = New System.Drawing.Point(22, 317)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(63, 13)
        Label31.TabIndex = 73
        Label31.Text = "13. Ders  "
        '
        'Label141
        '
        Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label141.ForeColor = System.Drawing.Color.Goldenrod
        Label141.Location = New System.Drawing.Point(82, 390)
        Label141.Name = "Label141"
        Label141.Size = New System.Drawing.Size(16, 16)
        Label141.TabIndex = 177
        Label141.Text = ">"
        Label141.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label141.Visible = False
        '
        'Label117
        '
        Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label117.ForeColor = System.Drawing.Color.Goldenrod
        Label117.Location = New System.Drawing.Point(82, 90)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(16, 16)
        Label117.TabIndex = 153
        Label117.Text = ">"
        Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label117.Visible = False
        '
        'MaskedTextBox33
        '
        MaskedTextBox33.BackColor = System.Drawing.Color.White
        MaskedTextBox33.Location = New System.Drawing.Point(104, 189)
        MaskedTextBox33.Mask = "00:00"
        MaskedTextBox33.Name = "MaskedTextBox33"
        MaskedTextBox33.Size = New System.Drawing.Size(33, 20)
        MaskedTextBox33.TabIndex = 35
        MaskedTextBox33.ValidatingType = GetType(Date)
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label32.Location = New System.Drawing.Point(22, 292)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(63, 13)
        Label32.TabIndex = 72
        Label32.Text = "12. Ders  "
        '
        'Label142
        '
        Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label142.ForeColor = System.Drawing.Color.Goldenrod
        Label142.Location = New System.Drawing.Point(143, 390)
        Label142.Name = "Label142"
        Label142.Size = New System.Drawing.Size(16, 16)
        Label142.TabIndex = 176
        Label142.Text = "<"
        Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label142.Visible = False
        '
        'Label120
        '
        Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label120.ForeColor = System.Drawing.Color.Goldenrod
        Label120.Location = New System.Drawing.Point(143, 115)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(16, 16)
        Label120.TabIndex = 154
        Label120.Text = "<"
        Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label120.Visible = False
        '
        'MaskedTextBox32
        '
        MaskedTextBox32.BackColor = System.Drawing.Color.White
        MaskedTextBox32.Location = New System.Drawing.Point(104, 214)
        MaskedTextBox32.Mask = "00:00"
        MaskedTextBox32.Name = "MaskedTextBox32"
        MaskedTextBox32.Size = New System.Drawing.Size(33, 20)
        MaskedTextBox32.TabIndex = 36
        MaskedTextBox32.ValidatingType = GetType(Date)
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label33.Location = New System.Drawing.Point(22, 267)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(63, 13)
        Label33.TabIndex = 71
        Label33.Text = "11. Ders  "
        '
        'Label139
        '
        Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label139.ForeColor = System.Drawing.Color.Goldenrod
        Label139.Location = New System.Drawing.Point(82, 365)
        Label139.Name = "Label139"
        Label139.Size = New System.Drawing.Size(16, 16)
        Label139.TabIndex = 175
        Label139.Text = ">"
        Label139.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label139.Visible = False
        '
        'Label119
        '
        Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label119.ForeColor = System.Drawing.Color.Goldenrod
        Label119.Location = New System.Drawing.Point(82, 115)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(16, 16)
        Label119.TabIndex = 155
        Label119.Text = ">"
        Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label119.Visible = False
        '
        'MaskedTextBox31
        '
        MaskedTextBox31.BackColor = System.Drawing.Color.White
        MaskedTextBox31.Location = New System.Drawing.Point(104, 239)
        MaskedTextBox31.Mask = "00:00"
        MaskedTextBox31.Name = "MaskedTextBox31"
        MaskedTextBox31.Size = New System.Drawing.Size(33, 20)
        MaskedTextBox31.TabIndex = 37
        MaskedTextBox31.ValidatingType = GetType(Date)
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label34.Location = New System.Drawing.Point(22, 242)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(63, 13)
        Label34.TabIndex = 70
        Label34.Text = "10. Ders  "
        '
        'Label140
        '
        Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label140.ForeColor = System.Drawing.Color.Goldenrod
        Label140.Location = New System.Drawing.Point(143, 365)
        Label140.Name = "Label140"
        Label140.Size = New System.Drawing.Size(16, 16)
        Label140.TabIndex = 174
        Label140.Text = "<"
        Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label140.Visible = False
        '
        'Label122
        '
        Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label122.ForeColor = System.Drawing.Color.Goldenrod
        Label122.Location = New System.Drawing.Point(143, 140)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(16, 16)
        Label122.TabIndex = 156
        Label122.Text = "<"
        Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label122.Visible = False
        '
        'MaskedTextBox30
        '
        MaskedTextBox30.BackColor = System.Drawing.Color.White
        MaskedTextBox30.Location = New System.Drawing.Point(104, 264)
        MaskedTextBox30.Mask = "00:00"
        MaskedTextBox30.Name = "MaskedTextBox30"
        MaskedTextBox30.Size = New System.Drawing.Size(33, 20)
        MaskedTextBox30.TabIndex = 38
        MaskedTextBox30.ValidatingType = GetType(Date)
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label35.Location = New System.Drawing.Point(28, 217)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(56, 13)
        Label35.TabIndex = 69
        Label35.Text = "9. Ders  "
        '
        'Label137
        '
        Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label137.ForeColor = System.Drawing.Color.Goldenrod
        Label137.Location = New System.Drawing.Point(82, 340)
        Label137.Name = "Label137"
        Label137.Size = New System.Drawing.Size(16, 16)
        Label137.TabIndex = 173
        Label137.Text = ">"
        Label137.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label137.Visible = False
        '
        'Label121
        '
        Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label121.ForeColor = System.Drawing.Color.Goldenrod
        Label121.Location = New System.Drawing.Point(82, 140)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(16, 16)
        Label121.TabIndex = 157
        Label121.Text = ">"
        Label121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label121.Visible = False
        '
        'MaskedTextBox29
        '
        MaskedTextBox29.BackColor = System.Drawing.Color.White
        MaskedTextBox29.Location = New System.Drawing.Point(104, 289)
        MaskedTextBox29.Mask = "00:00"
        MaskedTextBox29.Name = "MaskedTextBox29"
        MaskedTextBox29.Size = New System.Drawing.Size(33, 20)
        MaskedTextBox29.TabIndex = 39
        MaskedTextBox29.ValidatingType = GetType(Date)
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label36.Location = New System.Drawing.Point(28, 192)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(56, 13)
        Label36.TabIndex = 68
        Label36.Text = "8. Ders  "
        '
        'Label138
        '
        Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label138.ForeColor = System.Drawing.Color.Goldenrod
        Label138.Location = New System.Drawing.Point(143, 340)
        Label138.Name = "Label138"
        Label138.Size = New System.Drawing.Size(16, 16)
        Label138.TabIndex = 172
        Label138.Text = "<"
        Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label138.Visible = False
        '
        'Label124
        '
        Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label124.ForeColor = System.Drawing.Color.Goldenrod
        Label124.Location = New System.Drawing.Point(143, 165)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(16, 16)
        Label124.TabIndex = 158
        Label124.Text = "<"
        Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label124.Visible = False
        '
        'MaskedTextBox28
        '
        MaskedTextBox28.BackColor = System.Drawing.Color.White
        MaskedTextBox28.Location = New System.Drawing.Point(104, 314)
        MaskedTextBox28.Mask = "00:00"
        MaskedTextBox28.Name = "MaskedTextBox28"
        MaskedTextBox28.Size = New System.Drawing.Size(33, 20)
        MaskedTextBox28.TabIndex = 40
        MaskedTextBox28.ValidatingType = GetType(Date)
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label37.Location = New System.Drawing.Point(28, 167)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(56, 13)
        Label37.TabIndex = 67
        Label37.Text = "7. Ders  "
        '
        'Label135
        '
        Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label135.ForeColor = System.Drawing.Color.Goldenrod
        Label135.Location = New System.Drawing.Point(82, 315)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(16, 16)
        Label135.TabIndex = 171
        Label135.Text = ">"
        Label135.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label135.Visible = False
        '
        'Label123
        '
        Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label123.ForeColor = System.Drawing.Color.Goldenrod
        Label123.Location = New System.Drawing.Point(82, 165)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(16, 16)
        Label123.TabIndex = 159
        Label123.Text = ">"
        Label123.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label123.Visible = False
        '
        'MaskedTextBox27
        '
        MaskedTextBox27.BackColor = System.Drawing.Color.White
        MaskedTextBox27.Location = New System.Drawing.Point(104, 339)
        MaskedTextBox27.Mask = "00:00"
        MaskedTextBox27.Name = "MaskedTextBox27"
        MaskedTextBox27.Size = New System.Drawing.Size(33, 20)
        MaskedTextBox27.TabIndex = 41
        MaskedTextBox27.ValidatingType = GetType(Date)
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label38.Location = New System.Drawing.Point(28, 142)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(56, 13)
        Label38.TabIndex = 66
        Label38.Text = "6. Ders  "
        '
        'Label136
        '
        Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label136.ForeColor = System.Drawing.Color.Goldenrod
        Label136.Location = New System.Drawing.Point(143, 315)
        Label136.Name = "Label136"
        Label136.Size = New System.Drawing.Size(16, 16)
        Label136.TabIndex = 170
        Label136.Text = "<"
        Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label136.Visible = False
        '
        'Label126
        '
        Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label126.ForeColor = System.Drawing.Color.Goldenrod
        Label126.Location = New System.Drawing.Point(143, 190)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(16, 16)
        Label126.TabIndex = 160
        Label126.Text = "<"
        Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label126.Visible = False
        '
        'MaskedTextBox26
        '
        MaskedTextBox26.BackColor = System.Drawing.Color.White
        MaskedTextBox26.Location = New System.Drawing.Point(104, 364)
        MaskedTextBox26.Mask = "00:00"
        MaskedTextBox26.Name = "MaskedTextBox26"
    End Sub


End Class
