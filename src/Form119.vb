''' <summary>
''' Lets the user tick groups in a checkbox grid and then builds, for the chosen date range, an
''' Excel workbook with one attendance sheet for each ticked group. Load fills the table adapters,
''' lays out the borderless window and copies every group into DataGridView1 unticked. From then on
''' Label6 holds the running count of ticked rows, kept by cell clicks and by the Label7 (tick all)
''' and Label5 (clear all) handlers. Label4 reads that count and drives Excel through late-bound
''' COM, one sheet after another. The three title-bar pieces share the X, Y offset fields so that
''' dragging any of them moves the window.
''' </summary>
Public Class Form119
    ''' <summary>
    ''' Scratch point reused by all three MouseMove handlers to compute the new window position.
    ''' </summary>
    Private NewPoint As New Point
    ''' <summary>
    ''' Applied to columns 0 and 1 of a ticked row and reset to Color.Empty when the row is
    ''' unticked.
    ''' </summary>
    Private SecAnaRenk As Color = Color.FromArgb(28, 113, 170)
    Private SecAltRenk As Color = Color.FromArgb(140, 198, 236)
    ''' <summary>
    ''' Cursor offset from the form's top-left corner, captured on MouseDown. Example: form at
    ''' (100,50), press at (130,60) gives X=30, Y=10; moving the cursor to (200,90) puts the form at
    ''' (170,80), so the grab point stays under the cursor.
    ''' </summary>
    Dim X, Y As Integer
    ''' <summary>
    ''' Positions the title strip from the current width, e.g. Width 600 gives the middle piece 455
    ''' pixels and puts the right piece at Left 497. Load calls it first, so it uses the designer
    ''' size. It always returns 1.
    ''' </summary>
    Function Giydir()
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        ' Reparenting makes Zaman's Top and Left relative to the footer panel rather than the
        ' form.
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta : Basligimiz.Left = 3 : Basligimiz.Top = 3
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function
    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        ' The form is disposed right after closing, so it cannot be shown again.
        Close() : Me.Dispose()
    End Sub

    Private Sub Baslik_Sol_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' MousePosition is in screen coordinates, so subtracting Location gives an offset inside
        ' the form.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only a left-button drag moves the window; plain hovering also raises MouseMove.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same offset capture as the left piece, so the whole title strip acts as one drag handle.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same offset capture as the other two title pieces.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Each group row becomes (False, trimmed column 0, trimmed column 1), so the list starts with
    ''' nothing ticked, matching Label6 = "0" set in Load. Nothing is cleared first, so a second
    ''' call appends the groups again.
    ''' </summary>
    Function Gruplari_Doldur()
        If GruplarDataGridView.Rows.Count = 0 Then Return 1

        For sayi = 0 To GruplarDataGridView.Rows.Count - 1
            DataGridView1.Rows.Add(False, Trim(GruplarDataGridView.Rows(sayi).Cells(0).Value), Trim(GruplarDataGridView.Rows(sayi).Cells(1).Value))
        Next
        Return 1
    End Function


    Private Sub Form119_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        ' These fills must run before Gruplari_Doldur, which reads GruplarDataGridView. The export
        ' later reads the first two Bilgiler rows and the GrupAtama rows.
        Me.GruplarTableAdapter.Fill(Me.Database3DataSet.Gruplar)
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Me.GrupAtamaTableAdapter.Fill(Me.Database3DataSet.GrupAtama)

        Gruplari_Doldur()

        Label6.Text = "0"
        BeklePanel.Visible = False

        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        Label2.Parent = PictureBox5 : Label2.Left = 0 : Label2.Top = 0

    End Sub

    Private Sub Form119_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' Two gray rectangles, the second inset by one pixel, draw a two-pixel frame around the
        ' borderless window.
        e.Graphics.DrawRectangle(Pens.Gray, _
           0, 0, _
           Me.Width - 1, _
           Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, _
            1, 1, _
            Me.Width - 3, _
            Me.Height - 3)
    End Sub

    Private Sub Label4_MouseEnter(sender As Object, e As EventArgs) Handles Label4.MouseEnter
        Label4.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label4_MouseLeave(sender As Object, e As EventArgs) Handles Label4.MouseLeave
        Label4.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label5_MouseEnter(sender As Object, e As EventArgs) Handles Label5.MouseEnter
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label5_MouseLeave(sender As Object, e As EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label7_MouseEnter(sender As Object, e As EventArgs) Handles Label7.MouseEnter
        Label7.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label7_MouseLeave(sender As Object, e As EventArgs) Handles Label7.MouseLeave
        Label7.BackColor = Color.FromArgb(242, 242, 242)
    End Sub


    Private Sub DataGridView1_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' A header click reports RowIndex -1 and must not toggle anything.
        If e.RowIndex < 0 Then Exit Sub

        If DataGridView1.Rows.Count = 0 Then Label6.Text = "0" : Exit Sub

        ' The count is read back from Label6's text, changed by exactly one, and written back. The
        ' toggle acts on CurrentRow, not on e.RowIndex.
        Dim Toplam As Integer = Label6.Text
        If DataGridView1.CurrentRow.Cells(0).Value = False Then
            DataGridView1.CurrentRow.Cells(0).Value = True
            DataGridView1.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView1.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            Toplam += 1
        Else
            DataGridView1.CurrentRow.Cells(0).Value = False
            DataGridView1.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            Toplam -= 1
        End If

        Label6.Text = Toplam
        ' Together with the SelectionChanged handler, this leaves the custom colors as the only
        ' row highlight.
        DataGridView1.CurrentCell.Selected = False
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        DataGridView1.ClearSelection()
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        If DataGridView1.Rows.Count = 0 Then Label6.Text = "0" : Exit Sub

        ' Every row is ticked, and the count is then set to the row count instead of incremented,
        ' so it stays right when some rows were already ticked.
        For indis = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(indis).Cells(0).Value = True
            DataGridView1.Rows(indis).Cells(0).Style.BackColor = SecAnaRenk
            DataGridView1.Rows(indis).Cells(1).Style.BackColor = SecAltRenk
        Next

        Label6.Text = DataGridView1.Rows.Count
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        If DataGridView1.Rows.Count = 0 Then Label6.Text = "0" : Exit Sub

        ' The reverse of Label7_Click: every row is unticked and the count reset to zero.
        For indis = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(indis).Cells(0).Value = False
            DataGridView1.Rows(indis).Cells(0).Style.BackColor = Color.Empty
            DataGridView1.Rows(indis).Cells(1).Style.BackColor = Color.Empty
        Next

        Label6.Text = "0"
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' The export refuses to start when there are no groups or when the tick count is zero.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Sisteme Kayitli Hicbir Grup Bulunamadi.", MsgBoxStyle.OkOnly, "Grup Yok") : Exit Sub
        ElseIf Label6.Text = "0" Then
            MsgBox("          Gruplar Listesinden Hicbir Grup Secmemissiniz.", MsgBoxStyle.OkOnly, "Grup Secilmemis") : Exit Sub
        End If

        'Verilen İki Tarih Arasındaki Yoklamaları Getir
        'DERS KODU, TARIH, SAAT, DERSNO, DERSADI, GRUPADI, GRUPKODU, ALACAGI, ÖĞRETMEN KODU, ÖĞRETMENADI, SOYADI, KONU    
        Dim Sayfa As Integer = 1
        Dim DersTarihi, OncekiTarihEksize, BaslangicT, BitisT As Date
        Dim GrupAdi, GrupKodu As String

        ' Needs at least two Bilgiler rows; column 1 of rows 0 and 1 forms the name shown in every
        ' sheet title.
        Dim Kurum As String = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        ' Block bounds start at index 1, so index 0 is never used. The arrays are resized for
        ' each group to hold one block per lesson row.
        Dim Satirlar(100), Yukseklikler(100) As Integer
        Dim SonSutun As Integer
        Dim i, satir As Integer

        Label1.Text = "_ / _"
        ' Refresh paints the wait panel at once, because the export loop keeps the UI thread busy
        ' until it ends.
        BeklePanel.Visible = True : BeklePanel.Refresh()
        ' The date-block loop starts a new block only when the date changes, so it expects rows of
        ' one date to be adjacent, as this Tarih, DersNo order gives.
        GrupDersOgretmenBindingSource.Sort = "Tarih, DersNo"

        ' Declared outside the Try so the Catch block can quit the Excel instance it started.
        Dim excel As Object = Nothing
        Try
        excel = CreateObject("Excel.Application")
        Dim book As Object = excel.Workbooks.Add()
        Dim sheet As Object

        Dim Sheet_Sayisi As Integer = 0

        ' Both bounds are parsed from the pickers' display text.
        BaslangicT = DateTimePicker3.Text : BitisT = DateTimePicker4.Text

        Dim Sayim, Sayim2, Sayim3, Sayim4 As Integer
        Dim Borderli_Sinir, Borderli_Toplam As Integer : Borderli_Sinir = 0 : Borderli_Toplam = 0

        'KaçTane seçilmiş Gruplarlı Toplam
        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Value = True Then
                Borderli_Sinir += 1
            End If
        Next

        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(0).Value = True Then
                Borderli_Toplam += 1 : Label1.Text = Borderli_Toplam & " / " & Borderli_Sinir : Label1.Refresh()
                GrupAdi = DataGridView1.Rows(i).Cells(1).Value
                GrupKodu = DataGridView1.Rows(i).Cells(2).Value
                Sheet_Sayisi += 1
                ' A new workbook may hold fewer sheets than ticked groups; a sheet is appended
                ' after the last one only when the next index would pass the end.
                If Sheet_Sayisi > book.Worksheets.Count Then book.Worksheets.Add(After:=book.Worksheets(book.Worksheets.Count))
                sheet = book.Worksheets(Sheet_Sayisi)
                ' Excel rejects duplicate or invalid sheet names; the resulting COM error goes to
                ' the Catch block.
                sheet.Name = GrupAdi
                sheet.PageSetup.Orientation = 2
                sheet.PageSetup.TopMargin = 25
                sheet.PageSetup.BottomMargin = 5
                sheet.PageSetup.LeftMargin = 15
                sheet.PageSetup.RightMargin = 5
                ' The excel.Cells, Columns and Range calls below act on the active sheet, so this
                ' Select is what routes them to the current group's sheet.
                book.Worksheets(Sheet_Sayisi).Select()
                ' When ticked, each sheet prints one page wide and as many pages tall as needed.
                If CheckBox7.Checked = True Then
                    sheet.PageSetup.Zoom = False
                    sheet.PageSetup.FitToPagesWide = 1
                    sheet.PageSetup.FitToPagesTall = False
                End If
                'Tabloyu Çekiyorsun
                GrupDersOgretmenTableAdapter.IkiTarihArasiGrupDersleri(Me.Database3DataSet.GrupDersOgretmen, BaslangicT, BitisT, GrupKodu)

                ' A group with no lessons in the range keeps its named sheet but gets no content.
                If GrupDersOgretmenDataGridView.Rows.Count <= 0 Then Continue For

                ' Column A holds row numbers, B the names, and C onward one column per lesson, so
                ' 5 lessons give SonSutun 7. Sayim3 counts the date blocks, and Sayim4 restarts
                ' student numbering at 1 for each group.
                Sayim4 = 1 : Sayim3 = 0 : SonSutun = GrupDersOgretmenDataGridView.Rows.Count + 2
                ' One slot per lesson row is enough, because each date block holds at least one
                ' lesson and indices start at 1.
                ReDim Satirlar(GrupDersOgretmenDataGridView.Rows.Count), Yukseklikler(GrupDersOgretmenDataGridView.Rows.Count)


                excel.Columns("A").columnwidth = 3
                For satir = 3 To SonSutun
                    excel.Columns(satir).columnwidth = 3
                Next

                excel.Cells(1, 1).Value = UCase(Kurum) & " " & BaslangicT & " - " & BitisT & " ARASI " & UCase(GrupAdi) & " YOKLAMA LISTESI"
                excel.Range(excel.Cells(1, 1), excel.Cells(1, SonSutun)).Merge()
                excel.Cells(1, 1).horizontalAlignment = 3
                excel.Cells(2, 2).Value = "TARIH"
                excel.Cells(3, 2).Value = "DERSLER"

                'Ders Tarihleri doldur
                Sayim = 3 : Sayim2 = 3
                ' Dates are compared after short-date formatting, so different times on one day do
                ' not split a block.
                DersTarihi = FormatDateTime(GrupDersOgretmenDataGridView.Rows(0).Cells(1).Value, DateFormat.ShortDate)

                For satir = 0 To GrupDersOgretmenDataGridView.Rows.Count - 1

                    OncekiTarihEksize = FormatDateTime(GrupDersOgretmenDataGridView.Rows(satir).Cells(1).Value, DateFormat.ShortDate)
                    If OncekiTarihEksize = DersTarihi Then
                        excel.Cells(3, Sayim).Value = GrupDersOgretmenDataGridView.Rows(satir).Cells(4).Value  'Gruptaki Derslerin adlarını koyuyor
                        Sayim += 1
                    Else
                        ' A one-lesson date gets a 10-wide column and a two-lesson date two 5-wide
                        ' columns, so the merged date fits; wider blocks keep width 3.
                        If Sayim - Sayim2 = 1 Then excel.Columns(Sayim2).columnwidth = 10 'Tek malsa Buraya Gir
                        If Sayim - Sayim2 = 2 Then
                            excel.Columns(Sayim2).columnwidth = 5
                            excel.Columns(Sayim2 + 1).columnwidth = 5
                        End If
                        excel.Cells(2, Sayim2).Value = DersTarihi
                        excel.Range(excel.Cells(2, Sayim2), excel.Cells(2, Sayim - 1)).Merge()
                        Sayim3 += 1
                        Satirlar(Sayim3) = Sayim2 : Yukseklikler(Sayim3) = Sayim - 1

                        Sayim2 = Sayim
                        DersTarihi = OncekiTarihEksize

                        'DERSLER DUZENLE
                        excel.Cells(3, Sayim).Value = GrupDersOgretmenDataGridView.Rows(satir).Cells(4).Value  'Gruptaki Derslerin adlarını koyuyor
                        Sayim += 1
                    End If

                    ' The last row must close the still-open block, because no later date change
                    ' will.
                    If satir = GrupDersOgretmenDataGridView.Rows.Count - 1 Then 'Eger son sıradaysan Son Bir boşluk yapman lazım.
                        If Sayim - Sayim2 = 1 Then excel.Columns(Sayim2).columnwidth = 10 'Tek malsa Buraya Gir

                        If Sayim - Sayim2 = 2 Then
                            excel.Columns(Sayim2).columnwidth = 5
                            excel.Columns(Sayim2 + 1).columnwidth = 5
                        End If

                        excel.Cells(2, Sayim2).Value = DersTarihi

                        excel.Range(excel.Cells(2, Sayim2), excel.Cells(2, Sayim - 1)).Merge()
                        Sayim3 += 1
                        Satirlar(Sayim3) = Sayim2 : Yukseklikler(Sayim3) = Sayim - 1
                    End If
                Next

                ' Lesson names in row 3 are rotated to vertical text so they fit the narrow
                ' columns.
                excel.Range(excel.Cells(3, 3), excel.Cells(3, SonSutun)).Select()
                excel.Selection.Orientation = 90
                excel.Selection.horizontalAlignment = 3
                excel.Range(excel.Cells(2, 3), excel.Cells(2, SonSutun)).Select()
                excel.Selection.horizontalAlignment = 3


                Sayim = 3
                ' Students are the GrupAtama rows whose column 4 equals this group's code. They
                ' are written from row 4 down, with columns 1 and 2 joined as the name and a
                ' running number in column A.
                For satir = 0 To GrupAtamaDataGridView.Rows.Count - 1
                    If GrupAtamaDataGridView.Rows(satir).Cells(4).Value = GrupKodu Then
                        Sayim += 1
                        excel.Cells(Sayim, 2).Value = GrupAtamaDataGridView.Rows(satir).Cells(1).Value & " " & GrupAtamaDataGridView.Rows(satir).Cells(2).Value
                        excel.Cells(Sayim, 1).Value = Sayim4 & "."
                        Sayim4 += 1
                    End If
                Next

                ' The signature row follows the last student, 50 points tall.
                Sayim += 1
                excel.Cells(Sayim, 2).Value = "OGRETMEN IMZA" 'Imza acılması için alan

                excel.Rows(Sayim).RowHeight = 50
                excel.Cells(Sayim, 2).VerticalAlignment = 2

                ' Column B is autofitted only after every name has been written.
                excel.Columns("B").Autofit() ' Unvanların sığması için format ayarı yapıyor


                ' The whole used range gets black borders first; each recorded date block then
                ' gets its own outline from row 2 down to the signature row.
                excel.Range(excel.Cells(1, 1), excel.Cells(Sayim, SonSutun)).Select()
                excel.Selection.Borders.Color = 0L
                If Sayim3 > 0 Then
                    For satir = 1 To Sayim3
                        excel.Range(excel.Cells(2, Satirlar(satir)), excel.Cells(Sayim, Yukseklikler(satir))).BorderAround(1, 3)
                    Next
                End If

            End If
        Next

        ' The first sheet is activated and Excel is made visible only after every sheet is built.
        book.Worksheets(1).Select()
        excel.Visible = True
        BeklePanel.Visible = False
        Catch hata As Exception
            ' On failure the wait panel is hidden and the Excel instance closes without save
            ' prompts. The bare Throw keeps the original stack trace.
            BeklePanel.Visible = False
            If excel IsNot Nothing Then
                excel.DisplayAlerts = False
                excel.Quit()
            End If
            Throw
        End Try
        ' Reached only on the success path, since the Catch block rethrows.
        GC.Collect()
    End Sub
End Class
