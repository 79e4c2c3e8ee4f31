Imports System.Data.SqlServerCe
Imports System.Reflection
Imports WindowsApplication1
Imports WindowsApplication1.Database3DataSetTableAdapters

Public Class GroupLessonScreenTests

    ''' <summary>Picks a cell as a click does: the grid's current cell moves, then its CellClick is raised.</summary>
    Private Shared Sub Tikla(ByVal g As DataGridView, ByVal satir As Integer, ByVal sutun As Integer)
        g.CurrentCell = g.Rows(satir).Cells(sutun)
        ' OnCellClick is protected, so it is invoked through reflection; DataGridViewCellEventArgs
        ' takes the column first, then the row.
        g.GetType().GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(sutun, satir)})
    End Sub

    <Fact>
    Public Sub GroupLessonFollowsThePickedGroupTeacherAndLesson()
        TestDb.Fresh()
        WindowsApplication1.My.Forms.Form5.Kullanici = "Yonetici"
        ' Slot 0 takes each teacher's code and the other 140 slots hold "a"; Insert is called
        ' through reflection so the whole array can be passed as its argument list.
        Dim acik As New List(Of Object) From {""}
        acik.AddRange(Enumerable.Repeat("a", 140))
        For Each o In {({"T1", "Zeynep", "Aksoy", "Fizik", "25.00", "15.00"}), ({"T2", "Mehmet", "Yilmaz", "Matematik", "35.00", "22.50"})}
            Call New OgretmenlerTableAdapter().Insert(o(0), o(1), o(2), o(3), 0)
            acik(0) = o(0)
            GetType(DersKapatmaTableAdapter).GetMethod("Insert").Invoke(New DersKapatmaTableAdapter(), acik.ToArray())
            ' The last two amounts are the group ones: the picked teacher's o(4) becomes each
            ' student's Borcu and o(5) the teacher's Alacagi in the asserts below.
            Call New MuhOgretmenUcretleriTableAdapter().Insert(o(0), "30.00", "20.00", o(4), o(5))
        Next
        ' Only T2 has the second branch Geometri, so picking T2 lists two entries in ComboBox2.
        Call New Database1DataSetTableAdapters.YanBranslarTableAdapter().Insert("T2", "Geometri")
        Call New GruplarTableAdapter().Insert("Mat Grubu", "G1")
        Call New GruplarTableAdapter().Insert("Fizik Grubu", "G2")
        For Each o In {({"O1", "Ali", "G1", "Mat Grubu"}), ({"O2", "Ayse", "G1", "Mat Grubu"}), ({"O3", "Can", "G2", "Fizik Grubu"})}
            Call New GrupAtamaTableAdapter().Insert(o(0), o(1), "Kaya", o(3), o(2))
            Call New OgrencilerTableAdapter().Insert(o(0), o(1), "Kaya", "9", 5, Today.AddDays(-1), Today.AddDays(-1), 0, 0, "", "", Today, 3)
        Next
        Dim m As New Timer With {.Interval = 100}
        AddHandler m.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   ' Each message box is answered with its leftmost button.
                                   If f.GetType().Name.Contains("MessageBox") Then f.Controls.OfType(Of Button).OrderBy(Function(b) b.Left).First().PerformClick()
                               Next
                           End Sub
        Dim f102 As New Form102()
        Dim con As New SqlCeConnection(Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString)
        con.Open()
        Dim Deger = Function(sql As String) New SqlCeCommand(sql, con).ExecuteScalar()
        m.Start()
        Try
            f102.Show()
            Assert.Equal({"Fizik"}, f102.ComboBox2.Items.Cast(Of String)())
            ' The second group and teacher, then the first again: each lesson takes the picked ones.
            For Each secim In {({1, 1, 1, "G2", "T2", "Matematik", "35.00", "22.50", "Mehmet"}), ({0, 2, 2, "G1", "T1", "Fizik", "25.00", "15.00", "Zeynep"})}
                Tikla(f102.GruplarDataGridView, secim(0), 0)
                Assert.Equal(secim(3), f102.Label218.Text)
                Tikla(f102.OgretmenlerDataGridView, secim(0), 1)
                If secim(0) = 1 Then Assert.Equal({"Matematik", "Geometri"}, f102.ComboBox2.Items.Cast(Of String)())
                f102.TextBox25.Text = "Konu"
                Tikla(f102.DataGridView1, secim(1), 2)
                ' DersNo is the lesson grid row plus one.
                Dim kosul As String = " WHERE DersNo = " & secim(1) + 1 & " AND GrupKodu = '" & secim(3) & "' AND DersAdi = '" & secim(5) & "'"
                Assert.Equal(secim(2), CInt(Deger("SELECT COUNT(*) FROM GrupDers" & kosul & " AND OgretmenNo = '" & secim(4) & "'")))
                Assert.Equal(secim(2), CInt(Deger("SELECT COUNT(*) FROM GrupDersOgrenci" & kosul & " AND OgretmenNo = '" & secim(4) & "' AND Borcu = '" & secim(6) & "'")))
                Assert.Equal(secim(7), Deger("SELECT Alacagi FROM GrupDersOgretmen" & kosul & " AND OgretmenKodu = '" & secim(4) & "' AND OgretmenAd = '" & secim(8) & "'"))
            Next
            ' One G2 row and two G1 rows make 3, so neither pick wrote its lesson twice.
            Assert.Equal(3, CInt(Deger("SELECT COUNT(*) FROM GrupDers")))
        Finally
            m.Stop()
            f102.Close()
            con.Close()
        End Try
    End Sub
End Class
