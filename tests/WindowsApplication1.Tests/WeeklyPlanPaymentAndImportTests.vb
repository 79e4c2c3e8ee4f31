Imports System.Data.SqlServerCe
Imports WindowsApplication1
Imports WindowsApplication1.Database3DataSetTableAdapters

Public Class WeeklyPlanPaymentAndImportTests

    ''' <summary>
    ''' Answers each message box with its first button and closes each other modal window it is told to,
    ''' keeping the names of the windows that opened.
    ''' </summary>
    Private Shared Function Kapatici(ByVal acilan As List(Of String), ParamArray kapatilacak() As String) As Timer
        ' Message boxes get their leftmost button clicked, or are closed if they have no button. A
        ' form named in kapatilacak is closed only while it is visible, and its type name is added
        ' to acilan so a test can assert which windows opened and how often.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then
                                       Dim dugme = f.Controls.OfType(Of Button).OrderBy(Function(b) b.Left).FirstOrDefault()
                                       If dugme IsNot Nothing Then dugme.PerformClick() Else f.Close()
                                   ElseIf kapatilacak.Contains(f.GetType().Name) AndAlso f.Visible Then
                                       acilan.Add(f.GetType().Name)
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' Deger uses the Database2 connection when db is 2 and Database3 for any other value. It
    ''' returns the first column of the first row, or Nothing when there are no rows, which CStr
    ''' turns into "" and CInt into 0.
    ''' </summary>
    Private Shared Function Deger(ByVal db As Integer, ByVal sql As String) As Object
        Dim cs As String = If(db = 2, Global.WindowsApplication1.My.MySettings.Default.Database2ConnectionString, Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString)
        Using con As New SqlCeConnection(cs)
            con.Open()
            Using cmd As New SqlCeCommand(sql, con)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        ' Tikla calls the form's non-public handler named name & "_Click" with the form as sender.
        ' The handler runs without its label being clicked, but it must take (sender, EventArgs).
        f.GetType().GetMethod(name & "_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Form6SavesTheWeeklyGridAsANamedPlanAndPutsItBack()
        TestDb.Fresh()
        ' The user name is set on Form5's default instance before the screen opens.
        WindowsApplication1.My.MyProject.Forms.Form5.Kullanici = "Yonetici"
        Dim f As New Form6()
        f.Show()
        Dim t As Timer = Kapatici(New List(Of String))
        Try
            ' Only cell (0, 0) is marked "Dolu". After the plan is saved as "Sabah Plani", its
            ' stored columns s1s and s21s are expected to read "k" and "a".
            f.DataGridView1.Rows(0).Cells(0).ToolTipText = "Dolu"
            Tikla(f, "Label231")
            f.TextBox26.Text = "Sabah Plani"
            Tikla(f, "Label269")
            Assert.Equal("k", CStr(Deger(2, "SELECT s1s FROM DersKapatmaSinif WHERE PlanAdi = 'Sabah Plani'")))
            Assert.Equal("a", CStr(Deger(2, "SELECT s21s FROM DersKapatmaSinif WHERE PlanAdi = 'Sabah Plani'")))

            Tikla(f, "Label230")
            Tikla(f, "Label232")
            ' After the two label handlers run, the first saved plan is selected. Label272 must
            ' then put "Dolu" back in cell (0, 0) and "Bos" in cell (0, 1).
            f.DataGridView5.CurrentCell = f.DataGridView5.Rows(0).Cells(0)
            Tikla(f, "Label272")
            Assert.Equal("Dolu", f.DataGridView1.Rows(0).Cells(0).ToolTipText)
            Assert.Equal("Bos", f.DataGridView1.Rows(0).Cells(1).ToolTipText)
        Finally
            t.Stop()
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Form48TakesATeacherPaymentWithTheNextReceiptNumberAndPrintsTheLessonTable()
        TestDb.Fresh()
        WindowsApplication1.My.MyProject.Forms.Form5.Kullanici = "Yonetici"
        ' The default instance is used and its teacher fields are set before Show, so the screen
        ' opens for T1.
        Dim f As Form48 = WindowsApplication1.My.MyProject.Forms.Form48
        f.OgretmenNomuz = "T1" : f.Label16.Text = "T1" : f.Label17.Text = "Veli YILMAZ" : f.Label18.Text = "Matematik"
        f.Show()
        Dim acilan As New List(Of String)
        Dim t As Timer = Kapatici(acilan, "Form60")
        Try
            Tikla(f, "Label58")
            Assert.True(f.Panel4.Visible)
            ' TextBox1 holds "300" and ComboBox1 sits at index 50, and Label28 is expected to show
            ' 300.5 formatted "#,##0.00". On the first payment, both the receipt number and
            ' MuhMakbuzTakip's Ogretmen value must be 1.
            f.TextBox1.Text = "300" : f.ComboBox1.SelectedIndex = 50 : f.TextBox2.Text = "Kurum" : f.TextBox3.Text = "Veli Yilmaz"
            Tikla(f, "Label67")
            Assert.Equal(1, CInt(Deger(3, "SELECT MakbuzNo FROM MuhOgretmenOdeme WHERE OgretmenNo = 'T1'")))
            Assert.Equal(1, CInt(Deger(3, "SELECT Ogretmen FROM MuhMakbuzTakip")))
            Assert.Equal(Format(300.5D, "#,##0.00"), f.Label28.Text)
            Assert.False(f.Panel4.Visible)

            Call New MuhDersOgretmenTableAdapter().Insert("S1", "T1", "Ali", "Can", Today.Date, 1, "Kesirler", Format(120D, "#,##0.00"), "GELDI", "9-A")
            ' The form's adapter is refilled so the lesson just inserted is in the table Label66
            ' reads. Form60 must then open once, with VeriMiktari 1 for that one row.
            f.MuhDersOgretmenTableAdapter.FillBy(f.Database3DataSet.MuhDersOgretmen, "T1")
            Tikla(f, "Label66")
            Assert.Equal({"Form60"}, acilan.ToArray())
            Assert.Equal(1, WindowsApplication1.My.MyProject.Forms.Form60.VeriMiktari)
        Finally
            t.Stop()
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Form65SendsTheChosenCollectionsAndPaymentsToExcel()
        ' Fresh returns the folder where the export is expected. Single later requires exactly one
        ' .xlsx file there.
        Dim dir As String = TestDb.Fresh()
        WindowsApplication1.My.MyProject.Forms.Form5.Kullanici = "Yonetici"
        Call New OgrencilerTableAdapter().Insert("901", "Ayse", "Kaya", "9-A", 10, Today.Date, Today.Date, 0, 5, "", "", Today.Date, 0)
        Call New MuhOgrenciOdemeTableAdapter().Insert("901", Today.Date, Format(250D, "#,##0.00"), 7, "Anne", "Kurum", "", "NAKIT", "Ayse", "Kaya", "9-A")
        Call New DigerGiderlerTableAdapter().Insert("G1", "Kira", "Ekim kirasi", Today.Date, Format(100D, "#,##0.00"))
        Call New DigerGiderlerTableAdapter().Insert("G2", "Yemek", "Ogle", Today.Date, Format(40D, "#,##0.00"))
        Dim f As New Form65()
        f.Show()
        Try
            ' The range runs from yesterday to today, so all of today's rows fall inside it.
            f.DateTimePicker1.Value = Today.Date.AddDays(-1)
            f.DateTimePicker2.Value = Today.Date
            ' Only the "Kira" kind of the other expenses is ticked.
            For Each r As DataGridViewRow In f.DataGridView2.Rows
                If Trim(CStr(r.Cells(1).Value)) = "Yemek" Then r.Cells(0).Value = False
            Next
            Tikla(f, "Label11")
        Finally
            f.Dispose()
        End Try
        ' The form is disposed before the workbook is opened, so the file is read only after the
        ' screen is gone.
        Dim dosya As String = Directory.GetFiles(dir, "*.xlsx").Single()
        Using p As New OfficeOpenXml.ExcelPackage(New FileInfo(dosya))
            Dim hucreler = p.Workbook.Worksheets(1).Cells.Where(Function(c) c.Value IsNot Nothing).Select(Function(c) CStr(c.Value)).ToList()
            Assert.Contains("Ayse Kaya", hucreler)
            Assert.Contains("Ekim kirasi", hucreler)
            Assert.DoesNotContain("Ogle", hucreler)
            ' 150.00 is 250 minus 100, the payment less the only ticked expense. The unticked
            ' "Ogle" row must be absent.
            Assert.Contains(Format(150D, "#,##0.00"), hucreler)
        End Using
    End Sub

    <Fact>
    Public Sub Form6OpensTheExcelStudentImport()
        TestDb.Fresh()
        Dim f As New Form6()
        f.Show()
        Dim acilan As New List(Of String)
        Dim t As Timer = Kapatici(acilan, "Form35")
        Try
            ' Label1 must open Form35 exactly once. The timer closes it, so the call returns.
            Tikla(f, "Label1")
            Assert.Equal({"Form35"}, acilan.ToArray())
        Finally
            ' The timer is stopped before the form goes, so it stops closing windows after this
            ' test.
            t.Stop()
            f.Dispose()
        End Try
    End Sub

End Class
