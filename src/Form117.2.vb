' Draws and drives a custom window frame and manages two student grids. Giydir lays out the title
' pieces, close button, date label and footer from the form's current size. Pressing on any title
' piece stores the cursor's offset from the form's corner in X and Y, and dragging with the left
' button then moves the form by that offset. SiniflariDoldur builds a class list from the student
' grid, the two sizing functions grow grids with their row counts, and DGVSIL removes a selected
' student from DataGridView1.
Partial Public Class Form117
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Places the frame pieces from the form's size and always returns 1. For a 600-pixel-wide
    ''' form, the middle strip is 455 wide, the right piece starts at 497 and the close button sits
    ''' at 560.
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

        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        ' Uses the long date format of the current culture.
        Zaman.Text = Today.Date.ToLongDateString

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' Keeps the footer 25 pixels above the form's bottom edge, so call this again after the
        ' height changes.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return 1
    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        ' Swaps the close button image on hover, and MouseLeave restores the inactive image.
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Saves the cursor's offset from the form's top-left corner in screen coordinates. For a
        ' form at (100,100) and a click at (150,110), X=50 and Y=10.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only a left-button drag moves the form. In the example, a cursor at (300,200) puts the
        ' form at (250,190), which keeps the grabbed point under the cursor.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub


    ''' <summary>
    ''' Same drag handling as the left title piece, sharing the X and Y offset fields.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub


    ''' <summary>
    ''' Same drag handling as the other title pieces.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Adds an unchecked row each time column 1 differs from the previous student's value after
    ''' trimming. Class values A,A,B,B,C give A,B,C, but A,B,A gives A,B,A, so the list is distinct
    ''' only when the students are grouped by class.
    ''' </summary>
    Public Function SiniflariDoldur()
        DataGridView3.Rows.Clear()

        ' With no students, the class grid is simply left empty.
        If OgrencilerDataGridView.Rows.Count = 0 Then
            Return 1
        End If

        Dim Sinif As String = OgrencilerDataGridView.Rows.Item(0).Cells(1).Value

        DataGridView3.Rows.Add(False, Trim(Sinif))

        For J = 1 To OgrencilerDataGridView.Rows.Count - 1
            Dim S As String = Trim(OgrencilerDataGridView.Rows.Item(J).Cells(1).Value)


            If Not Trim(S) = Trim(Sinif) Then
                DataGridView3.Rows.Add(False, Trim(S))
            End If


            ' The next comparison is against this row only, not against every class already added.
            Sinif = S
        Next
        Return 1
    End Function


    ''' <summary>
    ''' For 1 to 10 rows the height is 25 plus 22 per extra row, so 4 rows give 91. With 0 rows the
    ''' size is left as it was.
    ''' </summary>
    Public Function OgrencilerTablosuBoyut()

        '======ogrenciler=============
        If OgrencilerDataGridView.Rows.Count = 1 Then
            OgrencilerDataGridView.Width = 481
            OgrencilerDataGridView.Height = 25
        End If

        If OgrencilerDataGridView.Rows.Count = 2 Then
            OgrencilerDataGridView.Width = 481
            OgrencilerDataGridView.Height = 47
        End If

        If OgrencilerDataGridView.Rows.Count = 3 Then
            OgrencilerDataGridView.Width = 481
            OgrencilerDataGridView.Height = 69
        End If

        If OgrencilerDataGridView.Rows.Count = 4 Then
            OgrencilerDataGridView.Width = 481
            OgrencilerDataGridView.Height = 91
        End If

        If OgrencilerDataGridView.Rows.Count = 5 Then
            OgrencilerDataGridView.Width = 481
            OgrencilerDataGridView.Height = 113
        End If

        If OgrencilerDataGridView.Rows.Count = 6 Then
            OgrencilerDataGridView.Width = 481
            OgrencilerDataGridView.Height = 135
        End If

        If OgrencilerDataGridView.Rows.Count = 7 Then
            OgrencilerDataGridView.Width = 481
            OgrencilerDataGridView.Height = 157
        End If

        If OgrencilerDataGridView.Rows.Count = 8 Then
            OgrencilerDataGridView.Width = 481
            OgrencilerDataGridView.Height = 179
        End If

        If OgrencilerDataGridView.Rows.Count = 9 Then
            OgrencilerDataGridView.Width = 481
            OgrencilerDataGridView.Height = 201
        End If

        If OgrencilerDataGridView.Rows.Count = 10 Then
            OgrencilerDataGridView.Width = 481
            OgrencilerDataGridView.Height = 223
        End If


        ' Past ten rows the height stays at the ten-row value and the width grows by 17, giving
        ' room for a vertical scroll bar.
        If OgrencilerDataGridView.Rows.Count > 10 Then
            OgrencilerDataGridView.Width = 481 + 17
            OgrencilerDataGridView.Height = 223
        End If

        Return 1
    End Function


    '========================================================================================
    Public Function SilinecekTabloBoyut()

        ' Unlike the student grid, an empty grid is set to height 20 rather than left unchanged.
        If DataGridView1.Rows.Count = 0 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 20
        End If

        If DataGridView1.Rows.Count = 1 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 25
        End If

        If DataGridView1.Rows.Count = 2 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 47
        End If

        If DataGridView1.Rows.Count = 3 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 69
        End If

        If DataGridView1.Rows.Count = 4 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 91
        End If

        If DataGridView1.Rows.Count = 5 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 113
        End If

        If DataGridView1.Rows.Count = 6 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 135
        End If

        If DataGridView1.Rows.Count = 7 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 157
        End If

        If DataGridView1.Rows.Count = 8 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 179
        End If

        If DataGridView1.Rows.Count = 9 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 201
        End If

        If DataGridView1.Rows.Count = 10 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 223
        End If


        If DataGridView1.Rows.Count > 10 Then
            DataGridView1.Width = 433 + 17
            DataGridView1.Height = 223
        End If

        ' Keeps the count label 3 pixels below the grid's new bottom edge, so the label has to be
        ' placed after the resizing above.
        Label2.Top = DataGridView1.Top + DataGridView1.Height + 3
        Label2.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count

        Return 1
    End Function


    Public Function DGVSIL()

        ' The local X hides the drag-offset field here, so calling this does not disturb window
        ' dragging.
        Dim I, X As Integer
        X = DataGridView1.Rows.Count
        Dim S As String
        ' The key is column 4 of the current student row, and it is matched against column 3 of
        ' DataGridView1.
        S = Trim(OgrencilerDataGridView.CurrentRow.Cells(4).Value)

        Dim K As Boolean = False

        For I = 0 To X - 1

            ' K limits removal to the first match. Because AndAlso stops at K, no row is read
            ' after a removal, so the loop never indexes past the shortened collection even though
            ' it runs to the original count.
            If K = False AndAlso Trim(DataGridView1.Rows.Item(I).Cells(3).Value) = S Then
                DataGridView1.Rows.RemoveAt(I)
                K = True
            End If


        Next

        Return 1
    End Function


End Class
