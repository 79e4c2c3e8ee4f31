' More queries of the GrupDersTableAdapter, kept beside the generated adapter: the attendance Form4 enters for a group lesson, in the student's GrupDers row that the absence list (Form87) reads, and the topic of a group lesson changed in Form100.
Namespace Database3DataSetTableAdapters
    
    Partial Public Class GrupDersTableAdapter
        
        ''' <summary>
        ''' Sets Yoklama in GrupDers for one student of one group lesson, keyed by DersKodu and
        ''' OgrenciNo, and returns the changed-row count. GrupDersOgrenci has a method of the same
        ''' shape; each changes only its own table, so the two hold the same attendance only if a
        ''' caller runs both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function YoklamaGuncelle(ByVal Yoklama As String, ByVal DersKodu As String, ByVal OgrenciNo As String) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            command.Connection = Me.Connection
            command.CommandText = "UPDATE GrupDers SET Yoklama = @Yoklama WHERE (DersKodu = @DersKodu) AND (OgrenciNo = @OgrenciNo)"
            command.CommandType = Global.System.Data.CommandType.Text
            ' The indexes 0 to 2 used below follow this Add order.
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Yoklama", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Yoklama", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DersKodu", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DersKodu", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OgrenciNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OgrenciNo", Global.System.Data.DataRowVersion.Current, Nothing))
            ' A Nothing attendance stores NULL in Yoklama.
            If (Yoklama Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Yoklama,String)
            End If
            ' A Nothing DersKodu or OgrenciNo becomes NULL, which no equality matches, so 0 rows
            ' change.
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
            ' Saved so that only a connection this call opened is closed again.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Returns 1 when exactly one row matches, more if the same student appears twice
                ' under one DersKodu, and 0 if the student does not appear at all.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Replaces Konu on all GrupDers rows with this lesson code, however many students they
        ''' cover, and returns that row count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function KonuGuncelle(ByVal Konu As String, ByVal DersKodu As String) As Integer
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            command.Connection = Me.Connection
            ' With DersKodu as the only condition, one call covers the whole group, for example 8
            ' rows for 8 students.
            command.CommandText = "UPDATE GrupDers SET Konu = @Konu WHERE (DersKodu = @DersKodu)"
            command.CommandType = Global.System.Data.CommandType.Text
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Konu", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Konu", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DersKodu", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DersKodu", Global.System.Data.DataRowVersion.Current, Nothing))
            ' A Nothing topic writes NULL to Konu on all those rows.
            If (Konu Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Konu,String)
            End If
            ' A Nothing code makes the WHERE match nothing, so 0 is returned with no error.
            If (DersKodu Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(DersKodu,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' Opens the connection only when its Open flag is not set.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                ' Restores a connection that was closed on entry, even if the update throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
