' Builds two debt reports on this form. The first lists the installment rows that VadesiGecmisler
' returns for today's date and totals them into Label4 and Label5. The second lists students whose
' lesson fees inside the DateTimePicker3 to DateTimePicker4 range exceed what their payments
' cover. Load copies the students into DGVOGR through OgrencilerListesi and then runs
' TaksitTabloToplaBul; clicking Label2 runs DersUcretliListesi, which reads DGVOGR, so the student
' list must exist first. The SortCompare handlers make the unbound grids order numbers and dates
' by value rather than as text.
Imports System.ComponentModel
Partial Public Class Form50
    Inherits System.Windows.Forms.Form

    Friend WithEvents MuhDersOgrenciDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents MuhOgrenciOdemeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents OgrencilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents BilgilerTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TaksitPlanlariTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.TaksitPlanlariTableAdapter
    Friend WithEvents MuhOgrenciOdemeTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciOdemeTableAdapter
    Friend WithEvents MuhDersOgrenciTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgrenciTableAdapter
    Friend WithEvents OgrencilerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgrencilerTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents TaksitPlanlariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Database1DataSet As WindowsApplication1.Database1DataSet
    Friend WithEvents SilinenOgrencilerTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.SilinenOgrencilerTableAdapter
    Friend WithEvents SilinenOgrencilerDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Unbound working list of students: columns 0 to 3 are copied from the Ogrenciler grid and,
    ''' optionally, from SilinenOgrenciler. DersUcretliListesi takes each student's number from
    ''' column 0.
    ''' </summary>
    Friend WithEvents DGVOGR As System.Windows.Forms.DataGridView
    Friend WithEvents GrupDersOgrenciTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgrenciTableAdapter
    Friend WithEvents GrupDersOgrenciDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Scratch ledger rebuilt for each student, with columns 0 to 2 from the lesson rows and column
    ''' 3 filled with the part of the fee that payments cover.
    ''' </summary>
    Friend WithEvents DGVMUH As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Copies the installment grid into TAKSITDGV and writes the row count to Label4 and the sum of
    ''' column 4 to Label5. When CheckBox5 is unchecked, a row is kept only if looking up its column
    ''' 6 value in SilinenOgrenciler returns nothing.
    ''' </summary>
    Function TaksitTabloToplaBul()
        TAKSITDGV.Rows.Clear()
        If TaksitPlanlariDataGridView.Rows.Count = 0 Then
            Label4.Text = "0"
            Label5.Text = "0,00"
        Else
            Dim i As Integer
            Dim sonodenen As Decimal = 0
            ' Unlike the other loops, this one runs to Count - 1, so it treats every row of the
            ' installment grid as data.
            For i = 0 To TaksitPlanlariDataGridView.Rows.Count - 1
                If CheckBox5.Checked = True Then
                    sonodenen = sonodenen + TaksitPlanlariDataGridView.Rows(i).Cells(4).Value
                    TAKSITDGV.Rows.Add(Trim(TaksitPlanlariDataGridView.Rows(i).Cells(0).Value), Trim(TaksitPlanlariDataGridView.Rows(i).Cells(1).Value), Trim(TaksitPlanlariDataGridView.Rows(i).Cells(2).Value), Trim(TaksitPlanlariDataGridView.Rows(i).Cells(3).Value), Trim(TaksitPlanlariDataGridView.Rows(i).Cells(4).Value), Trim(TaksitPlanlariDataGridView.Rows(i).Cells(5).Value))
                Else
                    ' Bul refills Database1DataSet.SilinenOgrenciler with the lookup result, so
                    ' the SilinenOgrenciler grid is read right after it for that row. It also
                    ' leaves the table holding only the last lookup, which is why
                    ' OgrencilerListesi calls Fill again before using it.
                    Me.SilinenOgrencilerTableAdapter.Bul(Me.Database1DataSet.SilinenOgrenciler, Trim(TaksitPlanlariDataGridView.Rows(i).Cells(6).Value))
                    If SilinenOgrencilerDataGridView.Rows.Count = 0 Then
                        sonodenen = sonodenen + TaksitPlanlariDataGridView.Rows(i).Cells(4).Value
                        TAKSITDGV.Rows.Add(Trim(TaksitPlanlariDataGridView.Rows(i).Cells(0).Value), Trim(TaksitPlanlariDataGridView.Rows(i).Cells(1).Value), Trim(TaksitPlanlariDataGridView.Rows(i).Cells(2).Value), Trim(TaksitPlanlariDataGridView.Rows(i).Cells(3).Value), Trim(TaksitPlanlariDataGridView.Rows(i).Cells(4).Value), Trim(TaksitPlanlariDataGridView.Rows(i).Cells(5).Value))
                    End If
                End If
            Next

            ' Counts the rows actually added, which can be fewer than the source rows when some
            ' were filtered out.
            Label4.Text = TAKSITDGV.Rows.Count
            Label5.Text = Format(sonodenen, "#,##0.00")
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Rebuilds DGVOGR from the current students and, when CheckBox1 is checked, appends the rows
    ''' of SilinenOgrenciler after them.
    ''' </summary>
    Function OgrencilerListesi()
        DGVOGR.Rows.Clear()
        ' Reloads the full SilinenOgrenciler table, because TaksitTabloToplaBul may have narrowed
        ' it to a single lookup.
        Me.SilinenOgrencilerTableAdapter.Fill(Me.Database1DataSet.SilinenOgrenciler)
        Dim i, k As Integer
        If OgrencilerDataGridView.Rows.Count > 1 Then
            ' Stops at Count - 2 because this grid's last row is treated as the empty new-row
            ' entry; the SilinenOgrenciler loop below reads every row.
            For i = 0 To OgrencilerDataGridView.Rows.Count - 2
                DGVOGR.Rows.Add(Trim(OgrencilerDataGridView.Rows(i).Cells(0).Value), Trim(OgrencilerDataGridView.Rows(i).Cells(1).Value), Trim(OgrencilerDataGridView.Rows(i).Cells(2).Value), Trim(OgrencilerDataGridView.Rows(i).Cells(3).Value))
            Next
        End If
        If CheckBox1.Checked = True And SilinenOgrencilerDataGridView.Rows.Count > 0 Then
            For i = 0 To SilinenOgrencilerDataGridView.Rows.Count - 1
                DGVOGR.Rows.Add(Trim(SilinenOgrencilerDataGridView.Rows(i).Cells(0).Value), Trim(SilinenOgrencilerDataGridView.Rows(i).Cells(1).Value), Trim(SilinenOgrencilerDataGridView.Rows(i).Cells(2).Value), Trim(SilinenOgrencilerDataGridView.Rows(i).Cells(3).Value))
            Next
        End If
        Return 1
    End Function
    ''' <summary>
    ''' For each student in DGVOGR it totals all their payments and gathers their lessons into
    ''' DGVMUH in date order. It then spends the payment total on the lessons from the earliest
    ''' onward and sums fees and covered amounts for lessons inside the date range. A student is
    ''' listed in DataGridView1 only when the range's fees exceed the covered part.
    ''' </summary>
    Function DersUcretliListesi()
        Dim OGRNO As String = "", Ucret, OgrUcret As Decimal
        Dim i, j, k As Integer, comp1, comp2 As Integer, OgrKol2 As Integer
        Dim KomutOgrNo As String
        Dim OgrenciUcreti, dersucreti, kalanodenec As Decimal
        DataGridView1.Rows.Clear()
        Dim toplamkalan As Decimal = 0
        BeklePanel.Visible = True
        y1.Visible = True
        BeklePanel.Refresh()
        ' One row here means only the new-row entry, so there are no students to process.
        If DGVOGR.Rows.Count = 1 Then
            Label13.Text = "0"
            Label14.Text = "0,00"
            BeklePanel.Visible = False
            Return 1
        End If

        ' The last DGVOGR row is skipped as the new-row entry, matching the Count - 2 loops used
        ' for the other editable grids.
        For i = 0 To DGVOGR.Rows.Count - 2
            KomutOgrNo = Trim(DGVOGR.Rows(i).Cells(0).Value)
            'Mevcut Öğrencinin ödeme toplamı. fakat eksik para yatırmış olabilir puan tablosunda.
            MuhOgrenciOdemeTableAdapter.FillBy(Database3DataSet.MuhOgrenciOdeme, Trim(KomutOgrNo))
            OgrenciUcreti = 0
            If MuhOgrenciOdemeDataGridView.Rows.Count > 1 Then
                For k = 0 To MuhOgrenciOdemeDataGridView.Rows.Count - 2
                    ' Column 2 of each payment row is added up, so OgrenciUcreti is everything
                    ' this student has paid, regardless of dates.
                    OgrenciUcreti = OgrenciUcreti + MuhOgrenciOdemeDataGridView.Rows(k).Cells(2).Value
                Next
            End If

            ' CheckBox2 unchecked loads all lessons. Checked, it loads only rows matching "GELDI"
            ' through GeldiGecmisGelecek and YoklamayaGoreBul, so only those lessons are charged.
            If CheckBox2.Checked = False Then
                Me.MuhDersOgrenciTableAdapter.FillBy(Me.Database3DataSet.MuhDersOgrenci, KomutOgrNo)
                GrupDersOgrenciTableAdapter.OgrenciBul(Me.Database3DataSet.GrupDersOgrenci, Trim(KomutOgrNo))
            Else
                Me.MuhDersOgrenciTableAdapter.GeldiGecmisGelecek(Me.Database3DataSet.MuhDersOgrenci, KomutOgrNo, "GELDI")
                GrupDersOgrenciTableAdapter.YoklamayaGoreBul(Me.Database3DataSet.GrupDersOgrenci, Trim(KomutOgrNo), "GELDI")
            End If
            'Ogrencinin Derslerdeki Ücretleri Gruptan Bakılarak Ayarlanıyor.
            DGVMUH.Rows.Clear()

            ' CheckBox3 adds the rows of the MuhDersOgrenci grid. CheckBox4 below adds the group
            ' rows, with cells taken in the order 2, 0, 1 so they fit the same DGVMUH column
            ' layout.
            If CheckBox3.Checked = True And MuhDersOgrenciDataGridView.Rows.Count > 1 Then
                For k = 0 To MuhDersOgrenciDataGridView.Rows.Count - 2
                    DGVMUH.Rows.Add(Trim(MuhDersOgrenciDataGridView.Rows(k).Cells(0).Value), Trim(MuhDersOgrenciDataGridView.Rows(k).Cells(1).Value), Trim(MuhDersOgrenciDataGridView.Rows(k).Cells(2).Value))
                Next
            End If
            If CheckBox4.Checked = True And GrupDersOgrenciDataGridView.Rows.Count > 0 Then
                For k = 0 To GrupDersOgrenciDataGridView.Rows.Count - 1
                    DGVMUH.Rows.Add(Trim(GrupDersOgrenciDataGridView.Rows(k).Cells(2).Value), Trim(GrupDersOgrenciDataGridView.Rows(k).Cells(0).Value), Trim(GrupDersOgrenciDataGridView.Rows(k).Cells(1).Value))
                Next
            End If
            ' Sorting by column 1 goes through DGVMUH_SortCompare, which compares values as dates,
            ' so the allocation below pays the oldest lessons first.
            DGVMUH.Sort(DGVMUH.Columns(1), ListSortDirection.Ascending)
            'Tarih Sıralamasına göre Dizilmiş Dersleri Göre Örnek YAP.
            kalanodenec = OgrenciUcreti
            If DGVMUH.Rows.Count > 1 Then
                ' Spends the payment total lesson by lesson. Paid 250 against fees of 100, 100 and
                ' 100 gives covered amounts of 100, 100 and 50, leaving 0.
                For k = 0 To DGVMUH.Rows.Count - 2
                    dersucreti = DGVMUH.Rows(k).Cells(2).Value
                    'kalanodenec e göre ödenen ücreti belirle ve ekrana yaz
                    If kalanodenec >= dersucreti Then
                        DGVMUH.Rows(k).Cells(3).Value = dersucreti
                        kalanodenec = kalanodenec - dersucreti
                    Else
                        DGVMUH.Rows(k).Cells(3).Value = kalanodenec
                        kalanodenec = 0
                    End If
                Next

                Dim ODTutar As Decimal = 0, OGTutar As Decimal = 0
                For k = 0 To DGVMUH.Rows.Count - 2
                    ' Both range ends are inclusive (comp1 >= 0 and comp2 <= 0). Allocation ran
                    ' over all lessons, so earlier ones absorb payments first: paid 150, with a
                    ' lesson of 100 before the range and one of 100 inside it, gives ODTutar 100,
                    ' OGTutar 50 and a debt of 50.
                    comp1 = Date.Compare(Format(DGVMUH.Rows(k).Cells(1).Value, "Short date"), Format(DateTimePicker3.Text, "Short date"))
                    comp2 = Date.Compare(Format(DGVMUH.Rows(k).Cells(1).Value, "Short date"), Format(DateTimePicker4.Text, "Short date"))
                    If comp1 >= 0 And comp2 <= 0 Then
                        ODTutar = ODTutar + DGVMUH.Rows(k).Cells(2).Value
                        OGTutar = OGTutar + DGVMUH.Rows(k).Cells(3).Value
                    End If
                Next

                ' Students who are fully covered, or who have no lessons in the range, are left
                ' out of DataGridView1 and of toplamkalan.
                If ODTutar > OGTutar Then
                    DataGridView1.Rows.Add(Trim(DGVOGR.Rows(i).Cells(1).Value), Trim(DGVOGR.Rows(i).Cells(2).Value), Trim(DGVOGR.Rows(i).Cells(3).Value), Format(ODTutar, "#,##0.00"), Format(OGTutar, "#,##0.00"), Format(ODTutar - OGTutar, "#,##0.00"))
                    toplamkalan = toplamkalan + (ODTutar - OGTutar)
                End If
            End If
            ' The divisor is the number of real student rows: with four students Count is 5, so
            ' after the first student the text is %25 and after the last it is %100.
            y1.Text = "%" & Int(((i + 1) * 100) / ((DGVOGR.Rows.Count) - 1))
            ' Refresh repaints the panel during the long loop, which gives the UI thread no other
            ' chance to paint.
            BeklePanel.Refresh()
        Next
        BeklePanel.Visible = False

        ' Shows the number of indebted students and their total outstanding amount, then labels
        ' the report with the date range used.
        Label13.Text = DataGridView1.Rows.Count
        Label14.Text = Format(toplamkalan, "#,##0.00")
        Label8.Text = Format(DateTimePicker3.Text, "Short date") & " - " & Format(DateTimePicker4.Text, "Short date") & " Tarihleri Arasi Derslere Ait Borcu Olan Ogrenciler"
        Return 1
    End Function


    ''' <summary>
    ''' Sets the filter defaults, loads data, builds the student list and the overdue installment
    ''' list, then styles the grids.
    ''' </summary>
    Private Sub Form50_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo

        RadioButton2.Checked = True
        ' If these assignments change a box's state, CheckedChanged fires; CheckBox1's handler
        ' rebuilds DGVOGR before Ogrenciler is filled, and the OgrencilerListesi call below
        ' rebuilds it again.
        CheckBox1.Checked = True
        CheckBox2.Checked = False
        CheckBox3.Checked = True
        CheckBox4.Checked = True
        CheckBox5.Checked = True

        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Me.OgrencilerTableAdapter.Fill(Database3DataSet.Ogrenciler)
        ' Must follow the Ogrenciler Fill, since OgrencilerListesi copies from the Ogrenciler
        ' grid.
        OgrencilerListesi()

        ' Loads installments by today's short-date string and sorts on column 3.
        ' TaksitTabloToplaBul then copies rows in that sorted order.
        Me.TaksitPlanlariTableAdapter.VadesiGecmisler(Me.Database3DataSet.TaksitPlanlari, Format(Today.Date, "Short date"))
        TaksitPlanlariDataGridView.Sort(TaksitPlanlariDataGridView.Columns(3), ListSortDirection.Ascending)

        Label13.Text = "0"
        Label14.Text = "0,00"
        Label7.Text = Format(Today.Date, "Short date") & " Tarihi Itibariyle Vadesi Gecmis Taksitlerin Dokumu"
        TaksitTabloToplaBul()
        Label8.Text = ""
        BeklePanel.Visible = False

        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        TAKSITDGV.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        TAKSITDGV.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        ' Moving each label into its picture box makes its Left and Top relative to that box,
        ' placing it at the box's top-left corner.
        Label19.Parent = PictureBox18
        Label19.Left = 0
        Label19.Top = 0
        Label16.Parent = PictureBox6
        Label16.Left = 0
        Label16.Top = 0

    End Sub
    ''' <summary>
    ''' Draws a two-pixel gray frame. The -1 and -3 sizes keep the right and bottom edges on the
    ''' form, because DrawRectangle covers width + 1 pixels.
    ''' </summary>
    Private Sub Form50_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub


    ''' <summary>
    ''' The label hover handlers all follow one pattern: a blue tint on enter and the light gray 242
    ''' tone on leave.
    ''' </summary>
    Private Sub Label2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseEnter
        Label2.BackColor = Color.FromArgb(193, 208, 227)

    End Sub
    Private Sub Label2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        Label2.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label17_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.MouseEnter
        Label17.BackColor = Color.FromArgb(193, 208, 227)

    End Sub
    Private Sub Label17_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.MouseLeave
        Label17.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label18_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label18.MouseEnter
        Label18.BackColor = Color.FromArgb(193, 208, 227)

    End Sub
    Private Sub Label18_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label18.MouseLeave
        Label18.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label20_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label20.MouseEnter
        Label20.BackColor = Color.FromArgb(193, 208, 227)

    End Sub
    Private Sub Label20_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label20.MouseLeave
        Label20.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label21_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.MouseEnter
        Label21.BackColor = Color.FromArgb(193, 208, 227)

    End Sub
    Private Sub Label21_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label21.MouseLeave
        Label21.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DersUcretliListesi()
    End Sub
    ''' <summary>
    ''' Exits when the first value is not numeric and the handler never marks the event handled, so
    ''' the grid falls back to its default text comparison. Numeric values compare by value, so 9
    ''' sorts before 10 instead of after it as text would.
    ''' </summary>
    Private Sub DataGridView1_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare

        If Not IsNumeric(e.CellValue1) Then Exit Sub

        ' If the second value cannot be converted, the exception is swallowed and Handled stays
        ' False, so that pair is compared as text.
        Try
            Dim cellValue1 As Decimal = CDec(e.CellValue1)
            Dim cellValue2 As Decimal = CDec(e.CellValue2)
            If cellValue1 = cellValue2 Then
                e.SortResult = 0
            ElseIf cellValue2 > cellValue1 Then
                e.SortResult = -1
            Else
                e.SortResult = 1
            End If

            e.Handled = True

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Compares numbers by value, then dates by value. When a value passes both tests, the date
    ''' comparison runs second and its result is the one that stands.
    ''' </summary>
    Private Sub DGVMUH_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DGVMUH.SortCompare
        If IsNumeric(e.CellValue1) Then
            Try
                Dim cellValue1 As Decimal = CDec(e.CellValue1)
                Dim cellValue2 As Decimal = CDec(e.CellValue2)
                If cellValue1 = cellValue2 Then
                    e.SortResult = 0
                ElseIf cellValue2 > cellValue1 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try

        End If
        If IsDate(e.CellValue1) Then
            Try
                Dim cellValue1 As Date = CDate(e.CellValue1)
                Dim cellValue2 As Date = CDate(e.CellValue2)
                If cellValue1 = cellValue2 Then
                    e.SortResult = 0
                ElseIf cellValue2 > cellValue1 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If


    End Sub
    ''' <summary>
    ''' Uses the same numeric-then-date comparison as DGVMUH, so installment amounts and due dates
    ''' in TAKSITDGV sort by value.
    ''' </summary>
    Private Sub TAKSITDGV_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles TAKSITDGV.SortCompare
        If IsNumeric(e.CellValue1) Then
            Try
                Dim cellValue1 As Decimal = CDec(e.CellValue1)
                Dim cellValue2 As Decimal = CDec(e.CellValue2)
                If cellValue1 = cellValue2 Then
                    e.SortResult = 0
                ElseIf cellValue2 > cellValue1 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try

        End If
        If IsDate(e.CellValue1) Then
            Try
                Dim cellValue1 As Date = CDate(e.CellValue1)
                Dim cellValue2 As Date = CDate(e.CellValue2)
                If cellValue1 = cellValue2 Then
                    e.SortResult = 0
                ElseIf cellValue2 > cellValue1 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds only DGVOGR; DataGridView1 keeps its old results until Label2 is clicked again.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        OgrencilerListesi()
    End Sub

    ''' <summary>
    ''' Label2 acts as the button that recomputes the debt list from the current DGVOGR, filter
    ''' boxes and date range.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        DersUcretliListesi()
    End Sub
End Class
