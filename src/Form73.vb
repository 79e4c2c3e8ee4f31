''' <summary>
''' Drives a borderless SMS menu window with hand-drawn chrome. On load it fills the Bilgiler table,
''' lays out the title bar, footer and labels in Giydir, and draws a two-pixel gray frame in Paint.
''' The three title-bar pieces share the X, Y offset and NewPoint, so pressing on any of them and
''' dragging moves the window. Each menu label highlights on hover. Clicking one runs a permission
''' check through Form5 before opening its dialog, or, for Label10, queries the provider for the
''' remaining credit and parses the reply with kontorbul.
''' </summary>
Public Class Form73
    ''' <summary>
    ''' Lays controls out from the current form size, so it must run after the form has its final
    ''' Width and Height. With Width 600 the middle bar is 455 wide, and the right piece starts at
    ''' 455 + 42 = 497, directly after the middle bar, which begins at 42. The function always
    ''' returns 1.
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
        Soru.Top = 6
        Soru.Left = Me.Width - 57

        ' Setting Parent makes Top and Left relative to Alt_Sol rather than to the form, and the
        ' same applies to Basligimiz inside Baslik_Orta.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' Keeps the footer 25 pixels above the bottom edge.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function
    ''' <summary>
    ''' The hover handlers swap the close and help images between active and passive states.
    ''' </summary>
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub
    Private Sub Soru_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.PencereButonSoruAktif2
    End Sub
    Private Sub Soru_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.PencereButonSoruPasif
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Dispose runs right after Close, so this instance cannot be shown again.
        Close() : Dispose()
    End Sub
    Private Sub Soru_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.Click
        ' Opens the address in the system's default handler. Any exception is caught and ignored,
        ' so a failure shows the user nothing.
        Dim url As String = "https://helpvideos.example/sms"
        Try
            Process.Start(url)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner, captured on MouseDown. All
    ''' three title pieces share them.
    ''' </summary>
    Private X, Y As Integer 'degisken olusturduk
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Location.X 'mouse un x konumundan formun x konumunu cikartiyoruz
        Y = MousePosition.Y - Location.Y 'mouse un y konumundan formun y konumunu cikartiyoruz
    End Sub
    Dim NewPoint As New Point

    ''' <summary>
    ''' Subtracting the stored offset keeps the grab point under the cursor. Form at (100,50) and
    ''' press at (130,60) give an offset of (30,10). Moving the cursor to (200,90) then places the
    ''' form at (170,80).
    ''' </summary>
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = MouseButtons.Left Then 'fareyle sol butona basili surukleyince formu hareket ettiriyoruz
            NewPoint = MousePosition 'newpoint degiskeni, mousanin konumunu saklayacak
            NewPoint.X -= X 've mutlak konum degeri(X) degiskeninden cikarilacak
            NewPoint.Y -= Y
            Location = NewPoint 'mouse suruklendiginde de newpoint e yeni konum degeri atanacak
        End If
    End Sub

    ''' <summary>
    ''' Same drag logic as Baslik_Sol, applied to the middle title piece.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same drag logic again, for the right title piece.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Location.X
        Y = MousePosition.Y - Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Location = NewPoint
        End If
    End Sub
    ''' <summary>
    ''' Walks the string one character at a time through its Asc code. Digits and ASCII letters pass
    ''' through, and a space becomes "+" when ArtiKullan is True, otherwise "%20". Any other
    ''' character becomes "%" plus a two-digit hex code: "a b!" gives "a%20b%21". A line feed (10)
    ''' gives Hex "A", and the "00" padding trimmed to 2 turns it into "%0A".
    ''' </summary>
    Public Function URLEncode(ByVal StringToEncode As String, Optional ByVal ArtiKullan As Boolean = False) As String
        Dim i As Integer
        Dim TempAns As String
        Dim CurChr As Integer
        ' The loop exits when i reaches Len. An empty input never enters it and returns Nothing.
        Do While i <> Len(StringToEncode)
            i = i + 1
            CurChr = Asc(Mid(StringToEncode, i, 1))
            Select Case CurChr
                Case 48 To 57, 65 To 90, 97 To 122
                    TempAns = TempAns & Mid(StringToEncode, i, 1)
                Case 32
                    If ArtiKullan Then
                        TempAns = TempAns & "+"
                    Else
                        TempAns = TempAns & "%" & Hex(32)
                    End If
                Case Else
                    TempAns = TempAns & "%" & Microsoft.VisualBasic.Right("00" & Hex(Asc(Mid(StringToEncode, i, 1))), 2)
            End Select
        Loop
        URLEncode = TempAns
    End Function
    ''' <summary>
    ''' Gathers every digit anywhere in the string, ignoring their positions, so "ab12c3" yields
    ''' "123" and then 123. A string with no digits yields Val("") = 0.
    ''' </summary>
    Public Function DizedekiSayiyiBul(ByVal GelenDize As String) As Integer
        Dim m_diziB As Char()
        Dim m_strSonuc As String
        Dim m_item As Char
        m_diziB = GelenDize.ToCharArray
        m_strSonuc = ""
        For Each m_item In m_diziB
            If Char.IsDigit(m_item) Then
                m_strSonuc &= m_item
            End If
        Next
        DizedekiSayiyiBul = Val(m_strSonuc)

    End Function
    ''' <summary>
    ''' The fill has to come before anything reads BilgilerDataGridView, because Label10_Click reads
    ''' fixed rows from it.
    ''' </summary>
    Private Sub Form73_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BilgilerTableAdapter.Fill(Database2DataSet.Bilgiler)
        Giydir()
        Icon = My.Resources.MLogo


        ' Each label is re-parented to a picture box and placed at (0,0), so its coordinates are
        ' now relative to that picture box.
        Label91.Parent = PictureBox35
        Label91.Left = 0
        Label91.Top = 0

        Label2.Parent = PictureBox18
        Label2.Left = 0
        Label2.Top = 0

        Label3.Parent = PictureBox22
        Label3.Left = 0
        Label3.Top = 0

        Label113.Parent = PictureBox26
        Label113.Left = 0
        Label113.Top = 0

    End Sub
    ''' <summary>
    ''' Two nested gray rectangles make a 2-pixel frame. DrawRectangle covers width+1 pixels, so
    ''' Width-1 keeps the outer line inside the form, and the inner one at offset 1 uses Width-3.
    ''' </summary>
    Private Sub Form73_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    ''' <summary>
    ''' The menu labels share one highlight color and one resting color. Each pair of handlers
    ''' toggles between them.
    ''' </summary>
    Private Sub Label4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        Label4.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label4.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        Label5.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
        Label5.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseEnter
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
    Private Sub Label8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseEnter
        Label8.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseLeave
        Label8.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.MouseEnter
        Label9.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.MouseLeave
        Label9.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.MouseEnter
        Label10.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.MouseLeave
        Label10.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        Label11.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Label11.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    ''' <summary>
    ''' Names other than the literal administrator name go through Form5.YetkiBul with a permission
    ''' number. An empty YetkilerDataGridView afterward means no permission, and the dialog is not
    ''' opened. Labels 4 to 7 check 32, Label8 checks 33 and Label9 checks 34.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(32)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then 'YETKI KISITLAMASI
                MsgBox("          Sms Gonderme Yetkiniz Yoktur.", vbOKOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form75.ShowDialog()
    End Sub

    Private Sub Label5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(32)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then 'YETKI KISITLAMASI
                MsgBox("          Sms Gonderme Yetkiniz Yoktur.", vbOKOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form25.ShowDialog()
    End Sub

    Private Sub Label6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(32)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then 'YETKI KISITLAMASI
                MsgBox("          Sms Gonderme Yetkiniz Yoktur.", vbOKOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form76.ShowDialog()
    End Sub

    Private Sub Label7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(32)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then 'YETKI KISITLAMASI
                MsgBox("          Sms Gonderme Yetkiniz Yoktur.", vbOKOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form88.ShowDialog()
    End Sub

    Private Sub Label8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(33)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then 'YETKI KISITLAMASI
                MsgBox("          Sms Ayarlarina Erisim Yetkiniz Yoktur.", vbOKOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form74.ShowDialog()
    End Sub

    Private Sub Label9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.Click
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(34)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then 'YETKI KISITLAMASI
                MsgBox("          Sms Gonderim Raporu Sorgulama Yetkiniz Yoktur.", vbOKOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        Form81.ShowDialog()
    End Sub

    ''' <summary>
    ''' Takes the text from fixed offset 10 up to the first comma. For "{""Credit"":120,x" the comma
    ''' is at 13, so Substring(10, 3) returns "120".
    ''' </summary>
    Public Function Kredi_Bul(ByVal Yazi As String)
        Dim index As Integer
        index = Yazi.IndexOf(",")
        Dim KrediYazi As String
        KrediYazi = Yazi.Substring(10, index - 10)
        Return KrediYazi
    End Function
    ''' <summary>
    ''' Skips the four letters of "Code" plus two more characters and takes three. In
    ''' "x""Code"":200}" the code starts 6 after the match, so this returns "200".
    ''' </summary>
    Public Function Kod_Bul(ByVal Yazi As String)
        Dim index As Integer
        index = Yazi.IndexOf("Code")
        Dim KodYazi As String
        KodYazi = Yazi.Substring(index + 6, 3)
        Return KodYazi
    End Function
    ''' <summary>
    ''' Exits early when no network is available. It then refreshes the table, because the user name
    ''' and key are read from rows 8 and 9, column 1, of the grid.
    ''' </summary>
    Private Sub Label10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.Click
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Kalan Kontorunuz Sorgulanamadi.", vbOKOnly, "Internet Baglantisi Yok")
            Exit Sub
        End If
        BilgilerTableAdapter.Fill(Database2DataSet.Bilgiler)

        Dim kadi As String = Trim(BilgilerDataGridView.Rows(8).Cells(1).Value)
        Dim sifre As String = Trim(BilgilerDataGridView.Rows(9).Cells(1).Value)

        ' These literal values mark credentials that were never entered, so the request is not
        ' sent.
        If kadi = "kadiilkgiris" And sifre = "sifreilkgiris" Then
            MsgBox("          Sms Servis Saglayiciniz Tarafindan Size Verilen Kullanici Adi, Sifre ve Gonderen Adi Bilgileriniz Programa Tanitilmamis. Lutfen Sms Servis Saglayici Ayarlari Bolumunden Bu Bilgileri Programa Kaydettikten Sonra Tekrar Deneyin.", vbOKOnly, "Kullanici Bilgileri Girilmemis")
            Exit Sub
        End If

        Dim MyHTTP As Object
        ' Passing False to Open makes the request synchronous, so the UI waits until the reply
        ' arrives. The body is JSON built by concatenating the name and key.
        MyHTTP = CreateObject("MSXML2.ServerXMLHTTP")
        MyHTTP.Open("POST", My.Settings.SmsSaglayiciAdresi & "/api/v1/user/information", False)
        MyHTTP.setRequestHeader("Content-Type", "application/json")
        MyHTTP.send("{""api_id"":""" & kadi & """,""api_key"":""" & sifre & """}")
        Dim gelencevab As String, con As String
        gelencevab = MyHTTP.ResponseText
        con = kontorbul(gelencevab)
        ' kontorbul returns "HATA" when the reply is too short. Any result longer than 9
        ' characters is also treated as a credential error rather than shown as credit.
        If con = "HATA" Or Len(con) > 9 Then
            MsgBox("          Sisteme Tanitmis Oldugunuz Kullanici Adi veya Sifre Bilginiz Hatalidir. Lutfen 'Sms Servis Saglayici Ayarlari' Bolumune Gidip, Dogru Kullanici Adi ve Sifre Bilgilerinizi Programa Kaydedin Yada Bilgilerinizi Kontrol Edip Daha Sonra Tekrar Deneyin.", vbOKOnly, "Hata Olustu")
        Else
            MsgBox("          KALAN KONTORUNUZ : " & con, vbOKOnly, "Kontor Bilgisi")
        End If
    End Sub
    ''' <summary>
    ''' Starts 8 characters after the first "credit", which skips the word plus two characters, and
    ''' stops before the reply's last two characters. A 30-character reply with "credit" at 12 gives
    ''' index 20 and takes 30-20-2 = 8 characters. If "credit" is absent, IndexOf gives -1 and index
    ''' becomes 7.
    ''' </summary>
    Public Function kontorbul(ByVal Yazi As String)
        Dim index As Integer
        index = Yazi.IndexOf("credit") + 8
        Dim KrediYazi As String
        ' A length of zero or less would make Substring fail or return nothing, so the "HATA"
        ' marker is returned instead.
        If Yazi.Length - index - 2 > 0 Then
            KrediYazi = Yazi.Substring(index, Yazi.Length - index - 2)
        Else
            KrediYazi = "HATA"
        End If

        Return KrediYazi
    End Function

    ''' <summary>
    ''' Unlike the other menu labels, this one opens Form80 without a permission check.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.Click
        Form80.ShowDialog()
    End Sub
End Class
