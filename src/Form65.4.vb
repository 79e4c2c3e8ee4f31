Partial Public Class Form65
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Collections (tahsilat) between DateTimePicker1 and DateTimePicker2 into DigerGelirTut: lesson fees
    ''' (CheckBox1), instalments (CheckBox2) and the other incomes of the kinds ticked in DataGridView1
    ''' (CheckBox3), each as date, receipt no, kind, name or description, amount and payment type.
    ''' </summary>
    Function TahsilatlariTopla(ByVal Bas As Date, ByVal Son As Date)
        ' Clearing first means each call rebuilds the table from nothing, so the result depends
        ' only on the two dates, the three tick boxes and the kinds ticked in DataGridView1.
        DigerGelirTut.Rows.Clear()
        ' Each source is queried once per payment type, and every row it returns is tagged with
        ' that type in its last cell. With all three boxes ticked that makes nine queries, and
        ' rows of any other payment type are never fetched.
        For Each Tip As String In {"NAKIT", "K.KARTI", "EFT"}
            If CheckBox1.Checked = True Then
                ' The adapter refills the shared dataset table on each pass, so the loop below
                ' sees only the rows of the current type.
                MuhOgrenciOdemeTableAdapter.IkiTarArasiPesinKart(Database3DataSet.MuhOgrenciOdeme, Bas, Son, Tip)
                For Each r As Database3DataSet.MuhOgrenciOdemeRow In Database3DataSet.MuhOgrenciOdeme.Rows
                    ' The student's name is looked up once for every payment row. When the number
                    ' finds no student, AdSoyad stays empty instead of failing.
                    OgrencilerTableAdapter.FillBy(Database3DataSet.Ogrenciler, Trim(r.OgrenciNo))
                    Dim AdSoyad As String = ""
                    If Database3DataSet.Ogrenciler.Rows.Count > 0 Then AdSoyad = Trim(Database3DataSet.Ogrenciler(0).Adi) & " " & Trim(Database3DataSet.Ogrenciler(0).Soyadi)
                    DigerGelirTut.Rows.Add(Format(r.OdemeTarihi, "Short date"), r.MakbuzNo, "Ders Ucreti Odemesi", AdSoyad, Trim(r.OdemeTutari), Tip)
                Next
            End If
            If CheckBox2.Checked = True Then
                ' Instalment rows carry their own name columns, so they need no second lookup.
                TaksitOdemeleriTableAdapter.IkiTarArasiPesinkart(Database3DataSet.TaksitOdemeleri, Bas, Son, Tip)
                For Each r As Database3DataSet.TaksitOdemeleriRow In Database3DataSet.TaksitOdemeleri.Rows
                    DigerGelirTut.Rows.Add(Format(r.OdemeTarihi, "Short date"), r.MakbuzNo, "Taksit Odemesi", Trim(r.Adi) & " " & Trim(r.Soyadi), Trim(r.OdemeTutari), Tip)
                Next
            End If
            If CheckBox3.Checked = True Then
                DigerGelirlerTableAdapter.IkiTarArasiPesinKart(Database3DataSet.DigerGelirler, Bas, Son, Tip)
                For Each r As Database3DataSet.DigerGelirlerRow In Database3DataSet.DigerGelirler.Rows
                    ' The kind filter is applied after fetching, so rows of unticked kinds are
                    ' read and then dropped.
                    If KalemSecili(DataGridView1, r.GelirTuru) Then
                        ' Other incomes have no receipt number, so "-" fills that cell and every
                        ' row keeps six cells.
                        DigerGelirTut.Rows.Add(Format(r.GelirTarihi, "Short date"), "-", Trim(r.GelirTuru), Trim(r.Aciklama), Trim(r.GelirTutari), Tip)
                    End If
                Next
            End If
        Next
        ' The sort uses column 0, which holds the date as formatted text, after all three payment
        ' types have been added.
        DigerGelirTut.Sort(DigerGelirTut.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        ' The row count is returned, but Label11_Click does not use it.
        Return DigerGelirTut.Rows.Count
    End Function

    ''' <summary>
    ''' Payments (tediye) between the two dates into DigerGiderTut: teacher payments (CheckBox4) and the
    ''' other expenses of the kinds ticked in DataGridView2 (CheckBox5).
    ''' </summary>
    Function TediyeleriTopla(ByVal Bas As Date, ByVal Son As Date)
        DigerGiderTut.Rows.Clear()
        If CheckBox4.Checked = True Then
            ' Teacher payments are fetched in one query with no payment-type split, so the
            ' payments table has five columns and no type cell.
            MuhOgretmenOdemeTableAdapter.IkiTarihArasiOdeme(Database3DataSet.MuhOgretmenOdeme, Bas, Son)
            For Each r As Database3DataSet.MuhOgretmenOdemeRow In Database3DataSet.MuhOgretmenOdeme.Rows
                ' This is the same per-row name lookup as for students; a teacher number that
                ' finds nothing leaves the name empty.
                OgretmenlerTableAdapter.FillBy(Database3DataSet.Ogretmenler, Trim(r.OgretmenNo))
                Dim AdSoyad As String = ""
                If Database3DataSet.Ogretmenler.Rows.Count > 0 Then AdSoyad = Trim(Database3DataSet.Ogretmenler(0).Adi) & " " & Trim(Database3DataSet.Ogretmenler(0).Soyadi)
                DigerGiderTut.Rows.Add(Format(r.OdemeTarihi, "Short date"), r.MakbuzNo, "Odenen Ders Ucreti", AdSoyad, Trim(r.OdemeTutari))
            Next
        End If
        If CheckBox5.Checked = True Then
            DigerGiderlerTableAdapter.IkiTarihArasiGiderler(Database3DataSet.DigerGiderler, Bas, Son)
            For Each r As Database3DataSet.DigerGiderlerRow In Database3DataSet.DigerGiderler.Rows
                ' The same filter as for incomes is used here, checked against DataGridView2.
                If KalemSecili(DataGridView2, r.GiderTuru) Then
                    DigerGiderTut.Rows.Add(Format(r.GiderTarihi, "Short date"), "-", Trim(r.GiderTuru), Trim(r.Aciklamasi), Trim(r.Tutari))
                End If
            Next
        End If
        DigerGiderTut.Sort(DigerGiderTut.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Return DigerGiderTut.Rows.Count
    End Function

    ''' <summary>
    ''' True when the kind is ticked in the list of kinds (cell 0 the tick, cell 1 the name).
    ''' </summary>
    Function KalemSecili(ByVal Liste As DataGridView, ByVal Kalem As String) As Boolean
        ' The list is scanned from the top, and the first row whose trimmed name matches and whose
        ' tick is set returns True. A kind that is missing from the list is treated like an
        ' unticked one and left out.
        For i As Integer = 0 To Liste.Rows.Count - 1
            If Trim(Liste.Rows(i).Cells(1).Value) = Trim(Kalem) And Liste.Rows(i).Cells(0).Value = True Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Totals the rows of a table by kind (column 2) into a totals grid: kind, amount and, for the
    ''' collections, the number of rows.
    ''' </summary>
    Function KalemToplamlari(ByVal Tablo As DataGridView, ByVal Toplamlar As DataGridView)
        ' The totals grid is rebuilt on each call, so a second run does not add to old sums.
        Toplamlar.Rows.Clear()
        For i As Integer = 0 To Tablo.Rows.Count - 1
            Dim Bulundu As Boolean = False
            For j As Integer = 0 To Toplamlar.Rows.Count - 1
                ' Kinds are matched on the raw value of column 2. Each kind gets one totals row,
                ' so at most one row matches.
                If Toplamlar.Rows(j).Cells(0).Value = Tablo.Rows(i).Cells(2).Value Then
                    ' Cell 1 is kept as formatted text and parsed back with CDec on every add. For
                    ' example, a stored 1250 plus a row of 750 is written back as 2000 with two
                    ' decimals.
                    Toplamlar.Rows(j).Cells(1).Value = Format(CDec(Toplamlar.Rows(j).Cells(1).Value) + CDec(Tablo.Rows(i).Cells(4).Value), "#,##0.00")
                    ' Only a totals grid with a third column gets a count, so one method serves
                    ' both the collections grid (with count) and the payments grid (without).
                    If Toplamlar.Columns.Count > 2 Then Toplamlar.Rows(j).Cells(2).Value = Toplamlar.Rows(j).Cells(2).Value + 1
                    Bulundu = True
                End If
            Next
            If Bulundu = False Then
                ' Rows.Add() returns the index of the new row, which is then filled by index.
                Dim Yeni As Integer = Toplamlar.Rows.Add()
                Toplamlar.Rows(Yeni).Cells(0).Value = Tablo.Rows(i).Cells(2).Value
                Toplamlar.Rows(Yeni).Cells(1).Value = Format(CDec(Tablo.Rows(i).Cells(4).Value), "#,##0.00")
                If Toplamlar.Columns.Count > 2 Then Toplamlar.Rows(Yeni).Cells(2).Value = 1
            End If
        Next
        Return Toplamlar.Rows.Count
    End Function

    ''' <summary>
    ''' Writes one table (header row, data rows and its total) to the sheet from row say on, and returns
    ''' the total of its amount column (4).
    ''' </summary>
    Function TabloyuYaz(ByVal vx As Object, ByRef say As Integer, ByVal Baslik As String, ByVal Kolonlar() As String, ByVal Tablo As DataGridView) As Decimal
        Dim Toplam As Decimal = 0
        ' say is ByRef, so the caller's row counter moves on and the next table starts where this
        ' one ends.
        vx.Cells(say, 1).Value = Baslik
        vx.Cells(say, 1).Font.Bold = True
        vx.Cells(say, 1).Font.Underline = True
        say = say + 1
        ' Ilk keeps the header row, so the border below covers the header and the data rows.
        Dim Ilk As Integer = say
        For k As Integer = 0 To Kolonlar.Length - 1
            vx.Cells(say, k + 1).Value = Kolonlar(k)
            vx.Cells(say, k + 1).Font.Bold = True
        Next
        say = say + 1
        For i As Integer = 0 To Tablo.Rows.Count - 1
            For k As Integer = 0 To Kolonlar.Length - 1
                ' Grid cells 0 to n-1 are copied in order, where n is the number of headings. With
                ' five headings the sixth grid cell is not written.
                vx.Cells(say, k + 1).Value = Trim(Tablo.Rows(i).Cells(k).Value)
            Next
            ' The total parses column 4, so every amount cell must hold a number.
            Toplam = Toplam + CDec(Tablo.Rows(i).Cells(4).Value)
            say = say + 1
        Next
        ' The last column letter is Chr(64 + count), so six headings give "F". Since say is then
        ' one past the last data row, a header on row 5 with three data rows gives the range
        ' A5:F8.
        vx.Range("A" & Ilk & ":" & Chr(64 + Kolonlar.Length) & Trim(say - 1)).Select()
        ' Selection is the range selected just above; border colour 0 is black.
        vx.Selection.Borders.Color = 0
        ' The total goes under column D as a label and column E as the amount, which lines up with
        ' the amount column.
        vx.Cells(say, 4).Value = "Toplam:"
        vx.Cells(say, 4).Font.Bold = True
        vx.Cells(say, 5).Value = Format(Toplam, "#,##0.00")
        vx.Cells(say, 5).Font.Bold = True
        ' One empty row is left before the next block.
        say = say + 2
        Return Toplam
    End Function

    ''' <summary>
    ''' "Tahsil - Tediye Tablosu": the collections and payments of the chosen period and kinds, with
    ''' the totals by kind when CheckBox6 is ticked, sent to Excel.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        ' The "Yonetici" user skips the permission check. Any other user needs at least one row in
        ' YetkilerDataGridView after YetkiBul(26).
        If Trim(Form5.Kullanici) <> "Yonetici" Then
            Form5.YetkiBul(26)
            If Form5.YetkilerDataGridView.Rows.Count = 0 Then
                MsgBox("          Dokumleri/Tablolari Yazdirma ve Excel'e Aktarma Yetkiniz Yoktur.", , "Yetki Kisitlamasi")
                Exit Sub
            End If
        End If
        ' Formatting as a short date and parsing back drops the time of day that the pickers
        ' carry.
        Dim Bas As Date = CDate(Format(DateTimePicker1.Value, "Short date"))
        Dim Son As Date = CDate(Format(DateTimePicker2.Value, "Short date"))

        ' Refresh paints the wait panel at once, before the long queries and the Excel work run on
        ' this thread.
        BeklePanel.Visible = True
        BeklePanel.Refresh()
        ' Both tables must be filled before writing, because TabloyuYaz reads DigerGelirTut and
        ' DigerGiderTut.
        TahsilatlariTopla(Bas, Son)
        TediyeleriTopla(Bas, Son)

        Dim vx, vy As Object
        Dim say As Integer = 1
        Try
        ' Excel is driven through late-bound COM calls on the Object variables.
        vx = CreateObject("Excel.Application")
        vy = vx.Workbooks.Add()
        ' The widths match the six table columns, A to F.
        vx.Columns("A").columnwidth = 12
        vx.Columns("B").columnwidth = 10
        vx.Columns("C").columnwidth = 22
        vx.Columns("D").columnwidth = 30
        vx.Columns("E").columnwidth = 14
        vx.Columns("F").columnwidth = 12
        ' The heading joins cell 1 of the first two rows of BilgilerDataGridView, so that grid
        ' needs at least two rows.
        vx.Cells(say, 1).Value = Trim(BilgilerDataGridView.Rows(0).Cells(1).Value) + " " + Trim(BilgilerDataGridView.Rows(1).Cells(1).Value)
        vx.Cells(say, 1).Font.Size = 14
        vx.Cells(say, 1).Font.Bold = True
        say = say + 2
        vx.Cells(say, 1).Value = "TAHSIL - TEDIYE TABLOSU (" & Format(Bas, "Short date") & " - " & Format(Son, "Short date") & ")"
        vx.Cells(say, 1).Font.Bold = True
        say = say + 2

        ' Both calls share say by reference, so the payments block is written below the
        ' collections block.
        Dim Tahsil As Decimal = TabloyuYaz(vx, say, "TAHSILATLAR", {"Tarih", "Makbuz No", "Turu", "Adi Soyadi / Aciklama", "Tutar (₺)", "Odeme Tipi"}, DigerGelirTut)
        Dim Tediye As Decimal = TabloyuYaz(vx, say, "TEDIYELER", {"Tarih", "Makbuz No", "Turu", "Adi Soyadi / Aciklama", "Tutar (₺)"}, DigerGiderTut)

        If CheckBox6.Checked = True Then
            KalemToplamlari(DigerGelirTut, DigerGelirKalemTop)
            KalemToplamlari(DigerGiderTut, DigerGiderKalemTop)
            ' Each Kisim pairs a heading with its totals grid, and Kisim(1) is read back as a
            ' DataGridView.
            For Each Kisim In {New Object() {"TAHSILAT KALEMLERI", DigerGelirKalemTop}, New Object() {"TEDIYE KALEMLERI", DigerGiderKalemTop}}
                Dim Toplamlar As DataGridView = Kisim(1)
                vx.Cells(say, 1).Value = Kisim(0)
                vx.Cells(say, 1).Font.Bold = True
                say = say + 1
                For i As Integer = 0 To Toplamlar.Rows.Count - 1
                    ' Kinds go in column C and sums in column E, under the "Turu" and amount
                    ' headings. The count column is not written.
                    vx.Cells(say, 3).Value = Trim(Toplamlar.Rows(i).Cells(0).Value)
                    vx.Cells(say, 5).Value = Trim(Toplamlar.Rows(i).Cells(1).Value)
                    say = say + 1
                Next
                say = say + 1
            Next
        End If

        vx.Cells(say, 4).Value = "Tahsilatlar - Tediyeler:"
        vx.Cells(say, 4).Font.Bold = True
        ' The net is collections minus payments; for example, 5000 in and 3200 out gives 1800.00.
        vx.Cells(say, 5).Value = Format(Tahsil - Tediye, "#,##0.00")
        vx.Cells(say, 5).Font.Bold = True
        say = say + 2
        vx.Cells(say, 1).Value = "* Bu liste " + Today.Date + " tarihinde olusturulmustur."

        BeklePanel.Visible = False
        ' Excel is shown only after every cell is written, and the workbook is left open for the
        ' user.
        vx.Visible = True
        Catch hata As Exception
            ' On failure the panel is hidden, Excel is quit without save prompts, and the same
            ' exception is rethrown to the caller.
            BeklePanel.Visible = False
            If vx IsNot Nothing Then
                vx.DisplayAlerts = False
                vx.Quit()
            End If
            Throw
        End Try
        ' A collection is forced so that runtime wrappers of the COM objects that are no longer
        ' referenced can be released.
        GC.Collect()
    End Sub

End Class
