Imports System.Reflection
Imports WindowsApplication1
Imports WindowsApplication1.Database2DataSetTableAdapters
Imports WindowsApplication1.Database3DataSetTableAdapters

Public Class FormOpeningTests

    ''' <summary>
    ''' Raises the protected Control.OnClick through reflection, so every Click handler on the
    ''' control runs as after a mouse click, even on labels and other controls that have no
    ''' PerformClick.
    ''' </summary>
    Private Shared Sub Tikla(ByVal ctl As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Opens each form as its opener does, on a fresh database holding one row the test wrote, and
    ''' checks that the form's grid shows that row and that its close button closes it.
    ''' </summary>
    <Theory>
    <InlineData("Form7", "Derslik 9")>
    <InlineData("Form21", "Ece Sari")>
    <InlineData("Form23", "501")>
    <InlineData("Form27", "Yedek 9")>
    <InlineData("Form39", "501")>
    <InlineData("Form40", "Geometri")>
    <InlineData("Form50", "501")>
    <InlineData("Form54", "501")>
    <InlineData("Form69", "Ders Ucreti Odemesi")>
    <InlineData("Form97", "Zeynep")>
    <InlineData("Form116", "T9")>
    Public Sub FormOpensFromItsOpenerWithItsGridFilled(ByVal ad As String, ByVal beklenen As String)
        TestDb.Fresh()
        Dim hatalar As New List(Of Exception)
        ' Exceptions on the UI thread while the form loads or handles events may come through
        ' Application.ThreadException instead of being thrown from the calls below, so they are
        ' gathered here and checked by Assert.Empty; the Finally block removes the handler so
        ' later tests do not add to this list.
        Dim h As New Threading.ThreadExceptionEventHandler(Sub(s, e) hatalar.Add(e.Exception))
        AddHandler Application.ThreadException, h
        Dim forms = WindowsApplication1.My.MyProject.Forms
        Dim ogr As New OgrencilerTableAdapter()
        ' Student 501, Ece Sari, is written in every case; the Form23, Form39, Form50 and Form54
        ' cases look for "501", and Form21 finds the student as the joined name "Ece Sari".
        ogr.Insert("501", "Ece", "Sari", "10-A", 0, Today.AddDays(-1), Today.AddDays(-1), 0, 0, "", "H", Today, 0)
        Dim ders As New DerslerTableAdapter()
        ' f and f1 stay Nothing until a case assigns them, so the Finally block disposes only
        ' forms this case created.
        Dim f As Form = Nothing
        Dim grid As DataGridView = Nothing
        Dim f1 As Form1 = Nothing
        Try
            Select Case ad
                Case "Form7"
                    Call New DersliklerTableAdapter().Insert("Derslik 9")
                    forms.Form7.NerdenGeldin.Text = "Ana Sayfa"
                    f = forms.Form7 : grid = forms.Form7.DersliklerDataGridView
                Case "Form21"
                    ders.Insert(Today, "501", "T1", "Ece", "Sari", "Ayse", "Kaya", "Turev", 3, "10:00", "10-A", "D1", "", "Matematik")
                    f = forms.Form21 : grid = forms.Form21.DataGridView1
                Case "Form23"
                    ' Form1's "Ogrenci El Listesi" hands on the chosen student; the finder lists by surname.
                    forms.Form23.Label7.Text = "DersYazma"
                    forms.Form23.DataGridView1.Rows.Clear()
                    forms.Form23.DataGridView1.Rows.Add("501", "Ece Sari", "10-A")
                    forms.Form23.Label10.Text = "1"
                    f = forms.Form23 : grid = forms.Form23.OgrencilerDataGridView
                Case "Form27"
                    Call New ArsivTableAdapter().Insert("Yedek 9")
                    f = forms.Form27 : grid = forms.Form27.ArsivDataGridView
                Case "Form39"
                    forms.Form39.Label2.Text = "1"
                    f = forms.Form39 : grid = forms.Form39.OgrencilerDataGridView
                Case "Form40"
                    ' Form40 needs Form1 shown under the "Yonetici" user; the lesson is dated from
                    ' the text of Form1's Label69 so it falls on the day Form1 shows, and
                    ' OgrNumara then carries student 501 on to Form40.
                    forms.Form5.Kullanici = "Yonetici"
                    f1 = forms.Form1
                    f1.Show()
                    ders.Insert(CDate(f1.Label69.Text), "501", "T1", "Ece", "Sari", "Ayse", "Kaya", "Acilar", 3, "10:00", "10-A", "D1", "", "Geometri")
                    f1.OgrNumara.Text = "501"
                    f = forms.Form40 : grid = forms.Form40.DataGridView1
                Case "Form50"
                    f = forms.Form50 : grid = forms.Form50.OgrencilerDataGridView
                Case "Form54"
                    ders.Insert(Today, "501", "T1", "Ece", "Sari", "Ayse", "Kaya", "Turev", 3, "10:00", "10-A", "D1", "", "Matematik")
                    forms.Form54.Label11.Text = "Ayse"
                    forms.Form54.Label12.Text = "Kaya"
                    forms.Form54.Label15.Text = "Matematik"
                    forms.Form54.OgretmenNo = "T1"
                    f = forms.Form54 : grid = forms.Form54.DataGridView1
                Case "Form69"
                    Call New MuhOgrenciOdemeTableAdapter().Insert("501", Today, Format(100D, "#,##0.00"), 1, "Veli", "Kurum", "", "NAKIT", "Ece", "Sari", "10-A")
                    f = forms.Form69 : grid = forms.Form69.DataGridView1
                Case "Form97", "Form116"
                    Call New OgretmenlerTableAdapter().Insert("T9", "Zeynep", "Aksoy", "Fizik", 0)
                    ' CType is needed because If returns a single type and Form97 and Form116 are
                    ' different form types; the grid line needs no cast since both properties are
                    ' DataGridView.
                    f = If(ad = "Form97", CType(forms.Form97, Form), forms.Form116)
                    grid = If(ad = "Form97", forms.Form97.OgretmenlerDataGridView, forms.Form116.OgretmenlerDataGridView)
            End Select
            f.Show()
            ' DoEvents runs the window messages still pending from Show before anything is
            ' asserted.
            Application.DoEvents()
            Select Case ad
                ' The grid is checked after this text is typed, so "sar", a lowercase part of the
                ' surname Sari, must still leave row 501 in OgrencilerDataGridView.
                Case "Form23" : forms.Form23.TextBox1.Text = "sar"
                Case "Form69" : Tikla(forms.Form69.Label42)
            End Select
            Assert.Empty(hatalar)
            Assert.False(f.IsDisposed)
            ' Each cell of each row becomes one trimmed string; concatenating with "" turns a
            ' Nothing value into "" before CStr, and Trim lets padded values match the expected
            ' text.
            Dim hucreler = grid.Rows.Cast(Of DataGridViewRow)().SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)()).Select(Function(c) Trim(CStr(c.Value & "")))
            Assert.Contains(beklenen, hucreler)
            ' Kapat is a non-public instance property holding the form's close control; clicking
            ' it must close the form, and a modeless form closed after Show is disposed, which the
            ' next assert checks.
            Tikla(CType(f.GetType().GetProperty("Kapat", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Control))
            Assert.True(f.IsDisposed)
        Finally
            RemoveHandler Application.ThreadException, h
            ' Disposing in Finally also covers a failed assertion; Dispose on an already-disposed
            ' form has no further effect.
            If f IsNot Nothing Then f.Dispose()
            If f1 IsNot Nothing Then f1.Dispose()
        End Try
    End Sub
End Class
