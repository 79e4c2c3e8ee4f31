Partial Public Class Form75
    Inherits System.Windows.Forms.Form

    Public SecilenMiktar As Integer
    ''' <summary>
    ''' Gate for CheckBox7_CheckedChanged. It stays False until the end of Form75_Load, so the
    ''' Temizle call during load cannot start the bulk select logic. It is briefly set to False
    ''' whenever the code itself changes CheckBox7.
    ''' </summary>
    Public IslemYap As Boolean

    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents DataGridView5 As System.Windows.Forms.DataGridView
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    ''' <summary>
    ''' TariheGoreOgrenciBul reads the day's single and group lessons from these two grids after
    ''' refreshing the dataset tables, copying fixed cell positions out of them.
    ''' </summary>
    Friend WithEvents GrupDersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DerslerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView4 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Label25_Click reads phone numbers from these boxes right after each MuhOgrenciDetay FillBy,
    ''' so the boxes must show the row just loaded.
    ''' </summary>
    Friend WithEvents VeliCepTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OgrenciCepTextBox As System.Windows.Forms.TextBox


    ''' <summary>
    ''' Rebuilds DataGridView4 (single lessons), DataGridView5 (group lessons) and DataGridView6
    ''' (both) for the picked day. When TabloDoldur is True it also fills DataGridView2 with one row
    ''' per distinct value in column 1. It returns 1 on every path.
    ''' </summary>
    Function TariheGoreOgrenciBul(ByVal TabloDoldur As Boolean)
        Label18.Visible = False
        ' The same date is passed as both bounds, so each query covers only the picked day.
        DerslerTableAdapter.IkiTarihArasiTumDersler(Database3DataSet.Dersler, DateTimePicker1.Text, DateTimePicker1.Text)
        GrupDersTableAdapter.IkiTarihArasiTumDersler(Database3DataSet.GrupDers, Format(DateTimePicker1.Text, "Short Date"), Format(DateTimePicker1.Text, "Short Date"))

        DataGridView4.Rows.Clear()
        DataGridView5.Rows.Clear()
        DataGridView6.Rows.Clear()

        Dim SondanAlinacakSatir As Long
        Dim SondanAlinacakSutun As Long

        Dim PotansiyelOgrenciAdi As String
        Dim EziciOgrenci As Boolean

        ' The Dersler loop stops at Count-2, so its last grid row is never copied. The GrupDers
        ' loop below copies every row.
        If DerslerDataGridView.Rows.Count > 1 Then
            For SondanAlinacakSatir = 0 To (DerslerDataGridView.Rows.Count - 2)
                DataGridView4.Rows.Add("*", DerslerDataGridView.Rows(SondanAlinacakSatir).Cells(1).Value, "*", DerslerDataGridView.Rows(SondanAlinacakSatir).Cells(3).Value, DerslerDataGridView.Rows(SondanAlinacakSatir).Cells(4).Value, "*", "*", "*", "*", DerslerDataGridView.Rows(SondanAlinacakSatir).Cells(9).Value, DerslerDataGridView.Rows(SondanAlinacakSatir).Cells(10).Value, "*", DerslerDataGridView.Rows(SondanAlinacakSatir).Cells(12).Value, DerslerDataGridView.Rows(SondanAlinacakSatir).Cells(13).Value)
                ' The combined grid gets the same values as DataGridView4, with "(1-1)" appended
                ' to the last column.
                DataGridView6.Rows.Add("*", DerslerDataGridView.Rows(SondanAlinacakSatir).Cells(1).Value, "*", DerslerDataGridView.Rows(SondanAlinacakSatir).Cells(3).Value, DerslerDataGridView.Rows(SondanAlinacakSatir).Cells(4).Value, "*", "*", "*", "*", DerslerDataGridView.Rows(SondanAlinacakSatir).Cells(9).Value, DerslerDataGridView.Rows(SondanAlinacakSatir).Cells(10).Value, "*", DerslerDataGridView.Rows(SondanAlinacakSatir).Cells(12).Value, DerslerDataGridView.Rows(SondanAlinacakSatir).Cells(13).Value & "(1-1)")

            Next
        End If

        If GrupDersDataGridView.Rows.Count > 0 Then
            ' With CheckBox2 ticked, the trimmed value of GrupDers cell 11 is appended in
            ' parentheses to the last column of both group grids.
            If CheckBox2.Checked = True Then
                For SondanAlinacakSatir = 0 To (GrupDersDataGridView.Rows.Count - 1)
                    DataGridView5.Rows.Add("*", GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(5).Value, "*", GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(6).Value, GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(7).Value, "*", "*", "*", "*", GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(2).Value, "*", "*", GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(14).Value, GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(4).Value & "(" & Trim(GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(11).Value) & ")")
                    DataGridView6.Rows.Add("*", GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(5).Value, "*", GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(6).Value, GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(7).Value, "*", "*", "*", "*", GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(2).Value, "*", "*", GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(14).Value, GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(4).Value & "(" & Trim(GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(11).Value) & ")")
                Next
            Else
                For SondanAlinacakSatir = 0 To (GrupDersDataGridView.Rows.Count - 1)
                    DataGridView5.Rows.Add("*", GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(5).Value, "*", GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(6).Value, GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(7).Value, "*", "*", "*", "*", GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(2).Value, "*", "*", GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(14).Value, GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(4).Value)
                    DataGridView6.Rows.Add("*", GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(5).Value, "*", GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(6).Value, GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(7).Value, "*", "*", "*", "*", GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(2).Value, "*", "*", GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(14).Value, GrupDersDataGridView.Rows(SondanAlinacakSatir).Cells(4).Value)
                Next
            End If
        End If
        ' Column 9 holds Dersler cell 9 or GrupDers cell 2, so sorting on it orders single and
        ' group lessons together.
        DataGridView4.Sort(DataGridView4.Columns(9), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView5.Sort(DataGridView5.Columns(9), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView6.Sort(DataGridView6.Columns(9), System.ComponentModel.ListSortDirection.Ascending)
        If TabloDoldur = True Then
            ' A count of 1 is treated as an empty day. Label18 is shown and DataGridView2 is
            ' resized, then the method returns early without adding any rows.
            If DataGridView6.Rows.Count = 1 Then
                Label18.Visible = True
                DataGridView2.Width = 498
                DataGridView2.Height = 157
                Return 1
            End If

            ' A row is added only when no later row, up to Count-2, repeats its column 1 value, so
            ' the last occurrence of each value is kept. For example, rows A, B, A followed by a
            ' final row give B, then A.
            For SondanAlinacakSatir = 0 To DataGridView6.Rows.Count - 2
                PotansiyelOgrenciAdi = DataGridView6.Rows(SondanAlinacakSatir).Cells(1).Value
                EziciOgrenci = False
                For SondanAlinacakSutun = SondanAlinacakSatir + 1 To DataGridView6.Rows.Count - 2
                    If DataGridView6.Rows(SondanAlinacakSutun).Cells(1).Value = PotansiyelOgrenciAdi Then
                        EziciOgrenci = True
                    End If
                Next
                If EziciOgrenci = False Then
                    ' New rows start unticked. Column 4 gets column 10 of DataGridView6, which
                    ' holds "*" for group lessons.
                    DataGridView2.Rows.Add(False, DataGridView6.Rows(SondanAlinacakSatir).Cells(1).Value, DataGridView6.Rows(SondanAlinacakSatir).Cells(3).Value, DataGridView6.Rows(SondanAlinacakSatir).Cells(4).Value, DataGridView6.Rows(SondanAlinacakSatir).Cells(10).Value)
                End If
            Next

            DataGridView2.Sort(DataGridView2.Columns(4), System.ComponentModel.ListSortDirection.Ascending)
            OgrencilerTablosuBoyut()

        End If
        Return 1
    End Function
    ''' <summary>
    ''' Full reset after a date change or at load. It empties the selection grid, the message grid
    ''' and the source list, rebuilds the source list, and sets the counter, Label20 and CheckBox7
    ''' back to their start state.
    ''' </summary>
    Function Temizle()
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        SilinecekTabloBoyut()
        MesajTabloBoyut()
        TariheGoreOgrenciBul(True)
        Label20.Text = "0"
        ' If CheckBox7 was ticked, this raises its CheckedChanged handler. That handler finds
        ' every DataGridView2 row unticked and no selection, so nothing is lost.
        CheckBox7.Checked = False
        SecilenMiktar = 0
        Return 1
    End Function

    ''' <summary>
    ''' Loads the lookup tables, styles the form, picks the parent-phone option (RadioButton2) and
    ''' today's date, then builds the lists through Temizle. IslemYap is only set to True
    ''' afterwards.
    ''' </summary>
    Private Sub Form75_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Sms_Gonderen_AdlariTableAdapter.Fill(Database1DataSet.Sms_Gonderen_Adlari)
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Me.DerslerTableAdapter.Fill(Me.Database3DataSet.Dersler)

        Panel5.Visible = False
        Giydir()
        Icon = My.Resources.MLogo
        RadioButton2.Checked = True
        ' Setting the date can raise DateTimePicker1_ValueChanged, which runs Temizle once more
        ' before the explicit call below.
        DateTimePicker1.Text = Today.Date

        Temizle()

        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(&HE8, &HE8, &HE8)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(&HF2, &HF2, &HF2)
        DataGridView2.RowsDefaultCellStyle.BackColor = Color.FromArgb(&HE8, &HE8, &HE8)
        DataGridView2.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(&HF2, &HF2, &HF2)
        DataGridView3.RowsDefaultCellStyle.BackColor = Color.FromArgb(&HE8, &HE8, &HE8)
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(&HF2, &HF2, &HF2)

        IslemYap = True

        ' Each label is moved into its PictureBox and placed at the box's top-left corner, so it
        ' is drawn over the image.
        Label91.Parent = PictureBox35
        Label91.Left = 0
        Label91.Top = 0

        Label113.Parent = PictureBox21
        Label113.Left = 0
        Label113.Top = 0

        Label1.Parent = PictureBox18
        Label1.Left = 0
        Label1.Top = 0

        Label2.Parent = PictureBox12
        Label2.Left = 0
        Label2.Top = 0

    End Sub

    ''' <summary>
    ''' Draws two gray outlines one pixel apart as a two-pixel border. Widths reduced by 1 and 3
    ''' keep the right and bottom edges inside the form, because DrawRectangle includes the pixel at
    ''' x plus width.
    ''' </summary>
    Private Sub Form75_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' Hover highlight for the clickable labels; MouseLeave restores the light gray background.
    ''' </summary>
    Private Sub Label11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label25_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label25.MouseEnter
        Label25.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label25_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label25.MouseLeave
        Label25.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Selection is cleared on every change, so the colours set by the tick logic are the only row
    ''' highlight in these grids.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        DataGridView1.ClearSelection()
    End Sub

    Private Sub DataGridView2_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.SelectionChanged
        DataGridView2.ClearSelection()
    End Sub

    Private Sub DataGridView3_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView3.SelectionChanged
        DataGridView3.ClearSelection()
    End Sub

    ''' <summary>
    ''' Label5 and Label6 are visible only while the date picker has focus.
    ''' </summary>
    Private Sub DateTimePicker1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.GotFocus
        DateTimePicker1.CalendarTitleBackColor = Color.PaleGoldenrod
        Label5.Visible = True
        Label6.Visible = True
    End Sub

    Private Sub DateTimePicker1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.LostFocus
        DateTimePicker1.CalendarTitleBackColor = Color.White
        Label5.Visible = False
        Label6.Visible = False
    End Sub

    ''' <summary>
    ''' Any date change discards all selections and messages and rebuilds the lists for the new day.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Temizle()
    End Sub

    ''' <summary>
    ''' A change of recipient option leaves the built messages and their total out of date, so both
    ''' are cleared. Changing the option usually raises this on both the old and the new button, and
    ''' clearing twice is harmless.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        DataGridView3.Rows.Clear()
        Label20.Text = "0"
        MesajTabloBoyut()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        DataGridView3.Rows.Clear()
        Label20.Text = "0"
        MesajTabloBoyut()
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        DataGridView3.Rows.Clear()
        Label20.Text = "0"
        MesajTabloBoyut()
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        DataGridView3.Rows.Clear()
        Label20.Text = "0"
        MesajTabloBoyut()
    End Sub

    ''' <summary>
    ''' Ticks or unticks every row of DataGridView2. It does nothing on an empty list, or while
    ''' IslemYap is False during the code's own changes to CheckBox7.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If DataGridView2.Rows.Count = 0 Then Exit Sub
        If IslemYap = True Then
            ' DataGridView1 is emptied first, so ticking all rebuilds it with exactly one entry
            ' per row and unticking all leaves it empty.
            DataGridView1.Rows.Clear()
            DataGridView3.Rows.Clear()
            Label20.Text = "0"

            Dim SondanAlinacakSatir As Integer
            If CheckBox7.Checked = True Then
                For SondanAlinacakSatir = 0 To DataGridView2.Rows.Count - 1
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(0).Value = True
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(0).Style.BackColor = SecAnaRenk
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(1).Style.BackColor = SecAltRenk
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(2).Style.BackColor = SecAltRenk
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(3).Style.BackColor = SecAltRenk
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(4).Style.BackColor = SecAltRenk
                    ' DataGridView1 receives trimmed copies of columns 1 to 4, so its column 3
                    ' holds DataGridView2's column 4.
                    DataGridView1.Rows.Add(Trim(CType(DataGridView2.Rows(SondanAlinacakSatir).Cells(1).Value, String)), Trim(CType(DataGridView2.Rows(SondanAlinacakSatir).Cells(2).Value, String)), Trim(CType(DataGridView2.Rows(SondanAlinacakSatir).Cells(3).Value, String)), Trim(CType(DataGridView2.Rows(SondanAlinacakSatir).Cells(4).Value, String)))
                Next
                SecilenMiktar = DataGridView2.Rows.Count
                SilinecekTabloBoyut()
            Else
                For SondanAlinacakSatir = 0 To DataGridView2.Rows.Count - 1
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(0).Value = False
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(0).Style.BackColor = Color.Empty
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(1).Style.BackColor = Color.Empty
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(2).Style.BackColor = Color.Empty
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(3).Style.BackColor = Color.Empty
                    DataGridView2.Rows(SondanAlinacakSatir).Cells(4).Style.BackColor = Color.Empty
                Next
                SecilenMiktar = 0
                SilinecekTabloBoyut()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles the current row of DataGridView2. Ticking appends the row to DataGridView1;
    ''' unticking calls DGVSIL. Either way the old messages are cleared, and CheckBox7 is kept in
    ''' step with whether every row is ticked.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        DataGridView3.Rows.Clear()
        Label20.Text = "0"

        ' The row used is CurrentRow, not e.RowIndex. Column 0 always holds a Boolean, because
        ' rows are added with False.
        If DataGridView2.CurrentRow.Cells(0).Value = True Then
            DataGridView2.CurrentRow.Cells(0).Value = False
            DataGridView2.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            DataGridView2.CurrentRow.Cells(4).Style.BackColor = Color.Empty
            SecilenMiktar = SecilenMiktar - 1
            DGVSIL()
            SilinecekTabloBoyut()
        Else
            DataGridView2.CurrentRow.Cells(0).Value = True
            DataGridView2.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView2.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            DataGridView2.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            DataGridView2.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            DataGridView2.CurrentRow.Cells(4).Style.BackColor = SecAltRenk
            SecilenMiktar = SecilenMiktar + 1
            DataGridView1.Rows.Add(Trim(CType(DataGridView2.CurrentRow.Cells(1).Value, String)), Trim(CType(DataGridView2.CurrentRow.Cells(2).Value, String)), Trim(CType(DataGridView2.CurrentRow.Cells(3).Value, String)), Trim(CType(DataGridView2.CurrentRow.Cells(4).Value, String)))
            SilinecekTabloBoyut()
        End If
        DataGridView2.CurrentCell.Selected = False
        ' With IslemYap False, setting CheckBox7 only changes its display. For example, ticking
        ' the third of three rows makes SecilenMiktar 3, equal to the row count, so CheckBox7
        ' shows ticked without DataGridView1 being rebuilt.
        If DataGridView2.Rows.Count = SecilenMiktar Then
            IslemYap = False
            CheckBox7.Checked = True
            IslemYap = True
        Else
            IslemYap = False
            CheckBox7.Checked = False
            IslemYap = True
        End If
    End Sub

    ''' <summary>
    ''' Numeric comparison for DataGridView3. "10" and "9" compare as 10 &gt; 9 (result 1), whereas
    ''' text order would put "10" first.
    ''' </summary>
    Private Sub DataGridView3_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView3.SortCompare
        ' Non-numeric first values fall through to the grid's default text comparison.
        If Not IsNumeric(e.CellValue1) Then Exit Sub
        ' If the second value cannot be converted, the exception is caught and e.Handled stays
        ' False, so the default comparison is used for that pair.
        Try
            Dim A As Decimal = CType(e.CellValue1, Decimal)
            Dim B As Decimal = CType(e.CellValue2, Decimal)

            If A = B Then
                e.SortResult = 0
            ElseIf A > B Then
                e.SortResult = 1
            Else
                e.SortResult = -1
            End If
            e.Handled = True
        Catch ex As Exception
            ' hata oldu
        End Try
    End Sub

    ''' <summary>
    ''' Builds one message row per selected student and totals the values returned by KontorBul in
    ''' Label20. Students with no number are collected in Form78, which is shown at the end.
    ''' </summary>
    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        ' Sms Gönderecek Ögrencilerin Cep Telefonu Belirleniyor

        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Sms Gondermek Icin Hicbir Ogrenci Secmediniz. Oncelikle Sol Taraftaki Tabloda Yer Alan Ogrencilerden Sms Gondermek Istediginiz Ogrencinin Uzerine Tiklayarak, Sag Taraftaki Tabloya Aktarilmasini Saglayiniz.", MsgBoxStyle.OkOnly, "Ogrenci Secilmedi")
            Exit Sub
        End If

        DataGridView3.Rows.Clear()
        Label20.Text = "0"
        ' Refreshes DataGridView4 to 6 for the current date without rebuilding DataGridView2 or
        ' touching the current selection.
        TariheGoreOgrenciBul(False)
        Dim BosCepOlanOgrenciVarmi As Boolean = False
        Dim SondanAlinacakSatir As Integer
        Dim Mesaj As String
        Dim SmsTuru As Integer
        Dim CepNumarasi As String
        Dim ToplamKontor As Integer = 0
        CepNumarasi = ""

        For SondanAlinacakSatir = 0 To DataGridView1.Rows.Count - 1
            MuhOgrenciDetayTableAdapter.FillBy(Database3DataSet.MuhOgrenciDetay, DataGridView1.Rows(SondanAlinacakSatir).Cells(0).Value)
            ' RadioButton1 and RadioButton3 use the student's number; every other option uses the
            ' parent's number.
            If RadioButton1.Checked Or RadioButton3.Checked Then
                CepNumarasi = Trim(OgrenciCepTextBox.Text)
            Else
                CepNumarasi = Trim(VeliCepTextBox.Text)
            End If
            ' A blank number skips building the message and adds nothing to the total. The name is
            ' added to Form78's list instead, which this method never clears.
            If CepNumarasi <> "" Then
                Mesaj = MesajOlustur(SondanAlinacakSatir)
                SmsTuru = KontorBul(Mesaj)
                DataGridView3.Rows.Add(DataGridView1.Rows(SondanAlinacakSatir).Cells(3).Value, DataGridView1.Rows(SondanAlinacakSatir).Cells(1).Value & " " & DataGridView1.Rows(SondanAlinacakSatir).Cells(2).Value, CepNumarasi, Trim(Mesaj), SmsTuru)
                ' Worked example: three students whose messages give 1, 2 and 1 make Label20 show
                ' 4.
                ToplamKontor = ToplamKontor + SmsTuru
            Else
                BosCepOlanOgrenciVarmi = True
                Form78.DataGridView1.Rows.Add(DataGridView1.Rows(SondanAlinacakSatir).Cells(1).Value & " " & DataGridView1.Rows(SondanAlinacakSatir).Cells(2).Value)
            End If
        Next

        MesajTabloBoyut()
        Label20.Text = ToplamKontor
        If BosCepOlanOgrenciVarmi = True Then
            Form78.ShowDialog()
        End If
    End Sub
End Class
