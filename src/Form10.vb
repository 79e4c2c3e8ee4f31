''' <summary>
''' A menu window of reports that lays out and draws its own title bar, footer and double gray
''' frame, and can be dragged by any of the three title pieces. Each clickable label first checks
''' the current user's right through Form5 and then opens one report form modally. The check calls
''' Form5.YetkiBul with a permission number and then reads Form5.YetkilerDataGridView, so it relies
''' on that call order and on the rows left in Form5's grid. X and Y are shared between the
''' mouse-down and mouse-move handlers to keep the drag offset.
''' </summary>
Public Class Form10
    ''' <summary>
    ''' NewPoint is reused on every mouse move to build the new form location.
    ''' </summary>
    Dim NewPoint As New Point
    ''' <summary>
    ''' X and Y hold the pointer's offset from the form's top-left corner, taken on mouse-down and
    ''' subtracted on each move so the form keeps the same grip point.
    ''' </summary>
    Dim X, Y As Integer
    ''' <summary>
    ''' Lays out the drawn title bar and footer from the current form size.
    ''' </summary>
    Function Giydir()
        ' Positions come from Me.Width and Me.Height, and Load calls this only once, so a later
        ' size change would leave the pieces where they were. For example, a width of 600 gives a
        ' middle strip 455 wide starting at 42, the right piece at 497 and the close button at
        ' 560. The value 1 returned is ignored by Load.
        Baslik_Sol.Left = 2 : Baslik_Sol.Top = 2 : Baslik_Orta.Left = 42 : Baslik_Orta.Top = 2 : Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42 : Baslik_Sag.Top = 2
        Kapat.Top = 6 : Kapat.Left = Me.Width - 40
        ' Zaman is moved into the footer, and its text is set only here, so it shows the date on
        ' which the window was loaded.
        Zaman.Parent = Alt_Sol : Zaman.Top = 4 : Zaman.Left = 1 : Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3 : Basligimiz.Top = 3
        ' The footer sits 25 pixels above the bottom edge, which keeps it inside the 2-pixel frame
        ' drawn in Paint.
        Alt_Sol.Top = Me.Height - 25 : Alt_Sol.Left = 2
        Return 1
    End Function
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Dispose after Close releases this instance, so it cannot be shown again and a new one is
        ' needed.
        Close() : Dispose()
    End Sub
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown, Baslik_Orta.MouseDown, Baslik_Sag.MouseDown
        ' MousePosition and Location are both screen coordinates here. For example, a form at
        ' (100,50) clicked at (130,60) stores X=30 and Y=10.
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove, Baslik_Orta.MouseMove, Baslik_Sag.MouseMove
        ' Only a left-button drag moves the form. Continuing the example, moving the pointer to
        ' (230,160) places the form at (200,150).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X : NewPoint.Y -= Y : Location = NewPoint
        End If
    End Sub
    Private Sub Cerceve_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested outlines make a 2-pixel gray frame. DrawRectangle draws up to x plus width,
        ' so Width - 1 keeps the outer right and bottom edges inside the form.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Icon = My.Resources.MLogo
    End Sub
    ' Each report opens behind the permission that Form110 gives for it (9 to 14); the Yonetici user
    ' passes every check.
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        ' Trim lets a user name with trailing spaces still match Yonetici. The check treats an
        ' empty grid after YetkiBul as refused and any row at all as allowed.
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(9)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Veli Raporu Olusturma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi") : Exit Sub
        End If
        ' ShowDialog blocks this menu until the report form is closed.
        Form42.ShowDialog()
    End Sub
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(10)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Ders Dagilim Raporu Olusturma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi") : Exit Sub
        End If
        Form70.ShowDialog()
    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(11)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Kayit Inceleme Raporu Olusturma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi") : Exit Sub
        End If
        Form64.ShowDialog()
    End Sub
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(12)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Ogrenci Iletisim Bilgileri Raporu Olusturma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi") : Exit Sub
        End If
        Form117.ShowDialog()
    End Sub
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(13)
            ' Labels 4 to 8 all check permission 13, so a single grant opens all five
            ' student-based report forms.
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Ogrenci Bazli Raporlari Olusturma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi") : Exit Sub
        End If
        Form11.ShowDialog()
    End Sub
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(13)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Ogrenci Bazli Raporlari Olusturma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi") : Exit Sub
        End If
        Form21.ShowDialog()
    End Sub
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(13)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Ogrenci Bazli Raporlari Olusturma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi") : Exit Sub
        End If
        Form115.ShowDialog()
    End Sub
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(13)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Ogrenci Bazli Raporlari Olusturma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi") : Exit Sub
        End If
        Form83.ShowDialog()
    End Sub
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(13)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Ogrenci Bazli Raporlari Olusturma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi") : Exit Sub
        End If
        Form71.ShowDialog()
    End Sub
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            ' Labels 9 to 12 all check permission 14, so a single grant opens all four
            ' teacher-based report forms.
            Form5.YetkiBul(14)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Ogretmen Bazli Raporlari Olusturma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi") : Exit Sub
        End If
        Form12.ShowDialog()
    End Sub
    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(14)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Ogretmen Bazli Raporlari Olusturma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi") : Exit Sub
        End If
        Form19.ShowDialog()
    End Sub
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(14)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Ogretmen Bazli Raporlari Olusturma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi") : Exit Sub
        End If
        Form116.ShowDialog()
    End Sub
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(14)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then MsgBox("          Ogretmen Bazli Raporlari Olusturma Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi") : Exit Sub
        End If
        Form97.ShowDialog()
    End Sub
    Private Sub Label_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.MouseEnter, Label1.MouseEnter, Label2.MouseEnter, Label3.MouseEnter, Label4.MouseEnter, Label5.MouseEnter, Label6.MouseEnter, Label7.MouseEnter, Label8.MouseEnter, Label9.MouseEnter, Label10.MouseEnter, Label11.MouseEnter, Label12.MouseEnter
        ' Any of the thirteen labels gets the same light blue background while the pointer is over
        ' it, because the handler uses the label passed in sender.
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(227, Byte), Integer))
    End Sub
    Private Sub Label_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.MouseLeave, Label1.MouseLeave, Label2.MouseLeave, Label3.MouseLeave, Label4.MouseLeave, Label5.MouseLeave, Label6.MouseLeave, Label7.MouseLeave, Label8.MouseLeave, Label9.MouseLeave, Label10.MouseLeave, Label11.MouseLeave, Label12.MouseLeave
        ' Leaving sets a fixed gray of 242,242,242 rather than a remembered color, so all labels
        ' return to that one shade.
        CType(sender, Label).BackColor = Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub
End Class
