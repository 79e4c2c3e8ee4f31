Imports System.Drawing.Printing
''' <summary>
''' Prints Form12.DataGridView1 as a paged list in PrintPreviewControl1, reading the grid on screen
''' at each page.
''' </summary>
Public Class Form15
    ' Set by Form12 before ShowDialog: page number 1, row cursor 0 and total 0. SiraTut is the row of
    ' Form12.DataGridView1 that the next page starts at; Toplam adds up the lessons (columns 2 and 3)
    ' of the rows printed so far.
    Public SayfaNo As Integer
    Public SiraTut As Integer
    ''' <summary>
    ''' Integer, so each row's Val sum is rounded when it is added.
    ''' </summary>
    Public Toplam As Integer

    Private Sub Form15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.MLogo
        Me.PrintPreviewControl1.Zoom = 1.0
        ' Assigning the document starts the preview render, which begins at the SiraTut and
        ' SayfaNo values that the caller set.
        Me.PrintPreviewControl1.Document = Me.PrintDocument1
    End Sub
    ''' <summary>
    ''' Runs once per page. The title is on the first page, the column header on every page, and the
    ''' total after the last row. Column widths follow the visible columns of the list on screen.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Rows are drawn while their top lies above the bottom margin, so the last row and the
        ' footer can reach below it.
        Dim Yukseklik As Single = e.MarginBounds.Bottom
        Dim Sol As Single = e.MarginBounds.Left
        Dim Ust As Single = e.MarginBounds.Top
        Dim fnt4 As New Font("Arial", 16, FontStyle.Bold, GraphicsUnit.Point, 0)
        Dim fnt3 As New Font("Arial", 12, FontStyle.Underline, GraphicsUnit.Point, 0)
        Dim fnt1 As New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point, 0)
        Dim fnt2 As New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, 0)
        ' The live grid is read, so its current row order and the columns visible on screen decide
        ' what is printed.
        Dim Liste As DataGridView = Form12.DataGridView1
        ' A SiraTut of 0 means a new run from the first row, so the running total restarts with
        ' it.
        If SiraTut = 0 Then Toplam = 0
        ' The page number sits at y 10, above the top margin.
        e.Graphics.DrawString("Sayfa : " & SayfaNo, fnt1, Brushes.Black, e.MarginBounds.Left, 10)
        If SayfaNo = 1 Then
            ' Rows 0 and 1 of Form12's Bilgiler must be loaded before printing.
            e.Graphics.DrawString(Trim(Form12.Database2DataSet.Bilgiler.Rows(0).Item(1)) & " " & Trim(Form12.Database2DataSet.Bilgiler.Rows(1).Item(1)), fnt4, Brushes.Black, Sol, Ust)
            Ust = Ust + 30
            e.Graphics.DrawString(Today.Date & " Tarihi Itibariyle Verdikleri Derslere Gore Sirali Ogretmenler Listesi", fnt3, Brushes.Black, Sol, Ust)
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
            ' Worked example: margin width 650 and visible widths 100, 200 and 100. The space left
            ' after the 2-unit gaps is 644, split as 161, 322 and 161, and with the three gaps the
            ' row fills 650.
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
                ' Cells are looked up by the column's grid index, so hidden columns are skipped.
                ' CStr turns an empty cell (Nothing) into "".
                e.Graphics.DrawString(Trim(CStr(Liste.Rows(SiraTut).Cells(Sutunlar(k).Index).Value)), fnt1, Brushes.Black, New RectangleF(x, Ust, Genislikler(k), 18))
                x = x + Genislikler(k) + 2
            Next
            ' Columns 2 and 3 are taken by position, shown or not. Val reads blank text as 0, so
            ' "12" and "3" add 15.
            Toplam = Toplam + Val(CStr(Liste.Rows(SiraTut).Cells(2).Value)) + Val(CStr(Liste.Rows(SiraTut).Cells(3).Value))
            SiraTut = SiraTut + 1
            Ust = Ust + 20
        End While
        ' If rows remain, the next call continues from SiraTut, without the title.
        If SiraTut <= Liste.Rows.Count - 1 Then
            e.HasMorePages = True
            SayfaNo = SayfaNo + 1
        Else
            e.Graphics.DrawString("Ogretmen Sayisi : " & Liste.Rows.Count & "     Toplam Ders Sayisi : " & Toplam, fnt2, Brushes.Black, Sol, Ust + 5)
            e.Graphics.DrawString("* Bu liste " & Today.Date & " tarihinde olusturulmustur.", fnt1, Brushes.Black, Sol, Ust + 25)
            ' The preview stacks every page vertically, one per row.
            Me.PrintPreviewControl1.Rows = SayfaNo
            e.HasMorePages = False
        End If
        fnt4.Dispose()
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
        ' Without this reset, the new render would start past the last row and show only the
        ' header and the footer.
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
        ' Both counters are reset before the result is checked, so the next render starts from the
        ' first page either way.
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
        ' Lets the user choose a page range in the print dialog.
        PrintDialog1.AllowSomePages = True
        Dim result As DialogResult = Me.PrintDialog1.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            Me.PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController() ' the preview leaves its own controller on the document
            Me.PrintDocument1.Print()
        End If
    End Sub
    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click
        ' A form shown with ShowDialog is not disposed by Close. Disposing it gives the next
        ' caller a new Form15 with its counters at zero.
        Close() : Me.Dispose()
    End Sub
    Private Sub Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter, Label17.MouseEnter, Label21.MouseEnter, Label22.MouseEnter
        ' The light-blue hover colour for the preview, setup, print and close labels.
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub
    Private Sub Label_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave, Label17.MouseLeave, Label21.MouseLeave, Label22.MouseLeave
        ' Back to the light grey (242, 242, 242) when the pointer leaves.
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub
End Class
