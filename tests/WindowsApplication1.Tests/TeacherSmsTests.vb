Imports System.Data.SqlServerCe
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports WindowsApplication1

''' <summary>
''' Form88's teacher list, within the form, takes a tick like the student list and its free SMS reaches the
''' provider stand-in.
''' </summary>
Public Class TeacherSmsTests

    ''' <summary>
    ''' Connection strings are read once. The tests below point each query at the database that
    ''' holds its table.
    ''' </summary>
    Private Shared ReadOnly Db1 As String = WindowsApplication1.My.MySettings.Default.Database1ConnectionString
    Private Shared ReadOnly Db2 As String = WindowsApplication1.My.MySettings.Default.Database2ConnectionString
    Private Shared ReadOnly Db3 As String = WindowsApplication1.My.MySettings.Default.Database3ConnectionString

    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        f.GetType().GetMethod(name & "_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    Private Shared Sub SatirTikla(ByVal g As DataGridView, ByVal satir As Integer)
        g.CurrentCell = g.Rows(satir).Cells(0)
        ' Sets the current cell first, then raises the protected OnCellContentClick for cell 0 of
        ' that row, as a click on its tick box would.
        g.GetType().GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(g, {New DataGridViewCellEventArgs(0, satir)})
    End Sub

    Private Shared Function Sql(ByVal baglanti As String, ByVal komut As String) As Object
        Using con As New SqlCeConnection(baglanti)
            con.Open()
            Using cmd As New SqlCeCommand(komut, con)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Clicks the button while answering Yes to each confirmation and closing the other message boxes.</summary>
    Private Shared Function Gonder(ByVal f As Form, ByVal dugme As String) As String
        Dim mesajlar As New List(Of String)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each k As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If Not k.GetType().Name.Contains("MessageBox") Then Continue For
                                       ' The body text is taken from the message box's private
                                       ' string fields and joined, because its controls do not
                                       ' expose it.
                                       mesajlar.Add(String.Join(" ", k.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).
                                           Where(Function(a) a.FieldType Is GetType(String)).Select(Function(a) CStr(a.GetValue(k)))))
                                       ' Clicks a button whose text is Yes, ignoring the &
                                       ' mnemonic and case. A box with no such button is closed.
                                       Dim evet = k.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "").Equals("Yes", StringComparison.OrdinalIgnoreCase))
                                       If evet IsNot Nothing Then evet.PerformClick() Else k.Close()
                                   Next
                               End Sub
            ' Starts before the click, because the handler blocks in each modal box until the
            ' timer answers it. The Using block disposes the timer when the handler returns.
            t.Start()
            Tikla(f, dugme)
        End Using
        Return String.Join(vbLf, mesajlar)
    End Function

    <Fact>
    Public Sub Form88SendsAFreeSmsToATickedTeacher()
        TestDb.Fresh()
        ' These credentials match the account registered on the SMS server below.
        Sql(Db2, "UPDATE Bilgiler SET Bilgi = 'kurum' WHERE BilgiKodu = 9")
        Sql(Db2, "UPDATE Bilgiler SET Bilgi = 'gizli' WHERE BilgiKodu = 10")
        ' The sender name must exist here and match the account's sender name.
        Sql(Db1, "INSERT INTO Sms_Gonderen_Adlari (gonderen_adi) VALUES ('KURSUM')")
        ' The teacher and the phone number below are what the ticked grid row sends to.
        Sql(Db3, "INSERT INTO Ogretmenler (OgretmenKodu, Adi, Soyadi, Bransi, VerdigiDers) VALUES ('T1', 'Ayşe', 'Kaya', 'Matematik', 0)")
        Sql(Db3, "INSERT INTO OgretmenTel (Kod, Telno, AdiSoyadi) VALUES ('T1', '05551112233', 'Ayşe Kaya')")
        ' Port 0 lets the system choose a free port. The listener is stopped so the SMS server can
        ' take that port.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim adres = "http://localhost:" & CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Dim server As New SmsProvider.Server(adres & "/") With {.LogFile = ""}
        ' The account uses the credentials and sender name stored above.
        server.AddAccount("kurum", "gizli", 10, "KURSUM")
        server.Start()
        ' The form sends to this local address instead of a remote one.
        WindowsApplication1.My.MySettings.Default.SmsSaglayiciAdresi = adres
        Dim f As New Form88()
        Try
            f.Show()
            ' The teacher grid must lie fully inside the form's client area.
            Assert.True(f.ClientRectangle.Contains(f.DataGridView1.Bounds))
            SatirTikla(f.DataGridView1, 0)
            ' One tick makes the selected count read 1.
            Assert.Equal("1", f.Label14.Text)
            ' [AdSoyadOgrt] is replaced by the teacher's name.
            f.TextBox1.Text = "Sayın [AdSoyadOgrt], toplantı yarın."
            Tikla(f, "Label35")
            ' Label36 sends. Gonder answers the confirmation and returns every message shown.
            Assert.Contains("BASARIYLA GONDERILDI", Gonder(f, "Label36"))
            ' Exactly one SMS reached the server.
            Dim giden = Assert.Single(server.Sent)
            Assert.Equal("05551112233", giden.Phone)
            ' The placeholder became Ayse Kaya, and Turkish letters arrive as plain ASCII: Sayın
            ' becomes Sayin, and so on.
            Assert.Equal("Sayin Ayse Kaya, toplanti yarin.", giden.Message)
            ' The history row records the teacher's mobile as the audience.
            Assert.Equal("Ogretmenin Cebine", Sql(Db1, "SELECT Hedef_Kitle FROM Sms_Gecmisi"))
        Finally
            f.Dispose()
            ' Stops the server after the form is disposed, even when an assert fails.
            server.Stop()
        End Try
    End Sub
End Class
