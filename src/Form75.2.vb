' Lets the user build a text message for each chosen student about one day's lessons or attendance
' and send them all to an HTTP text-message service in a single JSON POST, reading back a status
' and an id. Mesaj_Adeti, Kullanici_Adi, Sifresi and Gonderen_Adi must be set before Mesaj_Gonder
' is called, and that method leaves the parsed id or the raw reply in Mesaj_ID. The table-sizing
' functions grow the student grids in fixed 22-pixel steps as rows are added or removed. Giydir
' lays out a custom title bar, whose parts drag the window through the shared X and Y offsets, and
' a bottom bar.
Partial Public Class Form75
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Soru As System.Windows.Forms.PictureBox
    Friend WithEvents Kapat As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Cursor offset from the form's top-left corner, recorded on mouse-down and shared by all
    ''' three title-bar parts, so a drag started on one part can continue on another.
    ''' </summary>
    Dim X As Integer
    Dim Y As Integer

    ''' <summary>
    ''' The close and help pictures swap to their active images on enter and back to their passive
    ''' images on leave, giving a hover effect without real buttons.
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

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Close is followed by an explicit Dispose so the form's controls and images are released
        ' right away.
        Close() : Me.Dispose()
    End Sub

    Private Sub Soru_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Soru.Click
        Dim UrlAdresi As String = "https://help-videos.example/yardim-videolari/sms"
        Try
            ' Starting the process opens the help address with the system's default handler; any
            ' exception from it is caught and nothing further happens.
            System.Diagnostics.Process.Start(UrlAdresi)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' MousePosition and Location are both screen coordinates, so the difference is the grab point
    ''' inside the form, e.g. form at (100,50) and click at (130,60) gives X=30, Y=10.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    ''' <summary>
    ''' Only a left-button drag moves the form; keeping the stored offset fixed means with X=30,
    ''' Y=10 and the cursor at (200,90) the form moves to (170,80).
    ''' </summary>
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same offset capture as the left title part, writing the same shared fields.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same offset capture as the left title part, writing the same shared fields.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Number of entries Mesaj_Gonder reads from the phone and message arrays; 0 sends an empty
    ''' phones list.
    ''' </summary>
    Public Mesaj_Adeti As Integer
    Public Kullanici_Adi As String
    Public Sifresi As String
    Public Gonderen_Adi As String
    ''' <summary>
    ''' Output of Mesaj_Gonder: the id cut from the reply on success, or the whole reply text on
    ''' failure.
    ''' </summary>
    Public Mesaj_ID As String

    ''' <summary>
    ''' Numaralar and Mesajlar must each hold at least Mesaj_Adeti entries. Both are pasted into the
    ''' JSON text, each message escaped by Form74.JsonMetni. Returns "Basari" or "Hata".
    ''' </summary>
    Public Function Mesaj_Gonder()
        Dim webRequest As Object = CreateObject("MSXML2.ServerXMLHTTP")
        ' The third argument False makes the request synchronous, so send blocks and ResponseText
        ' is ready as soon as it returns.
        webRequest.Open("POST", My.Settings.SmsSaglayiciAdresi & "/api/v1/NtoN", False)
        webRequest.setRequestHeader("Content-Type", "application/json")

        Dim POSTDataString As String
        POSTDataString = ""
        ' Joins one object per message with ", ", checking for an empty string to skip the
        ' separator before the first, e.g. two messages give {...}, {...}.
        For i = 0 To Mesaj_Adeti - 1
            If POSTDataString = "" Then
                POSTDataString = "{""phone"":""" & Numaralar(i) & """,""message"":""" & Form74.JsonMetni(Mesajlar(i)) & """}"
            Else
                POSTDataString = POSTDataString & ", {""phone"":""" & Numaralar(i) & """,""message"":""" & Form74.JsonMetni(Mesajlar(i)) & """}"
            End If
        Next
        ' The account fields and sender name are pasted into the body unescaped, alongside the
        ' joined array.
        webRequest.send("{""api_id"":""" & Kullanici_Adi & """,""api_key"":""" & Sifresi & """,""sender"":""" & Gonderen_Adi & """,""message_type"":""normal"",""message_content_type"":""bilgi"",""phones"": [ " & POSTDataString & " ] }")

        Dim DonenMesaj As String = webRequest.ResponseText
        ' IndexOf gives the 's' of status; adding 9 skips status":" to the first character of the
        ' value, so a missing key yields -1+9=8.
        Dim Durum_Bas As Integer = DonenMesaj.IndexOf("status", 0) + 9
        ' The 8 case and replies too short to hold five value characters both end as failures with
        ' the raw reply kept.
        If Durum_Bas < 9 OrElse Durum_Bas + 5 > DonenMesaj.Length Then
            Mesaj_ID = DonenMesaj
            Return "Hata"
        End If
        Dim Durum As String = DonenMesaj.Substring(Durum_Bas, 5)

        ' Adding 4 skips id": to the first character after the colon.
        Dim ID_Bas As Integer = DonenMesaj.IndexOf("id", 0) + 4
        Mesaj_ID = ""
        ' The id runs up to the comma just before "status". For {"id":123,"status":"success"},
        ' ID_Bas=6 and Durum_Bas=20, so the length is 20-11-6=3, giving "123".
        If ((Durum_Bas - 11) - ID_Bas) > 0 Then
            Mesaj_ID = DonenMesaj.Substring(ID_Bas, (Durum_Bas - 11) - ID_Bas)
        End If

        ' Only the first five characters of the status value are compared, so any value beginning
        ' with succe counts as success.
        If Durum = "succe" Then
            Return "Basari"
        Else
            Mesaj_ID = DonenMesaj
            Return "Hata"
        End If
    End Function

    ''' <summary>
    ''' Returns the three characters starting six past the start of "Code" (past Code":); if the
    ''' text is too short, Substring throws.
    ''' </summary>
    Public Function Kod_Bul(ByVal Yazi As String)
        Dim Kod_Bas As Integer = Yazi.IndexOf("Code") + 6
        Dim Kod As String = Yazi.Substring(Kod_Bas, 3)
        Return Kod
    End Function


    ''' <summary>
    ''' Maps each listed Turkish letter to a plain ASCII letter, case kept; all other characters
    ''' pass through unchanged.
    ''' </summary>
    Public Function TRKarakterTemizle(ByVal GelenStr As String) As String
        Dim GidenStr As String

        GidenStr = Replace(GelenStr, "İ", "I")
        GidenStr = Replace(GidenStr, "Ö", "O")
        GidenStr = Replace(GidenStr, "ö", "o")
        ' The dotless ı becomes a plain i, and the dotted capital İ becomes I.
        GidenStr = Replace(GidenStr, "ı", "i")
        GidenStr = Replace(GidenStr, "Ğ", "G")
        GidenStr = Replace(GidenStr, "ğ", "g")
        GidenStr = Replace(GidenStr, "Ş", "S")
        GidenStr = Replace(GidenStr, "ş", "s")
        GidenStr = Replace(GidenStr, "Ç", "C")
        GidenStr = Replace(GidenStr, "ç", "c")
        GidenStr = Replace(GidenStr, "Ü", "U")
        GidenStr = Replace(GidenStr, "ü", "u")

        TRKarakterTemizle = GidenStr

    End Function

    ''' <summary>
    ''' Replaces &amp;, &lt; and &gt; with numbered tokens and double quotes with single quotes, so
    ''' the result holds none of these four characters.
    ''' </summary>
    Public Function OzelKarakterTemizle(ByVal Gelen As String) As String
        Dim Giden As String
        Giden = Replace(Gelen, "&", "|31|")
        Giden = Replace(Giden, "<", "|42|")
        Giden = Replace(Giden, ">", "|44|")
        Giden = Replace(Giden, """", "'")
        OzelKarakterTemizle = Giden
    End Function

    ''' <summary>
    ''' Keeps ASCII digits and letters, writes a space as + when ArtiKullan is set and as %20
    ''' otherwise, and writes every other character as % plus two hex digits of its Asc code, e.g.
    ''' "a b!" gives "a%20b%21".
    ''' </summary>
    Public Function URLEncode(ByVal StringToEncode As String, Optional ByVal ArtiKullan As Boolean = False) As String
        Dim TempAns As String
        Dim CurChr As Integer
        CurChr = 1
        ' CurChr is 1-based for Mid, so the loop ends once CurChr-1 has reached the length.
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
                    ' Left-padding with "00" and keeping the right two digits makes codes under 16
                    ' read as two digits, e.g. a tab (9) becomes %09.
                    TempAns = TempAns & "%" & _
                    Microsoft.VisualBasic.Strings.Right("00" & Hex(Asc(Mid(StringToEncode, _
                    CurChr, 1))), 2)
            End Select
            CurChr = CurChr + 1
        Loop
        URLEncode = TempAns
    End Function

    ''' <summary>
    ''' For 1 to 7 rows the height is 25 + 22 per extra row (e.g. 3 rows gives 69); past 7 the
    ''' height stays at 157 and the width grows by 17. With 0 rows nothing changes. The return value
    ''' is always 1.
    ''' </summary>
    Function OgrencilerTablosuBoyut()
        If DataGridView2.Rows.Count = 1 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 25
        End If

        If DataGridView2.Rows.Count = 2 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 47
        End If

        If DataGridView2.Rows.Count = 3 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 69
        End If

        If DataGridView2.Rows.Count = 4 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 91
        End If

        If DataGridView2.Rows.Count = 5 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 113
        End If

        If DataGridView2.Rows.Count = 6 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 135
        End If

        If DataGridView2.Rows.Count = 7 Then
            DataGridView2.Width = 481
            DataGridView2.Height = 157
        End If

        If DataGridView2.Rows.Count > 7 Then
            DataGridView2.Width = 498
            DataGridView2.Height = 157
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Same 25 + 22 per extra row rule for the chosen-students grid, except that an empty grid is
    ''' shown at the full 157 height.
    ''' </summary>
    Function SilinecekTabloBoyut()

        If DataGridView1.Rows.Count = 0 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 157
        End If

        If DataGridView1.Rows.Count = 1 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 25
        End If

        If DataGridView1.Rows.Count = 2 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 47
        End If

        If DataGridView1.Rows.Count = 3 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 69
        End If

        If DataGridView1.Rows.Count = 4 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 91
        End If

        If DataGridView1.Rows.Count = 5 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 113
        End If

        If DataGridView1.Rows.Count = 6 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 135
        End If

        If DataGridView1.Rows.Count = 7 Then
            DataGridView1.Width = 433
            DataGridView1.Height = 157
        End If

        If DataGridView1.Rows.Count > 7 Then
            DataGridView1.Width = 450
            DataGridView1.Height = 157
        End If
        ' The count label is kept 3 pixels below the grid's new bottom edge, so it must be set
        ' after the height.
        Label12.Top = DataGridView1.Top + DataGridView1.Height + 3
        Label12.Text = "Secilen Ogrenci Sayisi: " & DataGridView1.Rows.Count
        Return 1
    End Function


    ''' <summary>
    ''' The message grid starts at 45 for one row and adds 22 per row up to 177 at seven; with no
    ''' rows it is set to 157.
    ''' </summary>
    Function MesajTabloBoyut()
        If DataGridView3.Rows.Count = 0 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 157
        End If

        If DataGridView3.Rows.Count = 1 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 45
        End If

        If DataGridView3.Rows.Count = 2 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 67
        End If

        If DataGridView3.Rows.Count = 3 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 89
        End If

        If DataGridView3.Rows.Count = 4 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 111
        End If

        If DataGridView3.Rows.Count = 5 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 133
        End If

        If DataGridView3.Rows.Count = 6 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 155
        End If

        If DataGridView3.Rows.Count = 7 Then
            DataGridView3.Width = 979
            DataGridView3.Height = 177
        End If

        If DataGridView3.Rows.Count > 7 Then
            DataGridView3.Width = 996
            DataGridView3.Height = 177
        End If

        Return 1

    End Function

    ''' <summary>
    ''' Adds an apostrophe and a possessive suffix to a name, chosen from its last two letters.
    ''' Names shorter than two characters get 'in.
    ''' </summary>
    Public Function IyelikEki(ByVal GelenIsim As String) As String
        Dim Kaynastirici As String
        Dim SonUC As String
        Dim SonIC As String

        Kaynastirici = "'in"

        If Len(GelenIsim) < 2 Then
            IyelikEki = GelenIsim & Kaynastirici
            Return IyelikEki
        End If

        ' SonUC is the last character and SonIC the one before it; only the plain ASCII vowels
        ' listed below are tested.
        SonUC = GelenIsim.Substring(Len(GelenIsim) - 1, 1)
        SonIC = GelenIsim.Substring(Len(GelenIsim) - 2, 1)

        If SonUC = "A" Or SonUC = "E" Or SonUC = "I" Or SonUC = "a" Or SonUC = "e" Or SonUC = "i" Then
            Kaynastirici = "'nin"
        End If
        If SonUC = "O" Or SonUC = "U" Or SonUC = "o" Or SonUC = "u" Then
            Kaynastirici = "'nun"
        End If
        ' These checks run after the last-letter checks and override them, so a vowel before the
        ' end wins: "Ali" gives Ali'nin, "Ahmet" gives Ahmet'in, "Umut" gives Umut'un, and a name
        ' ending in two consonants keeps 'in.
        If SonIC = "A" Or SonIC = "E" Or SonIC = "I" Or SonIC = "a" Or SonIC = "e" Or SonIC = "i" Then
            Kaynastirici = "'in"
        End If
        If SonIC = "O" Or SonIC = "U" Or SonIC = "o" Or SonIC = "u" Then
            Kaynastirici = "'un"
        End If

        IyelikEki = GelenIsim & Kaynastirici
        Return IyelikEki

    End Function

    ''' <summary>
    ''' Lays out the custom title bar and bottom bar from the form's current Width and Height.
    ''' </summary>
    Public Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle strip fills the width left over after the fixed parts, and the right part
        ' starts where it ends; for Width 600 the middle is 455 wide and the right part sits at
        ' 497.
        Baslik_Orta.Width = Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        ' The close picture is 40 pixels from the right edge and the help picture 17 pixels left
        ' of it, so the layout must be redone whenever Width changes.
        Kapat.Left = Width - 40
        Soru.Top = 6
        Soru.Left = Width - 57
        ' Reparenting makes Zaman's Top and Left relative to the bottom bar, which itself sits 25
        ' pixels above the form's bottom edge.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        Alt_Sol.Top = Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function

    ''' <summary>
    ''' Removes from the list of chosen students (DataGridView1) the student just unticked in
    ''' DataGridView2, matched by student number. Only the first match is removed.
    ''' </summary>
    Function DGVSIL()
        Dim i As Integer
        Dim satirSayisi As Integer
        Dim arananDeger As String

        satirSayisi = DataGridView1.Rows.Count
        Dim varmi As Boolean
        ' The student number is read from the second column of DataGridView2's current row, so a
        ' current row is needed before this runs.
        arananDeger = Trim(DataGridView2.CurrentRow.Cells(1).Value)
        varmi = False
        For i = 0 To satirSayisi - 1
            ' Once a row is removed the flag stops all further comparisons, so no row index that
            ' shifted after RemoveAt is read again.
            If varmi = False Then
                If Trim(DataGridView1.Rows(i).Cells(0).Value) = arananDeger Then
                    DataGridView1.Rows.RemoveAt(i)
                    varmi = True
                End If
            End If
        Next
        Return 1
    End Function

    'Girilen Dizi Kontrolü Yapiliyor. Mesaj Karakter Sayisina Gore Kac Kontor Olacagina Karar Verililyor.
    Public Function KontorBul(ByVal Gelensms As String) As Integer
        Dim x As Integer
        x = Len(Gelensms)

        ' 1 to 160 characters cost 1 credit, and each later band adds 153 characters, up to 918
        ' for 6. Length 0 or over 918 returns 0.
        If x > 0 And x < 161 Then
            KontorBul = 1
        End If
        If x > 160 And x < 307 Then
            KontorBul = 2
        End If
        ' A 307-character message lands in this band and costs 3 credits.
        If x > 306 And x < 460 Then
            KontorBul = 3
        End If
        If x > 459 And x < 613 Then
            KontorBul = 4
        End If
        If x > 612 And x < 766 Then
            KontorBul = 5
        End If
        If x > 765 And x < 919 Then
            KontorBul = 6
        End If
    End Function

    ''' <summary>
    ''' Builds the message for the student in the given row of DataGridView1 from that student's
    ''' lessons on the chosen day (DataGridView6): a reminder of the lessons (RadioButton1 to the
    ''' student, RadioButton2 to the parent) or their attendance (RadioButton3 to the student,
    ''' RadioButton4 to the parent).
    ''' </summary>
    Function MesajOlustur(ByVal GelenSatirNo As Integer) As String
        Dim SonucMesaj, ID, Adi, Dersler, Tarih As String
        Dim i As Integer
        ID = Trim(DataGridView1.Rows(GelenSatirNo).Cells(0).Value)
        Adi = Trim(DataGridView1.Rows(GelenSatirNo).Cells(1).Value)
        Tarih = Format(DateTimePicker1.Value, "Short date")
        Dersler = ""
        For i = 0 To DataGridView6.Rows.Count - 1
            ' IsNewRow skips the grid's blank entry row; every other row whose student number
            ' matches adds that student's lesson, so several lessons are joined with ", ".
            If Not DataGridView6.Rows(i).IsNewRow AndAlso Trim(DataGridView6.Rows(i).Cells(1).Value) = ID Then
                If Dersler <> "" Then Dersler = Dersler & ", "
                Dersler = Dersler & Trim(DataGridView6.Rows(i).Cells(9).Value) & " " & Trim(DataGridView6.Rows(i).Cells(13).Value)
                ' For attendance messages each lesson is followed by its status in parentheses,
                ' e.g. "text9 text13 (text12)".
                If RadioButton3.Checked Or RadioButton4.Checked Then
                    Dersler = Dersler & " (" & Trim(DataGridView6.Rows(i).Cells(12).Value) & ")"
                End If
            End If
        Next

        ' Each checked radio button overwrites the message in turn, and if none is checked the
        ' empty string is returned.
        SonucMesaj = ""
        If RadioButton1.Checked Then
            SonucMesaj = "Degerli Ogrencimiz; " & Tarih & " tarihinde saat " & Dersler & " dersiniz vardir."
        End If
        If RadioButton2.Checked Then
            SonucMesaj = "Degerli Velimiz; ogrenciniz " & IyelikEki(Adi) & " " & Tarih & " tarihinde saat " & Dersler & " dersi vardir."
        End If
        If RadioButton3.Checked Then
            SonucMesaj = "Degerli Ogrencimiz; " & Tarih & " tarihli derslerinize katilim durumunuz: " & Dersler & "."
        End If
        If RadioButton4.Checked Then
            SonucMesaj = "Degerli Velimiz; ogrenciniz " & IyelikEki(Adi) & " " & Tarih & " tarihli derslere katilim durumu: " & Dersler & "."
        End If
        Return SonucMesaj
    End Function

End Class
