' Lists one teacher's one-to-one lessons with a tick column, lets the user tick rows singly or all
' at once, and deletes the ticked lessons in bulk after a permission check and a confirmation. For
' each ticked row, Label6_Click calls BireBirDersSil, which removes the lesson from three lesson
' tables and, when the Muh2 accounting setting is active, moves the teacher's receivable for that
' date and slot onto the records that remain. Label6_Click then writes history rows for the
' student and the teacher and raises the remaining-lesson count shown on Form1. SecilenMiktar,
' Label13, CheckBox3 and the cell colours all describe the same selection, and the handlers keep
' them in step, with IslemYap stopping the CheckBox3 handler from acting when code sets the box
' itself.
Partial Public Class Form54
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Teacher number passed to every delete and log call in Label6_Click; it must be set before
    ''' that handler runs.
    ''' </summary>
    Public OgretmenNo As String
    ''' <summary>
    ''' Number of ticked rows. It is kept equal to the count of True values in cell 0 by the tick
    ''' handlers and shown in Label13.
    ''' </summary>
    Public SecilenMiktar As Integer
    ''' <summary>
    ''' When False, CheckBox3_CheckedChanged does nothing, so code can change CheckBox3.Checked
    ''' without re-ticking or clearing every row.
    ''' </summary>
    Public IslemYap As Boolean
    ''' <summary>
    ''' Back colour for the tick cell of a ticked row; SecAltRenk colours cells 1 to 4 of the same
    ''' row.
    ''' </summary>
    Private SecAnaRenk As Color
    Private SecAltRenk As Color

    ''' <summary>
    ''' Scratch grid in BireBirDersSil: after a deletion it holds column 0 and the receivable
    ''' (column 7) of each accounting record left for that teacher, date and slot.
    ''' </summary>
    Friend WithEvents Dgv As System.Windows.Forms.DataGridView
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents DerslerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents BilgilerTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter
    Friend WithEvents BilgilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MuhDersOgretmenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MuhDersOgretmenTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgretmenTableAdapter
    Friend WithEvents MuhDersOgretmenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MuhDersOgrenciTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhDersOgrenciTableAdapter

    ''' <summary>
    ''' Deletes one lesson for the given date, student, teacher and slot, then reassigns the
    ''' teacher's receivable for that slot among the records that remain.
    ''' </summary>
    Public Function BireBirDersSil(ByVal Tarih As Date, ByVal OgrenciNo As String, _
                                   ByVal OgretmenNo As String, ByVal SaatNo As Integer) As Boolean
        Dim DegisenAlacak As Decimal
        Dim SaatAlacak As Decimal
        Dim BasariliMi As Boolean

        ' Refilled so the Muh2 setting read from BilgilerDataGridView below reflects the stored
        ' value.
        BilgilerTableAdapter.Fill(Database2DataSet.Bilgiler)

        Dgv.Rows.Clear()
        ' Dates go to the queries as short-date strings in the current culture.
        MuhDersOgretmenTableAdapter.OgretmeninDersleriniBul(Database3DataSet.MuhDersOgretmen, Trim(OgretmenNo), Format(Tarih, "Short date"), SaatNo)
        DegisenAlacak = 0
        If MuhDersOgretmenBindingSource.Count > 0 Then
            ' Keeps the last positive receivable found, not a sum. Rows holding 0, 150, 0 give
            ' 150; rows holding 100, 200 give 200.
            For J = 0 To MuhDersOgretmenBindingSource.Count - 1
                SaatAlacak = MuhDersOgretmenDataGridView.Rows(J).Cells(7).Value
                If SaatAlacak > 0 Then
                    DegisenAlacak = SaatAlacak
                End If
            Next
        End If

        ' The lesson is removed from the lessons table and from the student and teacher accounting
        ' tables before the re-query below, so only the other records for this slot are returned.
        DerslerTableAdapter.DerslerTablosundanDersiTemizle(Format(Tarih, "Short date"), Trim(OgrenciNo), Trim(OgretmenNo), SaatNo)
        MuhDersOgrenciTableAdapter.DersSilme(Format(Tarih, "Short date"), Trim(OgrenciNo), Trim(OgretmenNo), SaatNo)
        MuhDersOgretmenTableAdapter.DersSilme(Format(Tarih, "Short date"), Trim(OgrenciNo), Trim(OgretmenNo), SaatNo)

        ' Runs once per deleted lesson, for this teacher and this student.
        OgretmenlerTableAdapter.QueryOgretmendenDersSil(Trim(OgretmenNo))
        OgrencilerTableAdapter.QueryOgrenciyiDerstenSil(Trim(OgrenciNo))

        'OGRETMEN MUH
        MuhDersOgretmenTableAdapter.OgretmeninDersleriniBul(Database3DataSet.MuhDersOgretmen, Trim(OgretmenNo), Format(Tarih, "Short date"), SaatNo)

        ' When no record is left for this slot, there is nothing to reassign and the function
        ' returns True.
        If MuhDersOgretmenDataGridView.Rows.Count > 0 Then
            For J = 0 To MuhDersOgretmenDataGridView.Rows.Count - 1
                Dgv.Rows.Add(MuhDersOgretmenDataGridView.Rows(J).Cells(0).Value, MuhDersOgretmenDataGridView.Rows(J).Cells(7).Value)
            Next
        Else
            Return True
        End If

        ' Redistribution happens only when row 7 of Bilgiler holds "Muh2"; otherwise the function
        ' returns False without touching the remaining records.
        If Trim(BilgilerDataGridView.Rows(7).Cells(1).Value) = "Muh2" Then 'Ogretmen MuhasebeMuh2 AKTIF
            ' Only one record is left, so it takes the whole receivable saved before the deletion.
            If Dgv.Rows.Count = 1 Then 'Yeni Acilan Kalan Ders Yokken, İptal Edilen Ders Tek Ders.
                ' The amount is sent as text in "#,##0.00" form, for example 1250 becomes 1,250.00
                ' with the current culture's separators.
                MuhDersOgretmenTableAdapter.Muh2AlacakGuncelleme(Format(DegisenAlacak, "#,##0.00"), Format(Tarih, "Short date"), Trim(Dgv.Rows(0).Cells(0).Value), Trim(OgretmenNo), SaatNo)
                BasariliMi = True
            Else '1den Fazla Ders, Iptal Edilen De Olabilir, Yeni Eklenen de Olabilir
                ' With several records left, the first in query order receives the saved amount
                ' and every other one is set to 0. For example, with 150 saved and three records
                ' left, the values become 150, 0, 0.
                For J = 0 To Dgv.Rows.Count - 1
                    If J = 0 Then '1. Satirdaki Kisiye, Yeni Alacak Miktarini Yaz, Digerlerine 0 Yaz. Cunku Sıfırlamadık. Alacagın Üstüne Alacak Eklendiginde Once Tum Alacaklı Kayıtların Alacağını Cıkardık. Hala Sıfır.
                        MuhDersOgretmenTableAdapter.Muh2AlacakGuncelleme(Format(DegisenAlacak, "#,##0.00"), Format(Tarih, "Short date"), Trim(Dgv.Rows(J).Cells(0).Value), Trim(OgretmenNo), SaatNo)
                    Else
                        MuhDersOgretmenTableAdapter.Muh2AlacakGuncelleme(Format(0, "#,##0.00"), Format(Tarih, "Short date"), Trim(Dgv.Rows(J).Cells(0).Value), Trim(OgretmenNo), SaatNo)
                    End If
                Next
            End If
        End If

        ' True only in the single-record Muh2 case or when nothing remains; Label6_Click does not
        ' use the result.
        Return BasariliMi
    End Function

    Private Sub Form54_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()

        Me.Icon = My.Resources.MLogo
        BeklePanel.Visible = False

        ' Loads settings, students and teachers before ListeDoldur fills the grid.
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Me.OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)
        Me.OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)

        ' These columns stay loaded for the delete loop, which reads student number, slot and
        ' names from cells 5 to 8, but are not shown.
        DataGridView1.Columns("Column7").Visible = False
        DataGridView1.Columns("Column8").Visible = False
        DataGridView1.Columns("Column1").Visible = False
        DataGridView1.Columns("Column9").Visible = False

        ListeDoldur()

        ' Starts with nothing ticked and with the CheckBox3 handler enabled.
        IslemYap = True
        SecilenMiktar = 0

        ' Removes the automatic first-row highlight so that only the tick colours show selection.
        If DataGridView1.Rows.Count > 0 Then
            DataGridView1.CurrentRow.Selected = False
        End If

        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        ' With PictureBox14 as its parent, Label1 is positioned at that picture's top-left corner.
        Label1.Parent = PictureBox14
        Label1.Left = 0
        Label1.Top = 0
    End Sub

    Private Sub Form54_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested 1-pixel rectangles give a 2-pixel grey frame. The sizes are reduced by 1 and
        ' 3 because DrawRectangle covers width+1 by height+1 pixels.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseEnter
        ' Hover highlight for the delete label, restored to the form grey on leave.
        Label6.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseLeave
        Label6.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' Ticks or clears every row and sets SecilenMiktar to the row count or to 0.
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        If IslemYap = True Then
            If CheckBox3.Checked = True Then
                For J = 0 To DataGridView1.Rows.Count - 1
                    DataGridView1.Rows(J).Cells(0).Value = True
                    DataGridView1.Rows(J).Cells(0).Style.BackColor = SecAnaRenk
                    DataGridView1.Rows(J).Cells(1).Style.BackColor = SecAltRenk
                    DataGridView1.Rows(J).Cells(2).Style.BackColor = SecAltRenk
                    DataGridView1.Rows(J).Cells(3).Style.BackColor = SecAltRenk
                    DataGridView1.Rows(J).Cells(4).Style.BackColor = SecAltRenk
                Next
                SecilenMiktar = DataGridView1.Rows.Count
            Else
                For J = 0 To DataGridView1.Rows.Count - 1
                    DataGridView1.Rows(J).Cells(0).Value = False
                    DataGridView1.Rows(J).Cells(0).Style.BackColor = Color.Empty
                    DataGridView1.Rows(J).Cells(1).Style.BackColor = Color.Empty
                    DataGridView1.Rows(J).Cells(2).Style.BackColor = Color.Empty
                    DataGridView1.Rows(J).Cells(3).Style.BackColor = Color.Empty
                    DataGridView1.Rows(J).Cells(4).Style.BackColor = Color.Empty
                Next
                SecilenMiktar = 0
            End If
            Label13.Text = SecilenMiktar
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If DataGridView1.Rows.Count = 0 OrElse e.RowIndex < 0 Then Exit Sub
        ' Toggles the current row, not e.RowIndex, so clicking the content of any cell in a row
        ' flips that row's tick and adjusts the count by one.
        If DataGridView1.CurrentRow.Cells(0).Value = True Then
            DataGridView1.CurrentRow.Cells(0).Value = False
            DataGridView1.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(2).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(3).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(4).Style.BackColor = Color.Empty
            SecilenMiktar = SecilenMiktar - 1
        Else
            DataGridView1.CurrentRow.Cells(0).Value = True
            DataGridView1.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView1.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(2).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(3).Style.BackColor = SecAltRenk
            DataGridView1.CurrentRow.Cells(4).Style.BackColor = SecAltRenk
            SecilenMiktar = SecilenMiktar + 1
        End If
        DataGridView1.CurrentCell.Selected = False

        ' Mirrors the selection in CheckBox3 with IslemYap off, so its handler does not rewrite
        ' the rows. For example, with 3 rows and 2 ticked, ticking the third makes 3 = 3 and the
        ' box is checked.
        If DataGridView1.Rows.Count = SecilenMiktar Then
            IslemYap = False
            CheckBox3.Checked = True
            IslemYap = True
        Else
            IslemYap = False
            CheckBox3.Checked = False
            IslemYap = True
        End If
        Label13.Text = SecilenMiktar
    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' Any grid selection is cleared at once; ticks and colours are the only selection the user
        ' sees.
        DataGridView1.ClearSelection()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        ' Users other than "Yonetici" need a matching right from Form5.YetkiBul(2); an empty
        ' result blocks deletion.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(2)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ders Silme Yetkiniz Yoktur.", vbOKOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        Dim IslemZamaniSiniftaKalan As Integer
        Dim OgrenciNo As String

        If DataGridView1.Rows.Count = 0 Then Exit Sub
        ' Label13 mirrors SecilenMiktar, so "0" means no row is ticked.
        If Trim(Label13.Text) = "0" Then
            MsgBox("          Listeden Silmek Uzere Hicbir Ders Secmemissiniz. Lutfen Once, Silmek Istediginiz Dersleri Bulup Uzerine Tiklayarak Seciniz.", vbOKOnly, "Hicbir Ders Secilmemis")
            Exit Sub
        End If

        If MsgBox("          " & Trim(Label11.Text) & " " & Trim(Label12.Text) & " Adli Ogretmeninize Ait Dersler Listesinden Secmis Oldugunuz " & Trim(Label13.Text) & " Adet Dersi Silmek Uzeresiniz. Bu Silme Isleminin Geri Donusu Yoktur. Silme Islemine Onay Veriyor Musunuz?", vbYesNo, "Silme Onayi") = vbNo Then Exit Sub

        BeklePanel.Visible = True
        ' Refresh paints the wait panel before the loop blocks the UI thread.
        BeklePanel.Refresh()

        Dim Hour, Minute As Integer
        Dim IslemSaati As String

        Hour = DateAndTime.Now.Hour
        Minute = DateAndTime.Now.Minute

        ' Builds the time as two-digit hour and minute: 9 and 5 give "09:05".
        IslemSaati = Hour
        If Len(IslemSaati) = 1 Then IslemSaati = "0" & IslemSaati

        Dim S As String
        S = Minute
        If Len(S) = 1 Then S = "0" & S
        IslemSaati = IslemSaati & ":" & S

        ' Only rows with cell 0 True are processed; each row is deleted and logged on its own.
        For J = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(J).Cells(0).Value = True Then
                Dim SaatNo As Integer
                Dim Tarih As Date
                ' Cell 6 holds the slot number, cell 1 the date and cell 5 the student number.
                SaatNo = DataGridView1.Rows(J).Cells(6).Value
                Tarih = DataGridView1.Rows(J).Cells(1).Value
                OgrenciNo = DataGridView1.Rows(J).Cells(5).Value

                BireBirDersSil(Tarih, Trim(OgrenciNo), Trim(OgretmenNo), SaatNo)
                ' Writes a "Silme" history entry for the student and one for the teacher, with
                ' today's date, the time built above, a text naming the teacher (Label11,
                ' Label12), time (cell 2), lesson (cell 3) or student (cell 4), and the current
                ' user from Form5.
                IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(OgrenciNo), Trim(DataGridView1.Rows(J).Cells(7).Value), Trim(DataGridView1.Rows(J).Cells(8).Value), "Silme", Format(Today().Date, "Short Date"), Trim(IslemSaati), "TOPLU 1-1 DERS SILME. (Ogretmen: " & Trim(Label11.Text) & " " & Trim(Label12.Text) & ". Tarih: " & Format(Tarih, "Short Date") & ". Saat:  " & Trim(DataGridView1.Rows(J).Cells(2).Value) & ". Ders: " & Trim(DataGridView1.Rows(J).Cells(3).Value) & ")", Trim(Form5.Kullanici))
                IslemGecmisiOgretmenYeniTableAdapter.Insert(Trim(OgretmenNo), Trim(Label11.Text), Trim(Label12.Text), "Silme", Format(Today().Date, "Short Date"), Trim(IslemSaati), "TOPLU 1-1 DERS SILME. (Ogrenci: " & Trim(DataGridView1.Rows(J).Cells(4).Value) & ". Tarih: " & Format(Tarih, "Short Date") & ". Saat: " & Trim(DataGridView1.Rows(J).Cells(2).Value) & ")", Trim(Form5.Kullanici))

                ' When the deleted lesson belongs to the student shown on Form1, that form's
                ' remaining-lesson count goes up by one per lesson; for example, 4 becomes 6 after
                ' two deletions.
                If Trim(OgrenciNo) = Trim(Form1.OgrNumara.Text) Then
                    IslemZamaniSiniftaKalan = Form1.OgrKalanDersHakki.Text
                    IslemZamaniSiniftaKalan = IslemZamaniSiniftaKalan + 1
                    Form1.OgrKalanDersHakki.Text = IslemZamaniSiniftaKalan
                End If
            End If
        Next

        ' Reloads this list and Form1's teacher table, and Form1's student table when a student is
        ' shown there.
        ListeDoldur()
        Form1.SecilenOgretmeniTabloyaDoldur()
        If Trim(Form1.OgrNumara.Text) <> "" Then Form1.SecilenOgrenciyiTabloyaDoldur()

        BeklePanel.Visible = False
        MsgBox("          Secilen Dersler Sistemden Basariyla Silinmistir.", vbOKOnly, "Silme Islemi Basarili")
    End Sub

    Private Sub DataGridView1_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare
        'SAYI FORMATINDAKI BASLIKLARA GORE SIRALAMA
        If IsNumeric(e.CellValue1) Then
            ' Compares as numbers when the first value is numeric, so "9" sorts before "10", which
            ' plain text comparison would reverse.
            Try
                ' If the second value cannot convert, the exception is swallowed before Handled is
                ' set, and the grid falls back to its default comparison.
                Dim Value1 As Decimal = CDec(e.CellValue1)
                Dim Value2 As Decimal = CDec(e.CellValue2)
                If Value1 = Value2 Then
                    e.SortResult = 0
                ElseIf Value2 > Value1 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If

        'TARIH FORMATINDAKI BASLIKLARA GORE SIRALAMA
        If IsDate(e.CellValue1) Then
            ' Date-like first values are compared as dates. Because this check runs after the
            ' numeric one, it decides the result whenever both checks succeed.
            Try
                Dim Value1 As Date = CDate(e.CellValue1)
                Dim Value2 As Date = CDate(e.CellValue2)
                If Value1 = Value2 Then
                    e.SortResult = 0
                ElseIf Value2 > Value1 Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If
    End Sub
End Class
