''' <summary>
''' Manages which students belong to a group. The user picks a group in GruplarDataGridView and sees
''' its members in DataGridView3. Double-clicking a row in OgrencilerDataGridView adds that student,
''' and double-clicking a member row removes one. Each change writes through GrupAtamaTableAdapter
''' and adds a history row through IslemGecmisiOgrenciYeniTableAdapter. GrupOgrencileriniDoldur is
''' the central refresh: it copies the current group row into Label214 (visible) and Label218
''' (hidden), and the add, remove and rename handlers all rely on those two labels. The window is
''' laid out by Giydir, drawn with a gray frame in Paint, and dragged by its three title pieces.
''' </summary>
Public Class Form105

    Public GeciciMi As Boolean

    ''' <summary>
    ''' Positions the title pieces and buttons from the current form size, so it must run after the
    ''' size is final. For example, a width of 600 gives Baslik_Orta a width of 455 at left 42,
    ''' Baslik_Sag at left 497, Kapat at 560 and Soru at 543. It always returns 1.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = (Me.Width - 145)
        Baslik_Sag.Left = (Baslik_Orta.Width + 42)
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = (Me.Width - 40)
        Soru.Top = 6
        Soru.Left = (Me.Width - 57)
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        ' The date is written only when Giydir runs, so it does not change while the form stays
        ' open.
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' Keeps the footer 25 pixels above the bottom edge of the form.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function

    ''' <summary>
    ''' Kapat and Soru swap between active and passive images on hover.
    ''' </summary>
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Soru_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.PencereButonSoruAktif2
    End Sub

    Private Sub Soru_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.PencereButonSoruPasif
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Closes the form and then disposes it.
        Close() : Me.Dispose()
    End Sub

    Private Sub Soru_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Soru.Click
        Dim adres As String = "https://help.example/yardim-videolari/grup-duzenleme"
        ' Any exception from starting the process is caught and ignored, so a failed launch does
        ' nothing visible.
        Try
            System.Diagnostics.Process.Start(adres)
        Catch exp As System.Exception
        End Try
    End Sub

    ''''''''''''''''''''''' Pencere Hareketleri '''''''''''''''''''''''''''''''''''''''''''''''''''''
    Dim NewPoint As New Point
    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner, captured on mouse-down and
    ''' shared by all three title pieces.
    ''' </summary>
    Dim X As Integer
    Dim Y As Integer
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' For example, with the cursor at (500,300) and the form at (400,250), the offset is
        ' (100,50); moving the cursor to (520,310) then places the form at (420,260).
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' The form moves only while the left button is held.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Captures the offset in the same way as Baslik_Sol_MouseDown, so a drag behaves the same from
    ''' every title piece.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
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
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Scans the grid rows in order and returns cell 3 of the first row whose cell 0 equals ogrno,
    ''' or "" if no row matches. It sees only the rows currently loaded in the grid.
    ''' </summary>
    Public Function sinifbul(ByVal ogrno As String)
        Dim i As Integer
        Dim sinifcek As String
        sinifcek = ""
        For i = 0 To OgrencilerDataGridView.Rows.Count - 1
            If OgrencilerDataGridView.Rows(i).Cells(0).Value = ogrno Then
                sinifcek = OgrencilerDataGridView.Rows(i).Cells(3).Value
                Exit For
            End If
        Next
        Return sinifcek
    End Function

    Public Function GrupOgrencileriniDoldur()
        Dim i As Integer
        Dim ogr As String
        Dim sinif As String
        ' The labels are reset first, so an empty group list leaves the name cleared and the count
        ' at 0.
        Label214.Text = ""
        Label221.Text = "Gruba Kayitli Ogrenci Sayisi : " & "0"
        If GruplarDataGridView.Rows.Count = 0 Then
            Return 1
        End If
        ' Cell 0 goes to the visible Label214, and cell 1 goes to the hidden Label218, which is
        ' the key passed to GrupKodunaGoreBul, Insert and OgrenciyiGruptanSil.
        Label214.Text = Trim(GruplarDataGridView.CurrentRow.Cells(0).Value)
        Label218.Text = Trim(GruplarDataGridView.CurrentRow.Cells(1).Value)
        DataGridView3.Rows.Clear()
        GrupAtamaTableAdapter.GrupKodunaGoreBul(Database3DataSet.GrupAtama, Trim(Label218.Text))
        If GrupAtamaDataGridView.Rows.Count > 0 Then
            ' Reloads the full student table so sinifbul can find members even if the TextBox25
            ' search had narrowed the grid. This also replaces any search results on screen.
            OgrencilerTableAdapter.Fill(Database3DataSet.Ogrenciler)
            For i = 0 To GrupAtamaDataGridView.Rows.Count - 1
                ogr = Trim(GrupAtamaDataGridView.Rows(i).Cells(0).Value)
                sinif = sinifbul(ogr)
                ' Copies assignment cells 0, 1, 2 and 4, then adds the value found by sinifbul.
                ' The fourth column, Column4, is hidden in Load.
                DataGridView3.Rows.Add(ogr, Trim(GrupAtamaDataGridView.Rows(i).Cells(1).Value), Trim(GrupAtamaDataGridView.Rows(i).Cells(2).Value), Trim(GrupAtamaDataGridView.Rows(i).Cells(4).Value), sinif)
            Next
        End If
        Label221.Text = "Gruba Kayitli Ogrenci Sayisi : " & DataGridView3.Rows.Count
        Return 1
    End Function


    ''' <summary>
    ''' Order matters here: the groups are filled and the first row is selected before
    ''' GrupOgrencileriniDoldur reads CurrentRow.
    ''' </summary>
    Private Sub Form105_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        Label218.Visible = False
        OgrencilerTableAdapter.Fill(Database3DataSet.Ogrenciler)
        GruplarTableAdapter.Fill(Database3DataSet.Gruplar)
        If GruplarDataGridView.Rows.Count > 0 Then
            GruplarDataGridView.Rows(0).Cells(0).Selected = True
        End If
        GrupOgrencileriniDoldur()
        ' Focusing TextBox25 triggers its GotFocus styling.
        TextBox25.Select()

        DataGridView3.Columns("Column4").Visible = False

        OgrencilerDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        OgrencilerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        DataGridView3.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        GruplarDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        GruplarDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)


    End Sub

    Private Sub Form105_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested rectangles make a 2-pixel gray frame. The widths are reduced by 1 and 3
        ' because DrawRectangle also paints the pixel at x+width.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' Label5 and Label6 act as buttons. They turn blue on hover and return to the 242 gray on
    ''' leave.
    ''' </summary>
    Private Sub Label5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.MouseEnter
        Label6.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.MouseLeave
        Label6.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    ''' <summary>
    ''' Label209 and Label211 are shown only while TextBox25 has focus.
    ''' </summary>
    Private Sub TextBox25_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.GotFocus
        TextBox25.BackColor = Color.PaleGoldenrod
        Label209.Visible = True
        Label211.Visible = True
    End Sub

    Private Sub TextBox25_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.LostFocus
        TextBox25.BackColor = Color.White
        Label209.Visible = False
        Label211.Visible = False
    End Sub


    Private Sub TextBox25_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged
        ' Requeries on every keystroke. The text is trimmed, lowercased and then converted to
        ' proper case, so "  ab CD" becomes "Ab Cd"; empty text passes "".
        OgrencilerTableAdapter.SoyadaGoreBul(Database3DataSet.Ogrenciler, StrConv(LCase(Trim(TextBox25.Text)), vbProperCase))
    End Sub

    ''' <summary>
    ''' Any cell click refreshes the member list from whichever row is current.
    ''' </summary>
    Private Sub GruplarDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GruplarDataGridView.CellClick
        If GruplarDataGridView.Rows.Count > 0 Then
            GrupOgrencileriniDoldur()
        End If
    End Sub

    Private Sub OgrencilerDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgrencilerDataGridView.CellDoubleClick
        ' Ignores double-clicks on the column header.
        If e.RowIndex < 0 Then Exit Sub
        Dim Saat, Dakika As Integer
        Dim Dakika1 As String
        Dim SaatOnceki1 As String
        Dim i As Integer
        Dim Onay As Boolean
        Dim ogr As String
        Saat = Now.Hour
        Dakika = Now.Minute
        ' Builds an HH:mm time string, so 9:05 becomes "09:05". The integers convert to strings on
        ' assignment.
        SaatOnceki1 = Saat
        If Len(SaatOnceki1) = 1 Then SaatOnceki1 = "0" & CStr(SaatOnceki1)
        Dakika1 = Dakika
        If Len(Dakika1) = 1 Then Dakika1 = "0" & CStr(Dakika1)
        SaatOnceki1 = SaatOnceki1 & ":" & Dakika1
        Label221.Text = "Gruba Kayitli Ogrenci Sayisi : " & DataGridView3.Rows.Count
        ' Requires a group to be loaded; Label214 stays empty until a refresh finds a group.
        If Label214.Text = "" Then
            MsgBox("          Henuz Hicbir Grup Secmemissiniz. Lutfen Once Sol Tarafta Bulunan 'Sisteme Kayitli Gruplar' Listesinden Bir Grup Seciniz. Eger Bu Listede Hic Grup Yok Ise Yeni Bir Grup Olusturmak Icin Listenin Altindaki '+ Yeni Grup Olustur' Butonuna Basiniz", MsgBoxStyle.OkOnly, "Grup Secilmemis")
            Exit Sub
        End If
        Onay = False
        ogr = OgrencilerDataGridView.CurrentRow.Cells(0).Value
        If DataGridView3.Rows.Count > 0 Then
            ' Checks for duplicates by comparing trimmed student numbers with every displayed
            ' member. The loop does not stop early.
            For i = 0 To DataGridView3.Rows.Count - 1
                If Trim(DataGridView3.Rows(i).Cells(0).Value) = Trim(ogr) Then Onay = True
            Next
        End If
        If Onay = False Then
            ' Writes in order: the assignment row, then a "Kayit" history row stamped with the
            ' short date, time and Form5.Kullanici, then the new grid row. The grid row takes cell
            ' 3 directly from the student row instead of calling sinifbul.
            GrupAtamaTableAdapter.Insert(Trim(ogr), Trim(OgrencilerDataGridView.CurrentRow.Cells(1).Value), Trim(OgrencilerDataGridView.CurrentRow.Cells(2).Value), Trim(Label214.Text), Trim(Label218.Text))
            IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(ogr), Trim(OgrencilerDataGridView.CurrentRow.Cells(1).Value), Trim(OgrencilerDataGridView.CurrentRow.Cells(2).Value), "Kayit", Format(Today.Date, "Short Date"), Trim(SaatOnceki1), "OGRENCI, " & Trim(Label214.Text) & " ADLI GRUBA EKLENDI.", Trim(Form5.Kullanici))
            DataGridView3.Rows.Add(Trim(ogr), Trim(OgrencilerDataGridView.CurrentRow.Cells(1).Value), Trim(OgrencilerDataGridView.CurrentRow.Cells(2).Value), Trim(Label218.Text), Trim(OgrencilerDataGridView.CurrentRow.Cells(3).Value))
        End If
        Label221.Text = "Gruba Kayitli Ogrenci Sayisi : " & DataGridView3.Rows.Count

    End Sub

    Private Sub DataGridView3_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellDoubleClick
        ' Builds the same header check and HH:mm string as the add handler.
        If e.RowIndex < 0 Then Exit Sub
        Dim Saat, Dakika As Integer
        Dim Dakika1 As String
        Dim SaatOnceki1 As String
        Saat = Now.Hour
        Dakika = Now.Minute
        SaatOnceki1 = Saat
        If Len(SaatOnceki1) = 1 Then SaatOnceki1 = "0" & CStr(SaatOnceki1)
        Dakika1 = Dakika
        If Len(Dakika1) = 1 Then Dakika1 = "0" & CStr(Dakika1)
        SaatOnceki1 = SaatOnceki1 & ":" & Dakika1
        If DataGridView3.Rows.Count > 0 Then
            ' Deletes by student number and the hidden group key, logs a "Silme" history row, and
            ' then removes CurrentRow from the grid.
            GrupAtamaTableAdapter.OgrenciyiGruptanSil(Trim(DataGridView3.CurrentRow.Cells(0).Value), Trim(Label218.Text))
            IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(DataGridView3.CurrentRow.Cells(0).Value), Trim(DataGridView3.CurrentRow.Cells(1).Value), Trim(DataGridView3.CurrentRow.Cells(2).Value), "Silme", Format(Today.Date, "Short Date"), Trim(SaatOnceki1), "OGRENCI, " & Trim(Label214.Text) & " ADLI GRUPTAN CIKARILDI.", Trim(Form5.Kullanici))
            DataGridView3.Rows.Remove(DataGridView3.CurrentRow)
        End If
        Label221.Text = "Gruba Kayitli Ogrenci Sayisi : " & DataGridView3.Rows.Count
    End Sub

    ''' <summary>
    ''' Form106 is shown modally with a prompt. Afterwards the groups are refilled and the members
    ''' are rebuilt for whichever row is current after the refill.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Form106.Label219.Text = "Grubun Adini Yaziniz"
        Form106.ShowDialog()
        GruplarTableAdapter.Fill(Database3DataSet.Gruplar)
        GrupOgrencileriniDoldur()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        ' Renaming needs a loaded group; the handler exits when Label214 is blank.
        If Trim(Label214.Text) = "" Then Exit Sub
        Form106.Label219.Text = "Grubun Yeni Adini Yaziniz"
        Form106.ShowDialog()
        GruplarTableAdapter.Fill(Database3DataSet.Gruplar)
        GrupOgrencileriniDoldur()
    End Sub

End Class
