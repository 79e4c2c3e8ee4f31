Imports System.Data.SqlServerCe
Imports WindowsApplication1
Imports WindowsApplication1.Database3DataSetTableAdapters

''' <summary>
''' Each test starts from TestDb.Fresh, seeds rows through table adapters, drives a form by calling
''' its private handlers, and checks the form's controls or the stored rows.
''' </summary>
Public Class StudentTeacherAndPaymentScreenTests

    ''' <summary>
    ''' Answers each message box the code under test shows with its first button (Yes / OK), and keeps its text.
    ''' </summary>
    Private Shared Function MesajCevapla(ByVal mesajlar As List(Of String)) As Timer
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then
                                       ' Joins the text of every control with the caption, so
                                       ' asserts can search the message body as well as the title.
                                       mesajlar.Add(String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)) & " " & f.Text)
                                       Dim dugme = f.Controls.OfType(Of Button).OrderBy(Function(b) b.Left).FirstOrDefault()
                                       If dugme IsNot Nothing Then dugme.PerformClick() Else f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Private Shared Function Deger(ByVal db As Integer, ByVal sql As String) As Object
        ' 2 picks Database2, 1 picks Database1, and any other number falls back to Database3.
        Dim cs As String = If(db = 2, Global.WindowsApplication1.My.MySettings.Default.Database2ConnectionString, If(db = 1, Global.WindowsApplication1.My.MySettings.Default.Database1ConnectionString, Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString))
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

    <Fact>
    Public Sub Form100ShowsTheStudentsAndTeacherOfTheGroupLessonItIsOpenedFor()
        TestDb.Fresh()
        Dim gun As Date = Today.Date
        Dim ders As New GrupDersTableAdapter()
        Dim ogrenci As New GrupDersOgrenciTableAdapter()
        ' Two students in group lesson K1, one marked GELDI and one GELMEDI, each with a 40.00 fee
        ' row.
        For Each o In {({"101", "Ali", "Kaya", "GELDI"}), ({"102", "Ayse", "Demir", "GELMEDI"})}
            ders.Insert("K1", gun, "09:00", 2, "Matematik", o(0), o(1), o(2), "T1", "Veli", "Yilmaz", "A Grubu", "G1", "Kesirler", o(3))
            ogrenci.Insert("K1", gun, "09:00", 2, "Matematik", "A Grubu", "G1", Format(40D, "#,##0.00"), o(0), o(1), o(2), "Kesirler", "Veli", "T1", "Yilmaz", o(3))
        Next
        ' K2 is another lesson on the same day. The count of 2 shows that Form100 lists only K1.
        ders.Insert("K2", gun, "10:00", 3, "Fizik", "103", "Can", "Ak", "T1", "Veli", "Yilmaz", "B Grubu", "G2", "Hiz", "GELDI")
        ' The teacher's fee of 55.00 is the value IlkUcret must report.
        Call New GrupDersOgretmenTableAdapter().Insert("K1", gun, "09:00", 2, "Matematik", "A Grubu", "G1", Format(55D, "#,##0.00"), "T1", "Veli", "Yilmaz", "Kesirler")

        Dim f As New Form100()
        f.DersKodumuz = "K1"
        f.Show()
        Try
            Assert.Equal(2, f.DataGridView3.Rows.Count)
            Assert.Equal("101", f.DataGridView3.Rows(0).Cells(0).Value)
            Assert.Equal("Ayse", f.DataGridView3.Rows(1).Cells(1).Value)
            Assert.Equal("GELMEDI", f.DataGridView3.Rows(1).Cells(3).Value)
            Assert.Equal(40D, CDec(f.DataGridView3.Rows(0).Cells(4).Value))
            Assert.Equal("T1", f.Label4.Text)
            Assert.Equal("Veli Yilmaz", f.Label15.Text)
            Assert.Equal("A Grubu", f.Label214.Text)
            Assert.Equal("Kesirler", f.TextBox25.Text)
            ' IlkUcret comes from the GrupDersOgretmen fee.
            Assert.Equal(55D, f.IlkUcret)
            Assert.Equal("Derse Kayitli Ogrenci Sayisi : 2", f.Label221.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Form91MakesAnInstalmentPlanAndSavesItForTheStudent()
        TestDb.Fresh()
        Dim f As New Form91()
        f.Label15.Text = "101" : f.Label16.Text = "Ali KAYA" : f.Label17.Text = "5.Sinif" : f.Label40.Text = "Ali" : f.Label41.Text = "KAYA"
        f.Show()
        Dim mesajlar As New List(Of String)
        Dim t As Timer = Nothing
        Try
            ' 1000 with ComboBox1 index 50 and a down payment of 100 leave 900.50, as Label20
            ' confirms.
            f.TextBox1.Text = "1000" : f.ComboBox1.SelectedIndex = 50 : f.TextBox7.Text = "100"
            f.DateTimePicker1.Value = New Date(2027, 1, 20)
            ' Three instalments on day 31 of each month, starting from January 2027.
            f.NumericUpDown1.Value = 3 : f.NumericUpDown2.Value = 31 : f.RadioButton1.Checked = True
            Tikla(f, "Label4")
            ' 900.50 left after the down payment: two instalments rounded down, the rest on the last;
            ' a month shorter than the chosen day falls on its last day.
            Assert.Equal(3, f.DataGridView1.Rows.Count)
            ' 900.50 / 3 = 300.1666…, so the first two are 300.16, and the last is 900.50 − 600.32
            ' = 300.18.
            Assert.Equal({Format(300.16D, "#,##0.00"), Format(300.16D, "#,##0.00"), Format(300.18D, "#,##0.00")}, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(1).Value)).ToArray())
            ' January and March have a 31st. February does not, so it falls on the 28th.
            Assert.Equal({New Date(2027, 1, 31), New Date(2027, 2, 28), New Date(2027, 3, 31)}, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CDate(r.Cells(0).Value)).ToArray())
            Assert.Equal(Format(900.5D, "#,##0.00"), f.Label20.Text)
            Assert.Equal(f.Label20.Text, f.Label36.Text)

            f.TextBox5.Text = "Kurs Plani"
            ' Starts only now, because the plan is built without message boxes and only the save
            ' needs answering. That is why the Finally block checks for Nothing.
            t = MesajCevapla(mesajlar)
            Tikla(f, "Label48")
            ' One row for each instalment of the plan.
            Assert.Equal(3L, CLng(Deger(3, "SELECT COUNT(*) FROM TaksitPlanlari WHERE OgrenciNo = '101' AND PlanAdi = 'Kurs Plani'")))
            ' One row each in TaksitKalanBorclar and TaksitOdemeleri for the student, even with
            ' three instalments.
            Assert.Equal(1L, CLng(Deger(3, "SELECT COUNT(*) FROM TaksitKalanBorclar WHERE OgrenciNo = '101'")))
            Assert.Equal(1L, CLng(Deger(3, "SELECT COUNT(*) FROM TaksitOdemeleri WHERE OgrenciNo = '101'")))
        Finally
            If t IsNot Nothing Then t.Stop()
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Form86SavesAnOtherIncomeAndListsIt()
        TestDb.Fresh()
        WindowsApplication1.My.MyProject.Forms.Form5.Kullanici = "Yonetici"
        Dim mesajlar As New List(Of String)
        Dim f As New Form86()
        f.Show()
        Dim t As Timer = MesajCevapla(mesajlar)
        Try
            f.CheckBox2.Checked = False
            ' The asserts expect 250 with index 50 to be stored as 250.50.
            f.TextBox1.Text = "250" : f.ComboBox1.SelectedIndex = 50 : f.TextBox2.Text = "Kitap Satisi"
            Tikla(f, "Label4")
            Assert.Equal(1L, CLng(Deger(3, "SELECT COUNT(*) FROM DigerGelirler")))
        Finally
            t.Stop()
            f.Dispose()
        End Try
        ' A second, new Form86 loads from the database, so the listed row proves the income was
        ' saved and not only shown.
        Dim g As New Form86()
        g.Show()
        Try
            Assert.Equal(1, g.DataGridView1.Rows.Count)
            ' Trimmed so padding in the stored value does not affect the compare.
            Assert.Equal("Kitap Satisi", Trim(CStr(g.DataGridView1.Rows(0).Cells(3).Value)))
            Assert.Equal(Format(250.5D, "#,##0.00"), CStr(g.DataGridView1.Rows(0).Cells(4).Value))
        Finally
            g.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Form75BuildsTheReminderSmsListForTheDaysLessons()
        TestDb.Fresh()
        ' One lesson today for student 101 at 09:00.
        Call New DerslerTableAdapter().Insert(Today.Date, "101", "T1", "Ali", "KAYA", "Veli", "Yilmaz", "Kesirler", 1, "09:00", "5.Sinif", "A", "", "Matematik")
        ' The detail row carries two phone numbers. The SMS list is expected to use the second,
        ' 05351234567.
        Call New MuhOgrenciDetayTableAdapter().Insert("101", "Ali", "KAYA", "5.Sinif", Nothing, "", "", "", "05001112233", "05351234567", "", "", "", "", "", "", "", "", "", "", "", "", "")
        Dim f As New Form75()
        f.Show()
        Try
            Assert.Equal(1, f.DataGridView2.Rows.Count)
            Assert.Equal("101", Trim(CStr(f.DataGridView2.Rows(0).Cells(1).Value)))
            f.CheckBox7.Checked = True
            ' With CheckBox7 ticked, Label25 builds the SMS list into DataGridView3, one row per
            ' lesson.
            Tikla(f, "Label25")
            Assert.Equal(1, f.DataGridView3.Rows.Count)
            Assert.Equal("05351234567", CStr(f.DataGridView3.Rows(0).Cells(2).Value))
            ' The message text holds the lesson's hour and branch.
            Assert.Contains("09:00 Matematik", CStr(f.DataGridView3.Rows(0).Cells(3).Value))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Form1ShowsTheChosenTeachersAndStudentsWeekWithTheirLessons()
        TestDb.Fresh()
        ' Each week-grid table needs a row for the teacher T1 and the student 101 before Form1 can
        ' draw their weeks.
        For Each a As Object In {New DersKapatmaTableAdapter(), New DersKapatmaOgrTableAdapter()}
            ' 141 values: the code first, then 140 slot values of "a". Insert is called by
            ' reflection, which avoids writing out that many arguments.
            Dim acik(140) As Object
            acik(0) = If(TypeOf a Is DersKapatmaTableAdapter, "T1", "101")
            For k As Integer = 1 To 140 : acik(k) = "a" : Next
            a.GetType().GetMethod("Insert").Invoke(a, acik)
        Next
        ' (DayOfWeek + 6) Mod 7 counts days since Monday, so subtracting it and adding 2 gives
        ' this week's Wednesday. For a Friday, (5 + 6) Mod 7 = 4 and AddDays(-2) lands on
        ' Wednesday. For a Sunday, 6 and AddDays(-4) do the same.
        Dim carsamba As Date = Today.Date.AddDays(2 - ((Today.DayOfWeek + 6) Mod 7))
        ' Hour 2 on that Wednesday, so the lesson lands in row 1 and column 2 of both grids.
        Call New DerslerTableAdapter().Insert(carsamba, "101", "T1", "Ali", "KAYA", "Veli", "Yilmaz", "Kesirler", 2, "10:00", "5.Sinif", "A", "", "Matematik")
        Dim f As New Form1()
        f.Show()
        Try
            ' Wednesday is the third day column; hour 2 is the second row.
            f.OgrtKodu.Text = "T1"
            f.SecilenOgretmeniTabloyaDoldur()
            ' The teacher grid shows the student's name and head count.
            Assert.Equal("Ali KAYA(1 kişi)", Trim(CStr(f.DataGridView.Rows(1).Cells(2).Value)))
            ' The slot an hour earlier stays empty.
            Assert.Equal("", CStr(f.DataGridView.Rows(0).Cells(2).Value))
            f.OgrNumara.Text = "101"
            f.SecilenOgrenciyiTabloyaDoldur()
            ' The student grid shows the branch in the same slot, and Thursday's column beside it
            ' stays empty.
            Assert.Equal("Matematik", Trim(CStr(f.DataGridView1.Rows(1).Cells(2).Value)))
            Assert.Equal("", CStr(f.DataGridView1.Rows(1).Cells(3).Value))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Form6SavesANewTeacherAndStudentWithTheListsFromDatabase2AndRefusesAnEmptyName()
        TestDb.Fresh()
        ' Class and branch lists are read from Database2, so each gets one entry for the form to
        ' offer.
        Call New Database2DataSetTableAdapters.OgrenciSiniflariTableAdapter().Insert("5.Sinif")
        Call New Database2DataSetTableAdapters.BranslarTableAdapter().Insert("Matematik")
        WindowsApplication1.My.MyProject.Forms.Form5.Kullanici = "Yonetici"
        Dim mesajlar As New List(Of String)
        Dim f As New Form6()
        f.Show()
        Dim t As Timer = MesajCevapla(mesajlar)
        Try
            Assert.Equal("5.Sinif", f.ComboBox1.Text)
            Assert.Equal("Matematik", CStr(f.DataGridView3.Rows(0).Cells(1).Value))

            ' An empty first name must be refused.
            f.TextBox4.Text = "T1" : f.TextBox5.Text = "" : f.TextBox6.Text = "yilmaz"
            Tikla(f, "Label227")
            ' The joined messages are printed if the assert fails.
            Assert.True(mesajlar.Any(Function(m) m.Contains("Ogretmen Adi")), String.Join(" # ", mesajlar))
            ' The refused save writes nothing.
            Assert.Equal(0L, CLng(Deger(3, "SELECT COUNT(*) FROM Ogretmenler")))

            f.TextBox5.Text = "veli"
            ' Ticks Matematik as the teacher's branch.
            f.DataGridView3.Rows(0).Cells(0).Value = True
            Tikla(f, "Label227")
            ' The first name comes back capitalized and the branch is the ticked one.
            Assert.Equal("Veli|Matematik", CStr(Deger(3, "SELECT Adi || '|' || Bransi FROM Ogretmenler WHERE OgretmenKodu = 'T1'")))
            ' Saving a teacher also creates the week-grid row.
            Assert.Equal(1L, CLng(Deger(3, "SELECT COUNT(*) FROM DersKapatma")))

            ' Lower-case entries. The class is taken from ComboBox1, which already shows 5.Sinif.
            f.TextBox1.Text = "101" : f.TextBox2.Text = "ali" : f.TextBox3.Text = "kaya" : f.TextBox20.Text = "05351234567"
            Tikla(f, "Label247")
            ' The first name is capitalized and the surname is upper-cased.
            Assert.Equal("Ali|KAYA|5.Sinif", CStr(Deger(3, "SELECT Adi || '|' || Soyadi || '|' || Sinifi FROM Ogrenciler WHERE OgrenciNo = '101'")))
            ' TextBox20 is saved as VeliCep in the student's detail row.
            Assert.Equal("05351234567", CStr(Deger(3, "SELECT VeliCep FROM MuhOgrenciDetay WHERE OgrenciNo = '101'")))
            ' Saving a student also creates the student's week-grid row.
            Assert.Equal(1L, CLng(Deger(3, "SELECT COUNT(*) FROM DersKapatmaOgr WHERE OgrNomuz = '101'")))
        Finally
            t.Stop()
            f.Dispose()
        End Try
    End Sub

End Class
