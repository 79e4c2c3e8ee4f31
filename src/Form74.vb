''' <summary>
''' Collects an SMS account's username, password and sender name, checks the credentials against a
''' remote service and saves them through table adapters. Load fills two datasets, lays out the
''' title pieces with Giydir, and prefills the boxes from grid rows 8 and 9 and the sender-name
''' grid. Label2 posts the credentials as JSON and parses the reply text by hand with Kod_Al,
''' Gonderen_Adi_Say and IndexOf scans to fill DataGridView1. Clicking a grid row copies its name
''' into TextBox3, and Label3 then validates all three boxes before writing them back. All three
''' title pieces share the X/Y drag offset, so dragging any of them moves the form.
''' </summary>
Public Class Form74

    ''' <summary>
    ''' Places every piece from the current Me.Width and Me.Height, so it must run after the size is
    ''' final. For example, a width of 500 gives a middle width of 355, the right piece at 397,
    ''' Kapat at 460 and Soru at 443. The return value is always 1.
    ''' </summary>
    Function Giydir()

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

        ' Reparenting makes Top and Left relative to Alt_Sol rather than to the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1

        ' The long date format follows the current culture.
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

    Private Sub Soru_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.PencereButonSoruAktif2
    End Sub

    Private Sub Soru_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.PencereButonSoruPasif
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Dispose follows Close so the form's resources are released right away.
        Close() : Me.Dispose()
    End Sub

    Private Sub Soru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soru.Click

        ' Process.Start opens the address with the system's default handler. Any exception it
        ' throws is caught and dropped, so the click then does nothing visible.
        Dim yardim_videolari_sitesi As String = "https://help-videos.example/yardim-videolari/sms"

        Try
            System.Diagnostics.Process.Start(yardim_videolari_sitesi)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' X and Y hold the cursor's offset from the form's top-left corner at the moment of mouse
    ''' down. All three title pieces write and read these same fields.
    ''' </summary>
    Private X As Integer
    Private Y As Integer
    Dim NewPoint As New Point

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' With the cursor at screen (300,200) and the form at (250,180), the offset becomes
        ' (50,20).
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' While the left button is held, the form keeps that same offset. A cursor at
            ' (310,205) with offset (50,20) places the form at (260,185).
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
    ''' <summary>
    ''' Walks the string one 1-based character at a time with Mid. ASCII digits and letters are
    ''' kept, a space becomes "+" or "%20", and every other character becomes "%" plus the last two
    ''' hex digits of its Asc code. For example, "a b!" gives "a%20b%21", or "a+b%21" when
    ''' ArtiKullan is True. An empty input never enters the loop and returns Nothing.
    ''' </summary>
    Function URLEncode(ByVal StringToEncode As String, Optional ArtiKullan As Boolean = False) As String

        Dim TempAns As String
        Dim CurChr As Integer
        CurChr = 1
        Do Until CurChr - 1 = Len(StringToEncode)
            Select Case Asc(Mid(StringToEncode, CurChr, 1))
                Case 48 To 57, 65 To 90, 97 To 122
                    TempAns = TempAns & Mid(StringToEncode, CurChr, 1)
                Case 32
                    If ArtiKullan Then
                        TempAns = TempAns & "+"
                    Else
                        TempAns = TempAns & "%" & Hex(32)
                    End If
                Case Else
                    TempAns = TempAns & "%" & _
                                Microsoft.VisualBasic.Right("00" & Hex(Asc(Mid(StringToEncode, _
                                CurChr, 1))), 2)
            End Select
            CurChr = CurChr + 1
        Loop
        URLEncode = TempAns
    End Function

    Friend Shared Function JsonMetni(ByVal Deger As String) As String

        Dim Sonuc As New System.Text.StringBuilder()

        For Each Karakter As Char In Deger
            Select Case Karakter
                Case """"c
                    Sonuc.Append("\""")
                Case "\"c
                    Sonuc.Append("\\")
                Case Else
                    If AscW(Karakter) < 32 Then
                        Sonuc.Append("\u" & AscW(Karakter).ToString("x4"))
                    Else
                        Sonuc.Append(Karakter)
                    End If
            End Select
        Next

        Return Sonuc.ToString()

    End Function

    ''' <summary>
    ''' Skips six characters from the first "Code", which covers the four letters plus two more. It
    ''' then takes three characters, so '{"Code":200' yields "200". A reply that is too short makes
    ''' Substring throw, and Label2_Click's Try catches it.
    ''' </summary>
    Function Kod_Al(ByVal Yazi As String)

        Dim KodIDxsi As Integer
        Dim Kod As String

        KodIDxsi = Yazi.IndexOf("Code") + 6
        Kod = Yazi.Substring(KodIDxsi, 3)

        Return Kod

    End Function

    Function Gonderen_Adi_Say(ByVal Okunacak As String)

        Dim GonAdSay As Long
        Dim Bas As Long = 0

        Do
            ' Case-insensitive InStr is 1-based and starts one past the previous hit. Two
            ' "SenderName" occurrences therefore give a count of 2, and the loop ends when InStr
            ' returns 0.
            Bas = InStr(Bas + 1, Okunacak, "SenderName", CompareMethod.Text)
            If Bas <> 0 Then GonAdSay += 1 'Bulunan Sonuç sayılıyor.
        Loop While (Bas <> 0)

        Return GonAdSay

    End Function

    Private Sub Form74_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both Fill calls run before the grid rows are read below.
        Me.Sms_Gonderen_AdlariTableAdapter.Fill(Me.Database1DataSet.Sms_Gonderen_Adlari)
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Giydir()
        Me.Icon = My.Resources.MLogo

        ' Rows 8 and 9, column 1, hold the saved username and password. A box is left empty when
        ' the cell still holds the initial literal. Fewer than ten rows would make this indexing
        ' throw.
        If BilgilerDataGridView.Rows(8).Cells(1).Value = "kadiilkgiris" Then
            TextBox1.Text = ""
        Else
            TextBox1.Text = BilgilerDataGridView.Rows(8).Cells(1).Value
        End If

        If BilgilerDataGridView.Rows(9).Cells(1).Value = "sifreilkgiris" Then
            TextBox2.Text = ""
        Else
            TextBox2.Text = BilgilerDataGridView.Rows(9).Cells(1).Value
        End If

        If Sms_Gonderen_AdlariDataGridView.Rows.Count > 0 Then

            Dim Satir As Integer

            ' Each pass overwrites TextBox3, so it ends up holding the trimmed first cell of the
            ' last row.
            For Satir = 0 To Sms_Gonderen_AdlariDataGridView.Rows.Count - 1
                TextBox3.Text = Trim(Sms_Gonderen_AdlariDataGridView.Rows(Satir).Cells(0).Value)
            Next

        End If

        BeklePanel.Visible = False

    End Sub

    Private Sub Form74_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Two nested gray rectangles draw a two-pixel frame. The -1 and -3 keep the right and
        ' bottom edges inside the drawable area.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.MouseEnter
        Label2.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        Label2.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        Label3.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label3.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus

        ' The highlight and the two helper labels stay visible only while the box has focus.
        ' LostFocus reverses all three changes.
        TextBox1.BackColor = Color.PaleGoldenrod
        Label4.Visible = True
        Label14.Visible = True

    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label4.Visible = False
        Label14.Visible = False
    End Sub

    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        TextBox2.BackColor = Color.PaleGoldenrod
        Label5.Visible = True
        Label6.Visible = True
    End Sub

    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        TextBox2.BackColor = Color.White
        Label5.Visible = False
        Label6.Visible = False
    End Sub

    Private Sub TextBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.GotFocus
        TextBox3.BackColor = Color.PaleGoldenrod
        Label7.Visible = True
        Label8.Visible = True
    End Sub

    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        TextBox3.BackColor = Color.White
        Label7.Visible = False
        Label8.Visible = False
    End Sub

    ''' <summary>
    ''' Checks run in order: username, password, sender name, network, then confirmation. The sender
    ''' name has no focus call because it is filled from a fetch or a grid click.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Kullanici Adi Bilgisi Bos Birakilamaz. Lutfen Kullanici Adinizi Giriniz.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Kullanici Adi Girilmemis")
            TextBox1.Focus()
            Exit Sub
        End If

        If Trim(TextBox2.Text) = "" Then
            MsgBox("          Sifre Bilgisi Bos Birakilamaz. Lutfen Sifrenizi Giriniz.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Sifre Girilmemis")
            TextBox2.Focus()
            Exit Sub
        End If

        If Trim(TextBox3.Text) = "" Then
            MsgBox("          Gonderen Adi Bilgisi Bos Birakilamaz. Lutfen Gonderen Ad(lar)inizi Cekiniz.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Gonderen Adi Cekilmemis")
            Exit Sub
        End If

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Girdiginiz Bilgilerin Dogrulugu Kontrol Edilemiyor.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Internet Baglantisi Yok")
            Exit Sub
        End If

        Dim ilk_kontrol As MsgBoxResult = MsgBox("          Bilgileriniz Sisteme Kaydedilecektir." & Chr(13) _
                                      & Chr(13) & "          Devam Edip Kayit Islemini Tamamlamak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Kayit Onayi")

        If ilk_kontrol = MsgBoxResult.No Then
            Exit Sub
        Else
            BeklePanel.Visible = True
            ' Refresh paints the wait panel before the adapter calls below block the UI thread.
            BeklePanel.Refresh()

            BilgilerTableAdapter.BilgiGuncelleme(TextBox1.Text, 9)
            BilgilerTableAdapter.BilgiGuncelleme(TextBox2.Text, 10)

            ' Tumunu_Sil runs before Insert, so the trimmed name is added after the clear call.
            Sms_Gonderen_AdlariTableAdapter.Tumunu_Sil()
            Sms_Gonderen_AdlariTableAdapter.Insert(Trim(TextBox3.Text))

            BeklePanel.Visible = False

            MsgBox("          Girdiginiz Tum Bilgiler Basariyla Programa Kaydedildi. Kontorunuz Dahilinde Sms Gondermeye Baslayabilirsiniz.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "Kayit Basarili")
        End If
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A RowIndex of -1 means the header row was clicked, so such clicks are ignored.
        If e.RowIndex >= 0 Then TextBox3.Text = DataGridView1.Rows(e.RowIndex).Cells(0).Value
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

        If Trim(TextBox1.Text) = "" Then
            MsgBox("          Kullanici Adi Bilgisi Bos Birakilamaz. Lutfen Kullanici Adinizi Giriniz.", MsgBoxStyle.OkOnly, "Kullanici Adi Girilmemis")
            TextBox1.Focus()
            Exit Sub
        End If

        If Trim(TextBox2.Text) = "" Then
            MsgBox("          Sifre Bilgisi Bos Birakilamaz. Lutfen Sifrenizi Giriniz.", MsgBoxStyle.OkOnly, "Sifre Girilmemis")
            TextBox2.Focus()
            Exit Sub
        End If

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple Girdiginiz Bilgilerin Dogrulugu Kontrol Edilemiyor.", MsgBoxStyle.OkOnly, "Internet Baglantisi Yok")
            Exit Sub
        End If

        BeklePanel.Visible = True
        BeklePanel.Refresh()

        Try

        ' The COM object is late bound. Open's False argument makes send synchronous, so
        ' ResponseText is ready on the next line while the UI waits.
        Dim WinHTTPReq As Object = CreateObject("MSXML2.ServerXMLHTTP")

        WinHTTPReq.Open("POST", My.Settings.SmsGonderenAdiSaglayiciAdresi & "/json/syncreply/GetSenders", False)
        WinHTTPReq.setRequestHeader("Content-Type", "application/json")
        ' The body is built by string concatenation. JsonMetni keeps quotes or backslashes in the
        ' credentials from breaking it, so the username ab"c is sent as ab\"c.
        WinHTTPReq.send("{""Credential"":{""Username"":""" + JsonMetni(Trim(TextBox1.Text)) + """,""Password"":""" + JsonMetni(Trim(TextBox2.Text)) + """,""ResellerID"":2}}")

        Dim aaa As String
        aaa = WinHTTPReq.ResponseText

        ' Only a code of "200" fills the grid. Any other code falls through to the error messages
        ' below.
        If Kod_Al(aaa) = "200" Then

            DataGridView1.Rows.Clear()

            Dim IDxsi As Integer = 0
            Dim IDxsi2 As Integer

            ' The count is taken once before the loop. Each pass searches from the previous IDxsi
            ' and jumps 13 past the match, which is the ten letters plus '":"'. It then reads up
            ' to the next double quote, so '"SenderName":"ABCD"' yields ABCD.
            For con As Integer = 1 To Gonderen_Adi_Say(aaa)

                IDxsi = aaa.IndexOf("SenderName", IDxsi) + 13
                IDxsi2 = aaa.IndexOf(Chr(34), IDxsi)

                DataGridView1.Rows.Add(aaa.Substring(IDxsi, IDxsi2 - IDxsi))

            Next
            ' The first fetched name is preselected so Label3 can save it without a row click.
            If DataGridView1.Rows.Count > 0 Then TextBox3.Text = DataGridView1.Rows(0).Cells(0).Value

            BeklePanel.Visible = False

            MsgBox("          Bilgileriniz Basariyla Dogrulandi ve Gonderen Ad(lar)iniz Basariyla Getirildi. Asagidaki KAYDET Butonuna Basarak Bilgileri Programa Kaydedip Sms Gondermeye Baslayabiliriniz.", MsgBoxStyle.OkOnly, "Dogrulama Basarili")

        Else

            ' 401 gets a credentials message, and any other code gets the generic failure message.
            If Kod_Al(aaa) = "401" Then
                BeklePanel.Visible = False
                MsgBox("Kullanici Adi veya Sifrenizi Hatali Girmissiniz.", MsgBoxStyle.OkOnly, "Hatali Veri")
                Exit Sub
            Else
                BeklePanel.Visible = False
                MsgBox("Sistemden Kaynakli Bir Sorun Olustu. Lutfen Daha Sonra Tekrar Deneyiniz.")
                Exit Sub
            End If

        End If

        Catch ex As Exception
            ' Any exception from the COM calls or the string parsing hides the wait panel and
            ' shows the same generic message.
            BeklePanel.Visible = False
            MsgBox("Sistemden Kaynakli Bir Sorun Olustu. Lutfen Daha Sonra Tekrar Deneyiniz.")
        End Try

    End Sub

End Class
