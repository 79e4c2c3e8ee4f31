' Lets the user browse an operation history: the search box narrows the student list by surname,
' Enter or a grid click copies the current student into display labels, and clicking Label19 loads
' history rows filtered by that student or by operation type, as chosen with radio buttons. Giydir
' places the custom title bar, close button and footer from the form's size, and Paint draws a
' two-pixel gray frame. The three title pieces share offset fields, written on MouseDown and read
' on MouseMove, to drag the window. Changing a type radio button reloads the history with a fixed
' literal key, so a new choice must be listed again through Label19.
Partial Public Class Form71
    Inherits System.Windows.Forms.Form

    'FORMU SÜRÜKLEYEBİLMEK İÇİN GEREKLİ TANIMLAR
    'Bu Forma Özel Tanımlamalar

    Public Function Giydir()
        ' Load calls this before anything else. It reads Width and Height only once, so after a
        ' later resize the pieces stay where they were unless it is called again. Load ignores the
        ' returned 1.
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        ' The middle piece stretches over whatever the fixed-size pieces leave. With Width 800 it
        ' is 655 wide, Baslik_Sag below starts at 697 and Kapat at 760.
        Baslik_Orta.Width = Width - 145

        ' The right piece starts just after the middle one, which itself begins at 42.
        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2

        Kapat.Top = 6
        Kapat.Left = Width - 40

        ' Reparenting puts the date label inside the footer panel, so the Top and Left values
        ' below are relative to Alt_Sol, not to the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        ' The long date follows the current culture and is set only here, so it stays the same
        ' while the form remains open.
        Zaman.Text = Today.Date.ToLongDateString

        ' The title text sits inside the middle piece, so its coordinates of 3 are measured from
        ' Baslik_Orta.
        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3
        ' The footer sits 25 pixels above the bottom edge; for example, Height 600 gives Top 575.
        Alt_Sol.Top = Height - 25
        Alt_Sol.Left = 2
        Return 1
    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        ' The close button shows its active image while the pointer is over it and its passive
        ' image once the pointer leaves.
        Kapat.Image = My.Resources.PencereButonKapatAktif2
    End Sub

    Private Sub Kapat_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseLeave
        Kapat.Image = My.Resources.PencereButonKapatPasif
    End Sub

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Close raises the closing events, and Dispose then releases the form and its controls, so
        ' this instance cannot be shown again.
        Close() : Me.Dispose()
    End Sub

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' This stores the cursor's distance from the form's corner in screen coordinates. With the
        ' cursor at (500,300) and the form at (450,280), the offset is (50,20).
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Only a held left button drags the window, since plain hovering also raises MouseMove.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = System.Windows.Forms.Control.MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            ' The offset keeps the grab point under the cursor. Continuing the example, with the
            ' cursor at (600,350) the form moves to (550,330).
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' This uses the same drag logic as Baslik_Sol and shares the same offset fields.
    ''' </summary>
    Private Sub Baslik_Orta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseDown
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Orta_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Orta.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = System.Windows.Forms.Control.MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' The right title piece drags the window in the same way, through the same fields.
    ''' </summary>
    Private Sub Baslik_Sag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseDown
        X = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        Y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sag_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sag.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = System.Windows.Forms.Control.MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    Private Sub Form71_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Layout runs first, so the controls are placed before the data loads.
        Giydir()
        Me.Icon = My.Resources.MLogo
        BeklePanel.Visible = False

        ' The two lookup tables are filled here; the history table gets its rows only through the
        ' filter calls below.
        Me.BilgilerTableAdapter.Fill(Me.Database2DataSet.Bilgiler)
        Me.OgrencilerTableAdapter.Fill(Me.Database3DataSet.Ogrenciler)

        ' Focus starts in the surname search box, whose focus handlers show the hint labels.
        TextBox1.Select()

        ' Blank labels mean no student is selected. Label19_Click in student mode refuses to list
        ' while Label10 is blank.
        Label10.Text = "" : Label11.Text = "" : Label12.Text = "" : Label15.Text = ""

        ' Setting Checked raises the CheckedChanged handlers below, so Load already runs two
        ' history queries: one with the literal key from RadioButton7 and one with the literal key
        ' from RadioButton8.
        RadioButton7.Checked = True
        RadioButton8.Checked = True


        'TABLARIN STİLİNİ ESİTLİYORUM---------------------------------------------------------
        IslemGecmisiOgrenciYeniDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        ' The history grid and the student grid both use the same two alternating row colours.
        IslemGecmisiOgrenciYeniDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)
        OgrencilerDataGridView.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        OgrencilerDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        ' Each label is moved into its picture box and placed at that box's top-left corner.
        Label17.Parent = PictureBox23 : Label17.Left = 0 : Label17.Top = 0
        Label18.Parent = PictureBox12 : Label18.Left = 0 : Label18.Top = 0
    End Sub

    Private Sub Form71_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Two nested one-pixel rectangles form a 2-pixel frame. The -1 and -3 keep each right and
        ' bottom edge inside the form, because DrawRectangle covers width plus one pixel.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Width - 1, Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Width - 3, Height - 3)
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        ' The box is highlighted while it has focus, and its two hint labels are shown only then.
        TextBox1.BackColor = Color.PaleGoldenrod
        Label3.Visible = True
        Label14.Visible = True
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label3.Visible = False
        Label14.Visible = False
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' A surname query runs on every keystroke and refills the student table. The text is first
        ' trimmed, lower-cased and put in proper case, so "  dEMIR " is searched as "Demir".
        Me.OgrencilerTableAdapter.SoyadaGoreBul(Me.Database3DataSet.Ogrenciler, StrConv(LCase(Trim(TextBox1.Text)), VbStrConv.ProperCase))
    End Sub

    Private Sub Label19_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.MouseEnter
        ' Label19 and Label20 share the same hover colour and fall back to the light row colour on
        ' leave.
        Label19.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label19_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.MouseLeave
        Label19.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label20_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label20.MouseEnter
        Label20.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label20_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label20.MouseLeave
        Label20.BackColor = Color.FromArgb(242, 242, 242)
    End Sub


    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' Up and Down move the student selection while focus stays in the search box.
        If e.KeyCode = Keys.Up Then 'yukarı ok tuşu
            OgrencilerBindingSource.MovePrevious()
            ' The queued End keystroke arrives after the arrow key has been handled and puts the
            ' caret back at the end of the search text.
            SendKeys.Send("{END}")
        End If
        If e.KeyCode = Keys.Down Then 'aşağı ok tuşu
            OgrencilerBindingSource.MoveNext()
            SendKeys.Send("{END}")
        End If
        ' Enter copies the current student's fields into the labels and empties the history, as
        ' a grid click does. With an empty grid, the labels keep the previous selection.
        If (e.KeyCode = Keys.Enter) Then
            'Burada yapılan düzenleme ile entera basınca işlem gerçekleşiyor----------------------
            If OgrencilerDataGridView.Rows.Count = 0 Then
                Exit Sub
            Else
                ' The history is reloaded with a fixed literal key before the labels change; the
                ' new student's rows appear only after Label19 is clicked.
                Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciyeGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, "BosListe")
                'BURADA GÖSTERME İŞLEMLERİNİ YAPIYORUM--------------------------------------------------------------------------------------------------------------------------------------------------
                Label10.Text = Trim(OgrenciNoTextBox.Text) : Label11.Text = StrConv(LCase(Trim(AdiTextBox.Text)), VbStrConv.ProperCase)
                ' Each label is formatted differently: the number is only trimmed, the surname
                ' upper-cased, and the name and class put in proper case. For example, the name
                ' "aHMET" shows as "Ahmet" and the surname "demir" as "DEMIR".
                Label12.Text = Trim(UCase(SoyadiTextBox.Text)) : Label15.Text = StrConv(LCase(Trim(SinifiTextBox.Text)), VbStrConv.ProperCase)
            End If
        End If
    End Sub

    Private Sub OgrencilerDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OgrencilerDataGridView.CellClick
        ' This duplicates the Enter branch of TextBox1_KeyDown, so both copies must change
        ' together. Any cell click, including one on a header, reads the detail text boxes as they
        ' stand.
        If OgrencilerDataGridView.Rows.Count = 0 Then
            Exit Sub
        Else
            Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciyeGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, "BosListe")
            'BURADA GÖSTERME İŞLEMLERİNİ YAPIYORUM--------------------------------------------------------------------------------------------------------------------------------------------------
            Label10.Text = Trim(OgrenciNoTextBox.Text) : Label11.Text = StrConv(LCase(Trim(AdiTextBox.Text)), VbStrConv.ProperCase)
            Label12.Text = Trim(UCase(SoyadiTextBox.Text)) : Label15.Text = StrConv(LCase(Trim(SinifiTextBox.Text)), VbStrConv.ProperCase)
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' CheckedChanged fires for the button being checked and for the one being unchecked, so
        ' switching types runs this query twice. Either way the old listing is replaced, and
        ' Label19 must be clicked again.
        Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciyeGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, "GecersizNoBosKalsinDiye")
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' This uses the same reload as RadioButton1, which keeps the grid from showing rows of a
        ' type that is no longer selected.
        Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciyeGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, "GecersizNoBosKalsinDiye")
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciyeGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, "GecersizNoBosKalsinDiye")
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciyeGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, "GecersizNoBosKalsinDiye")
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        ' The payment-type choices reset the listing in the same way.
        Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciyeGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, "GecersizNoBosKalsinDiye")
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciyeGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, "GecersizNoBosKalsinDiye")
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        ' RadioButton7, the all-types choice, resets the listing too, including when Load checks
        ' it.
        Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciyeGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, "GecersizNoBosKalsinDiye")
    End Sub

    Private Sub IslemGecmisiOgrenciYeniDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles IslemGecmisiOgrenciYeniDataGridView.CellDoubleClick
        ' RowIndex is -1 when a column header is double-clicked; that case is skipped here, as is
        ' an empty grid.
        If IslemGecmisiOgrenciYeniDataGridView.Rows.Count = 0 OrElse e.RowIndex < 0 Then
            Exit Sub
        Else
            ' The message reads CurrentRow rather than e.RowIndex and picks cells by position 3, 4
            ' and 5, so reordering the grid columns changes the values it shows.
            MsgBox("ISLEM TARIHI = " & IslemGecmisiOgrenciYeniDataGridView.CurrentRow.Cells(3).Value & vbCr & _
            "ISLEM SAATI = " & IslemGecmisiOgrenciYeniDataGridView.CurrentRow.Cells(4).Value & vbCr & _
            "ACIKLAMA = " & IslemGecmisiOgrenciYeniDataGridView.CurrentRow.Cells(5).Value, , "Islem Detaylari")
        End If

    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        ' Checking or unchecking the type-mode button reloads the history with the other literal
        ' key, so a listing from the previous mode does not remain.
        Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciyeGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, "BosListe")
    End Sub
    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        ' Student mode needs a selected student number in Label10, which Enter or a grid click
        ' fills.
        If RadioButton9.Checked = True Then
            'BURASI OGRENCIYE GÖRE-------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
            If Trim(Label10.Text) = "" Then
                MsgBox("          Hicbir Ogrenci Secilmemis. Lutfen Once Listeden, Islem Gecmisini Incelemek Istediginiz Ogrenciyi Seciniz.", , "Ogrenci Secilmemis")
                Exit Sub
            End If
            ' Listelenen records which mode produced the current listing: S for student, T for
            ' type.
            Listelenen = "S"
            ' Radio buttons 1 to 6 each pass one fixed operation-type string together with the
            ' trimmed student number. The string has to match how the type is stored in the
            ' history rows.
            If RadioButton1.Checked = True Then
                'DERS OLUSTURMALARA GÖRE LİSTEYE AL-------------------------------------------------------------------------------------------------
                Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciveTureGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, Trim(Label10.Text), _
                                                                               "Ders Olusturma")
            End If

            If RadioButton2.Checked = True Then
                'GÜNCELLEMELERE GÖRE LİSTEYE AL-----------------------------------------------------------------------------------------------------
                Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciveTureGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, Trim(Label10.Text), _
                                                                               "Guncelleme")
            End If

            If RadioButton3.Checked = True Then
                'SILMELERE GÖRE LİSTEYE AL----------------------------------------------------------------------------------------------------------
                Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciveTureGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, Trim(Label10.Text), _
                                                                               "Silme")
            End If

            If RadioButton4.Checked = True Then
                'DERS UCRETI ODEME A GÖRE AL--------------------------------------------------------------------------------------------------------
                Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciveTureGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, Trim(Label10.Text), _
                                                                               "Ders Ucreti Odeme")
            End If

            If RadioButton5.Checked = True Then
                'TAKSİT ODEMELERE GÖRE LİSTEYE AL----------------------------------------------------------------------------------------------------
                Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciveTureGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, Trim(Label10.Text), _
                                                                               "Taksit Odeme")
            End If

            If RadioButton6.Checked = True Then
                'KAYITLARA GÖRE LİSTEYE AL-----------------------------------------------------------------------------------------------------------
                Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciveTureGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, Trim(Label10.Text), _
                                                                               "Kayit")
            End If

            ' With the all-types choice, only the student filter is applied.
            If RadioButton7.Checked = True Then
                'HEPSİNİ LİSTEYE AL----------------------------------------------------------------------------------------------------------------------
                Me.IslemGecmisiOgrenciYeniTableAdapter.OgrenciyeGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, Trim(Label10.Text))
            End If
        End If

        'BURASI TURE GÖRE-------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If RadioButton8.Checked = True Then
            ' The two mode checks are separate Ifs; if neither RadioButton9 nor RadioButton8 is
            ' checked, the click lists nothing.
            Listelenen = "T"
            ' Type mode ignores the selected student, so it needs no Label10 check and filters on
            ' the type string alone.
            If RadioButton1.Checked = True Then
                'DERS OLUSTURMALARA GÖRE LİSTEYE AL-------------------------------------------------------------------------------------------------
                Me.IslemGecmisiOgrenciYeniTableAdapter.TureGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, "Ders Olusturma")
            End If

            If RadioButton2.Checked = True Then
                'GÜNCELLEMELERE GÖRE LİSTEYE AL-----------------------------------------------------------------------------------------------------
                Me.IslemGecmisiOgrenciYeniTableAdapter.TureGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, "Guncelleme")
            End If

            If RadioButton3.Checked = True Then
                'SILMELERE GÖRE LİSTEYE AL----------------------------------------------------------------------------------------------------------
                Me.IslemGecmisiOgrenciYeniTableAdapter.TureGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, "Silme")
            End If

            If RadioButton4.Checked = True Then
                'DERS UCRETI ODEME A GÖRE AL--------------------------------------------------------------------------------------------------------
                Me.IslemGecmisiOgrenciYeniTableAdapter.TureGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, "Ders Ucreti Odeme")
            End If

            If RadioButton5.Checked = True Then
                'TAKSİT ODEMELERE GÖRE LİSTEYE AL----------------------------------------------------------------------------------------------------
                Me.IslemGecmisiOgrenciYeniTableAdapter.TureGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, "Taksit Odeme")
            End If

            If RadioButton6.Checked = True Then
                'KAYITLARA GÖRE LİSTEYE AL-----------------------------------------------------------------------------------------------------------
                Me.IslemGecmisiOgrenciYeniTableAdapter.TureGoreFiltre(Me.Database1DataSet.IslemGecmisiOgrenciYeni, "Kayit")
            End If

            ' Type mode with all types loads the whole history table through Fill, without any
            ' filter.
            If RadioButton7.Checked = True Then
                'HEPSİNİ LİSTEYE AL-----------------------------------------------------------------------------------------------------
                Me.IslemGecmisiOgrenciYeniTableAdapter.Fill(Me.Database1DataSet.IslemGecmisiOgrenciYeni)
            End If
        End If
    End Sub
End Class
