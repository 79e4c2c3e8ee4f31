Imports System.Drawing.Printing
Imports WindowsApplication1

Public Class StudentListPreviewTests
    ''' <summary>
    ''' Mono lays a preview out on the default printer's page, so the previews show pages only where a
    ''' printer is installed (.ci/run sets up a CUPS PDF queue).
    ''' </summary>
    <Fact>
    Public Sub Form11ListOpensInForm14WhosePreviewRendersItsPages()
        TestDb.Fresh()
        Dim f11 = WindowsApplication1.My.MyProject.Forms.Form11
        f11.Show()
        Application.DoEvents()
        f11.DataGridView1.Rows.Clear()
        For i As Integer = 1 To 5
            f11.DataGridView1.Rows.Add("Ogrenci " & i, "9-A", 2, 1, 0, 0)
        Next
        Dim sayfalar As Integer = -1
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim acik = Application.OpenForms.Cast(Of Form)().ToList()
                               ' The preview's own error box when it has no printer; Form14 is closed
                               ' only once no box is open over it.
                               Dim kutu = acik.FirstOrDefault(Function(f) f.GetType().Name.Contains("MessageBox"))
                               If kutu IsNot Nothing Then
                                   kutu.Close()
                                   Exit Sub
                               End If
                               For Each f As Form In acik
                                   If TypeOf f Is Form14 AndAlso f.Visible AndAlso sayfalar < 0 Then
                                       Dim f14 = CType(f, Form14)
                                       Dim onizleme As New PreviewPrintController()
                                       f14.SayfaNo = 1 : f14.SiraTut = 0 : f14.Toplam = 0
                                       f14.PrintPreviewControl1.Document.PrintController = onizleme
                                       Try
                                           f14.PrintPreviewControl1.Document.Print()
                                       Catch ex As InvalidPrinterException
                                       End Try
                                       sayfalar = onizleme.GetPreviewPageInfo().Length
                                       f14.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        f11.GetType().GetMethod("Label9_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f11, {f11, EventArgs.Empty})
        t.Stop()
        WindowsApplication1.My.MyProject.Forms.Form14.Dispose()
        f11.Dispose()
        Assert.True(sayfalar > 0)
    End Sub
End Class
