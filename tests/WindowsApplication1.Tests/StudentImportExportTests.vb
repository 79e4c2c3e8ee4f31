Imports WindowsApplication1

Public Class StudentImportExportTests
    ''' <summary>
    ''' Keeps only each box's caption, then closes it without pressing a button.
    ''' </summary>
    Private Shared Function MesajKapatici(ByVal mesajlar As List(Of String)) As Timer
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then
                                       mesajlar.Add(f.Text)
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        f.GetType().GetMethod(name & "_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' A student saved by Form36 gets the EOzel row and the birth date that Form117's export reads for each student.
    ''' </summary>
    <Fact>
    Public Sub Form117ExportsAStudentImportedThroughForm36()
        ' Fresh's return value is the folder where eozel.xlsx is expected.
        Dim dir = TestDb.Fresh()
        Dim mesajlar As New List(Of String)
        ' Leaving the Using disposes the timer once the export has run.
        Using t = MesajKapatici(mesajlar)
            Dim f36 As New Form36()
            f36.Show()
            ' Twenty-three cells, indexes 0 to 22, all start as empty strings so no cell is left
            ' as Nothing.
            Dim r(22) As Object
            For k As Integer = 0 To 22 : r(k) = "" : Next
            r(0) = 2 : r(1) = "911" : r(2) = "zeynep" : r(3) = "ARSLAN" : r(4) = "10-B" : r(5) = "H"
            f36.DataGridView1.Rows.Add(r)
            ' Label5 then Label6 run in that order on the grid row just added.
            Tikla(f36, "Label5")
            Tikla(f36, "Label6")
            ' Boxes from the import are dropped so only the export's boxes are asserted.
            mesajlar.Clear()

            Dim f As New Form117()
            f.Show()
            f.CheckBox26.Checked = True
            Tikla(f, "Label3")
            f.Dispose()
        End Using
        Assert.Empty(mesajlar)

        Dim exapp As Object = CreateObject("Excel.Application")
        exapp.Workbooks.Open(Path.Combine(dir, "eozel.xlsx"))
        ' Row 7 holds the first student; "zeynep" from r(2) is expected capitalised as "Zeynep".
        Assert.Equal("911", exapp.Cells(7, 1).Value)
        Assert.Equal("Zeynep", exapp.Cells(7, 5).Value)
        exapp.Quit()
    End Sub
End Class
