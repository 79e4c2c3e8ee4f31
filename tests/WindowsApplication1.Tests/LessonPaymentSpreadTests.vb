Imports WindowsApplication1
Imports WindowsApplication1.Database3DataSetTableAdapters

''' <summary>
''' Form47 and Form48 list a student's / a teacher's 1-1 and group lessons, spread the payments over them from the
''' earliest on, and open on the whole span of lessons; Label64 sets that span again and refills the table.
''' </summary>
Public Class LessonPaymentSpreadTests

    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        f.GetType().GetMethod(name & "_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' With a 100 1-1 lesson 40 days back, a 60 group lesson 2 days back and a 120 payment,
    ''' spreading from the earliest leaves 0 on the 1-1 lesson and 60 - 20 = 40 on the group lesson.
    ''' The grid lists the group row first, and column 7 holds what is still owed.
    ''' </summary>
    Private Shared Sub DersTablosu(ByVal tablo As DataGridView, ByVal kalanlar As Label, ByVal genelKalan As Label)
        ' Exactly two rows means the grid shows no extra empty row.
        Assert.Equal(2, tablo.Rows.Count)
        Assert.Equal("Grup", CStr(tablo.Rows(0).Cells(1).Value))
        Assert.Equal(Format(40D, "#,##0.00"), CStr(tablo.Rows(0).Cells(7).Value))
        Assert.Equal("1-1", CStr(tablo.Rows(1).Cells(1).Value))
        Assert.Equal(Format(0D, "#,##0.00"), CStr(tablo.Rows(1).Cells(7).Value))
        Assert.Equal(Format(40D, "#,##0.00"), kalanlar.Text)
        Assert.Equal(Format(40D, "#,##0.00"), genelKalan.Text)
    End Sub

    <Fact>
    Public Sub Form47ShowsAStudentsLessonsWithThePaymentsSpreadFromTheEarliest()
        TestDb.Fresh()
        Call New MuhDersOgrenciTableAdapter().Insert("S1", "T1", "Veli", "Yilmaz", Today.Date.AddDays(-40), 1, "Kesirler", Format(100D, "#,##0.00"), "GELDI", "Matematik", "D")
        Call New GrupDersOgrenciTableAdapter().Insert("G1-1", Today.Date.AddDays(-2), "09:00", 2, "Fizik", "Grup A", "G1", Format(60D, "#,##0.00"), "S1", "Ali", "Can", "Kuvvet", "Ayse", "T2", "Kaya", "GELDI")
        ' The single payment of 120 exceeds the 100 owed on the earlier lesson by 20.
        Call New MuhOgrenciOdemeTableAdapter().Insert("S1", Today.Date, Format(120D, "#,##0.00"), 1, "Anne", "Kurum", "", "NAKIT", "Ali", "Can", "9-A")
        Dim f As New Form47()
        ' The student number is set before Show, as the table is checked right after showing.
        f.OgrenciNomuz = "S1"
        f.Show()
        Try
            DersTablosu(f.DataGridView1, f.Label24, f.Label45)
            ' Label64 refills the same grid, and the checks repeat unchanged, so the refill must
            ' not add rows or apply the payment twice.
            Tikla(f, "Label64")
            DersTablosu(f.DataGridView1, f.Label24, f.Label45)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Form48ShowsATeachersLessonsWithThePaymentsSpreadFromTheEarliest()
        TestDb.Fresh()
        ' The teacher side uses the same 100 / 60 / 120 figures, so the same 40 remains.
        Call New MuhDersOgretmenTableAdapter().Insert("S1", "T1", "Ali", "Can", Today.Date.AddDays(-40), 1, "Kesirler", Format(100D, "#,##0.00"), "GELDI", "9-A")
        Call New GrupDersOgretmenTableAdapter().Insert("G1-1", Today.Date.AddDays(-2), "09:00", 2, "Matematik", "Grup A", "G1", Format(60D, "#,##0.00"), "T1", "Veli", "Yilmaz", "Kumeler")
        Call New MuhOgretmenOdemeTableAdapter().Insert("T1", Today.Date, Format(120D, "#,##0.00"), 1, "Kurum", "Veli", "")
        Dim f As New Form48()
        f.OgretmenNomuz = "T1"
        f.Show()
        Try
            DersTablosu(f.DataGridView1, f.Label24, f.Label45)
            Tikla(f, "Label64")
            DersTablosu(f.DataGridView1, f.Label24, f.Label45)
        Finally
            f.Dispose()
        End Try
    End Sub
End Class
