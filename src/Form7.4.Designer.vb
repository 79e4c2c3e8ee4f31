Partial Class Form7
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.Label94.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(28, 92)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "4. Ders  "
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label91.Location = New System.Drawing.Point(82, 265)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(16, 16)
        Me.Label91.TabIndex = 127
        Me.Label91.Text = ">"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label91.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(28, 67)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "3. Ders  "
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label92.Location = New System.Drawing.Point(143, 265)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(16, 16)
        Me.Label92.TabIndex = 126
        Me.Label92.Text = "<"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label92.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(28, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "2. Ders  "
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label89.Location = New System.Drawing.Point(82, 240)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(16, 16)
        Me.Label89.TabIndex = 125
        Me.Label89.Text = ">"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label89.Visible = False
        '
        'MaskedTextBox20
        '
        Me.MaskedTextBox20.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox20.Location = New System.Drawing.Point(104, 489)
        Me.MaskedTextBox20.Mask = "00:00"
        Me.MaskedTextBox20.Name = "MaskedTextBox20"
        Me.MaskedTextBox20.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox20.TabIndex = 27
        Me.MaskedTextBox20.ValidatingType = GetType(Date)
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label90.Location = New System.Drawing.Point(143, 240)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(16, 16)
        Me.Label90.TabIndex = 124
        Me.Label90.Text = "<"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label90.Visible = False
        '
        'MaskedTextBox19
        '
        Me.MaskedTextBox19.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox19.Location = New System.Drawing.Point(104, 464)
        Me.MaskedTextBox19.Mask = "00:00"
        Me.MaskedTextBox19.Name = "MaskedTextBox19"
        Me.MaskedTextBox19.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox19.TabIndex = 26
        Me.MaskedTextBox19.ValidatingType = GetType(Date)
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label87.Location = New System.Drawing.Point(82, 215)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(16, 16)
        Me.Label87.TabIndex = 123
        Me.Label87.Text = ">"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label87.Visible = False
        '
        'MaskedTextBox18
        '
        Me.MaskedTextBox18.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox18.Location = New System.Drawing.Point(104, 439)
        Me.MaskedTextBox18.Mask = "00:00"
        Me.MaskedTextBox18.Name = "MaskedTextBox18"
        Me.MaskedTextBox18.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox18.TabIndex = 25
        Me.MaskedTextBox18.ValidatingType = GetType(Date)
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label88.Location = New System.Drawing.Point(143, 215)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(16, 16)
        Me.Label88.TabIndex = 122
        Me.Label88.Text = "<"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label88.Visible = False
        '
        'MaskedTextBox17
        '
        Me.MaskedTextBox17.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox17.Location = New System.Drawing.Point(104, 414)
        Me.MaskedTextBox17.Mask = "00:00"
        Me.MaskedTextBox17.Name = "MaskedTextBox17"
        Me.MaskedTextBox17.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox17.TabIndex = 24
        Me.MaskedTextBox17.ValidatingType = GetType(Date)
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label85.Location = New System.Drawing.Point(82, 190)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(16, 16)
        Me.Label85.TabIndex = 121
        Me.Label85.Text = ">"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label85.Visible = False
        '
        'MaskedTextBox16
        '
        Me.MaskedTextBox16.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox16.Location = New System.Drawing.Point(104, 389)
        Me.MaskedTextBox16.Mask = "00:00"
        Me.MaskedTextBox16.Name = "MaskedTextBox16"
        Me.MaskedTextBox16.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox16.TabIndex = 23
        Me.MaskedTextBox16.ValidatingType = GetType(Date)
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label86.Location = New System.Drawing.Point(143, 190)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(16, 16)
        Me.Label86.TabIndex = 120
        Me.Label86.Text = "<"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label86.Visible = False
        '
        'MaskedTextBox15
        '
        Me.MaskedTextBox15.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox15.Location = New System.Drawing.Point(104, 364)
        Me.MaskedTextBox15.Mask = "00:00"
        Me.MaskedTextBox15.Name = "MaskedTextBox15"
        Me.MaskedTextBox15.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox15.TabIndex = 22
        Me.MaskedTextBox15.ValidatingType = GetType(Date)
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label83.Location = New System.Drawing.Point(82, 165)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(16, 16)
        Me.Label83.TabIndex = 119
        Me.Label83.Text = ">"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label83.Visible = False
        '
        'MaskedTextBox14
        '
        Me.MaskedTextBox14.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox14.Location = New System.Drawing.Point(104, 339)
        Me.MaskedTextBox14.Mask = "00:00"
        Me.MaskedTextBox14.Name = "MaskedTextBox14"
        Me.MaskedTextBox14.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox14.TabIndex = 21
        Me.MaskedTextBox14.ValidatingType = GetType(Date)
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label84.Location = New System.Drawing.Point(143, 165)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(16, 16)
        Me.Label84.TabIndex = 118
        Me.Label84.Text = "<"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label84.Visible = False
        '
        'MaskedTextBox13
        '
        Me.MaskedTextBox13.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox13.Location = New System.Drawing.Point(104, 314)
        Me.MaskedTextBox13.Mask = "00:00"
        Me.MaskedTextBox13.Name = "MaskedTextBox13"
        Me.MaskedTextBox13.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox13.TabIndex = 20
        Me.MaskedTextBox13.ValidatingType = GetType(Date)
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label81.Location = New System.Drawing.Point(82, 140)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(16, 16)
        Me.Label81.TabIndex = 117
        Me.Label81.Text = ">"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label81.Visible = False
        '
        'MaskedTextBox12
        '
        Me.MaskedTextBox12.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox12.Location = New System.Drawing.Point(104, 289)
        Me.MaskedTextBox12.Mask = "00:00"
        Me.MaskedTextBox12.Name = "MaskedTextBox12"
        Me.MaskedTextBox12.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox12.TabIndex = 19
        Me.MaskedTextBox12.ValidatingType = GetType(Date)
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label82.Location = New System.Drawing.Point(143, 140)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(16, 16)
        Me.Label82.TabIndex = 116
        Me.Label82.Text = "<"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label82.Visible = False
        '
        'MaskedTextBox11
        '
        Me.MaskedTextBox11.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox11.Location = New System.Drawing.Point(104, 264)
        Me.MaskedTextBox11.Mask = "00:00"
        Me.MaskedTextBox11.Name = "MaskedTextBox11"
        Me.MaskedTextBox11.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox11.TabIndex = 18
        Me.MaskedTextBox11.ValidatingType = GetType(Date)
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label79.Location = New System.Drawing.Point(82, 115)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(16, 16)
        Me.Label79.TabIndex = 115
        Me.Label79.Text = ">"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label79.Visible = False
        '
        'MaskedTextBox10
        '
        Me.MaskedTextBox10.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox10.Location = New System.Drawing.Point(104, 239)
        Me.MaskedTextBox10.Mask = "00:00"
        Me.MaskedTextBox10.Name = "MaskedTextBox10"
        Me.MaskedTextBox10.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox10.TabIndex = 17
        Me.MaskedTextBox10.ValidatingType = GetType(Date)
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label80.Location = New System.Drawing.Point(143, 115)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(16, 16)
        Me.Label80.TabIndex = 114
        Me.Label80.Text = "<"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label80.Visible = False
        '
        'MaskedTextBox9
        '
        Me.MaskedTextBox9.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox9.Location = New System.Drawing.Point(104, 214)
        Me.MaskedTextBox9.Mask = "00:00"
        Me.MaskedTextBox9.Name = "MaskedTextBox9"
        Me.MaskedTextBox9.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox9.TabIndex = 16
        Me.MaskedTextBox9.ValidatingType = GetType(Date)
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label77.Location = New System.Drawing.Point(82, 90)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(16, 16)
        Me.Label77.TabIndex = 113
        Me.Label77.Text = ">"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label77.Visible = False
        '
        'MaskedTextBox8
        '
        Me.MaskedTextBox8.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox8.Location = New System.Drawing.Point(104, 189)
        Me.MaskedTextBox8.Mask = "00:00"
        Me.MaskedTextBox8.Name = "MaskedTextBox8"
        Me.MaskedTextBox8.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox8.TabIndex = 15
        Me.MaskedTextBox8.ValidatingType = GetType(Date)
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label78.Location = New System.Drawing.Point(143, 90)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(16, 16)
        Me.Label78.TabIndex = 112
        Me.Label78.Text = "<"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label78.Visible = False
        '
        'MaskedTextBox7
        '
        Me.MaskedTextBox7.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox7.Location = New System.Drawing.Point(104, 164)
        Me.MaskedTextBox7.Mask = "00:00"
        Me.MaskedTextBox7.Name = "MaskedTextBox7"
        Me.MaskedTextBox7.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox7.TabIndex = 14
        Me.MaskedTextBox7.ValidatingType = GetType(Date)
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label75.Location = New System.Drawing.Point(82, 65)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(16, 16)
        Me.Label75.TabIndex = 111
        Me.Label75.Text = ">"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label75.Visible = False
        '
        'MaskedTextBox6
        '
        Me.MaskedTextBox6.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox6.Location = New System.Drawing.Point(104, 139)
        Me.MaskedTextBox6.Mask = "00:00"
        Me.MaskedTextBox6.Name = "MaskedTextBox6"
        Me.MaskedTextBox6.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox6.TabIndex = 13
        Me.MaskedTextBox6.ValidatingType = GetType(Date)
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label76.Location = New System.Drawing.Point(143, 65)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(16, 16)
        Me.Label76.TabIndex = 110
        Me.Label76.Text = "<"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label76.Visible = False
        '
        'MaskedTextBox5
        '
        Me.MaskedTextBox5.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox5.Location = New System.Drawing.Point(104, 114)
        Me.MaskedTextBox5.Mask = "00:00"
        Me.MaskedTextBox5.Name = "MaskedTextBox5"
        Me.MaskedTextBox5.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox5.TabIndex = 12
        Me.MaskedTextBox5.ValidatingType = GetType(Date)
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label73.Location = New System.Drawing.Point(82, 40)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(16, 16)
        Me.Label73.TabIndex = 109
        Me.Label73.Text = ">"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label73.Visible = False
        '
        'MaskedTextBox4
        '
        Me.MaskedTextBox4.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox4.Location = New System.Drawing.Point(104, 89)
        Me.MaskedTextBox4.Mask = "00:00"
        Me.MaskedTextBox4.Name = "MaskedTextBox4"
        Me.MaskedTextBox4.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox4.TabIndex = 11
        Me.MaskedTextBox4.ValidatingType = GetType(Date)
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label74.Location = New System.Drawing.Point(143, 40)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(16, 16)
        Me.Label74.TabIndex = 108
        Me.Label74.Text = "<"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label74.Visible = False
        '
        'MaskedTextBox3
        '
        Me.MaskedTextBox3.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox3.Location = New System.Drawing.Point(104, 64)
        Me.MaskedTextBox3.Mask = "00:00"
        Me.MaskedTextBox3.Name = "MaskedTextBox3"
        Me.MaskedTextBox3.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox3.TabIndex = 10
        Me.MaskedTextBox3.ValidatingType = GetType(Date)
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label71.Location = New System.Drawing.Point(82, 15)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(16, 16)
        Me.Label71.TabIndex = 107
        Me.Label71.Text = ">"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label71.Visible = False
        '
        'MaskedTextBox2
        '
        Me.MaskedTextBox2.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox2.Location = New System.Drawing.Point(104, 39)
        Me.MaskedTextBox2.Mask = "00:00"
        Me.MaskedTextBox2.Name = "MaskedTextBox2"
        Me.MaskedTextBox2.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox2.TabIndex = 9
        Me.MaskedTextBox2.ValidatingType = GetType(Date)
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label72.Location = New System.Drawing.Point(143, 15)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(16, 16)
        Me.Label72.TabIndex = 106
        Me.Label72.Text = "<"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label72.Visible = False
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.BackColor = System.Drawing.Color.White
        Me.MaskedTextBox1.Location = New System.Drawing.Point(104, 14)
        Me.MaskedTextBox1.Mask = "00:00"
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(33, 20)
        Me.MaskedTextBox1.TabIndex = 8
        Me.MaskedTextBox1.ValidatingType = GetType(Date)
        '
        'PictureBox33
        '
        Me.PictureBox33.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox33.Location = New System.Drawing.Point(442, 11)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(258, 21)
        Me.PictureBox33.TabIndex = 263
        Me.PictureBox33.TabStop = False
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label63.Location = New System.Drawing.Point(55, 12)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(109, 18)
        Me.Label63.TabIndex = 270
        Me.Label63.Text = "Hafta Ici Giris Saatleri"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox32
        '
        Me.PictureBox32.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox32.Location = New System.Drawing.Point(700, 11)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox32.TabIndex = 264
        Me.PictureBox32.TabStop = False
        '
        'PictureBox36
        '
        Me.PictureBox36.Image = My.Resources.Resources.MenuUstSag
        Me.PictureBox36.Location = New System.Drawing.Point(180, 11)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox36.TabIndex = 273
        Me.PictureBox36.TabStop = False
        '
        'SaatlerDataGridView
        '
        Me.SaatlerDataGridView.AutoGenerateColumns = False
        Me.SaatlerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SaatlerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.SaatlerDataGridView.DataSource = Me.SaatlerBindingSource
        Me.SaatlerDataGridView.Location = New System.Drawing.Point(330, 149)
        Me.SaatlerDataGridView.Name = "SaatlerDataGridView"
        Me.SaatlerDataGridView.Size = New System.Drawing.Size(57, 49)
        Me.SaatlerDataGridView.TabIndex = 97
        Me.SaatlerDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DersSayisi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "DersSayisi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Ders1"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Ders1"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Ders2"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Ders2"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Ders3"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Ders3"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Ders4"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Ders4"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Ders5"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Ders5"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Ders6"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Ders6"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Ders7"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Ders7"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Ders8"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Ders8"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Ders9"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Ders9"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Ders10"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Ders10"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Ders11"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Ders11"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Ders12"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Ders12"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Ders13"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Ders13"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Ders14"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Ders14"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Ders15"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Ders15"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Ders16"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Ders16"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Ders17"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Ders17"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Ders18"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Ders18"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Ders19"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Ders19"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Ders20"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Ders20"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Gun"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Gun"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'SaatlerBindingSource
        '
        Me.SaatlerBindingSource.DataMember = "Saatler"
        Me.SaatlerBindingSource.DataSource = Me.Database3DataSet
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PictureBox37
        '
        Me.PictureBox37.Image = My.Resources.Resources.MenuUstOrta
        Me.PictureBox37.Location = New System.Drawing.Point(52, 11)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(128, 21)
        Me.PictureBox37.TabIndex = 272
        Me.PictureBox37.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.PictureBox7)
        Me.TabPage5.Controls.Add(Me.Panel11)
        Me.TabPage5.Controls.Add(Me.PictureBox8)
        Me.TabPage5.Controls.Add(Me.PictureBox43)
        Me.TabPage5.Controls.Add(Me.PictureBox9)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(730, 569)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Konu Havuzu"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox7.Location = New System.Drawing.Point(83, 531)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox7.TabIndex = 149
        Me.PictureBox7.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label172)
        Me.Panel11.Controls.Add(Me.Panel9)
        Me.Panel11.Controls.Add(Me.KonularDataGridView)
        Me.Panel11.Location = New System.Drawing.Point(90, 28)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(558, 506)
        Me.Panel11.TabIndex = 145
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label172.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Black
        Me.Label172.Image = My.Resources.Resources.ikn_iptal24
        Me.Label172.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label172.Location = New System.Drawing.Point(208, 220)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(141, 30)
        Me.Label172.TabIndex = 263
        Me.Label172.Text = "       Secili Konuyu Sil"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label173)
        Me.Panel9.Controls.Add(Me.Label153)
        Me.Panel9.Controls.Add(Me.Label154)
        Me.Panel9.Controls.Add(Me.Label151)
        Me.Panel9.Controls.Add(Me.Label152)
        Me.Panel9.Controls.Add(Me.Label55)
        Me.Panel9.Controls.Add(Me.Button13)
        Me.Panel9.Controls.Add(Me.Label56)
        Me.Panel9.Controls.Add(Me.TextBox4)
        Me.Panel9.Controls.Add(Me.Label54)
        Me.Panel9.Location = New System.Drawing.Point(18, 283)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(520, 195)
        Me.Panel9.TabIndex = 1
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label173.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Black
        Me.Label173.Image = My.Resources.Resources.ikn_ekle24
        Me.Label173.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label173.Location = New System.Drawing.Point(189, 150)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(141, 30)
        Me.Label173.TabIndex = 263
        Me.Label173.Text = "        Listeye Ekle"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label153.Location = New System.Drawing.Point(52, 90)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(16, 16)
        Me.Label153.TabIndex = 111
        Me.Label153.Text = ">"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label153.Visible = False
        '
        'Label154
        '
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label154.Location = New System.Drawing.Point(451, 90)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(16, 16)
        Me.Label154.TabIndex = 110
        Me.Label154.Text = "<"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label154.Visible = False
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label151.Location = New System.Drawing.Point(52, 28)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(16, 16)
        Me.Label151.TabIndex = 109
        Me.Label151.Text = ">"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label151.Visible = False
        '
        'Label152
        '
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label152.Location = New System.Drawing.Point(451, 28)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(16, 16)
        Me.Label152.TabIndex = 108
        Me.Label152.Text = "<"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label152.Visible = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label55.Location = New System.Drawing.Point(92, 113)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(335, 13)
        Me.Label55.TabIndex = 9
        Me.Label55.Text = "(Kisaltilmis formdaki konu isminin uzerine tiklayarak duzenleyebilirsiniz.)"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(74, 87)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(371, 23)
        Me.Button13.TabIndex = 1
        Me.Button13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label56.Location = New System.Drawing.Point(207, 74)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(104, 13)
        Me.Label56.TabIndex = 6
        Me.Label56.Text = "Kisaltilmis Formu:"
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Location = New System.Drawing.Point(74, 28)
        Me.TextBox4.MaxLength = 70
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(371, 20)
        Me.TextBox4.TabIndex = 0
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label54.Location = New System.Drawing.Point(214, 12)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(91, 13)
        Me.Label54.TabIndex = 4
        Me.Label54.Text = "Yeni Konu Adi:"
        '
        'KonularDataGridView
        '
        Me.KonularDataGridView.AllowUserToAddRows = False
        Me.KonularDataGridView.AllowUserToResizeColumns = False
        Me.KonularDataGridView.AllowUserToResizeRows = False
        Me.KonularDataGridView.AutoGenerateColumns = False
        Me.KonularDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.KonularDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.KonularDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KonularDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.KisaForm})
        Me.KonularDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KonularDataGridView.DataSource = Me.KonularBindingSource
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.KonularDataGridView.DefaultCellStyle = DataGridViewCellStyle10
        Me.KonularDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.KonularDataGridView.Location = New System.Drawing.Point(18, 27)
        Me.KonularDataGridView.MultiSelect = False
        Me.KonularDataGridView.Name = "KonularDataGridView"
        Me.KonularDataGridView.ReadOnly = True
        Me.KonularDataGridView.RowHeadersVisible = False
        Me.KonularDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.KonularDataGridView.Size = New System.Drawing.Size(520, 187)
        Me.KonularDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Konu"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Konu Havuzuna Kayitli Konular"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 300
        '
        'KisaForm
        '
        Me.KisaForm.DataPropertyName = "KisaForm"
        Me.KisaForm.HeaderText = "Konularin Kisa Formlari"
        Me.KisaForm.Name = "KisaForm"
        Me.KisaForm.ReadOnly = True
        Me.KisaForm.Width = 200
        '
        'KonularBindingSource
        '
        Me.KonularBindingSource.DataMember = "Konular"
        Me.KonularBindingSource.DataSource = Me.Database2DataSet
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox8.Location = New System.Drawing.Point(83, 35)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(7, 496)
        Me.PictureBox8.TabIndex = 148
        Me.PictureBox8.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.Image = My.Resources.Resources.MenuAltOrta
        Me.PictureBox43.Location = New System.Drawing.Point(93, 531)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(545, 10)
        Me.PictureBox43.TabIndex = 146
        Me.PictureBox43.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = My.Resources.Resources.MenuAltSag
        Me.PictureBox9.Location = New System.Drawing.Point(638, 531)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox9.TabIndex = 147
        Me.PictureBox9.TabStop = False
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.Panel17)
        Me.TabPage6.Controls.Add(Me.Panel16)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(730, 569)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Diger Gelir ve Gider Kalemleri"
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.PictureBox44)
        Me.Panel17.Controls.Add(Me.PictureBox50)
        Me.Panel17.Controls.Add(Me.PictureBox45)
        Me.Panel17.Controls.Add(Me.Panel10)
        Me.Panel17.Controls.Add(Me.PictureBox46)
        Me.Panel17.Controls.Add(Me.PictureBox47)
        Me.Panel17.Controls.Add(Me.PictureBox48)
        Me.Panel17.Controls.Add(Me.Label46)
        Me.Panel17.Controls.Add(Me.PictureBox49)
        Me.Panel17.Location = New System.Drawing.Point(106, 65)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(256, 438)
        Me.Panel17.TabIndex = 147
        '
        'PictureBox44
        '
        Me.PictureBox44.Image = My.Resources.Resources.MenuAltSol
        Me.PictureBox44.Location = New System.Drawing.Point(3, 425)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox44.TabIndex = 157
        Me.PictureBox44.TabStop = False
        '
        'PictureBox50
        '
        Me.PictureBox50.Image = My.Resources.Resources.MenuUstSol
        Me.PictureBox50.Location = New System.Drawing.Point(3, 1)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(41, 33)
        Me.PictureBox50.TabIndex = 151
        Me.PictureBox50.TabStop = False
        '
        'PictureBox45
        '
        Me.PictureBox45.Image = My.Resources.Resources.MenuYanSol
        Me.PictureBox45.Location = New System.Drawing.Point(3, 34)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(7, 391)
        Me.PictureBox45.TabIndex = 156
        Me.PictureBox45.TabStop = False
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label174)
        Me.Panel10.Controls.Add(Me.Panel14)
        Me.Panel10.Controls.Add(Me.DigerGelirTurleriDataGridView)
        Me.Panel10.Location = New System.Drawing.Point(10, 27)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(238, 401)
        Me.Panel10.TabIndex = 149
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label174.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Black
        Me.Label174.Image = CType(resources.GetObject("Label174.Image"), System.Drawing.Image)
        Me.Label174.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label174.Location = New System.Drawing.Point(48, 212)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(140, 30)
        Me.Label174.TabIndex = 263
        Me.Label174.Text = "       Secili Kalemi Sil"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label175)
        Me.Panel14.Controls.Add(Me.Label64)
        Me.Panel14.Controls.Add(Me.Label156)
        Me.Panel14.Controls.Add(Me.Label157)
        Me.Panel14.Controls.Add(Me.TextBox5)
        Me.Panel14.Location = New System.Drawing.Point(9, 259)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(219, 129)
        Me.Panel14.TabIndex = 134
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label175.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.Black
        Me.Label175.Image = CType(resources.GetObject("Label175.Image"), System.Drawing.Image)
        Me.Label175.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label175.Location = New System.Drawing.Point(41, 78)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(135, 30)
        Me.Label175.TabIndex = 264
        Me.Label175.Text = "        Listeye Ekle"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label64.Location = New System.Drawing.Point(19, 35)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(16, 16)
        Me.Label64.TabIndex = 70
        Me.Label64.Text = ">"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label64.Visible = False
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Goldenrod
        Me.Label156.Location = New System.Drawing.Point(182, 35)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(16, 16)
        Me.Label156.TabIndex = 69
        Me.Label156.Text = "<"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label156.Visible = False
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label157.Location = New System.Drawing.Point(57, 19)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(103, 13)
        Me.Label157.TabIndex = 4
        Me.Label157.Text = "Yeni Gelir Kalemi"
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Location = New System.Drawing.Point(41, 35)
        Me.TextBox5.MaxLength = 29
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(135, 20)
        Me.TextBox5.TabIndex = 0
        '
        'DigerGelirTurleriDataGridView
        '
        Me.DigerGelirTurleriDataGridView.AllowUserToAddRows = False
        Me.DigerGelirTurleriDataGridView.AllowUserToResizeColumns = False
        Me.DigerGelirTurleriDataGridView.AllowUserToResizeRows = False
        Me.DigerGelirTurleriDataGridView.AutoGenerateColumns = False
        Me.DigerGelirTurleriDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(218, Byte), Integer))
    End Sub

End Class
