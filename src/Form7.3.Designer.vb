Partial Class Form7
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.MaskedTextBox26.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox26.TabIndex = 42
        Me.MaskedTextBox26.ValidatingType = GetType(Date)
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label39.Location = New System.Drawing.Point(28, 117)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(56, 13)
        Me.Label39.TabIndex = 65
        Me.Label39.Text = "5. Ders  "
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label133.Location = New System.Drawing.Point(82, 290)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(16, 16)
        Me.Label133.TabIndex = 169
        Me.Label133.Text = ">"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label133.Visible = False
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label125.Location = New System.Drawing.Point(82, 190)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(16, 16)
        Me.Label125.TabIndex = 161
        Me.Label125.Text = ">"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label125.Visible = False
        '
        'MaskedTextBox25
        '
        Me.MaskedTextBox25.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox25.Location = New System.Drawing.Point(104, 389)
        Me.MaskedTextBox25.Mask = "00:00"
        Me.MaskedTextBox25.Name = "MaskedTextBox25"
        Me.MaskedTextBox25.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox25.TabIndex = 43
        Me.MaskedTextBox25.ValidatingType = GetType(Date)
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label40.Location = New System.Drawing.Point(28, 92)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(56, 13)
        Me.Label40.TabIndex = 64
        Me.Label40.Text = "4. Ders  "
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label134.Location = New System.Drawing.Point(143, 290)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(16, 16)
        Me.Label134.TabIndex = 168
        Me.Label134.Text = "<"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label134.Visible = False
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label128.Location = New System.Drawing.Point(143, 215)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(16, 16)
        Me.Label128.TabIndex = 162
        Me.Label128.Text = "<"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label128.Visible = False
        '
        'MaskedTextBox24
        '
        Me.MaskedTextBox24.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox24.Location = New System.Drawing.Point(104, 414)
        Me.MaskedTextBox24.Mask = "00:00"
        Me.MaskedTextBox24.Name = "MaskedTextBox24"
        Me.MaskedTextBox24.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox24.TabIndex = 44
        Me.MaskedTextBox24.ValidatingType = GetType(Date)
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label41.Location = New System.Drawing.Point(28, 67)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(56, 13)
        Me.Label41.TabIndex = 63
        Me.Label41.Text = "3. Ders  "
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label131.Location = New System.Drawing.Point(82, 265)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(16, 16)
        Me.Label131.TabIndex = 167
        Me.Label131.Text = ">"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label131.Visible = False
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label127.Location = New System.Drawing.Point(82, 215)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(16, 16)
        Me.Label127.TabIndex = 163
        Me.Label127.Text = ">"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label127.Visible = False
        '
        'MaskedTextBox23
        '
        Me.MaskedTextBox23.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox23.Location = New System.Drawing.Point(104, 439)
        Me.MaskedTextBox23.Mask = "00:00"
        Me.MaskedTextBox23.Name = "MaskedTextBox23"
        Me.MaskedTextBox23.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox23.TabIndex = 45
        Me.MaskedTextBox23.ValidatingType = GetType(Date)
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label42.Location = New System.Drawing.Point(28, 42)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(56, 13)
        Me.Label42.TabIndex = 62
        Me.Label42.Text = "2. Ders  "
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label132.Location = New System.Drawing.Point(143, 265)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(16, 16)
        Me.Label132.TabIndex = 166
        Me.Label132.Text = "<"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label132.Visible = False
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label130.Location = New System.Drawing.Point(143, 240)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(16, 16)
        Me.Label130.TabIndex = 164
        Me.Label130.Text = "<"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label130.Visible = False
        '
        'MaskedTextBox22
        '
        Me.MaskedTextBox22.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox22.Location = New System.Drawing.Point(104, 464)
        Me.MaskedTextBox22.Mask = "00:00"
        Me.MaskedTextBox22.Name = "MaskedTextBox22"
        Me.MaskedTextBox22.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox22.TabIndex = 46
        Me.MaskedTextBox22.ValidatingType = GetType(Date)
        '
        'MaskedTextBox21
        '
        Me.MaskedTextBox21.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox21.Location = New System.Drawing.Point(104, 489)
        Me.MaskedTextBox21.Mask = "00:00"
        Me.MaskedTextBox21.Name = "MaskedTextBox21"
        Me.MaskedTextBox21.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox21.TabIndex = 47
        Me.MaskedTextBox21.ValidatingType = GetType(Date)
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label129.Location = New System.Drawing.Point(82, 240)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(16, 16)
        Me.Label129.TabIndex = 165
        Me.Label129.Text = ">"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label129.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox4.Location = New System.Drawing.Point(11, 553)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox4.TabIndex = 277
        Me.PictureBox4.TabStop = False
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox31.Location = New System.Drawing.Point(411, 553)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(299, 10)
        Me.PictureBox31.TabIndex = 265
        Me.PictureBox31.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox5.Location = New System.Drawing.Point(11, 39)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(7, 515)
        Me.PictureBox5.TabIndex = 276
        Me.PictureBox5.TabStop = False
        '
        'PictureBox38
        '
        Me.PictureBox38.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox38.Location = New System.Drawing.Point(11, 6)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox38.TabIndex = 271
        Me.PictureBox38.TabStop = False
        '
        'PictureBox34
        '
        Me.PictureBox34.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox34.Location = New System.Drawing.Point(401, 6)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox34.TabIndex = 262
        Me.PictureBox34.TabStop = False
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label163.Location = New System.Drawing.Point(445, 12)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(215, 18)
        Me.Label163.TabIndex = 261
        Me.Label163.Text = "Otomatik Tablo Doldurma"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox6.Location = New System.Drawing.Point(190, 553)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox6.TabIndex = 275
        Me.PictureBox6.TabStop = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Panel13)
        Me.Panel18.Controls.Add(Me.Label170)
        Me.Panel18.Controls.Add(Me.Label169)
        Me.Panel18.Controls.Add(Me.Label69)
        Me.Panel18.Controls.Add(Me.Label47)
        Me.Panel18.Controls.Add(Me.Label70)
        Me.Panel18.Controls.Add(Me.Label50)
        Me.Panel18.Controls.Add(Me.Label67)
        Me.Panel18.Controls.Add(Me.Label49)
        Me.Panel18.Controls.Add(Me.Label68)
        Me.Panel18.Controls.Add(Me.Label48)
        Me.Panel18.Controls.Add(Me.Label65)
        Me.Panel18.Controls.Add(Me.Label53)
        Me.Panel18.Controls.Add(Me.Label66)
        Me.Panel18.Controls.Add(Me.Label51)
        Me.Panel18.Controls.Add(Me.Label44)
        Me.Panel18.Controls.Add(Me.NumericUpDown1)
        Me.Panel18.Controls.Add(Me.NumericUpDown2)
        Me.Panel18.Controls.Add(Me.NumericUpDown3)
        Me.Panel18.Controls.Add(Me.Label45)
        Me.Panel18.Controls.Add(Me.MaskedTextBox41)
        Me.Panel18.Controls.Add(Me.Label52)
        Me.Panel18.Location = New System.Drawing.Point(408, 32)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(312, 522)
        Me.Panel18.TabIndex = 260
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label171)
        Me.Panel13.Location = New System.Drawing.Point(10, 217)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(290, 40)
        Me.Panel13.TabIndex = 278
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label171.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Black
        Me.Label171.Image = My.Resources.Resources.ikn_kaydet24
        Me.Label171.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label171.Location = New System.Drawing.Point(1, 1)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(286, 36)
        Me.Label171.TabIndex = 265
        Me.Label171.Text = "KAYDET"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label170.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Black
        Me.Label170.Image = My.Resources.Resources.ikn_kontrol32
        Me.Label170.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label170.Location = New System.Drawing.Point(160, 170)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(141, 40)
        Me.Label170.TabIndex = 264
        Me.Label170.Text = "          HAFTA SONU" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          Saatleri Doldur"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label169.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.Image = My.Resources.Resources.ikn_kontrol32
        Me.Label169.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label169.Location = New System.Drawing.Point(10, 170)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(141, 40)
        Me.Label169.TabIndex = 263
        Me.Label169.Text = "          HAFTA ICI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          Saatleri Doldur"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label69.Location = New System.Drawing.Point(173, 122)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(16, 16)
        Me.Label69.TabIndex = 111
        Me.Label69.Text = ">"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label69.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label47.Location = New System.Drawing.Point(13, 46)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(156, 13)
        Me.Label47.TabIndex = 86
        Me.Label47.Text = "1. Ders Baslama Saati      "
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label70.Location = New System.Drawing.Point(252, 122)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(16, 16)
        Me.Label70.TabIndex = 110
        Me.Label70.Text = "<"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label70.Visible = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(252, 98)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(24, 13)
        Me.Label50.TabIndex = 91
        Me.Label50.Text = "Dk."
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label67.Location = New System.Drawing.Point(173, 96)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(16, 16)
        Me.Label67.TabIndex = 109
        Me.Label67.Text = ">"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label67.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label49.Location = New System.Drawing.Point(75, 127)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(94, 13)
        Me.Label49.TabIndex = 90
        Me.Label49.Text = "Ders Sayisi      "
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label68.Location = New System.Drawing.Point(282, 96)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(16, 16)
        Me.Label68.TabIndex = 108
        Me.Label68.Text = "<"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label68.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label48.Location = New System.Drawing.Point(49, 100)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(120, 13)
        Me.Label48.TabIndex = 89
        Me.Label48.Text = "Teneffus Suresi      "
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label65.Location = New System.Drawing.Point(173, 71)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(16, 16)
        Me.Label65.TabIndex = 107
        Me.Label65.Text = ">"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label65.Visible = False
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Location = New System.Drawing.Point(10, 359)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(290, 151)
        Me.Label53.TabIndex = 100
        Me.Label53.Text = resources.GetString("Label53.Text")
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label66.Location = New System.Drawing.Point(282, 71)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(16, 16)
        Me.Label66.TabIndex = 106
        Me.Label66.Text = "<"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label66.Visible = False
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label51.Location = New System.Drawing.Point(73, 73)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(96, 13)
        Me.Label51.TabIndex = 94
        Me.Label51.Text = "Ders Suresi      "
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label44.Location = New System.Drawing.Point(173, 43)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 16)
        Me.Label44.TabIndex = 105
        Me.Label44.Text = ">"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label44.Visible = False
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown1.Location = New System.Drawing.Point(195, 96)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDown1.TabIndex = 2
        Me.NumericUpDown1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown2.Location = New System.Drawing.Point(195, 122)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDown2.TabIndex = 3
        Me.NumericUpDown2.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.BackColor = System.Drawing.Color.White
        Me.NumericUpDown3.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown3.Location = New System.Drawing.Point(195, 71)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {240, 0, 0, 0})
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.ReadOnly = True
        Me.NumericUpDown3.Size = New System.Drawing.Size(51, 20)
        Me.NumericUpDown3.TabIndex = 1
        Me.NumericUpDown3.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label45.Location = New System.Drawing.Point(234, 43)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(16, 16)
        Me.Label45.TabIndex = 104
        Me.Label45.Text = "<"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.Visible = False
        '
        'MaskedTextBox41
        '
        Me.MaskedTextBox41.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox41.ForeColor = System.Drawing.Color.Black
        Me.MaskedTextBox41.Location = New System.Drawing.Point(195, 42)
        Me.MaskedTextBox41.Mask = "00:00"
        Me.MaskedTextBox41.Name = "MaskedTextBox41"
        Me.MaskedTextBox41.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox41.TabIndex = 0
        Me.MaskedTextBox41.ValidatingType = GetType(Date)
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(252, 73)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(24, 13)
        Me.Label52.TabIndex = 96
        Me.Label52.Text = "Dk."
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label109)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label110)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label107)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label108)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label105)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label106)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label103)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label104)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label101)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label102)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label99)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label100)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label97)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label98)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label95)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label96)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label93)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label94)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label91)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label92)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label89)
        Me.Panel1.Controls.Add(Me.MaskedTextBox20)
        Me.Panel1.Controls.Add(Me.Label90)
        Me.Panel1.Controls.Add(Me.MaskedTextBox19)
        Me.Panel1.Controls.Add(Me.Label87)
        Me.Panel1.Controls.Add(Me.MaskedTextBox18)
        Me.Panel1.Controls.Add(Me.Label88)
        Me.Panel1.Controls.Add(Me.MaskedTextBox17)
        Me.Panel1.Controls.Add(Me.Label85)
        Me.Panel1.Controls.Add(Me.MaskedTextBox16)
        Me.Panel1.Controls.Add(Me.Label86)
        Me.Panel1.Controls.Add(Me.MaskedTextBox15)
        Me.Panel1.Controls.Add(Me.Label83)
        Me.Panel1.Controls.Add(Me.MaskedTextBox14)
        Me.Panel1.Controls.Add(Me.Label84)
        Me.Panel1.Controls.Add(Me.MaskedTextBox13)
        Me.Panel1.Controls.Add(Me.Label81)
        Me.Panel1.Controls.Add(Me.MaskedTextBox12)
        Me.Panel1.Controls.Add(Me.Label82)
        Me.Panel1.Controls.Add(Me.MaskedTextBox11)
        Me.Panel1.Controls.Add(Me.Label79)
        Me.Panel1.Controls.Add(Me.MaskedTextBox10)
        Me.Panel1.Controls.Add(Me.Label80)
        Me.Panel1.Controls.Add(Me.MaskedTextBox9)
        Me.Panel1.Controls.Add(Me.Label77)
        Me.Panel1.Controls.Add(Me.MaskedTextBox8)
        Me.Panel1.Controls.Add(Me.Label78)
        Me.Panel1.Controls.Add(Me.MaskedTextBox7)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.MaskedTextBox6)
        Me.Panel1.Controls.Add(Me.Label76)
        Me.Panel1.Controls.Add(Me.MaskedTextBox5)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.MaskedTextBox4)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Controls.Add(Me.MaskedTextBox3)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.MaskedTextBox2)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.MaskedTextBox1)
        Me.Panel1.Location = New System.Drawing.Point(18, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(182, 524)
        Me.Panel1.TabIndex = 269
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label109.Location = New System.Drawing.Point(82, 490)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(16, 16)
        Me.Label109.TabIndex = 145
        Me.Label109.Text = ">"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label109.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(28, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "1. Ders  "
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label110.Location = New System.Drawing.Point(143, 490)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(16, 16)
        Me.Label110.TabIndex = 144
        Me.Label110.Text = "<"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label110.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label23.Location = New System.Drawing.Point(22, 492)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 13)
        Me.Label23.TabIndex = 40
        Me.Label23.Text = "20. Ders  "
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label107.Location = New System.Drawing.Point(82, 465)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(16, 16)
        Me.Label107.TabIndex = 143
        Me.Label107.Text = ">"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label107.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.Location = New System.Drawing.Point(22, 467)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(63, 13)
        Me.Label22.TabIndex = 39
        Me.Label22.Text = "19. Ders  "
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label108.Location = New System.Drawing.Point(143, 465)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(16, 16)
        Me.Label108.TabIndex = 142
        Me.Label108.Text = "<"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label108.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.Location = New System.Drawing.Point(22, 442)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 13)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "18. Ders  "
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label105.Location = New System.Drawing.Point(82, 440)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(16, 16)
        Me.Label105.TabIndex = 141
        Me.Label105.Text = ">"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label105.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.Location = New System.Drawing.Point(22, 417)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(63, 13)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "17. Ders  "
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label106.Location = New System.Drawing.Point(143, 440)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(16, 16)
        Me.Label106.TabIndex = 140
        Me.Label106.Text = "<"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label106.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.Location = New System.Drawing.Point(22, 392)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(63, 13)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "16. Ders  "
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label103.Location = New System.Drawing.Point(82, 415)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(16, 16)
        Me.Label103.TabIndex = 139
        Me.Label103.Text = ">"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label103.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.Location = New System.Drawing.Point(22, 367)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 13)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "15. Ders  "
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label104.Location = New System.Drawing.Point(143, 415)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(16, 16)
        Me.Label104.TabIndex = 138
        Me.Label104.Text = "<"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label104.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.Location = New System.Drawing.Point(22, 342)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 13)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "14. Ders  "
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label101.Location = New System.Drawing.Point(82, 390)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(16, 16)
        Me.Label101.TabIndex = 137
        Me.Label101.Text = ">"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label101.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label16.Location = New System.Drawing.Point(22, 317)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(63, 13)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "13. Ders  "
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label102.Location = New System.Drawing.Point(143, 390)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(16, 16)
        Me.Label102.TabIndex = 136
        Me.Label102.Text = "<"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label102.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.Location = New System.Drawing.Point(22, 292)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 13)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "12. Ders  "
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label99.Location = New System.Drawing.Point(82, 365)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(16, 16)
        Me.Label99.TabIndex = 135
        Me.Label99.Text = ">"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label99.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(22, 267)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 13)
        Me.Label14.TabIndex = 31
        Me.Label14.Text = "11. Ders  "
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label100.Location = New System.Drawing.Point(143, 365)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(16, 16)
        Me.Label100.TabIndex = 134
        Me.Label100.Text = "<"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label100.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.Location = New System.Drawing.Point(22, 242)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "10. Ders  "
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label97.Location = New System.Drawing.Point(82, 340)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(16, 16)
        Me.Label97.TabIndex = 133
        Me.Label97.Text = ">"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label97.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(28, 217)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 13)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "9. Ders  "
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label98.Location = New System.Drawing.Point(143, 340)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(16, 16)
        Me.Label98.TabIndex = 132
        Me.Label98.Text = "<"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label98.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(28, 192)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "8. Ders  "
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label95.Location = New System.Drawing.Point(82, 315)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(16, 16)
        Me.Label95.TabIndex = 131
        Me.Label95.Text = ">"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label95.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(28, 167)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 13)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "7. Ders  "
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label96.Location = New System.Drawing.Point(143, 315)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(16, 16)
        Me.Label96.TabIndex = 130
        Me.Label96.Text = "<"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label96.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(28, 142)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "6. Ders  "
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label93.Location = New System.Drawing.Point(82, 290)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(16, 16)
        Me.Label93.TabIndex = 129
        Me.Label93.Text = ">"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label93.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(28, 117)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "5. Ders  "
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label94.Location = New System.Drawing.Point(143, 290)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(16, 16)
        Me.Label94.TabIndex = 128
        Me.Label94.Text = "<"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

End Class
