' Draws the window's own title bar and footer, sizes three grids to fit their row counts, and
' removes a chosen student from the selection grid. Giydir reads the form's Width and Height, so
' it must run after the form has its final size. The three title bar pieces share drag handling:
' each MouseDown stores the cursor's offset from the form in X and Y, and the MouseMove handlers
' read those values. The size routines and DGVSIL always return 1 and change only control state.
Imports System.Data.SqlServerCe
Partial Public Class Form25
    Inherits System.Windows.Forms.Form

    Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle piece fills what the side pieces and buttons leave. For example, with Width
        ' 600 it is 455 wide and the right piece starts at 497, the close button at 560 and the
        ' help button at 543.
        Baslik_Orta.Width = Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Width - 40
        Soru.Top = 6
        Soru.Left = Width - 57
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        ' Uses the current culture's long date format, and it is set only when this method runs.
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        Alt_Sol.Top = Height - 25
        Alt_Sol.Left = 2




        Return 1
    End Function
    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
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
    ''' <summary>
    ''' Disposes the form right after closing it, so it cannot be shown again.
    ''' </summary>
    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub
    Private Sub Soru_Click(sender As Object, e As EventArgs) Handles Soru.Click
        Dim yardimsite As String = "https://help.example/yardim-videolari/sms"
        ' Opens the help page through the shell's default handler. Any failure is caught and
        ' ignored, so nothing appears to the user.
        Try
            System.Diagnostics.Process.Start(yardimsite)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Baslik_Sol_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Stores the cursor's offset from the form's top-left corner. With the cursor at (300,200)
        ' and the form at (250,180), the offset is (50,20).
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Subtracting the stored offset keeps the grabbed point under the cursor. Moving the
            ' cursor to (400,260) puts the form at (350,240).
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Orta_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Sag_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub


    ''' <summary>
    ''' Height is 25 + 22 × (rows − 1), so 1 row gives 25 and 7 rows give 157. Zero rows match no
    ''' branch, so the grid keeps its current size.
    ''' </summary>
    Function OgrencilerTablosuBoyut()
        If DataGridView2.Rows.Count = 1 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 25
        End If
        If DataGridView2.Rows.Count = 2 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 47
        End If
        If DataGridView2.Rows.Count = 3 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 69
        End If
        If DataGridView2.Rows.Count = 4 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 91
        End If
        If DataGridView2.Rows.Count = 5 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 113
        End If
        If DataGridView2.Rows.Count = 6 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 135
        End If
        If DataGridView2.Rows.Count = 7 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 157
        End If
        ' Past 7 rows the height stays at 157 and the grid gets 17 pixels more width, leaving room
        ' for a vertical scroll bar.
        If DataGridView2.Rows.Count > 7 Then
            DataGridView2.Width = 498
            DataGridView2.Height = 157
        End If

        Return 1
    End Function


    Function SilinecekTabloBoyut()
        ' Unlike DataGridView2, an empty grid here is given the full 157 height.
        If DataGridView1.Rows.Count = 0 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 157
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
        If DataGridView1.Rows.Count > 7 Then
            DataGridView1.Width = 450
            DataGridView1.Height = 157
        End If
        ' Keeps the count label 3 pixels below the grid's new bottom edge, so this must run after
        ' the size is set.
        Label12.Top = DataGridView1.Top + DataGridView1.Height + 3
        Label12.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count
        Return 1
    End Function

    ''' <summary>
    ''' Uses the same 22-pixel row step but starts from 45, so 7 rows give 177. An empty grid gets
    ''' 157.
    ''' </summary>
    Function MesajTabloBoyut()
        If DataGridView3.Rows.Count = 0 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 157
        End If

        If DataGridView3.Rows.Count = 1 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 45
        End If
        If DataGridView3.Rows.Count = 2 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 67
        End If
        If DataGridView3.Rows.Count = 3 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 89
        End If
        If DataGridView3.Rows.Count = 4 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 111
        End If
        If DataGridView3.Rows.Count = 5 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 133
        End If
        If DataGridView3.Rows.Count = 6 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 155
        End If
        If DataGridView3.Rows.Count = 7 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 177
        End If
        If DataGridView3.Rows.Count > 7 Then
            DataGridView3.Width = 996
            DataGridView3.Height = 177
        End If

        Return 1
    End Function

    ''' <summary>
    ''' Removes from DataGridView1 the first row whose column 0 matches the trimmed column 1 of
    ''' DataGridView2's current row. DataGridView2 must have a current row.
    ''' </summary>
    Function DGVSIL()
        Dim i As Integer
        Dim satirSayisi As Integer
        Dim arananDeger As String

        satirSayisi = DataGridView1.Rows.Count
        Dim varmi As Boolean
        arananDeger = Trim(DataGridView2.CurrentRow.Cells(1).Value)
        varmi = False
        ' The loop bound is taken before any removal. The varmi check stops the code from reading
        ' Rows(i) after RemoveAt has shortened the grid, so only one row is removed even when
        ' there are duplicates.
        For i = 0 To satirSayisi - 1
            If varmi = False Then
                If Trim(DataGridView1.Rows(i).Cells(0).Value) = arananDeger Then
                    DataGridView1.Rows.RemoveAt(i)
                    varmi = True
                End If
            End If
        Next
        Return 1
    End Function


End Class
