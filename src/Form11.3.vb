' Marks, summarises and prints students for a chosen date range. Label16 ticks and colours each
' row of OgrencilerDataGridView whose column 1 text matches a ticked day in DataGridView3. Label10
' then goes through the ticked students, fills the Dersler and GrupDers tables between the two
' DateTimePicker dates, and adds one summary row per student to DataGridView1. Label9 opens Form14
' only when that summary has rows. Changing the day selection clears DataGridView1, so Label10
' must run again before Label9 can show anything.
Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        Dim i, j As Integer
        Dim Gun As String
        If DataGridView3.Rows.Count = 0 Or OgrencilerDataGridView.Rows.Count = 0 Then Exit Sub
        ' Summary rows built for the previous selection no longer apply, so they are dropped here.
        DataGridView1.Rows.Clear()
        ' Every student row is unticked and uncoloured first so that rows from days chosen earlier
        ' don't stay selected.
        For j = 0 To OgrencilerDataGridView.Rows.Count - 1
            OgrencilerDataGridView.Rows(j).Cells(0).Value = False
            OgrencilerDataGridView.Rows(j).Cells(0).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(j).Cells(1).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(j).Cells(2).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(j).Cells(3).Style.BackColor = Color.Empty
            OgrencilerDataGridView.Rows(j).Cells(4).Style.BackColor = Color.Empty
        Next
        ' SecilenMiktar counts matches across all ticked days, so a student row matched by two
        ' ticked day rows is counted twice.
        SecilenMiktar = 0
        For i = 0 To DataGridView3.Rows.Count - 1
            If DataGridView3.Rows(i).Cells(0).Value = True Then 'Eger istenen gun sectiyse
                Gun = DataGridView3.Rows(i).Cells(1).Value
                For j = 0 To OgrencilerDataGridView.Rows.Count - 1
                    ' Both sides are trimmed so that padding around the stored text doesn't block
                    ' a match.
                    If Trim(Gun) = Trim(OgrencilerDataGridView.Rows(j).Cells(1).Value) Then
                        OgrencilerDataGridView.Rows(j).Cells(0).Value = True
                        OgrencilerDataGridView.Rows(j).Cells(0).Style.BackColor = SecAnaRenk
                        OgrencilerDataGridView.Rows(j).Cells(1).Style.BackColor = SecAltRenk
                        OgrencilerDataGridView.Rows(j).Cells(2).Style.BackColor = SecAltRenk
                        OgrencilerDataGridView.Rows(j).Cells(3).Style.BackColor = SecAltRenk
                        OgrencilerDataGridView.Rows(j).Cells(4).Style.BackColor = SecAltRenk
                        SecilenMiktar = SecilenMiktar + 1
                    End If
                Next
            End If
        Next
        ' For example, 4 student rows with 4 matches tick CheckBox7, and 3 matches untick it.
        ' IslemYap is held False while Checked changes, so anything reading it during that change
        ' sees False, and then it is set back to True.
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

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        Dim i As Integer
        Dim Ogr As String
        Dim Ogrno, OgrenciAdiSoyadi, Saat, Ucret As String

        If OgrencilerDataGridView.Rows.Count = 0 Then Exit Sub

        DataGridView1.Rows.Clear()

        For i = 0 To OgrencilerDataGridView.Rows.Count - 1
            If OgrencilerDataGridView.Rows(i).Cells(0).Value = True Then 'Eger ogrenci secildiyse
                Ogrno = OgrencilerDataGridView.Rows(i).Cells(4).Value 'Ogrencinin Ogrno sundaki hucreden aliyoruz
                Ogr = OgrencilerDataGridView.Rows(i).Cells(2).Value & " " & OgrencilerDataGridView.Rows(i).Cells(3).Value ' Ogrencinin ADI SOYADI bilgilerini aliyoruz
                OgrenciAdiSoyadi = OgrencilerDataGridView.Rows(i).Cells(1).Value
                Saat = OgrencilerDataGridView.Rows(i).Cells(5).Value 'Ogrencinin SAATÜCRETİ sundaki hucreden aliyoruz
                Ucret = OgrencilerDataGridView.Rows(i).Cells(6).Value

                'Bir sonraki satirda da Dersler tablosundan, belitilen tarihler arasinda, belirtilen kisa adina sahip ogrenciye ait toplam ders saati sayisini buluyoruz ve Dersler datagrid'e yaziyoruz
                DerslerTableAdapter.IkiTarihArasiOgrenciDersleri(Me.Database3DataSet.Dersler, Trim(Ogrno), CDate(Format(DateTimePicker1.Text, "Short date")), CDate(Format(DateTimePicker2.Text, "Short date")))
                'Bir sonraki satirda da GrupDers tablosundan, belirtilen tarihler arasinda, belirtilen kisa adina sahip ogrenciye ait toplam ders saati saysini buluyoruz ve GrupDers datagrid'e yaziyoruz
                GrupDersTableAdapter.IkiTarihArasiOgrenciDersleri(Me.Database3DataSet.GrupDers, CDate(Format(DateTimePicker1.Text, "Short date")), CDate(Format(DateTimePicker2.Text, "Short date")), Trim(Ogrno))

                ' The two lesson counts are the row counts of DerslerDataGridView and
                ' GrupDersDataGridView, read just after this student's two fills. The student
                ' number is the first argument for Dersler but the last for GrupDers. The columns
                ' hold the names from cells 2 and 3, column 1, both counts, then cells 5 and 6 as
                ' read.
                DataGridView1.Rows.Add(Trim(Ogr), Trim(OgrenciAdiSoyadi), DerslerDataGridView.Rows.Count, GrupDersDataGridView.Rows.Count, Saat, Ucret)

            End If
        Next

        ' Sorting on column 2 orders the summary by the Dersler lesson count, lowest first.
        DataGridView1.Sort(DataGridView1.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        ' An empty summary means Label10 has not found any ticked student, so a message is shown
        ' instead of the report.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Listelenecek Hicbir Ogrenci Bulunamadi.", MsgBoxStyle.OkOnly, "Ogrenci Bulanamadi")
            Exit Sub
        End If
        Form14.SayfaNo = 1 'Ilk acilista varsayilanlar
        Form14.SiraTut = 0
        Form14.Toplam = 0
        ' ShowDialog is modal, so this form waits until Form14 is closed.
        Form14.ShowDialog()
    End Sub
End Class
