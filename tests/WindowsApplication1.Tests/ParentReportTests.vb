Imports System.Drawing.Printing
Imports System.Threading
Imports WindowsApplication1

Public Class ParentReportTests

    ''' <summary>Form42 opens Form43's preview for the chosen student; a page lists that student's lessons only.</summary>
    <Fact>
    Public Sub Form42ParentReportPreviewListsTheChosenStudentsLessons()
        TestDb.Fresh()
        ' Both lessons fall inside the ten-day range set below; only student 7 goes into the grid,
        ' so only the Kesirler lesson is expected.
        Dim dersler As New Database3DataSetTableAdapters.DerslerTableAdapter()
        dersler.Insert(Today.AddDays(-3), "7", "T1", "Ali", "Can", "Ayse", "Kaya", "Kesirler", 1, "10:00", "5-A", "5-A", "Geldi", "Matematik")
        dersler.Insert(Today.AddDays(-2), "8", "T1", "Veli", "Su", "Ayse", "Kaya", "Oranlar", 2, "11:00", "5-A", "5-A", "Geldi", "Matematik")
        Dim f42 As Form42 = WindowsApplication1.My.MyProject.Forms.Form42
        f42.Show()
        f42.DateTimePicker1.Value = Today.AddDays(-10)
        f42.DateTimePicker2.Value = Today
        f42.DataGridView1.Rows.Add("5-A", "Ali", "Can", "7")

        ' The preview draws its pages in the dialog's own loop; a failure there is kept rather than shown.
        Dim hatalar As New List(Of String)
        Dim hata As ThreadExceptionEventHandler = Sub(s, a) hatalar.Add(a.Exception.Message)
        AddHandler Application.ThreadException, hata
        Dim satirlar As New List(Of String)
        Dim t As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim f43 = Application.OpenForms.OfType(Of Form43)().FirstOrDefault()
                               ' The timer waits for a visible Form43, then stops itself so the
                               ' page is drawn only once.
                               If f43 Is Nothing OrElse Not f43.Visible Then Exit Sub
                               t.Stop()
                               ' The form's paging fields are reset to first-page values before
                               ' its print handler is called directly on a bitmap page.
                               f43.BuyukDongu = 0 : f43.SiraTut = 0 : f43.SayfaNo = 1 : f43.TumsayfaNo = 1 : f43.BilgiSiraNo = 0
                               Try
                                   Using b As New Bitmap(850, 1100), g = Graphics.FromImage(b)
                                       ' The margin rectangle leaves 100 units on each side of an
                                       ' 850 by 1100 page.
                                       Dim sayfa As New PrintPageEventArgs(g, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), New PageSettings())
                                       f43.GetType().GetMethod("PrintDocument1_PrintPage", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f43, {f43.PrintDocument1, sayfa})
                                   End Using
                               Catch ex As Reflection.TargetInvocationException
                                   ' Reflection wraps the handler's exception, so its inner
                                   ' message is the one kept.
                                   hatalar.Add(ex.InnerException.Message)
                               End Try
                               For Each r As DataGridViewRow In f43.GrupBirebirGeciciDersDataGridView.Rows
                                   ' The first cell of each row is skipped and the rest joined
                                   ' with bars, the form the expected row below takes.
                                   satirlar.Add(String.Join("|", r.Cells.Cast(Of DataGridViewCell).Skip(1).Select(Function(c) CStr(c.Value))))
                               Next
                               ' Closing Form43 ends its dialog, so the Label6 call below can
                               ' return.
                               f43.Close() : f43.Dispose()
                           End Sub
        t.Start()
        Try
            f42.GetType().GetMethod("Label6_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f42, {f42, EventArgs.Empty})
        Finally
            ' The handler is removed in Finally so it cannot collect errors for later tests.
            RemoveHandler Application.ThreadException, hata
            f42.Dispose()
        End Try

        Assert.Empty(hatalar)
        Assert.Equal({"10:00| |Kesirler|Ayse|Kaya|Geldi|Matematik(1-1)"}, satirlar)
    End Sub
End Class
