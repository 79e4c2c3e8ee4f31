' Exports the student lesson-count grid to a new Excel workbook through late-bound COM automation,
' so no Excel interop reference is needed. A label click drives the whole run. It writes a header
' block from BilgilerDataGridView and the date pickers, then a bold column-header row, one row for
' each DataGridView1 row, and an optional logo picture. The running row counter i ties the layout
' together, and fixed ranges such as A5:G5 and A6 assume the column headers land on row 5. Excel
' is shown only after everything is written; on failure it is closed and the error is rethrown.
Imports System.Data.SqlTypes
Imports System.Drawing.Printing

Partial Public Class Form11
    Inherits Form

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click

        ' i is the next Excel row to write; it starts at 1 and reaches 5 for the column headers.
        Dim i As Integer = 1
        Dim a As Integer

        Dim ExAppBook As Object
        Dim ExApp As Object
        Dim ExAppSheet As Object
        'Eger datagrid de durmakta olan data yoksa oluşturulmasına izin verme.
        '	--------------------------------------------------------------------------------------------
        If DataGridView1.Rows.Count = 0 Then
            ' Stopping here, before Excel is started, means an empty grid never leaves an empty
            ' workbook open.
            MsgBox("          Listelenecek Hicbir Ogrenci Bulunamadi.", MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, "Ogrenci Bulanamadi")
            Exit Sub
        End If
        '	--------------------------------------------------------------------------------------------
        '---------------------------------------------------------------------------------------------------------
        BeklePanel.Visible = True
        ' Refresh forces the wait panel to paint now, since the export runs on the UI thread and
        ' would otherwise block the repaint.
        BeklePanel.Refresh()
        '---------------------------------------------------------------------------------------------------------

        Try
        ExApp = CreateObject("Excel.Application")
        ExAppBook = ExApp.Workbooks.Add
        ExAppSheet = ExAppBook.Worksheets(1)
        ExApp.Columns("A").columnwidth = 6
        ExApp.Columns("B").columnwidth = 20
        ExApp.Columns("C").columnwidth = 12
        ExApp.Columns("D").columnwidth = 11
        ExApp.Columns("E").columnwidth = 11
        ExApp.Columns("F").columnwidth = 11
        ExApp.Columns("G").columnwidth = 11

        '-----------------------------------------------------------------------------

        ExApp.Cells(1, 1).Font.Size = 14
        ExApp.Cells(i, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        'Eger Okulların logosunu görselleştirmek için isteniyorsa.
        If CheckBox2.Checked = True Then
            ExApp.Cells(i + 1, 1).Value = Form5.Label2.Text
        End If

        ' The optional second line is skipped over either way, so the title lands on row 4 and the
        ' headers on row 5 whatever CheckBox2 is.
        i = i + 2

        ExApp.Cells(i + 1, 1).Font.Underline = True
        ExApp.Cells(i + 1, 1).Value = "OGRENCILERIN " & Format(DateTimePicker1.Text, "Short date") & " - " & Format(DateTimePicker2.Text, "Short date") & " ARASI, ALDIKLARI DERS SAYILARI ve KALAN HAKLARI"
        i = i + 2
        '---------------------------------------------------------------------------------------------------------------------------
        ExApp.Range("A1:G5").Select()
        ExApp.Selection.Font.Bold = True
        ExApp.Cells(i, 1).Value = "S. No"
        ExApp.Cells(i, 2).Value = "Adi ve Soyadi"
        ExApp.Cells(i, 3).Value = "Sinifi"
        ExApp.Cells(i, 4).Value = "Aldigi 1-1"
        ExApp.Cells(i, 5).Value = "Algigi Grup"
        ExApp.Cells(i, 6).Value = "Kalan 1-1"
        ExApp.Cells(i, 7).Value = "Kalan Grup"
        i = i + 1

        '	---------------------  DataGridView'teki Degerleri Excele Aktariyor	 ----------------------------------
        For a = 0 To DataGridView1.Rows.Count - 1
            'AD soyadi s.no gibi verileri
            ExApp.Cells(i, 1).Value = i - 5
            ' Data starts on row 6, so i - 5 gives serial numbers 1, 2, 3 and so on; grid cells 0
            ' to 5 map to columns B to G.
            ExApp.Cells(i, 2).Value = Trim(DataGridView1.Rows(a).Cells(0).Value)
            ExApp.Cells(i, 3).Value = Trim(DataGridView1.Rows(a).Cells(1).Value)
            ExApp.Cells(i, 4).Value = Trim(DataGridView1.Rows(a).Cells(2).Value)
            ExApp.Cells(i, 5).Value = Trim(DataGridView1.Rows(a).Cells(3).Value)
            ExApp.Cells(i, 6).Value = Trim(DataGridView1.Rows(a).Cells(4).Value)
            ExApp.Cells(i, 7).Value = Trim(DataGridView1.Rows(a).Cells(5).Value)
            i = i + 1
        Next

        '	---------------------  DataGridView'teki Degerleri Excele Aktariyor	 ----------------------------------

        ExApp.Range("A6:A" & Trim(i - 1)).Select()
        ' After the loop i is one past the last data row, so i - 1 closes each range, and Trim
        ' turns the number into text for the address.
        ExApp.selection.horizontalAlignment = 3
        ExApp.Range("D6:G" & Trim(i - 1)).Select()
        ExApp.selection.horizontalAlignment = 3
        ' Borders and the grey header fill are drawn only when CheckBox3 is clear.
        If CheckBox3.Checked = False Then
            ExApp.Range("A5:G" & Trim(i - 1)).Select()
            ExApp.Selection.Borders.Color = 0L
            ExApp.Range("A5:G5").Select()
            ExApp.Selection.interior.Color = RGB(220, 220, 220)
        End If

        ' Writing at i + 1 leaves one blank row between the table and the creation date.
        ExApp.Cells(i + 1, 1).Value = "* Rapor Olusturma Tarihi : " & Today.Date()
        'Eger okul logosu yoksa geçici olarak Logosu kullanılır.'
        ExApp.Range("A1:A1").Select()
        ' The logo step has its own handler that swallows errors, so a missing or bad image file
        ' does not stop the report.
        Try

            If (CheckBox1.Checked = True) Then
                Dim izdusum, genislik As Integer
                izdusum = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
                genislik = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))
                ' Each size is halved at most twice when over its limit, and the Integer result is
                ' rounded; a width of 200 becomes 100 then 50, and a height of 100 becomes 50 then
                ' 25.
                If izdusum > 65 Then
                    izdusum = izdusum / 2
                End If
                If izdusum > 65 Then
                    izdusum = izdusum / 2
                End If
                If genislik > 40.5 Then
                    genislik = genislik / 2
                End If
                If genislik > 40.5 Then
                    genislik = genislik / 2
                End If
                ' Form5.GeciciMi selects between logo.bmp and Gecici.bmp, both read from the Logo
                ' folder under the current directory.
                If (Form5.GeciciMi <> True) Then
                    ' AddPicture takes left, top, width and height, so a left of 378 minus the
                    ' width puts the picture's right edge at 378 points.
                    ExAppSheet.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\logo.bmp", False, True, 378 - izdusum _
                                                            , 1, izdusum, genislik)
                End If
                If (Form5.GeciciMi = True) Then
                    ExAppSheet.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\Gecici.bmp", False, True, 378 - izdusum _
                                                            , 1, izdusum, genislik)
                End If

            End If

        Catch ex As Exception

        End Try
        BeklePanel.Visible = False
        ' Excel becomes visible only here, after the workbook is complete.
        ExApp.Visible = True
        Catch hata As Exception
            BeklePanel.Visible = False
            ' ExApp stays Nothing if CreateObject failed; otherwise Excel quits with alerts off so
            ' no save prompt appears, and Throw passes the original error up.
            If ExApp IsNot Nothing Then
                ExApp.DisplayAlerts = False
                ExApp.Quit()
            End If
            Throw
        End Try
        ' This is reached only after success, because the catch rethrows first.
        GC.Collect()
    End Sub
End Class
