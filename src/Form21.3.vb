' Lists every 1-1 and group lesson between two dates and sends that list to the shared print
' preview. The list is rebuilt whenever the dates change, the order choice changes, or Label10 is
' clicked: GenelListeDoldur reads Dersler and GrupDersOgretmen, merges and sorts their rows, and
' fills DataGridView1. For printing, ListeSayfasi is handed to Form14 as its page handler. Form14
' calls it once per page, and it draws the heading with BaslikCiz and the rows with TabloCiz.
' Between pages, Form14's SayfaNo and SiraTut carry the page number and the next row.
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out the drawn title bar, the close button and the footer from the form's size, as the sibling
    ''' forms do.
    ''' </summary>
    Function Giydir()
        ' For example, on an 800-wide form the middle title part is 655 wide from x 42, which puts
        ' the right part at 697.
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2 : Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3 : Basligimiz.Top = 3
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function

    Private Sub Form21_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        ' Must be filled before printing, because BaslikCiz reads rows 0, 1, 3 and 4 of Bilgiler.
        BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        BeklePanel.Visible = False
        GenelListeDoldur()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        GenelListeDoldur()
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        GenelListeDoldur()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Switching options fires this for both buttons, so the Checked test keeps the refill to
        ' one per switch.
        If RadioButton1.Checked Then GenelListeDoldur()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then GenelListeDoldur()
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        GenelListeDoldur()
    End Sub

    ''' <summary>
    ''' Shows the list in the print preview (Form14) page by page, in the Excel export's columns, with the
    ''' logo (CheckBox1), the school year (CheckBox2) and without fills and frames (CheckBox3) as chosen.
    ''' </summary>
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("Listede Yazdirilacak Hicbir Ders Yoktur.!", MsgBoxStyle.OkOnly, "Ders Bulunamadi!")
            Exit Sub
        End If
        ' Starting at page 1 and row 0 makes the first page carry the heading and start the table
        ' at the list's first row.
        Form14.SayfaNo = 1
        Form14.SiraTut = 0
        Form14.Sayfalar = AddressOf ListeSayfasi
        Form14.ShowDialog()
    End Sub

    Private Sub ListeSayfasi(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' After the first page BaslikCiz returns the top margin, so later pages start straight
        ' with the table.
        Dim Ust As Single = Form14.BaslikCiz(e, Me.Database2DataSet.Bilgiler, CheckBox1.Checked, CheckBox2.Checked, DateTimePicker1.Value.ToShortDateString & " - " & DateTimePicker2.Value.ToShortDateString & " TARIHLERI ARASI GENEL DERS LISTESI (OGRENCI BAZLI)")
        ' Grid column 4 (teacher) prints before column 3 (hour). The ratios sum to 107, so the
        ' second column takes 21/107 of the margin width. Grup -1 means TabloCiz stops only at the
        ' page bottom.
        Form14.TabloCiz(e, DataGridView1, {0, 1, 2, 4, 3, 5, 6, 7}, {"Ders Tarihi", "Ogrenci/Grup Adi", "Sinifi", "Ogretmen", "Ders Saati", "Dersin Adi", "Konu", "Derslik"}, {10, 21, 9, 21, 11, 12, 14, 9}, CheckBox3.Checked, Ust, -1)
        ' TabloCiz has moved SiraTut past the last row it drew, so another page follows while rows
        ' remain.
        e.HasMorePages = Form14.SiraTut <= DataGridView1.Rows.Count - 1
    End Sub

    ''' <summary>
    ''' Lists every 1-1 and group lesson between the two dates, student (or group) by student, in
    ''' the columns Label8_Click exports. RadioButton1 puts each student's 1-1 lessons before the
    ''' group lessons; otherwise both kinds run in date and hour order. A start date after the end
    ''' date leaves the list empty.
    ''' </summary>
    Private Function GenelListeDoldur()
        DataGridView1.Rows.Clear()
        Dim Bas As Date = DateTimePicker1.Value.Date
        Dim Bit As Date = DateTimePicker2.Value.Date
        If Bas > Bit Then Return 1

        Dim Satirlar As New List(Of Object())
        Dim r As DataRow
        DerslerTableAdapter1.IkiTarihArasiTumDersler(Me.Database3DataSet.Dersler, Bas, Bit)
        For Each r In Me.Database3DataSet.Dersler.Rows
            ' Items 0 to 7 become grid columns. Item 8 (1 = 1-1, 2 = group) and item 9 (DersNo)
            ' are used only by the sort.
            Satirlar.Add(New Object() {CDate(r("DersTarihi")).Date, Trim(r("OgrenciAdi").ToString) & " " & Trim(r("OgrenciSoyadi").ToString), Trim(r("OgrencininSinifi").ToString), Trim(r("DersSaati").ToString), Trim(r("OgretmenAdi").ToString) & " " & Trim(r("OgretmenSoyadi").ToString), Trim(r("DersinAdi").ToString), Trim(r("Konu").ToString), Trim(r("DersinSinifi").ToString), 1, CInt(r("DersNo"))})
        Next
        GrupDersOgretmenTableAdapter.Fill(Me.Database3DataSet.GrupDersOgretmen)
        For Each r In Me.Database3DataSet.GrupDersOgretmen.Rows
            ' Group lessons are filtered here by date part, so a lesson on the end date still
            ' counts whatever its stored time.
            If CDate(r("Tarih")).Date >= Bas And CDate(r("Tarih")).Date <= Bit Then
                Satirlar.Add(New Object() {CDate(r("Tarih")).Date, Trim(r("GrupAdi").ToString), "-", Trim(r("Saat").ToString), Trim(r("OgretmenAd").ToString) & " " & Trim(r("OgretmenSoyad").ToString), Trim(r("DersAdi").ToString), Trim(r("Konu").ToString), "-", 2, CInt(r("DersNo"))})
            End If
        Next

        Dim TureGore As Boolean = RadioButton1.Checked
        Satirlar.Sort(Function(a, b)
                          ' Rows sort by name, then by kind if TureGore is set, then by date, then
                          ' by DersNo. For example, a student's Tuesday 1-1 comes before a Monday
                          ' group lesson only when RadioButton1 is checked.
                          Dim s As Integer = String.Compare(a(1), b(1))
                          If s = 0 And TureGore Then s = CInt(a(8)).CompareTo(CInt(b(8)))
                          If s = 0 Then s = CDate(a(0)).CompareTo(CDate(b(0)))
                          If s = 0 Then s = CInt(a(9)).CompareTo(CInt(b(9)))
                          Return s
                      End Function)
        For Each s As Object() In Satirlar
            DataGridView1.Rows.Add(Format(s(0), "Short date"), s(1), s(2), s(3), s(4), s(5), s(6), s(7))
        Next
        Return 1
    End Function

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub

End Class
