<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.Baslik_Sol = New System.Windows.Forms.PictureBox()
        Me.Baslik_Sag = New System.Windows.Forms.PictureBox()
        Me.Baslik_Orta = New System.Windows.Forms.PictureBox()
        Me.Kapat = New System.Windows.Forms.PictureBox()
        Me.Basligimiz = New System.Windows.Forms.Label()
        Me.Alt_Sol = New System.Windows.Forms.PictureBox()
        Me.Zaman = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Database3DataSet = New WindowsApplication1.Database3DataSet()
        Me.DerslerTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter()
        Me.MuhDersOgrenciTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgrenciTableAdapter()
        Me.MuhDersOgretmenTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter()
        Me.GrupDersOgrenciTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgrenciTableAdapter()
        Me.GrupDersTableAdapter = New WindowsApplication1.Database3DataSetTableAdapters.GrupDersTableAdapter()
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Baslik_Sol
        '
        Me.Baslik_Sol.Image = My.Resources.PencereUstSol
        Me.Baslik_Sol.Location = New System.Drawing.Point(2, 2)
        Me.Baslik_Sol.Size = New System.Drawing.Size(40, 44)
        Me.Baslik_Sol.TabStop = False
        Me.Baslik_Sol.Name = "Baslik_Sol"
        '
        'Baslik_Sag
        '
        Me.Baslik_Sag.Image = My.Resources.PencereUstSag
        Me.Baslik_Sag.Location = New System.Drawing.Point(817, 2)
        Me.Baslik_Sag.Size = New System.Drawing.Size(101, 31)
        Me.Baslik_Sag.TabStop = False
        Me.Baslik_Sag.Name = "Baslik_Sag"
        '
        'Baslik_Orta
        '
        Me.Baslik_Orta.Image = My.Resources.PencereUstOrta
        Me.Baslik_Orta.Location = New System.Drawing.Point(42, 2)
        Me.Baslik_Orta.Size = New System.Drawing.Size(775, 31)
        Me.Baslik_Orta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Baslik_Orta.TabStop = False
        Me.Baslik_Orta.Name = "Baslik_Orta"
        '
        'Kapat
        '
        Me.Kapat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Kapat.Image = My.Resources.PencereButonKapatPasif
        Me.Kapat.Location = New System.Drawing.Point(880, 6)
        Me.Kapat.Size = New System.Drawing.Size(14, 14)
        Me.Kapat.TabStop = False
        Me.Kapat.Name = "Kapat"
        '
        'Basligimiz
        '
        Me.Basligimiz.BackColor = System.Drawing.Color.Transparent
        Me.Basligimiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Basligimiz.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Basligimiz.Location = New System.Drawing.Point(45, 5)
        Me.Basligimiz.Size = New System.Drawing.Size(760, 20)
        Me.Basligimiz.Text = "Yoklama Girisi"
        Me.Basligimiz.Name = "Basligimiz"
        '
        'Alt_Sol
        '
        Me.Alt_Sol.Image = My.Resources.PencereAltSol
        Me.Alt_Sol.Location = New System.Drawing.Point(2, 575)
        Me.Alt_Sol.Size = New System.Drawing.Size(223, 23)
        Me.Alt_Sol.TabStop = False
        Me.Alt_Sol.Name = "Alt_Sol"
        '
        'Zaman
        '
        Me.Zaman.BackColor = System.Drawing.Color.Transparent
        Me.Zaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Zaman.ForeColor = System.Drawing.Color.FromArgb(CType(CType(23, Byte), Integer), CType(CType(55, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Zaman.Location = New System.Drawing.Point(3, 576)
        Me.Zaman.Size = New System.Drawing.Size(198, 19)
        Me.Zaman.Text = "Label1"
        Me.Zaman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Zaman.Name = "Zaman"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(20, 55)
        Me.Label8.Size = New System.Drawing.Size(100, 20)
        Me.Label8.Text = "Baslangic Tarihi"
        Me.Label8.Name = "Label8"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(125, 52)
        Me.DateTimePicker1.Size = New System.Drawing.Size(110, 20)
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(250, 55)
        Me.Label9.Size = New System.Drawing.Size(80, 20)
        Me.Label9.Text = "Bitis Tarihi"
        Me.Label9.Name = "Label9"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(335, 52)
        Me.DateTimePicker2.Size = New System.Drawing.Size(110, 20)
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePicker2.Name = "DateTimePicker2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(460, 53)
        Me.RadioButton1.Size = New System.Drawing.Size(100, 20)
        Me.RadioButton1.Text = "1-1 Dersler"
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Name = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(565, 53)
        Me.RadioButton2.Size = New System.Drawing.Size(110, 20)
        Me.RadioButton2.Text = "Grup Dersleri"
        Me.RadioButton2.Name = "RadioButton2"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Location = New System.Drawing.Point(690, 49)
        Me.Label1.Size = New System.Drawing.Size(210, 26)
        Me.Label1.Text = "ISLENEN DERSLERI LISTELE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Name = "Label1"
        '
        'DataGridView1
        '
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10})
        Me.DataGridView1.Location = New System.Drawing.Point(20, 85)
        Me.DataGridView1.Size = New System.Drawing.Size(880, 380)
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.Name = "DataGridView1"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Location = New System.Drawing.Point(20, 475)
        Me.Label2.Size = New System.Drawing.Size(200, 28)
        Me.Label2.Text = "Secilenler GELDI"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Location = New System.Drawing.Point(230, 475)
        Me.Label3.Size = New System.Drawing.Size(200, 28)
        Me.Label3.Text = "Secilenler GELMEDI"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Name = "Label3"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(450, 481)
        Me.Label10.Size = New System.Drawing.Size(450, 20)
        Me.Label10.Text = ""
        Me.Label10.Name = "Label10"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Location = New System.Drawing.Point(20, 525)
        Me.Label4.Size = New System.Drawing.Size(210, 28)
        Me.Label4.Text = "Grup Ders Yoklama Listeleri"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Location = New System.Drawing.Point(240, 525)
        Me.Label5.Size = New System.Drawing.Size(210, 28)
        Me.Label5.Text = "Devamsizlik Listesi"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Location = New System.Drawing.Point(460, 525)
        Me.Label6.Size = New System.Drawing.Size(210, 28)
        Me.Label6.Text = "1-1 Ders Raporu Kaydetme"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Location = New System.Drawing.Point(680, 525)
        Me.Label7.Size = New System.Drawing.Size(220, 28)
        Me.Label7.Text = "1-1 Ders Raporu Guncelleme"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.Name = "Label7"
        '
        'Column1
        '
        Me.Column1.HeaderText = "Tarih"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 80
        '
        'Column2
        '
        Me.Column2.HeaderText = "Saat"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 80
        '
        'Column3
        '
        Me.Column3.HeaderText = "Ders"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 150
        '
        'Column4
        '
        Me.Column4.HeaderText = "Ogrenci No"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 80
        '
        'Column5
        '
        Me.Column5.HeaderText = "Ogrenci"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 150
        '
        'Column6
        '
        Me.Column6.HeaderText = "Ogretmen No"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 80
        '
        'Column7
        '
        Me.Column7.HeaderText = "Ogretmen"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 150
        '
        'Column8
        '
        Me.Column8.HeaderText = "Yoklama"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 80
        '
        'Column9
        '
        Me.Column9.HeaderText = "DersNo"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Width = 40
        '
        'Column10
        '
        Me.Column10.HeaderText = "DersKodu"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Width = 40
        '
        'Database3DataSet
        '
        Me.Database3DataSet.DataSetName = "Database3DataSet"
        Me.Database3DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DerslerTableAdapter
        '
        Me.DerslerTableAdapter.ClearBeforeFill = True
        '
        'MuhDersOgrenciTableAdapter
        '
        Me.MuhDersOgrenciTableAdapter.ClearBeforeFill = True
        '
        'MuhDersOgretmenTableAdapter
        '
        Me.MuhDersOgretmenTableAdapter.ClearBeforeFill = True
        '
        'GrupDersOgrenciTableAdapter
        '
        Me.GrupDersOgrenciTableAdapter.ClearBeforeFill = True
        '
        'GrupDersTableAdapter
        '
        Me.GrupDersTableAdapter.ClearBeforeFill = True
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(920, 600)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Zaman)
        Me.Controls.Add(Me.Alt_Sol)
        Me.Controls.Add(Me.Basligimiz)
        Me.Controls.Add(Me.Kapat)
        Me.Controls.Add(Me.Baslik_Orta)
        Me.Controls.Add(Me.Baslik_Sag)
        Me.Controls.Add(Me.Baslik_Sol)
        Me.Name = "Form4"
        CType(Me.Baslik_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Sag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Baslik_Orta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kapat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Alt_Sol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents DerslerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter
    Friend WithEvents MuhDersOgrenciTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgrenciTableAdapter
    Friend WithEvents MuhDersOgretmenTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter
    Friend WithEvents GrupDersOgrenciTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgrenciTableAdapter
    Friend WithEvents GrupDersTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersTableAdapter
End Class
