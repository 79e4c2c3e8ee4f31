' Stands in for the SMS providers the program talks to (the account and send API at api.vatansms.net and the sender-name
' API at api2.ekomesaj.com): a small local HTTP server that answers the same requests in the same shape, keeps
' the accounts' credit, lowers it for what is sent, and keeps every message it was sent (in memory and in
' gonderilen_sms.txt in its working directory).
Imports System.Collections
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Web.Script.Serialization

Public Class Account
    Public Password As String
    Public Credit As Integer
    Public Senders As New List(Of String)
End Class

Public Class SentMessage
    Public Id As Integer
    Public User As String
    Public Sender As String
    Public Phone As String
    Public Message As String
    Public Credits As Integer
    Public Time As Date
End Class

Public Class Server
    Private ReadOnly _listener As New HttpListener()
    Private ReadOnly _json As New JavaScriptSerializer()
    Private ReadOnly _lock As New Object()
    Private _nextId As Integer = 1000
    Public ReadOnly Accounts As New Dictionary(Of String, Account)
    Public ReadOnly Sent As New List(Of SentMessage)
    Public LogFile As String = "gonderilen_sms.txt"

    ''' <summary>prefix: the address to listen on, such as http://localhost:8090/</summary>
    Public Sub New(prefix As String)
        _listener.Prefixes.Add(prefix)
    End Sub

    Public Sub AddAccount(user As String, password As String, credit As Integer, ParamArray senders As String())
        Accounts(user) = New Account With {.Password = password, .Credit = credit, .Senders = senders.ToList()}
    End Sub

    Public Sub Start()
        _listener.Start()
        _listener.BeginGetContext(AddressOf OnRequest, Nothing)
    End Sub

    Public Sub [Stop]()
        _listener.Close()
    End Sub

    Private Sub OnRequest(ar As IAsyncResult)
        Dim ctx As HttpListenerContext
        Try
            ctx = _listener.EndGetContext(ar)
        Catch ex As Exception When TypeOf ex Is ObjectDisposedException OrElse TypeOf ex Is HttpListenerException
            Return
        End Try
        _listener.BeginGetContext(AddressOf OnRequest, Nothing)
        Dim body As String
        Using r As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
            body = r.ReadToEnd()
        End Using
        Dim answer As String
        SyncLock _lock
            answer = Handle(ctx.Request.Url.AbsolutePath, body)
        End SyncLock
        Dim data = Encoding.UTF8.GetBytes(answer)
        ctx.Response.ContentType = "application/json; charset=utf-8"
        ctx.Response.ContentLength64 = data.Length
        ctx.Response.OutputStream.Write(data, 0, data.Length)
        ctx.Response.Close()
    End Sub

    ''' <summary>The answer to one request, by its path and JSON body.</summary>
    Public Function Handle(path As String, body As String) As String
        Dim req As Dictionary(Of String, Object)
        Try
            req = CType(_json.DeserializeObject(body), Dictionary(Of String, Object))
        Catch ex As ArgumentException
            req = Nothing
        End Try
        If req Is Nothing Then Return Failure("Gecersiz istek")
        Select Case path.TrimEnd("/"c).ToLowerInvariant()
            Case "/api/v1/user/information" : Return Information(req)
            Case "/api/v1/nton" : Return SendMany(req)
            Case "/api/v1/report/detail" : Return Report(req)
            Case "/json/syncreply/getsenders" : Return Senders(req)
        End Select
        Return Failure("Bilinmeyen adres: " & path)
    End Function

    Private Function Login(user As Object, password As Object) As Account
        Dim a As Account = Nothing
        If user IsNot Nothing AndAlso Accounts.TryGetValue(CStr(user), a) AndAlso a.Password = CStr(password) Then Return a
        Return Nothing
    End Function

    Private Function Failure(message As String) As String
        Return "{""status"":""error"",""message"":" & _json.Serialize(message) & "}"
    End Function

    ''' <summary>Account information; the credit comes last, as the program reads it from the end.</summary>
    Private Function Information(req As Dictionary(Of String, Object)) As String
        Dim a = Login(Value(req, "api_id"), Value(req, "api_key"))
        If a Is Nothing Then Return Failure("Kullanici adi veya sifre hatali")
        Return "{""status"":""success"",""data"":{""name"":" & _json.Serialize(CStr(req("api_id"))) & ",""credit"":" & a.Credit & "}}"
    End Function

    ''' <summary>Credits one message costs: one up to 160 characters, else one per 153.</summary>
    Public Shared Function CreditsFor(message As String) As Integer
        If message.Length <= 160 Then Return 1
        Return CInt(Math.Ceiling(message.Length / 153.0))
    End Function

    ''' <summary>Sends one message to each phone; the answer gives the id before the status.</summary>
    Private Function SendMany(req As Dictionary(Of String, Object)) As String
        Dim user = Value(req, "api_id")
        Dim a = Login(user, Value(req, "api_key"))
        If a Is Nothing Then Return Failure("Kullanici adi veya sifre hatali")
        Dim sender = CStr(Value(req, "sender"))
        If Not a.Senders.Contains(sender) Then Return Failure("Gonderen adi tanimli degil: " & sender)
        Dim phones = TryCast(Value(req, "phones"), IEnumerable)
        Dim items = If(phones Is Nothing, New List(Of Dictionary(Of String, Object)), phones.Cast(Of Dictionary(Of String, Object)).ToList())
        If items.Count = 0 Then Return Failure("Gonderilecek numara yok")
        Dim cost = items.Sum(Function(p) CreditsFor(CStr(Value(p, "message"))))
        If cost > a.Credit Then Return Failure("Yetersiz kredi")
        a.Credit -= cost
        _nextId += 1
        For Each p In items
            Dim m As New SentMessage With {.Id = _nextId, .User = CStr(user), .Sender = sender, .Phone = CStr(Value(p, "phone")),
                .Message = CStr(Value(p, "message")), .Credits = CreditsFor(.Message), .Time = Now}
            Sent.Add(m)
            If LogFile <> "" Then
                File.AppendAllText(LogFile, String.Join(vbTab, m.Id, m.Time.ToString("yyyy-MM-dd HH:mm:ss"), m.User, m.Sender, m.Phone, m.Message) & vbLf, Encoding.UTF8)
            End If
        Next
        Return "{""id"":" & _nextId & ",""status"":""success"",""message"":""" & items.Count & " mesaj gonderildi""}"
    End Function

    ''' <summary>The delivery report of one send, by the id the send answered with.</summary>
    Private Function Report(req As Dictionary(Of String, Object)) As String
        Dim a = Login(Value(req, "api_id"), Value(req, "api_key"))
        If a Is Nothing Then Return Failure("Kullanici adi veya sifre hatali")
        Dim id As Integer
        If Not Integer.TryParse(CStr(If(Value(req, "id"), "")), id) Then Return Failure("Gecersiz id")
        Dim user = CStr(req("api_id"))
        Dim found = Sent.Where(Function(m) m.Id = id AndAlso m.User = user).ToList()
        If found.Count = 0 Then Return Failure("Bu id ile gonderim bulunamadi")
        Dim phones = found.Select(Function(m) New Dictionary(Of String, Object) From {
            {"phone", m.Phone}, {"message", m.Message}, {"credit", m.Credits}, {"status", "delivered"}}).ToList()
        Dim data As New Dictionary(Of String, Object) From {
            {"sender", found(0).Sender}, {"created_at", found(0).Time.ToString("yyyy-MM-dd HH:mm:ss")},
            {"total", found.Count}, {"credit", found.Sum(Function(m) m.Credits)}, {"phones", phones}}
        Return "{""status"":""success"",""data"":" & _json.Serialize(data) & "}"
    End Function

    ''' <summary>The account's sender names (the second provider's API): Code 200, or 401 for a wrong user or password.</summary>
    Private Function Senders(req As Dictionary(Of String, Object)) As String
        Dim cred = TryCast(Value(req, "Credential"), Dictionary(Of String, Object))
        Dim a = If(cred Is Nothing, Nothing, Login(Value(cred, "Username"), Value(cred, "Password")))
        If a Is Nothing Then Return "{""Code"":401,""Message"":""Kullanici adi veya sifre hatali""}"
        Return "{""Code"":200,""Message"":""OK"",""Senders"":[" &
            String.Join(",", a.Senders.Select(Function(s) "{""SenderName"":" & _json.Serialize(s) & "}")) & "]}"
    End Function

    Private Shared Function Value(d As Dictionary(Of String, Object), key As String) As Object
        Dim v As Object = Nothing
        d.TryGetValue(key, v)
        Return v
    End Function
End Class

''' <summary>
''' Runs the stand-in until Enter is pressed (or for ever without a console):
''' SmsProvider.exe [--port 8090] [--hesap kullanici:sifre:kredi:GONDEREN1,GONDEREN2]...
''' Without --hesap it has one account, demo / demo with 1000 credits and the sender name DEMO.
''' </summary>
Public Module Program
    Public Sub Main(args As String())
        Dim port = "8090"
        Dim server As Server = Nothing
        Dim accounts As New List(Of String())
        For i = 0 To args.Length - 2
            If args(i) = "--port" Then port = args(i + 1)
            If args(i) = "--hesap" Then accounts.Add(args(i + 1).Split(":"c))
        Next
        server = New Server("http://localhost:" & port & "/")
        If accounts.Count = 0 Then accounts.Add({"demo", "demo", "1000", "DEMO"})
        For Each a In accounts
            server.AddAccount(a(0), a(1), CInt(a(2)), If(a.Length > 3, a(3).Split(","c), New String() {}))
        Next
        server.Start()
        Console.WriteLine("SMS saglayici http://localhost:" & port & "/ adresinde calisiyor.")
        If Console.In.ReadLine() Is Nothing Then Threading.Thread.Sleep(Threading.Timeout.Infinite)
        server.Stop()
    End Sub
End Module
