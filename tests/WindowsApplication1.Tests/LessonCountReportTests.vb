Imports WindowsApplication1
Imports WindowsApplication1.Database3DataSetTableAdapters

Public Class LessonCountReportTests

    <Fact>
    Public Sub Form70FromTheReportsMenuCountsEachStudentsOneToOneLessonsPerTeacherInExcel()
        ' TestDb.Fresh gives back the directory of the new database, and the Excel file the report
        ' writes is looked for there afterwards.
        Dim dir As String = TestDb.Fresh()
        Dim gun As Date = Today.Date
        Call New OgretmenlerTableAdapter().Insert("T1", "Ayse", "Kaya", "Matematik", 0)
        Call New OgretmenlerTableAdapter().Insert("T2", "Can", "Uz", "Fizik", 0)
        Call New OgrencilerTableAdapter().Insert("101", "Ali", "Ak", "9-A", 10, gun, gun, 0, 5, "", "", gun, 0)
        Call New OgrencilerTableAdapter().Insert("102", "Veli", "Kara", "10-B", 10, gun, gun, 0, 5, "", "", gun, 0)
        ' Student 103 is stored only in Database1's SilinenOgrenciler, yet row 12 below still
        ' expects it in the report.
        Call New Database1DataSetTableAdapters.SilinenOgrencilerTableAdapter().Insert("103", "Eski", "Ogr", "11-C", gun, 0, gun, gun, 0, 5, 0, gun, "", "")
        Dim dersler As New DerslerTableAdapter()
        ' In the range set below (gun-7 to gun), 101 has two lessons with T1 and one with T2,
        ' giving totals 3 / 2 / 1. 102 has one lesson with T1. 103 has one lesson with T2.
        dersler.Insert(gun, "101", "T1", "Ali", "Ak", "Ayse", "Kaya", "Konu", 1, "09:00", "9-A", "D1", "Geldi", "Matematik")
        dersler.Insert(gun, "101", "T1", "Ali", "Ak", "Ayse", "Kaya", "Konu", 2, "10:00", "9-A", "D1", "Geldi", "Matematik")
        dersler.Insert(gun, "102", "T1", "Veli", "Kara", "Ayse", "Kaya", "Konu", 3, "11:00", "10-B", "D1", "Geldi", "Matematik")
        dersler.Insert(gun, "101", "T2", "Ali", "Ak", "Can", "Uz", "Konu", 1, "09:00", "9-A", "D2", "Geldi", "Fizik")
        dersler.Insert(gun, "103", "T2", "Eski", "Ogr", "Can", "Uz", "Konu", 2, "10:00", "11-C", "D2", "Geldi", "Fizik")
        ' This lesson lies 40 days back, outside the 7-day range, so 102 shows no T2 count (row 11
        ' ends in "").
        dersler.Insert(gun.AddDays(-40), "102", "T2", "Veli", "Kara", "Can", "Uz", "Konu", 1, "09:00", "10-B", "D2", "Geldi", "Fizik")
        ' A group lesson is not a 1-1 lesson and stays out of the table.
        Call New GrupDersTableAdapter().Insert("G1", gun, "12:00", 4, "Fizik", "102", "Veli", "Kara", "T2", "Can", "Uz", "Grup", "G1", "Konu", "Geldi")

        Dim pencere = WindowsApplication1.My.MyProject.Forms
        pencere.Form5.Kullanici = "Yonetici"
        Dim hata As Exception = Nothing
        ' The test expects Form10's Label1_Click not to return while Form70 is open. So Form70 is
        ' driven from this timer, whose ticks run inside that form's message loop.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.OfType(Of Form70)().FirstOrDefault(Function(a) a.Visible)
                               If f Is Nothing Then Exit Sub
                               ' The timer is stopped before any work, so the report clicks, which
                               ' pump messages, cannot re-enter this handler.
                               t.Stop()
                               Try
                                   f.DateTimePicker1.Value = gun.AddDays(-7)
                                   f.DateTimePicker2.Value = gun
                                   ' A second report in the same window counts the same lessons again from zero.
                                   For k As Integer = 1 To 2
                                       ' Running the report twice must give the same cells, so
                                       ' each run has to start its counts from zero.
                                       f.GetType().GetMethod("Label1_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
                                   Next
                               Catch ex As Exception
                                   ' The error is kept rather than thrown inside the tick, and
                                   ' rethrown at the end once the forms are disposed.
                                   hata = ex
                               End Try
                               ' Closing Form70 lets the blocked Label1_Click call below return.
                               f.Close()
                           End Sub
        pencere.Form10.Show()
        t.Start()
        Try
            pencere.Form10.GetType().GetMethod("Label1_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(pencere.Form10, {pencere.Form10, EventArgs.Empty})
        Finally
            t.Dispose()
            ' The default instances are disposed so that a later test gets new ones.
            pencere.Form70.Dispose()
            pencere.Form10.Dispose()
        End Try
        If hata IsNot Nothing Then Throw hata

        ' The saved workbook is opened through late-bound Excel COM automation, so Excel must be
        ' installed.
        Dim exapp As Object = CreateObject("Excel.Application")
        exapp.Workbooks.Open(Path.Combine(dir, "Kitap2.xlsx"))
        Try
            ' Row 9 holds the teacher names from column 5 on. Rows 10 to 12 hold number, name,
            ' class, total, then one count per teacher.
            Assert.Equal("Ayse Kaya", exapp.Cells(9, 5).Value)
            Assert.Equal("Can Uz", exapp.Cells(9, 6).Value)
            Assert.Equal({"101", "Ali Ak", "9-A", "3", "2", "1"}, Enumerable.Range(1, 6).Select(Function(c) Trim(CStr(exapp.Cells(10, c).Value))).ToArray())
            Assert.Equal({"102", "Veli Kara", "10-B", "1", "1", ""}, Enumerable.Range(1, 6).Select(Function(c) Trim(CStr(exapp.Cells(11, c).Value))).ToArray())
            Assert.Equal({"103", "Eski Ogr", "11-C", "1", "", "1"}, Enumerable.Range(1, 6).Select(Function(c) Trim(CStr(exapp.Cells(12, c).Value))).ToArray())
            ' Row 7 holds the column totals: 3 + 1 + 1 = 5 lessons, of which 2 + 1 = 3 are with T1
            ' and 1 + 1 = 2 are with T2.
            Assert.Equal({"5", "3", "2"}, Enumerable.Range(4, 3).Select(Function(c) Trim(CStr(exapp.Cells(7, c).Value))).ToArray())
            ' 60 is T1's 3 of the 5 counted lessons, formatted with two decimals after "% ".
            Assert.Equal("% " & Format(60, "0.00"), exapp.Cells(8, 5).Value)
        Finally
            ' Quit is in Finally so Excel does not stay running when an assertion fails.
            exapp.Quit()
        End Try
    End Sub
End Class
