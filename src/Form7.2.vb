' Partial Form7 code that drives part of a settings screen. Each masked text box is painted pale
' goldenrod and shows its own two helper labels while it has focus, and goes back to white with
' the labels hidden when focus leaves. Clickable labels add or delete names in three lookup tables
' (Derslikler, Branslar, OgrenciSiniflari). Each of those handlers writes through its table
' adapter, refills the matching Database2DataSet table, calls a resize helper for the grid, and
' then clears and refocuses the entry box. Two more label handlers read a start time from
' MaskedTextBox41 and step it forward by the sum of NumericUpDown3 and NumericUpDown1 to fill the
' HaftaIciSaatler or HaftaSonuSaatler slot arrays as four-digit hhmm strings.
Imports System.Data.SqlServerCe

Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gaining focus marks this box with a pale goldenrod background and shows Label89 and Label90;
    ''' MaskedTextBox10_LostFocus reverses exactly these three changes.
    ''' </summary>
    Private Sub MaskedTextBox10_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox10.GotFocus

        MaskedTextBox10.BackColor = Color.PaleGoldenrod
        Label89.Visible = True
        Label90.Visible = True

    End Sub

    ''' <summary>
    ''' Restores the white background and hides the same two labels shown on focus. If the label
    ''' pair changes in one handler, it must change in the other too, or the labels stay visible
    ''' after the user leaves the box.
    ''' </summary>
    Private Sub MaskedTextBox10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox10.LostFocus

        MaskedTextBox10.BackColor = Color.White
        Label89.Visible = False
        Label90.Visible = False

    End Sub

    Private Sub MaskedTextBox11_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox11.GotFocus

        MaskedTextBox11.BackColor = Color.PaleGoldenrod
        Label91.Visible = True
        Label92.Visible = True

    End Sub

    Private Sub MaskedTextBox11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox11.LostFocus

        MaskedTextBox11.BackColor = Color.White
        Label91.Visible = False
        Label92.Visible = False

    End Sub

    Private Sub MaskedTextBox12_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox12.GotFocus

        MaskedTextBox12.BackColor = Color.PaleGoldenrod
        Label93.Visible = True
        Label94.Visible = True

    End Sub

    Private Sub MaskedTextBox12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox12.LostFocus

        MaskedTextBox12.BackColor = Color.White
        Label93.Visible = False
        Label94.Visible = False

    End Sub

    Private Sub MaskedTextBox13_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox13.GotFocus

        MaskedTextBox13.BackColor = Color.PaleGoldenrod
        Label95.Visible = True
        Label96.Visible = True

    End Sub

    Private Sub MaskedTextBox13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox13.LostFocus

        MaskedTextBox13.BackColor = Color.White
        Label95.Visible = False
        Label96.Visible = False

    End Sub

    Private Sub MaskedTextBox14_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox14.GotFocus

        MaskedTextBox14.BackColor = Color.PaleGoldenrod
        Label97.Visible = True
        Label98.Visible = True

    End Sub

    Private Sub MaskedTextBox14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox14.LostFocus

        MaskedTextBox14.BackColor = Color.White
        Label97.Visible = False
        Label98.Visible = False

    End Sub

    ''' <summary>
    ''' Boxes 10 through 20 use consecutive ascending label pairs: box 10 uses 89/90, box 15 uses
    ''' 99/100 and box 20 uses 109/110.
    ''' </summary>
    Private Sub MaskedTextBox15_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox15.GotFocus

        MaskedTextBox15.BackColor = Color.PaleGoldenrod
        Label99.Visible = True
        Label100.Visible = True

    End Sub

    Private Sub MaskedTextBox15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox15.LostFocus

        MaskedTextBox15.BackColor = Color.White
        Label99.Visible = False
        Label100.Visible = False

    End Sub

    Private Sub MaskedTextBox16_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox16.GotFocus

        MaskedTextBox16.BackColor = Color.PaleGoldenrod
        Label101.Visible = True
        Label102.Visible = True

    End Sub

    Private Sub MaskedTextBox16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox16.LostFocus

        MaskedTextBox16.BackColor = Color.White
        Label101.Visible = False
        Label102.Visible = False

    End Sub

    Private Sub MaskedTextBox17_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox17.GotFocus

        MaskedTextBox17.BackColor = Color.PaleGoldenrod
        Label103.Visible = True
        Label104.Visible = True

    End Sub

    Private Sub MaskedTextBox17_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox17.LostFocus

        MaskedTextBox17.BackColor = Color.White
        Label103.Visible = False
        Label104.Visible = False

    End Sub

    Private Sub MaskedTextBox18_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox18.GotFocus

        MaskedTextBox18.BackColor = Color.PaleGoldenrod
        Label105.Visible = True
        Label106.Visible = True

    End Sub

    Private Sub MaskedTextBox18_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox18.LostFocus

        MaskedTextBox18.BackColor = Color.White
        Label105.Visible = False
        Label106.Visible = False

    End Sub

    Private Sub MaskedTextBox19_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox19.GotFocus

        MaskedTextBox19.BackColor = Color.PaleGoldenrod
        Label107.Visible = True
        Label108.Visible = True

    End Sub

    Private Sub MaskedTextBox19_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox19.LostFocus

        MaskedTextBox19.BackColor = Color.White
        Label107.Visible = False
        Label108.Visible = False

    End Sub

    Private Sub MaskedTextBox20_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox20.GotFocus

        MaskedTextBox20.BackColor = Color.PaleGoldenrod
        Label109.Visible = True
        Label110.Visible = True

    End Sub

    Private Sub MaskedTextBox20_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox20.LostFocus

        MaskedTextBox20.BackColor = Color.White
        Label109.Visible = False
        Label110.Visible = False

    End Sub


    ''' <summary>
    ''' From box 21 onward the label pairs run downward: box 21 uses 149/150, box 22 uses 147/148,
    ''' and so on down to box 40 with 111/112. Check the pairing carefully before adding or
    ''' renumbering boxes.
    ''' </summary>
    Private Sub MaskedTextBox21_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox21.GotFocus

        MaskedTextBox21.BackColor = Color.PaleGoldenrod
        Label149.Visible = True
        Label150.Visible = True

    End Sub

    Private Sub MaskedTextBox21_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox21.LostFocus

        MaskedTextBox21.BackColor = Color.White
        Label149.Visible = False
        Label150.Visible = False

    End Sub

    Private Sub MaskedTextBox22_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox22.GotFocus

        MaskedTextBox22.BackColor = Color.PaleGoldenrod
        Label147.Visible = True
        Label148.Visible = True

    End Sub

    Private Sub MaskedTextBox22_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox22.LostFocus

        MaskedTextBox22.BackColor = Color.White
        Label147.Visible = False
        Label148.Visible = False

    End Sub

    Private Sub MaskedTextBox23_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox23.GotFocus

        MaskedTextBox23.BackColor = Color.PaleGoldenrod
        Label145.Visible = True
        Label146.Visible = True

    End Sub

    Private Sub MaskedTextBox23_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox23.LostFocus

        MaskedTextBox23.BackColor = Color.White
        Label145.Visible = False
        Label146.Visible = False

    End Sub

    Private Sub MaskedTextBox24_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox24.GotFocus

        MaskedTextBox24.BackColor = Color.PaleGoldenrod
        Label143.Visible = True
        Label144.Visible = True

    End Sub

    Private Sub MaskedTextBox24_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox24.LostFocus

        MaskedTextBox24.BackColor = Color.White
        Label143.Visible = False
        Label144.Visible = False

    End Sub

    Private Sub MaskedTextBox25_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox25.GotFocus

        MaskedTextBox25.BackColor = Color.PaleGoldenrod
        Label141.Visible = True
        Label142.Visible = True

    End Sub

    Private Sub MaskedTextBox25_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox25.LostFocus

        MaskedTextBox25.BackColor = Color.White
        Label141.Visible = False
        Label142.Visible = False
    End Sub

    ''' <summary>
    ''' The same GotFocus/LostFocus pattern continues for boxes 26 to 40. Each LostFocus must hide
    ''' exactly the pair its GotFocus showed.
    ''' </summary>
    Private Sub MaskedTextBox26_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox26.GotFocus

        MaskedTextBox26.BackColor = Color.PaleGoldenrod
        Label139.Visible = True
        Label140.Visible = True

    End Sub

    Private Sub MaskedTextBox26_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox26.LostFocus

        MaskedTextBox26.BackColor = Color.White
        Label139.Visible = False
        Label140.Visible = False
    End Sub

    Private Sub MaskedTextBox27_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox27.GotFocus

        MaskedTextBox27.BackColor = Color.PaleGoldenrod
        Label137.Visible = True
        Label138.Visible = True

    End Sub

    Private Sub MaskedTextBox27_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox27.LostFocus

        MaskedTextBox27.BackColor = Color.White
        Label137.Visible = False
        Label138.Visible = False
    End Sub

    Private Sub MaskedTextBox28_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox28.GotFocus

        MaskedTextBox28.BackColor = Color.PaleGoldenrod
        Label135.Visible = True
        Label136.Visible = True

    End Sub

    Private Sub MaskedTextBox28_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox28.LostFocus

        MaskedTextBox28.BackColor = Color.White
        Label135.Visible = False
        Label136.Visible = False
    End Sub

    Private Sub MaskedTextBox29_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox29.GotFocus

        MaskedTextBox29.BackColor = Color.PaleGoldenrod
        Label133.Visible = True
        Label134.Visible = True

    End Sub

    Private Sub MaskedTextBox29_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox29.LostFocus

        MaskedTextBox29.BackColor = Color.White
        Label133.Visible = False
        Label134.Visible = False
    End Sub

    Private Sub MaskedTextBox30_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox30.GotFocus

        MaskedTextBox30.BackColor = Color.PaleGoldenrod
        Label131.Visible = True
        Label132.Visible = True

    End Sub

    Private Sub MaskedTextBox30_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox30.LostFocus

        MaskedTextBox30.BackColor = Color.White
        Label131.Visible = False
        Label132.Visible = False
    End Sub

    Private Sub MaskedTextBox31_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox31.GotFocus

        MaskedTextBox31.BackColor = Color.PaleGoldenrod
        Label129.Visible = True
        Label130.Visible = True

    End Sub

    Private Sub MaskedTextBox31_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox31.LostFocus

        MaskedTextBox31.BackColor = Color.White
        Label129.Visible = False
        Label130.Visible = False
    End Sub

    Private Sub MaskedTextBox32_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox32.GotFocus

        MaskedTextBox32.BackColor = Color.PaleGoldenrod
        Label127.Visible = True
        Label128.Visible = True

    End Sub

    Private Sub MaskedTextBox32_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox32.LostFocus

        MaskedTextBox32.BackColor = Color.White
        Label127.Visible = False
        Label128.Visible = False
    End Sub

    Private Sub MaskedTextBox33_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox33.GotFocus

        MaskedTextBox33.BackColor = Color.PaleGoldenrod
        Label125.Visible = True
        Label126.Visible = True

    End Sub

    Private Sub MaskedTextBox33_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox33.LostFocus

        MaskedTextBox33.BackColor = Color.White
        Label125.Visible = False
        Label126.Visible = False
    End Sub

    Private Sub MaskedTextBox34_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox34.GotFocus

        MaskedTextBox34.BackColor = Color.PaleGoldenrod
        Label123.Visible = True
        Label124.Visible = True

    End Sub

    Private Sub MaskedTextBox34_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox34.LostFocus

        MaskedTextBox34.BackColor = Color.White
        Label123.Visible = False
        Label124.Visible = False
    End Sub

    Private Sub MaskedTextBox35_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox35.GotFocus

        MaskedTextBox35.BackColor = Color.PaleGoldenrod
        Label121.Visible = True
        Label122.Visible = True

    End Sub

    Private Sub MaskedTextBox35_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox35.LostFocus

        MaskedTextBox35.BackColor = Color.White
        Label121.Visible = False
        Label122.Visible = False
    End Sub

    Private Sub MaskedTextBox36_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox36.GotFocus

        MaskedTextBox36.BackColor = Color.PaleGoldenrod
        Label119.Visible = True
        Label120.Visible = True

    End Sub

    Private Sub MaskedTextBox36_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox36.LostFocus

        MaskedTextBox36.BackColor = Color.White
        Label119.Visible = False
        Label120.Visible = False
    End Sub

    Private Sub MaskedTextBox37_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox37.GotFocus

        MaskedTextBox37.BackColor = Color.PaleGoldenrod
        Label117.Visible = True
        Label118.Visible = True

    End Sub

    Private Sub MaskedTextBox37_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox37.LostFocus

        MaskedTextBox37.BackColor = Color.White
        Label117.Visible = False
        Label118.Visible = False
    End Sub

    Private Sub MaskedTextBox38_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox38.GotFocus

        MaskedTextBox38.BackColor = Color.PaleGoldenrod
        Label115.Visible = True
        Label116.Visible = True

    End Sub

    Private Sub MaskedTextBox38_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox38.LostFocus

        MaskedTextBox38.BackColor = Color.White
        Label115.Visible = False
        Label116.Visible = False
    End Sub

    Private Sub MaskedTextBox39_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox39.GotFocus

        MaskedTextBox39.BackColor = Color.PaleGoldenrod
        Label113.Visible = True
        Label114.Visible = True

    End Sub

    Private Sub MaskedTextBox39_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox39.LostFocus

        MaskedTextBox39.BackColor = Color.White
        Label113.Visible = False
        Label114.Visible = False
    End Sub

    ''' <summary>
    ''' Last box in the descending run, which pairs with Label111 and Label112.
    ''' </summary>
    Private Sub MaskedTextBox40_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox40.GotFocus

        MaskedTextBox40.BackColor = Color.PaleGoldenrod
        Label111.Visible = True
        Label112.Visible = True

    End Sub

    Private Sub MaskedTextBox40_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox40.LostFocus

        MaskedTextBox40.BackColor = Color.White
        Label111.Visible = False
        Label112.Visible = False

    End Sub

    ''' <summary>
    ''' MaskedTextBox41 holds the first lesson start time that both time-table handlers below read.
    ''' Its helper labels are Label44 and Label45.
    ''' </summary>
    Private Sub MaskedTextBox41_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox41.GotFocus

        MaskedTextBox41.BackColor = Color.PaleGoldenrod
        Label44.Visible = True
        Label45.Visible = True
        ' Selects the whole current value on entry, so typing replaces the entire time instead of
        ' inserting into it.
        MaskedTextBox41.SelectAll()
    End Sub

    Private Sub MaskedTextBox41_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox41.LostFocus

        MaskedTextBox41.BackColor = Color.White
        Label44.Visible = False
        Label45.Visible = False

    End Sub

    ''' <summary>
    ''' Deletes the classroom named in the grid's current cell, after the user confirms it.
    ''' </summary>
    Private Sub Label161_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label161.Click

        ' With no rows the grid has no current cell, so reading CurrentCell.Value would fail;
        ' leaving early avoids that.
        If DersliklerDataGridView.Rows.Count = 0 Then Exit Sub

        ' The name comes from whichever cell is current, trimmed. Answering No leaves the table
        ' untouched.
        If MsgBox("     " & Trim(DersliklerDataGridView.CurrentCell.Value) & " Adli Dersligi Silmek Uzeresiniz. Bu Dersligi Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Derslik Silme Onayi") = vbNo Then Exit Sub
        ' DerslikSil removes rows by that trimmed name. Refilling the Derslikler table afterwards
        ' makes the grid show the table as it now stands, and DerslikDgvBoyutlandir runs after the
        ' refill so it works on the new row set.
        DersliklerTableAdapter.DerslikSil(Trim(DersliklerDataGridView.CurrentCell.Value))
        DersliklerTableAdapter.Fill(Database2DataSet.Derslikler)
        DerslikDgvBoyutlandir()

        ' Clearing the entry box and giving it focus readies the form for the next name.
        TextBox1.Text = ""
        TextBox1.Select()

    End Sub

    ''' <summary>
    ''' Adds a classroom name from TextBox1 after checking that it is not blank and not already
    ''' saved.
    ''' </summary>
    Private Sub Label162_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label162.Click

        ' Text made only of spaces trims to an empty string and is rejected here too.
        If Trim(TextBox1.Text) = "" Then MsgBox("     Lutfen 'Yeni Derslik Adi' Kutusuna Eklemek Istediginiz Dersligin Adini Yazdiktan Sonra 'Ekle' Butonuna Basiniz", MsgBoxStyle.OkOnly, "Derslik Adini Yazmadiniz.!") : Exit Sub
        ' DerslikKacTaneVar returns a count of rows matching the trimmed name as typed, before it
        ' is converted to proper case.
        Dim Varmi As Integer = DersliklerTableAdapter.DerslikKacTaneVar(Trim(TextBox1.Text))
        ' A count of 1 is treated as already saved. The box is cleared and refocused so the user
        ' can type a different name.
        If Varmi = 1 Then MsgBox("     " & Trim(TextBox1.Text) & " Adli Dersligi Daha Once Kaydetmissiniz. Lutfen Farkli Bir Derslik Adi Girin", MsgBoxStyle.OkOnly, "Derslik Daha Once Kaydedilmis.!") : TextBox1.Text = "" : TextBox1.Select() : Exit Sub
        ' Stores the name lower-cased, then proper-cased. For example, "  FEN LAB " becomes "fen
        ' lab" and is saved as "Fen Lab".
        DersliklerTableAdapter.Insert(StrConv(LCase(Trim(TextBox1.Text)), VbStrConv.ProperCase))
        DersliklerTableAdapter.Fill(Database2DataSet.Derslikler)
        DerslikDgvBoyutlandir()

        TextBox1.Text = ""
        TextBox1.Select()

    End Sub

    ''' <summary>
    ''' Deletes a branch name (Branslar) using the same confirm, delete, refill and resize steps as
    ''' the classroom delete, with TextBox2 as the entry box.
    ''' </summary>
    Private Sub Label164_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label164.Click

        ' Stops at once on an empty grid, because there is no current cell to read a name from.
        If BranslarDataGridView.Rows.Count = 0 Then Exit Sub

        If MsgBox("     " & Trim(BranslarDataGridView.CurrentCell.Value) & " Adli Bransi Silmek Uzeresiniz. Bu Bransi Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Brans Silme Onayi") = vbNo Then Exit Sub
        BranslarTableAdapter.BransSil(Trim(BranslarDataGridView.CurrentCell.Value))
        BranslarTableAdapter.Fill(Database2DataSet.Branslar)
        BransDgvBoyutlandir()

        TextBox2.Text = ""
        TextBox2.Select()

    End Sub

    ''' <summary>
    ''' Adds a branch name from TextBox2 with the same blank check, duplicate check and proper-case
    ''' insert as the classroom add.
    ''' </summary>
    Private Sub Label165_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label165.Click

        If Trim(TextBox2.Text) = "" Then MsgBox("     Lutfen 'Yeni Brans Adi' Kutusuna Eklemek Istediginiz Bransin Adini Yazdiktan Sonra 'Ekle' Butonuna Basiniz", MsgBoxStyle.OkOnly, "Brans Adini Yazmadiniz.!") : Exit Sub
        ' BransKacTaneVar is given the trimmed text, and its result of 1 decides below whether the
        ' name counts as a duplicate.
        Dim Varmi As Integer = BranslarTableAdapter.BransKacTaneVar(Trim(TextBox2.Text))
        If Varmi = 1 Then MsgBox("     " & Trim(TextBox2.Text) & " Adli Bransi Daha Once Kaydetmissiniz. Lutfen Farkli Bir Brans Adi Girin", MsgBoxStyle.OkOnly, "Brans Adi Daha Once Kaydedilmis.!") : TextBox2.Text = "" : TextBox2.Select() : Exit Sub
        BranslarTableAdapter.Insert(StrConv(LCase(Trim(TextBox2.Text)), VbStrConv.ProperCase))
        BranslarTableAdapter.Fill(Database2DataSet.Branslar)
        BransDgvBoyutlandir()

        TextBox2.Text = ""
        TextBox2.Select()

    End Sub

    ''' <summary>
    ''' Deletes a student class name (OgrenciSiniflari) through the SinifSill query, then refills
    ''' the table and calls SinifDgvBoyutlandir.
    ''' </summary>
    Private Sub Label167_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label167.Click

        If OgrenciSiniflariDataGridView.Rows.Count = 0 Then Exit Sub

        If MsgBox("     " & Trim(OgrenciSiniflariDataGridView.CurrentCell.Value) & " Adli Sinifi Silmek Uzeresiniz. Bu Sinifi Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Sinif Silme Onayi") = vbNo Then Exit Sub
        OgrenciSiniflariTableAdapter.SinifSill(Trim(OgrenciSiniflariDataGridView.CurrentCell.Value))
        OgrenciSiniflariTableAdapter.Fill(Database2DataSet.OgrenciSiniflari)
        SinifDgvBoyutlandir()

        TextBox3.Text = ""
        TextBox3.Select()

    End Sub

    ''' <summary>
    ''' Adds a student class name from TextBox3. It rejects blank input and the reserved name
    ''' "(grup)" before running the duplicate check.
    ''' </summary>
    Private Sub Label168_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label168.Click

        If Trim(TextBox3.Text) = "" Then MsgBox("     Lutfen 'Yeni Sinif Adi' Kutusuna Eklemek Istediginiz Sinifin Adini Yazdiktan Sonra 'Ekle' Butonuna Basiniz", MsgBoxStyle.OkOnly, "Sinif Adini Yazmadiniz.!") : Exit Sub
        ' The check trims and lower-cases the text, so "(Grup)", " (GRUP) " and "(grup)" are all
        ' refused. The message explains that this name is used to mark group lessons.
        If LCase(Trim(TextBox3.Text)) = "(grup)" Then MsgBox("          (Grup) Adi Program Tarafindan Grup Derslerini Tanimlamak Amaciyla Kullanildigindan, Sinif Adina (Grup) Verilemez", MsgBoxStyle.OkOnly, "Farkli Isim Girin") : Exit Sub
        Dim Varmi As Integer = OgrenciSiniflariTableAdapter.SinifKacTaneVar(Trim(TextBox3.Text))
        If Varmi = 1 Then MsgBox("     " & Trim(TextBox3.Text) & " Adli Sinifi Daha Once Kaydetmissiniz. Lutfen Farkli Bir Sinif Adi Girin", MsgBoxStyle.OkOnly, "Sinif Daha Once Kaydedilmis.!") : TextBox3.Text = "" : TextBox3.Select() : Exit Sub
        ' Proper-cases the name the same way as the other two add handlers, e.g. "9a" becomes "9a"
        ' and "ONUNCU SINIF" becomes "Onuncu Sinif".
        OgrenciSiniflariTableAdapter.Insert(StrConv(LCase(Trim(TextBox3.Text)), VbStrConv.ProperCase))
        OgrenciSiniflariTableAdapter.Fill(Database2DataSet.OgrenciSiniflari)
        SinifDgvBoyutlandir()

        TextBox3.Text = ""
        TextBox3.Select()

    End Sub

    ''' <summary>
    ''' Builds the weekday start-time slots in HaftaIciSaatler. The first lesson starts at the time
    ''' in MaskedTextBox41, and each later lesson starts NumericUpDown3 plus NumericUpDown1 minutes
    ''' after the one before.
    ''' </summary>
    Private Sub Label169_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label169.Click

        ' Text shorter than five characters is taken as an incomplete hh:mm entry. The user is
        ' told to type leading zeros, as in 09:30.
        If Len(MaskedTextBox41.Text) < 5 Then MsgBox("     Lutfen '1. Ders Baslama Saati' Bilgisini Duzeltin. (09:30 Seklinde '0' lari da Yazarak Giriniz.)", MsgBoxStyle.OkOnly, "Hatali Saat Girisi.!") : MaskedTextBox41.Focus() : Exit Sub
        ' Hour comes from characters 1-2 and minute from characters 4-5, so the code expects the
        ' layout hh:mm with a separator at position 3.
        Dim DegisecekSaat As String = Mid(MaskedTextBox41.Text, 1, 2)
        Dim DegisecekDakika As String = Mid(MaskedTextBox41.Text, 4, 2)
        ' Comparing these strings with a number makes Visual Basic convert them to numbers. Hours
        ' above 23 and minutes above 59 are rejected and focus goes back to the box.
        If DegisecekSaat > 23 Then MsgBox("     Lutfen '1. Ders Baslama Saati' Bilgisini Duzeltin. (00:00 Ile 23:59 Arasinda Bir Saat Yaziniz.)", MsgBoxStyle.OkOnly, "Hatali Saat Girisi.!") : MaskedTextBox41.Focus() : Exit Sub
        If DegisecekDakika > 59 Then MsgBox("     Lutfen '1. Ders Baslama Saati' Bilgisini Duzeltin. (00:00 Ile 23:59 Arasinda Bir Saat Yaziniz.)", MsgBoxStyle.OkOnly, "Hatali Saat Girisi.!") : MaskedTextBox41.Focus() : Exit Sub

        ' Clears all twenty slots (indexes 0 to 19) first, so slots left over from a longer
        ' earlier run do not remain.
        Dim X As Integer
        For X = 0 To 19
            HaftaIciSaatler(X).Text = ""
        Next

        ' Slot 0 gets the start time without the colon; for example, 09:30 is written as "0930".
        HaftaIciSaatler(0).Text = DegisecekSaat & DegisecekDakika

        ' Sayici is Decimal so it can loop up to a NumericUpDown value directly. It is also used
        ' as the array index for each slot.
        Dim Sayici As Decimal

        ' NumericUpDown2 gives the total number of lessons. Slot 0 is already filled, so the loop
        ' fills slots 1 to count-1.
        For Sayici = 1 To NumericUpDown2.Value - 1
            ' The string minute plus the Decimal sum gives a number, which is stored back as a
            ' string. For example, "30" + (40 + 10) gives "80".
            DegisecekDakika = DegisecekDakika + (NumericUpDown3.Value + NumericUpDown1.Value)

            Dim SayiciDakika As Integer
            ' Each pass moves 60 minutes into the hour while the minute exceeds 59. Up to eight
            ' passes handle a total step of several hours. Continuing the example, 80 becomes hour
            ' 10 and minute 20, and later passes do nothing.
            For SayiciDakika = 1 To 8
                If DegisecekDakika > 59 Then DegisecekSaat = DegisecekSaat + 1 : DegisecekDakika = DegisecekDakika - 60
            Next

            ' Wraps past midnight. For example, 23:50 plus 20 minutes carries to hour 24, which
            ' becomes 0.
            If DegisecekSaat > 23 Then DegisecekSaat = DegisecekSaat - 24
            ' The arithmetic drops leading zeros, so both parts are padded back to two digits and
            ' every slot holds four characters. For example, hour 0 and minute 5 become "0005".
            ' The padded strings are also the starting values for the next pass.
            If Len(DegisecekDakika) = 1 Then DegisecekDakika = "0" & DegisecekDakika
            If Len(DegisecekSaat) = 1 Then DegisecekSaat = "0" & DegisecekSaat
            HaftaIciSaatler(Sayici).Text = DegisecekSaat & DegisecekDakika

        Next

    End Sub

    ''' <summary>
    ''' Same time calculation as the weekday handler, but it fills HaftaSonuSaatler instead. Both
    ''' handlers share MaskedTextBox41 and the three NumericUpDown values, so one start time and
    ''' step drive both tables.
    ''' </summary>
    Private Sub Label170_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label170.Click

        If Len(MaskedTextBox41.Text) < 5 Then MsgBox("     Lutfen '1. Ders Baslama Saati' Bilgisini Duzeltin. (09:30 Seklinde '0' lari da Yazarak Giriniz.)", MsgBoxStyle.OkOnly, "Hatali Saat Girisi.!") : MaskedTextBox41.Focus() : Exit Sub
        Dim DegisecekSaat As String = Mid(MaskedTextBox41.Text, 1, 2)
        Dim DegisecekDakika As String = Mid(MaskedTextBox41.Text, 4, 2)
        If DegisecekSaat > 23 Then MsgBox("     Lutfen '1. Ders Baslama Saati' Bilgisini Duzeltin. (00:00 Ile 23:59 Arasinda Bir Saat Yaziniz.)", MsgBoxStyle.OkOnly, "Hatali Saat Girisi.!") : MaskedTextBox41.Focus() : Exit Sub
        If DegisecekDakika > 59 Then MsgBox("     Lutfen '1. Ders Baslama Saati' Bilgisini Duzeltin. (00:00 Ile 23:59 Arasinda Bir Saat Yaziniz.)", MsgBoxStyle.OkOnly, "Hatali Saat Girisi.!") : MaskedTextBox41.Focus() : Exit Sub

        Dim X As Integer
        For X = 0 To 19
            ' Weekend slots are reset to four spaces rather than an empty string. Unused slots
            ' therefore keep the same four-character width as filled "hhmm" entries.
            HaftaSonuSaatler(X).Text = "    "
        Next

        HaftaSonuSaatler(0).Text = DegisecekSaat & DegisecekDakika

        Dim Sayici As Decimal

        ' Slot 1 onward follow the same carry, wrap and pad steps as the weekday loop. For
        ' example, a start of 08:00 with a 45-minute total step and three lessons yields "0800",
        ' "0845" and "0930".
        For Sayici = 1 To NumericUpDown2.Value - 1
            DegisecekDakika = DegisecekDakika + (NumericUpDown3.Value + NumericUpDown1.Value)

            Dim SayiciDakika As Integer
            For SayiciDakika = 1 To 8
                If DegisecekDakika > 59 Then DegisecekSaat = DegisecekSaat + 1 : DegisecekDakika = DegisecekDakika - 60
            Next

            If DegisecekSaat > 23 Then DegisecekSaat = DegisecekSaat - 24
            If Len(DegisecekDakika) = 1 Then DegisecekDakika = "0" & DegisecekDakika
            If Len(DegisecekSaat) = 1 Then DegisecekSaat = "0" & DegisecekSaat
            ' Each computed time goes into the weekend slot whose index matches the loop counter.
            HaftaSonuSaatler(Sayici).Text = DegisecekSaat & DegisecekDakika

        Next

    End Sub


End Class
