' Lays out a custom title bar and footer, lets the user drag the window by its title strips, and
' on load fills the data sets, lists each distinct class, and sets the calendar to the
' Monday–Sunday week of the picked day. The drag handlers share the X, Y and NewPoint fields:
' mouse-down sets them and mouse-move reads them. Form115_Load calls Giydir first, then fills and
' sorts the student grid before SiniflariDoldur, which depends on that sort.
Imports System.ComponentModel
Imports System.Math
Imports System.Drawing.Drawing2D
Partial Public Class Form115
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Places the title pieces from the form width; for a 600-wide form the middle strip is 455
    ''' wide, the right piece sits at 497, the close button at 560 and the help button at 543. The
    ''' returned 1 carries no meaning.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        Soru.Top = 6
        Soru.Left = Me.Width - 57
        ' Once Zaman is inside Alt_Sol, its Top and Left are measured from that strip rather than
        ' from the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' The footer strip is placed 25 pixels above the form's bottom edge.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return 1
    End Function
    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        ' Each button swaps to its active image on enter and back to its passive image on leave.
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Soru_MouseEnter(sender As Object, e As EventArgs) Handles Soru.MouseEnter

        Soru.Image = My.Resources.PencereButonSoruAktif2

    End Sub
    Private Sub Soru_MouseLeave(sender As Object, e As EventArgs) Handles Soru.MouseLeave

        Soru.Image = My.Resources.PencereButonSoruPasif

    End Sub
    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave

        Kapat.Image = My.Resources.PencereButonKapatPasif

    End Sub
    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        Close() : Dispose()

    End Sub
    Private Sub Soru_Click(sender As Object, e As EventArgs) Handles Soru.Click

        Dim tanitim_video_link As String = "https://help.example/yardim-videolari/raporlar-genel-tanitim"
        ' If the help page cannot be opened, the exception is swallowed, so the click simply does
        ' nothing.
        Try
            System.Diagnostics.Process.Start(tanitim_video_link)
        Catch ex As Exception

        End Try

    End Sub
#Region "Form Yerini Degistirmek Icin"
    ''' <summary>
    ''' Mouse-down stores the cursor's offset from the form's top-left corner. Mouse-move then moves
    ''' the form so the grabbed point stays under the cursor: with the form at (100,50) and a press
    ''' at (130,60), the offset is (30,10), so a cursor at (200,90) puts the form at (170,80).
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If

    End Sub
    Private Sub Baslik_Orta_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If

    End Sub
    Private Sub Baslik_Sag_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If

    End Sub
#End Region

    ''' <summary>
    ''' This compares each row only with the row before it, so it yields distinct classes only when
    ''' rows are sorted by column 1. Unsorted A, A, B, A would give A, B, A. Values are trimmed, so
    ''' "9A " and "9A" count as equal, and an empty student grid leaves DataGridView3 empty.
    ''' </summary>
    Public Function SiniflariDoldur()
        DataGridView3.Rows.Clear()
        If OgrencilerDataGridView.Rows.Count = 0 Then
            Return 1
        End If

        ' The first class is added unconditionally to seed the comparison.
        Dim prev_value As String = OgrencilerDataGridView.Rows(0).Cells(1).Value
        DataGridView3.Rows.Add(False, Trim(prev_value))
        For i = 1 To OgrencilerDataGridView.Rows.Count - 1
            Dim newval = Trim(OgrencilerDataGridView.Rows(i).Cells(1).Value)
            If Trim(newval) <> Trim(prev_value) Then
                DataGridView3.Rows.Add(False, Trim(newval))
            End If
            prev_value = newval
        Next
        Return 1

    End Function
    ''' <summary>
    ''' Removes only the first DataGridView1 row whose trimmed column 3 equals column 4 of the
    ''' current student row. It needs OgrencilerDataGridView to have a current row.
    ''' </summary>
    Public Function DGVSIL()

        Dim sayi = DataGridView1.Rows.Count
        Dim i As Integer
        Dim zaman As String = Trim(OgrencilerDataGridView.CurrentRow.Cells(4).Value)
        Dim kontrol As Boolean = False
        For i = 0 To sayi - 1 Step 1

            ' The loop bound is fixed before any removal, so once a row has been removed, this
            ' flag stops indexing past the shrunken row count.
            If kontrol = False Then
                If Trim(DataGridView1.Rows(i).Cells(3).Value) = zaman Then
                    DataGridView1.Rows.RemoveAt(i)
                    kontrol = True
                End If
            End If


        Next
        Return 1

    End Function
    Private Sub Form115_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Giydir()

        Me.Icon = My.Resources.MLogo

        Me.OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Me.SaatlerTableAdapter.Fill(Me.Database3DataSet.Saatler)
        ' The ascending sort on column 1 is what SiniflariDoldur's adjacent-duplicate check relies
        ' on.
        OgrencilerDataGridView.Sort(OgrencilerDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        SiniflariDoldur()

        Label2.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count

        ' DayOfWeek counts Sunday as 0 and Monday as 1; Sunday is counted as 7, so 1 - secim steps
        ' back to the Monday of the picked day's week. A Wednesday (3) gives -2 days to Monday and
        ' +4 days to Sunday.
        Dim secim As Integer = MonthCalendar1.SelectionStart.DayOfWeek
        If secim = 0 Then secim = 7
        ' date1 keeps the picked day because SelectionStart is overwritten before the end date is
        ' computed.
        Dim date1 As Date = MonthCalendar1.SelectionStart
        MonthCalendar1.SelectionStart = CDate(date1.AddDays(1 - (secim)))
        MonthCalendar1.SelectionEnd = CDate(date1.AddDays(7 - (secim)))
        Label18.Text = MonthCalendar1.SelectionStart
        Label19.Text = MonthCalendar1.SelectionEnd
        CheckBox1.Checked = True
        CheckBox2.Checked = True
        CheckBox4.Checked = False
        CheckBox3.Checked = True
        CheckBox10.Checked = False
        RadioButton1.Checked = True

        IslemYap = True

        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        DataGridView3.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)


        ' Placing each label inside its picture box draws it at that box's top-left corner.
        Label6.Parent = PictureBox15
        Label6.Left = 0
        Label6.Top = 0
        Label15.Parent = PictureBox6
        Label15.Left = 0
        Label15.Top = 0
        BeklePanel.Visible = False
    End Sub

    Private Sub Form115_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' The two nested one-pixel rectangles make a two-pixel gray frame. Subtracting 1 and 3
        ' keeps the right and bottom edges inside the form.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
End Class
