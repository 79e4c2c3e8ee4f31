' Builds the window's own title bar and footer, lets the user drag the window by the title pieces,
' and fills a class list and two subject grids from dataset tables. Giydir computes every position
' from the form size once, so the layout reflects whatever size the form had when it ran. The
' three title pieces share the X, Y and NewPoint fields: a press on any piece stores the grab
' offset that every MouseMove handler reads. The two LabelleriArrayYap methods gather numbered
' labels into index arrays and reset the OncekiSat/OncekiSut counters to 0.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox73 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox74 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox75 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox76 As System.Windows.Forms.PictureBox
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents PictureBox77 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox78 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox79 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents EOzelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EOzelTableAdapter As WindowsApplication1.Database3DataSetTableAdapters.EOzelTableAdapter

    ''' <summary>
    ''' Places the title bar and footer pieces from the current form size and returns 1. The middle
    ''' piece starts at 42 and is the form width minus 145 wide, and the right piece starts where
    ''' the middle one ends. For a 600-pixel form, the middle piece is 455 wide, the right piece
    ''' sits at 497, the close button at 560 and the help button at 543. Nothing here reacts to
    ''' resizing, so it has to be called again after the size changes.
    ''' </summary>
    Function Giydir()
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40
        Soru.Top = 6
        Soru.Left = Me.Width - 57

        ' Reparenting makes the date caption's Top and Left relative to the footer piece rather
        ' than the form. The long date is written only when this method runs.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString()

        ' The title caption is likewise placed inside the middle piece, 3 pixels from its corner.
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' The footer sits 25 pixels above the form's bottom edge, for example at 375 on a
        ' 400-pixel-high form.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return 1
    End Function

    ''' <summary>
    ''' The close and help buttons switch to their active image on hover and back to the passive
    ''' image when the cursor leaves.
    ''' </summary>
    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Soru_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseEnter
        Soru.Image = My.Resources.PencereButonSoruAktif2
    End Sub

    Private Sub Soru_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.MouseLeave
        Soru.Image = My.Resources.PencereButonSoruPasif
    End Sub
    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub


    ''' <summary>
    ''' The form is closed and then disposed, so this instance cannot be shown again once the close
    ''' button is clicked.
    ''' </summary>
    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()

    End Sub

    ''' <summary>
    ''' Opens the help page with the system's default handler. Any failure to start it, such as
    ''' having no registered browser, is swallowed and the click does nothing.
    ''' </summary>
    Private Sub Soru_Click(sender As Object, e As EventArgs) Handles Soru.Click
        Dim url As String = "https://yardim.example/yardim-videolari/yeni-ogretmen-ogrencikaydi"
        Try
            System.Diagnostics.Process.Start(url)
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Records where inside the window the cursor grabbed it, in screen coordinates. The three
    ''' title pieces share X and Y, so a drag started on any piece is carried on by whichever
    ''' piece's MouseMove fires.
    ''' </summary>
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub


    ''' <summary>
    ''' While the left button is held, moves the window so the stored grab offset stays under the
    ''' cursor. With the form at (100,50) and the press at (130,60), the offset is (30,10), and a
    ''' cursor at (200,90) puts the form at (170,80). A move without an earlier press uses whatever
    ''' offset was last stored.
    ''' </summary>
    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same offset capture as the left piece, so the whole title bar can start a drag.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub


    ''' <summary>
    ''' Same move step as the left piece, anchored to the shared offset.
    ''' </summary>
    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub


    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub


    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X = NewPoint.X - X
            NewPoint.Y = NewPoint.Y - Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Loads the OgrenciSiniflari table before binding, then lets ComboBox1 show the OgrenciSinif
    ''' column through OgrenciSiniflariBindingSource. Returns 1.
    ''' </summary>
    Public Function SinifDoldur()
        Me.OgrenciSiniflariTableAdapter1.Fill(Me.Database2DataSet.OgrenciSiniflari)
        ComboBox1.DataSource = OgrenciSiniflariBindingSource
        ComboBox1.DisplayMember = "OgrenciSinif"
        Return 1
    End Function
    ''' <summary>
    ''' Reloads the Branslar table and rebuilds DataGridView3 and DataGridView4 from
    ''' BranslarDataGridView, each new row being an unchecked box plus the trimmed first-column
    ''' text. Both grids are cleared first, so repeated calls do not duplicate entries.
    ''' </summary>
    Public Function BransDoldur()
        Me.BranslarTableAdapter1.Fill(Me.Database2DataSet.Branslar)
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        ' The loop stops one short of the last row: with 5 grid rows it copies rows 0 to 3, and a
        ' grid of 0 or 1 rows copies nothing.
        If BranslarDataGridView.Rows.Count > 1 Then
            For i = 0 To BranslarDataGridView.Rows.Count - 2
                DataGridView3.Rows.Add(False, Trim(BranslarDataGridView.Rows(i).Cells(0).Value))
                DataGridView4.Rows.Add(False, Trim(BranslarDataGridView.Rows(i).Cells(0).Value))
            Next
        End If

        Return 1
    End Function

    ''' <summary>
    ''' Gathers the numbered labels into index arrays so other code can reach them by position, then
    ''' resets OncekiSat and OncekiSut to 0. HficiLabel and HfsonuLabel need at least 20 slots,
    ''' Gunlabel at least 7, and DataGridView1 at least 7 columns; otherwise an index error is
    ''' thrown.
    ''' </summary>
    Function LabelleriArrayYap()
        HficiLabel(0) = Label16
        HficiLabel(1) = Label17
        HficiLabel(2) = Label18
        HficiLabel(3) = Label19
        HficiLabel(4) = Label20
        HficiLabel(5) = Label21
        HficiLabel(6) = Label22
        HficiLabel(7) = Label23
        HficiLabel(8) = Label24
        HficiLabel(9) = Label25
        HficiLabel(10) = Label26
        HficiLabel(11) = Label27
        HficiLabel(12) = Label28
        HficiLabel(13) = Label29
        HficiLabel(14) = Label30
        HficiLabel(15) = Label31
        HficiLabel(16) = Label32
        HficiLabel(17) = Label33
        HficiLabel(18) = Label34
        HficiLabel(19) = Label35

        ' The order is reversed here: index 0 holds Label55 and index 19 holds Label36.
        HfsonuLabel(0) = Label55
        HfsonuLabel(1) = Label54
        HfsonuLabel(2) = Label53
        HfsonuLabel(3) = Label52
        HfsonuLabel(4) = Label51
        HfsonuLabel(5) = Label50
        HfsonuLabel(6) = Label49
        HfsonuLabel(7) = Label48
        HfsonuLabel(8) = Label47
        HfsonuLabel(9) = Label46
        HfsonuLabel(10) = Label45
        HfsonuLabel(11) = Label44
        HfsonuLabel(12) = Label43
        HfsonuLabel(13) = Label42
        HfsonuLabel(14) = Label41
        HfsonuLabel(15) = Label40
        HfsonuLabel(16) = Label39
        HfsonuLabel(17) = Label38
        HfsonuLabel(18) = Label37
        HfsonuLabel(19) = Label36


        Gunlabel(0) = Label9
        Gunlabel(1) = Label10
        Gunlabel(2) = Label11
        Gunlabel(3) = Label12
        Gunlabel(4) = Label13
        Gunlabel(5) = Label14
        Gunlabel(6) = Label15
        ' Each day caption over its own grid column: the form's font scaling widens the captions, not the columns.
        For i As Integer = 0 To 6
            DataGridView1.Columns(i).Width = Gunlabel(i).Width
        Next
        OncekiSat = 0
        OncekiSut = 0
        Return 1
    End Function
    ''' <summary>
    ''' Builds the matching Ogr arrays and resets OncekiSatOgr and OncekiSutOgr to 0. All three
    ''' arrays run from the highest label number down, so HficiLabelOgr(0) is Label203. Unlike
    ''' LabelleriArrayYap, this method adjusts no grid column widths.
    ''' </summary>
    Function LabelleriArrayYapOgr()
        HficiLabelOgr(0) = Label203
        HficiLabelOgr(1) = Label202
        HficiLabelOgr(2) = Label201
        HficiLabelOgr(3) = Label200
        HficiLabelOgr(4) = Label199
        HficiLabelOgr(5) = Label198
        HficiLabelOgr(6) = Label197
        HficiLabelOgr(7) = Label196
        HficiLabelOgr(8) = Label195
        HficiLabelOgr(9) = Label194
        HficiLabelOgr(10) = Label193
        HficiLabelOgr(11) = Label192
        HficiLabelOgr(12) = Label191
        HficiLabelOgr(13) = Label190
        HficiLabelOgr(14) = Label189
        HficiLabelOgr(15) = Label188
        HficiLabelOgr(16) = Label187
        HficiLabelOgr(17) = Label186
        HficiLabelOgr(18) = Label185
        HficiLabelOgr(19) = Label184

        HfsonuLabelOgr(0) = Label182
        HfsonuLabelOgr(1) = Label181
        HfsonuLabelOgr(2) = Label180
        HfsonuLabelOgr(3) = Label179
        HfsonuLabelOgr(4) = Label178
        HfsonuLabelOgr(5) = Label177
        HfsonuLabelOgr(6) = Label176
        HfsonuLabelOgr(7) = Label175
        HfsonuLabelOgr(8) = Label174
        HfsonuLabelOgr(9) = Label173
        HfsonuLabelOgr(10) = Label172
        HfsonuLabelOgr(11) = Label171
        HfsonuLabelOgr(12) = Label170
        HfsonuLabelOgr(13) = Label169
        HfsonuLabelOgr(14) = Label168
        HfsonuLabelOgr(15) = Label167
        HfsonuLabelOgr(16) = Label166
        HfsonuLabelOgr(17) = Label165
        HfsonuLabelOgr(18) = Label164
        HfsonuLabelOgr(19) = Label163

        GunlabelOgr(0) = Label161
        GunlabelOgr(1) = Label160
        GunlabelOgr(2) = Label159
        GunlabelOgr(3) = Label158
        GunlabelOgr(4) = Label157
        GunlabelOgr(5) = Label156
        GunlabelOgr(6) = Label155

        OncekiSatOgr = 0
        OncekiSutOgr = 0
        Return 1
    End Function
End Class
