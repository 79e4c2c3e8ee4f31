' Writes the two columns of DataGridView2 into a new Excel workbook through late-bound COM
' automation, after an optional logo, a title built from BilgilerDataGridView and a date-range
' heading. A total row taken from Label7 ends the sheet. While it runs, BeklePanel2 stays visible
' and y2 shows progress as a percentage. On any failure, Excel is closed without prompts and the
' exception is rethrown.
Partial Public Class Form64
    Inherits System.Windows.Forms.Form

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click

        ' With an empty grid no workbook is created and the wait panel never appears.
        If DataGridView2.Rows.Count = 0 Then Exit Sub

        Dim SA, SB As Integer

        Dim SN As Integer = 6

        y2.Text = "% 0"
        BeklePanel2.Visible = True
        BeklePanel2.Refresh()

        Dim xlapp As Object = Nothing
        Try
        xlapp = CreateObject("Excel.Application")
        Dim wbook As Object = xlapp.Workbooks.Add
        Dim wsheet As Object = wbook.Worksheets(1)

        xlapp.Columns("A").columnwidth = 21
        xlapp.Columns("B").columnwidth = 13

        Try
            ' Rows 3 and 4 of BilgilerDataGridView supply the logo width and height; Val turns
            ' non-numeric text into 0.
            SB = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
            SA = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))

            ' Each size is halved at most twice, so a width of 200 becomes 100, then 50, and the
            ' picture's left edge lands at 35 - 50 = -15.
            If SB > 65 Then SB = SB / 2
            If SB > 65 Then SB = SB / 2

            If SA > 40.5 Then SA = SA / 2
            If SA > 40.5 Then SA = SA / 2

            ' Form5.GeciciMi chooses between the two image files; a missing file is swallowed by
            ' the inner Catch, so the export continues without a logo.
            If Not Form5.GeciciMi Then
                wsheet.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\logo.bmp", False, True, 35 - ((SB)), 18, SB, SA)
            End If
            If Form5.GeciciMi Then
                wsheet.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\Gecici.bmp", False, True, 35 - ((SB)), 18, SB, SA)
            End If

        Catch ex As Exception
        End Try

        'Header
        xlapp.Cells(1, 1).Font.Size = 14
        xlapp.Cells(1, 1).Font.Bold = True
        xlapp.Cells(1, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)

        xlapp.Cells(5, 1).Font.Underline = True
        xlapp.Cells(5, 1).Font.Bold = True
        xlapp.Cells(5, 1).Value = Format(DateTimePicker1.Text, "Short date") & " - " & Format(DateTimePicker2.Text, "Short date") & " Tarihleri Arasi Alinan Kayitlar (Sinif Bazli - Detayli)"

        xlapp.Cells(7, 1).Value = "Adi ve Soyadi"
        xlapp.Cells(7, 2).Value = "Sinifi"
        xlapp.Cells(7, 1).Font.Bold = True
        xlapp.Cells(7, 1).horizontalAlignment = 3
        xlapp.Cells(7, 2).Font.Bold = True
        xlapp.Cells(7, 2).horizontalAlignment = 3

        Dim IV As Integer = 8

        y2.Text = "% 10"
        y2.Refresh()

        For I = 0 To DataGridView2.Rows.Count - 1

            xlapp.Cells(IV, 1).Value = Trim(DataGridView2.Rows(I).Cells(0).Value)
            xlapp.Cells(IV, 2).Value = Trim(DataGridView2.Rows(I).Cells(1).Value)

            IV = IV + 1
            ' Rows are mapped onto 10 to 100 percent; for example, row 3 of 4 gives Int(270 / 4) +
            ' 10 = 77.
            y2.Text = "% " & Int((90 * (I + 1)) / DataGridView2.Rows.Count) + 10
            y2.Refresh()
        Next


        ' IV - 1 is the last data row written, so the bordered range spans the header and all
        ' names.
        xlapp.Range(xlapp.Cells(7, 1), xlapp.Cells(IV - 1, 2)).Select()
        xlapp.Selection.Borders.Color = 0L

        xlapp.Range(xlapp.Cells(8, 2), xlapp.Cells(IV - 1, 2)).Select()
        xlapp.Selection.horizontalAlignment = 2


        xlapp.Cells(IV, 1).Value = "TOPLAM"
        xlapp.Cells(IV, 2).Value = Label7.Text
        xlapp.Cells(IV, 1).horizontalAlignment = 4
        xlapp.Cells(IV, 1).Font.Bold = True
        xlapp.Cells(IV, 2).Font.Bold = True


        xlapp.Visible = True
        BeklePanel2.Visible = False
        Catch hata As Exception
            ' Quitting with alerts off discards the unsaved workbook instead of prompting.
            BeklePanel2.Visible = False
            If xlapp IsNot Nothing Then
                xlapp.DisplayAlerts = False
                xlapp.Quit()
            End If
            Throw
        End Try


        ' Reached only after a successful export, because the Catch rethrows.
        GC.Collect()


    End Sub

End Class
