' Builds a window with its own title bar and sends a batch of phone messages to a web service.
' Giydir places the title-bar pictures, the close and help buttons and the date label based on the
' current form size. The three pairs of MouseDown/MouseMove handlers share the X/Y offset so that
' dragging any title picture moves the whole form. The three sizing functions shrink a grid to fit
' its row count. Mesaj_Gonder posts one JSON request built from the shared number and message
' arrays, then reads the status and id out of the reply at fixed character offsets.
Imports System.IO.File
Imports System.Data.SqlClient
Partial Public Class Form88
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reused on every drag step to hold the form's new screen position.
    ''' </summary>
    Dim NewPoint As New Point
    ''' <summary>
    ''' Offset of the cursor from the form's top-left corner, in screen coordinates, recorded on
    ''' MouseDown and used by every title-bar MouseMove handler.
    ''' </summary>
    Dim X, Y As Integer

    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Soru As System.Windows.Forms.PictureBox
    Friend WithEvents Basligimiz As System.Windows.Forms.Label
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents MuhOgrenciDetayDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VeliAdi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Zaman As System.Windows.Forms.Label
    Friend WithEvents Alt_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Orta As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sag As System.Windows.Forms.PictureBox
    Friend WithEvents Baslik_Sol As System.Windows.Forms.PictureBox
    Friend WithEvents BilgilerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgretmenlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OgretmenTelDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Lays the title bar out as three pieces in a row: left at x=2, middle at x=42 filling
    ''' Width-145, right starting where the middle ends. For example, a 645-wide form gets a
    ''' 500-wide middle and a right piece at x=542. Call it after the form size is final, because
    ''' every position depends on Me.Width and Me.Height. Returns 1 and nothing else.
    ''' </summary>
    Function Giydir()

        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle piece's width is tied to the form width, so the right piece's Left must be
        ' computed after this line.
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        Soru.Top = 6
        Soru.Left = Me.Width - 57
        ' After reparenting, Top and Left are relative to Alt_Sol rather than the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        ' Reparenting onto the middle picture keeps the title text on top of that image at (3,3)
        ' inside it.
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' Keeps the bottom-left strip 25 pixels above the form's bottom edge.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2


        Return 1
    End Function




    ''' <summary>
    ''' The close and help buttons swap between active and passive images on enter and leave to act
    ''' as a hover effect.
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

        ' Dispose follows Close, so the form instance cannot be shown again after this.
        Close() : Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the help address through the shell's default handler.
    ''' </summary>
    Private Sub Soru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soru.Click
        Dim Adres As String = "https://help.example/yardim-videolari/sms"
        Try
            ' Any failure to launch is caught and ignored, so nothing is shown to the user when
            ' the page cannot open.
            System.Diagnostics.Process.Start(Adres)

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Records where inside the form the cursor grabbed it. For example, with the form at (100,50)
    ''' and a click at (130,60), the offset is (30,10).
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    ''' <summary>
    ''' Only runs while the left button is held. It places the form at the cursor minus the stored
    ''' offset, so the grab point stays under the cursor. Continuing the example, a cursor at
    ''' (200,90) moves the form to (170,80).
    ''' </summary>
    Private Sub Baslik_Sol_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If

    End Sub

    Private Sub Baslik_Orta_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Sag_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y

    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Sets the grid height to 25 for one row plus 22 for each further row, up to six rows: 1→25,
    ''' 3→69, 6→135. Above six, the height stays at 135 and the width grows by 17. With zero rows,
    ''' no branch matches and the size is left unchanged. Returns 1.
    ''' </summary>
    Function OgrenciListeBoyut()

        If MuhOgrenciDetayDataGridView.Rows.Count = 1 Then
            MuhOgrenciDetayDataGridView.Width = 593
            MuhOgrenciDetayDataGridView.Height = 25
        End If

        If MuhOgrenciDetayDataGridView.Rows.Count = 2 Then
            MuhOgrenciDetayDataGridView.Width = 593
            MuhOgrenciDetayDataGridView.Height = 47

        End If

        If MuhOgrenciDetayDataGridView.Rows.Count = 3 Then
            MuhOgrenciDetayDataGridView.Width = 593
            MuhOgrenciDetayDataGridView.Height = 69

        End If

        If MuhOgrenciDetayDataGridView.Rows.Count = 4 Then
            MuhOgrenciDetayDataGridView.Width = 593
            MuhOgrenciDetayDataGridView.Height = 91

        End If

        If MuhOgrenciDetayDataGridView.Rows.Count = 5 Then
            MuhOgrenciDetayDataGridView.Width = 593
            MuhOgrenciDetayDataGridView.Height = 113

        End If
        If MuhOgrenciDetayDataGridView.Rows.Count = 6 Then
            MuhOgrenciDetayDataGridView.Width = 593
            MuhOgrenciDetayDataGridView.Height = 135

        End If
        If MuhOgrenciDetayDataGridView.Rows.Count > 6 Then
            MuhOgrenciDetayDataGridView.Width = 593 + 17
            MuhOgrenciDetayDataGridView.Height = 135

        End If


        Return 1

    End Function

    ''' <summary>
    ''' Same row-count sizing as OgrenciListeBoyut, with a base width of 593, applied to
    ''' DataGridView1.
    ''' </summary>
    Function OgretmenListeBoyut()

        If DataGridView1.Rows.Count = 1 Then
            DataGridView1.Width = 593
            DataGridView1.Height = 25
        End If

        If DataGridView1.Rows.Count = 2 Then
            DataGridView1.Width = 593
            DataGridView1.Height = 47

        End If

        If DataGridView1.Rows.Count = 3 Then
            DataGridView1.Width = 593
            DataGridView1.Height = 69

        End If

        If DataGridView1.Rows.Count = 4 Then
            DataGridView1.Width = 593
            DataGridView1.Height = 91

        End If

        If DataGridView1.Rows.Count = 5 Then
            DataGridView1.Width = 593
            DataGridView1.Height = 113

        End If
        If DataGridView1.Rows.Count = 6 Then
            DataGridView1.Width = 593
            DataGridView1.Height = 135

        End If
        If DataGridView1.Rows.Count > 6 Then
            DataGridView1.Width = 593 + 17
            DataGridView1.Height = 135

        End If


        Return 1

    End Function

    ''' <summary>
    ''' Same row-count sizing rule with a narrower base width of 383, so more than six rows gives
    ''' 400.
    ''' </summary>
    Function Gonderlisteboyut()

        If DataGridView2.Rows.Count = 1 Then
            DataGridView2.Width = 383
            DataGridView2.Height = 25
        End If

        If DataGridView2.Rows.Count = 2 Then
            DataGridView2.Width = 383
            DataGridView2.Height = 47

        End If

        If DataGridView2.Rows.Count = 3 Then
            DataGridView2.Width = 383
            DataGridView2.Height = 69

        End If

        If DataGridView2.Rows.Count = 4 Then
            DataGridView2.Width = 383
            DataGridView2.Height = 91

        End If

        If DataGridView2.Rows.Count = 5 Then
            DataGridView2.Width = 383
            DataGridView2.Height = 113

        End If
        If DataGridView2.Rows.Count = 6 Then
            DataGridView2.Width = 383
            DataGridView2.Height = 135

        End If
        If DataGridView2.Rows.Count > 6 Then
            DataGridView2.Width = 383 + 17
            DataGridView2.Height = 135

        End If


        Return 1

    End Function

    ''' <summary>
    ''' Numaralar, Mesajlar and Mesaj_Adeti must be filled, along with the account fields, before
    ''' calling. Returns "Basari" or "Hata" and leaves the message id or the raw reply in Mesaj_ID.
    ''' </summary>
    Function Mesaj_Gonder()

        Dim objMesaj = CreateObject("MSXML2.ServerXMLHTTP")
        ' The third argument False makes the request synchronous, so send blocks the UI thread
        ' until the reply arrives.
        objMesaj.Open("POST", My.Settings.SmsSaglayiciAdresi & "/api/v1/NtoN", False)
        objMesaj.setRequestHeader("Content-Type", "application/json")
        Dim Kod As String
        Dim Durum, Deger As String
        Dim BastakiSay, Son As Integer
        Dim Mesaj_ID_Hazirla2 As Integer
        Dim Numaralar_Hazirla As String
        Numaralar_Hazirla = ""
        ' Joins one {"phone","message"} object per index into a comma-separated list. With zero
        ' messages, the list stays empty and the request carries an empty phones array.
        For Sira = 0 To Mesaj_Adeti - 1
            If Numaralar_Hazirla = "" Then
                Numaralar_Hazirla = "{""phone"":""" & Numaralar(Sira) & """,""message"":""" & Form74.JsonMetni(Mesajlar(Sira)) & """}"
            Else
                Numaralar_Hazirla = Numaralar_Hazirla & ", {""phone"":""" & Numaralar(Sira) & """,""message"":""" & Form74.JsonMetni(Mesajlar(Sira)) & """}"

            End If
        Next

        ' The whole batch goes out in a single request, together with the account id, key and
        ' sender name.
        objMesaj.send("{""api_id"":""" & Kullanici_Adi & """,""api_key"":""" & Sifresi & """,""sender"":""" & Gonderen_Adi & """,""message_type"":""normal"",""message_content_type"":""bilgi"",""phones"": [ " + Numaralar_Hazirla + " ] }")
        Deger = objMesaj.ResponseText
        ' Adding 9 skips the word status (6 characters) plus the three characters quote, colon,
        ' quote, landing on the first character of the status value. If status is absent, IndexOf
        ' returns -1 and the start becomes 8.
        BastakiSay = Deger.IndexOf("status", 0) + 9
        ' The length check keeps Substring from throwing on a short reply; Kod is then empty and
        ' the call counts as failed.
        If BastakiSay + 5 <= Deger.Length Then
            Kod = Deger.Substring((BastakiSay), 5)
        Else
            Kod = ""
        End If
        ' Adding 4 skips id plus quote and colon. The id length is the status value start minus
        ' 11, where 11 is the length of the text that runs from the comma through the quote that
        ' opens the status value. For the reply {"id":123,"status":"success"}, the id starts at 6,
        ' the status value at 20, so the length is 20-11-6=3 ("123") and Kod is "succe".
        Mesaj_ID_Hazirla2 = Deger.IndexOf("id", 0) + 4
        Mesaj_ID = ""
        ' A zero or negative length means the layout did not match, and Mesaj_ID stays empty.
        If (BastakiSay - 11 - Mesaj_ID_Hazirla2) > 0 Then
            Mesaj_ID = Deger.Substring((Mesaj_ID_Hazirla2), (BastakiSay - 11 - Mesaj_ID_Hazirla2))
        End If
        If Kod = "succe" Then
            Return "Basari"
        Else
            ' On failure, the full reply text replaces the id so the caller can show or log it.
            Mesaj_ID = Deger
            Return "Hata"

        End If

    End Function


    ''' <summary>
    ''' Returns the three characters that follow Code plus quote and colon. For example, "Code":200
    ''' gives "200". If Code is absent, the start becomes 5, and Substring throws when fewer than
    ''' three characters follow.
    ''' </summary>
    Function Kod_Bul(ByVal Yazi As String)
        Dim BastakiSay As Integer
        Dim Mesaj As String

        BastakiSay = Yazi.IndexOf("Code") + 6
        Mesaj = Yazi.Substring((BastakiSay), 3)
        Return Mesaj
    End Function

End Class
