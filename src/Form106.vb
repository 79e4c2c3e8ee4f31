''' <summary>
''' Dialog that takes a group name and either creates a new group or renames an existing one,
''' depending on the prompt text in Label219. On load, Giydir lays out the three title-strip pieces
''' and the footer. The pieces share the X/Y offsets, so the form can be dragged by any of them.
''' Clicking Label5 validates the name, writes it through Form105's table adapters and closes the
''' form; Label1 closes without saving.
''' </summary>
Public Class Form106
    Public GeciciMi As Boolean
    ''' <summary>
    ''' X and Y are the cursor's offset from the form's top-left corner, taken at mouse-down. For
    ''' example, a form at (100,50) pressed at screen point (130,60) gives X=30, Y=10; moving the
    ''' cursor to (230,160) then places the form at (200,150).
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer
    ''' <summary>
    ''' Always returns 1. The middle piece spans the form width minus 145, and the right piece
    ''' starts where the middle one ends: a 400-pixel form gives a middle width of 255 and a right
    ''' piece at 297.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        ' Relies on Baslik_Orta.Width having just been set above; swapping these lines would place
        ' the right piece from the old width.
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        ' After reparenting, Zaman's Top and Left are relative to Alt_Sol, not the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' Places the footer 25 pixels above the form's bottom edge, using the height at the time
        ' Giydir runs.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only a left-button drag moves the form; the stored offset keeps the grab point under the
        ' cursor.
        If e.Button = Windows.Forms.MouseButtons.Left Then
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
    Private Sub Form106_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Layout runs once here, so it uses the form's size at load time.
        Giydir()
        Me.Icon = My.Resources.MLogo
    End Sub
    Private Sub Form106_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Draws two nested one-pixel gray outlines, the inner one inset by one pixel. This gives a
        ' two-pixel frame whose right and bottom edges stay inside the form.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Label1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter
        ' Hover highlight; MouseLeave restores the light gray background.
        Label1.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Label1.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub TextBox26_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.GotFocus
        TextBox26.BackColor = Color.PaleGoldenrod
        ' Label13 and Label14 show only while the name box has focus.
        Label13.Visible = True
        Label14.Visible = True
    End Sub
    Private Sub TextBox26_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.LostFocus
        TextBox26.BackColor = Color.White
        Label13.Visible = False
        Label14.Visible = False
    End Sub
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        ' A name made only of spaces counts as empty. Focus returns to the box, nothing is saved
        ' and the form stays open.
        If Len(Trim(TextBox26.Text)) = 0 Then
            MsgBox("          Grubun Adi Bilgisi Bos Birakilamaz.", , "Veri Eksik")
            TextBox26.Select()
            Exit Sub
        End If

        ' The two checks are independent. If Label219 matches neither text, nothing is written,
        ' but the form still closes below.
        If Trim(Label219.Text) = "Grubun Adini Yaziniz" Then
            Dim Kimlik As String
            ' The parts are zero-padded, so the id always has the same length of 14 digits.
            Kimlik = DateTime.Now.ToString("yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)
            ' The new group is stored with the trimmed name and the time-based id.
            Form105.GruplarTableAdapter.Insert(Trim(TextBox26.Text), Trim(Kimlik))
            MsgBox("          " & Trim(TextBox26.Text) & " Adli Grubunuz Basariyla Olusturulmustur. Simdi, Listeden Bu Olusturmus Oldugunuz Grubu Secerek, Gruba Ogrenciler Ekleyebilirsiniz", , "Grup Olusturma Basarili")
        End If

        If Trim(Label219.Text) = "Grubun Yeni Adini Yaziniz" Then
            ' Each adapter call takes the new name first and the old name, read from
            ' Form105.Label218, second. Gruplar is updated last.
            Form105.GrupAtamaTableAdapter.GrupAdiGuncelle(Trim(TextBox26.Text), Trim(Form105.Label218.Text))
            Form105.GrupDersTableAdapter.GrupAdiGuncelle(Trim(TextBox26.Text), Trim(Form105.Label218.Text))
            Form105.GrupDersOgretmenTableAdapter.GrupAdiGuncelle(Trim(TextBox26.Text), Trim(Form105.Label218.Text))
            Form105.GruplarTableAdapter.GrupAdiGuncelle(Trim(TextBox26.Text), Trim(Form105.Label218.Text))
            MsgBox("          Grup Adiniz Basariyla Degistirilmistir.", , "Grup Adi Degisikligi Basarili")
        End If
        ' Runs after either branch, and after neither, once the name check has passed.
        Close() : Me.Dispose()
    End Sub
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Closes without saving anything.
        Close() : Me.Dispose()
    End Sub
End Class
