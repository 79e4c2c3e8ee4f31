Public Class LessonListTests
    <Fact>
    Public Sub LessonListOpensOnTodayAndAWeekAhead()
        TestDb.Fresh()
        ' Form17_Load sets its pickers through Text; the pickers must take those dates and the load go on.
        Using f As New WindowsApplication1.Form17()
            f.Show()
            Application.DoEvents()
            Assert.False(f.IsDisposed)
            Assert.Equal(Today, f.DateTimePicker1.Value)
            Assert.Equal(Today.AddDays(7), f.DateTimePicker2.Value)
            f.Close()
        End Using
    End Sub
End Class
