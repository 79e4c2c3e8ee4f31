Option Strict Off
Option Explicit On

Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DersKapatmaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DersKapatmaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOgretmenKodu = New Global.System.Data.DataColumn("OgretmenKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgretmenKodu)
            Me.columnm1m = New Global.System.Data.DataColumn("m1m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm1m)
            Me.columnm2m = New Global.System.Data.DataColumn("m2m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm2m)
            Me.columnm3m = New Global.System.Data.DataColumn("m3m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm3m)
            Me.columnm4m = New Global.System.Data.DataColumn("m4m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm4m)
            Me.columnm5m = New Global.System.Data.DataColumn("m5m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm5m)
            Me.columnm6m = New Global.System.Data.DataColumn("m6m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm6m)
            Me.columnm7m = New Global.System.Data.DataColumn("m7m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm7m)
            Me.columnm8m = New Global.System.Data.DataColumn("m8m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm8m)
            Me.columnm9m = New Global.System.Data.DataColumn("m9m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm9m)
            Me.columnm10m = New Global.System.Data.DataColumn("m10m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm10m)
            Me.columnm11m = New Global.System.Data.DataColumn("m11m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm11m)
            Me.columnm12m = New Global.System.Data.DataColumn("m12m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm12m)
            Me.columnm13m = New Global.System.Data.DataColumn("m13m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm13m)
            Me.columnm14m = New Global.System.Data.DataColumn("m14m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm14m)
            Me.columnm15m = New Global.System.Data.DataColumn("m15m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm15m)
            Me.columnm16m = New Global.System.Data.DataColumn("m16m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm16m)
            Me.columnm17m = New Global.System.Data.DataColumn("m17m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm17m)
            Me.columnm18m = New Global.System.Data.DataColumn("m18m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm18m)
            Me.columnm19m = New Global.System.Data.DataColumn("m19m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm19m)
            Me.columnm20m = New Global.System.Data.DataColumn("m20m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm20m)
            Me.columnm21m = New Global.System.Data.DataColumn("m21m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm21m)
            Me.columnm22m = New Global.System.Data.DataColumn("m22m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm22m)
            Me.columnm23m = New Global.System.Data.DataColumn("m23m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm23m)
            Me.columnm24m = New Global.System.Data.DataColumn("m24m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm24m)
            Me.columnm25m = New Global.System.Data.DataColumn("m25m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm25m)
            Me.columnm26m = New Global.System.Data.DataColumn("m26m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm26m)
            Me.columnm27m = New Global.System.Data.DataColumn("m27m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm27m)
            Me.columnm28m = New Global.System.Data.DataColumn("m28m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm28m)
            Me.columnm29m = New Global.System.Data.DataColumn("m29m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm29m)
            Me.columnm30m = New Global.System.Data.DataColumn("m30m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm30m)
            Me.columnm31m = New Global.System.Data.DataColumn("m31m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm31m)
            Me.columnm32m = New Global.System.Data.DataColumn("m32m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm32m)
            Me.columnm33m = New Global.System.Data.DataColumn("m33m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm33m)
            Me.columnm34m = New Global.System.Data.DataColumn("m34m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm34m)
            Me.columnm35m = New Global.System.Data.DataColumn("m35m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm35m)
            Me.columnm36m = New Global.System.Data.DataColumn("m36m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm36m)
            Me.columnm37m = New Global.System.Data.DataColumn("m37m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm37m)
            Me.columnm38m = New Global.System.Data.DataColumn("m38m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm38m)
            Me.columnm39m = New Global.System.Data.DataColumn("m39m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm39m)
            Me.columnm40m = New Global.System.Data.DataColumn("m40m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm40m)
            Me.columnm41m = New Global.System.Data.DataColumn("m41m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm41m)
            Me.columnm42m = New Global.System.Data.DataColumn("m42m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm42m)
            Me.columnm43m = New Global.System.Data.DataColumn("m43m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm43m)
            Me.columnm44m = New Global.System.Data.DataColumn("m44m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm44m)
            Me.columnm45m = New Global.System.Data.DataColumn("m45m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm45m)
            Me.columnm46m = New Global.System.Data.DataColumn("m46m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm46m)
            Me.columnm47m = New Global.System.Data.DataColumn("m47m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm47m)
            Me.columnm48m = New Global.System.Data.DataColumn("m48m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm48m)
            Me.columnm49m = New Global.System.Data.DataColumn("m49m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm49m)
            Me.columnm50m = New Global.System.Data.DataColumn("m50m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm50m)
            Me.columnm51m = New Global.System.Data.DataColumn("m51m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm51m)
            Me.columnm52m = New Global.System.Data.DataColumn("m52m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm52m)
            Me.columnm53m = New Global.System.Data.DataColumn("m53m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm53m)
            Me.columnm54m = New Global.System.Data.DataColumn("m54m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm54m)
            Me.columnm55m = New Global.System.Data.DataColumn("m55m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm55m)
            Me.columnm56m = New Global.System.Data.DataColumn("m56m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm56m)
            Me.columnm57m = New Global.System.Data.DataColumn("m57m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm57m)
            Me.columnm58m = New Global.System.Data.DataColumn("m58m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm58m)
            Me.columnm59m = New Global.System.Data.DataColumn("m59m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm59m)
            Me.columnm60m = New Global.System.Data.DataColumn("m60m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm60m)
            Me.columnm61m = New Global.System.Data.DataColumn("m61m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm61m)
            Me.columnm62m = New Global.System.Data.DataColumn("m62m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm62m)
            Me.columnm63m = New Global.System.Data.DataColumn("m63m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm63m)
            Me.columnm64m = New Global.System.Data.DataColumn("m64m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm64m)
            Me.columnm65m = New Global.System.Data.DataColumn("m65m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm65m)
            Me.columnm66m = New Global.System.Data.DataColumn("m66m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm66m)
            Me.columnm67m = New Global.System.Data.DataColumn("m67m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm67m)
            Me.columnm68m = New Global.System.Data.DataColumn("m68m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm68m)
            Me.columnm69m = New Global.System.Data.DataColumn("m69m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm69m)
            Me.columnm70m = New Global.System.Data.DataColumn("m70m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm70m)
            Me.columnm71m = New Global.System.Data.DataColumn("m71m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm71m)
            Me.columnm72m = New Global.System.Data.DataColumn("m72m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm72m)
            Me.columnm73m = New Global.System.Data.DataColumn("m73m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm73m)
            Me.columnm74m = New Global.System.Data.DataColumn("m74m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm74m)
            Me.columnm75m = New Global.System.Data.DataColumn("m75m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm75m)
            Me.columnm76m = New Global.System.Data.DataColumn("m76m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm76m)
            Me.columnm77m = New Global.System.Data.DataColumn("m77m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm77m)
            Me.columnm78m = New Global.System.Data.DataColumn("m78m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm78m)
            Me.columnm79m = New Global.System.Data.DataColumn("m79m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm79m)
            Me.columnm80m = New Global.System.Data.DataColumn("m80m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm80m)
            Me.columnm81m = New Global.System.Data.DataColumn("m81m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm81m)
            Me.columnm82m = New Global.System.Data.DataColumn("m82m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm82m)
            Me.columnm83m = New Global.System.Data.DataColumn("m83m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm83m)
            Me.columnm84m = New Global.System.Data.DataColumn("m84m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm84m)
            Me.columnm85m = New Global.System.Data.DataColumn("m85m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm85m)
            Me.columnm86m = New Global.System.Data.DataColumn("m86m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm86m)
            Me.columnm87m = New Global.System.Data.DataColumn("m87m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm87m)
            Me.columnm88m = New Global.System.Data.DataColumn("m88m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm88m)
            Me.columnm89m = New Global.System.Data.DataColumn("m89m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm89m)
            Me.columnm90m = New Global.System.Data.DataColumn("m90m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm90m)
            Me.columnm91m = New Global.System.Data.DataColumn("m91m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm91m)
            Me.columnm92m = New Global.System.Data.DataColumn("m92m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm92m)
            Me.columnm93m = New Global.System.Data.DataColumn("m93m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm93m)
            Me.columnm94m = New Global.System.Data.DataColumn("m94m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm94m)
            Me.columnm95m = New Global.System.Data.DataColumn("m95m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm95m)
            Me.columnm96m = New Global.System.Data.DataColumn("m96m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm96m)
            Me.columnm97m = New Global.System.Data.DataColumn("m97m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm97m)
            Me.columnm98m = New Global.System.Data.DataColumn("m98m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm98m)
            Me.columnm99m = New Global.System.Data.DataColumn("m99m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm99m)
            Me.columnm100m = New Global.System.Data.DataColumn("m100m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm100m)
            Me.columnm101m = New Global.System.Data.DataColumn("m101m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm101m)
            Me.columnm102m = New Global.System.Data.DataColumn("m102m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm102m)
            Me.columnm103m = New Global.System.Data.DataColumn("m103m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm103m)
            Me.columnm104m = New Global.System.Data.DataColumn("m104m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm104m)
            Me.columnm105m = New Global.System.Data.DataColumn("m105m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm105m)
            Me.columnm106m = New Global.System.Data.DataColumn("m106m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm106m)
            Me.columnm107m = New Global.System.Data.DataColumn("m107m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm107m)
            Me.columnm108m = New Global.System.Data.DataColumn("m108m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm108m)
            Me.columnm109m = New Global.System.Data.DataColumn("m109m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm109m)
            Me.columnm110m = New Global.System.Data.DataColumn("m110m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm110m)
            Me.columnm111m = New Global.System.Data.DataColumn("m111m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm111m)
            Me.columnm112m = New Global.System.Data.DataColumn("m112m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm112m)
            Me.columnm113m = New Global.System.Data.DataColumn("m113m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm113m)
            Me.columnm114m = New Global.System.Data.DataColumn("m114m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm114m)
            Me.columnm115m = New Global.System.Data.DataColumn("m115m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm115m)
            Me.columnm116m = New Global.System.Data.DataColumn("m116m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm116m)
            Me.columnm117m = New Global.System.Data.DataColumn("m117m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm117m)
            Me.columnm118m = New Global.System.Data.DataColumn("m118m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm118m)
            Me.columnm119m = New Global.System.Data.DataColumn("m119m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm119m)
            Me.columnm120m = New Global.System.Data.DataColumn("m120m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm120m)
            Me.columnm121m = New Global.System.Data.DataColumn("m121m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm121m)
            Me.columnm122m = New Global.System.Data.DataColumn("m122m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm122m)
            Me.columnm123m = New Global.System.Data.DataColumn("m123m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm123m)
            Me.columnm124m = New Global.System.Data.DataColumn("m124m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm124m)
            Me.columnm125m = New Global.System.Data.DataColumn("m125m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm125m)
            Me.columnm126m = New Global.System.Data.DataColumn("m126m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm126m)
            Me.columnm127m = New Global.System.Data.DataColumn("m127m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm127m)
            Me.columnm128m = New Global.System.Data.DataColumn("m128m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm128m)
            Me.columnm129m = New Global.System.Data.DataColumn("m129m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm129m)
            Me.columnm130m = New Global.System.Data.DataColumn("m130m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm130m)
            Me.columnm131m = New Global.System.Data.DataColumn("m131m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm131m)
            Me.columnm132m = New Global.System.Data.DataColumn("m132m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm132m)
            Me.columnm133m = New Global.System.Data.DataColumn("m133m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm133m)
            Me.columnm134m = New Global.System.Data.DataColumn("m134m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm134m)
            Me.columnm135m = New Global.System.Data.DataColumn("m135m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm135m)
            Me.columnm136m = New Global.System.Data.DataColumn("m136m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm136m)
            Me.columnm137m = New Global.System.Data.DataColumn("m137m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm137m)
            Me.columnm138m = New Global.System.Data.DataColumn("m138m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm138m)
            Me.columnm139m = New Global.System.Data.DataColumn("m139m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm139m)
            Me.columnm140m = New Global.System.Data.DataColumn("m140m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm140m)
            Me.columnOgretmenKodu.MaxLength = 15
            Me.columnm1m.MaxLength = 1
            Me.columnm2m.MaxLength = 1
            Me.columnm3m.MaxLength = 1
            Me.columnm4m.MaxLength = 1
            Me.columnm5m.MaxLength = 1
            Me.columnm6m.MaxLength = 1
            Me.columnm7m.MaxLength = 1
            Me.columnm8m.MaxLength = 1
            Me.columnm9m.MaxLength = 1
            Me.columnm10m.MaxLength = 1
            Me.columnm11m.MaxLength = 1
            Me.columnm12m.MaxLength = 1
            Me.columnm13m.MaxLength = 1
            Me.columnm14m.MaxLength = 1
            Me.columnm15m.MaxLength = 1
            Me.columnm16m.MaxLength = 1
            Me.columnm17m.MaxLength = 1
            Me.columnm18m.MaxLength = 1
            Me.columnm19m.MaxLength = 1
            Me.columnm20m.MaxLength = 1
            Me.columnm21m.MaxLength = 1
            Me.columnm22m.MaxLength = 1
            Me.columnm23m.MaxLength = 1
            Me.columnm24m.MaxLength = 1
            Me.columnm25m.MaxLength = 1
            Me.columnm26m.MaxLength = 1
            Me.columnm27m.MaxLength = 1
            Me.columnm28m.MaxLength = 1
            Me.columnm29m.MaxLength = 1
            Me.columnm30m.MaxLength = 1
            Me.columnm31m.MaxLength = 1
            Me.columnm32m.MaxLength = 1
            Me.columnm33m.MaxLength = 1
            Me.columnm34m.MaxLength = 1
            Me.columnm35m.MaxLength = 1
            Me.columnm36m.MaxLength = 1
            Me.columnm37m.MaxLength = 1
            Me.columnm38m.MaxLength = 1
            Me.columnm39m.MaxLength = 1
            Me.columnm40m.MaxLength = 1
            Me.columnm41m.MaxLength = 1
            Me.columnm42m.MaxLength = 1
            Me.columnm43m.MaxLength = 1
            Me.columnm44m.MaxLength = 1
            Me.columnm45m.MaxLength = 1
            Me.columnm46m.MaxLength = 1
            Me.columnm47m.MaxLength = 1
            Me.columnm48m.MaxLength = 1
            Me.columnm49m.MaxLength = 1
            Me.columnm50m.MaxLength = 1
            Me.columnm51m.MaxLength = 1
            Me.columnm52m.MaxLength = 1
            Me.columnm53m.MaxLength = 1
            Me.columnm54m.MaxLength = 1
            Me.columnm55m.MaxLength = 1
            Me.columnm56m.MaxLength = 1
            Me.columnm57m.MaxLength = 1
            Me.columnm58m.MaxLength = 1
            Me.columnm59m.MaxLength = 1
            Me.columnm60m.MaxLength = 1
            Me.columnm61m.MaxLength = 1
            Me.columnm62m.MaxLength = 1
            Me.columnm63m.MaxLength = 1
            Me.columnm64m.MaxLength = 1
            Me.columnm65m.MaxLength = 1
            Me.columnm66m.MaxLength = 1
            Me.columnm67m.MaxLength = 1
            Me.columnm68m.MaxLength = 1
            Me.columnm69m.MaxLength = 1
            Me.columnm70m.MaxLength = 1
            Me.columnm71m.MaxLength = 1
            Me.columnm72m.MaxLength = 1
            Me.columnm73m.MaxLength = 1
            Me.columnm74m.MaxLength = 1
            Me.columnm75m.MaxLength = 1
            Me.columnm76m.MaxLength = 1
            Me.columnm77m.MaxLength = 1
            Me.columnm78m.MaxLength = 1
            Me.columnm79m.MaxLength = 1
            Me.columnm80m.MaxLength = 1
            Me.columnm81m.MaxLength = 1
            Me.columnm82m.MaxLength = 1
            Me.columnm83m.MaxLength = 1
            Me.columnm84m.MaxLength = 1
            Me.columnm85m.MaxLength = 1
            Me.columnm86m.MaxLength = 1
            Me.columnm87m.MaxLength = 1
            Me.columnm88m.MaxLength = 1
            Me.columnm89m.MaxLength = 1
            Me.columnm90m.MaxLength = 1
            Me.columnm91m.MaxLength = 1
            Me.columnm92m.MaxLength = 1
            Me.columnm93m.MaxLength = 1
            Me.columnm94m.MaxLength = 1
            Me.columnm95m.MaxLength = 1
            Me.columnm96m.MaxLength = 1
            Me.columnm97m.MaxLength = 1
            Me.columnm98m.MaxLength = 1
            Me.columnm99m.MaxLength = 1
            Me.columnm100m.MaxLength = 1
            Me.columnm101m.MaxLength = 1
            Me.columnm102m.MaxLength = 1
            Me.columnm103m.MaxLength = 1
            Me.columnm104m.MaxLength = 1
            Me.columnm105m.MaxLength = 1
            Me.columnm106m.MaxLength = 1
            Me.columnm107m.MaxLength = 1
            Me.columnm108m.MaxLength = 1
            Me.columnm109m.MaxLength = 1
            Me.columnm110m.MaxLength = 1
            Me.columnm111m.MaxLength = 1
            Me.columnm112m.MaxLength = 1
            Me.columnm113m.MaxLength = 1
            Me.columnm114m.MaxLength = 1
            Me.columnm115m.MaxLength = 1
            Me.columnm116m.MaxLength = 1
            Me.columnm117m.MaxLength = 1
            Me.columnm118m.MaxLength = 1
            Me.columnm119m.MaxLength = 1
            Me.columnm120m.MaxLength = 1
            Me.columnm121m.MaxLength = 1
            Me.columnm122m.MaxLength = 1
            Me.columnm123m.MaxLength = 1
            Me.columnm124m.MaxLength = 1
            Me.columnm125m.MaxLength = 1
            Me.columnm126m.MaxLength = 1
            Me.columnm127m.MaxLength = 1
            Me.columnm128m.MaxLength = 1
            Me.columnm129m.MaxLength = 1
            Me.columnm130m.MaxLength = 1
            Me.columnm131m.MaxLength = 1
            Me.columnm132m.MaxLength = 1
            Me.columnm133m.MaxLength = 1
            Me.columnm134m.MaxLength = 1
            Me.columnm135m.MaxLength = 1
            Me.columnm136m.MaxLength = 1
            Me.columnm137m.MaxLength = 1
            Me.columnm138m.MaxLength = 1
            Me.columnm139m.MaxLength = 1
            Me.columnm140m.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDersKapatmaRow() As DersKapatmaRow
            Return CType(Me.NewRow,DersKapatmaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DersKapatmaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DersKapatmaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DersKapatmaRowChangedEvent) Is Nothing) Then
                RaiseEvent DersKapatmaRowChanged(Me, New DersKapatmaRowChangeEvent(CType(e.Row,DersKapatmaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DersKapatmaRowChangingEvent) Is Nothing) Then
                RaiseEvent DersKapatmaRowChanging(Me, New DersKapatmaRowChangeEvent(CType(e.Row,DersKapatmaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DersKapatmaRowDeletedEvent) Is Nothing) Then
                RaiseEvent DersKapatmaRowDeleted(Me, New DersKapatmaRowChangeEvent(CType(e.Row,DersKapatmaRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
