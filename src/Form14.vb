Imports System.Drawing.Printing
Public Class Form14
    ' Set by Form11 before ShowDialog: page number 1, row cursor 0 and total 0. SiraTut is the row of
    ' Form11.DataGridView1 that the next page starts at; Toplam adds up the lessons (columns 2 and 3)
    ' of the rows printed so far.
    Public SayfaNo As Integer
    Public SiraTut As Integer
    Public Toplam As Integer
    ' Set by another list's form (Form19, Form21, Form23) before ShowDialog to draw its own pages here,
    ' counting them with SayfaNo and SiraTut; Nothing draws Form11's list. Cleared when the preview closes.
    Public Sayfalar As System.Drawing.Printing.PrintPageEventHandler

    Private Sub Form14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.MLogo
        Me.PrintPreviewControl1.Zoom = 1.0
        Me.PrintPreviewControl1.Document = Me.PrintDocument1
    End Sub
    ''' <summary>
    ''' Runs once per page. The title is on the first page, the column header on every page, and the
    ''' total after the last row. Column widths follow the visible columns of the list on screen.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        If Sayfalar IsNot Nothing Then
            Sayfalar(sender, e)
            If e.HasMorePages Then SayfaNo = SayfaNo + 1 Else Me.PrintPreviewControl1.Rows = SayfaNo
            Exit Sub
        End If
        Dim Yukseklik As Single = e.MarginBounds.Bottom
        Dim Sol As Single = e.MarginBounds.Left
        Dim Ust As Single = e.MarginBounds.Top
        Dim fnt4 As New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim fnt3 As New Font("Arial", 12, FontStyle.Underline, GraphicsUnit.Point, 0)
        Dim fnt1 As New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, 0)
        Dim fnt2 As New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim Liste As DataGridView = Form11.DataGridView1
        If SiraTut = 0 Then Toplam = 0
        e.Graphics.DrawString("Sayfa : " & SayfaNo, fnt1, Brushes.Black, e.MarginBounds.Left, 10)
        If SayfaNo = 1 Then
            e.Graphics.DrawString(Trim(Form11.Database2DataSet.Bilgiler.Rows(0).Item(1)) & " " & Trim(Form11.Database2DataSet.Bilgiler.Rows(1).Item(1)), fnt4, Brushes.Black, Sol, Ust)
            Ust = Ust + 30
            e.Graphics.DrawString(Today.Date & " Tarihi Itibariyle Alinan Ders Miktarlari ve Kalan Haklar Listesi", fnt3, Brushes.Black, Sol, Ust)
            Ust = Ust + 30
        End If
        ' The printed widths share the margin width in the ratio of the screen widths.
        Dim Sutunlar As New List(Of DataGridViewColumn)
        Dim EkranGenisligi As Integer = 0
        For Each Sutun As DataGridViewColumn In Liste.Columns
            If Sutun.Visible Then Sutunlar.Add(Sutun) : EkranGenisligi = EkranGenisligi + Sutun.Width
        Next
        Dim Genislikler(Sutunlar.Count - 1) As Single
        For k As Integer = 0 To Sutunlar.Count - 1
            Genislikler(k) = (e.MarginBounds.Width - 2 * Sutunlar.Count) * Sutunlar(k).Width / EkranGenisligi
        Next
        Dim x As Single = Sol
        For k As Integer = 0 To Sutunlar.Count - 1
            e.Graphics.DrawRectangle(Pens.Black, x, Ust - 2, Genislikler(k), 20)
            e.Graphics.DrawString(Sutunlar(k).HeaderText, fnt2, Brushes.Black, New RectangleF(x, Ust, Genislikler(k), 18))
            x = x + Genislikler(k) + 2
        Next
        Ust = Ust + 22
        While SiraTut <= Liste.Rows.Count - 1 And Ust < Yukseklik
            x = Sol
            For k As Integer = 0 To Sutunlar.Count - 1
                e.Graphics.DrawRectangle(Pens.Black, x, Ust - 2, Genislikler(k), 20)
                e.Graphics.DrawString(Trim(CStr(Liste.Rows(SiraTut).Cells(Sutunlar(k).Index).Value)), fnt1, Brushes.Black, New RectangleF(x, Ust, Genislikler(k), 18))
                x = x + Genislikler(k) + 2
            Next
            Toplam = Toplam + Val(CStr(Liste.Rows(SiraTut).Cells(2).Value)) + Val(CStr(Liste.Rows(SiraTut).Cells(3).Value))
            SiraTut = SiraTut + 1
            Ust = Ust + 20
        End While
        If SiraTut <= Liste.Rows.Count - 1 Then
            e.HasMorePages = True
            SayfaNo = SayfaNo + 1
        Else
            e.Graphics.DrawString("Ogrenci Sayisi : " & Liste.Rows.Count & "     Toplam Ders Sayisi : " & Toplam, fnt2, Brushes.Black, Sol, Ust + 5)
            e.Graphics.DrawString("* Bu liste " & Today.Date & " tarihinde olusturulmustur.", fnt1, Brushes.Black, Sol, Ust + 25)
            Me.PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False
        End If
        fnt4.Dispose()
        fnt3.Dispose()
        fnt1.Dispose()
        fnt2.Dispose()
    End Sub
    ' The shade of the rows of one date in TabloCiz; it flips when the date changes.
    Private GriBant As Boolean
    ''' <summary>
    ''' For the lists that draw their own pages: the page number, and on the first page the logo at the top right
    ''' (sized from rows 3 and 4 of Bilgiler and halved as the Excel exports halve it) when Logo is set, the
    ''' institution's name (rows 0 and 1), the school year (Form5.Label2) when EgitimYili is set, and the title.
    ''' Returns the height the table starts at.
    ''' </summary>
    Public Function BaslikCiz(ByVal e As PrintPageEventArgs, ByVal Bilgiler As DataTable, ByVal Logo As Boolean, ByVal EgitimYili As Boolean, ByVal Baslik As String) As Single
        Dim Sol As Single = e.MarginBounds.Left
        Dim Ust As Single = e.MarginBounds.Top
        e.Graphics.DrawString("Sayfa : " & SayfaNo, New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, 0), Brushes.Black, Sol, 10)
        If SayfaNo > 1 Then Return Ust
        ' A logo file that can't be read is left out, as in the Excel exports.
        Try
            If Logo = True Then
                Dim Genislik As Integer = Val(Trim(Bilgiler.Rows(3).Item(1)))
                Dim Yukseklik As Integer = Val(Trim(Bilgiler.Rows(4).Item(1)))
                If Genislik > 65 Then Genislik = Genislik / 2
                If Genislik > 65 Then Genislik = Genislik / 2
                If Yukseklik > 40.5 Then Yukseklik = Yukseklik / 2
                If Yukseklik > 40.5 Then Yukseklik = Yukseklik / 2
                Dim Dosya As String = IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "logo.bmp")
                If Form5.GeciciMi = True Then Dosya = IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "Gecici.bmp")
                Using Resim As Image = Image.FromFile(Dosya)
                    e.Graphics.DrawImage(Resim, e.MarginBounds.Right - Genislik, Ust, Genislik, Yukseklik)
                End Using
            End If
        Catch ex As Exception
        End Try
        e.Graphics.DrawString(Trim(Bilgiler.Rows(0).Item(1)) & " " & Trim(Bilgiler.Rows(1).Item(1)), New Font("Arial", 14, FontStyle.Bold, GraphicsUnit.Point, 0), Brushes.Black, Sol, Ust)
        Ust = Ust + 28
        If EgitimYili = True Then
            e.Graphics.DrawString(Form5.Label2.Text, New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, 0), Brushes.Black, Sol, Ust)
            Ust = Ust + 20
        End If
        e.Graphics.DrawString(Baslik, New Font("Arial", 11, FontStyle.Underline, GraphicsUnit.Point, 0), Brushes.Black, Sol, Ust)
        Return Ust + 30
    End Function
    ''' <summary>
    ''' For the lists that draw their own pages: the column captions at Ust, then the rows of Liste from SiraTut on
    ''' while they fit on the page and, when Grup is a column number, while they hold that column's value of the
    ''' first one (a group's rows). Each column takes the page width in the ratio of Oranlar. Rows of one date
    ''' (column 0) share a shade, white then silver, starting again with each group; YaziciDostu leaves out the
    ''' fills and frames. Returns the height below the last row.
    ''' </summary>
    Public Function TabloCiz(ByVal e As PrintPageEventArgs, ByVal Liste As DataGridView, ByVal Sutunlar() As Integer, ByVal Basliklar() As String, ByVal Oranlar() As Single, ByVal YaziciDostu As Boolean, ByVal Ust As Single, ByVal Grup As Integer) As Single
        Dim fnt1 As New Font("Arial", 8, FontStyle.Regular, GraphicsUnit.Point, 0)
        Dim fnt2 As New Font("Arial", 8, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim Genislikler(Sutunlar.Length - 1) As Single
        Dim k As Integer
        Dim x As Single = e.MarginBounds.Left
        For k = 0 To Sutunlar.Length - 1
            Genislikler(k) = e.MarginBounds.Width * Oranlar(k) / Oranlar.Sum()
            If YaziciDostu = False Then e.Graphics.FillRectangle(Brushes.Black, x, Ust, Genislikler(k), 18)
            e.Graphics.DrawString(Basliklar(k), fnt2, If(YaziciDostu, Brushes.Black, Brushes.White), New RectangleF(x + 2, Ust + 3, Genislikler(k) - 2, 15))
            x = x + Genislikler(k)
        Next
        Ust = Ust + 18
        Dim Ilk As Integer = SiraTut
        While SiraTut <= Liste.Rows.Count - 1 And Ust + 18 <= e.MarginBounds.Bottom
            Dim Satir As DataGridViewRow = Liste.Rows(SiraTut)
            If Grup >= 0 AndAlso Trim(Satir.Cells(Grup).Value) <> Trim(Liste.Rows(Ilk).Cells(Grup).Value) Then Exit While
            If SiraTut = 0 OrElse (Grup >= 0 AndAlso Trim(Satir.Cells(Grup).Value) <> Trim(Liste.Rows(SiraTut - 1).Cells(Grup).Value)) Then
                GriBant = False
            ElseIf Trim(Satir.Cells(0).Value) <> Trim(Liste.Rows(SiraTut - 1).Cells(0).Value) Then
                GriBant = Not GriBant
            End If
            x = e.MarginBounds.Left
            For k = 0 To Sutunlar.Length - 1
                If YaziciDostu = False Then
                    e.Graphics.FillRectangle(If(GriBant, Brushes.Silver, Brushes.White), x, Ust, Genislikler(k), 18)
                    e.Graphics.DrawRectangle(Pens.Black, x, Ust, Genislikler(k), 18)
                End If
                e.Graphics.DrawString(Trim(CStr(Satir.Cells(Sutunlar(k)).Value)), fnt1, Brushes.Black, New RectangleF(x + 2, Ust + 3, Genislikler(k) - 2, 15))
                x = x + Genislikler(k)
            Next
            SiraTut = SiraTut + 1
            Ust = Ust + 18
        End While
        fnt1.Dispose()
        fnt2.Dispose()
        Return Ust
    End Function
    Private Sub Form14_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Sayfalar = Nothing
    End Sub
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' The 25 to 500 slider maps to a zoom of 0.25 to 5.0.
        Me.PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label3.Text = "Zoom : %" & TrackBar1.Value
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        SayfaNo = 1
        SiraTut = 0
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        Me.PrintPreviewControl1.Document = Me.PrintDocument1
    End Sub
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        SayfaNo = 1
        SiraTut = 0
        PrintPreviewControl1.Document = Me.PrintDocument1
    End Sub
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        Dim Sonuc As DialogResult = Me.PageSetupDialog1.ShowDialog
        SayfaNo = 1
        SiraTut = 0
        If Sonuc = Windows.Forms.DialogResult.OK Then
            PrintPreviewControl1.Document = Me.PrintDocument1
        End If
    End Sub
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        ' The preview leaves the counters at the end of the list, so they start again for the printer.
        SayfaNo = 1
        SiraTut = 0
        PrintDialog1.AllowSomePages = True
        Dim result As DialogResult = Me.PrintDialog1.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            Me.PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' the preview leaves its own controller on the document
            Me.PrintDocument1.Print()
        End If
    End Sub
    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        Close() : Me.Dispose()
    End Sub
    Private Sub Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter, Label17.MouseEnter, Label21.MouseEnter, Label22.MouseEnter
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub
    Private Sub Label_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave, Label17.MouseLeave, Label21.MouseLeave, Label22.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub
End Class
