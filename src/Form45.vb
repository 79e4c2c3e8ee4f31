''' <summary>
''' Shows a small window of clickable labels, and each label opens another form as a modal dialog.
''' On load, Giydir places the title pieces, the Kapat and Soru buttons and the bottom Alt_Sol strip
''' relative to the form's current size. Two table adapters then fill dataset tables, and four
''' labels are moved onto picture boxes. The three title pieces share the X, Y and NewPoint fields,
''' so pressing on any one of them and dragging with the left button moves the window. Most menu
''' labels first check the user name held by Form5; for any other name they call Form5.YetkiBul with
''' a number and refuse when Form5's grid comes back with no rows.
''' </summary>
Public Class Form45
    Public GeciciMi As Boolean

    ''' <summary>
    ''' Computes positions from Me.Width and Me.Height, so it must run after the form has its final
    ''' size; Load calls it first and ignores the returned 1.
    ''' </summary>
    Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle piece stretches with the form and the right piece follows it; for a 600-pixel
        ' form, Baslik_Orta is 455 wide and Baslik_Sag starts at 497.
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2
        Kapat.Top = 6
        ' Both buttons are anchored to the right edge by hand; at width 600, Kapat sits at 560 and
        ' Soru at 543.
        Kapat.Left = Me.Width - 40
        Soru.Top = 6
        Soru.Left = Me.Width - 57

        ' Once Alt_Sol is the parent, Zaman's Top and Left are measured inside Alt_Sol rather than
        ' the form. The long date text follows the current culture.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        ' Reparenting onto Baslik_Orta draws the caption over that piece, at 3,3 inside it.
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' Keeps the bottom strip 25 pixels above the lower edge, so a 400-pixel-high form puts it
        ' at 375.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function

    ''' <summary>
    ''' Hover feedback: entering shows the active image and the matching MouseLeave handler restores
    ''' the passive one.
    ''' </summary>
    Private Sub Kapat_MouseEnter(sender As Object, e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Soru_MouseEnter(sender As Object, e As System.EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.PencereButonSoruAktif2
    End Sub

    Private Sub Soru_MouseLeave(sender As Object, e As System.EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.PencereButonSoruPasif
    End Sub

    Private Sub Kapat_MouseLeave(sender As Object, e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(sender As Object, e As System.EventArgs) Handles Kapat.Click
        ' Close runs the closing events first, and Dispose then releases the form and its
        ' controls.
        Close() : Dispose()
    End Sub

    Private Sub Soru_Click(sender As Object, e As System.EventArgs) Handles Soru.Click
        Dim Link As String = "https://yardim.example/yardim-videolari/muhasebe-islemleri"

        ' Process.Start hands the address to the system's default handler. Any exception is caught
        ' and dropped, so a failed launch shows nothing to the user.
        Try
            Process.Start(Link)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Drag state shared by all three title pieces: X and Y hold the cursor's offset from the
    ''' form's top-left corner in screen coordinates, set on MouseDown and read on MouseMove.
    ''' </summary>
    Dim NewPoint As New Point
    Dim X As Integer
    Dim Y As Integer

    Private Sub Baslik_Sol_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Example: with the form at (100,50) and a press at (130,60), X becomes 30 and Y becomes
        ' 10.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles _
        Baslik_Sol.MouseMove
        ' Moves with no button or another button pressed are ignored, so the window only follows a
        ' left-button drag.
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        NewPoint = MousePosition
        NewPoint.X -= X
        NewPoint.Y -= Y
        ' Continuing the example, a cursor at (200,90) puts the form at (170,80), which keeps the
        ' grab point under the cursor.
        Me.Location = NewPoint
    End Sub

    ''' <summary>
    ''' Same offset capture as Baslik_Sol, so dragging can start from any part of the title.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles _
        Baslik_Orta.MouseMove
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        NewPoint = MousePosition
        NewPoint.X -= X
        NewPoint.Y -= Y
        Me.Location = NewPoint
    End Sub

    Private Sub Baslik_Sag_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    ''' <summary>
    ''' Identical to the other two move handlers. A change to drag behaviour has to be made in all
    ''' three.
    ''' </summary>
    Private Sub Baslik_Sag_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles _
        Baslik_Sag.MouseMove
        If e.Button <> Windows.Forms.MouseButtons.Left Then Exit Sub
        NewPoint = MousePosition
        NewPoint.X -= X
        NewPoint.Y -= Y
        Me.Location = NewPoint
    End Sub

    Private Sub Form45_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Giydir runs before the data loads, so the layout is in place even if filling the tables
        ' is slow.
        Giydir()
        Me.Icon = My.Resources.MLogo
        ' Fills the Bilgiler table of Database2DataSet through its adapter, replacing the
        ' in-memory rows with what the query returns.
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        ' Loads BilgiSon through the adapter's BilgiBul query, passing 4 as its argument.
        Me.BilgiSonTableAdapter.BilgiBul(Me.Database2DataSet.BilgiSon, 4)
        ' Each label becomes a child of a picture box at its 0,0 corner, so the label draws on top
        ' of that image instead of behind it.
        Label18.Parent = PictureBox18
        Label18.Left = 0
        Label18.Top = 0
        Label14.Parent = PictureBox22
        Label14.Left = 0
        Label14.Top = 0
        Label1.Parent = PictureBox26
        Label1.Left = 0
        Label1.Top = 0
        Label2.Parent = PictureBox30
        Label2.Left = 0
        Label2.Top = 0
    End Sub

    Private Sub Form45_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' DrawRectangle covers width plus one pixels, so Width - 1 keeps the outer line inside the
        ' form. The second call, inset by one, makes the border two pixels thick.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label3_MouseEnter(sender As Object, e As System.EventArgs) Handles Label3.MouseEnter
        ' Label3 through Label13 all use this pair of colours: light blue while hovered and light
        ' grey otherwise. Changing the look means editing every pair.
        Label3.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label3_MouseLeave(sender As Object, e As System.EventArgs) Handles Label3.MouseLeave
        Label3.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label4_MouseEnter(sender As Object, e As System.EventArgs) Handles Label4.MouseEnter
        Label4.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label4_MouseLeave(sender As Object, e As System.EventArgs) Handles Label4.MouseLeave
        Label4.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label5_MouseEnter(sender As Object, e As System.EventArgs) Handles Label5.MouseEnter
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label5_MouseLeave(sender As Object, e As System.EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label6_MouseEnter(sender As Object, e As System.EventArgs) Handles Label6.MouseEnter
        Label6.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label6_MouseLeave(sender As Object, e As System.EventArgs) Handles Label6.MouseLeave
        Label6.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label7_MouseEnter(sender As Object, e As System.EventArgs) Handles Label7.MouseEnter
        Label7.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label7_MouseLeave(sender As Object, e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label8_MouseEnter(sender As Object, e As System.EventArgs) Handles Label8.MouseEnter
        Label8.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label8_MouseLeave(sender As Object, e As System.EventArgs) Handles Label8.MouseLeave
        Label8.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label9_MouseEnter(sender As Object, e As System.EventArgs) Handles Label9.MouseEnter
        Label9.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label9_MouseLeave(sender As Object, e As System.EventArgs) Handles Label9.MouseLeave
        Label9.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label10_MouseEnter(sender As Object, e As System.EventArgs) Handles Label10.MouseEnter
        Label10.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label10_MouseLeave(sender As Object, e As System.EventArgs) Handles Label10.MouseLeave
        Label10.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label11_MouseEnter(sender As Object, e As System.EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label11_MouseLeave(sender As Object, e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label12_MouseEnter(sender As Object, e As System.EventArgs) Handles Label12.MouseEnter
        Label12.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label12_MouseLeave(sender As Object, e As System.EventArgs) Handles Label12.MouseLeave
        Label12.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label13_MouseEnter(sender As Object, e As System.EventArgs) Handles Label13.MouseEnter
        Label13.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label13_MouseLeave(sender As Object, e As System.EventArgs) Handles Label13.MouseLeave
        Label13.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click
        ' No permission check here; the dialog opens for every user. The same holds for Label6,
        ' Label9 and Label10.
        Form46.ShowDialog()
    End Sub

    Private Sub Label5_Click(sender As System.Object, e As System.EventArgs) Handles Label5.Click
        ' Permission gate: a trimmed user name equal to "Yonetici" skips the lookup entirely. Any
        ' other user needs Form5.YetkiBul to leave at least one row in YetkilerDataGridView.
        If Trim(Form5.Kullanici) <> "Yonetici" Then

            ' The check depends on YetkiBul refilling the grid for the given number. Zero rows
            ' means denied, and the handler exits before the dialog opens.
            Form5.YetkiBul(27)

            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Borcu Olan Ogrencileri Inceleme Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If

        End If
        ' ShowDialog blocks this handler until the user closes Form50.
        Form50.ShowDialog()
    End Sub

    Private Sub Label6_Click(sender As System.Object, e As System.EventArgs) Handles Label6.Click
        Form49.ShowDialog()
    End Sub

    Private Sub Label7_Click(sender As System.Object, e As System.EventArgs) Handles Label7.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then

            ' Same gate as Label5 with its own number and message; only the number, the text and
            ' the target form differ between gated labels.
            Form5.YetkiBul(28)

            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Alacagi Olan Ogretmenleri Inceleme Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If

        End If
        Form67.ShowDialog()
    End Sub

    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs) Handles Label8.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then

            Form5.YetkiBul(21)

            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Ogrenciye Taksit Plani Tanimlama Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If

        End If
        Form90.ShowDialog()
    End Sub

    Private Sub Label9_Click(sender As System.Object, e As System.EventArgs) Handles Label9.Click
        Form77.ShowDialog()
    End Sub

    Private Sub Label10_Click(sender As System.Object, e As System.EventArgs) Handles Label10.Click
        Form86.ShowDialog()
    End Sub

    Private Sub Label11_Click(sender As System.Object, e As System.EventArgs) Handles Label11.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then

            ' The message box shows the denial, and Exit Sub keeps Form65 from opening.
            Form5.YetkiBul(30)

            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Tahsil-Tediye Tablosunu Inceleme Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If

        End If
        Form65.ShowDialog()
    End Sub

    Private Sub Label12_Click(sender As System.Object, e As System.EventArgs) Handles Label12.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then

            Form5.YetkiBul(29)

            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Kasa Defterini Inceleme Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If

        End If
        Form69.ShowDialog()
    End Sub

    Private Sub Label13_Click(sender As System.Object, e As System.EventArgs) Handles Label13.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then

            Form5.YetkiBul(25)

            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Senet Duzenleme Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If

        End If
        ' Label58 on Form66 is set before ShowDialog, so it already holds "1" when that form loads
        ' and runs.
        Form66.Label58.Text = "1"
        Form66.ShowDialog()
    End Sub

    Private Sub Label3_Click(sender As System.Object, e As System.EventArgs) Handles Label3.Click
        ' Label3 follows the same name-then-YetkiBul gate, using 40 as the number before it opens
        ' Form114.
        If Trim(Form5.Kullanici) <> "Yonetici" Then

            Form5.YetkiBul(40)

            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Taksit Bazinda Ciro Inceleme Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If

        End If

        Form114.ShowDialog()

    End Sub

End Class
