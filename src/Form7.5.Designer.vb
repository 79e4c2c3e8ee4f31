Partial Class Form7
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        '
        'DigerGelirTurleriDataGridView
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DigerGelirTurleriDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DigerGelirTurleriDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DigerGelirTurleriDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn27})
        Me.DigerGelirTurleriDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DigerGelirTurleriDataGridView.DataSource = Me.DigerGelirTurleriBindingSource
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DigerGelirTurleriDataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.DigerGelirTurleriDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DigerGelirTurleriDataGridView.Location = New System.Drawing.Point(48, 22)
        Me.DigerGelirTurleriDataGridView.MultiSelect = False
        Me.DigerGelirTurleriDataGridView.Name = "DigerGelirTurleriDataGridView"
        Me.DigerGelirTurleriDataGridView.ReadOnly = True
        Me.DigerGelirTurleriDataGridView.RowHeadersVisible = False
        Me.DigerGelirTurleriDataGridView.Size = New System.Drawing.Size(140, 187)
        Me.DigerGelirTurleriDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "DigerGelir"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Gelir Kalemleri"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 120
        '
        'DigerGelirTurleriBindingSource
        '
        Me.DigerGelirTurleriBindingSource.DataMember = "DigerGelirTurleri"
        Me.DigerGelirTurleriBindingSource.DataSource = Me.Database2DataSet
        '
        'PictureBox46
        '
        Me.PictureBox46.Image = Global.WindowsApplication1.My.Resources.Resources.MenuAltSag
        Me.PictureBox46.Location = New System.Drawing.Point(238, 425)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox46.TabIndex = 155
        Me.PictureBox46.TabStop = False
        '
        'PictureBox47
        '
        Me.PictureBox47.Image = Global.WindowsApplication1.My.Resources.Resources.MenuAltOrta
        Me.PictureBox47.Location = New System.Drawing.Point(13, 425)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(225, 10)
        Me.PictureBox47.TabIndex = 154
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.Image = Global.WindowsApplication1.My.Resources.Resources.MenuUstSag
        Me.PictureBox48.Location = New System.Drawing.Point(228, 6)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox48.TabIndex = 153
        Me.PictureBox48.TabStop = False
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(47, 7)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(136, 18)
        Me.Label46.TabIndex = 150
        Me.Label46.Text = "Diger Gelir Kalemleri"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox49
        '
        Me.PictureBox49.Image = Global.WindowsApplication1.My.Resources.Resources.MenuUstOrta
        Me.PictureBox49.Location = New System.Drawing.Point(44, 6)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(184, 21)
        Me.PictureBox49.TabIndex = 152
        Me.PictureBox49.TabStop = False
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.PictureBox10)
        Me.Panel16.Controls.Add(Me.PictureBox11)
        Me.Panel16.Controls.Add(Me.PictureBox12)
        Me.Panel16.Controls.Add(Me.Label166)
        Me.Panel16.Controls.Add(Me.Panel12)
        Me.Panel16.Controls.Add(Me.PictureBox53)
        Me.Panel16.Controls.Add(Me.PictureBox51)
        Me.Panel16.Controls.Add(Me.PictureBox52)
        Me.Panel16.Controls.Add(Me.PictureBox54)
        Me.Panel16.Location = New System.Drawing.Point(368, 65)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(256, 438)
        Me.Panel16.TabIndex = 146
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = Global.WindowsApplication1.My.Resources.Resources.MenuAltSol
        Me.PictureBox10.Location = New System.Drawing.Point(3, 425)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox10.TabIndex = 166
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = Global.WindowsApplication1.My.Resources.Resources.MenuUstSol
        Me.PictureBox11.Location = New System.Drawing.Point(3, 1)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox11.TabIndex = 160
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = Global.WindowsApplication1.My.Resources.Resources.MenuYanSol
        Me.PictureBox12.Location = New System.Drawing.Point(3, 34)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(7, 391)
        Me.PictureBox12.TabIndex = 165
        Me.PictureBox12.TabStop = False
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label166.Location = New System.Drawing.Point(47, 7)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(136, 18)
        Me.Label166.TabIndex = 159
        Me.Label166.Text = "Diger Gider Kalemleri"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label176)
        Me.Panel12.Controls.Add(Me.DigerGiderTurleriDataGridView)
        Me.Panel12.Controls.Add(Me.Panel15)
        Me.Panel12.Location = New System.Drawing.Point(10, 27)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(238, 401)
        Me.Panel12.TabIndex = 158
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label176.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Black
        Me.Label176.Image = CType(resources.GetObject("Label176.Image"), System.Drawing.Image)
        Me.Label176.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label176.Location = New System.Drawing.Point(48, 212)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(140, 30)
        Me.Label176.TabIndex = 264
        Me.Label176.Text = "       Secili Kalemi Sil"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DigerGiderTurleriDataGridView
        '
        Me.DigerGiderTurleriDataGridView.AllowUserToAddRows = False
        Me.DigerGiderTurleriDataGridView.AllowUserToResizeColumns = False
        Me.DigerGiderTurleriDataGridView.AllowUserToResizeRows = False
        Me.DigerGiderTurleriDataGridView.AutoGenerateColumns = False
        Me.DigerGiderTurleriDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DigerGiderTurleriDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DigerGiderTurleriDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DigerGiderTurleriDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn28})
        Me.DigerGiderTurleriDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DigerGiderTurleriDataGridView.DataSource = Me.DigerGiderTurleriBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DigerGiderTurleriDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.DigerGiderTurleriDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DigerGiderTurleriDataGridView.Location = New System.Drawing.Point(48, 22)
        Me.DigerGiderTurleriDataGridView.MultiSelect = False
        Me.DigerGiderTurleriDataGridView.Name = "DigerGiderTurleriDataGridView"
        Me.DigerGiderTurleriDataGridView.ReadOnly = True
        Me.DigerGiderTurleriDataGridView.RowHeadersVisible = False
        Me.DigerGiderTurleriDataGridView.Size = New System.Drawing.Size(140, 187)
        Me.DigerGiderTurleriDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "DigerGider"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Gider Kalemleri"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 120
        '
        'DigerGiderTurleriBindingSource
        '
        Me.DigerGiderTurleriBindingSource.DataMember = "DigerGiderTurleri"
        Me.DigerGiderTurleriBindingSource.DataSource = Me.Database2DataSet
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label177)
        Me.Panel15.Controls.Add(Me.Label158)
        Me.Panel15.Controls.Add(Me.Label159)
        Me.Panel15.Controls.Add(Me.Label160)
        Me.Panel15.Controls.Add(Me.TextBox6)
        Me.Panel15.Location = New System.Drawing.Point(9, 259)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(219, 129)
        Me.Panel15.TabIndex = 135
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label177.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Black
        Me.Label177.Image = CType(resources.GetObject("Label177.Image"), System.Drawing.Image)
        Me.Label177.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label177.Location = New System.Drawing.Point(41, 78)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(135, 30)
        Me.Label177.TabIndex = 265
        Me.Label177.Text = "        Listeye Ekle"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label158
        '
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label158.Location = New System.Drawing.Point(19, 35)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(16, 16)
        Me.Label158.TabIndex = 70
        Me.Label158.Text = ">"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label158.Visible = False
        '
        'Label159
        '
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label159.Location = New System.Drawing.Point(182, 35)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(16, 16)
        Me.Label159.TabIndex = 69
        Me.Label159.Text = "<"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label159.Visible = False
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label160.Location = New System.Drawing.Point(55, 19)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(107, 13)
        Me.Label160.TabIndex = 4
        Me.Label160.Text = "Yeni Gider Kalemi"
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Location = New System.Drawing.Point(41, 35)
        Me.TextBox6.MaxLength = 29
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(135, 20)
        Me.TextBox6.TabIndex = 0
        '
        'PictureBox53
        '
        Me.PictureBox53.Image = Global.WindowsApplication1.My.Resources.Resources.MenuUstSag
        Me.PictureBox53.Location = New System.Drawing.Point(228, 6)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox53.TabIndex = 162
        Me.PictureBox53.TabStop = False
        '
        'PictureBox51
        '
        Me.PictureBox51.Image = Global.WindowsApplication1.My.Resources.Resources.MenuAltSag
        Me.PictureBox51.Location = New System.Drawing.Point(238, 425)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox51.TabIndex = 164
        Me.PictureBox51.TabStop = False
        '
        'PictureBox52
        '
        Me.PictureBox52.Image = Global.WindowsApplication1.My.Resources.Resources.MenuAltOrta
        Me.PictureBox52.Location = New System.Drawing.Point(13, 425)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(225, 10)
        Me.PictureBox52.TabIndex = 163
        Me.PictureBox52.TabStop = False
        '
        'PictureBox54
        '
        Me.PictureBox54.Image = Global.WindowsApplication1.My.Resources.Resources.MenuUstOrta
        Me.PictureBox54.Location = New System.Drawing.Point(44, 6)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(184, 21)
        Me.PictureBox54.TabIndex = 161
        Me.PictureBox54.TabStop = False
        '
        'TabPage7
        '
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.Panel20)
        Me.TabPage7.Controls.Add(Me.Panel19)
        Me.TabPage7.Controls.Add(Me.Label182)
        Me.TabPage7.Controls.Add(Me.Label180)
        Me.TabPage7.Controls.Add(Me.Label179)
        Me.TabPage7.Controls.Add(Me.RichTextBox1)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(730, 569)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Sozlesme Metni"
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.SozlesmelerComboBox)
        Me.Panel20.Controls.Add(Me.Label178)
        Me.Panel20.Controls.Add(Me.Label185)
        Me.Panel20.Controls.Add(Me.Label181)
        Me.Panel20.Controls.Add(Me.Label183)
        Me.Panel20.Location = New System.Drawing.Point(6, 10)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(396, 100)
        Me.Panel20.TabIndex = 285
        '
        'SozlesmelerComboBox
        '
        Me.SozlesmelerComboBox.DataSource = Me.SozlesmelerBindingSource
        Me.SozlesmelerComboBox.DisplayMember = "Metin_Adi"
        Me.SozlesmelerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SozlesmelerComboBox.FormattingEnabled = True
        Me.SozlesmelerComboBox.Location = New System.Drawing.Point(13, 25)
        Me.SozlesmelerComboBox.Name = "SozlesmelerComboBox"
        Me.SozlesmelerComboBox.Size = New System.Drawing.Size(298, 21)
        Me.SozlesmelerComboBox.TabIndex = 266
        Me.SozlesmelerComboBox.ValueMember = "Metin_Kodu"
        '
        'SozlesmelerBindingSource
        '
        Me.SozlesmelerBindingSource.DataMember = "Sozlesmeler"
        Me.SozlesmelerBindingSource.DataSource = Me.Database2DataSet
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(13, 9)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(164, 13)
        Me.Label178.TabIndex = 267
        Me.Label178.Text = "Sisteme Kayitli Sozlesme Metinleri"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(9, 83)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(355, 13)
        Me.Label185.TabIndex = 272
        Me.Label185.Text = "Panoya kopyaladiginiz metni yapistirmak icin Ctrl+V tuslarina birlikte basiniz"
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label181.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.Black
        Me.Label181.Image = Global.WindowsApplication1.My.Resources.Resources.ikn_sec16
        Me.Label181.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label181.Location = New System.Drawing.Point(317, 26)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(59, 20)
        Me.Label181.TabIndex = 268
        Me.Label181.Text = "     SEC"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label183.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.Black
        Me.Label183.Image = Global.WindowsApplication1.My.Resources.Resources.ikn_iptal16
        Me.Label183.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label183.Location = New System.Drawing.Point(126, 59)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(142, 20)
        Me.Label183.TabIndex = 270
        Me.Label183.Text = "     Tum Metni Temizle"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label195)
        Me.Panel19.Controls.Add(Me.Label194)
        Me.Panel19.Controls.Add(Me.Label184)
        Me.Panel19.Controls.Add(Me.Label197)
        Me.Panel19.Controls.Add(Me.Label186)
        Me.Panel19.Controls.Add(Me.Label198)
        Me.Panel19.Controls.Add(Me.Label187)
        Me.Panel19.Controls.Add(Me.Label196)
        Me.Panel19.Controls.Add(Me.Label188)
        Me.Panel19.Controls.Add(Me.Label191)
        Me.Panel19.Controls.Add(Me.Label189)
        Me.Panel19.Controls.Add(Me.Label192)
        Me.Panel19.Controls.Add(Me.Label190)
        Me.Panel19.Controls.Add(Me.Label193)
        Me.Panel19.Location = New System.Drawing.Point(408, 10)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(316, 100)
        Me.Panel19.TabIndex = 284
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label195.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.Black
        Me.Label195.Location = New System.Drawing.Point(227, 50)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(68, 21)
        Me.Label195.TabIndex = 285
        Me.Label195.Text = "[Yakinlik]"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label194.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Black
        Me.Label194.Location = New System.Drawing.Point(20, 6)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(137, 21)
        Me.Label194.TabIndex = 284
        Me.Label194.Text = "[KurumAdiniz]"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label184.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.Black
        Me.Label184.Location = New System.Drawing.Point(20, 28)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(68, 21)
        Me.Label184.TabIndex = 271
        Me.Label184.Text = "[OgrAd]"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label197.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label197.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.Black
        Me.Label197.Location = New System.Drawing.Point(227, 28)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(68, 21)
        Me.Label197.TabIndex = 283
        Me.Label197.Text = "[VeliCep]"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label186.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label186.ForeColor = System.Drawing.Color.Black
        Me.Label186.Location = New System.Drawing.Point(89, 28)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(68, 21)
        Me.Label186.TabIndex = 273
        Me.Label186.Text = "[AnneAd]"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label198.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.Black
        Me.Label198.Location = New System.Drawing.Point(227, 6)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(68, 21)
        Me.Label198.TabIndex = 282
        Me.Label198.Text = "[OgrCep]"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label187.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.Black
        Me.Label187.Location = New System.Drawing.Point(89, 50)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(68, 21)
        Me.Label187.TabIndex = 274
        Me.Label187.Text = "[BabaAd]"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label196.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.Black
        Me.Label196.Location = New System.Drawing.Point(158, 72)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(68, 21)
        Me.Label196.TabIndex = 281
        Me.Label196.Text = "[VeliTC]"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label188.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.Black
        Me.Label188.Location = New System.Drawing.Point(89, 72)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(68, 21)
        Me.Label188.TabIndex = 275
        Me.Label188.Text = "[VeliAd]"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label191.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.Black
        Me.Label191.Location = New System.Drawing.Point(158, 50)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(68, 21)
        Me.Label191.TabIndex = 280
        Me.Label191.Text = "[BabaTC]"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label189.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.Black
        Me.Label189.Location = New System.Drawing.Point(20, 50)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(68, 21)
        Me.Label189.TabIndex = 276
        Me.Label189.Text = "[SinifAd]"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label192.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.Black
        Me.Label192.Location = New System.Drawing.Point(158, 28)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(68, 21)
        Me.Label192.TabIndex = 279
        Me.Label192.Text = "[AnneTC]"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label190.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Black
        Me.Label190.Location = New System.Drawing.Point(20, 72)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(68, 21)
        Me.Label190.TabIndex = 277
        Me.Label190.Text = "[OkulAd]"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label193.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Black
        Me.Label193.Location = New System.Drawing.Point(158, 6)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(68, 21)
        Me.Label193.TabIndex = 278
        Me.Label193.Text = "[OgrTC]"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label182.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.Black
        Me.Label182.Image = Global.WindowsApplication1.My.Resources.Resources.ikn_iptal24
        Me.Label182.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label182.Location = New System.Drawing.Point(456, 530)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(170, 30)
        Me.Label182.TabIndex = 269
        Me.Label182.Text = "        Sozlesme Metnini" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        SIL"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label180.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Black
        Me.Label180.Image = CType(resources.GetObject("Label180.Image"), System.Drawing.Image)
        Me.Label180.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label180.Location = New System.Drawing.Point(280, 530)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(170, 30)
        Me.Label180.TabIndex = 266
        Me.Label180.Text = "        Metnin Güncel Halini" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        UZERINE KAYDET"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label179.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Black
        Me.Label179.Image = CType(resources.GetObject("Label179.Image"), System.Drawing.Image)
        Me.Label179.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label179.Location = New System.Drawing.Point(104, 530)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(170, 30)
        Me.Label179.TabIndex = 265
        Me.Label179.Text = "        Yeni Bir Metin Olarak" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        KAYDET"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 112)
        Me.RichTextBox1.MaxLength = 15000
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(718, 408)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'SaatlerTableAdapter1
        '
        Me.SaatlerTableAdapter1.ClearBeforeFill = True
        '
        'Basligimiz
        '
        Me.Basligimiz.AutoSize = True
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(62, 2)
        Me.Basligimiz.Name = "Basligimiz"
        Me.Basligimiz.Size = New System.Drawing.Size(157, 16)
        Me.Basligimiz.TabIndex = 125
        Me.Basligimiz.Text = "Sabit Bilgileri Duzenleme"
        Me.Basligimiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Soru
        '
        Me.Soru.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Soru.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonSoruPasif
        Me.Soru.Location = New System.Drawing.Point(181, 17)
        Me.Soru.Name = "Soru"
        Me.Soru.Size = New System.Drawing.Size(14, 14)
        Me.Soru.TabIndex = 123
        Me.Soru.TabStop = False
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = Global.WindowsApplication1.My.Resources.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(181, -1)
        Me.Kapat.Name = "Kapat"
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.TabIndex = 122
        Me.Kapat.TabStop = False
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = Global.WindowsApplication1.My.Resources.Resources.PencereUstOrta
        Me.Baslik_Orta.Location = New System.Drawing.Point(38, 0)
        Me.Baslik_Orta.Name = "Baslik_Orta"
        Me.Baslik_Orta.Size = New System.Drawing.Size(90, 31)
        Me.Baslik_Orta.TabIndex = 124
        Me.Baslik_Orta.TabStop = False
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = Global.WindowsApplication1.My.Resources.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(127, 0)
        Me.Baslik_Sag.Name = "Baslik_Sag"
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabIndex = 121
        Me.Baslik_Sag.TabStop = False
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = Global.WindowsApplication1.My.Resources.Resources.PencereUstSol
        Me.Baslik_Sol.Location = New System.Drawing.Point(-2, 0)
        Me.Baslik_Sol.Name = "Baslik_Sol"
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.TabIndex = 120
        Me.Baslik_Sol.TabStop = False
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Location = New System.Drawing.Point(5, 658)
        Me.Zaman.Name = "Zaman"
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.TabIndex = 126
        Me.Zaman.Text = "Label1"
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = Global.WindowsApplication1.My.Resources.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 656)
        Me.Alt_Sol.Name = "Alt_Sol"
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabIndex = 127
        Me.Alt_Sol.TabStop = False
        '
        'Metin_KoduTextBox
        '
        Me.Metin_KoduTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SozlesmelerBindingSource, "Metin_Kodu", True))
        Me.Metin_KoduTextBox.Location = New System.Drawing.Point(901, 112)
        Me.Metin_KoduTextBox.Name = "Metin_KoduTextBox"
        Me.Metin_KoduTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Metin_KoduTextBox.TabIndex = 128
        '
        'Metin_AdiTextBox
        '
        Me.Metin_AdiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SozlesmelerBindingSource, "Metin_Adi", True))
        Me.Metin_AdiTextBox.Location = New System.Drawing.Point(901, 138)
        Me.Metin_AdiTextBox.Name = "Metin_AdiTextBox"
        Me.Metin_AdiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Metin_AdiTextBox.TabIndex = 129
        '
        'IcerikTextBox
        '
        Me.IcerikTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SozlesmelerBindingSource, "Icerik", True))
        Me.IcerikTextBox.Location = New System.Drawing.Point(901, 164)
        Me.IcerikTextBox.MaxLength = 536870911
        Me.IcerikTextBox.Name = "IcerikTextBox"
        Me.IcerikTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IcerikTextBox.TabIndex = 130
        '
        'DersliklerTableAdapter
        '
        Me.DersliklerTableAdapter.ClearBeforeFill = True
        '
        'BranslarTableAdapter
        '
        Me.BranslarTableAdapter.ClearBeforeFill = True
        '
        'OgrenciSiniflariTableAdapter
        '
        Me.OgrenciSiniflariTableAdapter.ClearBeforeFill = True
        '
        'KonularTableAdapter
        '
        Me.KonularTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ArsivTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BilgilerTableAdapter = Nothing
        Me.TableAdapterManager.BilgiSonTableAdapter = Nothing
        Me.TableAdapterManager.BranslarTableAdapter = Me.BranslarTableAdapter
        Me.TableAdapterManager.DersKapatmaSinifTableAdapter = Nothing
        Me.TableAdapterManager.DersliklerTableAdapter = Me.DersliklerTableAdapter
        Me.TableAdapterManager.DigerGelirTurleriTableAdapter = Nothing
        Me.TableAdapterManager.DigerGiderTurleriTableAdapter = Nothing
        Me.TableAdapterManager.KonularTableAdapter = Me.KonularTableAdapter
        Me.TableAdapterManager.KullanicilarTableAdapter = Nothing
        Me.TableAdapterManager.OgrenciSiniflariTableAdapter = Me.OgrenciSiniflariTableAdapter
        Me.TableAdapterManager.SozlesmelerTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.Database2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.YetkilerTableAdapter = Nothing
        '
        'DigerGelirTurleriTableAdapter
        '
        Me.DigerGelirTurleriTableAdapter.ClearBeforeFill = True
        '
        'DigerGiderTurleriTableAdapter
        '
        Me.DigerGiderTurleriTableAdapter.ClearBeforeFill = True
        '
        'SozlesmelerTableAdapter
        '
        Me.SozlesmelerTableAdapter.ClearBeforeFill = True
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(760, 699)
        Me.Controls.Add(Me.IcerikTextBox)
        Me.Controls.Add(Me.Metin_AdiTextBox)
        Me.Controls.Add(Me.Metin_KoduTextBox)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Soru)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sabit Bilgileri Duzenleme"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.DersliklerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DersliklerBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.BranslarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranslarBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.OgrenciSiniflariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OgrenciSiniflariBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaatlerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaatlerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.KonularDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KonularBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.DigerGelirTurleriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGelirTurleriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        CType(Me.DigerGiderTurleriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigerGiderTurleriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        CType(Me.SozlesmelerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        CType(Me.Soru, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
