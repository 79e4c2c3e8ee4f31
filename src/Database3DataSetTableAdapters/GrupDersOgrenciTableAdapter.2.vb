' More queries of the GrupDersOgrenciTableAdapter, kept beside the generated adapter: the group lesson attendance listed and entered in Form4, and the topic changed in Form100.
Namespace Database3DataSetTableAdapters
    
    Partial Public Class GrupDersOgrenciTableAdapter
        
        ''' <summary>
        ''' Loads into dataTable the GrupDersOgrenci rows whose Tarih lies between Tarih1 and Tarih2
        ''' with both ends included, ordered by Tarih, DersNo, GrupAdi and then Soyadi. Returns the
        ''' row count that Fill reports. If Tarih1 is later than Tarih2, no row passes both tests
        ''' and 0 comes back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function IkiTarihArasiGrupOgrencileri(ByVal dataTable As Database3DataSet.GrupDersOgrenciDataTable, ByVal Tarih1 As Date, ByVal Tarih2 As Date) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            command.Connection = Me.Connection
            ' Tarih is compared with its time part, so passing a day at 00:00 as Tarih2 leaves out
            ' rows later that day: a lesson stored at 16:30 on that day is not listed unless
            ' Tarih2 reaches 16:30.
            command.CommandText = "SELECT DersKodu, Tarih, Saat, DersNo, DersAdi, GrupAdi, GrupKodu, Borcu, OgrenciNo, Adi, Soyadi, Konu, OgretmenNo, OgretmenAd, OgretmenSoyad, Yoklama FROM GrupDersOgrenci WHERE (Tarih >= @Tarih1) AND (Tarih <= @Tarih2) ORDER BY Tarih, DersNo, GrupAdi, Soyadi"
            command.CommandType = Global.System.Data.CommandType.Text
            ' Both parameters name Tarih as source column; that only matters to a DataAdapter
            ' update and not to this select.
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Tarih1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Tarih", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Tarih2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Tarih", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters(0).Value = CType(Tarih1,Date)
            command.Parameters(1).Value = CType(Tarih2,Date)
            ' Replaces the adapter's SelectCommand, so after this call Adapter.SelectCommand holds
            ' this date-range query until something assigns it again.
            Me.Adapter.SelectCommand = command
            ' With ClearBeforeFill False the table keeps its earlier rows and this result is
            ' loaded on top of them, so two ranges can end up in one table.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill opens and closes the connection itself when it finds it closed, so unlike the
            ' updates below this method tracks no connection state.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Sets Yoklama on one student's row of one group lesson, keyed by DersKodu and OgrenciNo,
        ''' and returns the changed row count: 1 for a single match, or 0 when the student is not in
        ''' that lesson.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function YoklamaGuncelle(ByVal Yoklama As String, ByVal DersKodu As String, ByVal OgrenciNo As String) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            command.Connection = Me.Connection
            command.CommandText = "UPDATE GrupDersOgrenci SET Yoklama = @Yoklama WHERE (DersKodu = @DersKodu) AND (OgrenciNo = @OgrenciNo)"
            command.CommandType = Global.System.Data.CommandType.Text
            ' These are filled by index below in this Add order: 0 is the new attendance, and 1
            ' and 2 are the keys.
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Yoklama", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Yoklama", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DersKodu", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DersKodu", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OgrenciNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OgrenciNo", Global.System.Data.DataRowVersion.Current, Nothing))
            ' Nothing for Yoklama writes NULL; Nothing for either key makes the WHERE match no
            ' row, since an equality with NULL is never true.
            If (Yoklama Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Yoklama,String)
            End If
            If (DersKodu Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(DersKodu,String)
            End If
            If (OgrenciNo Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(OgrenciNo,String)
            End If
            ' The connection is opened here only if it is not open, and Finally closes it only
            ' when it was Closed on entry, including after an exception.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Writes the same Konu into every GrupDersOgrenci row with this DersKodu, one row per
        ''' student in the group lesson, so the returned count is the number of those rows: for a
        ''' group of 6 students, 6.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function KonuGuncelle(ByVal Konu As String, ByVal DersKodu As String) As Integer
            ' Only GrupDersOgrenci changes here; the Konu columns of GrupDers and GrupDersOgretmen
            ' are written by those adapters' own methods.
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            command.Connection = Me.Connection
            command.CommandText = "UPDATE GrupDersOgrenci SET Konu = @Konu WHERE (DersKodu = @DersKodu)"
            command.CommandType = Global.System.Data.CommandType.Text
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Konu", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Konu", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DersKodu", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DersKodu", Global.System.Data.DataRowVersion.Current, Nothing))
            ' A Nothing topic clears Konu to NULL on all those rows.
            If (Konu Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Konu,String)
            End If
            ' A Nothing DersKodu matches no row, so nothing is written and 0 is returned.
            If (DersKodu Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(DersKodu,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                ' Leaves a caller-opened connection open, so a caller updating several tables in
                ' sequence can hold one connection across all the calls.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
