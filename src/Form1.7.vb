' Handles the clicks of label-style buttons that move the displayed week and open follow-up
' dialogs for the selected teacher or student. Label2 holds the week's start date as text and
' Label69 mirrors it. After each date change, the same three refresh calls run in order:
' TarihBoxDoldur, then the teacher table, then the student table. The dialog handlers first check
' that a teacher code or student number is filled in. They then copy values into the target form's
' members before showing it modally.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label

#Region "YeniDersProgramı"
    Private Sub Label134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label134.Click
        ' Goes back one week by parsing Label2's text with CDate, so the label must already hold a
        ' parseable date or this throws. For example, a start of 10 March becomes 3 March.
        Label2.Text = DateAdd(DateInterval.Day, -(7), CDate(Label2.Text))
        Label69.Text = Label2.Text
        TarihBoxDoldur()
        SecilenOgretmeniTabloyaDoldur()
        SecilenOgrenciyiTabloyaDoldur()
    End Sub

    Private Sub Label135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label135.Click
        ' Each branch sets Label2 to the Monday of the current week by subtracting the days
        ' elapsed since Monday. Sunday therefore goes back 6 days rather than forward 1, and a
        ' Thursday goes back 3.
        If Today().DayOfWeek = DayOfWeek.Monday Then
            Label2.Text = Today().Date
        End If

        If Today().DayOfWeek = DayOfWeek.Tuesday Then
            Label2.Text = DateAdd(DateInterval.Day, -(1), Today().Date)
        End If

        If Today().DayOfWeek = DayOfWeek.Wednesday Then
            Label2.Text = DateAdd(DateInterval.Day, -(2), Today().Date)
        End If

        If Today().DayOfWeek = DayOfWeek.Thursday Then
            Label2.Text = DateAdd(DateInterval.Day, -(3), Today().Date)
        End If

        If Today().DayOfWeek = DayOfWeek.Friday Then
            Label2.Text = DateAdd(DateInterval.Day, -(4), Today().Date)
        End If

        If Today().DayOfWeek = DayOfWeek.Saturday Then
            Label2.Text = DateAdd(DateInterval.Day, -(5), Today().Date)
        End If

        If Today().DayOfWeek = DayOfWeek.Sunday Then
            Label2.Text = DateAdd(DateInterval.Day, -(6), Today().Date)
        End If

        ' Label69 is copied only after Label2 is final, so both show the same date before the
        ' tables refresh.
        Label69.Text = Label2.Text
        TarihBoxDoldur()
        SecilenOgretmeniTabloyaDoldur()
        SecilenOgrenciyiTabloyaDoldur()
    End Sub

    Private Sub Label138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label138.Click
        ' Goes forward one week with the same parse as going back. For example, 3 March becomes 10
        ' March.
        Label2.Text = DateAdd(DateInterval.Day, 7, CDate(Label2.Text))
        Label69.Text = Label2.Text
        TarihBoxDoldur()
        SecilenOgretmeniTabloyaDoldur()
        SecilenOgrenciyiTabloyaDoldur()
    End Sub

    Private Sub Label139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label139.Click
        'yetki kısıtlaması
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(1)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ders Olusturma - Kopyalama Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        ' Whitespace-only teacher codes count as empty, so a teacher must be chosen before Form26
        ' can open.
        If Trim(OgrtKodu.Text) = "" Then
            MsgBox("          Henuz hicbir ogretmen secmemissiniz. Lutfen once 'Ogretmen Bul' butonuna basarak bir ogretmen seciniz.", MsgBoxStyle.OkOnly, "Ogretmen Secilmemis")
            Exit Sub
        End If

        Form26.ShowDialog()
    End Sub

    Private Sub Label140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label140.Click
        If Trim(OgrtKodu.Text) = "" Then
            MsgBox("          Henuz hicbir ogretmen secmemissiniz. Lutfen once 'Ogretmen Bul' butonuna basarak el listesi almak isteginiz ogretmeni seciniz.", MsgBoxStyle.OkOnly, "Ogretmen Secilmemis")
            Exit Sub
        End If
        ' Form17's marker label and teacher number are set before ShowDialog so they are already
        ' in place when the form loads.
        Form17.Label4.Text = "DersYazmadan"
        Form17.GelenOgrtNo = Trim(OgrtKodu.Text)
        Form17.ShowDialog()
    End Sub

    Private Sub Label144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label144.Click
        If Trim(OgrtKodu.Text) = "" Then
            MsgBox("          Henuz hicbir ogretmen secmemissiniz. Lutfen once 'Ogretmen Bul' butonuna basarak, 1-1 derslerini toplu olarak secip silmek istediginiz ogretmeni seciniz.", MsgBoxStyle.OkOnly, "Ogretmen Secilmemis")
            Exit Sub
        End If
        ' Passes the trimmed name, surname, ComboBox1 text and teacher code to Form54 before
        ' showing it.
        Form54.Label11.Text = Trim(OgrtAdi.Text)
        Form54.Label12.Text = Trim(OgrtSoyadi.Text)
        Form54.Label15.Text = Trim(ComboBox1.Text)
        Form54.OgretmenNo = Trim(OgrtKodu.Text)
        Form54.ShowDialog()
    End Sub

    Private Sub Label145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label145.Click
        If Trim(OgrNumara.Text) = "" Then
            MsgBox("          Henuz hicbir ogrenci secmemissiniz. Lutfen once 'Ogrenci Bul' butonuna basarak ogrenciyi seciniz.", MsgBoxStyle.OkOnly, "Ogrenci Secilmemis")
            Exit Sub
        End If
        ' The trimmed student number is stored in Form55.OGRNO before the modal dialog opens.
        Form55.OGRNO = Trim(OgrNumara.Text)
        Form55.ShowDialog()
    End Sub
#End Region

End Class
