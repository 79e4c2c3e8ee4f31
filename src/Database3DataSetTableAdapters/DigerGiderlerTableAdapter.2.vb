' More queries of the DigerGiderlerTableAdapter, kept beside the generated adapter: the other expenses saved, changed and deleted in Form77 and Form34.
Namespace Database3DataSetTableAdapters
    
    Partial Public Class DigerGiderlerTableAdapter
        
        ''' <summary>
        ''' Inserts one DigerGiderler row from the five values and returns ExecuteNonQuery's count,
        ''' which is 1 when the row is written; a failing insert throws instead of returning 0.
        ''' KayitKodu is taken as given: nothing here creates or checks it, and GiderSil later finds
        ''' the row only by that code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function GiderEkle(ByVal KayitKodu As String, ByVal GiderTuru As String, ByVal Aciklamasi As String, ByVal GiderTarihi As Date, ByVal Tutari As String) As Integer
            ' Built per call on the adapter's Connection and not stored on Adapter, so the
            ' adapter's own InsertCommand is left as it is.
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            command.Connection = Me.Connection
            command.CommandText = "INSERT INTO DigerGiderler (KayitKodu, GiderTuru, Aciklamasi, GiderTarihi, Tutari) VALUES (@KayitKodu, @GiderTuru, @Aciklamasi, @GiderTarihi, @Tutari)"
            command.CommandType = Global.System.Data.CommandType.Text
            ' Parameter positions 0 to 4 follow this Add order and are filled by index below, so a
            ' new column must be added here and given its value at the matching index.
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@KayitKodu", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KayitKodu", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GiderTuru", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GiderTuru", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Aciklamasi", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Aciklamasi", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GiderTarihi", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GiderTarihi", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Tutari", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Tutari", Global.System.Data.DataRowVersion.Current, Nothing))
            ' Each string that is Nothing is written as NULL instead of raising an error.
            If (KayitKodu Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(KayitKodu,String)
            End If
            If (GiderTuru Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(GiderTuru,String)
            End If
            If (Aciklamasi Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Aciklamasi,String)
            End If
            ' GiderTarihi is a Date value, so it is always sent, time part included.
            command.Parameters(3).Value = CType(GiderTarihi,Date)
            ' Tutari goes in as NVarChar text exactly as passed; no numeric check or formatting
            ' happens here, so an amount typed with a comma is stored with the comma.
            If (Tutari Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Tutari,String)
            End If
            ' The state is captured before opening so that Finally can leave a caller-opened
            ' connection open.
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
        ''' Deletes every DigerGiderler row whose KayitKodu equals the code and returns how many
        ''' were removed: 0 when none matched, and more than 1 if the code was stored on several
        ''' rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function GiderSil(ByVal KayitKodu As String) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            command.Connection = Me.Connection
            command.CommandText = "DELETE FROM DigerGiderler WHERE (KayitKodu = @KayitKodu)"
            command.CommandType = Global.System.Data.CommandType.Text
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@KayitKodu", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "KayitKodu", Global.System.Data.DataRowVersion.Current, Nothing))
            ' A Nothing code becomes NULL, which no equality matches, so nothing is deleted and 0
            ' is returned.
            If (KayitKodu Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(KayitKodu,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' Opens only when the Open flag is not set, so an already open connection is reused
            ' for the delete.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                ' Closes only when the connection was Closed on entry, including when
                ' ExecuteNonQuery throws, so the caller gets the connection back in the state it
                ' was given.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
