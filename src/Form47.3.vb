' Exports the student's lesson and payment grid to a new Excel workbook through late-bound COM
' automation. Users other than "Yonetici" must first pass a permission lookup. The handler then
' writes title, student details, column headers, data rows, totals and a date-range note,
' advancing the row counter i after each block. A logo scaled from BilgilerDataGridView values is
' placed last. The wait panel is hidden on success or failure, and on failure Excel is quit
' without prompts and the exception rethrown.
Partial Public Class Form47
    Inherits System.Windows.Forms.Form

    Private Sub Label65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label65.Click
        ' Permission 26 is checked through Form5.YetkiBul, and an empty YetkilerDataGridView
        ' afterwards is treated as no permission.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        ' An empty grid returns before Excel is started.
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Dim s1, i As Integer
        Dim excel, kitap As Object
        Dim sheet As Object
        Dim S_Logo, Y_Logo As Integer
        ' i is the sheet row being written.
        i = 1
        BeklePanel.Visible = True
        BeklePanel.Refresh()
        excel = CreateObject("Excel.Application")
        Try
        kitap = excel.Workbooks.Add
        sheet = kitap.Worksheets(1)
        '----------------
        excel.Columns("A").columnwidth = 8
        excel.Columns("B").columnwidth = 8
        excel.Columns("C").columnwidth = 15
        excel.Columns("D").columnwidth = 10
        excel.Columns("E").columnwidth = 10
        excel.Columns("F").columnwidth = 10
        excel.Columns("G").columnwidth = 10
        excel.Columns("H").columnwidth = 10
        ' Rows 1 to 7 are bolded here, so the value cells in column B below turn bold off
        ' explicitly.
        excel.Range("A1:G7").Select()
        excel.Selection.Font.Bold = True

        excel.Cells(1, 1).Font.Size = 14
        ' BilgilerDataGridView needs at least two rows here. This line is outside the logo Try.
        excel.Cells(i, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        i = i + 2

        excel.Cells(i, 1).Font.Underline = True
        excel.Cells(i, 1).Value = "Ogrenci"
        excel.Cells(i, 2).Font.Bold = False
        excel.Cells(i, 2).Value = ": " & Trim(Label17.Text)
        i = i + 1

        excel.Cells(i, 1).Font.Underline = True
        excel.Cells(i, 1).Value = "Numarasi"
        excel.Cells(i, 2).Font.Bold = False
        excel.Cells(i, 2).Value = ": " & Trim(Label16.Text)
        i = i + 1

        excel.Cells(i, 1).Font.Underline = True
        excel.Cells(i, 1).Value = "Sinifi"
        excel.Cells(i, 2).Font.Bold = False
        excel.Cells(i, 2).Value = ": " & Trim(Label18.Text)
        i = i + 2

        ' With the title on row 1 and student lines on rows 3 to 5, this header lands on row 7, so
        ' data starts on row 8; the fixed "A7" and "F8" ranges depend on this layout.
        excel.Cells(i, 1).Value = "Tarih"
        excel.Cells(i, 2).Value = "Ders Turu"
        excel.Cells(i, 3).Value = "Ogretmen"
        excel.Cells(i, 4).Value = "Ders"
        excel.Cells(i, 5).Value = "Konu"
        excel.Cells(i, 6).Value = "Tutar (₺)"
        excel.Cells(i, 7).Value = "Odenen (₺)"
        excel.Cells(i, 8).Value = "Kalan (₺)"
        i = i + 1
        ' Money columns are set to text before writing so values keep the grid's formatting; for 3
        ' rows this is F8:H11, covering rows 8 to 10 plus the totals row 11.
        excel.Range("F8:H" & Trim(8 + DataGridView1.Rows.Count)).NumberFormat = "@"

        For s1 = 0 To DataGridView1.Rows.Count - 1
            excel.Cells(i, 1).Value = Trim(DataGridView1.Rows(s1).Cells(0).Value)
            excel.Cells(i, 2).Value = Trim(DataGridView1.Rows(s1).Cells(1).Value)
            excel.Cells(i, 3).Value = Trim(DataGridView1.Rows(s1).Cells(2).Value)
            excel.Cells(i, 4).Value = Trim(DataGridView1.Rows(s1).Cells(3).Value)
            excel.Cells(i, 5).Value = Trim(DataGridView1.Rows(s1).Cells(4).Value)
            excel.Cells(i, 6).Value = DataGridView1.Rows(s1).Cells(5).Value
            excel.Cells(i, 7).Value = DataGridView1.Rows(s1).Cells(6).Value
            excel.Cells(i, 8).Value = DataGridView1.Rows(s1).Cells(7).Value
            i = i + 1
        Next

        ' After the loop i is one past the last data row, so 3 rows give borders on A7:H10.
        excel.Range("A7:H" & Trim(i - 1)).Select()
        excel.Selection.Borders.Color = 0L

        excel.Range("F8:H" & Trim(i)).Select()
        excel.Selection.NumberFormat = "@"
        excel.selection.horizontalAlignment = 4

        excel.Cells(i, 5).Value = "Toplam:"
        excel.Range("E" & Trim(i) & ":E" & Trim(i)).Select()
        excel.selection.horizontalAlignment = 4

        excel.Selection.Font.Bold = True

        excel.Range("E" & Trim(i) & ":H" & Trim(i)).Select()
        excel.Selection.Borders.Color = 0L

        ' Totals are copied from labels, not summed from the grid.
        excel.Cells(i, 6).Value = Trim(Label8.Text)
        excel.Cells(i, 7).Value = Trim(Label9.Text)
        excel.Cells(i, 8).Value = Trim(Label24.Text)


        ' The note goes two rows below the totals, with the attendance remark on the row after it.
        i = i + 2
        excel.Cells(i, 1).Value = "NOT: Tabloda ogrencinin " & Format(DateTimePicker1.Text, "Short date") & " - " & Format(DateTimePicker2.Text, "Short date") & " tarihleri arasindaki dersleri listelenmistir."
        If RadioButton4.Checked = True Then
            excel.Cells(i + 1, 1).Value = "           (Sadece yoklama durumu 'Geldi' olarak kaydedilen dersler hesaba katilmistir.)"
        End If

        ' Logo errors are swallowed, so a missing bitmap or too few info rows still lets the
        ' export finish.
        Try
            S_Logo = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
            Y_Logo = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))
            ' Each size is halved at most twice; a width of 300 becomes 150, then 75, and stays
            ' above 65.
            If S_Logo > 65 Then S_Logo = S_Logo / 2
            If S_Logo > 65 Then S_Logo = S_Logo / 2
            If Y_Logo > 40.5 Then Y_Logo = Y_Logo / 2
            If Y_Logo > 40.5 Then Y_Logo = Y_Logo / 2

            ' The left edge is 450 minus the width, so the logo's right edge stays at 450 points.
            If Form5.GeciciMi = False Then sheet.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\logo.bmp", False, True, 450 - S_Logo, 1, S_Logo, Y_Logo)
            If Form5.GeciciMi = True Then sheet.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\Gecici.bmp", False, True, 450 - S_Logo, 1, S_Logo, Y_Logo)

        Catch ex As Exception
        End Try

        BeklePanel.Visible = False

        ' Excel is left open for the user.
        excel.Visible = True
        Catch
            BeklePanel.Visible = False
            excel.DisplayAlerts = False
            excel.Quit()
            ' Rethrowing keeps the original error after Excel is quit without save prompts.
            Throw
        End Try
        GC.Collect()


    End Sub

End Class
