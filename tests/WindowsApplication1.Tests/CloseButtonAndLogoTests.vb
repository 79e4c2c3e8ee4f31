Imports System.Drawing.Printing
Imports WindowsApplication1

Public Class CloseButtonAndLogoTests
    ''' <summary>
    ''' Calls the form's private &lt;name&gt;_Click handler by reflection with the form as sender; a
    ''' name with no such handler makes GetMethod give Nothing and Invoke throw.
    ''' </summary>
    Private Shared Sub Tikla(ByVal f As Form, ByVal name As String)
        f.GetType().GetMethod(name & "_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty})
    End Sub

    ''' <summary>Whether the window takes input: Mono keeps this on its native window, not in Control.Enabled.</summary>
    Private Shared Function GirdiAlir(ByVal f As Form) As Boolean
        Dim hwnd = GetType(Form).Assembly.GetType("System.Windows.Forms.Hwnd").GetMethod("ObjectFromHandle").Invoke(Nothing, {f.Handle})
        Return CBool(hwnd.GetType().GetProperty("Enabled").GetValue(hwnd))
    End Function

    ''' <summary>Opens a screen from the main menu in the real modal loop and ends it with its own close button.</summary>
    Private Shared Function AcKapat(Of T As Form)(ByVal f5 As Form5, ByVal dugme As String) As Boolean
        Dim acildi As Boolean = False
        ' The click below returns only when the opened screen's modal loop ends, so this timer,
        ' ticking inside that loop, is what finds the screen and closes it.
        Dim zaman As New Timer With {.Interval = 100}
        AddHandler zaman.Tick, Sub()
                                   ' The first tick that sees a visible T stops the timer, so
                                   ' Kapat is clicked only once.
                                   Dim f As T = Application.OpenForms.OfType(Of T).FirstOrDefault()
                                   If f Is Nothing OrElse Not f.Visible Then Return
                                   zaman.Stop()
                                   acildi = True
                                   Tikla(f, "Kapat")
                               End Sub
        zaman.Start()
        ' If this returns before any T was visible, the timer is disposed without firing on it and
        ' the result is False.
        Tikla(f5, dugme)
        zaman.Dispose()
        ' Lets the menu process the closed screen's leftover messages before GirdiAlir is checked.
        Application.DoEvents()
        Return acildi
    End Function

    <Fact>
    Public Sub ScreenClosedWithItsCloseButtonGivesTheMainMenuBack()
        TestDb.Fresh()
        Dim f5 As Form5 = WindowsApplication1.My.MyProject.Forms.Form5
        f5.Kullanici = "Yonetici"
        f5.Show()
        Application.DoEvents()
        Assert.True(AcKapat(Of Form9)(f5, "PictureBox1"))
        Assert.True(GirdiAlir(f5))
        Assert.True(AcKapat(Of Form27)(f5, "PictureBox8"))
        Assert.True(GirdiAlir(f5))
        f5.Close()
    End Sub

    <Fact>
    Public Sub Form57PrintPageDrawsTheLogo()
        Dim klasor As String = TestDb.Fresh()
        Using logo As New Bitmap(40, 20)
            ' The save needs the Logo folder to exist under the folder TestDb.Fresh returns.
            logo.Save(Path.Combine(klasor, "Logo", "logo.bmp"), Imaging.ImageFormat.Bmp)
        End Using
        Dim f47 As Form47 = WindowsApplication1.My.MyProject.Forms.Form47
        ' The amount is formatted in the current culture: 120 gives "120.00" under en-US and
        ' "120,00" under tr-TR.
        Call New Database3DataSetTableAdapters.MuhOgrenciOdemeTableAdapter().Insert("S1", Today.Date, Format(120D, "#,##0.00"), 1, "Anne", "Kurum", "", "NAKIT", "Ali", "Can", "9-A")
        f47.OgrenciNomuz = "S1"
        f47.Show()
        Using f57 As New Form57(), sayfa As New Bitmap(850, 1100), g = Graphics.FromImage(sayfa)
            f57.SayfaNo = 1
            Dim e As New PrintPageEventArgs(g, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), New PageSettings())
            ' There is no assertion: the test passes when page 1 is drawn on the bitmap, inside
            ' margins of 100, without throwing.
            f57.GetType().GetMethod("PrintDocument1_PrintPage", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f57, {f57.PrintDocument1, e})
        End Using
        f47.Dispose()
    End Sub
End Class
