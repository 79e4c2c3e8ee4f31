Imports System.Data.SqlServerCe
Imports WindowsApplication1

Public Class NewStudentClassTests

    <Fact>
    Public Sub Form6SavesAStudentInTheClassPickedInTheSinifiBox()
        TestDb.Fresh()
        ' Three classes are inserted so the combo box has more than one choice; index 1 below is
        ' expected to pick the second, "11. Sinif".
        For Each sinif As String In {"9. Sinif", "11. Sinif", "12. Sinif"}
            Call New Database2DataSetTableAdapters.OgrenciSiniflariTableAdapter().Insert(sinif)
        Next
        WindowsApplication1.My.MyProject.Forms.Form5.Kullanici = "Yonetici"
        Dim f As New Form6()
        f.Show()
        ' A form timer ticks on the UI thread, so it also fires inside a message box's modal loop;
        ' closing every box it finds lets the save handler's call return instead of waiting.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each m As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If m.GetType().Name.Contains("MessageBox") Then m.Close()
                               Next
                           End Sub
        t.Start()
        Try
            f.TextBox1.Text = "1001" : f.TextBox2.Text = "zeynep" : f.TextBox3.Text = "aydin"
            f.ComboBox1.SelectedIndex = 1
            ' Label247_Click is private, so it is invoked through reflection with the form as
            ' sender.
            f.GetType().GetMethod("Label247_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
        Finally
            t.Dispose()
            f.Dispose()
        End Try

        Using con As New SqlCeConnection(Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString)
            con.Open()
            ' Both class columns come back in one bar-separated value, so a single assertion
            ' checks that the same class reached Ogrenciler and MuhOgrenciDetay.
            Using cmd As New SqlCeCommand("SELECT o.Sinifi || '|' || d.Sinifi FROM Ogrenciler o, MuhOgrenciDetay d WHERE o.OgrenciNo = '1001' AND d.OgrenciNo = '1001'", con)
                Assert.Equal("11. Sinif|11. Sinif", CStr(cmd.ExecuteScalar()))
            End Using
        End Using
    End Sub
End Class
