''' <summary>
''' Prints and previews a per-teacher lesson list, taking its rows and options from Form17's grids
''' and controls. PrintDocument1_PrintPage draws one page per call and keeps its place in the public
''' fields between calls. For that reason, the refresh, page-setup, print and quick-print labels and
''' the anti-alias box each rewind the row index, page number and row counter before rendering.
''' Seven combo boxes, preset in the load handler, supply the column widths. WndProc turns
''' mouse-wheel input into page scrolling of the preview, and the other handlers manage zoom and
''' hover colours.
''' </summary>
Public Class Form18
    ''' <summary>
    ''' Win32 SendMessage, used by WndProc to send scroll commands to the preview control's window.
    ''' Auto lets the runtime pick the ANSI or Unicode entry point. No call here reads the return
    ''' value.
    ''' </summary>
    Private Declare Auto Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    ''' <summary>
    ''' WM_MOUSEWHEEL is the message WndProc intercepts. WM_VSCROLL with SB_PAGEDOWN, SB_PAGEUP and
    ''' SB_ENDSCROLL is what it sends on to the preview.
    ''' </summary>
    Private Const WM_MOUSEWHEEL As Integer = &H20A
    Private Const WM_VSCROLL As Integer = &H115
    Private Const SB_LINEUP As Integer = 0
    Private Const SB_LINEDOWN As Integer = 1
    Private Const SB_PAGEUP As Integer = 2
    Private Const SB_PAGEDOWN As Integer = 3
    Private Const SB_ENDSCROLL As Integer = 8

    ''' <summary>
    ''' Paging state shared by successive PrintPage calls. SiraTut is the next row of
    ''' Form17.DataGridView1 to print, SayfaNo is the page being drawn and YazilacakSatirNo is a
    ''' running row count. OgretmeneOzelDersSirasi is one more than the current row's position in
    ''' its group, so it is 2 on a group's first row. The handlers reset the first three before each
    ''' render, and PrintPage sets the fourth itself when it draws page one.
    ''' </summary>
    Public SiraTut, SayfaNo, YazilacakSatirNo, OgretmeneOzelDersSirasi As Integer
    ''' <summary>
    ''' True when the previous page ended because rows reached the bottom margin rather than at a
    ''' group boundary. The next page then prints no header and simply continues the group's rows.
    ''' PrintPage clears the flag as soon as it has acted on it.
    ''' </summary>
    Public TasmaVar As Boolean
    ''' <summary>
    ''' Date of the last printed row. A row whose date differs from it flips the row background, so
    ''' consecutive rows sharing a date share one shade, even across a page break.
    ''' </summary>
    Public EskiTarih As Date
    ''' <summary>
    ''' Current row background brush plus a 1/2 toggle choosing the next one. A value of 1 means
    ''' Silver is in use and the next date change switches to White; 2 means the reverse. Page one
    ''' primes them as Silver and 1.
    ''' </summary>
    Private FonRenk As Brush
    Private FonRenkSirasi As Integer

    ''' <summary>
    ''' Starts the preview at 100% zoom with a left margin of 60 hundredths of an inch. That margin
    ''' becomes e.MarginBounds.Left in PrintPage and therefore the x position of the first column.
    ''' </summary>
    Private Sub Form18_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.MLogo
        PrintPreviewControl1.Zoom = 1.0
        PrintDocument1.DefaultPageSettings.Margins.Left = 60

        ' The on-screen caption for the topic column follows the same Form17 option that makes
        ' PrintPage print the lesson name before the topic.
        If Form17.CheckBox2.Checked = True Then
            Label9.Text = "Ders Adi - Konu"
        Else
            Label9.Text = "Konu"
        End If

        ' These preselected entries are the default column widths, which PrintPage reads through
        ' Val on each box's text. The order is date, time, student, class, topic, classroom,
        ' attendance. Each index must exist in that box's item list, or the assignment throws
        ' ArgumentOutOfRangeException.
        ComboBox1.SelectedIndex = 10
        ComboBox2.SelectedIndex = 10
        ComboBox3.SelectedIndex = 85
        ComboBox4.SelectedIndex = 50
        ComboBox5.SelectedIndex = 100
        ComboBox6.SelectedIndex = 30
        ComboBox7.SelectedIndex = 1

        ' Making each label a child of a picture box and moving it to 0,0 puts it at the picture
        ' box's top-left corner, in that control's client coordinates, drawn over the picture.
        Label7.Parent = PictureBox15
        Label7.Left = 0
        Label7.Top = 0

        Label8.Parent = PictureBox19
        Label8.Left = 0
        Label8.Top = 0

        Label3.Parent = PictureBox23
        Label3.Left = 0
        Label3.Top = 0
        TrackBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
    End Sub

    ''' <summary>
    ''' Draws one page and sets e.HasMorePages; the PrintDocument raises this event again while that
    ''' is True. A page starts in one of three ways. Page one gets the title, teacher block and
    ''' column header. A later page that starts at a group boundary gets the teacher block and
    ''' header without the title. A continuation page after an overflow gets no header at all. Rows
    ''' are then drawn 22 units apart until the bottom margin or the end of the grid, and a possible
    ''' group break is handled after each row.
    ''' </summary>
    Protected Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Positions are in the units of e.MarginBounds, which are hundredths of an inch by
        ' default. YazmaAlaniUstKenari is the moving y cursor, and the bottom margin is where row
        ' drawing stops.
        Dim YazmakIcinBukulmesiSiniri As Single = e.MarginBounds.Bottom
        Dim YazmaAlaniSolKenari As Single = e.MarginBounds.Left
        Dim YazmaAlaniUstKenari As Single = e.MarginBounds.Top
        Dim Font12BoldAltıÇizgili, Font16Bold, Font8Print, Font8BoldPrint As Font
        Dim SiyahFirça As SolidBrush

        Dim el_ders_aksam As Rectangle

        ' The fonts and the brush are created before the Try so that the Finally can dispose them
        ' on every exit from the Try, including each Exit Sub at a group end.
        Font16Bold = New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point, 0) 'Ana Baslik kelimeleri için
        Font12BoldAltıÇizgili = New Font("Arial", 12, FontStyle.Underline, GraphicsUnit.Point, 0)
        Font8Print = New Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point, 0)
        Font8BoldPrint = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, 0)
        SiyahFirça = New SolidBrush(Color.Black)
        Try

        el_ders_aksam = New Rectangle(10, 10, 100, 20)

        ' Val reads the leading number of each combo box's text, so non-numeric text gives a width
        ' of 0, and a fractional value is rounded when stored as Integer. Each column starts at
        ' the left margin plus all earlier widths plus 2 per gap. For example, with a left margin
        ' of 60, Tarih 70 and Saat 45, the time column starts at 132 and the student column at
        ' 179.
        Dim SabahDersTarihSutunGenislik As Integer = Val(ComboBox1.Text)
        Dim SabahDersSaatSutunGenislik As Integer = Val(ComboBox2.Text)
        Dim SabahDersOgrenciAdSutunGenislik As Integer = Val(ComboBox3.Text)
        Dim SabahDersSinifSutunGenislik As Integer = Val(ComboBox4.Text)
        Dim SabahDersKonuSutunGenislik As Integer = Val(ComboBox5.Text)
        Dim SabahDersDerslikSutunGenislik As Integer = Val(ComboBox6.Text)
        Dim YoklamaSutunGenislik As Integer = Val(ComboBox7.Text)



        '''''''''''  ÜST BASLIKLARIN YAZDIRILMASI ''''''''''''''
        If SayfaNo = 1 Then
            ' Page-one title line: the date range from Form17's two date pickers, drawn at the
            ' top-left corner of the margin area.
            e.Graphics.DrawString(Trim(CDate(Form17.DateTimePicker1.Text)) & " ve " & Trim(CDate(Form17.DateTimePicker2.Text)) & " Tarihleri Arasi Ogretmen Dersleri El Listesi", Font8BoldPrint, SiyahFirça, YazmaAlaniSolKenari, YazmaAlaniUstKenari)
            ' Cell 1 of BilgilerDataGridView rows 0 and 1, joined by a space and placed at the
            ' class column's x so it sits to the right of the teacher and branch lines. That grid
            ' must have at least two rows.
            e.Graphics.DrawString(Trim(Form17.BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(Form17.BilgilerDataGridView.Rows(1).Cells(1).Value), Font8BoldPrint, SiyahFirça, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 22)

            ' Column header frames sit 64 below the top and are 20 high, below the teacher and
            ' branch lines at 22 and 44. Each frame's x is built the same way as the row cells, so
            ' header and data columns line up.
            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 64, SabahDersTarihSutunGenislik, 20) 'Tarih
            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + 2, YazmaAlaniUstKenari + 64, SabahDersSaatSutunGenislik, 20) 'Saat
            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + 4, YazmaAlaniUstKenari + 64, SabahDersOgrenciAdSutunGenislik, 20) 'Ogrenci Ismi
            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 64, SabahDersSinifSutunGenislik, 20) 'Sınıf
            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 64, SabahDersKonuSutunGenislik, 20) 'Konu
            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + 10, YazmaAlaniUstKenari + 64, SabahDersDerslikSutunGenislik, 20) 'Derslik
            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + 12, YazmaAlaniUstKenari + 64, YoklamaSutunGenislik, 20) 'Yoklama

            ' When Form17.CheckBox1 is off, the header is shaded: silver bands behind and beside
            ' the teacher block, then black header cells with white titles. When it is on, only
            ' the frames and black titles are drawn, and the row loop also skips its cell fills
            ' and borders.
            If Form17.CheckBox1.Checked = False Then
                ' The silver band spans the first three column widths plus 4, so it ends 2 units
                ' before the class column, which starts at plus 6.
                e.Graphics.FillRectangle(Brushes.Silver, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 20, SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 4, 42)
                e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 20, SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 4, 42) 'OGR_GRP
                e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 4, YazmaAlaniUstKenari + 41, SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + YoklamaSutunGenislik + 8, 21) 'DERS_KNS / KON
                e.Graphics.FillRectangle(Brushes.Silver, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 2, YazmaAlaniUstKenari + 42, SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + YoklamaSutunGenislik + 9, 19) 'DERS_KNS / KON
                e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 20, SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + YoklamaSutunGenislik + 6, 19) 'DERS_KNS / KON
                ' Black fills cover exactly the frames drawn above. The 2-unit gaps between header
                ' cells are left unfilled, which separates the titles visually.
                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 64, SabahDersTarihSutunGenislik, 20) 'Tarih
                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + 2, YazmaAlaniUstKenari + 64, SabahDersSaatSutunGenislik, 20) 'Saat
                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + 4, YazmaAlaniUstKenari + 64, SabahDersOgrenciAdSutunGenislik, 20) 'Ogrenci Ismi
                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 64, SabahDersSinifSutunGenislik, 20) 'Sınıf
                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 64, SabahDersKonuSutunGenislik, 20) 'Konu
                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + 10, YazmaAlaniUstKenari + 64, SabahDersDerslikSutunGenislik, 20) 'Derslik
                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + 12, YazmaAlaniUstKenari + 64, YoklamaSutunGenislik, 20) 'Yoklama

                e.Graphics.DrawString("Ders Tarihi", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 66)
                e.Graphics.DrawString("Ders Saati", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + 2, YazmaAlaniUstKenari + 66)
                e.Graphics.DrawString("Ogrenci (Grup) Adi", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + 4, YazmaAlaniUstKenari + 66)
                e.Graphics.DrawString("Sinifi", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 66)
                ' The fifth title reads "Ders Adi - Konu" or "Konu" to match that column's data.
                ' Under the same option, the data line joins Cells(10) and Cells(7).
                If Form17.CheckBox2.Checked = True Then
                    e.Graphics.DrawString("Ders Adi - Konu", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 66)
                Else
                    e.Graphics.DrawString("Konu", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 66)
                End If
                e.Graphics.DrawString("Derslik", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + 10, YazmaAlaniUstKenari + 66)
                e.Graphics.DrawString("Yoklama", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + 12, YazmaAlaniUstKenari + 66)

            Else
                e.Graphics.DrawString("Ders Tarihi", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 66)
                e.Graphics.DrawString("Ders Saati", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + 2, YazmaAlaniUstKenari + 66)
                e.Graphics.DrawString("Ogrenci (Grup) Adi", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + 4, YazmaAlaniUstKenari + 66)
                e.Graphics.DrawString("Sinifi", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 66)
                If Form17.CheckBox2.Checked = True Then
                    e.Graphics.DrawString("Ders Adi - Konu", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 66)
                Else
                    e.Graphics.DrawString("Konu", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 66)
                End If
                e.Graphics.DrawString("Derslik", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + 10, YazmaAlaniUstKenari + 66)
                e.Graphics.DrawString("Yoklama", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + 12, YazmaAlaniUstKenari + 66)

            End If
            ' Teacher name (Cells(2)) and branch (Cells(1)) are taken from row SiraTut, the first
            ' row about to be printed. After the handlers' reset, that is row 0 on page one.
            e.Graphics.DrawString("Ogretmen : " & Trim(Form17.DataGridView1.Rows(SiraTut).Cells(2).Value), Font8BoldPrint, SiyahFirça, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 22)
            e.Graphics.DrawString("Bransi      : " & Trim(Form17.DataGridView1.Rows(SiraTut).Cells(1).Value), Font8BoldPrint, SiyahFirça, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 44)

            ' Primes state for the first group. The in-group counter is 2 for its first row. The
            ' cursor moves 88 below the top so the first row sits under the header. The background
            ' toggle is set to Silver and 1, so the first row whose date differs from EskiTarih
            ' switches to White.
            YazilacakSatirNo = 5
            OgretmeneOzelDersSirasi = 2
            YazmaAlaniUstKenari = YazmaAlaniUstKenari + 88
            TasmaVar = False
            FonRenk = Brushes.Silver
            FonRenkSirasi = 1
        End If


        ' A later page that did not start from an overflow began at a group boundary, so it gets
        ' the teacher block and header for the group starting at SiraTut, without the title. The
        ' layout is packed 22 units higher than page one: teacher at the top, branch at 22, header
        ' at 42, first row at 66.
        If (SayfaNo > 1) And (TasmaVar = False) Then
            YazmaAlaniUstKenari = e.MarginBounds.Top
            e.Graphics.DrawString(Trim(Form17.BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(Form17.BilgilerDataGridView.Rows(1).Cells(1).Value), Font8BoldPrint, SiyahFirça, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 2)

            'ÜST SABLON OLUSTURULDU
            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 42, SabahDersTarihSutunGenislik, 20) 'Tarih
            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + 2, YazmaAlaniUstKenari + 42, SabahDersSaatSutunGenislik, 20) 'Saat
            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + 4, YazmaAlaniUstKenari + 42, SabahDersOgrenciAdSutunGenislik, 20) 'Ogrenci Ismi
            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 42, SabahDersSinifSutunGenislik, 20) 'Sınıf
            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 42, SabahDersKonuSutunGenislik, 20) 'Konu
            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + 10, YazmaAlaniUstKenari + 42, SabahDersDerslikSutunGenislik, 20) 'Derslik
            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + 12, YazmaAlaniUstKenari + 42, YoklamaSutunGenislik, 20) 'Yoklama

            ' Same shading rule as page one, with the band heights trimmed to fit this tighter
            ' layout.
            If Form17.CheckBox1.Checked = False Then
                e.Graphics.FillRectangle(Brushes.Silver, YazmaAlaniSolKenari, YazmaAlaniUstKenari, SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 4, 40)
                e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari, YazmaAlaniUstKenari, SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 4, 40) 'OGR_GRP
                e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 4, YazmaAlaniUstKenari + 20, SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + YoklamaSutunGenislik + 8, 20) 'DERS_KNS / KON
                e.Graphics.FillRectangle(Brushes.Silver, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 2, YazmaAlaniUstKenari + 21, SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + YoklamaSutunGenislik + 9, 18) 'DERS_KNS / KON
                e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari, SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + YoklamaSutunGenislik + 6, 18) 'DERS_KNS / KON
                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 42, SabahDersTarihSutunGenislik, 20) 'Tarih
                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + 2, YazmaAlaniUstKenari + 42, SabahDersSaatSutunGenislik, 20) 'Saat
                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + 4, YazmaAlaniUstKenari + 42, SabahDersOgrenciAdSutunGenislik, 20) 'Ogrenci Ismi
                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 42, SabahDersSinifSutunGenislik, 20) 'Sınıf
                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 42, SabahDersKonuSutunGenislik, 20) 'Konu
                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + 10, YazmaAlaniUstKenari + 42, SabahDersDerslikSutunGenislik, 20) 'Derslik
                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + 12, YazmaAlaniUstKenari + 42, YoklamaSutunGenislik, 20) 'Yoklama

                e.Graphics.DrawString("Ders Tarihi", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 44)
                e.Graphics.DrawString("Ders Saati", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + 2, YazmaAlaniUstKenari + 44)
                e.Graphics.DrawString("Ogrenci (Grup) Adi", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + 4, YazmaAlaniUstKenari + 44)
                e.Graphics.DrawString("Sinifi", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 44)
                If Form17.CheckBox2.Checked = True Then
                    e.Graphics.DrawString("Ders Adi - Konu", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 44)
                Else
                    e.Graphics.DrawString("Konu", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 44)
                End If
                e.Graphics.DrawString("Derslik", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + 10, YazmaAlaniUstKenari + 44)
                e.Graphics.DrawString("Yoklama", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + 12, YazmaAlaniUstKenari + 44)
            Else
                e.Graphics.DrawString("Ders Tarihi", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 44)
                e.Graphics.DrawString("Ders Saati", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + 2, YazmaAlaniUstKenari + 44)
                e.Graphics.DrawString("Ogrenci (Grup) Adi", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + 4, YazmaAlaniUstKenari + 44)
                e.Graphics.DrawString("Sinifi", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 44)
                If Form17.CheckBox2.Checked = True Then
                    e.Graphics.DrawString("Ders Adi - Konu", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 44)
                Else
                    e.Graphics.DrawString("Konu", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 44)
                End If
                e.Graphics.DrawString("Derslik", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + 10, YazmaAlaniUstKenari + 44)
                e.Graphics.DrawString("Yoklama", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + 12, YazmaAlaniUstKenari + 44)
            End If
            e.Graphics.DrawString("Ogretmen : " & Trim(Form17.DataGridView1.Rows(SiraTut).Cells(2).Value), Font8BoldPrint, SiyahFirça, YazmaAlaniSolKenari, YazmaAlaniUstKenari)
            e.Graphics.DrawString("Bransi      : " & Trim(Form17.DataGridView1.Rows(SiraTut).Cells(1).Value), Font8BoldPrint, SiyahFirça, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 22)
            ' The new group restarts at in-group position 2, and its first row goes 66 below the
            ' top margin.
            OgretmeneOzelDersSirasi = 2
            YazilacakSatirNo = 4
            YazmaAlaniUstKenari = YazmaAlaniUstKenari + 66
        End If

        ' After an overflow break the page carries no header, and rows resume at the top margin.
        ' OgretmeneOzelDersSirasi keeps counting from the previous page, so the group break still
        ' lands on the right row. Clearing the flag here lets a later page get a header if it
        ' starts at a group boundary.
        If TasmaVar = True Then
            TasmaVar = False
        End If

        ' Page number is drawn at a fixed y of 10 from the page's top edge, above the margin area.
        e.Graphics.DrawString("Sayfa : " & SayfaNo, Font8Print, SiyahFirça, e.MarginBounds.Left, 10)

        Dim SayfadakiSiraNoSayisi As Integer = Math.Truncate((YazmakIcinBukulmesiSiniri - YazmaAlaniUstKenari) / 22)
        ' The condition checks only the row's top, so a row starting just above the bottom margin
        ' is still drawn. For example, with a top margin of 100 and a bottom of 1000, page-one
        ' rows start at 188; the 37th starts at 980, and the next would start at 1002 and is left
        ' for the next page.
        Do While YazmakIcinBukulmesiSiniri > YazmaAlaniUstKenari And SiraTut <= Form17.DataGridView1.Rows.Count - 1 'Sayfanin yukseklik esasindaki sig hucre sayisi kadar ogrenci yazdirmaya devam eder
            ' EskiTarih is a Date, so the trimmed cell text is converted to a date for this
            ' comparison. A new date flips the background. Because FonRenk lives in a field, the
            ' shading continues unbroken across pages.
            If EskiTarih <> Trim(Form17.DataGridView1.Rows(SiraTut).Cells(0).Value) Then
                If FonRenkSirasi = 1 Then
                    FonRenk = Brushes.White
                    FonRenkSirasi = 2
                Else
                    FonRenk = Brushes.Silver
                    FonRenkSirasi = 1
                End If
            End If
            ' Cell backgrounds and borders are drawn only when Form17.CheckBox1 is off. Each box
            ' starts 2 above the text's y and is 20 high, leaving a 2-unit gap before the next row
            ' 22 lower.
            If Form17.CheckBox1.Checked = False Then
                e.Graphics.FillRectangle(FonRenk, YazmaAlaniSolKenari, YazmaAlaniUstKenari - 2, SabahDersTarihSutunGenislik, 20)
                e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari, YazmaAlaniUstKenari - 2, SabahDersTarihSutunGenislik, 20) 'Tarih
                e.Graphics.FillRectangle(FonRenk, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + 2, YazmaAlaniUstKenari - 2, SabahDersSaatSutunGenislik, 20)
                e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + 2, YazmaAlaniUstKenari - 2, SabahDersSaatSutunGenislik, 20) 'Saat
                e.Graphics.FillRectangle(FonRenk, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + 4, YazmaAlaniUstKenari - 2, SabahDersOgrenciAdSutunGenislik, 20)
                e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + 4, YazmaAlaniUstKenari - 2, SabahDersOgrenciAdSutunGenislik, 20) 'Ogrenci Ismi
                e.Graphics.FillRectangle(FonRenk, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari - 2, SabahDersSinifSutunGenislik, 20)
                e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari - 2, SabahDersSinifSutunGenislik, 20) 'Sinifi
                e.Graphics.FillRectangle(FonRenk, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari - 2, SabahDersKonuSutunGenislik, 20)
                e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari - 2, SabahDersKonuSutunGenislik, 20) 'Konu
                e.Graphics.FillRectangle(FonRenk, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + 10, YazmaAlaniUstKenari - 2, SabahDersDerslikSutunGenislik, 20)
                e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + 10, YazmaAlaniUstKenari - 2, SabahDersDerslikSutunGenislik, 20) 'Derslik
                e.Graphics.FillRectangle(FonRenk, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + 12, YazmaAlaniUstKenari - 2, YoklamaSutunGenislik, 20)
                e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + 12, YazmaAlaniUstKenari - 2, YoklamaSutunGenislik, 20) 'Yoklama
            End If

            ' Cell texts: date from Cells(0), time from Cells(4), student name from Cells(5) in
            ' proper case, class from Cells(6) and topic from Cells(7), with Cells(10) and " - "
            ' in front when Form17.CheckBox2 is on. The attendance column gets a box but no text.
            e.Graphics.DrawString(Trim(Form17.DataGridView1.Rows(SiraTut).Cells(0).Value), Font8Print, SiyahFirça, YazmaAlaniSolKenari, YazmaAlaniUstKenari) 'Tarih
            e.Graphics.DrawString(Trim(Form17.DataGridView1.Rows(SiraTut).Cells(4).Value), Font8Print, SiyahFirça, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + 2, YazmaAlaniUstKenari) 'Saat
            e.Graphics.DrawString(StrConv(Trim(Form17.DataGridView1.Rows(SiraTut).Cells(5).Value), VbStrConv.ProperCase), Font8Print, SiyahFirça, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + 4, YazmaAlaniUstKenari) 'Ogrenci Ismi
            e.Graphics.DrawString(Trim(Form17.DataGridView1.Rows(SiraTut).Cells(6).Value), Font8Print, SiyahFirça, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari) 'Sinif
            If Form17.CheckBox2.Checked = True Then
                e.Graphics.DrawString(Trim(Form17.DataGridView1.Rows(SiraTut).Cells(10).Value) & " - " & Trim(Form17.DataGridView1.Rows(SiraTut).Cells(7).Value), Font8Print, SiyahFirça, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari) 'Konu
            Else
                e.Graphics.DrawString(Trim(Form17.DataGridView1.Rows(SiraTut).Cells(7).Value), Font8Print, SiyahFirça, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari) 'Konu
            End If
            e.Graphics.DrawString(Trim(Form17.DataGridView1.Rows(SiraTut).Cells(8).Value), Font8Print, SiyahFirça, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + 10, YazmaAlaniUstKenari) 'Derslik
            ' Stored after drawing, so the next row's date is compared with this row's date.
            EskiTarih = Trim(Form17.DataGridView1.Rows(SiraTut).Cells(0).Value)
            '''' AYNI OGRETMEN EL MANTIGI BASLADI ''''

            If Form17.DataGridView1.Rows(SiraTut).Cells(9).Value < OgretmeneOzelDersSirasi Then
                ' The group ended on the grid's last row, so the job is finished. Setting Rows to
                ' SayfaNo tells the preview to show every page, one below another.
                If SiraTut = Form17.DataGridView1.Rows.Count - 1 Then
                    PrintPreviewControl1.Rows = SayfaNo
                    e.HasMorePages = False
                    Exit Sub
                Else
                    ' With Form17.RadioButton1 checked, every group starts on a new page. SiraTut
                    ' is advanced here because Exit Sub skips the loop's own increment. The next
                    ' call sees TasmaVar False and prints the full teacher header.
                    If Form17.RadioButton1.Checked = True Then
                        e.HasMorePages = True : SayfaNo = SayfaNo + 1 : SiraTut = SiraTut + 1
                        Exit Sub
                    End If
                    ' Fit test for the next group as a cut-off block. It needs its Cells(9) rows
                    ' at 22 each plus 88 for the header. Example: 5 rows need 5 * 22 + 88 = 198
                    ' below the current row, or the group moves to a new page. Rows(SiraTut + 1)
                    ' exists here because the last-row case returned above.
                    If (Form17.DataGridView1.Rows(SiraTut + 1).Cells(9).Value * 22) + 88 + YazmaAlaniUstKenari >= YazmakIcinBukulmesiSiniri Then
                        ' The next group does not fit, so the page breaks the same way as with the
                        ' one-group-per-page option, and the group gets a fresh header on the next
                        ' page.
                        e.HasMorePages = True : SayfaNo = SayfaNo + 1 : SiraTut = SiraTut + 1
                        Exit Sub
                    Else
                        If (Form17.DataGridView1.Rows(SiraTut + 1).Cells(9).Value * 22) + 88 + YazmaAlaniUstKenari < YazmakIcinBukulmesiSiniri Then

                            e.Graphics.DrawString("✂-------------------------------------------------------------------------------------------------------------------------------------------", Font8Print, SiyahFirça, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 21)

                            '''' NORMAL EL GIBI GRUP BASLADI ''''
                            e.Graphics.DrawString(Trim(Form17.BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(Form17.BilgilerDataGridView.Rows(1).Cells(1).Value), Font8BoldPrint, SiyahFirça, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 43)

                            'ÜST SABLON OLUSTURULDU
                            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 86, SabahDersTarihSutunGenislik, 20) 'Tarih
                            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + 2, YazmaAlaniUstKenari + 86, SabahDersSaatSutunGenislik, 20) 'Saat
                            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + 4, YazmaAlaniUstKenari + 86, SabahDersOgrenciAdSutunGenislik, 20) 'Ogrenci Ismi
                            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 86, SabahDersSinifSutunGenislik, 20) 'Sınıf
                            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 86, SabahDersKonuSutunGenislik, 20) 'Konu
                            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + 10, YazmaAlaniUstKenari + 86, SabahDersDerslikSutunGenislik, 20) 'Derslik
                            e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + 12, YazmaAlaniUstKenari + 86, YoklamaSutunGenislik, 20) 'Yoklama

                            If Form17.CheckBox1.Checked = False Then
                                e.Graphics.FillRectangle(Brushes.Silver, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 41, SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 4, 43)
                                e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 41, SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 4, 43) 'OGR_GRP
                                e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 4, YazmaAlaniUstKenari + 62, SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + YoklamaSutunGenislik + 8, 22) 'DERS_KNS / KON
                                e.Graphics.FillRectangle(Brushes.Silver, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 2, YazmaAlaniUstKenari + 63, SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + YoklamaSutunGenislik + 9, 20) 'DERS_KNS / KON
                                e.Graphics.DrawRectangle(Pens.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 41, SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + YoklamaSutunGenislik + 6, 19) 'DERS_KNS / KON
                                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 86, SabahDersTarihSutunGenislik, 20) 'Tarih
                                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + 2, YazmaAlaniUstKenari + 86, SabahDersSaatSutunGenislik, 20) 'Saat
                                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + 4, YazmaAlaniUstKenari + 86, SabahDersOgrenciAdSutunGenislik, 20) 'Ogrenci Ismi
                                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 86, SabahDersSinifSutunGenislik, 20) 'Sınıf
                                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 86, SabahDersKonuSutunGenislik, 20) 'Konu
                                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + 10, YazmaAlaniUstKenari + 86, SabahDersDerslikSutunGenislik, 20) 'Derslik
                                e.Graphics.FillRectangle(Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + 12, YazmaAlaniUstKenari + 86, YoklamaSutunGenislik, 20) 'Yoklama

                                e.Graphics.DrawString("Ders Tarihi", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 88)
                                e.Graphics.DrawString("Ders Saati", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + 2, YazmaAlaniUstKenari + 88)
                                e.Graphics.DrawString("Ogrenci (Grup) Adi", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + 4, YazmaAlaniUstKenari + 88)
                                e.Graphics.DrawString("Sinifi", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 88)

                                If Form17.CheckBox2.Checked = True Then
                                    e.Graphics.DrawString("Ders Adi - Konu", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 88)
                                Else
                                    e.Graphics.DrawString("Konu", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 88)
                                End If
                                e.Graphics.DrawString("Derslik", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + 10, YazmaAlaniUstKenari + 88)
                                e.Graphics.DrawString("Yoklama", Font8BoldPrint, Brushes.White, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + 12, YazmaAlaniUstKenari + 88)
                            Else
                                e.Graphics.DrawString("Ders Tarihi", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 88)
                                e.Graphics.DrawString("Ders Saati", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + 2, YazmaAlaniUstKenari + 88)
                                e.Graphics.DrawString("Ogrenci (Grup) Adi", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + 4, YazmaAlaniUstKenari + 88)
                                e.Graphics.DrawString("Sinifi", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + 6, YazmaAlaniUstKenari + 88)
                                If Form17.CheckBox2.Checked = True Then
                                    e.Graphics.DrawString("Ders Adi - Konu", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 88)
                                Else
                                    e.Graphics.DrawString("Konu", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + 8, YazmaAlaniUstKenari + 88)
                                End If
                                e.Graphics.DrawString("Derslik", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + 10, YazmaAlaniUstKenari + 88)
                                e.Graphics.DrawString("Yoklama", Font8BoldPrint, Brushes.Black, YazmaAlaniSolKenari + SabahDersTarihSutunGenislik + SabahDersSaatSutunGenislik + SabahDersOgrenciAdSutunGenislik + SabahDersSinifSutunGenislik + SabahDersKonuSutunGenislik + SabahDersDerslikSutunGenislik + 12, YazmaAlaniUstKenari + 88)
                            End If
                            ' Teacher and branch come from Rows(SiraTut + 1), the first row of the
                            ' group being introduced, because SiraTut still points at the row just
                            ' finished.
                            e.Graphics.DrawString("Ogretmen : " & Trim(Form17.DataGridView1.Rows(SiraTut + 1).Cells(2).Value), Font8BoldPrint, SiyahFirça, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 44)
                            e.Graphics.DrawString("Bransi      : " & Trim(Form17.DataGridView1.Rows(SiraTut + 1).Cells(1).Value), Font8BoldPrint, SiyahFirça, YazmaAlaniSolKenari, YazmaAlaniUstKenari + 66)

                            ' The cursor moves 88 here and 22 more at the end of the loop, so the
                            ' next group's first row sits 110 below the finished row. For example,
                            ' a row at 500 is followed by this header block and the next row at
                            ' 610. The counter is set to 1 so that the loop's increment makes it 2
                            ' for that first row.
                            YazmaAlaniUstKenari = YazmaAlaniUstKenari + 88
                            OgretmeneOzelDersSirasi = 1

                            '''' NORMAL EL GIBI GRUP BITTI ''''

                        End If
                    End If
                End If
            End If
            ' Per-row advance: the next line is 22 lower, SiraTut moves to the next grid row and
            ' the in-group position goes up by one.
            YazmaAlaniUstKenari = YazmaAlaniUstKenari + 22
            YazilacakSatirNo = YazilacakSatirNo + 1
            SiraTut = SiraTut + 1
            OgretmeneOzelDersSirasi = OgretmeneOzelDersSirasi + 1
        Loop

        ' The loop stopped at the bottom margin with rows still left, so this is an overflow
        ' break. TasmaVar tells the next call to skip the header, and YazilacakSatirNo restarts at
        ' 1. The next call takes its starting y from e.MarginBounds.Top.
        If SiraTut <= Form17.DataGridView1.Rows.Count - 1 Then
            e.HasMorePages = True
            YazmaAlaniUstKenari = e.MarginBounds.Top 'YENİ SAYFAYA GECIYORUZ VE SATIR NUMARASI TEKRAR BASA ALIYORUZ
            SayfaNo = SayfaNo + 1
            YazilacakSatirNo = 1
            TasmaVar = True
        Else
            ' Every row has been printed, so the preview lays out all SayfaNo pages one below
            ' another.
            PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False
        End If




        Finally
            ' Runs on every exit from the Try, including each Exit Sub at a group end. The Brushes
            ' and Pens used above are shared system objects and are not disposed here.
            Font16Bold.Dispose()
            Font12BoldAltıÇizgili.Dispose()
            Font8Print.Dispose()
            Font8BoldPrint.Dispose()
            SiyahFirça.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The slider value is a percentage: 150 gives Zoom 1.5, since the division produces a Double,
    ''' and the label shows the same number.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label3.Text = "Zoom : %" & TrackBar1.Value
    End Sub

    ''' <summary>
    ''' Switches anti-aliased rendering in the preview. Reassigning Document after rewinding the
    ''' paging fields makes the control render every page again, starting from the first row.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        SiraTut = 0 : SayfaNo = 1 : YazilacakSatirNo = 1
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        PrintPreviewControl1.Document = PrintDocument1
    End Sub

    ''' <summary>
    ''' Refresh: rewinds the paging fields and re-renders the preview, so changed column widths or
    ''' Form17 options take effect.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        SiraTut = 0 : SayfaNo = 1 : YazilacakSatirNo = 1
        PrintPreviewControl1.Document = PrintDocument1
    End Sub

    ''' <summary>
    ''' Opens the page-setup dialog. The paging fields are rewound whatever the result, but the
    ''' preview is rebuilt only on OK, so cancelling keeps the current preview as it is.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Dim result As DialogResult = PageSetupDialog1.ShowDialog()
        SiraTut = 0 : SayfaNo = 1 : YazilacakSatirNo = 1
        If result = DialogResult.OK Then
            PrintPreviewControl1.Document = PrintDocument1
        End If

    End Sub

    ''' <summary>
    ''' Prints through the print dialog. The rewind comes first because rendering the preview has
    ''' already advanced the fields to the end of the grid, and PrintPage would otherwise not start
    ''' from the first row.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        SiraTut = 0 : SayfaNo = 1 : YazilacakSatirNo = 1
        ' AllowSomePages enables the page-range choice in the dialog, and ShowHelp shows its Help
        ' button.
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        Dim printdilg As DialogResult = PrintDialog1.ShowDialog

        ' Printing happens only on OK. StandardPrintController sends pages straight to the printer
        ' without the status dialog that the default controller shows.
        If (printdilg = DialogResult.OK) Then
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' the preview leaves its own controller on the document
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Quick print: the same rewind and controller swap as the dialog path, but it prints to the
    ''' document's current printer settings without asking.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        SiraTut = 0 : SayfaNo = 1 : YazilacakSatirNo = 1
        PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' the preview leaves its own controller on the document
        PrintDocument1.Print()
    End Sub


    ''' <summary>
    ''' Closes the window and then disposes the form.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        Close() : Me.Dispose()
    End Sub
    ''' <summary>
    ''' Hover feedback shared by the five action labels: light blue (193,208,227) on enter, and back
    ''' to light gray (242,242,242) on leave.
    ''' </summary>
    Private Sub Label12_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseEnter
        Label12.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub

    Private Sub Label12_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter
        Label13.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub

    Private Sub Label13_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave
        Label13.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label14_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.MouseEnter
        Label14.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub

    Private Sub Label14_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.MouseLeave
        Label14.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label15_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.MouseEnter
        Label15.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub

    Private Sub Label15_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.MouseLeave
        Label15.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    Private Sub Label16_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.MouseEnter
        Label16.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub

    Private Sub Label16_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.MouseLeave
        Label16.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

    ''' <summary>
    ''' Turns each mouse-wheel message the form receives into one page of vertical scrolling in the
    ''' preview, then lets the form process the message as usual.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_MOUSEWHEEL Then
            ' The wheel delta is the signed high word of the low 32 bits of wParam. Shifting left
            ' by 32 and then arithmetically right by 48 isolates those bits with their sign,
            ' whatever the upper 32 bits hold. For example, a delta of -120 arrives as &HFF880000,
            ' becomes &HFF88000000000000 after the left shift, and then -120.
            Dim wParam As Integer = CInt((m.WParam.ToInt64() << 32) >> 48)
            ' Only the sign is used. A negative delta (wheel turned toward the user) scrolls one
            ' page down, and anything else scrolls one page up, regardless of how far the wheel
            ' turned.
            If (wParam < 0) Then
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, CType(SB_PAGEDOWN, IntPtr), IntPtr.Zero)
            Else
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, CType(SB_PAGEUP, IntPtr), IntPtr.Zero)
            End If
            ' SB_ENDSCROLL ends the scroll action after the single page step.
            SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, CType(SB_ENDSCROLL, IntPtr), IntPtr.Zero)
        End If
        ' The message is always passed on, so the form's default wheel handling still runs after
        ' the preview has scrolled.
        MyBase.WndProc(m)
    End Sub
End Class
