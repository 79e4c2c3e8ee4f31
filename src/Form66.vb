Imports System.Drawing.Printing
Public Class Form66
    Dim NewPoint As New Point
    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner at mouse down, so dragging
    ''' keeps the grabbed point under the cursor.
    ''' </summary>
    Dim X, Y As Integer
    ''' <summary>
    ''' Lays out the drawn title bar and footer from the current form size.
    ''' </summary>
    Function Giydir()
        ' The middle strip fills the form width minus 145, and the right piece starts just after
        ' it. For a form 600 wide, the strip is 455 wide and the right piece sits at 497.
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2 : Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        ' The close button stays 40 pixels in from the right edge, whatever the width.
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3 : Basligimiz.Top = 3
        ' The footer sits 25 pixels above the bottom edge.
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Dispose()
    End Sub
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        ' The form moves only while the left button is held. The position is the cursor minus the
        ' offset stored at mouse down.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X : NewPoint.Y -= Y : Location = NewPoint
        End If
    End Sub
    Private Sub Cerceve_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' The width and height are reduced by one because DrawRectangle includes the right and
        ' bottom pixels. The second rectangle, one pixel inside, makes the border two pixels
        ' thick.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    ''' <summary>
    ''' SenetSira is the index of the next list row to print. It is carried between PrintPage calls,
    ''' so it must be zero when a print run starts.
    ''' </summary>
    Dim SenetSira As Integer
    Private Sub Form66_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Icon = My.Resources.MLogo
        ' Label58 = "1" means the screen was opened from the Muhasebe menu, with nothing filled in;
        ' from Form91 the plan's notes are already in the boxes and the list.
        If Trim(Label58.Text) = "1" Then
            TextBox1.Text = ""
            ComboBox1.SelectedIndex = 0
            DateTimePicker1.Text = Today.Date
            DateTimePicker3.Text = Today.Date
            DataGridView1.Rows.Clear()
            ' Called on the empty list, this sets Label16 to a zero total.
            TabloTopla()
        End If
        ' This makes sure the kurus box has a selection when the form is opened from Form91 as
        ' well.
        If ComboBox1.SelectedIndex < 0 Then ComboBox1.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Adds up the note amounts in the list into Label16 and returns the total.
    ''' </summary>
    Public Function TabloTopla() As Decimal
        Dim Toplam As Decimal = 0
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            ' Each amount cell is parsed with CDec, so an edited cell must still hold a number.
            Toplam = Toplam + CDec(DataGridView1.Rows(i).Cells(1).Value)
        Next
        Label16.Text = Format(Toplam, "#,##0.00")
        Return Toplam
    End Function
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Only the digits 0 to 9 and backspace (8) get through, so TextBox1 holds whole lira; the
        ' kurus come from ComboBox1.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then e.Handled = False Else e.Handled = True
    End Sub
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        ' In mode "5" the student search copies the parent's name, T.C. number and address here.
        Form39.Label2.Text = "5"
        ' The dialog is modal, so the fields are filled before this form continues.
        Form39.ShowDialog()
    End Sub
    ''' <summary>
    ''' Splits the total into NumericUpDown1 equal notes, due one, two or three months apart from the
    ''' first due date. The kurus left over by the division go on the last note, so the notes add up to
    ''' the total.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        YazilanSayiyiAl(NumericUpDown1)
        ' The lira and the kurus are added and rounded to two places; for example, "1000" and "50"
        ' give 1000.50. Val gives 0 for empty text, so an empty amount with zero kurus is caught
        ' below.
        Dim Toplam As Decimal = Math.Round(Val(Trim(TextBox1.Text)) + Val(ComboBox1.Text) / 100, 2)
        If Toplam <= 0 Then MsgBox("          Senetlere Bolunecek Toplam Tutari Girmemissiniz.", , "Tutar Girilmemis") : TextBox1.Select() : Exit Sub
        Dim Adet As Integer = NumericUpDown1.Value
        ' Aralik is the number of months between due dates: one by default, or two or three with
        ' the radio buttons.
        Dim Aralik As Integer = 1
        If RadioButton2.Checked = True Then Aralik = 2
        If RadioButton3.Checked = True Then Aralik = 3
        ' Each note is the total divided by the count and floored to the kurus. For 1000 over 3,
        ' that is 100000 / 3 = 33333.33, floored to 33333, so each note is 333.33.
        Dim Taksit As Decimal = Math.Floor(Toplam * 100 / Adet) / 100
        DataGridView1.Rows.Clear()
        For i As Integer = 0 To Adet - 1
            Dim Tutar As Decimal = Taksit
            ' The last note takes what is left, 1000 − 2 × 333.33 = 333.34, so the notes add up
            ' exactly to the total.
            If i = Adet - 1 Then Tutar = Toplam - Taksit * (Adet - 1)
            ' Note i falls i × Aralik months after the first due date. DateAdd moves a day past a
            ' shorter month's end back to that month's last day.
            DataGridView1.Rows.Add(Format(DateAdd(DateInterval.Month, i * Aralik, CDate(DateTimePicker1.Text)), "Short date"), Format(Tutar, "#,##0.00"))
        Next
        TabloTopla()
    End Sub
    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' The total is recalculated after the user edits an amount by hand.
        TabloTopla()
    End Sub
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        If DataGridView1.Rows.Count = 0 Then MsgBox("          Yazdirilacak Senet Yok. Lutfen Once Senetleri Olusturun.", , "Senet Yok") : Exit Sub
        If Trim(TextBox2.Text) = "" Then MsgBox("          Borclunun Adini Soyadini Girmemissiniz.", , "Borclu Girilmemis") : TextBox2.Select() : Exit Sub
        ' The counter is reset before the preview renders its pages.
        SenetSira = 0
        PrintPreviewDialog1.ShowDialog()
    End Sub
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' The counter is reset again here, because printing from the preview starts a new run
        ' after the preview has used up the rows.
        SenetSira = 0
    End Sub
    ''' <summary>
    ''' Two notes to a page, one for each row of the list, with its number, due date and amount, the
    ''' promise to pay the creditor, and the debtor's name, T.C. number, address and signature place.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Sol As Single = e.MarginBounds.Left
        Dim Genislik As Single = e.MarginBounds.Width
        ' Each note takes half of the printable height.
        Dim Yukseklik As Single = e.MarginBounds.Height / 2
        Dim fnt3 As New Font("Arial", 14, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim fnt1 As New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, 0)
        Dim fnt2 As New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, 0)
        For Parca As Integer = 0 To 1
            ' The loop stops when the rows run out, so an odd count leaves the lower half of the
            ' last page empty.
            If SenetSira > DataGridView1.Rows.Count - 1 Then Exit For
            Dim Ust As Single = e.MarginBounds.Top + Parca * Yukseklik
            Dim Vade As String = Trim(CStr(DataGridView1.Rows(SenetSira).Cells(0).Value))
            Dim Tutar As String = Trim(CStr(DataGridView1.Rows(SenetSira).Cells(1).Value))
            ' The box is 20 pixels shorter than its half, which leaves a gap between the two
            ' notes.
            e.Graphics.DrawRectangle(Pens.Black, Sol, Ust, Genislik, Yukseklik - 20)
            e.Graphics.DrawString("SENET", fnt3, Brushes.Black, Sol + Genislik / 2 - 30, Ust + 10)
            ' The numbers read "n / total" and start at 1, from the zero-based row index.
            e.Graphics.DrawString("No : " & (SenetSira + 1) & " / " & DataGridView1.Rows.Count, fnt2, Brushes.Black, Sol + 10, Ust + 45)
            e.Graphics.DrawString("Vade Tarihi : " & Vade, fnt2, Brushes.Black, Sol + Genislik / 2 - 80, Ust + 45)
            e.Graphics.DrawString("Tutar : " & Tutar & " ₺", fnt2, Brushes.Black, Sol + Genislik - 200, Ust + 45)
            Dim Metin As String = "Isbu senedimin mukabilinde " & Vade & " tarihinde Sayin " & Trim(TextBox5.Text) & " veya emruhavalesine yukarida yazili " & Tutar & " ₺ (Turk Lirasi) odeyecegim. Bedeli nakden ahzolunmustur. Isbu senet vadesinde odenmedigi takdirde, muteakip senetlerin de muacceliyet kesbedecegini, ihtilaf vukuunda mahkemelerinin yetkisini simdiden kabul ederim."
            ' The promise text wraps inside an 80-pixel-high box under the header line.
            e.Graphics.DrawString(Metin, fnt1, Brushes.Black, New RectangleF(Sol + 10, Ust + 75, Genislik - 20, 80))
            e.Graphics.DrawString("Duzenleme Tarihi : " & Format(DateTimePicker3.Text, "Short date"), fnt1, Brushes.Black, Sol + 10, Ust + 165)
            e.Graphics.DrawString("BORCLU", fnt2, Brushes.Black, Sol + 10, Ust + 190)
            e.Graphics.DrawString("Adi Soyadi : " & Trim(TextBox2.Text), fnt1, Brushes.Black, Sol + 10, Ust + 210)
            e.Graphics.DrawString("T.C. No : " & Trim(TextBox3.Text), fnt1, Brushes.Black, Sol + 10, Ust + 228)
            e.Graphics.DrawString("Adres : " & Trim(TextBox4.Text), fnt1, Brushes.Black, Sol + 10, Ust + 246)
            ' TextBox11 and TextBox12 are drawn as two more lines below the address, indented to
            ' 62 pixels.
            e.Graphics.DrawString(Trim(TextBox11.Text), fnt1, Brushes.Black, Sol + 62, Ust + 264)
            e.Graphics.DrawString(Trim(TextBox12.Text), fnt1, Brushes.Black, Sol + 62, Ust + 282)
            e.Graphics.DrawString("Imza", fnt2, Brushes.Black, Sol + Genislik - 150, Ust + 210)
            SenetSira = SenetSira + 1
        Next
        ' More pages are asked for while rows are left unprinted; five notes print as pages of 2,
        ' 2 and 1.
        e.HasMorePages = SenetSira <= DataGridView1.Rows.Count - 1
        ' The fonts are made anew on every page and disposed of at its end.
        fnt3.Dispose()
        fnt1.Dispose()
        fnt2.Dispose()
    End Sub
    Private Sub Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseEnter, Label13.MouseEnter, Label14.MouseEnter
        ' One handler serves all three labels by colouring the sender.
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub
    Private Sub Label_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.MouseLeave, Label13.MouseLeave, Label14.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub
End Class
