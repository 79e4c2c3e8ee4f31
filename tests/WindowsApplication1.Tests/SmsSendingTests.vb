Imports System.Data.SqlServerCe
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports WindowsApplication1

''' <summary>
''' An SMS sent from Form75, Form76 and Form88 through their own handlers reaches the provider stand-in with
''' the numbers and text the screen built, and is logged in Sms_Gecmisi.
''' </summary>
Public Class SmsSendingTests

    ''' <summary>
    ''' Read once for the class: Db1 holds Sms_Gonderen_Adlari and the Sms_Gecmisi log, Db2 the
    ''' Bilgiler settings, and Db3 the students, teachers and lessons.
    ''' </summary>
    Private Shared ReadOnly Db1 As String = WindowsApplication1.My.MySettings.Default.Database1ConnectionString
    Private Shared ReadOnly Db2 As String = WindowsApplication1.My.MySettings.Default.Database2ConnectionString
    Private Shared ReadOnly Db3 As String = WindowsApplication1.My.MySettings.Default.Database3ConnectionString

    ''' <summary>
    ''' Invokes a form's private handler by name, e.g. "Label11" reaches Label11_Click, with the
    ''' form as sender.
    ''' </summary>
    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        f.GetType().GetMethod(name & "_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Makes the row current, then raises CellContentClick through the protected
    ''' OnCellContentClick, as a click on its first cell would.
    ''' </summary>
    Private Shared Sub SatirTikla(ByVal g As DataGridView, ByVal satir As Integer)
        g.CurrentCell = g.Rows(satir).Cells(0)
        g.GetType().GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(0, satir)})
    End Sub

    ''' <summary>
    ''' ExecuteScalar gives the first column of the first row, or Nothing if there is no row; the
    ''' UPDATE and INSERT callers ignore the result.
    ''' </summary>
    Private Shared Function Sql(ByVal baglanti As String, ByVal komut As String) As Object
        Using con As New SqlCeConnection(baglanti)
            con.Open()
            Using cmd As New SqlCeCommand(komut, con)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>A fresh install with the provider account and sender saved, and the provider stand-in started.</summary>
    Private Shared Function Hazirla() As SmsProvider.Server
        TestDb.Fresh()
        ' These two settings get the same account name and password that the local provider server
        ' registers below.
        Sql(Db2, "UPDATE Bilgiler SET Bilgi = 'kurum' WHERE BilgiKodu = 9")
        Sql(Db2, "UPDATE Bilgiler SET Bilgi = 'gizli' WHERE BilgiKodu = 10")
        ' This sender name is also registered with the account and is checked by Kayitli.
        Sql(Db1, "INSERT INTO Sms_Gonderen_Adlari (gonderen_adi) VALUES ('KURSUM')")
        ' Port 0 lets the system choose a free port; the listener is stopped at once so the
        ' provider server can bind it.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim adres = "http://localhost:" & CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        ' The server prefix ends in "/" while the application setting below gets the address
        ' without it.
        Dim server As New SmsProvider.Server(adres & "/") With {.LogFile = ""}
        server.AddAccount("kurum", "gizli", 10, "KURSUM")
        server.Start()
        WindowsApplication1.My.MySettings.Default.SmsSaglayiciAdresi = adres
        ' Callers stop the returned server in their Finally blocks so its port is freed.
        Return server
    End Function

    ''' <summary>Clicks the send button, answering Yes to the confirmation; returns the message boxes' texts.</summary>
    Private Shared Function Gonder(ByVal f As Form, ByVal dugme As String) As String
        Dim mesajlar As New List(Of String)
        ' A WinForms timer ticks on the UI thread even while the click handler waits in a modal
        ' box, since the box pumps messages; that is how each box gets answered.
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each k As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If Not k.GetType().Name.Contains("MessageBox") Then Continue For
                                       ' The message text is gathered from the box's private
                                       ' string fields and joined with spaces, so callers can
                                       ' search it with Assert.Contains.
                                       mesajlar.Add(String.Join(" ", k.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).
                                           Where(Function(a) a.FieldType Is GetType(String)).Select(Function(a) CStr(a.GetValue(k)))))
                                       ' The '&' mnemonic marker is dropped before comparing; a
                                       ' box without a Yes button is closed instead.
                                       Dim evet = k.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "").Equals("Yes", StringComparison.OrdinalIgnoreCase))
                                       If evet IsNot Nothing Then evet.PerformClick() Else k.Close()
                                   Next
                               End Sub
            t.Start()
            ' Tikla only returns once the handler's boxes are answered, so mesajlar is complete
            ' before the timer is disposed.
            Tikla(f, dugme)
        End Using
        Return String.Join(vbLf, mesajlar)
    End Function

    Private Shared Sub Kayitli(ByVal giden As SmsProvider.SentMessage, ByVal hedef As String, ByVal adet As Integer)
        Assert.Equal("KURSUM", giden.Sender)
        ' The SELECTs have no WHERE, so they rely on the fresh database logging just this one
        ' send; the provider's Id is compared as text.
        Assert.Equal(CStr(giden.Id), Sql(Db1, "SELECT Mesaj_ID FROM Sms_Gecmisi"))
        Assert.Equal(hedef, Sql(Db1, "SELECT Hedef_Kitle FROM Sms_Gecmisi"))
        Assert.Equal(adet, CInt(Sql(Db1, "SELECT Mesaj_Adet FROM Sms_Gecmisi")))
    End Sub

    <Fact>
    Public Sub Form75LessonReminderReachesTheProviderAndIsLogged()
        Dim server = Hazirla()
        ' One lesson dated today for student 101, whose phones are inserted next.
        Sql(Db3, "INSERT INTO Dersler (DersTarihi, OgrenciNo, OgretmenNo, OgrenciAdi, OgrenciSoyadi, OgretmenAdi, OgretmenSoyadi, Konu, DersNo, DersSaati, OgrencininSinifi, DersinSinifi, Yoklama, DersinAdi) " &
            "VALUES ('" & Today.ToString("yyyy-MM-dd") & " 00:00:00', '101', 'T1', 'Ali', 'Kaya', 'Veli', 'Yılmaz', 'Kesirler', 1, '09:00', '5-A', 'A', '', 'Matematik')")
        Sql(Db3, "INSERT INTO MuhOgrenciDetay (OgrenciNo, Adi, Soyadi, Sinifi, OgrenciCep, VeliCep) VALUES ('101', 'Ali', 'Kaya', '5-A', '05001112233', '05351234567')")
        Dim f As New Form75()
        Try
            f.Show()
            f.CheckBox7.Checked = True
            Tikla(f, "Label25")
            ' Number and text are read back from the preview grid, so the test checks that what
            ' the screen built is what was sent.
            Dim numara As String = f.DataGridView3.Rows(0).Cells(2).Value
            Dim metin As String = f.DataGridView3.Rows(0).Cells(3).Value
            Assert.Contains("BASARIYLA GONDERILDI", Gonder(f, "Label11"))
            Dim giden = Assert.Single(server.Sent)
            Assert.Equal(numara, giden.Phone)
            ' The expected text is the preview text passed through TRKarakterTemizle first, then
            ' OzelKarakterTemizle.
            Assert.Equal(f.OzelKarakterTemizle(f.TRKarakterTemizle(metin)), giden.Message)
            ' The expected Hedef_Kitle follows the radio buttons: RadioButton2 or RadioButton4
            ' gives "Velinin Cebine", otherwise "Ogrencinin Cebine".
            Kayitli(giden, If(f.RadioButton2.Checked Or f.RadioButton4.Checked, "Velinin Cebine", "Ogrencinin Cebine"), 1)
        Finally
            f.Dispose()
            ' Stopping the server after disposing the form frees its port for the next test.
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Form76TeacherReminderReachesTheProviderAndIsLogged()
        Dim server = Hazirla()
        Sql(Db3, "INSERT INTO Dersler (DersTarihi, OgrenciNo, OgretmenNo, OgrenciAdi, OgrenciSoyadi, OgretmenAdi, OgretmenSoyadi, Konu, DersNo, DersSaati, OgrencininSinifi, DersinSinifi, Yoklama, DersinAdi) " &
            "VALUES ('" & Today.ToString("yyyy-MM-dd") & " 00:00:00', '301', 'T1', 'Ali', 'Veli', 'Ayşe', 'Kaya', 'Turev', 3, '10:00', '11-B', 'D1', '', 'Matematik')")
        Sql(Db3, "INSERT INTO OgretmenTel (Kod, Telno, AdiSoyadi) VALUES ('T1', '5551112233', 'Ayşe Kaya')")
        Dim f As New Form76()
        Try
            f.Show()
            ' Ticks the first row; its teacher T1 has the OgretmenTel number the provider must
            ' receive.
            SatirTikla(f.DataGridView2, 0)
            Tikla(f, "Label25")
            Dim metin As String = f.DataGridView3.Rows(0).Cells(3).Value
            Assert.Contains("BASARIYLA GONDERILDI", Gonder(f, "Label11"))
            Dim giden = Assert.Single(server.Sent)
            Assert.Equal("5551112233", giden.Phone)
            Assert.Equal(f.OzelKarakterTemizle(f.TRKarakterTemizle(metin)), giden.Message)
            Kayitli(giden, "Ogretmenin Cebine", 1)
        Finally
            f.Dispose()
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Form88FreeSmsReachesTheProviderAndIsLogged()
        Dim server = Hazirla()
        Sql(Db3, "INSERT INTO MuhOgrenciDetay (OgrenciNo, Adi, Soyadi, Sinifi, OgrenciCep, VeliCep, VeliAdi) VALUES ('901', 'Ayşe', 'Kaya', '9-A', '05001112233', '05351234567', 'Fatma Kaya')")
        ' Teachers, one without a phone, are listed on load as well.
        Sql(Db3, "INSERT INTO Ogretmenler (OgretmenKodu, Adi, Soyadi, Bransi, VerdigiDers) VALUES ('T1', 'Ayse', 'Kaya', 'Matematik', 0)")
        ' T2 gets no OgretmenTel row, unlike T1.
        Sql(Db3, "INSERT INTO Ogretmenler (OgretmenKodu, Adi, Soyadi, Bransi, VerdigiDers) VALUES ('T2', 'Can', 'Er', 'Fizik', 0)")
        Sql(Db3, "INSERT INTO OgretmenTel (Kod, Telno, AdiSoyadi) VALUES ('T1', '5551112233', 'Ayse Kaya')")
        Dim f As New Form88()
        Try
            f.Show()
            ' Only the student row is ticked, so a single message is expected.
            SatirTikla(f.MuhOgrenciDetayDataGridView, 0)
            f.TextBox1.Text = "Sayın [AdSoyadOgr], yarın ders yok & <etüt> var."
            Tikla(f, "Label35")
            Assert.Contains("BASARIYLA GONDERILDI", Gonder(f, "Label36"))
            Dim giden = Assert.Single(server.Sent)
            Assert.Equal("05001112233", giden.Phone)
            ' Traced: "Sayın" becomes "Sayin", [AdSoyadOgr] becomes "Ayse Kaya" from Ayşe, '&'
            ' becomes |31|, '<' becomes |42|, '>' becomes |44| and "etüt" becomes "etut".
            Assert.Equal("Sayin Ayse Kaya, yarin ders yok |31| |42|etut|44| var.", giden.Message)
            Kayitli(giden, "Ogrencinin Cebine", 1)
        Finally
            f.Dispose()
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub Form88FreeSmsKeepsABackslashAndLosesItsOLetters()
        Dim server = Hazirla()
        Sql(Db3, "INSERT INTO MuhOgrenciDetay (OgrenciNo, Adi, Soyadi, Sinifi, OgrenciCep, VeliCep, VeliAdi) VALUES ('901', 'Özge', 'Kaya', '9-A', '05001112233', '05351234567', 'Fatma Kaya')")
        Dim f As New Form88()
        Try
            f.Show()
            SatirTikla(f.MuhOgrenciDetayDataGridView, 0)
            f.TextBox1.Text = "Sayın [AdSoyadOgr], ödev: C:\notlar"
            Tikla(f, "Label35")
            Assert.Contains("BASARIYLA GONDERILDI", Gonder(f, "Label36"))
            ' Ö and ö become O and o, while the colon and backslash pass through unchanged.
            Assert.Equal("Sayin Ozge Kaya, odev: C:\notlar", Assert.Single(server.Sent).Message)
        Finally
            f.Dispose()
            server.Stop()
        End Try
    End Sub
End Class
