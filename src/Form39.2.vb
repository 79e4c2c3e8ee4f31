' A student picker with several uses. Typing into TextBox1 reloads the student list by surname,
' the Up and Down keys step through the matches, and Enter acts on the current student according
' to the mode code held in Label2. With code "3" the student is checked and then enrolled in the
' group lesson open on Form100, which writes lesson, fee and history records. With code "4" the
' student is added to Form102's list with a fee, and with code "5" detail text is split into
' blocks for Form66. After Enter completes without an early Exit Sub, the form closes and disposes
' itself.
Partial Public Class Form39
    Inherits System.Windows.Forms.Form

    Friend WithEvents OgrencilerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GrupHakkiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GrupDersTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersTableAdapter
    Friend WithEvents GrupDersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DerslerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter
    Friend WithEvents DerslerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents MuhOgretmenUcretleriTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhOgretmenUcretleriTableAdapter
    Friend WithEvents MuhOgretmenUcretleriDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents GrupDersOgrenciTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.GrupDersOgrenciTableAdapter
    Friend WithEvents Database1DataSet As WindowsApplication1.Database1DataSet
    Friend WithEvents UcretHatirlaGrupTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.UcretHatirlaGrupTableAdapter
    Friend WithEvents UcretHatirlaGrupDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DersKapatmaOgrTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaOgrTableAdapter
    Friend WithEvents DersKapatmaOgrDataGridView As System.Windows.Forms.DataGridView

    Private Sub TextBox1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown

        ' Arrow keys move the shared binding position, and sending {END} puts the caret back at
        ' the end of the search text. This runs on every key, before and apart from the Enter
        ' handling below.
        If e.KeyCode = Keys.Up Then
            OgrencilerBindingSource.MovePrevious()
            SendKeys.Send("{END}")
        End If
        If e.KeyCode = Keys.Down Then
            OgrencilerBindingSource.MoveNext()
            SendKeys.Send("{END}")
        End If

        Dim SAATbaslangictemp As Integer
        Dim DakikaSonTemp As Integer
        Dim DakikaSon As String
        Dim SaatBaslangic As String
        Dim indis As Integer
        Dim CakismaVarMi As Boolean
        Dim Ucretfarki As Decimal

        ' Builds a zero-padded "HH:MM" time from the clock, so 9:05 becomes "09:05". Only the
        ' group-enrolment history record uses it.
        SAATbaslangictemp = Now.Hour
        DakikaSonTemp = Now.Minute

        SaatBaslangic = SAATbaslangictemp

        If Len(SaatBaslangic) = 1 Then
            SaatBaslangic = "0" & SaatBaslangic
        End If

        DakikaSon = DakikaSonTemp

        If Len(DakikaSon) = 1 Then
            DakikaSon = "0" & DakikaSon
        End If

        SaatBaslangic = SaatBaslangic + ":" + DakikaSon



        If e.KeyCode = Keys.Enter Then

            ' An empty result list means there is no student to act on, so Enter does nothing and
            ' the form stays open.
            If OgrencilerDataGridView.Rows.Count = 0 Then Exit Sub

            ' Code "1" shows Form1's Panel9 and calls Form1iDoldur before the form closes.
            If Trim(Label2.Text) = "1" Then 'bireyse

                Form1.Panel9.Visible = True
                Form1iDoldur()

            End If

            If Trim(Label2.Text) = "3" Then 'gruba ekle

                ' Val gives 0 for blank or non-numeric text, so those cases also reach this
                ' prompt. Answering Yes lets the remaining group allowance go negative.
                If Val(GrupHakkiTextBox.Text) <= 0 Then

                    If MsgBox("          " + Trim(AdiTextBox.Text) + " " + Trim(SoyadiTextBox.Text) + " Adli Ogrencinin Grup Ders Hakki Dolmustur. Yine de Devam Edip Bu Ogrenciyi Derse Eklemek Ister Misiniz?" + Chr(13) + "(Bu Durumda Ogrencinizin Kalan Grup Ders Hakki Negatif Degere Dusecektir)", MsgBoxStyle.YesNo, "Ders Hakki Dolmus") = MsgBoxResult.No Then Exit Sub

                End If

                CakismaVarMi = False

                ' Matches the student number against column 0 of Form100's roster, so the same
                ' student cannot be added to the open lesson twice.
                If Form100.DataGridView3.Rows.Count > 0 Then

                    For indis = 0 To Form100.DataGridView3.Rows.Count - 1

                        If Trim(Form100.DataGridView3.Rows(indis).Cells(0).Value) = Trim(OgrenciNoTextBox.Text) Then

                            CakismaVarMi = True

                        End If

                    Next

                End If

                If CakismaVarMi = True Then

                    MsgBox("          " + Trim(AdiTextBox.Text) + " " + Trim(SoyadiTextBox.Text) + " Adli Ogrenci Zaten Bu Derse Kayitli", MsgBoxStyle.OkOnly, "Ogrenci Derse Kayitli")
                    Exit Sub

                End If

                Dim GrupDersHocaNo As Integer
                ' The teacher number is read from label text by implicit conversion, so the label
                ' must hold an integer.
                GrupDersHocaNo = Form100.Label19.Text

                CakismaVarMi = False
                ' Both schedule queries take the lesson date, the student and the teacher. The
                ' code treats any row shown in the matching grid as a clash, so this depends on
                ' each grid displaying the table that was just filled.
                GrupDersTableAdapter.Cakisma(Database3DataSet.GrupDers, Format(Form100.Label16.Text, "Short date"), Trim(OgrenciNoTextBox.Text), GrupDersHocaNo)  'grup dersleri koltugu kontrol ediyor.

                If GrupDersDataGridView.Rows.Count > 0 Then

                    CakismaVarMi = True

                End If
                DerslerTableAdapter.DersCakismasiKontrol(Database3DataSet.Dersler, Format(Form100.Label16.Text, "Short date"), Trim(OgrenciNoTextBox.Text), GrupDersHocaNo)  'bu tarih ve saatte baska hoca yanima ders almis mi

                If DerslerDataGridView.Rows.Count > 0 Then

                    CakismaVarMi = True

                End If

                If CakismaVarMi = True Then

                    MsgBox("          " + Trim(AdiTextBox.Text) + " " + Trim(SoyadiTextBox.Text) + " Adli Ogrencinin Ayni Tarih ve Saatte Baska Dersi Oldugu Icin, Bu Grup Dersine Eklenemez.", MsgBoxStyle.OkOnly, "Ogrencinin Baska Dersi Var")

                    Exit Sub

                End If


                'sat sut

                Dim SAT2, SUT2 As Integer

                SAT2 = SAT.Text
                SUT2 = SUT.Text

                MsgBox(SAT2 & "             " & SUT2)
                ' Checks whether the student is blocked from taking lessons at the chosen slot.
                DersKapatmaOgrTableAdapter.OgrenciKapatmaBul(Database3DataSet.DersKapatmaOgr, Trim(OgrenciNoTextBox.Text))

                If DersKapatmaOgrDataGridView.Rows.Count > 0 Then

                    ' The block flags sit in one row, 20 columns per SUT step, so SAT=3 and SUT=2
                    ' read column 3 + 1*20 = 23. A value of "k" only warns, and the user may still
                    ' go on.
                    If DersKapatmaOgrDataGridView.Rows(0).Cells(SAT2 + ((SUT2 - 1) * 20)).Value = "k" Then 'Ders Kapamaya cakisiyor.

                        If MsgBox("          Ogrencinizi Eklemek Istediginiz Dersin Bulundugu Tarih ve Saatte Ogrenciniz Ders Yazmaya Karsi Kapalidir. Yine de Devam Edip Ogrencinizi Derse Eklemek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "UYARI") = MsgBoxResult.No Then Exit Sub

                    End If

                End If

                ' Writes the group lesson row with status "GELDI". This happens before the fee is
                ' worked out, so it does not depend on fee data.
                GrupDersTableAdapter.Insert(Trim(Form100.DersKodumuz), Format(Form100.Label16.Text, "Short date"), Trim(Form100.Label17.Text), GrupDersHocaNo, Trim(Form100.Label14.Text), Trim(OgrenciNoTextBox.Text), Trim(AdiTextBox.Text), Trim(SoyadiTextBox.Text), Trim(Form100.Label4.Text), Trim(Form100.Label1.Text), Trim(Form100.Label2.Text), Trim(Form100.Label214.Text), Trim(Form100.Label18.Text), Trim(Form100.TextBox25.Text), "GELDI")

                ' The fee defaults to 0 and is replaced by column 3 of the teacher fee row when
                ' one exists. A remembered fee for this student, teacher and group then overrides
                ' both, because it is applied second.
                MuhOgretmenUcretleriTableAdapter.FillBy(Database3DataSet.MuhOgretmenUcretleri, Trim(Form100.Label4.Text))

                Ucretfarki = 0

                If MuhOgretmenUcretleriDataGridView.Rows.Count > 0 Then

                    Ucretfarki = MuhOgretmenUcretleriDataGridView.Rows(0).Cells(3).Value

                End If

                UcretHatirlaGrupTableAdapter.UcretBul2(Database1DataSet.UcretHatirlaGrup, Trim(OgrenciNoTextBox.Text), Trim(Form100.Label4.Text), Trim(Form100.Label14.Text))

                If UcretHatirlaGrupDataGridView.Rows.Count > 0 Then

                    Ucretfarki = UcretHatirlaGrupDataGridView.Rows(0).Cells(2).Value

                End If


                ' The fee is stored as formatted text, so 1250.5 is written as "1,250.50".
                GrupDersOgrenciTableAdapter.Insert(Trim(Form100.DersKodumuz), Format(Form100.Label16.Text, "Short date"), Trim(Form100.Label17.Text), GrupDersHocaNo, Trim(Form100.Label14.Text), Trim(Form100.Label214.Text), Trim(Form100.Label18.Text), Format(Ucretfarki, "#,##0.00"), Trim(OgrenciNoTextBox.Text), Trim(AdiTextBox.Text), Trim(SoyadiTextBox.Text), Trim(Form100.TextBox25.Text), Trim(Form100.Label1.Text), Trim(Form100.Label4.Text), Trim(Form100.Label2.Text), "GELDI")

                ' Logs the enrolment in the history table with today's date, the HH:MM time built
                ' above and the current user from Form5.
                Form100.IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(OgrenciNoTextBox.Text), Trim(AdiTextBox.Text), Trim(SoyadiTextBox.Text), "Ders Olusturma", Format(Today.Date, "Short Date"), Trim(SaatBaslangic), "GRUP DERSE EKLEME. (Grup: " + Trim(Form100.Label214.Text) + ", Ogretmen: " + Trim(Form100.Label15.Text) + ", Tarih: " + Format(Form100.Label16.Text, "Short date") + ", Saat: " + Trim(Form100.Label17.Text) + ")", Trim(Form5.Kullanici))

                OgrencilerTableAdapter.GrupDersVersSil(-1, Trim(OgrenciNoTextBox.Text))

                ' Form1 is refreshed only when the lesson form came from Form1 and Form1 is
                ' showing this same student.
                If Trim(Form100.Label20.Text = "Form1") And Trim(Form1.OgrNumara.Text) = Trim(OgrenciNoTextBox.Text) Then

                    Form1.SecilenOgrenciyiTabloyaDoldur()

                End If

                ' The new roster row puts the fee in column 4, and the total below sums that
                ' column over every row.
                Form100.DataGridView3.Rows.Add(Trim(OgrenciNoTextBox.Text), Trim(AdiTextBox.Text), Trim(SoyadiTextBox.Text), "", Format(Ucretfarki, "#,##0.00"))

                Form100.Label221.Text = "Derse Kayitli Ogrenci Sayisi : " & Form100.DataGridView3.Rows.Count

                Ucretfarki = 0

                For indis = 0 To Form100.DataGridView3.Rows.Count - 1

                    ' Each cell holds formatted text, and VB converts it back to Decimal when
                    ' adding. For example, "1,250.50" plus "300.00" gives 1550.5.
                    Ucretfarki = Ucretfarki + Form100.DataGridView3.Rows(indis).Cells(4).Value

                Next

                Form100.Label22.Text = "Ogrencilerin Odeyecegi Toplam Ucret : " & Format(Ucretfarki, "#,##0.00") & " ₺"

                MsgBox("          " + Trim(AdiTextBox.Text) + " " + Trim(SoyadiTextBox.Text) + " Adli Ogrenci, Grup Dersine Basariyla Eklendi.", MsgBoxStyle.OkOnly, "Ogrenci Ekleme Basarili")
            End If

            ' Code "4" only updates Form102's on-screen list and totals. Nothing is written to the
            ' database on this path.
            If Trim(Label2.Text) = "4" Then   'diger dersler (etut, yabanci dil, online)

                CakismaVarMi = False

                If Form102.DataGridView3.Rows.Count > 0 Then

                    For indis = 0 To Form102.DataGridView3.Rows.Count - 1

                        ' Stops a second entry of the same student number in Form102's list.
                        If Trim(Form102.DataGridView3.Rows(indis).Cells(0).Value) = Trim(OgrenciNoTextBox.Text) Then

                            CakismaVarMi = True

                        End If

                    Next

                End If

                If CakismaVarMi = True Then

                    MsgBox(Trim(AdiTextBox.Text) + " " + Trim(SoyadiTextBox.Text) + " Adli Ogrenci Zaten Ders Listesinde Kayitli", MsgBoxStyle.OkOnly, "Ogrenci Derse Kayitli")
                    Exit Sub

                End If

                Ucretfarki = 0
                MuhOgretmenUcretleriTableAdapter.FillBy(Database3DataSet.MuhOgretmenUcretleri, Trim(Form102.Label2.Text))


                ' Both lookups run first, and the checks then apply them in the same order as the
                ' group path, so a remembered fee wins over the teacher's default. The group key
                ' here comes from ComboBox2 rather than a label.
                UcretHatirlaGrupTableAdapter.UcretBul2(Database1DataSet.UcretHatirlaGrup, Trim(OgrenciNoTextBox.Text), Trim(Form102.Label2.Text), Trim(Form102.ComboBox2.Text))

                If MuhOgretmenUcretleriDataGridView.Rows.Count > 0 Then

                    Ucretfarki = MuhOgretmenUcretleriDataGridView.Rows(0).Cells(3).Value


                End If

                If UcretHatirlaGrupDataGridView.Rows.Count > 0 Then

                    Ucretfarki = UcretHatirlaGrupDataGridView.Rows(0).Cells(2).Value


                End If


                Form102.DataGridView3.Rows.Add(Trim(OgrenciNoTextBox.Text), Trim(AdiTextBox.Text), Trim(SoyadiTextBox.Text), "", "", "", "", "", "", "", Format(Ucretfarki, "#,##0.00"))

                Form102.Label221.Text = "Derse Katilacak Ogrenci Sayisi : " & Form102.DataGridView3.Rows.Count

                Ucretfarki = 0

                If Form102.DataGridView3.Rows.Count > 0 Then

                    For indis = 0 To Form102.DataGridView3.Rows.Count - 1

                        Ucretfarki = Ucretfarki + Form102.DataGridView3.Rows(indis).Cells(10).Value
                    Next
                End If

                Form102.Label17.Text = "Ogrencilerin Odeyecegi Toplam Ucret : " & Format(Ucretfarki, "#,##0.00") & " ₺"

            End If


            ' Code "5" copies the first detail row's fields into Form66. If the student has no
            ' detail row, Form66 is left unchanged.
            If Trim(Label2.Text) = "5" Then 'rapor olustur


                Dim OkTemp, IkinciBlok, UcuncuBlok, DorduncuBlok As String

                IkinciBlok = ""
                UcuncuBlok = ""
                DorduncuBlok = ""
                OkTemp = ""

                MuhOgrenciDetayTableAdapter.FillBy(Database3DataSet.MuhOgrenciDetay, Trim(OgrenciNoTextBox.Text))

                If MuhOgrenciDetayDataGridView.Rows.Count > 0 Then

                    Form66.TextBox2.Text = MuhOgrenciDetayDataGridView.Rows(0).Cells(20).Value
                    Form66.TextBox3.Text = MuhOgrenciDetayDataGridView.Rows(0).Cells(22).Value

                    OkTemp = MuhOgrenciDetayDataGridView.Rows(0).Cells(10).Value

                    ' Column 10 is split into 40-character blocks. A 130-character text gives 40,
                    ' then 40, then 40 of the last 50, so the final 10 characters are not shown.
                    ' Text of 40 characters or fewer fills only the first box.
                    If Len(OkTemp) > 40 Then

                        IkinciBlok = OkTemp.Substring(0, 40)
                        OkTemp = OkTemp.Remove(0, 40)

                        If Len(OkTemp) > 40 Then

                            UcuncuBlok = OkTemp.Substring(0, 40)
                            OkTemp = OkTemp.Remove(0, 40)

                            If Len(OkTemp) > 40 Then

                                DorduncuBlok = OkTemp.Substring(0, 40)


                            Else

                                DorduncuBlok = OkTemp

                            End If

                        Else
                            UcuncuBlok = OkTemp

                        End If

                    Else
                        IkinciBlok = OkTemp


                    End If

                    Form66.TextBox4.Text = IkinciBlok
                    Form66.TextBox11.Text = UcuncuBlok
                    Form66.TextBox12.Text = DorduncuBlok


                End If


            End If


            ' This is reached after every mode that does not exit early. Paths that end with Exit
            ' Sub leave the form open so another student can be chosen.
            Close() : Me.Dispose()

        End If

    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        ' The search text is trimmed and lowercased, then title-cased, so "  yILMAZ" becomes
        ' "Yilmaz". The list is then reloaded by surname and resized on every keystroke.
        OgrencilerTableAdapter.SoyadaGoreBul(Database3DataSet.Ogrenciler, StrConv(LCase(Trim(TextBox1.Text)), VbStrConv.ProperCase))
        ListeBoyutlandir()
    End Sub


End Class
