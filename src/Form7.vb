' Runs a settings window whose tab pages each show one lookup table (Branslar, Derslikler,
' OgrenciSiniflari, Konular, Saatler, and the DigerGelirTurleri and DigerGiderTurleri pair) and
' also hold an editor for contract texts. On load it lays out the custom title bar, builds the two
' arrays of hour boxes, sizes the grids and fills only the Sozlesmeler table. Each other table is
' filled the first time its tab page's handle is created, and its grid is then resized to the new
' row count. The hour arrays are shared state: SaatleriArrayYap must fill them before the load
' handler wires events to them and before the hours tab copies stored hours into them. Typing in
' TextBox4 builds a shortened caption on Button13, which can be passed to the Kisaltma form, and
' Sozlesme_Kayit stores the editor's RTF as a new row.
Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the two hour-box arrays that the load handler and the hours tab index from 0 to 19, so
    ''' it has to run before either of them. The return value 1 is an Object that no caller in this
    ''' class reads.
    ''' </summary>
    Public Function SaatleriArrayYap() As Object
        HaftaIciSaatler(0) = MaskedTextBox1
        HaftaIciSaatler(1) = MaskedTextBox2
        HaftaIciSaatler(2) = MaskedTextBox3
        HaftaIciSaatler(3) = MaskedTextBox4
        HaftaIciSaatler(4) = MaskedTextBox5
        HaftaIciSaatler(5) = MaskedTextBox6
        HaftaIciSaatler(6) = MaskedTextBox7
        HaftaIciSaatler(7) = MaskedTextBox8
        HaftaIciSaatler(8) = MaskedTextBox9
        HaftaIciSaatler(9) = MaskedTextBox10
        HaftaIciSaatler(10) = MaskedTextBox11
        HaftaIciSaatler(11) = MaskedTextBox12
        HaftaIciSaatler(12) = MaskedTextBox13
        HaftaIciSaatler(13) = MaskedTextBox14
        HaftaIciSaatler(14) = MaskedTextBox15
        HaftaIciSaatler(15) = MaskedTextBox16
        HaftaIciSaatler(16) = MaskedTextBox17
        HaftaIciSaatler(17) = MaskedTextBox18
        HaftaIciSaatler(18) = MaskedTextBox19
        HaftaIciSaatler(19) = MaskedTextBox20
        ' The weekend array is filled in reverse, so index 0 is MaskedTextBox40 and index 19 is
        ' MaskedTextBox21. Stored weekend hour j lands in the box at that reversed position, so
        ' changing the order here changes which box shows which slot.
        HaftaSonuSaatler(0) = MaskedTextBox40
        HaftaSonuSaatler(1) = MaskedTextBox39
        HaftaSonuSaatler(2) = MaskedTextBox38
        HaftaSonuSaatler(3) = MaskedTextBox37
        HaftaSonuSaatler(4) = MaskedTextBox36
        HaftaSonuSaatler(5) = MaskedTextBox35
        HaftaSonuSaatler(6) = MaskedTextBox34
        HaftaSonuSaatler(7) = MaskedTextBox33
        HaftaSonuSaatler(8) = MaskedTextBox32
        HaftaSonuSaatler(9) = MaskedTextBox31
        HaftaSonuSaatler(10) = MaskedTextBox30
        HaftaSonuSaatler(11) = MaskedTextBox29
        HaftaSonuSaatler(12) = MaskedTextBox28
        HaftaSonuSaatler(13) = MaskedTextBox27
        HaftaSonuSaatler(14) = MaskedTextBox26
        HaftaSonuSaatler(15) = MaskedTextBox25
        HaftaSonuSaatler(16) = MaskedTextBox24
        HaftaSonuSaatler(17) = MaskedTextBox23
        HaftaSonuSaatler(18) = MaskedTextBox22
        HaftaSonuSaatler(19) = MaskedTextBox21
        Return 1
    End Function
    ''' <summary>
    ''' Shortens the text in TextBox4 so it fits in about 30 characters, and writes the result to
    ''' Button13. It splits the text into tokens and gives each token an equal share of 30
    ''' characters. Any token longer than its share is cut to one letter less than the share and
    ''' followed by a period. For example, "Matematik - Analitik Geometri (Temel)" (37 chars)
    ''' becomes six tokens, each with a share of 5, and the result is "Mate. Anal. Geom. ( Temel )".
    ''' </summary>
    Public Function Kisaltmaca() As Object
        Dim b As String
        Dim c() As String
        Dim d As Integer
        Dim e As Integer = -1
        ' Dashes and both slashes act as word breaks. Parentheses and the ampersand are padded
        ' with spaces so that each becomes a token of its own and is never cut off as part of a
        ' word.
        b = TextBox4.Text.Replace("-", " ")
        b = b.Replace("\", " ")
        b = b.Replace("/", " ")
        b = b.Replace(")", " ) ")
        b = b.Replace("(", " ( ")
        b = b.Replace("&", " & ")
        c = Split(b, " ")
        Dim f, g As Integer
        ' Packs the tokens worth keeping to the front of the same array. Empty strings come from
        ' repeated spaces, and lone ",", "." or ";" tokens carry no letters, so all of these are
        ' dropped. e ends as the index of the last kept token.
        For f = 0 To c.Length - 1
            If c(f) <> "" And c(f) <> "," And c(f) <> "." And c(f) <> ";" Then
                e = e + 1
                c(e) = c(f)
            End If
        Next
        ' If no token was kept, e is still -1, and ReDim Preserve c(-1) leaves an empty array.
        ' That is the case the c.Length = 0 branch below handles.
        ReDim Preserve c(e)
        If c.Length = 0 Then
            d = 30
        Else
            ' Int truncates the share. For example, 30 / 7 gives 4, and 30 / 6 gives exactly 5.
            d = Int(30 / c.Length)
        End If
        ' Shares below 4 (8 or more words) are raised to 4, so each cut word keeps at least 3
        ' letters plus the period.
        If d < 4 Then
            d = 4
        End If
        ' The caption is rebuilt from empty each time, so text left from an earlier keystroke
        ' never stays on the button.
        Button13.Text = ""
        For g = 0 To c.Length - 1
            ' A token is cut only when it is strictly longer than the share. With a share of 5,
            ' "Temel" (5 letters) stays whole, but "Geometri" becomes Mid(…, 1, 4) = "Geom" plus
            ' ". ".
            If Len(c(g)) > d Then
                c(g) = Mid(c(g), 1, d - 1)
                c(g) = c(g) & ". "
            End If
            ' Trim removes the leading space before the first token and the trailing space of a
            ' cut token's ". ". Only single spaces are left between tokens, as in "Mate. Anal.".
            Button13.Text = Trim(Button13.Text & " " & c(g))
        Next
        Return 1
    End Function
    ''' <summary>
    ''' Steps run in this order: layout, icon, hour arrays, then grid sizing. At this point only the
    ''' Sozlesmeler table has been filled, so the sizing calls work on whatever rows the grids
    ''' already hold. The tab handlers size the grids again after their own fills.
    ''' </summary>
    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giydir()
        Me.Icon = My.Resources.MLogo
        SaatleriArrayYap()
        BransDgvBoyutlandir()
        DerslikDgvBoyutlandir()
        SinifDgvBoyutlandir()
        KonuDgvBoyutlandir()
        Me.SozlesmelerTableAdapter.Fill(Me.Database2DataSet.Sozlesmeler)

        ' When the refilled list holds at least one template, IcerikTextBox's text is read as RTF
        ' into the editor. This is the same format that Sozlesme_Kayit stores. With no templates,
        ' the editor is cleared.
        If SozlesmelerComboBox.Items.Count > 0 Then
            RichTextBox1.Rtf = IcerikTextBox.Text
        Else
            RichTextBox1.Text = ""
        End If
        ' Each list grid alternates between 232 and 242 gray rows. The lighter color matches the
        ' background that the hover labels return to.
        DersliklerDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DersliklerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        BranslarDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        BranslarDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        OgrenciSiniflariDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        OgrenciSiniflariDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        KonularDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        KonularDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        DigerGelirTurleriDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DigerGelirTurleriDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        DigerGiderTurleriDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DigerGiderTurleriDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        ' Hooks the same select-all handlers to every weekday and weekend hour box. Focusing or
        ' clicking any of the 40 boxes then selects its whole value, ready to be typed over. This
        ' relies on SaatleriArrayYap having filled indexes 0 through 19.
        For i = 0 To 19
            AddHandler HaftaIciSaatler(i).GotFocus, AddressOf MaskedTextBox_GotFocus
            AddHandler HaftaSonuSaatler(i).GotFocus, AddressOf MaskedTextBox_GotFocus
            AddHandler HaftaIciSaatler(i).Click, AddressOf MaskedTextBox_Click
            AddHandler HaftaSonuSaatler(i).Click, AddressOf MaskedTextBox_Click
        Next
    End Sub
    Private Sub Form7_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Draws a two-pixel gray frame for the borderless window. The Width - 1 and Height - 1 are
        ' needed because DrawRectangle covers width + 1 pixels. At Width 800, the outer line spans
        ' x 0 to 799 and the inner line spans x 1 to 798.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub
    Private Sub Label161_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label161.MouseEnter
        ' Each label in this run of MouseEnter/MouseLeave handlers turns light blue while the
        ' pointer is over it. On leave it goes back to 242 gray.
        Label161.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label161_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label161.MouseLeave
        Label161.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label162_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label162.MouseEnter
        Label162.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label162_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label162.MouseLeave
        Label162.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label164_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label164.MouseEnter
        Label164.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label164_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label164.MouseLeave
        Label164.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label165_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label165.MouseEnter
        Label165.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label165_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label165.MouseLeave
        Label165.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label167_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label167.MouseEnter
        Label167.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label167_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label167.MouseLeave
        Label167.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label168_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label168.MouseEnter
        Label168.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label168_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label168.MouseLeave
        Label168.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label169_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label169.MouseEnter
        Label169.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label169_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label169.MouseLeave
        Label169.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label170_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label170.MouseEnter
        Label170.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label170_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label170.MouseLeave
        Label170.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label171_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label171.MouseEnter
        Label171.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label171_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label171.MouseLeave
        Label171.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label172_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label172.MouseEnter
        Label172.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label172_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label172.MouseLeave
        Label172.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label173_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label173.MouseEnter
        Label173.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label173_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label173.MouseLeave
        Label173.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label174_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label174.MouseEnter
        Label174.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label174_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label174.MouseLeave
        Label174.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label175_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label175.MouseEnter
        Label175.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label175_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label175.MouseLeave
        Label175.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label176_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label176.MouseEnter
        Label176.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label176_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label176.MouseLeave
        Label176.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label177_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label177.MouseEnter
        Label177.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label177_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label177.MouseLeave
        Label177.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label179_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label179.MouseEnter
        Label179.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label179_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label179.MouseLeave
        Label179.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label180_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label180.MouseEnter
        Label180.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label180_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label180.MouseLeave
        Label180.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label181_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label181.MouseEnter
        Label181.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label181_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label181.MouseLeave
        Label181.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label182_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label182.MouseEnter
        Label182.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label182_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label182.MouseLeave
        Label182.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label183_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label183.MouseEnter
        Label183.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label183_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label183.MouseLeave
        Label183.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label184_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label184.MouseEnter
        Label184.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label184_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label184.MouseLeave
        Label184.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label186_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label186.MouseEnter
        Label186.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label186_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label186.MouseLeave
        Label186.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label187_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label187.MouseEnter
        Label187.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label187_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label187.MouseLeave
        Label187.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label188_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label188.MouseEnter
        Label188.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label188_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label188.MouseLeave
        Label188.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label189_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label189.MouseEnter
        Label189.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label189_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label189.MouseLeave
        Label189.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label190_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label190.MouseEnter
        Label190.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label190_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label190.MouseLeave
        Label190.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label191_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label191.MouseEnter
        Label191.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label191_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label191.MouseLeave
        Label191.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label192_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label192.MouseEnter
        Label192.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label192_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label192.MouseLeave
        Label192.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label193_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label193.MouseEnter
        Label193.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label193_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label193.MouseLeave
        Label193.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label194_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label194.MouseEnter
        Label194.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label194_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label194.MouseLeave
        Label194.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label195_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label195.MouseEnter
        Label195.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label195_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label195.MouseLeave
        Label195.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label196_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label196.MouseEnter
        Label196.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label196_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label196.MouseLeave
        Label196.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label197_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label197.MouseEnter
        Label197.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label197_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label197.MouseLeave
        Label197.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    Private Sub Label198_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label198.MouseEnter
        Label198.BackColor = Color.FromArgb(193, 208, 227)
    End Sub
    Private Sub Label198_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label198.MouseLeave
        Label198.BackColor = Color.FromArgb(242, 242, 242)
    End Sub
    ''' <summary>
    ''' Shared by all 40 hour boxes through AddHandler. The sender is converted to MaskedTextBox so
    ''' one method serves every box.
    ''' </summary>
    Private Sub MaskedTextBox_GotFocus(sender As Object, e As EventArgs)
        Dim obj As Windows.Forms.MaskedTextBox = sender
        obj.SelectAll()
    End Sub
    ''' <summary>
    ''' A mouse click moves the caret after focus has been gained, which would undo the selection
    ''' made on focus. Selecting again on click keeps the whole value selected.
    ''' </summary>
    Private Sub MaskedTextBox_Click(sender As Object, e As EventArgs)
        Dim obj As Windows.Forms.MaskedTextBox = sender
        obj.SelectAll()
    End Sub
    ''' <summary>
    ''' MaskedTextBox41 is not in either hour array, so it gets its own click handler with the same
    ''' select-all behavior.
    ''' </summary>
    Private Sub MaskedTextBox41_Click(sender As Object, e As System.EventArgs) Handles MaskedTextBox41.Click
        Me.MaskedTextBox41.SelectAll()
    End Sub
    ''' <summary>
    ''' HandleCreated fires when the page's window handle is created, so each table is filled lazily
    ''' rather than at load. The grid is resized right after the fill because its row count has just
    ''' changed.
    ''' </summary>
    Private Sub TabPage2_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.HandleCreated
        BranslarTableAdapter.Fill(Me.Database2DataSet.Branslar)
        BransDgvBoyutlandir()
    End Sub
    Private Sub TabPage1_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.HandleCreated
        DersliklerTableAdapter.Fill(Me.Database2DataSet.Derslikler)
        DerslikDgvBoyutlandir()
    End Sub
    Private Sub TabPage3_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.HandleCreated
        OgrenciSiniflariTableAdapter.Fill(Me.Database2DataSet.OgrenciSiniflari)
        SinifDgvBoyutlandir()
    End Sub
    Private Sub TabPage4_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.HandleCreated
        ' The hours come from a separate dataset (Database3DataSet) and are read back through the
        ' grid bound to it.
        Me.SaatlerTableAdapter1.Fill(Me.Database3DataSet.Saatler)
        ' Row 1, cell 0 holds the slot count, and gecici is that count minus 1. For a count of 8,
        ' j runs from 0 to 7. Cells 1 to 8 of row 0 then go to MaskedTextBox1–8, and cells 1 to 8
        ' of row 1 go to MaskedTextBox40–33. The count must be at most 20, the length of each
        ' array.
        Dim gecici As Integer = SaatlerDataGridView.Rows(1).Cells(0).Value - 1
        For j = 0 To gecici
            HaftaIciSaatler(j).Text = Trim(SaatlerDataGridView.Rows(0).Cells(j + 1).Value)
            HaftaSonuSaatler(j).Text = Trim(SaatlerDataGridView.Rows(1).Cells(j + 1).Value)
        Next
        ' Making each picture the label's parent makes the label's coordinates relative to that
        ' picture. Left = 0 and Top = 0 then put the label at the picture's top-left corner.
        Label163.Parent = PictureBox33
        Label163.Left = 0
        Label163.Top = 0
        Label63.Parent = PictureBox37
        Label63.Left = 0
        Label63.Top = 0
        Label155.Parent = PictureBox41
        Label155.Left = 0
        Label155.Top = 0
    End Sub
    Private Sub TabPage5_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage5.HandleCreated
        ' Same lazy fill-then-size pattern as the other tabs, here for the Konular grid.
        KonularTableAdapter.Fill(Database2DataSet.Konular)
        KonuDgvBoyutlandir()
        ' Clears the abbreviation preview and puts the caret in TextBox4, so the page opens ready
        ' for typing.
        Button13.Text = ""
        TextBox4.Select()
    End Sub
    Private Sub TabPage6_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage6.HandleCreated
        ' This page holds two grids, so both tables are filled before DigerGelirGiderBoyutlandir
        ' sizes them together.
        DigerGiderTurleriTableAdapter.Fill(Me.Database2DataSet.DigerGiderTurleri)
        DigerGelirTurleriTableAdapter.Fill(Me.Database2DataSet.DigerGelirTurleri)
        DigerGelirGiderBoyutlandir()
        Panel14.BackColor = Color.FromArgb(201, 213, 218)
        Panel15.BackColor = Color.FromArgb(201, 213, 218)

        ' Same reparenting as on the hours tab: each label is pinned to the top-left corner of its
        ' picture.
        Label46.Parent = PictureBox49
        Label46.Left = 0
        Label46.Top = 0
        Label166.Parent = PictureBox54
        Label166.Left = 0
        Label166.Top = 0

    End Sub
    Private Sub TextBox4_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox4.TextChanged
        ' Text of up to 30 characters after trimming is copied to the button as it is. Longer text
        ' goes through Kisaltmaca, which reads TextBox4 again and ignores the extra spaces because
        ' it drops empty tokens.
        If Len(Trim(TextBox4.Text)) <= 30 Then
            Button13.Text = Trim(TextBox4.Text)
        Else
            Kisaltmaca()
        End If
    End Sub
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' An empty or all-blank caption means there is nothing to pass on, so the dialog is not
        ' opened.
        If Trim(Button13.Text) = "" Then
            Exit Sub
        End If
        ' The trimmed caption is placed in the Kisaltma form's TextBox1 before that form is shown
        ' modally. ShowDialog blocks this handler until the dialog closes.
        Kisaltma.TextBox1.Text = Trim(Button13.Text)
        Kisaltma.ShowDialog()
    End Sub
    ''' <summary>
    ''' Each GotFocus/LostFocus pair below follows the same pattern. On focus the control turns
    ''' PaleGoldenrod and its two helper labels appear. On leaving, the background goes back to
    ''' White and the labels are hidden.
    ''' </summary>
    Private Sub TextBox1_GotFocus(sender As Object, e As EventArgs) Handles TextBox1.GotFocus
        TextBox1.BackColor = Color.PaleGoldenrod
        Label57.Visible = True
        Label58.Visible = True
    End Sub
    Private Sub TextBox1_LostFocus(sender As Object, e As EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label57.Visible = False
        Label58.Visible = False
    End Sub
    Private Sub TextBox2_GotFocus(sender As Object, e As EventArgs) Handles TextBox2.GotFocus
        TextBox2.BackColor = Color.PaleGoldenrod
        Label59.Visible = True
        Label60.Visible = True
    End Sub
    Private Sub TextBox2_LostFocus(sender As Object, e As EventArgs) Handles TextBox2.LostFocus
        TextBox2.BackColor = Color.White
        Label59.Visible = False
        Label60.Visible = False
    End Sub
    Private Sub TextBox3_GotFocus(sender As Object, e As EventArgs) Handles TextBox3.GotFocus
        TextBox3.BackColor = Color.PaleGoldenrod
        Label61.Visible = True
        Label62.Visible = True
    End Sub
    Private Sub TextBox3_LostFocus(sender As Object, e As EventArgs) Handles TextBox3.LostFocus
        TextBox3.BackColor = Color.White
        Label61.Visible = False
        Label62.Visible = False
    End Sub
    Private Sub TextBox4_GotFocus(sender As Object, e As EventArgs) Handles TextBox4.GotFocus
        TextBox4.BackColor = Color.PaleGoldenrod
        Label151.Visible = True
        Label152.Visible = True
    End Sub
    Private Sub TextBox4_LostFocus(sender As Object, e As EventArgs) Handles TextBox4.LostFocus
        TextBox4.BackColor = Color.White
        Label151.Visible = False
        Label152.Visible = False
    End Sub
    Private Sub TextBox5_GotFocus(sender As Object, e As EventArgs) Handles TextBox5.GotFocus
        TextBox5.BackColor = Color.PaleGoldenrod
        Label64.Visible = True
        Label156.Visible = True
    End Sub
    Private Sub TextBox5_LostFocus(sender As Object, e As EventArgs) Handles TextBox5.LostFocus
        TextBox5.BackColor = Color.White
        Label64.Visible = False
        Label156.Visible = False
    End Sub
    Private Sub TextBox6_GotFocus(sender As Object, e As EventArgs) Handles TextBox6.GotFocus
        TextBox6.BackColor = Color.PaleGoldenrod
        Label158.Visible = True
        Label159.Visible = True
    End Sub
    Private Sub TextBox6_LostFocus(sender As Object, e As EventArgs) Handles TextBox6.LostFocus
        TextBox6.BackColor = Color.White
        Label158.Visible = False
        Label159.Visible = False
    End Sub
    ''' <summary>
    ''' Button13 gets the same focus highlight as the input boxes, with Label153 and Label154 as its
    ''' helpers.
    ''' </summary>
    Private Sub Button13_GotFocus(sender As Object, e As EventArgs) Handles Button13.GotFocus
        Button13.BackColor = Color.PaleGoldenrod
        Label153.Visible = True
        Label154.Visible = True
    End Sub
    Private Sub Button13_LostFocus(sender As Object, e As EventArgs) Handles Button13.LostFocus
        Button13.BackColor = Color.White
        Label153.Visible = False
        Label154.Visible = False
    End Sub
    Private Sub NumericUpDown1_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown1.GotFocus
        NumericUpDown1.BackColor = Color.PaleGoldenrod
        Label67.Visible = True
        Label68.Visible = True
    End Sub
    Private Sub NumericUpDown1_LostFocus(sender As Object, e As EventArgs) Handles NumericUpDown1.LostFocus
        NumericUpDown1.BackColor = Color.White
        Label67.Visible = False
        Label68.Visible = False
    End Sub
    Private Sub NumericUpDown2_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown2.GotFocus
        NumericUpDown2.BackColor = Color.PaleGoldenrod
        Label69.Visible = True
        Label70.Visible = True
    End Sub
    Private Sub NumericUpDown2_LostFocus(sender As Object, e As EventArgs) Handles NumericUpDown2.LostFocus
        NumericUpDown2.BackColor = Color.White
        Label69.Visible = False
        Label70.Visible = False
    End Sub
    Private Sub NumericUpDown3_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown3.GotFocus
        NumericUpDown3.BackColor = Color.PaleGoldenrod
        Label65.Visible = True
        Label66.Visible = True
    End Sub
    Private Sub NumericUpDown3_LostFocus(sender As Object, e As EventArgs) Handles NumericUpDown3.LostFocus
        NumericUpDown3.BackColor = Color.White
        Label65.Visible = False
        Label66.Visible = False
    End Sub
    ''' <summary>
    ''' MaskedTextBox1 through MaskedTextBox9 are also in the weekday array. A focus event on them
    ''' therefore runs both this highlight handler and the shared select-all handler.
    ''' </summary>
    Private Sub MaskedTextBox1_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox1.GotFocus
        MaskedTextBox1.BackColor = Color.PaleGoldenrod
        Label71.Visible = True
        Label72.Visible = True
    End Sub
    Private Sub MaskedTextBox1_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox1.LostFocus
        MaskedTextBox1.BackColor = Color.White
        Label71.Visible = False
        Label72.Visible = False
    End Sub
    Private Sub MaskedTextBox2_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox2.GotFocus
        MaskedTextBox2.BackColor = Color.PaleGoldenrod
        Label73.Visible = True
        Label74.Visible = True
    End Sub
    Private Sub MaskedTextBox2_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox2.LostFocus
        MaskedTextBox2.BackColor = Color.White
        Label73.Visible = False
        Label74.Visible = False
    End Sub
    Private Sub MaskedTextBox3_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox3.GotFocus
        MaskedTextBox3.BackColor = Color.PaleGoldenrod
        Label75.Visible = True
        Label76.Visible = True
    End Sub
    Private Sub MaskedTextBox3_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox3.LostFocus
        MaskedTextBox3.BackColor = Color.White
        Label75.Visible = False
        Label76.Visible = False
    End Sub
    Private Sub MaskedTextBox4_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox4.GotFocus
        MaskedTextBox4.BackColor = Color.PaleGoldenrod
        Label77.Visible = True
        Label78.Visible = True
    End Sub
    Private Sub MaskedTextBox4_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox4.LostFocus
        MaskedTextBox4.BackColor = Color.White
        Label77.Visible = False
        Label78.Visible = False
    End Sub
    Private Sub MaskedTextBox5_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox5.GotFocus
        MaskedTextBox5.BackColor = Color.PaleGoldenrod
        Label79.Visible = True
        Label80.Visible = True
    End Sub
    Private Sub MaskedTextBox5_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox5.LostFocus
        MaskedTextBox5.BackColor = Color.White
        Label79.Visible = False
        Label80.Visible = False
    End Sub
    Private Sub MaskedTextBox6_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox6.GotFocus
        MaskedTextBox6.BackColor = Color.PaleGoldenrod
        Label81.Visible = True
        Label82.Visible = True
    End Sub
    Private Sub MaskedTextBox6_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox6.LostFocus
        MaskedTextBox6.BackColor = Color.White
        Label81.Visible = False
        Label82.Visible = False
    End Sub
    Private Sub MaskedTextBox7_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox7.GotFocus
        MaskedTextBox7.BackColor = Color.PaleGoldenrod
        Label83.Visible = True
        Label84.Visible = True
    End Sub
    Private Sub MaskedTextBox7_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox7.LostFocus
        MaskedTextBox7.BackColor = Color.White
        Label83.Visible = False
        Label84.Visible = False
    End Sub
    Private Sub MaskedTextBox8_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox8.GotFocus
        MaskedTextBox8.BackColor = Color.PaleGoldenrod
        Label85.Visible = True
        Label86.Visible = True
    End Sub
    Private Sub MaskedTextBox8_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox8.LostFocus
        MaskedTextBox8.BackColor = Color.White
        Label85.Visible = False
        Label86.Visible = False
    End Sub
    Private Sub MaskedTextBox9_GotFocus(sender As Object, e As EventArgs) Handles MaskedTextBox9.GotFocus
        MaskedTextBox9.BackColor = Color.PaleGoldenrod
        Label87.Visible = True
        Label88.Visible = True
    End Sub
    Private Sub MaskedTextBox9_LostFocus(sender As Object, e As EventArgs) Handles MaskedTextBox9.LostFocus
        MaskedTextBox9.BackColor = Color.White
        Label87.Visible = False
        Label88.Visible = False
    End Sub
    ''' <summary>
    ''' Lays out the custom title bar and bottom bar from the form's current Width and Height.
    ''' </summary>
    Public Function Giydir()
        ' The three title pieces sit in a row two pixels from the top. The left piece starts at x
        ' 2, the middle piece starts at 42, and the right piece begins where the middle ends.
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2
        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle width follows the form width. At Width 800 it is 655, so the middle spans x
        ' 42 to 697 and Baslik_Sag starts at 697.
        Baslik_Orta.Width = Width - 145
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        ' Both buttons are placed from the right edge. At Width 800, Kapat goes at x 760 and Soru
        ' 17 pixels to its left, at 743.
        Kapat.Top = 6
        Kapat.Left = Width - 40
        Soru.Top = 6
        Soru.Left = Width - 57
        ' Zaman is reparented into the bottom-left bar and shows today's date as a long date
        ' string in the current culture.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' The bottom bar sits 25 pixels above the form's bottom edge, so it moves with Height.
        Alt_Sol.Top = Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function

    ''' <summary>
    ''' Sizes a list grid to its rows, as the other list screens do: 23 for the header plus 22 per
    ''' row up to seven rows; from eight rows the grid keeps its full height and widens by 17 for
    ''' the scroll bar. With zero rows the size is left unchanged.
    ''' </summary>
    Public Function BransDgvBoyutlandir()
        ' Example: with 3 rows the grid becomes 135 wide and 23 + 22 × 3 = 89 high.
        If BranslarDataGridView.Rows.Count > 0 And BranslarDataGridView.Rows.Count < 8 Then
            BranslarDataGridView.Width = 135
            BranslarDataGridView.Height = 23 + 22 * BranslarDataGridView.Rows.Count
        End If
        ' From eight rows on, the size no longer depends on the count. The extra 17 in width makes
        ' room for the vertical scroll bar.
        If BranslarDataGridView.Rows.Count > 7 Then
            BranslarDataGridView.Width = 152
            BranslarDataGridView.Height = 187
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Same scheme with widths 141 and 158. Here the full height is 177, which equals the seven-row
    ''' height 23 + 22 × 7, so adding an eighth row changes only the width. The Branslar grid grows
    ''' to 187 instead.
    ''' </summary>
    Public Function DerslikDgvBoyutlandir()
        If DersliklerDataGridView.Rows.Count > 0 And DersliklerDataGridView.Rows.Count < 8 Then
            DersliklerDataGridView.Width = 141
            DersliklerDataGridView.Height = 23 + 22 * DersliklerDataGridView.Rows.Count
        End If
        If DersliklerDataGridView.Rows.Count > 7 Then
            DersliklerDataGridView.Width = 158
            DersliklerDataGridView.Height = 177
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Uses the same widths (135 and 152) and full height (187) as the Branslar grid.
    ''' </summary>
    Public Function SinifDgvBoyutlandir()
        If OgrenciSiniflariDataGridView.Rows.Count > 0 And OgrenciSiniflariDataGridView.Rows.Count < 8 Then
            OgrenciSiniflariDataGridView.Width = 135
            OgrenciSiniflariDataGridView.Height = 23 + 22 * OgrenciSiniflariDataGridView.Rows.Count
        End If
        If OgrenciSiniflariDataGridView.Rows.Count > 7 Then
            OgrenciSiniflariDataGridView.Width = 152
            OgrenciSiniflariDataGridView.Height = 187
        End If
        Return 1
    End Function

    ''' <summary>
    ''' The Konular grid is wider (520, then 537 with the scroll bar), but its heights follow the
    ''' same row formula.
    ''' </summary>
    Public Function KonuDgvBoyutlandir()
        If KonularDataGridView.Rows.Count > 0 And KonularDataGridView.Rows.Count < 8 Then
            KonularDataGridView.Width = 520
            KonularDataGridView.Height = 23 + 22 * KonularDataGridView.Rows.Count
        End If
        If KonularDataGridView.Rows.Count > 7 Then
            KonularDataGridView.Width = 537
            KonularDataGridView.Height = 187
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Sizes both the income and the expense item grids of the last tab.
    ''' </summary>
    Public Function DigerGelirGiderBoyutlandir()
        ' The income grid uses widths 140 and 157 and the standard 187 full height.
        If DigerGelirTurleriDataGridView.Rows.Count > 0 And DigerGelirTurleriDataGridView.Rows.Count < 8 Then
            DigerGelirTurleriDataGridView.Width = 140
            DigerGelirTurleriDataGridView.Height = 23 + 22 * DigerGelirTurleriDataGridView.Rows.Count
        End If
        If DigerGelirTurleriDataGridView.Rows.Count > 7 Then
            DigerGelirTurleriDataGridView.Width = 157
            DigerGelirTurleriDataGridView.Height = 187
        End If
        ' The expense grid is sized on its own row count with the same numbers as the income grid,
        ' so the two can differ in height.
        If DigerGiderTurleriDataGridView.Rows.Count > 0 And DigerGiderTurleriDataGridView.Rows.Count < 8 Then
            DigerGiderTurleriDataGridView.Width = 140
            DigerGiderTurleriDataGridView.Height = 23 + 22 * DigerGiderTurleriDataGridView.Rows.Count
        End If
        If DigerGiderTurleriDataGridView.Rows.Count > 7 Then
            DigerGiderTurleriDataGridView.Width = 157
            DigerGiderTurleriDataGridView.Height = 187
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Saves the contract text in the editor as a new template under the name given in Form59.
    ''' The template code is built from the current date and time, and the new template is shown
    ''' once the list is refilled.
    ''' </summary>
    Public Function Sozlesme_Kayit(ByVal MetinAdi As String)
        ' The code is the current local time as 14 digits, from year down to second. Two saves
        ' within the same second produce the same code.
        Dim MetinKodu As String = Format(Now, "yyyyMMddHHmmss")
        ' Borrows the table adapter's connection and opens it only if it is not already open.
        Dim Baglanti As System.Data.SqlServerCe.SqlCeConnection = Me.SozlesmelerTableAdapter.Connection
        If Baglanti.State <> ConnectionState.Open Then Baglanti.Open()
        Try
            ' The values go in as named parameters, so the name and content are never spliced into
            ' the SQL text.
            Dim Komut As New System.Data.SqlServerCe.SqlCeCommand("INSERT INTO Sozlesmeler (Metin_Kodu, Metin_Adi, Icerik) VALUES (@Metin_Kodu, @Metin_Adi, @Icerik)", Baglanti)
            Komut.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter() With {.ParameterName = "@Metin_Kodu", .Value = MetinKodu})
            Komut.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter() With {.ParameterName = "@Metin_Adi", .Value = MetinAdi})
            ' The editor's RTF markup is stored rather than its plain text, which keeps
            ' formatting. The load handler reads it back through the Rtf property.
            Komut.Parameters.Add(New System.Data.SqlServerCe.SqlCeParameter() With {.ParameterName = "@Icerik", .Value = Me.RichTextBox1.Rtf})
            Komut.ExecuteNonQuery()
        Finally
            Baglanti.Close()
        End Try
        ' The refill runs after the insert has committed, so the combo's list includes the new
        ' code before SelectedValue is set to it.
        Me.SozlesmelerTableAdapter.Fill(Me.Database2DataSet.Sozlesmeler)
        Me.SozlesmelerComboBox.SelectedValue = MetinKodu
        ' The message is shown only when the insert and refill both finish without an exception.
        MsgBox("          Sozlesme Metniniz Basariyla Kaydedildi.!", MsgBoxStyle.OkOnly, "Kayit Basarili")
        Return 1
    End Function

    Private Sub Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Close raises the form's closing events first, and Dispose then releases the form and its
        ' controls.
        Close() : Me.Dispose()
    End Sub

End Class
