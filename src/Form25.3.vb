' Finds students with overdue or soon-due installments, lets the user pick them, and builds and
' sends reminder SMS texts to them. Label11_Click fills DataGridView2 with one row per student,
' skipping repeated numbers and students found by SilinenOgrencilerTableAdapter.Bul. Ticking rows,
' or CheckBox7 for all of them, copies the picked students into DataGridView1. SecilenMiktar
' counts the ticked rows, and IslemYap lets handlers set CheckBox7 without it rebuilding the
' lists. MesajOlustur turns one picked student's installments into a text. Mesaj_Gonder posts the
' phone/message pairs held in Numaralar and Mesajlar as one JSON request and reads the status and
' id from the reply.
Imports System.ComponentModel

Partial Public Class Form25
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns "Basari" or "Hata" and leaves the provider's message id, or the whole reply on
    ''' failure, in Mesaj_ID. It reads Mesaj_Adeti, Numaralar, Mesajlar, Kullanici_Adi, Sifresi and
    ''' Gonderen_Adi, which must be set before the call.
    ''' </summary>
    Function Mesaj_Gonder()
        Dim Gelen, Kod As String
        Dim Basi, i, ID_Yeri As Integer
        Dim TumNumaralar As String
        Dim Http = CreateObject("MSXML2.ServerXMLHTTP")
        ' The last argument False makes the request synchronous, so send does not return until the
        ' reply has arrived and ResponseText can be read at once.
        Http.Open("POST", My.Settings.SmsSaglayiciAdresi & "/api/v1/NtoN", False)
        Http.setRequestHeader("Content-Type", "application/json")
        '---------------------------------------------------------------------------------------------------
        ' Mesaj Gonderme URL Si Bir Kez Olusturuluyor. Her Bir Numara Icin Olusturulan Body Kısımları
        ' Tum Numaralar Icin Birlestiriliyor. Bir Kerede Gonderme Yapilmak Istenirse Normal Sms Ile Gonderim
        ' Olunur. Ancak NtoN Gondermede Birlestirmek Gerekir. Aykırı Veya Diger Urlye Gondermek Problemlere
        ' Yol Acmaktadır.
        '---------------------------------------------------------------------------------------------------
        TumNumaralar = ""
        ' Each pair becomes one JSON object, and objects are joined with ", ". The values are
        ' placed inside quotes as they are, so a double quote in a number or message would end the
        ' JSON string early.
        For i = 0 To Mesaj_Adeti - 1
            If TumNumaralar = "" Then
                TumNumaralar = "{""phone"":""" + Numaralar(i) + """,""message"":""" + Mesajlar(i) + """}"
            Else
                TumNumaralar = TumNumaralar + ", {""phone"":""" + Numaralar(i) + """,""message"":""" + Mesajlar(i) + """}"
            End If
        Next

        'Mesaj Gonderiliyor.
        Http.send("{""api_id"":""" + Kullanici_Adi + """,""api_key"":""" + Sifresi + """,""sender"":""" + Gonderen_Adi + """,""message_type"":""normal"",""message_content_type"":""bilgi"",""phones"": [ " + TumNumaralar + " ] }")

        '----------------------------------------------------------------------------------------
        Gelen = Http.ResponseText

        'Mesaj Gonderimine Gore Kodlar Alınıyor
        Basi = Gelen.IndexOf("status", 0) + 9
        ' The status value starts nine characters past the start of "status", which skips the key,
        ' its closing quote, the colon and the opening quote. Only its first five characters are
        ' kept, so a successful reply is recognised by "succe". A reply with no "status" or too
        ' short for it gives no code.
        If Basi >= 9 AndAlso Basi + 5 <= Gelen.Length Then Kod = Gelen.Substring(Basi, 5) Else Kod = ""

        ' The id value is taken to start four characters past "id", skipping the key, its closing
        ' quote, the colon and the opening quote. If "id" is missing, IndexOf gives -1 and ID_Yeri
        ' becomes 3.
        ID_Yeri = Gelen.IndexOf("id", 0) + 4

        Mesaj_ID = ""
        ' The id runs up to two characters before the "status" key. For example, with "id" at
        ' index 10 and "status" at 30: ID_Yeri is 14 and Basi is 39. The length is 39 - 11 - 14 =
        ' 14, so indexes 14 to 27 are kept. A zero or negative length leaves Mesaj_ID empty.
        If Basi - 11 - ID_Yeri > 0 Then
            Mesaj_ID = Gelen.Substring(ID_Yeri, Basi - 11 - ID_Yeri)
        End If


        If Kod = "succe" Then
            Return "Basari"
        Else
            ' On failure Mesaj_ID is overwritten with the full reply text, so callers can show
            ' what the provider returned.
            Mesaj_ID = Gelen
            Return "Hata"
        End If
    End Function

    ''' <summary>
    ''' Takes the three characters that start six characters past "Code". If "Code" is missing,
    ''' IndexOf gives -1 and reading starts at index 5. Substring throws if fewer than three
    ''' characters remain.
    ''' </summary>
    Function Kod_Bul(ByVal Yazi As String)
        Dim Basi As Integer
        Dim Kod As String
        Basi = Yazi.IndexOf("Code") + 6
        Kod = Yazi.Substring(Basi, 3)
        Return Kod
    End Function

    'Par. Gelen TRKarInput Alınan Degeri TR Karakterlerinden Temizler
    Function TRKarakterTemizle(GelenStr As String) As String
        ' Only the twelve listed letters are changed, and every other character passes through
        ' unchanged. The dotless "ı" becomes a dotted "i".
        Dim TRKarakterlerTemiz As String
        ' Each Replace works on the previous result. The "İ" line stays as it is.
        TRKarakterlerTemiz = Replace(GelenStr, "İ", "I")
        TRKarakterlerTemiz = Replace(TRKarakterlerTemiz, "Ö", "O")
        TRKarakterlerTemiz = Replace(TRKarakterlerTemiz, "ö", "o")
        TRKarakterlerTemiz = Replace(TRKarakterlerTemiz, "ı", "i")
        TRKarakterlerTemiz = Replace(TRKarakterlerTemiz, "Ğ", "G")
        TRKarakterlerTemiz = Replace(TRKarakterlerTemiz, "ğ", "g")
        TRKarakterlerTemiz = Replace(TRKarakterlerTemiz, "Ş", "S")
        TRKarakterlerTemiz = Replace(TRKarakterlerTemiz, "ş", "s")
        TRKarakterlerTemiz = Replace(TRKarakterlerTemiz, "Ç", "C")
        TRKarakterlerTemiz = Replace(TRKarakterlerTemiz, "ç", "c")
        TRKarakterlerTemiz = Replace(TRKarakterlerTemiz, "Ü", "U")
        TRKarakterlerTemiz = Replace(TRKarakterlerTemiz, "ü", "u")
        Return TRKarakterlerTemiz
    End Function

    'Diger Ozel Karakterleri Temizler
    Function OzelKarakterTemizle(Gelen As String) As String
        Dim OzelKarakterlerTemiz As String
        ' The replacements run in order on the previous result, so "&" is turned into "|31|"
        ' before the other marks are added. Double quotes become single quotes, so the text can no
        ' longer close a quoted JSON value like those built in Mesaj_Gonder.
        OzelKarakterlerTemiz = Replace(Gelen, "&", "|31|")
        OzelKarakterlerTemiz = Replace(OzelKarakterlerTemiz, "<", "|42|")
        OzelKarakterlerTemiz = Replace(OzelKarakterlerTemiz, ">", "|44|")
        OzelKarakterlerTemiz = Replace(OzelKarakterlerTemiz, """", "'")
        OzelKarakterTemizle = OzelKarakterlerTemiz
    End Function

    ''' <summary>
    ''' Builds the reminder for the student in row GelenSatirNo of DataGridView1. It refills
    ''' TaksitPlanlari for that student's ID only, then reads TaksitPlanlariDataGridView, expecting
    ''' it to show those rows. Column 4 holds the due date and column 5 the amount.
    ''' </summary>
    Function MesajOlustur(ByVal GelenSatirNo As Integer) As String
        Dim SonucMesaj As String
        Dim TumTaksitlerAyni As Boolean
        Dim i As Integer
        Dim Tutar As Decimal
        Dim SonOdemeTarihi As Date
        Dim Baslik, ID As String
        'Secili Olan Satirdan ID Bilgisi Alınıyor.
        ID = Trim(DataGridView1.Rows(GelenSatirNo).Cells(0).Value)
        SonucMesaj = ""

        'Secilen Ogrencilerin Taksit Olusumları Bulunuyor.
        If RadioButton1.Checked Then
            ' RadioButton1 means overdue as of today. RadioButton2 means due between the two
            ' pickers. These are the same modes Label11_Click used to list the students.
            TaksitPlanlariTableAdapter.OgrencininVadesiGecmisleri(Me.Database3DataSet.TaksitPlanlari, Format(Date.Today.Date, "Short date"), Trim(ID))
        End If
        If RadioButton2.Checked Then
            TaksitPlanlariTableAdapter.IkiTarihArasiOgrenci(Me.Database3DataSet.TaksitPlanlari, Format(DateTimePicker1.Text, "Short date"), Format(DateTimePicker2.Text, "Short date"), Trim(ID))
        End If

        'Hitaba Gore Baslik Olusturuluyor.
        If RadioButton3.Checked Then
            Baslik = "Degerli Velimiz; "
        End If
        If RadioButton4.Checked Then
            Baslik = "Degerli Ogrencimiz; "
        End If

        'Mesaj Olusturuluyor.
        TumTaksitlerAyni = True
        ' The flag is True only on the first row, which starts the text with Baslik. Later rows
        ' are appended after ", ". With two rows of 1500 and 250, the text reads Baslik, date, "
        ' tarihli 1,500.00 ₺, ", date, " tarihli 250.00 ₺". The separators depend on the current
        ' culture.
        For i = 0 To TaksitPlanlariDataGridView.Rows.Count - 1
            SonOdemeTarihi = TaksitPlanlariDataGridView.Rows(i).Cells(4).Value
            Tutar = TaksitPlanlariDataGridView.Rows(i).Cells(5).Value
            If TumTaksitlerAyni Then
                SonucMesaj = Baslik + Format(SonOdemeTarihi, "Short date") + " tarihli " + Format(Tutar, "#,##0.00") + " ₺"
                TumTaksitlerAyni = False
            Else
                SonucMesaj = SonucMesaj + ", " + Format(SonOdemeTarihi, "Short date") + " tarihli " + Format(Tutar, "#,##0.00") + " ₺"
            End If
        Next
        ' Plural or singular wording is chosen by row count. A single row, or no rows at all,
        ' takes the singular ending.
        If TaksitPlanlariDataGridView.Rows.Count > 1 Then
            If RadioButton1.Checked Then
                SonucMesaj = SonucMesaj + " tutarindaki taksitlerinizin son odeme tarihi gecmistir."
            End If
            If RadioButton2.Checked Then
                SonucMesaj = SonucMesaj + " tutarindaki taksitlerinizin son odeme tarihi yaklasmistir."
            End If
        Else
            If RadioButton1.Checked Then
                SonucMesaj = SonucMesaj + " tutarindaki taksitinizin son odeme tarihi gecmistir."
            End If
            If RadioButton2.Checked Then
                SonucMesaj = SonucMesaj + " tutarindaki taksitinizin son odeme tarihi yaklasmistir."
            End If
        End If
        If RadioButton5.Checked Then
            SonucMesaj = SonucMesaj + " Odeme yaptiysaniz bu mesaji dikkate almayiniz."
        End If

        Return SonucMesaj
    End Function

    ''' <summary>
    ''' Letters and digits are kept. A space becomes "+" when ArtiKullan is set, and "%20"
    ''' otherwise. Any other character becomes "%" and the last two hex digits of its Asc code, so
    ''' "-" (45) becomes "%2D" and a tab (9) becomes "%09". With empty input the loop never runs and
    ''' the result is Nothing.
    ''' </summary>
    Public Function URLEncode(ByVal StringToEncode As String, _
                              Optional ByVal ArtiKullan As Boolean = False) As String

        Dim TempAns As String
        Dim CurChr As Integer

        For CurChr = 1 To Len(StringToEncode)
            Select Case Asc(Mid(StringToEncode, CurChr, 1))
                Case 48 To 57, 65 To 90, 97 To 122
                    TempAns = TempAns & Mid(StringToEncode, CurChr, 1)
                Case 32
                    If ArtiKullan Then
                        TempAns = TempAns & "+"
                    Else
                        TempAns = TempAns & "%" & Hex(32)
                    End If
                Case Else
                    TempAns = TempAns & "%" & _
                         Microsoft.VisualBasic.Right("00" & Hex(Asc(Mid(StringToEncode, CurChr, 1))), 2)
            End Select
        Next

        URLEncode = TempAns

    End Function

    'Girilen Dizi Kontrolü Yapiliyor. Mesaj Karakter Sayisina Gore Kac Kontor Olacagina Karar Verililyor.
    Public Function KontorBul(ByVal Gelensms As String) As Integer
        Dim x As Integer
        x = Len(Gelensms)

        ' Maps message length to a credit count in bands: 1–160 gives 1, 161–306 gives 2, 307–459
        ' gives 3, 460–612 gives 4, 613–765 gives 5 and 766–918 gives 6. For example, 200
        ' characters give 2. An empty text or one over 918 characters matches no band and returns
        ' the Integer default 0.
        If x > 0 And x < 161 Then
            KontorBul = 1
        End If
        If x > 160 And x < 307 Then
            KontorBul = 2
        End If
        If x > 306 And x < 460 Then
            KontorBul = 3
        End If
        If x > 459 And x < 613 Then
            KontorBul = 4
        End If
        If x > 612 And x < 766 Then
            KontorBul = 5
        End If
        If x > 765 And x < 919 Then
            KontorBul = 6
        End If
    End Function

    'Girilen Dizideki Sayi Degerini Bulur.
    Public Function DizedekiSayiyiBul(ByVal GelenDize As String) As Integer
        ' Keeps only the digit characters, in order, and parses them with Val. So "A12b3" gives
        ' 123 and "-4.5" gives 45, because signs and decimal points are dropped. A string with no
        ' digits gives 0. A run of digits too large for Integer raises an overflow on conversion.
        Dim DizeyiParcalaDizi() As Char = GelenDize.ToCharArray()
        Dim Sonuc As String
        Sonuc = ""
        For Each Cha As Char In DizeyiParcalaDizi
            If Char.IsDigit(Cha) Then
                Sonuc = Sonuc + Cha
            End If
        Next
        DizedekiSayiyiBul = Val(Sonuc)
    End Function

    ''' <summary>
    ''' Resets all three selection grids and both counter labels. It does not reset SecilenMiktar or
    ''' CheckBox7, so callers that rebuild the list set those themselves.
    ''' </summary>
    Function Temizle()
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        Label12.Text = "Secilen Ogrenci Sayisi: 0"
        Label22.Text = "0"
        Return 1
    End Function

    Private Sub Form25_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        Me.Sms_Gonderen_AdlariTableAdapter.Fill(Me.Database1DataSet.Sms_Gonderen_Adlari)

        ' Panel2 starts hidden because overdue mode (RadioButton1) is the default, and
        ' RadioButton2_CheckedChanged shows it only for the date-range mode.
        Panel2.Visible = False
        Panel10.Visible = False
        RadioButton1.Checked = True
        RadioButton3.Checked = True
        RadioButton5.Checked = True

        BilgilerTableAdapter.Fill(Database2DataSet.Bilgiler)
        Temizle()

        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        DataGridView2.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView2.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        DataGridView3.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        CheckBox7.Checked = False
        ' IslemYap must be True here so that ticking CheckBox7 later runs its full select-all or
        ' clear-all logic.
        IslemYap = True
        SecilenMiktar = 0

        ' Making the label a child of the picture box makes Left and Top relative to the picture,
        ' so (0, 0) puts the label at the picture's top-left corner.
        Label91.Parent = PictureBox35
        Label91.Left = 0
        Label91.Top = 0

        Label113.Parent = PictureBox21
        Label113.Left = 0
        Label113.Top = 0

        Label1.Parent = PictureBox18
        Label1.Left = 0
        Label1.Top = 0

        Label3.Parent = PictureBox12
        Label3.Left = 0
        Label3.Top = 0
    End Sub

    Private Sub Form25_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Draws two nested one-pixel gray rectangles, giving a two-pixel frame just inside the
        ' form's edge.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label11_MouseEnter(sender As Object, e As EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label11_MouseLeave(sender As Object, e As EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label21_MouseEnter(sender As Object, e As EventArgs) Handles Label21.MouseEnter
        Label21.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label21_MouseLeave(sender As Object, e As EventArgs) Handles Label21.MouseLeave
        Label21.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label25_MouseEnter(sender As Object, e As EventArgs) Handles Label25.MouseEnter
        Label25.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label25_MouseLeave(sender As Object, e As EventArgs) Handles Label25.MouseLeave
        Label25.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' Clearing the selection on every change keeps the grid's highlight from hiding the row
        ' colours, which are what show a row as picked.
        Me.DataGridView1.ClearSelection()
    End Sub

    Private Sub DataGridView2_SelectionChanged(sender As Object, e As System.EventArgs) Handles DataGridView2.SelectionChanged
        Me.DataGridView2.ClearSelection()
    End Sub

    Private Sub DataGridView3_SelectionChanged(sender As Object, e As System.EventArgs) Handles DataGridView3.SelectionChanged
        Me.DataGridView3.ClearSelection()
    End Sub


    ''' <summary>
    ''' A list built for one mode does not apply to the other, so switching clears the grids, the
    ''' select-all box and the counter. This handler runs both when RadioButton2 becomes checked and
    ''' when it is unchecked.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            Panel2.Visible = True
        Else
            Panel2.Visible = False
        End If

        CheckBox7.Checked = False
        SecilenMiktar = 0
        Temizle()
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton4.CheckedChanged
        ' Only DataGridView3 and its count label are reset; the student lists stay as they are.
        DataGridView3.Rows.Clear()
        Label22.Text = "0"
    End Sub

    Private Sub RadioButton6_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadioButton6.CheckedChanged
        DataGridView3.Rows.Clear()
        Label22.Text = "0"
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Temizle()   'Burda Her Ihtimale Temizlik Yapılsın.
    End Sub

    Private Sub DateTimePicker2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        Temizle()   'Burda Her Ihtimale Temizlik Yapılsın.
    End Sub

    Private Sub DateTimePicker1_GotFocus(sender As Object, e As System.EventArgs) Handles DateTimePicker1.GotFocus
        DateTimePicker1.CalendarTitleBackColor = Color.PaleGoldenrod
        Label5.Visible = True
        Label6.Visible = True
    End Sub

    Private Sub DateTimePicker1_LostFocus(sender As Object, e As System.EventArgs) Handles DateTimePicker1.LostFocus
        DateTimePicker1.CalendarTitleBackColor = Color.White
        Label5.Visible = False
        Label6.Visible = False
    End Sub

    Private Sub DateTimePicker2_GotFocus(sender As Object, e As System.EventArgs) Handles DateTimePicker2.GotFocus
        DateTimePicker2.CalendarTitleBackColor = Color.PaleGoldenrod
        Label2.Visible = True
        Label4.Visible = True
    End Sub

    Private Sub DateTimePicker2_LostFocus(sender As Object, e As System.EventArgs) Handles DateTimePicker2.LostFocus
        DateTimePicker2.CalendarTitleBackColor = Color.White
        Label2.Visible = False
        Label4.Visible = False
    End Sub


    Private Sub CheckBox7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox7.CheckedChanged
        Dim i As Integer

        If DataGridView2.Rows.Count = 0 Then
            Exit Sub
        End If
        ' IslemYap is False while DataGridView2_CellContentClick syncs this box to the row ticks,
        ' so that sync skips the rebuild below. DataGridView1 is emptied in both branches before
        ' being refilled or left empty.
        If IslemYap Then
            DataGridView1.Rows.Clear()
            DataGridView3.Rows.Clear()
            Label22.Text = "0"
            If CheckBox7.Checked Then
                For i = 0 To DataGridView2.Rows.Count - 1
                    DataGridView2.Rows(i).Cells(0).Value = True
                    DataGridView2.Rows(i).Cells(0).Style.BackColor = SecAnaRenk
                    DataGridView2.Rows(i).Cells(1).Style.BackColor = SecAltRenk
                    DataGridView2.Rows(i).Cells(2).Style.BackColor = SecAltRenk
                    DataGridView2.Rows(i).Cells(3).Style.BackColor = SecAltRenk
                    DataGridView2.Rows(i).Cells(4).Style.BackColor = SecAltRenk
                    ' Columns 1 to 4 of the list are copied, trimmed, as the four columns of
                    ' DataGridView1. The checkbox column 0 is not copied.
                    DataGridView1.Rows.Add(Trim(DataGridView2.Rows(i).Cells(1).Value), Trim(DataGridView2.Rows(i).Cells(2).Value), Trim(DataGridView2.Rows(i).Cells(3).Value), Trim(DataGridView2.Rows(i).Cells(4).Value))
                Next i
                ' Every row is now ticked, so the counter equals the row count. This lets the
                ' per-row handler see "all selected" correctly afterwards.
                SecilenMiktar = DataGridView2.Rows.Count
                SilinecekTabloBoyut()
            Else
                For i = 0 To DataGridView2.Rows.Count - 1
                    DataGridView2.Rows(i).Cells(0).Value = False
                    DataGridView2.Rows(i).Cells(0).Style.BackColor = Color.Empty
                    DataGridView2.Rows(i).Cells(1).Style.BackColor = Color.Empty
                    DataGridView2.Rows(i).Cells(2).Style.BackColor = Color.Empty
                    DataGridView2.Rows(i).Cells(3).Style.BackColor = Color.Empty
                    DataGridView2.Rows(i).Cells(4).Style.BackColor = Color.Empty
                Next i
                SecilenMiktar = 0
                SilinecekTabloBoyut()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles the tick on CurrentRow, not on the clicked cell's row index, and recolours its five
    ''' cells. SecilenMiktar moves by one in step with the tick. Clearing DataGridView3 first drops
    ''' any results built from the previous selection.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        DataGridView3.Rows.Clear()
        Label22.Text = "0"
        If DataGridView2.CurrentRow.Cells(0).Value = True Then
            DataGridView2.CurrentRow.Cells(0).Value = False
            DataGridView2.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(4).Style.BackColor = Color.Empty
            SecilenMiktar = SecilenMiktar - 1
            ' The unticked student is not removed from DataGridView1 here; that is left to DGVSIL.
            DGVSIL()
            SilinecekTabloBoyut()
        Else
            DataGridView2.CurrentRow.Cells(0).Value = True
            DataGridView2.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView2.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            DataGridView2.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            DataGridView2.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            DataGridView2.CurrentRow.Cells(4).Style.BackColor = SecAltRenk
            SecilenMiktar = SecilenMiktar + 1
            DataGridView1.Rows.Add(Trim(DataGridView2.CurrentRow.Cells(1).Value), Trim(DataGridView2.CurrentRow.Cells(2).Value), Trim(DataGridView2.CurrentRow.Cells(3).Value), Trim(DataGridView2.CurrentRow.Cells(4).Value))
            SilinecekTabloBoyut()
        End If
        DataGridView2.CurrentCell.Selected = False

        'Tüm Ogrenciler Secili Ise Tumunu Sec Ogesi Seciliyor Yoksa Secilen Kismi Aciliyor.
        If DataGridView2.Rows.Count = SecilenMiktar Then
            IslemYap = False
            CheckBox7.Checked = True
            IslemYap = True
        Else
            IslemYap = False
            CheckBox7.Checked = False
            IslemYap = True
        End If
    End Sub

    Private Sub DataGridView3_SortCompare(sender As Object, e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView3.SortCompare
        'Sadece Tutar Kolonunu Dondermek İcin Oluşturulmuştur. Numerik Verileri Kontrol Eder.
        Dim Sayi1, Sayi2 As Decimal
        ' If the first value is not numeric, the handler returns without setting Handled, so the
        ' grid's default text comparison is used.
        If Not IsNumeric(e.CellValue1) Then
            Exit Sub
        End If
        ' Comparing as Decimal orders "9" before "10", where text order would put "10" first. If
        ' the second value fails to convert, the Catch leaves Handled False and the default
        ' comparison applies.
        Try
            Sayi1 = CDec(e.CellValue1)
            Sayi2 = CDec(e.CellValue2)

            If Sayi1 = Sayi2 Then
                e.SortResult = 0
            ElseIf Sayi2 > Sayi1 Then
                e.SortResult = -1
            Else
                e.SortResult = 1
            End If

            e.Handled = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label11_Click(sender As System.Object, e As System.EventArgs) Handles Label11.Click
        Dim i As Integer
        Dim Numara, SonNumara As String

        'Eger Sectiyse Tarih Araliği Kontrol Ediliyor.
        If RadioButton2.Checked Then
            ' DateDiff in days is negative when the end date is earlier than the start date. For
            ' example, a start five days after the end gives -5 and stops the search.
            If DateDiff(DateInterval.Day, CDate(DateTimePicker1.Text), CDate(DateTimePicker2.Text)) < 0 Then
                MsgBox("          Bitis Tarihini, Baslangic Tarihinden Daha Kucuk Bir Tarih Secmissiniz. Lutfen Duzeltiniz.", MsgBoxStyle.OkOnly, "Tarih Araligi Yanlis Secilmis")
                Exit Sub
            End If
            ' A positive difference means the start date is before today. Range mode is only for
            ' installments not yet due, so the search stops.
            If DateDiff(DateInterval.Day, CDate(DateTimePicker1.Text), Date.Today.Date) > 0 Then
                MsgBox("          Sectiginiz Tarih Araligi Bugunun Tarihinden Onceki Tarihleri de Iceriyor. Hatirlatma Sms i Sadece Vadesi Ileri Tarihlerde Olan Taksitler Icin Gonderilir. Vadesi Gecmis Taksitler Icin Sms Gondermek Isterseniz, Lutfen 'Vade Tarihi Gecikmis Taksitleri Hatirlatma' Secenegini Seciniz.", MsgBoxStyle.OkOnly, "Tarih Araligi Yanlis Secilmis")
                Exit Sub
            End If
        End If

        'Diger Olan Kolonlar Temizleniyor.
        CheckBox7.Checked = False
        SecilenMiktar = 0
        Temizle()

        If RadioButton1.Checked Then
            TaksitPlanlariTableAdapter.VadesiGecmisler(Me.Database3DataSet.TaksitPlanlari, Format(Date.Today.Date, "Short date"))
        End If
        If RadioButton2.Checked Then
            TaksitPlanlariTableAdapter.IkiTarihArasi(Me.Database3DataSet.TaksitPlanlari, Format(DateTimePicker1.Text, "Short date"), Format(DateTimePicker2.Text, "Short date"))
        End If

        If TaksitPlanlariDataGridView.Rows.Count = 0 Then
            If RadioButton1.Checked Then
                MsgBox("          Bugunun Tarihi Itibariyla Vadesi Gecmis Hicbir Taksit Bulunmamaktadir.", MsgBoxStyle.OkOnly, "Uyari")
            End If
            If RadioButton2.Checked Then
                MsgBox("          " + Format(DateTimePicker1.Text, "Short date") + " - " + Format(DateTimePicker2.Text, "Short date") + " Tarihleri Arasinda Vadesi Gelecek Olan Hicbir Taksit Bulunmamaktadir.", MsgBoxStyle.OkOnly, "Uyari")
            End If
            Exit Sub
        End If

        ' Sorting by student number puts all installments of a student next to each other. The
        ' loop then needs to compare each row only with the one before it to add each student
        ' once.
        TaksitPlanlariDataGridView.Sort(TaksitPlanlariDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        ' SonNumara holds the previous row's number. It starts as a fixed placeholder so that the
        ' first row has something to be compared with.
        SonNumara = "1947 siradisi numara 199287"
        For i = 0 To TaksitPlanlariDataGridView.Rows.Count - 1
            Numara = CType(TaksitPlanlariDataGridView.Rows(i).Cells(0).Value, String)
            SilinenOgrencilerTableAdapter.Bul(Database1DataSet.SilinenOgrenciler, Trim(Numara))
            ' A row is added only when its number differs from the previous row and Bul finds no
            ' match in the deleted-students table. For numbers 101, 101, 102, only the first 101
            ' and 102 are added.
            If Not (Trim(Numara) = Trim(SonNumara)) And SilinenOgrencilerDataGridView.Rows.Count = 0 Then
                DataGridView2.Rows.Add(False, Trim(TaksitPlanlariDataGridView.Rows(i).Cells(0).Value), Trim(TaksitPlanlariDataGridView.Rows(i).Cells(1).Value), Trim(TaksitPlanlariDataGridView.Rows(i).Cells(2).Value), Trim(TaksitPlanlariDataGridView.Rows(i).Cells(3).Value))
            End If
            ' SonNumara is updated even when the row was skipped, so later installments of a
            ' deleted student are also compared against their own number.
            SonNumara = Numara
        Next

        OgrencilerTablosuBoyut()
    End Sub


End Class
