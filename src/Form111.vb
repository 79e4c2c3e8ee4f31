''' <summary>
''' A window for adding a user account. On load it lays out its own title bar, close button and
''' footer from the current form size. Dragging any of the three title pieces moves the form: the
''' MouseDown handlers store the cursor's offset from the form in X and Y, and the MouseMove
''' handlers read it back. Clicking Label7 checks the name, the name's uniqueness and the password
''' pair in turn. If all checks pass, it inserts the user through KullanicilarTableAdapter, calls
''' Form110.KullaniciDoldur and closes the window.
''' </summary>
Public Class Form111

    Public GeciciMi As Boolean

    Dim NewPoint As New Point
    ''' <summary>
    ''' X and Y hold the cursor-to-form offset captured at the last title-bar mouse down; every
    ''' MouseMove handler subtracts them from the cursor position.
    ''' </summary>
    Dim X As Integer
    Dim Y As Integer

    ''' <summary>
    ''' Places the pieces from Me.Width. For example, a width of 600 gives Baslik_Orta a width of
    ''' 455 and puts Baslik_Sag at left 497 and Kapat at left 560. It always returns 1, which Load
    ''' ignores.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145

        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        ' Reparenting makes Zaman's Top and Left relative to Alt_Sol, not the form. Its text is
        ' today's date in the current culture's long format.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' Keeps the footer 25 pixels above the form's bottom edge, so Giydir must run again if the
        ' height changes.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return 1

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
    Private Sub Baslik_Sol_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Offset example: with the cursor at (500,300) and the form at (400,250), X=100 and Y=50.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only a held left button moves the form. Continuing the example, a cursor at (520,310)
        ' puts the form at (420,260).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Orta_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Orta_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub
    Private Sub Baslik_Sag_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sag_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Form111_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        ' Selecting the name box at start raises its GotFocus handler, so it opens highlighted
        ' with its labels shown.
        TextBox26.Select()
    End Sub

    Private Sub Form111_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested gray rectangles make a two-pixel frame. Sizes are reduced by 1 and 3 because
        ' DrawRectangle covers width+1 pixels.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label7_MouseEnter(sender As System.Object, e As System.EventArgs) Handles Label7.MouseEnter
        ' Label7 serves as the save button, and these two handlers give it a hover colour.
        Label7.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label7_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Each text box turns pale goldenrod and shows its two labels only while it has focus.
    ''' LostFocus undoes both.
    ''' </summary>
    Private Sub TextBox1_GotFocus(sender As System.Object, e As System.EventArgs) Handles TextBox1.GotFocus
        TextBox1.BackColor = Color.PaleGoldenrod
        Label3.Visible = True
        Label5.Visible = True
    End Sub
    Private Sub TextBox1_LostFocus(sender As System.Object, e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label3.Visible = False
        Label5.Visible = False
    End Sub

    Private Sub TextBox2_GotFocus(sender As System.Object, e As System.EventArgs) Handles TextBox2.GotFocus
        TextBox2.BackColor = Color.PaleGoldenrod
        Label4.Visible = True
        Label6.Visible = True
    End Sub
    Private Sub TextBox2_LostFocus(sender As System.Object, e As System.EventArgs) Handles TextBox2.LostFocus
        TextBox2.BackColor = Color.White
        Label4.Visible = False
        Label6.Visible = False
    End Sub

    Private Sub TextBox26_GotFocus(sender As System.Object, e As System.EventArgs) Handles TextBox26.GotFocus
        TextBox26.BackColor = Color.PaleGoldenrod
        Label14.Visible = True
        Label13.Visible = True
    End Sub
    Private Sub TextBox26_LostFocus(sender As System.Object, e As System.EventArgs) Handles TextBox26.LostFocus
        TextBox26.BackColor = Color.White
        Label14.Visible = False
        Label13.Visible = False
    End Sub

    Private Sub Label7_Click(sender As System.Object, e As System.EventArgs) Handles Label7.Click
        ' Checks run in this order: empty name, name already present, empty password, passwords
        ' differ. The first failure shows a message, refocuses the relevant box and stops.
        If Len(Trim(TextBox26.Text)) = 0 Then
            MsgBox(Space(10) & "Kullanici Adi Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "Veri Eksik")
            TextBox26.Select()
        Else
            ' KullaniciBul fills Database2DataSet.Kullanicilar for the trimmed name. The duplicate
            ' test then reads KullanicilarDataGridView's row count, so it depends on that grid
            ' showing the table just filled.
            KullanicilarTableAdapter.KullaniciBul(Database2DataSet.Kullanicilar, Trim(TextBox26.Text))
            If KullanicilarDataGridView.Rows.Count > 0 Then
                MsgBox(Space(10) & "'" & Trim(TextBox26.Text) & "' Adli Bir Kullanici Sistemde Zaten Kayitlidir. Lutfen Baska Bir Kullanici Adi Belirleyiniz.", MsgBoxStyle.OkOnly, "Kullanici Daha Onceden Kayitlanmis")
                TextBox26.Select()
            Else
                If Len(Trim(TextBox1.Text)) = 0 Then
                    MsgBox(Space(10) & "Kullanicinin Programa Giris Icin Kullanacagi Sifreyi Yazmamissiniz. Lutfen Kullaniciniza Bir Sifre Belirleyin.", MsgBoxStyle.OkOnly, "Sifre Belirtilmemis")
                    TextBox1.Select()
                Else
                    ' Both passwords are compared after trimming, so surrounding spaces are
                    ' ignored. An empty confirmation box fails here as a mismatch.
                    If Trim(TextBox1.Text) <> Trim(TextBox2.Text) Then
                        MsgBox(Space(10) & "Girdiginiz Sifreler Birbirinden Farkli. Lutfen Her Iki Sifre Kutusuna da Ayni Sifreyi Yaziniz.", MsgBoxStyle.OkOnly, "Sifreler Uyusmuyor")
                        TextBox1.Select()
                    Else
                        ' The stored row holds the trimmed name and the value Form28.SifreOzeti
                        ' returns for the trimmed password, not the raw text.
                        KullanicilarTableAdapter.Insert(Trim(TextBox26.Text), Form28.SifreOzeti(Trim(TextBox1.Text)))
                        Form110.KullaniciDoldur()
                        MsgBox(Space(10) & "'" & Trim(TextBox26.Text) & "' Adli Kullanici Basariyla Olusturulmustur. 'Kayitli Kullanicilar' Listesinden Kullanicinizi Secip, Yetkilendirme Islemlerine Baslayabilirsiniz.", MsgBoxStyle.OkOnly, "Kullanici Olusturma Basarili")
                        ' Close then Dispose releases the form after a successful insert, the same
                        ' way the Kapat button does.
                        Close() : Me.Dispose()
                    End If
                End If
            End If
        End If

    End Sub

End Class
