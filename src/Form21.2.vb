' Gives the grid's sort a numeric or date comparison whenever the first cell of a compared pair
' parses as one, instead of the default text ordering.
Imports System.Data.SqlServerCe
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

#Region " SORTING and AUTOSIZING"

    ''' <summary>
    ''' Only the first cell's value is tested; if converting the second throws, the empty catch
    ''' leaves Handled false and the grid uses its own comparison.
    ''' </summary>
    Private Sub DataGridView1_SortCompare(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) _
    Handles DataGridView1.SortCompare
        '#######################################################################
        '# for Number info
        '#######################################################################
        If IsNumeric(e.CellValue1) Then
            Try

                Dim a As Decimal = CDec(e.CellValue1)
                Dim b As Decimal = CDec(e.CellValue2)

                ' For example, a=2 and b=10 gives -1, so 2 sorts before 10, unlike text order
                ' where "10" precedes "2".
                If a = b Then
                    e.SortResult = 0
                Else
                    If b > a Then
                        e.SortResult = -1
                    Else
                        e.SortResult = 1
                    End If
                End If

                e.Handled = True
            Catch ex As Exception
            End Try
        End If
        '#######################################################################
        '# for DATE
        '#######################################################################
        If IsDate(e.CellValue1) Then
            Try
                Dim a As Date = CDate(e.CellValue1)
                Dim b As Date = CDate(e.CellValue2)

                If a = b Then
                    e.SortResult = 0
                Else
                    If b > a Then
                        e.SortResult = -1
                    Else
                        e.SortResult = 1
                    End If
                End If

                e.Handled = True
            Catch ex As Exception
            End Try
        End If


    End Sub


#End Region

End Class
