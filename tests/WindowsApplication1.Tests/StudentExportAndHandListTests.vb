Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports WindowsApplication1

Public Class StudentExportAndHandListTests

    ''' <summary>
    ''' Answers each message box the code under test shows with its first button, and keeps its text.
    ''' </summary>
    Private Shared Function MesajCevapla(ByVal mesajlar As List(Of String)) As Timer
        ' Ticks every 100 ms on the UI thread, so boxes shown inside a handler's modal wait are
        ' still answered.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then
                                       ' The stored text joins each child control's Text with the
                                       ' box caption.
                                       mesajlar.Add(String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)) & " " & f.Text)
                                       ' "First" means leftmost by position; a box without buttons
                                       ' is closed.
                                       Dim dugme = f.Controls.OfType(Of Button).OrderBy(Function(b) b.Left).FirstOrDefault()
                                       If dugme IsNot Nothing Then dugme.PerformClick() Else f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        ' The timer is not disposed here; the caller stops it.
        Return t
    End Function

    Private Shared Sub Calistir(ByVal sql As String)
        Using con As New SqlCeConnection(Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString)
            con.Open()
            Using cmd As New SqlCeCommand(sql, con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        f.GetType().GetMethod(name & "_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Form117ExportsAStudentRegisteredInForm6()
        ' Fresh's return value is the folder where the export is expected to write eozel.xlsx.
        Dim dir = TestDb.Fresh()
        ' Class '9-A' is expected back in the sheet's first column, row 6.
        Call New Database2DataSetTableAdapters.OgrenciSiniflariTableAdapter().Insert("9-A")
        Dim mesajlar As New List(Of String)
        Dim t As Timer = MesajCevapla(mesajlar)
        Try
            Dim f6 As New Form6()
            f6.Show()
            f6.TextBox1.Text = "501" : f6.TextBox2.Text = "ayse" : f6.TextBox3.Text = "kaya"
            ' Saves student 501 through Form6; the boxes it raises are answered and then cleared,
            ' so only the export's boxes are checked.
            Tikla(f6, "Label247")
            f6.Dispose()
            mesajlar.Clear()

            Dim f As New Form117()
            f.Show()
            f.CheckBox26.Checked = True
            Tikla(f, "Label3")
            f.Dispose()
        Finally
            t.Stop()
        End Try
        ' An empty list means the export showed no message box at all.
        Assert.Empty(mesajlar)

        ' This uses late-bound COM automation, so Excel must be installed to read back the
        ' workbook.
        Dim exapp As Object = CreateObject("Excel.Application")
        exapp.Workbooks.Open(Path.Combine(dir, "eozel.xlsx"))
        Assert.Equal("9-A", exapp.Cells(6, 1).Value)
        Assert.Equal("501", exapp.Cells(7, 1).Value)
        ' "ayse" typed in Form6 is expected with a capital first letter.
        Assert.Equal("Ayse", exapp.Cells(7, 5).Value)
        exapp.Quit()
    End Sub

    ''' <summary>
    ''' Form23's hand list, with each student on a page of their own, previews one page a student.
    ''' </summary>
    <Fact>
    Public Sub Form23PrintsEachStudentsHandListOnItsOwnPage()
        TestDb.Fresh()
        For Each no As String In {"601", "602"}
            ' Two lessons dated tomorrow, one for each student in the grid below.
            Calistir("INSERT INTO Dersler (DersTarihi, OgrenciNo, OgretmenNo, OgrenciAdi, OgrenciSoyadi, OgretmenAdi, OgretmenSoyadi, Konu, DersNo, DersSaati, OgrencininSinifi, DersinSinifi, Yoklama, DersinAdi) " &
                     "VALUES ('" & Today.AddDays(1).ToString("yyyy-MM-dd") & " 00:00:00', '" & no & "', 'T1', 'Ali', 'Kaya', 'Mehmet', 'Demir', 'Kesirler', 1, '09:00', '9-A', 'A1', '', 'Matematik')")
        Next
        ' This is the My.Forms default instance, disposed at the end so later tests get a new one.
        Dim f23 = WindowsApplication1.My.MyProject.Forms.Form23
        f23.DataGridView1.Rows.Add("601", "Ali Kaya", "9-A")
        f23.DataGridView1.Rows.Add("602", "Veli Kaya", "9-A")
        f23.Show()
        f23.RadioButton1.Checked = True
        Dim sayfalar As Integer = -1
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim f14 = Application.OpenForms.OfType(Of Form14)().FirstOrDefault()
                               ' sayfalar >= 0 makes the count happen only once, even if Form14
                               ' stays open across ticks.
                               If f14 Is Nothing OrElse Not f14.Visible OrElse sayfalar >= 0 Then Exit Sub
                               Dim onizleme As New PreviewPrintController()
                               ' Both values are reset to their starting values before this extra
                               ' print pass.
                               f14.SayfaNo = 1 : f14.SiraTut = 0
                               f14.PrintPreviewControl1.Document.PrintController = onizleme
                               ' PreviewPrintController records each page instead of printing, so
                               ' GetPreviewPageInfo gives the page count.
                               f14.PrintPreviewControl1.Document.Print()
                               sayfalar = onizleme.GetPreviewPageInfo().Length
                               f14.Close()
                           End Sub
        t.Start()
        Tikla(f23, "Label15")
        ' sayfalar is read after this returns, so the count must happen while Label15_Click is
        ' still running.
        t.Stop()
        WindowsApplication1.My.MyProject.Forms.Form14.Dispose()
        f23.Dispose()
        ' Two students, each on their own page, give two pages.
        Assert.Equal(2, sayfalar)
    End Sub
End Class
