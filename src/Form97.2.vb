' Exports the rows of IslemGecmisiOgretmenYeniDataGridView to a new Excel workbook through
' late-bound COM automation, then shows Excel to the user. The title comes from
' BilgilerDataGridView, the logo size from the same grid, and the filter caption from the checked
' radio button. When Listelenen is "T" the sheet gets six columns with a name on every row.
' Otherwise a header block shows one teacher's name and branch from the labels, followed by five
' columns. BeklePanel is shown during the export and hidden on both success and failure.
Partial Public Class Form97
    Inherits System.Windows.Forms.Form

    Private Sub Label20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label20.Click

        ' An empty grid exits early, so the export always writes at least one data row and the
        ' border ranges below always reach past the header row.
        If IslemGecmisiOgretmenYeniDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If

        ' Refresh repaints the wait panel at once, because the COM calls that follow run on the UI
        ' thread and keep it from repainting until they finish.
        BeklePanel.Visible = True
        BeklePanel.Refresh()

        Dim i, s, yuk, gen As Integer
        Dim oWB As Object
        Dim oSheet As Object
        Dim oExcel As Object

        Try
        oExcel = CreateObject("Excel.Application")
        oWB = oExcel.Workbooks.Add
        oSheet = oWB.Worksheets(1)

        oSheet.PageSetup.Orientation = 2 'Yatay Çıktı

        ' The two layouts need different widths because the "T" layout has an extra leading name
        ' column. In the other layout the description column takes the freed width (70 instead of
        ' 50).
        If Listelenen = "T" Then

            oExcel.Columns("A").columnwidth = 20
            oExcel.Columns("B").columnwidth = 19
            oExcel.Columns("C").columnwidth = 11
            oExcel.Columns("D").columnwidth = 10
            oExcel.Columns("E").columnwidth = 50
            oExcel.Columns("F").columnwidth = 15

        Else

            oExcel.Columns("A").columnwidth = 19
            oExcel.Columns("B").columnwidth = 11
            oExcel.Columns("C").columnwidth = 10
            oExcel.Columns("D").columnwidth = 70
            oExcel.Columns("E").columnwidth = 15

        End If

        Try

            ' The value from row 3 is used as the picture width and the value from row 4 as its
            ' height, in points. Val returns 0 for text that does not start with a number.
            yuk = Val(Trim((BilgilerDataGridView.Rows(3).Cells(1).Value)))
            gen = Val(Trim((BilgilerDataGridView.Rows(4).Cells(1).Value)))

            ' Each value is halved at most twice, and assigning to Integer rounds half to even.
            ' For example, a width of 200 becomes 100 and then 50, and a height of 170 becomes 85
            ' and then 42. A width of 300 stops at 75, which is still above the limit.
            If yuk > 65 Then yuk = yuk / 2
            If yuk > 65 Then yuk = yuk / 2

            If gen > 40.5 Then gen = gen / 2
            If gen > 40.5 Then gen = gen / 2

            If Form5.GeciciMi = False Then
                ' The picture is placed at left 35 minus the width, so a 50-point logo starts at
                ' -15. Any failure here, such as a missing image file or missing grid rows, is
                ' swallowed and the sheet is built without a logo.
                oSheet.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\logo.bmp", False, True, 35 - yuk, 18, yuk, gen)
            End If
            If Form5.GeciciMi Then
                oSheet.Shapes.AddPicture(My.Computer.FileSystem.CurrentDirectory & "\Logo\Gecici.bmp", False, True, 35 - yuk, 18, yuk, gen)
            End If
        Catch ex As Exception
        End Try

        ' The checks are independent, so if several buttons are checked the last one wins. If none
        ' is checked, the caption stays empty and the heading shows empty parentheses.
        Dim ISLEM As String = ""
        If RadioButton1.Checked = True Then
            ISLEM = "Sadece Ders Olusturma Islemleri"
        End If
        If RadioButton2.Checked = True Then
            ISLEM = "Sadece Guncelleme Islemleri"
        End If
        If RadioButton3.Checked = True Then
            ISLEM = "Sadece Silme Islemleri"
        End If
        If RadioButton4.Checked = True Then
            ISLEM = "Sadece Ders Ucreti Odeme Islemleri"
        End If
        If RadioButton7.Checked = True Then
            ISLEM = "Tum Islemler"
        End If

        oExcel.Cells(1, 1).Font.Size = 14
        oExcel.Cells(1, 1).Font.Bold = True
        ' The title joins the values in rows 0 and 1 of BilgilerDataGridView.
        oExcel.Cells(1, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) & (" ") & Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)

        oExcel.Cells(5, 1).Font.Underline = True
        oExcel.Cells(5, 1).Font.Bold = True
        oExcel.Cells(5, 1).Value = "OGRETMEN ISLEMLER GECMISI (" & Trim(ISLEM) & ")"

        If Listelenen = "T" Then

            oExcel.Cells(7, 1).Value = "Adi ve Soyadi"
            oExcel.Cells(7, 2).Value = "Islem Turu"
            oExcel.Cells(7, 3).Value = "Islem Tarihi"
            oExcel.Cells(7, 4).Value = "Islem Saati"
            oExcel.Cells(7, 5).Value = "Islem Aciklamasi"
            oExcel.Cells(7, 6).Value = "Kullanici"
            oExcel.Cells(7, 1).Font.Bold = True
            oExcel.Cells(7, 1).horizontalAlignment = 3
            oExcel.Cells(7, 2).Font.Bold = True
            oExcel.Cells(7, 2).horizontalAlignment = 3
            oExcel.Cells(7, 3).Font.Bold = True
            oExcel.Cells(7, 3).horizontalAlignment = 3
            oExcel.Cells(7, 4).Font.Bold = True
            oExcel.Cells(7, 4).horizontalAlignment = 3
            oExcel.Cells(7, 5).Font.Bold = True
            oExcel.Cells(7, 5).horizontalAlignment = 3
            oExcel.Cells(7, 6).Font.Bold = True
            oExcel.Cells(7, 6).horizontalAlignment = 3

            ' The counter s starts on the first row under the header and goes up by one for each
            ' grid row, so after the loop s - 1 is the last written row.
            s = 8
            For i = 0 To IslemGecmisiOgretmenYeniDataGridView.Rows.Count - 1
                ' Grid cells 0 and 1 are joined into the single name column. Cells 2 to 6 map
                ' one-to-one onto sheet columns B to F.
                oExcel.Cells(s, 1).Value = Trim(IslemGecmisiOgretmenYeniDataGridView.Rows(i).Cells(0).Value) & (" ") & Trim(IslemGecmisiOgretmenYeniDataGridView.Rows(i).Cells(1).Value)
                oExcel.Cells(s, 2).Value = Trim(IslemGecmisiOgretmenYeniDataGridView.Rows(i).Cells(2).Value)
                oExcel.Cells(s, 3).Value = Trim(IslemGecmisiOgretmenYeniDataGridView.Rows(i).Cells(3).Value)
                oExcel.Cells(s, 4).Value = Trim(IslemGecmisiOgretmenYeniDataGridView.Rows(i).Cells(4).Value)
                oExcel.Cells(s, 5).Value = Trim(IslemGecmisiOgretmenYeniDataGridView.Rows(i).Cells(5).Value)
                oExcel.Cells(s, 5).Font.Size = 9
                oExcel.Cells(s, 5).WrapText = True
                oExcel.Cells(s, 6).Value = Trim(IslemGecmisiOgretmenYeniDataGridView.Rows(i).Cells(6).Value)
                oExcel.Cells(s, 6).WrapText = True
                s = s + 1
            Next

            ' The selection covers the header and all data rows, and the border colour of 0 draws
            ' them in black.
            oExcel.Range(oExcel.Cells(7, 1), oExcel.Cells(s - 1, 6)).Select()   'Çerçeveleme Başlangıç
            oExcel.Selection.Borders.Color = &H0L

        Else

            ' This layout takes the name and branch from Label11, Label12 and Label15 instead of
            ' the grid, and it skips grid cells 0 and 1.
            oExcel.Cells(7, 1).Value = "Adi Soyadi"
            oExcel.Cells(8, 1).Value = "Bransi"
            oExcel.Cells(7, 1).Font.Bold = True
            oExcel.Cells(8, 1).Font.Bold = True
            oExcel.Cells(7, 2).Value = ": " & Trim(Label11.Text) & (" ") & Trim(Label12.Text)
            oExcel.Cells(8, 2).Value = ": " & Trim(Label15.Text)

            oExcel.Cells(9, 1).Value = "Islem Turu"
            oExcel.Cells(9, 2).Value = "Islem Tarihi"
            oExcel.Cells(9, 3).Value = "Islem Saati"
            oExcel.Cells(9, 4).Value = "Islem Aciklamasi"
            oExcel.Cells(9, 5).Value = "Kullanici"

            oExcel.Cells(9, 1).Font.Bold = True
            oExcel.Cells(9, 1).horizontalAlignment = 3
            oExcel.Cells(9, 2).Font.Bold = True
            oExcel.Cells(9, 2).horizontalAlignment = 3
            oExcel.Cells(9, 3).Font.Bold = True
            oExcel.Cells(9, 3).horizontalAlignment = 3
            oExcel.Cells(9, 4).Font.Bold = True
            oExcel.Cells(9, 4).horizontalAlignment = 3
            oExcel.Cells(9, 5).Font.Bold = True
            oExcel.Cells(9, 5).horizontalAlignment = 3

            s = 10
            For i = 0 To IslemGecmisiOgretmenYeniDataGridView.Rows.Count - 1
                oExcel.Cells(s, 1).Value = Trim(IslemGecmisiOgretmenYeniDataGridView.Rows(i).Cells(2).Value)
                oExcel.Cells(s, 2).Value = Trim(IslemGecmisiOgretmenYeniDataGridView.Rows(i).Cells(3).Value)
                oExcel.Cells(s, 3).Value = Trim(IslemGecmisiOgretmenYeniDataGridView.Rows(i).Cells(4).Value)
                oExcel.Cells(s, 4).Value = Trim(IslemGecmisiOgretmenYeniDataGridView.Rows(i).Cells(5).Value)
                oExcel.Cells(s, 4).Font.Size = 9
                oExcel.Cells(s, 4).WrapText = True
                oExcel.Cells(s, 5).Value = Trim(IslemGecmisiOgretmenYeniDataGridView.Rows(i).Cells(6).Value)
                oExcel.Cells(s, 5).WrapText = True
                s = s + 1
            Next

            oExcel.Range(oExcel.Cells(9, 1), oExcel.Cells(s - 1, 5)).Select()   'Çerçeveleme Başlangıç
            oExcel.Selection.Borders.Color = &H0L

        End If

        ' Selecting A1 moves the cursor off the bordered range, so the user sees the top of the
        ' sheet when Excel opens.
        oExcel.Range("A1:A1").Select()

        BeklePanel.Visible = False
        ' Excel is only shown after the whole sheet is built. The workbook is left unsaved and
        ' open for the user.
        oExcel.Visible = True
        Catch hata As Exception
            BeklePanel.Visible = False
            ' If CreateObject failed, oExcel is still Nothing. Otherwise Excel is closed with
            ' alerts off, so no save prompt appears for the half-built workbook, and the error is
            ' rethrown to the caller.
            If oExcel IsNot Nothing Then
                oExcel.DisplayAlerts = False
                oExcel.Quit()
            End If
            Throw
        End Try
        GC.Collect()

    End Sub

End Class
