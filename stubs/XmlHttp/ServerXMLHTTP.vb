' Stands in for MSXML2.ServerXMLHTTP (the COM HTTP client the program starts with CreateObject): Open, setRequestHeader,
' send and ResponseText, done as a real HTTP request with the framework's HttpWebRequest.
Imports System.IO
Imports System.Net
Imports System.Runtime.InteropServices
Imports System.Text

Namespace MSXML2

    <ProgId("MSXML2.ServerXMLHTTP")>
    Public Class ServerXMLHTTP
        Private _method As String
        Private _url As String
        Private ReadOnly _headers As New List(Of KeyValuePair(Of String, String))
        Private _responseText As String = ""

        ''' <summary>Starts a request; only synchronous requests are made (the program always passes False).</summary>
        Public Sub Open(bstrMethod As String, bstrUrl As String, Optional varAsync As Object = False,
                        Optional bstrUser As Object = Nothing, Optional bstrPassword As Object = Nothing)
            _method = bstrMethod
            _url = bstrUrl
            _headers.Clear()
            _responseText = ""
        End Sub

        Public Sub setRequestHeader(bstrHeader As String, bstrValue As String)
            _headers.Add(New KeyValuePair(Of String, String)(bstrHeader, bstrValue))
        End Sub

        ''' <summary>Sends the body as UTF-8 and keeps the answer's text, whatever its status code, as MSXML does.</summary>
        Public Sub send(Optional varBody As Object = Nothing)
            Dim req = CType(WebRequest.Create(_url), HttpWebRequest)
            req.Method = _method
            For Each h In _headers
                If String.Equals(h.Key, "Content-Type", StringComparison.OrdinalIgnoreCase) Then
                    req.ContentType = h.Value
                Else
                    req.Headers(h.Key) = h.Value
                End If
            Next
            If varBody IsNot Nothing AndAlso Not String.Equals(_method, "GET", StringComparison.OrdinalIgnoreCase) Then
                Dim data = Encoding.UTF8.GetBytes(CStr(varBody))
                req.ContentLength = data.Length
                Using s = req.GetRequestStream()
                    s.Write(data, 0, data.Length)
                End Using
            End If
            Dim resp As HttpWebResponse
            Try
                resp = CType(req.GetResponse(), HttpWebResponse)
            Catch ex As WebException When ex.Response IsNot Nothing
                resp = CType(ex.Response, HttpWebResponse)
            End Try
            Using r = resp, reader As New StreamReader(r.GetResponseStream(), Encoding.UTF8)
                _responseText = reader.ReadToEnd()
            End Using
        End Sub

        Public ReadOnly Property ResponseText As String
            Get
                Return _responseText
            End Get
        End Property
    End Class
End Namespace
