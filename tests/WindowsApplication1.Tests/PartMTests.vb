Imports System.Net
Imports System.Net.Sockets
Imports System.Runtime.InteropServices

''' <summary>
''' Excel, Word, MSXML2.ServerXMLHTTP and the SMS provider, driven as the forms drive them: CreateObject by ProgId and
''' late-bound calls written as the forms write them.
''' </summary>
Public Class PartMTests

    <Fact>
    Public Sub ExcelExportIsSavedWhenShownAndOpensAgain()
        TestDb.Fresh()
        ' As Form12's teacher list: a new book, its first sheet, values from grid cells (DBNull among them).
        Dim exapp As Object = CreateObject("Excel.Application")
        Dim exbook As Object = exapp.Workbooks.Add
        Dim exsheet As Object = exbook.Worksheets(1)
        exapp.Columns("A").ColumnWidth = 5
        exapp.Cells(1, 1).Value = "OGRETMEN LISTESI"
        exapp.Range(exapp.Cells(1, 1), exapp.Cells(1, 4)).Merge()
        exapp.Cells(3, 1).Value = 1
        exapp.Cells(3, 2).Value = "Ayşe"
        exapp.Cells(3, 3).Value = DBNull.Value
        exapp.Range("A3:D" & Trim(3)).Select()
        exapp.Selection.Borders.Color = 0L
        exapp.Selection.interior.color = RGB(220, 220, 220)
        exapp.selection.horizontalAlignment = 2
        exapp.Cells(3, 4).Font.Color = Color.Red
        exapp.Visible = True

        Dim saved As String = exbook.FullName
        Assert.True(File.Exists(saved))
        Assert.Equal("Kitap1.xlsx", Path.GetFileName(saved))

        ' As Form35's student import: a blank book, then the file opened; Cells reads the opened book.
        Dim APP As Object = CreateObject("Excel.Application")
        APP.Visible = False
        Dim KITAPLIK As Object = APP.Workbooks.Add
        APP.Workbooks.Open(saved)
        Assert.Equal("OGRETMEN LISTESI", Trim(APP.Cells(1, 1).Value))
        Assert.Equal("Ayşe", Trim(APP.Cells(3, 2).Value))
        Assert.Equal(1, CInt(APP.Cells(3, 1).Value))
        Assert.Equal("", Trim(APP.Cells(3, 3).Value))
        APP.Workbooks.Close()
        APP.Quit()
    End Sub

    <Fact>
    Public Sub ExcelCellsGoToTheSelectedSheetAndPasteAtTheSelection()
        TestDb.Fresh()
        ' As Form119: one named sheet per group, added after the last once the default sheets are used up.
        Dim excel As Object = CreateObject("Excel.Application")
        Dim book As Object = excel.Workbooks.Add()
        For n = 1 To 4
            If n > book.Worksheets.Count Then book.Worksheets.Add(After:=book.Worksheets(book.Worksheets.Count))
            Dim sheet As Object = book.Worksheets(n)
            sheet.Name = "Grup " & n
            sheet.PageSetup.Orientation = 2
            book.Worksheets(n).Select()
            excel.Cells(1, 1).Value = "Yoklama " & n
        Next
        Assert.Throws(Of COMException)(Sub() book.Worksheets(2).Name = "Grup 1")
        ' As Form115: a template block copied into place at the selection, then cleared.
        excel.Cells(1, 10).Value = "SAAT"
        excel.Range(excel.cells(1, 10), excel.Cells(2, 18)).Copy()
        excel.Range(excel.Cells(5, 1), excel.Cells(6, 9)).Select()
        book.Worksheets(4).Paste()
        excel.Range(excel.cells(1, 10), excel.Cells(2, 18)).Clear()
        Assert.Equal("SAAT", excel.Cells(5, 1).Value)
        Assert.Null(excel.Cells(1, 10).Value)
        excel.Visible = True

        Dim again As Object = CreateObject("Excel.Application")
        Dim opened As Object = again.Workbooks.Open(book.FullName)
        Assert.Equal(4, CInt(opened.Worksheets.Count))
        opened.Worksheets(4).Select()
        Assert.Equal("Grup 4", opened.Worksheets(4).Name)
        Assert.Equal("Yoklama 4", again.Cells(1, 1).Value)
        Assert.Equal("SAAT", again.Cells(5, 1).Value)
        opened.Worksheets(2).Select()
        Assert.Equal("Yoklama 2", again.Cells(1, 1).Value)
    End Sub

    <Fact>
    Public Sub WordDocumentIsSavedWithItsTextWhenShown()
        TestDb.Fresh()
        ' As Form17.4's lesson list and Form55.3's card: typed heading, a table per teacher, merged cells.
        Dim wApp As Object = CreateObject("Word.Application")
        Dim wDoc As Object = wApp.Documents.Add()
        wApp.Selection.Font.Bold = True
        wApp.Selection.Paragraphs.Alignment = 1
        wApp.Selection.TypeText("Ogretmen Dersleri El Listesi" & vbCr & vbCr)
        wApp.Selection.EndKey(6)
        wApp.Selection.TypeText("Ogretmen" & vbTab & ": Ali Veli" & vbCr)
        Dim wrange As Object = wApp.Selection.Range()
        wDoc.Tables.Add(wrange, 2, 7, 1, 1)
        Dim wTable As Object = wDoc.Tables(1)
        wTable.Cell(1, 1).range.Text = "Tarih"
        wTable.Cell(1, 1).range.Shading.BackgroundPatternColorIndex = 16
        wTable.Cell(2, 1).Merge(MergeTo:=wTable.Cell(2, 5))
        wTable.Cell(2, 2).Range.Text = "Matematik"
        Assert.Throws(Of COMException)(Function() wTable.Cell(2, 4))
        wApp.Selection.InsertBreak(7)
        wApp.Selection.TypeText("VELİ İMZA")
        wApp.Visible = True

        Dim saved As String = wDoc.FullName
        Assert.Equal("Belge1.rtf", Path.GetFileName(saved))
        Using box As New RichTextBox()
            box.Rtf = File.ReadAllText(saved)
            Assert.Contains("Ogretmen Dersleri El Listesi", box.Text)
            Assert.Contains("Ali Veli", box.Text)
            Assert.Contains("Tarih", box.Text)
            Assert.Contains("Matematik", box.Text)
            Assert.Contains("VELİ İMZA", box.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SmsReachesTheProviderAndLowersTheCredit()
        Dim port = FreePort()
        Dim server As New SmsProvider.Server("http://localhost:" & port & "/") With {.LogFile = ""}
        server.AddAccount("kurum", "gizli", 10, "KURSUM")
        server.Start()
        Try
            WindowsApplication1.My.MySettings.Default.SmsSaglayiciAdresi = "http://localhost:" & port
            WindowsApplication1.My.MySettings.Default.SmsGonderenAdiSaglayiciAdresi = "http://localhost:" & port

            ' Form74's settings check: the sender names of the account.
            Dim WinHTTPReq As Object = CreateObject("MSXML2.ServerXMLHTTP")
            WinHTTPReq.Open("POST", WindowsApplication1.My.MySettings.Default.SmsGonderenAdiSaglayiciAdresi & "/json/syncreply/GetSenders", False)
            WinHTTPReq.setRequestHeader("Content-Type", "application/json")
            WinHTTPReq.send("{""Credential"":{""Username"":""kurum"",""Password"":""gizli"",""ResellerID"":2}}")
            Dim aaa As String = WinHTTPReq.ResponseText
            Assert.Equal("200", aaa.Substring(aaa.IndexOf("Code") + 6, 3))
            Dim i = aaa.IndexOf("SenderName", 0) + 13
            Assert.Equal("KURSUM", aaa.Substring(i, aaa.IndexOf(Chr(34), i) - i))

            ' Form75.2's Mesaj_Gonder: one request for many numbers; the id comes back before the status.
            Dim webRequest As Object = CreateObject("MSXML2.ServerXMLHTTP")
            webRequest.Open("POST", WindowsApplication1.My.MySettings.Default.SmsSaglayiciAdresi & "/api/v1/NtoN", False)
            webRequest.setRequestHeader("Content-Type", "application/json")
            webRequest.send("{""api_id"":""kurum"",""api_key"":""gizli"",""sender"":""KURSUM"",""message_type"":""normal"",""message_content_type"":""bilgi"",""phones"": [ {""phone"":""5551112233"",""message"":""Yarin ders yok""}, {""phone"":""5554445566"",""message"":""Yarin ders yok""} ] }")
            Dim DonenMesaj As String = webRequest.ResponseText
            Dim Durum_Bas As Integer = DonenMesaj.IndexOf("status", 0) + 9
            Assert.Equal("succe", DonenMesaj.Substring(Durum_Bas, 5))
            Dim ID_Bas As Integer = DonenMesaj.IndexOf("id", 0) + 4
            Dim Mesaj_ID = DonenMesaj.Substring(ID_Bas, (Durum_Bas - 11) - ID_Bas)
            Assert.Equal({"5551112233", "5554445566"}, server.Sent.Select(Function(m) m.Phone).ToArray())
            Assert.All(server.Sent, Sub(m) Assert.Equal(Mesaj_ID, CStr(m.Id)))

            ' Form73's credit query: read from the end of the answer, two credits fewer.
            Dim MyHTTP As Object = CreateObject("MSXML2.ServerXMLHTTP")
            MyHTTP.Open("POST", WindowsApplication1.My.MySettings.Default.SmsSaglayiciAdresi & "/api/v1/user/information", False)
            MyHTTP.setRequestHeader("Content-Type", "application/json")
            MyHTTP.send("{""api_id"":""kurum"",""api_key"":""gizli""}")
            Dim gelencevab As String = MyHTTP.ResponseText
            Dim index = gelencevab.IndexOf("credit") + 8
            Assert.Equal("8", gelencevab.Substring(index, gelencevab.Length - index - 2))

            ' A wrong password is refused and sends nothing.
            webRequest.Open("POST", WindowsApplication1.My.MySettings.Default.SmsSaglayiciAdresi & "/api/v1/NtoN", False)
            webRequest.send("{""api_id"":""kurum"",""api_key"":""yanlis"",""sender"":""KURSUM"",""phones"": [ {""phone"":""5550000000"",""message"":""x""} ] }")
            DonenMesaj = webRequest.ResponseText
            Assert.NotEqual("succe", DonenMesaj.Substring(DonenMesaj.IndexOf("status", 0) + 9, 5))
            Assert.Equal(2, server.Sent.Count)
        Finally
            server.Stop()
        End Try
    End Sub

    Private Shared Function FreePort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim p = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return p
    End Function
End Class
