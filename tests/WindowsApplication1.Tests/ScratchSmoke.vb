Public Class ScratchSmoke
    <Fact>
    Public Sub OpenEveryForm()
        TestDb.Fresh()
        Dim log As New Text.StringBuilder()
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        If f.GetType().Assembly IsNot GetType(WindowsApplication1.Form5).Assembly Then
                                            log.Append(" [dialog:" & f.Text & "]")
                                            f.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Dim types = GetType(WindowsApplication1.Form5).Assembly.GetTypes().Where(Function(t) GetType(Form).IsAssignableFrom(t) AndAlso Not t.IsAbstract).OrderBy(Function(t) t.Name).ToList()
        For Each t In types
            If t.Name = "Form107" OrElse t.Name = "Form32" Then Continue For
            log.Append(vbLf & t.Name & ":")
            Try
                Dim f As Form = CType(Activator.CreateInstance(t), Form)
                f.Show()
                Application.DoEvents()
                log.Append(" ok")
                f.Close()
                f.Dispose()
            Catch ex As Exception
                Dim e2 = If(ex.InnerException, ex)
                log.Append(" FAIL " & e2.GetType().Name & ": " & e2.Message & " @ " & String.Join(" | ", e2.StackTrace.Split(vbLf).Where(Function(l) l.Contains("WindowsApplication1")).Take(2)))
            End Try
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                Try : f.Close() : Catch : End Try
            Next
        Next
        closer.Stop()
        File.WriteAllText("/tmp/smoke.txt", log.ToString())
    End Sub
End Class
