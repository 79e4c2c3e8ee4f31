Partial Public Class Form97
    Inherits System.Windows.Forms.Form

    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents OgretmenlerTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.OgretmenlerTableAdapter
    Friend WithEvents Database2DataSet As WindowsApplication1.Database2DataSet
    Friend WithEvents BilgilerTableAdapter As WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter
    Friend WithEvents BransiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SoyadiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OgretmenKoduTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Database1DataSet As WindowsApplication1.Database1DataSet
    Friend WithEvents IslemGecmisiOgretmenYeniTableAdapter As WindowsApplication1.Database1DataSetTableAdapters.IslemGecmisiOgretmenYeniTableAdapter
    Friend WithEvents IslemGecmisiOgretmenYeniDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BeklePanel As System.Windows.Forms.Panel
    Friend WithEvents BekleResmi As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel

    Dim NewPoint As Point
    Dim X As Integer
    Dim Y As Integer

    Dim Listelenen As Char
    ''' <summary>
    ''' Lays out the custom title bar and footer from the current form size. Call it again after any
    ''' resize. It always returns 1, and Load ignores the result.
    ''' </summary>
    Public Function Giydir() As Object
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle strip fills whatever the two end pieces leave. For example, a 600-wide form
        ' gets a 455-wide strip.
        Baslik_Orta.Width = Me.Width - 145


        ' Places the right piece flush after the middle strip. With the 600-wide example it lands
        ' at 42 + 455 = 497.
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        ' Reparenting makes the label's position relative to the footer picture, so it draws on
        ' top of the picture.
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
    Private Sub Kapat_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub


    ''' <summary>
    ''' Stores the cursor's offset from the form's top-left corner. The three title pieces share X
    ''' and Y, so a drag can start on any of them.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y

    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Subtracting the stored offset keeps the grab point under the cursor. Without it, the
            ' form's corner would jump to the pointer.
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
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
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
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
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Giydir must run first so the layout is in place before the form shows.
    ''' </summary>
    Private Sub Form97_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        BeklePanel.Visible = False
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Me.OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)
        Me.OgretmenlerDataGridView.Sort(OgretmenlerDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Descending)
        ' An empty Label10 means no teacher has been picked yet, and Label19_Click relies on that.
        Label10.Text = ""
        Label11.Text = ""
        Label12.Text = ""
        Label15.Text = ""
        ' Checking these buttons here raises their CheckedChanged handlers, so the history grid is
        ' already loaded by those queries when the form opens.
        RadioButton7.Checked = True
        RadioButton8.Checked = True
        IslemGecmisiOgretmenYeniDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        IslemGecmisiOgretmenYeniDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        OgretmenlerDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        OgretmenlerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        Label3.Parent = PictureBox16
        Label3.Left = 0
        Label3.Top = 0

        Label17.Parent = PictureBox23
        Label17.Left = 0
        Label17.Top = 0

        Label18.Parent = PictureBox12
        Label18.Left = 0
        Label18.Top = 0

    End Sub
    Private Sub Form97_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested gray outlines make a 2-pixel border for the borderless form. The -1 and -3
        ' keep each right and bottom edge inside the client area.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub OgretmenlerDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgretmenlerDataGridView.CellClick
        ' Guards against reading the detail boxes when the grid holds no teachers.
        If OgretmenlerDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If
        ' Label10 keeps the trimmed teacher code, which later serves as the history filter. Trim
        ' here so stray spaces don't break the match.
        Label10.Text = Trim(OgretmenKoduTextBox.Text)
        ' Example: "  mehmet ali " becomes "Mehmet Ali". The surname is fully upper-cased instead.
        Label11.Text = StrConv(LCase(Trim(AdiTextBox.Text)), VbStrConv.ProperCase)
        Label12.Text = Trim(UCase(SoyadiTextBox.Text))
        Label15.Text = StrConv(LCase(Trim(BransiTextBox.Text)), VbStrConv.ProperCase)
    End Sub

    Private Sub Label19_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.MouseEnter
        ' The hover color is reset on leave to the same gray used for alternating grid rows.
        Label19.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label19_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.MouseLeave
        Label19.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label20_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.MouseEnter
        Label20.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label20_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.MouseLeave
        Label20.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Every category change reloads the grid with this fixed string in place of a teacher
        ' code. The grid only shows the chosen filter after Label19 is clicked. CheckedChanged
        ' fires for both the button losing the check and the one gaining it, so one switch runs
        ' this query twice.
        IslemGecmisiOgretmenYeniTableAdapter.OgretmeneGoreFiltre(Database1DataSet.IslemGecmisiOgretmenYeni, "GecersizNoBosKalsinDiye")
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        IslemGecmisiOgretmenYeniTableAdapter.OgretmeneGoreFiltre(Database1DataSet.IslemGecmisiOgretmenYeni, "GecersizNoBosKalsinDiye")
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        IslemGecmisiOgretmenYeniTableAdapter.OgretmeneGoreFiltre(Database1DataSet.IslemGecmisiOgretmenYeni, "GecersizNoBosKalsinDiye")
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        IslemGecmisiOgretmenYeniTableAdapter.OgretmeneGoreFiltre(Database1DataSet.IslemGecmisiOgretmenYeni, "GecersizNoBosKalsinDiye")
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        IslemGecmisiOgretmenYeniTableAdapter.OgretmeneGoreFiltre(Database1DataSet.IslemGecmisiOgretmenYeni, "GecersizNoBosKalsinDiye")
    End Sub

    Private Sub IslemGecmisiOgretmenYeniDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles IslemGecmisiOgretmenYeniDataGridView.CellDoubleClick
        ' Prevents reading CurrentRow on an empty grid.
        If IslemGecmisiOgretmenYeniDataGridView.Rows.Count = 0 OrElse e.RowIndex < 0 Then
            Exit Sub
        End If
        ' Cells 3, 4 and 5 are read by position, so reordering the grid's columns changes what
        ' this box shows. Chr(13) puts each field on its own line.
        MsgBox("ISLEM TARIHI = " & IslemGecmisiOgretmenYeniDataGridView.CurrentRow.Cells(3).Value & Chr(13) & _
               "ISLEM SAATI = " & IslemGecmisiOgretmenYeniDataGridView.CurrentRow.Cells(4).Value & Chr(13) & _
               "ACIKLAMA = " & IslemGecmisiOgretmenYeniDataGridView.CurrentRow.Cells(5).Value, , "Islem Detaylari")
    End Sub


    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        ' Loads the grid with a fixed string rather than a teacher code, as the other category
        ' buttons do.
        IslemGecmisiOgretmenYeniTableAdapter.OgretmeneGoreFiltre(Database1DataSet.IslemGecmisiOgretmenYeni, "BosListe")
    End Sub

    ''' <summary>
    ''' Applies the current scope and category. RadioButton9 limits the list to the selected
    ''' teacher, and RadioButton8 ignores the teacher. Within each scope only one category button is
    ''' checked, so exactly one query runs.
    ''' </summary>
    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        If RadioButton9.Checked = True Then
            ' Stops the teacher-scoped query from running with an empty code.
            If Trim(Label10.Text) = "" Then
                MsgBox("          Hicbir Ogretmen Secilmemis. Lutfen Once Listeden, Islem Gecmisini Incelemek Istediginiz Ogretmeni Seciniz.", , "Ogretmen Secilmemis")
                Exit Sub
            End If

            ' Records which of the two scope branches produced the current list.
            Listelenen = "S"
            If RadioButton1.Checked = True Then
                ' The type strings must match the stored operation type text exactly, or the query
                ' returns nothing.
                IslemGecmisiOgretmenYeniTableAdapter.OgretmenveTureGoreFiltre(Database1DataSet.IslemGecmisiOgretmenYeni, Trim(Label10.Text), "Ders Olusturma")
            End If
            If RadioButton2.Checked = True Then
                IslemGecmisiOgretmenYeniTableAdapter.OgretmenveTureGoreFiltre(Database1DataSet.IslemGecmisiOgretmenYeni, Trim(Label10.Text), "Guncelleme")
            End If
            If RadioButton3.Checked = True Then
                IslemGecmisiOgretmenYeniTableAdapter.OgretmenveTureGoreFiltre(Database1DataSet.IslemGecmisiOgretmenYeni, Trim(Label10.Text), "Silme")
            End If
            If RadioButton4.Checked = True Then
                IslemGecmisiOgretmenYeniTableAdapter.OgretmenveTureGoreFiltre(Database1DataSet.IslemGecmisiOgretmenYeni, Trim(Label10.Text), "Ders Ucreti Odeme")
            End If
            ' RadioButton7 means every type, so only the teacher code filters here.
            If RadioButton7.Checked = True Then
                IslemGecmisiOgretmenYeniTableAdapter.OgretmeneGoreFiltre(Database1DataSet.IslemGecmisiOgretmenYeni, Trim(Label10.Text))
            End If
        End If

        If RadioButton8.Checked = True Then
            Listelenen = "T"
            If RadioButton1.Checked = True Then
                IslemGecmisiOgretmenYeniTableAdapter.TureGoreFiltre(Database1DataSet.IslemGecmisiOgretmenYeni, "Ders Olusturma")
            End If
            If RadioButton2.Checked = True Then
                IslemGecmisiOgretmenYeniTableAdapter.TureGoreFiltre(Database1DataSet.IslemGecmisiOgretmenYeni, "Guncelleme")
            End If
            If RadioButton3.Checked = True Then
                IslemGecmisiOgretmenYeniTableAdapter.TureGoreFiltre(Database1DataSet.IslemGecmisiOgretmenYeni, "Silme")
            End If
            If RadioButton4.Checked = True Then
                IslemGecmisiOgretmenYeniTableAdapter.TureGoreFiltre(Database1DataSet.IslemGecmisiOgretmenYeni, "Ders Ucreti Odeme")
            End If
            If RadioButton7.Checked = True Then
                ' With no teacher and no type restriction, the whole history table is loaded.
                IslemGecmisiOgretmenYeniTableAdapter.Fill(Database1DataSet.IslemGecmisiOgretmenYeni)
            End If
        End If

    End Sub

End Class
