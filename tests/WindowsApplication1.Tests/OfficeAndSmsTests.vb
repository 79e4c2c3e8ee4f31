Imports System.Data.SqlServerCe
Imports System.Net
Imports System.Net.Sockets
Imports WindowsApplication1

''' <summary>
''' The Excel, Word, HTTP and SMS jobs run through the forms' own handlers, against the stand-ins.
''' </summary>
Public Class OfficeAndSmsTests

    ''' <summary>
    ''' Finds the form's non-public instance method named name plus "_Click" and invokes it with the
    ''' form as sender; an exception thrown in the handler arrives wrapped in a
    ''' TargetInvocationException, and a name with no such method fails because GetMethod returns
    ''' Nothing.
    ''' </summary>
    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        f.GetType().GetMethod(name & "_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Each statement gets its own connection, which the Using blocks close as soon as it has run.
    ''' </summary>
    Private Shared Sub Calistir(ByVal baglanti As String, ByVal sql As String)
        Using con As New SqlCeConnection(baglanti)
            con.Open()
            Using cmd As New SqlCeCommand(sql, con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Returns the first column of the first row, or Nothing when the query finds no rows.
    ''' </summary>
    Private Shared Function Deger(ByVal baglanti As String, ByVal sql As String) As Object
        Using con As New SqlCeConnection(baglanti)
            con.Open()
            Using cmd As New SqlCeCommand(sql, con)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' These connection strings are read once, when the class is first used; a later change to the
    ''' same settings would not reach the helpers.
    ''' </summary>
    Private Shared ReadOnly Db1 As String = WindowsApplication1.My.MySettings.Default.Database1ConnectionString
    Private Shared ReadOnly Db2 As String = WindowsApplication1.My.MySettings.Default.Database2ConnectionString
    Private Shared ReadOnly Db3 As String = WindowsApplication1.My.MySettings.Default.Database3ConnectionString

    ''' <summary>Answers every message box the code shows (Yes where it asks) and keeps its text and title.</summary>
    Private Shared Function Yanitlayici(ByVal mesajlar As List(Of String)) As Timer
        ' Each tick walks a copy of Application.OpenForms, because closing a box changes that
        ' collection while it is enumerated; the caller must dispose the returned timer to stop
        ' it.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If Not f.GetType().Name.Contains("MessageBox") Then Continue For
                                   ' The entry is the box's Text as title, then the values of the
                                   ' non-public string fields GetFields reports for the box's
                                   ' type, joined with spaces.
                                   Dim metin = String.Join(" ", f.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                                       Where(Function(a) a.FieldType Is GetType(String)).Select(Function(a) CStr(a.GetValue(f))))
                                   mesajlar.Add(f.Text & " " & metin)
                                   ' Ampersands are stripped so a mnemonic caption such as &Yes
                                   ' still matches; a box without a Yes button is just closed.
                                   Dim evet = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "").Equals("Yes", StringComparison.OrdinalIgnoreCase))
                                   If evet IsNot Nothing Then evet.PerformClick() Else f.Close()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    <Fact>
    Public Sub Form12TeacherListExportLeavesAWorkbookWithTheGridRows()
        Dim dir = TestDb.Fresh()
        Calistir(Db3, "INSERT INTO Ogretmenler (OgretmenKodu, Adi, Soyadi, Bransi, VerdigiDers) VALUES ('T1', 'Ayse', 'Kaya', 'Matematik', 0)")
        Dim f As New Form12()
        f.Show()
        ' Both handlers run in the order written; the workbook is expected as Kitap1.xlsx in the
        ' directory TestDb.Fresh returned.
        Tikla(f, "Label10")
        Tikla(f, "Label8")
        f.Dispose()

        Dim exapp As Object = CreateObject("Excel.Application")
        exapp.Workbooks.Open(Path.Combine(dir, "Kitap1.xlsx"))
        ' Row 5 is expected to hold headers and row 6 the single teacher: number 1, first and last
        ' name joined by a space, branch, then VerdigiDers, compared as text.
        Assert.Equal("SIRA NO", exapp.Cells(5, 1).Value)
        Assert.Equal(1, CInt(exapp.Cells(6, 1).Value))
        Assert.Equal("Ayse Kaya", exapp.Cells(6, 2).Value)
        Assert.Equal("Matematik", exapp.Cells(6, 3).Value)
        Assert.Equal("0", CStr(exapp.Cells(6, 4).Value))
        exapp.Quit()
    End Sub

    <Fact>
    Public Sub Form35ImportsStudentsFromAWorkbookIntoForm36()
        Dim dir = TestDb.Fresh()
        Dim dosya = Path.Combine(dir, "ogrenciler.xlsx")
        ' The sheet has a header in row 1, a full row 2, an empty row 3 and a row 4 whose number
        ' is text and whose phone cell is empty.
        Using p As New OfficeOpenXml.ExcelPackage(New FileInfo(dosya))
            Dim ws = p.Workbook.Worksheets.Add("Liste")
            ws.Cells(1, 1).Value = "No" : ws.Cells(1, 2).Value = "Ad Soyad" : ws.Cells(1, 3).Value = "Veli Cep"
            ws.Cells(2, 1).Value = 901 : ws.Cells(2, 2).Value = "Ayse Nur Kaya" : ws.Cells(2, 3).Value = "0555 111 22 33"
            ws.Cells(4, 1).Value = "902" : ws.Cells(4, 2).Value = "Ali Can"
            p.Save()
        End Using
        Dim f As New Form35()
        f.Show()
        f.TextBox1.Text = dosya
        ' Rows 2 to 4 are chosen; each expected entry starts with its sheet row number, so the
        ' empty row 3 must yield none.
        f.NumericUpDown1.Value = 2 : f.NumericUpDown2.Value = 4
        f.ComboBox1.SelectedIndex = 0 : f.ComboBox2.SelectedIndex = 1 : f.ComboBox3.SelectedIndex = 1
        f.ComboBox15.SelectedIndex = 3
        Dim Form36 As Form36 = WindowsApplication1.My.MyProject.Forms.Form36
        Dim goren As New List(Of String)
        Dim t As New Timer With {.Interval = 150}
        ' Ticks run on the UI thread, so they fire only while the Label36 handler pumps messages,
        ' as when Form36 is shown modally; closing Form36 then lets the handler return.
        AddHandler t.Tick, Sub()
                               If Form36.Visible Then
                                   t.Stop()
                                   For Each r As DataGridViewRow In Form36.DataGridView1.Rows
                                       ' Cells 0 to 3 and 17 are joined with slashes; for row 2
                                       ' the name is expected split into "Ayse Nur" and "Kaya",
                                       ' and "0555 111 22 33" turned into "05551112233".
                                       If Not r.IsNewRow Then goren.Add(r.Cells(0).Value & "/" & r.Cells(1).Value & "/" & r.Cells(2).Value & "/" & r.Cells(3).Value & "/" & r.Cells(17).Value)
                                   Next
                                   Form36.Close()
                               End If
                           End Sub
        t.Start()
        Tikla(f, "Label36")
        t.Dispose()
        f.Dispose()
        Assert.Equal({"2/901/Ayse Nur/Kaya/05551112233", "4/902/Ali/Can/"}, goren.ToArray())
    End Sub

    <Fact>
    Public Sub Form17LessonListIsSavedAsAWordDocumentWithItsText()
        Dim dir = TestDb.Fresh()
        Calistir(Db3, "INSERT INTO Ogretmenler (OgretmenKodu, Adi, Soyadi, Bransi, VerdigiDers) VALUES ('T1', 'Ayse', 'Kaya', 'Matematik', 1)")
        Calistir(Db3, "INSERT INTO Dersler (DersTarihi, OgrenciNo, OgretmenNo, OgrenciAdi, OgrenciSoyadi, OgretmenAdi, OgretmenSoyadi, Konu, DersNo, DersSaati, OgrencininSinifi, DersinSinifi, Yoklama, DersinAdi) " &
                 "VALUES ('" & Today.ToString("yyyy-MM-dd") & " 00:00:00', '901', 'T1', 'Ali', 'Can', 'Ayse', 'Kaya', 'Turev', 1, '09:00', '11-B', 'Salon 2', '', 'Matematik')")
        ' Mono's DateTimePicker reads an assigned Text in the picker's own (long) date pattern, where Windows
        ' parses any date; Form17_Load assigns short dates, so the long pattern is made the short one here.
        Dim kultur = CType(Globalization.CultureInfo.CurrentCulture.Clone(), Globalization.CultureInfo)
        kultur.DateTimeFormat.LongDatePattern = kultur.DateTimeFormat.ShortDatePattern
        Dim onceki = Threading.Thread.CurrentThread.CurrentCulture
        ' The culture is swapped only around Show and the click, and the Finally restores it even
        ' when the handler throws, so later tests run in the original culture.
        Threading.Thread.CurrentThread.CurrentCulture = kultur
        Dim f As New Form17()
        Try
            f.Show()
            f.CheckBox3.Checked = True
            Tikla(f, "Label10")
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = onceki
        End Try
        f.Dispose()

        Using box As New RichTextBox()
            ' Loading the file into a RichTextBox parses the RTF, so the assertions search the
            ' displayed text, with characters such as İ already decoded, rather than markup.
            box.Rtf = File.ReadAllText(Path.Combine(dir, "Belge1.rtf"))
            Assert.Contains("Tarihleri Arasi Ogretmen Dersleri El Listesi", box.Text)
            Assert.Contains("Ayse Kaya", box.Text)
            Assert.Contains("DERS TARİHİ", box.Text)
            Assert.Contains("Ali Can", box.Text)
            Assert.Contains("Turev", box.Text)
            Assert.Contains("Salon 2", box.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Form55StudentCardIsSavedAsAWordDocumentWithItsText()
        Dim dir = TestDb.Fresh()
        Calistir(Db3, "INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi, Sinifi) VALUES ('901', 'Ayse', 'Kaya', '9-A')")
        Calistir(Db3, "INSERT INTO MuhOgrenciDetay (OgrenciNo, Adi, Soyadi, Sinifi, VeliAdi, VeliCep) VALUES ('901', 'Ayse', 'Kaya', '9-A', 'Fatma Kaya', '5551112233')")
        Dim f As New Form55()
        ' The number is set before Show, so the form's Load event already sees it.
        f.OGRNO = "901"
        f.Show()
        Tikla(f, "Label23")
        f.Dispose()

        Using box As New RichTextBox()
            box.Rtf = File.ReadAllText(Path.Combine(dir, "Belge1.rtf"))
                Assert.Contains("Öğrenci Kayıt Kartı", box.Text)
            Assert.Contains("Ayse Kaya", box.Text)
            Assert.Contains("Fatma Kaya", box.Text)
            Assert.Contains("9-A", box.Text)
            Assert.Contains("VELİ İMZA", box.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Form55StudentCardIsSavedWithoutAPhoto()
        Dim dir = TestDb.Fresh()
        ' The photo folder is deleted with its contents, so the card has no photo to find.
        Directory.Delete(Path.Combine(dir, "Fotograflar"), True)
        Calistir(Db3, "INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi, Sinifi) VALUES ('901', 'Ayse', 'Kaya', '9-A')")
        Calistir(Db3, "INSERT INTO MuhOgrenciDetay (OgrenciNo, Adi, Soyadi, Sinifi, VeliAdi, VeliCep) VALUES ('901', 'Ayse', 'Kaya', '9-A', 'Fatma Kaya', '5551112233')")
        Dim f As New Form55()
        f.OGRNO = "901"
        f.Show()
        Tikla(f, "Label23")
        ' The panel must be hidden again once the handler returns, even on the path without a
        ' photo.
        Assert.False(f.BeklePanel.Visible)
        f.Dispose()
        ' The raw RTF source is searched here; plain ASCII text such as the name appears in it
        ' unescaped.
        Assert.Contains("Ayse Kaya", File.ReadAllText(Path.Combine(dir, "Belge1.rtf")))
    End Sub

    <Fact>
    Public Sub Form117ExportFillsTheShippedTemplate()
        Dim dir = TestDb.Fresh()
        ' The three rows share student number 901, and the template cells checked below mix values
        ' from all three tables.
        Calistir(Db3, "INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi, Sinifi, KayitTarihi) VALUES ('901', 'Ayse', 'Kaya', '9-A', '2024-09-02 00:00:00')")
        Calistir(Db3, "INSERT INTO MuhOgrenciDetay (OgrenciNo, Adi, Soyadi, Sinifi, DogumTarihi, OgrenciTC) VALUES ('901', 'Ayse', 'Kaya', '9-A', '2010-05-04 00:00:00', '12345678901')")
        Calistir(Db3, "INSERT INTO EOzel (ogrno, dogumyeri, okulno) VALUES ('901', 'Izmir', '77')")
        Dim f As New Form117()
        f.Show()
        f.CheckBox26.Checked = True
        Dim mesajlar As New List(Of String)
        ' An empty list afterwards proves the export shows no message box at all; the Using
        ' disposes the timer right after the click.
        Using t = Yanitlayici(mesajlar)
            Tikla(f, "Label3")
        End Using
        f.Dispose()
        Assert.Empty(mesajlar)

        Dim exapp As Object = CreateObject("Excel.Application")
        exapp.Workbooks.Open(Path.Combine(dir, "eozel.xlsx"))
        ' Row 6 is expected to carry the class and row 7 the student: number in column 1,
        ' birthplace in column 4, first name in column 5.
        Assert.Equal("9-A", exapp.Cells(6, 1).Value)
        Assert.Equal("901", exapp.Cells(7, 1).Value)
        Assert.Equal("Izmir", exapp.Cells(7, 4).Value)
        Assert.Equal("Ayse", exapp.Cells(7, 5).Value)
        exapp.Quit()
    End Sub

    <Fact>
    Public Sub ExcelCellsFollowTheSelectedSheetAndPasteAtTheSelection()
        ' Form119 writes each group through App.Cells after selecting its sheet; Form115/116 paste a copied
        ' block at the selection and clear the original.
        Dim dir = TestDb.Fresh()
        Dim excel As Object = CreateObject("Excel.Application")
        Dim book As Object = excel.Workbooks.Add()
        ' A sheet is added after the last only when n exceeds the count, so the book reaches four
        ' sheets whatever number a new workbook starts with.
        For n = 1 To 4
            If n > book.Worksheets.Count Then book.Worksheets.Add(After:=book.Worksheets(book.Worksheets.Count))
            book.Worksheets(n).Name = "Grup " & n
            ' excel.Cells addresses the active sheet, so selecting each sheet first gives every
            ' sheet its own "Yoklama n" in A1.
            book.Worksheets(n).Select()
            excel.Cells(1, 1).Value = "Yoklama " & n
        Next
        excel.Cells(1, 10).Value = "SAAT"
        ' J1:R2 on sheet 4, still active, is copied; the selected A5:I6 has the same two rows by
        ' nine columns, the paste is expected at that selection, and the source is then cleared.
        excel.Range(excel.cells(1, 10), excel.Cells(2, 18)).Copy()
        excel.Range(excel.Cells(5, 1), excel.Cells(6, 9)).Select()
        book.Worksheets(4).Paste()
        excel.Range(excel.cells(1, 10), excel.Cells(2, 18)).Clear()
        excel.Visible = True

        ' A second application opens the book by its FullName, and each check selects a sheet
        ' first because its Cells also follow the active sheet.
        Dim again As Object = CreateObject("Excel.Application")
        Dim opened As Object = again.Workbooks.Open(book.FullName)
        Assert.Equal("Grup 4", opened.Worksheets(4).Name)
        opened.Worksheets(4).Select()
        Assert.Equal("SAAT", again.Cells(5, 1).Value)
        Assert.Null(again.Cells(1, 10).Value)
        opened.Worksheets(2).Select()
        Assert.Equal("Yoklama 2", again.Cells(1, 1).Value)
    End Sub

    Private Shared Function Saglayici() As SmsProvider.Server
        ' Port 0 lets the system pick a free loopback port; the listener exists only to learn that
        ' number for the server's address.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim adres = "http://localhost:" & CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Dim server As New SmsProvider.Server(adres & "/") With {.LogFile = ""}
        ' The account's 10 is the figure Form73 is later expected to report, and KURSUM the sender
        ' Form74 is expected to list.
        server.AddAccount("kurum", "gizli", 10, "KURSUM")
        server.Start()
        ' Both provider addresses live in the application settings, so every form in this process
        ' now talks to this server.
        WindowsApplication1.My.MySettings.Default.SmsSaglayiciAdresi = adres
        WindowsApplication1.My.MySettings.Default.SmsGonderenAdiSaglayiciAdresi = adres
        Return server
    End Function

    <Fact>
    Public Sub Form74SavesTheProviderSendersAndForm73ReadsTheCredit()
        TestDb.Fresh()
        Dim server = Saglayici()
        Dim mesajlar As New List(Of String)
        Try
            Using t = Yanitlayici(mesajlar)
                Dim f74 As New Form74()
                f74.Show()
                f74.TextBox1.Text = "kurum" : f74.TextBox2.Text = "gizli"
                Tikla(f74, "Label2")
                ' Label2 is expected to fill the grid from the server's sender list; TextBox3
                ' takes that sender before Label3 saves it.
                Assert.Equal("KURSUM", f74.DataGridView1.Rows(0).Cells(0).Value)
                f74.TextBox3.Text = f74.DataGridView1.Rows(0).Cells(0).Value
                Tikla(f74, "Label3")
                f74.Dispose()
                Assert.Equal("kurum", Deger(Db2, "SELECT Bilgi FROM Bilgiler WHERE BilgiKodu = 9"))
                Assert.Equal("KURSUM", Deger(Db1, "SELECT gonderen_adi FROM Sms_Gonderen_Adlari"))

                Dim f73 As New Form73()
                f73.Show()
                ' Form74's messages are dropped so the assertion below sees only what Form73
                ' showed.
                mesajlar.Clear()
                Tikla(f73, "Label10")
                f73.Dispose()
            End Using
            Assert.Contains(mesajlar, Function(m) m.Contains("KALAN KONTORUNUZ : 10"))
        Finally
            ' Stopping the server in Finally releases its port even when an assertion fails.
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Form25SmsReachesTheProviderAndIsLogged()
        TestDb.Fresh()
        ' BilgiKodu 9 and 10 get the same values Saglayici registers on the server, and the stored
        ' sender matches its KURSUM.
        Calistir(Db2, "UPDATE Bilgiler SET Bilgi = 'kurum' WHERE BilgiKodu = 9")
        Calistir(Db2, "UPDATE Bilgiler SET Bilgi = 'gizli' WHERE BilgiKodu = 10")
        Calistir(Db1, "INSERT INTO Sms_Gonderen_Adlari (gonderen_adi) VALUES ('KURSUM')")
        Calistir(Db3, "INSERT INTO MuhOgrenciDetay (OgrenciNo, Adi, Soyadi, Sinifi, VeliCep) VALUES ('901', 'Ayşe', 'Kaya', '9-A', '5551112233')")
        ' The due date is in the past, matching the overdue wording asserted below; the name
        ' carries ş, which the character cleaning can change.
        Calistir(Db3, "INSERT INTO TaksitPlanlari (OgrenciNo, Adi, Soyadi, Sinifi, VadeTarihi, VadeTutari) VALUES ('901', 'Ayşe', 'Kaya', '9-A', '2020-01-15 00:00:00', '1500')")
        Dim server = Saglayici()
        Dim mesajlar As New List(Of String)
        Try
            Dim f As New Form25()
            f.Show()
            f.DataGridView1.Rows.Add("901", "Ayşe", "Kaya", "9-A")
            Tikla(f, "Label25")
            Dim ekranda As String = f.DataGridView3.Rows(0).Cells(3).Value
            Assert.Contains("taksitinizin son odeme tarihi gecmistir", ekranda)
            Using t = Yanitlayici(mesajlar)
                Tikla(f, "Label21")
            End Using
            f.Dispose()
            ' Exactly one message must reach the server, sent to the VeliCep number and from
            ' KURSUM.
            Dim giden = Assert.Single(server.Sent)
            Assert.Equal("5551112233", giden.Phone)
            Assert.Equal("KURSUM", giden.Sender)
            ' The sent text must equal the shown text passed through TRKarakterTemizle and then
            ' OzelKarakterTemizle.
            Assert.Equal(f.OzelKarakterTemizle(f.TRKarakterTemizle(ekranda)), giden.Message)
            ' The log row is expected to hold the server's message id as text and a message count
            ' of 1.
            Assert.Equal(CStr(giden.Id), Deger(Db1, "SELECT Mesaj_ID FROM Sms_Gecmisi"))
            Assert.Equal(1, CInt(Deger(Db1, "SELECT Mesaj_Adet FROM Sms_Gecmisi")))
            Assert.Contains(mesajlar, Function(m) m.Contains("BASARIYLA GONDERILDI"))
        Finally
            server.Stop()
        End Try
    End Sub
End Class
