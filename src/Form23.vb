' Builds "hand lists" of lessons between the two picked dates for the students collected in
' DataGridView1. The output is either an Excel workbook, driven by late-bound automation, or pages
' in the Form14 print preview. Students are added from a surname search in OgrencilerDataGridView,
' and the same list drives both outputs. The Excel path runs each student's 1-1 and group lessons
' through the temporary GrupGecici table and DataGridView3. The print path sorts them in memory
' into DataGridView2, and Form14.SiraTut marks the next row to draw from one page to the next.
' CheckBox1 drops the teacher column, CheckBox3 drops fills and frames, and the radio buttons
' decide how students are separated.
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Imports System.Net.Mail

Partial Public Class Form23
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes one block per listed student to a new Excel sheet: three label rows (name, number,
    ''' class), a header row, one row per lesson and a note of the dates. The sheet is shown only
    ''' after every student is written.
    ''' </summary>
    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs) Handles Label8.Click
        Dim y As Integer
        Dim i As Integer
        Dim x As Integer
        ' Next sheet row to write. The first student's block starts at row 3.
        Dim ExcelSira As Integer
        Dim ilktarih As Date
        Dim SayacTarih As Integer
        Dim ParMetin As String
        Dim ParMetin2 As String
        ' Toggles between 1 and 2 each time the lesson date changes, which gives each date its own
        ' fill band.
        Dim Sayac As Integer
        Dim SadeceIsim As String
        Dim objExcel As Object
        Dim objWb As Object
        Dim objWs As Object

        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Lutfen Once Sol Taraftaki Listeden Bir Ogrenci Secin.!", MsgBoxStyle.OkOnly, "Ogrenci Secilmemis")
            Exit Sub
        End If

        If CDate(DateTimePicker1.Text) > CDate(DateTimePicker2.Text) Then
            MsgBox("          Baslangic tarihini, bitis tarihinden daha ileri bir tarih olarak secmissiniz. Lutfen Duzeltiniz.", MsgBoxStyle.OkOnly, "Lutfen Tarih Bilgilerini Duzeltiniz.!")
            Exit Sub
        End If
        ExcelSira = 3
        ' Refresh paints the wait panel at once, because the loop below runs on the UI thread and
        ' does not return to the message loop until it ends.
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        Try
        objExcel = CreateObject("Excel.Application")
        objWb = objExcel.Workbooks.Add
        objWs = objWb.Worksheets(1)

        ' These widths match the Oranlar ratios used by the printed version in ElListesiSayfasi.
        objExcel.Columns("A").columnwidth = 10
        objExcel.Columns("B").columnwidth = 6
        objExcel.Columns("C").columnwidth = 28
        objExcel.Columns("D").columnwidth = 14
        objExcel.Columns("E").columnwidth = 17
        objExcel.Columns("F").columnwidth = 8

        For x = 0 To DataGridView1.Rows.Count - 1
            SadeceIsim = Trim(DataGridView1.Rows(x).Cells(0).Value)
            ' Both the grid and the temporary table are emptied for each student, so a block holds
            ' only that student's lessons.
            DataGridView3.Rows.Clear()
            GrupGeciciTableAdapter.HerseyiSil()
            DerslerTableAdapter1.IkiTarihArasiOgrenciDersleri(Database3DataSet.Dersler, Trim(SadeceIsim), Format(DateTimePicker1.Text, "Short Date"), Format(DateTimePicker2.Text, "Short Date"))

            GrupDersTableAdapter.IkiTarihArasiOgrenciDersleri(Database3DataSet.GrupDers, Format(DateTimePicker1.Text, "Short Date"), Format(DateTimePicker2.Text, "Short Date"), Trim(SadeceIsim))


            If DerslerDataGridView.Rows.Count > 0 Then
                For i = 0 To DerslerDataGridView.Rows.Count - 1
                    ' A 1-1 lesson carries " (1-1)" in the ninth slot. That slot is appended to
                    ' the lesson name when the rows are copied into DataGridView3.
                    GrupGeciciTableAdapter.Insert(DerslerDataGridView.Rows(i).Cells(0).Value, Trim(DerslerDataGridView.Rows(i).Cells(9).Value), Trim(DerslerDataGridView.Rows(i).Cells(13).Value), Trim(DerslerDataGridView.Rows(i).Cells(7).Value), Trim(DerslerDataGridView.Rows(i).Cells(5).Value), Trim(DerslerDataGridView.Rows(i).Cells(6).Value), "-", "-", " (1-1)", "-", Trim(DerslerDataGridView.Rows(i).Cells(11).Value), "-")
                Next
            End If

            If GrupDersDataGridView.Rows.Count > 0 Then
                For i = 0 To GrupDersDataGridView.Rows.Count - 1
                    ParMetin2 = Trim(GrupDersDataGridView.Rows(i).Cells(8).Value)

                    ' Group names are cut to 19 characters. For example, a 25-character name keeps
                    ' its first 19 and becomes " (xxxxxxxxxxxxxxxxxxx)".
                    If Len(ParMetin2) >= 19 Then
                        ParMetin = " (" & ParMetin2.Substring(0, 19) & ")"
                    Else
                        ParMetin = " (" & ParMetin2 & ")"
                    End If

                    GrupGeciciTableAdapter.Insert(GrupDersDataGridView.Rows(i).Cells(1).Value, Trim(GrupDersDataGridView.Rows(i).Cells(2).Value), Trim(GrupDersDataGridView.Rows(i).Cells(3).Value), Trim(GrupDersDataGridView.Rows(i).Cells(9).Value), Trim(GrupDersDataGridView.Rows(i).Cells(6).Value), Trim(GrupDersDataGridView.Rows(i).Cells(7).Value), "-", "-", Trim(ParMetin), "-", "-", "-")
                Next
            End If

            ' The sort is set before Fill so the rows come back grouped by date and then by hour.
            ' The date banding below depends on rows of one date being adjacent.
            GrupGeciciBindingSource.Sort = "Tarih, DersSaati"
            Me.GrupGeciciTableAdapter.Fill(Me.Database3DataSet.GrupGecici)

            If GrupGeciciDataGridView.Rows.Count > 0 Then
                For i = 0 To GrupGeciciDataGridView.Rows.Count - 1
                    ' The lesson name and its ninth-slot tag form one column, and cells 4 and 5
                    ' are joined with a space, so DataGridView3 ends up with six columns.
                    DataGridView3.Rows.Add(Format(GrupGeciciDataGridView.Rows(i).Cells(0).Value, "Short date"), Trim(GrupGeciciDataGridView.Rows(i).Cells(1).Value), Trim(GrupGeciciDataGridView.Rows(i).Cells(2).Value) & Trim(GrupGeciciDataGridView.Rows(i).Cells(8).Value), Trim(GrupGeciciDataGridView.Rows(i).Cells(3).Value), Trim(GrupGeciciDataGridView.Rows(i).Cells(4).Value) & " " & Trim(GrupGeciciDataGridView.Rows(i).Cells(5).Value), Trim(GrupGeciciDataGridView.Rows(i).Cells(10).Value))
                Next
            End If

            ' A student with no lessons in the range gets no block, and ExcelSira does not move.
            If DataGridView3.Rows.Count > 0 Then
                objExcel.Cells(ExcelSira, 1).Value = "Adi Soyadi"
                objExcel.Cells(ExcelSira, 1).Font.Bold = True
                objExcel.Cells(ExcelSira, 1).Font.Underline = True
                objExcel.Cells(ExcelSira, 2).Font.Bold = False
                objExcel.Cells(ExcelSira, 2).Value = ": " & UCase(Trim(DataGridView1.Rows(x).Cells(1).Value))

                objExcel.Cells(ExcelSira + 1, 1).Value = "Numarasi"
                objExcel.Cells(ExcelSira + 1, 1).Font.Bold = True
                objExcel.Cells(ExcelSira + 1, 1).Font.Underline = True
                objExcel.Cells(ExcelSira + 1, 2).Font.Bold = False
                objExcel.Cells(ExcelSira + 1, 2).Value = ": " & SadeceIsim

                objExcel.Cells(ExcelSira + 2, 1).Value = "Sinifi"
                objExcel.Cells(ExcelSira + 2, 1).Font.Bold = True
                objExcel.Cells(ExcelSira + 2, 1).Font.Underline = True
                objExcel.Cells(ExcelSira + 2, 2).Font.Bold = False
                objExcel.Cells(ExcelSira + 2, 2).Value = ": " & UCase(Trim(DataGridView1.Rows(x).Cells(2).Value))

                ' SayacTarih keeps the header row so that the borders, header colours and column B
                ' alignment below can target the whole table.
                ExcelSira = ExcelSira + 3
                SayacTarih = ExcelSira

                objExcel.Cells(ExcelSira, 1).Value = "Ders Tarihi"
                objExcel.Cells(ExcelSira, 2).Value = "Saat"
                objExcel.Cells(ExcelSira, 3).Value = "Dersin Adi"
                objExcel.Cells(ExcelSira, 4).Value = "Konu"

                ' With CheckBox1 ticked the teacher column is left out and the room moves to
                ' column E. The ranges below use A:E instead of A:F for the same reason.
                If CheckBox1.Checked = False Then
                    objExcel.Cells(ExcelSira, 5).Value = "Ogretmen"
                    objExcel.Cells(ExcelSira, 6).Value = "Derslik"
                Else
                    objExcel.Cells(ExcelSira, 5).Value = "Derslik"
                End If

                ExcelSira = ExcelSira + 1

                ilktarih = DataGridView3.Rows(0).Cells(0).Value
                Sayac = 1

                For i = 0 To DataGridView3.Rows.Count - 1

                    ' Example: lesson dates d1, d1, d2, d3 give Sayac values 1, 1, 2, 1, so the
                    ' rows are banded white, white, silver, white.
                    If ilktarih <> CDate(DataGridView3.Rows(i).Cells(0).Value) Then
                        If Sayac = 1 Then
                            Sayac = 2
                        Else
                            Sayac = 1
                        End If
                    End If

                    objExcel.Cells(ExcelSira, 1).Value = Trim(DataGridView3.Rows(i).Cells(0).Value)
                    objExcel.Cells(ExcelSira, 2).Value = Trim(DataGridView3.Rows(i).Cells(1).Value)
                    objExcel.Cells(ExcelSira, 3).Value = Trim(DataGridView3.Rows(i).Cells(2).Value)
                    objExcel.Cells(ExcelSira, 4).Value = Trim(DataGridView3.Rows(i).Cells(3).Value)

                    If CheckBox1.Checked = False Then
                        objExcel.Cells(ExcelSira, 5).Value = Trim(DataGridView3.Rows(i).Cells(4).Value)
                        objExcel.Cells(ExcelSira, 6).Value = Trim(DataGridView3.Rows(i).Cells(5).Value)
                    Else
                        objExcel.Cells(ExcelSira, 5).Value = Trim(DataGridView3.Rows(i).Cells(5).Value)
                    End If


                    ' With CheckBox3 ticked, no fills are applied.
                    If CheckBox3.Checked = False Then
                        If CheckBox1.Checked = False Then
                            objExcel.Range("A" & ExcelSira & ":F" & ExcelSira).Select()
                        Else
                            objExcel.Range("A" & ExcelSira & ":E" & ExcelSira).Select()
                        End If


                        If Sayac = 1 Then
                            objExcel.Selection.interior.Color = ColorTranslator.ToOle(System.Drawing.Color.White)
                        End If

                        If Sayac = 2 Then
                            objExcel.Selection.interior.Color = ColorTranslator.ToOle(System.Drawing.Color.Silver)
                        End If
                    End If

                    ilktarih = DataGridView3.Rows(i).Cells(0).Value
                    ExcelSira = ExcelSira + 1
                Next

                ' ExcelSira now points just past the last lesson row, so the date note goes
                ' directly under the table.
                objExcel.Cells(ExcelSira, 1).Font.Size = 10
                objExcel.Cells(ExcelSira, 1).Value = "* Bu liste " & Format(DateTimePicker1.Text, "Short Date") & " - " & Format(DateTimePicker2.Text, "Short Date") & " tarihleri arasındaki dersleri gostermektedir."

                ' Only the lesson rows of column B are aligned, from SayacTarih + 1 to ExcelSira -
                ' 1; the header row is excluded.
                objExcel.Range("B" & Trim(SayacTarih + 1) & ":B" & Trim(ExcelSira - 1)).Select()
                objExcel.selection.horizontalAlignment = 2

                ' Borders cover the header and all lesson rows, and the header row itself is
                ' filled black with white text.
                If CheckBox3.Checked = False Then
                    If CheckBox1.Checked = False Then
                        objExcel.Range("A" & Trim(SayacTarih) & ":F" & Trim(ExcelSira - 1)).Select()
                        objExcel.Selection.Borders.Color = 0L
                        objExcel.Range("A" & Trim(SayacTarih) & ":F" & Trim(SayacTarih)).Select()
                        objExcel.Selection.interior.Color = ColorTranslator.ToOle(System.Drawing.Color.Black)
                        objExcel.Selection.Font.Color = ColorTranslator.ToOle(System.Drawing.Color.White)
                    Else
                        objExcel.Range("A" & Trim(SayacTarih) & ":E" & Trim(ExcelSira - 1)).Select()
                        objExcel.Selection.Borders.Color = 0L
                        objExcel.Range("A" & Trim(SayacTarih) & ":E" & Trim(SayacTarih)).Select()
                        objExcel.Selection.interior.Color = ColorTranslator.ToOle(System.Drawing.Color.Black)
                        objExcel.Selection.Font.Color = ColorTranslator.ToOle(System.Drawing.Color.White)
                    End If

                End If

                ' With RadioButton2 the next student starts two rows lower. Otherwise it starts on
                ' the next 50-row block: if ExcelSira is 37, then Int(36 / 50) + 1 = 1 and the
                ' next block starts at row 51.
                If RadioButton2.Checked = True Then
                    ExcelSira = ExcelSira + 2
                Else
                    y = Int(((ExcelSira - 1) / 50)) + 1
                    ExcelSira = (y * 50) + 1
                End If
            End If

        Next

        BeklePanel.Visible = False

        ' Excel becomes visible only here, so the user sees the finished workbook.
        objExcel.Visible = True
        Catch hata As Exception
            ' On failure the wait panel is hidden, Excel is closed without prompting about the
            ' unsaved workbook, and the exception is passed on to the caller.
            BeklePanel.Visible = False
            If objExcel IsNot Nothing Then
                objExcel.DisplayAlerts = False
                objExcel.Quit()
            End If
            Throw
        End Try
        ' Puts the selection back on A1 instead of the last range that the formatting selected.
        objExcel.Range("A1:A1").Select

        GC.Collect()
    End Sub
    ''' <summary>
    ''' The pickers and TextBox1 turn pale goldenrod while focused and back to white when they lose
    ''' focus.
    ''' </summary>
    Private Sub DateTimePicker1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.GotFocus
        DateTimePicker1.CalendarTitleBackColor = Color.PaleGoldenrod
    End Sub

    Private Sub DateTimePicker1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.LostFocus
        DateTimePicker1.CalendarTitleBackColor = Color.White
    End Sub

    Private Sub DateTimePicker2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.GotFocus
        DateTimePicker2.CalendarTitleBackColor = Color.PaleGoldenrod
    End Sub

    Private Sub DateTimePicker2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.LostFocus
        DateTimePicker2.CalendarTitleBackColor = Color.White
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        TextBox1.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Lists the students whose surname starts with the typed text, as the other student finders
    ''' do.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The search text is trimmed, lowercased and then put into proper case. For example, "
        ' yILMAZ " is searched as "Yilmaz".
        Me.OgrencilerTableAdapter1.SoyadaGoreBul(Me.Database3DataSet.Ogrenciler, StrConv(LCase(Trim(TextBox1.Text)), VbStrConv.ProperCase))
    End Sub

    ''' <summary>
    ''' Adds the double-clicked student to the list the hand list is printed for, once.
    ''' </summary>
    Private Sub OgrencilerDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgrencilerDataGridView.CellDoubleClick
        ' e.RowIndex is -1 for a double-click on the column header, which does not name a student.
        If OgrencilerBindingSource.Current Is Nothing OrElse e.RowIndex < 0 Then Exit Sub
        ListeyeEkle(OgrencilerBindingSource.Current)
    End Sub

    ''' <summary>
    ''' Adds every student the search lists to the hand list, each once.
    ''' </summary>
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        ' This walks the binding source, so only the rows of the current search are added.
        For Each Ogrenci As DataRowView In OgrencilerBindingSource
            ListeyeEkle(Ogrenci)
        Next
    End Sub

    ''' <summary>
    ''' Adds the student unless their trimmed number is already in column 0 of DataGridView1. The
    ''' returned 1 is the same in both cases. The column order (number, "Adi Soyadi", class) is what
    ''' both exports read back through Cells(0), Cells(1) and Cells(2).
    ''' </summary>
    Private Function ListeyeEkle(ByVal Ogrenci As DataRowView)
        Dim No As String = Trim(Ogrenci("OgrenciNo").ToString)
        Dim i As Integer
        For i = 0 To DataGridView1.Rows.Count - 1
            If Trim(DataGridView1.Rows(i).Cells(0).Value) = No Then Return 1
        Next
        DataGridView1.Rows.Add(No, Trim(Ogrenci("Adi").ToString) & " " & Trim(Ogrenci("Soyadi").ToString), Trim(Ogrenci("Sinifi").ToString))
        Return 1
    End Function

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        ' Label10 is also set to "0" directly here, as well as through the row-count handler.
        DataGridView1.Rows.Clear()
        Label10.Text = "0"
    End Sub

    Private Sub DataGridView1_RowsChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.RowsAdded, DataGridView1.RowsRemoved
        ' Keeps Label10 showing how many students are on the list.
        Label10.Text = DataGridView1.Rows.Count
    End Sub

    ''' <summary>
    ''' Takes the double-clicked student off the list.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' The guard rejects the header row (-1) and any index beyond the list.
        If e.RowIndex < 0 Or e.RowIndex >= DataGridView1.Rows.Count Then Exit Sub
        DataGridView1.Rows.RemoveAt(e.RowIndex)
    End Sub

    ''' <summary>
    ''' Lays out the drawn title bar, the close button and the footer (with today's date) from the form's size,
    ''' as the sibling forms do.
    ''' </summary>
    Function Giydir()
        ' The pieces are placed from the form width. For a 600-wide form, the middle strip is 455
        ' wide starting at 42, the right piece sits at 497 (directly after it), and the close
        ' button is at 560.
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2 : Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3 : Basligimiz.Top = 3
        ' The footer strip sits 25 units above the form's bottom edge.
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function

    ''' <summary>
    ''' Opens on the week from today, as Form17 (the teachers' hand list) does.
    ''' </summary>
    Private Sub Form23_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        ' Bilgiler is handed to Form14.BaslikCiz when each printed page's heading is drawn.
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        DateTimePicker1.Value = Today.Date
        DateTimePicker2.Value = DateAdd(DateInterval.Day, 7, Today.Date)
        BeklePanel.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the hand lists of the listed students in the print preview (Form14), page by page: each
    ''' student's lessons between the two dates, in the Excel export's columns and options.
    ''' </summary>
    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Lutfen Once Sol Taraftaki Listeden Bir Ogrenci Secin.!", MsgBoxStyle.OkOnly, "Ogrenci Secilmemis")
            Exit Sub
        End If
        ' Only the date parts are compared, so the time a picker carries cannot reject a same-day
        ' range.
        If DateTimePicker1.Value.Date > DateTimePicker2.Value.Date Then
            MsgBox("          Baslangic tarihini, bitis tarihinden daha ileri bir tarih olarak secmissiniz. Lutfen Duzeltiniz.", MsgBoxStyle.OkOnly, "Lutfen Tarih Bilgilerini Duzeltiniz.!")
            Exit Sub
        End If
        ElListesiDoldur()
        ' DataGridView2 stays empty when none of the listed students has a lesson in the range.
        If DataGridView2.Rows.Count = 0 Then
            MsgBox("         Sectiginiz Ogrencilerin, Sectiginiz Tarih Araliginda Hicbir Dersi Yoktur.!", MsgBoxStyle.OkOnly, "Ders Bulunamadi.!")
            Exit Sub
        End If
        ' The page cursor and page number are reset, and this form's page routine is handed over,
        ' before the preview opens. ElListesiSayfasi starts drawing from Form14.SiraTut.
        Form14.SayfaNo = 1
        Form14.SiraTut = 0
        Form14.Sayfalar = AddressOf ElListesiSayfasi
        Form14.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fills DataGridView2 with the 1-1 and group lessons between the two dates of each listed student, in date
    ''' and hour order: date, lesson (with "(1-1)" or the group's name), teacher, student number, hour, student,
    ''' class, topic, room and the student's lesson count.
    ''' </summary>
    Private Function ElListesiDoldur()
        DataGridView2.Rows.Clear()
        Dim Bas As Date = DateTimePicker1.Value.Date
        Dim Bit As Date = DateTimePicker2.Value.Date
        Dim r As DataRow
        For x As Integer = 0 To DataGridView1.Rows.Count - 1
            Dim No As String = Trim(DataGridView1.Rows(x).Cells(0).Value)
            Dim Satirlar As New List(Of Object())
            ' The lessons are loaded into the shared dataset tables for one student at a time and
            ' copied out straight away.
            DerslerTableAdapter1.IkiTarihArasiOgrenciDersleri(Database3DataSet.Dersler, No, Bas, Bit)
            For Each r In Database3DataSet.Dersler.Rows
                ' Each row array holds the date, lesson number, lesson name with its tag, teacher,
                ' hour, topic and room. Group lessons have no room and get "-".
                Satirlar.Add(New Object() {CDate(r("DersTarihi")).Date, CInt(r("DersNo")), Trim(r("DersinAdi").ToString) & " (1-1)", Trim(r("OgretmenAdi").ToString) & " " & Trim(r("OgretmenSoyadi").ToString), Trim(r("DersSaati").ToString), Trim(r("Konu").ToString), Trim(r("DersinSinifi").ToString)})
            Next
            GrupDersTableAdapter.IkiTarihArasiOgrenciDersleri(Database3DataSet.GrupDers, Bas, Bit, No)
            For Each r In Database3DataSet.GrupDers.Rows
                Satirlar.Add(New Object() {CDate(r("Tarih")).Date, CInt(r("DersNo")), Trim(r("DersAdi").ToString) & " (" & Microsoft.VisualBasic.Left(Trim(r("GrupAdi").ToString), 19) & ")", Trim(r("OgretmenAdi").ToString) & " " & Trim(r("OgretmenSoyadi").ToString), Trim(r("Saat").ToString), Trim(r("Konu").ToString), "-"})
            Next
            ' Rows are sorted by date and then by lesson number. For example, (day 3, no 5), (day
            ' 2, no 7), (day 3, no 2) end up ordered as (day 2, 7), (day 3, 2), (day 3, 5).
            Satirlar.Sort(Function(a, b) If(CDate(a(0)) = CDate(b(0)), CInt(a(1)).CompareTo(CInt(b(1))), CDate(a(0)).CompareTo(CDate(b(0)))))
            For Each s As Object() In Satirlar
                ' One student's rows are added together, which lets the page routine detect a
                ' change of student through column 3. Satirlar.Count, the student's total lesson
                ' count, is repeated on each of their rows.
                DataGridView2.Rows.Add(Format(s(0), "Short date"), s(2), s(3), No, s(4), Trim(DataGridView1.Rows(x).Cells(1).Value), Trim(DataGridView1.Rows(x).Cells(2).Value), s(5), s(6), Satirlar.Count)
            Next
        Next
        Return 1
    End Function

    ''' <summary>
    ''' Draws one page of the hand lists from row Form14.SiraTut of DataGridView2 on: each student's name, number
    ''' and class, the lessons (without the teacher with CheckBox1, without fills and frames with CheckBox3) and a
    ''' note of the dates. A student cut by the page's end goes on on the next; with RadioButton1 each student
    ''' starts a page of their own.
    ''' </summary>
    Private Sub ElListesiSayfasi(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim Tarihler As String = DateTimePicker1.Value.ToShortDateString & " - " & DateTimePicker2.Value.ToShortDateString
        Dim Ust As Single = Form14.BaslikCiz(e, Me.Database2DataSet.Bilgiler, False, False, Tarihler & " TARIHLERI ARASI OGRENCI EL LISTESI")
        Dim fnt As New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point, 0)
        ' These are the DataGridView2 columns for date, hour, lesson, topic, teacher and room. The
        ' ratios match the Excel column widths.
        Dim Sutunlar() As Integer = {0, 4, 1, 7, 2, 8}
        Dim Basliklar() As String = {"Ders Tarihi", "Saat", "Dersin Adi", "Konu", "Ogretmen", "Derslik"}
        Dim Oranlar() As Single = {10, 6, 28, 14, 17, 8}
        If CheckBox1.Checked = True Then
            Sutunlar = {0, 4, 1, 7, 8}
            Basliklar = {"Ders Tarihi", "Saat", "Dersin Adi", "Konu", "Derslik"}
            Oranlar = {10, 6, 28, 14, 8}
        End If
        Dim Yazildi As Boolean = False
        ' A new row is started only while at least 100 units remain above the bottom margin. The
        ' loop moves on only as Form14.TabloCiz advances SiraTut and returns the new top.
        While Form14.SiraTut <= DataGridView2.Rows.Count - 1 And Ust + 100 <= e.MarginBounds.Bottom
            Dim Satir As DataGridViewRow = DataGridView2.Rows(Form14.SiraTut)
            ' The name, number and class are drawn only where a student's rows begin. A student
            ' carried over from the previous page continues without repeating them.
            If Form14.SiraTut = 0 OrElse Satir.Cells(3).Value <> DataGridView2.Rows(Form14.SiraTut - 1).Cells(3).Value Then
                ' With RadioButton1, a second student's first row ends the page, so each student
                ' begins on a fresh page.
                If Yazildi = True And RadioButton1.Checked = True Then Exit While
                e.Graphics.DrawString("Adi Soyadi : " & UCase(Satir.Cells(5).Value), fnt, Brushes.Black, e.MarginBounds.Left, Ust)
                e.Graphics.DrawString("Numarasi   : " & Satir.Cells(3).Value, fnt, Brushes.Black, e.MarginBounds.Left, Ust + 16)
                e.Graphics.DrawString("Sinifi     : " & UCase(Satir.Cells(6).Value), fnt, Brushes.Black, e.MarginBounds.Left, Ust + 32)
                Ust = Ust + 52
            End If
            Ust = Form14.TabloCiz(e, DataGridView2, Sutunlar, Basliklar, Oranlar, CheckBox3.Checked, Ust, 3)
            Yazildi = True
            ' The date note is drawn only once the student's last row has been drawn, that is when
            ' the rows run out or the next row has another number.
            If Form14.SiraTut > DataGridView2.Rows.Count - 1 OrElse DataGridView2.Rows(Form14.SiraTut).Cells(3).Value <> Satir.Cells(3).Value Then
                e.Graphics.DrawString("* Bu liste " & Tarihler & " tarihleri arasindaki dersleri gostermektedir.", New Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Point, 0), Brushes.Black, e.MarginBounds.Left, Ust + 2)
                Ust = Ust + 40
            End If
        End While
        ' The preview asks for another page for as long as undrawn rows remain.
        e.HasMorePages = Form14.SiraTut <= DataGridView2.Rows.Count - 1
    End Sub

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' The form is disposed right after closing.
        Close() : Me.Dispose()
    End Sub

End Class
