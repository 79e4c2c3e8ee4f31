''' <summary>
''' Shows a confirmation window for deleting one recorded installment payment, and puts that
''' payment's amount back into the installment plan. On load it copies the plan rows from Form93's
''' grid into its own grid. Clicking Label6 asks for confirmation, then adds the amount to the row
''' for the picker's date or appends a new row. It then rewrites the stored plan from the grid, logs
''' the deletion, removes the payment and updates the remaining-debt record and Form93's labels.
''' Finally it refreshes Form93 and closes. Dragging any of the three title strips moves the window.
''' </summary>
Public Class Form96

    ''' <summary>
    ''' Positions the title pieces from the form's current size, so it must run after the size is
    ''' final. For a 600-pixel-wide form, the middle strip is 455 wide, the right strip starts at
    ''' 497 and the close button at 560. The date label is moved into the bottom-left panel and
    ''' shows today's long date.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today().Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' The bottom strip sits 25 pixels above the form's lower edge.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1

    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2

    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub

    ''' <summary>
    ''' Records the cursor's offset from the form's top-left corner in screen coordinates. The
    ''' MouseMove handlers subtract this offset so the window follows the cursor without jumping.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Moves only while the left button is held. For example, a form at (100,50) grabbed at
        ' (130,60) gives an offset of (30,10), and a cursor at (200,90) then places the form at
        ' (170,80).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same offset capture as the left strip, so dragging from any strip behaves alike.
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
    ''' Drag state shared by all three title strips: X and Y hold the grab offset set on mouse down,
    ''' and NewPoint holds the computed window position.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer

    Public GeciciMi As Boolean
    Private Sub Form96_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Layout runs first because it reads the form's width and height.
        Giydir()
        Me.Icon = My.Resources.MLogo

        DateTimePicker1.Text = Today().Date

        ' Copies the trimmed date, amount and description cells from Form93's plan grid. This copy
        ' is what the delete handler edits and writes back.
        Dim OlusAdetiPlan As Integer = Form93.TaksitPlanlariDataGridView.Rows.Count
        For i = 0 To OlusAdetiPlan - 1
            DataGridView1.Rows.Add(Trim(Form93.TaksitPlanlariDataGridView.Rows(i).Cells(0).Value), Trim(Form93.TaksitPlanlariDataGridView.Rows(i).Cells(1).Value), Trim(Form93.TaksitPlanlariDataGridView.Rows(i).Cells(2).Value))
        Next

        Label2.Parent = PictureBox30
        Label2.Left = 0
        Label2.Top = 0
    End Sub


    Private Sub Form96_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Two nested one-pixel gray rectangles give the form a two-pixel border.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label6_MouseEnter(sender As Object, e As System.EventArgs) Handles Label6.MouseEnter
        Label6.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label6_MouseLeave(sender As Object, e As System.EventArgs) Handles Label6.MouseLeave
        Label6.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label6_Click(sender As Object, e As System.EventArgs) Handles Label6.Click
        Dim SaatEkran, DakikaEkran As Integer
        Dim ZamanEkran, DakikaStr As String
        Dim ETTaksitNumarasi, OlanTaksitAdetleri As Integer
        Dim ETGeciciTutari, ETTutar, ProgramBorcToplami, OldunmasiBeklenenBorcToplami, ETTutarTemp As Decimal
        Dim ETNotunuz As String
        Dim ETTarih, VaTarihi As DateTime
        Dim UstuneEklemeYapildi As Boolean
        Dim ETPlanlanmisTaksitTutari, VaTutari As Decimal
        Dim VaTaksitAciklama As String
        Dim Sonuc As Integer

        ' Answering No returns here, before anything is changed or written.
        Sonuc = MsgBox("          " & Format(Form93.OdemeTarihiDateTimePicker.Text, "Short date") & " Tarihinde Tahsil Ettiginiz " & Form93.OdemeTutariTextBox.Text & " ₺ Tutarindaki Odemeyi Silmek Uzeresiniz. Bu Odeme Isleminin Programdan Kalici Olarak Silinmesini Onayliyor musunuz?", vbYesNo, "Silme Onayi")
        If Sonuc = vbNo Then
            Exit Sub
        End If

        ' Builds a zero-padded HH:mm string for the history record, so 9:05 becomes "09:05".
        SaatEkran = Now.Hour
        DakikaEkran = Now.Minute
        ZamanEkran = CStr(SaatEkran)
        If Len(ZamanEkran) = 1 Then
            ZamanEkran = "0" & ZamanEkran
        End If
        DakikaStr = CStr(DakikaEkran)
        If Len(DakikaStr) = 1 Then
            DakikaStr = "0" & DakikaStr
        End If
        ZamanEkran = ZamanEkran & ":" & DakikaStr

        ' Amount of the payment being deleted. CDec throws if Label9 holds no number, which
        ' happens before any database change.
        ETGeciciTutari = CDec(Label9.Text)

        UstuneEklemeYapildi = False
        ' Every plan row whose date equals the picker's date gets the amount added, so a 500.00
        ' row plus a 200.00 payment becomes 700.00. If no row matches, a new row with that date,
        ' the amount and an empty description is appended.
        For i = 0 To DataGridView1.Rows.Count - 1
            VaTarihi = CDate(DataGridView1.Rows(i).Cells(0).Value)
            If VaTarihi = CDate(DateTimePicker1.Text) Then
                ETPlanlanmisTaksitTutari = CDec(DataGridView1.Rows(i).Cells(1).Value)
                DataGridView1.Rows(i).Cells(1).Value = Format(ETPlanlanmisTaksitTutari + ETGeciciTutari, "#,##0.00")
                UstuneEklemeYapildi = True
            End If
        Next
        If Not UstuneEklemeYapildi Then
            DataGridView1.Rows.Add(Format(DateTimePicker1.Text, "Short date"), Format(ETGeciciTutari, "#,##0.00"), "")
        End If

        ' The stored plan for these two keys is deleted and rebuilt from the grid. The grid must
        ' therefore hold every installment, and this delete must come before the insert loop
        ' below.
        TaksitPlanlariTableAdapter.TaksitPlaniSil(Trim(Form93.Label8.Text), Trim(Form93.Label11.Text))

        For i = 0 To DataGridView1.Rows.Count - 1
            VaTarihi = CDate(DataGridView1.Rows(i).Cells(0).Value)
            VaTutari = CDec(DataGridView1.Rows(i).Cells(1).Value)
            VaTaksitAciklama = CStr(DataGridView1.Rows(i).Cells(2).Value)
            TaksitPlanlariTableAdapter.Insert(Trim(Form93.Label8.Text), Trim(Form93.OgrenciAd.Text), Trim(Form93.OgrenciSoyad.Text), Trim(Form93.Label10.Text), Format(VaTarihi, "Short date"), Format(VaTutari, "#,##0.00"), Trim(Form93.Label12.Text), Trim(VaTaksitAciklama), Trim(Form93.Label11.Text))
        Next

        ' Logs the deletion with today's date and the HH:mm time. It also records the receipt
        ' number and amount from this form's labels and the user name from Form5.
        Form93.IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(Form93.Label8.Text), Trim(Form93.OgrenciAd.Text), Trim(Form93.OgrenciSoyad.Text), "Silme", Format(Today.Date, "Short Date"), Trim(ZamanEkran), "Ogrencinin, " & Trim(Label10.Text) & " Makbuz Numarali ve " & Trim(Label9.Text) & " ₺ Tutarindaki Taksit Odemesi Sistemden Kalici Olarak Silinmistir.", Trim(Form5.Kullanici))

        ' CInt throws if the receipt number is not an integer, and at that point the plan has
        ' already been rewritten.
        ETTaksitNumarasi = CInt(Trim(Form93.MakbuzNoTextBox.Text))
        TaksitOdemeleriTableAdapter.BirOdemeSil(Trim(Form93.Label8.Text), ETTaksitNumarasi, Trim(Form93.Label11.Text))

        ' The new values are Label13 minus the deleted amount, and Label12 minus that result. For
        ' example, Label12 5000, Label13 1000 and an amount of 200 give 800 and 4200. The same two
        ' values go to the database and to Form93's labels.
        ETTutar = CDec(Trim(Form93.Label13.Text))
        ETTutarTemp = CDec(Trim(Form93.Label12.Text))
        TaksitKalanBorclarTableAdapter.BorcOdemeGuncelleme(Format(ETTutar - ETGeciciTutari, "#,##0.00"), Format(ETTutarTemp - ETTutar + ETGeciciTutari, "#,##0.00"), Trim(Form93.Label8.Text), Trim(Form93.Label11.Text))

        Form93.Label13.Text = Format(ETTutar - ETGeciciTutari, "#,##0.00")
        Form93.Label14.Text = Format(ETTutarTemp - ETTutar + ETGeciciTutari, "#,##0.00")
        ' Reloads Form93's tables so its grids show the rewritten plan and the removed payment.
        Form93.TablolariDoldur()

        MsgBox("          Sectiginiz Odeme Basariyla Silinmistir.", vbOKOnly, "Silme Basarili")
        Close() : Me.Dispose()

    End Sub

End Class
