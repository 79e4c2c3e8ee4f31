' More queries of the MuhDersOgrenciTableAdapter, kept beside the generated adapter: the attendance that Form4 enters, which decides whether the lesson is charged.
Namespace Database3DataSetTableAdapters
    
    Partial Public Class MuhDersOgrenciTableAdapter
        
        ''' <summary>
        ''' Writes the attendance value to the MuhDersOgrenci rows that match date, student, teacher
        ''' and lesson number, and returns how many were changed. Dersler's YoklamaGuncelle uses the
        ''' same four keys, but this statement touches only MuhDersOgrenci.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function YoklamaGuncelle(ByVal Yoklama As String, ByVal DersTarihi As Date, ByVal OgrenciNo As String, ByVal OgretmenNo As String, ByVal DersNo As Integer) As Integer
            ' A new command on the adapter's Connection; the adapter's own commands are not
            ' altered.
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            command.Connection = Me.Connection
            command.CommandText = "UPDATE MuhDersOgrenci SET Yoklama = @Yoklama WHERE (DersTarihi = @DersTarihi) AND (OgrenciNo = @OgrenciNo) AND (OgretmenNo = @OgretmenNo) AND (DersNo = @DersNo)"
            command.CommandType = Global.System.Data.CommandType.Text
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Yoklama", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Yoklama", Global.System.Data.DataRowVersion.Current, Nothing))
            ' The date goes in as DateTime and is matched exactly, hours and minutes included: a
            ' lesson stored at 09:00 is missed if 09:30 is passed.
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DersTarihi", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DersTarihi", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OgrenciNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OgrenciNo", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OgretmenNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OgretmenNo", Global.System.Data.DataRowVersion.Current, Nothing))
            ' DersNo is an Int parameter set from an Integer that cannot be Nothing, so this key
            ' is always compared against a real value.
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DersNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DersNo", Global.System.Data.DataRowVersion.Current, Nothing))
            ' A Nothing attendance writes NULL into Yoklama.
            If (Yoklama Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(Yoklama,String)
            End If
            command.Parameters(1).Value = CType(DersTarihi,Date)
            ' A Nothing OgrenciNo or OgretmenNo becomes NULL, so the WHERE matches no row and 0
            ' comes back.
            If (OgrenciNo Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(OgrenciNo,String)
            End If
            If (OgretmenNo Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(OgretmenNo,String)
            End If
            command.Parameters(4).Value = CType(DersNo,Integer)
            ' Saved before any Open call, so the Finally test sees the state the caller left.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' Opens only when the Open flag is absent.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Every row that shares all four keys is updated and counted in the result.
                returnValue = command.ExecuteNonQuery
            Finally
                ' Closes only a connection that was Closed on entry, including when
                ' ExecuteNonQuery throws, so a caller holding it open across calls is not
                ' disturbed.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
