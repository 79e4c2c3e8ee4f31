' Exports the student transaction history grid to a new Excel workbook through late-bound COM
' automation and then hands the visible workbook to the user. The click handler fills the sheet in
' one pass: column widths, an optional logo, a title taken from the info grid, a heading naming
' the checked transaction-type filter, and then one of two table layouts chosen by Listelenen. A
' wait panel covers the form while the export runs. On any failure the panel is hidden, the Excel
' instance is quit without save prompts, and the exception is rethrown.
Partial Public Class Form71
    Inherits System.Windows.Forms.Form

    Private Sub Label20_Click(sender As System.Object, e As System.EventArgs) Handles Label20.Click
        ' With an empty grid, Excel is never started.
        If IslemGecmisiOgrenciYeniDataGridView.Rows.Count = 0 Then Exit Sub

        BeklePanel.Visible = True
        ' Refresh forces the panel to paint now, because the COM calls below block the UI thread
        ' until the export ends.
        BeklePanel.Refresh()

        Dim uyg As Object = Nothing
        Try
        uyg = CreateObject("Excel.Application")
        Dim baslik As Object = uyg.Workbooks.Add()
        Dim sheet1 As Object = baslik.Worksheets(1)
        ' Page orientation 2 is landscape in Excel's page setup enumeration.
        sheet1.PageSetup.Orientation = 2
        Dim s As Integer

        ' The "T" layout has a leading name column. The other layout drops it, shifts every column
        ' left by one and widens the description column.
        If Listelenen = "T" Then
            uyg.Columns("A").columnwidth = 20
            uyg.Columns("B").columnwidth = 19
            uyg.Columns("C").columnwidth = 11
            uyg.Columns("D").columnwidth = 10
            uyg.Columns("E").columnwidth = 50
            uyg.Columns("F").columnwidth = 15
        Else
            uyg.Columns("A").columnwidth = 19
            uyg.Columns("B").columnwidth = 11
            uyg.Columns("C").columnwidth = 10
            uyg.Columns("D").columnwidth = 70
            uyg.Columns("E").columnwidth = 15
        End If

        Dim w, h As Integer

        Try
            ' Rows 3 and 4 of the info grid hold the logo width and height. Val gives 0 for
            ' non-numeric text, which yields a zero-sized picture.
            w = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
            h = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))


            ' Halving is applied at most twice, so large sizes are only reduced, not capped. For
            ' example, 200 becomes 100 and then 50, but 300 only reaches 75.
            If w > 65 Then w /= 2
            If w > 65 Then w /= 2
            If h > 40.5 Then h /= 2
            If h > 40.5 Then h /= 2

            ' The left position 35 - w puts the picture's right edge at 35 points. A missing file
            ' or missing info row is swallowed by the inner Catch, so the export continues without
            ' a logo.
            If Form5.GeciciMi = False Then sheet1.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\logo.bmp", False, True, 35 - w, 18, w, h)
            If Form5.GeciciMi = True Then sheet1.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\Gecici.bmp", False, True, 35 - w, 18, w, h)
        Catch ex As Exception

        End Try


        ' If no radio button is checked, the heading ends with empty parentheses.
        Dim islemturu As String = ""

        If RadioButton1.Checked = True Then islemturu = "Sadece Ders Olusturma Islemleri"
        If RadioButton2.Checked = True Then islemturu = "Sadece Guncelleme Islemleri"
        If RadioButton3.Checked = True Then islemturu = "Sadece Silme Islemleri"
        If RadioButton4.Checked = True Then islemturu = "Sadece Ders Ucreti Odeme Islemleri"
        If RadioButton5.Checked = True Then islemturu = "Sadece Taksit Odeme Islemleri"
        If RadioButton6.Checked = True Then islemturu = "Sadece Kayit Islemleri"
        If RadioButton7.Checked = True Then islemturu = "Tum Islemler"


        uyg.Cells(1, 1).Font.Size = 14
        uyg.Cells(1, 1).Font.Bold = True
        uyg.Cells(1, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        uyg.Cells(5, 1).Font.Underline = True
        uyg.Cells(5, 1).Font.Bold = True
        uyg.Cells(5, 1).Value = "OGRENCI ISLEMLER GECMISI" & " (" & Trim(islemturu) & ")"

        If Listelenen = "T" Then

            uyg.Cells(7, 1).Value = "Adi ve Soyadi"
            uyg.Cells(7, 2).Value = "Islem Turu"
            uyg.Cells(7, 3).Value = "Islem Tarihi"
            uyg.Cells(7, 4).Value = "Islem Saati"
            uyg.Cells(7, 5).Value = "Islem Aciklamasi"
            uyg.Cells(7, 6).Value = "Kullanici"

            uyg.Cells(7, 1).Font.Bold = True
            uyg.Cells(7, 1).horizontalAlignment = 3

            uyg.Cells(7, 2).Font.Bold = True
            uyg.Cells(7, 2).horizontalAlignment = 3

            uyg.Cells(7, 3).Font.Bold = True
            uyg.Cells(7, 3).horizontalAlignment = 3

            uyg.Cells(7, 4).Font.Bold = True
            uyg.Cells(7, 4).horizontalAlignment = 3

            uyg.Cells(7, 5).Font.Bold = True
            uyg.Cells(7, 5).horizontalAlignment = 3

            uyg.Cells(7, 6).Font.Bold = True
            uyg.Cells(7, 6).horizontalAlignment = 3

            ' k tracks the sheet row separately from the grid index s, and data starts right under
            ' the header in row 7.
            Dim k As Integer = 8

            For s = 0 To IslemGecmisiOgrenciYeniDataGridView.Rows.Count - 1
                ' Grid columns 0 and 1 are joined into one name cell. Columns 2 to 6 map to sheet
                ' columns B to F.
                uyg.Cells(k, 1).Value = Trim(IslemGecmisiOgrenciYeniDataGridView.Rows(s).Cells(0).Value) & " " & Trim(IslemGecmisiOgrenciYeniDataGridView.Rows(s).Cells(1).Value)
                uyg.Cells(k, 2).Value = Trim(IslemGecmisiOgrenciYeniDataGridView.Rows(s).Cells(2).Value)
                uyg.Cells(k, 3).Value = Trim(IslemGecmisiOgrenciYeniDataGridView.Rows(s).Cells(3).Value)
                uyg.Cells(k, 4).Value = Trim(IslemGecmisiOgrenciYeniDataGridView.Rows(s).Cells(4).Value)
                uyg.Cells(k, 5).Value = Trim(IslemGecmisiOgrenciYeniDataGridView.Rows(s).Cells(5).Value)

                uyg.Cells(k, 5).Font.Size = 9
                uyg.Cells(k, 5).WrapText = True

                uyg.Cells(k, 6).Value = Trim(IslemGecmisiOgrenciYeniDataGridView.Rows(s).Cells(6).Value)
                uyg.Cells(k, 6).WrapText = True

                k += 1

            Next

            ' k is one past the last written row. For example, 3 grid rows fill rows 8 to 10, k
            ' ends at 11, and the bordered range is rows 7 to 10.
            uyg.Range(uyg.Cells(7, 1), uyg.Cells(k - 1, 6)).Select()
            uyg.Selection.Borders.Color = 0L
        Else

            uyg.Cells(7, 1).Value = "Adi Soyadi"
            uyg.Cells(8, 1).Value = "Sinifi"

            uyg.Cells(7, 1).Font.Bold = True
            uyg.Cells(8, 1).Font.Bold = True

            ' The single-student layout takes the name and class from the labels instead of the
            ' grid, so grid columns 0 and 1 are not written.
            uyg.Cells(7, 2).Value = ": " & Trim(Label11.Text) & " " & Trim(Label12.Text)
            uyg.Cells(8, 2).Value = ": " & Trim(Label15.Text)

            uyg.Cells(9, 1).Value = "Islem Turu"
            uyg.Cells(9, 2).Value = "Islem Tarihi"
            uyg.Cells(9, 3).Value = "Islem Saati"
            uyg.Cells(9, 4).Value = "Islem Aciklamasi"
            uyg.Cells(9, 5).Value = "Kullanici"

            uyg.Cells(9, 1).Font.Bold = True
            uyg.Cells(9, 1).horizontalAlignment = 3

            uyg.Cells(9, 2).Font.Bold = True
            uyg.Cells(9, 2).horizontalAlignment = 3

            uyg.Cells(9, 3).Font.Bold = True
            uyg.Cells(9, 3).horizontalAlignment = 3

            uyg.Cells(9, 4).Font.Bold = True
            uyg.Cells(9, 4).horizontalAlignment = 3

            uyg.Cells(9, 5).Font.Bold = True
            uyg.Cells(9, 5).horizontalAlignment = 3

            Dim k As Integer = 10

            For s = 0 To IslemGecmisiOgrenciYeniDataGridView.Rows.Count - 1
                uyg.Cells(k, 1).Value = Trim(IslemGecmisiOgrenciYeniDataGridView.Rows(s).Cells(2).Value)
                uyg.Cells(k, 2).Value = Trim(IslemGecmisiOgrenciYeniDataGridView.Rows(s).Cells(3).Value)
                uyg.Cells(k, 3).Value = Trim(IslemGecmisiOgrenciYeniDataGridView.Rows(s).Cells(4).Value)
                uyg.Cells(k, 4).Value = Trim(IslemGecmisiOgrenciYeniDataGridView.Rows(s).Cells(5).Value)

                uyg.Cells(k, 4).Font.Size = 9
                uyg.Cells(k, 4).WrapText = True

                uyg.Cells(k, 5).Value = Trim(IslemGecmisiOgrenciYeniDataGridView.Rows(s).Cells(6).Value)
                uyg.Cells(k, 5).WrapText = True

                k += 1

            Next

            uyg.Range(uyg.Cells(9, 1), uyg.Cells(k - 1, 5)).Select()
            uyg.Selection.Borders.Color = 0L
        End If


        ' Selecting A1 clears the bordered selection, so the workbook opens at its top-left cell.
        uyg.Range("A1:A1").Select()

        BeklePanel.Visible = False


        ' Excel is shown only after all writes are done. On success the instance is left running
        ' for the user, and Quit is never called.
        uyg.Visible = True
        Catch hata As Exception
            BeklePanel.Visible = False
            If uyg IsNot Nothing Then
                ' Turning off alerts stops Quit from prompting to save the unsaved workbook.
                uyg.DisplayAlerts = False
                uyg.Quit()
            End If
            ' Throw rethrows with the original stack, so the GC.Collect below runs only on
            ' success.
            Throw
        End Try

        GC.Collect()

    End Sub


End Class
