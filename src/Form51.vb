' A borderless form for lesson reports: it lists rows of the DanismanRapor table in a grid, lets
' the user edit the chosen report's times, notes and homework, and updates or deletes it through
' DanismanRaporTableAdapter. Clicking a grid cell copies values from the detail controls
' (TarihiDateTimePicker, the name, number, note and time text boxes) into the editable boxes
' TextBox2–TextBox5, Label8, Label9 and DateTimePicker1. Update and delete send the new values
' together with the values still held by those detail controls, write a history row through
' IslemGecmisiOgrenciYeniTableAdapter, then refill, re-sort and clear. Label8 being empty is the
' shared "nothing selected" signal, set by Temizle and checked before either action. The three
' title-bar pieces drag the window through the shared X, Y and NewPoint fields.
Imports System.Data.SqlServerCe
Public Class Form51
    ''' <summary>
    ''' Lays out the window chrome relative to the current form size, so it must run after the form
    ''' has its final Width and Height; for a width of 800 the middle bar is 655 wide, the right
    ''' piece sits at 697 and the close button at 760. The return value of 1 is constant and callers
    ''' ignore it.
    ''' </summary>
    Public Function Giydir()
        Me.Baslik_Sol.Left = 2
        Me.Baslik_Sol.Top = 2
        Me.Baslik_Orta.Left = 42
        Me.Baslik_Orta.Top = 2
        Me.Baslik_Orta.Width = Me.Width - 145
        Me.Baslik_Sag.Left = Me.Baslik_Orta.Width + 42
        Me.Baslik_Sag.Top = 2
        Me.Kapat.Top = 6
        Me.Kapat.Left = (Me.Width) - 40

        ' Reparenting makes Zaman's Top and Left relative to Alt_Sol rather than the form.
        Me.Zaman.Parent = Me.Alt_Sol
        Me.Zaman.Top = 4
        Me.Zaman.Left = 1
        ' The date is written once during layout and does not change while the form stays open.
        Me.Zaman.Text = Today.Date.ToLongDateString

        Me.Basligimiz.Parent = Me.Baslik_Orta
        Me.Basligimiz.Left = 3
        Me.Basligimiz.Top = 3

        ' Keeps the footer strip 25 pixels above the bottom edge, so it follows any change in form
        ' height only when this method runs again.
        Me.Alt_Sol.Top = (Me.Height) - 25
        Me.Alt_Sol.Left = 2
        Return 1
    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub

    ''' <summary>
    ''' Shared by the MouseDown and MouseMove handlers of all three title-bar pieces: X and Y hold
    ''' the cursor's offset from the form's top-left corner at the moment of the press. For example,
    ''' with the cursor at (500,300) and the form at (450,280) the offset is (50,20), and moving the
    ''' cursor to (600,350) puts the form at (550,330).
    ''' </summary>
    Dim NewPoint As New Point
    Dim X As Integer
    Dim Y As Integer

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Moves the form only while the left button is held; MousePosition and Location are both
        ' screen coordinates for this top-level form, so subtracting the stored offset gives the
        ' new corner.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub


    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub


    ''' <summary>
    ''' Sizes the grid to its row count using height = 23 + 22 × rows for 1 to 10 rows (1 row gives
    ''' 45, 10 give 243). Above 10 rows the height stays at 243 and the width grows from 783 to 800.
    ''' With 0 rows no branch matches and the size is left as it was.
    ''' </summary>
    Public Function ListeBoyutlandir()
        If Me.DanismanRaporDataGridView.Rows.Count = 1 Then
            Me.DanismanRaporDataGridView.Width = 783
            Me.DanismanRaporDataGridView.Height = 45
        End If
        If Me.DanismanRaporDataGridView.Rows.Count = 2 Then
            Me.DanismanRaporDataGridView.Width = 783
            Me.DanismanRaporDataGridView.Height = 67
        End If
        If Me.DanismanRaporDataGridView.Rows.Count = 3 Then
            Me.DanismanRaporDataGridView.Width = 783
            Me.DanismanRaporDataGridView.Height = 89
        End If
        If Me.DanismanRaporDataGridView.Rows.Count = 4 Then
            Me.DanismanRaporDataGridView.Width = 783
            Me.DanismanRaporDataGridView.Height = 111
        End If
        If Me.DanismanRaporDataGridView.Rows.Count = 5 Then
            Me.DanismanRaporDataGridView.Width = 783
            Me.DanismanRaporDataGridView.Height = 133
        End If
        If Me.DanismanRaporDataGridView.Rows.Count = 6 Then
            Me.DanismanRaporDataGridView.Width = 783
            Me.DanismanRaporDataGridView.Height = 155
        End If
        If Me.DanismanRaporDataGridView.Rows.Count = 7 Then
            Me.DanismanRaporDataGridView.Width = 783
            Me.DanismanRaporDataGridView.Height = 177
        End If
        If Me.DanismanRaporDataGridView.Rows.Count = 8 Then
            Me.DanismanRaporDataGridView.Width = 783
            Me.DanismanRaporDataGridView.Height = 199
        End If
        If Me.DanismanRaporDataGridView.Rows.Count = 9 Then
            Me.DanismanRaporDataGridView.Width = 783
            Me.DanismanRaporDataGridView.Height = 221
        End If
        If Me.DanismanRaporDataGridView.Rows.Count = 10 Then
            Me.DanismanRaporDataGridView.Width = 783
            Me.DanismanRaporDataGridView.Height = 243
        End If
        If Me.DanismanRaporDataGridView.Rows.Count > 10 Then
            Me.DanismanRaporDataGridView.Width = 800
            Me.DanismanRaporDataGridView.Height = 243
        End If
        Return 1
    End Function


    ''' <summary>
    ''' Clearing Label8 is what marks "no report selected", which makes Label2_Click and
    ''' Label12_Click refuse to act until a grid cell is clicked again; DateTimePicker1 is not reset
    ''' here.
    ''' </summary>
    Public Function Temizle()
        Me.TextBox2.Text = ""
        Me.TextBox3.Text = ""
        Me.Label8.Text = ""
        Me.Label9.Text = ""
        Me.TextBox4.Text = ""
        Me.TextBox5.Text = ""
        Return 1
    End Function

    Private Sub Form51_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Fills the table before sorting and sizing, so the grid order and ListeBoyutlandir's row
        ' count reflect the loaded data; the sort puts the first column in descending order.
        Me.DanismanRaporTableAdapter.Fill(Me.Database3DataSet.DanismanRapor)
        Me.DanismanRaporDataGridView.Sort(Me.DanismanRaporDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        Me.ListeBoyutlandir()

        Me.Giydir()
        Me.Icon = My.Resources.MLogo

        Temizle()

        ' The plain and alternating row shades differ only slightly, and the alternating shade
        ' matches the idle background used by the Label2 and Label12 hover handlers.
        DanismanRaporDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DanismanRaporDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        ' Reparenting into the picture boxes makes the (0,0) position relative to each picture
        ' box.
        Label10.Parent = PictureBox20
        Label10.Left = 0
        Label10.Top = 0

        Label1.Parent = PictureBox9
        Label1.Left = 0
        Label1.Top = 0

    End Sub

    ''' <summary>
    ''' Draws a two-pixel gray border as two nested rectangles; the sizes are reduced by 1 and 3
    ''' because DrawRectangle covers width+1 by height+1 pixels from its origin.
    ''' </summary>
    Private Sub Form51_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' Copies from the detail controls into the editable boxes with surrounding spaces trimmed; the
    ''' teacher and student names are each joined with one space, which also makes Label8 non-empty
    ''' even when both name parts are blank.
    ''' </summary>
    Private Sub DanismanRaporDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DanismanRaporDataGridView.CellClick
        Me.DateTimePicker1.Text = Me.TarihiDateTimePicker.Text
        Me.TextBox2.Text = Trim(Me.BaslangicSaatTextBox.Text)
        Me.TextBox3.Text = Trim(Me.BitisSaatTextBox.Text)
        Me.Label8.Text = Trim(Me.OgretmenAdiTextBox.Text) + " " + Trim(Me.OgretmenSoyadiTextBox.Text)
        Me.Label9.Text = Trim(Me.OgrenciAdiTextBox.Text) + " " + Trim(Me.OgrenciSoyadiTextBox.Text)
        Me.TextBox4.Text = Trim(Me.KonuDusunceTextBox.Text)
        Me.TextBox5.Text = Trim(Me.OdevTextBox.Text)

    End Sub


    ''' <summary>
    ''' Each of the four edit boxes is highlighted while it has focus and turns white again when it
    ''' loses focus.
    ''' </summary>
    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        TextBox2.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        TextBox2.BackColor = Color.White
    End Sub


    Private Sub TextBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.GotFocus
        TextBox3.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        TextBox3.BackColor = Color.White
    End Sub

    Private Sub TextBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.GotFocus
        TextBox4.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        TextBox4.BackColor = Color.White
    End Sub

    Private Sub TextBox5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.GotFocus
        TextBox5.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.LostFocus
        TextBox5.BackColor = Color.White
    End Sub


    ''' <summary>
    ''' Label2 and Label12 act as buttons, with a blue hover colour that returns to the light gray
    ''' background on leave.
    ''' </summary>
    Private Sub Label2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseEnter
        Label2.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        Label2.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.MouseEnter
        Label12.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = Color.FromArgb(242, 242, 242)
    End Sub


    ''' <summary>
    ''' Validation runs in a fixed order: selection first, then start time, end time, notes and
    ''' homework. The first empty value shows a message, moves focus to that box where there is one,
    ''' and stops before anything is written.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

        If Me.Label8.Text = "" Then
            MsgBox("          Lutfen Once Yukaridaki Raporlar Listesinden, Uzerinde Degisiklik Yapmak Istediginiz Raporu Bulup Uzerine Tiklayiniz.", MsgBoxStyle.OkOnly, "Rapor Secilmemis")
            Exit Sub
        End If

        If Me.TextBox2.Text = "" Then
            MsgBox("          Ders Baslangic Saati Girilmemis. Lutfen Ders Baslangic Saatini Giriniz.", MsgBoxStyle.OkOnly, "Baslangic Saati Girilmemis")
            Me.TextBox2.Focus()
            Exit Sub
        End If


        If Me.TextBox3.Text = "" Then
            MsgBox("          Ders Bitis Saati Girilmemis. Lutfen Ders Bitis Saatini Giriniz.", MsgBoxStyle.OkOnly, "Bitis Saati Girilmemis")
            Me.TextBox3.Focus()
            Exit Sub
        End If


        If Me.TextBox4.Text = "" Then
            MsgBox("          Ders Hakkindaki Konu ve Dusunceler Girilmemis. Lutfen Konuyu ve Ogretmenin Dusuncelerini Giriniz.", MsgBoxStyle.OkOnly, "Konu ve Dusunceler Girilmemis")
            Me.TextBox4.Focus()
            Exit Sub
        End If

        If Me.TextBox5.Text = "" Then
            MsgBox("          Odev Bilgisi Girilmemis. Lutfen Ogretmenin Verdigi Odevi Giriniz.", MsgBoxStyle.OkOnly, "Odev Bilgisi Girilmemis")
            Me.TextBox5.Focus()
            Exit Sub
        End If

        ' Answering No leaves the database and the edit boxes untouched.
        If MsgBox("          Girmis Oldugunuz Bilgiler Dahilinde Ders Raporunuz Guncellenecektir. Girdiginiz Bilgileri Onaylayip Guncelleme Islemini Gerceklestirmek Istiyor Musunuz?", MsgBoxStyle.YesNo, "Guncelleme Onayi") = vbNo Then
            Exit Sub
        End If

        ' Builds the current time as "HH:mm" by padding one-digit values with a leading zero; 9:05
        ' becomes "09" and "05", then "09:05". The assignments from Integer to String rely on
        ' implicit conversion.
        Dim saat, dakika As Integer

        Dim dakikas, Zaman As String
        saat = Now.Hour
        dakika = Now.Minute

        Zaman = saat

        If Len(Zaman) = 1 Then
            Zaman = "0" + Zaman
        End If

        dakikas = dakika
        If Len(dakikas) = 1 Then
            dakikas = "0" + dakikas
        End If

        Zaman = Zaman + ":" + dakikas

        ' The notes and homework are lower-cased and then converted to proper case (StrConv mode
        ' 3), so "ODEV sayfa 5" is stored as "Odev Sayfa 5"; the times are only trimmed. The
        ' arguments after DateTimePicker1.Value come from the detail controls, which still hold
        ' the clicked report's values, not the edited ones.
        Me.DanismanRaporTableAdapter.RaporGuncelle(StrConv(LCase(Trim(Me.TextBox4.Text)), 3), StrConv(LCase(Trim(Me.TextBox5.Text)), 3), Trim(Me.TextBox2.Text), Trim(Me.TextBox3.Text), Me.DateTimePicker1.Value, Trim(Me.OgrenciNumaraTextBox.Text), Trim(Me.OgretmenNumaraTextBox.Text), Trim(Me.KonuDusunceTextBox.Text), Trim(Me.OdevTextBox.Text), Trim(Me.BaslangicSaatTextBox.Text), Trim(Me.BitisSaatTextBox.Text), Me.TarihiDateTimePicker.Value)
        ' The history row records the report's previous teacher, date and start time from the
        ' detail controls, today's short date, the time built above and the user name read from
        ' Form5.Kullanici.
        Me.IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(Me.OgrenciNumaraTextBox.Text), Trim(Me.OgrenciAdiTextBox.Text), Trim(Me.OgrenciSoyadiTextBox.Text), "Guncelleme", Format(Today.Date, "Short Date"), Trim(Zaman), "OGRENCININ DERS RAPORU GUNCELLENDI. (OGRETMEN: " + Trim(Me.OgretmenAdiTextBox.Text) + " " + Trim(Me.OgretmenSoyadiTextBox.Text) + ", DERS TARIHI: " + Format(Me.TarihiDateTimePicker.Text, "Short Date") + ", DERS SAATI: " + Trim(Me.BaslangicSaatTextBox.Text) + ")", Trim(Form5.Kullanici))

        ' Refilling and re-sorting reload the edited row; Temizle then clears the selection, so
        ' another edit needs a fresh cell click.
        Me.DanismanRaporTableAdapter.Fill(Me.Database3DataSet.DanismanRapor)
        Me.DanismanRaporDataGridView.Sort(Me.DanismanRaporDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Descending)

        Temizle()

        MsgBox("          Raporunuz Basariyla Guncellenmistir.", MsgBoxStyle.OkOnly, "Guncelleme Basarili")

    End Sub

    ''' <summary>
    ''' Deletion checks only that a report is selected and asks for confirmation; it does not look
    ''' at the edit boxes.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click

        If Me.Label8.Text = "" Then
            MsgBox("          Lutfen Once Yukaridaki Raporlar Listesinden, Uzerinde Degisiklik Yapmak Istediginiz Raporu Bulup Uzerine Tiklayiniz.", MsgBoxStyle.OkOnly, "Rapor Secilmemis")
            Exit Sub
        End If

        If MsgBox("          Secmis Oldugunuz Ders Raporunuz Silinecektir. Silme Islemine Devam Etmek Istiyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = vbNo Then
            Exit Sub
        End If

        Dim saat, dakika As Integer

        Dim dakikas, Zaman As String
        saat = Now.Hour
        dakika = Now.Minute

        Zaman = saat

        If Len(Zaman) = 1 Then
            Zaman = "0" + Zaman
        End If

        dakikas = dakika
        If Len(dakikas) = 1 Then
            dakikas = "0" + dakikas
        End If

        Zaman = Zaman + ":" + dakikas

        ' Uses only the selected report's values from the detail controls, so edits typed into
        ' TextBox2–TextBox5 have no effect on which row is deleted.
        Me.DanismanRaporTableAdapter.RaporSil(Trim(Me.OgrenciNumaraTextBox.Text), Trim(Me.OgretmenNumaraTextBox.Text), Trim(Me.KonuDusunceTextBox.Text), Trim(Me.OdevTextBox.Text), Trim(Me.BaslangicSaatTextBox.Text), Trim(Me.BitisSaatTextBox.Text), Me.TarihiDateTimePicker.Value)
        Me.IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(Me.OgrenciNumaraTextBox.Text), Trim(Me.OgrenciAdiTextBox.Text), Trim(Me.OgrenciSoyadiTextBox.Text), "Silme", Format(Today.Date, "Short Date"), Trim(Zaman), "OGRENCININ DERS RAPORU SILINDI. (OGRETMEN: " + Trim(Me.OgretmenAdiTextBox.Text) + " " + Trim(Me.OgretmenSoyadiTextBox.Text) + ", DERS TARIHI: " + Format(Me.TarihiDateTimePicker.Text, "Short Date") + ", DERS SAATI: " + Trim(Me.BaslangicSaatTextBox.Text) + ")", Trim(Form5.Kullanici))
        Me.DanismanRaporTableAdapter.Fill(Me.Database3DataSet.DanismanRapor)
        Me.DanismanRaporDataGridView.Sort(Me.DanismanRaporDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Descending)
        Temizle()

        ' The grid is resized after a delete because the row count has dropped; with no rows left
        ' ListeBoyutlandir keeps the previous size.
        Me.ListeBoyutlandir()

        MsgBox("          Raporunuz Basariyla Silinmistir.", MsgBoxStyle.OkOnly, "Silme Islemi Basarili")

    End Sub
End Class
