' Runs a borderless window with a hand-built title bar made of three header pieces, a close button
' and a footer that shows today's date. It also lists the lessons of each checked teacher within a
' date range. Giydir positions the header, footer and close button from the current form size. The
' three header pieces share the X, Y and NewPoint fields: a MouseDown on any piece records the
' cursor offset, and the matching MouseMove uses it. TabloBoyutlandir sizes the teacher grid to
' its row count. DataGridDoldur collects each checked teacher's lessons through a temporary table
' and adds them to DataGridView1.
Imports System.Data.SqlServerCe
Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle piece starts at 42 and takes the form width minus 145. For a 600-pixel form
        ' it is 455 wide, and the right piece then starts at 497.
        Baslik_Orta.Width = Me.Width - 145

        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        ' The close button sits 40 pixels in from the form's right edge, so it follows the width
        ' the form has when this runs.
        Kapat.Left = Me.Width - 40

        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' The footer is anchored 25 pixels above the bottom edge, so Giydir must run again after
        ' the form changes height.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        ' The constant 1 carries no meaning, and the function has no declared type, so it returns
        ' Object.
        Return 1
    End Function
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' The label is cleared before the form is closed and disposed, and nothing else runs
        ' afterwards.
        Label4.Text = ""
        Close() : Me.Dispose()
    End Sub
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' This stores the cursor's offset from the form's top-left corner. For a form at (100,100)
        ' and a click at (150,110), the offset is (50,10).
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Subtracting the stored offset keeps the grabbed point under the cursor. With an
            ' offset of (50,10) and the cursor at (200,130), the form moves to (150,120).
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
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
    Public Function TabloBoyutlandir()
        ' The height is 23 plus 22 per row, so 1 row gives 45 and 10 rows give 243. With zero rows
        ' no branch matches and the size is left unchanged.
        If OgretmenlerDataGridView.Rows.Count = 1 Then OgretmenlerDataGridView.Width = 463 : OgretmenlerDataGridView.Height = 45
        If OgretmenlerDataGridView.Rows.Count = 2 Then OgretmenlerDataGridView.Width = 463 : OgretmenlerDataGridView.Height = 67
        If OgretmenlerDataGridView.Rows.Count = 3 Then OgretmenlerDataGridView.Width = 463 : OgretmenlerDataGridView.Height = 89
        If OgretmenlerDataGridView.Rows.Count = 4 Then OgretmenlerDataGridView.Width = 463 : OgretmenlerDataGridView.Height = 111
        If OgretmenlerDataGridView.Rows.Count = 5 Then OgretmenlerDataGridView.Width = 463 : OgretmenlerDataGridView.Height = 133
        If OgretmenlerDataGridView.Rows.Count = 6 Then OgretmenlerDataGridView.Width = 463 : OgretmenlerDataGridView.Height = 155
        If OgretmenlerDataGridView.Rows.Count = 7 Then OgretmenlerDataGridView.Width = 463 : OgretmenlerDataGridView.Height = 177
        If OgretmenlerDataGridView.Rows.Count = 8 Then OgretmenlerDataGridView.Width = 463 : OgretmenlerDataGridView.Height = 199
        If OgretmenlerDataGridView.Rows.Count = 9 Then OgretmenlerDataGridView.Width = 463 : OgretmenlerDataGridView.Height = 221
        If OgretmenlerDataGridView.Rows.Count = 10 Then OgretmenlerDataGridView.Width = 463 : OgretmenlerDataGridView.Height = 243
        ' Beyond 10 rows the height stays capped at 243 and the width grows by 17.
        If OgretmenlerDataGridView.Rows.Count > 10 Then OgretmenlerDataGridView.Width = 463 + 17 : OgretmenlerDataGridView.Height = 243
        Return 1
    End Function
    Public Function DataGridDoldur()
        ' The output grid is emptied once per call, so repeated calls replace the rows instead of
        ' adding to them.
        DataGridView1.Rows.Clear()
        Dim j, i As Integer
        Dim kisi, kisikodu, grupkodu As String
        'TUM OGRETMENLERI DOLASIRIYORUM
        For i = 0 To OgretmenlerDataGridView.Rows.Count - 1
            'EGER BIRIYI SECMISSEM
            If OgretmenlerDataGridView.Rows(i).Cells(0).Value = True Then
                grupkodu = Trim(OgretmenlerDataGridView.Rows(i).Cells(4).Value)  'secilen ogretmenin grup kodu
                kisi = Trim(OgretmenlerDataGridView.Rows(i).Cells(2).Value) + " " + Trim(OgretmenlerDataGridView.Rows(i).Cells(3).Value) 'secilen ogretmenin ismi
                kisikodu = Trim(OgretmenlerDataGridView.Rows(i).Cells(1).Value)  'secilen ogretmenin kodu 
                ' The temporary table is wiped for each checked teacher, so it holds only that
                ' teacher's lessons when it is read back.
                GrupGeciciTableAdapter.HerseyiSil()  'grup gecicideki her seyi sil

                'secilen ogretmenin istenen tarih araligindaki derslerini grup gecici tablosuna ekleyecegim
                Me.DerslerTableAdapter1.IkiTarihArasiVerilenDersler(Me.Database3DataSet.Dersler, Trim(grupkodu), CDate(Me.DateTimePicker1.Text), CDate(Me.DateTimePicker2.Text))
                'secilen ogretmenin istenen tarih araligindaki dersleri yerine baskasinin verdikleri de var
                Me.GrupDersOgretmenTableAdapter.IkiTarihArasiOgretmenDersleri(Me.Database3DataSet.GrupDersOgretmen, CDate(Format(CDate(DateTimePicker1.Text), "Short Date")), CDate(Format(CDate(DateTimePicker2.Text), "Short Date")), Trim(grupkodu))

                ' The rows loaded into the Dersler table by the previous query are read back here
                ' through DerslerDataGridView.
                If DerslerDataGridView.Rows.Count > 0 Then
                    For j = 0 To DerslerDataGridView.Rows.Count - 1
                        ' Columns this source does not provide are filled with "-" placeholders.
                        GrupGeciciTableAdapter.Insert(DerslerDataGridView.Rows(j).Cells(0).Value, Trim(DerslerDataGridView.Rows(j).Cells(9).Value), Trim(DerslerDataGridView.Rows(j).Cells(13).Value), Trim(DerslerDataGridView.Rows(j).Cells(7).Value), "-", "-", "-", "-", Trim(DerslerDataGridView.Rows(j).Cells(4).Value), Trim(DerslerDataGridView.Rows(j).Cells(10).Value), Trim(DerslerDataGridView.Rows(j).Cells(11).Value), Trim(DerslerDataGridView.Rows(j).Cells(3).Value))
                    Next
                End If
                If GrupDersOgretmenDataGridView.Rows.Count > 0 Then
                    For j = 0 To GrupDersOgretmenDataGridView.Rows.Count - 1
                        ' Rows from the second query get " " and "-" in the slots that the first
                        ' source fills from cells 4, 10 and 11.
                        GrupGeciciTableAdapter.Insert(GrupDersOgretmenDataGridView.Rows(j).Cells(1).Value, Trim(GrupDersOgretmenDataGridView.Rows(j).Cells(2).Value), Trim(GrupDersOgretmenDataGridView.Rows(j).Cells(4).Value), Trim(GrupDersOgretmenDataGridView.Rows(j).Cells(11).Value), "-", "-", "-", "-", " ", "-", "-", Trim(GrupDersOgretmenDataGridView.Rows(j).Cells(5).Value))
                    Next
                End If
                ' The sort is set before Fill, so the rows read next come ordered by Tarih and
                ' then DersSaati.
                GrupGeciciBindingSource.Sort = "Tarih, DersSaati"
                GrupGeciciTableAdapter.Fill(Me.Database3DataSet.GrupGecici)
                If GrupGeciciDataGridView.Rows.Count > 0 Then
                    For j = 0 To GrupGeciciDataGridView.Rows.Count - 1
                        ' The tenth value is the temporary table's total row count, so it is the
                        ' same for every row added for this teacher. The sixth value joins cells
                        ' 11 and 8 with a space.
                        DataGridView1.Rows.Add(Format(GrupGeciciDataGridView.Rows(j).Cells(0).Value, "Short date"), Trim(kisikodu), Trim(kisi), Trim(grupkodu), Trim(GrupGeciciDataGridView.Rows(j).Cells(1).Value), Trim(GrupGeciciDataGridView.Rows(j).Cells(11).Value) + " " + Trim(GrupGeciciDataGridView.Rows(j).Cells(8).Value), Trim(GrupGeciciDataGridView.Rows(j).Cells(9).Value), Trim(GrupGeciciDataGridView.Rows(j).Cells(3).Value), Trim(GrupGeciciDataGridView.Rows(j).Cells(10).Value), GrupGeciciDataGridView.Rows.Count, Trim(GrupGeciciDataGridView.Rows(j).Cells(2).Value))
                    Next
                End If
            End If
        Next
        ' The function always returns 1, whether or not any rows were added.
        Return 1
    End Function
End Class
