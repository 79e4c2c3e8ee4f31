Imports WindowsApplication1
Imports WindowsApplication1.Database3DataSetTableAdapters

Public Class PartFGTests

    <Fact>
    Public Sub Form100ShowsTheStudentsAndTeacherOfTheGroupLessonItIsOpenedFor()
        TestDb.Fresh()
        Dim gun As Date = Today.Date
        Dim ders As New GrupDersTableAdapter()
        Dim ogrenci As New GrupDersOgrenciTableAdapter()
        For Each o In {({"101", "Ali", "Kaya", "GELDI"}), ({"102", "Ayse", "Demir", "GELMEDI"})}
            ders.Insert("K1", gun, "09:00", 2, "Matematik", o(0), o(1), o(2), "T1", "Veli", "Yilmaz", "A Grubu", "G1", "Kesirler", o(3))
            ogrenci.Insert("K1", gun, "09:00", 2, "Matematik", "A Grubu", "G1", Format(40D, "#,##0.00"), o(0), o(1), o(2), "Kesirler", "T1", "Veli", "Yilmaz", o(3))
        Next
        ders.Insert("K2", gun, "10:00", 3, "Fizik", "103", "Can", "Ak", "T1", "Veli", "Yilmaz", "B Grubu", "G2", "Hiz", "GELDI")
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
            Assert.Equal(55D, f.IlkUcret)
            Assert.Equal("Derse Kayitli Ogrenci Sayisi : 2", f.Label221.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

End Class
