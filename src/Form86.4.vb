' Two click handlers read the selected row of DataGridView1, copy its cells into fields on another
' form and then open that form modally. Label19 passes the row's date, amount and description to
' Form118. Label62 first requires a non-"Yonetici" user to hold permission 26 and the row to have
' a receipt number. It then splits the amount into a whole part and a two-digit kuruş string and
' fills Form52's receipt fields.
Partial Public Class Form86
    Inherits System.Windows.Forms.Form

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        ' With an empty grid CurrentRow has no row to read, so the handler stops here.
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If
        Form118.kime = "-"
        Form118.tarih = DataGridView1.CurrentRow.Cells(0).Value
        Form118.miktar = "1"
        Form118.geneltoplam = DataGridView1.CurrentRow.Cells(4).Value
        Form118.ozelaciklama = DataGridView1.CurrentRow.Cells(3).Value
        Form118.ShowDialog()
    End Sub

    Private Sub Label62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label62.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            ' YetkiBul must run first. An empty YetkilerDataGridView afterwards means the
            ' permission was not found.
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then ' Yetkisi yok ise
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim MakbuzVar As String = DataGridView1.CurrentRow.Cells(6).Value
        ' A "-" in column 6 marks income saved without a receipt number, so there is nothing to
        ' print.
        If MakbuzVar = "-" Then
            MsgBox("          Sectiginiz Gelire Ait Sisteme Kayitli Herhangi Bir Makbuz Bulunamadi. Gelir Kaydinizi, Programinizin Gelir Makbuzu Olusturma Guncellemesinden Once Olusturduysaniz Makbuz Kaydiniz Bulunmayabilir. Yeni Gelirlerinize Ait Makbuzlar Otomatik Olarak Olusturulup Saklanacaktir.", , "Makbuz Bulunamadi")
            Exit Sub
        End If
        Dim YuvarlaKsz As Decimal
        Dim kurus As Integer
        Dim hesap As Decimal
        Dim HesapToplam As Decimal
        YuvarlaKsz = DataGridView1.CurrentRow.Cells(4).Value
        ' Worked example: 125.07 gives hesap 12507 and HesapToplam 12500, so kurus is 7.
        hesap = YuvarlaKsz * 100
        HesapToplam = Int(YuvarlaKsz)
        HesapToplam = HesapToplam * 100
        kurus = CInt(hesap - HesapToplam)
        Form52.OdenecekKurus = kurus
        ' The checks below replace values 0 to 9 with zero-padded text, so 7 becomes "07". Values
        ' from 10 up keep the number assigned above.
        If kurus = 0 Then
            Form52.OdenecekKurus = "00"
        End If
        If kurus = 1 Then
            Form52.OdenecekKurus = "01"
        End If
        If kurus = 2 Then
            Form52.OdenecekKurus = "02"
        End If
        If kurus = 3 Then
            Form52.OdenecekKurus = "03"
        End If
        If kurus = 4 Then
            Form52.OdenecekKurus = "04"
        End If
        If kurus = 5 Then
            Form52.OdenecekKurus = "05"
        End If
        If kurus = 6 Then
            Form52.OdenecekKurus = "06"
        End If
        If kurus = 7 Then
            Form52.OdenecekKurus = "07"
        End If
        If kurus = 8 Then
            Form52.OdenecekKurus = "08"
        End If
        If kurus = 9 Then
            Form52.OdenecekKurus = "09"
        End If
        ' Int drops the fraction, so 125.07 gives "125".
        Form52.OdenecekTutar = CStr(Int(YuvarlaKsz))
        Form52.TeslimAlan = ""
        Form52.TeslimEden = ""
        Form52.Notumuz = Trim(DataGridView1.CurrentRow.Cells(3).Value)
        Form52.MakbuzNo = Trim(DataGridView1.CurrentRow.Cells(6).Value)
        Form52.OgrenciNo = "~"
        Form52.AdiSoyadi = Trim(DataGridView1.CurrentRow.Cells(1).Value)
        Form52.Sinifi = Trim(DataGridView1.CurrentRow.Cells(2).Value)
        Form52.Tarihimiz = (DataGridView1.CurrentRow.Cells(0).Value)
        ' Every receipt field is set above, before the modal dialog opens.
        Form52.ShowDialog()

    End Sub

End Class
