<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests run one at a time, as the assembly attribute above sets, since they share
''' Application.OpenForms, the default form instances and the database files.
''' </summary>
Public Class StartTests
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

    ''' <summary>
    ''' Control.OnClick is protected, so reflection raises Click on the label directly.
    ''' </summary>
    Private Shared Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartRunsTheTrialCheckAndLogsInToTheMainMenu()
        TestDb.Fresh()
        ' The first start's settings, as Form30, Form31 and Form72 leave them.
        Dim bilgiler As New WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter()
        ' The value under code 6 is the one the main menu title is expected to show below.
        bilgiler.BilgiGuncelleme("gizli1", 7)
        bilgiler.BilgiGuncelleme("2025 - 2026", 6)
        bilgiler.BilgiGuncelleme("Muh1", 8)
        Dim kullanicilar As New WindowsApplication1.Database2DataSetTableAdapters.KullanicilarTableAdapter()
        ' This is the same password that is typed into Form28 during the start.
        kullanicilar.Guncelle("gizli1", "Yonetici")

        Dim kalan As String = Nothing
        ' Drives the start-up screens from the UI thread: reads Form32's days label once, clicks
        ' its Label7 if visible, and logs in whenever Form28 is visible.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   ' The kalan check makes Form32 handled only on its first tick.
                                   If TypeOf f Is WindowsApplication1.Form32 AndAlso kalan Is Nothing Then
                                       Dim f32 = CType(f, WindowsApplication1.Form32)
                                       kalan = f32.Label3.Text
                                       If f32.Label7.Visible Then Click(f32.Label7)
                                   ElseIf TypeOf f Is WindowsApplication1.Form28 AndAlso f.Visible Then
                                       Dim f28 = CType(f, WindowsApplication1.Form28)
                                       f28.TextBox1.Text = "gizli1"
                                       f28.OturumAc()
                                   End If
                               Next
                           End Sub
        t.Start()
        WindowsApplication1.My.Forms.Form107.Show()
        ' Messages are pumped for up to 30 seconds until Form5 opens; if it never does, menu stays
        ' Nothing and Assert.NotNull fails.
        Dim limit As Date = Now.AddSeconds(30)
        Dim menu As WindowsApplication1.Form5 = Nothing
        Do While menu Is Nothing AndAlso Now < limit
            Application.DoEvents()
            menu = Application.OpenForms.OfType(Of WindowsApplication1.Form5)().FirstOrDefault()
        Loop
        t.Stop()

        ' A fresh install is expected to report 15 days left.
        Assert.Equal(" Kalan Gün Sayisi : 15", kalan)
        Assert.NotNull(menu)
        Assert.Equal("Yonetici", menu.Kullanici)
        Assert.Equal("2025 - 2026 Egitim Ogretim Yili", menu.Label2.Text)
        menu.Close()
    End Sub
End Class
