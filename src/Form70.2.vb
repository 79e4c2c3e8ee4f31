' Lays out a custom window frame, fills the form's data tables and builds two tally grids for
' teachers and students. Giydir sizes the three title pieces, places the close button and footer,
' and writes today's date. The three title pieces share the X, Y and NewPoint fields so the user
' can drag the window by any of them. On load, the tables are filled first, because the student
' and teacher tally grids are built from the grids those tables feed. Each student row carries two
' "-" counters that the reset and increment helpers update by student number.
Partial Public Class Form70
    Inherits System.Windows.Forms.Form

    Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle strip fills whatever the side pieces and margins leave. For example, a
        ' 500-wide form gives 500 - 42 - 81 - 22 = 355.
        Baslik_Orta.Width = Me.Width - 42 - 81 - 22
        ' The right piece starts where the middle strip ends, at 397 in the 500-wide example.
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        'Kapatma Butonu 
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        ' After reparenting, Top and Left are measured inside the footer rather than the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString()

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' The footer is pinned to the form's current height, so this only holds for the size the
        ' form has when Giydir runs.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return 1
    End Function

    Private Sub Kapat_MouseEnter(sender As Object, e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(sender As Object, e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(sender As Object, e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub

    Private Sub Baslik_Sol_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Stores the cursor's offset from the window corner. With the cursor at (300,120) and the
        ' form at (250,100), X=50 and Y=20.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Subtracting the stored offset keeps the grabbed point under the cursor. With the
            ' cursor at (400,150), the form moves to (350,130).
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Orta_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Sag_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub


    Function OgretmenDersMikDoldur()

        ' Clearing first keeps repeated calls from duplicating rows.
        OgretmenDersMik.Rows.Clear()

        Dim c As Integer
        For c = 0 To OgretmenlerDataGridView.Rows.Count - 1
            ' Each teacher gets one row: the trimmed first cell and a count starting at "0".
            OgretmenDersMik.Rows.Add(Trim(CStr(OgretmenlerDataGridView.Rows(c).Cells(0).Value)), "0")
        Next

        Return 1
    End Function

    Function OgrenciDersMikDoldur()
        OgrenciDersMik.Rows.Clear()
        Dim i As Integer = 0
        For i = 0 To OgrencilerDataGridView.Rows.Count - 1

            ' Row layout is number, first and last name joined by a space, the fourth source cell,
            ' then two counters shown as "-".
            OgrenciDersMik.Rows.Add(Trim(CStr(OgrencilerDataGridView.Rows(i).Cells(0).Value)), Trim(CStr(OgrencilerDataGridView.Rows(i).Cells(1).Value)) & " " & Trim(CStr(OgrencilerDataGridView.Rows(i).Cells(2).Value)), Trim(CStr(OgrencilerDataGridView.Rows(i).Cells(3).Value)), "-", "-")

        Next

        ' Deleted students are appended after current ones, so their number lookups still succeed.
        If SilinenOgrencilerDataGridView.Rows.Count > 0 Then

            For i = 0 To SilinenOgrencilerDataGridView.Rows.Count - 1
                OgrenciDersMik.Rows.Add(Trim(CStr(SilinenOgrencilerDataGridView.Rows(i).Cells(0).Value)), Trim(CStr(SilinenOgrencilerDataGridView.Rows(i).Cells(1).Value)) & " " & Trim(CStr(SilinenOgrencilerDataGridView.Rows(i).Cells(2).Value)), Trim(CStr(SilinenOgrencilerDataGridView.Rows(i).Cells(3).Value)), "-", "-")
            Next
        End If

        Return 1
    End Function

    ''' <summary>
    ''' Hangisi "T" resets both counters; any other value resets only column 3.
    ''' </summary>
    Function OgrenciDersMikTemizle(ByVal Hangisi As Char)
        Dim c As Integer = 0
        For c = 0 To OgrenciDersMik.Rows.Count - 1
            If Hangisi = "T" Then
                OgrenciDersMik.Rows(c).Cells(4).Value = "-"
            End If
            OgrenciDersMik.Rows(c).Cells(3).Value = "-"
        Next
        Return 1
    End Function

    Function OgrenciDersMikBirArttir(ByVal OgrNo As String)
        Dim s As Integer = 0
        ' Linear search by trimmed number. The number must be in the grid, otherwise s runs past
        ' the last row and the row access throws.
        Do Until Trim(CStr(OgrenciDersMik.Rows(s).Cells(0).Value)) = Trim(OgrNo)
            s = s + 1
        Loop
        ' "-" means no count yet and becomes "1". Otherwise the value is converted and increased,
        ' so "1" becomes 2.
        If Trim(CStr(OgrenciDersMik.Rows(s).Cells(3).Value)) = "-" Then
            OgrenciDersMik.Rows(s).Cells(3).Value = "1"
        Else
            OgrenciDersMik.Rows(s).Cells(3).Value += 1
        End If
        ' Column 4 is reset only by "T", so it keeps counting across resets of column 3.
        If Trim(CStr(OgrenciDersMik.Rows(s).Cells(4).Value)) = "-" Then
            OgrenciDersMik.Rows(s).Cells(4).Value = "1"
        Else
            OgrenciDersMik.Rows(s).Cells(4).Value += 1
        End If
        Return 1
    End Function
    Private Sub Form70_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        Me.OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)
        Me.SilinenOgrencilerTableAdapter.Fill(Me.Database1DataSet.SilinenOgrenciler)
        Me.OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)

        BeklePanel.Visible = False
        ' Orders lesson records by date, then lesson number, then student number.
        DerslerBindingSource.Sort = "DersTarihi, DersNo, OgrenciNo"

        OgrenciDersMikDoldur()
        OgretmenDersMikDoldur()

        Label4.Parent = PictureBox12
        Label4.Left = 0
        Label4.Top = 0
    End Sub

    Private Sub Form70_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested one-pixel rectangles form a double border. Width - 1 is used because
        ' DrawRectangle covers one pixel past the given width.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label1_MouseEnter(sender As Object, e As System.EventArgs) Handles Label1.MouseEnter
        ' Highlights the label while hovered; MouseLeave restores the light gray.
        Label1.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label1_MouseLeave(sender As Object, e As System.EventArgs) Handles Label1.MouseLeave
        Label1.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

End Class
