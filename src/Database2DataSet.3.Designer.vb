Partial Public Class Database2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DersKapatmaSinifDataTable
        Inherits Global.System.Data.TypedTableBase(Of DersKapatmaSinifRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s115sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns115s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s116sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns116s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s117sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns117s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s118sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns118s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s119sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns119s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s120sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns120s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s121sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns121s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s122sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns122s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s123sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns123s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s124sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns124s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s125sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns125s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s126sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns126s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s127sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns127s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s128sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns128s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s129sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns129s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s130sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns130s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s131sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns131s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s132sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns132s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s133sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns133s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s134sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns134s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s135sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns135s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s136sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns136s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s137sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns137s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s138sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns138s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s139sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns139s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property s140sColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columns140s
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DersKapatmaSinifRow
            Get
                Return CType(Me.Rows(index),DersKapatmaSinifRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DersKapatmaSinifRowChanging As DersKapatmaSinifRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DersKapatmaSinifRowChanged As DersKapatmaSinifRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DersKapatmaSinifRowDeleting As DersKapatmaSinifRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DersKapatmaSinifRowDeleted As DersKapatmaSinifRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDersKapatmaSinifRow(ByVal row As DersKapatmaSinifRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDersKapatmaSinifRow( _
                    ByVal PlanAdi As String,  _
                    ByVal s1s As String,  _
                    ByVal s2s As String,  _
                    ByVal s3s As String,  _
                    ByVal s4s As String,  _
                    ByVal s5s As String,  _
                    ByVal s6s As String,  _
                    ByVal s7s As String,  _
                    ByVal s8s As String,  _
                    ByVal s9s As String,  _
                    ByVal s10s As String,  _
                    ByVal s11s As String,  _
                    ByVal s12s As String,  _
                    ByVal s13s As String,  _
                    ByVal s14s As String,  _
                    ByVal s15s As String,  _
                    ByVal s16s As String,  _
                    ByVal s17s As String,  _
                    ByVal s18s As String,  _
                    ByVal s19s As String,  _
                    ByVal s20s As String,  _
                    ByVal s21s As String,  _
                    ByVal s22s As String,  _
                    ByVal s23s As String,  _
                    ByVal s24s As String,  _
                    ByVal s25s As String,  _
                    ByVal s26s As String,  _
                    ByVal s27s As String,  _
                    ByVal s28s As String,  _
                    ByVal s29s As String,  _
                    ByVal s30s As String,  _
                    ByVal s31s As String,  _
                    ByVal s32s As String,  _
                    ByVal s33s As String,  _
                    ByVal s34s As String,  _
                    ByVal s35s As String,  _
                    ByVal s36s As String,  _
                    ByVal s37s As String,  _
                    ByVal s38s As String,  _
                    ByVal s39s As String,  _
                    ByVal s40s As String,  _
                    ByVal s41s As String,  _
                    ByVal s42s As String,  _
                    ByVal s43s As String,  _
                    ByVal s44s As String,  _
                    ByVal s45s As String,  _
                    ByVal s46s As String,  _
                    ByVal s47s As String,  _
                    ByVal s48s As String,  _
                    ByVal s49s As String,  _
                    ByVal s50s As String,  _
                    ByVal s51s As String,  _
                    ByVal s52s As String,  _
                    ByVal s53s As String,  _
                    ByVal s54s As String,  _
                    ByVal s55s As String,  _
                    ByVal s56s As String,  _
                    ByVal s57s As String,  _
                    ByVal s58s As String,  _
                    ByVal s59s As String,  _
                    ByVal s60s As String,  _
                    ByVal s61s As String,  _
                    ByVal s62s As String,  _
                    ByVal s63s As String,  _
                    ByVal s64s As String,  _
                    ByVal s65s As String,  _
                    ByVal s66s As String,  _
                    ByVal s67s As String,  _
                    ByVal s68s As String,  _
                    ByVal s69s As String,  _
                    ByVal s70s As String,  _
                    ByVal s71s As String,  _
                    ByVal s72s As String,  _
                    ByVal s73s As String,  _
                    ByVal s74s As String,  _
                    ByVal s75s As String,  _
                    ByVal s76s As String,  _
                    ByVal s77s As String,  _
                    ByVal s78s As String,  _
                    ByVal s79s As String,  _
                    ByVal s80s As String,  _
                    ByVal s81s As String,  _
                    ByVal s82s As String,  _
                    ByVal s83s As String,  _
                    ByVal s84s As String,  _
                    ByVal s85s As String,  _
                    ByVal s86s As String,  _
                    ByVal s87s As String,  _
                    ByVal s88s As String,  _
                    ByVal s89s As String,  _
                    ByVal s90s As String,  _
                    ByVal s91s As String,  _
                    ByVal s92s As String,  _
                    ByVal s93s As String,  _
                    ByVal s94s As String,  _
                    ByVal s95s As String,  _
                    ByVal s96s As String,  _
                    ByVal s97s As String,  _
                    ByVal s98s As String,  _
                    ByVal s99s As String,  _
                    ByVal s100s As String,  _
                    ByVal s101s As String,  _
                    ByVal s102s As String,  _
                    ByVal s103s As String,  _
                    ByVal s104s As String,  _
                    ByVal s105s As String,  _
                    ByVal s106s As String,  _
                    ByVal s107s As String,  _
                    ByVal s108s As String,  _
                    ByVal s109s As String,  _
                    ByVal s110s As String,  _
                    ByVal s111s As String,  _
                    ByVal s112s As String,  _
                    ByVal s113s As String,  _
                    ByVal s114s As String,  _
                    ByVal s115s As String,  _
                    ByVal s116s As String,  _
                    ByVal s117s As String,  _
                    ByVal s118s As String,  _
                    ByVal s119s As String,  _
                    ByVal s120s As String,  _
                    ByVal s121s As String,  _
                    ByVal s122s As String,  _
                    ByVal s123s As String,  _
                    ByVal s124s As String,  _
                    ByVal s125s As String,  _
                    ByVal s126s As String,  _
                    ByVal s127s As String,  _
                    ByVal s128s As String,  _
                    ByVal s129s As String,  _
                    ByVal s130s As String,  _
                    ByVal s131s As String,  _
                    ByVal s132s As String,  _
                    ByVal s133s As String,  _
                    ByVal s134s As String,  _
                    ByVal s135s As String,  _
                    ByVal s136s As String,  _
                    ByVal s137s As String,  _
                    ByVal s138s As String,  _
                    ByVal s139s As String,  _
                    ByVal s140s As String) As DersKapatmaSinifRow
            Dim rowDersKapatmaSinifRow As DersKapatmaSinifRow = CType(Me.NewRow,DersKapatmaSinifRow)
            Dim columnValuesArray() As Object = New Object() {PlanAdi, s1s, s2s, s3s, s4s, s5s, s6s, s7s, s8s, s9s, s10s, s11s, s12s, s13s, s14s, s15s, s16s, s17s, s18s, s19s, s20s, s21s, s22s, s23s, s24s, s25s, s26s, s27s, s28s, s29s, s30s, s31s, s32s, s33s, s34s, s35s, s36s, s37s, s38s, s39s, s40s, s41s, s42s, s43s, s44s, s45s, s46s, s47s, s48s, s49s, s50s, s51s, s52s, s53s, s54s, s55s, s56s, s57s, s58s, s59s, s60s, s61s, s62s, s63s, s64s, s65s, s66s, s67s, s68s, s69s, s70s, s71s, s72s, s73s, s74s, s75s, s76s, s77s, s78s, s79s, s80s, s81s, s82s, s83s, s84s, s85s, s86s, s87s, s88s, s89s, s90s, s91s, s92s, s93s, s94s, s95s, s96s, s97s, s98s, s99s, s100s, s101s, s102s, s103s, s104s, s105s, s106s, s107s, s108s, s109s, s110s, s111s, s112s, s113s, s114s, s115s, s116s, s117s, s118s, s119s, s120s, s121s, s122s, s123s, s124s, s125s, s126s, s127s, s128s, s129s, s130s, s131s, s132s, s133s, s134s, s135s, s136s, s137s, s138s, s139s, s140s}
            rowDersKapatmaSinifRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDersKapatmaSinifRow)
            Return rowDersKapatmaSinifRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DersKapatmaSinifDataTable = CType(MyBase.Clone,DersKapatmaSinifDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DersKapatmaSinifDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPlanAdi = MyBase.Columns("PlanAdi")
            Me.columns1s = MyBase.Columns("s1s")
            Me.columns2s = MyBase.Columns("s2s")
            Me.columns3s = MyBase.Columns("s3s")
            Me.columns4s = MyBase.Columns("s4s")
            Me.columns5s = MyBase.Columns("s5s")
            Me.columns6s = MyBase.Columns("s6s")
            Me.columns7s = MyBase.Columns("s7s")
            Me.columns8s = MyBase.Columns("s8s")
            Me.columns9s = MyBase.Columns("s9s")
            Me.columns10s = MyBase.Columns("s10s")
            Me.columns11s = MyBase.Columns("s11s")
            Me.columns12s = MyBase.Columns("s12s")
            Me.columns13s = MyBase.Columns("s13s")
            Me.columns14s = MyBase.Columns("s14s")
            Me.columns15s = MyBase.Columns("s15s")
            Me.columns16s = MyBase.Columns("s16s")
            Me.columns17s = MyBase.Columns("s17s")
            Me.columns18s = MyBase.Columns("s18s")
            Me.columns19s = MyBase.Columns("s19s")
            Me.columns20s = MyBase.Columns("s20s")
            Me.columns21s = MyBase.Columns("s21s")
            Me.columns22s = MyBase.Columns("s22s")
            Me.columns23s = MyBase.Columns("s23s")
            Me.columns24s = MyBase.Columns("s24s")
            Me.columns25s = MyBase.Columns("s25s")
            Me.columns26s = MyBase.Columns("s26s")
            Me.columns27s = MyBase.Columns("s27s")
            Me.columns28s = MyBase.Columns("s28s")
            Me.columns29s = MyBase.Columns("s29s")
            Me.columns30s = MyBase.Columns("s30s")
            Me.columns31s = MyBase.Columns("s31s")
            Me.columns32s = MyBase.Columns("s32s")
            Me.columns33s = MyBase.Columns("s33s")
            Me.columns34s = MyBase.Columns("s34s")
            Me.columns35s = MyBase.Columns("s35s")
            Me.columns36s = MyBase.Columns("s36s")
            Me.columns37s = MyBase.Columns("s37s")
            Me.columns38s = MyBase.Columns("s38s")
            Me.columns39s = MyBase.Columns("s39s")
            Me.columns40s = MyBase.Columns("s40s")
            Me.columns41s = MyBase.Columns("s41s")
            Me.columns42s = MyBase.Columns("s42s")
            Me.columns43s = MyBase.Columns("s43s")
            Me.columns44s = MyBase.Columns("s44s")
            Me.columns45s = MyBase.Columns("s45s")
            Me.columns46s = MyBase.Columns("s46s")
            Me.columns47s = MyBase.Columns("s47s")
            Me.columns48s = MyBase.Columns("s48s")
            Me.columns49s = MyBase.Columns("s49s")
            Me.columns50s = MyBase.Columns("s50s")
            Me.columns51s = MyBase.Columns("s51s")
            Me.columns52s = MyBase.Columns("s52s")
            Me.columns53s = MyBase.Columns("s53s")
            Me.columns54s = MyBase.Columns("s54s")
            Me.columns55s = MyBase.Columns("s55s")
            Me.columns56s = MyBase.Columns("s56s")
            Me.columns57s = MyBase.Columns("s57s")
            Me.columns58s = MyBase.Columns("s58s")
            Me.columns59s = MyBase.Columns("s59s")
            Me.columns60s = MyBase.Columns("s60s")
            Me.columns61s = MyBase.Columns("s61s")
            Me.columns62s = MyBase.Columns("s62s")
            Me.columns63s = MyBase.Columns("s63s")
            Me.columns64s = MyBase.Columns("s64s")
            Me.columns65s = MyBase.Columns("s65s")
            Me.columns66s = MyBase.Columns("s66s")
            Me.columns67s = MyBase.Columns("s67s")
            Me.columns68s = MyBase.Columns("s68s")
            Me.columns69s = MyBase.Columns("s69s")
            Me.columns70s = MyBase.Columns("s70s")
            Me.columns71s = MyBase.Columns("s71s")
            Me.columns72s = MyBase.Columns("s72s")
            Me.columns73s = MyBase.Columns("s73s")
            Me.columns74s = MyBase.Columns("s74s")
            Me.columns75s = MyBase.Columns("s75s")
            Me.columns76s = MyBase.Columns("s76s")
            Me.columns77s = MyBase.Columns("s77s")
            Me.columns78s = MyBase.Columns("s78s")
            Me.columns79s = MyBase.Columns("s79s")
            Me.columns80s = MyBase.Columns("s80s")
            Me.columns81s = MyBase.Columns("s81s")
            Me.columns82s = MyBase.Columns("s82s")
            Me.columns83s = MyBase.Columns("s83s")
            Me.columns84s = MyBase.Columns("s84s")
            Me.columns85s = MyBase.Columns("s85s")
            Me.columns86s = MyBase.Columns("s86s")
            Me.columns87s = MyBase.Columns("s87s")
            Me.columns88s = MyBase.Columns("s88s")
            Me.columns89s = MyBase.Columns("s89s")
            Me.columns90s = MyBase.Columns("s90s")
            Me.columns91s = MyBase.Columns("s91s")
            Me.columns92s = MyBase.Columns("s92s")
            Me.columns93s = MyBase.Columns("s93s")
            Me.columns94s = MyBase.Columns("s94s")
            Me.columns95s = MyBase.Columns("s95s")
            Me.columns96s = MyBase.Columns("s96s")
            Me.columns97s = MyBase.Columns("s97s")
            Me.columns98s = MyBase.Columns("s98s")
            Me.columns99s = MyBase.Columns("s99s")
            Me.columns100s = MyBase.Columns("s100s")
            Me.columns101s = MyBase.Columns("s101s")
            Me.columns102s = MyBase.Columns("s102s")
            Me.columns103s = MyBase.Columns("s103s")
            Me.columns104s = MyBase.Columns("s104s")
            Me.columns105s = MyBase.Columns("s105s")
            Me.columns106s = MyBase.Columns("s106s")
            Me.columns107s = MyBase.Columns("s107s")
            Me.columns108s = MyBase.Columns("s108s")
            Me.columns109s = MyBase.Columns("s109s")
            Me.columns110s = MyBase.Columns("s110s")
            Me.columns111s = MyBase.Columns("s111s")
            Me.columns112s = MyBase.Columns("s112s")
            Me.columns113s = MyBase.Columns("s113s")
            Me.columns114s = MyBase.Columns("s114s")
            Me.columns115s = MyBase.Columns("s115s")
            Me.columns116s = MyBase.Columns("s116s")
            Me.columns117s = MyBase.Columns("s117s")
            Me.columns118s = MyBase.Columns("s118s")
            Me.columns119s = MyBase.Columns("s119s")
            Me.columns120s = MyBase.Columns("s120s")
            Me.columns121s = MyBase.Columns("s121s")
            Me.columns122s = MyBase.Columns("s122s")
            Me.columns123s = MyBase.Columns("s123s")
            Me.columns124s = MyBase.Columns("s124s")
            Me.columns125s = MyBase.Columns("s125s")
            Me.columns126s = MyBase.Columns("s126s")
            Me.columns127s = MyBase.Columns("s127s")
            Me.columns128s = MyBase.Columns("s128s")
            Me.columns129s = MyBase.Columns("s129s")
            Me.columns130s = MyBase.Columns("s130s")
            Me.columns131s = MyBase.Columns("s131s")
            Me.columns132s = MyBase.Columns("s132s")
            Me.columns133s = MyBase.Columns("s133s")
            Me.columns134s = MyBase.Columns("s134s")
            Me.columns135s = MyBase.Columns("s135s")
            Me.columns136s = MyBase.Columns("s136s")
            Me.columns137s = MyBase.Columns("s137s")
            Me.columns138s = MyBase.Columns("s138s")
            Me.columns139s = MyBase.Columns("s139s")
            Me.columns140s = MyBase.Columns("s140s")
        End Sub
        
    End Class
    
End Class
