Imports System.Data.SqlServerCe
Imports WindowsApplication1

Public Class PartV2Tests

    ''' <summary>
    ''' Answers each message box the code under test shows with its first button, and keeps its text.
    ''' </summary>
    Private Shared Function MesajCevapla(ByVal mesajlar As List(Of String)) As Timer
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then
                                       mesajlar.Add(String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text)) & " " & f.Text)
                                       Dim dugme = f.Controls.OfType(Of Button).OrderBy(Function(b) b.Left).FirstOrDefault()
                                       If dugme IsNot Nothing Then dugme.PerformClick() Else f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Private Shared Sub Calistir(ByVal sql As String)
        Using con As New SqlCeConnection(Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString)
            con.Open()
            Using cmd As New SqlCeCommand(sql, con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        f.GetType().GetMethod(name & "_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Form117ExportsAStudentRegisteredInForm6()
        Dim dir = TestDb.Fresh()
        Call New Database2DataSetTableAdapters.OgrenciSiniflariTableAdapter().Insert("9-A")
        Dim mesajlar As New List(Of String)
        Dim t As Timer = MesajCevapla(mesajlar)
        Try
            Dim f6 As New Form6()
            f6.Show()
            f6.TextBox1.Text = "501" : f6.TextBox2.Text = "ayse" : f6.TextBox3.Text = "kaya"
            Tikla(f6, "Label247")
            f6.Dispose()
            mesajlar.Clear()

            Dim f As New Form117()
            f.Show()
            f.CheckBox26.Checked = True
            Tikla(f, "Label3")
            f.Dispose()
        Finally
            t.Stop()
        End Try
        Assert.Empty(mesajlar)

        Dim exapp As Object = CreateObject("Excel.Application")
        exapp.Workbooks.Open(Path.Combine(dir, "eozel.xlsx"))
        Assert.Equal("9-A", exapp.Cells(6, 1).Value)
        Assert.Equal("501", exapp.Cells(7, 1).Value)
        Assert.Equal("Ayse", exapp.Cells(7, 5).Value)
        exapp.Quit()
    End Sub
End Class
