Imports System.Reflection
Imports WindowsApplication1
Imports WindowsApplication1.Database2DataSetTableAdapters
Imports WindowsApplication1.Database3DataSetTableAdapters

Public Class TimetableSettingsAndReportTests

    ''' <summary>
    ''' Olay invokes a protected instance method of the control by name, such as OnClick or
    ''' OnGotFocus, with EventArgs.Empty. This runs the handlers the form attached to that event
    ''' without a real click or focus change. If the name is wrong, GetMethod returns Nothing and
    ''' the Invoke call throws.
    ''' </summary>
    Private Shared Sub Olay(ByVal ctl As Control, ByVal ad As String)
        ctl.GetType().GetMethod(ad, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Closes the message boxes the screens show on success, so the test is not held by them.
    ''' </summary>
    Private Shared Function MesajKapatici() As Timer
        ' This is a WinForms Timer, since it has Tick and Interval. Its Tick only fires while
        ' window messages are being pumped, which includes a message box's own modal loop, so it
        ' can close the box from inside the call that is blocked on it.
        Dim t As New Timer() With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               ' The open forms are copied with ToList first, because closing a
                               ' form changes Application.OpenForms while the loop is still
                               ' reading it.
                               For Each acik As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   ' Any open form whose type name contains "MessageBox" is
                                   ' closed, with no button clicked.
                                   If acik.GetType().Name.Contains("MessageBox") Then acik.Close()
                               Next
                           End Sub
        t.Start()
        ' The timer keeps running until the caller disposes of it, as the contract test does right
        ' after the save call returns.
        Return t
    End Function

    ''' <summary>
    ''' Alan reads a non-public instance field of the form by name, ignoring case, so a test can
    ''' check totals the form keeps only in private fields. An unknown name gives Nothing from
    ''' GetField, and GetValue then throws.
    ''' </summary>
    Private Shared Function Alan(ByVal f As Form, ByVal ad As String) As Object
        Return f.GetType().GetField(ad, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.IgnoreCase).GetValue(f)
    End Function

    <Fact>
    Public Sub TeacherTimetableOpensWithItsBoundTeacherGrid()
        TestDb.Fresh()
        Dim ogrt As New OgretmenlerTableAdapter()
        ogrt.Insert("T9", "Zeynep", "Aksoy", "Fizik", 0)
        Dim f As New Form116()
        Try
            f.Show()
            Assert.False(f.IsDisposed)
            ' Appending "" turns a Nothing or DBNull cell, such as the grid's empty new-row line,
            ' into an empty string before CStr and Trim run. Columns 2 and 3 are expected to hold
            ' the first and last names.
            Dim adlar = f.OgretmenlerDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Trim(CStr(r.Cells(2).Value & "")) & " " & Trim(CStr(r.Cells(3).Value & "")))
            Assert.Contains("Zeynep Aksoy", adlar)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SettingsScreenListsBranchesAndAddsATopicOnClick()
        TestDb.Fresh()
        Dim br As New BranslarTableAdapter()
        br.Insert("Astronomi")
        Dim f As New Form7()
        Try
            f.Show()
            Assert.False(f.IsDisposed)
            ' The tab is selected and pending messages are processed before the grid is read, so
            ' whatever the form does on that tab change has run first.
            f.TabControl1.SelectedTab = f.TabPage2
            Application.DoEvents()
            Dim dallar = f.BranslarDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Trim(CStr(r.Cells(0).Value & "")))
            Assert.Contains("Astronomi", dallar)

            f.TabControl1.SelectedTab = f.TabPage5
            Application.DoEvents()
            f.TextBox4.Text = "Uzay Yolculuklari"
            ' Label173's Click handlers run with TextBox4 already filled. The check reloads
            ' Konular into a new dataset, so it tests what reached the database rather than the
            ' form's own copy.
            Olay(f.Label173, "OnClick")
            Dim ds As New Database2DataSet()
            Dim konu As New KonularTableAdapter()
            konu.Fill(ds.Konular)
            Assert.Contains("Uzay Yolculuklari", ds.Konular.Rows.Cast(Of DataRow)().Select(Function(r) Trim(CStr(r(0)))))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TopicOfManyWordsIsShortenedOnItsButton()
        TestDb.Fresh()
        Dim f As New Form7()
        Try
            f.Show()
            ' The topic is 31 copies of "Konular" joined by spaces. Setting Text alone is expected
            ' to rewrite Button13 so that it starts with the shortened "Kon. Kon.".
            f.TextBox4.Text = String.Join(" ", Enumerable.Repeat("Konular", 31))
            Assert.StartsWith("Kon. Kon.", f.Button13.Text)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub TimetableWeekOfASundayEndsThatSunday()
        TestDb.Fresh()
        Dim f As New Form116()
        Try
            f.Show()
            ' VB date literals are month/day/year.
            Dim pazar As Date = #3/8/2026#
            f.MonthCalendar1.SetDate(pazar)
            ' The DateSelected handler is invoked directly because SetDate raises DateChanged, not
            ' DateSelected. The test expects the handler to widen the selection to the six days
            ' before the chosen Sunday through that Sunday.
            f.GetType().GetMethod("MonthCalendar1_DateSelected", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f.MonthCalendar1, New DateRangeEventArgs(pazar, pazar)})
            Assert.Equal(pazar.AddDays(-6), f.MonthCalendar1.SelectionStart.Date)
            Assert.Equal(pazar, f.MonthCalendar1.SelectionEnd.Date)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ContractTextIsSavedUnderTheNameGiven()
        TestDb.Fresh()
        Dim f As New Form7()
        Try
            f.Show()
            Assert.False(f.IsDisposed)
            f.RichTextBox1.Text = "Kurs ucreti pesin odenir."
            ' The closer is started before Sozlesme_Kayit so that any message box the save shows
            ' is dismissed and the call can return.
            Dim kapatici = MesajKapatici()
            f.Sozlesme_Kayit("Yaz Donemi")
            kapatici.Dispose()
            Dim ds As New Database2DataSet()
            Dim s As New SozlesmelerTableAdapter()
            s.Fill(ds.Sozlesmeler)
            ' Single throws on zero matches and on more than one match, so this also checks the
            ' name was saved exactly once.
            Dim satir = ds.Sozlesmeler.Rows.Cast(Of DataRow)().Single(Function(r) Trim(CStr(r("Metin_Adi"))) = "Yaz Donemi")
            Assert.Contains("Kurs ucreti pesin odenir.", CStr(satir("Icerik")))
            Assert.Equal("Yaz Donemi", Trim(f.SozlesmelerComboBox.Text))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SchoolReportFindsAStudentsRowsAndTotalsPaymentsByMonth()
        TestDb.Fresh()
        Dim ogr As New OgrencilerTableAdapter()
        ogr.Insert("501", "Ece", "Sari", "10-A", 0, Nothing, Nothing, 0, 0, "N", "H", Today, 0)
        Dim odeme As New MuhOgrenciOdemeTableAdapter()
        ' Amounts are stored as text formatted "#,##0.00". There are two payments in month 3 of
        ' the same year and one in month 4.
        odeme.Insert("501", New Date(2024, 3, 4), Format(100.5D, "#,##0.00"), 1, "Veli", "Kurum", "", "NAKIT", "Ece", "Sari", "10-A")
        odeme.Insert("501", New Date(2024, 3, 20), Format(50D, "#,##0.00"), 2, "Veli", "Kurum", "", "NAKIT", "Ece", "Sari", "10-A")
        odeme.Insert("501", New Date(2024, 4, 2), Format(75D, "#,##0.00"), 3, "Veli", "Kurum", "", "NAKIT", "Ece", "Sari", "10-A")
        Dim f As New Form117()
        Try
            f.Show()
            Assert.False(f.IsDisposed)
            Assert.Contains("501", f.OgrencilerDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Trim(CStr(r.Cells(4).Value & ""))))
            ' After AyToplamiBul("501"), the field mart must hold 150.5, which is 100.5 + 50 from
            ' the two month-3 payments. The field nisan must hold the single 75, and ocak must
            ' stay 0 because no payment falls there.
            f.AyToplamiBul("501")
            Assert.Equal(150.5D, CDec(Alan(f, "mart")))
            Assert.Equal(75D, CDec(Alan(f, "nisan")))
            Assert.Equal(0D, CDec(Alan(f, "ocak")))
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub FocusColoursTheSearchBox()
        TestDb.Fresh()
        Dim f As New Form23()
        Try
            f.Show()
            Assert.False(f.IsDisposed)
            ' The focus methods are called directly, so the colour change does not depend on the
            ' test window really getting focus.
            Olay(f.TextBox1, "OnGotFocus")
            Assert.Equal(Color.PaleGoldenrod, f.TextBox1.BackColor)
            Olay(f.TextBox1, "OnLostFocus")
            Assert.Equal(Color.White, f.TextBox1.BackColor)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub LessonReminderListsTheDaysTeachersAndPreparesTheChosenOnesMessages()
        TestDb.Fresh()
        Dim ders As New DerslerTableAdapter()
        ' Today has a Dersler lesson for T1 and a group lesson for T2. T3's lesson is tomorrow,
        ' and only T1 has a phone row.
        ders.Insert(Today, "301", "T1", "Ali", "Veli", "Ayse", "Kaya", "Turev", 3, "10:00", "11-B", "D1", "", "Matematik")
        ders.Insert(Today.AddDays(1), "302", "T3", "Can", "Er", "Okan", "Tas", "Kuvvet", 4, "12:00", "11-B", "D2", "", "Fizik")
        Dim grup As New GrupDersOgretmenTableAdapter()
        grup.Insert("G1", Today, "11:00", 2, "Kimya", "GrupA", "GA", "100", "T2", "Deniz", "Ak", "Mol")
        Dim tel As New OgretmenTelTableAdapter()
        tel.Insert("T1", "5551112233", "Ayse Kaya")
        Dim f As New Form76()
        Try
            f.Show()
            Assert.False(f.IsDisposed)
            Dim kodlar = f.DataGridView2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) Trim(CStr(r.Cells(3).Value))).ToList()
            ' Only today's teachers, T1 and T2, are expected. The codes are sorted first so that
            ' row order does not matter.
            Assert.Equal({"T1", "T2"}, kodlar.OrderBy(Function(k) k).ToArray())

            Dim satir = f.DataGridView2.Rows.Cast(Of DataGridViewRow)().First(Function(r) Trim(CStr(r.Cells(3).Value)) = "T1")
            f.DataGridView2.CurrentCell = satir.Cells(0)
            ' The content-click is raised for column 0 of T1's row, as a click on its first cell
            ' would raise it. This should fill DataGridView1 with T1's single lesson.
            f.DataGridView2.GetType().GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.DataGridView2, {New DataGridViewCellEventArgs(0, satir.Index)})
            Assert.Equal(1, f.DataGridView1.Rows.Count)

            ' Label25 builds the messages. There is one row, with T1's phone in cell 2 and a text
            ' in cell 3 made of the hour, the lesson and the "Ali Veli" names from the Dersler
            ' row, and Label20 shows the count.
            Olay(f.Label25, "OnClick")
            Assert.Equal(1, f.DataGridView3.Rows.Count)
            Assert.Equal("5551112233", CStr(f.DataGridView3.Rows(0).Cells(2).Value))
            Assert.Contains("10:00 Matematik (Ali Veli)", CStr(f.DataGridView3.Rows(0).Cells(3).Value))
            Assert.Equal("1", f.Label20.Text)

            ' Ticking CheckBox7 is expected to bring the lesson grid to two rows.
            f.CheckBox7.Checked = True
            Assert.Equal(2, f.DataGridView1.Rows.Count)
        Finally
            f.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub InstalmentTurnoverSaveButtonWritesTheTable()
        TestDb.Fresh()
        Dim f As New Form114()
        Try
            f.Show()
            Assert.False(f.IsDisposed)
            ' The values are added in column order to the form's own dataset table. The save
            ' item's handler must write the row, which a fresh adapter fill then confirms.
            f.Database3DataSet.TaksitKalanBorclar.Rows.Add("777", "Ece", "Sari", "9-A", "300", "100", "200", "Yaz Plani")
            f.TaksitKalanBorclarBindingNavigatorSaveItem.PerformClick()
            Dim ds As New Database3DataSet()
            Dim t As New TaksitKalanBorclarTableAdapter()
            t.Fill(ds.TaksitKalanBorclar)
            Assert.Contains("777", ds.TaksitKalanBorclar.Rows.Cast(Of DataRow)().Select(Function(r) Trim(CStr(r(0)))))
        Finally
            f.Dispose()
        End Try
    End Sub
End Class
