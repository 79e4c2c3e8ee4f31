Imports System.Data.SqlServerCe
Imports WindowsApplication1

Public Class Database3DataSetTests
    ''' <summary>
    ''' Loads a whole table through a new connection; MissingSchemaAction.Error makes Fill throw on
    ''' any column the DataTable lacks, and the row count is returned.
    ''' </summary>
    Private Shared Function Fill(ByVal table As DataTable) As Integer
        Using con As New SqlCeConnection(Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString)
            Using da As New SqlCeDataAdapter(New SqlCeCommand("SELECT * FROM " & table.TableName, con))
                da.MissingSchemaAction = MissingSchemaAction.Error
                Return da.Fill(table)
            End Using
        End Using
    End Function

    <Fact>
    Public Sub EveryDataTableLoadsFromItsTableInDatabase3()
        TestDb.Fresh()
        Dim ds As New Database3DataSet()
        ' The DataSet defines 31 tables, and each one must exist in Database3 with the same column
        ' names in the same order.
        Assert.Equal(31, ds.Tables.Count)
        Using con As New SqlCeConnection(Global.WindowsApplication1.My.MySettings.Default.Database3ConnectionString)
            con.Open()
            For Each t As DataTable In ds.Tables
                Using cmd As New SqlCeCommand("SELECT * FROM " & t.TableName, con)
                    Using r = cmd.ExecuteReader()
                        Dim names = Enumerable.Range(0, r.FieldCount).Select(Function(i) r.GetName(i)).ToArray()
                        Assert.Equal(t.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray(), names)
                    End Using
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub FreshInstallHoldsTheHourAndReceiptRowsTheFormsReadFirst()
        TestDb.Fresh()
        Dim ds As New Database3DataSet()
        Dim saatler As DataTable = ds.Tables("Saatler")
        Assert.Equal(2, Fill(saatler))
        Assert.Equal({"hi", "hs"}, {saatler.Rows(0)("Gun"), saatler.Rows(1)("Gun")})
        Assert.Equal(3, saatler.Rows(0)("DersSayisi"))
        ' On a fresh install Ders20 is an empty string, not null.
        Assert.Equal("", saatler.Rows(1)("Ders20"))
        Dim makbuz As DataTable = ds.Tables("MuhMakbuzTakip")
        Assert.Equal(1, Fill(makbuz))
        ' The student receipt counter starts at 0.
        Assert.Equal(0, makbuz.Rows(0)("Ogrenci"))
    End Sub
End Class
