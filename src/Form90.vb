''' <summary>
''' A borderless window lists Ogrenciler rows flagged "T", filtered by the surname typed into
''' TextBox1, and hands the chosen row to Form91. Load fills both tables, lays out the custom title
''' bar and sizes the grid to its rows. Each keystroke in TextBox1 runs the query again and resizes
''' the list. Enter or a double-click runs TaksitPlaniKontrolu, asks for Yes/No confirmation when
''' earlier plans carry debt, copies the name, number and class into Form91, shows it modally and
''' then closes this form. The three title panels drag the window through the shared X, Y offsets.
''' </summary>
Public Class Form90
    Public GeciciMi As Boolean
    ''' <summary>
    ''' Both are written only by TaksitPlaniKontrolu and read right after it by the Enter and
    ''' double-click handlers.
    ''' </summary>
    Public PlanSayisi As Integer
    Public PlanToplami As Decimal

    Dim NewPoint As New Point
    ''' <summary>
    ''' Offset from the form's top-left corner to the cursor, captured on MouseDown so the form
    ''' keeps the same grab point while dragging. Example: form at (100,50) and cursor at (130,60)
    ''' give X=30 and Y=10, so a cursor at (200,90) moves the form to (170,80).
    ''' </summary>
    Dim X, Y As Integer

    ''' <summary>
    ''' Lays out the title bar from the current form width and always returns 1. The middle panel is
    ''' 145 px narrower than the form and the right panel starts 42 px after it, so a width of 600
    ''' gives a middle width of 455 and a right panel at left 497.
    ''' </summary>
    Public Function Giydir()
        'kutularimizi yerlestirelim
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        ' After reparenting, the Left and Top of Zaman and Basligimiz are measured inside Alt_Sol
        ' and Baslik_Orta, not inside the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' The bottom strip sits 25 px above the form's lower edge, so it is placed from Height
        ' just like the title bar is placed from Width.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Giydir = 1
    End Function

    Private Sub Kapat_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(sender As System.Object, e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub

    Private Sub Baslik_Sol_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = (MousePosition.X) - (Me.Location.X)
        Y = (MousePosition.Y) - (Me.Location.Y)
    End Sub

    Private Sub Baslik_Sol_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = (MousePosition.X) - (Me.Location.X)
        Y = (MousePosition.Y) - (Me.Location.Y)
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
        X = (MousePosition.X) - (Me.Location.X)
        Y = (MousePosition.Y) - (Me.Location.Y)
    End Sub

    Private Sub Baslik_Sag_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Public Function TaksitPlaniKontrolu()
        Dim i As Integer

        ' Reloads TaksitKalanBorclar with only the rows for the trimmed OgrenciNoTextBox value, so
        ' the grid read below reflects the currently selected record.
        TaksitKalanBorclarTableAdapter.OgrNoyaGoreBul(Me.Database3DataSet.TaksitKalanBorclar, Trim(OgrenciNoTextBox.Text))

        PlanSayisi = 0
        PlanToplami = 0

        ' The grid's last row is treated as the empty new-row line, so the sum stops at Count-2.
        ' With 3 rows, cell 6 of rows 0 and 1 is added and PlanSayisi becomes 2. With 0 rows,
        ' PlanSayisi becomes -1, which still fails the > 0 test.
        If TaksitKalanBorclarDataGridView.Rows.Count > 1 Then
            For i = 0 To TaksitKalanBorclarDataGridView.Rows.Count - 2
                PlanToplami += TaksitKalanBorclarDataGridView.Rows(i).Cells(6).Value
            Next
        End If
        PlanSayisi = TaksitKalanBorclarDataGridView.Rows.Count - 1

        TaksitPlaniKontrolu = 1
    End Function


    ''' <summary>
    ''' Height grows as 23 + 22 × rows at width 403: 1 row gives 45 and 10 rows give 243. Above 10
    ''' rows the height stays at 243 and the width becomes 420. With 0 rows no branch matches, so
    ''' the previous size stays.
    ''' </summary>
    Public Function ListeBoyutlandir()

        If OgrencilerDataGridView.Rows.Count = 1 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 45
        End If

        If OgrencilerDataGridView.Rows.Count = 2 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 67
        End If

        If OgrencilerDataGridView.Rows.Count = 3 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 89
        End If

        If OgrencilerDataGridView.Rows.Count = 4 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 111
        End If

        If OgrencilerDataGridView.Rows.Count = 5 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 133
        End If

        If OgrencilerDataGridView.Rows.Count = 6 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 155
        End If

        If OgrencilerDataGridView.Rows.Count = 7 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 177
        End If

        If OgrencilerDataGridView.Rows.Count = 8 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 199
        End If

        If OgrencilerDataGridView.Rows.Count = 9 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 221
        End If

        If OgrencilerDataGridView.Rows.Count = 10 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 243
        End If

        If OgrencilerDataGridView.Rows.Count > 10 Then
            OgrencilerDataGridView.Width = 420
            OgrencilerDataGridView.Height = 243
        End If
        ListeBoyutlandir = 1
    End Function

    Private Sub Form90_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Both tables are filled before ListeBoyutlandir runs, so the resize sees the loaded row
        ' count.
        Me.TaksitKalanBorclarTableAdapter.Fill(Me.Database3DataSet.TaksitKalanBorclar)
        Me.OgrencilerTableAdapter.TumTaksitliOgrenciler(Me.Database3DataSet.Ogrenciler, "T")

        Giydir()
        Me.Icon = My.Resources.MLogo

        ListeBoyutlandir()
        TextBox1.Select()

        OgrencilerDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        OgrencilerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Form90_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested gray rectangles draw a 2 px frame. Width-1 and Height-1 keep the outer line
        ' inside the drawable area.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, (Me.Width - 1), (Me.Height - 1))
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    ''' <summary>
    ''' Label3 and Label14 are visible only while TextBox1 has focus, and LostFocus hides them
    ''' again.
    ''' </summary>
    Private Sub TextBox1_GotFocus(sender As Object, e As System.EventArgs) Handles TextBox1.GotFocus
        TextBox1.BackColor = Color.PaleGoldenrod
        Label3.Visible = True
        Label14.Visible = True
    End Sub

    Private Sub TextBox1_LostFocus(sender As Object, e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label3.Visible = False
        Label14.Visible = False
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' Up and Down move the grid selection through the binding source while focus stays in the
        ' search box. Sending End returns the caret to the end of the typed text.
        If e.KeyCode = Keys.Up Then
            OgrencilerBindingSource.MovePrevious()
            SendKeys.Send("{END}")
        End If

        If e.KeyCode = Keys.Down Then
            OgrencilerBindingSource.MoveNext()
            SendKeys.Send("{END}")

        End If

        If e.KeyCode = Keys.Enter Then

            ' Nothing can be handed to Form91 from an empty list.
            If OgrencilerDataGridView.Rows.Count = 0 Then
                Exit Sub
            End If

            TaksitPlaniKontrolu()

            ' Both counts must be positive for the warning to appear. MsgBox returns 7 when the
            ' user answers No, which cancels before Form91 opens.
            If PlanSayisi > 0 And PlanToplami > 0 Then
                Select Case MsgBox("          Secmis oldugunuz " + Trim(AdiTextBox.Text) + " " + Trim(SoyadiTextBox.Text) + " adli ogrenci uzerine daha onceden kayitlanmis " & PlanSayisi & " adet taksit plani bulunmakta ve bu planlara gore ogrencinin kuruma " & Format(PlanToplami, "#,##0.00") & " ₺ " & "borcu bulunmaktadir. Bu ogrenciye yine de yeni bir taksit plani daha eklemek istediginizden emin misiniz?", MsgBoxStyle.YesNo, "Ogrencinin Taksit Plani Var")
                    Case 7
                        Exit Sub
                End Select

            End If

            ' First names are lower-cased, trimmed and proper-cased, and surnames are upper-cased.
            ' For example "mehmet" and "yilmaz" become "Mehmet YILMAZ" in Label16.
            Form91.Label15.Text = Trim(OgrenciNoTextBox.Text)
            Form91.Label16.Text = StrConv(Trim(LCase(AdiTextBox.Text)), VbStrConv.ProperCase) + " " + Trim(UCase(SoyadiTextBox.Text))
            Form91.Label17.Text = StrConv(Trim(LCase(SinifiTextBox.Text)), VbStrConv.ProperCase)

            Form91.Label40.Text = StrConv(Trim(LCase(AdiTextBox.Text)), VbStrConv.ProperCase)
            Form91.Label41.Text = Trim(UCase(SoyadiTextBox.Text))

            Form91.ShowDialog()
            ' This form closes after Form91's dialog returns, whatever that dialog's result.
            Close() : Me.Dispose()

        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox1.TextChanged
        ' The search text is lower-cased, trimmed and proper-cased before the query, so "yIL" is
        ' searched as "Yil". The list is then resized to the new row count.
        OgrencilerTableAdapter.SoyadaGoreBulTaksitli(Me.Database3DataSet.Ogrenciler, StrConv(Trim(LCase(TextBox1.Text)), VbStrConv.ProperCase), "T")
        ListeBoyutlandir()
    End Sub

    Private Sub OgrencilerDataGridView_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgrencilerDataGridView.CellDoubleClick
        ' RowIndex is -1 when the header row is double-clicked, and that case is ignored.
        If OgrencilerDataGridView.Rows.Count = 0 OrElse e.RowIndex < 0 Then
            Exit Sub
        End If

        TaksitPlaniKontrolu()

        If PlanSayisi > 0 And PlanToplami > 0 Then
            Select Case MsgBox("          Secmis oldugunuz " + Trim(AdiTextBox.Text) + " " + Trim(SoyadiTextBox.Text) + " adli ogrenci uzerine daha onceden kayitlanmis " & PlanSayisi & " adet taksit plani bulunmakta ve bu planlara gore ogrencinin kuruma " & Format(PlanToplami, "#,##0.00") & " ₺ " & "borcu bulunmaktadir. Bu ogrenciye yine de yeni bir taksit plani daha eklemek istediginizden emin misiniz?", MsgBoxStyle.YesNo, "Ogrencinin Taksit Plani Var")
                Case 7
                    Exit Sub
            End Select

        End If

        ' Same hand-off as the Enter branch of TextBox1_KeyDown. The two copies must be changed
        ' together.
        Form91.Label15.Text = Trim(OgrenciNoTextBox.Text)
        Form91.Label16.Text = StrConv(Trim(LCase(AdiTextBox.Text)), VbStrConv.ProperCase) + " " + Trim(UCase(SoyadiTextBox.Text))
        Form91.Label17.Text = StrConv(Trim(LCase(SinifiTextBox.Text)), VbStrConv.ProperCase)

        Form91.Label40.Text = StrConv(Trim(LCase(AdiTextBox.Text)), VbStrConv.ProperCase)
        Form91.Label41.Text = Trim(UCase(SoyadiTextBox.Text))

        Form91.ShowDialog()
        Close() : Me.Dispose()
    End Sub

End Class
