' Fills a seven-day timetable grid for one teacher. The day dates come from Label2 through Label8
' and the teacher code from OgrtKodu. Three table adapter queries load individual lessons, closure
' flags and group lessons into Database3DataSet, and the grids that show those tables are then
' read by row index. The first two passes gather lessons into arrays indexed by slot and day. A
' final pass writes each slot row of DataGridView, where a group lesson overrides an individual
' lesson and an individual lesson overrides a closure mark.
Imports Microsoft.VisualBasic
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.Odbc
Imports WindowsApplication1.Database3DataSet
Imports WindowsApplication1.Database3DataSetTableAdapters

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Grid the method writes: row j shows slot j+1, and cell index d-1 shows day d, for d from 1
    ''' to 7.
    ''' </summary>
    Friend WithEvents DataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Label2 holds day 1 and is the lower bound of both date range queries. Label3 to Label7 hold
    ''' days 2 to 6, and Label8 holds day 7 and is the upper bound.
    ''' </summary>
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only row 0, cell 0 is read, as the number of hour slots to draw.
    ''' </summary>
    Friend WithEvents SaatlerDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Its Count sets how many rows of DerslerDataGridView are read by index, so the two must list
    ''' the same rows.
    ''' </summary>
    Friend WithEvents DerslerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DerslerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Database3DataSet As WindowsApplication1.Database3DataSet
    Friend WithEvents DerslerTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.DerslerTableAdapter
    Friend WithEvents DersKapatmaTableAdapter1 As WindowsApplication1.Database3DataSetTableAdapters.DersKapatmaTableAdapter
    ''' <summary>
    ''' Only row 0 is read. Each day owns a block of 20 columns starting at 1 + 20*(day-1), and a
    ''' cell holding "k" marks that slot as closed.
    ''' </summary>
    Friend WithEvents DersKapatmaDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Teacher code passed to all three queries; only the group lesson query trims it first.
    ''' </summary>
    Friend WithEvents OgrtKodu As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs three passes: individual lessons into KonuTut/KisiSayisiTut, group lessons into
    ''' GrupDersKodOgretmen/GrupDersGrupAdiOgretmen, then every slot row of DataGridView rewritten
    ''' from those arrays and the closure row.
    ''' </summary>
    Function SecilenOgretmeniTabloyaDoldur()
        ' Must run before any array is written: KisiSayisiTut is only incremented below, so counts
        ' left from an earlier teacher would add into this one.
        ArrayTemizle()
        DataGridView.CurrentCell.Selected = False

        Dim dersbaslikno As Integer
        Dim dersbaslik As String
        Dim ilktarih As Date
        Dim i, saatno, btsaatno As Integer
        Dim satirbasliklari As String

        Try
            ' On failure the message is shown and the method goes on with whatever rows the
            ' Dersler table already holds.
            DerslerTableAdapter1.IkiTarihArasiVerilenDersler(Database3DataSet.Dersler, OgrtKodu.Text, CDate(Label2.Text), CDate(Label8.Text))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        saatno = DerslerBindingSource.Count

        For i = 0 To saatno - 1 'Derslerdeki verilerin päzüllenmesi....

            ' Cells 3 and 4 joined by a space form the display text, cell 8 is the slot number
            ' used as the first array index, and cell 0 is the lesson date.
            satirbasliklari = DerslerDataGridView.Rows(i).Cells(3).Value & " " & DerslerDataGridView.Rows(i).Cells(4).Value
            dersbaslikno = DerslerDataGridView.Rows(i).Cells(8).Value

            ilktarih = DerslerDataGridView.Rows(i).Cells(0).Value
            ' Each day test is independent, and a date matching none of the seven labels is
            ' dropped. Several rows for the same slot and day add to the count, but only the last
            ' row's text is kept. Example: three rows with slot 2 dated Label4 leave
            ' KisiSayisiTut(2,3)=3.
            If CDate(ilktarih) = CDate(Label2.Text) Then
                KonuTut(dersbaslikno, 1) = satirbasliklari
                KisiSayisiTut(dersbaslikno, 1) = KisiSayisiTut(dersbaslikno, 1) + 1
            End If
            If CDate(ilktarih) = CDate(Label3.Text) Then
                KonuTut(dersbaslikno, 2) = satirbasliklari

                KisiSayisiTut(dersbaslikno, 2) = KisiSayisiTut(dersbaslikno, 2) + 1

            End If
            If CDate(ilktarih) = CDate(Label4.Text) Then
                KonuTut(dersbaslikno, 3) = satirbasliklari

                KisiSayisiTut(dersbaslikno, 3) = KisiSayisiTut(dersbaslikno, 3) + 1

            End If
            If CDate(ilktarih) = CDate(Label5.Text) Then
                KonuTut(dersbaslikno, 4) = satirbasliklari
                KisiSayisiTut(dersbaslikno, 4) = KisiSayisiTut(dersbaslikno, 4) + 1

            End If
            If CDate(ilktarih) = CDate(Label6.Text) Then
                KonuTut(dersbaslikno, 5) = satirbasliklari
                KisiSayisiTut(dersbaslikno, 5) = KisiSayisiTut(dersbaslikno, 5) + 1
            End If
            If CDate(ilktarih) = CDate(Label7.Text) Then
                KonuTut(dersbaslikno, 6) = satirbasliklari
                KisiSayisiTut(dersbaslikno, 6) = KisiSayisiTut(dersbaslikno, 6) + 1
            End If
            If CDate(ilktarih) = CDate(Label8.Text) Then
                KonuTut(dersbaslikno, 7) = satirbasliklari
                KisiSayisiTut(dersbaslikno, 7) = KisiSayisiTut(dersbaslikno, 7) + 1
            End If
        Next

        Try
            ' Loads the closure flags read later from row 0 of DersKapatmaDataGridView. A failure
            ' is only reported, so that row may still hold an earlier teacher's flags.
            DersKapatmaTableAdapter1.OgretmenKapatmalariniBul(Database3DataSet.DersKapatma, OgrtKodu.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' Unlike the two queries above, this one has no Try, so a failure here leaves the method
        ' before any grid cell is written.
        GrupDersOgretmenTableAdapter.IkiTarihArasiOgretmenDersleri(Database3DataSet.GrupDersOgretmen, CDate(Format(Label2.Text, "Short date")), CDate(Format(Label8.Text, "Short date")), Trim(OgrtKodu.Text))

        ' With no group lessons this pass is skipped, and the group arrays keep the values
        ' ArrayTemizle left.
        If GrupDersOgretmenDataGridView.Rows.Count > 0 Then
            For i = 0 To GrupDersOgretmenDataGridView.Rows.Count - 1

                ' Cell 1 is the date, cell 0 the group lesson code, cell 3 the slot number and
                ' cell 5 the group name shown in the grid.
                ilktarih = GrupDersOgretmenDataGridView.Rows(i).Cells(1).Value
                dersbaslik = GrupDersOgretmenDataGridView.Rows(i).Cells(0).Value
                dersbaslikno = GrupDersOgretmenDataGridView.Rows(i).Cells(3).Value

                ' Day 1 compares converted dates, while days 2 to 7 compare the Short date
                ' formatted texts. A later row for the same slot and day overwrites an earlier
                ' one.
                If CDate(Format(ilktarih, "Short date")) = CDate(Label2.Text) Then
                    GrupDersKodOgretmen(dersbaslikno, 1) = Trim(dersbaslik)
                    GrupDersGrupAdiOgretmen(dersbaslikno, 1) = GrupDersOgretmenDataGridView.Rows(i).Cells(5).Value
                End If

                If Format(ilktarih, "Short date") = Format(Label3.Text, "Short date") Then
                    GrupDersKodOgretmen(dersbaslikno, 2) = Trim(dersbaslik)
                    GrupDersGrupAdiOgretmen(dersbaslikno, 2) = GrupDersOgretmenDataGridView.Rows(i).Cells(5).Value
                End If
                If Format(ilktarih, "Short date") = Format(Label4.Text, "Short date") Then
                    GrupDersKodOgretmen(dersbaslikno, 3) = Trim(dersbaslik)
                    GrupDersGrupAdiOgretmen(dersbaslikno, 3) = GrupDersOgretmenDataGridView.Rows(i).Cells(5).Value
                End If
                If Format(ilktarih, "Short date") = Format(Label5.Text, "Short date") Then
                    GrupDersKodOgretmen(dersbaslikno, 4) = Trim(dersbaslik)
                    GrupDersGrupAdiOgretmen(dersbaslikno, 4) = GrupDersOgretmenDataGridView.Rows(i).Cells(5).Value
                End If
                If Format(ilktarih, "Short date") = Format(Label6.Text, "Short date") Then
                    GrupDersKodOgretmen(dersbaslikno, 5) = Trim(dersbaslik)
                    GrupDersGrupAdiOgretmen(dersbaslikno, 5) = GrupDersOgretmenDataGridView.Rows(i).Cells(5).Value
                End If
                If Format(ilktarih, "Short date") = Format(Label7.Text, "Short date") Then
                    GrupDersKodOgretmen(dersbaslikno, 6) = Trim(dersbaslik)
                    GrupDersGrupAdiOgretmen(dersbaslikno, 6) = GrupDersOgretmenDataGridView.Rows(i).Cells(5).Value
                End If
                If Format(ilktarih, "Short date") = Format(Label8.Text, "Short date") Then
                    GrupDersKodOgretmen(dersbaslikno, 7) = Trim(dersbaslik)
                    GrupDersGrupAdiOgretmen(dersbaslikno, 7) = GrupDersOgretmenDataGridView.Rows(i).Cells(5).Value
                End If
            Next
        End If

        ' Converts the slot count to the last row index. Example: a value of 10 gives j from 0 to
        ' 9, so DataGridView needs at least ten rows.
        btsaatno = SaatlerDataGridView.Rows(0).Cells(0).Value - 1

        For j = 0 To btsaatno
            ' Colors are reset on every call, so a cell cleared for this teacher does not keep a
            ' color from an earlier fill.
            DataGridView.Rows(j).Cells(0).Style.BackColor = Color.Empty
            ' Precedence for each day cell: if any individual lesson exists, its text is shown;
            ' otherwise the cell is emptied and may get a closure mark; a group lesson, checked
            ' last, overwrites either case.
            If KisiSayisiTut(j + 1, 1) > 0 Then

                ' Example: text "X Y" with a count of 2 gives "X Y(2 kişi)", used as both value
                ' and tooltip.
                satirbasliklari = Trim(KonuTut(j + 1, 1)) & "(" & KisiSayisiTut(j + 1, 1).ToString & " kişi)"
                DataGridView.Rows(j).Cells(0).Value = satirbasliklari
                DataGridView.Rows(j).Cells(0).ToolTipText = satirbasliklari

            Else
                DataGridView.Rows(j).Cells(0).Value = String.Empty
                DataGridView.Rows(j).Cells(0).ToolTipText = "Bos"

                ' Day 1 closure column is j+1, so row 0 reads column 1. The mark only colors the
                ' cell and changes the tooltip; the value stays empty.
                If DersKapatmaDataGridView.Rows(0).Cells(j + 1).Value = "k" Then
                    DataGridView.Rows(j).Cells(0).Style.BackColor = Renk1
                    DataGridView.Rows(j).Cells(0).ToolTipText = "Dolu"
                End If
            End If
            ' A non-blank group lesson code replaces whatever was written above with the group
            ' name and the RenkNot color.
            If Trim(GrupDersKodOgretmen(j + 1, 1)) <> "" Then
                DataGridView.Rows(j).Cells(0).Value = Trim(GrupDersGrupAdiOgretmen(j + 1, 1))
                DataGridView.Rows(j).Cells(0).ToolTipText = Trim(GrupDersGrupAdiOgretmen(j + 1, 1))
                DataGridView.Rows(j).Cells(0).Style.BackColor = RenkNot
            End If

            DataGridView.Rows(j).Cells(1).Style.BackColor = Color.Empty

            If KisiSayisiTut(j + 1, 2) > 0 Then
                satirbasliklari = Trim(KonuTut(j + 1, 2)) & "(" & KisiSayisiTut(j + 1, 2).ToString & " kişi)"
                DataGridView.Rows(j).Cells(1).Value = satirbasliklari
                DataGridView.Rows(j).Cells(1).ToolTipText = satirbasliklari
            Else
                DataGridView.Rows(j).Cells(1).Value = String.Empty
                DataGridView.Rows(j).Cells(1).ToolTipText = "Bos"

                ' Day 2 block starts at column 21, so row 0 reads column 21 and row 19 reads
                ' column 40, the last column before day 3.
                If DersKapatmaDataGridView.Rows(0).Cells(j + 21).Value = "k" Then
                    DataGridView.Rows(j).Cells(1).Style.BackColor = Renk1
                    DataGridView.Rows(j).Cells(1).ToolTipText = "Dolu"
                End If
            End If

            If Trim(GrupDersKodOgretmen(j + 1, 2)) <> "" Then
                DataGridView.Rows(j).Cells(1).Value = Trim(GrupDersGrupAdiOgretmen(j + 1, 2))
                DataGridView.Rows(j).Cells(1).ToolTipText = Trim(GrupDersGrupAdiOgretmen(j + 1, 2))
                DataGridView.Rows(j).Cells(1).Style.BackColor = RenkNot
            End If

            DataGridView.Rows(j).Cells(2).Style.BackColor = Color.Empty

            If KisiSayisiTut(j + 1, 3) > 0 Then
                satirbasliklari = Trim(KonuTut(j + 1, 3)) & "(" & KisiSayisiTut(j + 1, 3).ToString & " kişi)"
                DataGridView.Rows(j).Cells(2).Value = satirbasliklari
                DataGridView.Rows(j).Cells(2).ToolTipText = satirbasliklari
            Else
                DataGridView.Rows(j).Cells(2).Value = String.Empty
                DataGridView.Rows(j).Cells(2).ToolTipText = "Bos"

                ' Day 3 block starts at column 41; example: row 4 reads column 45.
                If DersKapatmaDataGridView.Rows(0).Cells(j + 41).Value = "k" Then
                    DataGridView.Rows(j).Cells(2).Style.BackColor = Renk1
                    DataGridView.Rows(j).Cells(2).ToolTipText = "Dolu"
                End If
            End If
            If Trim(GrupDersKodOgretmen(j + 1, 3)) <> "" Then
                DataGridView.Rows(j).Cells(2).Value = Trim(GrupDersGrupAdiOgretmen(j + 1, 3))
                DataGridView.Rows(j).Cells(2).ToolTipText = Trim(GrupDersGrupAdiOgretmen(j + 1, 3))
                DataGridView.Rows(j).Cells(2).Style.BackColor = RenkNot
            End If

            DataGridView.Rows(j).Cells(3).Style.BackColor = Color.Empty

            If KisiSayisiTut(j + 1, 4) > 0 Then
                satirbasliklari = Trim(KonuTut(j + 1, 4)) & "(" & KisiSayisiTut(j + 1, 4).ToString & " kişi)"
                DataGridView.Rows(j).Cells(3).Value = satirbasliklari
                DataGridView.Rows(j).Cells(3).ToolTipText = satirbasliklari
            Else
                DataGridView.Rows(j).Cells(3).Value = String.Empty
                DataGridView.Rows(j).Cells(3).ToolTipText = "Bos"
                ' Day 4 block starts at column 61.
                If DersKapatmaDataGridView.Rows(0).Cells(j + 61).Value = "k" Then
                    DataGridView.Rows(j).Cells(3).Style.BackColor = Renk1
                    DataGridView.Rows(j).Cells(3).ToolTipText = "Dolu"
                End If
            End If
            If Trim(GrupDersKodOgretmen(j + 1, 4)) <> "" Then
                DataGridView.Rows(j).Cells(3).Value = Trim(GrupDersGrupAdiOgretmen(j + 1, 4))
                DataGridView.Rows(j).Cells(3).ToolTipText = Trim(GrupDersGrupAdiOgretmen(j + 1, 4))
                DataGridView.Rows(j).Cells(3).Style.BackColor = RenkNot
            End If

            DataGridView.Rows(j).Cells(4).Style.BackColor = Color.Empty

            If KisiSayisiTut(j + 1, 5) > 0 Then
                satirbasliklari = Trim(KonuTut(j + 1, 5)) & "(" & KisiSayisiTut(j + 1, 5).ToString & " kişi)"
                DataGridView.Rows(j).Cells(4).Value = satirbasliklari
                DataGridView.Rows(j).Cells(4).ToolTipText = satirbasliklari
            Else
                DataGridView.Rows(j).Cells(4).Value = String.Empty
                DataGridView.Rows(j).Cells(4).ToolTipText = "Bos"
                ' Day 5 block starts at column 81.
                If DersKapatmaDataGridView.Rows(0).Cells(j + 81).Value = "k" Then
                    DataGridView.Rows(j).Cells(4).Style.BackColor = Renk1
                    DataGridView.Rows(j).Cells(4).ToolTipText = "Dolu"
                End If
            End If
            If Trim(GrupDersKodOgretmen(j + 1, 5)) <> "" Then
                DataGridView.Rows(j).Cells(4).Value = Trim(GrupDersGrupAdiOgretmen(j + 1, 5))
                DataGridView.Rows(j).Cells(4).ToolTipText = Trim(GrupDersGrupAdiOgretmen(j + 1, 5))
                DataGridView.Rows(j).Cells(4).Style.BackColor = RenkNot
            End If

            DataGridView.Rows(j).Cells(5).Style.BackColor = Color.Empty

            If KisiSayisiTut(j + 1, 6) > 0 Then
                satirbasliklari = Trim(KonuTut(j + 1, 6)) & "(" & KisiSayisiTut(j + 1, 6).ToString & " kişi)"
                DataGridView.Rows(j).Cells(5).Value = satirbasliklari
                DataGridView.Rows(j).Cells(5).ToolTipText = satirbasliklari
            Else
                DataGridView.Rows(j).Cells(5).Value = String.Empty
                DataGridView.Rows(j).Cells(5).ToolTipText = "Bos"
                ' Day 6 block starts at column 101.
                If DersKapatmaDataGridView.Rows(0).Cells(j + 101).Value = "k" Then
                    DataGridView.Rows(j).Cells(5).Style.BackColor = Renk1
                    DataGridView.Rows(j).Cells(5).ToolTipText = "Dolu"
                End If
            End If
            If Trim(GrupDersKodOgretmen(j + 1, 6)) <> "" Then
                DataGridView.Rows(j).Cells(5).Value = Trim(GrupDersGrupAdiOgretmen(j + 1, 6))
                DataGridView.Rows(j).Cells(5).ToolTipText = Trim(GrupDersGrupAdiOgretmen(j + 1, 6))
                DataGridView.Rows(j).Cells(5).Style.BackColor = RenkNot
            End If

            DataGridView.Rows(j).Cells(6).Style.BackColor = Color.Empty

            If KisiSayisiTut(j + 1, 7) > 0 Then
                satirbasliklari = Trim(KonuTut(j + 1, 7)) & "(" & KisiSayisiTut(j + 1, 7).ToString & " kişi)"
                DataGridView.Rows(j).Cells(6).Value = satirbasliklari
                DataGridView.Rows(j).Cells(6).ToolTipText = satirbasliklari
            Else
                DataGridView.Rows(j).Cells(6).Value = String.Empty
                DataGridView.Rows(j).Cells(6).ToolTipText = "Bos"
                ' Day 7 block starts at column 121, so row j reads column 121+j.
                If DersKapatmaDataGridView.Rows(0).Cells(j + 121).Value = "k" Then
                    DataGridView.Rows(j).Cells(6).Style.BackColor = Renk1
                    DataGridView.Rows(j).Cells(6).ToolTipText = "Dolu"
                End If
            End If
            If Trim(GrupDersKodOgretmen(j + 1, 7)) <> "" Then
                DataGridView.Rows(j).Cells(6).Value = Trim(GrupDersGrupAdiOgretmen(j + 1, 7))
                DataGridView.Rows(j).Cells(6).ToolTipText = Trim(GrupDersGrupAdiOgretmen(j + 1, 7))
                DataGridView.Rows(j).Cells(6).Style.BackColor = RenkNot
            End If
        Next
        ' Always returns 1. Because the Function has no As clause, the value is returned as
        ' Object, and callers learn nothing from it about failed queries.
        Return 1
    End Function
End Class
