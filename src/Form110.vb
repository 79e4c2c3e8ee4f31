Imports System.Data.SqlServerCe
Public Class Form110
    Public Function Giydir()
        ' Lays out the borderless window's custom frame from the current form size, so it must run
        ' after the form has its final Width and Height. The title bar has three pieces: the left
        ' piece at x=2, a middle piece from x=42 that is 145 px narrower than the form, and the
        ' right piece placed directly after it. For a 600 px wide form the middle piece spans
        ' 42..497 and the right piece starts at 497. Like the other Functions here it returns 1,
        ' which callers ignore.
        Baslik_Sol.Left = 2
        Baslik_Sol.Top = 2

        Baslik_Orta.Left = 42
        Baslik_Orta.Top = 2
        Baslik_Orta.Width = Me.Width - 145

        Baslik_Sag.Left = Baslik_Orta.Width + 42
        Baslik_Sag.Top = 2


        ' Both buttons are anchored to the right edge, 17 px apart: on a 600 px form the close
        ' button sits at x=560 and the help button at x=543.
        Kapat.Top = 6
        Kapat.Left = Me.Width - 40

        Soru.Top = 6
        Soru.Left = Me.Width - 57


        ' Reparenting puts the date label inside the bottom-left strip, so its Top and Left are
        ' relative to that strip rather than to the form.
        Zaman.Parent = Alt_Sol
        Zaman.Top = 4
        Zaman.Left = 1
        Zaman.Text = Today.Date.ToLongDateString

        Basligimiz.Parent = Baslik_Orta
        Basligimiz.Left = 3
        Basligimiz.Top = 3

        ' The bottom strip is kept 25 px above the form's bottom edge, so it follows the form
        ' height at the time of the call.
        Alt_Sol.Top = Me.Height - 25
        Alt_Sol.Left = 2


        Return 1
    End Function

    Private Sub Kapat_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.MouseEnter
        ' Hover swaps the active image in, and MouseLeave swaps the passive one back, giving the
        ' custom close and help buttons a highlight state.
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

    Private Sub Kapat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Kapat.Click
        ' Closes and then disposes the form, so a later Show needs a new instance.
        Close() : Me.Dispose()
    End Sub

    Private Sub Soru_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Soru.Click
        ' Opens the help page in the default browser; any failure to start the process is
        ' swallowed, so the button does nothing visible on error.
        Dim SitePath = "https://yardim.example/yardim-videolari/kullanici-yonetimi"
        Try
            System.Diagnostics.Process.Start(SitePath)
        Catch ex As System.Exception
        End Try
    End Sub

    ''' <summary>
    ''' Drag state shared by all three title-bar pieces: X and Y hold the cursor's offset from the
    ''' form's top-left corner, captured on MouseDown, and NewPoint is the computed new location.
    ''' </summary>
    Dim NewPoint As Point = Nothing
    Dim X As Integer
    Dim Y As Integer

    Private Sub Baslik_Sol_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseDown
        ' Both MousePosition and Location are screen coordinates, so this is the grab offset.
        ' Example: form at (100,50), press at (130,60) gives X=30, Y=10.
        X = MousePosition.X - Me.Location.X
        Y = MousePosition.Y - Me.Location.Y
    End Sub

    Private Sub Baslik_Sol_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Baslik_Sol.MouseMove
        ' Moves only while the left button is held, keeping the grab offset fixed: continuing the
        ' example, the cursor at (200,90) moves the form to (170,80).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            NewPoint = MousePosition
            NewPoint.X -= X
            NewPoint.Y -= Y
            Me.Location = NewPoint
        End If
    End Sub

    ''' <summary>
    ''' Same grab logic as the left piece, so dragging any part of the title bar moves the window.
    ''' </summary>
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

    ''' <summary>
    ''' Same grab logic for the right title piece.
    ''' </summary>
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

    Public Function Temizle()
        ' Only the nine top-level nodes are unchecked. The AfterCheck handler is attached at this
        ' point, so each uncheck also clears that node's children. This requires the tree to have
        ' at least nine root nodes.
        TreeView1.Nodes(0).Checked = False
        TreeView1.Nodes(1).Checked = False
        TreeView1.Nodes(2).Checked = False
        TreeView1.Nodes(3).Checked = False
        TreeView1.Nodes(4).Checked = False
        TreeView1.Nodes(5).Checked = False
        TreeView1.Nodes(6).Checked = False
        TreeView1.Nodes(7).Checked = False
        TreeView1.Nodes(8).Checked = False

        ' Both password boxes are emptied, so a following save changes only permissions unless the
        ' user types a new password.
        TextBox1.Text = ""
        TextBox2.Text = ""

        Return 1
    End Function

    Public Function KullaniciDoldur()
        ' Clears the tree and password boxes first, so no permissions stay on screen without a
        ' selected user.
        Temizle()
        Dim Kullanici As String
        DataGridView3.Rows.Clear()
        ' Reloads the users table from the database, then derives the visible list from the bound
        ' grid rather than from the table directly.
        KullanicilarTableAdapter.Fill(Database2DataSet.Kullanicilar)
        ' The count shown is the bound grid's row count minus one.
        Label2.Text = KullanicilarDataGridView.Rows.Count - 1

        If KullanicilarDataGridView.Rows.Count > 1 Then
            ' Sorting the bound grid by its first column first means DataGridView3 is filled in
            ' ascending name order.
            KullanicilarDataGridView.Sort(KullanicilarDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            For k = 0 To KullanicilarDataGridView.Rows.Count - 1
                Kullanici = Trim(KullanicilarDataGridView.Rows(k).Cells(0).Value)
                ' The user named "Yonetici" is never copied into the list, so it cannot be chosen
                ' here for permission editing or deletion.
                If Trim(Kullanici) <> "Yonetici" Then DataGridView3.Rows.Add(Trim(Kullanici))
            Next
        End If

        ' Adding rows makes the first one current and selected, and this removes the highlight so
        ' no user appears chosen after a reload.
        If DataGridView3.Rows.Count > 0 Then DataGridView3.CurrentCell.Selected = False
        ' Label214 holds the name of the user being edited; delete and save read it, so clearing
        ' it here means nothing can be deleted or saved until a user is clicked again.
        Label214.Text = ""
        Return 1
    End Function

    Public Function IzinleriDoldur(ByVal Kullanici As String)
        Temizle()

        ' The trimmed name is stored even when it is empty, which leaves delete and save with no
        ' target.
        Label214.Text = Trim(Kullanici)

        If Len(Kullanici) > 0 Then
            ' Loads only this user's permission rows into the Yetkiler table; column 1 of each row
            ' is a numeric permission ID.
            YetkilerTableAdapter.KullaniciBul(Database2DataSet.Yetkiler, Trim(Kullanici))
            If YetkilerDataGridView.Rows.Count > 0 Then
                For k = 0 To YetkilerDataGridView.Rows.Count - 1
                    Dim ID As Integer
                    ID = YetkilerDataGridView.Rows(k).Cells(1).Value
                    ' Each permission ID maps to one fixed child node; IDs with no matching line
                    ' are ignored. The mapping must stay identical to the one in Label19_Click or
                    ' permissions will shift on save. Checking a child fires AfterCheck, which
                    ' also checks the parent once all of its siblings are checked.
                    If ID = 1 Then TreeView1.Nodes(0).Nodes(0).Checked = True
                    If ID = 2 Then TreeView1.Nodes(0).Nodes(1).Checked = True
                    If ID = 3 Then TreeView1.Nodes(0).Nodes(2).Checked = True

                    If ID = 4 Then TreeView1.Nodes(1).Nodes(0).Checked = True
                    If ID = 5 Then TreeView1.Nodes(1).Nodes(1).Checked = True
                    If ID = 6 Then TreeView1.Nodes(1).Nodes(2).Checked = True
                    If ID = 7 Then TreeView1.Nodes(1).Nodes(3).Checked = True

                    If ID = 8 Then TreeView1.Nodes(2).Nodes(0).Checked = True

                    If ID = 9 Then TreeView1.Nodes(3).Nodes(0).Checked = True
                    If ID = 10 Then TreeView1.Nodes(3).Nodes(1).Checked = True
                    If ID = 11 Then TreeView1.Nodes(3).Nodes(2).Checked = True
                    If ID = 12 Then TreeView1.Nodes(3).Nodes(3).Checked = True
                    If ID = 13 Then TreeView1.Nodes(3).Nodes(4).Checked = True
                    If ID = 14 Then TreeView1.Nodes(3).Nodes(5).Checked = True

                    If ID = 15 Then TreeView1.Nodes(4).Nodes(0).Checked = True
                    If ID = 16 Then TreeView1.Nodes(4).Nodes(1).Checked = True
                    If ID = 17 Then TreeView1.Nodes(4).Nodes(2).Checked = True
                    If ID = 18 Then TreeView1.Nodes(4).Nodes(3).Checked = True
                    If ID = 19 Then TreeView1.Nodes(4).Nodes(4).Checked = True
                    If ID = 20 Then TreeView1.Nodes(4).Nodes(5).Checked = True
                    If ID = 21 Then TreeView1.Nodes(4).Nodes(6).Checked = True
                    If ID = 22 Then TreeView1.Nodes(4).Nodes(7).Checked = True
                    If ID = 23 Then TreeView1.Nodes(4).Nodes(8).Checked = True
                    If ID = 24 Then TreeView1.Nodes(4).Nodes(9).Checked = True
                    If ID = 25 Then TreeView1.Nodes(4).Nodes(10).Checked = True
                    If ID = 26 Then TreeView1.Nodes(4).Nodes(11).Checked = True
                    If ID = 27 Then TreeView1.Nodes(4).Nodes(12).Checked = True
                    If ID = 28 Then TreeView1.Nodes(4).Nodes(13).Checked = True
                    If ID = 29 Then TreeView1.Nodes(4).Nodes(14).Checked = True
                    If ID = 30 Then TreeView1.Nodes(4).Nodes(15).Checked = True
                    ' The mapping is not sequential here: ID 40 goes to child 16, ID 31 to child
                    ' 17 and ID 41 to child 18 of the fifth root node.
                    If ID = 40 Then TreeView1.Nodes(4).Nodes(16).Checked = True
                    If ID = 31 Then TreeView1.Nodes(4).Nodes(17).Checked = True
                    If ID = 41 Then TreeView1.Nodes(4).Nodes(18).Checked = True

                    If ID = 32 Then TreeView1.Nodes(5).Nodes(0).Checked = True
                    If ID = 33 Then TreeView1.Nodes(5).Nodes(1).Checked = True
                    If ID = 34 Then TreeView1.Nodes(5).Nodes(2).Checked = True

                    If ID = 35 Then TreeView1.Nodes(6).Nodes(0).Checked = True
                    If ID = 36 Then TreeView1.Nodes(6).Nodes(1).Checked = True

                    If ID = 37 Then TreeView1.Nodes(7).Nodes(0).Checked = True

                    If ID = 38 Then TreeView1.Nodes(8).Nodes(0).Checked = True
                    ' ID 39 goes to the second root node's fifth child, not to the end of the
                    ' list.
                    If ID = 39 Then TreeView1.Nodes(1).Nodes(4).Checked = True
                Next
            End If
        End If

        Return 1
    End Function

    Private Sub Form110_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The frame layout comes first, then the user list is loaded, which also leaves the tree
        ' cleared and no user selected.
        Giydir()
        Me.Icon = My.Resources.MLogo
        KullaniciDoldur()

        ' Reparenting these labels into the picture boxes lets them sit at the boxes' top-left
        ' corner, drawn over the image.
        Label18.Parent = PictureBox12
        Label18.Left = 0
        Label18.Top = 0

        Label12.Parent = PictureBox16
        Label12.Left = 0
        Label12.Top = 0

        DataGridView3.RowsDefaultCellStyle.BackColor = Color.FromArgb(232, 232, 232)
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(242, 242, 242)

        ' The wait panel stays hidden until a save shows it.
        BeklePanel.Visible = False
    End Sub

    Private Sub Form110_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Draws a 2 px gray border around the borderless form. DrawRectangle covers width+1 by
        ' height+1 pixels, hence the -1 and -3 to keep both outlines inside the client area.
        e.Graphics.DrawRectangle(Pens.Gray, 0, 0, Me.Width - 1, Me.Height - 1)
        e.Graphics.DrawRectangle(Pens.Gray, 1, 1, Me.Width - 3, Me.Height - 3)
    End Sub

    Private Sub Label3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        ' Clickable labels get a blue highlight on hover; MouseLeave restores the grey used as the
        ' grid's alternating row color.
        Label3.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label3.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label13_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.MouseEnter
        Label13.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label13.MouseLeave
        Label13.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label14_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label14.MouseEnter
        Label14.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label14_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label14.MouseLeave
        Label14.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label15_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label15.MouseEnter
        Label15.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label15.MouseLeave
        Label15.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseEnter
        Label16.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label16.MouseLeave
        Label16.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label17_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.MouseEnter
        Label17.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label17_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label17.MouseLeave
        Label17.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub Label19_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.MouseEnter
        Label19.BackColor = Color.FromArgb(193, 208, 227)
    End Sub

    Private Sub Label19_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label19.MouseLeave
        Label19.BackColor = Color.FromArgb(242, 242, 242)
    End Sub

    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.GotFocus
        ' While the first password box has focus, it is tinted and its two helper labels are
        ' shown; LostFocus reverses both.
        TextBox1.BackColor = Color.PaleGoldenrod
        Label7.Visible = True
        Label5.Visible = True
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        Label7.Visible = False
        Label5.Visible = False
    End Sub

    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        ' The same focus highlight for the second password box and its two helper labels.
        TextBox2.BackColor = Color.PaleGoldenrod
        Label4.Visible = True
        Label6.Visible = True
    End Sub

    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        TextBox2.BackColor = Color.White
        Label4.Visible = False
        Label6.Visible = False
    End Sub

    Private Sub DataGridView3_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        ' A click can arrive with no current row (for example on an empty grid), so this guard
        ' avoids a null access before the name is read.
        If DataGridView3.CurrentRow Is Nothing Then Exit Sub
        IzinleriDoldur(Trim(DataGridView3.CurrentRow.Cells(0).Value))
    End Sub

    Private Sub TreeView1_AfterCheck(sender As Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterCheck
        ' The handler detaches itself so that its own changes to child and parent nodes do not
        ' re-enter it. As a result only one level is propagated: children of the changed node and
        ' its direct parent.
        RemoveHandler TreeView1.AfterCheck, AddressOf TreeView1_AfterCheck
        ' A check change on a parent is copied to all of its direct children.
        For Each TreeN As TreeNode In e.Node.Nodes
            TreeN.Checked = e.Node.Checked
        Next

        ' A parent becomes checked only when every sibling is checked. Example: a parent with
        ' three children, two already checked; checking the third checks the parent.
        If e.Node.Checked = True Then
            If e.Node.Parent IsNot Nothing Then
                Dim AllAreChecked As Boolean = True
                For Each TreeN As TreeNode In e.Node.Parent.Nodes
                    If TreeN.Checked = False Then AllAreChecked = False
                Next
                If AllAreChecked Then
                    e.Node.Parent.Checked = True
                End If
            End If
        Else
            If e.Node.Parent IsNot Nothing Then
                ' Unchecking any child always unchecks its parent. Because the handler is
                ' detached, this does not cascade back down and clear the other children.
                e.Node.Parent.Checked = False
            End If
        End If
        ' Re-attaching restores normal behaviour for the next user click or programmatic change.
        AddHandler TreeView1.AfterCheck, AddressOf TreeView1_AfterCheck
    End Sub

    Private Sub Label3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Click
        ' Opens Form111 as a modal dialog; this form waits until it is closed.
        Form111.ShowDialog()
    End Sub

    Private Sub Label13_Click(sender As System.Object, e As System.EventArgs) Handles Label13.Click
        Dim Kullanici As String

        ' The target of the delete is the user last clicked, taken from Label214, not from the
        ' grid's current row.
        Kullanici = Trim(Label214.Text)
        ' The logged-in user, taken from Form5.Kullanici, may not delete their own account; this
        ' check runs before the empty-selection check.
        If Trim(Form5.Kullanici) = Trim(Kullanici) Then
            MsgBox("          Kendi Kullanici Hesabinizi Silemezsiniz. Baska Bir Kullanici Olarak Girip Silmeyi Deneyin.", , "Kullanici Kendisini Silemez")
            Exit Sub
        End If

        If Len(Trim(Kullanici)) = 0 Then
            MsgBox("          Silmek Icin Hicbir Kullanici Secmemissiniz.", , "Kullanici Secilmemis")
            Exit Sub
        End If

        If MsgBox("          '" & Trim(Kullanici) & "' Adli Kullanici Sistemden Tamamen Silinecektir." & vbCr & vbCr & _
                  "          Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Silme Onayi") = MsgBoxResult.No Then Exit Sub


        ' Removes the user record and then all of that user's permission rows. The list is then
        ' reloaded, which also clears the selection, the tree and the password boxes.
        KullanicilarTableAdapter.KullaniciyiSil(Trim(Kullanici))
        YetkilerTableAdapter.KullaniciSil(Trim(Kullanici))
        KullaniciDoldur()

        MsgBox("          '" & Trim(Kullanici) & "' Adli Kullanici Sistemden Basariyla Silinmistir.", , "Silme Islemi Basarili")

    End Sub


    Private Sub Label14_Click(sender As System.Object, e As System.EventArgs) Handles Label14.Click
        ' Label14 and Label15 only expand or collapse the tree view; check states are untouched.
        TreeView1.ExpandAll()
    End Sub

    Private Sub Label15_Click(sender As System.Object, e As System.EventArgs) Handles Label15.Click
        TreeView1.CollapseAll()
    End Sub

    Private Sub Label16_Click(sender As System.Object, e As System.EventArgs) Handles Label16.Click
        ' Checking each root node checks all of its children through AfterCheck, giving a
        ' select-all.
        TreeView1.Nodes(0).Checked = True
        TreeView1.Nodes(1).Checked = True
        TreeView1.Nodes(2).Checked = True
        TreeView1.Nodes(3).Checked = True
        TreeView1.Nodes(4).Checked = True
        TreeView1.Nodes(5).Checked = True
        TreeView1.Nodes(6).Checked = True
        TreeView1.Nodes(7).Checked = True
        TreeView1.Nodes(8).Checked = True
    End Sub

    Private Sub Label17_Click(sender As System.Object, e As System.EventArgs) Handles Label17.Click
        ' The reverse of select-all: unchecking the roots clears every child through AfterCheck.
        TreeView1.Nodes(0).Checked = False
        TreeView1.Nodes(1).Checked = False
        TreeView1.Nodes(2).Checked = False
        TreeView1.Nodes(3).Checked = False
        TreeView1.Nodes(4).Checked = False
        TreeView1.Nodes(5).Checked = False
        TreeView1.Nodes(6).Checked = False
        TreeView1.Nodes(7).Checked = False
        TreeView1.Nodes(8).Checked = False
    End Sub

    Private Sub Label19_Click(sender As System.Object, e As System.EventArgs) Handles Label19.Click
        Dim Kullanici As String
        Dim DegisimVar As Boolean

        ' With no user selected, the save does nothing and shows no message.
        If Len(Trim(Label214.Text)) = 0 Then Exit Sub

        Kullanici = Trim(Label214.Text)

        ' A password change is requested only if at least one box has text after trimming; both
        ' blank means a permissions-only update.
        If Len(Trim(TextBox1.Text)) = 0 And Len(Trim(TextBox2.Text)) = 0 Then
            DegisimVar = False
        Else
            DegisimVar = True

        End If

        ' The boxes are compared after trimming, so "abc" and "abc " count as equal. This also
        ' rejects the case where only one box is filled, because the other compares as empty.
        If Trim(TextBox1.Text) <> Trim(TextBox2.Text) Then
            MsgBox("          Kullanici Icin Belirlediginiz Sifreler Birbirinden Farkli. Lutfen Her Iki Kutuya da Kullaniciya Atayacaginiz Yeni Sifreyi Yazin.", , "Sifreler Farkli")
            TextBox1.Select()
            Exit Sub
        End If

        If DegisimVar = True Then
            If MsgBox("          Kullanicinizin Sifresi ve Yetkileri Belirlediginiz Sekilde Guncellenecektir." & vbCr & vbCr & _
                      "          Devam Edip, Bu Guncelleme Islemini Onayliyor musunuz?", MsgBoxStyle.YesNo, "Guncelleme Onayi") = _
                      MsgBoxResult.No Then Exit Sub

            ' Stores the value returned by Form28.SifreOzeti for the typed password rather than
            ' the text itself, keyed by the selected user name.
            KullanicilarTableAdapter.Guncelle(Form28.SifreOzeti(Trim(TextBox1.Text)), Trim(Label214.Text))
        Else
            If MsgBox("          Kullanicinizin Yetkileri Belirlediginiz Sekilde Guncellenecektir." & vbCr & vbCr & _
                      "          Devam Edip, Bu Guncelleme Islemini Onayliyor musunuz?", MsgBoxStyle.YesNo, "Guncelleme Onayi") = _
                      MsgBoxResult.No Then Exit Sub

        End If

        ' Refresh forces the wait panel to paint now, since the database calls below run on the UI
        ' thread and block repainting until they finish.
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        ' Permissions are saved by deleting all of the user's rows and inserting one row per
        ' checked child node. Parent check states are not stored, and there is no rollback if an
        ' insert fails partway.
        YetkilerTableAdapter.KullaniciSil(Trim(Label214.Text))

        ' Each child node maps back to the same permission ID that IzinleriDoldur uses, including
        ' the out-of-order IDs 40, 31, 41 and 39.
        If TreeView1.Nodes(0).Nodes(0).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 1)
        If TreeView1.Nodes(0).Nodes(1).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 2)
        If TreeView1.Nodes(0).Nodes(2).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 3)
        If TreeView1.Nodes(1).Nodes(0).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 4)
        If TreeView1.Nodes(1).Nodes(1).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 5)
        If TreeView1.Nodes(1).Nodes(2).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 6)
        If TreeView1.Nodes(1).Nodes(3).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 7)
        If TreeView1.Nodes(2).Nodes(0).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 8)
        If TreeView1.Nodes(3).Nodes(0).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 9)
        If TreeView1.Nodes(3).Nodes(1).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 10)
        If TreeView1.Nodes(3).Nodes(2).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 11)
        If TreeView1.Nodes(3).Nodes(3).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 12)
        If TreeView1.Nodes(3).Nodes(4).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 13)
        If TreeView1.Nodes(3).Nodes(5).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 14)
        If TreeView1.Nodes(4).Nodes(0).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 15)
        If TreeView1.Nodes(4).Nodes(1).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 16)
        If TreeView1.Nodes(4).Nodes(2).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 17)
        If TreeView1.Nodes(4).Nodes(3).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 18)
        If TreeView1.Nodes(4).Nodes(4).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 19)
        If TreeView1.Nodes(4).Nodes(5).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 20)
        If TreeView1.Nodes(4).Nodes(6).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 21)
        If TreeView1.Nodes(4).Nodes(7).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 22)
        If TreeView1.Nodes(4).Nodes(8).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 23)
        If TreeView1.Nodes(4).Nodes(9).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 24)
        If TreeView1.Nodes(4).Nodes(10).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 25)
        If TreeView1.Nodes(4).Nodes(11).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 26)
        If TreeView1.Nodes(4).Nodes(12).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 27)
        If TreeView1.Nodes(4).Nodes(13).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 28)
        If TreeView1.Nodes(4).Nodes(14).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 29)
        If TreeView1.Nodes(4).Nodes(15).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 30)
        If TreeView1.Nodes(4).Nodes(16).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 40)
        If TreeView1.Nodes(4).Nodes(17).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 31)
        If TreeView1.Nodes(4).Nodes(18).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 41)
        If TreeView1.Nodes(5).Nodes(0).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 32)
        If TreeView1.Nodes(5).Nodes(1).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 33)
        If TreeView1.Nodes(5).Nodes(2).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 34)
        If TreeView1.Nodes(6).Nodes(0).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 35)
        If TreeView1.Nodes(6).Nodes(1).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 36)
        If TreeView1.Nodes(7).Nodes(0).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 37)
        If TreeView1.Nodes(8).Nodes(0).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 38)
        If TreeView1.Nodes(1).Nodes(4).Checked = True Then YetkilerTableAdapter.Insert(Trim(Label214.Text), 39)

        ' The panel is hidden only on this success path; an exception from a database call would
        ' leave it visible.
        BeklePanel.Visible = False
        MsgBox("          Tum Bilgiler Basariyla Guncellendi.", , "Guncelleme Basarili")
    End Sub

End Class
