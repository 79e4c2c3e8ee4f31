''' <summary>
''' Lets the user tick groups in a grid and then ticks every matching row in Form88's
''' MuhOgrenciDetayDataGridView. On load the layout is set, the Gruplar table is filled, and
''' Gruplari_Doldur copies GruplarDataGridView into DataGridView1 with every row unticked. Label6
''' holds the tick count as text. The row-click, tick-all (Label7) and clear-all (Label5) handlers
''' keep it in step, and Label4 refuses to run while it reads "0". Label4 clears all Form88 rows,
''' then looks up each ticked group's assignments through GrupAtamaTableAdapter and ticks and tints
''' each Form88 row whose second cell matches, then updates Form88's count and CheckBox7 and closes.
''' The three title strips share the X/Y offsets, so dragging any of them moves the window.
''' </summary>
Public Class Form113

    ''' <summary>
    ''' Scratch point reused by every drag handler to compute the new window location.
    ''' </summary>
    Dim NewPoint As New Point
    ''' <summary>
    ''' Colour of the tick cell on a selected row, both here and in Form88's grid.
    ''' </summary>
    Dim SecAnaRenk As Color = Color.FromArgb(28, 113, 170)   'Koyu Mavi Ana Renk
    ''' <summary>
    ''' Colour of the other tinted cells on a selected row.
    ''' </summary>
    Dim SecAltRenk As Color = Color.FromArgb(140, 198, 236)   'Acik Mavi Alt Renk


    ''' <summary>
    ''' Lays out the title pieces from the current form width. For example, a width of 400 gives
    ''' Baslik_Orta a width of 255, Baslik_Sag a Left of 297 and Kapat a Left of 360. It is called
    ''' only from Load, so the layout reflects the size at load time. The returned 1 is unused.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta : Basligimiz.Left = 3 : Basligimiz.Top = 3
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Closes the form and then disposes it, so the instance cannot be shown again.
        Close() : Me.Dispose()
    End Sub

    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner, taken at mouse down and shared by all
    ''' three title strips. With the form at (100,50) and the cursor at (130,60), X=30 and Y=10.
    ''' Moving the cursor to (200,90) then places the form at (170,80).
    ''' </summary>
    Dim X As Integer
    Dim Y As Integer
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Moves only while the left button is held. Screen-coordinate MousePosition is used, so
        ' the stored offset stays valid as the form moves under the cursor.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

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


    Public Function Gruplari_Doldur()

        ' With no source rows, DataGridView1 is left empty.
        If GruplarDataGridView.Rows.Count = 0 Then
            Return 1
        End If

        Dim I As Integer
        For I = 0 To GruplarDataGridView.Rows.Count - 1
            ' Columns are tick, source cell 0, source cell 1. DataGridView1 cell 2 is later read
            ' as the group code, so the order matters.
            DataGridView1.Rows.Add(False, Trim(GruplarDataGridView.Rows.Item(I).Cells(0).Value), Trim(GruplarDataGridView.Rows.Item(I).Cells(1).Value))
        Next

        Return 1
    End Function

    Private Sub Form113_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Giydir()

        Me.Icon = My.Resources.MLogo

        ' Gruplari_Doldur reads GruplarDataGridView, so the table is filled before it runs.
        Me.GruplarTableAdapter.Fill(Me.Database3DataSet.Gruplar)

        Gruplari_Doldur()

        ' The count starts as the text "0", which Label4_Click compares against as a string.
        Label6.Text = "0"
        BeklePanel.Visible = False

        DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        Label2.Parent = PictureBox5 : Label2.Left = 0 : Label2.Top = 0
    End Sub

    Private Sub Form113_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested gray rectangles draw a 2-pixel frame. The minus 1 and minus 3 keep each
        ' outline inside the client edge.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        Label4.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label4.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Label7.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label7_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Header clicks arrive with RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub

        If DataGridView1.Rows.Count = 0 Then
            Label6.Text = "0"
            Exit Sub
        End If

        ' Implicit conversion from Label6's text. This relies on the label only ever holding
        ' digits written by this form.
        Dim Miktar As Integer = Label6.Text

        ' Toggles the current row's tick and tint and moves the count by one. Any content click in
        ' a row acts on that row.
        If DataGridView1.CurrentRow.Cells(0).Value = False Then
            DataGridView1.CurrentRow.Cells(0).Value = True
            DataGridView1.CurrentRow.Cells(0).Style.BackColor = SecAnaRenk
            DataGridView1.CurrentRow.Cells(1).Style.BackColor = SecAltRenk
            Miktar = Miktar + 1
        Else
            DataGridView1.CurrentRow.Cells(0).Value = False
            DataGridView1.CurrentRow.Cells(0).Style.BackColor = Color.Empty
            DataGridView1.CurrentRow.Cells(1).Style.BackColor = Color.Empty
            Miktar = Miktar - 1
        End If

        Label6.Text = Miktar

        ' Drops the highlight so the selection colour does not hide the tint.
        DataGridView1.CurrentCell.Selected = False

    End Sub

    Private Sub DataGridView1_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        ' Keeps the grid permanently unselected, so per-cell BackColor is always what the user
        ' sees.
        DataGridView1.ClearSelection()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

        If DataGridView1.Rows.Count = 0 Then
            Label6.Text = "0"
            Exit Sub
        End If

        Dim I As Integer
        For I = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows.Item(I).Cells(0).Value = True
            DataGridView1.Rows.Item(I).Cells(0).Style.BackColor = SecAnaRenk
            DataGridView1.Rows.Item(I).Cells(1).Style.BackColor = SecAltRenk
        Next

        ' Every row is now ticked, so the count equals the row count.
        Label6.Text = DataGridView1.Rows.Count

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

        If DataGridView1.Rows.Count = 0 Then
            Label6.Text = "0"
            Exit Sub
        End If

        Dim I As Integer
        For I = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows.Item(I).Cells(0).Value = False
            DataGridView1.Rows.Item(I).Cells(0).Style.BackColor = Color.Empty
            DataGridView1.Rows.Item(I).Cells(1).Style.BackColor = Color.Empty
        Next

        Label6.Text = "0"

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Sisteme Kayitli Hicbir Grup Bulunamadi.", MsgBoxStyle.OkOnly, "Grup Yok")
            Exit Sub
        End If

        ' A count of "0" means nothing is ticked. It is compared as text because Label6 stores the
        ' count as a string.
        If Label6.Text = "0" Then
            MsgBox("          Gruplar Listesinden Hicbir Grup Secmemissiniz.", MsgBoxStyle.OkOnly, "Grup Secilmemis")
            Exit Sub
        End If

        BeklePanel.Visible = True
        ' Forces the wait panel to paint now, because the loops below block the UI thread until
        ' the form closes.
        BeklePanel.Refresh()

        Dim I As Integer
        Dim K As Integer
        Dim L As Integer
        Dim GrupKodu As String
        Dim GrupAdi As String

        'Muhasebe Sayfasindaki Tum Kayitlari Secilmemis Yap
        For I = 0 To Form88.MuhOgrenciDetayDataGridView.Rows.Count - 1
            ' Resets every Form88 row (tick and cells 0–7) first, so only rows matched by the
            ' currently ticked groups end up selected.
            Form88.MuhOgrenciDetayDataGridView.Rows(I).Cells(0).Value = False
            Form88.MuhOgrenciDetayDataGridView.Rows(I).Cells(0).Style.BackColor = Color.Empty
            Form88.MuhOgrenciDetayDataGridView.Rows(I).Cells(1).Style.BackColor = Color.Empty
            Form88.MuhOgrenciDetayDataGridView.Rows(I).Cells(2).Style.BackColor = Color.Empty
            Form88.MuhOgrenciDetayDataGridView.Rows(I).Cells(3).Style.BackColor = Color.Empty
            Form88.MuhOgrenciDetayDataGridView.Rows(I).Cells(4).Style.BackColor = Color.Empty
            Form88.MuhOgrenciDetayDataGridView.Rows(I).Cells(5).Style.BackColor = Color.Empty
            Form88.MuhOgrenciDetayDataGridView.Rows(I).Cells(6).Style.BackColor = Color.Empty
            Form88.MuhOgrenciDetayDataGridView.Rows(I).Cells(7).Style.BackColor = Color.Empty
        Next

        Form88.SecilenMiktar = 0

        'Gruplar Listesinde Secili Oldugu Dair Bilgi Bulunan Gruplari Bul
        'Bunlarin Ogrencilerini Bul
        'Bunlarin Ogrencilerini Muhasebe Kayit Listesinde Bul

        For I = 0 To DataGridView1.Rows.Count - 1

            If DataGridView1.Rows(I).Cells(0).Value = True Then

                GrupKodu = Trim(DataGridView1.Rows(I).Cells(2).Value)
                ' Loads the GrupAtama rows for this group code. The loop below reads the
                ' assignments back through GrupAtamaDataGridView.
                Me.GrupAtamaTableAdapter.GrupKodunaGoreBul(Database3DataSet.GrupAtama, GrupKodu)

                If GrupAtamaDataGridView.Rows.Count > 0 Then
                    For K = 0 To GrupAtamaDataGridView.Rows.Count - 1

                        GrupAdi = Trim(GrupAtamaDataGridView.Rows(K).Cells(0).Value)

                        For L = 0 To Form88.MuhOgrenciDetayDataGridView.Rows.Count - 1
                            ' The check that the tick is still False stops a row being counted
                            ' twice. For example, a row belonging to two ticked groups is ticked
                            ' and counted only on the first match.
                            If GrupAdi = Trim(Form88.MuhOgrenciDetayDataGridView.Rows(L).Cells(1).Value) And Form88.MuhOgrenciDetayDataGridView.Rows(L).Cells(0).Value = False Then
                                Form88.MuhOgrenciDetayDataGridView.Rows(L).Cells(0).Value = True
                                Form88.MuhOgrenciDetayDataGridView.Rows(L).Cells(0).Style.BackColor = SecAnaRenk
                                Form88.MuhOgrenciDetayDataGridView.Rows(L).Cells(1).Style.BackColor = SecAltRenk
                                Form88.MuhOgrenciDetayDataGridView.Rows(L).Cells(2).Style.BackColor = SecAltRenk
                                Form88.MuhOgrenciDetayDataGridView.Rows(L).Cells(3).Style.BackColor = SecAltRenk
                                Form88.MuhOgrenciDetayDataGridView.Rows(L).Cells(4).Style.BackColor = SecAltRenk
                                Form88.MuhOgrenciDetayDataGridView.Rows(L).Cells(5).Style.BackColor = SecAltRenk
                                Form88.MuhOgrenciDetayDataGridView.Rows(L).Cells(6).Style.BackColor = SecAltRenk
                                Form88.MuhOgrenciDetayDataGridView.Rows(L).Cells(7).Style.BackColor = SecAltRenk
                                Form88.SecilenMiktar += 1
                            End If
                        Next

                    Next
                End If

            End If
        Next

        ' Shows the recomputed total on Form88.
        Form88.Label13.Text = Form88.SecilenMiktar

        ' Form88's grid may have no current cell, hence the Nothing check before deselecting.
        If Form88.MuhOgrenciDetayDataGridView.CurrentCell IsNot Nothing Then Form88.MuhOgrenciDetayDataGridView.CurrentCell.Selected = False

        ' CheckBox7 is ticked only when every Form88 row was selected. With 10 rows and 10 matches
        ' it is checked, and with 7 matches it is cleared. IslemYap is set to False while the box
        ' changes and back to True afterwards.
        If Form88.MuhOgrenciDetayDataGridView.Rows.Count = Form88.SecilenMiktar Then
            Form88.IslemYap = False
            Form88.CheckBox7.Checked = True
            Form88.IslemYap = True
        Else
            Form88.IslemYap = False
            Form88.CheckBox7.Checked = False
            Form88.IslemYap = True
        End If

        BeklePanel.Visible = False

        ' The wait panel is hidden before this form closes and disposes itself, leaving the
        ' results on Form88.
        Close() : Me.Dispose()

    End Sub

End Class
