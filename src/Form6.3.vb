' Handles the teacher entry screen. One click handler checks the typed teacher code, name,
' surname, phone, main branch and fees, and checks the code against current teachers, deleted
' teachers and leftover lessons. Only after all of that does it write the teacher, fee, phone,
' side branch, history and weekly open-slot rows through the table adapters. The weekly slot grid
' DataGridView1 keeps each cell's state in its ToolTipText: the fill-all and clear-all handlers
' set it together with the image, and the save handler reads it back. Other handlers reset the
' inputs, open two full-size panels, frame the form with a painted border and colour each input
' while it holds focus. BransDoldur is called after a save or reset to rebuild the branch lists.
Partial Public Class Form6

    ''' <summary>
    ''' Saves a new teacher. Every check can exit before the first Insert, so a rejected click
    ''' writes nothing. After the checks, rows go to several tables through separate Insert calls,
    ''' so an exception from a later call leaves the earlier rows in place. Names and branches are
    ''' lower-cased and then put in proper case before storage, so 'aHMET' is stored as 'Ahmet'.
    ''' </summary>
    Private Sub Label227_Click(sender As Object, e As EventArgs) Handles Label227.Click

        Dim asb() As String
        Dim MuhOgretmenUcreti, SaatUcreti2, MuhOgretmenUcreti22, SaatUcreti22 As Decimal
        ' Indexes 0 to 139 give one flag for each slot of a 7-column by 20-row week; the array is
        ' filled near the end of this method.
        ReDim asb(139)


        ' Only whitespace counts as empty, because the text is trimmed before the comparison; the
        ' same holds for the name and surname checks.
        If (Trim(TextBox4.Text) = "") Then
            MsgBox("   'Ogretmen Kodu' Bilgisi Bos Birakilamaz. Lutfen Bir Ogretmen Kodu Giriniz.", , "Ogretmen Kodu Girilmemis.!")
            TextBox4.Select()
            Exit Sub
        End If
        If (Trim(TextBox5.Text) = "") Then
            MsgBox("   'Ogretmen Adi' Bilgisi Bos Birakilamaz. Lutfen Bir Ogretmen Adi Giriniz.", , "Ogretmen Adi Girilmemis.!")
            TextBox5.Select()
            Exit Sub
        End If
        If (Trim(TextBox6.Text) = "") Then
            MsgBox("   'Ogretmen Soyadi' Bilgisi Bos Birakilamaz. Lutfen Bir Ogretmen Soyadi Giriniz.", , "Ogretmen Soyadi Girilmemis.!")
            TextBox6.Select()
            Exit Sub
        End If
        ' The phone is optional: an empty box passes, any trimmed length from 1 to 10 is refused,
        ' and 11 or more characters pass. For example '0535123' (7 characters) is refused. Only
        ' the length is checked, not whether the characters are digits.
        If (Len(Trim(TextBox9.Text)) > 0 And Len(Trim(TextBox9.Text)) < 11) Then
            MsgBox("   'Ogretmenin Cep Telefonu' Bilgisine Eksik Numara Girdiniz. Bu Durum Ogretmeninizin Cep Telefonuna Programdan Sms Atma Isleminizin Basarisiz Olmasina Neden Olur. Bu Bilgiyi Daha Sonra Girmek Isterseniz Simdilik Tamamen Bos Birakin Yada Numarasini Biliyorsaniz 05351234567 Formatinda Cep Telefonu Numarasini Giriniz.", , "Ogretmen Cep Telefon Numarasi Eksik.")
            TextBox9.Select()
            Exit Sub
        End If
        ' BRANS ---

        Dim bransLabel As Integer = 0
        Dim br As String
        Dim iii As Integer
        br = ""
        ' A tick still being edited reaches the cells only when the edit ends.
        DataGridView3.EndEdit()
        DataGridView4.EndEdit()

        ' Counts the ticked rows of the main branch grid and keeps the column 1 text of the last
        ' ticked row in br. The count decides the checks below, so br reaches the database only
        ' when exactly one row is ticked.
        If (DataGridView3.Rows.Count > 0) Then
            For iii = 0 To DataGridView3.Rows.Count - 1
                If (DataGridView3.Rows(iii).Cells(0).Value = True) Then
                    bransLabel = bransLabel + 1
                    br = Trim(DataGridView3.Rows(iii).Cells(1).Value)
                End If
            Next
        End If

        ' Exactly one main branch is required: zero and two or more both stop the save. Further
        ' branches belong in the side branch grid DataGridView4, which has no count limit.
        If (bransLabel = 0) Then
            MsgBox("          Ogretmen Icin Hicbir Ana Brans Secmemissiniz. Lutfen Ogretmeniniz Icin Sadece 1 Adet Ana Brans Seciniz.", , "Ana Brans Secilmemis")
            Exit Sub
        End If

        If (bransLabel > 1) Then
            MsgBox("          Ogretmen Icin Sadece 1 Ana Brans Secebilirsiniz. Ogretmeninizin Farkli Branslari Varsa; Bu Branslardan 1 Tanesini Ana Brans Listesinden, Digerlerini Yan Brans Listesinden Isaretleyiniz.", , "1 den Fazla Ana Brans Secilmis")
            Exit Sub
        End If


        ' BRANS ---

        Dim bu As Integer = OgretmenlerTableAdapter1.OgretmenKoduKayitlimi(Trim(TextBox4.Text))

        ' Only a return of exactly 1 is treated as already registered. The trimmed code is what
        ' gets looked up here and what gets stored later.
        If (bu = 1) Then
            MsgBox("       Kodu " & TextBox4.Text & " olan bir ogretmen sisteme daha once kaydedilmistir. Lutfen baska bir ogretmen kodu giriniz.", , "Ogretmen Kodu Sistemde Zaten Kayitli")
            TextBox4.Select()
            Exit Sub
        End If

        ' ayni kod silinmis mi
        SilinenOgretmenlerTableAdapter.Bul(Me.Database1DataSet.SilinenOgretmenler, Trim(TextBox4.Text))
        ' Bul fills the SilinenOgretmenler table of Database1DataSet, but the check reads
        ' SilinenOgretmenlerDataGridView, so it relies on that grid showing this table. The grid's
        ' first row supplies cells 1, 2 and 4 for the message.
        If (SilinenOgretmenlerDataGridView.Rows.Count > 0) Then
            MsgBox("          '" & Trim(TextBox4.Text) & "' Ogretmen Koduyla Daha Once Programa " & Trim(SilinenOgretmenlerDataGridView.Rows(0).Cells(1).Value) & " " & Trim(SilinenOgretmenlerDataGridView.Rows(0).Cells(2).Value) & " Adli Ogretmen Kaydedilmis ve " & Trim(SilinenOgretmenlerDataGridView.Rows(0).Cells(4).Value) & " Tarihinde Bu Ogretmenin Kaydi Silinmistir. Bu Ogretmenin Odeme ve Ders Bilgileri ile Karisiklik Yasanmamasi Icin Lutfen Baska Bir Ogretmen Kodu Belirleyin.", , "Ogretmen Kodunu Degistirin")
            TextBox4.Select()
            Exit Sub
        End If
        ' ayni kod silinmis mi bitti
        'ayni kodla silinen varsa hala var mı diye bakiyor
        bu = DerslerTableAdapter1.BuKodluKacOgrtmnVar(Trim(TextBox4.Text))

        ' A code can be absent from both teacher tables and still own lessons; any count above
        ' zero blocks reuse of the code.
        If (bu > 0) Then
            MsgBox("       Kodu " & TextBox4.Text & " olan bir ogretmen sisteme daha once kaydedilip silinmistir. Ancak bu ogretmene ait " & bu & " adet ders hala veritabaninda bulunmaktadir. Bu dersler ogrencilerin ders bilglerini etkilememek amaciyla program tarafindan silinmeden birakilmistir. Ayni kod ile yeni bir ogretmen kaydederseniz ders raporlarinda karisikliklar olusabilecegi icin bu kodun kullanimi program tarafindan engellenmistir. Lutfen baska bir kod kullaniniz. (Ogretmen kodu sadece programin isleyisi icin kullanilmaktadir, baska bir yerde size sorulmayacaktir. Bu sebeple rasgele baska bir kod verebilirsiniz.)", , "Ogretmen Kodunu Degistirin.!")
            TextBox4.Select()
            Exit Sub
        End If

        ' yeni kodla gercekten kayitli degilse (daha once hic yoksa ya da silinmisse) kayit yapiyor
        If (Trim(TextBox7.Text) = "") Then
            ' Blank fee boxes are written back as '0' so the screen shows the value that is used
            ' below.
            TextBox7.Text = "0"
        End If
        If (Trim(TextBox8.Text) = "") Then
            TextBox8.Text = "0"
        End If
        If (Trim(TextBox27.Text) = "") Then
            TextBox27.Text = "0"
        End If
        If (Trim(TextBox28.Text) = "") Then
            TextBox28.Text = "0"
        End If
        ' Each fee is the whole amount from a text box plus the combo box value as hundredths. For
        ' example, TextBox7 '150' with ComboBox3 '25' gives 150 + 25 / 100 = 150.25. Val reads
        ' only leading digits, so '12abc' counts as 12 and text with no leading digits counts as
        ' 0.
        SaatUcreti22 = CDec(Val(Trim(TextBox7.Text)) + Val(ComboBox3.Text) / 100)
        MuhOgretmenUcreti = CDec(Val(Trim(TextBox8.Text)) + Val(ComboBox4.Text) / 100)
        SaatUcreti2 = CDec(Val(Trim(TextBox27.Text)) + Val(ComboBox5.Text) / 100)
        ' The fee row written next takes these values in the order TextBox8/ComboBox4,
        ' TextBox7/ComboBox3, TextBox28/ComboBox6, TextBox27/ComboBox5, which differs from the
        ' calculation order here. Each value is sent as text with two decimals and group
        ' separators, so 1234.5 becomes '1,234.50' under a culture that groups with commas.
        MuhOgretmenUcreti22 = CDec(Val(Trim(TextBox28.Text)) + Val(ComboBox6.Text) / 100)


        'ogretmen tablosuna ekliyor 
        OgretmenlerTableAdapter1.Insert(Trim(TextBox4.Text), StrConv(LCase(Trim(TextBox5.Text)), VbStrConv.ProperCase), StrConv(LCase(Trim(TextBox6.Text)), VbStrConv.ProperCase), StrConv(LCase(Trim(br)), VbStrConv.ProperCase), 0)

        'ogretmen ucretleri tablosuna ekliyor 
        MuhOgretmenUcretleriTableAdapter.Insert(Trim(TextBox4.Text), Format(MuhOgretmenUcreti, "#,##0.00"), Format(SaatUcreti22, "#,##0.00"), Format(MuhOgretmenUcreti22, "#,##0.00"), Format(SaatUcreti2, "#,##0.00"))
        ' ogretmen tel 2
        OgretmenTelTableAdapter.Insert(Trim(TextBox4.Text), Trim(TextBox9.Text), StrConv(LCase(Trim(TextBox5.Text) & " " & Trim(TextBox6.Text)), VbStrConv.ProperCase))
        ' ogretmen tel 2 bitti

        ' yan branslari tabloya yazdirtiyor
        If (DataGridView4.Rows.Count > 0) Then
            ' Every ticked row of the side branch grid becomes one row keyed by the teacher code;
            ' with none ticked, nothing is written.
            For iii = 0 To DataGridView4.Rows.Count - 1

                If (DataGridView4.Rows(iii).Cells(0).Value = True) Then
                    YanBranslarTableAdapter.Insert(Trim(TextBox4.Text), StrConv(LCase(Trim(DataGridView4.Rows(iii).Cells(1).Value)), VbStrConv.ProperCase))
                End If

            Next
        End If
        'yan branslari tabloya yazdirtiyor bitti

        ' islem gecmisine erklemyi yapiyor
        Dim saa, min As Integer
        Dim saa2, min2 As String
        ' Hour and minute are zero-padded to two digits and joined with a colon, so 9:05 becomes
        ' '09:05'.
        saa = Hour(Now)
        min = Minute(Now)
        saa2 = CStr(saa)
        If (Len(saa2) = 1) Then
            saa2 = "0" & saa2
        End If
        min2 = CStr(min)
        If (Len(min2) = 1) Then
            min2 = "0" & min2
        End If
        saa2 = saa2 & ":" & min2
        ' Formatting today's date as a short date and converting it back gives a date with no time
        ' part. The time travels separately as the padded text, and the user name comes from
        ' Form5.Kullanici.
        IslemGecmisiOgretmenYeniTableAdapter.Insert(Trim(TextBox4.Text), Trim(TextBox5.Text), Trim(TextBox6.Text), "Guncelleme", CDate(Format(Today.Date, "Short Date")), Trim(saa2), "OGRETMEN SISTEME KAYDEDILDI.", Trim(Form5.Kullanici))
        ' islem gecmisine erklemyi bitti




        ' acik dersler bosaltiliyor
        For iii = 0 To 139
            ' Every slot starts as 'k', and a cell whose ToolTipText is 'Bos' turns its slot into
            ' 'a'. Only the tooltip text is read, never the image.
            asb(iii) = "k"
        Next
        ' Column c of row r maps to index c * 20 + r, so row 3 of column 2 is asb(43). The grid
        ' may have at most 20 rows: a 21st row would push column 6 to index 140 and raise an
        ' out-of-range error. Slots for rows the grid lacks stay 'k'.
        For iii = 0 To (DataGridView1.Rows.Count - 1)
            If (DataGridView1.Rows(iii).Cells(0).ToolTipText = "Bos") Then
                asb(iii) = "a"
            End If
            If (DataGridView1.Rows(iii).Cells(1).ToolTipText = "Bos") Then
                asb(iii + 20) = "a"
            End If
            If (DataGridView1.Rows(iii).Cells(2).ToolTipText = "Bos") Then
                asb(iii + 40) = "a"
            End If
            If (DataGridView1.Rows(iii).Cells(3).ToolTipText = "Bos") Then
                asb(iii + 60) = "a"
            End If
            If (DataGridView1.Rows(iii).Cells(4).ToolTipText = "Bos") Then
                asb(iii + 80) = "a"
            End If
            If (DataGridView1.Rows(iii).Cells(5).ToolTipText = "Bos") Then
                asb(iii + 100) = "a"
            End If
            If (DataGridView1.Rows(iii).Cells(6).ToolTipText = "Bos") Then
                asb(iii + 120) = "a"
            End If
        Next
        ' One row for each teacher code carries all 140 flags, in index order.
        DersKapatmaTableAdapter1.Insert(Trim(TextBox4.Text), asb(0), asb(1), asb(2), asb(3), asb(4), asb(5), asb(6), asb(7), asb(8), asb(9), asb(10), asb(11), asb(12), asb(13), asb(14), asb(15), asb(16), asb(17), asb(18), asb(19), asb(20), asb(21), asb(22), asb(23), asb(24), asb(25), asb(26), asb(27), asb(28), asb(29), asb(30), asb(31), asb(32), asb(33), asb(34), asb(35), asb(36), asb(37), asb(38), asb(39), asb(40), asb(41), asb(42), asb(43), asb(44), asb(45), asb(46), asb(47), asb(48), asb(49), asb(50), asb(51), asb(52), asb(53), asb(54), asb(55), asb(56), asb(57), asb(58), asb(59), asb(60), asb(61), asb(62), asb(63), asb(64), asb(65), asb(66), asb(67), asb(68), asb(69), asb(70), asb(71), asb(72), asb(73), asb(74), asb(75), asb(76), asb(77), asb(78), asb(79), asb(80), asb(81), asb(82), asb(83), asb(84), asb(85), asb(86), asb(87), asb(88), asb(89), asb(90), asb(91), asb(92), asb(93), asb(94), asb(95), asb(96), asb(97), asb(98), asb(99), asb(100), asb(101), asb(102), asb(103), asb(104), asb(105), asb(106), asb(107), asb(108), asb(109), asb(110), asb(111), asb(112), asb(113), asb(114), asb(115), asb(116), asb(117), asb(118), asb(119), asb(120), asb(121), asb(122), asb(123), asb(124), asb(125), asb(126), asb(127), asb(128), asb(129), asb(130), asb(131), asb(132), asb(133), asb(134), asb(135), asb(136), asb(137), asb(138), asb(139))

        ' acik dersler bosaltiliyor bitti

        ' temizlik
        TextBox6.Text = ""
        ' The fee boxes, their combo boxes and the slot grid keep their current values, so the
        ' next teacher starts with the same fees and slots. Only the code, name, surname and phone
        ' are emptied, and BransDoldur rebuilds the branch grids.
        TextBox5.Text = ""
        TextBox4.Text = ""
        TextBox9.Text = ""
        BransDoldur()
        ' temizlik bitti

        MsgBox("         Ogretmeniniz sisteme basari ile kaydedildi.", , "Kayit Basarili.!")
        ' Focus goes back to the code box, whose GotFocus handler highlights it for the next
        ' entry.
        TextBox4.Select()


    End Sub

    ''' <summary>
    ''' Resets the entry fields: fee boxes become '0', combos go to their first item, and the text
    ''' fields become empty. Each combo needs at least one item, or setting index 0 throws. The slot
    ''' grid DataGridView1 is left as it is.
    ''' </summary>
    Private Sub Label228_Click(sender As Object, e As EventArgs) Handles Label228.Click
        TextBox7.Text = "0"
        TextBox8.Text = "0"
        TextBox27.Text = "0"
        TextBox28.Text = "0"
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox9.Text = ""
        ComboBox3.SelectedIndex = 0
        ComboBox4.SelectedIndex = 0
        ComboBox5.SelectedIndex = 0
        ComboBox6.SelectedIndex = 0
        ' yan branslar ve ana branslar zaten temizlendi bansdoldur fonk ile
        BransDoldur()
        TextBox4.Select()
    End Sub

    ''' <summary>
    ''' Marks every slot as taken. Row 0, cell 0 of SaatlerDataGridView holds the number of lesson
    ''' hours n, and cells 1 to n of rows 0 and 1 hold each hour's start and end text, which go to
    ''' the HficiLabel and HfsonuLabel arrays. For hour i, row i - 1 of DataGridView1 gets the
    ''' Dolu20 image in all seven columns. With n = 0 nothing changes, and n must not exceed the
    ''' grid rows or the label array lengths.
    ''' </summary>
    Private Sub Label229_Click(sender As Object, e As EventArgs) Handles Label229.Click
        ' tümü dolu

        For iji = 1 To SaatlerDataGridView.Rows(0).Cells(0).Value
            HficiLabel(iji - 1).Text = SaatlerDataGridView.Rows(0).Cells(iji).Value
            HfsonuLabel(iji - 1).Text = SaatlerDataGridView.Rows(1).Cells(iji).Value
            DataGridView1.Rows(iji - 1).Cells(0).Value = My.Resources.Dolu20
            ' The tooltip, not the image, is what the save handler reads as the slot state, so the
            ' two are always set together.
            DataGridView1.Rows(iji - 1).Cells(0).ToolTipText = "Dolu"
            DataGridView1.Rows(iji - 1).Cells(1).Value = My.Resources.Dolu20
            DataGridView1.Rows(iji - 1).Cells(1).ToolTipText = "Dolu"
            DataGridView1.Rows(iji - 1).Cells(2).Value = My.Resources.Dolu20
            DataGridView1.Rows(iji - 1).Cells(2).ToolTipText = "Dolu"
            DataGridView1.Rows(iji - 1).Cells(3).Value = My.Resources.Dolu20
            DataGridView1.Rows(iji - 1).Cells(3).ToolTipText = "Dolu"
            DataGridView1.Rows(iji - 1).Cells(4).Value = My.Resources.Dolu20
            DataGridView1.Rows(iji - 1).Cells(4).ToolTipText = "Dolu"
            DataGridView1.Rows(iji - 1).Cells(5).Value = My.Resources.Dolu20
            DataGridView1.Rows(iji - 1).Cells(5).ToolTipText = "Dolu"
            DataGridView1.Rows(iji - 1).Cells(6).Value = My.Resources.Dolu20
            DataGridView1.Rows(iji - 1).Cells(6).ToolTipText = "Dolu"

        Next
    End Sub

    Private Sub Label230_Click(sender As Object, e As EventArgs) Handles Label230.Click
        ' tümü bos

        For iji = 1 To SaatlerDataGridView.Rows(0).Cells(0).Value
            HficiLabel(iji - 1).Text = SaatlerDataGridView.Rows(0).Cells(iji).Value
            HfsonuLabel(iji - 1).Text = SaatlerDataGridView.Rows(1).Cells(iji).Value
            ' Same walk as Label229_Click, but it sets the Bos20 image and the 'Bos' tooltip. The
            ' save handler then records 'a' for every slot in the first n rows.
            DataGridView1.Rows(iji - 1).Cells(0).Value = My.Resources.Bos20
            DataGridView1.Rows(iji - 1).Cells(0).ToolTipText = "Bos"
            DataGridView1.Rows(iji - 1).Cells(1).Value = My.Resources.Bos20
            DataGridView1.Rows(iji - 1).Cells(1).ToolTipText = "Bos"
            DataGridView1.Rows(iji - 1).Cells(2).Value = My.Resources.Bos20
            DataGridView1.Rows(iji - 1).Cells(2).ToolTipText = "Bos"
            DataGridView1.Rows(iji - 1).Cells(3).Value = My.Resources.Bos20
            DataGridView1.Rows(iji - 1).Cells(3).ToolTipText = "Bos"
            DataGridView1.Rows(iji - 1).Cells(4).Value = My.Resources.Bos20
            DataGridView1.Rows(iji - 1).Cells(4).ToolTipText = "Bos"
            DataGridView1.Rows(iji - 1).Cells(5).Value = My.Resources.Bos20
            DataGridView1.Rows(iji - 1).Cells(5).ToolTipText = "Bos"
            DataGridView1.Rows(iji - 1).Cells(6).Value = My.Resources.Bos20
            DataGridView1.Rows(iji - 1).Cells(6).ToolTipText = "Bos"

        Next
    End Sub

    Private Sub Label231_Click(sender As Object, e As EventArgs) Handles Label231.Click

        ' Opens Panel15 as an overlay that covers nearly the whole form.
        Panel15.Top = 1
        Panel15.Left = 1
        Panel15.Width = 1195
        Panel15.Height = 640

        ' In front of the title strips, which would otherwise cover its buttons.
        Panel15.BringToFront()
        ' TextBox26 is emptied and selected, so the user types into a fresh box as soon as the
        ' panel appears.
        Panel15.Visible = True
        TextBox26.Text = ""
        TextBox26.Select()
    End Sub

    Private Sub Label232_Click(sender As Object, e As EventArgs) Handles Label232.Click
        ' Loads DersKapatmaSinif first and then tests DataGridView5's row count, so the check
        ' relies on that grid showing the freshly filled table. With no rows, the panel stays
        ' hidden.
        DersKapatmaSinifTableAdapter.Fill(Database2DataSet.DersKapatmaSinif)
        If (DataGridView5.Rows.Count = 0) Then
            MsgBox("          Programa Daha Once Hicbir Plan Kaydetmemissiniz.", , "Plan Yok")
            Exit Sub
        End If

        Panel16.Top = 1
        Panel16.Left = 1
        Panel16.Width = 1195
        Panel16.Height = 640

        ' Panel16 is raised above the other controls in the same way as Panel15, then shown.
        Panel16.BringToFront()
        Panel16.Visible = True
    End Sub

    ''' <summary>
    ''' Each GotFocus and LostFocus pair paints its control PaleGoldenrod while it holds focus and
    ''' White when focus leaves. The control returns to a fixed White, not to whatever colour it had
    ''' before.
    ''' </summary>
    Private Sub ComboBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus
        ComboBox1.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub ComboBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.LostFocus
        ComboBox1.BackColor = Color.White
    End Sub

    Private Sub ComboBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.GotFocus
        ComboBox3.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub ComboBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.LostFocus
        ComboBox3.BackColor = Color.White
    End Sub

    Private Sub ComboBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.GotFocus
        ComboBox4.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub ComboBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.LostFocus
        ComboBox4.BackColor = Color.White
    End Sub

    Private Sub ComboBox5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox5.GotFocus
        ComboBox5.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub ComboBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox5.LostFocus
        ComboBox5.BackColor = Color.White
    End Sub

    Private Sub ComboBox6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.GotFocus
        ComboBox6.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub ComboBox6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox6.LostFocus
        ComboBox6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The calendar title strip is coloured instead of BackColor, so the highlight can be seen only
    ''' while the drop-down calendar is open.
    ''' </summary>
    Private Sub DateTimePicker1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.GotFocus
        DateTimePicker1.CalendarTitleBackColor = Color.PaleGoldenrod
    End Sub

    Private Sub DateTimePicker1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.LostFocus
        DateTimePicker1.CalendarTitleBackColor = Color.White
    End Sub

    ''' <summary>
    ''' Draws a two-pixel gray frame from two nested one-pixel rectangles. DrawRectangle covers
    ''' width + 1 pixels, so on a form 400 wide the outer lines fall at x = 0 and 399 and the inner
    ''' lines at 1 and 398. The sizes come from the form's Width and Height.
    ''' </summary>
    Private Sub Form6_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' The numeric box follows the same focus highlight as the text and combo boxes.
    ''' </summary>
    Private Sub NumericUpDown2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.GotFocus
        NumericUpDown2.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub NumericUpDown2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown2.LostFocus
        NumericUpDown2.BackColor = Color.White
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        TextBox1.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
    End Sub

    Private Sub TextBox16_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox16.GotFocus
        TextBox16.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox16.LostFocus
        TextBox16.BackColor = Color.White
    End Sub

    Private Sub TextBox19_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox19.GotFocus
        TextBox19.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox19_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox19.LostFocus
        TextBox19.BackColor = Color.White
    End Sub

    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        TextBox2.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        TextBox2.BackColor = Color.White
    End Sub

    Private Sub TextBox20_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.GotFocus
        TextBox20.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox20_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.LostFocus
        TextBox20.BackColor = Color.White
    End Sub

    Private Sub TextBox25_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.GotFocus
        TextBox25.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox25_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.LostFocus
        TextBox25.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' TextBox26 is the box that Label231_Click empties and selects when it opens Panel15, so it
    ''' lights up as the panel appears.
    ''' </summary>
    Private Sub TextBox26_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.GotFocus
        TextBox26.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox26_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.LostFocus
        TextBox26.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' TextBox27 and TextBox28, like TextBox7 and TextBox8, hold the whole-number part of the fees
    ''' that the save handler reads.
    ''' </summary>
    Private Sub TextBox27_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox27.GotFocus
        TextBox27.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox27_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox27.LostFocus
        TextBox27.BackColor = Color.White
    End Sub

    Private Sub TextBox28_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox28.GotFocus
        TextBox28.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox28_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox28.LostFocus
        TextBox28.BackColor = Color.White
    End Sub

    Private Sub TextBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.GotFocus
        TextBox3.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        TextBox3.BackColor = Color.White
    End Sub

    Private Sub TextBox32_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox32.GotFocus
        TextBox32.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox32_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox32.LostFocus
        TextBox32.BackColor = Color.White
    End Sub

    Private Sub TextBox33_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox33.GotFocus
        TextBox33.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox33_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox33.LostFocus
        TextBox33.BackColor = Color.White
    End Sub

    Private Sub TextBox34_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox34.GotFocus
        TextBox34.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox34_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox34.LostFocus
        TextBox34.BackColor = Color.White
    End Sub

    Private Sub TextBox35_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox35.GotFocus
        TextBox35.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox35_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox35.LostFocus
        TextBox35.BackColor = Color.White
    End Sub

    Private Sub TextBox36_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox36.GotFocus
        TextBox36.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox36_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox36.LostFocus
        TextBox36.BackColor = Color.White
    End Sub

    Private Sub TextBox37_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox37.GotFocus
        TextBox37.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox37_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox37.LostFocus
        TextBox37.BackColor = Color.White
    End Sub

    Private Sub TextBox38_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox38.GotFocus
        TextBox38.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox38_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox38.LostFocus
        TextBox38.BackColor = Color.White
    End Sub

    Private Sub TextBox39_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox39.GotFocus
        TextBox39.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox39_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox39.LostFocus
        TextBox39.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' TextBox4 gets focus after each failed code check and after a save or reset, so this
    ''' highlight shows where the next input goes.
    ''' </summary>
    Private Sub TextBox4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.GotFocus
        TextBox4.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        TextBox4.BackColor = Color.White
    End Sub

    Private Sub TextBox40_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox40.GotFocus
        TextBox40.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox40_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox40.LostFocus
        TextBox40.BackColor = Color.White
    End Sub

    Private Sub TextBox41_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox41.GotFocus
        TextBox41.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox41_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox41.LostFocus
        TextBox41.BackColor = Color.White
    End Sub

    Private Sub TextBox42_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox42.GotFocus
        TextBox42.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox42_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox42.LostFocus
        TextBox42.BackColor = Color.White
    End Sub

    Private Sub TextBox43_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox43.GotFocus
        TextBox43.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox43_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox43.LostFocus
        TextBox43.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The name and surname boxes are refocused by the save handler when left blank, and this
    ''' highlight marks them.
    ''' </summary>
    Private Sub TextBox5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.GotFocus
        TextBox5.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.LostFocus
        TextBox5.BackColor = Color.White
    End Sub

    Private Sub TextBox6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.GotFocus
        TextBox6.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.LostFocus
        TextBox6.BackColor = Color.White
    End Sub

    Private Sub TextBox7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.GotFocus
        TextBox7.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.LostFocus
        TextBox7.BackColor = Color.White
    End Sub

    Private Sub TextBox8_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.GotFocus
        TextBox8.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.LostFocus
        TextBox8.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' TextBox9 holds the phone number that the save handler checks only for length.
    ''' </summary>
    Private Sub TextBox9_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.GotFocus
        TextBox9.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub TextBox9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.LostFocus
        TextBox9.BackColor = Color.White
    End Sub

End Class
