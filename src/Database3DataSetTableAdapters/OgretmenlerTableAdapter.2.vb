' More queries of the OgretmenlerTableAdapter, kept beside the generated adapter: the teacher record changed or deleted in Form8.
Namespace Database3DataSetTableAdapters
    
    Partial Public Class OgretmenlerTableAdapter
        
        ''' <summary>
        ''' Replaces the name, surname and branch of the teacher whose OgretmenKodu matches and
        ''' returns the count of rows changed. All three columns are written on every call, so
        ''' values the caller does not intend to change must be passed in unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function OgretmenGuncelle(ByVal Adi As String, ByVal Soyadi As String, ByVal Bransi As String, ByVal OgretmenKodu As String) As Integer
            ' A new command is built on each call and shares only the adapter's Connection.
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            command.Connection = Me.Connection
            command.CommandText = "UPDATE Ogretmenler SET Adi = @Adi, Soyadi = @Soyadi, Bransi = @Bransi WHERE (OgretmenKodu = @OgretmenKodu)"
            command.CommandType = Global.System.Data.CommandType.Text
            ' Adds @Adi, @Soyadi, @Bransi and @OgretmenKodu at indexes 0 to 3, which the
            ' assignments below rely on; the key comes last because it is used only in the WHERE
            ' clause.
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Adi", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Adi", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Soyadi", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soyadi", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Bransi", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Bransi", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OgretmenKodu", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OgretmenKodu", Global.System.Data.DataRowVersion.Current, Nothing))
            ' A Nothing value in any of the three data columns writes NULL and erases what was
            ' stored.
            If (Adi Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Adi,String)
            End If
            If (Soyadi Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Soyadi,String)
            End If
            If (Bransi Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Bransi,String)
            End If
            ' A Nothing code becomes DBNull, which matches no row, so the method returns 0 without
            ' changing anything.
            If (OgretmenKodu Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(OgretmenKodu,String)
            End If
            ' The saved state decides in the Finally whether this call closes the connection. It
            ' closes it only if it was closed before the call.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Exceptions from the statement pass to the caller once the connection has been
                ' put back in its earlier state.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Deletes the Ogretmenler rows whose OgretmenKodu equals the argument and returns how many
        ''' were removed. It returns 0 when nothing matches or the argument is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function OgretmenKaydiniSil(ByVal OgretmenKodu As String) As Integer
            ' Same pattern as the update: a new command on the shared Connection with a single
            ' positional parameter.
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            command.Connection = Me.Connection
            command.CommandText = "DELETE FROM Ogretmenler WHERE (OgretmenKodu = @OgretmenKodu)"
            command.CommandType = Global.System.Data.CommandType.Text
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OgretmenKodu", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OgretmenKodu", Global.System.Data.DataRowVersion.Current, Nothing))
            ' A Nothing code is sent as DBNull; the equality with NULL is never true, so no
            ' teacher row is deleted.
            If (OgretmenKodu Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(OgretmenKodu,String)
            End If
            ' A connection the caller opened is left open, and one opened here is closed again
            ' after the statement.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The returned count lets the caller tell a deleted record from one that did not
                ' exist.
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
