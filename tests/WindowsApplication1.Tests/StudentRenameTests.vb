Imports WindowsApplication1
Imports WindowsApplication1.Database3DataSetTableAdapters

''' <summary>
''' Checks that renaming student 1001 in Form8 rewrites only that student's MuhOgrenciDetay row, and
''' keeps the columns the rename does not touch.
''' </summary>
Public Class StudentRenameTests

    <Fact>
    Public Sub StudentRenamedInForm8HasTheNewNameAndClassInItsDetailRow()
        TestDb.Fresh()
        Call New OgrencilerTableAdapter().Insert("1001", "Zeynep", "Korkmaz", "9. Sinif", 5, Today, Today, 0, 2, "N", "H", Today, 1)
        ' Same surname as 1001, so a rename matched by surname instead of number would change this
        ' student's row too.
        Call New OgrencilerTableAdapter().Insert("1002", "Ali", "Korkmaz", "9. Sinif", 5, Today, Today, 0, 2, "N", "H", Today, 1)
        Dim detay As New MuhOgrenciDetayTableAdapter()
        ' Only 1001 gets a parent name, which shows that the rename leaves columns it does not
        ' edit.
        detay.Insert("1001", "Zeynep", "Korkmaz", "9. Sinif", Today, "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "Ayse Korkmaz", "", "")
        detay.Insert("1002", "Ali", "Korkmaz", "9. Sinif", Today, "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "")
        WindowsApplication1.My.MyProject.Forms.Form5.Kullanici = "Yonetici"
        Dim f As New Form8()
        f.Show()
        Application.DoEvents()
        ' Entries are lower case. The assert expects them back as Zeynep and Aydin.
        f.TextBox2.Text = "zeynep" : f.TextBox3.Text = "aydin" : f.TextBox4.Text = "10. Sinif"
        Dim t As New Timer With {.Interval = 100}
        ' Closes each message box without choosing a button.
        AddHandler t.Tick, Sub()
                               For Each m As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If m.GetType().Name.Contains("MessageBox") Then m.Close()
                               Next
                           End Sub
        t.Start()
        f.GetType().GetMethod("Label13_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
        ' Disposing stops the timer once the synchronous handler has returned.
        t.Dispose()
        f.Close()

        Dim tablo As New Database3DataSet.MuhOgrenciDetayDataTable()
        detay.FillBy(tablo, "1001")
        Assert.Equal("Zeynep|Aydin|10. Sinif|Ayse Korkmaz", tablo(0).Adi & "|" & tablo(0).Soyadi & "|" & tablo(0).Sinifi & "|" & tablo(0).VeliAdi)
        detay.FillBy(tablo, "1002")
        Assert.Equal("Ali|Korkmaz|9. Sinif", tablo(0).Adi & "|" & tablo(0).Soyadi & "|" & tablo(0).Sinifi)
    End Sub
End Class
