' Defines a form with custom title and bottom bars. Giydir positions those pieces against the
' form's current size and is called from Load. Dragging any of the three title pieces moves the
' form through one shared mouse offset. Paint draws a double gray frame. Two hover-highlighted
' labels each open another form modally, and this form closes and disposes itself once that dialog
' returns.
Imports System.Math
Public Class Form101
    ''' <summary>
    ''' Places the title pieces, close button and bottom bar from Me.Width and Me.Height, and always
    ''' returns 1. For example, a form 600 wide gives Baslik_Orta a width of 455, Baslik_Sag a Left
    ''' of 497 and Kapat a Left of 560.
    ''' </summary>
    Public Function Giydir()
        'Baslik
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        'Alt Cubuk
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        ' The date is read once here, so the text does not change while the form stays open.
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3 ' Parent'i baslik_orta yapinca orijinina gidiyor, L-T=3 olarak iade ediyorum
        Basligimiz.Top = 3
        ' Keeps the bottom bar 25 pixels above the form's lower edge.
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
#Region "Form Kontrolleri"
    ''' <summary>
    ''' X and Y are shared by all three title pieces, so a drag that starts on one piece and moves
    ''' over another still uses the same offset.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X, Y As Integer
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Stores the cursor's offset from the form's top-left corner in screen coordinates. A form
        ' at (100,50) clicked at (130,60) gives X=30 and Y=10.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Subtracting the stored offset keeps the grab point under the cursor. With the cursor
            ' at (200,90) and an offset of (30,10), the form moves to (170,80).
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
#End Region
    Private Sub Form101_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        ' Fills the teacher and group tables before Label5_Click counts rows in the teacher and
        ' group grids.
        Me.OgretmenlerTableAdapter.Fill(Me.Database3DataSet.Ogretmenler)
        Me.GruplarTableAdapter.Fill(Me.Database3DataSet.Gruplar)
        'Kurs Duzenleme Yazisinin Atilmasi
        Label18.Parent = PictureBox12
        Label18.Left = 0
        Label18.Top = 0
    End Sub
    Private Sub Form101_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' The width and height are reduced because DrawRectangle draws one pixel past them. The
        ' second call draws a second frame one pixel further in.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        ' The highlight lasts until MouseLeave restores the light gray background.
        Label3.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label3.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' ShowDialog blocks, so this form closes only after Form1 closes.
        Form1.ShowDialog()
        Close() : Me.Dispose()
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        ' The checks are independent, so both messages can appear when both grids are empty.
        If GruplarDataGridView.Rows.Count = 0 Then
            MsgBox("          Sisteme Hicbir Grup Kaydedilmemis. Grup Dersi Olusturmadan Once Lutfen Ana Menudeki 'Yeni Kayit' Bolumune Girip, Buradaki 'Grup Olusturma - Duzenleme' Sekmesinden Gruplarinizi Olusturun.", MsgBoxStyle.OkOnly, "Grup Bulunamadi")
        End If
        If OgretmenlerDataGridView.Rows.Count = 0 Then
            MsgBox("         Sisteme Hicbir Ogretmen Kaydedilmemis. Lutfen Once Ogretmenlerinizi Programa Kaydedin.", MsgBoxStyle.OkOnly, "Ogretmen Bulunamadi")
        End If
        If GruplarDataGridView.Rows.Count > 0 And OgretmenlerDataGridView.Rows.Count > 0 Then
            Form102.ShowDialog()
        End If
        ' Runs whether or not Form102 was shown, so a failed check still closes this form.
        Close() : Me.Dispose()
    End Sub
End Class
