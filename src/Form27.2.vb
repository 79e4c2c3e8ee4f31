' Backs up, restores and switches the program's data between academic years, all from one form
' whose Panel9 menu slides Panel5, Panel6, Panel7 or Panel8 into view and whose return labels
' slide them back. Live data sits in VeriTabanlari, Arsiv, Fotograflar and Logo under the current
' directory. Each archived year is a folder Arsiv\<year> holding Database1.sdf and Database3.sdf,
' plus a row in the Arsiv table. The current year is read from row 5 of the Bilgiler grid and
' saved back through BilgiGuncelleme. A restore stages the backup in Gecici and the live data in
' Gecici2, so Kurtarma can roll back a failed overwrite.
Imports System.IO

Partial Public Class Form27
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Version text that Label38_Click appends, trimmed, to Surum.gb inside each backup folder, and
    ''' only after all four folders have copied.
    ''' </summary>
    Dim Surum As String
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Lists archived years in column 0, which is the column every loop here compares; its
    ''' CurrentCell is the year that Label4_Click switches to and Label32_Click deletes.
    ''' </summary>
    Friend WithEvents ArsivDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Row 5, column 1 is read as the year the program is running in, so the grid must have at
    ''' least six rows before any year operation runs.
    ''' </summary>
    Friend WithEvents BilgilerDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Keeps one row per archived year: Insert adds the row when a new Arsiv\&lt;year&gt; folder is
    ''' made, and YiliSil removes it after the folder is deleted.
    ''' </summary>
    Friend WithEvents ArsivTableAdapter1 As WindowsApplication1.Database2DataSetTableAdapters.ArsivTableAdapter
    Friend WithEvents BilgilerTableAdapter1 As WindowsApplication1.Database2DataSetTableAdapters.BilgilerTableAdapter

    ''' <summary>
    ''' Copies everything in Gecici2 back over the live folders with overwrite on, then removes both
    ''' Gecici and Gecici2. If a copy fails, both folders are kept and 0 is returned; otherwise
    ''' they are deleted and 1 is returned.
    ''' </summary>
    Public Function Kurtarma()
        ' The trailing backslash lets the folder names below be joined on directly; every path
        ' depends on the process's current directory.
        Dim AnaDizin As String = My.Computer.FileSystem.CurrentDirectory & "\"
        Try
            My.Computer.FileSystem.CopyDirectory(AnaDizin & "Gecici2\VeriTabanlari", AnaDizin & "VeriTabanlari", True)
            My.Computer.FileSystem.CopyDirectory(AnaDizin & "Gecici2\Arsiv", AnaDizin & "Arsiv", True)
            My.Computer.FileSystem.CopyDirectory(AnaDizin & "Gecici2\Fotograflar", AnaDizin & "Fotograflar", True)
            My.Computer.FileSystem.CopyDirectory(AnaDizin & "Gecici2\Logo", AnaDizin & "Logo", True)
            ' Reached only when all four copies succeed, and it leads on to the clean-up below.
            Exit Try
        Catch ix As Exception
            ' The first failing copy stops the rest, and Gecici2 is kept so the saved data is
            ' still there for another try.
            Return 0
        End Try
        ' This runs only when all the copies above succeeded.
        Try
            ' Delete errors are swallowed, so 1 is returned even if a staging folder is left
            ' behind.
            My.Computer.FileSystem.DeleteDirectory(AnaDizin & "Gecici", FileIO.DeleteDirectoryOption.DeleteAllContents)
            My.Computer.FileSystem.DeleteDirectory(AnaDizin & "Gecici2", FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ix As Exception

        End Try
        Return 1
    End Function

    ''' <summary>
    ''' Opens Panel5. The user named Yonetici skips the permission check; Trim lets a padded name
    ''' still match.
    ''' </summary>
    Private Sub Label28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label28.Click
        'VERITABANI BOLUMUNE GECME
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            ' Permission 35 is looked up on Form5, and an empty YetkilerDataGridView afterwards is
            ' treated as not granted.
            Form5.YetkiBul(35)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Yedek Alabilme veya Geri Yukleme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        ' Panel9 is moved aside to Left 910 and the chosen panel is brought to 40,60; the matching
        ' return label reverses both moves.
        Panel9.Top = 30 : Panel9.Left = 910
        Panel5.Top = 40 : Panel5.Left = 60
        Exit Sub
    End Sub

    ''' <summary>
    ''' Opens Panel6 under the same permission 35 check as Label28_Click.
    ''' </summary>
    Private Sub Label29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label29.Click
        'VERITABANI BOLUMUNE GECME
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(35)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Yedek Alabilme veya Geri Yukleme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        Panel9.Top = 30 : Panel9.Left = 910
        Panel6.Top = 40 : Panel6.Left = 60
        Exit Sub
    End Sub

    ''' <summary>
    ''' Opens Panel7, but checks permission 36, whose message covers archiving and archived data.
    ''' </summary>
    Private Sub Label30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label30.Click
        'VERITABANI BOLUMUNE GECME
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(36)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Arsivleme veya Arsiv Verilerine Erisebilme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        Panel9.Top = 30 : Panel9.Left = 910
        Panel7.Top = 40 : Panel7.Left = 60
        Exit Sub
    End Sub

    ''' <summary>
    ''' Opens Panel8 under the same permission 36 check as Label30_Click.
    ''' </summary>
    Private Sub Label31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31.Click
        'VERITABANI BOLUMUNE GECME
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(36)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Arsivleme veya Arsiv Verilerine Erisebilme Yetkiniz Yoktur.", MsgBoxStyle.OkOnly, "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If

        Panel9.Top = 30 : Panel9.Left = 910
        Panel8.Top = 40 : Panel8.Left = 60
        Exit Sub
    End Sub

    ''' <summary>
    ''' Switches to an archived year: it snapshots the live databases into Arsiv\&lt;current
    ''' year&gt;, deletes them, copies the selected year's files in, and then records the change.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        If ArsivDataGridView.Rows.Count = 0 Then
            MsgBox("      Arsivde daha onceden yedegi alinmis hicbir yil bulunamadi.", MsgBoxStyle.OkOnly, "Arsiv Bos.!")
            Exit Sub
        End If
        Dim sayac As Integer
        ' A grid with fewer than six rows throws here, before any file is touched.
        Dim Secilecek, SuAnki As String : SuAnki = Trim(BilgilerDataGridView.Rows(5).Cells(1).Value)
        ' Takes whichever cell is current, so the year name is read only if the user has selected
        ' a cell in column 0.
        Secilecek = Trim(ArsivDataGridView.CurrentCell.Value)
        Dim AnaDizin As String = My.Computer.FileSystem.CurrentDirectory
        If SuAnki = Secilecek Then
            MsgBox("     Program su anda zaten " & Secilecek & " egitim ogretim yilinda calisiyor.")
            Exit Sub
        End If
        If MsgBox("     " & Secilecek & " Egitim ogretim yilina gecmek istediniz. Eger Onaylarsaniz, su anda sisteminizde kayitli olan sabit bilgiler (Derslik isimleri, Brans isimleri vs.) aynen kalacak, bunlarin disindaki ders, ogretmen ve ogrenci bilgilerinizin bir yedegi alinip, program " & Secilecek & " Egitim ogretim yili bilgileriniz ile calismaya devam edecektir. Dilerseniz daha sonra aldiginiz bu yedege geri donup su anki bilgilerinizle programi kullanmaya devam edebilirsiniz. " & Secilecek & " egitim ogretim yilina gecmek icin onay veriyor musunuz?", MsgBoxStyle.YesNo, "Onay Alma.!") = MsgBoxResult.No Then Exit Sub
        Dim Eklenebilir As Boolean = False
        ' Sets Eklenebilir when the current year already has an archive row. For example, with
        ' rows A and B and current year B it is True, and B's files are overwritten; with current
        ' year C it is False, so a new folder and a new row are made.
        For sayac = 0 To ArsivDataGridView.Rows.Count - 1
            If SuAnki = Trim(ArsivDataGridView.Rows(sayac).Cells(0).Value) Then
                Eklenebilir = True
            End If
        Next
        Try
            ' The copies run without overwrite, so a leftover file in a fresh folder throws and is
            ' caught before anything is deleted.
            If Eklenebilir = False Then
                My.Computer.FileSystem.CreateDirectory(AnaDizin & "/Arsiv/" & SuAnki)
                My.Computer.FileSystem.CopyFile(AnaDizin & "/VeriTabanlari/Database1.sdf", AnaDizin & "/Arsiv/" & SuAnki & "/Database1.sdf")
                My.Computer.FileSystem.CopyFile(AnaDizin & "/VeriTabanlari/Database3.sdf", AnaDizin & "/Arsiv/" & SuAnki & "/Database3.sdf")
            End If
            ' Overwrite refreshes the older snapshot of an already archived year with the current
            ' contents.
            If Eklenebilir = True Then
                My.Computer.FileSystem.CopyFile(AnaDizin & "/VeriTabanlari/Database1.sdf", AnaDizin & "/Arsiv/" & SuAnki & "/Database1.sdf", True)
                My.Computer.FileSystem.CopyFile(AnaDizin & "/VeriTabanlari/Database3.sdf", AnaDizin & "/Arsiv/" & SuAnki & "/Database3.sdf", True)
            End If
        Catch ex As Exception
            ' Nothing has been deleted yet, so exiting here leaves the live databases as they
            ' were.
            MessageBox.Show(ex.Message & " yedek alma")
            Exit Sub
        End Try
        ' From here on the live databases are gone; if the copy below fails, the current year's
        ' files are put back from the archived copy made above before the method exits.
        Try
            My.Computer.FileSystem.DeleteFile(AnaDizin & "/VeriTabanlari/Database1.sdf")
            My.Computer.FileSystem.DeleteFile(AnaDizin & "/VeriTabanlari/Database3.sdf")
        Catch ex As Exception
            MessageBox.Show(ex.Message & " su ankini silme")
            Exit Sub
        End Try
        Try
            ' Both files must exist in the selected year's folder; the copies run without
            ' overwrite because the targets were just deleted.
            My.Computer.FileSystem.CopyFile(AnaDizin & "/Arsiv/" & Secilecek & "/Database1.sdf", AnaDizin & "/VeriTabanlari/Database1.sdf")
            My.Computer.FileSystem.CopyFile(AnaDizin & "/Arsiv/" & Secilecek & "/Database3.sdf", AnaDizin & "/VeriTabanlari/Database3.sdf")
        Catch ex As Exception
            MessageBox.Show(ex.Message & "arsivi simdikine kopyalama")
            Try
                My.Computer.FileSystem.CopyFile(AnaDizin & "/Arsiv/" & SuAnki & "/Database1.sdf", AnaDizin & "/VeriTabanlari/Database1.sdf", True)
                My.Computer.FileSystem.CopyFile(AnaDizin & "/Arsiv/" & SuAnki & "/Database3.sdf", AnaDizin & "/VeriTabanlari/Database3.sdf", True)
            Catch ex2 As Exception
                MessageBox.Show(ex2.Message)
            End Try
            Exit Sub
        End Try
        ' A row is added only when a new folder was made, which keeps one row per year in the
        ' Arsiv table.
        If Eklenebilir = False Then
            Me.ArsivTableAdapter1.Insert(SuAnki)
        End If
        ' The stored year becomes the selected one, and Form5's header label is updated to match.
        Me.BilgilerTableAdapter1.BilgiGuncelleme(Secilecek, 6)
        Form5.Label2.Text = Secilecek & " Egitim Ogretim Yili"
        MsgBox("     Bilgilerinizin yedegi basarili bir sekilde alinarak " & Secilecek & " egitim ogretim yilina gecildi.", , "Gecis Islemi Basarili.!")
        Close() : Me.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Deletes an archived year's folder and then its Arsiv row, refusing the year that is
    ''' currently live.
    ''' </summary>
    Private Sub Label32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label32.Click
        If ArsivDataGridView.Rows.Count = 0 Then
            MsgBox("      Arsivde daha onceden yedegi alinmis hicbir yil bulunamadi.", MsgBoxStyle.OkOnly, "Arsiv Bos.!")
            Exit Sub
        End If
        Dim SuAnki, Secilecek As String
        SuAnki = Trim(BilgilerDataGridView.Rows(5).Cells(1).Value)
        Secilecek = Trim(ArsivDataGridView.CurrentCell.Value)
        Dim AnaDizin As String
        AnaDizin = My.Computer.FileSystem.CurrentDirectory
        If Secilecek = SuAnki Then
            MsgBox("     Silmek istediginiz yil ile su anda programin calistigi yil ayni. Lutfen once baska bir egitim ogretim yilina gecip ardindan silme islemini yapiniz.", , "Silinecek Yil Ile Calisilan Yil Ayni.!")
            Exit Sub
        End If
        If MsgBox("      " & Secilecek & " egitim ogretim yilina ait tum verileri silmek istediniz. Eger onay verirseniz bu yila ait tum bilgiler tekrar geri donusu olmamak uzere bilgisayarinizdan silinecektir. Silme islemini onayliyor musunuz?", MsgBoxStyle.YesNo, "Silme Onayi.!") = MsgBoxResult.No Then Exit Sub
        Try
            ' The folder goes first, so a failed delete leaves the row in place and the grid still
            ' matches the disk.
            My.Computer.FileSystem.DeleteDirectory(AnaDizin & "/Arsiv/" & Secilecek, FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' The trimmed name is passed so it matches the value the loops compare.
        Me.ArsivTableAdapter1.YiliSil(Trim(Secilecek))
        MsgBox(Secilecek & " egitim ogretim yilina ait tum veriler basariyla bilgisayarinizdan silindi.", , "Silme Islemi Basarili.!")
        Close() : Me.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Returns from Panel8 to the Panel9 menu.
    ''' </summary>
    Private Sub Label33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label33.Click
        'VERITABANI BOLUMUNE GECME
        Panel8.Top = 28 : Panel8.Left = 908
        Panel9.Top = 40 : Panel9.Left = 60
        Exit Sub
    End Sub

    ''' <summary>
    ''' Starts a new, empty year: it archives the current databases as Label4_Click does, then
    ''' replaces them with the template copies in Arsiv\Sablon.
    ''' </summary>
    Private Sub Label36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label36.Click
        Dim sayac As Integer
        Dim Yeni, SuAnki As String
        SuAnki = Trim(BilgilerDataGridView.Rows(5).Cells(1).Value)
        ' The year name is whatever is typed or picked in ComboBox1, trimmed; the only checks are
        ' against the current year and the archive list.
        Yeni = Trim(ComboBox1.Text)
        Dim AnaDizin As String
        AnaDizin = My.Computer.FileSystem.CurrentDirectory
        If Yeni = SuAnki Then
            MsgBox("     Program zaten " & Yeni & " egitim ogretim yilinda calisiyor.", , "Baska Bir Yil Seciniz.!")
            Exit Sub
        End If
        ' Rejects a name that already has an archive row, since creating it would overwrite
        ' nothing but would be confusing; the user is sent to the archive panel instead. An empty
        ' archive skips the scan.
        If ArsivDataGridView.Rows.Count > 0 Then
            Dim BenimVarmi As Boolean = False
            For sayac = 0 To ArsivDataGridView.Rows.Count - 1
                If Yeni = Trim(ArsivDataGridView.Rows(sayac).Cells(0).Value) Then
                    BenimVarmi = True
                End If
            Next
            If BenimVarmi = True Then
                MsgBox("     " & Yeni & " Yilini daha onceden zaten olusturmussunuz. " & Yeni & " yilina ait bilgilere ulasmak icin, oncelikle 'Geri Don' butonuna basarak Yedekleme ve Arsiv ana sayfasina geri donunuz. Ardindan 'Arsivlenmis Egitim-Ogretim Yillarina Ait Verileri Inceleme' Bolumune giriniz. Açılan sayfadan " & Yeni & " yilini secip, 'Secili Olan Yila Gec' butonuna basiniz.", , Yeni & " Yili Daha Once Olusturulmus.!")
                Exit Sub
            End If
        End If
        If MsgBox("     " & Yeni & " Egitim ogretim yilini olusturmak istediniz. Eger Onaylarsaniz; su anda sisteminizde kayitli olan ogrenci, ogretmen ve ders bilgilerinizin program tarafindan otomatik bir yedegi alinacak ve bu verilerin tamami yeni egitim ogretim yilina gecis islemi icin temizlenecektir. Ancak kurumunuza ait sabit bilgiler (Derslik isimleri, Brans isimleri vs.) aynen birakilacaktir. Boylece programiniz yeni ogrenci, ogretmen ve dersler kaydedebileceginiz bos bir veritabani hazirlamis olacaktir. Dilerseniz daha sonra alinan bu yedege geri donup su anki bilgilerinizle programi kullanmaya devam edebilirsiniz. " & Yeni & " egitim ogretim yilina gecmek icin onay veriyor musunuz?", MsgBoxStyle.YesNo, "Onay Alma.!") = MsgBoxResult.No Then Exit Sub

        Dim Eklenebilir As Boolean = False
        ' Same scan as in Label4_Click: it decides whether the current year gets a new folder and
        ' row or an overwrite of its old snapshot.
        If ArsivDataGridView.Rows.Count > 0 Then
            For sayac = 0 To ArsivDataGridView.Rows.Count - 1
                If SuAnki = Trim(ArsivDataGridView.Rows(sayac).Cells(0).Value) Then
                    Eklenebilir = True
                End If
            Next
        End If
        Try
            If Eklenebilir = False Then
                My.Computer.FileSystem.CreateDirectory(AnaDizin & "/Arsiv/" & SuAnki)
                My.Computer.FileSystem.CopyFile(AnaDizin & "/VeriTabanlari/Database1.sdf", AnaDizin & "/Arsiv/" & SuAnki & "/Database1.sdf")
                My.Computer.FileSystem.CopyFile(AnaDizin & "/VeriTabanlari/Database3.sdf", AnaDizin & "/Arsiv/" & SuAnki & "/Database3.sdf")
            End If
            If Eklenebilir = True Then
                My.Computer.FileSystem.CopyFile(AnaDizin & "/VeriTabanlari/Database1.sdf", AnaDizin & "/Arsiv/" & SuAnki & "/Database1.sdf", True)
                My.Computer.FileSystem.CopyFile(AnaDizin & "/VeriTabanlari/Database3.sdf", AnaDizin & "/Arsiv/" & SuAnki & "/Database3.sdf", True)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        Try
            My.Computer.FileSystem.DeleteFile(AnaDizin & "/VeriTabanlari/Database1.sdf")
            My.Computer.FileSystem.DeleteFile(AnaDizin & "/VeriTabanlari/Database3.sdf")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' If the template files are missing, the current year's files are put back from the
        ' archived copy made above before this exits.
        Try
            ' The template files go into the now-empty VeriTabanlari, so no overwrite flag is
            ' needed.
            My.Computer.FileSystem.CopyFile(AnaDizin & "/Arsiv/Sablon/Database1.sdf", AnaDizin & "/VeriTabanlari/Database1.sdf")
            My.Computer.FileSystem.CopyFile(AnaDizin & "/Arsiv/Sablon/Database3.sdf", AnaDizin & "/VeriTabanlari/Database3.sdf")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Try
                My.Computer.FileSystem.CopyFile(AnaDizin & "/Arsiv/" & SuAnki & "/Database1.sdf", AnaDizin & "/VeriTabanlari/Database1.sdf", True)
                My.Computer.FileSystem.CopyFile(AnaDizin & "/Arsiv/" & SuAnki & "/Database3.sdf", AnaDizin & "/VeriTabanlari/Database3.sdf", True)
            Catch ex2 As Exception
                MessageBox.Show(ex2.Message)
            End Try
            Exit Sub
        End Try
        ' The new year itself gets no archive row until a later switch archives it.
        If Eklenebilir = False Then
            Me.ArsivTableAdapter1.Insert(SuAnki)
        End If
        Me.BilgilerTableAdapter1.BilgiGuncelleme(Yeni, 6)
        Form5.Label2.Text = Yeni & " Egitim Ogretim Yili"
        MsgBox("     Bilgilerinizin yedegi basarili bir sekilde alinarak " & Yeni & " egitim ogretim yilina gecildi.", , "Gecis Islemi Basarili.!")
        Close() : Me.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Returns from Panel7 to the Panel9 menu.
    ''' </summary>
    Private Sub Label35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label35.Click
        'VERITABANI BOLUMUNE GECME
        Panel7.Top = 26 : Panel7.Left = 906
        Panel9.Top = 40 : Panel9.Left = 60
        Exit Sub
    End Sub

    ''' <summary>
    ''' Lets the user pick the backup destination; the path goes into TextBox2, which Label38_Click
    ''' requires to be filled.
    ''' </summary>
    Private Sub Label39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.Click
        Try
            With FolderBrowserDialog1
                Dim ControlResult As DialogResult
                ' Reset clears settings left by the other picker in Label41_Click, since both
                ' handlers share FolderBrowserDialog1.
                .Reset()
                .Description = "Yedeklemeyi Icine Yapacaginiz Klasoru Seciniz"
                .SelectedPath = System.Environment.GetFolderPath(Environment.SpecialFolder.MyComputer)
                ' New folders are allowed here because this picks a place to write to.
                .ShowNewFolderButton = True
                ControlResult = .ShowDialog()
                ' Cancelling leaves TextBox2 unchanged, and any exception is swallowed.
                If ControlResult = Windows.Forms.DialogResult.OK Then
                    TextBox2.Text = .SelectedPath
                End If
                .Dispose()
            End With
        Catch ex As Exception

        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Copies the four data folders into a named folder under the chosen location, then appends the
    ''' version to Surum.gb.
    ''' </summary>
    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.Click
        If Len(Trim(TextBox2.Text)) = 0 Then
            MsgBox("          Yedeklemenin Yapilacagi Yeri Secmemissiniz. Lutfen Once 'Yedeklemenin Yapilacagi Yeri Sec' Butonuna Basarak Yedeklemeyi Nereye Yapacaginizi Seciniz.", MsgBoxStyle.OkOnly, "Yedekleme Yeri Secilmemis")
            Exit Sub
        End If
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Yedeginize Bir Isim Vermemissiniz. Lutfen Yedeginizin Icerisinde Saklanacagi Klasore Verilecek Ismi Adim 2 deki Kutuya Yazin.", MsgBoxStyle.OkOnly, "Yedek Adi Belirtilmemis")
            TextBox1.Select()
            Exit Sub
        End If
        ' Rejects any name containing a character Windows forbids in file names. For example,
        ' "Yedek:1" is refused because of the colon.
        If (InStr(1, TextBox1.Text, "\") <> 0) Or (InStr(1, TextBox1.Text, "/") <> 0) Or (InStr(1, TextBox1.Text, ":") <> 0) Or (InStr(1, TextBox1.Text, "*") <> 0) Or (InStr(1, TextBox1.Text, "?") <> 0) Or (InStr(1, TextBox1.Text, "<") <> 0) Or (InStr(1, TextBox1.Text, ">") <> 0) Or (InStr(1, TextBox1.Text, "|") <> 0) Or (InStr(1, TextBox1.Text, Chr(34)) <> 0) Then
            MsgBox("          Windows Ortaminda Olusturulacak Dosyalarin Icinde Asagidaki Karakterler Bulunamaz:" & Chr(13) & "\ / : * ? " & Chr(34) & " < > |" & Chr(13) & "          Lutfen Yedeginiz Icin Verdiginiz Adin Icinde Bu Karakterleri Kullanmayiniz.", MsgBoxStyle.OkOnly, "Dosya Adinda Yanlis Karakter")
            TextBox1.Select()
            Exit Sub
        End If

        ' For example, D:\Yedek plus Haftalik gives D:\Yedek\Haftalik.
        Dim YedekDizini As String = Trim(TextBox2.Text) & "\" & Trim(TextBox1.Text)
        Dim AnaDizin As String = My.Computer.FileSystem.CurrentDirectory & "\"
        Try
            ' An existing folder does not raise an error, so reusing a name backs up into it
            ' again, and the copies below overwrite its files.
            My.Computer.FileSystem.CreateDirectory(YedekDizini)
        Catch ex As Exception
            MsgBox("          Sectiginiz Yere Yedek Alinamiyor. Yedek Almak Istediginiz Yerin Yazmaya Karsi Korumali Olmadigindan Emin Olun. Ya da Farkli Bir Yer Secin", MsgBoxStyle.OkOnly, "Klasor Olusturulamiyor")
            Exit Sub
        End Try
        Dim swr As StreamWriter
        ' Opened in append mode before the copies, so each backup into the same folder adds one
        ' more line.
        swr = My.Computer.FileSystem.OpenTextFileWriter(YedekDizini & "\Surum.gb", True)
        Try
            My.Computer.FileSystem.CopyDirectory(AnaDizin & "Arsiv", YedekDizini & "\Arsiv", True)
            My.Computer.FileSystem.CopyDirectory(AnaDizin & "Fotograflar", YedekDizini & "\Fotograflar", True)
            My.Computer.FileSystem.CopyDirectory(AnaDizin & "Logo", YedekDizini & "\Logo", True)
            My.Computer.FileSystem.CopyDirectory(AnaDizin & "VeriTabanlari", YedekDizini & "\VeriTabanlari", True)
            ' The version line is written only after all four copies succeed; on failure the
            ' writer is closed without writing.
            swr.WriteLine(Trim(Surum))
            swr.Close()
        Catch ex As Exception
            MsgBox("          Dosyalarinizin Yedegi Alinirken Bir Hata Olustu. Veritabanlariniz Kullanimda Oldugu Icin Kopyalanamamis Olabilir. Program Baska Bilgisayarlar Tarafindan Ag Baglantisi Araciligi Ile Kullaniliyorsa, Bu Bilgisayarlardaki Acik olan Programi ve Kendi Programinizi Kapatin. Ardindan Sadece Bu Bilgisayarda Programi Yeniden Baslatip Hicbir Islem Yapmadan Yedekleme Islemini Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Hata Olustu")
            swr.Close()
            Exit Sub
        End Try
        MsgBox("          Programinizin Yedegi Sectiginiz Yere Basariyla Alindi.!", MsgBoxStyle.OkOnly, "Yedekeleme Basarili")
        Exit Sub
    End Sub

    ''' <summary>
    ''' Returns from Panel5 to the Panel9 menu.
    ''' </summary>
    Private Sub Label37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label37.Click
        'VERITABANI BOLUMUNE GECME
        Panel5.Top = 24 : Panel5.Left = 904
        Panel9.Top = 40 : Panel9.Left = 60
        Exit Sub
    End Sub

    ''' <summary>
    ''' Picks the folder of an existing backup into TextBox3 for Label42_Click; cancelling leaves it
    ''' unchanged.
    ''' </summary>
    Private Sub Label41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label41.Click
        Try
            With FolderBrowserDialog1
                Dim ControlResult As DialogResult
                .Reset()
                .Description = "Yedeklemenin Yer Aldigi Klasoru Seciniz"
                .SelectedPath = System.Environment.GetFolderPath(Environment.SpecialFolder.MyComputer)
                ' Creating a folder is turned off because the folder must already hold a backup.
                .ShowNewFolderButton = False
                ControlResult = .ShowDialog()
                If ControlResult = Windows.Forms.DialogResult.OK Then
                    TextBox3.Text = .SelectedPath
                End If
                .Dispose()
            End With
        Catch ex As Exception

        End Try
        Exit Sub
    End Sub

    ''' <summary>
    ''' Returns from Panel6 to the Panel9 menu.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        'ANA SAYFAYA GERI DONME
        Panel6.Top = 22 : Panel6.Left = 902
        Panel9.Top = 40 : Panel9.Left = 60
        Exit Sub
    End Sub

    ''' <summary>
    ''' Restores the backup in the folder chosen in TextBox3: the backup is first copied to Gecici
    ''' (TamponBolgeyeAl), the data in use is kept in Gecici2, and the backup then replaces the
    ''' live folders. If that fails, Kurtarma puts the kept data back.
    ''' </summary>
    Private Sub Label42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label42.Click
        ' An empty or blank path stops the restore before confirmation.
        If Trim(TextBox3.Text) = "" Then
            MsgBox("     Lutfen once geri yuklemek istediginiz yedegin bulundugu klasoru seciniz.", MsgBoxStyle.OkOnly, "Yedek Secilmemis.!")
            Exit Sub
        End If
        If MsgBox("     Secili klasordeki yedek geri yuklenecek ve su anki bilgilerinizin yerini alacaktir. Geri yukleme islemini onayliyor musunuz?", MsgBoxStyle.YesNo, "Onay Alma.!") = MsgBoxResult.No Then Exit Sub

        ' A False result stops the restore before any live folder is touched.
        If TamponBolgeyeAl() = False Then
            MsgBox("     Secilen klasorde gecerli bir yedek bulunamadi. Lutfen yedeginizin bulundugu klasoru seciniz.", MsgBoxStyle.OkOnly, "Yedek Bulunamadi.!")
            Exit Sub
        End If

        Dim AnaDizin As String = My.Computer.FileSystem.CurrentDirectory & "\"
        Try
            ' Clears an old Gecici2 so the snapshot below holds only the current data; the error
            ' when there is no such folder is ignored.
            My.Computer.FileSystem.DeleteDirectory(AnaDizin & "Gecici2", FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
        End Try
        Try
            ' If any of these copies fails, the live folders are untouched and the restore stops,
            ' but Gecici is left in place.
            My.Computer.FileSystem.CopyDirectory(AnaDizin & "VeriTabanlari", AnaDizin & "Gecici2\VeriTabanlari", True)
            My.Computer.FileSystem.CopyDirectory(AnaDizin & "Arsiv", AnaDizin & "Gecici2\Arsiv", True)
            My.Computer.FileSystem.CopyDirectory(AnaDizin & "Fotograflar", AnaDizin & "Gecici2\Fotograflar", True)
            My.Computer.FileSystem.CopyDirectory(AnaDizin & "Logo", AnaDizin & "Gecici2\Logo", True)
        Catch ex As Exception
            MsgBox("     Su anki bilgilerinizin gecici kopyasi alinamadigindan geri yukleme yapilmadi.", MsgBoxStyle.OkOnly, "Geri Yukleme Yapilamadi.!")
            Exit Sub
        End Try
        Try
            ' Overwrite copies merge the backup in: a file that exists only in the live folders
            ' stays there.
            My.Computer.FileSystem.CopyDirectory(AnaDizin & "Gecici\VeriTabanlari", AnaDizin & "VeriTabanlari", True)
            My.Computer.FileSystem.CopyDirectory(AnaDizin & "Gecici\Arsiv", AnaDizin & "Arsiv", True)
            My.Computer.FileSystem.CopyDirectory(AnaDizin & "Gecici\Fotograflar", AnaDizin & "Fotograflar", True)
            My.Computer.FileSystem.CopyDirectory(AnaDizin & "Gecici\Logo", AnaDizin & "Logo", True)
        Catch ex As Exception
            ' Copies Gecici2 back over the live folders and removes both staging folders; its
            ' return value is not checked here.
            Kurtarma()
            MsgBox("     Yedek geri yuklenemedi; bilgileriniz eski haline getirildi.", MsgBoxStyle.OkOnly, "Geri Yukleme Yapilamadi.!")
            Exit Sub
        End Try
        Try
            ' Both staging folders are removed only after every copy has succeeded; delete errors
            ' are ignored.
            My.Computer.FileSystem.DeleteDirectory(AnaDizin & "Gecici", FileIO.DeleteDirectoryOption.DeleteAllContents)
            My.Computer.FileSystem.DeleteDirectory(AnaDizin & "Gecici2", FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
        End Try
        MsgBox("     Yedeginiz basariyla geri yuklendi.", , "Geri Yukleme Basarili.!")
        Close() : Me.Dispose()
    End Sub

End Class
