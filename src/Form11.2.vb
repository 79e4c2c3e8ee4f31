' Lays out a window with its own drawn title bar, close button, footer and border, and lets the
' user tick rows in two grids. On load it fills the Bilgiler and Ogrenciler tables, sorts
' OgrencilerDataGridView by column 1, and builds DataGridView3 with one row per distinct column-1
' value. Clicking a student row or CheckBox7 sets the column-0 tick and the row colours. Both
' paths keep SecilenMiktar and CheckBox7 in step through the IslemYap flag. Any change to the
' dates or to the ticked students empties DataGridView1.
Imports System.Data.SqlServerCe

Partial Public Class Form11
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Positions the title pieces from the current form width. For example, a 600-pixel-wide form
    ''' gives Baslik_Orta a width of 455 at left 42, Baslik_Sag a left of 497, and Kapat a left of
    ''' 560. Call it before anything depends on these positions; Form11_Load calls it first. It
    ''' always returns 1.
    ''' </summary>
    Function Giydir()

        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145

        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40


        ' Reparenting Zaman into Alt_Sol makes its Top and Left relative to that panel, not to the
        ' form. The same applies to Basligimiz inside Baslik_Orta.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = (Today.Date).ToLongDateString


        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' Keeps the footer panel 25 pixels above the form's bottom edge. It is only placed here,
        ' so a later resize does not move it unless Giydir runs again.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2


        Return 1
    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        ' Swaps the close button image on hover; MouseLeave restores the passive image.
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Dispose()
    End Sub


    '//Burada pencerenin üstündeki çerçeveyi kullanarak pencereyi sürüklüyor olacağız. Birinci Panelin Sol parçasında bu işlemi yaptık.


    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown

        ' Records how far the cursor is from the form's top-left corner when the button goes down.
        ' MouseMove subtracts this offset to keep that point under the cursor.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y

    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then

            ' Moves the form only while the left button is held. For example, with the form at
            ' (100,50) and the press at (130,60), the offset is (30,10). A cursor at (200,90) then
            ' puts the form at (170,80).
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint

        End If

    End Sub

    '//Panelin Ortasındaki parçada da boşluklarda aynısını yapıyoruz.

    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown

        ' Same offset capture as the left piece. A drag can therefore start on any of the three
        ' title pieces, and they all share X, Y and NewPoint.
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

    '//Panelin sağındaki parçada da boşluklarda aynısını yapıyoruz.

    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown

        ' Right piece, using the same shared offset as the other two title pieces.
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

    Public Function SiniflariDoldur()

        ' Rebuilds the class list from scratch, so calling it again leaves no duplicate rows. An
        ' empty student grid leaves DataGridView3 empty.
        DataGridView3.Rows.Clear()

        If OgrencilerDataGridView.Rows.Count = 0 Then
            Return 1
        End If

        ' Collapses runs of equal column-1 values, which only removes every duplicate if the grid
        ' is already sorted on that column. Sorted values "9A", "9A ", "9B" become two rows, "9A"
        ' and "9B", because both sides are trimmed before comparing. Each added row starts
        ' unticked (False in column 0).
        Dim GeciciSinif As String = OgrencilerDataGridView.Rows(0).Cells(1).Value

        DataGridView3.Rows.Add(False, Trim(GeciciSinif))

        For I = 1 To OgrencilerDataGridView.Rows.Count - 1

            Dim YeniSinif As String = Trim(OgrencilerDataGridView.Rows(I).Cells(1).Value)

            If Trim(YeniSinif) <> Trim(GeciciSinif) Then

                DataGridView3.Rows.Add(False, Trim(YeniSinif))

            End If

            ' Compares each row with the row just before it, not with the first value. This is why
            ' unsorted input would list a class again after another class has come between.
            GeciciSinif = YeniSinif

        Next

        Return 1
    End Function


    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Giydir()

        Me.Icon = My.Resources.MLogo

        BeklePanel.Visible = False
        ' Fills both datasets before sorting and building the class list, because both steps read
        ' the grid bound to these rows.
        BilgilerTableAdapter.Fill(Database2DataSet.Bilgiler)
        OgrencilerTableAdapter1.Fill(Database3DataSet.Ogrenciler)

        ' The ascending sort on column 1 is the precondition SiniflariDoldur depends on, so keep
        ' it before that call.
        OgrencilerDataGridView.Sort(OgrencilerDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        SiniflariDoldur()

        DataGridView1.Rows.Clear()

        CheckBox1.Checked = True
        CheckBox2.Checked = True
        CheckBox3.Checked = False
        CheckBox7.Checked = False
        ' IslemYap must be True for CheckBox7_CheckedChanged to act on later clicks. The grid
        ' click handler drops it to False only around its own CheckBox7 updates.
        IslemYap = True 'Zaten bu odur
        ' Row colours 232 and 242 alternate. The 242 grey is also the value the Label hover
        ' handlers restore on MouseLeave.
        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232) 'Rengini değiştiriyoruz
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242) 'Rengini değiştiriyoruz

        DataGridView3.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232) 'Rengini değiştiriyoruz
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242) 'Rengini değiştiriyoruz

        ' Placing each label inside a picture box at (0,0) makes the picture box the label's
        ' parent, so the label draws over the picture.
        Label2.Parent = PictureBox16
        Label2.Left = 0
        Label2.Top = 0

        Label7.Parent = PictureBox12
        Label7.Left = 0
        Label7.Top = 0

    End Sub

    Private Sub Form11_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        'Uygulamanın Kenarlarında Line çizmek için

        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        ' Draws a second rectangle one pixel inside the first, giving a two-pixel grey frame.
        ' DrawRectangle covers x through x+width, so Width-1 and Width-3 keep the right and bottom
        ' lines inside the form.
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)

    End Sub

    Private Sub Label8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseEnter
        ' Hover highlight; MouseLeave puts back the 242 grey used by the menu labels. Label9,
        ' Label10 and Label16 follow the same pair.
        Label8.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseLeave
        Label8.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.MouseEnter
        Label9.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.MouseLeave
        Label9.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.MouseEnter
        Label10.BackColor = Color.FromArgb(193, 208, 227)

    End Sub

    Private Sub Label10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.MouseLeave
        Label10.BackColor = Color.FromArgb(242, 242, 242)

    End Sub

    Private Sub Label16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseEnter
        Label16.BackColor = Color.FromArgb(193, 208, 227) 'Ana menü Renk değerleri

    End Sub

    Private Sub Label16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseLeave
        Label16.BackColor = Color.FromArgb(242, 242, 242) 'Normel Menü Renk değerleri (#F2F2F2)  

    End Sub

    Private Sub DateTimePicker1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.GotFocus
        'Gelen tarih için yapılacaklar

        DateTimePicker1.CalendarTitleBackColor = Color.PaleGoldenrod 'Rengini değiştiriyoruz
        ' Shows the two labels for this picker only while it has focus; LostFocus hides them
        ' again.
        Label6.Visible = True
        Label5.Visible = True
    End Sub

    Private Sub DateTimePicker1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.LostFocus
        'Gelen tarih için yapılacaklar iptal

        DateTimePicker1.CalendarTitleBackColor = Color.White 'Rengini değiştiriyoruz
        Label6.Visible = False
        Label5.Visible = False
    End Sub

    Private Sub DateTimePicker2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.GotFocus
        'Veriliş tarihi için yapılacaklar

        DateTimePicker2.CalendarTitleBackColor = Color.PaleGoldenrod 'Rengini değiştiriyoruz
        ' Same focus-driven show and hide as DateTimePicker1, using the Label68 and Label69 pair.
        Label68.Visible = True
        Label69.Visible = True
    End Sub

    Private Sub DateTimePicker2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.LostFocus
        'Veriliş tarihi için yapılacaklar iptal

        DateTimePicker2.CalendarTitleBackColor = Color.White 'Rengini değiştiriyoruz
        Label68.Visible = False
        Label69.Visible = False
    End Sub

    Private Sub DataGridView1_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare
        'Datagridview1 in kolomonlarını istediğimiz kosullara göre sıralama yapmak için yaptığımız komutlar
        'Yani siralamada sorun olmaması için

        'Burada hem sıralanıyor hem de Date mi yoksa Sayı mı diye kontrol ediniyoruz
        If IsNumeric(e.CellValue1) Then
            ' Only the first value is tested for being numeric. If the second cannot be converted,
            ' CDec throws, the empty Catch swallows it, and e.Handled stays False, so the grid
            ' uses its default comparison for that pair.
            Try

                'Virgül sorunu da oluyor. o yuzden ,var mı diye kontrol ediyoruz.
                Dim decimalFirst As Decimal = CDec(e.CellValue1)
                Dim decimalSecond As Decimal = CDec(e.CellValue2)


                ' Maps the comparison to -1, 0 or 1. For example, 2.5 against 10 gives -1, so 2.5
                ' sorts first in ascending order instead of after "10" as text would.
                If Decimal.Compare(decimalFirst, decimalSecond) = 0 Then
                    e.SortResult = 0
                ElseIf Decimal.Compare(decimalSecond, decimalFirst) > 0 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If

                e.Handled = True
            Catch ex As Exception

            End Try
        End If

        ' Runs after the numeric block, not instead of it. A value accepted by both IsNumeric and
        ' IsDate ends up with the date comparison's result.
        If IsDate(e.CellValue1) Then
            Try
                Dim timeFirst As DateTime = CDate(e.CellValue1)
                Dim timeSecond As DateTime = CDate(e.CellValue2)
                If Date.Compare(timeFirst, timeSecond) = 0 Then
                    e.SortResult = 0
                ElseIf Date.Compare(timeSecond, timeFirst) > 0 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' Any change of either date empties DataGridView1, so rows listed there never outlive the
        ' inputs they were built from.
        DataGridView1.Rows.Clear() 'Checkbox tikini kaldırıyoruz.
    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        DataGridView1.Rows.Clear() 'Checkbox tikini kaldırıyoruz.
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        'Checkbox tiklendiğine Kitaplikler sayfasında tümünü seçiyoruz. yada tümünün tikini kaldırıyoruz.

        If OgrencilerDataGridView.Rows.Count = 0 Then 'Sinif Secili değilse çık
            Exit Sub
        End If

        ' When IslemYap is False, the tick is only being synced by the grid click handler, and the
        ' mass select or clear below is skipped.
        If IslemYap = True Then

            DataGridView1.Rows.Clear() 'Checkbox tikini kaldırıyoruz.

            If CheckBox7.Checked = True Then

                For I = 0 To OgrencilerDataGridView.Rows.Count - 1

                    OgrencilerDataGridView.Rows(I).Cells(0).Value = True
                    OgrencilerDataGridView.Rows(I).Cells(0).Style.BackColor = SecAnaRenk
                    OgrencilerDataGridView.Rows(I).Cells(1).Style.BackColor = SecAltRenk
                    OgrencilerDataGridView.Rows(I).Cells(2).Style.BackColor = SecAltRenk
                    OgrencilerDataGridView.Rows(I).Cells(3).Style.BackColor = SecAltRenk
                    OgrencilerDataGridView.Rows(I).Cells(4).Style.BackColor = SecAltRenk

                Next

                ' After ticking all rows, the counter equals the row count, which is the condition
                ' the click handler uses to keep CheckBox7 ticked.
                SecilenMiktar = OgrencilerDataGridView.Rows.Count
            Else

                For I = 0 To OgrencilerDataGridView.Rows.Count - 1

                    OgrencilerDataGridView.Rows(I).Cells(0).Value = False
                    OgrencilerDataGridView.Rows(I).Cells(0).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(I).Cells(1).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(I).Cells(2).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(I).Cells(3).Style.BackColor = Color.Empty
                    OgrencilerDataGridView.Rows(I).Cells(4).Style.BackColor = Color.Empty

                Next

                SecilenMiktar = 0

            End If

        End If


    End Sub

    Private Sub OgrencilerDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgrencilerDataGridView.CellContentClick
        'Üst datagrid de seçim yapmayı ve seçim renklerini Düzenliyoruz

        If OgrencilerDataGridView.CurrentRow.Cells(0).Value = True Then 'Eğer Kullanıcı bir days seçimini kaldırırsa

            ' Unticks the row and clears its five cell colours. SecilenMiktar is lowered so it
            ' keeps matching the number of ticked rows.
            OgrencilerDataGridView.CurrentRow.Cells(0).Value = False
            OgrencilerDataGridView.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            OgrencilerDataGridView.CurrentRow.Cells(4).Style.BackColor = Color.Empty

            ' SecilenMiktar is only adjusted here and in CheckBox7_CheckedChanged, so it stays
            ' correct only if every tick change goes through one of them.
            SecilenMiktar = SecilenMiktar - 1

        Else 'Eğer Kullanıcı boş bir dayı seçerse
            OgrencilerDataGridView.CurrentRow.Cells(0).Value = True
            OgrencilerDataGridView.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            OgrencilerDataGridView.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            OgrencilerDataGridView.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            OgrencilerDataGridView.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            OgrencilerDataGridView.CurrentRow.Cells(4).Style.BackColor = SecAltRenk

            SecilenMiktar = SecilenMiktar + 1

        End If

        ' Any change to the ticked students empties DataGridView1, the same way the date handlers
        ' do.
        DataGridView1.Rows.Clear() 'Checkbox tikini kaldırıyoruz.

        OgrencilerDataGridView.CurrentCell.Selected = False

        ' Syncs CheckBox7 with IslemYap lowered, so its CheckedChanged handler does not re-tick or
        ' clear every row. For example, with 3 rows and 2 ticked, ticking the third makes
        ' SecilenMiktar 3, and CheckBox7 becomes ticked without the loop running.
        If OgrencilerDataGridView.Rows.Count = SecilenMiktar Then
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
    ''' Every selection is undone at once, so the default selection highlight never covers the tick
    ''' colours. The tick state is kept only in column 0 and the back colours.
    ''' </summary>
    Private Sub OgrencilerDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OgrencilerDataGridView.SelectionChanged
        'Renk kullanıcı tarafından bozulamasın diye bu eklendi.
        OgrencilerDataGridView.ClearSelection()
    End Sub

    ''' <summary>
    ''' Same immediate clearing for the class grid.
    ''' </summary>
    Private Sub DataGridView3_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView3.SelectionChanged
        'Renk kullanıcı tarafından bozulamasın diye bu eklendi.
        DataGridView3.ClearSelection()

    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick
        'Üst datagrid de seçim yapmayı ve seçim renklerini Düzenliyoruz

        If DataGridView3.Rows.Count = 0 OrElse e.RowIndex < 0 Then
            ' Ignores clicks on an empty grid and on the header row (RowIndex -1), where there is
            ' no row to toggle.
            Exit Sub
        End If

        ' New rows are added with False in column 0 by SiniflariDoldur, so the first click on a
        ' class ticks it. No count is kept for this grid.
        If DataGridView3.CurrentRow.Cells(0).Value = False Then

            DataGridView3.CurrentRow.Cells(0).Value = True
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = SecAltRenk

        Else

            DataGridView3.CurrentRow.Cells(0).Value = False
            DataGridView3.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView3.CurrentRow.Cells(1).Style.BackColor = Color.Empty

        End If

        ' Drops the focus highlight from the clicked cell so the SecAnaRenk and SecAltRenk colours
        ' stay visible.
        DataGridView3.CurrentCell.Selected = False

    End Sub

End Class
