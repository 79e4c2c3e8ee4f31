Partial Public Class Form88
    Inherits System.Windows.Forms.Form

    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents MuhOgrenciDetayTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.MuhOgrenciDetayTableAdapter
    Friend WithEvents BilgilerTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter
    Friend WithEvents OgretmenTelTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgretmenTelTableAdapter
    Friend WithEvents OgretmenlerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter
    Friend WithEvents Database1DataSet As WindowsApplication1.Database1DataSet
    Friend WithEvents Sms_Gonderen_AdlariTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.Sms_Gonderen_AdlariTableAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Number of ticked student rows. Row clicks and the select-all box keep it up to date, and
    ''' Label13 shows it. Label35_Click tests Label13, not this field, to see whether any students
    ''' are chosen.
    ''' </summary>
    Public SecilenMiktar As Integer
    ''' <summary>
    ''' While False, CheckBox7_CheckedChanged does nothing. The row-click handler clears it before
    ''' it sets CheckBox7 itself, so that change does not re-tick or untick the whole list. It is
    ''' only True after Form88_Load sets it.
    ''' </summary>
    Public IslemYap As Boolean

    ''' <summary>
    ''' Number of ticked teacher rows in DataGridView1, shown in Label14; the teacher counterpart of
    ''' SecilenMiktar.
    ''' </summary>
    Public SecilenMiktar2 As Integer
    ''' <summary>
    ''' Guards CheckBox1_CheckedChanged in the same way IslemYap guards CheckBox7.
    ''' </summary>
    Public IslemYap2 As Boolean

    Public Function TRKarakterTemizle(ByVal GelenStr As String) As String
        Dim SonucStr As String
        SonucStr = Replace(GelenStr, "İ", "I")
        SonucStr = Replace(SonucStr, "Ö", "O")
        SonucStr = Replace(SonucStr, "ö", "o")
        SonucStr = Replace(SonucStr, "ı", "i")
        SonucStr = Replace(SonucStr, "Ğ", "G")
        SonucStr = Replace(SonucStr, "ğ", "g")
        SonucStr = Replace(SonucStr, "Ş", "S")
        SonucStr = Replace(SonucStr, "ş", "s")
        SonucStr = Replace(SonucStr, "Ç", "C")
        SonucStr = Replace(SonucStr, "ç", "c")
        SonucStr = Replace(SonucStr, "Ü", "U")
        SonucStr = Replace(SonucStr, "ü", "u")

        Return SonucStr
    End Function

    ''' <summary>
    ''' The ampersand is swapped first. None of the replacement tokens contain &amp;, &lt;, &gt; or
    ''' a double quote, so no later step rewrites an earlier token. A double quote, Chr(34), becomes
    ''' a single quote.
    ''' </summary>
    Public Function OzelKarakterTemizle(ByVal Gelen As String) As String
        Dim Sonuc As String
        Sonuc = Replace(Gelen, "&", "|31|")
        Sonuc = Replace(Sonuc, "<", "|42|")
        Sonuc = Replace(Sonuc, ">", "|44|")
        Sonuc = Replace(Sonuc, Chr(34), "'")
        Return Sonuc
    End Function

    ''' <summary>
    ''' Joins every digit in the string in the order found and ignores every other character, then
    ''' converts the joined digits with Val. For example, "a1b-2c3" gives "123" and then 123. No
    ''' digits gives Val("") = 0. A run of digits too large for an Integer fails when the result is
    ''' narrowed to the return type.
    ''' </summary>
    Public Function DizedekiSayiyiBul(ByVal GelenDize As String) As Integer
        Dim Sonuc As String
        Dim ilk() As Char = GelenDize.ToCharArray
        Sonuc = ""
        For Each itm As Char In ilk
            If Char.IsDigit(itm) Then
                Sonuc = Sonuc + CStr(itm)
            End If
        Next
        Return Val(Sonuc)
    End Function
    ''' <summary>
    ''' Percent-encodes a string one character at a time. ASCII letters and digits are kept, a space
    ''' becomes "+" when ArtiKullan is True and "%20" otherwise, and every other character,
    ''' including - . _ ~, becomes "%" and two hex digits. For example, "a b&amp;" gives "a%20b%26".
    ''' An empty string skips the loop and returns Nothing, because TempAns is never assigned.
    ''' </summary>
    Public Function URLEncode(ByVal StringToEncode As String, Optional ArtiKullan As Boolean = False) As String

        Dim TempAns As String
        Dim CurChr As Integer
        CurChr = 1

        ' CurChr is 1-based to match Mid; the loop stops once it has passed the last character.
        Do Until CurChr - 1 = Len(StringToEncode)
            Select Case Asc(Mid(StringToEncode, _
              CurChr, 1))
                Case 48 To 57, 65 To 90, 97 To 122
                    TempAns = TempAns & _
                      Mid(StringToEncode, CurChr, 1)
                Case 32
                    If ArtiKullan = True Then
                        TempAns = TempAns & "+"
                    Else
                        TempAns = TempAns & "%" & Hex(32)
                    End If
                Case Else
                    ' Left-pads the hex code with "00" and keeps the last two digits, so Asc 9
                    ' becomes "%09". When Asc gives a code above 255, only its low two hex digits
                    ' are kept.
                    TempAns = TempAns & "%" & _
                      Microsoft.VisualBasic.Right("00" & Hex(Asc(Mid(StringToEncode, _
                      CurChr, 1))), 2)
            End Select

            CurChr = CurChr + 1
        Loop

        URLEncode = TempAns

    End Function

    Private Sub Form88_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The sender-name table is filled first. Nothing else in Form88_Load reads it.
        Me.Sms_Gonderen_AdlariTableAdapter.Fill(Me.Database1DataSet.Sms_Gonderen_Adlari)
        Me.Icon = My.Resources.MLogo

        Panel5.Visible = False

        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Me.MuhOgrenciDetayTableAdapter.Fill(Me.Database3DataSet.MuhOgrenciDetay)

        ' The student grid is sorted on its fifth column, newest or highest first, before its rows
        ' are ticked or counted.
        Me.MuhOgrenciDetayDataGridView.Sort(Me.MuhOgrenciDetayDataGridView.Columns.Item(4), System.ComponentModel.ListSortDirection.Descending)
        OgrenciListeBoyut()

        ' IslemYap is still False here, because a Boolean field starts False, so any
        ' CheckedChanged this raises does not run TumunuSec. Only after this is the guard switched
        ' on.
        CheckBox7.Checked = False

        IslemYap = True
        SecilenMiktar = 0

        CheckBox1.Checked = False

        IslemYap2 = True
        SecilenMiktar2 = 0

        Me.OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)
        Me.OgretmenlerDataGridView.Sort(Me.OgretmenlerDataGridView.Columns.Item(4), System.ComponentModel.ListSortDirection.Descending)
        Dim ToplamOgretmen As Integer
        Dim i As Integer
        Dim KullaniciAdi As String
        KullaniciAdi = ""

        ' Rows.Count is the number of rows in OgretmenlerDataGridView.
        ToplamOgretmen = Me.OgretmenlerDataGridView.Rows.Count

        If ToplamOgretmen > 1 Then
            ' The loop stops at Count - 2, so the last row of OgretmenlerDataGridView is left out.
            ' With one row or none, no teacher is added.
            For i = 0 To ToplamOgretmen - 2
                ' OgretmenTel is refilled for each teacher, keyed on that teacher's first cell.
                ' The number is then read from row 0, column 1 of OgretmenTelDataGridView, so only
                ' the first number per teacher is used.
                Me.OgretmenTelTableAdapter.FillBy(Me.Database3DataSet.OgretmenTel, Trim(Me.OgretmenlerDataGridView.Rows(i).Cells(0).Value))
                ' New teacher row: cell 0 is the unticked tick box, cells 1 to 4 copy the
                ' teacher's four cells, and cell 5 holds the phone number that Label35_Click sends
                ' to.
                DataGridView1.Rows.Add(False, Trim(Me.OgretmenlerDataGridView.Rows(i).Cells(0).Value), Trim(Me.OgretmenlerDataGridView.Rows(i).Cells(1).Value), Trim(Me.OgretmenlerDataGridView.Rows(i).Cells(2).Value), Trim(Me.OgretmenlerDataGridView.Rows(i).Cells(3).Value), Trim(Me.OgretmenTelDataGridView.Rows(0).Cells(1).Value))
            Next
        End If
        OgretmenListeBoyut()

        ' The counters start at zero to match SecilenMiktar and SecilenMiktar2. The
        ' empty-recipient test in Label35_Click reads these labels.
        Label13.Text = "0"
        Label14.Text = "0"

        If Me.MuhOgrenciDetayDataGridView.Rows.Count > 0 Then
            ' Drops the highlight of the cell a grid selects on load, so only the tick colours
            ' mark chosen rows.
            Me.MuhOgrenciDetayDataGridView.CurrentCell.Selected = False
        End If
        If Me.DataGridView1.Rows.Count > 0 Then
            Me.DataGridView1.CurrentCell.Selected = False
        End If
        Giydir()

        ' RadioButton1 makes Label35_Click take student numbers from column 6 instead of column 7.
        RadioButton1.Checked = True

        DataGridView2.Rows.Clear()

        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        DataGridView2.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView2.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        MuhOgrenciDetayDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        MuhOgrenciDetayDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        ' Reparenting each label to its picture box and placing it at 0,0 puts the label's text on
        ' top of the image.
        Label113.Parent = PictureBox21
        Label113.Left = 0
        Label113.Top = 0

        Label2.Parent = PictureBox16
        Label2.Left = 0
        Label2.Top = 0

        Label21.Parent = PictureBox9
        Label21.Left = 0
        Label21.Top = 0

    End Sub
    Private Sub Form88_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two gray rectangles one pixel apart give the form a 2-pixel frame. Width - 1 and Height
        ' - 1 are used because DrawRectangle draws its right and bottom edges at x + width and y +
        ' height, which must still fall inside the form.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        ' Hover colour; the MouseLeave handler puts back the light gray 242, 242, 242. Labels 33
        ' to 36 repeat this pair.
        Label3.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label3.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label33_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label33.MouseEnter
        Label33.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label33_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label33.MouseLeave
        Label33.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label34_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label34.MouseEnter
        Label34.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label34_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label34.MouseLeave
        Label34.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label35_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label35.MouseEnter
        Label35.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label35_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label35.MouseLeave
        Label35.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label36_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label36.MouseEnter
        Label36.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label36_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label36.MouseLeave
        Label36.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        TextBox1.BackColor = Color.PaleGoldenrod
        ' Places the caret after the last character, so focusing the box does not leave its text
        ' selected.
        TextBox1.SelectionStart = (TextBox1.Text.Length) + 1
    End Sub
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Label9 shows the character count. The tests below compare the label text as a number and
        ' write the SMS part count to Label10.
        Label9.Text = Len(TextBox1.Text)
        If Label9.Text = 0 Then
            Label10.Text = "0"
        End If
        ' Above 918 characters, each part holds 153 characters. For example, 1000 gives
        ' Ceiling(6.54) = 7 parts.
        If Label9.Text > 918 Then
            Label10.Text = CStr(Math.Ceiling(Len(TextBox1.Text) / 153))
        End If
        ' From 1 to 160 characters is one part. The later bands are 161–306 for 2, 307–459 for 3,
        ' 460–612 for 4, 613–765 for 5 and 766–918 for 6, so 200 characters gives 2 parts.
        If Label9.Text > 0 And Label9.Text < 161 Then
            Label10.Text = "1"
        End If
        If Label9.Text > 160 And Label9.Text < 307 Then
            Label10.Text = "2"
        End If
        If Label9.Text > 306 And Label9.Text < 460 Then
            Label10.Text = "3"
        End If
        If Label9.Text > 459 And Label9.Text < 613 Then
            Label10.Text = "4"
        End If
        If Label9.Text > 612 And Label9.Text < 766 Then
            Label10.Text = "5"
        End If
        If Label9.Text > 765 And Label9.Text < 919 Then
            Label10.Text = "6"
        End If

        ' Any send list built from the old text is emptied, so it cannot go out with a message
        ' that no longer matches the box.
        DataGridView2.Rows.Clear()

    End Sub
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' The send list is emptied because it was built with the other phone column.
        DataGridView2.Rows.Clear()
    End Sub
    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click
        ' With two Strings, + joins the text, so "0" + "0" gives "00", which compares equal to 0.
        ' "3" + "0" gives "30", which does not. The test is true only when both counters are zero.
        If Label13.Text + Label14.Text = 0 Then
            MsgBox("          Sms Gondermek Icin Hicbir Ogrenci veya Ogretmen Secmediniz. Oncelikle Sol Taraftaki Tabloda Yer Alan Ogrenci ve Ogretmenlerden Sms Gondermek Istediklerinizin Uzerine Tiklayarak Seciniz.", , "Alici Secilmedi")
        Else
            If Len(Trim(Me.TextBox1.Text)) = 0 Then
                MsgBox("          Gondermek Uzere Hicbir Mesaj Metni Yazmadiniz. Lutfen Yukaridaki Kutuya Gondermek Istediginiz Mesaj Metninizi Yaziniz.", MsgBoxStyle.OkOnly, "Mesaj Metni Yazilmamis")
                Me.TextBox1.Select()
            Else
                ' The send list is rebuilt from scratch on each click, from the ticked rows of
                ' both grids.
                Me.DataGridView2.Rows.Clear()

                Dim AliciEksik As Boolean = False
                Dim i As Integer
                Dim NumaraTamam, AdSoyadOnay, AdSoyadEksik, MesajMetni, ZaSoyadi As String

                If Label13.Text > 0 Then
                    For i = 0 To Me.MuhOgrenciDetayDataGridView.Rows.Count - 1 'OGRENCI SMS GONDERIMININ PLANLANMASI
                        ' Only rows whose tick cell is True are taken; the row-click and
                        ' select-all code set it.
                        If Me.MuhOgrenciDetayDataGridView.Rows(i).Cells(0).Value = True Then
                            If RadioButton1.Checked = True Then
                                NumaraTamam = Me.MuhOgrenciDetayDataGridView.Rows(i).Cells(6).Value
                            Else
                                NumaraTamam = Me.MuhOgrenciDetayDataGridView.Rows(i).Cells(7).Value
                            End If

                            If Trim(NumaraTamam) <> "" Then
                                ' Placeholders are filled before the character clean-up, so
                                ' Turkish letters in the inserted names are converted too. Replace
                                ' matches case exactly, so the tags must be typed exactly as
                                ' written.
                                AdSoyadOnay = Trim(Me.MuhOgrenciDetayDataGridView.Rows(i).Cells(2).Value) + " " + Trim(Me.MuhOgrenciDetayDataGridView.Rows(i).Cells(3).Value)
                                MesajMetni = Trim(Me.TextBox1.Text)
                                ' Column 8 fills [AdSoyadV]. In a student message [AdSoyadOgrt] is
                                ' removed, and in a teacher message both student tags are removed,
                                ' as the teacher loop below shows.
                                ZaSoyadi = Trim(Me.MuhOgrenciDetayDataGridView.Rows(i).Cells(8).Value)
                                MesajMetni = Replace(MesajMetni, "[AdSoyadV]", ZaSoyadi)
                                MesajMetni = Replace(MesajMetni, "[AdSoyadOgr]", AdSoyadOnay)
                                MesajMetni = Replace(MesajMetni, "[AdSoyadOgrt]", "")
                                MesajMetni = TRKarakterTemizle(MesajMetni)
                                MesajMetni = OzelKarakterTemizle(MesajMetni)
                                Me.DataGridView2.Rows.Add(AdSoyadOnay, NumaraTamam, Trim(MesajMetni))
                            Else
                                ' A ticked student with a blank number gets no send row. Their
                                ' name is listed on Form78 instead, which is shown after both
                                ' loops.
                                AliciEksik = True
                                Form78.DataGridView1.Rows.Add(Trim(Me.MuhOgrenciDetayDataGridView.Rows(i).Cells(2).Value) + " " + Trim(Me.MuhOgrenciDetayDataGridView.Rows(i).Cells(3).Value))
                            End If
                        End If
                    Next
                End If

                If Label14.Text > 0 Then
                    For i = 0 To Me.DataGridView1.Rows.Count - 1  'OGRETMEN SMS GONDERIMININ PLANLANMASI
                        If Me.DataGridView1.Rows(i).Cells(0).Value = True Then
                            ' Column 5 is the phone number that Form88_Load wrote for each
                            ' teacher.
                            NumaraTamam = Me.DataGridView1.Rows(i).Cells(5).Value

                            If Trim(NumaraTamam) <> "" Then
                                MesajMetni = Trim(Me.TextBox1.Text)
                                ' The teacher's name comes from cells 2 and 3, which Form88_Load
                                ' copied from the second and third cells of
                                ' OgretmenlerDataGridView.
                                AdSoyadEksik = Trim(Me.DataGridView1.Rows(i).Cells(2).Value) + " " + Trim(Me.DataGridView1.Rows(i).Cells(3).Value)
                                MesajMetni = Replace(MesajMetni, "[AdSoyadV]", "")
                                MesajMetni = Replace(MesajMetni, "[AdSoyadOgr]", "")
                                MesajMetni = Replace(MesajMetni, "[AdSoyadOgrt]", AdSoyadEksik)
                                MesajMetni = TRKarakterTemizle(MesajMetni)
                                MesajMetni = OzelKarakterTemizle(MesajMetni)
                                Me.DataGridView2.Rows.Add(AdSoyadEksik, NumaraTamam, Trim(MesajMetni))
                            Else
                                AliciEksik = True
                                Form78.DataGridView1.Rows.Add(Trim(Me.DataGridView1.Rows(i).Cells(2).Value) + " " + Trim(Me.DataGridView1.Rows(i).Cells(3).Value))
                            End If
                        End If
                    Next
                End If
                Gonderlisteboyut()
                If AliciEksik = True Then
                    ' Form78 opens modally, and only when at least one ticked recipient had no
                    ' number.
                    Form78.ShowDialog()
                End If
                'Uyari Ver Ve Form78 Ac
            End If
        End If
    End Sub
    Private Sub MuhOgrenciDetayDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MuhOgrenciDetayDataGridView.SelectionChanged
        ' Any selection is cleared as soon as it appears, so a row's tick colours are never hidden
        ' by the selection highlight.
        MuhOgrenciDetayDataGridView.ClearSelection()
    End Sub

    ''' <summary>
    ''' Ticks or unticks the clicked student for the message, colouring the row, and keeps the
    ''' count (Label13) and the select-all box (CheckBox7) in step, as Form113 does for groups.
    ''' </summary>
    Private Sub MuhOgrenciDetayDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MuhOgrenciDetayDataGridView.CellContentClick
        Dim AnaRenk As Color = Color.FromArgb(28, 113, 170)
        Dim AltRenk As Color = Color.FromArgb(140, 198, 236)
        Dim c As Integer
        ' CurrentRow is used rather than e.RowIndex, and the tick flips on a content click in any
        ' column of the row.
        With MuhOgrenciDetayDataGridView.CurrentRow
            If .Cells(0).Value = True Then
                .Cells(0).Value = False
                ' Unticking clears the colours of columns 0 to 7, the same columns that ticking
                ' colours and that TumunuSec gets with SonSutun = 7.
                For c = 0 To 7
                    .Cells(c).Style.BackColor = Color.Empty
                Next
                SecilenMiktar = SecilenMiktar - 1
            Else
                .Cells(0).Value = True
                .Cells(0).Style.BackColor = AnaRenk
                For c = 1 To 7
                    .Cells(c).Style.BackColor = AltRenk
                Next
                SecilenMiktar = SecilenMiktar + 1
            End If
        End With
        MuhOgrenciDetayDataGridView.CurrentCell.Selected = False
        Label13.Text = SecilenMiktar
        IslemYap = False
        ' The select-all box is ticked only when every row is ticked. For example, 5 of 5 ticks
        ' it; unticking one leaves 4 of 5 and unticks the box, and because IslemYap is False the
        ' other rows stay ticked.
        CheckBox7.Checked = (MuhOgrenciDetayDataGridView.Rows.Count = SecilenMiktar)
        IslemYap = True
    End Sub

    ''' <summary>
    ''' The same for the clicked teacher: the count in Label14 and the select-all box CheckBox1.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim AnaRenk As Color = Color.FromArgb(28, 113, 170)
        Dim AltRenk As Color = Color.FromArgb(140, 198, 236)
        Dim c As Integer
        With DataGridView1.CurrentRow
            If .Cells(0).Value = True Then
                .Cells(0).Value = False
                ' Teacher rows have six cells, 0 to 5, which matches the SonSutun of 5 passed to
                ' TumunuSec.
                For c = 0 To 5
                    .Cells(c).Style.BackColor = Color.Empty
                Next
                SecilenMiktar2 = SecilenMiktar2 - 1
            Else
                .Cells(0).Value = True
                .Cells(0).Style.BackColor = AnaRenk
                For c = 1 To 5
                    .Cells(c).Style.BackColor = AltRenk
                Next
                SecilenMiktar2 = SecilenMiktar2 + 1
            End If
        End With
        DataGridView1.CurrentCell.Selected = False
        Label14.Text = SecilenMiktar2
        IslemYap2 = False
        ' As with students, IslemYap2 is cleared while CheckBox1 is updated, so the box follows
        ' the count without re-ticking or unticking the rest.
        CheckBox1.Checked = (DataGridView1.Rows.Count = SecilenMiktar2)
        IslemYap2 = True
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If IslemYap = True Then
            ' Runs only when the user changed the box. The returned count, the row count or 0,
            ' replaces SecilenMiktar, so the earlier single-row ticks do not matter.
            SecilenMiktar = TumunuSec(MuhOgrenciDetayDataGridView, CheckBox7.Checked, 7)
            Label13.Text = SecilenMiktar
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If IslemYap2 = True Then
            ' The teacher version, colouring columns 0 to 5 and resetting SecilenMiktar2.
            SecilenMiktar2 = TumunuSec(DataGridView1, CheckBox1.Checked, 5)
            Label14.Text = SecilenMiktar2
        End If
    End Sub

    ''' <summary>
    ''' Ticks or unticks every row of the list in the colours of the row clicks above, and returns
    ''' how many rows are ticked.
    ''' </summary>
    Private Function TumunuSec(ByVal Tablo As DataGridView, ByVal Sec As Boolean, ByVal SonSutun As Integer) As Integer
        Dim Satir, c As Integer
        ' Every row is set to the same state, and column 0 gets the darker colour that the
        ' row-click handlers use.
        For Satir = 0 To Tablo.Rows.Count - 1
            Tablo.Rows(Satir).Cells(0).Value = Sec
            For c = 0 To SonSutun
                If Sec = False Then
                    Tablo.Rows(Satir).Cells(c).Style.BackColor = Color.Empty
                ElseIf c = 0 Then
                    Tablo.Rows(Satir).Cells(c).Style.BackColor = Color.FromArgb(28, 113, 170)
                Else
                    Tablo.Rows(Satir).Cells(c).Style.BackColor = Color.FromArgb(140, 198, 236)
                End If
            Next
        Next
        ' Under Mono a changed cell colour is not drawn until the list is drawn again.
        Tablo.Invalidate()
        ' The count assumes every row was ticked. Unticking returns 0.
        If Sec = True Then Return Tablo.Rows.Count
        Return 0
    End Function

    Private Sub Label33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label33.Click
        ' Form113 opens modally, so this form waits until it closes.
        Form113.ShowDialog()
    End Sub

End Class
