Imports System.Data.SqlServerCe
Imports System.Net
Imports System.Net.Sockets
Imports WindowsApplication1
Imports WindowsApplication1.Database3DataSetTableAdapters

Public Class LessonAndStartTests
    ''' <summary>
    ''' Answers each message box the code under test shows, and keeps its text.
    ''' </summary>
    Private Shared Function MesajKapatici(ByVal mesajlar As List(Of String)) As Timer
        ' Each box is recorded as the joined text of all its child controls plus its caption, so
        ' asserts can match the body text, and then closed; ToList is needed because closing
        ' changes OpenForms.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then
                                       mesajlar.Add(String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)) & " " & f.Text)
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' A veritabani of 2 opens Database2; any other value opens Database3, the default.
    ''' </summary>
    Private Shared Function Deger(ByVal sql As String, Optional ByVal veritabani As Integer = 3) As Object
        Using con As New SqlCeConnection(If(veritabani = 2, Global.WindowsApplication1.My.MySettings.Default.Database2ConnectionString, Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString))
            con.Open()
            Using cmd As New SqlCeCommand(sql, con)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        ' Runs the form's name & "_Click" handler directly with the form as sender.
        f.GetType().GetMethod(name & "_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Drives a dialog that the code under test opens with ShowDialog: once a form of type T is open, drive runs
    ''' on it one time.
    ''' </summary>
    Private Shared Function Modal(Of T As Form)(ByVal drive As Action(Of T)) As Timer
        ' The timer keeps ticking while the code under test waits in ShowDialog, so drive runs
        ' inside that call; yapildi and Stop together make drive run only once even if another
        ' tick is already queued, and the caller's Using disposes the timer after the opening call
        ' returns.
        Dim zaman As New Timer With {.Interval = 100}
        Dim yapildi As Boolean = False
        AddHandler zaman.Tick, Sub()
                                   If yapildi Then Return
                                   ' A form of type T that is missing or not yet visible is
                                   ' skipped, and the check repeats on the next tick.
                                   Dim f As T = Application.OpenForms.OfType(Of T).FirstOrDefault()
                                   If f Is Nothing OrElse Not f.Visible Then Return
                                   yapildi = True
                                   zaman.Stop()
                                   drive(f)
                               End Sub
        zaman.Start()
        Return zaman
    End Function

    ''' <summary>
    ''' Sets the current cell, then calls the form's handler named after the grid plus "_CellClick",
    ''' with the grid as sender and the column before the row in the event args.
    ''' </summary>
    Private Shared Sub Hucre(ByVal f As Form, ByVal g As DataGridView, ByVal satir As Integer, ByVal sutun As Integer)
        Dim grid As String = g.Name
        g.CurrentCell = g.Rows(satir).Cells(sutun)
        f.GetType().GetMethod(grid & "_CellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {g, New DataGridViewCellEventArgs(sutun, satir)})
    End Sub

    ''' <summary>
    ''' A student (701, 10 lessons left) and a teacher (T1, Matematik, 1-1 fees 100 / 60) as the registration
    ''' screen leaves them, with no closed hours.
    ''' </summary>
    Private Shared Sub Kayitlar()
        ' n collects the column names n1n to n140n, m collects m1m to m140m, and a holds 140
        ' quoted 'a' values, one for each column.
        Dim n As New List(Of String), m As New List(Of String), a As New List(Of String)
        For i As Integer = 1 To 140
            n.Add("n" & i & "n") : m.Add("m" & i & "m") : a.Add("'a'")
        Next
        ' Student 701 starts with DersHakki 10, which the tests below count down as lessons are
        ' written.
        Deger("INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi, Sinifi, DersHakki, AldigiDers, IleriTarihDersSiniri, OdemeTuru, GrupHakki) VALUES ('701', 'Ayse', 'YILMAZ', '9-A', 10, 0, 0, 'H', 0)")
        Deger("INSERT INTO DersKapatmaOgr (OgrNomuz, " & String.Join(", ", n) & ") VALUES ('701', " & String.Join(", ", a) & ")")
        Deger("INSERT INTO Ogretmenler (OgretmenKodu, Adi, Soyadi, Bransi, VerdigiDers) VALUES ('T1', 'Mehmet', 'DEMIR', 'Matematik', 0)")
        Deger("INSERT INTO DersKapatma (OgretmenKodu, " & String.Join(", ", m) & ") VALUES ('T1', " & String.Join(", ", a) & ")")
        ' 1-1 amounts are 100 and 60, and the group amounts are 0.
        Deger("INSERT INTO MuhOgretmenUcretleri (OgretmenNo, KurumaGelen, OgretmeneVerilecek, GRPKurumaGelen, GRPOgretmeneVerilecek) VALUES ('T1', '100', '60', '0', '0')")
        Using con As New SqlCeConnection(Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString)
            con.Open()
            ' The three dates go in through one parameter instead of a literal in the SQL text,
            ' and all three are the same fixed past day.
            Using cmd As New SqlCeCommand("UPDATE Ogrenciler SET CezaBaslangic = @t, CezaBitis = @t, KayitTarihi = @t WHERE OgrenciNo = '701'", con)
                cmd.Parameters.Add(New SqlCeParameter With {.ParameterName = "@t", .Value = New Date(2000, 1, 1)})
                cmd.ExecuteNonQuery()
            End Using
        End Using
        WindowsApplication1.My.MyProject.Forms.Form5.Kullanici = "Yonetici"
    End Sub

    ''' <summary>Form1 shown, the student chosen through Form39 and the teacher through Form85.</summary>
    Private Shared Function Form1Hazir() As Form1
        Dim f1 As Form1 = WindowsApplication1.My.MyProject.Forms.Form1
        f1.Show()
        Dim f39 As Form39 = WindowsApplication1.My.MyProject.Forms.Form39
        f39.Label2.Text = "1"
        f39.Show()
        f39.OgrencilerDataGridView.CurrentCell = f39.OgrencilerDataGridView.Rows(0).Cells(0)
        ' Double-clicking row 0, the only student, chooses 701 for Form1.
        f39.GetType().GetMethod("OgrencilerDataGridView_CellDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f39, {f39, New DataGridViewCellEventArgs(0, 0)})
        ' Label143 opens Form85 modally; the timer types "dem", a lowercase part of DEMIR, and
        ' clicks Label6, which must choose T1; the Using disposes the timer once Label143's
        ' handler returns.
        Using t = Modal(Of Form85)(Sub(f85)
                                       f85.TextBox1.Text = "dem"
                                       Tikla(f85, "Label6")
                                   End Sub)
            Tikla(f1, "Label143")
        End Using
        Return f1
    End Function

    ''' <summary>Writes a 1-1 lesson at the clicked free cell of Form1's teacher grid through YeniDersYazForm.</summary>
    Private Shared Sub DersYaz(ByVal f1 As Form1, ByVal satir As Integer, ByVal sutun As Integer)
        ' The cell click opens YeniDersYazForm modally; "kesirler" is typed in lowercase and is
        ' stored as "Kesirler", as the first test asserts.
        Using t = Modal(Of YeniDersYazForm)(Sub(y)
                                                y.ComboBox1.Text = "kesirler"
                                                Tikla(y, "Label5")
                                            End Sub)
            Hucre(f1, f1.DataGridView, satir, sutun)
        End Using
    End Sub

    <Fact>
    Public Sub LessonWrittenFromForm1ForTeacherFoundThroughForm85ShowsInBothGrids()
        TestDb.Fresh()
        Kayitlar()
        Dim f1 = Form1Hazir()
        Try
            Assert.Equal("T1", f1.OgrtKodu.Text)
            ' Row 1, column 2 of the teacher grid, so the Dersler row gets DersNo 2.
            DersYaz(f1, 1, 2)
            Assert.Equal("Matematik", f1.DataGridView1.Rows(1).Cells(2).Value)
            Assert.Contains("Ayse", CStr(f1.DataGridView.Rows(1).Cells(2).Value))
            Assert.Equal("Kesirler", Deger("SELECT Konu FROM Dersler WHERE OgrenciNo = '701' AND OgretmenNo = 'T1' AND DersNo = 2"))
            ' Writing the lesson stores the 1-1 amounts with two decimals: "100" becomes Borcu
            ' "100.00" and "60" becomes Alacagi "60.00".
            Assert.Equal("100.00", Deger("SELECT Borcu FROM MuhDersOgrenci WHERE OgrenciNo = '701'"))
            Assert.Equal("60.00", Deger("SELECT Alacagi FROM MuhDersOgretmen WHERE OgretmenNo = 'T1'"))
            ' One lesson used: 10 - 1 = 9.
            Assert.Equal(9L, CLng(Deger("SELECT DersHakki FROM Ogrenciler WHERE OgrenciNo = '701'")))
        Finally
            f1.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TeachersWeekIsCopiedToLaterWeeksLeavingOutBusyHours()
        TestDb.Fresh()
        Kayitlar()
        Dim f1 = Form1Hazir()
        Try
            DersYaz(f1, 0, 1)
            ' Label3's text is a date; the clashing lesson goes 14 days after it, at lesson 1, the
            ' same number as the lesson written at row 0.
            Dim ilk As Date = CDate(f1.Label3.Text)
            ' In the second week the student already has a lesson with another teacher at that hour.
            Call New DerslerTableAdapter().Insert(ilk.AddDays(14), "701", "T9", "Ayse", "YILMAZ", "Ali", "KOC", "Fizik", 1, "", "9-A", "-", "GELDI", "Fizik")
            Dim mesajlar As New List(Of String)
            Using m = MesajKapatici(mesajlar)
                ' Label139 opens Form26 modally and three weeks are asked for, while the outer
                ' timer closes any message box.
                Using t = Modal(Of Form26)(Sub(f26)
                                               f26.NumericUpDown1.Value = 3
                                               Tikla(f26, "Label5")
                                           End Sub)
                    Tikla(f1, "Label139")
                End Using
            End Using
            Assert.Contains(mesajlar, Function(x) x.Contains("Kopyalanmayan Dersler Var"))
            ' The original plus two copies: one of the three weeks clashes and is left out, and
            ' the message reports it.
            Assert.Equal(3L, CLng(Deger("SELECT COUNT(*) FROM Dersler WHERE OgretmenNo = 'T1'")))
            Assert.Equal(3L, CLng(Deger("SELECT COUNT(*) FROM MuhDersOgretmen WHERE OgretmenNo = 'T1' AND Alacagi = '60.00'")))
            ' 10 lessons minus the original and two copies leaves 7.
            Assert.Equal(7L, CLng(Deger("SELECT DersHakki FROM Ogrenciler WHERE OgrenciNo = '701'")))
        Finally
            f1.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub LessonFeesChangeFromForm3InMuh1()
        TestDb.Fresh()
        Kayitlar()
        ' Setting row 8 in Database2 is set to "Muh1", the mode named in the test's name.
        Deger("UPDATE Bilgiler SET Bilgi = 'Muh1' WHERE BilgiKodu = 8", 2)
        Dim f1 = Form1Hazir()
        Try
            ' The lesson is written first; clicking the same cell again later opens Form3 for it.
            DersYaz(f1, 2, 3)
            Dim mesajlar As New List(Of String)
            Using m = MesajKapatici(mesajlar)
                ' Form62's timer starts before Form3 opens, because Form62 appears from Label27
                ' while Form3's own modal call is still running; disposing Form3 after Label27
                ' returns ends its dialog so the cell click returns.
                Using t62 = Modal(Of Form62)(Sub(f62)
                                                 f62.TextBox1.Text = "120"
                                                 f62.TextBox2.Text = "75"
                                                 Tikla(f62, "Label5")
                                             End Sub)
                    Using t3 = Modal(Of Form3)(Sub(f3)
                                                   Tikla(f3, "Label27")
                                                   f3.Dispose()
                                               End Sub)
                        Hucre(f1, f1.DataGridView, 2, 3)
                    End Using
                End Using
            End Using
            ' The new amounts replace the old ones in both the student and the teacher rows.
            Assert.Equal("120.00", Deger("SELECT Borcu FROM MuhDersOgrenci WHERE OgrenciNo = '701'"))
            Assert.Equal("75.00", Deger("SELECT Alacagi FROM MuhDersOgretmen WHERE OgretmenNo = 'T1'"))
        Finally
            f1.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub FirstStartSetsTheAdministratorPasswordAndLogsInWithIt()
        TestDb.Fresh()
        ' The education year and the accounting mode were set; the password marker is still there.
        Deger("UPDATE Bilgiler SET Bilgi = '2025-2026' WHERE BilgiKodu = 6", 2)
        Deger("UPDATE Bilgiler SET Bilgi = 'Muh1' WHERE BilgiKodu = 8", 2)
        Dim mesajlar As New List(Of String)
        Using m = MesajKapatici(mesajlar)
            ' With the first-start marker still there, showing Form28 must open exactly one
            ' Form30, which Single checks.
            WindowsApplication1.My.MyProject.Forms.Form28.Show()
            Dim f30 As Form30 = Application.OpenForms.OfType(Of Form30).Single()
            ' Mismatched entries must be refused with "Sifreler Uyusmuyor" before matching ones
            ' are saved.
            f30.TextBox1.Text = "gizli1"
            f30.TextBox2.Text = "gizli2"
            Tikla(f30, "Label11")
            Assert.Contains(mesajlar, Function(x) x.Contains("Sifreler Uyusmuyor"))
            f30.TextBox1.Text = "gizli1"
            f30.TextBox2.Text = "gizli1"
            Tikla(f30, "Label11")
        End Using
        ' The password is kept as its digest in both places, never as typed.
        Assert.NotEqual("gizli1", Deger("SELECT Bilgi FROM Bilgiler WHERE BilgiKodu = 7", 2))
        Assert.NotEqual("gizli1", Deger("SELECT Sifresi FROM Kullanicilar WHERE KullaniciAdi = 'Yonetici'", 2))
        ' Single with the Visible filter takes the one visible Form28.
        Dim f28 As Form28 = Application.OpenForms.OfType(Of Form28).Single(Function(x) x.Visible)
        Using m = MesajKapatici(mesajlar)
            f28.TextBox1.Text = "gizli2"
            ' A wrong password is tried first, and its message box is answered by the timer.
            f28.OturumAc()
        End Using
        Assert.Contains(mesajlar, Function(x) x.Contains("Kullanici Sifresi Hatali"))
        f28.TextBox1.Text = "gizli1"
        ' The right password logs in: Form5 becomes visible with the user "Yonetici".
        f28.OturumAc()
        Dim f5 As Form5 = WindowsApplication1.My.MyProject.Forms.Form5
        Assert.True(f5.Visible)
        Assert.Equal("Yonetici", f5.Kullanici)
        f5.Dispose()
    End Sub

    <Fact>
    Public Sub UserCreatedAndGivenANewPasswordInUserManagementLogsInWithTheNewOne()
        TestDb.Fresh()
        Deger("UPDATE Bilgiler SET Bilgi = 'x' WHERE BilgiKodu IN (6, 7, 8)", 2)
        Dim mesajlar As New List(Of String)
        Using m = MesajKapatici(mesajlar)
            Dim f111 As New Form111()
            f111.Show()
            f111.TextBox26.Text = "Ayse" : f111.TextBox1.Text = "abc1" : f111.TextBox2.Text = "abc1"
            ' Label7 saves user Ayse with password abc1, entered twice.
            Tikla(f111, "Label7")
            Assert.NotEqual("abc1", Deger("SELECT Sifresi FROM Kullanicilar WHERE KullaniciAdi = 'Ayse'", 2))
            Dim f110 As Form110 = WindowsApplication1.My.MyProject.Forms.Form110
            ' IzinleriDoldur loads Ayse into Form110 so that Label19 changes her password.
            f110.IzinleriDoldur("Ayse")
            f110.TextBox1.Text = "xyz2" : f110.TextBox2.Text = "xyz2"
            Tikla(f110, "Label19")
            f110.Dispose()
            Assert.NotEqual("xyz2", Deger("SELECT Sifresi FROM Kullanicilar WHERE KullaniciAdi = 'Ayse'", 2))
            Dim f28 As Form28 = WindowsApplication1.My.MyProject.Forms.Form28
            f28.Show()
            f28.ComboBox1.SelectedItem = "Ayse"
            f28.TextBox1.Text = "abc1"
            ' The old password abc1 must now be refused.
            f28.OturumAc()
            Assert.Contains(mesajlar, Function(x) x.Contains("Kullanici Sifresi Hatali"))
            f28.TextBox1.Text = "xyz2"
            f28.OturumAc()
        End Using
        Dim f5 As Form5 = WindowsApplication1.My.MyProject.Forms.Form5
        ' Logging in with xyz2 leaves Ayse as Form5's user.
        Assert.Equal("Ayse", f5.Kullanici)
        f5.Dispose()
    End Sub

    <Fact>
    Public Sub ParentReportOpensThePreviewForTheChosenStudents()
        TestDb.Fresh()
        Kayitlar()
        Dim f42 As Form42 = WindowsApplication1.My.MyProject.Forms.Form42
        f42.Show()
        Dim cift = f42.GetType().GetMethod("OgrencilerDataGridView_CellDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        f42.OgrencilerDataGridView.CurrentCell = f42.OgrencilerDataGridView.Rows(0).Cells(0)
        ' The same row is double-clicked twice; Form43 still counting 1 shows the student was
        ' listed once.
        cift.Invoke(f42, {f42, New DataGridViewCellEventArgs(0, 0)})
        cift.Invoke(f42, {f42, New DataGridViewCellEventArgs(0, 0)})
        Dim okunan As String = ""
        Using t = Modal(Of Form43)(Sub(f43)
                                       ' What Form43 reads from Form42 for its first student: class, name, surname, number.
                                       okunan = f43.OgrenciSayimiz & "/" & String.Join(";", Enumerable.Range(0, 4).Select(Function(k) CStr(f42.DataGridView1.Rows(0).Cells(k).Value)))
                                       f43.Close() : f43.Dispose()
                                   End Sub)
            ' Label6 opens Form43 modally; the timer reads it and disposes it so the click
            ' returns.
            Tikla(f42, "Label6")
        End Using
        f42.Dispose()
        ' "1" from OgrenciSayimiz, then the class, name, surname and number of row 0.
        Assert.Equal("1/9-A;Ayse;YILMAZ;701", okunan)
    End Sub

    <Fact>
    Public Sub SmsReportIsFetchedFromTheProviderBySmsId()
        TestDb.Fresh()
        ' Binding to port 0 lets the system pick a free port; the listener is stopped so the
        ' server can take that port.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Dim server As New SmsProvider.Server("http://localhost:" & port & "/") With {.LogFile = ""}
        server.AddAccount("kurum", "gizli", 10, "KURSUM")
        server.Start()
        Try
            ' The provider address and the account rows 9 and 10 in Database2 are set to match the
            ' account just added.
            WindowsApplication1.My.MySettings.Default.SmsSaglayiciAdresi = "http://localhost:" & port
            Deger("UPDATE Bilgiler SET Bilgi = 'kurum' WHERE BilgiKodu = 9", 2)
            Deger("UPDATE Bilgiler SET Bilgi = 'gizli' WHERE BilgiKodu = 10", 2)
            ' A send request is handed to the server directly, so a message with a server-given id
            ' exists to be queried.
            server.Handle("/api/v1/NtoN", "{""api_id"":""kurum"",""api_key"":""gizli"",""sender"":""KURSUM"",""phones"": [ {""phone"":""5551112233"",""message"":""Yarin ders yok""} ] }")
            Dim id = server.Sent(0).Id
            Using f81 As New Form81()
                f81.Show()
                f81.TextBox1.Text = CStr(id)
                Tikla(f81, "Label5")
                ' Querying that id succeeds and lists one entry holding the phone number.
                Assert.Equal("Sorgulama Basarili", f81.Label12.Text)
                Assert.Equal(1, f81.ListBox1.Items.Count)
                Assert.Contains("5551112233", CStr(f81.ListBox1.Items(0)))
                Dim mesajlar As New List(Of String)
                ' id + 1 was never sent, so the query fails and its message box is closed.
                f81.TextBox1.Text = CStr(id + 1)
                Using m = MesajKapatici(mesajlar)
                    Tikla(f81, "Label5")
                End Using
                Assert.Equal("Sorgulama Basarisiz", f81.Label12.Text)
            End Using
        Finally
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Form33RefusesAnyCodeAndStoresNoLicence()
        TestDb.Fresh()
        ' Both registry values are read with the same defaults before and after, so the comparison
        ' holds whether or not they exist.
        Dim oncekiSis1 As String = GetSetting("Printer", "Module", "Sis1", "13092")
        Dim oncekiSis7 As String = GetSetting("Printer", "Module", "Sis7", "9730")
        Dim mesajlar As New List(Of String)
        Using f As New Form33()
            f.Show()
            f.TextBox1.Text = "92012-11092"
            Using t = MesajKapatici(mesajlar)
                Tikla(f, "Label6")
            End Using
            Assert.Contains(mesajlar, Function(m) m.Contains("Lisans Kodu Hatali"))
            ' After the refusal the entry box is emptied.
            Assert.Equal("", f.TextBox1.Text)
            f.Close()
        End Using
        ' Neither value changed, so no licence was stored.
        Assert.Equal(oncekiSis1, GetSetting("Printer", "Module", "Sis1", "13092"))
        Assert.Equal(oncekiSis7, GetSetting("Printer", "Module", "Sis7", "9730"))
    End Sub

    Private Shared Function Satir(ByVal no As String, ByVal ad As String) As Object()
        ' 23 cells, all "" except column 0 set to 2, the number, the name, surname YILMAZ, class
        ' 9-A, "H" in column 5, and the phone in column 17, which is saved as OgrenciCep.
        Dim r(22) As Object
        For k As Integer = 0 To 22 : r(k) = "" : Next
        r(0) = 2 : r(1) = no : r(2) = ad : r(3) = "YILMAZ" : r(4) = "9-A" : r(5) = "H" : r(17) = "5551112233"
        Return r
    End Function

    <Fact>
    Public Sub Form36SavesCheckedRowsAsStudents()
        TestDb.Fresh()
        Dim mesajlar As New List(Of String)
        Dim f As New Form36()
        f.Show()
        f.DataGridView1.Rows.Add(Satir("901", "ayse"))
        f.DataGridView1.Rows.Add(Satir("902", "ali"))
        Using t = MesajKapatici(mesajlar)
            Tikla(f, "Label5")
            ' Label5 checks the rows, and Label6 saves them after the check reports "Kontrol
            ' Edildi - Uygun".
            Assert.Equal("Kontrol Edildi - Uygun", f.Label8.Text)
            Tikla(f, "Label6")
        End Using
        ' The lowercase name "ayse" is saved as "Ayse".
        Assert.Equal("Ayse", Deger("SELECT Adi FROM Ogrenciler WHERE OgrenciNo = '901'"))
        Assert.Equal("5551112233", Deger("SELECT OgrenciCep FROM MuhOgrenciDetay WHERE OgrenciNo = '902'"))
        ' Saving also writes the student's DersKapatmaOgr row, with "a" in every column up to
        ' n140n.
        Assert.Equal("a", Deger("SELECT n140n FROM DersKapatmaOgr WHERE OgrNomuz = '901'"))
    End Sub

    <Fact>
    Public Sub Form36SendsRegisteredOrRepeatedNumbersToForm38()
        TestDb.Fresh()
        ' 901 is already registered, and 903 appears twice below.
        Deger("INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi) VALUES ('901', 'Veli', 'KAYA')")
        Dim mesajlar As New List(Of String)
        Dim f As New Form36()
        f.Show()
        f.DataGridView1.Rows.Add(Satir("901", "ayse"))
        f.DataGridView1.Rows.Add(Satir("903", "can"))
        f.DataGridView1.Rows.Add(Satir("903", "cem"))
        Dim goren As New List(Of String)
        Dim Form38 As Form38 = WindowsApplication1.My.MyProject.Forms.Form38
        ' Label5 must show Form38 with the refused rows; the timer reads the number and name from
        ' columns 1 and 2, stops, then closes the form.
        Dim t38 As New Timer With {.Interval = 150}
        AddHandler t38.Tick, Sub()
                                 If Form38.Visible Then
                                     For Each r As DataGridViewRow In Form38.DataGridView1.Rows
                                         goren.Add(r.Cells(1).Value & "/" & r.Cells(2).Value)
                                     Next
                                     t38.Stop()
                                     Form38.Close()
                                 End If
                             End Sub
        t38.Start()
        Tikla(f, "Label5")
        ' Only the registered 901 and the second 903 are sent, while the first 903 is kept.
        Assert.Equal({"901/ayse", "903/cem"}, goren.ToArray())
        ' Label8 reports that the check failed.
        Assert.Equal("Kontrol Edildi - Hatali", f.Label8.Text)
        f.Dispose()
    End Sub
End Class
