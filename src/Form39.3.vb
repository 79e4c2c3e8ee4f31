' Handles a double-click on a student row and acts on the chosen student according to the mode
' text in Label2. Mode "1" shows a panel on Form1 and calls Form1iDoldur. Mode "3" validates the
' student and then writes them into the group lesson open on Form100, with fee, history entry and
' grid totals. Mode "4" only appends the student and fee to Form102's pending list, with no
' database write. Mode "5" copies detail fields into Form66. Every refusal exits before the final
' Close, so the picker stays open for another choice.
Partial Public Class Form39
    Inherits System.Windows.Forms.Form

    Private Sub OgrencilerDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgrencilerDataGridView.CellDoubleClick
        ' A header-cell double-click reports row index -1, which has no student behind it.
        If e.RowIndex < 0 Then Exit Sub

        Dim ZamaniCek As Date
        Dim saatimiz As Integer
        Dim dakikamiz As Integer
        Dim suankisaatimiz As String
        Dim suankidakikamiz As String
        Dim ogrencivar As Boolean
        Dim ogrucreti As Decimal
        Dim ogringrup As String
        Dim Satirim As Integer
        Dim Sutunum As Integer
        Dim bloklu As Boolean
        Dim grupucreti As Decimal
        Dim grupdersucreti As Integer

        Dim Satirim2 As Integer
        Dim Sutunum2 As Integer

        Dim adsoyad As String

        Dim grp5isim1 As String
        Dim grp5isim2 As String
        Dim grp5isim3 As String

        ' Builds the current time as a zero-padded "HH:mm" string for the history record, e.g.
        ' 9:05 becomes "0" & "9" & ":" & "0" & "5" = "09:05".
        ZamaniCek = Now

        saatimiz = ZamaniCek.Hour
        dakikamiz = ZamaniCek.Minute

        suankisaatimiz = saatimiz
        If Len(suankisaatimiz) = 1 Then
            suankisaatimiz = "0" & suankisaatimiz
        End If

        suankidakikamiz = dakikamiz
        If Len(suankidakikamiz) = 1 Then
            suankidakikamiz = "0" & suankidakikamiz
        End If

        suankisaatimiz = suankisaatimiz & ":" & suankidakikamiz

        ' An empty grid stops here before any mode runs, so the form stays open.
        If OgrencilerDataGridView.Rows.Count = 0 Then Exit Sub

        If Trim(Label2.Text) = "1" Then

            Form1.Panel9.Visible = True
            Form1iDoldur()

        End If


        If Trim(Label2.Text) = "3" Then

            ' Val returns 0 for an empty or non-numeric box, so a blank remaining-rights field
            ' also triggers this prompt.
            If Val(GrupHakkiTextBox.Text) <= 0 Then
                If MsgBox(Space(10) & Trim(AdiTextBox.Text) & Chr(32) & Trim(SoyadiTextBox.Text) & " Adli Ogrencinin Grup Ders Hakki Dolmustur. Yine de Devam Edip Bu Ogrenciyi Derse Eklemek Ister Misiniz?" & Chr(13) & "(Bu Durumda Ogrencinizin Kalan Grup Ders Hakki Negatif Degere Dusecektir)", MsgBoxStyle.YesNo, "Ders Hakki Dolmus") = MsgBoxResult.No Then Exit Sub
            End If

            'ogrenci ayni derse iki kez eklenmesin

            ogrencivar = False

            ' Column 0 of Form100.DataGridView3 holds student numbers, so a match means the
            ' student is already in this lesson's list.
            If Form100.DataGridView3.Rows.Count > 0 Then
                Satirim2 = 0
                Do Until Satirim2 > Form100.DataGridView3.Rows.Count - 1

                    If Trim(Form100.DataGridView3.Rows(Satirim2).Cells(0).Value) = Trim(OgrenciNoTextBox.Text) Then
                        ogrencivar = True
                    End If

                    Satirim2 = Satirim2 + 1
                Loop
            End If

            If ogrencivar = True Then
                MsgBox(Space(10) & Trim(AdiTextBox.Text) & Chr(32) & Trim(SoyadiTextBox.Text) & " Adli Ogrenci Zaten Bu Derse Kayitli", MsgBoxStyle.OkOnly, "Ogrenci Derse Kayitli")
                Exit Sub
            End If

            ' The Label19 text is converted to Integer and passed to both conflict queries and
            ' both inserts.
            grupdersucreti = Form100.Label19.Text

            ogrencivar = False

            ' The conflict test reads the row count of GrupDersDataGridView, not the table, so it
            ' depends on that grid showing the rows this query loads. Any row from either query
            ' blocks the add.
            GrupDersTableAdapter.Cakisma(Database3DataSet.GrupDers, Format(Form100.Label16.Text, "Short date"), Trim(OgrenciNoTextBox.Text), grupdersucreti)

            If GrupDersDataGridView.Rows.Count > 0 Then
                ogrencivar = True
            End If

            DerslerTableAdapter.DersCakismasiKontrol(Database3DataSet.Dersler, Format(Form100.Label16.Text, "Short date"), Trim(OgrenciNoTextBox.Text), grupdersucreti)

            If DerslerDataGridView.Rows.Count > 0 Then
                ogrencivar = True
            End If

            If ogrencivar = True Then
                MsgBox(Space(10) & Trim(AdiTextBox.Text) & Chr(32) & Trim(SoyadiTextBox.Text) & " Adli Ogrencinin Ayni Tarih ve Saatte Baska Dersi Oldugu Icin, Bu Grup Dersine Eklenemez.", MsgBoxStyle.OkOnly, "Ogrencinin Baska Dersi Var")
                Exit Sub
            End If

            ' Picks the first-row cell that stands for the lesson's slot. For example, SAT "4" and
            ' SUT "2" give 4 + 1 + 2 * 20 = 45, so cell 45 is checked for "k".
            Satirim = SAT.Text + 1

            Sutunum = SUT.Text

            DersKapatmaOgrTableAdapter.OgrenciKapatmaBul(Database3DataSet.DersKapatmaOgr, Trim(OgrenciNoTextBox.Text))

            ' With no closure row for the student, the closure warning is skipped entirely.
            If DersKapatmaOgrDataGridView.Rows.Count > 0 Then

                If DersKapatmaOgrDataGridView.Rows(0).Cells(Satirim + Sutunum * 20).Value = "k" Then
                    If MsgBox("          Ogrencinizi Eklemek Istediginiz Dersin Bulundugu Tarih ve Saatte Ogrenciniz Ders Yazmaya Karsi Kapalidir. Yine de Devam Edip Ogrencinizi Derse Eklemek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "UYARI") = MsgBoxResult.No Then
                        Exit Sub
                    End If
                End If

            End If

            ' The lesson row is written before the fee lookup, so it is saved even if the fee
            ' lookup or the later student insert fails.
            GrupDersTableAdapter.Insert(Trim(Form100.DersKodumuz), Format(Form100.Label16.Text, "Short date"), Trim(Form100.Label17.Text), grupdersucreti, Trim(Form100.Label14.Text), Trim(OgrenciNoTextBox.Text), Trim(AdiTextBox.Text), Trim(SoyadiTextBox.Text), Trim(Form100.Label4.Text), Trim(Form100.Label1.Text), Trim(Form100.Label2.Text), Trim(Form100.Label214.Text), Trim(Form100.Label18.Text), Trim(Form100.TextBox25.Text), "GELDI")

            MuhOgretmenUcretleriTableAdapter.FillBy(Database3DataSet.MuhOgretmenUcretleri, Trim(Form100.Label4.Text))

            ' Fee is 0 when the teacher in Form100.Label4 has no fee row. The teacher's default
            ' fee in column 3 is replaced by the student's remembered group fee in column 2 when
            ' one exists.
            If MuhOgretmenUcretleriDataGridView.Rows.Count > 0 Then
                ogrucreti = MuhOgretmenUcretleriDataGridView.Rows(0).Cells(3).Value
            End If

            UcretHatirlaGrupTableAdapter.UcretBul2(Database1DataSet.UcretHatirlaGrup, Trim(OgrenciNoTextBox.Text), Trim(Form100.Label4.Text), Trim(Form100.Label14.Text))

            If UcretHatirlaGrupDataGridView.Rows.Count > 0 Then
                ogrucreti = UcretHatirlaGrupDataGridView.Rows(0).Cells(2).Value
            End If

            ' The fee is stored as text formatted with the current culture's separators, so 1500
            ' may be stored as "1,500.00" or "1.500,00".
            GrupDersOgrenciTableAdapter.Insert(Trim(Form100.DersKodumuz), Format(Form100.Label16.Text, "Short date"), Trim(Form100.Label17.Text), grupdersucreti, Trim(Form100.Label14.Text), Trim(Form100.Label214.Text), Trim(Form100.Label18.Text), Format(ogrucreti, "#,##0.00"), Trim(OgrenciNoTextBox.Text), Trim(AdiTextBox.Text), Trim(SoyadiTextBox.Text), Trim(Form100.TextBox25.Text), Trim(Form100.Label1.Text), Trim(Form100.Label4.Text), Trim(Form100.Label2.Text), "GELDI")


            'okul dışı işlem geçmişi
            Form100.IslemGecmisiOgrenciYeniTableAdapter.Insert(Trim(OgrenciNoTextBox.Text), Trim(AdiTextBox.Text), Trim(SoyadiTextBox.Text), "Ders Olusturma", Format(Today.Date, "Short Date"), Trim(suankisaatimiz), "GRUP DERSE EKLEME. (Grup: " & Trim(Form100.Label214.Text) & ", Ogretmen: " & Trim(Form100.Label15.Text) & ", Tarih: " & Format(Form100.Label16.Text, "Short date") & ", Saat: " & Trim(Form100.Label17.Text) & ")", Trim(Form5.Kullanici))

            ' Runs after both inserts and the history entry.
            OgrencilerTableAdapter.GrupDersVersSil(-1, Trim(OgrenciNoTextBox.Text))

            ' Form1 is refreshed only when Form100 was opened from Form1 and Form1 is showing this
            ' same student.
            If Trim(Form100.Label20.Text = "Form1") And Trim(Form1.OgrNumara.Text) = Trim(OgrenciNoTextBox.Text) Then Form1.SecilenOgrenciyiTabloyaDoldur()

            ' The formatted fee goes into column 4, the column the total below sums.
            Form100.DataGridView3.Rows.Add(Trim(OgrenciNoTextBox.Text), Trim(AdiTextBox.Text), Trim(SoyadiTextBox.Text), "", Format(ogrucreti, "#,##0.00"))
            Form100.Label221.Text = "Derse Kayitli Ogrenci Sayisi : " & Form100.DataGridView3.Rows.Count

            ' Resets the fee variable and re-sums column 4 of every row, including the row just
            ' added. For example, rows of 1,500.00 and 750.00 give 2,250.00.
            ogrucreti = 0

            Satirim2 = 0
            Do Until Satirim2 > Form100.DataGridView3.Rows.Count - 1
                ogrucreti = ogrucreti + Form100.DataGridView3.Rows(Satirim2).Cells(4).Value

                Satirim2 = Satirim2 + 1
            Loop

            Form100.Label22.Text = "Ogrencilerin Odeyecegi Toplam Ucret : " & Format(ogrucreti, "#,##0.00") & Chr(32) & "₺"

            MsgBox(Space(10) & Trim(AdiTextBox.Text) & Chr(32) & Trim(SoyadiTextBox.Text) & " Adli Ogrenci, Grup Dersine Basariyla Eklendi.", MsgBoxStyle.OkOnly, "Ogrenci Ekleme Basarili")

        End If

        ' Mode "4" only builds Form102's pending list on screen. No database row is written here.
        If Trim(Label2.Text) = "4" Then

            'kullanıcı ayni gruba iki kere eklestirilemesin.

            ogrencivar = False


            ' Column 0 holds the student number, as in mode "3", so duplicates are caught before
            ' any fee lookup.
            If Form102.DataGridView3.Rows.Count > 0 Then

                Satirim2 = 0

                Do Until Satirim2 > Form102.DataGridView3.Rows.Count - 1

                    If Trim(Form102.DataGridView3.Rows(Satirim2).Cells(0).Value) = Trim(OgrenciNoTextBox.Text) Then
                        ogrencivar = True
                    End If

                    Satirim2 = Satirim2 + 1
                Loop

            End If

            If ogrencivar = True Then

                MsgBox(Trim(AdiTextBox.Text) & Chr(32) & Trim(SoyadiTextBox.Text) & " Adli Ogrenci Zaten Ders Listesinde Kayitli", MsgBoxStyle.OkOnly, "Ogrenci Derse Kayitli")
                Exit Sub
            End If

            grupucreti = 0

            ' Both lookups run before the checks, so the same rule holds: the teacher's default
            ' fee in column 3 is used, then the remembered fee in column 2 replaces it. If neither
            ' lookup returns a row, the fee is 0.
            MuhOgretmenUcretleriTableAdapter.FillBy(Database3DataSet.MuhOgretmenUcretleri, Trim(Form102.Label2.Text))
            UcretHatirlaGrupTableAdapter.UcretBul2(Database1DataSet.UcretHatirlaGrup, Trim(OgrenciNoTextBox.Text), Trim(Form102.Label2.Text), Trim(Form102.ComboBox2.Text))

            If MuhOgretmenUcretleriDataGridView.Rows.Count > 0 Then
                grupucreti = MuhOgretmenUcretleriDataGridView.Rows(0).Cells(3).Value
            End If

            If UcretHatirlaGrupDataGridView.Rows.Count > 0 Then
                grupucreti = UcretHatirlaGrupDataGridView.Rows(0).Cells(2).Value
            End If

            ' Eleven values are added, leaving seven blank columns and putting the formatted fee
            ' in column 10.
            Form102.DataGridView3.Rows.Add(Trim(OgrenciNoTextBox.Text), Trim(AdiTextBox.Text), Trim(SoyadiTextBox.Text), "", "", "", "", "", "", "", Format(grupucreti, "#,##0.00"))
            Form102.Label221.Text = "Derse Katilacak Ogrenci Sayisi : " & Form102.DataGridView3.Rows.Count

            ' Column 10 of every row, including the new one, is summed back from its formatted
            ' text into the total label.
            grupucreti = 0

            If Form102.DataGridView3.Rows.Count > 0 Then

                Satirim2 = 0

                Do Until Satirim2 > Form102.DataGridView3.Rows.Count - 1
                    'Ogr ucret sütunu sayılmalı
                    grupucreti = grupucreti + Form102.DataGridView3.Rows(Satirim2).Cells(10).Value

                    Satirim2 = Satirim2 + 1
                Loop

            End If

            Form102.Label17.Text = "Ogrencilerin Odeyecegi Toplam Ucret : " & Format(grupucreti, "#,##0.00") & Chr(32) & "₺"

        End If


        ' Mode "5" fills Form66 from the student's detail row, and nothing is written when no
        ' detail row is found.
        If Trim(Label2.Text) = "5" Then

            grp5isim1 = ""
            grp5isim2 = ""
            grp5isim3 = ""

            adsoyad = ""

            MuhOgrenciDetayTableAdapter.FillBy(Database3DataSet.MuhOgrenciDetay, Trim(OgrenciNoTextBox.Text))

            If MuhOgrenciDetayDataGridView.Rows.Count > 0 Then

                Form66.TextBox2.Text = MuhOgrenciDetayDataGridView.Rows(0).Cells(20).Value
                Form66.TextBox3.Text = MuhOgrenciDetayDataGridView.Rows(0).Cells(22).Value

                ' Column 10 is cut into up to three 40-character pieces for three text boxes. A
                ' 95-character value gives pieces of 40, 40 and 15, and anything past 120
                ' characters is dropped.
                adsoyad = MuhOgrenciDetayDataGridView.Rows(0).Cells(10).Value

                If Len(adsoyad) > 40 Then

                    grp5isim1 = adsoyad.Substring(0, 40)
                    adsoyad = adsoyad.Remove(0, 40)

                    If Len(adsoyad) > 40 Then
                        grp5isim2 = adsoyad.Substring(0, 40)
                        adsoyad = adsoyad.Remove(0, 40)

                        If Len(adsoyad) > 40 Then
                            grp5isim3 = adsoyad.Substring(0, 40)
                        Else
                            grp5isim3 = adsoyad
                        End If

                    Else
                        grp5isim2 = adsoyad
                    End If

                Else
                    grp5isim1 = adsoyad
                End If

                Form66.TextBox4.Text = grp5isim1
                Form66.TextBox11.Text = grp5isim2
                Form66.TextBox12.Text = grp5isim3

            End If

        End If


        ' Reached after every mode, and also when Label2 matches none of them. The early exits
        ' above skip it, so the form closes only after a completed action.
        Close() : Me.Dispose()

    End Sub


End Class
