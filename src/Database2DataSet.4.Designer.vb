Option Strict Off
Option Explicit On

Partial Public Class Database2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DersKapatmaSinifDataTable
        Inherits Global.System.Data.TypedTableBase(Of DersKapatmaSinifRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPlanAdi = New Global.System.Data.DataColumn("PlanAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanAdi)
            Me.columns1s = New Global.System.Data.DataColumn("s1s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns1s)
            Me.columns2s = New Global.System.Data.DataColumn("s2s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns2s)
            Me.columns3s = New Global.System.Data.DataColumn("s3s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns3s)
            Me.columns4s = New Global.System.Data.DataColumn("s4s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns4s)
            Me.columns5s = New Global.System.Data.DataColumn("s5s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns5s)
            Me.columns6s = New Global.System.Data.DataColumn("s6s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns6s)
            Me.columns7s = New Global.System.Data.DataColumn("s7s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns7s)
            Me.columns8s = New Global.System.Data.DataColumn("s8s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns8s)
            Me.columns9s = New Global.System.Data.DataColumn("s9s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns9s)
            Me.columns10s = New Global.System.Data.DataColumn("s10s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns10s)
            Me.columns11s = New Global.System.Data.DataColumn("s11s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns11s)
            Me.columns12s = New Global.System.Data.DataColumn("s12s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns12s)
            Me.columns13s = New Global.System.Data.DataColumn("s13s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns13s)
            Me.columns14s = New Global.System.Data.DataColumn("s14s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns14s)
            Me.columns15s = New Global.System.Data.DataColumn("s15s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns15s)
            Me.columns16s = New Global.System.Data.DataColumn("s16s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns16s)
            Me.columns17s = New Global.System.Data.DataColumn("s17s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns17s)
            Me.columns18s = New Global.System.Data.DataColumn("s18s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns18s)
            Me.columns19s = New Global.System.Data.DataColumn("s19s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns19s)
            Me.columns20s = New Global.System.Data.DataColumn("s20s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns20s)
            Me.columns21s = New Global.System.Data.DataColumn("s21s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns21s)
            Me.columns22s = New Global.System.Data.DataColumn("s22s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns22s)
            Me.columns23s = New Global.System.Data.DataColumn("s23s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns23s)
            Me.columns24s = New Global.System.Data.DataColumn("s24s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns24s)
            Me.columns25s = New Global.System.Data.DataColumn("s25s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns25s)
            Me.columns26s = New Global.System.Data.DataColumn("s26s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns26s)
            Me.columns27s = New Global.System.Data.DataColumn("s27s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns27s)
            Me.columns28s = New Global.System.Data.DataColumn("s28s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns28s)
            Me.columns29s = New Global.System.Data.DataColumn("s29s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns29s)
            Me.columns30s = New Global.System.Data.DataColumn("s30s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns30s)
            Me.columns31s = New Global.System.Data.DataColumn("s31s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns31s)
            Me.columns32s = New Global.System.Data.DataColumn("s32s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns32s)
            Me.columns33s = New Global.System.Data.DataColumn("s33s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns33s)
            Me.columns34s = New Global.System.Data.DataColumn("s34s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns34s)
            Me.columns35s = New Global.System.Data.DataColumn("s35s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns35s)
            Me.columns36s = New Global.System.Data.DataColumn("s36s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns36s)
            Me.columns37s = New Global.System.Data.DataColumn("s37s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns37s)
            Me.columns38s = New Global.System.Data.DataColumn("s38s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns38s)
            Me.columns39s = New Global.System.Data.DataColumn("s39s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns39s)
            Me.columns40s = New Global.System.Data.DataColumn("s40s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns40s)
            Me.columns41s = New Global.System.Data.DataColumn("s41s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns41s)
            Me.columns42s = New Global.System.Data.DataColumn("s42s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns42s)
            Me.columns43s = New Global.System.Data.DataColumn("s43s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns43s)
            Me.columns44s = New Global.System.Data.DataColumn("s44s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns44s)
            Me.columns45s = New Global.System.Data.DataColumn("s45s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns45s)
            Me.columns46s = New Global.System.Data.DataColumn("s46s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns46s)
            Me.columns47s = New Global.System.Data.DataColumn("s47s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns47s)
            Me.columns48s = New Global.System.Data.DataColumn("s48s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns48s)
            Me.columns49s = New Global.System.Data.DataColumn("s49s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns49s)
            Me.columns50s = New Global.System.Data.DataColumn("s50s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns50s)
            Me.columns51s = New Global.System.Data.DataColumn("s51s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns51s)
            Me.columns52s = New Global.System.Data.DataColumn("s52s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns52s)
            Me.columns53s = New Global.System.Data.DataColumn("s53s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns53s)
            Me.columns54s = New Global.System.Data.DataColumn("s54s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns54s)
            Me.columns55s = New Global.System.Data.DataColumn("s55s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns55s)
            Me.columns56s = New Global.System.Data.DataColumn("s56s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns56s)
            Me.columns57s = New Global.System.Data.DataColumn("s57s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns57s)
            Me.columns58s = New Global.System.Data.DataColumn("s58s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns58s)
            Me.columns59s = New Global.System.Data.DataColumn("s59s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns59s)
            Me.columns60s = New Global.System.Data.DataColumn("s60s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns60s)
            Me.columns61s = New Global.System.Data.DataColumn("s61s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns61s)
            Me.columns62s = New Global.System.Data.DataColumn("s62s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns62s)
            Me.columns63s = New Global.System.Data.DataColumn("s63s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns63s)
            Me.columns64s = New Global.System.Data.DataColumn("s64s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns64s)
            Me.columns65s = New Global.System.Data.DataColumn("s65s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns65s)
            Me.columns66s = New Global.System.Data.DataColumn("s66s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns66s)
            Me.columns67s = New Global.System.Data.DataColumn("s67s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns67s)
            Me.columns68s = New Global.System.Data.DataColumn("s68s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns68s)
            Me.columns69s = New Global.System.Data.DataColumn("s69s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns69s)
            Me.columns70s = New Global.System.Data.DataColumn("s70s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns70s)
            Me.columns71s = New Global.System.Data.DataColumn("s71s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns71s)
            Me.columns72s = New Global.System.Data.DataColumn("s72s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns72s)
            Me.columns73s = New Global.System.Data.DataColumn("s73s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns73s)
            Me.columns74s = New Global.System.Data.DataColumn("s74s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns74s)
            Me.columns75s = New Global.System.Data.DataColumn("s75s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns75s)
            Me.columns76s = New Global.System.Data.DataColumn("s76s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns76s)
            Me.columns77s = New Global.System.Data.DataColumn("s77s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns77s)
            Me.columns78s = New Global.System.Data.DataColumn("s78s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns78s)
            Me.columns79s = New Global.System.Data.DataColumn("s79s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns79s)
            Me.columns80s = New Global.System.Data.DataColumn("s80s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns80s)
            Me.columns81s = New Global.System.Data.DataColumn("s81s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns81s)
            Me.columns82s = New Global.System.Data.DataColumn("s82s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns82s)
            Me.columns83s = New Global.System.Data.DataColumn("s83s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns83s)
            Me.columns84s = New Global.System.Data.DataColumn("s84s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns84s)
            Me.columns85s = New Global.System.Data.DataColumn("s85s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns85s)
            Me.columns86s = New Global.System.Data.DataColumn("s86s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns86s)
            Me.columns87s = New Global.System.Data.DataColumn("s87s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns87s)
            Me.columns88s = New Global.System.Data.DataColumn("s88s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns88s)
            Me.columns89s = New Global.System.Data.DataColumn("s89s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns89s)
            Me.columns90s = New Global.System.Data.DataColumn("s90s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns90s)
            Me.columns91s = New Global.System.Data.DataColumn("s91s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns91s)
            Me.columns92s = New Global.System.Data.DataColumn("s92s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns92s)
            Me.columns93s = New Global.System.Data.DataColumn("s93s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns93s)
            Me.columns94s = New Global.System.Data.DataColumn("s94s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns94s)
            Me.columns95s = New Global.System.Data.DataColumn("s95s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns95s)
            Me.columns96s = New Global.System.Data.DataColumn("s96s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns96s)
            Me.columns97s = New Global.System.Data.DataColumn("s97s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns97s)
            Me.columns98s = New Global.System.Data.DataColumn("s98s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns98s)
            Me.columns99s = New Global.System.Data.DataColumn("s99s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns99s)
            Me.columns100s = New Global.System.Data.DataColumn("s100s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns100s)
            Me.columns101s = New Global.System.Data.DataColumn("s101s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns101s)
            Me.columns102s = New Global.System.Data.DataColumn("s102s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns102s)
            Me.columns103s = New Global.System.Data.DataColumn("s103s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns103s)
            Me.columns104s = New Global.System.Data.DataColumn("s104s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns104s)
            Me.columns105s = New Global.System.Data.DataColumn("s105s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns105s)
            Me.columns106s = New Global.System.Data.DataColumn("s106s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns106s)
            Me.columns107s = New Global.System.Data.DataColumn("s107s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns107s)
            Me.columns108s = New Global.System.Data.DataColumn("s108s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns108s)
            Me.columns109s = New Global.System.Data.DataColumn("s109s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns109s)
            Me.columns110s = New Global.System.Data.DataColumn("s110s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns110s)
            Me.columns111s = New Global.System.Data.DataColumn("s111s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns111s)
            Me.columns112s = New Global.System.Data.DataColumn("s112s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns112s)
            Me.columns113s = New Global.System.Data.DataColumn("s113s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns113s)
            Me.columns114s = New Global.System.Data.DataColumn("s114s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns114s)
            Me.columns115s = New Global.System.Data.DataColumn("s115s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns115s)
            Me.columns116s = New Global.System.Data.DataColumn("s116s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns116s)
            Me.columns117s = New Global.System.Data.DataColumn("s117s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns117s)
            Me.columns118s = New Global.System.Data.DataColumn("s118s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns118s)
            Me.columns119s = New Global.System.Data.DataColumn("s119s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns119s)
            Me.columns120s = New Global.System.Data.DataColumn("s120s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns120s)
            Me.columns121s = New Global.System.Data.DataColumn("s121s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns121s)
            Me.columns122s = New Global.System.Data.DataColumn("s122s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns122s)
            Me.columns123s = New Global.System.Data.DataColumn("s123s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns123s)
            Me.columns124s = New Global.System.Data.DataColumn("s124s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns124s)
            Me.columns125s = New Global.System.Data.DataColumn("s125s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns125s)
            Me.columns126s = New Global.System.Data.DataColumn("s126s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns126s)
            Me.columns127s = New Global.System.Data.DataColumn("s127s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns127s)
            Me.columns128s = New Global.System.Data.DataColumn("s128s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns128s)
            Me.columns129s = New Global.System.Data.DataColumn("s129s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns129s)
            Me.columns130s = New Global.System.Data.DataColumn("s130s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns130s)
            Me.columns131s = New Global.System.Data.DataColumn("s131s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns131s)
            Me.columns132s = New Global.System.Data.DataColumn("s132s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns132s)
            Me.columns133s = New Global.System.Data.DataColumn("s133s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns133s)
            Me.columns134s = New Global.System.Data.DataColumn("s134s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns134s)
            Me.columns135s = New Global.System.Data.DataColumn("s135s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns135s)
            Me.columns136s = New Global.System.Data.DataColumn("s136s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns136s)
            Me.columns137s = New Global.System.Data.DataColumn("s137s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns137s)
            Me.columns138s = New Global.System.Data.DataColumn("s138s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns138s)
            Me.columns139s = New Global.System.Data.DataColumn("s139s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns139s)
            Me.columns140s = New Global.System.Data.DataColumn("s140s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columns140s)
            Me.columnPlanAdi.MaxLength = 25
            Me.columns1s.MaxLength = 1
            Me.columns2s.MaxLength = 1
            Me.columns3s.MaxLength = 1
            Me.columns4s.MaxLength = 1
            Me.columns5s.MaxLength = 1
            Me.columns6s.MaxLength = 1
            Me.columns7s.MaxLength = 1
            Me.columns8s.MaxLength = 1
            Me.columns9s.MaxLength = 1
            Me.columns10s.MaxLength = 1
            Me.columns11s.MaxLength = 1
            Me.columns12s.MaxLength = 1
            Me.columns13s.MaxLength = 1
            Me.columns14s.MaxLength = 1
            Me.columns15s.MaxLength = 1
            Me.columns16s.MaxLength = 1
            Me.columns17s.MaxLength = 1
            Me.columns18s.MaxLength = 1
            Me.columns19s.MaxLength = 1
            Me.columns20s.MaxLength = 1
            Me.columns21s.MaxLength = 1
            Me.columns22s.MaxLength = 1
            Me.columns23s.MaxLength = 1
            Me.columns24s.MaxLength = 1
            Me.columns25s.MaxLength = 1
            Me.columns26s.MaxLength = 1
            Me.columns27s.MaxLength = 1
            Me.columns28s.MaxLength = 1
            Me.columns29s.MaxLength = 1
            Me.columns30s.MaxLength = 1
            Me.columns31s.MaxLength = 1
            Me.columns32s.MaxLength = 1
            Me.columns33s.MaxLength = 1
            Me.columns34s.MaxLength = 1
            Me.columns35s.MaxLength = 1
            Me.columns36s.MaxLength = 1
            Me.columns37s.MaxLength = 1
            Me.columns38s.MaxLength = 1
            Me.columns39s.MaxLength = 1
            Me.columns40s.MaxLength = 1
            Me.columns41s.MaxLength = 1
            Me.columns42s.MaxLength = 1
            Me.columns43s.MaxLength = 1
            Me.columns44s.MaxLength = 1
            Me.columns45s.MaxLength = 1
            Me.columns46s.MaxLength = 1
            Me.columns47s.MaxLength = 1
            Me.columns48s.MaxLength = 1
            Me.columns49s.MaxLength = 1
            Me.columns50s.MaxLength = 1
            Me.columns51s.MaxLength = 1
            Me.columns52s.MaxLength = 1
            Me.columns53s.MaxLength = 1
            Me.columns54s.MaxLength = 1
            Me.columns55s.MaxLength = 1
            Me.columns56s.MaxLength = 1
            Me.columns57s.MaxLength = 1
            Me.columns58s.MaxLength = 1
            Me.columns59s.MaxLength = 1
            Me.columns60s.MaxLength = 1
            Me.columns61s.MaxLength = 1
            Me.columns62s.MaxLength = 1
            Me.columns63s.MaxLength = 1
            Me.columns64s.MaxLength = 1
            Me.columns65s.MaxLength = 1
            Me.columns66s.MaxLength = 1
            Me.columns67s.MaxLength = 1
            Me.columns68s.MaxLength = 1
            Me.columns69s.MaxLength = 1
            Me.columns70s.MaxLength = 1
            Me.columns71s.MaxLength = 1
            Me.columns72s.MaxLength = 1
            Me.columns73s.MaxLength = 1
            Me.columns74s.MaxLength = 1
            Me.columns75s.MaxLength = 1
            Me.columns76s.MaxLength = 1
            Me.columns77s.MaxLength = 1
            Me.columns78s.MaxLength = 1
            Me.columns79s.MaxLength = 1
            Me.columns80s.MaxLength = 1
            Me.columns81s.MaxLength = 1
            Me.columns82s.MaxLength = 1
            Me.columns83s.MaxLength = 1
            Me.columns84s.MaxLength = 1
            Me.columns85s.MaxLength = 1
            Me.columns86s.MaxLength = 1
            Me.columns87s.MaxLength = 1
            Me.columns88s.MaxLength = 1
            Me.columns89s.MaxLength = 1
            Me.columns90s.MaxLength = 1
            Me.columns91s.MaxLength = 1
            Me.columns92s.MaxLength = 1
            Me.columns93s.MaxLength = 1
            Me.columns94s.MaxLength = 1
            Me.columns95s.MaxLength = 1
            Me.columns96s.MaxLength = 1
            Me.columns97s.MaxLength = 1
            Me.columns98s.MaxLength = 1
            Me.columns99s.MaxLength = 1
            Me.columns100s.MaxLength = 1
            Me.columns101s.MaxLength = 1
            Me.columns102s.MaxLength = 1
            Me.columns103s.MaxLength = 1
            Me.columns104s.MaxLength = 1
            Me.columns105s.MaxLength = 1
            Me.columns106s.MaxLength = 1
            Me.columns107s.MaxLength = 1
            Me.columns108s.MaxLength = 1
            Me.columns109s.MaxLength = 1
            Me.columns110s.MaxLength = 1
            Me.columns111s.MaxLength = 1
            Me.columns112s.MaxLength = 1
            Me.columns113s.MaxLength = 1
            Me.columns114s.MaxLength = 1
            Me.columns115s.MaxLength = 1
            Me.columns116s.MaxLength = 1
            Me.columns117s.MaxLength = 1
            Me.columns118s.MaxLength = 1
            Me.columns119s.MaxLength = 1
            Me.columns120s.MaxLength = 1
            Me.columns121s.MaxLength = 1
            Me.columns122s.MaxLength = 1
            Me.columns123s.MaxLength = 1
            Me.columns124s.MaxLength = 1
            Me.columns125s.MaxLength = 1
            Me.columns126s.MaxLength = 1
            Me.columns127s.MaxLength = 1
            Me.columns128s.MaxLength = 1
            Me.columns129s.MaxLength = 1
            Me.columns130s.MaxLength = 1
            Me.columns131s.MaxLength = 1
            Me.columns132s.MaxLength = 1
            Me.columns133s.MaxLength = 1
            Me.columns134s.MaxLength = 1
            Me.columns135s.MaxLength = 1
            Me.columns136s.MaxLength = 1
            Me.columns137s.MaxLength = 1
            Me.columns138s.MaxLength = 1
            Me.columns139s.MaxLength = 1
            Me.columns140s.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDersKapatmaSinifRow() As DersKapatmaSinifRow
            Return CType(Me.NewRow,DersKapatmaSinifRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DersKapatmaSinifRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DersKapatmaSinifRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DersKapatmaSinifRowChangedEvent) Is Nothing) Then
                RaiseEvent DersKapatmaSinifRowChanged(Me, New DersKapatmaSinifRowChangeEvent(CType(e.Row,DersKapatmaSinifRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DersKapatmaSinifRowChangingEvent) Is Nothing) Then
                RaiseEvent DersKapatmaSinifRowChanging(Me, New DersKapatmaSinifRowChangeEvent(CType(e.Row,DersKapatmaSinifRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DersKapatmaSinifRowDeletedEvent) Is Nothing) Then
                RaiseEvent DersKapatmaSinifRowDeleted(Me, New DersKapatmaSinifRowChangeEvent(CType(e.Row,DersKapatmaSinifRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DersKapatmaSinifRowDeletingEvent) Is Nothing) Then
                RaiseEvent DersKapatmaSinifRowDeleting(Me, New DersKapatmaSinifRowChangeEvent(CType(e.Row,DersKapatmaSinifRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
