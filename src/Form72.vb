''' <summary>
''' Offers a choice between two teacher payment rules, described in its messages, saves it through
''' the table adapter and then hands control to Form28. Load fills the dataset, disposes Form28,
''' lays out the title bar with Giydir and selects the first option, while the radio button handler
''' swaps which explanatory labels are visible. The three title-bar pieces share the X and Y offset
''' fields, so dragging any of them moves the window. Label6 confirms and saves the choice, Label7
''' shows a worked help example, and the close button ends the whole application.
''' </summary>
Public Class Form72

    Public GeciciMi As Boolean

    ''' <summary>
    ''' Positions the title pieces from the current form size, so it must run after the form has its
    ''' final Width and Height. For a 600-wide form, Baslik_Orta gets width 455, Baslik_Sag starts
    ''' at 497 and Kapat at 560. It returns 1, which Load ignores.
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
        ' After reparenting, Top and Left count from Alt_Sol's corner, not the form's.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' Keeps the 25-pixel footer strip attached to the bottom edge.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        End
    End Sub

    Private NewPoint As New System.Drawing.Point
    Private X As Integer
    Private Y As Integer

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Records the cursor's offset from the form's top-left corner. MouseMove subtracts this
        ' offset so the form does not jump to the cursor.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Moves only while the left button is held. Example: form at (100,50), press at (130,60)
        ' gives an offset of (30,10), so a cursor at (200,90) puts the form at (170,80).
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

    Private Sub Form72_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)

        ' Form28 is shown again after saving through its default instance, which VB recreates once
        ' the old one is disposed.
        Form28.Dispose()

        Call Giydir()
        Me.Icon = My.Resources.MLogo
        ' The labels are also set directly below, because this assignment raises CheckedChanged
        ' only if the value actually changes.
        Me.RadioButton1.Checked = True
        Me.Label2.Visible = True
        Me.Label22.Visible = True
        Me.Label3.Visible = False
        Me.Label4.Visible = False

        Me.Label5.Parent = Me.PictureBox30
        Me.Label5.Left = 0
        Me.Label5.Top = 0
    End Sub
    Private Sub Form72_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Draws two nested gray outlines for a 2-pixel border. The sizes are reduced by 1 and 3
        ' because DrawRectangle includes its right and bottom edges.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseEnter
        ' Hover highlight that lets the label act as a button. MouseLeave restores the light gray.
        Label6.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseLeave
        Label6.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseEnter
        Label7.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.MouseLeave
        Label7.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' This handler runs both when RadioButton1 becomes checked and when it is cleared, so the
        ' single If/Else covers both states.
        If Me.RadioButton1.Checked = True Then
            Me.Label2.Visible = True
            Me.Label22.Visible = True
            Me.Label3.Visible = False
            Me.Label4.Visible = False
        Else
            Me.Label2.Visible = False
            Me.Label22.Visible = False
            Me.Label3.Visible = True
            Me.Label4.Visible = True
        End If
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        ' Each selected option gets its own confirmation text. Cancel leaves without saving
        ' anything.
        If Me.RadioButton1.Checked = True Then
            If MsgBox("          1. SECENEK  (Öğretmene gireceği her ders için, derse katılan öğrenci sayısınca ders ücreti öde) Secenegini Sectiniz. Program Sectiginiz Mantikla Calisacak Sekilde Kurulacaktir. (BU SECIM DAHA SONRA DEGISTIRILEMEZ). Devam Edip Bu Secenegi Kaydetmek Istediginizden Emin Misiniz?", MsgBoxStyle.OkCancel, "Kayit Onayi") = MsgBoxResult.Cancel Then
                Exit Sub
            End If
        End If

        If Me.RadioButton2.Checked = True Then
            If MsgBox("          2. SECENEK (Öğretmene gireceği her ders için, 1 ders ücreti öde) Secenegini Sectiniz. Program Sectiginiz Mantikla Calisacak Sekilde Kurulacaktir. (BU SECIM DAHA SONRA DEGISTIRILEMEZ). Devam Edip Bu Secenegi Kaydetmek Istediginizden Emin Misiniz?", MsgBoxStyle.OkCancel, "Kayit Onayi") = MsgBoxResult.Cancel Then
                Exit Sub
            End If
        End If


        ' Any state other than RadioButton1 checked takes the Else branch and stores "Muh2".
        If Me.RadioButton1.Checked = True Then
            Me.BilgilerTableAdapter.BilgiGuncelleme("Muh1", 8)
        Else
            Me.BilgilerTableAdapter.BilgiGuncelleme("Muh2", 8)
        End If
        ' Refills the table so the dataset matches the row just updated.
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        MsgBox("          Seceneginiz Basariyla Kaydedildi.", MsgBoxStyle.OkOnly, "Kayit Basarili")
        Form28.Show()
        ' Closes and then disposes this form after Form28 is already shown, so that form takes
        ' over.
        Close() : Me.Dispose()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        ' Chr(13) inserts the line breaks between the paragraphs of the worked example.
        MsgBox("          Bu secenekleri, bir hataya mahal vermemek icin, bir ornek uzerinde aciklayalim;" & Chr(13) & Chr(13) &
               "          Ogretmen kaydi esnasinda bir ogretmen, verdigi 1-1 ders basina kurumdan 100 ₺ alacak ve bu ogretmenden ders alacak olan her ogrenci de, aldigi 1-1 ders icin ders basina kuruma 120 ₺ odeyecek sekilde kaydedilmis olsun. Bu ogretmene daha onceden yazilmis bir 1-1 ders olsun. Baska bir ogrenci de ayni derse katilmak istesin. Biz de ogrenciyi bu 1-1 derse ekleyelim. Ogretmenimiz artik 2 ogrenciyle beraber calisacak." & Chr(13) & Chr(13) &
               "          Eger 1. SECENEK  (Öğretmene gireceği her 1-1 ders için, derse katılan öğrenci sayısınca ders ücreti öde) secili ise: Her ogrenci kuruma 120 şer lira öder ve kurum da ögretmene her ogrenci icin ayri ayri 100 ₺ yani 200 ₺ öder." & Chr(13) & Chr(13) &
               "          Eger 2. SECENEK (Ögretmene girecegi her 1-1 ders için, 1 ders ücreti öde) secili ise: Her ogrenci kuruma 120 şer lira öder ve kurum da ögretmene ders icin 100 ₺ öder.", MsgBoxStyle.OkOnly, "YARDIM")
    End Sub
End Class
