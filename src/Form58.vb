''' <summary>
''' Builds a paged printout of one teacher's payment history, shows it in a PrintPreviewControl and
''' can send it to a printer. The PrintPage handler reads the school details and payment rows from
''' grids on Form48 and draws a five-column table whose column widths come from the five combo
''' boxes. Paging state lives in SayfaNo and SiraTut, and every handler resets them to page 1 and
''' row 0 before assigning the document or printing, because PrintPage carries on from wherever they
''' were left. VeriMiktari, Adi, Nosu, Bransi and OdemeToplami are only read here, so they have to
''' be filled in from outside before the preview is built. Label clicks act as buttons for page
''' setup, refresh, print and close, and the mouse wheel pages through the preview.
''' </summary>
Public Class Form58
    ''' <summary>
    ''' SayfaNo is the page number being drawn, and SiraTut is the index of the next payment row to
    ''' draw; both persist between PrintPage calls.
    ''' </summary>
    Public SayfaNo, SiraTut As Integer
    ''' <summary>
    ''' Number of payment rows to print. The loop reads rows 0 to VeriMiktari - 1 of Form48's
    ''' payment grid, so this must not exceed that grid's row count.
    ''' </summary>
    Public VeriMiktari As Integer

    Public Adi As String
    Public Nosu As String
    Public Bransi As String


    ''' <summary>
    ''' Printed as given under the table on the last page; it is not computed from the rows.
    ''' </summary>
    Public OdemeToplami As String

    'Listedeki farenin tekerleğinin scroll aşağı yukarı sayfa başı sonu yapabilmek için Fare Tekerlek Makrosu aşağıda
    Private Const WM_MOUSEWHEEL As Integer = &H20A      ' The mouse wheel is being turned.
    Private Const WM_VSCROLL As Integer = &H115
    Private Const SB_LINEUP As Integer = 0             ' Scrolls one line up.
    Private Const SB_LINEDOWN As Integer = 1           ' Scrolls one line down.
    Private Const SB_PAGEUP As Integer = 2             ' Scrolls one page up.
    Private Const SB_PAGEDOWN As Integer = 3           ' Scrolls one page down.
    Private Const SB_ENDSCROLL As Integer = 8          ' Ends scroll.

    <System.Runtime.InteropServices.DllImport("user32.dll", CharSet:=System.Runtime.InteropServices.CharSet.Auto, SetLastError:=True)> _
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    End Function

    '##########################################################################################################################################################################################################
    Private Sub Form58_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.MLogo

        ' A zoom of 1 shows the page at 100%, which matches a TrackBar value of 100 in
        ' TrackBar1_Scroll.
        PrintPreviewControl1.Zoom = 1 'Onizlemede gösterilecek dosyanın onizlemedeki yeri tam tam baslasın ve degistirlebilsin diydik.
        ' These indexes choose the default column widths that PrintPage reads back through
        ' Val(ComboBox.Text).
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 10
        ComboBox3.SelectedIndex = 0
        ComboBox4.SelectedIndex = 0
        ComboBox5.SelectedIndex = 0

        'Labeller rahat gözüksün diye konumları düzleniyor
        Label11.Parent = PictureBox29
        ' Once the label's parent is the picture box, Left and Top are measured inside that
        ' picture box, so 0,0 puts the label at its top-left corner.
        Label11.Left = 0
        Label11.Top = 0

        Label10.Parent = PictureBox25
        Label10.Left = 0
        Label10.Top = 0

        ' Label3 also shows the zoom percentage that TrackBar1_Scroll writes.
        Label3.Parent = PictureBox23
        Label3.Left = 0
        Label3.Top = 0
    End Sub

    'Labellar üzerine gelibce renk degisimi yapılacak-----------------------------------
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

    '##########################################################################################################################################################################################################
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Rows keep being added until the drawing position reaches this bottom margin.
        Dim LnYukseklik As Single = e.MarginBounds.Bottom
        Dim LnGenislik As Single = e.MarginBounds.Left
        Dim LnYukari As Single = e.MarginBounds.Top

        Dim BaslikFont, AdiFont, DersFont, DersFont2 As Font
        BaslikFont = New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point, 0)
        AdiFont = New Font("Arial", 12, FontStyle.Underline, GraphicsUnit.Point, 0)
        DersFont = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, 0)
        DersFont2 = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, 0)

        Dim ArkaPlanFircasi As New SolidBrush(Color.Black)

        'İlk önce önizleme yada yazıcı için ComboBox combobox da yazan değerlerle sonuç veriyor
        Dim Genisler1 As Integer = Val(ComboBox1.Text) 'Odeme Tarihi
        Dim Genisler2 As Integer = Val(ComboBox2.Text) 'Odeme Tutari
        Dim Genisler3 As Integer = Val(ComboBox3.Text) 'Makbuz No
        Dim Genisler4 As Integer = Val(ComboBox4.Text) 'Odemeyi Yapan
        Dim Genisler5 As Integer = Val(ComboBox5.Text) 'Odemeyi Alan

        ' Drawn at a fixed Y of 10, above the top margin, on every page.
        e.Graphics.DrawString("Sayfa : " & SayfaNo, DersFont, ArkaPlanFircasi, e.MarginBounds.Left, 10)

        ' The logo, school title and teacher details appear only on the first page; later pages
        ' start straight with the column headings at the top margin.
        If SayfaNo = 1 Then
            ' Rows 3 and 4 of Form48's info grid are read as the logo's width and height and
            ' scaled to a quarter. For example, 400 gives 100; the Double result of the division
            ' is rounded into the Integer.
            Dim ResimGenislik As Integer = Val(Trim(Form48.BilgilerDataGridView.Rows(3).Cells(1).Value)) / 4
            Dim ResimYukseklik As Integer = Val(Trim(Form48.BilgilerDataGridView.Rows(4).Cells(1).Value)) / 4
            ' GeciciMi selects logo.bmp or Gecici.bmp from the Logo folder under the current
            ' directory.
            If Form5.GeciciMi = False Then e.Graphics.DrawImage(Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "logo.bmp")), LnGenislik, LnYukari, ResimGenislik, ResimYukseklik)
            If Form5.GeciciMi = True Then e.Graphics.DrawImage(Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "Gecici.bmp")), LnGenislik, LnYukari, ResimGenislik, ResimYukseklik)
            ' The title sits 1 unit to the right of the scaled logo.
            e.Graphics.DrawString(Trim(Form48.BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(Form48.BilgilerDataGridView.Rows(1).Cells(1).Value), BaslikFont, ArkaPlanFircasi, LnGenislik + ResimGenislik + 1, LnYukari)
            LnYukari += 60
            e.Graphics.DrawString("OGRETMEN ODEME GECMISI", DersFont2, ArkaPlanFircasi, LnGenislik, LnYukari)

            LnYukari += 35
            e.Graphics.DrawString("ADI SOYADI", DersFont2, ArkaPlanFircasi, LnGenislik, LnYukari)
            e.Graphics.DrawString(": " & StrConv(Adi, VbStrConv.ProperCase, 0), DersFont, ArkaPlanFircasi, LnGenislik + 110, LnYukari)

            LnYukari += 22
            e.Graphics.DrawString("OGRETMEN NO", DersFont2, ArkaPlanFircasi, LnGenislik, LnYukari)
            e.Graphics.DrawString(": " & Nosu, DersFont, ArkaPlanFircasi, LnGenislik + 110, LnYukari)

            LnYukari += 22
            e.Graphics.DrawString("BRANSI", DersFont2, ArkaPlanFircasi, LnGenislik, LnYukari)
            e.Graphics.DrawString(": " & StrConv(Bransi, VbStrConv.ProperCase, 0), DersFont, ArkaPlanFircasi, LnGenislik + 110, LnYukari)

            LnYukari += 30

        End If
        'Baslık --------------------------------------------------------------------------------------------------------------------------------------------------------------------------

        e.Graphics.DrawRectangle(Pens.Black, LnGenislik, LnYukari - 2, Genisler1, 20)
        e.Graphics.DrawRectangle(Pens.Black, LnGenislik + Genisler1 + 2, LnYukari - 2, Genisler2, 20)
        e.Graphics.DrawRectangle(Pens.Black, LnGenislik + Genisler1 + Genisler2 + 4, LnYukari - 2, Genisler3, 20)
        e.Graphics.DrawRectangle(Pens.Black, LnGenislik + Genisler1 + Genisler2 + Genisler3 + 6, LnYukari - 2, Genisler4, 20)
        e.Graphics.DrawRectangle(Pens.Black, LnGenislik + Genisler1 + Genisler2 + Genisler3 + Genisler4 + 8, LnYukari - 2, Genisler5, 20)

        e.Graphics.DrawString("Odeme Tarihi", DersFont2, Brushes.Black, LnGenislik, LnYukari)
        e.Graphics.DrawString("Odeme Tutari (₺)", DersFont2, Brushes.Black, LnGenislik + Genisler1 + 2, LnYukari)
        e.Graphics.DrawString("Makbuz No", DersFont2, Brushes.Black, LnGenislik + Genisler1 + Genisler2 + 4, LnYukari)
        e.Graphics.DrawString("Odemeyi Yapan", DersFont2, Brushes.Black, LnGenislik + Genisler1 + Genisler2 + Genisler3 + 6, LnYukari)
        e.Graphics.DrawString("Odemeyi Alan", DersFont2, Brushes.Black, LnGenislik + Genisler1 + Genisler2 + Genisler3 + Genisler4 + 8, LnYukari)

        '----------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
        LnYukari += 22

        ' The loop stops at the end of the data or at the bottom margin, whichever comes first.
        ' Each row takes 20 units. If VeriMiktari is 0, no rows are drawn and the totals go
        ' straight under the headings.
        While SiraTut <= VeriMiktari - 1 And LnYukari < LnYukseklik
            e.Graphics.DrawRectangle(Pens.Black, LnGenislik, LnYukari - 2, Genisler1, 20)
            e.Graphics.DrawRectangle(Pens.Black, LnGenislik + Genisler1 + 2, LnYukari - 2, Genisler2, 20)
            e.Graphics.DrawRectangle(Pens.Black, LnGenislik + Genisler1 + Genisler2 + 4, LnYukari - 2, Genisler3, 20)
            e.Graphics.DrawRectangle(Pens.Black, LnGenislik + Genisler1 + Genisler2 + Genisler3 + 6, LnYukari - 2, Genisler4, 20)
            e.Graphics.DrawRectangle(Pens.Black, LnGenislik + Genisler1 + Genisler2 + Genisler3 + Genisler4 + 8, LnYukari - 2, Genisler5, 20)

            e.Graphics.DrawString((Trim(Form48.MuhOgretmenOdemeDataGridView.Rows(SiraTut).Cells(0).Value)), DersFont, ArkaPlanFircasi, LnGenislik, LnYukari)
            ' Only the amount cell is drawn without Trim.
            e.Graphics.DrawString((Form48.MuhOgretmenOdemeDataGridView.Rows(SiraTut).Cells(1).Value), DersFont, ArkaPlanFircasi, LnGenislik + Genisler1 + 2, LnYukari)
            e.Graphics.DrawString((Trim(Form48.MuhOgretmenOdemeDataGridView.Rows(SiraTut).Cells(2).Value)), DersFont, ArkaPlanFircasi, LnGenislik + Genisler1 + Genisler2 + 4, LnYukari)
            e.Graphics.DrawString((Trim(Form48.MuhOgretmenOdemeDataGridView.Rows(SiraTut).Cells(3).Value)), DersFont, ArkaPlanFircasi, LnGenislik + Genisler1 + Genisler2 + Genisler3 + 6, LnYukari)
            e.Graphics.DrawString((Trim(Form48.MuhOgretmenOdemeDataGridView.Rows(SiraTut).Cells(4).Value)), DersFont, ArkaPlanFircasi, LnGenislik + Genisler1 + Genisler2 + Genisler3 + Genisler4 + 8, LnYukari)

            SiraTut = SiraTut + 1
            LnYukari = LnYukari + 20
        End While

        'Ogrenci satırları bitmedi------------------------------------------------------------
        If SiraTut <= VeriMiktari - 1 Then
            e.HasMorePages = True
            LnYukari = e.MarginBounds.Top()
            SayfaNo = SayfaNo + 1
        Else
            ' The total and the creation date are drawn only after the last row, 5 and 25 units
            ' below it.
            e.Graphics.DrawString("Toplam Odeme Tutari : " & OdemeToplami, DersFont2, ArkaPlanFircasi, LnGenislik, LnYukari + 5)
            ' Today.Date is joined into the text, so it is formatted with the current culture's
            ' date format.
            e.Graphics.DrawString("* Bu liste " & Today.Date & " tarihinde olusturulmustur.", DersFont, ArkaPlanFircasi, LnGenislik, LnYukari + 25)
            ' Setting Rows to the page count stacks every page vertically in the preview, and the
            ' wheel handler in WndProc then pages through them.
            PrintPreviewControl1.Rows = SayfaNo
            'Onizlemede kullanılan toplamda sık sayfa gösterildiginde hangisinde isek onu gösteriyor.
            e.HasMorePages = False
        End If
        ' The fonts and brush are created on every PrintPage call, so they are disposed at the end
        ' of each call.
        BaslikFont.Dispose()
        AdiFont.Dispose()
        DersFont.Dispose()
        DersFont2.Dispose()
        ArkaPlanFircasi.Dispose()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The counters are reset before the document is reassigned, because reassigning it makes
        ' the preview render again from the current SayfaNo and SiraTut.
        SayfaNo = 1
        SiraTut = 0
        PrintPreviewControl1.UseAntiAlias = Me.CheckBox1.Checked
        PrintPreviewControl1.Document = PrintDocument1
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' The TrackBar value is a percentage; for example, 75 gives a zoom of 0.75.
        PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label3.Text = "Zoom : %" & TrackBar1.Value
    End Sub

    'Listedeki farenin tekerleğinin scroll aşağı yukarı sayfa başı sonu yapabilmek için Fare Tekerlek Makrosu aşağıda
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' Every wheel notch sends the preview a full page scroll, whatever the size of the
        ' rotation. The message is still passed on to the base handler afterwards.
        If m.Msg = WM_MOUSEWHEEL Then
            ' The wheel delta is the signed high word of the low 32 bits of WParam. Shifting left
            ' by 32 and then arithmetically right by 48 sign-extends it. For example, &HFF880000
            ' gives -120, which means scrolling toward the user and so paging down.
            Dim delta As Integer = CInt((m.WParam.ToInt64() << 32) >> 48)

            If delta < 0 Then
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(SB_PAGEDOWN), IntPtr.Zero)
            Else
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(SB_PAGEUP), IntPtr.Zero)
            End If

            ' SB_ENDSCROLL ends the scroll action after each page move.
            SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(SB_ENDSCROLL), IntPtr.Zero)
        End If
        MyBase.WndProc(m)
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        SayfaNo = 1
        SiraTut = 0
        ' Reassigning the document regenerates the preview from page 1 and row 0.
        PrintPreviewControl1.Document = PrintDocument1
    End Sub


    '----------------------------------------------------------------------------------------------------------------------------  
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Dim sonuc As DialogResult
        ' The counters are reset whatever the dialog result, but the preview is rebuilt only when
        ' the user confirms.
        sonuc = PageSetupDialog1.ShowDialog()
        SayfaNo = 1
        SiraTut = 0
        If sonuc = Windows.Forms.DialogResult.OK Then PrintPreviewControl1.Document = PrintDocument1
    End Sub


    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        Dim sonuc As DialogResult
        SayfaNo = 1
        SiraTut = 0

        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True

        ' The counters were reset above, so printing starts again from the first row even after a
        ' preview.
        sonuc = PrintDialog1.ShowDialog()

        ' The controller is replaced before the result is checked, so it changes even when the
        ' dialog is cancelled.
        PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' the preview leaves its own controller on the document
        If sonuc = Windows.Forms.DialogResult.OK Then PrintDocument1.Print()
    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        ' Closes the form and then releases its resources.
        Close() : Dispose()
    End Sub
End Class
