''' <summary>
''' Shows students or teachers in a grid, filtered by surname, and lets the user edit or delete the
''' selected record. Loading, typing in TextBox1 or switching the radio buttons runs Listele, which
''' refills the chosen dataset table, rebuilds the grid and calls KaydiGoster to fill the edit
''' boxes. SeciliSatir is the link back from the grid to the data: it finds the dataset row whose
''' key matches the grid's first cell, so the grid and the last-filled table must stay in step.
''' Saving (Label13) and deleting (Label15) both check permissions through Form5 first, unless the
''' user is "Yonetici", and then call Listele again. X and Y carry the drag offset from MouseDown to
''' MouseMove so the borderless window can be moved by its drawn title bar.
''' </summary>
Public Class Form8
    Dim NewPoint As New Point
    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner, taken on MouseDown and kept for the
    ''' whole drag.
    ''' </summary>
    Dim X, Y As Integer
    ''' <summary>
    ''' Lays out the drawn title bar and footer from the current form size.
    ''' </summary>
    Function Giydir()
        ' The middle title piece stretches with the form, and the right piece follows it; on a 600
        ' px wide form the middle is 455 px and the right piece starts at 497.
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2 : Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        ' Once Zaman is parented to Alt_Sol, its Top and Left are relative to the footer, not to
        ' the form.
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3 : Basligimiz.Top = 3
        ' The footer sits 25 px above the bottom edge, so Giydir must run after the form has its
        ' final size.
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Dispose()
    End Sub
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        ' With the form at (100,50) and the mouse at (130,60), X=30 and Y=10.
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            ' The grabbed point stays under the cursor: moving the mouse to (200,90) puts the form
            ' at (170,80).
            NewPoint.X -= X : NewPoint.Y -= Y : Location = NewPoint
        End If
    End Sub
    Private Sub Cerceve_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Giydir runs before Listele so the drawn frame is laid out first; Listele also fills the
        ' edit boxes through KaydiGoster.
        Giydir()
        Icon = My.Resources.MLogo
        Listele()
        TextBox1.Select()
    End Sub
    ''' <summary>
    ''' Every column read goes through here, so a DBNull comes back as "" and later tests against ""
    ''' and Val calls get a trimmed string.
    ''' </summary>
    Function Deger(ByVal Satir As DataRow, ByVal Sutun As String) As String
        If IsDBNull(Satir.Item(Sutun)) Then Return ""
        Return Trim(CStr(Satir.Item(Sutun)))
    End Function
    ''' <summary>
    ''' Lists the students (surname search as in the other student searches) or the teachers whose
    ''' surname starts with the text in TextBox1.
    ''' </summary>
    Public Function Listele()
        ' Lower-cased and then proper-cased so the search matches how names are stored; "  yILMAZ
        ' " becomes "Yilmaz".
        Dim Aranan As String = StrConv(LCase(Trim(TextBox1.Text)), VbStrConv.ProperCase)
        DataGridView1.Rows.Clear()
        If RadioButton1.Checked = True Then
            ' An empty search loads every student; otherwise only the adapter's surname query
            ' result is loaded. Either way, the Ogrenciler table is replaced, and SeciliSatir
            ' later searches that table.
            If Aranan = "" Then
                OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)
            Else
                OgrencilerTableAdapter.SoyadaGoreBul(Me.Database3DataSet.Ogrenciler, Aranan)
            End If
            For Each Satir As DataRow In Me.Database3DataSet.Ogrenciler.Rows
                DataGridView1.Rows.Add(Deger(Satir, "OgrenciNo"), Deger(Satir, "Adi"), Deger(Satir, "Soyadi"), Deger(Satir, "Sinifi"))
            Next
        Else
            ' Teachers are always loaded in full and filtered here; StartsWith with an empty
            ' Aranan is true, so an empty box lists them all.
            OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)
            For Each Satir As DataRow In Me.Database3DataSet.Ogretmenler.Rows
                If Deger(Satir, "Soyadi").StartsWith(Aranan, StringComparison.CurrentCultureIgnoreCase) Then DataGridView1.Rows.Add(Deger(Satir, "OgretmenKodu"), Deger(Satir, "Adi"), Deger(Satir, "Soyadi"), Deger(Satir, "Bransi"))
            Next
        End If
        ' Refreshes the right-hand boxes for whatever row is current after the rebuild.
        KaydiGoster()
        Return 1
    End Function
    ''' <summary>
    ''' Returns the first dataset row whose key equals the current grid row's first cell, or Nothing
    ''' if no row is current or no key matches.
    ''' </summary>
    Function SeciliSatir() As DataRow
        If DataGridView1.CurrentRow Is Nothing Then Return Nothing
        Dim No As String = Trim(CStr(DataGridView1.CurrentRow.Cells(0).Value))
        If RadioButton1.Checked = True Then
            For Each Satir As DataRow In Me.Database3DataSet.Ogrenciler.Rows
                If Deger(Satir, "OgrenciNo") = No Then Return Satir
            Next
        Else
            For Each Satir As DataRow In Me.Database3DataSet.Ogretmenler.Rows
                If Deger(Satir, "OgretmenKodu") = No Then Return Satir
            Next
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Shows the selected record in the boxes on the right; the credit and penalty fields belong to
    ''' students only.
    ''' </summary>
    Function KaydiGoster()
        ' The credit and penalty panel is shown only while students are listed.
        Panel1.Visible = RadioButton1.Checked
        If RadioButton1.Checked = True Then Label6.Text = "Sinifi" Else Label6.Text = "Bransi"
        Dim Satir As DataRow = SeciliSatir()
        If Satir Is Nothing Then
            Label3.Text = "" : TextBox2.Text = "" : TextBox3.Text = "" : TextBox4.Text = ""
            Return 0
        End If
        ' Label3 keeps the record's key; the save handler uses it to identify the record to
        ' update.
        Label3.Text = Trim(CStr(DataGridView1.CurrentRow.Cells(0).Value))
        TextBox2.Text = Deger(Satir, "Adi")
        TextBox3.Text = Deger(Satir, "Soyadi")
        If RadioButton1.Checked = True Then
            TextBox4.Text = Deger(Satir, "Sinifi")
            ' Val turns an empty or non-numeric value into 0.
            NumericUpDown1.Value = Val(Deger(Satir, "DersHakki"))
            NumericUpDown2.Value = Val(Deger(Satir, "GrupHakki"))
            NumericUpDown3.Value = Val(Deger(Satir, "IleriTarihDersSiniri"))
            ' An empty penalty date is shown as today, and a later save writes that shown date
            ' back to the record.
            If Deger(Satir, "CezaBaslangic") <> "" Then DateTimePicker1.Value = CDate(Satir.Item("CezaBaslangic")) Else DateTimePicker1.Value = Today.Date
            If Deger(Satir, "CezaBitis") <> "" Then DateTimePicker2.Value = CDate(Satir.Item("CezaBitis")) Else DateTimePicker2.Value = Today.Date
        Else
            TextBox4.Text = Deger(Satir, "Bransi")
        End If
        Return 1
    End Function
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Listele()
    End Sub
    Private Sub RadioButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.Click, RadioButton2.Click
        Listele()
    End Sub
    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        KaydiGoster()
    End Sub
    ''' <summary>
    ''' Saves the boxes into the selected record. Changing a student's 1-1 or group credit also needs
    ''' permission 39.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        YazilanSayiyiAl(NumericUpDown1, NumericUpDown2)
        ' A "Yonetici" user skips both permission checks. For anyone else, a check that leaves
        ' Form5.YetkilerDataGridView with no rows stops the save.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(5)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Ogrenci ve Ogretmen Bilgilerini Guncelleme Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
        End If
        Dim Satir As DataRow = SeciliSatir()
        If Satir Is Nothing Then Exit Sub
        If Trim(TextBox2.Text) = "" Or Trim(TextBox3.Text) = "" Then MsgBox("          Adi ve Soyadi Bos Birakilamaz.", , "Eksik Bilgi") : Exit Sub
        ' Name and surname are stored with the same casing as the search uses; "AYSE nur" becomes
        ' "Ayse Nur".
        Dim Adi As String = StrConv(LCase(Trim(TextBox2.Text)), VbStrConv.ProperCase)
        Dim Soyadi As String = StrConv(LCase(Trim(TextBox3.Text)), VbStrConv.ProperCase)
        If RadioButton1.Checked = True Then
            ' Permission 39 is needed only when a credit actually changes; if the stored value is
            ' 5 and the box shows 5, nothing is asked.
            If NumericUpDown1.Value <> Val(Deger(Satir, "DersHakki")) Or NumericUpDown2.Value <> Val(Deger(Satir, "GrupHakki")) Then
                If Trim(Form5.Kullanici) <> "Yonetici" Then
                    Form5.YetkiBul(39)
                    If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Ogrencinin Birebir ve Grup Hakkini Guncelleme Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
                End If
            End If
            ' Only the dates are compared, so equal start and end days are accepted.
            If DateTimePicker2.Value.Date < DateTimePicker1.Value.Date Then MsgBox("          Ceza Bitis Tarihi, Ceza Baslangic Tarihinden Once Olamaz.", , "Tarih Hatasi") : Exit Sub
            ' A student's name, surname and class go to both Ogrenciler and MuhOgrenciDetay, keyed
            ' by Label3. The class is only trimmed here, while a teacher's branch is also
            ' proper-cased.
            OgrencilerTableAdapter.OgrenciGuncelle(Adi, Soyadi, Trim(TextBox4.Text), CInt(NumericUpDown1.Value), CInt(NumericUpDown2.Value), DateTimePicker1.Value.Date, DateTimePicker2.Value.Date, CInt(NumericUpDown3.Value), Trim(Label3.Text))
            MuhOgrenciDetayTableAdapter.OgrenciDetayGuncelle(Adi, Soyadi, Trim(TextBox4.Text), Trim(Label3.Text))
        Else
            OgretmenlerTableAdapter.OgretmenGuncelle(Adi, Soyadi, StrConv(LCase(Trim(TextBox4.Text)), VbStrConv.ProperCase), Trim(Label3.Text))
        End If
        ' The key is read before Listele, because Listele's KaydiGoster rewrites Label3 from
        ' whichever row becomes current.
        Dim No As String = Trim(Label3.Text)
        Listele()
        ' Reselects the edited record. If the new surname no longer matches the search text, no
        ' row matches and the selection is left where Listele put it.
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If Trim(CStr(DataGridView1.Rows(i).Cells(0).Value)) = No Then DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(0)
        Next
        MsgBox("          Kayit Basariyla Guncellenmistir.", , "Guncelleme Basarili")
    End Sub
    ''' <summary>
    ''' Deletes the selected record after a copy of it has gone into SilinenOgrenciler or
    ''' SilinenOgretmenler with today's date and the reason, where the reports of deleted records read it.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        ' Deleting needs permission 6 unless the user is "Yonetici".
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(6)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Ogretmen veya Ogrenciyi Silme Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
        End If
        Dim Satir As DataRow = SeciliSatir()
        If Satir Is Nothing Then Exit Sub
        If MsgBox("          " & Deger(Satir, "Adi") & " " & Deger(Satir, "Soyadi") & " Adli Kaydi Silmek Istediginizden Emin misiniz?", vbYesNo, "Silme Onayi") = vbNo Then Exit Sub
        If RadioButton1.Checked = True Then
            ' Nullable dates let empty values reach the archive as Nothing rather than as a
            ' substituted date.
            Dim CezaBaslangic, CezaBitis, KayitTarihi As Nullable(Of Date)
            If Deger(Satir, "CezaBaslangic") <> "" Then CezaBaslangic = CDate(Satir.Item("CezaBaslangic"))
            If Deger(Satir, "CezaBitis") <> "" Then CezaBitis = CDate(Satir.Item("CezaBitis"))
            If Deger(Satir, "KayitTarihi") <> "" Then KayitTarihi = CDate(Satir.Item("KayitTarihi"))
            ' The archive row is written before the delete, so if the insert throws, the record is
            ' not deleted. Empty counts become 0 through Val, and TextBox5 supplies the reason.
            SilinenOgrencilerTableAdapter.Insert(Deger(Satir, "OgrenciNo"), Deger(Satir, "Adi"), Deger(Satir, "Soyadi"), Deger(Satir, "Sinifi"), Today.Date, CInt(Val(Deger(Satir, "AldigiDers"))), CezaBaslangic, CezaBitis, CInt(Val(Deger(Satir, "DersHakki"))), CInt(Val(Deger(Satir, "GrupHakki"))), CInt(Val(Deger(Satir, "IleriTarihDersSiniri"))), KayitTarihi, Deger(Satir, "TaksitPlaniVarmi"), Trim(TextBox5.Text))
            OgrencilerTableAdapter.OgrenciKaydiniSil(Deger(Satir, "OgrenciNo"))
        Else
            SilinenOgretmenlerTableAdapter.Insert(Deger(Satir, "OgretmenKodu"), Deger(Satir, "Adi"), Deger(Satir, "Soyadi"), Deger(Satir, "Bransi"), Today.Date, CInt(Val(Deger(Satir, "VerdigiDers"))))
            OgretmenlerTableAdapter.OgretmenKaydiniSil(Deger(Satir, "OgretmenKodu"))
        End If
        ' The reason is cleared so it is not reused for the next deletion.
        TextBox5.Text = ""
        Listele()
        MsgBox("          Kayit Basariyla Silinmistir.", , "Silme Basarili")
    End Sub
    Private Sub Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter, Label15.MouseEnter
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub
    Private Sub Label_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave, Label15.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub
End Class
