' Builds a student registration card as a new Word document through late-bound COM automation,
' filling it from this form's text boxes and three payment grids plus a title and grid value taken
' from Form5. The document is assembled strictly in order: a title-and-photo table, an 8x3
' personal details table, a 15x9 payment table, a signature caption and, optionally, a contract
' page pasted through the clipboard. Each new table is reached as Tables(n) in the order it was
' added, so the selection is moved to the end of the document before each insertion. Word is shown
' only after all content is written.
Imports System.Data.SqlServerCe

Partial Public Class Form55
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Click handler that generates the whole document; it reads the row counts first so the user
    ''' is warned before the slow Word work starts.
    ''' </summary>
    Private Sub Label23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label23.Click
        Dim TAKSITSAYI, I, TaksitSayı2, TaksitSayi3 As Integer
        Dim WordApp, Selection, NextPaste, vTable As Object
        Dim hata, hata2 As Exception
        Dim SozlesmeVeri As String

        ' These three counts drive both the warnings below and the loops that fill the payment
        ' table, each of which stops at 12 rows.
        TaksitSayı2 = TaksitPlanlariDataGridView.Rows.Count
        TaksitSayi3 = TaksitOdemeleriDataGridView.Rows.Count
        TAKSITSAYI = MuhOgrenciOdemeDataGridView.Rows.Count

        ' The warnings only inform; generation continues and silently drops rows beyond the
        ' twelfth.
        If TaksitSayı2 > 12 Then
            MsgBox("          Ogrencinize Ait Odenecek Taksit Borclari Kalemleriniz 12 Vadeden Fazladir. Sayfa Duzeni Kapsaminda Bu Borclarin Ilk 12 Kalemi Goruntulenecektir.", , "UYARI")
        End If
        If TaksitSayi3 > 12 Then
            MsgBox("          Ogrencinize Ait Yapilan Taksit Odemeleri Kaleminiz 12 Vadeden Fazladir. Sayfa Duzeni Kapsaminda Bu Odemelerin Ilk 12 Kalemi Goruntulenecektir.", , "UYARI")
        End If
        If TAKSITSAYI > 12 Then
            MsgBox("          Ogrencinize Ait Ders Ucreti Odeme Kalemleriniz 12 Vadeden Fazladir. Sayfa Duzeni Kapsaminda Bu Odemelerin Ilk 12 Kalemi Goruntulenecektir.", , "UYARI")
        End If


        ' Refresh forces the wait panel to paint now, because the COM calls that follow keep the
        ' UI thread busy until the end.
        BeklePanel.Visible = True
        BeklePanel.Refresh()
        WordApp = CreateObject("Word.Application")
        vTable = WordApp.Documents.Add
        Selection = WordApp.Selection.Range
        Selection = WordApp.Selection.Range

        ' Word constants: 1 row by 6 columns, default table behaviour 1 and auto-fit to content 1.
        vTable.Tables.Add(Selection, 1, 6, 1, 1)

        NextPaste = vTable.Tables(1)

        With vTable.Tables(1)
            .PreferredWidth = 500
            .Rows(1).Height = 90
        End With

        ' Merging cells 1 to 5 leaves the row with two cells: the merged title cell, and the
        ' former sixth column, which becomes Cell(1, 2) and receives the photo.
        NextPaste.Cell(1, 1).Merge(MergeTo:=NextPaste.Cell(1, 5))

        NextPaste.Cell(1, 1).Range.Font.Size = 18
        NextPaste.Cell(1, 1).Range.Font.Bold = True
        ' Alignment 1 centres the paragraphs.
        NextPaste.Cell(1, 1).Range.Paragraphs.Alignment = 1

        ' Chr(13) starts a new Word paragraph, so the institution name and the card caption sit on
        ' separate lines.
        NextPaste.Cell(1, 1).Range.Text = Trim(Form5.Label1.Text) & Chr(13) & "Öğrenci Kayıt Kartı"

        Try
            ' The photo file name is the value in row 5, column 1 of Form5's grid joined to OGRNO
            ' with a .bmp extension; if it cannot be loaded, FotoYok.jpg is tried, and if that
            ' fails too the error is swallowed and the cell stays empty.
            NextPaste.Cell(1, 2).Range.InlineShapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Fotograflar\" & Trim(Form5.BilgilerDataGridView.Rows(5).Cells(1).Value) & Trim(OGRNO) & ".bmp")

        Catch hata
            Try
                NextPaste.Cell(1, 2).Range.InlineShapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Fotograflar\FotoYok.jpg")
            Catch hata2

            End Try


        End Try


        NextPaste.Cell(1, 2).Range.Paragraphs.Alignment = 1
        ' The count check is needed because both picture loads may have failed, leaving no inline
        ' shape to resize.
        If NextPaste.Cell(1, 2).Range.InlineShapes.Count > 0 Then
            ' Width 74 and height 90 are in points, matching the 90-point height set for row 1.
            NextPaste.Cell(1, 2).Range.InlineShapes(1).Width = 74
            NextPaste.Cell(1, 2).Range.InlineShapes(1).Height = 90
        End If

        ' EndKey(6) moves to the end of the document and TypeParagraph adds a break, so the next
        ' table is created below the previous one instead of joining it.
        WordApp.Selection.EndKey(6)
        WordApp.Selection.TypeParagraph


        Selection = WordApp.Selection.Range

        ' Eight rows of three label/value cells; each label is followed by Chr(13) so the value
        ' appears beneath it.
        vTable.Tables.Add(Selection, 8, 3, 1, 1)

        NextPaste = vTable.Tables(2)


        vTable.Tables(2).PreferredWidth = 500

        NextPaste.Cell(1, 1).Range.Text = "ADI SOYADI : " & Chr(13) & Trim(AdiTextBox.Text) & " " & Trim(SoyadiTextBox.Text)
        NextPaste.Cell(1, 2).Range.Text = "SINIFI : " & Chr(13) & Trim(SinifiTextBox.Text)
        NextPaste.Cell(1, 3).Range.Text = "OKULU : " & Chr(13) & Trim(VeliCepikiTextBox.Text)
        NextPaste.Cell(2, 1).Range.Text = "ÖĞRENCİ T.C. : " & Chr(13) & Trim(OgrenciTCTextBox.Text)
        NextPaste.Cell(2, 2).Range.Text = "ANNE T.C. : " & Chr(13) & Trim(AnneTCTextBox.Text)
        NextPaste.Cell(2, 3).Range.Text = "BABA T.C. : " & Chr(13) & Trim(BabaTCTextBox.Text)
        NextPaste.Cell(3, 1).Range.Text = "VELİ ADI : " & Chr(13) & Trim(VeliAdiTextBox.Text)
        NextPaste.Cell(3, 2).Range.Text = "YAKINLIĞI : " & Chr(13) & Trim(YakinlikTextBox.Text)
        NextPaste.Cell(3, 3).Range.Text = "VELİ T.C. : " & Chr(13) & Trim(VeliTCTextBox.Text)
        NextPaste.Cell(4, 1).Range.Text = "ANNE ADI : " & Chr(13) & Trim(AnneAdiTextBox.Text)
        NextPaste.Cell(4, 2).Range.Text = "BABA ADI : " & Chr(13) & Trim(BabaAdiTextBox.Text)
        NextPaste.Cell(4, 3).Range.Text = "EV TELEFONU : " & Chr(13) & Trim(EvTelefonuTextBox.Text)
        NextPaste.Cell(5, 1).Range.Text = "ANNE MESLEK : " & Chr(13) & Trim(AnneMeslekTextBox.Text)
        NextPaste.Cell(5, 2).Range.Text = "BABA MESLEK : " & Chr(13) & Trim(BabaMeslekTextBox.Text)
        NextPaste.Cell(5, 3).Range.Text = "ÖĞRENCİ CEP : " & Chr(13) & Trim(OgrenciCepTextBox.Text)
        NextPaste.Cell(6, 1).Range.Text = "DOĞUM TARİHİ : " & Chr(13) & Format(DogumTarihiDateTimePicker.Text, "Short Date")
        NextPaste.Cell(6, 2).Range.Text = "KAYIT TARİHİ : " & Chr(13) & Format(KayitTarihiDateTimePicker.Text, "Short Date")
        NextPaste.Cell(6, 3).Range.Text = "VELİ CEP : " & Chr(13) & Trim(VeliCepTextBox.Text)


        ' Row 7 is merged into a single cell so the address can use the full width.
        NextPaste.Cell(7, 1).Merge(MergeTo:=NextPaste.Cell(7, 3))
        NextPaste.Cell(7, 1).Range.Text = "ADRES : " & Chr(13) & Trim(AdresTextBox.Text)

        NextPaste.Cell(8, 1).Range.Text = "E-POSTA ÖĞRENCİ : " & Chr(13) & Trim(EpostaTextBox.Text)
        NextPaste.Cell(8, 2).Range.Text = "E-POSTA VELİ : " & Chr(13) & Trim(Eposta2TextBox.Text)
        NextPaste.Cell(8, 3).Range.Text = "KAYIT NOTU : " & Chr(13) & Trim(NotumuzTextBox.Text)


        WordApp.Selection.EndKey(6)
        WordApp.Selection.TypeParagraph


        Selection = WordApp.Selection.Range

        vTable.Tables.Add(Selection, 15, 9, 1, 1)

        NextPaste = vTable.Tables(3)

        vTable.Tables(3).PreferredWidth = 500

        ' The header merges shift indices as they go: after merging 2–3, the original columns 4–6
        ' become cells 3–5, and after that merge the original 7–9 become cells 4–6, leaving four
        ' header cells of widths 1, 2, 3 and 3 columns that line up with row 2.
        NextPaste.Cell(1, 1).Range.Text = " "
        NextPaste.Cell(1, 2).Merge(MergeTo:=NextPaste.Cell(1, 3))
        NextPaste.Cell(1, 2).Range.Text = "ÖDENECEK TAKSİTLER"
        NextPaste.Cell(1, 3).Merge(MergeTo:=NextPaste.Cell(1, 5))
        NextPaste.Cell(1, 3).Range.Text = "YAPILAN TAKSİT ÖDEMELERİ"
        NextPaste.Cell(1, 4).Merge(MergeTo:=NextPaste.Cell(1, 6))
        NextPaste.Cell(1, 4).Range.Text = "YAPILAN DERS ÜCRETİ ÖDEMELERİ"
        NextPaste.Cell(2, 2).Range.Text = "VADE TAR."
        NextPaste.Cell(2, 3).Range.Text = "VADE TUT."
        NextPaste.Cell(2, 4).Range.Text = "ÖDEME T."
        NextPaste.Cell(2, 5).Range.Text = "ÖDEME T."
        NextPaste.Cell(2, 6).Range.Text = "MAKBUZ"
        NextPaste.Cell(2, 7).Range.Text = "ÖDEME T."

        NextPaste.Cell(2, 8).Range.Text = "ÖDEME T."
        NextPaste.Cell(2, 9).Range.Text = "MAKBUZ"
        ' Rows 3 to 14 are numbered 1 to 12 regardless of how many grid rows exist.
        For I = 1 To 12

            NextPaste.Cell(I + 2, 1).Range.Text = I
        Next

        If TaksitSayı2 > 0 Then
            For I = 0 To Math.Min(TaksitSayı2, 12) - 1

                NextPaste.Cell(I + 3, 2).Range.Text = TaksitPlanlariDataGridView.Rows(I).Cells(0).Value
                NextPaste.Cell(I + 3, 3).Range.Text = TaksitPlanlariDataGridView.Rows(I).Cells(1).Value
            Next
        End If

        If TaksitSayi3 > 0 Then
            For I = 0 To Math.Min(TaksitSayi3, 12) - 1

                ' Taksit payments fill columns 4 to 6 and lesson-fee payments fill columns 7 to 9,
                ' matching the merged headers above.
                NextPaste.Cell(I + 3, 4).Range.Text = TaksitOdemeleriDataGridView.Rows(I).Cells(0).Value
                NextPaste.Cell(I + 3, 5).Range.Text = TaksitOdemeleriDataGridView.Rows(I).Cells(1).Value
                NextPaste.Cell(I + 3, 6).Range.Text = TaksitOdemeleriDataGridView.Rows(I).Cells(2).Value
            Next
        End If

        If TAKSITSAYI > 0 Then
            For I = 0 To Math.Min(TAKSITSAYI, 12) - 1

                NextPaste.Cell(I + 3, 7).Range.Text = MuhOgrenciOdemeDataGridView.Rows(I).Cells(0).Value
                NextPaste.Cell(I + 3, 8).Range.Text = MuhOgrenciOdemeDataGridView.Rows(I).Cells(1).Value
                NextPaste.Cell(I + 3, 9).Range.Text = MuhOgrenciOdemeDataGridView.Rows(I).Cells(2).Value
            Next
        End If

        ' Row 15 holds the totals, whose text is copied from Label3, Label7 and Label9 under each
        ' group's amount column.
        NextPaste.Cell(15, 2).Range.Text = "TOPLAM"
        NextPaste.Cell(15, 4).Range.Text = "TOPLAM"
        NextPaste.Cell(15, 7).Range.Text = "TOPLAM"

        NextPaste.Cell(15, 3).Range.Text = Label3.Text
        NextPaste.Cell(15, 5).Range.Text = Label7.Text
        NextPaste.Cell(15, 8).Range.Text = Label9.Text

        ' Three empty paragraphs leave space above the signature caption.
        WordApp.Selection.EndKey(6)
        WordApp.Selection.TypeParagraph
        WordApp.Selection.TypeParagraph
        WordApp.Selection.TypeParagraph


        WordApp.Selection.TypeText("VELİ İMZA")


        ' The contract is added only when the box is checked and the combo box has items;
        ' InsertBreak(7) is a page break, so it starts on its own page.
        If CheckBox1.Checked = True Then
            WordApp.Selection.InsertBreak(7)

            If SozlesmelerComboBox.Items.Count > 0 Then

                ' Placeholders are replaced one after another with the Replace function's default
                ' binary comparison, so a tag whose case differs is left as is.
                SozlesmeVeri = Replace(IcerikTextBox.Text, "[OgrAd]", Trim(AdiTextBox.Text) & " " & Trim(SoyadiTextBox.Text))
                SozlesmeVeri = Replace(SozlesmeVeri, "[SinifAd]", Trim(SinifiTextBox.Text))
                SozlesmeVeri = Replace(SozlesmeVeri, "[OkulAd]", Trim(VeliCepikiTextBox.Text))
                SozlesmeVeri = Replace(SozlesmeVeri, "[AnneAd]", Trim(AnneAdiTextBox.Text))
                SozlesmeVeri = Replace(SozlesmeVeri, "[BabaAd]", Trim(BabaAdiTextBox.Text))
                SozlesmeVeri = Replace(SozlesmeVeri, "[VeliAd]", Trim(VeliAdiTextBox.Text))
                SozlesmeVeri = Replace(SozlesmeVeri, "[OgrTC]", Trim(OgrenciTCTextBox.Text))
                SozlesmeVeri = Replace(SozlesmeVeri, "[AnneTC]", Trim(AnneTCTextBox.Text))
                SozlesmeVeri = Replace(SozlesmeVeri, "[BabaTC]", Trim(BabaTCTextBox.Text))
                SozlesmeVeri = Replace(SozlesmeVeri, "[VeliTC]", Trim(VeliTCTextBox.Text))
                SozlesmeVeri = Replace(SozlesmeVeri, "[OgrCep]", Trim(OgrenciCepTextBox.Text))
                SozlesmeVeri = Replace(SozlesmeVeri, "[VeliCep]", Trim(VeliCepTextBox.Text))
                SozlesmeVeri = Replace(SozlesmeVeri, "[KurumAdiniz]", Trim(Form5.Label1.Text))
                SozlesmeVeri = Replace(SozlesmeVeri, "[Yakinlik]", Trim(YakinlikTextBox.Text))

                ' The text is placed on the clipboard as RTF so Word pastes it with its
                ' formatting; this replaces whatever the user had on the clipboard.
                System.Windows.Forms.Clipboard.SetText(SozlesmeVeri, TextDataFormat.Rtf)
                WordApp.Selection.Paste()
            End If
        End If

        WordApp.Visible = True

        ' WholeStory selects every paragraph so that SpaceAfter 0 applies throughout, and
        ' HomeKey(6) returns the cursor to the start of the document.
        WordApp.Selection.WholeStory()
        WordApp.Selection.Paragraphs.SpaceAfter = 0
        WordApp.Selection.HomeKey(6)
        BeklePanel.Visible = False


    End Sub
End Class
