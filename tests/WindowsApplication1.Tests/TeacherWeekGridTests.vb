Imports System.Data.SqlServerCe
Imports WindowsApplication1

''' <summary>
''' Saves teacher T7 from Form6 after closing hours on the week grid and ticking a side branch, then
''' checks both the slot values and YanBranslar.
''' </summary>
Public Class TeacherWeekGridTests

    ''' <summary>
    ''' Answers each message box the code under test shows.
    ''' </summary>
    Private Shared Function MesajKapatici() As Timer
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   ' Closes each message box without choosing a button.
                                   If f.GetType().Name.Contains("MessageBox") Then f.Close()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Private Shared Function Deger(ByVal sql As String, ByVal veritabani As Integer) As Object
        ' 1 picks Database1. Any other number uses Database3.
        Using con As New SqlCeConnection(If(veritabani = 1, Global.WindowsApplication1.My.MySettings.Default.Database1ConnectionString, Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString))
            con.Open()
            Using cmd As New SqlCeCommand(sql, con)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        f.GetType().GetMethod(name & "_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' A click on a grid cell as the grid raises it: CellClick, or CellContentClick (which ticks a check box).
    ''' </summary>
    Private Shared Sub HucreTikla(ByVal grid As DataGridView, ByVal olay As String, ByVal sutun As Integer, ByVal satir As Integer)
        ' Sets the current cell first, then raises the protected On<event> method for that cell,
        ' as a mouse click would.
        grid.CurrentCell = grid.Rows(satir).Cells(sutun)
        GetType(DataGridView).GetMethod("On" & olay, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellEventArgs(sutun, satir)})
    End Sub

    <Fact>
    Public Sub Form6SavesATeacherWithTheHoursClosedOnTheWeekGridAndTheSideBranchTickedLast()
        TestDb.Fresh()
        Call New Database2DataSetTableAdapters.BranslarTableAdapter().Insert("Matematik")
        Call New Database2DataSetTableAdapters.BranslarTableAdapter().Insert("Fizik")
        WindowsApplication1.My.MyProject.Forms.Form5.Kullanici = "Yonetici"
        Dim f As New Form6()
        f.Show()
        Dim t As Timer = MesajKapatici()
        Try
            f.TextBox4.Text = "T7" : f.TextBox5.Text = "ayse" : f.TextBox6.Text = "demir"
            f.DataGridView3.Rows(0).Cells(0).Value = True
            ' A single click marks a slot k.
            HucreTikla(f.DataGridView1, "CellClick", 0, 0)
            HucreTikla(f.DataGridView1, "CellClick", 2, 1)
            HucreTikla(f.DataGridView1, "CellClick", 3, 2)
            ' A second click on the same cell returns its slot to a.
            HucreTikla(f.DataGridView1, "CellClick", 3, 2)
            ' Row 1 is Fizik, the second branch inserted, ticked after the week grid as the side
            ' branch.
            HucreTikla(f.DataGridView4, "CellContentClick", 0, 1)
            ' Saves. The two single clicks give the two k values, the twice-clicked slot reads a,
            ' and untouched slots such as m2m and m3m stay a.
            Tikla(f, "Label227")

            Assert.Equal("k|a|k|a|a", CStr(Deger("SELECT m1m || '|' || m2m || '|' || m42m || '|' || m63m || '|' || m3m FROM DersKapatma WHERE OgretmenKodu = 'T7'", 3)))
            ' The side branch is stored in Database1.
            Assert.Equal("Fizik", CStr(Deger("SELECT YanBransi FROM YanBranslar WHERE OgretmenNo = 'T7'", 1)))
        Finally
            t.Stop()
            f.Dispose()
        End Try
    End Sub

End Class
