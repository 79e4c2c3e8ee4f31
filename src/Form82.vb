''' <summary>
''' A form with a custom title bar that records a lesson report for one student and one teacher. On
''' load it lays out the title bar and footer, fills three dataset tables, and sorts and sizes the
''' student and teacher grids. Clicking a grid row copies that row's names into labels, and typing
''' in TextBox1 refilters the student list by surname. Label21 acts as the save button: it checks
''' both selections and the four entry boxes, asks for confirmation, then inserts a history row and
''' a DanismanRapor row. Each MouseDown on a title piece stores the cursor offset in X and Y, and
''' the matching MouseMove reads it back to drag the form.
''' </summary>
Public Class Form82

    ''' <summary>
    ''' Scratch point reused by all three MouseMove handlers to build the form's new location.
    ''' </summary>
    Dim NewPoint As New System.Drawing.Point
    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner at the moment of the press.
    ''' They are written by any title-piece MouseDown and read by MouseMove, so the grabbed spot
    ''' stays under the cursor while dragging.
    ''' </summary>
    Dim X As Integer
    Dim Y As Integer

    ''' <summary>
    ''' Lays out the title pieces, close button and footer from Me.Width and Me.Height. It runs only
    ''' from Load and not on resize, so a later size change leaves them where they were. The return
    ''' value 1 is not used by the shown caller.
    ''' </summary>
    Public Function Giydir()


        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' For a form 600 wide, the middle piece becomes 455 wide, the right piece starts at 497
        ' and Kapat sits at 560.
        Baslik_Orta.Width = Me.Width - 145

        ' The middle piece starts at 42, so this places the right piece flush against the middle
        ' piece's end.
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40


        ' After reparenting, Top and Left are relative to Alt_Sol. The date text is set once here
        ' and is not refreshed.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString()

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3


        ' Puts the footer strip 25 pixels above the form's bottom edge.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return 1
    End Function

    ''' <summary>
    ''' Swaps the close button image on hover and restores the other image on leave.
    ''' </summary>
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2


    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif

    End Sub
    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click

        ' Closes the form, then disposes it explicitly.
        Close() : Me.Dispose()

    End Sub

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown

        ' MousePosition is in screen coordinates. With the cursor at (500,300) and the form at
        ' (400,250), the stored offset is (100,50).
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y

    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove

        ' Moves only while the left button is held. Continuing the example, if the cursor reaches
        ' (520,310) the form moves to (420,260).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If

    End Sub

    ''' <summary>
    ''' Same drag logic as the left piece, so any change must be repeated in all three
    ''' MouseDown/MouseMove pairs.
    ''' </summary>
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

    ''' <summary>
    ''' Third copy of the drag logic, for the right title piece.
    ''' </summary>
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
    ''' Height is 45 + 22 × (rows − 1) for 1 to 6 rows; for example, 4 rows gives 111. Past 6 rows
    ''' the height stays at 155 and the width grows by 17 to 420. With zero rows no branch matches,
    ''' so the previous size is kept.
    ''' </summary>
    Public Function OgrencilerListeBoyutlandir()

        If (OgrencilerDataGridView.Rows.Count = 1) Then
            OgrencilerDataGridView.Width = 420 - 17
            OgrencilerDataGridView.Height = 45
        End If
        If (OgrencilerDataGridView.Rows.Count = 2) Then
            OgrencilerDataGridView.Width = 420 - 17
            OgrencilerDataGridView.Height = 67
        End If
        If (OgrencilerDataGridView.Rows.Count = 3) Then
            OgrencilerDataGridView.Width = 420 - 17
            OgrencilerDataGridView.Height = 89
        End If
        If (OgrencilerDataGridView.Rows.Count = 4) Then
            OgrencilerDataGridView.Width = 420 - 17
            OgrencilerDataGridView.Height = 111
        End If
        If (OgrencilerDataGridView.Rows.Count = 5) Then
            OgrencilerDataGridView.Width = 420 - 17
            OgrencilerDataGridView.Height = 133
        End If
        If (OgrencilerDataGridView.Rows.Count = 6) Then
            OgrencilerDataGridView.Width = 420 - 17
            OgrencilerDataGridView.Height = 155
        End If
        If (OgrencilerDataGridView.Rows.Count > 6) Then
            OgrencilerDataGridView.Width = 420
            OgrencilerDataGridView.Height = 155
        End If

        Return 1

    End Function

    ''' <summary>
    ''' Same size table as the student grid. Keep the two in step if row height changes.
    ''' </summary>
    Public Function OgretmenlerListeBoyutlandir()
        If (OgretmenlerDataGridView.Rows.Count = 1) Then
            OgretmenlerDataGridView.Width = 420 - 17
            OgretmenlerDataGridView.Height = 45
        End If
        If (OgretmenlerDataGridView.Rows.Count = 2) Then
            OgretmenlerDataGridView.Width = 420 - 17
            OgretmenlerDataGridView.Height = 67
        End If
        If (OgretmenlerDataGridView.Rows.Count = 3) Then
            OgretmenlerDataGridView.Width = 420 - 17
            OgretmenlerDataGridView.Height = 89
        End If
        If (OgretmenlerDataGridView.Rows.Count = 4) Then
            OgretmenlerDataGridView.Width = 420 - 17
            OgretmenlerDataGridView.Height = 111
        End If
        If (OgretmenlerDataGridView.Rows.Count = 5) Then
            OgretmenlerDataGridView.Width = 420 - 17
            OgretmenlerDataGridView.Height = 133
        End If
        If (OgretmenlerDataGridView.Rows.Count = 6) Then
            OgretmenlerDataGridView.Width = 420 - 17
            OgretmenlerDataGridView.Height = 155
        End If
        If (OgretmenlerDataGridView.Rows.Count > 6) Then
            OgretmenlerDataGridView.Width = 420
            OgretmenlerDataGridView.Height = 155
        End If
        Return 1

    End Function

    Private Sub Form82_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Fills the report table so the adapter used for the insert on save is ready.
        Me.DanismanRaporTableAdapter.Fill(Me.Database3DataSet.DanismanRapor)

        Giydir()

        Me.Icon = My.Resources.MLogo
        Me.OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)
        ' Sorts by column index 3 descending, so this depends on the designer's column order.
        ' Sizing runs after the fill because it reads the row count.
        OgrencilerDataGridView.Sort(OgrencilerDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Descending)
        OgrencilerListeBoyutlandir()

        ' Puts the cursor in the surname search box, ready for typing.
        TextBox1.Select()

        Me.OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)
        OgretmenlerDataGridView.Sort(OgretmenlerDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Descending)
        OgretmenlerListeBoyutlandir()

        ' Starts with no selection, so saving is refused until both a student row and a teacher
        ' row are clicked.
        Label10.Text = ""
        Label11.Text = ""
        Label12.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""

        ' Alternating light greys for the rows of both grids.
        OgretmenlerDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        OgretmenlerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        OgrencilerDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        OgrencilerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        ' Each label is moved onto a picture box at that box's top-left corner.
        Label1.Parent = PictureBox12
        Label1.Left = 0
        Label1.Top = 0
        Label2.Parent = PictureBox27
        Label2.Left = 0
        Label2.Top = 0
        Label3.Parent = PictureBox16
        Label3.Left = 0
        Label3.Top = 0

    End Sub

    ''' <summary>
    ''' Draws a two-pixel grey border. The −1 and −3 are needed because DrawRectangle covers width+1
    ''' by height+1 pixels.
    ''' </summary>
    Private Sub Form82_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)

    End Sub

    ''' <summary>
    ''' Hover highlight for Label21, which acts as the save button.
    ''' </summary>
    Private Sub Label21_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.MouseEnter
        Label21.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label21_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.MouseLeave
        Label21.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Entering the search box clears the chosen student and the four entry boxes but keeps the
    ''' chosen teacher, so a student row must be clicked again before saving.
    ''' </summary>
    Private Sub TextBox1_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        Label11.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox1.BackColor = Color.PaleGoldenrod
        Label13.Visible = True
        Label14.Visible = True
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label13.Visible = False
        Label14.Visible = False
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Refills the student table on every keystroke. The text is trimmed, lowercased, then
        ' proper-cased before being passed, so "  sMITH " becomes "Smith". The grid is resized
        ' afterwards to match the new row count.
        OgrencilerTableAdapter.SoyadaGoreBul(Database3DataSet.Ogrenciler, StrConv(LCase(Trim(TextBox1.Text)), VbStrConv.ProperCase))
        OgrencilerListeBoyutlandir()
    End Sub

    Private Sub OgretmenlerDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgretmenlerDataGridView.CellClick
        ' Reads from the detail text boxes, relying on them showing the clicked row. Any earlier
        ' entries are cleared so they cannot be saved against a different teacher.
        Label10.Text = Trim(BransiTextBox.Text)
        Label12.Text = Trim(AdiTextBox1.Text) & " " & Trim(SoyadiTextBox1.Text)
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
    End Sub

    ''' <summary>
    ''' Label11 is the student selection that the save check looks at.
    ''' </summary>
    Private Sub OgrencilerDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgrencilerDataGridView.CellClick
        Label11.Text = Trim(AdiTextBox.Text) & " " & Trim(SoyadiTextBox.Text)
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
    End Sub

    ''' <summary>
    ''' The same focus highlight is repeated for TextBox2 through TextBox5.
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
    ''' Checks run in order: student, teacher, start time, end time, notes, homework. It stops at
    ''' the first empty value and focuses that box. Only an exact empty string fails, so a value of
    ''' spaces alone passes.
    ''' </summary>
    Private Sub Label21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.Click

        If (Label11.Text = "") Then
            MsgBox("          Ogrenci Secmemissiniz. Lutfen Once Bir Ogrenci Seciniz.", MsgBoxStyle.OkOnly, "Ogrenci Secilmemis")
            Exit Sub
        End If
        If (Label12.Text = "") Then
            MsgBox("          Ogretmen Secmemissiniz. Lutfen Once Bir Ogretmen Seciniz.", MsgBoxStyle.OkOnly, "Ogretmen Secilmemis")
            Exit Sub
        End If
        If (TextBox2.Text = "") Then
            MsgBox("          Ders Baslangic Saati Girilmemis. Lutfen Ders Baslangic Saatini Giriniz.", MsgBoxStyle.OkOnly, "Baslangic Saati Girilmemis")
            TextBox2.Focus()
            Exit Sub
        End If
        If (TextBox3.Text = "") Then
            MsgBox("          Ders Bitis Saati Girilmemis. Lutfen Ders Bitis Saatini Giriniz.", MsgBoxStyle.OkOnly, "Bitis Saati Girilmemis")
            TextBox3.Focus()
            Exit Sub
        End If
        If (TextBox4.Text = "") Then
            MsgBox("          Ders Hakkindaki Konu ve Dusunceler Girilmemis. Lutfen Konuyu ve Ogretmenin Dusuncelerini Giriniz.", MsgBoxStyle.OkOnly, "Konu ve Dusunceler Girilmemis")
            TextBox4.Focus()
            Exit Sub
        End If
        If (TextBox5.Text = "") Then
            MsgBox("          Odev Bilgisi Girilmemis. Lutfen Ogretmenin Verdigi Odevi Giriniz.", MsgBoxStyle.OkOnly, "Odev Bilgisi Girilmemis")
            TextBox5.Focus()
            Exit Sub
        End If

        Dim reply As String

        reply = MsgBox("          Girmis Oldugunuz Bilgiler Dahilinde Ders Raporunuz Programa Kaydedilecektir. Girdiginiz Bilgileri Onaylayip Kayit Islemini Gerceklestirmek Istiyor Musunuz?", MsgBoxStyle.YesNo, "Kayit Onayi")

        ' Answering No returns before anything is written.
        If (reply = MsgBoxResult.No) Then
            Exit Sub
        End If

        Dim StrDakika As String
        Dim Timex As String
        Dim Timey As String

        ' Builds an HH:mm string by padding single-digit values. For example, 9 hours 5 minutes
        ' becomes "09:05".
        Timex = Now.Hour
        Timey = Now.Minute

        Dim TimeStr As String

        If Len(Timex) = 1 Then
            Timex = "0" & Timex
        End If

        StrDakika = Timey

        If Len(StrDakika) = 1 Then
            StrDakika = "0" & StrDakika
        End If

        TimeStr = Timex & ":" & StrDakika


        ' Writes the history row: the student's number and names, "Kayit", today's short date, the
        ' time string, a description with the teacher, lesson date and start time, and
        ' Form5.Kullanici.
        IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(OgrenciNoTextBox.Text), Trim(AdiTextBox.Text), Trim(SoyadiTextBox.Text), "Kayit", Format(Today.Date, "Short Date"), Trim(TimeStr), "YENI BIR DERS RAPORU OLUSTURULDU. (OGRETMEN: " & Trim(AdiTextBox1.Text) & " " & Trim(SoyadiTextBox1.Text) & ", DERS TARIHI: " & Format(DateTimePicker1.Text, "Short Date") & ", DERS SAATI: " & Trim(TextBox2.Text) & ")", Trim(Form5.Kullanici))

        ' Writes the report row. The notes and homework are proper-cased the same way as the
        ' search text, and the lesson date comes from DateTimePicker1.
        Me.DanismanRaporTableAdapter.Insert(Trim(OgrenciNoTextBox.Text), Trim(AdiTextBox.Text), Trim(SoyadiTextBox.Text), Trim(SinifiTextBox.Text), Trim(OgretmenKoduTextBox.Text), Trim(AdiTextBox1.Text), Trim(SoyadiTextBox1.Text), Trim(BransiTextBox.Text), StrConv(LCase(Trim(TextBox4.Text)), VbStrConv.ProperCase), StrConv(LCase(Trim(TextBox5.Text)), VbStrConv.ProperCase), Trim(TextBox2.Text), Trim(TextBox3.Text), Format(DateTimePicker1.Text, "Short date"))

        ' Clears every selection and entry box so the next report needs fresh choices, and returns
        ' focus to the search box.
        Label10.Text = ""
        Label11.Text = ""
        Label12.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox1.Select()

        MsgBox("         Ders Raporunuz Sisteme Basari Ile Kaydedildi.", MsgBoxStyle.OkOnly, "Kayit Basarili.!")

    End Sub

End Class
