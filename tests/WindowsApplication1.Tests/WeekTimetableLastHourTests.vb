Imports WindowsApplication1
Imports WindowsApplication1.Database3DataSetTableAdapters

Public Class WeekTimetableLastHourTests
    <Fact>
    Public Sub Form1ShowsTheLessonsOfTheLastHour()
        TestDb.Fresh()
        LessonStudentTests.Kayitlar()
        ' DayOfWeek runs from Sunday = 0 to Saturday = 6, and (d + 6) Mod 7 turns it into Monday =
        ' 0 through Sunday = 6. Adding 6 minus that value reaches this week's Sunday. For a
        ' Wednesday, (3 + 6) Mod 7 = 2, so 4 days are added; for a Sunday, 0 days are added.
        Dim pazar As Date = Today.Date.AddDays(6 - (Today.DayOfWeek + 6) Mod 7)
        ' Both tables get the same code, date and 14:30 hour. Row 2 of each grid is expected to
        ' show this lesson, and Label18 is expected to sit 28 pixels below Label16.
        Call New GrupDersTableAdapter().Insert("K1", pazar, "14:30", 3, "Matematik", "701", "Ayse", "YILMAZ", "T1", "Mehmet", "DEMIR", "A Grubu", "G1", "Kesirler", "GELDI")
        Call New GrupDersOgretmenTableAdapter().Insert("K1", pazar, "14:30", 3, "Matematik", "A Grubu", "G1", "55.00", "T1", "Mehmet", "DEMIR", "Kesirler")
        Dim f1 = LessonStudentTests.Form1Hazir()
        Try
            LessonStudentTests.DersYaz(f1, 2, 0)
            LessonStudentTests.DersYaz(f1, 2, 2)
            Assert.Equal("Ayse YILMAZ(1 kişi)", f1.DataGridView.Rows(2).Cells(0).Value)
            Assert.Equal("Ayse YILMAZ(1 kişi)", f1.DataGridView.Rows(2).Cells(2).Value)
            Assert.Equal("A Grubu", f1.DataGridView.Rows(2).Cells(6).Value)
            Assert.Equal("Matematik", f1.DataGridView1.Rows(2).Cells(0).Value)
            Assert.Equal("Matematik", f1.DataGridView1.Rows(2).Cells(2).Value)
            Assert.Equal("A Grubu - Matematik", f1.DataGridView1.Rows(2).Cells(6).Value)
            Assert.Equal(f1.Label16.Top + 28, f1.Label18.Top)
        Finally
            f1.Dispose()
        End Try
    End Sub
End Class
