Imports System.Data.SqlServerCe
Imports System.Reflection
Imports WindowsApplication1
Imports WindowsApplication1.Database3DataSetTableAdapters

Public Class GroupTimetableTests

    ''' <summary>
    ''' The back colour a timetable slot must have when it holds a group lesson, in both tests
    ''' below.
    ''' </summary>
    Private Shared ReadOnly RenkNot As Color = Color.FromArgb(255, 127, 39)

    Private Shared Function Deger(ByVal sql As String) As Object
        Using con As New SqlCeConnection(Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString)
            con.Open()
            Using cmd As New SqlCeCommand(sql, con)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' A teacher open at every hour, with fees, and group G1 of two students who have group credits.
    ''' </summary>
    Private Shared Sub GrupKur()
        TestDb.Fresh()
        Call New OgretmenlerTableAdapter().Insert("T1", "Zeynep", "Aksoy", "Fizik", 0)
        Dim acik As New List(Of Object) From {"T1"}
        acik.AddRange(Enumerable.Repeat("a", 140))
        ' The code in slot 0 and the 140 "a" values go to DersKapatmaTableAdapter.Insert as one
        ' argument array through reflection.
        GetType(DersKapatmaTableAdapter).GetMethod("Insert").Invoke(New DersKapatmaTableAdapter(), acik.ToArray())
        ' The last two amounts are the group fees, which a group lesson uses.
        Call New MuhOgretmenUcretleriTableAdapter().Insert("T1", "30", "20", "25", "15")
        Call New GruplarTableAdapter().Insert("Fizik Grubu", "G1")
        Dim ga As New GrupAtamaTableAdapter()
        Dim ogr As New OgrencilerTableAdapter()
        For Each o In {({"O1", "Ali", "Kaya"}), ({"O2", "Ayse", "Demir"})}
            ga.Insert(o(0), o(1), o(2), "Fizik Grubu", "G1")
            ogr.Insert(o(0), o(1), o(2), "9", 5, Today.AddDays(-1), Today.AddDays(-1), 0, 0, "", "", Today, 3)
        Next
    End Sub

    Private Shared Sub Olay(ByVal ctl As Object, ByVal ad As String, ByVal e As EventArgs)
        ' Invokes a non-public instance method by name with e as its single argument, for
        ' protected On... methods.
        ctl.GetType().GetMethod(ad, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {e})
    End Sub

    <Fact>
    Public Sub Form101OpensTheGroupTimetableAndAClickWritesTheGroupLesson()
        GrupKur()
        WindowsApplication1.My.Forms.Form5.Kullanici = "Yonetici"
        ' These are set inside the tick and read after Label5_Click returns; hata carries a
        ' failure out of the tick instead of letting it escape there.
        Dim hata As Exception = Nothing
        Dim ogrenciSayisi As Integer = -1
        Dim hucre As String = Nothing
        Dim renk As Color
        Dim acildi As Boolean = False
        ' Message boxes get a timer of their own: a tick does not fire again while it runs.
        Dim m As New Timer With {.Interval = 100}
        AddHandler m.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then
                                       f.Controls.OfType(Of Button).OrderBy(Function(b) b.Left).First().PerformClick()
                                   End If
                               Next
                           End Sub
        Dim t As New Timer With {.Interval = 100}
        ' Runs once, guarded by acildi, after Form102 becomes visible; Label5_Click must still be
        ' running at that point, since the timer is stopped as soon as it returns, and closing
        ' Form102 here is what lets it return.
        AddHandler t.Tick, Sub()
                               Dim f102 = Application.OpenForms.OfType(Of Form102).FirstOrDefault()
                               If f102 Is Nothing OrElse Not f102.Visible OrElse acildi Then Return
                               acildi = True
                               Try
                                   ' Read before the click: the grid must list both G1 students.
                                   ogrenciSayisi = f102.DataGridView3.Rows.Count
                                   f102.ComboBox2.Text = "Fizik"
                                   f102.TextBox1.Text = "40"
                                   f102.TextBox25.Text = "Kuvvet"
                                   ' Row 1, column 2 is made current before OnCellClick so the
                                   ' handler sees that slot; the value and colour are read back
                                   ' after the timetable refills.
                                   f102.DataGridView1.CurrentCell = f102.DataGridView1.Rows(1).Cells(2)
                                   Olay(f102.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(2, 1))
                                   hucre = CStr(f102.DataGridView1.Rows(1).Cells(2).Value)
                                   renk = f102.DataGridView1.Rows(1).Cells(2).Style.BackColor
                               Catch ex As Exception
                                   hata = ex
                               End Try
                               f102.Close()
                           End Sub
        m.Start()
        t.Start()
        Try
            WindowsApplication1.My.Forms.Form101.Show()
            GetType(Form101).GetMethod("Label5_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(WindowsApplication1.My.Forms.Form101, {Nothing, EventArgs.Empty})
        Finally
            t.Stop()
            m.Stop()
        End Try
        If hata IsNot Nothing Then Throw hata
        Assert.True(acildi)
        Assert.Equal(2, ogrenciSayisi)
        ' The refilled timetable shows the new lesson in the clicked slot.
        Assert.Equal("Fizik", hucre)
        Assert.Equal(RenkNot, renk)
        ' One GrupDers row per G1 student at DersNo 2, which is row 1 plus one.
        Assert.Equal(2, CInt(Deger("SELECT COUNT(*) FROM GrupDers WHERE GrupKodu = 'G1' AND DersNo = 2 AND OgretmenNo = 'T1'")))
        ' The teacher's row is found by the teacher's code, as the clash queries look it up.
        Assert.Equal("Zeynep", Deger("SELECT OgretmenAd FROM GrupDersOgretmen WHERE GrupKodu = 'G1' AND DersNo = 2 AND OgretmenKodu = 'T1'"))
        ' Both students' group credits dropped from 3 to 2.
        Assert.Equal(2, CInt(Deger("SELECT COUNT(*) FROM Ogrenciler WHERE GrupHakki = 2")))
    End Sub

    <Fact>
    Public Sub WeekChangeClearsTheTimetableAndRefillsTheGroupAndTeacherLessons()
        GrupKur()
        ' Monday of this week, as (DayOfWeek + 6) Mod 7 is the number of days since Monday.
        Dim pazartesi As Date = Today.AddDays(-((CInt(Today.DayOfWeek) + 6) Mod 7))
        Dim ders As New GrupDersOgretmenTableAdapter()
        ' Another group's lesson for T1 on Monday, lesson 1: the slot at row 0, column 0 must say
        ' the teacher has another group's lesson.
        ders.Insert("K9", pazartesi, "", 1, "Kimya", "Baska Grup", "G9", "10.00", "T1", "Zeynep", "Aksoy", "")
        ' G1's own lesson on Friday, lesson 3: it shows at row 2, column 4, and its code K1 sits
        ' in GrupDersKod at (3, 5).
        ders.Insert("K1", pazartesi.AddDays(4), "", 3, "Fizik", "Fizik Grubu", "G1", "10.00", "T1", "Zeynep", "Aksoy", "")
        Dim f As New Form102()
        Try
            f.Show()
            Dim g = f.DataGridView1
            ' One reference to the private GrupDersKod array is kept for all three steps, so the
            ' form must clear and refill this same array on a week change rather than replace it.
            Dim kod = CType(f.GetType().GetField("GrupDersKod", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), String(,))
            ' This week, next week (Label138), then back again (Label134).
            For Each adim As Label In {Nothing, f.Label138, f.Label134}
                ' Nothing stands for the state right after Show, so the first step makes no click.
                If adim IsNot Nothing Then Olay(adim, "OnClick", EventArgs.Empty)
                If adim IsNot f.Label138 Then
                    Assert.Equal("Ogretmenin Baska Grup Dersi Var", g.Rows(0).Cells(0).ToolTipText)
                    Assert.Equal("Fizik", g.Rows(2).Cells(4).Value)
                    Assert.Equal(RenkNot, g.Rows(2).Cells(4).Style.BackColor)
                    Assert.Equal("K1", kod(3, 5))
                Else
                    ' Next week has neither lesson, so all of it must be cleared: tooltip "Bos",
                    ' an empty value, Color.Empty and an empty code.
                    Assert.Equal("Bos", g.Rows(0).Cells(0).ToolTipText)
                    Assert.Equal("", g.Rows(2).Cells(4).Value)
                    Assert.Equal(Color.Empty, g.Rows(2).Cells(4).Style.BackColor)
                    Assert.Equal("", kod(3, 5))
                End If
            Next
        Finally
            f.Dispose()
        End Try
    End Sub
End Class
