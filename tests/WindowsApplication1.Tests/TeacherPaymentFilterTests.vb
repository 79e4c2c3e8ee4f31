Imports WindowsApplication1

''' <summary>
''' Takes a 300 payment for teacher T1 in Form48, then checks that Form97's filter lists one history
''' row for that teacher.
''' </summary>
Public Class TeacherPaymentFilterTests

    ''' <summary>
    ''' Answers each message box with its first button.
    ''' </summary>
    Private Shared Function MesajKapatici() As Timer
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name.Contains("MessageBox") Then
                                       ' The leftmost button is the first one, so Yes or OK is
                                       ' chosen.
                                       Dim dugme = f.Controls.OfType(Of Button).OrderBy(Function(b) b.Left).FirstOrDefault()
                                       If dugme IsNot Nothing Then dugme.PerformClick() Else f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        f.GetType().GetMethod(name & "_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Form97PaymentFilterListsATeacherPaymentTakenInForm48()
        TestDb.Fresh()
        WindowsApplication1.My.MyProject.Forms.Form5.Kullanici = "Yonetici"
        ' Uses Form48's default instance, not a new form, and disposes it in Finally.
        Dim f As Form48 = WindowsApplication1.My.MyProject.Forms.Form48
        f.OgretmenNomuz = "T1" : f.Label16.Text = "T1" : f.Label17.Text = "Veli YILMAZ" : f.Label18.Text = "Matematik"
        f.Show()
        Dim g As New Form97()
        Dim t As Timer = MesajKapatici()
        Try
            ' Opens payment entry. Label67 then saves the amount typed in TextBox1.
            Tikla(f, "Label58")
            f.TextBox1.Text = "300"
            Tikla(f, "Label67")

            g.Show()
            ' Picks the filter that the listing by Label19 applies.
            g.RadioButton4.Checked = True
            Tikla(g, "Label19")
            ' Exactly one history row, so the listing found the payment saved just before.
            Assert.Equal(1, g.Database1DataSet.IslemGecmisiOgretmenYeni.Count)
            ' Trimmed so padding in the stored teacher number does not affect the compare.
            Assert.Equal("T1", Trim(g.Database1DataSet.IslemGecmisiOgretmenYeni(0).OgretmenNo))
        Finally
            t.Stop()
            g.Dispose()
            f.Dispose()
        End Try
    End Sub

End Class
