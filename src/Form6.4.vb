Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Icon = My.Resources.MLogo
        LabelleriArrayYap()
        LabelleriArrayYapOgr()
        'SINIF VE BRANS LISTELERI (Database2)
        SinifDoldur()
        BransDoldur()
        ' The teacher's week gets one row per lesson hour, all open until closed on the grid.
        SaatlerTableAdapter1.Fill(Database3DataSet.Saatler)
        DataGridView1.Rows.Clear()
        ' Rows.Add with a number adds that many rows. The hour count comes from the first cell of
        ' the first row of SaatlerDataGridView, so a count of 12 there gives grid rows 0 to 11.
        ' Clearing first leaves exactly that many rows.
        DataGridView1.Rows.Add(CInt(SaatlerDataGridView.Rows(0).Cells(0).Value))
        ' Each hour row reaches down to the next hour's caption: the form's font scaling moves the captions, not the rows.
        For i As Integer = 1 To DataGridView1.Rows.Count - 1
            ' Row i - 1 gets the gap between captions i - 1 and i, so captions at 100 and 126 give
            ' a height of 26. The loop never reaches the last row, which keeps its default height.
            DataGridView1.Rows(i - 1).Height = HficiLabel(i).Top - HficiLabel(i - 1).Top
        Next
        Label230_Click(Label230, EventArgs.Empty)
        ' The four fee boxes start at 0, and a click on one selects that 0 so typing replaces it.
        TextBox7.Text = "0" : TextBox8.Text = "0" : TextBox27.Text = "0" : TextBox28.Text = "0"
        ' Setting SelectedIndex to 0 requires each of these combo boxes to hold at least one item.
        ComboBox3.SelectedIndex = 0 : ComboBox4.SelectedIndex = 0 : ComboBox5.SelectedIndex = 0 : ComboBox6.SelectedIndex = 0
        DateTimePicker1.Value = Today.Date
        TextBox1.Select()
    End Sub

    ''' <summary>
    ''' Saves a new student after the checks the teacher save makes: number, name, surname and class
    ''' are required, a mobile number is empty or at least 11 characters, and the number may belong
    ''' to no registered or deleted student. It writes the student, the student's details and an
    ''' all-open weekly slot row.
    ''' </summary>
    Private Sub Label247_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label247.Click
        ' This runs before any check, so it happens even when a missing field stops the save.
        YazilanSayiyiAl(NumericUpDown1, NumericUpDown2)
        ' The checks run in screen order and stop at the first failure, leaving the cursor on that
        ' field; nothing is written until all of them pass.
        If (Trim(TextBox1.Text) = "") Then
            MsgBox("   'Ogrenci Numarasi' Bilgisi Bos Birakilamaz. Lutfen Bir Ogrenci Numarasi Giriniz.", , "Ogrenci Numarasi Girilmemis.!")
            TextBox1.Select()
            Exit Sub
        End If
        If (Trim(TextBox2.Text) = "") Then
            MsgBox("   'Ogrenci Adi' Bilgisi Bos Birakilamaz. Lutfen Bir Ogrenci Adi Giriniz.", , "Ogrenci Adi Girilmemis.!")
            TextBox2.Select()
            Exit Sub
        End If
        If (Trim(TextBox3.Text) = "") Then
            MsgBox("   'Ogrenci Soyadi' Bilgisi Bos Birakilamaz. Lutfen Bir Ogrenci Soyadi Giriniz.", , "Ogrenci Soyadi Girilmemis.!")
            TextBox3.Select()
            Exit Sub
        End If
        If (Trim(ComboBox1.Text) = "") Then
            MsgBox("          Ogrenci Icin Bir Sinif Secmemissiniz. Sinif Listesi Bossa Once Sinif Tanimlayiniz.", , "Sinif Secilmemis")
            ComboBox1.Select()
            Exit Sub
        End If
        For Each Cep As TextBox In {TextBox19, TextBox20}
            ' Only the trimmed length is tested. An empty box passes, 1 to 10 characters are
            ' refused, and 11 or more pass whatever they contain, so 0535123 is refused while
            ' 05351234567 is kept.
            If (Len(Trim(Cep.Text)) > 0 And Len(Trim(Cep.Text)) < 11) Then
                MsgBox("   Cep Telefonu Bilgisine Eksik Numara Girdiniz. Bu Durum Programdan Sms Atma Isleminizin Basarisiz Olmasina Neden Olur. Bu Bilgiyi Daha Sonra Girmek Isterseniz Simdilik Tamamen Bos Birakin Yada Numarayi 05351234567 Formatinda Giriniz.", , "Cep Telefon Numarasi Eksik.")
                Cep.Select()
                Exit Sub
            End If
        Next

        ' FillBy loads the rows with this number into Ogrenciler, and any row there means the
        ' number is already taken.
        OgrencilerTableAdapter1.FillBy(Database3DataSet.Ogrenciler, Trim(TextBox1.Text))
        If (Database3DataSet.Ogrenciler.Rows.Count > 0) Then
            MsgBox("       Numarasi " & Trim(TextBox1.Text) & " olan bir ogrenci sisteme daha once kaydedilmistir. Lutfen baska bir ogrenci numarasi giriniz.", , "Ogrenci Numarasi Sistemde Zaten Kayitli")
            TextBox1.Select()
            Exit Sub
        End If
        ' The deleted-student lookup is counted on SilinenOgrencilerDataGridView rather than on
        ' the table Bul fills, so a number that belonged to a removed student is refused as well.
        SilinenOgrencilerTableAdapter.Bul(Me.Database1DataSet.SilinenOgrenciler, Trim(TextBox1.Text))
        If (SilinenOgrencilerDataGridView.Rows.Count > 0) Then
            MsgBox("          '" & Trim(TextBox1.Text) & "' Numarasiyla Daha Once Programa Bir Ogrenci Kaydedilmis ve Kaydi Silinmistir. Bu Ogrencinin Odeme ve Ders Bilgileri ile Karisiklik Yasanmamasi Icin Lutfen Baska Bir Ogrenci Numarasi Belirleyin.", , "Ogrenci Numarasini Degistirin")
            TextBox1.Select()
            Exit Sub
        End If

        Dim OgrNo As String = Trim(TextBox1.Text)
        ' Names are lowercased and then title-cased, while surnames are uppercased: "aLi vELi"
        ' becomes "Ali Veli" and "yilmaz" becomes "YILMAZ".
        Dim Adi As String = StrConv(LCase(Trim(TextBox2.Text)), VbStrConv.ProperCase)
        Dim Soyadi As String = UCase(Trim(TextBox3.Text))
        Dim Sinifi As String = Trim(ComboBox1.Text)
        ' No penalty: the penalty period ends before today.
        Dim Dun As Date = DateAdd(DateInterval.Day, -1, Today.Date)
        Dim Taksitli As String = ""
        ' Taksitli is "T" when CheckBox1 is checked and empty otherwise.
        If CheckBox1.Checked = True Then Taksitli = "T"

        OgrencilerTableAdapter1.Insert(OgrNo, Adi, Soyadi, Sinifi, NumericUpDown1.Value, Dun, Dun, 0, NumericUpDown2.Value, "", Taksitli, Today.Date, 0)
        MuhOgrenciDetayTableAdapter.Insert(OgrNo, Adi, Soyadi, Sinifi, DateTimePicker1.Value.Date, Trim(TextBox32.Text), Trim(TextBox33.Text), Trim(TextBox16.Text), Trim(TextBox19.Text), Trim(TextBox20.Text), Trim(TextBox43.Text), "", Trim(TextBox38.Text), Trim(TextBox39.Text), Trim(TextBox40.Text), Trim(TextBox42.Text), "", "", Trim(TextBox34.Text), Trim(TextBox35.Text), Trim(TextBox36.Text), Trim(TextBox37.Text), Trim(TextBox41.Text))
        ' acik dersler: every hour of the week open ("a") for the new student
        Dim Acik(139) As String
        ' The 140 entries are 7 days of 20 slots, indexed as slot row + 20 * day, the same layout
        ' the plan save on this form uses.
        For iii As Integer = 0 To 139
            Acik(iii) = "a"
        Next
        ' Each slot is passed as its own argument, in index order from 0 to 139.
        DersKapatmaOgrTableAdapter.Insert(OgrNo, Acik(0), Acik(1), Acik(2), Acik(3), Acik(4), Acik(5), Acik(6), Acik(7), Acik(8), Acik(9), Acik(10), Acik(11), Acik(12), Acik(13), Acik(14), Acik(15), Acik(16), Acik(17), Acik(18), Acik(19), Acik(20), Acik(21), Acik(22), Acik(23), Acik(24), Acik(25), Acik(26), Acik(27), Acik(28), Acik(29), Acik(30), Acik(31), Acik(32), Acik(33), Acik(34), Acik(35), Acik(36), Acik(37), Acik(38), Acik(39), Acik(40), Acik(41), Acik(42), Acik(43), Acik(44), Acik(45), Acik(46), Acik(47), Acik(48), Acik(49), Acik(50), Acik(51), Acik(52), Acik(53), Acik(54), Acik(55), Acik(56), Acik(57), Acik(58), Acik(59), Acik(60), Acik(61), Acik(62), Acik(63), Acik(64), Acik(65), Acik(66), Acik(67), Acik(68), Acik(69), Acik(70), Acik(71), Acik(72), Acik(73), Acik(74), Acik(75), Acik(76), Acik(77), Acik(78), Acik(79), Acik(80), Acik(81), Acik(82), Acik(83), Acik(84), Acik(85), Acik(86), Acik(87), Acik(88), Acik(89), Acik(90), Acik(91), Acik(92), Acik(93), Acik(94), Acik(95), Acik(96), Acik(97), Acik(98), Acik(99), Acik(100), Acik(101), Acik(102), Acik(103), Acik(104), Acik(105), Acik(106), Acik(107), Acik(108), Acik(109), Acik(110), Acik(111), Acik(112), Acik(113), Acik(114), Acik(115), Acik(116), Acik(117), Acik(118), Acik(119), Acik(120), Acik(121), Acik(122), Acik(123), Acik(124), Acik(125), Acik(126), Acik(127), Acik(128), Acik(129), Acik(130), Acik(131), Acik(132), Acik(133), Acik(134), Acik(135), Acik(136), Acik(137), Acik(138), Acik(139))
        ' The student's E-Ozel row, which the E-Ozel export (Form117) reads; this screen holds none of its fields.
        EOzelTableAdapter.Insert(OgrNo, "", "", "", "", "", "", "", "", "", "", "", "")

        ' temizlik
        For Each Kutu As TextBox In {TextBox1, TextBox2, TextBox3, TextBox16, TextBox19, TextBox20, TextBox32, TextBox33, TextBox34, TextBox35, TextBox36, TextBox37, TextBox38, TextBox39, TextBox40, TextBox41, TextBox42, TextBox43}
            ' Only these text boxes and CheckBox1 are cleared; the fee boxes, combo boxes, class
            ' and date keep their values for the next student.
            Kutu.Text = ""
        Next
        CheckBox1.Checked = False

        MsgBox("         Ogrenciniz sisteme basari ile kaydedildi.", , "Kayit Basarili.!")
        ' The cursor returns to the number box, ready for the next student.
        TextBox1.Select()
    End Sub

End Class
