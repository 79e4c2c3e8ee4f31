' Builds a paged print preview and printout of one student's payment history, read from the grids
' on Form47, with a header, a five-column table and a closing total. PrintPage is called once per
' page and keeps its place in the public fields SayfaNo (page number) and SiraTut (next grid row),
' so every action that starts a new preview or print resets both to 1 and 0 before the document is
' rendered again. The combo boxes set the column widths, the track bar sets the zoom, and a
' WndProc override turns mouse-wheel turns anywhere on the form into page scrolling of the
' preview.
Imports System.Drawing.Printing
Public Class Form57
    ''' <summary>
    ''' Page number printed at the top of each page; PrintPage increments it when another page
    ''' follows, and page 1 alone gets the logo and student header.
    ''' </summary>
    Public SayfaNo As Integer
    ''' <summary>
    ''' Index of the next row of MuhOgrenciOdemeDataGridView to print; it persists between PrintPage
    ''' calls, so each page continues where the previous one stopped.
    ''' </summary>
    Public SiraTut As Integer
    ''' <summary>
    ''' Number of grid rows to print; rows 0 to VeriMiktari - 1 are printed, so zero leaves the
    ''' table with only its heading row.
    ''' </summary>
    Public VeriMiktari As Integer
    ''' <summary>
    ''' Text printed as the total after the last row; it is shown as it is, not computed from the
    ''' grid.
    ''' </summary>
    Public OdemeToplami As String
    Public Adi As String
    Public Nosu As String
    Public Sinifi As String

    Private Const WM_MOUSEWHEEL As Int32 = &H20A
    Private Const WM_VSCROLL As Integer = &H115
    Private Const SB_LINEUP As Integer = 0
    Private Const SB_LINEDOWN As Integer = 1
    Private Const SB_PAGEUP As Integer = 2
    Private Const SB_PAGEDOWN As Integer = 3
    Private Const SB_ENDSCROLL As Integer = 8
    <System.Runtime.InteropServices.DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=System.Runtime.InteropServices.CharSet.Auto, SetLastError:=True)> _
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' The combo box indexes chosen here give the default column widths that PrintPage reads from
    ''' each box's text.
    ''' </summary>
    Private Sub Form57_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.MLogo
        Me.PrintPreviewControl1.Zoom = 1.0
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 10
        ComboBox3.SelectedIndex = 0
        ComboBox4.SelectedIndex = 0
        ComboBox5.SelectedIndex = 0

        ' Each label is moved into a picture box and placed at its top-left corner, so it is drawn
        ' inside that box instead of on the form.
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
    ''' Hover highlight: MouseEnter sets this color and MouseLeave restores the other one; Label17,
    ''' Label21 and Label22 repeat the same pair.
    ''' </summary>
    Private Sub Label13_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter
        Label13.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub

    Private Sub Label13_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave

        Label13.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub


    Private Sub Label17_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.MouseEnter

        Label17.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))

    End Sub

    Private Sub Label17_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.MouseLeave
        Label17.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))

    End Sub

    Private Sub Label21_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.MouseEnter

        Label21.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))

    End Sub

    Private Sub Label21_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.MouseLeave
        Label21.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))

    End Sub

    Private Sub Label22_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.MouseEnter
        Label22.BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))

    End Sub

    Private Sub Label22_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.MouseLeave
        Label22.BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))

    End Sub

    ''' <summary>
    ''' Margin bounds come from the page settings, so a change made in the page setup dialog moves
    ''' the header, the table and the page break.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Yukseklik As Single = e.MarginBounds.Bottom
        Dim Sol As Single = e.MarginBounds.Left
        Dim Ust As Single = e.MarginBounds.Top
        Dim fnt4 As New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim fnt3 As New Font("Arial", 12, FontStyle.Underline, GraphicsUnit.Point, 0)
        Dim fnt1 As New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, 0)
        Dim fnt2 As New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim fırçax As New SolidBrush(Color.Black)
        ' Val reads the leading number of each combo box text as a column width in page units;
        ' text with no leading number gives a zero-width column.
        Dim OdeTarih As Integer = Val(ComboBox1.Text)
        Dim OdeTutar As Integer = Val(ComboBox2.Text)
        Dim MakbuzNo As Integer = Val(ComboBox3.Text)
        Dim OdemeyYapan As Integer = Val(ComboBox4.Text)
        Dim OdemeyiAlan As Integer = Val(ComboBox5.Text)

        ' Drawn at a fixed y of 10, above the top margin, so the page number appears on every page
        ' without using table space.
        e.Graphics.DrawString("Sayfa : " & SayfaNo, fnt1, fırçax, e.MarginBounds.Left, 10)

        If SayfaNo = 1 Then
            ' The logo size is a quarter of the values in rows 3 and 4 of the settings grid;
            ' assigning the Double to an Integer rounds half to even, so 250 / 4 = 62.5 becomes
            ' 62.
            Dim Genislik As Integer = Val(Trim(Form47.BilgilerDataGridView.Rows(3).Cells(1).Value)) / 4
            Dim Yukseklik1 As Integer = Val(Trim(Form47.BilgilerDataGridView.Rows(4).Cells(1).Value)) / 4
            ' Only one of the two images is drawn, chosen by Form5.GeciciMi, and both are loaded
            ' from the Logo folder under the current directory.
            If Form5.GeciciMi = False Then e.Graphics.DrawImage(Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "logo.bmp")), Sol, Ust, Genislik, Yukseklik1)
            If Form5.GeciciMi = True Then e.Graphics.DrawImage(Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "Gecici.bmp")), Sol, Ust, Genislik, Yukseklik1)

            ' The title starts one unit to the right of the logo, so its position follows the logo
            ' width from the settings grid.
            e.Graphics.DrawString(Trim(Form47.BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(Form47.BilgilerDataGridView.Rows(1).Cells(1).Value), fnt4, fırçax, Sol + Genislik + 1, Ust)
            Ust = Ust + 60

            e.Graphics.DrawString("OGRENCI ODEME GECMISI", fnt2, fırçax, Sol, Ust)
            Ust = Ust + 35

            e.Graphics.DrawString("ADI SOYADI", fnt2, fırçax, Sol, Ust)
            e.Graphics.DrawString(": " & StrConv(Me.Adi, VbStrConv.ProperCase), fnt1, fırçax, Sol + 100, Ust)
            Ust = Ust + 22

            e.Graphics.DrawString("NUMARASI", fnt2, fırçax, Sol, Ust)
            e.Graphics.DrawString(": " & Me.Nosu, fnt1, fırçax, Sol + 100, Ust)
            Ust = Ust + 22

            e.Graphics.DrawString("SINIFI", fnt2, fırçax, Sol, Ust)
            e.Graphics.DrawString(": " & StrConv(Me.Sinifi, VbStrConv.ProperCase), fnt1, fırçax, Sol + 100, Ust)
            Ust = Ust + 30
        End If

        ' Every column after the first begins at the sum of the earlier widths plus 2 units per
        ' earlier column; with widths 100 and 120, the second column starts at Sol + 102 and the
        ' third at Sol + 224.
        e.Graphics.DrawRectangle(System.Drawing.Pens.Black, Sol, Ust - 2, OdeTarih, 20)
        e.Graphics.DrawRectangle(System.Drawing.Pens.Black, Sol + OdeTarih + 2, Ust - 2, OdeTutar, 20)
        e.Graphics.DrawRectangle(System.Drawing.Pens.Black, Sol + OdeTarih + OdeTutar + 4, Ust - 2, MakbuzNo, 20)
        e.Graphics.DrawRectangle(System.Drawing.Pens.Black, Sol + OdeTarih + OdeTutar + MakbuzNo + 6, Ust - 2, OdemeyYapan, 20)
        e.Graphics.DrawRectangle(System.Drawing.Pens.Black, Sol + OdeTarih + OdeTutar + MakbuzNo + OdemeyYapan + 8, Ust - 2, OdemeyiAlan, 20)
        e.Graphics.DrawString("Odeme Tarihi", fnt2, Brushes.Black, Sol, Ust)
        e.Graphics.DrawString("Odeme Tutari (₺)", fnt2, Brushes.Black, Sol + OdeTarih + 2, Ust)
        e.Graphics.DrawString("Makbuz No", fnt2, Brushes.Black, Sol + OdeTarih + OdeTutar + 4, Ust)
        e.Graphics.DrawString("Odemeyi Yapan", fnt2, Brushes.Black, Sol + OdeTarih + OdeTutar + MakbuzNo + 6, Ust)
        e.Graphics.DrawString("Odemeyi Alan", fnt2, Brushes.Black, Sol + OdeTarih + OdeTutar + MakbuzNo + OdemeyYapan + 8, Ust)

        Ust = Ust + 22

        ' The space check comes before a row is drawn, so a row is started only while Ust is still
        ' above the bottom margin; the row index check stops the loop at the end of the data.
        While SiraTut <= VeriMiktari - 1 And Ust < Yukseklik

            e.Graphics.DrawRectangle(System.Drawing.Pens.Black, Sol, Ust - 2, OdeTarih, 20)
            e.Graphics.DrawRectangle(System.Drawing.Pens.Black, Sol + OdeTarih + 2, Ust - 2, OdeTutar, 20)
            e.Graphics.DrawRectangle(System.Drawing.Pens.Black, Sol + OdeTarih + OdeTutar + 4, Ust - 2, MakbuzNo, 20)
            e.Graphics.DrawRectangle(System.Drawing.Pens.Black, Sol + OdeTarih + OdeTutar + MakbuzNo + 6, Ust - 2, OdemeyYapan, 20)
            e.Graphics.DrawRectangle(System.Drawing.Pens.Black, Sol + OdeTarih + OdeTutar + MakbuzNo + OdemeyYapan + 8, Ust - 2, OdemeyiAlan, 20)
            e.Graphics.DrawString(Trim(Form47.MuhOgrenciOdemeDataGridView.Rows(SiraTut).Cells(0).Value), fnt1, fırçax, Sol, Ust)
            ' Unlike the other cells, the amount is passed without Trim.
            e.Graphics.DrawString(Form47.MuhOgrenciOdemeDataGridView.Rows(SiraTut).Cells(1).Value, fnt1, fırçax, Sol + OdeTarih + 2, Ust)
            e.Graphics.DrawString(Trim(Form47.MuhOgrenciOdemeDataGridView.Rows(SiraTut).Cells(2).Value), fnt1, fırçax, Sol + OdeTarih + OdeTutar + 4, Ust)
            e.Graphics.DrawString(Trim(Form47.MuhOgrenciOdemeDataGridView.Rows(SiraTut).Cells(3).Value), fnt1, fırçax, Sol + OdeTarih + OdeTutar + MakbuzNo + 6, Ust)
            e.Graphics.DrawString(Trim(Form47.MuhOgrenciOdemeDataGridView.Rows(SiraTut).Cells(4).Value), fnt1, fırçax, Sol + OdeTarih + OdeTutar + MakbuzNo + OdemeyYapan + 8, Ust)
            SiraTut = SiraTut + 1
            Ust = Ust + 20

        End While

        ' Rows still left mean another page: SayfaNo goes up and HasMorePages makes the print
        ' system call this handler again, with SiraTut already on the first row not yet printed.
        If SiraTut <= VeriMiktari - 1 Then
            e.HasMorePages = True
            Ust = e.MarginBounds.Top
            SayfaNo = SayfaNo + 1
        Else
            ' The total and the date line are drawn below the last row, only on the final page.
            e.Graphics.DrawString("Toplam Odeme Tutari : " & OdemeToplami, fnt2, fırçax, Sol, Ust + 5)
            ' Today.Date is joined to the text, so the date follows the current culture's format.
            e.Graphics.DrawString("* Bu liste " & Today.Date & " tarihininde olusturulmustur.", fnt1, fırçax, Sol, Ust + 25)
            ' Setting Rows to the page count stacks all pages in one column, which the mouse-wheel
            ' paging in WndProc scrolls through.
            Me.PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False
        End If
        fnt4.Dispose()
        fnt3.Dispose()
        fnt1.Dispose()
        fnt2.Dispose()
        fırçax.Dispose()
    End Sub


    ''' <summary>
    ''' Reassigning Document makes the preview render again from page one, which is why both
    ''' counters are reset before it.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        SayfaNo = 1
        SiraTut = 0
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        Me.PrintPreviewControl1.Document = Me.PrintDocument1

    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' The track bar value is a percentage; 150 gives a zoom of 1.5.
        Me.PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label3.Text = "Zoom : %" & TrackBar1.Value

    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_MOUSEWHEEL Then

            ' The wheel delta is the signed high 16 bits of the low 32 bits of WParam; shifting
            ' left 32 and then arithmetic right 48 sign-extends it, so &HFF880000 gives -120.
            Dim delta As Int32 = CInt((m.WParam.ToInt64() << 32) >> 48)

            ' A negative delta (wheel turned toward the user) sends page down, any other value
            ' sends page up, so each notch moves one page of the preview.
            If delta < 0 Then
                SendMessage(Me.PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(SB_PAGEDOWN), IntPtr.Zero)
            Else
                SendMessage(Me.PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(SB_PAGEUP), IntPtr.Zero)
            End If

            ' SB_ENDSCROLL ends the scroll sequence sent to the preview control.
            SendMessage(Me.PrintPreviewControl1.Handle, WM_VSCROLL, New IntPtr(SB_ENDSCROLL), IntPtr.Zero)
        End If

        ' The wheel message is still passed to the base form after the preview has been scrolled.
        MyBase.WndProc(m)
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        SayfaNo = 1
        SiraTut = 0
        PrintPreviewControl1.Document = Me.PrintDocument1

    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        ' The counters below are reset whatever the result, but the preview renders again only
        ' when the dialog returns OK.
        Dim Sonuc As DialogResult = Me.PageSetupDialog1.ShowDialog ' Baski yeri özellikleri seçim ekranı yeri
        SayfaNo = 1
        SiraTut = 0

        If Sonuc = Windows.Forms.DialogResult.OK Then
            PrintPreviewControl1.Document = Me.PrintDocument1
        End If

    End Sub


    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        SayfaNo = 1
        SiraTut = 0
        ' The dialog result decides only whether Print runs; a new Print starts at page 1 because
        ' the counters are reset first.
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True
        Dim result As DialogResult = Me.PrintDialog1.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            Me.PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' the preview leaves its own controller on the document
            Me.PrintDocument1.Print()
        End If

    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        ' Dispose comes after Close, so this instance of the form cannot be shown again.
        Close() : Me.Dispose()
    End Sub

End Class
