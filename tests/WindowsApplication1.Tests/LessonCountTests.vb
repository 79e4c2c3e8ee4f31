Imports System.Data.SqlServerCe
Imports WindowsApplication1

Public Class LessonCountTests
    ''' <summary>
    ''' Each call opens its own connection to Database3 and returns the first column of the first
    ''' row, or Nothing when the query finds no row.
    ''' </summary>
    Private Shared Function Deger(ByVal sql As String) As Object
        Using con As New SqlCeConnection(Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString)
            con.Open()
            Using cmd As New SqlCeCommand(sql, con)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Every 100 ms this closes any open form whose type name contains "MessageBox", so a message
    ''' from the clicked code cannot block the test. The caller must stop the timer.
    ''' </summary>
    Private Shared Function MesajKapatici() As Timer
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' The open forms are copied with ToList because closing one changes
                               ' Application.OpenForms during the loop.
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then f.Close()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' This calls the private handler named name &amp; "_Click" by reflection, with the form itself
    ''' as sender.
    ''' </summary>
    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        f.GetType().GetMethod(name & "_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Form6StoresTheLessonCountsTypedIntoItsBoxes()
        TestDb.Fresh()
        ' A class row is seeded in Database2 before the form is created.
        Call New Database2DataSetTableAdapters.OgrenciSiniflariTableAdapter().Insert("5.Sinif")
        WindowsApplication1.My.MyProject.Forms.Form5.Kullanici = "Yonetici"
        Dim f As New Form6()
        f.Show()
        Dim t As Timer = MesajKapatici()
        Try
            f.TextBox1.Text = "101" : f.TextBox2.Text = "ali" : f.TextBox3.Text = "kaya"
            ' The NumericUpDowns are set through Text, like the text boxes.
            f.NumericUpDown1.Text = "8" : f.NumericUpDown2.Text = "2"
            Tikla(f, "Label247")
            ' The || concatenation reads both columns in one scalar, so "8|2" means DersHakki came
            ' from NumericUpDown1 and IleriTarihDersSiniri from NumericUpDown2.
            Assert.Equal("8|2", CStr(Deger("SELECT DersHakki || '|' || IleriTarihDersSiniri FROM Ogrenciler WHERE OgrenciNo = '101'")))
        Finally
            t.Stop()
            f.Dispose()
        End Try
    End Sub
End Class
