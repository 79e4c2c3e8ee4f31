Partial Public Class Form91
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out the drawn title bar and footer from the current form size.
    ''' </summary>
    Function Giydir()
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        Soru.Top = 6 : Soru.Left = Me.Width - 70
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta : Basligimiz.Left = 3 : Basligimiz.Top = 3
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function

    Private Sub Form91_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Icon = My.Resources.MLogo
        'FIRMA BILGILERI (Excel basligi ve logo olculeri) VE MAKBUZ NUMARALARI
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Me.MuhMakbuzTakipTableAdapter.Fill(Me.Database3DataSet.MuhMakbuzTakip)
        DateTimePicker1.Text = Today.Date
        DateTimePicker2.Text = Today.Date
        NumericUpDown2.Value = Today.Day
        ComboBox1.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
        BeklePanel.Visible = False
        listeleriTemizle()
    End Sub

    ''' <summary>
    ''' Empties the instalment table and the totals made with it, so a plan is saved only after
    ''' 'Taksit Planini Olustur >>' has been pressed for the choices now on the screen.
    ''' </summary>
    Sub listeleriTemizle()
        DataGridView1.Rows.Clear()
        Label18.Text = ""
        Label19.Text = ""
        Label20.Text = ""
        Label36.Text = ""
        Label36.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Due date of instalment i (from 0): weekly from the first due date, or every one, two or
    ''' three months on the chosen day of the month (the month's last day when it is shorter).
    ''' </summary>
    Function VadeTarihi(ByVal i As Integer) As Date
        Dim Ilk As Date = DateTimePicker1.Value.Date
        If RadioButton6.Checked = True Then Return Ilk.AddDays(7 * i)
        Dim Aralik As Integer = 1
        If RadioButton2.Checked = True Then Aralik = 2
        If RadioButton3.Checked = True Then Aralik = 3
        Dim Ay As Date = Ilk.AddMonths(i * Aralik)
        Return New Date(Ay.Year, Ay.Month, Math.Min(CInt(NumericUpDown2.Value), Date.DaysInMonth(Ay.Year, Ay.Month)))
    End Function

    ''' <summary>
    ''' Adds up the instalments into Label36; red when they differ from the debt left after the
    ''' down payment (Label20).
    ''' </summary>
    Function TaksitleriTopla() As Decimal
        Dim Toplam As Decimal = 0
        For i = 0 To DataGridView1.Rows.Count - 1
            Toplam = Toplam + CDec(DataGridView1.Rows(i).Cells(1).Value)
        Next
        Label36.Text = Format(Toplam, "#,##0.00")
        If Toplam <> CDec(Label20.Text) Then Label36.ForeColor = Color.Red Else Label36.ForeColor = Color.Black
        Return Toplam
    End Function

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click 'Taksit Planini Olustur >>
        YazilanSayiyiAl(NumericUpDown1, NumericUpDown2)
        Dim ToplamBorc As Decimal = Val(Trim(TextBox1.Text)) + Val(ComboBox1.Text) / 100
        If ToplamBorc <= 0 Then
            MsgBox("          Taksitlendirilecek Toplam Borcu Girmemissiniz. Lutfen Ogrencinin Toplam Borc Tutarini Girin.", MsgBoxStyle.OkOnly, "Tutar Girilmemis")
            TextBox1.Select()
            Exit Sub
        End If
        Dim Pesinat As Decimal = Val(Trim(TextBox7.Text)) + Val(ComboBox3.Text) / 100
        If Pesinat >= ToplamBorc Then
            MsgBox("          Pesinat Tutari, Taksitlendirilecek Toplam Borctan Az Olmalidir.", MsgBoxStyle.OkOnly, "Pesinat Tutari Hatali")
            TextBox7.Select()
            Exit Sub
        End If
        Dim KalanBorc As Decimal = ToplamBorc - Pesinat
        listeleriTemizle()
        Label18.Text = Format(ToplamBorc, "#,##0.00")
        Label19.Text = Format(Pesinat, "#,##0.00")
        Label20.Text = Format(KalanBorc, "#,##0.00")
        ' Equal instalments rounded down to the kurus; what the rounding leaves goes on the last one.
        Dim Adet As Integer = NumericUpDown1.Value
        Dim Taksit As Decimal = Math.Floor(KalanBorc * 100 / Adet) / 100
        For i = 0 To Adet - 1
            Dim Tutar As Decimal = Taksit
            If i = Adet - 1 Then Tutar = KalanBorc - Taksit * (Adet - 1)
            DataGridView1.Rows.Add(VadeTarihi(i), Format(Tutar, "#,##0.00"), i + 1 & ". Taksit")
        Next
        TaksitleriTopla()
    End Sub

    Private Sub Dugme_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label33.MouseEnter, Label47.MouseEnter, Label48.MouseEnter, Label49.MouseEnter
        CType(sender, Label).BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Dugme_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label33.MouseLeave, Label47.MouseLeave, Label48.MouseLeave, Label49.MouseLeave
        CType(sender, Label).BackColor = Color.Empty
    End Sub

End Class
