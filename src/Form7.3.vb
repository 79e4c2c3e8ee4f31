' Settings screen for a form that keeps two sets of twenty time boxes, three editable lookup lists
' and a rich-text document editor in step with the database. Each click handler checks its input,
' asks for confirmation where it deletes or overwrites, calls a table-adapter query, and then
' refills the matching table in Database2DataSet so the bound grids and boxes show the new state.
' The list handlers share one sequence: change the data, refill, call a resize helper, clear the
' input box and put focus back in it. The placeholder handlers only edit RichTextBox1 in memory,
' and the text reaches the database only through Label179 or Label180.
Imports System.Data.SqlServerCe
Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label171 reads all twenty elements, indices 0 to 19, so each slot must hold a control before
    ''' that click or a NullReferenceException is thrown.
    ''' </summary>
    Dim HaftaIciSaatler(19) As MaskedTextBox

    ''' <summary>
    ''' Paired with HaftaIciSaatler index for index, and saved by the same SaatGuncelle call shape
    ''' with a different final tag.
    ''' </summary>
    Dim HaftaSonuSaatler(19) As MaskedTextBox

    ''' <summary>
    ''' This adapter comes from Database3DataSet, while every other adapter here works on
    ''' Database2DataSet, so saving the time boxes touches a different dataset from the lists and
    ''' documents.
    ''' </summary>
    Friend WithEvents SaatlerTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.SaatlerTableAdapter
    ''' <summary>
    ''' Holds the Konular, DigerGelirTurleri, DigerGiderTurleri and Sozlesmeler tables that the
    ''' handlers refill after each insert, delete or update.
    ''' </summary>
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents KonularTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.KonularTableAdapter
    Friend WithEvents KonularDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents DigerGelirTurleriTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.DigerGelirTurleriTableAdapter
    Friend WithEvents DigerGiderTurleriTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.DigerGiderTurleriTableAdapter
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents DigerGiderTurleriDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DigerGelirTurleriDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents SozlesmelerTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.SozlesmelerTableAdapter
    Friend WithEvents SozlesmelerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Metin_KoduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IcerikTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Saves both time sets and a shared count that is the larger number of filled boxes in either
    ''' set, never below 3.
    ''' </summary>
    Private Sub Label171_Click(sender As Object, e As EventArgs) Handles Label171.Click
        Dim Oge1Say As Integer = 0
        Dim Oge2Say As Integer = 0
        Dim BabaDeg As Integer = 0

        For BabaSay As Integer = 0 To 19
            ' A box whose trimmed text is just ":" is counted as empty, because that is all an
            ' unfilled time mask leaves behind.
            If Trim(HaftaIciSaatler(BabaSay).Text) <> ":" Then
                Oge1Say = Oge1Say + 1
            End If
            If Trim(HaftaSonuSaatler(BabaSay).Text) <> ":" Then
                Oge2Say = Oge2Say + 1
            End If
        Next

        ' The two If tests together pick the larger count, and a tie falls to the second test,
        ' which gives the same value.
        If Oge1Say > Oge2Say Then
            BabaDeg = Oge1Say
        End If

        If Oge2Say >= Oge1Say Then
            BabaDeg = Oge2Say
        End If
        ' Worked example: five weekday boxes and two weekend boxes filled gives 5, while one and
        ' one gives 1, which is raised to 3.
        If BabaDeg <= 3 Then
            BabaDeg = 3
        End If

        ' All twenty texts go through as they are, empty ":" entries included, with "hi" as the
        ' last argument; the next line repeats the call for the other set with "hs".
        SaatlerTableAdapter1.SaatGuncelle(BabaDeg, HaftaIciSaatler(0).Text, HaftaIciSaatler(1).Text, HaftaIciSaatler(2).Text, HaftaIciSaatler(3).Text, HaftaIciSaatler(4).Text, HaftaIciSaatler(5).Text, HaftaIciSaatler(6).Text, HaftaIciSaatler(7).Text, HaftaIciSaatler(8).Text, HaftaIciSaatler(9).Text, HaftaIciSaatler(10).Text, HaftaIciSaatler(11).Text, HaftaIciSaatler(12).Text, HaftaIciSaatler(13).Text, HaftaIciSaatler(14).Text, HaftaIciSaatler(15).Text, HaftaIciSaatler(16).Text, HaftaIciSaatler(17).Text, HaftaIciSaatler(18).Text, HaftaIciSaatler(19).Text, "hi")
        SaatlerTableAdapter1.SaatGuncelle(BabaDeg, HaftaSonuSaatler(0).Text, HaftaSonuSaatler(1).Text, HaftaSonuSaatler(2).Text, HaftaSonuSaatler(3).Text, HaftaSonuSaatler(4).Text, HaftaSonuSaatler(5).Text, HaftaSonuSaatler(6).Text, HaftaSonuSaatler(7).Text, HaftaSonuSaatler(8).Text, HaftaSonuSaatler(9).Text, HaftaSonuSaatler(10).Text, HaftaSonuSaatler(11).Text, HaftaSonuSaatler(12).Text, HaftaSonuSaatler(13).Text, HaftaSonuSaatler(14).Text, HaftaSonuSaatler(15).Text, HaftaSonuSaatler(16).Text, HaftaSonuSaatler(17).Text, HaftaSonuSaatler(18).Text, HaftaSonuSaatler(19).Text, "hs")
    End Sub


    ''' <summary>
    ''' Deletes the topic named by the grid's current cell, using that cell's trimmed value as the
    ''' key.
    ''' </summary>
    Private Sub Label172_Click(sender As Object, e As EventArgs) Handles Label172.Click
        ' Stops on an empty grid, before CurrentCell is read for the prompt.
        If Me.KonularDataGridView.Rows.Count = 0 Then Exit Sub

        If MsgBox("     ' " + Trim(Me.KonularDataGridView.CurrentCell.Value) + " ' Adli Konuyu Konu Havuzundan Silmek Uzeresiniz. Bu Konuyu Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Konu Silme Onayi") = MsgBoxResult.No Then Exit Sub

        Me.KonularTableAdapter.KonuSil(Trim(Me.KonularDataGridView.CurrentCell.Value))
        ' Refilling after the delete makes the grid show the removed row as gone before it is
        ' resized.
        Me.KonularTableAdapter.Fill(Me.Database2DataSet.Konular)
        KonuDgvBoyutlandir()
        Me.TextBox4.Text = ""
        ' Button13's text is the second value stored with each topic (see Label173), so it is
        ' cleared together with the name box.
        Me.Button13.Text = ""
        Me.TextBox4.Select()

    End Sub

    ''' <summary>
    ''' Adds a topic only when the name box is not blank and KonuKacTaneVar returns 1 for no
    ''' existing row.
    ''' </summary>
    Private Sub Label173_Click(sender As Object, e As EventArgs) Handles Label173.Click
        If Trim(Me.TextBox4.Text) = "" Then MsgBox("     Lutfen 'Yeni Konu Adi' Kutusuna Eklemek Istediginiz Konuyu Yazdiktan Sonra 'Ekle' Butonuna Basiniz", MsgBoxStyle.OkOnly, "Konuyu Yazmadiniz.!") : Exit Sub

        Dim KonuVar = Me.KonularTableAdapter.KonuKacTaneVar(Trim(TextBox4.Text))
        ' Only a count of 1 is treated as a duplicate; any other count goes on to the insert.
        Select Case KonuVar
            Case 1
                MsgBox("     " + Trim(TextBox4.Text) + " Adli Konuyu Daha Once Kaydetmissiniz. Lutfen Farkli Bir Konu Girin", MsgBoxStyle.OkOnly, "Konu Daha Once Kaydedilmis.!")
                Me.TextBox4.Text = "" : Me.TextBox4.Select() : Exit Sub
        End Select

        ' The length is measured before trimming, but the cut is taken from the trimmed text.
        ' Example: 45 characters become the first 40 of the trimmed value.
        If Len(Me.Button13.Text) > 40 Then Me.Button13.Text = Mid(Trim(Me.Button13.Text), 1, 40)
        ' LCase and then ProperCase store each word with only its first letter capitalised, so "
        ' BAHAR donemi " is saved as "Bahar Donemi".
        Me.KonularTableAdapter.Insert(StrConv(LCase(Trim(TextBox4.Text)), VbStrConv.ProperCase), StrConv(LCase(Trim(Button13.Text)), VbStrConv.ProperCase))
        Me.KonularTableAdapter.Fill(Me.Database2DataSet.Konular)
        KonuDgvBoyutlandir()
        Me.TextBox4.Text = ""
        Me.Button13.Text = ""
        Me.TextBox4.Select()

    End Sub

    ''' <summary>
    ''' Deletes the current income item but refuses when only one row is left, so the table always
    ''' keeps at least one item.
    ''' </summary>
    Private Sub Label174_Click(sender As Object, e As EventArgs) Handles Label174.Click
        ' The one-row check comes first. The zero-row test below only ends the method silently,
        ' before CurrentCell is read.
        If Me.DigerGelirTurleriDataGridView.Rows.Count = 1 Then MsgBox("          Gelir Kalemleri Tablosununda En Az Bir Kalem Bulunmalidir. Son Kalemi Silemezsiniz.", MsgBoxStyle.OkOnly, "Son Kalem Silinemez") : Exit Sub
        If Me.DigerGelirTurleriDataGridView.Rows.Count = 0 Then Exit Sub

        If MsgBox("     " + Trim(Me.DigerGelirTurleriDataGridView.CurrentCell.Value) + " Adli Gelir Kalemini Silmek Uzeresiniz. Bu Gelir Kalemini Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then Exit Sub

        Me.DigerGelirTurleriTableAdapter.GelirSil(Trim(Me.DigerGelirTurleriDataGridView.CurrentCell.Value))
        Me.DigerGelirTurleriTableAdapter.Fill(Me.Database2DataSet.DigerGelirTurleri)
        DigerGelirGiderBoyutlandir()
        Me.TextBox5.Text = ""
        Me.TextBox5.Select()

    End Sub

    ''' <summary>
    ''' Adds an income item once the box is not blank and the count query returns 1 for no existing
    ''' match. The name is saved in the same proper-case form as topics.
    ''' </summary>
    Private Sub Label175_Click(sender As Object, e As EventArgs) Handles Label175.Click
        If Trim(Me.TextBox5.Text) = "" Then MsgBox("     Lutfen 'Yeni Gelir Kalemi' Kutusuna Eklemek Istediginiz Gelir Kaleminin Adini Yazdiktan Sonra 'Ekle' Butonuna Basiniz", MsgBoxStyle.OkOnly, "Gelir Kalemi Adi Yazilmamis!") : Me.TextBox5.Select() : Exit Sub

        ' The duplicate check uses the trimmed text as typed, while the insert stores the
        ' proper-cased form.
        Dim GelirVar = Me.DigerGelirTurleriTableAdapter.KacGelirKalemiVar(Trim(TextBox5.Text))
        Select Case GelirVar
            Case 1
                MsgBox("     " + Trim(TextBox5.Text) + " Adli Gelir Kalemini Daha Once Kaydetmissiniz. Lutfen Farkli Bir Gelir Kalemi Adi Girin", MsgBoxStyle.OkOnly, "Gelir Kalemi Daha Once Kaydedilmis!")
                Me.TextBox5.Text = "" : Me.TextBox5.Select() : Exit Sub
        End Select

        Me.DigerGelirTurleriTableAdapter.Insert(StrConv(LCase(Trim(TextBox5.Text)), VbStrConv.ProperCase))
        Me.DigerGelirTurleriTableAdapter.Fill(Me.Database2DataSet.DigerGelirTurleri)
        DigerGelirGiderBoyutlandir()
        Me.TextBox5.Text = ""
        Me.TextBox5.Select()

    End Sub

    ''' <summary>
    ''' Same rules as the income delete: the last remaining expense item cannot be removed, and an
    ''' empty grid does nothing.
    ''' </summary>
    Private Sub Label176_Click(sender As Object, e As EventArgs) Handles Label176.Click
        If Me.DigerGiderTurleriDataGridView.Rows.Count = 1 Then MsgBox("          Gider Kalemleri Tablosununda En Az Bir Kalem Bulunmalidir. Son Kalemi Silemezsiniz.", MsgBoxStyle.OkOnly, "Son Kalem Silinemez") : Exit Sub
        If Me.DigerGiderTurleriDataGridView.Rows.Count = 0 Then Exit Sub

        If MsgBox("     " + Trim(Me.DigerGiderTurleriDataGridView.CurrentCell.Value) + " Adli Gider Kalemini Silmek Uzeresiniz. Bu Gider Kalemini Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then Exit Sub

        Me.DigerGiderTurleriTableAdapter.GiderSil(Trim(Me.DigerGiderTurleriDataGridView.CurrentCell.Value))
        Me.DigerGiderTurleriTableAdapter.Fill(Me.Database2DataSet.DigerGiderTurleri)
        DigerGelirGiderBoyutlandir()
        Me.TextBox6.Text = ""
        Me.TextBox6.Select()

    End Sub

    ''' <summary>
    ''' Adds an expense item after the same blank and duplicate checks as the income add, then
    ''' refills and resizes the grids.
    ''' </summary>
    Private Sub Label177_Click(sender As Object, e As EventArgs) Handles Label177.Click
        If Trim(Me.TextBox6.Text) = "" Then MsgBox("     Lutfen 'Yeni Gider Kalemi' Kutusuna Eklemek Istediginiz Gider Kaleminin Adini Yazdiktan Sonra 'Ekle' Butonuna Basiniz", MsgBoxStyle.OkOnly, "Gider Kalemi Adi Yazilmamis!") : Me.TextBox6.Select() : Exit Sub

        Dim GiderVar = Me.DigerGiderTurleriTableAdapter.KacGiderKalemiVar(Trim(TextBox6.Text))
        Select Case GiderVar
            Case 1
                MsgBox("     " + Trim(TextBox6.Text) + " Adli Gider Kalemini Daha Once Kaydetmissiniz. Lutfen Farkli Bir Gider Kalemi Adi Girin", MsgBoxStyle.OkOnly, "Gider Kalemi Daha Once Kaydedilmis!")
                Me.TextBox6.Text = "" : Me.TextBox6.Select() : Exit Sub
        End Select

        Me.DigerGiderTurleriTableAdapter.Insert(StrConv(LCase(Trim(TextBox6.Text)), VbStrConv.ProperCase))
        Me.DigerGiderTurleriTableAdapter.Fill(Me.Database2DataSet.DigerGiderTurleri)
        DigerGelirGiderBoyutlandir()
        Me.TextBox6.Text = ""
        Me.TextBox6.Select()

    End Sub

    ''' <summary>
    ''' Checks the document before Form59 is shown modally. The visible text must not be blank, and
    ''' the RTF markup, images included, must not be longer than 536870910 characters.
    ''' </summary>
    Private Sub Label179_Click(sender As Object, e As EventArgs) Handles Label179.Click
        If Len(Trim(Me.RichTextBox1.Text)) = 0 Then MsgBox("          Sozlesme Metniniz Bos. Lutfen Kaydetmeden Once Sozlesme Sartlarinizi Yaziniz.", MsgBoxStyle.OkOnly, "Metin Girilmemis") : Exit Sub

        ' Len counts the full Rtf string with its formatting codes, not just the visible text, so
        ' embedded pictures can trip this check even for short documents.
        If Len(Me.RichTextBox1.Rtf) > 536870910 Then MsgBox("          Sozlesme Metniniz, Veritabaninizin Izin Verdigi Boyuttan Daha Buyuk. Iceriginde Resim vb. Boyutu Buyutecek Nesneler Varsa Lutfen Cikartmayi Veya Metninizi Kisaltmayi Deneyin.", MsgBoxStyle.OkOnly, "Icerik Cok Fazla") : Exit Sub

        Form59.ShowDialog()
    End Sub

    ''' <summary>
    ''' Replaces whatever is in the editor with the RTF held in IcerikTextBox, dropping any unsaved
    ''' edits.
    ''' </summary>
    Private Sub Label181_Click(sender As Object, e As EventArgs) Handles Label181.Click
        Me.RichTextBox1.Rtf = Me.IcerikTextBox.Text
    End Sub

    ''' <summary>
    ''' Overwrites the stored document whose code is in Metin_KoduTextBox. The checks run in this
    ''' order: protected code, blank text, size limit, then confirmation.
    ''' </summary>
    Private Sub Label180_Click(sender As Object, e As EventArgs) Handles Label180.Click
        ' The row coded "ornekmetin" is refused here and in the delete handler, so it cannot be
        ' changed from this screen.
        If Trim(Me.Metin_KoduTextBox.Text) = "ornekmetin" Then MsgBox("          Ornek Sozlesme Metni, Program Ile Birlikte Gelen Bir Sozlesme Metnidir ve Guncellenemez.", MsgBoxStyle.OkOnly, "Uyari") : Exit Sub
        If Len(Trim(Me.RichTextBox1.Text)) = 0 Then MsgBox("          Sozlesme Metniniz Bos. Lutfen Kaydetmeden Once Sozlesme Sartlarinizi Yaziniz.", MsgBoxStyle.OkOnly, "Metin Girilmemis") : Exit Sub
        If Len(Me.RichTextBox1.Rtf) > 536870910 Then MsgBox("          Sozlesme Metniniz, Veritabaninizin Izin Verdigi Boyuttan Daha Buyuk. Iceriginde Resim vb. Boyutu Buyutecek Nesneler Varsa Lutfen Cikartmayi Veya Metninizi Kisaltmayi Deneyin.", MsgBoxStyle.OkOnly, "Icerik Cok Fazla") : Exit Sub
        If MsgBox("          Sozlesme Metniniz, Guncellediginiz Sekliyle Kaydedilecektir. Devam Edip Guncelleme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Guncelleme Onayi") = MsgBoxResult.No Then Exit Sub

        ' Saves the full RTF markup, not the plain text, so the formatting is stored with the
        ' document.
        Me.SozlesmelerTableAdapter.Guncelle(Me.RichTextBox1.Rtf, Trim(Me.Metin_KoduTextBox.Text))
        MsgBox("          Sozlesme Metniniz Basariyla Guncellendi.!", MsgBoxStyle.OkOnly, "Guncelleme Basarili")

    End Sub

    ''' <summary>
    ''' Permanently deletes the document with the current code, except the "ornekmetin" row, then
    ''' refills Sozlesmeler.
    ''' </summary>
    Private Sub Label182_Click(sender As Object, e As EventArgs) Handles Label182.Click
        If Trim(Me.Metin_KoduTextBox.Text) = "ornekmetin" Then MsgBox("          Ornek Sozlesme Metni, Program Ile Birlikte Gelen Bir Sozlesme Metnidir ve Silinemez.", MsgBoxStyle.OkOnly, "Uyari") : Exit Sub
        If MsgBox("          Sozlesme Metniniz Sistemden Kalici Olarak Silinecektir. Devam Edip Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then Exit Sub

        Me.SozlesmelerTableAdapter.Birini_Sil(Trim(Me.Metin_KoduTextBox.Text))

        Me.SozlesmelerTableAdapter.Fill(Me.Database2DataSet.Sozlesmeler)

        ' After the refill the editor is reloaded from IcerikTextBox while the combo box still
        ' lists documents, and cleared when none remain.
        If Me.SozlesmelerComboBox.Items.Count > 0 Then Me.RichTextBox1.Rtf = Me.IcerikTextBox.Text Else Me.RichTextBox1.Text = ""

        MsgBox("          Sozlesme Metniniz Basariyla Silindi.!", MsgBoxStyle.OkOnly, "Silme Islemi Basarili")

    End Sub


    ''' <summary>
    ''' Empties the editor in memory only; nothing is written until the document is saved.
    ''' </summary>
    Private Sub Label183_Click(sender As Object, e As EventArgs) Handles Label183.Click
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Rtf = ""

    End Sub

    ''' <summary>
    ''' Inserts the "[OgrAd]" placeholder at the caret. The placeholder handlers below all follow
    ''' this pattern.
    ''' </summary>
    Private Sub Label184_Click(sender As Object, e As EventArgs) Handles Label184.Click
        Dim ekleme = Me.RichTextBox1
        ' Collapsing the selection to zero length at its start means the placeholder is inserted
        ' there, and selected text is kept, not replaced. Example: with characters 10 to 14
        ' selected, the tag goes in at position 10 and those five characters stay after it.
        ekleme.Select(Me.RichTextBox1.SelectionStart, 0)
        ekleme.SelectedText = "[OgrAd]"
    End Sub

    ''' <summary>
    ''' Inserts "[SinifAd]" at the caret, using the same collapse-then-insert steps.
    ''' </summary>
    Private Sub Label189_Click(sender As Object, e As EventArgs) Handles Label189.Click
        Dim ekleme = Me.RichTextBox1
        ekleme.Select(Me.RichTextBox1.SelectionStart, 0)
        ekleme.SelectedText = "[SinifAd]"

    End Sub

    Private Sub Label190_Click(sender As Object, e As EventArgs) Handles Label190.Click
        Dim ekleme = Me.RichTextBox1
        ekleme.Select(Me.RichTextBox1.SelectionStart, 0)
        ekleme.SelectedText = "[OkulAd]"
    End Sub

    ''' <summary>
    ''' Each tag is inserted literally, square brackets included, so the brackets and spelling must
    ''' stay as they are.
    ''' </summary>
    Private Sub Label186_Click(sender As Object, e As EventArgs) Handles Label186.Click
        Dim ekleme = Me.RichTextBox1
        ekleme.Select(Me.RichTextBox1.SelectionStart, 0)
        ekleme.SelectedText = "[AnneAd]"
    End Sub

    Private Sub Label187_Click(sender As Object, e As EventArgs) Handles Label187.Click
        Dim ekleme = Me.RichTextBox1
        ekleme.Select(Me.RichTextBox1.SelectionStart, 0)
        ekleme.SelectedText = "[BabaAd]"

    End Sub

    Private Sub Label188_Click(sender As Object, e As EventArgs) Handles Label188.Click
        Dim ekleme = Me.RichTextBox1
        ekleme.Select(Me.RichTextBox1.SelectionStart, 0)
        ekleme.SelectedText = "[VeliAd]"

    End Sub

    ''' <summary>
    ''' The three TC handlers differ only in the tag text they insert.
    ''' </summary>
    Private Sub Label193_Click(sender As Object, e As EventArgs) Handles Label193.Click
        Dim ekleme = Me.RichTextBox1
        ekleme.Select(Me.RichTextBox1.SelectionStart, 0)
        ekleme.SelectedText = "[OgrTC]"

    End Sub

    Private Sub Label192_Click(sender As Object, e As EventArgs) Handles Label192.Click
        Dim ekleme = Me.RichTextBox1
        ekleme.Select(Me.RichTextBox1.SelectionStart, 0)
        ekleme.SelectedText = "[AnneTC]"

    End Sub

    Private Sub Label191_Click(sender As Object, e As EventArgs) Handles Label191.Click
        Dim ekleme = Me.RichTextBox1
        ekleme.Select(Me.RichTextBox1.SelectionStart, 0)
        ekleme.SelectedText = "[BabaTC]"

    End Sub

    Private Sub Label196_Click(sender As Object, e As EventArgs) Handles Label196.Click
        Dim ekleme = Me.RichTextBox1
        ekleme.Select(Me.RichTextBox1.SelectionStart, 0)
        ekleme.SelectedText = "[VeliTC]"

    End Sub

    ''' <summary>
    ''' The two Cep handlers insert tags the same way as the name tags above.
    ''' </summary>
    Private Sub Label198_Click(sender As Object, e As EventArgs) Handles Label198.Click
        Dim ekleme = Me.RichTextBox1
        ekleme.Select(Me.RichTextBox1.SelectionStart, 0)
        ekleme.SelectedText = "[OgrCep]"

    End Sub

    Private Sub Label197_Click(sender As Object, e As EventArgs) Handles Label197.Click
        Dim ekleme = Me.RichTextBox1
        ekleme.Select(Me.RichTextBox1.SelectionStart, 0)
        ekleme.SelectedText = "[VeliCep]"

    End Sub

    ''' <summary>
    ''' Inserts "[KurumAdiniz]" at the caret without replacing any selected text.
    ''' </summary>
    Private Sub Label194_Click(sender As Object, e As EventArgs) Handles Label194.Click
        Dim ekleme = Me.RichTextBox1
        ekleme.Select(Me.RichTextBox1.SelectionStart, 0)
        ekleme.SelectedText = "[KurumAdiniz]"

    End Sub

    ''' <summary>
    ''' The last placeholder handler, inserting "[Yakinlik]" by the same collapse-then-insert steps.
    ''' </summary>
    Private Sub Label195_Click(sender As Object, e As EventArgs) Handles Label195.Click
        Dim ekleme = Me.RichTextBox1
        ekleme.Select(Me.RichTextBox1.SelectionStart, 0)
        ekleme.SelectedText = "[Yakinlik]"

    End Sub


End Class
