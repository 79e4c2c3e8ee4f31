Partial Public Class Form104
    Inherits System.Windows.Forms.Form

    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        If Eklenen = 7 Then Exit Sub
        Eklenen -= 7
        Dim A As Date = DateAdd(DateInterval.Day, Eklenen, Kaynak_Bas)
        Dim Z As Date = DateAdd(DateInterval.Day, Eklenen, Kaynak_Bit)
        Label5.Text = A & " - " & Z
        ' A start later than the current end moves the end along, so start goes first and the end
        ' is set after it.
        MonthCalendar1.SelectionStart = A
        MonthCalendar1.SelectionEnd = Z
        Ogretmen_Grup_Cakisma_Bak()
    End Sub

    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click
        Eklenen += 7
        ' CDate parses Form102's label text using the current culture, so those labels must hold
        ' dates in that format.
        Dim A As String = DateAdd(DateInterval.Day, Eklenen, CDate(Form102.Label69.Text))
        Dim Z As String = DateAdd(DateInterval.Day, Eklenen, CDate(Form102.Label77.Text))
        Label5.Text = A & " - " & Z
        MonthCalendar1.SelectionStart = CDate(A)
        MonthCalendar1.SelectionEnd = CDate(Z)
        Ogretmen_Grup_Cakisma_Bak()
    End Sub
    Private Sub Form104_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Icon = My.Resources.MLogo
        ' Form102 proposes the following week as the target, so the shift starts at 7 days.
        Eklenen = 7
        Ogretmen_Grup_Cakisma_Bak()
    End Sub

    Private Sub Form104_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub

    ''' <summary>
    ''' Marks each lesson of DGV1 that cannot be copied to its date shifted by Eklenen days: the
    ''' group already has a lesson in that slot (GrupDolu), the teacher has a 1-1 lesson there
    ''' (BireBirVar) or another group lesson (GrupVar). A marked lesson is unticked.
    ''' </summary>
    Public Function Ogretmen_Grup_Cakisma_Bak()
        Dim i, j, c, SaatNo As Integer
        Dim Hedef As Date
        Dim Renk As Color
        Dim OgretmenKodu As String
        For i = 0 To DGV1.Rows.Count - 1
            Hedef = DateAdd(DateInterval.Day, Eklenen, CDate(Trim(DGV1.Rows(i).Cells(2).Value)))
            SaatNo = DGV1.Rows(i).Cells(7).Value
            OgretmenKodu = Trim(DGV1.Rows(i).Cells(10).Value)
            Renk = Color.Empty

            GrupDersOgretmenTableAdapter.IkiTarihArasiGrupDersleri(Me.Database3DataSet.GrupDersOgretmen, Hedef, Hedef, Trim(Form102.Label218.Text))
            For j = 0 To Me.Database3DataSet.GrupDersOgretmen.Rows.Count - 1
                If Me.Database3DataSet.GrupDersOgretmen.Rows(j)("DersNo") = SaatNo Then Renk = GrupDolu
            Next
            If Renk = Color.Empty Then
                DerslerTableAdapter.DersCakismakontrolOgrtmn(Me.Database3DataSet.Dersler, Hedef, SaatNo, OgretmenKodu)
                If Me.Database3DataSet.Dersler.Rows.Count > 0 Then Renk = BireBirVar
            End If
            If Renk = Color.Empty Then
                GrupDersOgretmenTableAdapter.DersCakismaOgretmen(Me.Database3DataSet.GrupDersOgretmen, Hedef, OgretmenKodu, SaatNo)
                If Me.Database3DataSet.GrupDersOgretmen.Rows.Count > 0 Then Renk = GrupVar
            End If

            For c = 0 To DGV1.Columns.Count - 1
                DGV1.Rows(i).Cells(c).Style.BackColor = Renk
            Next
            If Renk <> Color.Empty Then DGV1.Rows(i).Cells(0).Value = False
        Next
        Return 1
    End Function

    ''' <summary>
    ''' Copies each ticked lesson of DGV1 to its date shifted by Eklenen days, writing it as Form102 writes a new
    ''' group lesson: a new lesson code, a GrupDers and a GrupDersOgrenci row (with the same fee) for each student of
    ''' the source lesson, one group credit less for each of them, and the teacher's GrupDersOgretmen row. A lesson
    ''' Ogretmen_Grup_Cakisma_Bak marks as a clash is not copied.
    ''' </summary>
    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        Dim i, Kopyalanan As Integer
        Dim Hedef As Date
        Dim KaynakKod, YeniKod As String
        Dim Dizi(5) As String
        Dizi(0) = Today.Date.Year
        Dizi(1) = Today.Date.Month.ToString("00")
        Dizi(2) = Today.Date.Day.ToString("00")
        Dizi(3) = Date.Now.Hour.ToString("00")
        Dizi(4) = Date.Now.Minute.ToString("00")
        Dizi(5) = Date.Now.Second.ToString("00")
        For i = 0 To DGV1.Rows.Count - 1
            If DGV1.Rows(i).Cells(0).Value = True And DGV1.Rows(i).Cells(0).Style.BackColor = Color.Empty Then
                With DGV1.Rows(i)
                    Hedef = DateAdd(DateInterval.Day, Eklenen, CDate(Trim(.Cells(2).Value)))
                    KaynakKod = Trim(.Cells(6).Value)
                    ' Lessons copied in the same second share the time part of the code; the row number keeps them apart.
                    YeniKod = Join(Dizi, "") & "-" & (i + 1)
                    GrupDersOgrenciTableAdapter.IkiTarihArasiGrupOgrencileri(Me.Database3DataSet.GrupDersOgrenci, CDate(Trim(.Cells(2).Value)), CDate(Trim(.Cells(2).Value)))
                    For Each Ogrenci As Database3DataSet.GrupDersOgrenciRow In Me.Database3DataSet.GrupDersOgrenci.Rows
                        If Trim(Ogrenci.DersKodu) = KaynakKod Then
                            GrupDersTableAdapter.Insert(YeniKod, Format(Hedef, "Short date"), Trim(.Cells(3).Value), .Cells(7).Value, Trim(.Cells(1).Value), Trim(Ogrenci.OgrenciNo), Trim(Ogrenci.Adi), Trim(Ogrenci.Soyadi), Trim(.Cells(10).Value), Trim(.Cells(4).Value), Trim(.Cells(5).Value), Trim(Label1.Text), Trim(Form102.Label218.Text), Trim(.Cells(8).Value), "GELDI")
                            GrupDersOgrenciTableAdapter.Insert(YeniKod, Format(Hedef, "Short date"), Trim(.Cells(3).Value), .Cells(7).Value, Trim(.Cells(1).Value), Trim(Label1.Text), Trim(Form102.Label218.Text), Trim(Ogrenci.Borcu), Trim(Ogrenci.OgrenciNo), Trim(Ogrenci.Adi), Trim(Ogrenci.Soyadi), Trim(.Cells(8).Value), Trim(.Cells(4).Value), Trim(.Cells(10).Value), Trim(.Cells(5).Value), "GELDI")
                            OgrencilerTableAdapter.GrupDersVersSil(-1, Trim(Ogrenci.OgrenciNo))
                        End If
                    Next
                    GrupDersOgretmenTableAdapter.Insert(YeniKod, Format(Hedef, "Short date"), Trim(.Cells(3).Value), .Cells(7).Value, Trim(.Cells(1).Value), Trim(Label1.Text), Trim(Form102.Label218.Text), Trim(.Cells(9).Value), Trim(.Cells(10).Value), Trim(.Cells(4).Value), Trim(.Cells(5).Value), Trim(.Cells(8).Value))
                End With
                Kopyalanan = Kopyalanan + 1
            End If
        Next
        ' The copied lessons now fill their target hours, so the colours are drawn again.
        Ogretmen_Grup_Cakisma_Bak()
        Form102.TabloDoldur()
        MsgBox("          " & Kopyalanan & " Grup Dersi Hedef Haftaya Kopyalandi.", MsgBoxStyle.OkOnly, "Kopyalama Tamamlandi")
    End Sub

End Class
