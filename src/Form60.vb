' Builds a printable report of one teacher's lessons and debt, shows it in an embedded print
' preview and can send it to a printer. The header text comes from Form48's settings grid, the
' lesson rows from Form48's lesson grid, and the totals from public string fields on this form.
' The PrintPage handler runs once per page and keeps its place between calls in SayfaNo, SiraTut
' and BilgiTasmasi, so every action that renders the document resets those three first. Column
' widths are read from five combo boxes on every page, and mouse-wheel messages on the form become
' page scrolls of the preview.
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing

Public Class Form60

    ''' <summary>
    ''' Page number printed at the top of each page; it goes up by one each time PrintPage asks for
    ''' another page.
    ''' </summary>
    Public SayfaNo As Integer
    ''' <summary>
    ''' Index of the next lesson row of Form48's grid to print, kept between PrintPage calls so that
    ''' a new page continues where the last one stopped.
    ''' </summary>
    Public SiraTut As Integer
    ''' <summary>
    ''' Rows 0 to VeriMiktari - 1 are printed, so a value of zero prints no rows and goes straight
    ''' to the totals.
    ''' </summary>
    Public VeriMiktari As Integer

    ''' <summary>
    ''' Totals for the closing block, drawn as given after a ": " prefix.
    ''' </summary>
    Public ToplamBorc As String
    Public YapilanOdemeler As String
    Public KalanBorc As String
    ''' <summary>
    ''' Teacher details for the page-one header; Adi and Bransi are printed in proper case, Nosu as
    ''' it is.
    ''' </summary>
    Public Adi As String
    Public Nosu As String
    Public Bransi As String

    ''' <summary>
    ''' Free text drawn, trimmed, one line below the remaining-debt line.
    ''' </summary>
    Public Metinim As String
    ''' <summary>
    ''' Becomes True when the rows end too close to the bottom margin for the totals block, so the
    ''' next page prints only its page number and the totals, with no column headers or rows.
    ''' </summary>
    Public BilgiTasmasi As Boolean

    ''' <summary>
    ''' Window message and scroll-bar codes that WndProc uses to turn wheel motion into page scrolls
    ''' of the preview.
    ''' </summary>
    Const WM_MOUSEWHEEL As Integer = &H20A
    Const WM_VSCROLL As Integer = &H115
    Const SB_LINEUP As Integer = 0
    Const SB_LINEDOWN As Integer = 1
    Const SB_PAGEUP As Integer = 2
    Const SB_PAGEDOWN As Integer = 3
    Const SB_ENDSCROLL As Integer = 8

    ''' <summary>
    ''' Win32 SendMessage, used to send scroll commands directly to the preview control's window.
    ''' </summary>
    <DllImport("user32.dll", CharSet:=CharSet.Auto, SetLastError:=True)>
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer,
       ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    End Function

    Private Sub Form60_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.MLogo

        ' A zoom of 1 shows the pages at 100%.
        PrintPreviewControl1.Zoom = 1

        ' These starting indices set the default column widths, which PrintPage reads from the
        ' combo text with Val.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 10
        ComboBox3.SelectedIndex = 0
        ComboBox4.SelectedIndex = 60
        ComboBox5.SelectedIndex = 0

        ' Moving each label onto a picture box at 0,0 makes it draw over that image and not beside
        ' it on the form.
        Label11.Parent = PictureBox29
        Label11.Left = 0
        Label11.Top = 0

        Label10.Parent = PictureBox25
        Label10.Left = 0
        Label10.Top = 0

        Label3.Parent = PictureBox23
        Label3.Left = 0
        Label3.Top = 0
    End Sub

    ''' <summary>
    ''' Labels 13, 17, 21 and 22 act as toolbar buttons; each pair of hover handlers highlights the
    ''' label on enter and restores the gray background on leave.
    ''' </summary>
    Private Sub Label13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter
        Label13.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave
        Label13.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label17_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.MouseEnter
        Label17.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label17_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.MouseLeave
        Label17.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label21_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.MouseEnter
        Label21.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label21_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.MouseLeave
        Label21.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label22_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label22.MouseEnter
        Label22.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label22_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label22.MouseLeave
        Label22.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' The print system calls this once per page for as long as HasMorePages is True. A page holds
    ''' the page number, then the logo and header on page 1, then a column header row unless the
    ''' totals overflowed, then lesson rows 20 units apart until the margin or the data runs out,
    ''' and last the totals block if it fits.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim BaslikFont, MetniveBilgiFont, SatirSonuFont, KolonBasligiFont As Font
        Dim FirmaAdiYuksekligi, FirmaAdiGenisligi As Integer
        Dim Renk As SolidBrush

        Dim satirbasindakiyukseklik As Single

        ' ustsinir is the running y position. It is local, so every page starts again at the top
        ' margin.
        Dim solsinir As Single = e.MarginBounds.Left
        Dim ustsinir As Single = e.MarginBounds.Top
        Dim altsinir As Single = e.MarginBounds.Bottom
        ' The Finally block disposes these fonts and the brush, and it also runs on each Exit Sub
        ' inside the Try.
        BaslikFont = New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point, 0)
        MetniveBilgiFont = New Font("Arial", 12, FontStyle.Underline, GraphicsUnit.Point, 0)
        SatirSonuFont = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, 0)
        KolonBasligiFont = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, 0)

        Renk = New SolidBrush(Color.Black)
        Try
        'En başta olması gerekiyor, aksi taktirde döngü biter biter!
        Dim ColumnLength0, columnLength1, columnLength2, columnLength3, columnLength4, columnLength5 As Integer
        ' Val reads the leading number of each combo's text, so a non-numeric entry gives a width
        ' of 0.
        ColumnLength0 = Val(ComboBox1.Text)
        columnLength1 = Val(ComboBox2.Text)
        columnLength2 = Val(ComboBox3.Text)
        columnLength3 = Val(ComboBox4.Text)
        columnLength4 = Val(ComboBox5.Text)

        e.Graphics.DrawString("Sayfa : " & SayfaNo, SatirSonuFont, Renk, e.MarginBounds.Left, 10)

        If (SayfaNo = 1) Then
            ' The logo size is a quarter of the numbers in rows 3 and 4 of the settings grid; for
            ' example, 400 and 200 give a 100 by 50 logo. The title then starts one unit to the
            ' right of the logo.
            FirmaAdiGenisligi = Val(Trim(Form48.BilgilerDataGridView.Rows(3).Cells(1).Value)) / 4
            FirmaAdiYuksekligi = Val(Trim(Form48.BilgilerDataGridView.Rows(4).Cells(1).Value)) / 4
            ' The two checks pick either the normal logo file or the temporary one from the Logo
            ' folder under the current directory.
            If Form5.GeciciMi = False Then
                e.Graphics.DrawImage(Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "logo.bmp")), solsinir, ustsinir, FirmaAdiGenisligi, FirmaAdiYuksekligi)
            End If
            If Form5.GeciciMi = True Then
                e.Graphics.DrawImage(Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "Gecici.bmp")), solsinir, ustsinir, FirmaAdiGenisligi, FirmaAdiYuksekligi)
            End If
            e.Graphics.DrawString(Trim(Form48.BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(Form48.BilgilerDataGridView.Rows(1).Cells(1).Value), BaslikFont,
                                   Renk, solsinir + FirmaAdiGenisligi + 1, ustsinir)
            ' Fixed offsets step down through the header: 60 below the title, 35 below the report
            ' heading, 22 between detail lines and 30 before the table.
            ustsinir += 60
            e.Graphics.DrawString("OGRETMEN DERS TABLOSU VE BORC BILGISI", KolonBasligiFont, Renk, solsinir, ustsinir)
            ustsinir += 35

            e.Graphics.DrawString("ADI SOYADI", KolonBasligiFont, Renk, solsinir, ustsinir)
            e.Graphics.DrawString(": " & StrConv(Adi, VbStrConv.ProperCase), SatirSonuFont, Renk, solsinir + 120, ustsinir)
            ustsinir += 22

            e.Graphics.DrawString("OGRETMEN NO", KolonBasligiFont, Renk, solsinir, ustsinir)
            e.Graphics.DrawString(": " & Nosu, SatirSonuFont, Renk, solsinir + 120, ustsinir)
            ustsinir += 22

            e.Graphics.DrawString("BRANSI", KolonBasligiFont, Renk, solsinir, ustsinir)
            e.Graphics.DrawString(": " & StrConv(Bransi, VbStrConv.ProperCase), SatirSonuFont, Renk, solsinir + 120, ustsinir)
            ustsinir += 30
        End If

        If BilgiTasmasi = False Then
            ' Each column box starts 2 units after the previous one ends, so column k starts at
            ' the margin plus the widths before it plus 2k. For widths 80, 150, 60, 200 and 70,
            ' the starts are 0, 82, 234, 296 and 498 from the margin. Boxes begin 2 units above
            ' the text and are 20 high.
            e.Graphics.DrawRectangle(Pens.Black, solsinir, ustsinir - 2, columnLength0, 20)     'İlk Kolonun Çerçevesi
            e.Graphics.DrawRectangle(Pens.Black, solsinir + columnLength0 + 2, ustsinir - 2, columnLength1, 20)     'Kolonun Çerçevesi
            e.Graphics.DrawRectangle(Pens.Black, solsinir + columnLength0 + columnLength1 + 4, ustsinir - 2, columnLength2, 20)     'Kolonun Çerçevesi
            e.Graphics.DrawRectangle(Pens.Black, solsinir + columnLength0 + columnLength1 + columnLength2 + 6, ustsinir - 2, columnLength3, 20)     'Kolonun Çerçevesi
            e.Graphics.DrawRectangle(Pens.Black, solsinir + columnLength0 + columnLength1 + columnLength2 + columnLength3 + 8, ustsinir - 2, columnLength4, 20)     'Kolonun Çerçevesi

            e.Graphics.DrawString("Ders Tarihi", KolonBasligiFont, Brushes.Black, solsinir, ustsinir)
            e.Graphics.DrawString("Ogrenci", KolonBasligiFont, Brushes.Black, solsinir + columnLength0 + 2, ustsinir)
            e.Graphics.DrawString("Sinifi", KolonBasligiFont, Brushes.Black, solsinir + columnLength0 + columnLength1 + 4, ustsinir)
            e.Graphics.DrawString("Konu", KolonBasligiFont, Brushes.Black, solsinir + columnLength0 + columnLength1 + columnLength2 + 6, ustsinir)
            e.Graphics.DrawString("Tutar (₺)", KolonBasligiFont, Brushes.Black, solsinir + columnLength0 + columnLength1 + columnLength2 + columnLength3 + 8, ustsinir)

            ustsinir += 22
        End If

        ' On the overflow page, only the totals are drawn, near the top margin, and then the
        ' document ends.
        If BilgiTasmasi = True Then
            e.Graphics.DrawString("Toplam Borc", KolonBasligiFont, Renk, solsinir, ustsinir + 5)
            e.Graphics.DrawString(": " & ToplamBorc, KolonBasligiFont, Renk, solsinir + 150, ustsinir + 5)


            e.Graphics.DrawString("Yapilmis Odemeler", KolonBasligiFont, Renk, solsinir, ustsinir + 25)
            e.Graphics.DrawString(": " & YapilanOdemeler, KolonBasligiFont, Renk, solsinir + 150, ustsinir + 25)

            e.Graphics.DrawString("________________________________", KolonBasligiFont, Renk, solsinir, ustsinir + 45)
            e.Graphics.DrawString("Kalan Borc", KolonBasligiFont, Renk, solsinir, ustsinir + 65)
            e.Graphics.DrawString(": " & KalanBorc, KolonBasligiFont, Renk, solsinir + 150, ustsinir + 65)
            e.Graphics.DrawString(Trim(Metinim), SatirSonuFont, Renk, solsinir, ustsinir + 85)
            ' Setting Rows to the page count makes the preview stack every page in one column,
            ' which the wheel scrolling then pages through.
            PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False
            Exit Sub
        End If

        ' A row is drawn whenever data remains and its top is above the bottom margin. SiraTut
        ' advances once per row, so printing stops at VeriMiktari across all pages.
        Do While ((SiraTut <= (VeriMiktari - 1)) And (ustsinir < altsinir))
            e.Graphics.DrawRectangle(Pens.Black, solsinir, ustsinir - 2, columnLength0, 20)     'İlk Kolonun Çerçevesi
            e.Graphics.DrawRectangle(Pens.Black, solsinir + columnLength0 + 2, ustsinir - 2, columnLength1, 20)     'Kolonun Çerçevesi
            e.Graphics.DrawRectangle(Pens.Black, solsinir + columnLength0 + columnLength1 + 4, ustsinir - 2, columnLength2, 20)     'Kolonun Çerçevesi
            e.Graphics.DrawRectangle(Pens.Black, solsinir + columnLength0 + columnLength1 + columnLength2 + 6, ustsinir - 2, columnLength3, 20)     'Kolonun Çerçevesi
            e.Graphics.DrawRectangle(Pens.Black, solsinir + columnLength0 + columnLength1 + columnLength2 + columnLength3 + 8, ustsinir - 2, columnLength4, 20)     'Kolonun Çerçevesi

            ' Cells 0, 3 and 4 fill the date, class and topic columns, and cells 1 and 2 are
            ' joined with a space for the student column. Cell 6 fills the amount column
            ' untrimmed, and cell 5 is not printed.
            e.Graphics.DrawString(Trim(Form48.MuhDersOgretmenDataGridView.Rows(SiraTut).Cells(0).Value), SatirSonuFont, Renk, solsinir, ustsinir)
            e.Graphics.DrawString(Trim(Form48.MuhDersOgretmenDataGridView.Rows(SiraTut).Cells(1).Value) & " " & Trim(Form48.MuhDersOgretmenDataGridView.Rows(SiraTut).Cells(2).Value), SatirSonuFont, Renk, solsinir + columnLength0 + 2, ustsinir)
            e.Graphics.DrawString(Trim(Form48.MuhDersOgretmenDataGridView.Rows(SiraTut).Cells(3).Value), SatirSonuFont, Renk, solsinir + columnLength0 + columnLength1 + 4, ustsinir)
            e.Graphics.DrawString(Trim(Form48.MuhDersOgretmenDataGridView.Rows(SiraTut).Cells(4).Value), SatirSonuFont, Renk, solsinir + columnLength0 + columnLength1 + columnLength2 + 6, ustsinir)
            e.Graphics.DrawString(Form48.MuhDersOgretmenDataGridView.Rows(SiraTut).Cells(6).Value, SatirSonuFont, Renk, solsinir + columnLength0 + columnLength1 + columnLength2 + columnLength3 + 8, ustsinir)

            SiraTut = SiraTut + 1
            ustsinir += 20
        Loop
        ' If rows remain, another page is requested. SayfaNo is increased so that the next call
        ' prints the next number and skips the page-one header.
        If (SiraTut <= VeriMiktari - 1) Then

            e.HasMorePages = True
            ustsinir = e.MarginBounds.Top
            SayfaNo += 1
            Exit Sub
        End If

        ' The totals block needs 90 units below ustsinir, with lines at +5 through +85. For
        ' example, if the rows end at 1000 and the bottom margin is at 1050, the block does not
        ' fit, so another page is requested and BilgiTasmasi sends that page straight to the
        ' totals.
        If (ustsinir + 90 <= altsinir) Then
            e.Graphics.DrawString("Toplam Borc", KolonBasligiFont, Renk, solsinir, ustsinir + 5)
            e.Graphics.DrawString(": " & ToplamBorc, KolonBasligiFont, Renk, solsinir + 150, ustsinir + 5)


            e.Graphics.DrawString("Yapilmis Odemeler", KolonBasligiFont, Renk, solsinir, ustsinir + 25)
            e.Graphics.DrawString(": " & YapilanOdemeler, KolonBasligiFont, Renk, solsinir + 150, ustsinir + 25)

            e.Graphics.DrawString("_______________________________", KolonBasligiFont, Renk, solsinir, ustsinir + 45)
            e.Graphics.DrawString("Kalan Borc", KolonBasligiFont, Renk, solsinir, ustsinir + 65)
            e.Graphics.DrawString(": " & KalanBorc, KolonBasligiFont, Renk, solsinir + 150, ustsinir + 65)
            e.Graphics.DrawString(Trim(Metinim), SatirSonuFont, Renk, solsinir, ustsinir + 85)
            PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False
            Exit Sub
        Else
            e.HasMorePages = True
            ustsinir = e.MarginBounds.Top
            SayfaNo += 1
            BilgiTasmasi = True
            Exit Sub
        End If
        Finally
            BaslikFont.Dispose()
            MetniveBilgiFont.Dispose()
            SatirSonuFont.Dispose()
            KolonBasligiFont.Dispose()
            Renk.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Assigning Document makes the preview run PrintPage again, so the page state is reset first
    ''' so that rendering starts from page 1 and row 0.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        SayfaNo = 1
        SiraTut = 0
        BilgiTasmasi = False
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        PrintPreviewControl1.Document = PrintDocument1
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' The track bar value is a percentage; 150 gives a zoom of 1.5.
        PrintPreviewControl1.Zoom = (TrackBar1.Value / 100)
        Label3.Text = "Zoom : %" & TrackBar1.Value
    End Sub

    Protected Overrides Sub WndProc(ByRef m As Message)

        If m.Msg = WM_MOUSEWHEEL Then
            ' The wheel delta is the signed high word of the low 32 bits of WParam. Shifting left
            ' 32 and then arithmetic-right 48 sign-extends it; for example, WParam 0xFF880000
            ' gives -120.
            Dim amount As Integer = CInt((m.WParam.ToInt64() << 32) >> 48)

            ' A negative delta (wheel toward the user) pages down, and zero or a positive delta
            ' pages up. Each wheel message moves exactly one page, whatever its size.
            If amount < 0 Then
                SendMessage(PrintPreviewControl1.Handle,
                    WM_VSCROLL, CType(SB_PAGEDOWN, IntPtr), IntPtr.Zero)
            Else
                SendMessage(PrintPreviewControl1.Handle,
                    WM_VSCROLL, CType(SB_PAGEUP, IntPtr), IntPtr.Zero)
            End If

            ' SB_ENDSCROLL ends the scroll sequence that the page command started.
            SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, CType(SB_ENDSCROLL,
                IntPtr), IntPtr.Zero)
        End If

        ' Every message, wheel or not, still reaches the base handler.
        MyBase.WndProc(m)

    End Sub

    ''' <summary>
    ''' Refreshes the preview from the first page with the current column widths.
    ''' </summary>
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        SayfaNo = 1
        SiraTut = 0
        BilgiTasmasi = False
        PrintPreviewControl1.Document = PrintDocument1
    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Dim sonuc As DialogResult
        ' The counters are reset even if the dialog is cancelled, but the preview is redrawn only
        ' on OK.
        sonuc = PageSetupDialog1.ShowDialog
        SayfaNo = 1
        SiraTut = 0
        BilgiTasmasi = False
        If sonuc = System.Windows.Forms.DialogResult.OK Then
            PrintPreviewControl1.Document = PrintDocument1
        End If
    End Sub

    Private Sub Label22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label22.Click
        ' After a preview, SiraTut, SayfaNo and BilgiTasmasi hold their end-of-document values, so
        ' Print would start from there without these resets.
        SayfaNo = 1
        SiraTut = 0
        BilgiTasmasi = False
        Dim sonuc As DialogResult
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        sonuc = PrintDialog1.ShowDialog()
        If sonuc = System.Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' the preview leaves its own controller on the document
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        ' Closes the form and then disposes it, which also releases its controls.
        Close() : Me.Dispose()
    End Sub

End Class
