<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ResourceTests
    <Fact>
    Public Sub FormReadsItsResxAndMyResourcesOnLoad()
        Using f As New WindowsApplication1.Form80()
            f.Show()
            Application.DoEvents()
            ' Form80's Load sets Icon = My.Resources.MLogo; its designer reads Label1.Text from Form80.resx.
            Assert.Equal(16, f.Icon.Width)
            Assert.Equal("", f.Label1.Text)
            f.Close()
        End Using
    End Sub
End Class
