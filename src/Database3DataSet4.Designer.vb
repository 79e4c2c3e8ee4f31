Option Strict Off
Option Explicit On

Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DersKapatmaOgrDataTable
        Inherits Global.System.Data.TypedTableBase(Of DersKapatmaOgrRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOgrNomuz = New Global.System.Data.DataColumn("OgrNomuz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrNomuz)
            Me.columnn1n = New Global.System.Data.DataColumn("n1n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn1n)
            Me.columnn2n = New Global.System.Data.DataColumn("n2n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn2n)
            Me.columnn3n = New Global.System.Data.DataColumn("n3n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn3n)
            Me.columnn4n = New Global.System.Data.DataColumn("n4n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn4n)
            Me.columnn5n = New Global.System.Data.DataColumn("n5n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn5n)
            Me.columnn6n = New Global.System.Data.DataColumn("n6n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn6n)
            Me.columnn7n = New Global.System.Data.DataColumn("n7n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn7n)
            Me.columnn8n = New Global.System.Data.DataColumn("n8n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn8n)
            Me.columnn9n = New Global.System.Data.DataColumn("n9n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn9n)
            Me.columnn10n = New Global.System.Data.DataColumn("n10n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn10n)
            Me.columnn11n = New Global.System.Data.DataColumn("n11n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn11n)
            Me.columnn12n = New Global.System.Data.DataColumn("n12n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn12n)
            Me.columnn13n = New Global.System.Data.DataColumn("n13n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn13n)
            Me.columnn14n = New Global.System.Data.DataColumn("n14n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn14n)
            Me.columnn15n = New Global.System.Data.DataColumn("n15n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn15n)
            Me.columnn16n = New Global.System.Data.DataColumn("n16n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn16n)
            Me.columnn17n = New Global.System.Data.DataColumn("n17n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn17n)
            Me.columnn18n = New Global.System.Data.DataColumn("n18n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn18n)
            Me.columnn19n = New Global.System.Data.DataColumn("n19n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn19n)
            Me.columnn20n = New Global.System.Data.DataColumn("n20n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn20n)
            Me.columnn21n = New Global.System.Data.DataColumn("n21n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn21n)
            Me.columnn22n = New Global.System.Data.DataColumn("n22n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn22n)
            Me.columnn23n = New Global.System.Data.DataColumn("n23n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn23n)
            Me.columnn24n = New Global.System.Data.DataColumn("n24n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn24n)
            Me.columnn25n = New Global.System.Data.DataColumn("n25n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn25n)
            Me.columnn26n = New Global.System.Data.DataColumn("n26n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn26n)
            Me.columnn27n = New Global.System.Data.DataColumn("n27n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn27n)
            Me.columnn28n = New Global.System.Data.DataColumn("n28n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn28n)
            Me.columnn29n = New Global.System.Data.DataColumn("n29n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn29n)
            Me.columnn30n = New Global.System.Data.DataColumn("n30n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn30n)
            Me.columnn31n = New Global.System.Data.DataColumn("n31n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn31n)
            Me.columnn32n = New Global.System.Data.DataColumn("n32n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn32n)
            Me.columnn33n = New Global.System.Data.DataColumn("n33n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn33n)
            Me.columnn34n = New Global.System.Data.DataColumn("n34n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn34n)
            Me.columnn35n = New Global.System.Data.DataColumn("n35n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn35n)
            Me.columnn36n = New Global.System.Data.DataColumn("n36n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn36n)
            Me.columnn37n = New Global.System.Data.DataColumn("n37n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn37n)
            Me.columnn38n = New Global.System.Data.DataColumn("n38n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn38n)
            Me.columnn39n = New Global.System.Data.DataColumn("n39n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn39n)
            Me.columnn40n = New Global.System.Data.DataColumn("n40n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn40n)
            Me.columnn41n = New Global.System.Data.DataColumn("n41n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn41n)
            Me.columnn42n = New Global.System.Data.DataColumn("n42n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn42n)
            Me.columnn43n = New Global.System.Data.DataColumn("n43n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn43n)
            Me.columnn44n = New Global.System.Data.DataColumn("n44n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn44n)
            Me.columnn45n = New Global.System.Data.DataColumn("n45n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn45n)
            Me.columnn46n = New Global.System.Data.DataColumn("n46n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn46n)
            Me.columnn47n = New Global.System.Data.DataColumn("n47n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn47n)
            Me.columnn48n = New Global.System.Data.DataColumn("n48n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn48n)
            Me.columnn49n = New Global.System.Data.DataColumn("n49n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn49n)
            Me.columnn50n = New Global.System.Data.DataColumn("n50n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn50n)
            Me.columnn51n = New Global.System.Data.DataColumn("n51n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn51n)
            Me.columnn52n = New Global.System.Data.DataColumn("n52n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn52n)
            Me.columnn53n = New Global.System.Data.DataColumn("n53n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn53n)
            Me.columnn54n = New Global.System.Data.DataColumn("n54n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn54n)
            Me.columnn55n = New Global.System.Data.DataColumn("n55n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn55n)
            Me.columnn56n = New Global.System.Data.DataColumn("n56n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn56n)
            Me.columnn57n = New Global.System.Data.DataColumn("n57n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn57n)
            Me.columnn58n = New Global.System.Data.DataColumn("n58n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn58n)
            Me.columnn59n = New Global.System.Data.DataColumn("n59n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn59n)
            Me.columnn60n = New Global.System.Data.DataColumn("n60n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn60n)
            Me.columnn61n = New Global.System.Data.DataColumn("n61n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn61n)
            Me.columnn62n = New Global.System.Data.DataColumn("n62n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn62n)
            Me.columnn63n = New Global.System.Data.DataColumn("n63n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn63n)
            Me.columnn64n = New Global.System.Data.DataColumn("n64n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn64n)
            Me.columnn65n = New Global.System.Data.DataColumn("n65n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn65n)
            Me.columnn66n = New Global.System.Data.DataColumn("n66n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn66n)
            Me.columnn67n = New Global.System.Data.DataColumn("n67n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn67n)
            Me.columnn68n = New Global.System.Data.DataColumn("n68n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn68n)
            Me.columnn69n = New Global.System.Data.DataColumn("n69n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn69n)
            Me.columnn70n = New Global.System.Data.DataColumn("n70n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn70n)
            Me.columnn71n = New Global.System.Data.DataColumn("n71n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn71n)
            Me.columnn72n = New Global.System.Data.DataColumn("n72n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn72n)
            Me.columnn73n = New Global.System.Data.DataColumn("n73n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn73n)
            Me.columnn74n = New Global.System.Data.DataColumn("n74n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn74n)
            Me.columnn75n = New Global.System.Data.DataColumn("n75n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn75n)
            Me.columnn76n = New Global.System.Data.DataColumn("n76n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn76n)
            Me.columnn77n = New Global.System.Data.DataColumn("n77n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn77n)
            Me.columnn78n = New Global.System.Data.DataColumn("n78n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn78n)
            Me.columnn79n = New Global.System.Data.DataColumn("n79n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn79n)
            Me.columnn80n = New Global.System.Data.DataColumn("n80n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn80n)
            Me.columnn81n = New Global.System.Data.DataColumn("n81n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn81n)
            Me.columnn82n = New Global.System.Data.DataColumn("n82n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn82n)
            Me.columnn83n = New Global.System.Data.DataColumn("n83n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn83n)
            Me.columnn84n = New Global.System.Data.DataColumn("n84n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn84n)
            Me.columnn85n = New Global.System.Data.DataColumn("n85n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn85n)
            Me.columnn86n = New Global.System.Data.DataColumn("n86n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn86n)
            Me.columnn87n = New Global.System.Data.DataColumn("n87n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn87n)
            Me.columnn88n = New Global.System.Data.DataColumn("n88n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn88n)
            Me.columnn89n = New Global.System.Data.DataColumn("n89n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn89n)
            Me.columnn90n = New Global.System.Data.DataColumn("n90n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn90n)
            Me.columnn91n = New Global.System.Data.DataColumn("n91n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn91n)
            Me.columnn92n = New Global.System.Data.DataColumn("n92n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn92n)
            Me.columnn93n = New Global.System.Data.DataColumn("n93n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn93n)
            Me.columnn94n = New Global.System.Data.DataColumn("n94n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn94n)
            Me.columnn95n = New Global.System.Data.DataColumn("n95n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn95n)
            Me.columnn96n = New Global.System.Data.DataColumn("n96n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn96n)
            Me.columnn97n = New Global.System.Data.DataColumn("n97n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn97n)
            Me.columnn98n = New Global.System.Data.DataColumn("n98n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn98n)
            Me.columnn99n = New Global.System.Data.DataColumn("n99n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn99n)
            Me.columnn100n = New Global.System.Data.DataColumn("n100n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn100n)
            Me.columnn101n = New Global.System.Data.DataColumn("n101n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn101n)
            Me.columnn102n = New Global.System.Data.DataColumn("n102n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn102n)
            Me.columnn103n = New Global.System.Data.DataColumn("n103n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn103n)
            Me.columnn104n = New Global.System.Data.DataColumn("n104n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn104n)
            Me.columnn105n = New Global.System.Data.DataColumn("n105n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn105n)
            Me.columnn106n = New Global.System.Data.DataColumn("n106n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn106n)
            Me.columnn107n = New Global.System.Data.DataColumn("n107n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn107n)
            Me.columnn108n = New Global.System.Data.DataColumn("n108n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn108n)
            Me.columnn109n = New Global.System.Data.DataColumn("n109n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn109n)
            Me.columnn110n = New Global.System.Data.DataColumn("n110n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn110n)
            Me.columnn111n = New Global.System.Data.DataColumn("n111n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn111n)
            Me.columnn112n = New Global.System.Data.DataColumn("n112n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn112n)
            Me.columnn113n = New Global.System.Data.DataColumn("n113n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn113n)
            Me.columnn114n = New Global.System.Data.DataColumn("n114n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn114n)
            Me.columnn115n = New Global.System.Data.DataColumn("n115n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn115n)
            Me.columnn116n = New Global.System.Data.DataColumn("n116n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn116n)
            Me.columnn117n = New Global.System.Data.DataColumn("n117n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn117n)
            Me.columnn118n = New Global.System.Data.DataColumn("n118n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn118n)
            Me.columnn119n = New Global.System.Data.DataColumn("n119n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn119n)
            Me.columnn120n = New Global.System.Data.DataColumn("n120n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn120n)
            Me.columnn121n = New Global.System.Data.DataColumn("n121n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn121n)
            Me.columnn122n = New Global.System.Data.DataColumn("n122n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn122n)
            Me.columnn123n = New Global.System.Data.DataColumn("n123n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn123n)
            Me.columnn124n = New Global.System.Data.DataColumn("n124n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn124n)
            Me.columnn125n = New Global.System.Data.DataColumn("n125n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn125n)
            Me.columnn126n = New Global.System.Data.DataColumn("n126n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn126n)
            Me.columnn127n = New Global.System.Data.DataColumn("n127n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn127n)
            Me.columnn128n = New Global.System.Data.DataColumn("n128n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn128n)
            Me.columnn129n = New Global.System.Data.DataColumn("n129n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn129n)
            Me.columnn130n = New Global.System.Data.DataColumn("n130n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn130n)
            Me.columnn131n = New Global.System.Data.DataColumn("n131n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn131n)
            Me.columnn132n = New Global.System.Data.DataColumn("n132n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn132n)
            Me.columnn133n = New Global.System.Data.DataColumn("n133n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn133n)
            Me.columnn134n = New Global.System.Data.DataColumn("n134n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn134n)
            Me.columnn135n = New Global.System.Data.DataColumn("n135n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn135n)
            Me.columnn136n = New Global.System.Data.DataColumn("n136n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn136n)
            Me.columnn137n = New Global.System.Data.DataColumn("n137n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn137n)
            Me.columnn138n = New Global.System.Data.DataColumn("n138n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn138n)
            Me.columnn139n = New Global.System.Data.DataColumn("n139n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn139n)
            Me.columnn140n = New Global.System.Data.DataColumn("n140n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn140n)
            Me.columnOgrNomuz.MaxLength = 15
            Me.columnn1n.MaxLength = 1
            Me.columnn2n.MaxLength = 1
            Me.columnn3n.MaxLength = 1
            Me.columnn4n.MaxLength = 1
            Me.columnn5n.MaxLength = 1
            Me.columnn6n.MaxLength = 1
            Me.columnn7n.MaxLength = 1
            Me.columnn8n.MaxLength = 1
            Me.columnn9n.MaxLength = 1
            Me.columnn10n.MaxLength = 1
            Me.columnn11n.MaxLength = 1
            Me.columnn12n.MaxLength = 1
            Me.columnn13n.MaxLength = 1
            Me.columnn14n.MaxLength = 1
            Me.columnn15n.MaxLength = 1
            Me.columnn16n.MaxLength = 1
            Me.columnn17n.MaxLength = 1
            Me.columnn18n.MaxLength = 1
            Me.columnn19n.MaxLength = 1
            Me.columnn20n.MaxLength = 1
            Me.columnn21n.MaxLength = 1
            Me.columnn22n.MaxLength = 1
            Me.columnn23n.MaxLength = 1
            Me.columnn24n.MaxLength = 1
            Me.columnn25n.MaxLength = 1
            Me.columnn26n.MaxLength = 1
            Me.columnn27n.MaxLength = 1
            Me.columnn28n.MaxLength = 1
            Me.columnn29n.MaxLength = 1
            Me.columnn30n.MaxLength = 1
            Me.columnn31n.MaxLength = 1
            Me.columnn32n.MaxLength = 1
            Me.columnn33n.MaxLength = 1
            Me.columnn34n.MaxLength = 1
            Me.columnn35n.MaxLength = 1
            Me.columnn36n.MaxLength = 1
            Me.columnn37n.MaxLength = 1
            Me.columnn38n.MaxLength = 1
            Me.columnn39n.MaxLength = 1
            Me.columnn40n.MaxLength = 1
            Me.columnn41n.MaxLength = 1
            Me.columnn42n.MaxLength = 1
            Me.columnn43n.MaxLength = 1
            Me.columnn44n.MaxLength = 1
            Me.columnn45n.MaxLength = 1
            Me.columnn46n.MaxLength = 1
            Me.columnn47n.MaxLength = 1
            Me.columnn48n.MaxLength = 1
            Me.columnn49n.MaxLength = 1
            Me.columnn50n.MaxLength = 1
            Me.columnn51n.MaxLength = 1
            Me.columnn52n.MaxLength = 1
            Me.columnn53n.MaxLength = 1
            Me.columnn54n.MaxLength = 1
            Me.columnn55n.MaxLength = 1
            Me.columnn56n.MaxLength = 1
            Me.columnn57n.MaxLength = 1
            Me.columnn58n.MaxLength = 1
            Me.columnn59n.MaxLength = 1
            Me.columnn60n.MaxLength = 1
            Me.columnn61n.MaxLength = 1
            Me.columnn62n.MaxLength = 1
            Me.columnn63n.MaxLength = 1
            Me.columnn64n.MaxLength = 1
            Me.columnn65n.MaxLength = 1
            Me.columnn66n.MaxLength = 1
            Me.columnn67n.MaxLength = 1
            Me.columnn68n.MaxLength = 1
            Me.columnn69n.MaxLength = 1
            Me.columnn70n.MaxLength = 1
            Me.columnn71n.MaxLength = 1
            Me.columnn72n.MaxLength = 1
            Me.columnn73n.MaxLength = 1
            Me.columnn74n.MaxLength = 1
            Me.columnn75n.MaxLength = 1
            Me.columnn76n.MaxLength = 1
            Me.columnn77n.MaxLength = 1
            Me.columnn78n.MaxLength = 1
            Me.columnn79n.MaxLength = 1
            Me.columnn80n.MaxLength = 1
            Me.columnn81n.MaxLength = 1
            Me.columnn82n.MaxLength = 1
            Me.columnn83n.MaxLength = 1
            Me.columnn84n.MaxLength = 1
            Me.columnn85n.MaxLength = 1
            Me.columnn86n.MaxLength = 1
            Me.columnn87n.MaxLength = 1
            Me.columnn88n.MaxLength = 1
            Me.columnn89n.MaxLength = 1
            Me.columnn90n.MaxLength = 1
            Me.columnn91n.MaxLength = 1
            Me.columnn92n.MaxLength = 1
            Me.columnn93n.MaxLength = 1
            Me.columnn94n.MaxLength = 1
            Me.columnn95n.MaxLength = 1
            Me.columnn96n.MaxLength = 1
            Me.columnn97n.MaxLength = 1
            Me.columnn98n.MaxLength = 1
            Me.columnn99n.MaxLength = 1
            Me.columnn100n.MaxLength = 1
            Me.columnn101n.MaxLength = 1
            Me.columnn102n.MaxLength = 1
            Me.columnn103n.MaxLength = 1
            Me.columnn104n.MaxLength = 1
            Me.columnn105n.MaxLength = 1
            Me.columnn106n.MaxLength = 1
            Me.columnn107n.MaxLength = 1
            Me.columnn108n.MaxLength = 1
            Me.columnn109n.MaxLength = 1
            Me.columnn110n.MaxLength = 1
            Me.columnn111n.MaxLength = 1
            Me.columnn112n.MaxLength = 1
            Me.columnn113n.MaxLength = 1
            Me.columnn114n.MaxLength = 1
            Me.columnn115n.MaxLength = 1
            Me.columnn116n.MaxLength = 1
            Me.columnn117n.MaxLength = 1
            Me.columnn118n.MaxLength = 1
            Me.columnn119n.MaxLength = 1
            Me.columnn120n.MaxLength = 1
            Me.columnn121n.MaxLength = 1
            Me.columnn122n.MaxLength = 1
            Me.columnn123n.MaxLength = 1
            Me.columnn124n.MaxLength = 1
            Me.columnn125n.MaxLength = 1
            Me.columnn126n.MaxLength = 1
            Me.columnn127n.MaxLength = 1
            Me.columnn128n.MaxLength = 1
            Me.columnn129n.MaxLength = 1
            Me.columnn130n.MaxLength = 1
            Me.columnn131n.MaxLength = 1
            Me.columnn132n.MaxLength = 1
            Me.columnn133n.MaxLength = 1
            Me.columnn134n.MaxLength = 1
            Me.columnn135n.MaxLength = 1
            Me.columnn136n.MaxLength = 1
            Me.columnn137n.MaxLength = 1
            Me.columnn138n.MaxLength = 1
            Me.columnn139n.MaxLength = 1
            Me.columnn140n.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDersKapatmaOgrRow() As DersKapatmaOgrRow
            Return CType(Me.NewRow,DersKapatmaOgrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DersKapatmaOgrRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DersKapatmaOgrRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DersKapatmaOgrRowChanged(Me, New DersKapatmaOgrRowChangeEvent(CType(e.Row,DersKapatmaOgrRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DersKapatmaOgrRowChanging(Me, New DersKapatmaOgrRowChangeEvent(CType(e.Row,DersKapatmaOgrRow), e.Action))
        End Sub
        
    End Class
    
End Class
