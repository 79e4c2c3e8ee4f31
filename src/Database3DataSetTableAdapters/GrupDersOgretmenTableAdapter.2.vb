' More queries of the GrupDersOgretmenTableAdapter, kept beside the generated adapter: the topic and teacher fee of a group lesson changed in Form100.
Namespace Database3DataSetTableAdapters
    
    Partial Public Class GrupDersOgretmenTableAdapter
        
        ''' <summary>
        ''' Sets Konu and Alacagi together on every GrupDersOgretmen row with this DersKodu in a
        ''' single statement, so both columns change or neither does. Returns the number of rows
        ''' changed, which is 0 when the code is unknown.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function KonuAlacakGuncelle(ByVal Konu As String, ByVal Alacagi As String, ByVal DersKodu As String) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            command.Connection = Me.Connection
            ' Alacagi is an NVarChar parameter, so the fee is written as the text passed, with no
            ' numeric check here.
            command.CommandText = "UPDATE GrupDersOgretmen SET Konu = @Konu, Alacagi = @Alacagi WHERE (DersKodu = @DersKodu)"
            command.CommandType = Global.System.Data.CommandType.Text
            ' The positions of these three Add calls are the indexes used below; @Alacagi is index
            ' 1.
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Konu", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Konu", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Alacagi", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Alacagi", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DersKodu", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DersKodu", Global.System.Data.DataRowVersion.Current, Nothing))
            ' Each Nothing value is sent as NULL: a Nothing topic or fee clears that column, while
            ' a Nothing DersKodu matches no row at all.
            If (Konu Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Konu,String)
            End If
            If (Alacagi Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Alacagi,String)
            End If
            If (DersKodu Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(DersKodu,String)
            End If
            ' The previous state decides cleanup: a connection found closed is opened for the
            ' statement and closed again in Finally, while one found open is used and left open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Any error from the statement propagates after Finally has restored the
                ' connection, and no partial count is returned.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
