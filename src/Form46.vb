' Runs a borderless student lookup window. Typing in TextBox1 re-queries the Ogrenciler table by
' surname and resizes the result grid. Pressing Enter or double-clicking a student then does one
' of two things. With RadioButton1 checked, it fills Form47 and opens it modally. Otherwise it
' looks up the student's installment plans and either shows a message, fills and opens Form93, or
' lists several plans in Panel2 so one can be picked by double-click. After a modal form returns,
' this form closes and disposes itself; the title panels share drag offsets so the window can be
' moved.
Imports System.Data.SqlServerCe
Public Class Form46

    Public GeciciMi As Boolean
    ''' <summary>
    ''' Lays out the custom title bar, close button and footer relative to the current form size, so
    ''' it must run after the size is final. For example, a 600-pixel-wide form gets a middle strip
    ''' 455 wide, a right piece at 497 and the close button at 560. It has no declared return type,
    ''' so it returns Object, and the 1 it returns is not read by the shown callers.
    ''' </summary>
    Function Giydir()

        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle strip stretches with the form, and the right piece is placed just after it,
        ' so both depend on this width being set first.
        Baslik_Orta.Width = Me.Width - 145

        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        ' Re-parenting makes Top and Left relative to Alt_Sol, not the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' Keeps the footer 25 pixels above the bottom edge whatever the form height is.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2


        Return 1

    End Function
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Me.Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Me.Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Dispose follows Close so the form's controls and images are released as soon as the
        ' window is dismissed.
        Close() : Dispose()
    End Sub

    ''' <summary>
    ''' Drag state shared by all three title panels: X and Y hold the cursor's offset from the
    ''' form's top-left, taken on mouse-down and reused on every move.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X As Integer
    Dim Y As Integer
    'HAREKETLER YANI
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Records where the cursor grabbed the form. With the form at (100,50) and a press at
        ' (130,60), the offset is (30,10).
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Moves only while the left button is held, placing the form at cursor minus offset.
        ' Continuing the example, a cursor at (200,90) puts the form at (170,80), so the grab
        ' point stays under the pointer.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = System.Windows.Forms.Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Same offset capture as the left panel, so dragging works from any part of the title bar.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = System.Windows.Forms.Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Same offset capture for the right title piece.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = System.Windows.Forms.Control.MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Sizes the student grid to its row count. For 1 to 10 rows the height is 45 + 22 × (rows −
    ''' 1), so 3 rows give 89. Above 10 rows the height stays at 243 and the width grows from 403 to
    ''' 420. With 0 rows no branch matches, and the grid keeps its previous size.
    ''' </summary>
    Function ListeBoyutlandir()
        If Me.OgrencilerDataGridView.Rows.Count = 1 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 45
        End If
        If Me.OgrencilerDataGridView.Rows.Count = 2 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 67
        End If
        If Me.OgrencilerDataGridView.Rows.Count = 3 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 89
        End If
        If Me.OgrencilerDataGridView.Rows.Count = 4 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 111
        End If
        If Me.OgrencilerDataGridView.Rows.Count = 5 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 133
        End If
        If Me.OgrencilerDataGridView.Rows.Count = 6 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 155
        End If
        If Me.OgrencilerDataGridView.Rows.Count = 7 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 177
        End If
        If Me.OgrencilerDataGridView.Rows.Count = 8 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 199
        End If
        If Me.OgrencilerDataGridView.Rows.Count = 9 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 221
        End If
        If Me.OgrencilerDataGridView.Rows.Count = 10 Then
            OgrencilerDataGridView.Width = 403
            OgrencilerDataGridView.Height = 243
        End If
        If OgrencilerDataGridView.Rows.Count > 10 Then
            OgrencilerDataGridView.Width = 420
            OgrencilerDataGridView.Height = 243
        End If
        Return 1
    End Function
    Private Sub Form46_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both tables are filled before the layout and resize calls, so ListeBoyutlandir sees the
        ' full student list on first show.
        Me.TaksitKalanBorclarTableAdapter.Fill(Me.Database3DataSet.TaksitKalanBorclar)
        Me.OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)

        Giydir()

        Me.Icon = My.Resources.MLogo

        ' The plan path is the default; the user must choose RadioButton1 to open Form47 instead.
        Me.RadioButton2.Checked = True
        ListeBoyutlandir()
        ' Focuses the search box so typing filters the list at once; this also fires GotFocus,
        ' which highlights the box.
        TextBox1.Select()
        ' The plan-selection panel stays hidden until a student turns out to have more than one
        ' plan.
        Me.Panel2.Visible = False

        'Cizilecek Datagridlere Satir Degiskenligi Veriliyor

        Me.DataGridView1.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        Me.DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        Me.OgrencilerDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        Me.OgrencilerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        'Label 18 Seffaflastirma Atamasi
        Me.Label18.Parent = PictureBox18
        ' After re-parenting, Left and Top are relative to the picture box, so 0,0 pins the label
        ' to its corner.
        Me.Label18.Left = 0
        Me.Label18.Top = 0
        'Label 1 Seffaflastirma Atamasi
        Me.Label1.Parent = PictureBox6
        Me.Label1.Left = 0
        Me.Label1.Top = 0


    End Sub
    Private Sub Form46_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Draws a two-pixel gray border. The sizes are Width − 1 and Width − 3 because a
        ' rectangle's outline spans width + 1 pixels; the outer line lands on the last pixel
        ' column, and the inner one sits one pixel inside it.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        ' Hover highlight for Label4, which acts as the button that hides the plan panel.
        Me.Label4.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Me.Label4.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        ' Highlights the box and shows Label3 and Label14 only while the search box has focus;
        ' LostFocus reverses all three.
        TextBox1.BackColor = Color.PaleGoldenrod
        Label3.Visible = True
        Label14.Visible = True
    End Sub
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label3.Visible = False
        Label14.Visible = False
    End Sub
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' Up and Down arrows step the current record of the student binding source, so the list
        ' can be browsed without leaving the search box. Sending {END} returns the caret to the
        ' end of the typed text.
        If e.KeyCode = 38 Then '38=Up
            OgrencilerBindingSource.MovePrevious()
            SendKeys.Send("{END}")
        End If
        If e.KeyCode = 40 Then '40=Down
            OgrencilerBindingSource.MoveNext()
            SendKeys.Send("{END}")
        End If

        ' Enter acts on the current student; with an empty result list it does nothing.
        If e.KeyCode = 13 Then
            If OgrencilerDataGridView.Rows.Count = 0 Then Exit Sub
            If Me.RadioButton1.Checked = True Then
                Form47.OgrenciNomuz = Trim(Me.OgrenciNoTextBox.Text)
                Form47.Label16.Text = Trim(Me.OgrenciNoTextBox.Text)
                Form47.Label17.Text = StrConv(LCase(Trim(Me.AdiTextBox.Text)), VbStrConv.ProperCase) + " " + Trim(UCase(Me.SoyadiTextBox.Text))
                Form47.Label18.Text = StrConv(LCase(Trim(Me.SinifiTextBox.Text)), VbStrConv.ProperCase)
                Form47.OGRAD.Text = StrConv(LCase(Trim(Me.AdiTextBox.Text)), VbStrConv.ProperCase)
                Form47.OGRSOYAD.Text = Trim(UCase(Me.SoyadiTextBox.Text))
                Form47.Label58.Text = Format(Me.KayitTarihiDateTimePicker.Text, "Short date")
                ' The default picture is loaded first, and then a student-specific .bmp replaces
                ' it. If that file is missing or the Form5 grid lookup fails, the empty catch
                ' keeps the default. The file name is the text in row 5, column 1 of Form5's grid
                ' joined to the student number.
                Try
                    Form47.PictureBox22.Image = Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", "FotoYok.jpg"))
                Catch ex As Exception
                End Try
                Try
                    Form47.PictureBox22.Image = Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", Trim(Form5.BilgilerDataGridView.Rows.Item(5).Cells.Item(1).Value) + Trim(Me.OgrenciNoTextBox.Text) + ".bmp"))
                Catch ex As Exception
                End Try
                ' Opens the detail form modally, then closes this lookup form after it returns.
                Form47.ShowDialog()
                Close() : Dispose()
            Else
                ' Refills the plan table with the current student's rows; the three checks below
                ' branch on the grid's row count.
                Me.TaksitKalanBorclarTableAdapter.OgrNoyaGoreBul(Me.Database3DataSet.TaksitKalanBorclar, Trim(OgrenciNoTextBox.Text))
                ' A count of 1 is treated as having no plan. The loop further down stops at Count
                ' − 2, so the grid's last row never counts as a plan.
                If Me.TaksitKalanBorclarDataGridView.Rows.Count = 1 Then
                    MsgBox("          " + StrConv(LCase(Trim(Me.AdiTextBox.Text)), VbStrConv.ProperCase) + " " + Trim(UCase(SoyadiTextBox.Text)) + " Adli Ogrencinizin Grup Derslerine Ait Bir Taksit Odeme Plani Bulunamadi. Lutfen Once 'Taksit Islemleri' Bolumunden 'Grup Dersleri Icin Taksit Plani Tanimlama' ya Girerek, Ogrenciniz Icin Bir Taksit Odeme Plani Tanimlayin.", MsgBoxStyle.OkOnly, "Taksit Odeme Plani Yapilmamis")
                    Exit Sub
                End If
                ' A single plan skips the choice panel, and columns 7, 4, 5 and 6 of its row go
                ' straight into Form93's labels.
                If Me.TaksitKalanBorclarDataGridView.Rows.Count = 2 Then
                    Form93.Label8.Text = Trim(Me.OgrenciNoTextBox.Text)
                    Form93.Label9.Text = StrConv(LCase(Trim(Me.AdiTextBox.Text)), VbStrConv.ProperCase) + " " + Trim(UCase(Me.SoyadiTextBox.Text))
                    Form93.Label10.Text = Trim(Me.SinifiTextBox.Text)
                    Form93.Label11.Text = Trim(Me.TaksitKalanBorclarDataGridView.Rows.Item(0).Cells.Item(7).Value)
                    Form93.Label12.Text = Trim(Me.TaksitKalanBorclarDataGridView.Rows.Item(0).Cells.Item(4).Value)
                    Form93.Label13.Text = Trim(Me.TaksitKalanBorclarDataGridView.Rows.Item(0).Cells.Item(5).Value)
                    Form93.Label14.Text = Trim(Me.TaksitKalanBorclarDataGridView.Rows.Item(0).Cells.Item(6).Value)
                    Form93.OgrenciAd.Text = StrConv(LCase(Trim(Me.AdiTextBox.Text)), VbStrConv.ProperCase)
                    Form93.OgrenciSoyad.Text = Trim(UCase(Me.SoyadiTextBox.Text))
                    Form93.Label42.Text = Format(Me.KayitTarihiDateTimePicker.Text, "Short date")
                    Try
                        Form93.PictureBox22.Image = Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", "FotoYok.jpg"))
                    Catch ex As Exception
                    End Try
                    Try
                        Form93.PictureBox22.Image = Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", Trim(Form5.BilgilerDataGridView.Rows.Item(5).Cells.Item(1).Value) + Trim(OgrenciNoTextBox.Text) + ".bmp"))
                    Catch ex As Exception
                    End Try
                    Form93.ShowDialog()
                    Close() : Dispose()
                End If
                ' With several plans, each one is copied into DataGridView1 in the column order 7,
                ' 4, 5, 6. That order is the one DataGridView1_CellDoubleClick reads back as cells
                ' 0 to 3. Rows are cleared first so an earlier student's plans do not remain.
                If Me.TaksitKalanBorclarDataGridView.Rows.Count > 2 Then
                    Me.DataGridView1.Rows.Clear()
                    For i As Integer = 0 To Me.TaksitKalanBorclarDataGridView.Rows.Count - 2 Step +1
                        DataGridView1.Rows.Add(Trim(Me.TaksitKalanBorclarDataGridView.Rows.Item(i).Cells.Item(7).Value), Trim(Me.TaksitKalanBorclarDataGridView.Rows.Item(i).Cells.Item(4).Value), Trim(Me.TaksitKalanBorclarDataGridView.Rows.Item(i).Cells.Item(5).Value), Trim(Me.TaksitKalanBorclarDataGridView.Rows.Item(i).Cells.Item(6).Value))
                    Next
                    Me.Label2.Text = "          " + StrConv(LCase(Trim(Me.AdiTextBox.Text)), VbStrConv.ProperCase) + " " + Trim(UCase(Me.SoyadiTextBox.Text)) + " Adli Ogrencinize Ait, Birden Fazla Taksit Odeme Plani Vardir. Uzerinde Islem Yapmak Istediginiz Odeme Planini Asagidaki Listeden Bulup Uzerine Cift Tiklayin"

                    ' Shows the choice panel and moves focus away from the search box; picking a
                    ' plan continues in DataGridView1_CellDoubleClick.
                    Me.Panel2.Visible = True
                    TextBox2.Select()
                End If
            End If
        End If
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Filters as the user types. The text is trimmed, lowercased and then proper-cased before
        ' the query, so "  yILmaz " is sent as "Yilmaz". The grid is then resized to the new row
        ' count.
        Me.OgrencilerTableAdapter.SoyadaGoreBul(Me.Database3DataSet.Ogrenciler, StrConv(LCase(Trim(TextBox1.Text)), VbStrConv.ProperCase))
        ListeBoyutlandir()
    End Sub
    Private Sub OgrencilerDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgrencilerDataGridView.CellDoubleClick
        ' A negative RowIndex means the header was double-clicked, and it is ignored like an empty
        ' list.
        If OgrencilerDataGridView.Rows.Count = 0 OrElse e.RowIndex < 0 Then Exit Sub
        ' Same two-way branch as the Enter key in TextBox1_KeyDown; changes to one path need the
        ' same change in the other.
        If Me.RadioButton1.Checked = True Then
            Form47.OgrenciNomuz = Trim(Me.OgrenciNoTextBox.Text)
            Form47.Label16.Text = Trim(Me.OgrenciNoTextBox.Text)
            Form47.Label17.Text = StrConv(LCase(Trim(Me.AdiTextBox.Text)), VbStrConv.ProperCase) + " " + Trim(UCase(Me.SoyadiTextBox.Text))
            Form47.Label18.Text = StrConv(LCase(Trim(Me.SinifiTextBox.Text)), VbStrConv.ProperCase)
            Form47.OGRAD.Text = StrConv(LCase(Trim(Me.AdiTextBox.Text)), VbStrConv.ProperCase)
            Form47.OGRSOYAD.Text = Trim(UCase(Me.SoyadiTextBox.Text))
            Form47.Label58.Text = Format(Me.KayitTarihiDateTimePicker.Text, "Short date")
            Try
                Form47.PictureBox22.Image = Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", "FotoYok.jpg"))
            Catch ex As Exception
            End Try
            Try
                Form47.PictureBox22.Image = Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", Trim(Form5.BilgilerDataGridView.Rows.Item(5).Cells.Item(1).Value) + Trim(Me.OgrenciNoTextBox.Text) + ".bmp"))
            Catch ex As Exception
            End Try
            Form47.ShowDialog()
            Close() : Dispose()
        Else
            ' Plan lookup with the same row-count rules as the Enter-key path.
            Me.TaksitKalanBorclarTableAdapter.OgrNoyaGoreBul(Me.Database3DataSet.TaksitKalanBorclar, Trim(OgrenciNoTextBox.Text))
            If Me.TaksitKalanBorclarDataGridView.Rows.Count = 1 Then
                MsgBox("          " + StrConv(LCase(Trim(Me.AdiTextBox.Text)), VbStrConv.ProperCase) + " " + Trim(UCase(SoyadiTextBox.Text)) + " Adli Ogrencinizin Grup Derslerine Ait Bir Taksit Odeme Plani Bulunamadi. Lutfen Once 'Taksit Islemleri' Bolumunden 'Grup Dersleri Icin Taksit Plani Tanimlama' ya Girerek, Ogrenciniz Icin Bir Taksit Odeme Plani Tanimlayin.", MsgBoxStyle.OkOnly, "Taksit Odeme Plani Yapilmamis")
                Exit Sub
            End If
            If Me.TaksitKalanBorclarDataGridView.Rows.Count = 2 Then
                Form93.Label8.Text = Trim(Me.OgrenciNoTextBox.Text)
                Form93.Label9.Text = StrConv(LCase(Trim(Me.AdiTextBox.Text)), VbStrConv.ProperCase) + " " + Trim(UCase(Me.SoyadiTextBox.Text))
                Form93.Label10.Text = Trim(Me.SinifiTextBox.Text)
                Form93.Label11.Text = Trim(Me.TaksitKalanBorclarDataGridView.Rows.Item(0).Cells.Item(7).Value)
                Form93.Label12.Text = Trim(Me.TaksitKalanBorclarDataGridView.Rows.Item(0).Cells.Item(4).Value)
                Form93.Label13.Text = Trim(Me.TaksitKalanBorclarDataGridView.Rows.Item(0).Cells.Item(5).Value)
                Form93.Label14.Text = Trim(Me.TaksitKalanBorclarDataGridView.Rows.Item(0).Cells.Item(6).Value)
                Form93.OgrenciAd.Text = StrConv(LCase(Trim(Me.AdiTextBox.Text)), VbStrConv.ProperCase)
                Form93.OgrenciSoyad.Text = Trim(UCase(Me.SoyadiTextBox.Text))
                Form93.Label42.Text = Format(Me.KayitTarihiDateTimePicker.Text, "Short date")
                Try
                    Form93.PictureBox22.Image = Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", "FotoYok.jpg"))
                Catch ex As Exception
                End Try
                Try
                    Form93.PictureBox22.Image = Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", Trim(Form5.BilgilerDataGridView.Rows.Item(5).Cells.Item(1).Value) + Trim(OgrenciNoTextBox.Text) + ".bmp"))
                Catch ex As Exception
                End Try
                Form93.ShowDialog()
                Close() : Dispose()
            End If
            If Me.TaksitKalanBorclarDataGridView.Rows.Count > 2 Then
                Me.DataGridView1.Rows.Clear()
                For i As Integer = 0 To Me.TaksitKalanBorclarDataGridView.Rows.Count - 2 Step +1
                    DataGridView1.Rows.Add(Trim(Me.TaksitKalanBorclarDataGridView.Rows.Item(i).Cells.Item(7).Value), Trim(Me.TaksitKalanBorclarDataGridView.Rows.Item(i).Cells.Item(4).Value), Trim(Me.TaksitKalanBorclarDataGridView.Rows.Item(i).Cells.Item(5).Value), Trim(Me.TaksitKalanBorclarDataGridView.Rows.Item(i).Cells.Item(6).Value))
                Next
                Me.Label2.Text = "          " + StrConv(LCase(Trim(Me.AdiTextBox.Text)), VbStrConv.ProperCase) + " " + Trim(UCase(Me.SoyadiTextBox.Text)) + " Adli Ogrencinize Ait, Birden Fazla Taksit Odeme Plani Vardir. Uzerinde Islem Yapmak Istediginiz Odeme Planini Asagidaki Listeden Bulup Uzerine Cift Tiklayin"
                Me.Panel2.Visible = True
                TextBox2.Select()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens Form93 for the plan chosen in the panel. It reads cells 0 to 3 of the current row,
    ''' which hold the plan table's columns 7, 4, 5 and 6 as copied earlier. The student fields
    ''' still come from the record selected in the main list.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub

        Form93.Label8.Text = Trim(Me.OgrenciNoTextBox.Text)
        Form93.Label9.Text = StrConv(LCase(Trim(Me.AdiTextBox.Text)), VbStrConv.ProperCase) + " " + Trim(UCase(Me.SoyadiTextBox.Text))
        Form93.Label10.Text = Trim(Me.SinifiTextBox.Text)
        Form93.Label11.Text = Trim(Me.DataGridView1.CurrentRow.Cells(0).Value)
        Form93.Label12.Text = Trim(Me.DataGridView1.CurrentRow.Cells(1).Value)
        Form93.Label13.Text = Trim(Me.DataGridView1.CurrentRow.Cells(2).Value)
        Form93.Label14.Text = Trim(Me.DataGridView1.CurrentRow.Cells(3).Value)
        Form93.OgrenciAd.Text = StrConv(LCase(Trim(Me.AdiTextBox.Text)), VbStrConv.ProperCase)
        Form93.OgrenciSoyad.Text = Trim(UCase(Me.SoyadiTextBox.Text))
        Form93.Label42.Text = Format(Me.KayitTarihiDateTimePicker.Text, "Short date")
        ' Same default-then-specific picture loading as the other Form93 paths.
        Try
            Form93.PictureBox22.Image = Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", "FotoYok.jpg"))
        Catch ex As Exception
        End Try
        Try
            Form93.PictureBox22.Image = Image.FromFile(IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, "Fotograflar", Trim(Form5.BilgilerDataGridView.Rows.Item(5).Cells.Item(1).Value) + Trim(Me.OgrenciNoTextBox.Text) + ".bmp"))
        Catch ex As Exception
        End Try
        Form93.ShowDialog()
        Close() : Dispose()

    End Sub
    ''' <summary>
    ''' Sorts numerically when both values convert to Decimal. For example, "10" against "9" gives
    ''' 1, so 9 sorts first, while a text comparison would put "10" first. If the first value is not
    ''' numeric, or converting the second one throws, Handled stays False and the grid's default
    ''' comparison is used.
    ''' </summary>
    Private Sub DataGridView1_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare
        If Not (IsNumeric(e.CellValue1)) Then Exit Sub
        Try
            Dim decSayi1 As Decimal
            decSayi1 = CDec(e.CellValue1)
            Dim decSayi2 As Decimal
            decSayi2 = CDec(e.CellValue2)
            If decSayi1 = decSayi2 Then
                e.SortResult = 0
            ElseIf decSayi2 > decSayi1 Then
                ' A result of −1 places CellValue1 first in ascending order.
                e.SortResult = -1
            Else
                e.SortResult = 1
            End If
            e.Handled = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Hides the plan panel without choosing a plan, leaving the lookup form open.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Me.Panel2.Visible = False
    End Sub
End Class
