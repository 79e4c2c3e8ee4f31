''' <summary>
''' Shows a window with its own title and bottom bars, lets the user drag it by the title bar, and
''' lists remaining installment debts with three totals. On load, a wait panel is shown, the bars
''' are laid out, the debt table is filled, and the grid's first two columns are summed. The three
''' title-bar pieces share one drag offset, which is set on mouse down and read on mouse move. The
''' save button writes grid edits back through the table adapter manager.
''' </summary>
Public Class Form114
    Private NewPoint As Point = New Point
    ''' <summary>
    ''' Positions follow the current form size, so this must run again if the form is resized; it
    ''' always returns 1, which Load ignores. With a width of 600, Baslik_Orta gets width 455,
    ''' Baslik_Sag sits at 497, and Kapat at 560.
    ''' </summary>
    Function Giydir()
        'BASLIK CUBUGU
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        'ALT CUBUK
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function
    Private Sub Kapat_MouseEnter(sender As Object, e As EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(sender As Object, e As EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(sender As Object, e As EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub
    ''' <summary>
    ''' Offset from the form's corner to the cursor at mouse down. With the form at (100,100) and
    ''' the cursor at (130,110) it is (30,10); moving the cursor to (200,150) puts the form at
    ''' (170,140).
    ''' </summary>
    Dim X, Y As Integer
    Private Sub Baslik_Sol_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Orta_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Sag_MouseDown(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(sender As Object, e As MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Form114_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BeklePanel.Visible = True
        ' Refresh paints the panel now, because the fill below blocks the UI thread.
        BeklePanel.Refresh()
        Giydir()
        Me.Icon = My.Resources.MLogo
        Me.TaksitKalanBorclarTableAdapter.Fill(Me.Database3DataSet.TaksitKalanBorclar)
        Dim sayac As Integer
        Dim toplamborc, toplamodeme As Decimal
        toplamborc = 0
        toplamodeme = 0
        ' Column 0 is summed as debt and column 1 as payments; with no rows, both totals stay 0.
        If TaksitKalanBorclarDataGridView.Rows.Count > 0 Then
            For sayac = 0 To TaksitKalanBorclarDataGridView.Rows.Count - 1
                toplamborc += TaksitKalanBorclarDataGridView.Rows.Item(sayac).Cells(0).Value
                toplamodeme += TaksitKalanBorclarDataGridView.Rows.Item(sayac).Cells(1).Value
            Next
        End If
        Label4.Text = Format(toplamborc, "#,##0.00") + " ₺"
        Label5.Text = Format(toplamodeme, "#,##0.00") + " ₺"
        ' Remaining balance, for example 1,500.00 minus 400.00 shows "1,100.00 ₺".
        Label6.Text = Format(toplamborc - toplamodeme, "#,##0.00") + " ₺"
        BeklePanel.Visible = False
    End Sub
    Private Sub Form114_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Me.Paint
        ' Two nested gray rectangles make a 2-pixel border; sizes are reduced because
        ' DrawRectangle covers width plus one pixel.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub TaksitKalanBorclarBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TaksitKalanBorclarBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the pending cell edit to the table before UpdateAll writes
        ' the changed rows.
        Me.Validate()
        Me.TaksitKalanBorclarBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Database3DataSet)

    End Sub

End Class
