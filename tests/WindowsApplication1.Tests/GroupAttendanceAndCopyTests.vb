Imports System.Data.SqlServerCe
Imports WindowsApplication1
Imports WindowsApplication1.Database3DataSetTableAdapters

Public Class GroupAttendanceAndCopyTests

    ''' <summary>
    ''' Returns the My.Forms collection, whose properties hand out one default instance per form
    ''' type and a new one once that instance is disposed, so the Dispose calls in the Finally
    ''' blocks give later tests fresh forms.
    ''' </summary>
    Private Shared ReadOnly Property Pencere As WindowsApplication1.My.MyProject.MyForms
        Get
            Return WindowsApplication1.My.Forms
        End Get
    End Property

    ''' <summary>
    ''' Opens its own connection to Database3 for each query and returns the first column of the
    ''' first row, which is how the counts and single values below are read.
    ''' </summary>
    Private Shared Function Deger(ByVal sql As String) As Object
        Using con As New SqlCeConnection(Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString)
            con.Open()
            Using cmd As New SqlCeCommand(sql, con)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Answers each message box the code under test shows, and keeps its caption.
    ''' </summary>
    Private Shared Function MesajKapatici(ByVal mesajlar As List(Of String)) As Timer
        Dim t As New Timer With {.Interval = 100}
        ' The tick runs on the UI thread even inside a modal loop that the code under test is
        ' waiting in, so a box can be answered while the click that opened it has not returned;
        ' ToList copies OpenForms first because closing a form changes that collection.
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then mesajlar.Add(f.Text) : f.Close()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        ' Calls the form's handler named name & "_Click" directly, with the form itself as sender
        ' and empty event args.
        f.GetType().GetMethod(name & "_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Group G1 of students O1 and O2 (three group credits each) and its lesson K1 with teacher T1 on the given day,
    ''' in the rows Form102 writes for a new group lesson.
    ''' </summary>
    Private Shared Sub GrupDersi(ByVal gun As Date)
        TestDb.Fresh()
        Call New OgretmenlerTableAdapter().Insert("T1", "Zeynep", "Aksoy", "Fizik", 0)
        Call New GruplarTableAdapter().Insert("Fizik Grubu", "G1")
        For Each o In {({"O1", "Ali", "Kaya"}), ({"O2", "Ayse", "Demir"})}
            Call New GrupAtamaTableAdapter().Insert(o(0), o(1), o(2), "Fizik Grubu", "G1")
            Call New OgrencilerTableAdapter().Insert(o(0), o(1), o(2), "9", 5, Today.AddDays(-1), Today.AddDays(-1), 0, 0, "", "", Today, 3)
            ' One GrupDers and one GrupDersOgrenci row per student, all under lesson code K1 and
            ' lesson number 2; the single teacher row is added after the loop.
            Call New GrupDersTableAdapter().Insert("K1", gun, "", 2, "Fizik", o(0), o(1), o(2), "T1", "Zeynep", "Aksoy", "Fizik Grubu", "G1", "Kuvvet", "GELDI")
            Call New GrupDersOgrenciTableAdapter().Insert("K1", gun, "", 2, "Fizik", "Fizik Grubu", "G1", "25,00", o(0), o(1), o(2), "Kuvvet", "Zeynep", "T1", "Aksoy", "GELDI")
        Next
        Call New GrupDersOgretmenTableAdapter().Insert("K1", gun, "", 2, "Fizik", "Fizik Grubu", "G1", "40,00", "T1", "Zeynep", "Aksoy", "Kuvvet")
    End Sub

    <Fact>
    Public Sub GroupStudentMarkedAbsentInForm4IsInForm87sAbsenceList()
        GrupDersi(Today.AddDays(-1))
        Pencere.Form4.Show()
        Pencere.Form87.Show()
        Dim m As Timer = MesajKapatici(New List(Of String))
        Try
            Pencere.Form4.RadioButton2.Checked = True
            ' With RadioButton2 checked, Label1 fills DataGridView1 with the lesson's two
            ' students, one row each.
            Tikla(Pencere.Form4, "Label1")
            Dim liste = Pencere.Form4.DataGridView1
            Assert.Equal(2, liste.Rows.Count)
            ' The teacher's number and name stand in their own columns.
            Assert.Equal("T1", liste.Rows(0).Cells(5).Value)
            Assert.Equal("Zeynep Aksoy", liste.Rows(0).Cells(6).Value)
            liste.Rows(0).Selected = True
            ' Label3 acts on the selected first row; going by the test's name, it marks that
            ' student absent.
            Tikla(Pencere.Form4, "Label3")

            ' Form87's start date is set seven days back, so yesterday's lesson lies inside the
            ' range that Label10 lists.
            Pencere.Form87.DateTimePicker1.Value = Today.AddDays(-7)
            Tikla(Pencere.Form87, "Label10")
            Assert.Equal(1, Pencere.Form87.DataGridView1.Rows.Count)
            ' Column 4 of Form4's row and column 3 of Form87's row must hold the same value, so
            ' the one absence listed is the student chosen in Form4.
            Assert.Equal(liste.Rows(0).Cells(4).Value, Pencere.Form87.DataGridView1.Rows(0).Cells(3).Value)
            Assert.Equal("Grup Ders", Pencere.Form87.DataGridView1.Rows(0).Cells(5).Value)
        Finally
            ' The timer is stopped before the forms are disposed so no tick runs against them.
            m.Stop()
            Pencere.Form87.Dispose()
            Pencere.Form4.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Form104CopiesTheTickedGroupLessonToTheNextWeek()
        ' Monday of this week: DayOfWeek counts Sunday as 0, so (d + 6) Mod 7 is the number of
        ' days since Monday; on a Sunday it is (0 + 6) Mod 7 = 6, on a Wednesday (3 + 6) Mod 7 =
        ' 2.
        Dim pazartesi As Date = Today.AddDays(-((CInt(Today.DayOfWeek) + 6) Mod 7))
        GrupDersi(pazartesi)
        Pencere.Form5.Kullanici = "Yonetici"
        Dim mesajlar As New List(Of String)
        Dim hata As Exception = Nothing
        ' Label19 must open Form104 and not return until it closes, since this timer is stopped as
        ' soon as the click returns; the tick stops itself once Form104 is visible, clicks Label8,
        ' keeps any exception in hata to be rethrown after cleanup, and closes Form104 so the
        ' click returns.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim f104 = Application.OpenForms.OfType(Of Form104).FirstOrDefault()
                               If f104 Is Nothing OrElse Not f104.Visible Then Return
                               t.Stop()
                               Try
                                   Tikla(f104, "Label8")
                               Catch ex As Exception
                                   hata = ex
                               End Try
                               f104.Close()
                           End Sub
        Pencere.Form102.Show()
        Dim m As Timer = MesajKapatici(mesajlar)
        t.Start()
        Try
            Tikla(Pencere.Form102, "Label19")
        Finally
            t.Stop()
            m.Stop()
            ' Both default instances are disposed so a later test gets new ones.
            Pencere.Form104.Dispose()
            Pencere.Form102.Dispose()
        End Try
        If hata IsNot Nothing Then Throw hata
        ' Exactly one message box appeared, and it had this caption.
        Assert.Equal({"Kopyalama Tamamlandi"}, mesajlar)
        Dim hedef As Date = pazartesi.AddDays(7)
        Dim ds As New Database3DataSet()
        ' The copy falls on the Monday seven days later, with a new lesson code but the same
        ' lesson number 2 and the teacher amount "40,00".
        Assert.Equal(1, New GrupDersOgretmenTableAdapter().IkiTarihArasiGrupDersleri(ds.GrupDersOgretmen, hedef, hedef, "G1"))
        Dim kod As String = ds.GrupDersOgretmen(0).DersKodu
        Assert.NotEqual("K1", kod)
        Assert.Equal(2, ds.GrupDersOgretmen(0).DersNo)
        Assert.Equal("40,00", ds.GrupDersOgretmen(0).Alacagi)
        Assert.Equal(2, New GrupDersTableAdapter().IkiTarihArasiTumDersler(ds.GrupDers, hedef, hedef))
        ' Both student rows carry the new code, plus the teacher and debt copied from K1's rows.
        Assert.All(ds.GrupDers, Sub(r) Assert.Equal(kod, r.DersKodu))
        Assert.Equal(2, New GrupDersOgrenciTableAdapter().IkiTarihArasiGrupOgrencileri(ds.GrupDersOgrenci, hedef, hedef))
        Assert.All(ds.GrupDersOgrenci, Sub(r) Assert.Equal({kod, "T1", "Zeynep", "25,00"}, {r.DersKodu, r.OgretmenNo, r.OgretmenAd, r.Borcu}))
        ' Each student's group credit dropped from 3 to 2 for the copied lesson.
        Assert.Equal(2, CInt(Deger("SELECT COUNT(*) FROM Ogrenciler WHERE GrupHakki = 2")))
    End Sub
End Class
