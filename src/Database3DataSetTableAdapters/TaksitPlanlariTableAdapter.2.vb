' More queries of the TaksitPlanlariTableAdapter, kept beside the generated adapter: the instalments of one plan of one student, shown in Form93.
Namespace Database3DataSetTableAdapters
    
    Partial Public Class TaksitPlanlariTableAdapter
        
        ''' <summary>
        ''' Loads into dataTable the instalments of one student under one plan name, sorted by due
        ''' date, and returns the number of rows Fill read. Rows are kept only where both OgrenciNo
        ''' and PlanAdi match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function OgrencininPlani(ByVal dataTable As Database3DataSet.TaksitPlanlariDataTable, ByVal OgrenciNo As String, ByVal PlanAdi As String) As Integer
            ' Fill opens the connection when it is closed and closes it again afterwards, so this
            ' method does not track the connection state itself.
            Dim command As Global.System.Data.SqlServerCe.SqlCeCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            command.Connection = Me.Connection
            command.CommandText = "SELECT OgrenciNo, Adi, Soyadi, Sinifi, VadeTarihi, VadeTutari, ToplamTutar, Aciklama, PlanAdi FROM TaksitPlanlari WHERE (OgrenciNo = @OgrenciNo) AND (PlanAdi = @PlanAdi) ORDER BY VadeTarihi"
            command.CommandType = Global.System.Data.CommandType.Text
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@OgrenciNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "OgrenciNo", Global.System.Data.DataRowVersion.Current, Nothing))
            command.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@PlanAdi", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PlanAdi", Global.System.Data.DataRowVersion.Current, Nothing))
            ' A Nothing key becomes DBNull, which never equals a stored value, so the fill returns
            ' 0 rows.
            If (OgrenciNo Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(OgrenciNo,String)
            End If
            If (PlanAdi Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(PlanAdi,String)
            End If
            ' This query becomes the adapter's SelectCommand and remains set for later calls that
            ' use the adapter.
            Me.Adapter.SelectCommand = command
            ' Clearing first means the table holds only this plan's instalments. With
            ' ClearBeforeFill false, they are filled in beside whatever rows were already in
            ' dataTable.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
