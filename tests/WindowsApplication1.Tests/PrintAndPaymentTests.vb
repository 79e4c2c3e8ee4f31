Imports System.Drawing.Printing
Imports WindowsApplication1
Imports WindowsApplication1.Database3DataSetTableAdapters

Public Class PrintAndPaymentTests
    ''' <summary>
    ''' The program's default form instances, through which its forms reach each other.
    ''' </summary>
    Private Shared ReadOnly Property Pencere As WindowsApplication1.My.MyProject.MyForms
        Get
            ' My.Forms hands back the same default instance until it is disposed and a new one
            ' afterwards, so a test that disposes its forms leaves fresh ones for the next.
            Return WindowsApplication1.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Answers each message box with its first button (Yes / OK) and keeps its caption.
    ''' </summary>
    Private Shared Function Yanitla(ByVal mesajlar As List(Of String)) As Timer
        ' Each tick walks a copy of the open forms, because closing a box changes the collection
        ' being enumerated.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then
                                       mesajlar.Add(f.Text)
                                       ' The leftmost button by its Left position is clicked; only
                                       ' the caption is recorded, so assertions match on box
                                       ' titles.
                                       Dim dugme = f.Controls.OfType(Of Button)().OrderBy(Function(b) b.Left).FirstOrDefault()
                                       If dugme IsNot Nothing Then dugme.PerformClick() Else f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        ' Invokes the private name_Click handler by reflection with the form as sender; exceptions
        ' from the handler arrive wrapped in TargetInvocationException.
        f.GetType().GetMethod(name & "_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the document's page printing onto a bitmap page by page, as a preview does, and returns the
    ''' number of pages. (No printer is installed here, and Mono's print controllers ask for one.)
    ''' </summary>
    Private Shared Function Sayfalar(ByVal d As PrintDocument) As Integer
        Dim tip = GetType(PrintDocument)
        Dim bayrak = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        ' OnBeginPrint and OnPrintPage are protected, so reflection calls them; they raise
        ' BeginPrint and PrintPage and so run the form's own handlers.
        tip.GetMethod("OnBeginPrint", bayrak).Invoke(d, {New PrintEventArgs()})
        Dim sayi As Integer = 0
        Using sayfa As New Bitmap(850, 1100), g As Graphics = Graphics.FromImage(sayfa)
            Dim e As PrintPageEventArgs
            Do
                ' Fresh event args per page start with HasMorePages False, so the loop continues
                ' only when the handler sets it; every page draws on the same bitmap because only
                ' the count is used.
                e = New PrintPageEventArgs(g, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), Nothing)
                tip.GetMethod("OnPrintPage", bayrak).Invoke(d, {e})
                ' The count is capped at 100 pages, ending the loop even if a handler never clears
                ' HasMorePages.
                sayi += 1
            Loop While e.HasMorePages And sayi < 100
        End Using
        Return sayi
    End Function

    <Fact>
    Public Sub ReceiptsAndInvoicePrintOnePageWithTheCallersValues()
        TestDb.Fresh()
        Using f As New Form52()
            f.OgrenciNo = "1001" : f.MakbuzNo = "42" : f.AdiSoyadi = "Ali YILMAZ" : f.Sinifi = "9-A"
            f.OdenecekTutar = "1250" : f.OdenecekKurus = "05" : f.Tarihimiz = "01.02.2024" : f.Notumuz = "Subat"
            f.TeslimEden = "Veli" : f.TeslimAlan = "Kasa"
            Assert.Equal(1, Sayfalar(f.PrintDocument1))
        End Using
        Using f As New Form53()
            f.OgretmenNo = "T1" : f.MakbuzNo = "7" : f.AdiSoyadi = "Ayse KAYA" : f.Bransi = "Matematik"
            f.OdenecekTutar = "900" : f.OdenecekKurus = "00" : f.Tarihimiz = "01.02.2024"
            Assert.Equal(1, Sayfalar(f.PrintDocument1))
        End Using
        Using f As New Form118()
            ' The grand total is passed as text, formatted with grouping and two decimals in the
            ' current culture.
            f.kime = "Ali YILMAZ" : f.tarih = Today : f.miktar = "1" : f.geneltoplam = Format(1250.05D, "#,##0.00") : f.ozelaciklama = ""
            Assert.Equal(1, Sayfalar(f.PrintDocument1))
        End Using
    End Sub

    <Fact>
    Public Sub Form11ListPreviewsPageByPageAndTotalsTheLessons()
        TestDb.Fresh()
        Pencere.Form11.Show()
        ' DoEvents lets the shown form finish loading before the grid is cleared and refilled with
        ' 80 known rows.
        Application.DoEvents()
        Pencere.Form11.DataGridView1.Rows.Clear()
        For i As Integer = 1 To 80
            ' The numeric cells 2, 1, 0 and 0 sum to 3 per row, and 80 rows give the Toplam of 240
            ' asserted below.
            Pencere.Form11.DataGridView1.Rows.Add("Ogrenci " & i, "9-A", 2, 1, 0, 0)
        Next
        ' Form14's counters are reset because its default instance may keep earlier values;
        ' SiraTut is expected to end at 80, one per row.
        Pencere.Form14.SayfaNo = 1 : Pencere.Form14.SiraTut = 0 : Pencere.Form14.Toplam = 0
        Dim sayfa As Integer = Sayfalar(Pencere.Form14.PrintDocument1)
        Assert.True(sayfa > 1)
        Assert.Equal(80, Pencere.Form14.SiraTut)
        Assert.Equal(240, Pencere.Form14.Toplam)
        Pencere.Form14.Dispose()
        Pencere.Form11.Dispose()
    End Sub

    <Fact>
    Public Sub OtherExpenseIsSavedListedChangedThroughForm34AndDeleted()
        TestDb.Fresh()
        Dim turler As New Database2DataSetTableAdapters.DigerGiderTurleriTableAdapter()
        turler.Insert("Kira")
        Dim mesajlar As New List(Of String)
        Pencere.Form77.Show()
        Application.DoEvents()
        ' Amount 150 with ComboBox1 index 25 is expected to store 150.25, the index giving the
        ' part after the decimal point, as index 0 gives 200 and index 50 gives 120.5 below.
        Pencere.Form77.TextBox1.Text = "150" : Pencere.Form77.ComboBox1.SelectedIndex = 25 : Pencere.Form77.TextBox2.Text = "Ocak kirasi"
        Using t = Yanitla(mesajlar)
            Tikla(Pencere.Form77, "Label4")
        End Using
        Dim giderler As New Database3DataSet.DigerGiderlerDataTable()
        Dim adapter As New DigerGiderlerTableAdapter()
        adapter.Fill(giderler)
        Assert.Equal(1, giderler.Rows.Count)
        Assert.Equal(150.25D, CDec(giderler(0).Tutari))
        ' Label9 is expected to show the record count.
        Assert.Equal("1", Pencere.Form77.Label9.Text)

        ' Form34 opens modally; the timer fills in the new amount and confirms.
        Dim acik As New Timer With {.Interval = 200}
        ' The timer stops on the first tick that finds Form34 visible, so the form is filled and
        ' saved only once; index 0 adds no fraction, giving 200.
        AddHandler acik.Tick, Sub()
                                  If Pencere.Form34.Visible Then
                                      acik.Stop()
                                      Pencere.Form34.TextBox1.Text = "200"
                                      Pencere.Form34.ComboBox1.SelectedIndex = 0
                                      Tikla(Pencere.Form34, "Label8")
                                  End If
                              End Sub
        acik.Start()
        Using t = Yanitla(mesajlar)
            Tikla(Pencere.Form77, "Label16")
        End Using
        adapter.Fill(giderler)
        Assert.Equal(1, giderler.Rows.Count)
        Assert.Equal(200D, CDec(giderler(0).Tutari))
        ' Label13 shows the amount with grouping and two decimals in the current culture.
        Assert.Equal(Format(200D, "#,##0.00"), Pencere.Form77.Label13.Text)

        Using t = Yanitla(mesajlar)
            ' Label17 deletes the record once its confirmation is answered with the leftmost
            ' button.
            Tikla(Pencere.Form77, "Label17")
        End Using
        adapter.Fill(giderler)
        Assert.Equal(0, giderler.Rows.Count)
        Pencere.Form77.Dispose()
    End Sub

    <Fact>
    Public Sub Form34WritesTheEditedOtherIncomeUnderItsRecordId()
        TestDb.Fresh()
        Dim gelirler As New DigerGelirlerTableAdapter()
        ' The income is stored under KayitKodu "2024112~5"; setting Label1 to the same code below
        ' is what ties the edit to this record.
        gelirler.Insert(Today, Format(100.00D, "#,##0.00"), "Kitap satisi", "NAKIT", "Kitap", "2024112~5")
        Dim mesajlar As New List(Of String)
        Pencere.Form34.Show()
        Pencere.Form34.DateTimePicker1.Text = Today
        Pencere.Form34.TextBox2.Text = "Kitap satisi 2"
        Pencere.Form34.Label1.Text = "2024112~5"
        ' RadioButton5 is expected to store "K.KARTI" in PesinKart, and ComboBox1 index 50 the .50
        ' part, so 120 becomes 120.5.
        Pencere.Form34.GroupBox1.Visible = True : Pencere.Form34.RadioButton5.Checked = True
        Pencere.Form34.TextBox1.Text = "120" : Pencere.Form34.ComboBox1.SelectedIndex = 50
        Pencere.Form34.ComboBox2.Items.Add("Kitap") : Pencere.Form34.ComboBox2.SelectedIndex = 0
        Pencere.Form34.Label4.Text = "Gelir"
        Using t = Yanitla(mesajlar)
            Tikla(Pencere.Form34, "Label8")
        End Using
        Dim tablo As New Database3DataSet.DigerGelirlerDataTable()
        gelirler.Fill(tablo)
        Assert.Equal(1, tablo.Rows.Count)
        Assert.Equal("2024112~5", tablo(0).KayitKodu)
        Assert.Equal(120.5D, CDec(tablo(0).GelirTutari))
        Assert.Equal("K.KARTI", tablo(0).PesinKart)
        Assert.Equal("Kitap satisi 2", tablo(0).Aciklama)
    End Sub

    Private Shared Sub PlanKur()
        ' Remaining debt starts as 900 owed, 0 paid and 900 left, and three instalments of 300
        ' fall due monthly from today.
        Dim kalan As New TaksitKalanBorclarTableAdapter()
        kalan.Insert("1001", "Ali", "YILMAZ", "9-A", Format(900.00D, "#,##0.00"), Format(0.00D, "#,##0.00"), Format(900.00D, "#,##0.00"), "Plan1")
        Dim plan As New TaksitPlanlariTableAdapter()
        For i As Integer = 0 To 2
            plan.Insert("1001", "Ali", "YILMAZ", "9-A", Today.AddMonths(i), Format(300.00D, "#,##0.00"), Format(900.00D, "#,##0.00"), "", "Plan1")
        Next
        ' Form93's default instance gets the student and plan values in its labels before it is
        ' shown.
        Pencere.Form93.Label8.Text = "1001" : Pencere.Form93.Label9.Text = "Ali YILMAZ" : Pencere.Form93.Label10.Text = "9-A"
        Pencere.Form93.Label11.Text = "Plan1" : Pencere.Form93.Label12.Text = Format(900.00D, "#,##0.00") : Pencere.Form93.Label13.Text = Format(0.00D, "#,##0.00") : Pencere.Form93.Label14.Text = Format(900.00D, "#,##0.00")
        Pencere.Form93.OgrenciAd.Text = "Ali" : Pencere.Form93.OgrenciSoyad.Text = "YILMAZ"
    End Sub

    <Fact>
    Public Sub InstallmentIsPaidInForm93OffTheEarliestInstalments()
        TestDb.Fresh()
        PlanKur()
        Dim mesajlar As New List(Of String)
        Pencere.Form93.Show()
        Application.DoEvents()
        Assert.Equal(3, Pencere.Form93.TaksitPlanlariDataGridView.Rows.Count)
        Pencere.Form93.TextBox1.Text = "450"
        Using t = Yanitla(mesajlar)
            Tikla(Pencere.Form93, "Label15")
        End Using
        ' 450 pays the first instalment and half of the second.
        Assert.Equal(2, Pencere.Form93.TaksitPlanlariDataGridView.Rows.Count)
        ' The unpaid half stays as 150 in the first remaining row; the paid total becomes 450 and
        ' the remaining debt 900 - 450 = 450.
        Assert.Equal(150D, CDec(Pencere.Form93.TaksitPlanlariDataGridView.Rows(0).Cells(1).Value))
        Assert.Equal(1, Pencere.Form93.TaksitOdemeleriDataGridView.Rows.Count)
        Assert.Equal(450D, CDec(Pencere.Form93.Label13.Text))
        Dim kalan As New Database3DataSet.TaksitKalanBorclarDataTable()
        Dim kalanAdapter As New TaksitKalanBorclarTableAdapter()
        kalanAdapter.OgrNoyaGoreBul(kalan, "1001")
        Assert.Equal(450D, CDec(kalan(0).KalanBorc))

        Pencere.Form93.Dispose()
    End Sub

    <Fact>
    Public Sub PromissoryNotesShareTheTotalAndPrintTwoToAPage()
        TestDb.Fresh()
        Pencere.Form66.Label58.Text = "1"
        Pencere.Form66.Show()
        Pencere.Form66.TextBox1.Text = "1000" : Pencere.Form66.NumericUpDown1.Value = 3 : Pencere.Form66.RadioButton2.Checked = True
        ' A 31 January start makes the dates cross the shorter February; the second note is
        ' expected on 31 March 2024.
        Pencere.Form66.DateTimePicker1.Value = New Date(2024, 1, 31)
        Pencere.Form66.TextBox2.Text = "Veli YILMAZ"
        Tikla(Pencere.Form66, "Label13")
        ' 1000 in three notes puts 333.34 in the last, so the first two together hold 666.66 and
        ' TabloTopla still returns 1000.
        Assert.Equal(3, Pencere.Form66.DataGridView1.Rows.Count)
        Assert.Equal(1000D, Pencere.Form66.TabloTopla())
        Assert.Equal(333.34D, CDec(Pencere.Form66.DataGridView1.Rows(2).Cells(1).Value))
        Assert.Equal(New Date(2024, 3, 31), CDate(Pencere.Form66.DataGridView1.Rows(1).Cells(0).Value))
        ' Three notes printed two to a page need 2 pages.
        Assert.Equal(2, Sayfalar(Pencere.Form66.PrintDocument1))
        Pencere.Form66.Dispose()
    End Sub

    <Fact>
    Public Sub AttendanceFromForm4ReachesTheAbsenceQueryAndTheCharges()
        TestDb.Fresh()
        Dim dun As Date = Today.AddDays(-1)
        Dim dersler As New DerslerTableAdapter()
        dersler.Insert(dun, "1001", "T1", "Ali", "YILMAZ", "Ayse", "KAYA", "Konu", 3, "10:00", "9-A", "A1", "GELDI", "Matematik")
        Dim ogrenci As New MuhDersOgrenciTableAdapter()
        ogrenci.Insert("1001", "T1", "Ayse", "KAYA", dun, 3, "Konu", Format(100.00D, "#,##0.00"), "GELDI", "Matematik", "NAKIT")
        Pencere.Form4.Show()
        Application.DoEvents()
        ' Label1 lists yesterday's lesson; after Label3 acts on the selected row, Dersler is
        ' expected to show it as GELMEDI and MuhDersOgrenci no longer as GELDI.
        Tikla(Pencere.Form4, "Label1")
        Assert.Equal(1, Pencere.Form4.DataGridView1.Rows.Count)
        Pencere.Form4.DataGridView1.Rows(0).Selected = True
        Tikla(Pencere.Form4, "Label3")
        Dim tablo As New Database3DataSet.DerslerDataTable()
        ' The query runs from yesterday to today, the range holding the inserted lesson.
        dersler.IkiTarihArasiYoklama(tablo, "GELMEDI", dun, Today)
        Assert.Equal(1, tablo.Rows.Count)
        Dim muh As New Database3DataSet.MuhDersOgrenciDataTable()
        ogrenci.GeldiGecmisGelecek(muh, "1001", "GELDI")
        Assert.Equal(0, muh.Rows.Count)
        Pencere.Form4.Dispose()
    End Sub

    <Fact>
    Public Sub StudentChangedInForm8ReadsBackAndADeletedOneIsInTheDeletedList()
        TestDb.Fresh()
        Dim ogrenciler As New OgrencilerTableAdapter()
        ogrenciler.Insert("1001", "Ali", "Yilmaz", "9-A", 5, Today, Today, 0, 2, "N", "H", Today, 1)
        Dim mesajlar As New List(Of String)
        Pencere.Form8.Show()
        Application.DoEvents()
        Assert.Equal(1, Pencere.Form8.DataGridView1.Rows.Count)
        ' NumericUpDown1 and TextBox4 are expected to become DersHakki and Sinifi when Label13
        ' saves.
        Pencere.Form8.NumericUpDown1.Value = 12
        Pencere.Form8.TextBox4.Text = "10-B"
        Using t = Yanitla(mesajlar)
            Tikla(Pencere.Form8, "Label13")
        End Using
        Dim tablo As New Database3DataSet.OgrencilerDataTable()
        ogrenciler.FillBy(tablo, "1001")
        Assert.Equal(12, tablo(0).DersHakki)
        Assert.Equal("10-B", tablo(0).Sinifi)

        ' Label15 is expected to remove the student from Ogrenciler and record it, with the
        ' TextBox5 reason, in SilinenOgrenciler of Database1.
        Pencere.Form8.TextBox5.Text = "Ayrildi"
        Using t = Yanitla(mesajlar)
            Tikla(Pencere.Form8, "Label15")
        End Using
        ogrenciler.FillBy(tablo, "1001")
        Assert.Equal(0, tablo.Rows.Count)
        Dim silinen As New Database1DataSet.SilinenOgrencilerDataTable()
        Dim silinenAdapter As New Database1DataSetTableAdapters.SilinenOgrencilerTableAdapter()
        silinenAdapter.Bul(silinen, "1001")
        Assert.Equal(1, silinen.Rows.Count)
        Assert.Equal("Ayrildi", silinen(0).SilinmeNedeni)
        Pencere.Form8.Dispose()
    End Sub

    <Fact>
    Public Sub Form9SavesTheInstitutionNameAndShowsItOnTheMainMenu()
        TestDb.Fresh()
        Dim mesajlar As New List(Of String)
        Pencere.Form9.Show()
        Application.DoEvents()
        Pencere.Form9.TextBox1.Text = "Deneme" : Pencere.Form9.TextBox2.Text = "Kurs Merkezi"
        Using t = Yanitla(mesajlar)
            Tikla(Pencere.Form9, "Label6")
        End Using
        Dim bilgiler As New Database2DataSet.BilgilerDataTable()
        Dim adapter As New Database2DataSetTableAdapters.BilgilerTableAdapter()
        adapter.Fill(bilgiler)
        ' Values are trimmed before comparing, so padding in the stored text does not matter;
        ' Form5's Label1 is expected to join both with a space.
        Assert.Equal("Deneme", Trim(bilgiler.Rows(0).Item(1)))
        Assert.Equal("Kurs Merkezi", Trim(bilgiler.Rows(1).Item(1)))
        Assert.Equal("Deneme Kurs Merkezi", Pencere.Form5.Label1.Text)
    End Sub

    <Fact>
    Public Sub ReportsMenuOpensAReportOnlyWithItsPermission()
        TestDb.Fresh()
        Dim mesajlar As New List(Of String)
        Dim acilan As New List(Of String)
        ' The closer records and closes any modal form that is not a message box, so each report
        ' the menu opens is seen and dismissed.
        Dim kapatici As New Timer With {.Interval = 150}
        AddHandler kapatici.Tick, Sub()
                                      For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                          If f.Modal AndAlso Not f.GetType().Name.Contains("MessageBox") Then acilan.Add(f.GetType().Name) : f.Close()
                                      Next
                                  End Sub
        Pencere.Form10.Show()
        Pencere.Form5.Kullanici = "Yonetici"
        kapatici.Start()
        Tikla(Pencere.Form10, "Label12")
        ' Stopping the closer here leaves only message boxes to answer in the second part.
        kapatici.Stop()
        Assert.Contains("Form97", acilan)

        acilan.Clear()
        ' With a user other than Yonetici no report may open, and a box captioned "Yetki
        ' Kisitlamasi" is expected.
        Pencere.Form5.Kullanici = "Deneme"
        Using t = Yanitla(mesajlar)
            Tikla(Pencere.Form10, "Label12")
        End Using
        Assert.Empty(acilan)
        Assert.Contains("Yetki Kisitlamasi", mesajlar)
        ' Kullanici lives on the shared Form5 instance, so it is set back for later tests.
        Pencere.Form5.Kullanici = "Yonetici"
        Pencere.Form10.Dispose()
    End Sub
End Class
