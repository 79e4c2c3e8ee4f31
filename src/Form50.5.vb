' Exports the installment grid to a new Excel workbook through late-bound COM automation and opens
' another form as a modal dialog. Users other than "Yonetici" must first pass a permission lookup.
' The export writes a title block, a header row, one sheet row per grid row, totals taken from
' labels, borders and an optional logo, then makes Excel visible. If anything fails, it hides the
' wait panel, quits Excel and rethrows.
Partial Public Class Form50
    Inherits System.Windows.Forms.Form

    Private Sub Label20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label20.Click
        ' Non-"Yonetici" users are checked with Form5.YetkiBul(26). An empty permissions grid
        ' means no right, so the export stops with a message.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        If TAKSITDGV.Rows.Count = 0 Then
            Exit Sub
        End If
        ' N is the next sheet row to write. Data starts at row 7, below the header on row 6.
        Dim N As Integer = 7, I As Integer, XlApp As Object, Wb As Object, Ws As Object, X, Y As Integer
        BeklePanel.Visible = True
        y1.Visible = False
        ' Refresh paints the wait panel before the blocking COM calls start.
        BeklePanel.Refresh()
        Try
        XlApp = CreateObject("Excel.Application")
        Wb = XlApp.Workbooks.Add
        Ws = Wb.Worksheets(1)
        XlApp.Columns("A").columnwidth = 25
        XlApp.Columns("B").columnwidth = 12
        XlApp.Columns("C").columnwidth = 16
        XlApp.Columns("D").columnwidth = 15
        XlApp.Cells(1, 1).Font.Size = 14
        ' The title joins column 1 of the first two info rows. Fewer rows throw into the outer
        ' Catch.
        XlApp.Cells(1, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) + " " + Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        XlApp.Cells(2, 1).Value = Form5.Label2.Text
        XlApp.Range("A1:A2").Select()
        XlApp.Selection.Font.Bold = True
        XlApp.Cells(4, 1).Value = Trim(Label7.Text)
        XlApp.Range(XlApp.Cells(4, 1), XlApp.Cells(4, 4)).Merge()
        XlApp.Range("A4:A4").Select()
        XlApp.Selection.Font.Bold = True
        XlApp.selection.horizontalAlignment = 3
        XlApp.Cells(6, 1).Value = "ADI SOYADI"
        XlApp.Cells(6, 2).Value = "SINIFI"
        XlApp.Cells(6, 3).Value = "VADE TARIHI"
        XlApp.Cells(6, 4).Value = "VADE TUTARI"
        XlApp.Range("A6:D6").Select()
        XlApp.Selection.Font.Bold = True
        XlApp.selection.horizontalAlignment = 3
        XlApp.Selection.interior.Color = RGB(220, 220, 220)
        For I = 0 To TAKSITDGV.Rows.Count - 1
            XlApp.Cells(N, 1).Value = Trim(TAKSITDGV.Rows(I).Cells(0).Value) + " " + Trim(TAKSITDGV.Rows(I).Cells(1).Value)
            XlApp.Cells(N, 2).Value = Trim(TAKSITDGV.Rows(I).Cells(2).Value)
            XlApp.Cells(N, 3).Value = Trim(TAKSITDGV.Rows(I).Cells(3).Value)
            XlApp.Cells(N, 4).Value = Trim(TAKSITDGV.Rows(I).Cells(4).Value)
            N = N + 1
        Next I
        ' After the loop N is one past the last data row, so a blank row is left. For example,
        ' three grid rows fill rows 7 to 9, N is 10, and the summaries go on rows 11 and 12.
        XlApp.Cells(N + 1, 1).Value = "LISTELENEN TAKSIT SAYISI : " + Trim(Label4.Text)
        XlApp.Cells(N + 2, 1).Value = "LISTELENEN TAKSITLER TOPLAMI : " + Trim(Label5.Text) + " ₺"
        ' N - 1 is the last data row, so borders cover the header through the data.
        XlApp.Range("A6:D" + Trim(N - 1)).Select()
        XlApp.Selection.Borders.Color = RGB(0, 0, 0)
        XlApp.Range("D7:D" + Trim(N - 1)).Select()
        XlApp.selection.horizontalAlignment = 2


        ' Errors while adding the logo are swallowed, so a missing image does not stop the export.
        Try 'kurum logosu ekleniyor excele
            ' The logo size comes from info rows 3 and 4. Each dimension is halved at most twice.
            ' For example, a width of 200 becomes 100, then 50.
            X = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
            Y = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))
            If X > 65 Then
                X = X / 2
            End If
            If X > 65 Then
                X = X / 2
            End If
            If Y > 40.5 Then
                Y = Y / 2
            End If
            If Y > 40.5 Then
                Y = Y / 2
            End If
            If Form5.GeciciMi = False Then
                ' A left position of 400 - X puts the picture's right edge at 400 points.
                ' Form5.GeciciMi chooses which image file is used.
                Ws.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\logo.bmp", False, True, 400 - X, 1, X, Y)
            End If
            If Form5.GeciciMi = True Then
                Ws.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\Gecici.bmp", False, True, 400 - X, 1, X, Y)
            End If
        Catch ex As Exception
        End Try
        BeklePanel.Visible = False
        XlApp.Visible = True
        Catch hata As Exception
            BeklePanel.Visible = False
            ' Excel is quit without prompts so no hidden instance stays running, and the error is
            ' rethrown to the caller.
            If XlApp IsNot Nothing Then
                XlApp.DisplayAlerts = False
                XlApp.Quit()
            End If
            Throw
        End Try
        GC.Collect()
    End Sub



    Private Sub Label21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.Click
        ' ShowDialog blocks this form until Form25 closes.
        Form25.ShowDialog()
    End Sub
End Class
