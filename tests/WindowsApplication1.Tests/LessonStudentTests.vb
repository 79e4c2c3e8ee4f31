Imports System.Data.SqlServerCe
Imports WindowsApplication1
Imports WindowsApplication1.Database3DataSetTableAdapters

Public Class LessonStudentTests
    ''' <summary>
    ''' Answers each message box the code under test shows with its first button, and keeps its text.
    ''' </summary>
    Private Shared Function MesajKapatici(ByVal mesajlar As List(Of String)) As Timer
        ' Every 100 ms each open message box has the text of its controls and its caption added to
        ' mesajlar. Then its leftmost button is clicked, or the box is closed if it has no button.
        ' The caller disposes the timer through Using.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' The open forms are copied with ToList because clicking or closing
                               ' a box changes Application.OpenForms while it is being looped
                               ' over.
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then
                                       mesajlar.Add(String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)) & " " & f.Text)
                                       Dim dugme = f.Controls.OfType(Of Button).OrderBy(Function(b) b.Left).FirstOrDefault()
                                       If dugme IsNot Nothing Then dugme.PerformClick() Else f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Private Shared Function Deger(ByVal sql As String, Optional ByVal veritabani As Integer = 3) As Object
        ' 1 picks Database1 and 2 picks Database2. Any other value, including the default 3, picks
        ' Database3.
        Dim cs As String = If(veritabani = 1, Global.WindowsApplication1.My.MySettings.Default.Database1ConnectionString, If(veritabani = 2, Global.WindowsApplication1.My.MySettings.Default.Database2ConnectionString, Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString))
        Using con As New SqlCeConnection(cs)
            con.Open()
            Using cmd As New SqlCeCommand(sql, con)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        f.GetType().GetMethod(name & "_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Drives a dialog that the code under test opens with ShowDialog: once a form of type T is open, drive runs
    ''' on it one time.
    ''' </summary>
    Private Shared Function Modal(Of T As Form)(ByVal drive As Action(Of T)) As Timer
        ' The caller must start this timer before the call that opens the dialog and dispose it
        ' afterwards. Since ShowDialog blocks that call, drive runs from a tick inside the
        ' dialog's own message loop.
        Dim zaman As New Timer With {.Interval = 100}
        Dim yapildi As Boolean = False
        AddHandler zaman.Tick, Sub()
                                   ' The yapildi flag and Stop keep drive to a single run, even
                                   ' when drive itself pumps messages and more ticks arrive.
                                   If yapildi Then Return
                                   Dim f As T = Application.OpenForms.OfType(Of T).FirstOrDefault()
                                   ' A form that is in OpenForms but not yet visible is skipped
                                   ' until a later tick.
                                   If f Is Nothing OrElse Not f.Visible Then Return
                                   yapildi = True
                                   zaman.Stop()
                                   drive(f)
                               End Sub
        zaman.Start()
        Return zaman
    End Function

    Private Shared Sub Hucre(ByVal f As Form, ByVal g As DataGridView, ByVal satir As Integer, ByVal sutun As Integer)
        ' CurrentCell is set before the handler runs, so the grid's current cell matches the
        ' clicked row and column. The handler name is built from g.Name, so it must match the
        ' grid's field name.
        g.CurrentCell = g.Rows(satir).Cells(sutun)
        f.GetType().GetMethod(g.Name & "_CellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {g, New DataGridViewCellEventArgs(sutun, satir)})
    End Sub

    ''' <summary>Double-clicks the student numbered no in Form39's list.</summary>
    Private Shared Sub OgrenciSec(ByVal f39 As Form39, ByVal no As String)
        ' c.Value & "" turns an empty cell into "" before Trim. First throws when no row holds the
        ' number.
        Dim satir = f39.OgrencilerDataGridView.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells.Cast(Of DataGridViewCell).Any(Function(c) Trim(CStr(c.Value & "")) = no)).Index
        f39.OgrencilerDataGridView.CurrentCell = f39.OgrencilerDataGridView.Rows(satir).Cells(0)
        ' Unlike Hucre, this handler gets the form, not the grid, as sender, and always column 0.
        f39.GetType().GetMethod("OgrencilerDataGridView_CellDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f39, {f39, New DataGridViewCellEventArgs(0, satir)})
    End Sub

    ''' <summary>
    ''' Two students (701 Ayse, 702 Ali; 10 lessons and 5 group lessons left) and a teacher (T1, Matematik, 1-1 fees
    ''' 100 / 60, group fee 40) as the registration screen leaves them, with no closed hours; accounting "Muh1".
    ''' </summary>
    Friend Shared Sub Kayitlar()
        ' Each of the 140 generated column names n1n..n140n and m1m..m140m gets the same literal
        ' 'a'. These fill one DersKapatmaOgr row per student and one DersKapatma row for T1.
        Dim n As New List(Of String), m As New List(Of String), a As New List(Of String)
        For i As Integer = 1 To 140
            n.Add("n" & i & "n") : m.Add("m" & i & "m") : a.Add("'a'")
        Next
        For Each o In {({"701", "Ayse", "YILMAZ"}), ({"702", "Ali", "KAYA"})}
            Deger("INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi, Sinifi, DersHakki, AldigiDers, IleriTarihDersSiniri, OdemeTuru, GrupHakki) VALUES ('" & o(0) & "', '" & o(1) & "', '" & o(2) & "', '9-A', 10, 0, 0, 'H', 5)")
            Deger("INSERT INTO DersKapatmaOgr (OgrNomuz, " & String.Join(", ", n) & ") VALUES ('" & o(0) & "', " & String.Join(", ", a) & ")")
        Next
        Deger("INSERT INTO Ogretmenler (OgretmenKodu, Adi, Soyadi, Bransi, VerdigiDers) VALUES ('T1', 'Mehmet', 'DEMIR', 'Matematik', 0)")
        Deger("INSERT INTO DersKapatma (OgretmenKodu, " & String.Join(", ", m) & ") VALUES ('T1', " & String.Join(", ", a) & ")")
        ' The fees are stored as text: 100 and 60 for a 1-1 lesson, 40 and 0 for a group lesson.
        ' Borcu 100.00, Alacagi 60.00 and the 40.00 group debt are asserted against these values
        ' later.
        Deger("INSERT INTO MuhOgretmenUcretleri (OgretmenNo, KurumaGelen, OgretmeneVerilecek, GRPKurumaGelen, GRPOgretmeneVerilecek) VALUES ('T1', '100', '60', '40', '0')")
        Using con As New SqlCeConnection(Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString)
            con.Open()
            ' One parameter sets all three dates on every student row to 2000-01-01.
            Using cmd As New SqlCeCommand("UPDATE Ogrenciler SET CezaBaslangic = @t, CezaBitis = @t, KayitTarihi = @t", con)
                cmd.Parameters.Add(New SqlCeParameter With {.ParameterName = "@t", .Value = New Date(2000, 1, 1)})
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' This setting is in Database2, hence the second argument to Deger.
        Deger("UPDATE Bilgiler SET Bilgi = 'Muh1' WHERE BilgiKodu = 8", 2)
        WindowsApplication1.My.MyProject.Forms.Form5.Kullanici = "Yonetici"
    End Sub

    ''' <summary>Form1 shown, student 701 chosen through Form39 and the teacher through Form85.</summary>
    Friend Shared Function Form1Hazir() As Form1
        ' Form1, Form39 and Form85 are My.Forms default instances, so they are shared across the
        ' tests in this class until disposed.
        Dim f1 As Form1 = WindowsApplication1.My.MyProject.Forms.Form1
        f1.Show()
        Dim f39 As Form39 = WindowsApplication1.My.MyProject.Forms.Form39
        f39.Label2.Text = "1"
        f39.Show()
        OgrenciSec(f39, "701")
        ' The search text "dem" is the start of the teacher surname DEMIR seeded in Kayitlar.
        ' Label143 opens Form85 as a dialog, and the timer fills it and clicks Label6.
        Using t = Modal(Of Form85)(Sub(f85)
                                       f85.TextBox1.Text = "dem"
                                       Tikla(f85, "Label6")
                                   End Sub)
            Tikla(f1, "Label143")
        End Using
        Return f1
    End Function

    ''' <summary>Writes a 1-1 lesson at the clicked free cell of Form1's teacher grid through YeniDersYazForm.</summary>
    Friend Shared Sub DersYaz(ByVal f1 As Form1, ByVal satir As Integer, ByVal sutun As Integer)
        ' Clicking a free cell opens YeniDersYazForm. The topic is typed in lower case, yet the
        ' test below finds Konu = 'Kesirler' in Dersler.
        Using t = Modal(Of YeniDersYazForm)(Sub(y)
                                                y.ComboBox1.Text = "kesirler"
                                                Tikla(y, "Label5")
                                            End Sub)
            Hucre(f1, f1.DataGridView, satir, sutun)
        End Using
    End Sub

    <Fact>
    Public Sub Form3AddsTheShownStudentToTheTeachersLesson()
        TestDb.Fresh()
        Kayitlar()
        Dim f1 = Form1Hazir()
        Try
            ' The lesson is written in column 2, and the check below looks for it as DersNo = 2.
            ' The copy test does the same with column 1 and DersNo = 1.
            DersYaz(f1, 1, 2)
            Dim f39 As Form39 = WindowsApplication1.My.MyProject.Forms.Form39
            f39.Label2.Text = "1"
            f39.Show()
            OgrenciSec(f39, "702")
            Dim ucret As String = ""
            Using t = Modal(Of Form3)(Sub(f3)
                                          ucret = f3.TextBox4.Text & "," & f3.ComboBox4.Text
                                          Tikla(f3, "Label25")
                                      End Sub)
                ' The same cell now holds a lesson, so clicking it opens Form3 for adding the
                ' student shown by Form39 (702). Label25 confirms the addition.
                Hucre(f1, f1.DataGridView, 1, 2)
            End Using
            ' The fee read from Form3 must match the KurumaGelen value 100 seeded in Kayitlar.
            Assert.Equal("100,00", ucret)
            Assert.Equal("T1", Deger("SELECT OgretmenNo FROM Dersler WHERE OgrenciNo = '702' AND DersNo = 2 AND Konu = 'Kesirler'"))
            Assert.Equal("100.00", Deger("SELECT Borcu FROM MuhDersOgrenci WHERE OgrenciNo = '702'"))
            Assert.Equal("60.00", Deger("SELECT Alacagi FROM MuhDersOgretmen WHERE OgrenciNo = '702'"))
            ' 702's DersHakki drops from the seeded 10 to 9 for its one lesson.
            Assert.Equal(9L, CLng(Deger("SELECT DersHakki FROM Ogrenciler WHERE OgrenciNo = '702'")))
            ' VerdigiDers goes from 0 to 2: one for 701's lesson written by DersYaz and one for
            ' 702 joining it.
            Assert.Equal(2L, CLng(Deger("SELECT VerdigiDers FROM Ogretmenler WHERE OgretmenKodu = 'T1'")))
            ' The history table is in Database1, hence the second argument.
            Assert.Equal(1L, CLng(Deger("SELECT COUNT(*) FROM IslemGecmisiOgrenciYeni WHERE OgrenciNo = '702'", 1)))
            Assert.Equal("Matematik", f1.DataGridView1.Rows(1).Cells(2).Value)
        Finally
            f1.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Form40CopiesTheStudentsCheckedWeekForward()
        TestDb.Fresh()
        Kayitlar()
        Dim f1 = Form1Hazir()
        Try
            DersYaz(f1, 0, 1)
            Dim mesajlar As New List(Of String)
            ' The message closer and the Form40 driver both run while Label137 blocks on the
            ' Form40 dialog. The confirmation message is then found in mesajlar.
            Using m = MesajKapatici(mesajlar)
                Using t = Modal(Of Form40)(Sub(f40)
                                               ' With 2 copies, 701 ends up with the original
                                               ' lesson plus two copied ones, hence the counts of 3
                                               ' below. DersHakki goes from 10 to 7.
                                               f40.NumericUpDown1.Value = 2
                                               Tikla(f40, "Label37")
                                               Tikla(f40, "Label36")
                                           End Sub)
                    Tikla(f1, "Label137")
                End Using
            End Using
            Assert.Contains(mesajlar, Function(x) x.Contains("Kopyalama Tamamlandi"))
            Assert.Equal(3L, CLng(Deger("SELECT COUNT(*) FROM Dersler WHERE OgrenciNo = '701' AND OgretmenNo = 'T1' AND DersNo = 1")))
            Assert.Equal(3L, CLng(Deger("SELECT COUNT(*) FROM MuhDersOgrenci WHERE OgrenciNo = '701' AND Borcu = '100.00'")))
            Assert.Equal(3L, CLng(Deger("SELECT COUNT(*) FROM MuhDersOgretmen WHERE OgretmenNo = 'T1' AND Alacagi = '60.00'")))
            Assert.Equal(7L, CLng(Deger("SELECT DersHakki FROM Ogrenciler WHERE OgrenciNo = '701'")))
            ' Form1's own label must show the same remaining 7 as the database.
            Assert.Equal("7", f1.OgrKalanDersHakki.Text)
        Finally
            f1.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Form100AddsAStudentToTheGroupLessonThroughForm39()
        TestDb.Fresh()
        Kayitlar()
        Dim gun As Date = Today.Date
        Call New GrupDersTableAdapter().Insert("K1", gun, "09:00", 2, "Matematik", "701", "Ayse", "YILMAZ", "T1", "Mehmet", "DEMIR", "A Grubu", "G1", "Kesirler", "GELDI")
        ' The seeded student fee of 40.00 is also the GRPKurumaGelen value from Kayitlar, so the
        ' 40.00 asserted for 702 agrees with both. The teacher row gets 55.00.
        Call New GrupDersOgrenciTableAdapter().Insert("K1", gun, "09:00", 2, "Matematik", "A Grubu", "G1", "40.00", "701", "Ayse", "YILMAZ", "Kesirler", "Mehmet", "T1", "DEMIR", "GELDI")
        Call New GrupDersOgretmenTableAdapter().Insert("K1", gun, "09:00", 2, "Matematik", "A Grubu", "G1", "55.00", "T1", "Mehmet", "DEMIR", "Kesirler")
        Dim f100 As Form100 = WindowsApplication1.My.MyProject.Forms.Form100
        f100.DersKodumuz = "K1"
        ' These labels and DersKodumuz are set before Show.
        f100.Label19.Text = "2"
        f100.Label20.Text = "Form1"
        f100.Show()
        Dim mesajlar As New List(Of String)
        Try
            Using m = MesajKapatici(mesajlar)
                ' Label25 opens Form39 as a dialog. Picking 702 there adds that student, and the
                ' success message is collected by the message closer.
                Using t = Modal(Of Form39)(Sub(f39) OgrenciSec(f39, "702"))
                    Tikla(f100, "Label25")
                End Using
            End Using
            Assert.Contains(mesajlar, Function(x) x.Contains("Ogrenci Ekleme Basarili"))
            Assert.Equal("Kesirler", Deger("SELECT Konu FROM GrupDers WHERE DersKodu = 'K1' AND OgrenciNo = '702'"))
            Assert.Equal("40.00", Deger("SELECT Borcu FROM GrupDersOgrenci WHERE DersKodu = 'K1' AND OgrenciNo = '702'"))
            ' Two rows means 701 from the seed plus the newly added 702.
            Assert.Equal(2, f100.DataGridView3.Rows.Count)
            Assert.Equal("Derse Kayitli Ogrenci Sayisi : 2", f100.Label221.Text)
        Finally
            f100.Dispose()
            ' Form1's default instance is disposed too, so the next test gets a new one.
            WindowsApplication1.My.MyProject.Forms.Form1.Dispose()
        End Try
    End Sub
End Class
