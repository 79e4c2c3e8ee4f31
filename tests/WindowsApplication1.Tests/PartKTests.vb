Imports System.Data.SqlServerCe
Imports WindowsApplication1

Public Class PartKTests
    ''' <summary>
    ''' Answers each message box the code under test shows, and keeps its text.
    ''' </summary>
    Private Shared Function MesajKapatici(ByVal mesajlar As List(Of String)) As Timer
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then
                                       mesajlar.Add(String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)) & " " & f.Text)
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Private Shared Function Deger(ByVal sql As String) As Object
        Using con As New SqlCeConnection(Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString)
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
    Public Sub Form33RefusesAnyCodeAndStoresNoLicence()
        TestDb.Fresh()
        Dim oncekiSis1 As String = GetSetting("Printer", "Module", "Sis1", "13092")
        Dim oncekiSis7 As String = GetSetting("Printer", "Module", "Sis7", "9730")
        Dim mesajlar As New List(Of String)
        Using f As New Form33()
            f.Show()
            f.TextBox1.Text = "92012-11092"
            Using t = MesajKapatici(mesajlar)
                Tikla(f, "Label6")
            End Using
            Assert.Contains(mesajlar, Function(m) m.Contains("Lisans Kodu Hatali"))
            Assert.Equal("", f.TextBox1.Text)
            f.Close()
        End Using
        Assert.Equal(oncekiSis1, GetSetting("Printer", "Module", "Sis1", "13092"))
        Assert.Equal(oncekiSis7, GetSetting("Printer", "Module", "Sis7", "9730"))
    End Sub

    Private Shared Function Satir(ByVal no As String, ByVal ad As String) As Object()
        Dim r(22) As Object
        For k As Integer = 0 To 22 : r(k) = "" : Next
        r(0) = 2 : r(1) = no : r(2) = ad : r(3) = "YILMAZ" : r(4) = "9-A" : r(5) = "H" : r(17) = "5551112233"
        Return r
    End Function

    <Fact>
    Public Sub Form36SavesCheckedRowsAsStudents()
        TestDb.Fresh()
        Dim mesajlar As New List(Of String)
        Dim f As New Form36()
        f.Show()
        f.DataGridView1.Rows.Add(Satir("901", "ayse"))
        f.DataGridView1.Rows.Add(Satir("902", "ali"))
        Using t = MesajKapatici(mesajlar)
            Tikla(f, "Label5")
            Assert.Equal("Kontrol Edildi - Uygun", f.Label8.Text)
            Tikla(f, "Label6")
        End Using
        Assert.Equal("Ayse", Deger("SELECT Adi FROM Ogrenciler WHERE OgrenciNo = '901'"))
        Assert.Equal("5551112233", Deger("SELECT OgrenciCep FROM MuhOgrenciDetay WHERE OgrenciNo = '902'"))
        Assert.Equal("a", Deger("SELECT n140n FROM DersKapatmaOgr WHERE OgrNomuz = '901'"))
    End Sub

    <Fact>
    Public Sub Form36SendsRegisteredOrRepeatedNumbersToForm38()
        TestDb.Fresh()
        Deger("INSERT INTO Ogrenciler (OgrenciNo, Adi, Soyadi) VALUES ('901', 'Veli', 'KAYA')")
        Dim mesajlar As New List(Of String)
        Dim f As New Form36()
        f.Show()
        f.DataGridView1.Rows.Add(Satir("901", "ayse"))
        f.DataGridView1.Rows.Add(Satir("903", "can"))
        f.DataGridView1.Rows.Add(Satir("903", "cem"))
        Dim goren As New List(Of String)
        Dim Form38 As Form38 = WindowsApplication1.My.MyProject.Forms.Form38
        Dim t38 As New Timer With {.Interval = 150}
        AddHandler t38.Tick, Sub()
                                 If Form38.Visible Then
                                     For Each r As DataGridViewRow In Form38.DataGridView1.Rows
                                         goren.Add(r.Cells(1).Value & "/" & r.Cells(2).Value)
                                     Next
                                     t38.Stop()
                                     Form38.Close()
                                 End If
                             End Sub
        t38.Start()
        Tikla(f, "Label5")
        Assert.Equal({"901/ayse", "903/cem"}, goren.ToArray())
        Assert.Equal("Kontrol Edildi - Hatali", f.Label8.Text)
        f.Dispose()
    End Sub
End Class
