''' <summary>
''' Records other expenses and lists the saved ones in a borderless window that draws its own title
''' bar and frame. Giydir lays out the title bar and footer, the three title pieces drag the window
''' through the X and Y offset, and Paint draws a gray frame two pixels wide. Saving, editing and
''' deleting first check Form5's permissions unless the user is Yonetici, then work through
''' DigerGiderlerTableAdapter and refill the list with EskileriDoldur. Editing passes the current
''' row to Form34, and ComboBox2's expense kinds come from GiderTuruDoldur, which runs again after
''' Form7 closes.
''' </summary>
Public Class Form77
    ''' <summary>
    ''' NewPoint holds the new window position while dragging; X and Y hold the cursor's offset from
    ''' the window's top-left corner, taken at mouse down.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer
    ''' <summary>
    ''' Lays out the drawn title bar and footer from the current form size.
    ''' </summary>
    Function Giydir()
        ' Example for a form 800 wide: the middle piece is 655 wide, the right piece starts at 697
        ' and the close button at 760. The footer sits 25 pixels above the bottom edge.
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2 : Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        ' Zaman shows today's long date each time Giydir runs.
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3 : Basligimiz.Top = 3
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
        ' Window at (100,100) and a press at (150,110) store the offset (50,10).
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        ' Only a left-button drag moves the window. With the offset above, dragging the cursor to
        ' (300,200) puts the window at (250,190).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X : NewPoint.Y -= Y : Location = NewPoint
        End If
    End Sub
    Private Sub Cerceve_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested gray rectangles make the frame two pixels wide; width and height are reduced
        ' by 1 and 3 because DrawRectangle covers one pixel more than the size it is given.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    ''' <summary>
    ''' Reloads the saved expenses into DataGridView1, newest first, with their count in Label9 and their
    ''' total in Label13. Form34 calls it after it has changed an expense.
    ''' </summary>
    Function EskileriDoldur()
        DigerGiderlerTableAdapter.Fill(Me.Database3DataSet.DigerGiderler)
        Dim ToplamTutar As Decimal = 0
        DataGridView1.Rows.Clear()
        For Each Satir As Database3DataSet.DigerGiderlerRow In Me.Database3DataSet.DigerGiderler.Rows
            ' Tutari is read back with CDec, so it must parse as a number in the current culture;
            ' Label4_Click stores it as #,##0.00 text.
            ToplamTutar = ToplamTutar + CDec(Satir.Tutari)
            ' Cell 4 keeps KayitKodu, which is hidden in Form77_Load and used by edit and delete
            ' to find the record.
            DataGridView1.Rows.Add(Format(Satir.GiderTarihi, "Short date"), Trim(Satir.GiderTuru), Trim(Satir.Aciklamasi), Trim(Satir.Tutari), Trim(Satir.KayitKodu))
        Next
        If DataGridView1.Rows.Count > 0 Then DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        Label9.Text = DataGridView1.Rows.Count
        Label13.Text = Format(ToplamTutar, "#,##0.00")
        Return 1
    End Function
    Function GiderTuruDoldur()
        DigerGiderTurleriTableAdapter.Fill(Me.Database2DataSet.DigerGiderTurleri)
        ComboBox2.Items.Clear()
        For Each Satir As DataRow In Me.Database2DataSet.DigerGiderTurleri.Rows
            ' Only the first column of each expense kind is used.
            ComboBox2.Items.Add(Trim(Satir.Item(0)))
        Next
        ' The first kind is preselected, so a save has a kind unless the kinds table is empty.
        If ComboBox2.Items.Count > 0 Then ComboBox2.SelectedIndex = 0
        Return 1
    End Function
    Private Sub Form77_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Icon = My.Resources.MLogo
        ' Without permission 41 the list of saved expenses stays covered.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(41)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then Panel2.Visible = True Else Panel2.Visible = False
        Else
            Panel2.Visible = False
        End If
        DateTimePicker1.Text = Today.Date
        ComboBox1.SelectedIndex = 0
        DataGridView1.Columns(4).Visible = False
        GiderTuruDoldur()
        EskileriDoldur()
        TextBox1.Select()
    End Sub
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Only the digits (codes 48 to 57) and backspace (8) pass, so TextBox1 holds the whole
        ' part of the amount with no separator.
        If (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Or (Asc(e.KeyChar) = 8) Then e.Handled = False Else e.Handled = True
    End Sub
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(19)
            ' Saving needs permission 19 unless the user is Yonetici; an empty
            ' YetkilerDataGridView after YetkiBul is taken as no permission.
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Diger Gelir ve Giderleri Kaydetme Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
        End If
        If Trim(TextBox1.Text) = "" Then MsgBox("          Kaydedilecek Gider Tutarini Girmemissiniz.", , "Gider Tutari Girilmemis.") : TextBox1.Select() : Exit Sub
        If Trim(ComboBox2.Text) = "" Then MsgBox("          Gider Kalemi Secmemissiniz. Gider Kalemlerini 'Gider Kalemi Ekle' Bolumunden Tanimlayabilirsiniz.", , "Gider Kalemi Secilmemis") : Exit Sub
        If Trim(TextBox2.Text) = "" Then MsgBox("          Giderin Aciklamasini Girmemissiniz. Aciklama Girilmezse, Alinan Raporlarda Giderin Neye Ait Oldugu Belirtilemez. Lutfen Gideriniz Icin Aciklayici Kisa Bir Not girin.", , "Aciklama Girilmemis") : TextBox2.Select() : Exit Sub
        Dim Gider_Iciniz As Decimal
        ' Whole part from TextBox1 plus ComboBox1 as hundredths, as in Form86.
        Gider_Iciniz = Math.Round(Val(Trim(TextBox1.Text)) + Val(ComboBox1.Text) / 100, 2)
        ' Example: TextBox1 125 and ComboBox1 50 give 125 + 50 / 100 = 125.50, which is shown here
        ' and stored with two decimals.
        If MsgBox("          Asagida detaylari verilen gider sisteme kaydedilecek. Devam etmek istiyor musunuz?" & vbCr & vbCr & "GIDER TUTARI: " & Format(Gider_Iciniz, "#,##0.00") & " ₺" & vbCr & "GIDER KALEMI : " & Trim(ComboBox2.Text) & vbCr & "GIDER ACIKLAMASI: " & Trim(TextBox2.Text) & vbCr, vbYesNo, "Gider Kayit Onayi") = vbNo Then Exit Sub
        ' The record id is the save time followed by "~" and the milliseconds, so two expenses saved in
        ' the same second still get different ids.
        Dim KayitKodu As String = Today.Year & Today.Month & Today.Day & Now.Hour & Now.Minute & Now.Second & "~" & Now.Millisecond
        DigerGiderlerTableAdapter.GiderEkle(Trim(KayitKodu), Trim(ComboBox2.Text), Trim(TextBox2.Text), CDate(Format(DateTimePicker1.Text, "Short date")), Format(Gider_Iciniz, "#,##0.00"))
        EskileriDoldur()
        MsgBox("          Gider Kaydiniz Basariyla Gerceklestirilmistir.!")
        ' After a save the inputs are emptied, ComboBox1 goes back to its first item and the
        ' cursor returns to the amount box.
        TextBox1.Text = "" : TextBox2.Text = "" : ComboBox1.SelectedIndex = 0 : TextBox1.Select()
    End Sub
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(20)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Diger Gelir ve Giderleri Duzenleme (Silme) Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
        End If
        ' Editing and deleting both need permission 20 and work on DataGridView1's current row.
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        Form34.Label18.Text = "Gider Guncelleme"
        Form34.DateTimePicker1.Text = CDate(DataGridView1.CurrentRow.Cells(0).Value)
        Form34.TextBox2.Text = Trim(CStr(DataGridView1.CurrentRow.Cells(2).Value))
        Form34.Label1.Text = Trim(CStr(DataGridView1.CurrentRow.Cells(4).Value))
        ' Expenses carry no payment type, so the NAKIT / K.KARTI group stays hidden.
        Form34.GroupBox1.Visible = False
        ' Splits the amount for Form34: 125.50 gives 125 in TextBox1 and index 50 in ComboBox1, so
        ' each item's index is taken as its hundredths.
        Dim GiderTutari As Decimal = CDec(Trim(CStr(DataGridView1.CurrentRow.Cells(3).Value)))
        Form34.TextBox1.Text = Int(GiderTutari)
        Form34.ComboBox1.SelectedIndex = CInt((GiderTutari * 100) - (Int(GiderTutari) * 100))
        Dim Kalem As String = Trim(CStr(DataGridView1.CurrentRow.Cells(1).Value))
        ' Form34's kind list is copied from this form. The row's kind is added if it is no longer
        ' among the saved kinds, so it can still be selected.
        Form34.ComboBox2.Items.Clear()
        For i As Integer = 0 To ComboBox2.Items.Count - 1
            Form34.ComboBox2.Items.Add(ComboBox2.Items(i))
        Next
        If Form34.ComboBox2.Items.IndexOf(Kalem) < 0 Then Form34.ComboBox2.Items.Add(Kalem)
        Form34.ComboBox2.SelectedIndex = Form34.ComboBox2.Items.IndexOf(Kalem)
        Form34.Label4.Text = "Gider"
        Form34.ShowDialog()
    End Sub
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(20)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Diger Gelir ve Giderleri Silme Yetkiniz Yoktur.", , "Yetki Kisitlamasi") : Exit Sub
        End If
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        If MsgBox("GIDER TARIHI : " & DataGridView1.CurrentRow.Cells(0).Value & vbCr & "GIDER KALEMI : " & DataGridView1.CurrentRow.Cells(1).Value & vbCr & "GIDER TUTARI : " & DataGridView1.CurrentRow.Cells(3).Value & vbCr & "ACIKLAMA : " & DataGridView1.CurrentRow.Cells(2).Value & vbCr & vbCr & "          Yukarida Detaylari Verilen Gideri Silmek Istediginizden Emin misiniz?", vbYesNo, "Silme Onayi") = vbNo Then Exit Sub
        ' Deletes by the record id in hidden cell 4, then refills the list, its count and its
        ' total.
        DigerGiderlerTableAdapter.GiderSil(Trim(CStr(DataGridView1.CurrentRow.Cells(4).Value)))
        EskileriDoldur()
        MsgBox("          Gider, Basariyla Silinmistir.", , "Silme Islemi Basarili")
    End Sub
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        ' As in Form86, Form7 opens on its income and expense page only, here on the expense side.
        Form7.TabControl1.Controls.Remove(Form7.TabPage1)
        Form7.TabControl1.Controls.Remove(Form7.TabPage2)
        Form7.TabControl1.Controls.Remove(Form7.TabPage3)
        Form7.TabControl1.Controls.Remove(Form7.TabPage4)
        Form7.TabControl1.Controls.Remove(Form7.TabPage5)
        Form7.NerdenGeldin.Text = "Diger Gider"
        Form7.Panel17.Visible = False
        Form7.Panel16.Left = 237
        Form7.ShowDialog()
        ' Reloads the kinds so that any kind added in Form7 shows in ComboBox2.
        GiderTuruDoldur()
    End Sub
    Private Sub Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter, Label15.MouseEnter, Label16.MouseEnter, Label17.MouseEnter
        ' Hovering over an action label turns it light blue; leaving it restores the light gray.
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub
    Private Sub Label_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave, Label15.MouseLeave, Label16.MouseLeave, Label17.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub
End Class
