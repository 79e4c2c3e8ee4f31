Option Strict Off
Option Explicit On

Namespace Database2DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class DersKapatmaSinifTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlServerCe.SqlCeTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "DersKapatmaSinif"
            tableMapping.ColumnMappings.Add("PlanAdi", "PlanAdi")
            tableMapping.ColumnMappings.Add("s1s", "s1s")
            tableMapping.ColumnMappings.Add("s2s", "s2s")
            tableMapping.ColumnMappings.Add("s3s", "s3s")
            tableMapping.ColumnMappings.Add("s4s", "s4s")
            tableMapping.ColumnMappings.Add("s5s", "s5s")
            tableMapping.ColumnMappings.Add("s6s", "s6s")
            tableMapping.ColumnMappings.Add("s7s", "s7s")
            tableMapping.ColumnMappings.Add("s8s", "s8s")
            tableMapping.ColumnMappings.Add("s9s", "s9s")
            tableMapping.ColumnMappings.Add("s10s", "s10s")
            tableMapping.ColumnMappings.Add("s11s", "s11s")
            tableMapping.ColumnMappings.Add("s12s", "s12s")
            tableMapping.ColumnMappings.Add("s13s", "s13s")
            tableMapping.ColumnMappings.Add("s14s", "s14s")
            tableMapping.ColumnMappings.Add("s15s", "s15s")
            tableMapping.ColumnMappings.Add("s16s", "s16s")
            tableMapping.ColumnMappings.Add("s17s", "s17s")
            tableMapping.ColumnMappings.Add("s18s", "s18s")
            tableMapping.ColumnMappings.Add("s19s", "s19s")
            tableMapping.ColumnMappings.Add("s20s", "s20s")
            tableMapping.ColumnMappings.Add("s21s", "s21s")
            tableMapping.ColumnMappings.Add("s22s", "s22s")
            tableMapping.ColumnMappings.Add("s23s", "s23s")
            tableMapping.ColumnMappings.Add("s24s", "s24s")
            tableMapping.ColumnMappings.Add("s25s", "s25s")
            tableMapping.ColumnMappings.Add("s26s", "s26s")
            tableMapping.ColumnMappings.Add("s27s", "s27s")
            tableMapping.ColumnMappings.Add("s28s", "s28s")
            tableMapping.ColumnMappings.Add("s29s", "s29s")
            tableMapping.ColumnMappings.Add("s30s", "s30s")
            tableMapping.ColumnMappings.Add("s31s", "s31s")
            tableMapping.ColumnMappings.Add("s32s", "s32s")
            tableMapping.ColumnMappings.Add("s33s", "s33s")
            tableMapping.ColumnMappings.Add("s34s", "s34s")
            tableMapping.ColumnMappings.Add("s35s", "s35s")
            tableMapping.ColumnMappings.Add("s36s", "s36s")
            tableMapping.ColumnMappings.Add("s37s", "s37s")
            tableMapping.ColumnMappings.Add("s38s", "s38s")
            tableMapping.ColumnMappings.Add("s39s", "s39s")
            tableMapping.ColumnMappings.Add("s40s", "s40s")
            tableMapping.ColumnMappings.Add("s41s", "s41s")
            tableMapping.ColumnMappings.Add("s42s", "s42s")
            tableMapping.ColumnMappings.Add("s43s", "s43s")
            tableMapping.ColumnMappings.Add("s44s", "s44s")
            tableMapping.ColumnMappings.Add("s45s", "s45s")
            tableMapping.ColumnMappings.Add("s46s", "s46s")
            tableMapping.ColumnMappings.Add("s47s", "s47s")
            tableMapping.ColumnMappings.Add("s48s", "s48s")
            tableMapping.ColumnMappings.Add("s49s", "s49s")
            tableMapping.ColumnMappings.Add("s50s", "s50s")
            tableMapping.ColumnMappings.Add("s51s", "s51s")
            tableMapping.ColumnMappings.Add("s52s", "s52s")
            tableMapping.ColumnMappings.Add("s53s", "s53s")
            tableMapping.ColumnMappings.Add("s54s", "s54s")
            tableMapping.ColumnMappings.Add("s55s", "s55s")
            tableMapping.ColumnMappings.Add("s56s", "s56s")
            tableMapping.ColumnMappings.Add("s57s", "s57s")
            tableMapping.ColumnMappings.Add("s58s", "s58s")
            tableMapping.ColumnMappings.Add("s59s", "s59s")
            tableMapping.ColumnMappings.Add("s60s", "s60s")
            tableMapping.ColumnMappings.Add("s61s", "s61s")
            tableMapping.ColumnMappings.Add("s62s", "s62s")
            tableMapping.ColumnMappings.Add("s63s", "s63s")
            tableMapping.ColumnMappings.Add("s64s", "s64s")
            tableMapping.ColumnMappings.Add("s65s", "s65s")
            tableMapping.ColumnMappings.Add("s66s", "s66s")
            tableMapping.ColumnMappings.Add("s67s", "s67s")
            tableMapping.ColumnMappings.Add("s68s", "s68s")
            tableMapping.ColumnMappings.Add("s69s", "s69s")
            tableMapping.ColumnMappings.Add("s70s", "s70s")
            tableMapping.ColumnMappings.Add("s71s", "s71s")
            tableMapping.ColumnMappings.Add("s72s", "s72s")
            tableMapping.ColumnMappings.Add("s73s", "s73s")
            tableMapping.ColumnMappings.Add("s74s", "s74s")
            tableMapping.ColumnMappings.Add("s75s", "s75s")
            tableMapping.ColumnMappings.Add("s76s", "s76s")
            tableMapping.ColumnMappings.Add("s77s", "s77s")
            tableMapping.ColumnMappings.Add("s78s", "s78s")
            tableMapping.ColumnMappings.Add("s79s", "s79s")
            tableMapping.ColumnMappings.Add("s80s", "s80s")
            tableMapping.ColumnMappings.Add("s81s", "s81s")
            tableMapping.ColumnMappings.Add("s82s", "s82s")
            tableMapping.ColumnMappings.Add("s83s", "s83s")
            tableMapping.ColumnMappings.Add("s84s", "s84s")
            tableMapping.ColumnMappings.Add("s85s", "s85s")
            tableMapping.ColumnMappings.Add("s86s", "s86s")
            tableMapping.ColumnMappings.Add("s87s", "s87s")
            tableMapping.ColumnMappings.Add("s88s", "s88s")
            tableMapping.ColumnMappings.Add("s89s", "s89s")
            tableMapping.ColumnMappings.Add("s90s", "s90s")
            tableMapping.ColumnMappings.Add("s91s", "s91s")
            tableMapping.ColumnMappings.Add("s92s", "s92s")
            tableMapping.ColumnMappings.Add("s93s", "s93s")
            tableMapping.ColumnMappings.Add("s94s", "s94s")
            tableMapping.ColumnMappings.Add("s95s", "s95s")
            tableMapping.ColumnMappings.Add("s96s", "s96s")
            tableMapping.ColumnMappings.Add("s97s", "s97s")
            tableMapping.ColumnMappings.Add("s98s", "s98s")
            tableMapping.ColumnMappings.Add("s99s", "s99s")
            tableMapping.ColumnMappings.Add("s100s", "s100s")
            tableMapping.ColumnMappings.Add("s101s", "s101s")
            tableMapping.ColumnMappings.Add("s102s", "s102s")
            tableMapping.ColumnMappings.Add("s103s", "s103s")
            tableMapping.ColumnMappings.Add("s104s", "s104s")
            tableMapping.ColumnMappings.Add("s105s", "s105s")
            tableMapping.ColumnMappings.Add("s106s", "s106s")
            tableMapping.ColumnMappings.Add("s107s", "s107s")
            tableMapping.ColumnMappings.Add("s108s", "s108s")
            tableMapping.ColumnMappings.Add("s109s", "s109s")
            tableMapping.ColumnMappings.Add("s110s", "s110s")
            tableMapping.ColumnMappings.Add("s111s", "s111s")
            tableMapping.ColumnMappings.Add("s112s", "s112s")
            tableMapping.ColumnMappings.Add("s113s", "s113s")
            tableMapping.ColumnMappings.Add("s114s", "s114s")
            tableMapping.ColumnMappings.Add("s115s", "s115s")
            tableMapping.ColumnMappings.Add("s116s", "s116s")
            tableMapping.ColumnMappings.Add("s117s", "s117s")
            tableMapping.ColumnMappings.Add("s118s", "s118s")
            tableMapping.ColumnMappings.Add("s119s", "s119s")
            tableMapping.ColumnMappings.Add("s120s", "s120s")
            tableMapping.ColumnMappings.Add("s121s", "s121s")
            tableMapping.ColumnMappings.Add("s122s", "s122s")
            tableMapping.ColumnMappings.Add("s123s", "s123s")
            tableMapping.ColumnMappings.Add("s124s", "s124s")
            tableMapping.ColumnMappings.Add("s125s", "s125s")
            tableMapping.ColumnMappings.Add("s126s", "s126s")
            tableMapping.ColumnMappings.Add("s127s", "s127s")
            tableMapping.ColumnMappings.Add("s128s", "s128s")
            tableMapping.ColumnMappings.Add("s129s", "s129s")
            tableMapping.ColumnMappings.Add("s130s", "s130s")
            tableMapping.ColumnMappings.Add("s131s", "s131s")
            tableMapping.ColumnMappings.Add("s132s", "s132s")
            tableMapping.ColumnMappings.Add("s133s", "s133s")
            tableMapping.ColumnMappings.Add("s134s", "s134s")
            tableMapping.ColumnMappings.Add("s135s", "s135s")
            tableMapping.ColumnMappings.Add("s136s", "s136s")
            tableMapping.ColumnMappings.Add("s137s", "s137s")
            tableMapping.ColumnMappings.Add("s138s", "s138s")
            tableMapping.ColumnMappings.Add("s139s", "s139s")
            tableMapping.ColumnMappings.Add("s140s", "s140s")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.WindowsApplication1.My.MySettings.Default.Database2ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [PlanAdi], [s1s], [s2s], [s3s], [s4s], [s5s], [s6s], [s7s], [s8s], [s9s],"& _ 
                " [s10s], [s11s], [s12s], [s13s], [s14s], [s15s], [s16s], [s17s], [s18s], [s19s],"& _ 
                " [s20s], [s21s], [s22s], [s23s], [s24s], [s25s], [s26s], [s27s], [s28s], [s29s],"& _ 
                " [s30s], [s31s], [s32s], [s33s], [s34s], [s35s], [s36s], [s37s], [s38s], [s39s],"& _ 
                " [s40s], [s41s], [s42s], [s43s], [s44s], [s45s], [s46s], [s47s], [s48s], [s49s],"& _ 
                " [s50s], [s51s], [s52s], [s53s], [s54s], [s55s], [s56s], [s57s], [s58s], [s59s],"& _ 
                " [s60s], [s61s], [s62s], [s63s], [s64s], [s65s], [s66s], [s67s], [s68s], [s69s],"& _ 
                " [s70s], [s71s], [s72s], [s73s], [s74s], [s75s], [s76s], [s77s], [s78s], [s79s],"& _ 
                " [s80s], [s81s], [s82s], [s83s], [s84s], [s85s], [s86s], [s87s], [s88s], [s89s],"& _ 
                " [s90s], [s91s], [s92s], [s93s], [s94s], [s95s], [s96s], [s97s], [s98s], [s99s],"& _ 
                " [s100s], [s101s], [s102s], [s103s], [s104s], [s105s], [s106s], [s107s], [s108s]"& _ 
                ", [s109s], [s110s], [s111s], [s112s], [s113s], [s114s], [s115s], [s116s], [s117s"& _ 
                "], [s118s], [s119s], [s120s], [s121s], [s122s], [s123s], [s124s], [s125s], [s126"& _ 
                "s], [s127s], [s128s], [s129s], [s130s], [s131s], [s132s], [s133s], [s134s], [s13"& _ 
                "5s], [s136s], [s137s], [s138s], [s139s], [s140s] FROM [DersKapatmaSinif]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Database2DataSet.DersKapatmaSinifDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
