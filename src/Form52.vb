Imports System.Drawing.Printing
''' <summary>
''' Shows and prints a one-page collection receipt built from the values the caller puts into the
''' public fields. Load fills the Bilgiler table and then attaches PrintDocument1 to the preview,
''' which renders the page and raises PrintPage. PrintPage calls BaslikCiz for the header and draws
''' each line at a y that only grows by fixed steps. The other handlers reset SayfaNo and SiraTut,
''' then either reattach the document so the preview redraws with new settings or send the same page
''' to the printer.
''' </summary>
Public Class Form52
    ' Set by the caller before ShowDialog: the payment, the person and the receipt number. The amount
    ' comes in two parts, whole lira in OdenecekTutar and the two-digit kurus in OdenecekKurus.
    Public OgrenciNo, MakbuzNo, AdiSoyadi, Sinifi, OdenecekTutar, OdenecekKurus, Tarihimiz, Notumuz, TeslimEden, TeslimAlan As String
    ''' <summary>
    ''' PrintPage copies this into the preview's Rows, and every handler that redraws sets it back
    ''' to 1, so the preview shows one row of pages.
    ''' </summary>
    Public SayfaNo As Integer
    Public SiraTut As Integer

    Private Sub Form52_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.MLogo
        ' This must run before the document is attached below, because attaching it renders the
        ' page and BaslikCiz reads these rows.
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        ' Starts at actual size; once the slider moves, its value divided by 100 replaces this.
        Me.PrintPreviewControl1.Zoom = 1.0
        SayfaNo = 1
        SiraTut = 0
        ' Assigning the document starts the preview render, which raises PrintPage; the other
        ' handlers assign it again to redraw.
        Me.PrintPreviewControl1.Document = Me.PrintDocument1
    End Sub
    ''' <summary>
    ''' Draws the logo and the institution name from the Bilgiler rows 0, 1 (name) and 3, 4 (logo size),
    ''' as the other printouts do, and returns the y where the body starts.
    ''' </summary>
    Function BaslikCiz(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Sol As Single, ByVal Ust As Single) As Single
        Dim fnt4 As New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim Genislik As Integer = 0
        Dim Yukseklik1 As Integer = 0
        ' Rows 0, 1, 3 and 4 are read, so with fewer than five rows neither the logo nor the name
        ' is drawn, and the header still takes its minimum height of 60.
        If Database2DataSet.Bilgiler.Rows.Count > 4 Then
            ' The stored sizes are divided by 4, so a stored 400 gives 100. Val returns 0 for text
            ' that does not start with a number, and that leaves the logo out.
            Genislik = Val(Trim(Database2DataSet.Bilgiler.Rows(3).Item(1))) / 4
            Yukseklik1 = Val(Trim(Database2DataSet.Bilgiler.Rows(4).Item(1))) / 4
            Dim LogoDosyasi As String = IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "logo.bmp")
            If Form5.GeciciMi = True Then LogoDosyasi = IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Logo", "Gecici.bmp")
            ' A missing file, or a width or height of zero, skips only the image; the name below
            ' is still drawn, shifted right by Genislik.
            If IO.File.Exists(LogoDosyasi) And Genislik > 0 And Yukseklik1 > 0 Then
                Dim Logo As Image = Image.FromFile(LogoDosyasi)
                e.Graphics.DrawImage(Logo, Sol, Ust, Genislik, Yukseklik1)
                ' Image.FromFile keeps the file open until the image is disposed.
                Logo.Dispose()
            End If
            e.Graphics.DrawString(Trim(Database2DataSet.Bilgiler.Rows(0).Item(1)) & " " & Trim(Database2DataSet.Bilgiler.Rows(1).Item(1)), fnt4, Brushes.Black, Sol + Genislik + 1, Ust)
        End If
        ' The header is at least 60 high, so the body starts at least 70 below Ust: a logo height
        ' of 40 gives Ust + 70, and a height of 100 gives Ust + 110.
        If Yukseklik1 < 60 Then Yukseklik1 = 60
        fnt4.Dispose()
        Return Ust + Yukseklik1 + 10
    End Function

    ''' <summary>
    ''' The receipt is one page: header, receipt number and date, the person, the amount, the note, and
    ''' the two signature places.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim Sol As Single = e.MarginBounds.Left
        Dim Ust As Single = e.MarginBounds.Top
        Dim Sag As Single = e.MarginBounds.Right
        Dim fnt3 As New Font("Arial", 14, FontStyle.Bold Or FontStyle.Underline, GraphicsUnit.Point, 0)
        Dim fnt1 As New Font("Arial", 11, FontStyle.Regular, GraphicsUnit.Point, 0)
        Dim fnt2 As New Font("Arial", 11, FontStyle.Bold, GraphicsUnit.Point, 0)
        Ust = BaslikCiz(e, Sol, Ust)
        e.Graphics.DrawString("TAHSILAT MAKBUZU", fnt3, Brushes.Black, Sol + 220, Ust)
        Ust = Ust + 40
        e.Graphics.DrawString("MAKBUZ NO", fnt2, Brushes.Black, Sol, Ust)
        e.Graphics.DrawString(": " & MakbuzNo, fnt1, Brushes.Black, Sol + 150, Ust)
        e.Graphics.DrawString("TARIH", fnt2, Brushes.Black, Sol + 420, Ust)
        e.Graphics.DrawString(": " & Format(Tarihimiz, "Short date"), fnt1, Brushes.Black, Sol + 500, Ust)
        Ust = Ust + 30
        ' A "~" number marks an income that belongs to no student, so the number line stays out.
        If Trim(OgrenciNo) <> "~" Then
            e.Graphics.DrawString("OGRENCI NO", fnt2, Brushes.Black, Sol, Ust)
            e.Graphics.DrawString(": " & OgrenciNo, fnt1, Brushes.Black, Sol + 150, Ust)
            Ust = Ust + 25
            e.Graphics.DrawString("ADI SOYADI", fnt2, Brushes.Black, Sol, Ust)
            e.Graphics.DrawString(": " & AdiSoyadi, fnt1, Brushes.Black, Sol + 150, Ust)
            Ust = Ust + 25
            e.Graphics.DrawString("SINIFI", fnt2, Brushes.Black, Sol, Ust)
            e.Graphics.DrawString(": " & Sinifi, fnt1, Brushes.Black, Sol + 150, Ust)
            Ust = Ust + 25
        End If
        ' When the "~" case skipped the three person lines, this line sits 75 units higher.
        e.Graphics.DrawString("TUTAR", fnt2, Brushes.Black, Sol, Ust)
        ' Val takes the whole part and "#,##0" adds group separators with no decimals. The kurus
        ' text is then appended after a comma exactly as given, so 1250 and 50 print as 1.250,50
        ' under Turkish settings.
        e.Graphics.DrawString(": " & Format(Val(OdenecekTutar), "#,##0") & "," & OdenecekKurus & " ₺", fnt2, Brushes.Black, Sol + 150, Ust)
        Ust = Ust + 25
        e.Graphics.DrawString("ACIKLAMA", fnt2, Brushes.Black, Sol, Ust)
        ' The note wraps inside a box 60 high that reaches the right margin; text needing more
        ' room is cut off, and the next line starts 70 lower either way.
        e.Graphics.DrawString(": " & Notumuz, fnt1, Brushes.Black, New RectangleF(Sol + 150, Ust, Sag - Sol - 150, 60))
        Ust = Ust + 70
        e.Graphics.DrawString("TESLIM EDEN", fnt2, Brushes.Black, Sol, Ust)
        e.Graphics.DrawString("TESLIM ALAN", fnt2, Brushes.Black, Sol + 420, Ust)
        Ust = Ust + 22
        e.Graphics.DrawString(TeslimEden, fnt1, Brushes.Black, Sol, Ust)
        e.Graphics.DrawString(TeslimAlan, fnt1, Brushes.Black, Sol + 420, Ust)
        Ust = Ust + 22
        e.Graphics.DrawString("Imza", fnt1, Brushes.Black, Sol, Ust)
        e.Graphics.DrawString("Imza", fnt1, Brushes.Black, Sol + 420, Ust)
        ' The frame extends 10 past the left, top and right margins; a height of Ust + 40 - Top,
        ' starting at Top - 10, puts its bottom 30 below the signature line.
        e.Graphics.DrawRectangle(Pens.Black, e.MarginBounds.Left - 10, e.MarginBounds.Top - 10, e.MarginBounds.Width + 20, Ust + 40 - e.MarginBounds.Top)
        Me.PrintPreviewControl1.Rows = SayfaNo
        ' The receipt never runs onto a second page.
        e.HasMorePages = False
        fnt3.Dispose()
        fnt1.Dispose()
        fnt2.Dispose()
    End Sub
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' The 25 to 500 slider maps to a zoom of 0.25 to 5.0.
        Me.PrintPreviewControl1.Zoom = TrackBar1.Value / 100
        Label3.Text = "Zoom : %" & TrackBar1.Value
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        SayfaNo = 1
        SiraTut = 0
        ' Reattaching the document renders the preview again with the new anti-alias setting.
        PrintPreviewControl1.UseAntiAlias = CheckBox1.Checked
        Me.PrintPreviewControl1.Document = Me.PrintDocument1
    End Sub
    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        SayfaNo = 1
        SiraTut = 0
        PrintPreviewControl1.Document = Me.PrintDocument1
    End Sub
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        ' The counters are reset even on Cancel, but the preview is rendered again only after OK,
        ' so the new margins show up.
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
        ' The form is disposed as well as closed.
        Close() : Me.Dispose()
    End Sub
    Private Sub Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter, Label17.MouseEnter, Label21.MouseEnter, Label22.MouseEnter
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub
    Private Sub Label_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave, Label17.MouseLeave, Label21.MouseLeave, Label22.MouseLeave
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

End Class
