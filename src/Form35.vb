' Reads a chosen range of rows from an Excel workbook through late-bound Excel automation and
' loads them into Form36's grid, which is then shown modally. The click handler checks the row
' range and file path. For each row it reads cells from the columns picked in the combo boxes,
' keeps only the digits of phone values with CepTemizle, and splits a one-column full name through
' AdSoyadBul and the shared BulunanAd and BulunanSoyad fields. It then caps each value's length
' before adding the row. Giydir lays out the custom title bar on load, and Label25 fills the file
' path from a file dialog.
Partial Public Class Form35
    Inherits System.Windows.Forms.Form

    Private Sub Label36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.Click
        YazilanSayiyiAl(NumericUpDown1, NumericUpDown2)
        ' An end row equal to the start row is also rejected, so at least two rows are always
        ' requested.
        If NumericUpDown2.Value <= NumericUpDown1.Value Then
            MsgBox("'Verilerin Bitis Satir Numarasi' bilgisini, 'Verilerin Baslangic Satir Numarasi' bilgisinden daha kucuk bir sayi olarak (veya esit olarak) yazmissiniz. Lutfen duzeltiniz.", , "Bilgileri Duzeltin")
            Exit Sub
        End If
        If Trim(TextBox1.Text) = "" Then
            MsgBox("Lutfen Bilgilerin Alinacagi Excel Dosyasini Seciniz. (Yukaridaki 'Gozat' Butonuna Basarak Excel Dosyanizi Bulunuz)", , "Excel Dosyasi Secilmemis")
            Exit Sub
        End If

        ' Refresh paints the wait panel now, because the import runs on the UI thread and would
        ' block painting until it finished.
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        Dim APP, KITAPLIK, SAYFA As Object
        Dim VERI_SIRA As Integer
        Dim _01, _02, _03, _04, _06, _07, _08, _09, _10, _11, _12, _13, _14, _15, _16, _17, _18, _19, _20, _21, _22, _23 As String 'excel hucreleri
        Dim SUTUN_SAYISI, TOPLAM_SATIR As Integer
        APP = CreateObject("Excel.Application")
        Try
        APP.Visible = False
        KITAPLIK = APP.Workbooks.Add
        SAYFA = KITAPLIK.Worksheets(1)
        ' Cells are read through APP, so they come from the active sheet, which is the workbook
        ' opened here since Excel activates a workbook on open.
        APP.Workbooks.Open(Trim(TextBox1.Text))

        ' Clearing first makes each import replace the grid contents instead of appending to them.
        Form36.DataGridView1.Rows.Clear()
        ' Both ends are inclusive: start 2 and end 5 give 4 rows, and VERI_SIRA runs 2, 3, 4, 5.
        TOPLAM_SATIR = NumericUpDown2.Value - NumericUpDown1.Value + 1
        For SUTUN_SAYISI = 0 To TOPLAM_SATIR - 1 Step 1
            VERI_SIRA = NumericUpDown1.Value + SUTUN_SAYISI
            ' A row whose key column is blank is skipped entirely, so the grid can hold fewer rows
            ' than requested. ComboBox1 index 0 means column A, and the first grid column keeps
            ' the original Excel row number.
            If Trim(APP.Cells(VERI_SIRA, ComboBox1.SelectedIndex + 1).Value) = "" Then
            Else
                _02 = APP.Cells(VERI_SIRA, ComboBox1.SelectedIndex + 1).Value
                ' Choosing the same column for first name and surname means one cell holds the
                ' full name. AdSoyadBul returns its result in shared fields, so they must be read
                ' right after the call.
                If ComboBox2.SelectedIndex = ComboBox3.SelectedIndex Then
                    _03 = APP.Cells(VERI_SIRA, ComboBox2.SelectedIndex + 1).Value
                    Call AdSoyadBul(_03)
                    _04 = BulunanAd
                    _14 = BulunanSoyad
                Else
                    _04 = APP.Cells(VERI_SIRA, ComboBox2.SelectedIndex + 1).Value
                    _14 = APP.Cells(VERI_SIRA, ComboBox3.SelectedIndex + 1).Value
                End If
                ' These combo boxes use index 0 as a "no column" choice, so index k maps straight
                ' to column k without the +1 used for ComboBox1 to ComboBox3. For example, index 3
                ' reads column C, while index 0 leaves the value empty.
                If ComboBox4.SelectedIndex = 0 Then
                    _13 = ""
                Else
                    _13 = APP.Cells(VERI_SIRA, ComboBox4.SelectedIndex).Value
                End If
                If ComboBox5.SelectedIndex = 0 Then
                    _12 = ""
                Else
                    _12 = APP.Cells(VERI_SIRA, ComboBox5.SelectedIndex).Value
                End If
                If ComboBox6.SelectedIndex = 0 Then
                    _07 = ""
                Else
                    _07 = APP.Cells(VERI_SIRA, ComboBox6.SelectedIndex).Value
                End If
                If ComboBox12.SelectedIndex = 0 Then
                    _08 = ""
                Else
                    _08 = APP.Cells(VERI_SIRA, ComboBox12.SelectedIndex).Value
                End If
                If ComboBox11.SelectedIndex = 0 Then
                    _10 = ""
                Else
                    _10 = APP.Cells(VERI_SIRA, ComboBox11.SelectedIndex).Value
                End If
                If ComboBox10.SelectedIndex = 0 Then
                    _11 = ""
                Else
                    _11 = APP.Cells(VERI_SIRA, ComboBox10.SelectedIndex).Value
                End If
                If ComboBox9.SelectedIndex = 0 Then
                    _15 = ""
                Else
                    _15 = APP.Cells(VERI_SIRA, ComboBox9.SelectedIndex).Value
                End If
                If ComboBox8.SelectedIndex = 0 Then
                    _17 = ""
                Else
                    _17 = APP.Cells(VERI_SIRA, ComboBox8.SelectedIndex).Value
                End If
                If ComboBox7.SelectedIndex = 0 Then
                    _16 = ""
                Else
                    _16 = APP.Cells(VERI_SIRA, ComboBox7.SelectedIndex).Value
                End If
                If ComboBox18.SelectedIndex = 0 Then
                    _09 = ""
                Else
                    _09 = APP.Cells(VERI_SIRA, ComboBox18.SelectedIndex).Value
                End If
                If ComboBox17.SelectedIndex = 0 Then
                    _19 = ""
                Else
                    _19 = APP.Cells(VERI_SIRA, ComboBox17.SelectedIndex).Value
                End If
                If ComboBox16.SelectedIndex = 0 Then
                    _22 = ""
                Else
                    _22 = APP.Cells(VERI_SIRA, ComboBox16.SelectedIndex).Value
                End If
                If ComboBox15.SelectedIndex = 0 Then
                    _18 = ""
                Else
                    _18 = APP.Cells(VERI_SIRA, ComboBox15.SelectedIndex).Value
                    ' Non-digits are removed before the length cap below, so the 13-character
                    ' limit counts only the cleaned digits.
                    _18 = CepTemizle(_18)
                End If
                If ComboBox14.SelectedIndex = 0 Then
                    _06 = ""
                Else
                    _06 = APP.Cells(VERI_SIRA, ComboBox14.SelectedIndex).Value
                    _06 = CepTemizle(_06)
                End If
                If ComboBox13.SelectedIndex = 0 Then
                    _21 = ""
                Else
                    _21 = APP.Cells(VERI_SIRA, ComboBox13.SelectedIndex).Value
                    _21 = CepTemizle(_21)
                End If
                If ComboBox24.SelectedIndex = 0 Then
                    _20 = ""
                Else
                    _20 = APP.Cells(VERI_SIRA, ComboBox24.SelectedIndex).Value
                End If
                If ComboBox23.SelectedIndex = 0 Then
                    _23 = ""
                Else
                    _23 = APP.Cells(VERI_SIRA, ComboBox23.SelectedIndex).Value
                End If
                If ComboBox22.SelectedIndex = 0 Then
                    _01 = ""
                Else
                    _01 = APP.Cells(VERI_SIRA, ComboBox22.SelectedIndex).Value
                End If
                'veri kontrolleri
                If Len(_02) > 15 Then
                    ' Length is tested on the untrimmed value, but the cut is taken after Trim. An
                    ' 18-character key becomes its first 15 trimmed characters, while a value at
                    ' or under its limit is kept with its spaces.
                    _02 = Mid(Trim(_02), 1, 15)
                End If
                If Len(_04) > 20 Then
                    _04 = Mid(Trim(_04), 1, 20)
                End If
                If Len(_14) > 25 Then
                    _14 = Mid(Trim(_14), 1, 25)
                End If
                If Len(_13) > 15 Then
                    _13 = Mid(Trim(_13), 1, 15)
                End If
                If Len(_12) > 49 Then
                    _12 = Mid(Trim(_12), 1, 49)
                End If
                If Len(_07) > 39 Then
                    _07 = Mid(Trim(_07), 1, 39)
                End If
                If Len(_08) > 39 Then
                    _08 = Mid(Trim(_08), 1, 39)
                End If
                If Len(_10) > 39 Then
                    _10 = Mid(Trim(_10), 1, 39)
                End If
                If Len(_11) > 39 Then
                    _11 = Mid(Trim(_11), 1, 39)
                End If
                If Len(_15) > 39 Then
                    _15 = Mid(Trim(_15), 1, 39)
                End If
                If Len(_17) > 19 Then
                    _17 = Mid(Trim(_17), 1, 19)
                End If
                If Len(_16) > 13 Then
                    _16 = Mid(Trim(_16), 1, 13)
                End If
                If Len(_09) > 13 Then
                    _09 = Mid(Trim(_09), 1, 13)
                End If
                If Len(_19) > 13 Then
                    _19 = Mid(Trim(_19), 1, 13)
                End If
                If Len(_22) > 13 Then
                    _22 = Mid(Trim(_22), 1, 13)
                End If
                If Len(_18) > 13 Then
                    _18 = Mid(Trim(_18), 1, 13)
                End If
                If Len(_06) > 11 Then
                    _06 = Mid(Trim(_06), 1, 11)
                End If
                If Len(_21) > 11 Then
                    _21 = Mid(Trim(_21), 1, 11)
                End If
                If Len(_20) > 59 Then
                    _20 = Mid(Trim(_20), 1, 59)
                End If
                If Len(_23) > 59 Then
                    _23 = Mid(Trim(_23), 1, 59)
                End If
                If Len(_01) > 149 Then
                    _01 = Mid(Trim(_01), 1, 149)
                End If
                ' Grid columns follow this argument order, not the variable numbering, and the
                ' sixth column always gets the constant "H".
                Form36.DataGridView1.Rows.Add(VERI_SIRA, _02, _04, _14, _13, "H", _12, _07, _08, _10, _11, _15, _17, _16, _09, _19, _22, _18, _06, _21, _20, _23, _01)
            End If
        Next

        Finally
            ' These calls run whether or not the loop ends with an error.
            APP.Workbooks.Close()
            ' There is no Catch, so an error still propagates after this cleanup, and the lines
            ' after End Try, including opening Form36, are skipped.
            APP.Quit()
            BeklePanel.Visible = False
        End Try

        ' Each fresh import resets the status label to unchecked in black before the grid is
        ' shown.
        Form36.Label8.Text = "Kontrol Edilmedi"
        Form36.Label8.ForeColor = Color.Black

        BeklePanel.Visible = False
        ' ShowDialog blocks this handler until Form36 closes.
        Form36.ShowDialog()
    End Sub

    ''' <summary>
    ''' Positions the title pieces from the current form width. For a width of 600, Baslik_Orta
    ''' becomes 455 wide, Baslik_Sag ends 2 pixels from the right edge, and Kapat sits at 560. It
    ''' always returns 1, which the caller ignores.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2 : Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Me.Width - Baslik_Sag.Width - 2 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        ' After reparenting, the label's Left and Top are measured inside Baslik_Orta, not the
        ' form.
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3 : Basligimiz.Top = 3
        Return 1
    End Function
    Private Sub Form35_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Dispose after Close releases the form, so this instance cannot be shown again.
        Close() : Dispose()
    End Sub
    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        ' Cancelling the dialog leaves the existing path in TextBox1 unchanged.
        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        TextBox1.Text = OpenFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Results of AdSoyadBul, overwritten on every call and read by the click handler immediately
    ''' afterwards.
    ''' </summary>
    Dim BulunanAd, BulunanSoyad As String

    ''' <summary>
    ''' Splits a full name from a single Excel column: the last word is the surname
    ''' (BulunanSoyad) and the words before it the first name (BulunanAd). A single word is taken
    ''' as the first name with an empty surname.
    ''' </summary>
    Public Function AdSoyadBul(ByVal AdSoyad As String)
        ' Appending "" turns Nothing into an empty string. Repeated spaces produce empty entries,
        ' so "Ali  Veli Yilmaz" splits into "Ali", "", "Veli" and "Yilmaz".
        Dim Kelimeler() As String = Split(Trim(AdSoyad & ""), " ")
        Dim i As Integer
        BulunanAd = ""
        BulunanSoyad = ""
        For i = 0 To Kelimeler.Length - 1
            If Kelimeler(i) <> "" Then
                ' Each new word pushes the previous last word into the first name. The example
                ' ends with BulunanAd "Ali Veli" and BulunanSoyad "Yilmaz".
                If BulunanSoyad <> "" Then BulunanAd = Trim(BulunanAd & " " & BulunanSoyad)
                BulunanSoyad = Kelimeler(i)
            End If
        Next
        ' This branch is reached only with one word or none, so a lone word moves to the first
        ' name and empty input leaves both fields empty.
        If BulunanAd = "" Then
            BulunanAd = BulunanSoyad
            BulunanSoyad = ""
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Keeps only the digits of a phone number read from Excel, so "0 (555) 123-45-67" becomes
    ''' "05551234567".
    ''' </summary>
    Public Function CepTemizle(ByVal Cep As String) As String
        Dim Sonuc As String = ""
        Dim Karakter As Char
        ' Appending "" lets a Nothing argument return an empty string. Char.IsDigit accepts any
        ' Unicode decimal digit, and input with no digits yields "".
        For Each Karakter In (Cep & "")
            If Char.IsDigit(Karakter) Then Sonuc = Sonuc & Karakter
        Next
        Return Sonuc
    End Function

End Class
