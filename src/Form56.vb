' Prints and previews a landscape, paginated table of teachers with amounts owed, paid and
' remaining, reading rows from Form67's DataGridView1 and a title from its BilgilerDataGridView.
' Six combo boxes supply the column widths that PrintPage reads on every page. SayfaNo (page
' number) and Siratut (next row index) carry state from one PrintPage call to the next, so each
' action that starts a new render resets them to 1 and 0 first. OgretmenMiktari (row count) and
' ToplamAlacak (grand total) are public and only read here. The mouse wheel is turned into page
' scrolling of the preview.
Imports System.Drawing.Printing
Public Class Form56
    ''' <summary>
    ''' SayfaNo is the page being drawn and Siratut is the index of the next grid row to print;
    ''' OgretmenMiktari bounds that index.
    ''' </summary>
    Public SayfaNo, OgretmenMiktari, Siratut As Integer
    Public ToplamAlacak As Double
    ''' <summary>
    ''' Win32 SendMessage, used to post scroll commands straight to the preview control's window.
    ''' </summary>
    Private Declare Auto Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wp As IntPtr, ByVal lp As IntPtr) As IntPtr
    Private Const WM_MOUSEWHEEL As Integer = &H20A
    Private Const WM_VSCROLL As Integer = 277
    Private Const SB_LINEUP As Integer = 0
    Private Const SB_LINEDOWN As Integer = 1
    Private Const SB_PAGEUP As Integer = 2
    Private Const SB_PAGEDOWN As Integer = 3
    Private Const SB_ENDSCROLL As Integer = 8
    Private Sub Form56_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.MLogo
        Me.PrintPreviewControl1.Zoom = 1
        ' These indices pick the default widths of the six printed columns; PrintPage reads the
        ' combo text, not the index.
        Me.ComboBox1.SelectedIndex = 10 '110'
        Me.ComboBox2.SelectedIndex = 40 '210'
        Me.ComboBox3.SelectedIndex = 50 '120'
        Me.ComboBox4.SelectedIndex = 10 '130'
        Me.ComboBox5.SelectedIndex = 0 '150'
        Me.ComboBox6.SelectedIndex = 0 '120'
        ' Landscape leaves more width for the six columns that are drawn side by side.
        Me.PageSetupDialog1.PageSettings.Landscape = True
        ' Reparenting puts each label at the top-left of its picture box's client area, so it is
        ' drawn over the box and moves with it.
        Me.Label14.Parent = Me.PictureBox29
        Me.Label14.Left = 0
        Me.Label14.Top = 0
        Me.Label11.Parent = Me.PictureBox25
        Me.Label11.Left = 0
        Me.Label11.Top = 0
        Me.Label3.Parent = Me.PictureBox23
        Me.Label3.Left = 0
        Me.Label3.Top = 0
    End Sub
    Private Sub Label13_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Label13.MouseEnter
        ' Hover colour; MouseLeave restores the grey 242,242,242.
        Me.Label13.BackColor = Color.FromArgb(CType((CType(193, Byte)), Integer), CType((CType(208, Byte)), Integer), CType((CType(227, Byte)), Integer))
    End Sub
    Private Sub Label13_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Label13.MouseLeave
        Me.Label13.BackColor = Color.FromArgb(CType((CType(242, Byte)), Integer), CType((CType(242, Byte)), Integer), CType((CType(242, Byte)), Integer))
    End Sub
    Private Sub Label18_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Label18.MouseEnter
        Me.Label18.BackColor = Color.FromArgb(CType((CType(193, Byte)), Integer), CType((CType(208, Byte)), Integer), CType((CType(227, Byte)), Integer))
    End Sub
    Private Sub Label18_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Label18.MouseLeave
        Me.Label18.BackColor = Color.FromArgb(CType((CType(242, Byte)), Integer), CType((CType(242, Byte)), Integer), CType((CType(242, Byte)), Integer))
    End Sub
    Private Sub Label21_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Label21.MouseEnter
        Me.Label21.BackColor = Color.FromArgb(CType((CType(193, Byte)), Integer), CType((CType(208, Byte)), Integer), CType((CType(227, Byte)), Integer))
    End Sub
    Private Sub Label21_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Label21.MouseLeave
        Me.Label21.BackColor = Color.FromArgb(CType((CType(242, Byte)), Integer), CType((CType(242, Byte)), Integer), CType((CType(242, Byte)), Integer))
    End Sub
    Private Sub Label22_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Label22.MouseEnter
        Me.Label22.BackColor = Color.FromArgb(CType((CType(193, Byte)), Integer), CType((CType(208, Byte)), Integer), CType((CType(227, Byte)), Integer))
    End Sub
    Private Sub Label22_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Label22.MouseLeave
        Me.Label22.BackColor = Color.FromArgb(CType((CType(242, Byte)), Integer), CType((CType(242, Byte)), Integer), CType((CType(242, Byte)), Integer))
    End Sub
    Private Sub TrackBar1_Scroll(sender As System.Object, e As System.EventArgs) Handles TrackBar1.Scroll
        ' The track bar holds a percentage: a value of 150 gives a Zoom of 1.5.
        Me.PrintPreviewControl1.Zoom = Me.TrackBar1.Value / 100
        Me.Label3.Text = "Zoom : %" & Me.TrackBar1.Value

    End Sub
    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Reassigning Document makes the preview render again, so the counters must be reset first
        ' or it would resume after the last printed row.
        SayfaNo = 1
        Siratut = 0
        Me.PrintPreviewControl1.UseAntiAlias = Me.CheckBox1.Checked
        Me.PrintPreviewControl1.Document = Me.PrintDocument1
    End Sub
    ''' <summary>
    ''' Draws one page and is called again while HasMorePages is True, continuing from Siratut.
    ''' Fonts and brush are created per call and disposed at the end.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Ust, Sol, Alt As Single
        Dim BaslikFont, AltBaslikFont, YaziFont, KalinYaziFont As Font
        Dim Firca As SolidBrush
        Dim Boy, Boy2, Boy3, Boy4, Boy5, Boy6 As Integer
        Ust = e.MarginBounds.Top
        Sol = e.MarginBounds.Left
        Alt = e.MarginBounds.Bottom
        BaslikFont = New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point, 0)
        AltBaslikFont = New Font("Arial", 12, FontStyle.Underline, GraphicsUnit.Point, 0)
        YaziFont = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, 0)
        KalinYaziFont = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, 0)
        Firca = New SolidBrush(Color.Black)
        ' Val takes the leading number of the combo text; text that does not start with a number
        ' gives 0, which collapses that column.
        boy = Val(Me.ComboBox1.Text)
        boy2 = Val(Me.ComboBox2.Text)
        boy3 = Val(Me.ComboBox3.Text)
        Boy4 = Val(Me.ComboBox4.Text)
        Boy5 = Val(Me.ComboBox5.Text)
        Boy6 = Val(Me.ComboBox6.Text)
        ' Only the first page gets the two-line title, which moves the table down 60 units.
        If SayfaNo = 1 Then
            e.Graphics.DrawString(Trim(Form67.BilgilerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(Form67.BilgilerDataGridView.Rows(1).Cells(1).Value), BaslikFont, Firca, Sol, Ust)
            ust += 30
            e.Graphics.DrawString(Today.Date & " Tarihi Itibariyle Kurumdan Alacagi Olan Ogretmenler Listesi", AltBaslikFont, Firca, Sol, Ust)
            ust += 30
        End If
        e.Graphics.DrawString("Sayfa : " & SayfaNo, YaziFont, Firca, e.MarginBounds.Left, 10)
        ' Each column starts after the sum of the earlier widths plus 2 units of gap per earlier
        ' column. With widths 100 and 200, the third column starts at Sol + 100 + 200 + 4 = Sol +
        ' 304.
        e.Graphics.DrawRectangle(Pens.Black, Sol, Ust - 2, Boy, 20)
        e.Graphics.DrawRectangle(Pens.Black, Sol + Boy + 2, Ust - 2, Boy2, 20)
        e.Graphics.DrawRectangle(Pens.Black, Sol + Boy + Boy2 + 4, Ust - 2, Boy3, 20)
        e.Graphics.DrawRectangle(Pens.Black, Sol + Boy + Boy2 + Boy3 + 6, Ust - 2, Boy4, 20)
        e.Graphics.DrawRectangle(Pens.Black, Sol + Boy + Boy2 + Boy3 + Boy4 + 8, Ust - 2, Boy5, 20)
        e.Graphics.DrawRectangle(Pens.Black, Sol + Boy + Boy2 + Boy3 + Boy4 + Boy5 + 10, Ust - 2, Boy6, 20)
        e.Graphics.DrawString("Ogretmen No", KalinYaziFont, System.Drawing.Brushes.Black, Sol, Ust)
        e.Graphics.DrawString("Adi Soyadi", KalinYaziFont, System.Drawing.Brushes.Black, Sol + Boy + 2, Ust)
        e.Graphics.DrawString("Bransi", KalinYaziFont, System.Drawing.Brushes.Black, Sol + Boy + Boy2 + 4, Ust)
        e.Graphics.DrawString("Toplam Alacak (₺)", KalinYaziFont, System.Drawing.Brushes.Black, Sol + Boy + Boy2 + Boy3 + 6, Ust)
        e.Graphics.DrawString("Yapilan Odemeler (₺)", KalinYaziFont, System.Drawing.Brushes.Black, Sol + Boy + Boy2 + Boy3 + Boy4 + 8, Ust)
        e.Graphics.DrawString("Kalan Alacak (₺)", KalinYaziFont, System.Drawing.Brushes.Black, Sol + Boy + Boy2 + Boy3 + Boy4 + Boy5 + 10, Ust)
        ' The header row takes 22 units; each data row below takes 20.
        Ust += 22
        ' Ust is checked before a row is drawn, so the last row on a page may start just above the
        ' bottom margin and reach past it by up to 18 units.
        Do While Siratut <= OgretmenMiktari - 1 And Ust < Alt
            e.Graphics.DrawRectangle(Pens.Black, Sol, Ust - 2, Boy, 20)
            e.Graphics.DrawRectangle(Pens.Black, Sol + Boy + 2, Ust - 2, Boy2, 20)
            e.Graphics.DrawRectangle(Pens.Black, Sol + Boy + Boy2 + 4, Ust - 2, Boy3, 20)
            e.Graphics.DrawRectangle(Pens.Black, Sol + Boy + Boy2 + Boy3 + 6, Ust - 2, Boy4, 20)
            e.Graphics.DrawRectangle(Pens.Black, Sol + Boy + Boy2 + Boy3 + Boy4 + 8, Ust - 2, Boy5, 20)
            e.Graphics.DrawRectangle(Pens.Black, Sol + Boy + Boy2 + Boy3 + Boy4 + Boy5 + 10, Ust - 2, Boy6, 20)
            e.Graphics.DrawString(Trim(Form67.DataGridView1.Rows(Siratut).Cells(0).Value), YaziFont, Firca, Sol, Ust)
            e.Graphics.DrawString(Trim(Form67.DataGridView1.Rows(Siratut).Cells(1).Value), YaziFont, Firca, Sol + Boy + 2, Ust)
            e.Graphics.DrawString(Trim(Form67.DataGridView1.Rows(Siratut).Cells(2).Value), YaziFont, Firca, Sol + Boy + Boy2 + 4, Ust)
            ' The amount cells are passed to DrawString unformatted, relying on implicit
            ' conversion to String.
            e.Graphics.DrawString(Form67.DataGridView1.Rows(Siratut).Cells(3).Value, YaziFont, Firca, Sol + Boy + Boy2 + Boy3 + 6, Ust)
            e.Graphics.DrawString(Form67.DataGridView1.Rows(Siratut).Cells(4).Value, YaziFont, Firca, Sol + Boy + Boy2 + Boy3 + Boy4 + 8, Ust)
            e.Graphics.DrawString(Form67.DataGridView1.Rows(Siratut).Cells(5).Value, KalinYaziFont, Firca, Sol + Boy + Boy2 + Boy3 + Boy4 + Boy5 + 10, Ust)
            Siratut += 1
            Ust += 20
        Loop
        ' Rows remain when Siratut has not reached OgretmenMiktari. With 45 rows and 30 fitting on
        ' the first page, Siratut is 30 here, so a second page is requested and SayfaNo becomes 2.
        If Siratut <= OgretmenMiktari - 1 Then
            e.HasMorePages = True
            ust = e.MarginBounds.Top
            SayfaNo += 1
        Else
            ' The grand total and the note are drawn only on the last page, just below the last
            ' row.
            e.Graphics.DrawString("Ogretmenlerin Kalan Alacaklari Toplami : " & Format(ToplamAlacak, "#,##0.00") & " ₺", KalinYaziFont, Firca, Sol, Ust + 5)
            e.Graphics.DrawString("* Bu liste " & Today.Date & " tarihininden once islenmis ve yoklamasi 'Geldi' olarak girilmis dersler icin ogretmenlerin alacak bilgileri hesaplanarak olusturulmustur.", YaziFont, Firca, Sol, Ust + 25)
            ' Setting Rows to the page count makes the preview show all pages stacked vertically.
            PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False
        End If
        BaslikFont.Dispose()
        AltBaslikFont.Dispose()
        YaziFont.Dispose()
        KalinYaziFont.Dispose()
        Firca.Dispose()
    End Sub
    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = WM_MOUSEWHEEL Then
            ' The wheel delta is the signed high word of the low 32 bits of WParam. Shifting left
            ' 32 and then arithmetically right 48 extracts it with its sign.
            Dim delta As Integer = CInt((m.WParam.ToInt64() << 32) >> 48)
            ' A negative delta (wheel turned toward the user) pages down; a zero or positive delta
            ' pages up.
            If delta < 0 Then
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_PAGEDOWN, IntPtr.Zero)
            Else
                SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_PAGEUP, IntPtr.Zero)
            End If
            ' SB_ENDSCROLL ends the scroll sequence. The message is still passed to the base class
            ' below.
            SendMessage(PrintPreviewControl1.Handle, WM_VSCROLL, SB_ENDSCROLL, IntPtr.Zero)
        End If
        MyBase.WndProc(m)
    End Sub
    Private Sub Label18_Click(sender As System.Object, e As System.EventArgs) Handles Label18.Click
        SayfaNo = 1
        Siratut = 0
        ' Refreshes the preview from the first page and row.
        Me.PrintPreviewControl1.Document = Me.PrintDocument1
    End Sub
    Private Sub Label13_Click(sender As System.Object, e As System.EventArgs) Handles Label13.Click
        Dim Dialog As DialogResult
        Dialog = Me.PageSetupDialog1.ShowDialog()
        ' The counters are reset even when the dialog is cancelled. This is harmless because no
        ' render starts then.
        SayfaNo = 1
        Siratut = 0
        If Dialog = Windows.Forms.DialogResult.OK Then
            ' Reassigning the document makes the preview render again with the new page settings.
            PrintPreviewControl1.Document = Me.PrintDocument1
        End If
    End Sub
    Private Sub Label22_Click(sender As System.Object, e As System.EventArgs) Handles Label22.Click
        Dim Dialog As DialogResult
        ' A real print runs PrintPage from the start, so the counters are reset before the dialog.
        SayfaNo = 1
        Siratut = 0
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.ShowHelp = True
        Dialog = Me.PrintDialog1.ShowDialog()
        If Dialog = Windows.Forms.DialogResult.OK Then
            ' StandardPrintController sends pages to the printer without the progress dialog.
            Me.PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' the preview leaves its own controller on the document
            Me.PrintDocument1.Print()
        End If
    End Sub
    Private Sub Label21_Click(sender As System.Object, e As System.EventArgs) Handles Label21.Click
        ' Closes the form and then releases its resources.
        Close() : Me.Dispose()
    End Sub
End Class
