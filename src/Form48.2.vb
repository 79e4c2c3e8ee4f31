Partial Public Class Form48
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles clicks on Label60 by exporting the payment grid to a new Excel workbook. The sheet
    ''' gets a title from BilgilerDataGridView rows 0 and 1, three labelled lines from Label17,
    ''' Label16 and Label18, the payment rows, the total from Label28, a creation-date line and a
    ''' logo. A permission check and an empty-grid check run before Excel is started.
    ''' </summary>
    Private Sub Label60_Click(sender As Object, e As EventArgs) Handles Label60.Click

        ' Only the user named "Yonetici" skips the check; anyone else needs at least one row back
        ' from YetkiBul(26).
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            ' YetkiBul returns nothing that is used here; its result is read from
            ' Form5.YetkilerDataGridView, so this call must come before the row count below.
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", 0 + 0, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        ' Refused before Excel is started, so no empty workbook is left open.
        If MuhOgretmenOdemeDataGridView.Rows.Count = 0 Then
            MsgBox("Tabloda herhangi bir odeme bulunmamaktadir.", 0 + 0, "Odeme Yok")
            Exit Sub
        End If

        ' a indexes grid rows. x and y are the logo width and height; they are Integer, so each
        ' halving rounds to the nearest even number on .5, and a height of 81 becomes 40.
        Dim a, x, y As Integer
        ' These are late-bound Objects, so every Excel member below is resolved only at run time:
        ' vx is the application, vy the new workbook and vz its first worksheet.
        Dim vx, vy, vz
        ' say is the next sheet row to write; each block below moves it down.
        Dim say As Integer = 1
        BeklePanel.Visible = True
        ' Refresh paints the panel before the COM calls block the UI thread.
        BeklePanel.Refresh()
        ' Any failure in the outer block hides the wait panel, closes Excel without prompting and
        ' rethrows the exception.
        Try
        ' CreateObject starts a new Excel instance through COM, and throws if Excel is not
        ' installed or registered.
        vx = CreateObject("Excel.Application")
        vy = vx.Workbooks.Add()
        vz = vy.Worksheets(1)
        vx.Columns("A").columnwidth = 13
        vx.Columns("B").columnwidth = 16
        vx.Columns("C").columnwidth = 11
        vx.Columns("D").columnwidth = 18
        vx.Columns("E").columnwidth = 18
        ' Bolding A1:E7 covers the title, the three info lines and the header row 7; payment rows
        ' from row 8 onward stay normal weight.
        vx.Range("A1:E7").Select()
        vx.Selection.Font.Bold = True
        vx.Cells(1, 1).Font.Size = 14
        ' BilgilerDataGridView must have at least two rows here. Rows 3 and 4 are read later,
        ' inside the inner Try.
        vx.Cells(say, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) + " " + Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        say = say + 2
        vx.Cells(say, 1).Font.Underline = True
        vx.Cells(say, 1).Value = "Adi Soyadi"
        ' The value cells fall inside the bolded range, so they are unbolded one by one and only
        ' the captions stay bold.
        vx.Cells(say, 2).Font.Bold = False
        vx.Cells(say, 2).Value = ": " + Trim(Label17.Text)

        say = say + 1
        vx.Cells(say, 1).Font.Underline = True
        vx.Cells(say, 1).Value = "Ogretmen No"
        vx.Cells(say, 2).Font.Bold = False
        vx.Cells(say, 2).Value = ": " + Trim(Label16.Text)

        say = say + 1
        vx.Cells(say, 1).Font.Underline = True
        vx.Cells(say, 1).Value = "Bransi"
        vx.Cells(say, 2).Font.Bold = False
        vx.Cells(say, 2).Value = ": " + Trim(Label18.Text)

        ' Header lands on row 7 (1, +2, +1, +1, +2), so data starts on row 8. With 3 payments, say
        ' ends at 11 and the bordered range is A7:E10.
        say = say + 2
        vx.Cells(say, 1).Value = "Odeme Tarihi"
        vx.Cells(say, 2).Value = "Odeme Tutari (₺)"
        vx.Cells(say, 3).Value = "Makbuz No"
        vx.Cells(say, 4).Value = "Odemeyi Yapan"
        vx.Cells(say, 5).Value = "Odemeyi Alan"
        say = say + 1
        ' Grid columns 0 to 4 map to sheet columns A to E in order. The amount in column 1 is
        ' copied without Trim, unlike the others.
        For a = 0 To MuhOgretmenOdemeDataGridView.Rows.Count - 1
            vx.Cells(say, 1).Value = Trim(MuhOgretmenOdemeDataGridView.Rows(a).Cells(0).Value)
            vx.Cells(say, 2).Value = MuhOgretmenOdemeDataGridView.Rows(a).Cells(1).Value
            vx.Cells(say, 3).Value = Trim(MuhOgretmenOdemeDataGridView.Rows(a).Cells(2).Value)
            vx.Cells(say, 4).Value = Trim(MuhOgretmenOdemeDataGridView.Rows(a).Cells(3).Value)
            vx.Cells(say, 5).Value = Trim(MuhOgretmenOdemeDataGridView.Rows(a).Cells(4).Value)
            say = say + 1
        Next
        ' say - 1 is the last data row, and Trim turns it into text for the range address.
        vx.Range("A7:E" + Trim(say - 1)).Select()
        ' Setting the colour on Borders draws black lines on every edge of each cell in the header
        ' and data rows.
        vx.Selection.Borders.Color = 0L
        vx.Range("C8:C" + Trim(say - 1)).Select()
        vx.selection.horizontalAlignment = 3

        vx.Range("B8:B" + Trim(say - 1)).Select()
        vx.Selection.NumberFormat = "@"
        vx.selection.horizontalAlignment = 4

        ' This leaves one empty row between the table and the total.
        say = say + 1
        vx.Cells(say, 1).Value = "Toplam Odeme Tutari : " + Trim(Label28.Text) + " ₺"
        vx.Cells(say, 1).Font.Size = 14
        say = say + 1
        ' The footer goes on the row directly below the total.
        vx.Cells(say, 1).Value = "* Bu liste " + Today.Date + " tarihinde olusturulmustur."
        ' A missing bitmap or unreadable size row only drops the logo; the sheet is still shown.
        Try
            ' Val reads only the leading number in the text and gives 0 if there is none, so a bad
            ' size row yields a zero size rather than an error.
            x = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
            y = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))
            ' Each side is halved at most twice: 200 becomes 50, but 300 still ends at 75.
            If x > 65 Then x = x / 2
            If x > 65 Then x = x / 2
            If y > 40.5 Then y = y / 2
            If y > 40.5 Then y = y / 2
            ' GeciciMi chooses the bitmap. Both branches place it at the same position and size.
            If Form5.GeciciMi = False Then
                ' Left is 400 - x, so the logo's right edge sits at 400 points whatever its width.
                vz.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\logo.bmp", False, True, 400 - x, 1, x, y)
            End If
            If Form5.GeciciMi = True Then
                vz.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\Gecici.bmp", False, True, 400 - x, 1, x, y)
            End If
        Catch ex As Exception

        End Try
        ' The panel is hidden before Excel is shown, so the two do not overlap.
        BeklePanel.Visible = False
        ' Excel is shown only once filled; the workbook is never saved here.
        vx.Visible = True
        Catch hata As Exception
            BeklePanel.Visible = False
            ' vx is still Nothing if CreateObject itself failed, and then there is no instance to
            ' close.
            If vx IsNot Nothing Then
                ' Turning off alerts lets Quit close the unsaved workbook without a save prompt.
                vx.DisplayAlerts = False
                vx.Quit()
            End If
            ' Throw with no argument rethrows the same exception with its original stack after the
            ' cleanup.
            Throw
        End Try
        ' This is reached only on success, because the rethrow leaves the method first.
        GC.Collect()
    End Sub

    ''' <summary>
    ''' Labels 58 and 60 to 65 share one hover pattern: entering sets RGB 193, 208, 227 and leaving
    ''' sets RGB 242, 242, 242.
    ''' </summary>
    Private Sub Label58_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label58.MouseEnter
        Label58.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label58_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label58.MouseLeave
        ' The nested CType calls reduce to the plain value 242 for each channel.
        Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label60_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label60.MouseEnter
        Label60.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label60_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label60.MouseLeave
        Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label61_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label61.MouseEnter
        Label61.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label61_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label61.MouseLeave
        Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label62_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label62.MouseEnter
        Label62.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label62_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label62.MouseLeave
        Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label63_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label63.MouseEnter
        Label63.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label63_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label63.MouseLeave
        Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label64_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label64.MouseEnter
        Label64.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label64_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label64.MouseLeave
        Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label65_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label65.MouseEnter
        Label65.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label65_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label65.MouseLeave
        Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    ''' <summary>
    ''' Checking or unchecking either box runs the same refill, so the lessons table is rebuilt
    ''' whichever box changes.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        DerslerTablosunuDoldur()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        DerslerTablosunuDoldur()
    End Sub

End Class
