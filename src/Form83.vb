''' <summary>
''' Looks up records by surname in a grid and exports the chosen record's DanismanRapor rows to a
''' new Excel workbook. Load fills both datasets, lays out the header pieces through Giydir and
''' sizes the grid. Each edit of TextBox1 re-runs the surname query and resizes the grid again. A
''' grid click copies the detail text boxes into Label10–12, and Label17's click then uses Label11
''' as the key for the report query before it drives Excel through late-bound COM calls. The three
''' Baslik_ pieces share the X and Y fields, so dragging any one of them moves the whole form.
''' </summary>
Public Class Form83
    Dim NewPoint As New Point
    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner, captured on MouseDown and
    ''' subtracted on every MouseMove so the form keeps the same grip point.
    ''' </summary>
    Dim X, Y As Integer
    ''' <summary>
    ''' Positions are computed from the current Me.Width, so this must run once the form has its
    ''' final size; Load ignores the returned 1.
    ''' </summary>
    Public Function Giydir()
        'kenar
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' For example, a Width of 600 gives a middle piece 455 wide, puts Baslik_Sag at 497 and
        ' puts Kapat at 560, so the right piece sits directly after the middle one.
        Baslik_Orta.Width = Me.Width - 145

        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        'baslik yazisi
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        'Form Konumlandirma



        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2


        Return 1
    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter

        Kapat.Image = My.Resources.PencereButonKapatAktif2


    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave

        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' The form is closed and then disposed explicitly.
        Close() : Me.Dispose()
    End Sub

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' MousePosition is in screen coordinates, so this offset stays valid as the form moves.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only left-button drags move the form. For example, a press at screen (500,300) on a form
        ' at (400,250) stores (100,50); moving to (520,310) then puts the form at (420,260).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Same drag logic as Baslik_Sol, sharing the same X and Y offset.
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
    ''' Same drag logic again for the right header piece.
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
    ''' Height grows by 22 per row from 45 at one row, so n rows give 45+22*(n-1), up to 155 at six.
    ''' Past six the height stays at 155 and the width grows by 17. A count of zero leaves the size
    ''' unchanged.
    ''' </summary>
    Public Function OgrencilerListeBoyutlandir()
        If OgrencilerDataGridView.Rows.Count = 1 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 45
        End If
        If OgrencilerDataGridView.Rows.Count = 2 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 67
        End If
        If OgrencilerDataGridView.Rows.Count = 3 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 89
        End If
        If OgrencilerDataGridView.Rows.Count = 4 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 111
        End If
        If OgrencilerDataGridView.Rows.Count = 5 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 133
        End If
        If OgrencilerDataGridView.Rows.Count = 6 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 155
        End If
        If OgrencilerDataGridView.Rows.Count > 6 Then
            OgrencilerDataGridView.Width = 420
            OgrencilerDataGridView.Height = 155
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Both datasets are filled before the grid is sized, so OgrencilerListeBoyutlandir sees the
    ''' loaded row count.
    ''' </summary>
    Private Sub Form83_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Me.OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)
        Giydir()
        Me.Icon = My.Resources.MLogo
        BeklePanel.Visible = False
        ' Emptying Label11 makes Label17_Click refuse to export until a row is clicked.
        Label10.Text = ""
        Label11.Text = ""
        Label12.Text = ""

        OgrencilerDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        OgrencilerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        OgrencilerListeBoyutlandir()
        TextBox1.Focus()

        Label3.Parent = PictureBox12
        Label3.Left = 0
        Label3.Top = 0
        Label2.Parent = PictureBox6
        Label2.Left = 0
        Label2.Top = 0


    End Sub
    Private Sub Form83_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' Two nested gray rectangles draw a 2-pixel frame; the -1 and -3 keep the right and bottom
        ' edges inside the drawable area.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)

    End Sub

    ''' <summary>
    ''' Focusing the search box clears the previous selection, so a new grid click is needed before
    ''' exporting.
    ''' </summary>
    Private Sub TextBox1_GotFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        Label10.Text = ""
        Label11.Text = ""
        Label12.Text = ""
        TextBox1.BackColor = Color.PaleGoldenrod
        Label13.Visible = True
        Label14.Visible = True
    End Sub
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label13.Visible = False
        Label14.Visible = False
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The text is trimmed, lowercased and then proper-cased before it is passed as the query
        ' argument, so "  yILMAZ " becomes "Yilmaz". The grid is then resized to the new row
        ' count.
        OgrencilerTableAdapter.SoyadaGoreBul(Database3DataSet.Ogrenciler, StrConv(LCase(Trim(TextBox1.Text)), VbStrConv.ProperCase))
        OgrencilerListeBoyutlandir()
    End Sub

    Private Sub OgrencilerDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgrencilerDataGridView.CellClick
        ' These labels are the only record of the selection; Label17_Click reads the number from
        ' Label11 and writes Label12 and Label10 into the sheet.
        Label12.Text = Trim(AdiTextBox.Text) + " " + Trim(SoyadiTextBox.Text)
        Label11.Text = Trim(OgrenciNoTextBox.Text)
        Label10.Text = Trim(SinifiTextBox.Text)
    End Sub

    Private Sub Label17_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.MouseEnter
        Label17.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label17_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.MouseLeave
        ' Restores the same gray used for the grid's alternating rows.
        Label17.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        If Trim(Label11.Text) = "" Then
            MsgBox("          Ogrenci Secmemissiniz. Lutfen Once Yandaki Listeden Bir Ogrenci Secip Uzerine Tiklayin.", MsgBoxStyle.OkOnly, "Ogrenci Secilmemis")
            Exit Sub
        End If
        ' Refresh paints the wait panel at once, because the following work runs on the UI thread
        ' without returning to the message loop.
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        DanismanRaporTableAdapter.OgrNumarayaGoreBul(Database3DataSet.DanismanRapor, Trim(Label11.Text)) ' secilen ogrenci icin yapilmis danisman raporlari bulunur

        ' Column 12 is also the date written to column C, so the sheet lists the newest rows
        ' first.
        DanismanRaporDataGridView.Sort(DanismanRaporDataGridView.Columns(12), System.ComponentModel.ListSortDirection.Descending) ' tarihe gore siralama

        Dim i As Integer

        ' i drives the export loop below, and zero rows ends the export before Excel is started.
        i = DanismanRaporDataGridView.Rows.Count ' listenin (yani raporlanan seanslamalarin) satir sayisi

        If i = 0 Then
            MsgBox("          Sectiginiz Ogrenciye Ait Daha Once Programa Kayitli Herhangi Bir Ders Raporu Bulunamadi", MsgBoxStyle.OkOnly, "Ders Raporu Yok")
            BeklePanel.Visible = False
            Exit Sub
        End If

        'Open Excel
        Dim satir As Integer
        Dim j As Integer, real_wb As Object
        Dim excel, real_ws As Object

        Try
        ' Excel is created late-bound, so all following member calls are resolved at run time.
        excel = CreateObject("Excel.Application")

        real_wb = excel.Workbooks.Add() ' create new workbook

        real_ws = real_wb.Worksheets(1) 'default default blank worksheet

        With excel
            .columns("A").columnwidth = 19
            .columns("B").columnwidth = 14
            .columns("C").columnwidth = 10
            .columns("D").columnwidth = 13
            .columns("E").columnwidth = 9
            .columns("F").columnwidth = 32
            .columns("G").columnwidth = 29

            ' Rows 1 to 7 start bold; the value cells in column B of rows 4 and 5 are then set
            ' back to normal.
            .range("A1:G7").select()
            .selection.font.bold = True
            .cells(1, 1).font.size = 14

        End With

        ' j walks the layout: the title in row 1, Form5.Label2's text in row 2, name and class in
        ' rows 4–5, column headers in row 7 and data from row 8.
        j = 1

        excel.cells(j, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) + " " + Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        excel.cells(j + 1, 1).Value = Form5.Label2.Text
        j = j + 3
        excel.cells(j, 1).font.underline = True
        excel.cells(j, 1).Value = "Adi Soyadi"
        excel.cells(j, 2).font.bold = False
        excel.cells(j, 2).Value = ": " + Trim(Label12.Text)
        j = j + 1
        excel.cells(j, 1).font.underline = True
        excel.cells(j, 1).Value = "Sinifi"
        excel.cells(j, 2).font.bold = False
        excel.cells(j, 2).Value = ": " + UCase(Trim(Label10.Text))
        j = j + 2

        excel.cells(j, 1).Value = "Ogretmen"
        excel.cells(j, 2).Value = "Ders"
        excel.cells(j, 3).Value = "Tarih"
        excel.cells(j, 4).Value = "Baslangic Saati"
        excel.cells(j, 5).Value = "Bitis Saati"
        excel.cells(j, 6).Value = "Konu ve Dusunceler"
        excel.cells(j, 7).Value = "Verilen Odev"

        j = j + 1

        ' Each loop pass writes one report row and advances j, so afterwards j = 8 + i and the
        ' last data row is 7 + i.
        For satir = 0 To i - 1
            excel.cells(j, 1).Value = Trim(DanismanRaporDataGridView.Rows(satir).Cells(5).Value) + " " + UCase(Trim(DanismanRaporDataGridView.Rows(satir).Cells(6).Value))
            excel.cells(j, 2).Value = Trim(DanismanRaporDataGridView.Rows(satir).Cells(7).Value)
            excel.cells(j, 3).Value = FormatDateTime(Trim(DanismanRaporDataGridView.Rows(satir).Cells(12).Value), DateFormat.ShortDate)
            excel.cells(j, 4).Value = Trim(DanismanRaporDataGridView.Rows(satir).Cells(10).Value)
            excel.cells(j, 5).Value = Trim(DanismanRaporDataGridView.Rows(satir).Cells(11).Value)
            excel.cells(j, 6).Value = Trim(DanismanRaporDataGridView.Rows(satir).Cells(8).Value)
            excel.cells(j, 7).Value = Trim(DanismanRaporDataGridView.Rows(satir).Cells(9).Value)


            j = j + 1

        Next

        With excel
            ' With i = 3 the last row is 10, giving D8:E10. Trim turns the number into the string
            ' for the address.
            .range("D8:E" + Trim(j - 1)).Select()
            .selection.horizontalAlignment = 2
            .range("F8:G" + Trim(j - 1)).Select()
            .selection.wraptext = True
            .range("A8:G" + Trim(j - 1)).VerticalAlignment = 2
            .range("A7:G" + Trim(j - 1)).Select()
            ' Borders cover the header row and every data row.
            .Selection.Borders.Color = 0L
            .range("A7:G7").Select()
            .Selection.interior.Color = RGB(220, 220, 220)
            .range("A1:A1").Select()

        End With


        ' Resim ekleme islemleri taslagi 
        Dim p As Integer, q As Integer
        ' Failures while placing the image are swallowed, so the workbook is still shown without
        ' it.
        Try
            ' Width and height come from rows 3 and 4 of Bilgiler. Each is halved at most twice
            ' while it is above its limit, for example 200 → 100 → 50. Integer assignment rounds
            ' halves such as 22.5 to an integer.
            p = Val(Trim(BilgilerDataGridView.Rows(3).Cells(1).Value))
            q = Val(Trim(BilgilerDataGridView.Rows(4).Cells(1).Value))
            If p > 65 Then p = p / 2
            If p > 65 Then p = p / 2
            If q > 40.5 Then q = q / 2
            If q > 40.5 Then q = q / 2
            If Not Form5.GeciciMi Then
                ' The image is embedded rather than linked and placed at left 380 - p, so its
                ' right edge stays at 380 points.
                real_ws.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\logo.bmp", False, True, 380 - p, 1, p, q)
            End If
            ' GeciciMi only selects which bitmap under CurrentDirectory\Logo is inserted.
            If Form5.GeciciMi Then
                real_ws.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory + "\Logo\Gecici.bmp", False, True, 380 - p, 1, p, q)
            End If
        Catch ex As Exception

        End Try

        BeklePanel.Visible = False
        ' Excel is made visible only after all cells are written.
        excel.Visible = True
        Catch hata As Exception
            BeklePanel.Visible = False
            ' On any failure the panel is hidden and Excel is quit without prompts before the
            ' exception is rethrown.
            If excel IsNot Nothing Then
                excel.DisplayAlerts = False
                excel.Quit()
            End If
            Throw
        End Try

        ' This runs only after the Try block succeeds and sets the sheet's page orientation.
        real_ws.PageSetup.Orientation = 2 'landscape
        GC.Collect()

    End Sub


End Class 
