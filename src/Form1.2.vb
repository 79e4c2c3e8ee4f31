' Lays out the form's own window chrome, lets the user drag the window by its three title strips,
' and builds a weekly timetable whose height follows the number of lesson periods. The drag
' handlers share the X, Y and NewPoint fields: each MouseDown stores a cursor offset that the
' following MouseMove reads. LabelleriArrayYap and LabelleriArrayYapOgr must run before
' SaatleriDoldur, which writes captions through the label arrays they fill. TarihBoxDoldur needs
' Label2 and Label69 to hold dates. The conflict functions only refill dataset tables through
' table adapters, and callers read the results from those tables.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO.Path
Imports System.Drawing.Drawing2D


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets these labels be the target of Handles clauses in any part of the partial
    ''' class.
    ''' </summary>
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label145 As System.Windows.Forms.Label

    ''' <summary>
    ''' Positions the chrome relative to the current Width and Height, so it should run again after
    ''' either one changes. With Width 800, the middle strip is 655 wide, the right strip starts at
    ''' 697, Kapat sits at 760 and Soru at 743. It returns 1 in every case, and with no As clause
    ''' the caller receives it as Object.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Width - 40
        Soru.Top = 6
        Soru.Left = Width - 57
        ' Reparenting Zaman makes its Top and Left relative to Alt_Sol rather than the form; the
        ' date text follows the current culture's long date format.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        Alt_Sol.Top = Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function
    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Soru_MouseEnter(sender As Object, e As EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.PencereButonSoruAktif2
    End Sub

    Private Sub Soru_MouseLeave(sender As Object, e As EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.PencereButonSoruPasif
    End Sub

    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        ' Close runs the closing events first, and Dispose then releases the form's controls and
        ' handles.
        Close() : Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opens a help page with the shell's default handler; any exception, such as having no handler
    ''' for the address, is swallowed and nothing is shown.
    ''' </summary>
    Private Sub Soru_Click(sender As Object, e As EventArgs) Handles Soru.Click
        Dim gKull As String
        gKull = "https://help-videos.example/yardim-videolari/birebir-ders-olusturma"
        Try
            System.Diagnostics.Process.Start(gKull)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stores the cursor's offset from the form's top-left corner in screen coordinates, so the
    ''' grabbed point stays under the cursor while dragging.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Location.Y
    End Sub

    ''' <summary>
    ''' Moves the form only while the left button is down, to the cursor position minus the stored
    ''' offset. If the form is at (100,50) and the click is at (300,60), the offset is (200,10), so
    ''' moving the cursor to (350,80) puts the form at (150,70).
    ''' </summary>
    Private Sub Baslik_Sol_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same offset capture as the left strip, written into the shared X and Y fields.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same offset capture as the other strips; any strip's MouseMove can reuse the offset.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = Control.MousePosition.X - Me.Location.X
        Y = Control.MousePosition.Y - Location.Y

    End Sub

    Private Sub Baslik_Sag_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Location = NewPoint
        End If
    End Sub


    ''' <summary>
    ''' Fills Database3DataSet.Dersler with the adapter's rows for this date, trimmed number and
    ''' period; the caller checks that table for a clash. The return value is always 1 and carries
    ''' no result.
    ''' </summary>
    Public Function OgrenciCakismaBul(ByVal Tarih As Date, ByVal Numara As String, ByVal SaatNo As Integer)
        Me.DerslerTableAdapter1.DersCakismasiKontrol(Me.Database3DataSet.Dersler, Tarih, Trim(Numara), SaatNo)
        Return 1
    End Function
    Public Function OgretmenCakismaBul(ByVal Tarihi As Date, ByVal Numarasi As String, ByVal SaatNosu As Integer)
        ' This query takes the period before the number, unlike the student query, so the argument
        ' order must match the adapter's parameter order.
        Me.DerslerTableAdapter1.DersCakismakontrolOgrtmn(Me.Database3DataSet.Dersler, Tarihi, SaatNosu, Trim(Numarasi))
        Return 1
    End Function

    Public Function OgrenciCakismaBulGrup(ByVal Tarih As Date, ByVal Numara As String, ByVal SaatNo As Integer)
        ' Formatting as "Short date" and converting back with CDate removes the time part before
        ' the query. Both steps use the current culture, so a time-of-day in Tarih cannot stop a
        ' match.
        Me.GrupDersTableAdapter.DersCakismaOgr(Me.Database3DataSet.GrupDers, CDate(Format(Tarih, "Short date")), Trim(Numara), SaatNo)
        Return 1
    End Function
    Public Function OgretmenCakismaBulGrup(ByVal Tarihi As Date, ByVal Numarasi As String, ByVal SaatNosu As Integer)
        Me.GrupDersOgretmenTableAdapter.DersCakismaOgretmen(Me.Database3DataSet.GrupDersOgretmen, CDate(Format(Tarihi, "Short date")), Trim(Numarasi), SaatNosu)
        Return 1
    End Function


    ''' <summary>
    ''' Maps designer labels into arrays by period index (0 to 19) and day index (0 to 6). Index 0
    ''' of Hsonulabel is Label55, counting down to Label36, so the period order runs against the
    ''' label numbering.
    ''' </summary>
    Public Function LabelleriArrayYap()
        'labelleri arraye doldurup fonksiyon ile dolduracağımız için.
        Hicilabel(0) = Label16
        Hicilabel(1) = Label17
        Hicilabel(2) = Label18
        Hicilabel(3) = Label19
        Hicilabel(4) = Label20
        Hicilabel(5) = Label21
        Hicilabel(6) = Label22
        Hicilabel(7) = Label23
        Hicilabel(8) = Label24
        Hicilabel(9) = Label25
        Hicilabel(10) = Label26
        Hicilabel(11) = Label27
        Hicilabel(12) = Label28
        Hicilabel(13) = Label29
        Hicilabel(14) = Label30
        Hicilabel(15) = Label31
        Hicilabel(16) = Label32
        Hicilabel(17) = Label33
        Hicilabel(18) = Label34
        Hicilabel(19) = Label35
        'H sonuLabel* fonksiyon ile doldurduğumuz için
        Hsonulabel(0) = Label55
        Hsonulabel(1) = Label54
        Hsonulabel(2) = Label53
        Hsonulabel(3) = Label52
        Hsonulabel(4) = Label51
        Hsonulabel(5) = Label50
        Hsonulabel(6) = Label49
        Hsonulabel(7) = Label48
        Hsonulabel(8) = Label47
        Hsonulabel(9) = Label46
        Hsonulabel(10) = Label45
        Hsonulabel(11) = Label44
        Hsonulabel(12) = Label43
        Hsonulabel(13) = Label42
        Hsonulabel(14) = Label41
        Hsonulabel(15) = Label40
        Hsonulabel(16) = Label39
        Hsonulabel(17) = Label38
        Hsonulabel(18) = Label37
        Hsonulabel(19) = Label36
        'tarihlabeli arraye doldur
        TarihLabel(0) = Label2
        TarihLabel(1) = Label3
        TarihLabel(2) = Label4
        TarihLabel(3) = Label5
        TarihLabel(4) = Label6
        TarihLabel(5) = Label7
        TarihLabel(6) = Label8
        'gunlabeli arraye doldur
        GunLabel(0) = Label9
        GunLabel(1) = Label10
        GunLabel(2) = Label11
        GunLabel(3) = Label12
        GunLabel(4) = Label13
        GunLabel(5) = Label14
        GunLabel(6) = Label15
        'onceki saat ve sutun sifirlanıyor.
        OncekiSat = 0
        OncekiSut = 0
        Return 1
    End Function

    ''' <summary>
    ''' The label numbers here are not in sequence, so each index is tied to one specific designer
    ''' label; changing a mapping moves that period's caption to another label.
    ''' </summary>
    Public Function LabelleriArrayYapOgr()
        'labelleri arraye doldurup fonksiyon ile dolduracağımız için.
        HficiLabelOgr(0) = Label91
        HficiLabelOgr(1) = Label93
        HficiLabelOgr(2) = Label95
        HficiLabelOgr(3) = Label97
        HficiLabelOgr(4) = Label99
        HficiLabelOgr(5) = Label101
        HficiLabelOgr(6) = Label103
        HficiLabelOgr(7) = Label105
        HficiLabelOgr(8) = Label107
        HficiLabelOgr(9) = Label109
        HficiLabelOgr(10) = Label111
        HficiLabelOgr(11) = Label113
        HficiLabelOgr(12) = Label115
        HficiLabelOgr(13) = Label117
        HficiLabelOgr(14) = Label119
        HficiLabelOgr(15) = Label121
        HficiLabelOgr(16) = Label122
        HficiLabelOgr(17) = Label120
        HficiLabelOgr(18) = Label118
        HficiLabelOgr(19) = Label116
        'H sonuLabel* fonksiyon ile doldurduğumuz için
        HfsonulabelOgr(0) = Label114
        HfsonulabelOgr(1) = Label112
        HfsonulabelOgr(2) = Label110
        HfsonulabelOgr(3) = Label108
        HfsonulabelOgr(4) = Label106
        HfsonulabelOgr(5) = Label104
        HfsonulabelOgr(6) = Label102
        HfsonulabelOgr(7) = Label100
        HfsonulabelOgr(8) = Label98
        HfsonulabelOgr(9) = Label96
        HfsonulabelOgr(10) = Label94
        HfsonulabelOgr(11) = Label92
        HfsonulabelOgr(12) = Label90
        HfsonulabelOgr(13) = Label88
        HfsonulabelOgr(14) = Label86
        HfsonulabelOgr(15) = Label84
        HfsonulabelOgr(16) = Label82
        HfsonulabelOgr(17) = Label80
        HfsonulabelOgr(18) = Label73
        HfsonulabelOgr(19) = Label71
        'tarihlabeli arraye doldur
        TarihLabelOgr(0) = Label69
        TarihLabelOgr(1) = Label70
        TarihLabelOgr(2) = Label72
        TarihLabelOgr(3) = Label74
        TarihLabelOgr(4) = Label75
        TarihLabelOgr(5) = Label76
        TarihLabelOgr(6) = Label77
        'gunlabeli arraye doldur
        GunLabelOgr(0) = Label78
        GunLabelOgr(1) = Label79
        GunLabelOgr(2) = Label81
        GunLabelOgr(3) = Label83
        GunLabelOgr(4) = Label85
        GunLabelOgr(5) = Label87
        GunLabelOgr(6) = Label89
        'onceki saat ve sutun sifirlanıyor.
        OncekiSat = 0
        OncekiSut = 0
        Return 1
    End Function

    ''' <summary>
    ''' Treats Label2 and Label69 as the first day of each week strip and writes start plus 1 to 6
    ''' days into the following labels. The result of DateAdd is turned into text by the current
    ''' culture, and CDate parses it back the same way. If a start label does not hold a date, CDate
    ''' throws.
    ''' </summary>
    Public Function TarihBoxDoldur()
        Label67.Visible = False
        Label1.Visible = False
        Label3.Text = DateAdd(DateInterval.Day, 1, CDate(Label2.Text))
        Label4.Text = DateAdd(DateInterval.Day, 2, CDate(Label2.Text))
        Label5.Text = DateAdd(DateInterval.Day, 3, CDate(Label2.Text))
        Label6.Text = DateAdd(DateInterval.Day, 4, CDate(Label2.Text))
        Label7.Text = DateAdd(DateInterval.Day, 5, CDate(Label2.Text))
        Label8.Text = DateAdd(DateInterval.Day, 6, CDate(Label2.Text))
        Label70.Text = DateAdd(DateInterval.Day, 1, CDate(Label69.Text))
        Label72.Text = DateAdd(DateInterval.Day, 2, CDate(Label69.Text))
        Label74.Text = DateAdd(DateInterval.Day, 3, CDate(Label69.Text))
        Label75.Text = DateAdd(DateInterval.Day, 4, CDate(Label69.Text))
        Label76.Text = DateAdd(DateInterval.Day, 5, CDate(Label69.Text))
        Label77.Text = DateAdd(DateInterval.Day, 6, CDate(Label69.Text))
        ' Only the first strip (Label2 to Label8) places the today markers. Column k puts them at
        ' 41 + 64*k, so if Label2 is a Monday and today is Wednesday, Label4 matches and Left
        ' becomes 169. If no day matches, the markers stay hidden.
        If CDate(Label2.Text) = Today.Date Then
            Label67.Visible = True
            Label1.Visible = True
            Label67.Left = 41
            Label1.Left = 41
        End If
        If CDate(Label3.Text) = Today.Date Then
            Label67.Visible = True
            Label1.Visible = True
            Label67.Left = 105
            Label1.Left = 105
        End If
        If CDate(Label4.Text) = Today.Date Then
            Label67.Visible = True
            Label1.Visible = True
            Label67.Left = 169
            Label1.Left = 169
        End If
        If CDate(Label5.Text) = Today.Date Then
            Label67.Visible = True
            Label1.Visible = True
            Label67.Left = 233
            Label1.Left = 233
        End If
        If CDate(Label6.Text) = Today.Date Then
            Label67.Visible = True
            Label1.Visible = True
            Label67.Left = 297
            Label1.Left = 297
        End If
        If CDate(Label7.Text) = Today.Date Then
            Label67.Visible = True
            Label1.Visible = True
            Label67.Left = 361
            Label1.Left = 361
        End If
        If CDate(Label8.Text) = Today.Date Then
            Label67.Visible = True
            Label1.Visible = True
            Label67.Left = 425
            Label1.Left = 425
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Row 0, cell 0 of SaatlerDataGridView holds the period count Sat. Cells 1 to Sat of rows 0
    ''' and 1 hold the captions for the two label columns of each panel. Sat is expected to be
    ''' between 1 and 20, the slots the label arrays fill.
    ''' </summary>
    Public Function SaatleriDoldur()
        Dim Sat As Integer
        Sat = SaatlerDataGridView.Rows(0).Cells(0).Value 'Satıra göre saat numarasını ver
        ' One real row per period in each grid: a new-row line would not keep the lesson text
        ' written into it.
        DataGridView.AllowUserToAddRows = False
        DataGridView1.AllowUserToAddRows = False
        ' Rows.Add with an integer adds that many empty rows, giving one row for each period.
        DataGridView.Rows.Add(Sat)
        DataGridView1.Rows.Add(Sat)

        ' i is an Object used as a loop counter, so i - 1 is computed late-bound on each use; it
        ' indexes both grid rows and label arrays from 0.
        Dim i As Object
        For i = 1 To SaatlerDataGridView.Rows(0).Cells(0).Value
            Hicilabel(i - 1).Text = SaatlerDataGridView.Rows(0).Cells(i).Value 'saat labellerini doldur
            'ders ögretmen saat
            Hsonulabel(i - 1).Text = SaatlerDataGridView.Rows(1).Cells(i).Value
            'ögrenci grup saatleri
            HficiLabelOgr(i - 1).Text = SaatlerDataGridView.Rows(0).Cells(i).Value
            'grupders ogretmen saat
            HfsonulabelOgr(i - 1).Text = SaatlerDataGridView.Rows(1).Cells(i).Value
            DataGridView.Rows(i - 1).Height = 14
            DataGridView1.Rows(i - 1).Height = 14
            ' Each hour caption stands beside its own 14 px row: the form's font scaling moves the captions, not the rows.
            Hicilabel(i - 1).Top = Hicilabel(0).Top + (i - 1) * 14
            Hsonulabel(i - 1).Top = Hsonulabel(0).Top + (i - 1) * 14
            HficiLabelOgr(i - 1).Top = HficiLabelOgr(0).Top + (i - 1) * 14
            HfsonulabelOgr(i - 1).Top = HfsonulabelOgr(0).Top + (i - 1) * 14
        Next
        ' Every size grows by 14 px per period on top of a fixed base. With Sat = 8, the grids are
        ' 115 high, Panel1 and Panel5 are 196, Panel8 and Panel9 are 172, Panel3.Top is 460 and
        ' the form Height is 552.
        DataGridView.Height = Sat * 14 + 3
        DataGridView1.Height = Sat * 14 + 3
        Panel1.Height = Sat * 14 + 84
        Panel5.Height = Sat * 14 + 84
        Panel8.Height = Sat * 14 + 60
        Panel9.Height = Sat * 14 + 60
        Panel3.Top = Sat * 14 + 348
        Dim Satilk As Integer
        ' The side pictures stop 8 px short of Panel1's new height, and the bottom pictures are
        ' placed at the end of PictureBox2, so Panel1 must be sized first.
        Satilk = Panel1.Height - 8
        PictureBox2.Height = Satilk
        PictureBox11.Height = Satilk
        Satilk = PictureBox2.Top + PictureBox2.Height
        PictureBox1.Top = Satilk
        PictureBox3.Top = Satilk
        PictureBox10.Top = Satilk
        PictureBox12.Top = Satilk
        PictureBox21.Top = Satilk
        PictureBox26.Top = Satilk

        ' The form Height changes here, so Giydir has to run afterwards to move Alt_Sol to the new
        ' bottom edge.
        Height = Sat * 14 + 440
        Return 1
    End Function

    ''' <summary>
    ''' Clears slots 1 to 20 by period and 1 to 7 by day, so the arrays are used from index 1; any
    ''' index-0 slots are left untouched.
    ''' </summary>
    Public Function ArrayTemizleOgrenciGrup()
        Dim i As Integer
        Dim j As Integer
        For j = 1 To 20
            For i = 1 To 7
                GrupDerskodOgrenci(j, i) = ""
            Next
        Next
        Return 1
    End Function

    ''' <summary>
    ''' Resets the teacher-side arrays over the same 1-based 20 by 7 range, setting text arrays to
    ''' empty and KisiSayisiTut to 0. It is not called from here, so the code that refills these
    ''' arrays needs to call it first.
    ''' </summary>
    Public Function ArrayTemizle()
        Dim i As Integer
        Dim j As Integer
        For j = 1 To 20
            For i = 1 To 7
                KonuTut(j, i) = ""
                KisiSayisiTut(j, i) = 0
                GrupDersKodOgretmen(j, i) = ""
                GrupDersGrupAdiOgretmen(j, i) = ""
            Next
        Next
        Return 1
    End Function

End Class
