Imports System.Data.SqlServerCe
Public Class Form49

    Public GeciciMi As Boolean
    '*********************************************************************************************
    '****************************PENCERE GİYDİRME ALGORİTMASI*************************************
    Public Function Giydir()
        '********************RENK KODLARI
        '*Arkaplan*201 213 218
        '*Mavi 23 55 94

        ' Pencere Panellerini Giydir
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        ' Orta's width leaves room for Sol (42) and Sag (101) plus 2 px of border. Example: Width
        ' 613 gives an Orta width of 468 and a Sag left of 510, so Sag ends at 611.
        Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2

        ' Kapatma Butonunu Yapıştır
        Kapat.Top = 6
        ' Keeps the close button 40 px in from the right edge, e.g. 573 when Width is 613.
        Kapat.Left = Me.Width - 40

        ' Zamanı Göster
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1
        ' Zaman was reparented to Alt_Sol just above, so its transparent background shows that
        ' image and its position is relative to it.
        Zaman.Text = Today.Date.ToLongDateString

        'Başlığımızı Ekranın Orta Solunda Göster
        Basligimiz.Parent = Baslik_Orta : Basligimiz.Left = 3 : Basligimiz.Top = 3

        ' Alt Sol Yapıştır
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2

        Return 1
    End Function
    '****************************PENCERE GİYDİRME ALGORİTMASI*************************************
    '*********************************************************************************************
    '****************************Kapatma Butona Veri Yapısı***************************************
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()

    End Sub
    '****************************Kapatma Butonu Veri Yapısı***************************************
    '*********************************************************************************************
    '****************************Formu Sürüklemek İçin Gerekli Algoritma**************************
    Dim X As Integer, Y As Integer
    ''' <summary>
    ''' Stores the cursor's offset from the form's corner. The MouseMove handlers keep that offset
    ''' constant while dragging, and all three title pieces share X and Y.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Farenin Formun Üzerindeki Pozisyonun Değişkenlere Aktarılması
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Buton Sol Tıklı Olduğunda O Anki Mousun Pozisyonu Yeni Bir Değişkene Aktarılıyor
            '  Böylelikle,Mousun Formun Neresinde Olursa Olsun Kendi Pozisyonunu Koruyor.
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Dim NewPoint As New System.Drawing.Point
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        ' Farenin Formun Üzerindeki Pozisyonun Değişkenlere Aktarılması
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Buton Sol Tıklı Olduğunda O Anki Mousun Pozisyonu Yeni Bir Değişkene Aktarılıyor
            '  Böylelikle,Mousun Formun Neresinde Olursa Olsun Kendi Pozisyonunu Koruyor.
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        ' Farenin Formun Üzerindeki Pozisyonun Değişkenlere Aktarılması
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Buton Sol Tıklı Olduğunda O Anki Mousun Pozisyonu Yeni Bir Değişkene Aktarılıyor
            '  Böylelikle,Mousun Formun Neresinde Olursa Olsun Kendi Pozisyonunu Koruyor.
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    Public Function ListeBoyutlandir()

        ' Each height is 23 + 22 × n for n rows, e.g. 1 → 45 and 10 → 243. Zero rows keeps the
        ' designer size of 420×243.
        If Me.OgretmenlerDataGridView.Rows.Count = 1 Then
            Me.OgretmenlerDataGridView.Width = 403 : Me.OgretmenlerDataGridView.Height = 45
        End If
        If Me.OgretmenlerDataGridView.Rows.Count = 2 Then
            Me.OgretmenlerDataGridView.Width = 403 : Me.OgretmenlerDataGridView.Height = 67
        End If
        If Me.OgretmenlerDataGridView.Rows.Count = 3 Then
            Me.OgretmenlerDataGridView.Width = 403 : Me.OgretmenlerDataGridView.Height = 89
        End If
        If Me.OgretmenlerDataGridView.Rows.Count = 4 Then
            Me.OgretmenlerDataGridView.Width = 403 : Me.OgretmenlerDataGridView.Height = 111
        End If
        If Me.OgretmenlerDataGridView.Rows.Count = 5 Then
            Me.OgretmenlerDataGridView.Width = 403 : Me.OgretmenlerDataGridView.Height = 133
        End If
        If Me.OgretmenlerDataGridView.Rows.Count = 6 Then
            Me.OgretmenlerDataGridView.Width = 403 : Me.OgretmenlerDataGridView.Height = 155
        End If
        If Me.OgretmenlerDataGridView.Rows.Count = 7 Then
            Me.OgretmenlerDataGridView.Width = 403 : Me.OgretmenlerDataGridView.Height = 177
        End If
        If Me.OgretmenlerDataGridView.Rows.Count = 8 Then
            Me.OgretmenlerDataGridView.Width = 403 : Me.OgretmenlerDataGridView.Height = 199
        End If
        If Me.OgretmenlerDataGridView.Rows.Count = 9 Then
            Me.OgretmenlerDataGridView.Width = 403 : Me.OgretmenlerDataGridView.Height = 221
        End If
        If Me.OgretmenlerDataGridView.Rows.Count = 10 Then
            Me.OgretmenlerDataGridView.Width = 403 : Me.OgretmenlerDataGridView.Height = 243
        End If
        ' Past ten rows the height stays at 243 and the width grows by 17 to leave room for the
        ' vertical scroll bar.
        If Me.OgretmenlerDataGridView.Rows.Count > 10 Then
            Me.OgretmenlerDataGridView.Width = 420 : Me.OgretmenlerDataGridView.Height = 243
        End If
        Return 1
    End Function
    '****************************Formu Sürüklemek İçin Gerekli Algoritma**************************
    '*********************************************************************************************
    '****************************FORM LOAD**********************************************
    Private Sub Form49_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Fill runs first because the sort and ListeBoyutlandir both depend on the loaded rows.
        ' ClearBeforeFill is True, so a refill replaces the rows rather than appending them.
        Me.OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)
        ' Columns(2) is the Bransi column, so the list is sorted by subject in descending order.
        Me.OgretmenlerDataGridView.Sort(Me.OgretmenlerDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Descending)

        Giydir()

        Me.Icon = My.Resources.MLogo
        ListeBoyutlandir()

        ' Her Bir Satırın Rengini Farklı Yap
        Me.OgretmenlerDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        Me.OgretmenlerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        ' Reparenting makes 0,0 relative to PictureBox12 and lets the transparent label show that
        ' image.
        Label18.Parent = PictureBox12
        Label18.Left = 0 : Label18.Top = 0
    End Sub
    '****************************FORM LOAD**********************************************
    '*********************************************************************************************
    '*****************************FORM PAINT**********************************************
    Private Sub Form49_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' The form has no border, so two 1 px gray frames are drawn. The -1 and -3 offsets are
        ' needed because DrawRectangle includes its right and bottom edges.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    '****************************FORM PAINT**********************************************
    '********************Öğretmenler DataGridView'de Seçilen Öğretmenin Degisken Değerlerine Aktarılması********************
    Private Sub OgretmenlerDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgretmenlerDataGridView.CellDoubleClick
        ' AllowUserToAddRows is False, so the row count equals the teacher count. With zero rows
        ' there is no current record to pass on.
        If Me.OgretmenlerDataGridView.Rows.Count = 0 OrElse e.RowIndex < 0 Then
            Exit Sub
        End If
        ' The hidden text boxes sit outside the client area and are bound to the binding source's
        ' current row. The row that was double-clicked is current by this point, so these values
        ' belong to that teacher.
        Form48.OgretmenNomuz = Trim(OgretmenKoduTextBox.Text)
        Form48.Label16.Text = Trim(OgretmenKoduTextBox.Text)
        ' Example: Adi "  jOHN " and Soyadi "doe" become "John DOE", with the first name in proper
        ' case and the surname upper-cased.
        Form48.Label17.Text = (StrConv(LCase(Trim(AdiTextBox.Text)), VbStrConv.ProperCase)) & " " & Trim(UCase(SoyadiTextBox.Text))
        Form48.Label18.Text = (StrConv(LCase(Trim(BransiTextBox.Text)), VbStrConv.ProperCase))
        Form48.OGRETMENAD.Text = (StrConv(LCase(Trim(AdiTextBox.Text)), VbStrConv.ProperCase))
        Form48.OGRETMENSOYAD.Text = Trim(UCase(SoyadiTextBox.Text))
        ' ShowDialog blocks, so this list is disposed only after Form48 has closed.
        Form48.ShowDialog()
        ' Disposing also closes this window, so this instance cannot be shown again.
        Close() : Me.Dispose()

    End Sub
    '********************Öğretmenler DataGridView'de Seçilen Öğretmenin Degisken Değerlerine Aktarılması********************

End Class
