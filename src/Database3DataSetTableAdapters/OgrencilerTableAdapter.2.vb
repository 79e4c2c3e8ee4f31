' More queries of the OgrencilerTableAdapter, kept beside the generated adapter: the student record changed or deleted in Form8.
Namespace Database3DataSetTableAdapters
    
    Partial Public Class OgrencilerTableAdapter
        
        ''' <summary>
        ''' Overwrites all eight data columns of the student whose OgrenciNo matches, so the caller
        ''' must pass the current values of every field it does not mean to change. It returns the
        ''' count of rows changed; for example, an OgrenciNo with no record gives 0 and leaves the
        ''' table as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function OgrenciGuncelle(ByVal Adi As String, ByVal Soyadi As String, ByVal Sinifi As String, ByVal DersHakki As Integer, ByVal GrupHakki As Integer, ByVal CezaBaslangic As Date, ByVal CezaBitis As Date, ByVal IleriTarihDersSiniri As Integer, ByVal OgrenciNo As String) As Integer
            ' A new command is built on each call and shares only the adapter's Connection.
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            command.Connection = Me.Connection
            command.CommandText = "UPDATE Ogrenciler SET Adi = @Adi, Soyadi = @Soyadi, Sinifi = @Sinifi, DersHakki = @DersHakki, GrupHakki = @GrupHakki, CezaBaslangic = @CezaBaslangic, CezaBitis = @CezaBitis, IleriTarihDersSiniri = @IleriTarihDersSiniri WHERE (OgrenciNo = @OgrenciNo)"
            command.CommandType = Global.System.Data.CommandType.Text
            ' The order of these nine Add calls fixes the indexes 0 to 8 used below; @OgrenciNo is
            ' last because it belongs to the WHERE clause, not the SET list.
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Adi", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Adi", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Soyadi", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Soyadi", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Sinifi", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "Sinifi", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@DersHakki", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "DersHakki", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@GrupHakki", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "GrupHakki", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CezaBaslangic", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CezaBaslangic", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@CezaBitis", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CezaBitis", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@IleriTarihDersSiniri", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "IleriTarihDersSiniri", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OgrenciNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OgrenciNo", Global.System.Data.DataRowVersion.Current, Nothing))
            ' A Nothing name, surname or class is stored as NULL, which clears that column instead
            ' of keeping its old value.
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
            If (Sinifi Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Sinifi,String)
            End If
            ' The quotas and the forward-date limit are Integers, so they are always written as
            ' numbers and can never be cleared to NULL through this method.
            command.Parameters(3).Value = CType(DersHakki,Integer)
            command.Parameters(4).Value = CType(GrupHakki,Integer)
            ' CezaBaslangic and CezaBitis are Date values and cannot be Nothing, so both penalty
            ' dates are always written with a value on every update.
            command.Parameters(5).Value = CType(CezaBaslangic,Date)
            command.Parameters(6).Value = CType(CezaBitis,Date)
            command.Parameters(7).Value = CType(IleriTarihDersSiniri,Integer)
            ' A Nothing key becomes DBNull, which never equals any stored OgrenciNo, so no row is
            ' updated and the method returns 0.
            If (OgrenciNo Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(OgrenciNo,String)
            End If
            ' The state is saved so that a connection the caller opened stays open, and one opened
            ' here is closed again in the Finally.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Any database error propagates to the caller after the connection is restored to
                ' its earlier state.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Deletes the Ogrenciler rows whose OgrenciNo equals the argument and returns how many
        ''' were removed. It is 0 when no record matches or the argument is Nothing; a key shared by
        ''' several rows would remove all of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function OgrenciKaydiniSil(ByVal OgrenciNo As String) As Integer
            ' Same pattern as the update: a new command on the shared Connection with a single
            ' positional parameter.
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            command.Connection = Me.Connection
            command.CommandText = "DELETE FROM Ogrenciler WHERE (OgrenciNo = @OgrenciNo)"
            command.CommandType = Global.System.Data.CommandType.Text
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OgrenciNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OgrenciNo", Global.System.Data.DataRowVersion.Current, Nothing))
            ' Nothing is sent as DBNull, and since the WHERE comparison with NULL is never true,
            ' nothing is deleted.
            If (OgrenciNo Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(OgrenciNo,String)
            End If
            ' The connection is left in the state the caller had it, opened and closed here only
            ' if it was closed on entry.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The returned count is what tells the caller whether a record existed to delete.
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
