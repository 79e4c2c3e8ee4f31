Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DersKapatmaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DersKapatmaRow)
        
        Private columnOgretmenKodu As Global.System.Data.DataColumn
        
        Private columnm1m As Global.System.Data.DataColumn
        
        Private columnm2m As Global.System.Data.DataColumn
        
        Private columnm3m As Global.System.Data.DataColumn
        
        Private columnm4m As Global.System.Data.DataColumn
        
        Private columnm5m As Global.System.Data.DataColumn
        
        Private columnm6m As Global.System.Data.DataColumn
        
        Private columnm7m As Global.System.Data.DataColumn
        
        Private columnm8m As Global.System.Data.DataColumn
        
        Private columnm9m As Global.System.Data.DataColumn
        
        Private columnm10m As Global.System.Data.DataColumn
        
        Private columnm11m As Global.System.Data.DataColumn
        
        Private columnm12m As Global.System.Data.DataColumn
        
        Private columnm13m As Global.System.Data.DataColumn
        
        Private columnm14m As Global.System.Data.DataColumn
        
        Private columnm15m As Global.System.Data.DataColumn
        
        Private columnm16m As Global.System.Data.DataColumn
        
        Private columnm17m As Global.System.Data.DataColumn
        
        Private columnm18m As Global.System.Data.DataColumn
        
        Private columnm19m As Global.System.Data.DataColumn
        
        Private columnm20m As Global.System.Data.DataColumn
        
        Private columnm21m As Global.System.Data.DataColumn
        
        Private columnm22m As Global.System.Data.DataColumn
        
        Private columnm23m As Global.System.Data.DataColumn
        
        Private columnm24m As Global.System.Data.DataColumn
        
        Private columnm25m As Global.System.Data.DataColumn
        
        Private columnm26m As Global.System.Data.DataColumn
        
        Private columnm27m As Global.System.Data.DataColumn
        
        Private columnm28m As Global.System.Data.DataColumn
        
        Private columnm29m As Global.System.Data.DataColumn
        
        Private columnm30m As Global.System.Data.DataColumn
        
        Private columnm31m As Global.System.Data.DataColumn
        
        Private columnm32m As Global.System.Data.DataColumn
        
        Private columnm33m As Global.System.Data.DataColumn
        
        Private columnm34m As Global.System.Data.DataColumn
        
        Private columnm35m As Global.System.Data.DataColumn
        
        Private columnm36m As Global.System.Data.DataColumn
        
        Private columnm37m As Global.System.Data.DataColumn
        
        Private columnm38m As Global.System.Data.DataColumn
        
        Private columnm39m As Global.System.Data.DataColumn
        
        Private columnm40m As Global.System.Data.DataColumn
        
        Private columnm41m As Global.System.Data.DataColumn
        
        Private columnm42m As Global.System.Data.DataColumn
        
        Private columnm43m As Global.System.Data.DataColumn
        
        Private columnm44m As Global.System.Data.DataColumn
        
        Private columnm45m As Global.System.Data.DataColumn
        
        Private columnm46m As Global.System.Data.DataColumn
        
        Private columnm47m As Global.System.Data.DataColumn
        
        Private columnm48m As Global.System.Data.DataColumn
        
        Private columnm49m As Global.System.Data.DataColumn
        
        Private columnm50m As Global.System.Data.DataColumn
        
        Private columnm51m As Global.System.Data.DataColumn
        
        Private columnm52m As Global.System.Data.DataColumn
        
        Private columnm53m As Global.System.Data.DataColumn
        
        Private columnm54m As Global.System.Data.DataColumn
        
        Private columnm55m As Global.System.Data.DataColumn
        
        Private columnm56m As Global.System.Data.DataColumn
        
        Private columnm57m As Global.System.Data.DataColumn
        
        Private columnm58m As Global.System.Data.DataColumn
        
        Private columnm59m As Global.System.Data.DataColumn
        
        Private columnm60m As Global.System.Data.DataColumn
        
        Private columnm61m As Global.System.Data.DataColumn
        
        Private columnm62m As Global.System.Data.DataColumn
        
        Private columnm63m As Global.System.Data.DataColumn
        
        Private columnm64m As Global.System.Data.DataColumn
        
        Private columnm65m As Global.System.Data.DataColumn
        
        Private columnm66m As Global.System.Data.DataColumn
        
        Private columnm67m As Global.System.Data.DataColumn
        
        Private columnm68m As Global.System.Data.DataColumn
        
        Private columnm69m As Global.System.Data.DataColumn
        
        Private columnm70m As Global.System.Data.DataColumn
        
        Private columnm71m As Global.System.Data.DataColumn
        
        Private columnm72m As Global.System.Data.DataColumn
        
        Private columnm73m As Global.System.Data.DataColumn
        
        Private columnm74m As Global.System.Data.DataColumn
        
        Private columnm75m As Global.System.Data.DataColumn
        
        Private columnm76m As Global.System.Data.DataColumn
        
        Private columnm77m As Global.System.Data.DataColumn
        
        Private columnm78m As Global.System.Data.DataColumn
        
        Private columnm79m As Global.System.Data.DataColumn
        
        Private columnm80m As Global.System.Data.DataColumn
        
        Private columnm81m As Global.System.Data.DataColumn
        
        Private columnm82m As Global.System.Data.DataColumn
        
        Private columnm83m As Global.System.Data.DataColumn
        
        Private columnm84m As Global.System.Data.DataColumn
        
        Private columnm85m As Global.System.Data.DataColumn
        
        Private columnm86m As Global.System.Data.DataColumn
        
        Private columnm87m As Global.System.Data.DataColumn
        
        Private columnm88m As Global.System.Data.DataColumn
        
        Private columnm89m As Global.System.Data.DataColumn
        
        Private columnm90m As Global.System.Data.DataColumn
        
        Private columnm91m As Global.System.Data.DataColumn
        
        Private columnm92m As Global.System.Data.DataColumn
        
        Private columnm93m As Global.System.Data.DataColumn
        
        Private columnm94m As Global.System.Data.DataColumn
        
        Private columnm95m As Global.System.Data.DataColumn
        
        Private columnm96m As Global.System.Data.DataColumn
        
        Private columnm97m As Global.System.Data.DataColumn
        
        Private columnm98m As Global.System.Data.DataColumn
        
        Private columnm99m As Global.System.Data.DataColumn
        
        Private columnm100m As Global.System.Data.DataColumn
        
        Private columnm101m As Global.System.Data.DataColumn
        
        Private columnm102m As Global.System.Data.DataColumn
        
        Private columnm103m As Global.System.Data.DataColumn
        
        Private columnm104m As Global.System.Data.DataColumn
        
        Private columnm105m As Global.System.Data.DataColumn
        
        Private columnm106m As Global.System.Data.DataColumn
        
        Private columnm107m As Global.System.Data.DataColumn
        
        Private columnm108m As Global.System.Data.DataColumn
        
        Private columnm109m As Global.System.Data.DataColumn
        
        Private columnm110m As Global.System.Data.DataColumn
        
        Private columnm111m As Global.System.Data.DataColumn
        
        Private columnm112m As Global.System.Data.DataColumn
        
        Private columnm113m As Global.System.Data.DataColumn
        
        Private columnm114m As Global.System.Data.DataColumn
        
        Private columnm115m As Global.System.Data.DataColumn
        
        Private columnm116m As Global.System.Data.DataColumn
        
        Private columnm117m As Global.System.Data.DataColumn
        
        Private columnm118m As Global.System.Data.DataColumn
        
        Private columnm119m As Global.System.Data.DataColumn
        
        Private columnm120m As Global.System.Data.DataColumn
        
        Private columnm121m As Global.System.Data.DataColumn
        
        Private columnm122m As Global.System.Data.DataColumn
        
        Private columnm123m As Global.System.Data.DataColumn
        
        Private columnm124m As Global.System.Data.DataColumn
        
        Private columnm125m As Global.System.Data.DataColumn
        
        Private columnm126m As Global.System.Data.DataColumn
        
        Private columnm127m As Global.System.Data.DataColumn
        
        Private columnm128m As Global.System.Data.DataColumn
        
        Private columnm129m As Global.System.Data.DataColumn
        
        Private columnm130m As Global.System.Data.DataColumn
        
        Private columnm131m As Global.System.Data.DataColumn
        
        Private columnm132m As Global.System.Data.DataColumn
        
        Private columnm133m As Global.System.Data.DataColumn
        
        Private columnm134m As Global.System.Data.DataColumn
        
        Private columnm135m As Global.System.Data.DataColumn
        
        Private columnm136m As Global.System.Data.DataColumn
        
        Private columnm137m As Global.System.Data.DataColumn
        
        Private columnm138m As Global.System.Data.DataColumn
        
        Private columnm139m As Global.System.Data.DataColumn
        
        Private columnm140m As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDersKapatmaRow( _
                    ByVal OgretmenKodu As String,  _
                    ByVal m1m As String,  _
                    ByVal m2m As String,  _
                    ByVal m3m As String,  _
                    ByVal m4m As String,  _
                    ByVal m5m As String,  _
                    ByVal m6m As String,  _
                    ByVal m7m As String,  _
                    ByVal m8m As String,  _
                    ByVal m9m As String,  _
                    ByVal m10m As String,  _
                    ByVal m11m As String,  _
                    ByVal m12m As String,  _
                    ByVal m13m As String,  _
                    ByVal m14m As String,  _
                    ByVal m15m As String,  _
                    ByVal m16m As String,  _
                    ByVal m17m As String,  _
                    ByVal m18m As String,  _
                    ByVal m19m As String,  _
                    ByVal m20m As String,  _
                    ByVal m21m As String,  _
                    ByVal m22m As String,  _
                    ByVal m23m As String,  _
                    ByVal m24m As String,  _
                    ByVal m25m As String,  _
                    ByVal m26m As String,  _
                    ByVal m27m As String,  _
                    ByVal m28m As String,  _
                    ByVal m29m As String,  _
                    ByVal m30m As String,  _
                    ByVal m31m As String,  _
                    ByVal m32m As String,  _
                    ByVal m33m As String,  _
                    ByVal m34m As String,  _
                    ByVal m35m As String,  _
                    ByVal m36m As String,  _
                    ByVal m37m As String,  _
                    ByVal m38m As String,  _
                    ByVal m39m As String,  _
                    ByVal m40m As String,  _
                    ByVal m41m As String,  _
                    ByVal m42m As String,  _
                    ByVal m43m As String,  _
                    ByVal m44m As String,  _
                    ByVal m45m As String,  _
                    ByVal m46m As String,  _
                    ByVal m47m As String,  _
                    ByVal m48m As String,  _
                    ByVal m49m As String,  _
                    ByVal m50m As String,  _
                    ByVal m51m As String,  _
                    ByVal m52m As String,  _
                    ByVal m53m As String,  _
                    ByVal m54m As String,  _
                    ByVal m55m As String,  _
                    ByVal m56m As String,  _
                    ByVal m57m As String,  _
                    ByVal m58m As String,  _
                    ByVal m59m As String,  _
                    ByVal m60m As String,  _
                    ByVal m61m As String,  _
                    ByVal m62m As String,  _
                    ByVal m63m As String,  _
                    ByVal m64m As String,  _
                    ByVal m65m As String,  _
                    ByVal m66m As String,  _
                    ByVal m67m As String,  _
                    ByVal m68m As String,  _
                    ByVal m69m As String,  _
                    ByVal m70m As String,  _
                    ByVal m71m As String,  _
                    ByVal m72m As String,  _
                    ByVal m73m As String,  _
                    ByVal m74m As String,  _
                    ByVal m75m As String,  _
                    ByVal m76m As String,  _
                    ByVal m77m As String,  _
                    ByVal m78m As String,  _
                    ByVal m79m As String,  _
                    ByVal m80m As String,  _
                    ByVal m81m As String,  _
                    ByVal m82m As String,  _
                    ByVal m83m As String,  _
                    ByVal m84m As String,  _
                    ByVal m85m As String,  _
                    ByVal m86m As String,  _
                    ByVal m87m As String,  _
                    ByVal m88m As String,  _
                    ByVal m89m As String,  _
                    ByVal m90m As String,  _
                    ByVal m91m As String,  _
                    ByVal m92m As String,  _
                    ByVal m93m As String,  _
                    ByVal m94m As String,  _
                    ByVal m95m As String,  _
                    ByVal m96m As String,  _
                    ByVal m97m As String,  _
                    ByVal m98m As String,  _
                    ByVal m99m As String,  _
                    ByVal m100m As String,  _
                    ByVal m101m As String,  _
                    ByVal m102m As String,  _
                    ByVal m103m As String,  _
                    ByVal m104m As String,  _
                    ByVal m105m As String,  _
                    ByVal m106m As String,  _
                    ByVal m107m As String,  _
                    ByVal m108m As String,  _
                    ByVal m109m As String,  _
                    ByVal m110m As String,  _
                    ByVal m111m As String,  _
                    ByVal m112m As String,  _
                    ByVal m113m As String,  _
                    ByVal m114m As String,  _
                    ByVal m115m As String,  _
                    ByVal m116m As String,  _
                    ByVal m117m As String,  _
                    ByVal m118m As String,  _
                    ByVal m119m As String,  _
                    ByVal m120m As String,  _
                    ByVal m121m As String,  _
                    ByVal m122m As String,  _
                    ByVal m123m As String,  _
                    ByVal m124m As String,  _
                    ByVal m125m As String,  _
                    ByVal m126m As String,  _
                    ByVal m127m As String,  _
                    ByVal m128m As String,  _
                    ByVal m129m As String,  _
                    ByVal m130m As String,  _
                    ByVal m131m As String,  _
                    ByVal m132m As String,  _
                    ByVal m133m As String,  _
                    ByVal m134m As String,  _
                    ByVal m135m As String,  _
                    ByVal m136m As String,  _
                    ByVal m137m As String,  _
                    ByVal m138m As String,  _
                    ByVal m139m As String,  _
                    ByVal m140m As String) As DersKapatmaRow
            Dim rowDersKapatmaRow As DersKapatmaRow = CType(Me.NewRow,DersKapatmaRow)
            Dim columnValuesArray() As Object = New Object() {OgretmenKodu, m1m, m2m, m3m, m4m, m5m, m6m, m7m, m8m, m9m, m10m, m11m, m12m, m13m, m14m, m15m, m16m, m17m, m18m, m19m, m20m, m21m, m22m, m23m, m24m, m25m, m26m, m27m, m28m, m29m, m30m, m31m, m32m, m33m, m34m, m35m, m36m, m37m, m38m, m39m, m40m, m41m, m42m, m43m, m44m, m45m, m46m, m47m, m48m, m49m, m50m, m51m, m52m, m53m, m54m, m55m, m56m, m57m, m58m, m59m, m60m, m61m, m62m, m63m, m64m, m65m, m66m, m67m, m68m, m69m, m70m, m71m, m72m, m73m, m74m, m75m, m76m, m77m, m78m, m79m, m80m, m81m, m82m, m83m, m84m, m85m, m86m, m87m, m88m, m89m, m90m, m91m, m92m, m93m, m94m, m95m, m96m, m97m, m98m, m99m, m100m, m101m, m102m, m103m, m104m, m105m, m106m, m107m, m108m, m109m, m110m, m111m, m112m, m113m, m114m, m115m, m116m, m117m, m118m, m119m, m120m, m121m, m122m, m123m, m124m, m125m, m126m, m127m, m128m, m129m, m130m, m131m, m132m, m133m, m134m, m135m, m136m, m137m, m138m, m139m, m140m}
            rowDersKapatmaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDersKapatmaRow)
            Return rowDersKapatmaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DersKapatmaDataTable = CType(MyBase.Clone,DersKapatmaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DersKapatmaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOgretmenKodu = MyBase.Columns("OgretmenKodu")
            Me.columnm1m = MyBase.Columns("m1m")
            Me.columnm2m = MyBase.Columns("m2m")
            Me.columnm3m = MyBase.Columns("m3m")
            Me.columnm4m = MyBase.Columns("m4m")
            Me.columnm5m = MyBase.Columns("m5m")
            Me.columnm6m = MyBase.Columns("m6m")
            Me.columnm7m = MyBase.Columns("m7m")
            Me.columnm8m = MyBase.Columns("m8m")
            Me.columnm9m = MyBase.Columns("m9m")
            Me.columnm10m = MyBase.Columns("m10m")
            Me.columnm11m = MyBase.Columns("m11m")
            Me.columnm12m = MyBase.Columns("m12m")
            Me.columnm13m = MyBase.Columns("m13m")
            Me.columnm14m = MyBase.Columns("m14m")
            Me.columnm15m = MyBase.Columns("m15m")
            Me.columnm16m = MyBase.Columns("m16m")
            Me.columnm17m = MyBase.Columns("m17m")
            Me.columnm18m = MyBase.Columns("m18m")
            Me.columnm19m = MyBase.Columns("m19m")
            Me.columnm20m = MyBase.Columns("m20m")
            Me.columnm21m = MyBase.Columns("m21m")
            Me.columnm22m = MyBase.Columns("m22m")
            Me.columnm23m = MyBase.Columns("m23m")
            Me.columnm24m = MyBase.Columns("m24m")
            Me.columnm25m = MyBase.Columns("m25m")
            Me.columnm26m = MyBase.Columns("m26m")
            Me.columnm27m = MyBase.Columns("m27m")
            Me.columnm28m = MyBase.Columns("m28m")
            Me.columnm29m = MyBase.Columns("m29m")
            Me.columnm30m = MyBase.Columns("m30m")
            Me.columnm31m = MyBase.Columns("m31m")
            Me.columnm32m = MyBase.Columns("m32m")
            Me.columnm33m = MyBase.Columns("m33m")
            Me.columnm34m = MyBase.Columns("m34m")
            Me.columnm35m = MyBase.Columns("m35m")
            Me.columnm36m = MyBase.Columns("m36m")
            Me.columnm37m = MyBase.Columns("m37m")
            Me.columnm38m = MyBase.Columns("m38m")
            Me.columnm39m = MyBase.Columns("m39m")
            Me.columnm40m = MyBase.Columns("m40m")
            Me.columnm41m = MyBase.Columns("m41m")
            Me.columnm42m = MyBase.Columns("m42m")
            Me.columnm43m = MyBase.Columns("m43m")
            Me.columnm44m = MyBase.Columns("m44m")
            Me.columnm45m = MyBase.Columns("m45m")
            Me.columnm46m = MyBase.Columns("m46m")
            Me.columnm47m = MyBase.Columns("m47m")
            Me.columnm48m = MyBase.Columns("m48m")
            Me.columnm49m = MyBase.Columns("m49m")
            Me.columnm50m = MyBase.Columns("m50m")
            Me.columnm51m = MyBase.Columns("m51m")
            Me.columnm52m = MyBase.Columns("m52m")
            Me.columnm53m = MyBase.Columns("m53m")
            Me.columnm54m = MyBase.Columns("m54m")
            Me.columnm55m = MyBase.Columns("m55m")
            Me.columnm56m = MyBase.Columns("m56m")
            Me.columnm57m = MyBase.Columns("m57m")
            Me.columnm58m = MyBase.Columns("m58m")
            Me.columnm59m = MyBase.Columns("m59m")
            Me.columnm60m = MyBase.Columns("m60m")
            Me.columnm61m = MyBase.Columns("m61m")
            Me.columnm62m = MyBase.Columns("m62m")
            Me.columnm63m = MyBase.Columns("m63m")
            Me.columnm64m = MyBase.Columns("m64m")
            Me.columnm65m = MyBase.Columns("m65m")
            Me.columnm66m = MyBase.Columns("m66m")
            Me.columnm67m = MyBase.Columns("m67m")
            Me.columnm68m = MyBase.Columns("m68m")
            Me.columnm69m = MyBase.Columns("m69m")
            Me.columnm70m = MyBase.Columns("m70m")
            Me.columnm71m = MyBase.Columns("m71m")
            Me.columnm72m = MyBase.Columns("m72m")
            Me.columnm73m = MyBase.Columns("m73m")
            Me.columnm74m = MyBase.Columns("m74m")
            Me.columnm75m = MyBase.Columns("m75m")
            Me.columnm76m = MyBase.Columns("m76m")
            Me.columnm77m = MyBase.Columns("m77m")
            Me.columnm78m = MyBase.Columns("m78m")
            Me.columnm79m = MyBase.Columns("m79m")
            Me.columnm80m = MyBase.Columns("m80m")
            Me.columnm81m = MyBase.Columns("m81m")
            Me.columnm82m = MyBase.Columns("m82m")
            Me.columnm83m = MyBase.Columns("m83m")
            Me.columnm84m = MyBase.Columns("m84m")
            Me.columnm85m = MyBase.Columns("m85m")
            Me.columnm86m = MyBase.Columns("m86m")
            Me.columnm87m = MyBase.Columns("m87m")
            Me.columnm88m = MyBase.Columns("m88m")
            Me.columnm89m = MyBase.Columns("m89m")
            Me.columnm90m = MyBase.Columns("m90m")
            Me.columnm91m = MyBase.Columns("m91m")
            Me.columnm92m = MyBase.Columns("m92m")
            Me.columnm93m = MyBase.Columns("m93m")
            Me.columnm94m = MyBase.Columns("m94m")
            Me.columnm95m = MyBase.Columns("m95m")
            Me.columnm96m = MyBase.Columns("m96m")
            Me.columnm97m = MyBase.Columns("m97m")
            Me.columnm98m = MyBase.Columns("m98m")
            Me.columnm99m = MyBase.Columns("m99m")
            Me.columnm100m = MyBase.Columns("m100m")
            Me.columnm101m = MyBase.Columns("m101m")
            Me.columnm102m = MyBase.Columns("m102m")
            Me.columnm103m = MyBase.Columns("m103m")
            Me.columnm104m = MyBase.Columns("m104m")
            Me.columnm105m = MyBase.Columns("m105m")
            Me.columnm106m = MyBase.Columns("m106m")
            Me.columnm107m = MyBase.Columns("m107m")
            Me.columnm108m = MyBase.Columns("m108m")
            Me.columnm109m = MyBase.Columns("m109m")
            Me.columnm110m = MyBase.Columns("m110m")
            Me.columnm111m = MyBase.Columns("m111m")
            Me.columnm112m = MyBase.Columns("m112m")
            Me.columnm113m = MyBase.Columns("m113m")
            Me.columnm114m = MyBase.Columns("m114m")
            Me.columnm115m = MyBase.Columns("m115m")
            Me.columnm116m = MyBase.Columns("m116m")
            Me.columnm117m = MyBase.Columns("m117m")
            Me.columnm118m = MyBase.Columns("m118m")
            Me.columnm119m = MyBase.Columns("m119m")
            Me.columnm120m = MyBase.Columns("m120m")
            Me.columnm121m = MyBase.Columns("m121m")
            Me.columnm122m = MyBase.Columns("m122m")
            Me.columnm123m = MyBase.Columns("m123m")
            Me.columnm124m = MyBase.Columns("m124m")
            Me.columnm125m = MyBase.Columns("m125m")
            Me.columnm126m = MyBase.Columns("m126m")
            Me.columnm127m = MyBase.Columns("m127m")
            Me.columnm128m = MyBase.Columns("m128m")
            Me.columnm129m = MyBase.Columns("m129m")
            Me.columnm130m = MyBase.Columns("m130m")
            Me.columnm131m = MyBase.Columns("m131m")
            Me.columnm132m = MyBase.Columns("m132m")
            Me.columnm133m = MyBase.Columns("m133m")
            Me.columnm134m = MyBase.Columns("m134m")
            Me.columnm135m = MyBase.Columns("m135m")
            Me.columnm136m = MyBase.Columns("m136m")
            Me.columnm137m = MyBase.Columns("m137m")
            Me.columnm138m = MyBase.Columns("m138m")
            Me.columnm139m = MyBase.Columns("m139m")
            Me.columnm140m = MyBase.Columns("m140m")
        End Sub
        
    End Class
    
End Class
