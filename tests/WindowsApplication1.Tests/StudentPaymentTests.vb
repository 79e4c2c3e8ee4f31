Imports System.Data.SqlServerCe
Imports WindowsApplication1
Imports WindowsApplication1.Database3DataSetTableAdapters

''' <summary>
''' Form47's "YENI ODEME AL" (Label33) takes a student's lesson payment under the next student receipt number.
''' </summary>
Public Class StudentPaymentTests

    ''' <summary>
    ''' Answers each message box with its first button and closes each receipt window, keeping the message
    ''' captions and the receipt numbers the receipts showed.
    ''' </summary>
    Private Shared Function Kapatici(ByVal gorulen As List(Of String)) As Timer
        ' Ticks every 100 ms on the UI thread, so it runs inside the modal loop of a message box
        ' or receipt window opened by the handler under test, and lets that handler return.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' ToList takes a snapshot of OpenForms, because closing a form
                               ' while looping over the live collection would change it mid-loop.
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then
                                       gorulen.Add(f.Text)
                                       ' The leftmost button is the first one, so a Yes/No box
                                       ' gets Yes and an OK box gets OK. A box with no button is
                                       ' just closed.
                                       Dim dugme = f.Controls.OfType(Of Button).OrderBy(Function(b) b.Left).FirstOrDefault()
                                       If dugme IsNot Nothing Then dugme.PerformClick() Else f.Close()
                                   ElseIf TypeOf f Is Form52 AndAlso f.Visible Then
                                       ' Keeps the number the receipt window showed, so the test
                                       ' can compare it with the number written to the database.
                                       gorulen.Add("Makbuz " & DirectCast(f, Form52).MakbuzNo)
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' Opens a new Database3 connection for each query and returns the first column of the first
    ''' row, which callers cast themselves.
    ''' </summary>
    Private Shared Function Deger(ByVal sql As String) As Object
        Using con As New SqlCeConnection(Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString)
            con.Open()
            Using cmd As New SqlCeCommand(sql, con)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        ' Runs the form's non-public handler named name_Click directly, with the form as sender. A
        ' name with no such handler makes GetMethod return Nothing and the call fail.
        f.GetType().GetMethod(name & "_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    Private Shared Function Ogrenci() As Form47
        ' Sets the user on Form5's default instance before Form47 is created, so anything the form
        ' reads from it sees this value.
        WindowsApplication1.My.MyProject.Forms.Form5.Kullanici = "Yonetici"
        ' Adds one attended lesson for S1, three days back, with a fee of 100.00 in the form's
        ' money format. This lesson is the 100.00 the test expects in Label45 before any payment.
        Call New MuhDersOgrenciTableAdapter().Insert("S1", "T1", "Veli", "Yilmaz", Today.Date.AddDays(-3), 1, "Kesirler", Format(100D, "#,##0.00"), "GELDI", "Matematik", "D")
        Dim f As New Form47()
        ' Fills the student's number and labels before Show, so they are already set when Show
        ' raises Load.
        f.OgrenciNomuz = "S1" : f.Label16.Text = "S1" : f.Label17.Text = "Ali CAN" : f.Label18.Text = "9-A"
        f.OGRAD.Text = "Ali" : f.OGRSOYAD.Text = "CAN"
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub Form47TakesALessonPaymentUnderTheNextStudentReceiptNumber()
        TestDb.Fresh()
        ' Starts the receipt counters from 3 and 5. After one student payment the asserts expect
        ' Ogrenci to move from 5 to 6 and Ogretmen to stay at 3.
        Call New MuhMakbuzTakipTableAdapter().MakbuzNoGuncelle(3, 5)
        Dim f As Form47 = Ogrenci()
        Dim gorulen As New List(Of String)
        ' Starts after the form is shown and before any click, so every box the save opens is
        ' answered.
        Dim t As Timer = Kapatici(gorulen)
        Try
            Assert.Equal(Format(100D, "#,##0.00"), f.Label45.Text)
            ' Opens the payment panel, Panel3.
            Tikla(f, "Label33")
            Assert.True(f.Panel3.Visible)
            ' The asserts expect 30 with ComboBox1 index 50 to mean 30.50, so the balance goes
            ' from 100.00 − 30.50 to 69.50.
            f.TextBox1.Text = "30" : f.ComboBox1.SelectedIndex = 50 : f.TextBox2.Text = "Anne" : f.TextBox3.Text = "Kurum"
            f.RadioButton7.Checked = True : f.CheckBox3.Checked = True
            ' Saves. The success box comes first, then the receipt window, and gorulen keeps them
            ' in that order.
            Tikla(f, "Label73")
            ' With RadioButton7 ticked, the payment is stored as K.KARTI and carries the new
            ' receipt number.
            Assert.Equal(6, CInt(Deger("SELECT MakbuzNo FROM MuhOgrenciOdeme WHERE OgrenciNo = 'S1' AND PesinKart = 'K.KARTI'")))
            Assert.Equal(6, CInt(Deger("SELECT Ogrenci FROM MuhMakbuzTakip")))
            Assert.Equal(3, CInt(Deger("SELECT Ogretmen FROM MuhMakbuzTakip")))
            Assert.Equal({"Kayit Basarili", "Makbuz 6"}, gorulen.ToArray())
            Assert.Equal(1, f.MuhOgrenciOdemeDataGridView.Rows.Count)
            Assert.Equal(Format(69.5D, "#,##0.00"), f.Label45.Text)
            Assert.False(f.Panel3.Visible)
        Finally
            ' Stops the timer, since Application.OpenForms is shared and a running timer would act
            ' on the forms of later tests.
            t.Stop()
            f.Dispose()
        End Try
        ' The history record is in Database1, not in Database3 where the payment itself went.
        Using con As New SqlCeConnection(Global.WindowsApplication1.My.MySettings.Default.Database1ConnectionString)
            con.Open()
            Using cmd As New SqlCeCommand("SELECT COUNT(*) FROM IslemGecmisiOgrenciYeni WHERE IslemTuru = 'Ders Ucreti Odeme'", con)
                Assert.Equal(1, CInt(cmd.ExecuteScalar()))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Form46EnterOnASurnameThatFindsNoStudentOpensNoPayment()
        TestDb.Fresh()
        ' One student exists, so the search runs against real data, but the surname Ak does not
        ' match Zzz.
        Call New OgrencilerTableAdapter().Insert("101", "Ali", "Ak", "9-A", 10, Today.Date, Today.Date, 0, 5, "", "", Today.Date, 0)
        Dim acilan As New List(Of String)
        ' Any Form47 that becomes visible is recorded by its Label16 and closed. A wrongly opened
        ' payment form then shows up in acilan instead of blocking the test.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f47 As Form47 In Application.OpenForms.OfType(Of Form47).Where(Function(x) x.Visible).ToList()
                                   acilan.Add(f47.Label16.Text)
                                   f47.Close() : f47.Dispose()
                               Next
                           End Sub
        Dim f As New Form46()
        f.Show()
        t.Start()
        Try
            f.RadioButton1.Checked = True
            f.TextBox1.Text = "Zzz"
            ' Raises the handler as an Enter key press, with the text box as sender.
            f.GetType().GetMethod("TextBox1_KeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f.TextBox1, New KeyEventArgs(Keys.Enter)})
            Assert.Empty(acilan)
        Finally
            t.Stop()
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Form47RefusesAPaymentWithNoAmount()
        TestDb.Fresh()
        Dim f As Form47 = Ogrenci()
        Dim gorulen As New List(Of String)
        Dim t As Timer = Kapatici(gorulen)
        Try
            ' Opens the panel and saves at once, with the amount box left empty.
            Tikla(f, "Label33")
            Tikla(f, "Label73")
            Assert.Equal({"Tutar Girilmemis"}, gorulen.ToArray())
            Assert.Equal(0, CInt(Deger("SELECT COUNT(*) FROM MuhOgrenciOdeme")))
            ' The student counter is still 0, so a refused payment uses up no receipt number.
            Assert.Equal(0, CInt(Deger("SELECT Ogrenci FROM MuhMakbuzTakip")))
            ' The panel stays open, so the amount can still be entered.
            Assert.True(f.Panel3.Visible)
        Finally
            t.Stop()
            f.Dispose()
        End Try
    End Sub
End Class
