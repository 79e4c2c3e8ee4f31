''' <summary>
''' A borderless window for picking or typing a text from the Konular table and writing it over the
''' text shown on Form3.Button1. Load lays out the custom title bar, fills Konular and sizes the
''' grid. Typing in TextBox1 requeries the table through KonuyaGoreBul and resizes the grid. Enter
''' or a grid click copies KisaFormTextBox into TextBox1 with Secildimi raised, so that copy does
''' not requery. Label8 saves through three Form1 table adapters, refreshes Form1 and closes; Label9
''' closes without saving. The three header parts share the X/Y drag offset.
''' </summary>
Public Class Form41

    ''' <summary>
    ''' Set True just before TextBox1.Text is assigned from a picked row, so TextChanged skips the
    ''' requery for that one change and then resets it. If the picked text equals the current text,
    ''' TextChanged does not fire, so the picking code resets the flag right after the assignment.
    ''' </summary>
    Public Secildimi As Boolean

    ''' <summary>
    ''' Positions the header pieces from the form's width, so it must run after the size is final.
    ''' For Width 400 the middle strip is 255 wide, the right piece sits at 297 and Kapat at 360.
    ''' The footer sits 25 px above the bottom. The return value is always 1.
    ''' </summary>
    Public Function Giydir()

        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145

        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        ' Shows today's date in the long date format of the current culture.
        Zaman.Text = Today.Date.ToLongDateString
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2

        Return 1
    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        ' Hover swaps the close image between its active and passive resources.
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        Close() : Me.Dispose()
    End Sub

    ''' <summary>
    ''' The three header drag handlers share these fields. X and Y hold the cursor's offset from the
    ''' form's top-left corner, taken on mouse down.
    ''' </summary>
    Dim NewPoint As New System.Drawing.Point
    Dim X, Y As Integer
    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Form at (100,50) and cursor at (130,60) give an offset of (30,10). A later cursor at
        ' (200,80) moves the form to (170,70).
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only a left-button drag moves the form; other buttons leave it in place.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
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
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub


    ''' <summary>
    ''' For 1 to 7 rows the height is 45 + 22 per extra row, so 3 rows give 89. Above 7 rows the
    ''' height stays at 177 and the width grows from 303 to 320. With 0 rows no branch matches and
    ''' the size stays as it was. Always returns 1.
    ''' </summary>
    Public Function KonularDGVyiBoyutlandir()
        'GRİDVİEWI BOYUTLANDIRMAK KULLANICI-DOSTU BİR HAVASI DEĞİŞTİREBİLİYOR
        If KonularDataGridView.Rows.Count = 1 Then
            KonularDataGridView.Width = 303
            KonularDataGridView.Height = 45
        End If
        If KonularDataGridView.Rows.Count = 2 Then
            KonularDataGridView.Width = 303
            KonularDataGridView.Height = 67
        End If
        If KonularDataGridView.Rows.Count = 3 Then
            KonularDataGridView.Width = 303
            KonularDataGridView.Height = 89
        End If
        If KonularDataGridView.Rows.Count = 4 Then
            KonularDataGridView.Width = 303
            KonularDataGridView.Height = 111
        End If
        If KonularDataGridView.Rows.Count = 5 Then
            KonularDataGridView.Width = 303
            KonularDataGridView.Height = 133
        End If
        If KonularDataGridView.Rows.Count = 6 Then
            KonularDataGridView.Width = 303
            KonularDataGridView.Height = 155
        End If
        If KonularDataGridView.Rows.Count = 7 Then
            KonularDataGridView.Width = 303
            KonularDataGridView.Height = 177
        End If
        If KonularDataGridView.Rows.Count > 7 Then
            KonularDataGridView.Width = 320
            KonularDataGridView.Height = 177
        End If
        Return 1
    End Function

    Private Sub Form41_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Giydir()
        Me.Icon = My.Resources.MLogo

        ' The fill must come before the resize, because the resize reads the grid's row count.
        Me.KonularTableAdapter.Fill(Me.Database2DataSet.Konular)

        Call KonularDGVyiBoyutlandir()
        Me.Secildimi = False

        ' Row colours alternate between two light grays; 242 also matches the labels' resting
        ' colour.
        KonularDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        KonularDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

    End Sub

    Private Sub Form41_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested gray rectangles draw a 2 px frame around the borderless form.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseEnter
        ' Hover highlight for the save label; MouseLeave restores it to the light gray.
        Label8.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseLeave
        Label8.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.MouseEnter
        Label9.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.MouseLeave
        Label9.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        'TEXTBOX FOCUSLANDIĞINDA RENGİNİ DEĞİŞTİR KULLANICI DOSTU
        TextBox1.BackColor = Color.PaleGoldenrod
        ' Label13 and Label14 are visible only while TextBox1 has focus.
        Label13.Visible = True
        Label14.Visible = True
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        'TEXTBOX ICINDE YUKARI-AŞAĞI YTUŞLARI.GRİDVİEWI SIRAYLA ETKİLİYOR
        If e.KeyCode = Keys.Up Then
            ' Up and Down move the binding source's current row. Sending END to the focused
            ' control then puts the caret back at the end of the text.
            KonularBindingSource.MovePrevious()
            SendKeys.Send("{END}")
        End If
        If e.KeyCode = Keys.Down Then
            KonularBindingSource.MoveNext()
            SendKeys.Send("{END}")
        End If
        If e.KeyCode = Keys.Enter Then
            'GRİDVİEW BOŞKEN ENTER KABUL ETME
            If KonularDataGridView.Rows.Count = 0 Then : Exit Sub : End If
            Me.Secildimi = True
            Try
                ' If the copy throws, only the message is shown, and the flag below is still
                ' cleared.
                TextBox1.Text = Trim(KisaFormTextBox.Text)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            Me.Secildimi = False
            TextBox1.Focus()
        End If
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label13.Visible = False
        Label14.Visible = False
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        'eger degisim bir secim yapinca method olmussa aciklama:textbox1_GotFocus bu methoda gore degil, eger hala devam eden bir yazi yaziliyor ise devam et
        If Not Me.Secildimi = True Then
            ' The search text is trimmed, lower-cased, then proper-cased, so "  kimya dersi " is
            ' searched as "Kimya Dersi". The grid is resized afterwards because the row count may
            ' have changed.
            KonularTableAdapter.KonuyaGoreBul(Database2DataSet.Konular, StrConv(LCase(Trim(TextBox1.Text)), vbProperCase))
            'Gridviewin yapısını kurdur
            Call KonularDGVyiBoyutlandir()
        End If

        If Me.Secildimi = True Then
            Me.Secildimi = False
        End If

    End Sub

    Private Sub KonularDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles KonularDataGridView.CellClick
        'GRİDVİEW BOŞKEN İŞLEM YAPMA
        If KonularDataGridView.Rows.Count = 0 Then : Exit Sub : End If

        'Textboxun üzerinde birşey secince idiYe gonderilecek işlemi baslat
        Me.Secildimi = True
        Try
            TextBox1.Text = Trim(KisaFormTextBox.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Me.Secildimi = False
        TextBox1.Focus()
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Dim GuncelleyecegimizStr As String 'vbproper casenin sonuclarını kabullecek deger tipi = string
        ' The saved value is the trimmed, proper-cased text. Blank or whitespace-only input
        ' becomes "-" just below.
        GuncelleyecegimizStr = StrConv(Trim(TextBox1.Text), vbProperCase)
        'konu bosluk olamaz - konu null gelirse -  yap
        If Trim(GuncelleyecegimizStr) = vbNullString Then : GuncelleyecegimizStr = "-" : End If

        ' All three updates take the same five arguments: the old text from Form3.Button1, the new
        ' text, Form1's selected date, Form3.bKodu and Form1's selected slot number. They must run
        ' before Form3.Button1.Text is overwritten, because its old value is what they match on.
        Form1.DerslerTableAdapter1.KonuyuDegistir(Trim(Form3.Button1.Text), Trim(GuncelleyecegimizStr), Form1.SeciliTarih, Form3.bKodu.Text, Form1.SeciliSaatNo)
        Form1.MuhDersOgrenciTableAdapter.KonuGuncelleme(Trim(Form3.Button1.Text), Trim(GuncelleyecegimizStr), Form1.SeciliTarih, Form3.bKodu.Text, Form1.SeciliSaatNo)
        Form1.MuhDersOgretmenTableAdapter.KonuyuGuncelleme(Trim(Form3.Button1.Text), Trim(GuncelleyecegimizStr), Form1.SeciliTarih, Form3.bKodu.Text, Form1.SeciliSaatNo)


        ' After saving, Form3's button shows the new text and Form1 reloads its table before this
        ' form closes and disposes.
        Form3.Button1.Text = GuncelleyecegimizStr
        Form1.SecilenOgretmeniTabloyaDoldur()
        Close() : Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closes the form without writing anything.
    ''' </summary>
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        'DATA GİRİŞİ YAPMADAN FORMU KAPATVER
        Close() : Me.Dispose()
    End Sub

End Class
