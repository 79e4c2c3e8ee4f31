Imports System.Data.SqlServerCe
Imports System.Reflection
Imports WindowsApplication1

''' <summary>
''' Form88's select-all boxes tick every student and teacher for the free SMS, and a row click afterwards
''' unticks only that row.
''' </summary>
Public Class SmsSelectAllTests

    ''' <summary>
    ''' Opens a new connection for each statement and discards any result, so every row is written
    ''' before Form88 is created and loads its grids.
    ''' </summary>
    Private Shared Sub Sql(ByVal baglanti As String, ByVal komut As String)
        Using con As New SqlCeConnection(baglanti)
            con.Open()
            Using cmd As New SqlCeCommand(komut, con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Form88SelectAllTicksEveryStudentAndTeacher()
        TestDb.Fresh()
        Dim Db3 As String = WindowsApplication1.My.MySettings.Default.Database3ConnectionString
        Sql(Db3, "INSERT INTO MuhOgrenciDetay (OgrenciNo, Adi, Soyadi, Sinifi, OgrenciCep, VeliCep, VeliAdi) VALUES ('901', 'Ayşe', 'Kaya', '9-A', '05001112233', '05351234567', 'Fatma Kaya')")
        Sql(Db3, "INSERT INTO MuhOgrenciDetay (OgrenciNo, Adi, Soyadi, Sinifi, OgrenciCep, VeliCep, VeliAdi) VALUES ('902', 'Ali', 'Er', '9-B', '05001112244', '05351234568', 'Veli Er')")
        ' Each teacher gets a phone row whose number ends in its code's digit, e.g. T2 gives
        ' '05550000002'.
        For Each t In {"T1", "T2", "T3"}
            Sql(Db3, "INSERT INTO Ogretmenler (OgretmenKodu, Adi, Soyadi, Bransi, VerdigiDers) VALUES ('" & t & "', 'Ad', '" & t & "', 'Fizik', 0)")
            Sql(Db3, "INSERT INTO OgretmenTel (Kod, Telno, AdiSoyadi) VALUES ('" & t & "', '0555000000" & t.Substring(1) & "', 'Ad " & t & "')")
        Next
        Dim f As New Form88()
        Try
            f.Show()
            f.CheckBox7.Checked = True
            f.CheckBox1.Checked = True
            ' With both select-all boxes ticked, the counts are expected to match the two students
            ' and three teachers inserted above.
            Assert.Equal("2", f.Label13.Text)
            Assert.Equal("3", f.Label14.Text)
            f.TextBox1.Text = "Yarin toplanti var."
            ' Label35_Click is private, so it is reached through reflection; one preview row per
            ' ticked person gives 2 + 3 = 5.
            f.GetType().GetMethod("Label35_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
            Assert.Equal(5, f.DataGridView2.Rows.Count)

            ' A teacher clicked off afterwards leaves the others ticked and clears the select-all box.
            f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(0)
            ' OnCellContentClick is protected, so it is invoked by reflection to raise
            ' CellContentClick on row 0, column 0, after CurrentCell points at that row.
            f.DataGridView1.GetType().GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView1, {New DataGridViewCellEventArgs(0, 0)})
            Assert.False(f.CheckBox1.Checked)
            Assert.Equal("2", f.Label14.Text)
            ' Row 2 staying ticked shows that only the clicked row changed.
            Assert.True(CBool(f.DataGridView1.Rows(2).Cells(0).Value))

            ' Unticking the student box is expected to clear every student row and reset the count
            ' to 0.
            f.CheckBox7.Checked = False
            Assert.Equal("0", f.Label13.Text)
            Assert.False(CBool(f.MuhOgrenciDetayDataGridView.Rows(1).Cells(0).Value))
        Finally
            f.Dispose()
        End Try
    End Sub
End Class
