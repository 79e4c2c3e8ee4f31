' Exports an installment payment plan to a new Excel workbook, and lets the user drag, close and
' get help for this borderless window. The export reads plan rows from DataGridView1, student and
' amount details from labels and TextBox5, header text and logo size from BilgilerDataGridView,
' and permission and logo choice from Form5. It writes them into Excel through late-bound
' automation. Three title-bar pieces share the NewPoint, X and Y fields, so a drag that starts on
' any of them moves the form.
Partial Public Class Form91
    Inherits System.Windows.Forms.Form

    Private Sub Label33_Click(sender As System.Object, e As System.EventArgs) Handles Label33.Click

        ' Any user whose trimmed name is not the literal "Yonetici" must pass a permission lookup.
        ' After Form5.YetkiBul(26) runs, an empty YetkilerDataGridView means the export is refused
        ' before anything else is checked.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi") : Exit Sub
        End If

        ' An empty grid means no plan has been generated yet, so there is nothing to write.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Taksit Plani Henuz Olusturulmamis. Lutfen Once 'Taksitlendirilecek Toplam Borc' ve 'Taksitlendirme Bilgileri' Bolumlerindeki Bilgileri Girip Ardindan 'Taksit Planini Olustur >>' Butonuna Basarak Gecerli Bir Taksit Plani Olusturunuz.", MsgBoxStyle.OkOnly, "Tabloda Veri Yok")
            Exit Sub
        End If

        ' Focus goes back to the name box so the user can type a name, which is printed in row 8.
        If Trim(TextBox5.Text) = "" Then
            MsgBox("          Taksit planina Ait Bir 'Plan Adi' Belirlememissiniz. Lutfen Tanimlayacaginiz Bu Taksit Planina Bir Ad Verin", MsgBoxStyle.OkOnly, "Taksit Plan Adi Tanimlanmamis")
            TextBox5.Select()
            Exit Sub
        End If

        ' i is the next worksheet row for plan data. It starts at 14, directly under the header
        ' row 13.
        Dim i As Integer = 14
        Dim say As Integer = 0

        ' Refresh paints the wait panel now, because the Excel automation below runs on the UI
        ' thread and would otherwise block the repaint.
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        ' App is declared outside the Try so the catch can quit an Excel instance that was already
        ' started.
        Dim App As Object = Nothing
        Try
        ' Because of late binding through CreateObject, every Excel member below is resolved at
        ' run time, so a misspelled property fails only when that line executes.
        App = CreateObject("Excel.Application")
        Dim Wbk As Object = App.Workbooks.Add
        Dim Wks As Object = Wbk.Worksheets(1)

        '1. sutunu  genisletiyoruz.
        App.Columns("A").columnwidth = 17
        '2. sutunu  genisletiyoruz.
        App.Columns("B").columnwidth = 15
        '3. sutunu  genisletiyoruz.
        App.Columns("C").columnwidth = 30

        App.Cells(1, 1).Font.Size = 14
        ' Row 1 joins column 1 of the first two BilgilerDataGridView rows. That grid must hold at
        ' least five rows, since rows 3 and 4 later give the logo size.
        App.Cells(1, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        App.Cells(2, 1).Value = Form5.Label2.Text
        App.Range("A1:A2").Select()
        App.Selection.Font.Bold = True
        App.Cells(4, 1).Value = "TAKSIT ODEME PLANI LISTESI"

        'Recang Merge.
        '-------------
        Dim ec, ed, ee, ef As Integer
        ' These four values mark row 4 from column 1 to column 3 (A4:C4), so the title spans the
        ' same three columns as the plan table.
        ec = 4
        ed = 1
        ee = 4
        ef = 3
        App.Range(App.Cells(ec, ed), App.Cells(ee, ef)).Merge()

        'Aktar Bilgiler
        '--------------
        App.Range("A4:A4").Select()
        App.Selection.Font.Bold = True

        App.selection.horizontalAlignment = 3
        App.Cells(5, 1).Value = "Numarasi"
        App.Cells(6, 1).Value = "Adi Soyadi"
        App.Cells(7, 1).Value = "Sinifi"
        App.Cells(8, 1).Value = "Taksit Plani Adi"
        App.Cells(9, 1).Value = "Toplam Borc"
        App.Cells(10, 1).Value = "Pesinat Tutari"
        App.Cells(11, 1).Value = "Kalan Borc"

        ' The ": " prefix makes column B read as the value beside each column A caption, and rows
        ' 9 to 11 also get the lira sign.
        App.Cells(5, 2).Value = ": " & Trim(Label15.Text)
        App.Cells(6, 2).Value = ": " & Trim(Label16.Text)
        App.Cells(7, 2).Value = ": " & Trim(Label17.Text)

        App.Cells(8, 2).Value = ": " & Trim(TextBox5.Text)
        App.Cells(9, 2).Value = ": " & Trim(Label18.Text) & " ₺"
        App.Cells(10, 2).Value = ": " & Trim(Label19.Text) & " ₺"
        App.Cells(11, 2).Value = ": " & Trim(Label20.Text) & " ₺"

        'Kisi Bilgilerini Kalin Yapiyoruz.
        '---------------------------------
        App.Range("A5:A11").Select()
        App.Selection.Font.Bold = True

        App.selection.horizontalAlignment = 1
        App.Range("B5:B11").Select()
        App.selection.horizontalAlignment = 1

        'Taksit Plani Basliklari Yazdirma
        '--------------------------------
        App.Cells(13, 1).Value = "VADE TARİHİ"
        App.Cells(13, 2).Value = "TUTAR (₺)"
        App.Cells(13, 3).Value = "ACIKLAMA"

        App.Range("A13:C13").Select()
        App.Selection.Font.Bold = True
        App.selection.horizontalAlignment = 3

        'Renklendiriyoruz
        '----------------
        App.Selection.interior.Color = RGB(220, 220, 220)

        ' Each grid row becomes one sheet row, with its first three cells trimmed into columns A
        ' to C.
        For c = 0 To DataGridView1.Rows.Count - 1
            App.Cells(i, 1).Value = Trim(DataGridView1.Rows(c).Cells(0).Value)
            App.Cells(i, 2).Value = Trim(DataGridView1.Rows(c).Cells(1).Value)
            App.Cells(i, 3).Value = Trim(DataGridView1.Rows(c).Cells(2).Value)

            i = i + 1
        Next
        ' After the loop, i is one past the last data row, so this range covers the header plus
        ' all data. For example, three plan rows land on rows 14 to 16, i ends at 17, and the
        ' range is A13:C16.
        App.Range("A13:C" & Trim(i - 1)).Select()

        'Bosluklari Cizgi Yapalim
        App.Selection.Borders.Color = 0L

        ' The print date goes one blank row below the table, which is row 18 in the three-row
        ' example.
        App.Cells(i + 1, 1).Value = "* Taksit Plani Yazdirma Tarihi : " & Today.Date

        App.Range("A1:A1").Select()

        'Sağ üstteki logoyu ekliyoruz
        '----------------------------

        Try

            ' The picture's left edge is 415 minus its width, so its right edge stays at 415
            ' points. Form5.GeciciMi chooses the file, and any failure here, such as a missing
            ' file, is swallowed so the export still completes.
            Dim w, h As Integer
            ' Val turns non-numeric text into 0, and assigning the result to an Integer rounds it.
            w = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
            h = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))
            ' Width and height are halved at most twice, with Integer rounding. For example, w 300
            ' becomes 150 then 75 and h 100 becomes 50 then 25, while a value still above its
            ' limit after two halvings is kept.
            If w > 65 Then w = w / 2
            If w > 65 Then w = w / 2
            If h > 40.5 Then h = h / 2
            If h > 40.5 Then h = h / 2
            '-------------------------------------------------------
            If Form5.GeciciMi = False Then Wks.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\logo.bmp", False, True, 415 - w, 1, w, h)
            '----------------------------------------------------------------------------------------------------------------------------------------------------
            If Form5.GeciciMi = True Then Wks.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\Gecici.bmp", False, True, 415 - w, 1, w, h)
            '-------------------------------------------------------************************************************************************************-------
        Catch ex As Exception
        End Try

        BeklePanel.Visible = False

        ' Excel is shown only after the sheet is filled, and the workbook is left open and unsaved
        ' for the user.
        App.Visible = True
        Catch hata As Exception
            ' On failure the wait panel is hidden, Excel quits with alerts off so no save prompt
            ' appears, and the exception passes on to the caller.
            BeklePanel.Visible = False
            If App IsNot Nothing Then
                App.DisplayAlerts = False
                App.Quit()
            End If
            Throw
        End Try
        ' This line is reached only after a successful export, because the catch rethrows.
        GC.Collect()

    End Sub

    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner, captured at mouse down by
    ''' any of the three title pieces.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer

    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        ' For example, a form at (100,50) with the cursor at (130,60) gives an offset of (30,10).
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = MouseButtons.Left Then
            ' Subtracting the stored offset keeps the grabbed point under the cursor. Continuing
            ' the example, a cursor at (200,90) moves the form to (170,80).
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' This captures the same offset as Baslik_Orta, so a drag can start on this piece too.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' This captures the same offset as Baslik_Orta, so a drag can start on this piece too.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Dispose follows Close so the form's resources are released immediately.
        Close() : Me.Dispose()
    End Sub

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Label4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        ' The label gets a highlight colour on hover, and Color.Empty on leave returns it to its
        ' default.
        Label4.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label4.BackColor = Color.Empty
    End Sub

    Private Sub Soru_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.Click
        Try
            ' This opens the help page in the default browser, and any error from starting the
            ' process is ignored.
            System.Diagnostics.Process.Start("https://help.example/yardim-videolari/senet-olusturma")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Soru_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.PencereButonSoruAktif2
    End Sub

    Private Sub Soru_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.PencereButonSoruPasif
    End Sub

End Class
