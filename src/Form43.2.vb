' For one student and the date range picked on Form42, AyarlaraGoreBul loads one-to-one and group
' lessons, counts them per lesson name, and copies every lesson into a temporary table. Per-name
' counts are built first in DataGridView1 and DataGridView3, then merged into DataGridView5, using
' Varmi to look up names. Form load reads all lessons before today to build the institution-wide
' total sentence and to set the preview and combo defaults. Radio buttons, check boxes and date
' pickers on Form42 control the sort order, page orientation and date range.
Imports System.Drawing.Printing
Imports System.Data.SqlServerCe
Imports System.Drawing.Drawing2D
Partial Public Class Form43
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the index of the last DataGridView5 row whose first cell matches BransAdi after
    ''' trimming, because the loop never exits early. Returns -100 when nothing matches or the grid
    ''' is empty.
    ''' </summary>
    Function Varmi(ByVal BransAdi As String) As Integer
        Varmi = -100
        Dim i As Integer

        If DataGridView5.Rows.Count > 0 Then
            For i = 0 To DataGridView5.Rows.Count - 1
                If Trim(BransAdi) = Trim(DataGridView5.Rows(i).Cells(0).Value) Then Varmi = i
            Next
        End If
    End Function

    ''' <summary>
    ''' Returns False without touching the count grids or the temporary table when the student has
    ''' no lessons of either kind in the range. Otherwise it rebuilds DataGridView1, DataGridView3,
    ''' DataGridView5 and the temporary table and returns True.
    ''' </summary>
    Function AyarlaraGoreBul(ByVal OgrencininNumarasi As String) As Boolean
        Dim Sayac As Integer = 0
        Dim i, sira As Integer
        Dim simdikiders As String

        i = 0


        GrupDersTableAdapter.IkiTarihArasiOgrenciDersleri(Database3DataSet.GrupDers, Format(Form42.DateTimePicker1.Text, "Short date"), Format(Form42.DateTimePicker2.Text, "Short date"), Trim(OgrencininNumarasi))
        DerslerTableAdapter.IkiTarihArasiOgrenciDersleri(Database3DataSet.Dersler, Trim(OgrencininNumarasi), Format(Form42.DateTimePicker1.Text, "Short date"), Format(Form42.DateTimePicker2.Text, "Short date"))

        If DerslerDataGridView.Rows.Count = 0 And GrupDersDataGridView.Rows.Count = 0 Then Return False

        'birebir
        '--------------------------------------

        DataGridView1.Rows.Clear()
        ' Sorting by column 2 puts equal lesson names next to each other, so each run is counted
        ' once. For example, A, B, A sorts to A, A, B; the loop adds (A,2) when B appears, and the
        ' add after the loop writes (B,1).
        If DerslerDataGridView.Rows.Count > 0 Then
            DerslerDataGridView.Sort(DerslerDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
            simdikiders = Trim(DerslerDataGridView.Rows(0).Cells(2).Value)
            For i = 0 To DerslerDataGridView.Rows.Count - 1

                If Trim(DerslerDataGridView.Rows(i).Cells(2).Value) <> Trim(simdikiders) Then
                    DataGridView1.Rows.Add(simdikiders, Sayac)
                    simdikiders = Trim(DerslerDataGridView.Rows(i).Cells(2).Value)
                    Sayac = 0
                End If
                Sayac = Sayac + 1
            Next
            DataGridView1.Rows.Add(simdikiders, Sayac)
        End If



        'grup
        '--------------------------------------
        Sayac = 0

        DataGridView3.Rows.Clear()
        ' Same run counting as the one-to-one block, keyed on column 4. Sayac was reset just above
        ' because it still held the last one-to-one count.
        If GrupDersDataGridView.Rows.Count > 0 Then
            GrupDersDataGridView.Sort(GrupDersDataGridView.Columns(4), System.ComponentModel.ListSortDirection.Ascending)
            simdikiders = Trim(GrupDersDataGridView.Rows(0).Cells(4).Value)
            For i = 0 To GrupDersDataGridView.Rows.Count - 1

                If Trim(GrupDersDataGridView.Rows(i).Cells(4).Value) <> Trim(simdikiders) Then
                    DataGridView3.Rows.Add(simdikiders, Sayac)
                    simdikiders = Trim(GrupDersDataGridView.Rows(i).Cells(4).Value)
                    Sayac = 0
                End If
                Sayac = Sayac + 1
            Next
            DataGridView3.Rows.Add(simdikiders, Sayac)
        End If


        DataGridView5.Rows.Clear()

        ' Each one-to-one name gets a row of (name, one-to-one count, "0"). Group counts are then
        ' either written into column 2 of the matching row or added as a new row (name, "0", group
        ' count). For example, one-to-one Math 3 plus group Math 2 and Art 1 gives (Math,3,2) and
        ' (Art,0,1).
        If DataGridView1.Rows.Count > 0 Then
            For i = 0 To DataGridView1.Rows.Count - 1
                DataGridView5.Rows.Add(DataGridView1.Rows(i).Cells(0).Value, DataGridView1.Rows(i).Cells(1).Value, "0")
            Next
        End If

        If DataGridView3.Rows.Count > 0 Then

            For i = 0 To DataGridView3.Rows.Count - 1

                sira = Varmi(Trim(DataGridView3.Rows(i).Cells(0).Value))
                If sira > -100 Then
                    DataGridView5.Rows.Item(sira).Cells(2).Value = DataGridView3.Rows(i).Cells(1).Value
                Else
                    DataGridView5.Rows.Add(Trim(DataGridView3.Rows(i).Cells(0).Value), "0", DataGridView3.Rows(i).Cells(1).Value)
                End If

            Next
        End If


        ' RadioButton1 orders both sources by date and then time. RadioButton2 puts the
        ' lesson-name column ahead of the date and time.
        If Form42.RadioButton1.Checked = True Then

            DerslerBindingSource.Sort = "DersTarihi, DersSaati"
            GrupDersBindingSource.Sort = "Tarih, Saat"
        End If
        If Form42.RadioButton2.Checked = True Then
            DerslerBindingSource.Sort = "DersinAdi, DersTarihi, DersSaati"
            GrupDersBindingSource.Sort = "DersAdi, Tarih, Saat"
        End If

        ' Re-reads the same student and range after the sort is chosen, so the rows copied below
        ' follow that order.
        GrupDersTableAdapter.IkiTarihArasiOgrenciDersleri(Database3DataSet.GrupDers, Format(Form42.DateTimePicker1.Text, "Short date"), Format(Form42.DateTimePicker2.Text, "Short date"), Trim(OgrencininNumarasi))
        DerslerTableAdapter.IkiTarihArasiOgrenciDersleri(Database3DataSet.Dersler, Trim(OgrencininNumarasi), Format(Form42.DateTimePicker1.Text, "Short date"), Format(Form42.DateTimePicker2.Text, "Short date"))


        ' The temporary table is emptied first, so each call holds only this student's lessons.
        GrupBirebirGeciciDersTableAdapter.HerseyiSil()


        If DerslerDataGridView.Rows.Count > 0 Then
            For i = 0 To DerslerDataGridView.Rows.Count - 1
                ' Columns are mapped by position; the lesson name from column 2 gets "(1-1)"
                ' appended so one-to-one rows stay distinguishable after merging.
                GrupBirebirGeciciDersTableAdapter.Insert(Trim(DerslerDataGridView.Rows(i).Cells(0).Value), Trim(DerslerDataGridView.Rows(i).Cells(1).Value), " ", Trim(DerslerDataGridView.Rows(i).Cells(3).Value), Trim(DerslerDataGridView.Rows(i).Cells(4).Value), Trim(DerslerDataGridView.Rows(i).Cells(5).Value), Trim(DerslerDataGridView.Rows(i).Cells(6).Value), "", "", "", "", Trim(DerslerDataGridView.Rows(i).Cells(2).Value) + "(1-1)")
            Next

        End If


        If GrupDersDataGridView.Rows.Count > 0 Then

            For i = 0 To GrupDersDataGridView.Rows.Count - 1

                ' Group rows take their fields from different positions (1, 2, 13, 9, 10, 14), and
                ' the name from column 4 gets "(Grp)" appended.
                GrupBirebirGeciciDersTableAdapter.Insert(Trim(GrupDersDataGridView.Rows(i).Cells(1).Value), Trim(GrupDersDataGridView.Rows(i).Cells(2).Value), " ", Trim(GrupDersDataGridView.Rows(i).Cells(13).Value), Trim(GrupDersDataGridView.Rows(i).Cells(9).Value), Trim(GrupDersDataGridView.Rows(i).Cells(10).Value), Trim(GrupDersDataGridView.Rows(i).Cells(14).Value), "", "", "", "", Trim(GrupDersDataGridView.Rows(i).Cells(4).Value) + "(Grp)")
            Next

        End If

        ' When CheckBox5 is checked, the temporary binding source keeps whatever sort it already
        ' had.
        If Form42.CheckBox5.Checked = False Then
            If Form42.RadioButton1.Checked = True Then
                GrupBirebirGeciciDersBindingSource.Sort = "Tarih, DersSaati"
            End If
            If Form42.RadioButton2.Checked = True Then
                GrupBirebirGeciciDersBindingSource.Sort = "YedekSutun, Tarih, DersSaati"
            End If
        End If

        GrupBirebirGeciciDersTableAdapter.Fill(Database3DataSet.GrupBirebirGeciciDers)

        Return True

    End Function


    Private Sub Form43_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.MLogo
        ' Under Mono the hidden grids in SplitContainer1 took its binding context before their columns were named, and
        ' they name their columns only on binding anew: handing them the form's context binds them to their columns.
        DerslerDataGridView.BindingContext = BindingContext : GrupDersDataGridView.BindingContext = BindingContext : GrupBirebirGeciciDersDataGridView.BindingContext = BindingContext
        ' The one-to-one query gets today's date as a date value, while the group query gets it as
        ' a short-date string. Both row counts feed the totals sentence below.
        DerslerTableAdapter.TarihindenOncekiTumDersler(Database3DataSet.Dersler, Today.Date)
        GrupDersTableAdapter.TarihindenOncekiTumDersler(Database3DataSet.GrupDers, Format(Today.Date, "Short date"))
        KurumumuzdaToplam = "* Kurumumuzda Bugune Kadar Toplam " & DerslerDataGridView.Rows.Count & " Adet 1-1, " & GrupDersDataGridView.Rows.Count & " Adet Grup Dersi Verilmistir."
        PrintPreviewControl1.Zoom = 1
        Label10.Left = Int(PrintPreviewControl1.Width / 2)
        Label1.Visible = True : ComboBox6.Visible = True
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 10
        ComboBox3.SelectedIndex = 60
        ComboBox4.SelectedIndex = 80
        ComboBox5.SelectedIndex = 40
        ' Label1 and ComboBox6 are shown here and hidden again below unless Form42's CheckBox2
        ' requests landscape pages.
        ComboBox6.SelectedIndex = 25

        If Form42.CheckBox2.Checked = True Then
            PageSetupDialog1.PageSettings.Landscape = True
        Else
            Label1.Visible = False : ComboBox6.Visible = False
        End If

        ' Each label is moved into a picture box at its top-left corner, so it is positioned
        ' relative to that box instead of the form.
        Label7.Parent = PictureBox19 : Label7.Left = 0 : Label7.Top = 0
        Label11.Parent = PictureBox15 : Label11.Left = 0 : Label11.Top = 0
        Label3.Parent = PictureBox23 : Label3.Left = 0 : Label3.Top = 0
        TrackBar1.BackColor = Color.FromArgb(217, 217, 217)

    End Sub

    ''' <summary>
    ''' After a print job ends, Label10 is shown only when DersAlmayanVarmi is True; otherwise its
    ''' visibility is left unchanged.
    ''' </summary>
    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        If DersAlmayanVarmi = True Then Label10.Visible = True
    End Sub
End Class
