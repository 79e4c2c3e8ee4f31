Partial Public Class Database3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DersKapatmaOgrDataTable
        Inherits Global.System.Data.TypedTableBase(Of DersKapatmaOgrRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n118nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn118n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n119nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn119n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n120nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn120n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n121nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn121n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n122nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn122n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n123nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn123n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n124nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn124n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n125nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn125n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n126nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn126n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n127nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn127n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n128nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn128n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n129nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn129n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n130nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn130n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n131nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn131n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n132nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn132n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n133nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn133n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n134nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn134n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n135nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn135n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n136nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn136n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n137nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn137n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n138nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn138n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n139nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn139n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property n140nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn140n
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DersKapatmaOgrRow
            Get
                Return CType(Me.Rows(index),DersKapatmaOgrRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DersKapatmaOgrRowChanging As DersKapatmaOgrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DersKapatmaOgrRowChanged As DersKapatmaOgrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DersKapatmaOgrRowDeleting As DersKapatmaOgrRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DersKapatmaOgrRowDeleted As DersKapatmaOgrRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDersKapatmaOgrRow(ByVal row As DersKapatmaOgrRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDersKapatmaOgrRow( _
                    ByVal OgrNomuz As String,  _
                    ByVal n1n As String,  _
                    ByVal n2n As String,  _
                    ByVal n3n As String,  _
                    ByVal n4n As String,  _
                    ByVal n5n As String,  _
                    ByVal n6n As String,  _
                    ByVal n7n As String,  _
                    ByVal n8n As String,  _
                    ByVal n9n As String,  _
                    ByVal n10n As String,  _
                    ByVal n11n As String,  _
                    ByVal n12n As String,  _
                    ByVal n13n As String,  _
                    ByVal n14n As String,  _
                    ByVal n15n As String,  _
                    ByVal n16n As String,  _
                    ByVal n17n As String,  _
                    ByVal n18n As String,  _
                    ByVal n19n As String,  _
                    ByVal n20n As String,  _
                    ByVal n21n As String,  _
                    ByVal n22n As String,  _
                    ByVal n23n As String,  _
                    ByVal n24n As String,  _
                    ByVal n25n As String,  _
                    ByVal n26n As String,  _
                    ByVal n27n As String,  _
                    ByVal n28n As String,  _
                    ByVal n29n As String,  _
                    ByVal n30n As String,  _
                    ByVal n31n As String,  _
                    ByVal n32n As String,  _
                    ByVal n33n As String,  _
                    ByVal n34n As String,  _
                    ByVal n35n As String,  _
                    ByVal n36n As String,  _
                    ByVal n37n As String,  _
                    ByVal n38n As String,  _
                    ByVal n39n As String,  _
                    ByVal n40n As String,  _
                    ByVal n41n As String,  _
                    ByVal n42n As String,  _
                    ByVal n43n As String,  _
                    ByVal n44n As String,  _
                    ByVal n45n As String,  _
                    ByVal n46n As String,  _
                    ByVal n47n As String,  _
                    ByVal n48n As String,  _
                    ByVal n49n As String,  _
                    ByVal n50n As String,  _
                    ByVal n51n As String,  _
                    ByVal n52n As String,  _
                    ByVal n53n As String,  _
                    ByVal n54n As String,  _
                    ByVal n55n As String,  _
                    ByVal n56n As String,  _
                    ByVal n57n As String,  _
                    ByVal n58n As String,  _
                    ByVal n59n As String,  _
                    ByVal n60n As String,  _
                    ByVal n61n As String,  _
                    ByVal n62n As String,  _
                    ByVal n63n As String,  _
                    ByVal n64n As String,  _
                    ByVal n65n As String,  _
                    ByVal n66n As String,  _
                    ByVal n67n As String,  _
                    ByVal n68n As String,  _
                    ByVal n69n As String,  _
                    ByVal n70n As String,  _
                    ByVal n71n As String,  _
                    ByVal n72n As String,  _
                    ByVal n73n As String,  _
                    ByVal n74n As String,  _
                    ByVal n75n As String,  _
                    ByVal n76n As String,  _
                    ByVal n77n As String,  _
                    ByVal n78n As String,  _
                    ByVal n79n As String,  _
                    ByVal n80n As String,  _
                    ByVal n81n As String,  _
                    ByVal n82n As String,  _
                    ByVal n83n As String,  _
                    ByVal n84n As String,  _
                    ByVal n85n As String,  _
                    ByVal n86n As String,  _
                    ByVal n87n As String,  _
                    ByVal n88n As String,  _
                    ByVal n89n As String,  _
                    ByVal n90n As String,  _
                    ByVal n91n As String,  _
                    ByVal n92n As String,  _
                    ByVal n93n As String,  _
                    ByVal n94n As String,  _
                    ByVal n95n As String,  _
                    ByVal n96n As String,  _
                    ByVal n97n As String,  _
                    ByVal n98n As String,  _
                    ByVal n99n As String,  _
                    ByVal n100n As String,  _
                    ByVal n101n As String,  _
                    ByVal n102n As String,  _
                    ByVal n103n As String,  _
                    ByVal n104n As String,  _
                    ByVal n105n As String,  _
                    ByVal n106n As String,  _
                    ByVal n107n As String,  _
                    ByVal n108n As String,  _
                    ByVal n109n As String,  _
                    ByVal n110n As String,  _
                    ByVal n111n As String,  _
                    ByVal n112n As String,  _
                    ByVal n113n As String,  _
                    ByVal n114n As String,  _
                    ByVal n115n As String,  _
                    ByVal n116n As String,  _
                    ByVal n117n As String,  _
                    ByVal n118n As String,  _
                    ByVal n119n As String,  _
                    ByVal n120n As String,  _
                    ByVal n121n As String,  _
                    ByVal n122n As String,  _
                    ByVal n123n As String,  _
                    ByVal n124n As String,  _
                    ByVal n125n As String,  _
                    ByVal n126n As String,  _
                    ByVal n127n As String,  _
                    ByVal n128n As String,  _
                    ByVal n129n As String,  _
                    ByVal n130n As String,  _
                    ByVal n131n As String,  _
                    ByVal n132n As String,  _
                    ByVal n133n As String,  _
                    ByVal n134n As String,  _
                    ByVal n135n As String,  _
                    ByVal n136n As String,  _
                    ByVal n137n As String,  _
                    ByVal n138n As String,  _
                    ByVal n139n As String,  _
                    ByVal n140n As String) As DersKapatmaOgrRow
            Dim rowDersKapatmaOgrRow As DersKapatmaOgrRow = CType(Me.NewRow,DersKapatmaOgrRow)
            Dim columnValuesArray() As Object = New Object() {OgrNomuz, n1n, n2n, n3n, n4n, n5n, n6n, n7n, n8n, n9n, n10n, n11n, n12n, n13n, n14n, n15n, n16n, n17n, n18n, n19n, n20n, n21n, n22n, n23n, n24n, n25n, n26n, n27n, n28n, n29n, n30n, n31n, n32n, n33n, n34n, n35n, n36n, n37n, n38n, n39n, n40n, n41n, n42n, n43n, n44n, n45n, n46n, n47n, n48n, n49n, n50n, n51n, n52n, n53n, n54n, n55n, n56n, n57n, n58n, n59n, n60n, n61n, n62n, n63n, n64n, n65n, n66n, n67n, n68n, n69n, n70n, n71n, n72n, n73n, n74n, n75n, n76n, n77n, n78n, n79n, n80n, n81n, n82n, n83n, n84n, n85n, n86n, n87n, n88n, n89n, n90n, n91n, n92n, n93n, n94n, n95n, n96n, n97n, n98n, n99n, n100n, n101n, n102n, n103n, n104n, n105n, n106n, n107n, n108n, n109n, n110n, n111n, n112n, n113n, n114n, n115n, n116n, n117n, n118n, n119n, n120n, n121n, n122n, n123n, n124n, n125n, n126n, n127n, n128n, n129n, n130n, n131n, n132n, n133n, n134n, n135n, n136n, n137n, n138n, n139n, n140n}
            rowDersKapatmaOgrRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDersKapatmaOgrRow)
            Return rowDersKapatmaOgrRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DersKapatmaOgrDataTable = CType(MyBase.Clone,DersKapatmaOgrDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DersKapatmaOgrDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOgrNomuz = MyBase.Columns("OgrNomuz")
            Me.columnn1n = MyBase.Columns("n1n")
            Me.columnn2n = MyBase.Columns("n2n")
            Me.columnn3n = MyBase.Columns("n3n")
            Me.columnn4n = MyBase.Columns("n4n")
            Me.columnn5n = MyBase.Columns("n5n")
            Me.columnn6n = MyBase.Columns("n6n")
            Me.columnn7n = MyBase.Columns("n7n")
            Me.columnn8n = MyBase.Columns("n8n")
            Me.columnn9n = MyBase.Columns("n9n")
            Me.columnn10n = MyBase.Columns("n10n")
            Me.columnn11n = MyBase.Columns("n11n")
            Me.columnn12n = MyBase.Columns("n12n")
            Me.columnn13n = MyBase.Columns("n13n")
            Me.columnn14n = MyBase.Columns("n14n")
            Me.columnn15n = MyBase.Columns("n15n")
            Me.columnn16n = MyBase.Columns("n16n")
            Me.columnn17n = MyBase.Columns("n17n")
            Me.columnn18n = MyBase.Columns("n18n")
            Me.columnn19n = MyBase.Columns("n19n")
            Me.columnn20n = MyBase.Columns("n20n")
            Me.columnn21n = MyBase.Columns("n21n")
            Me.columnn22n = MyBase.Columns("n22n")
            Me.columnn23n = MyBase.Columns("n23n")
            Me.columnn24n = MyBase.Columns("n24n")
            Me.columnn25n = MyBase.Columns("n25n")
            Me.columnn26n = MyBase.Columns("n26n")
            Me.columnn27n = MyBase.Columns("n27n")
            Me.columnn28n = MyBase.Columns("n28n")
            Me.columnn29n = MyBase.Columns("n29n")
            Me.columnn30n = MyBase.Columns("n30n")
            Me.columnn31n = MyBase.Columns("n31n")
            Me.columnn32n = MyBase.Columns("n32n")
            Me.columnn33n = MyBase.Columns("n33n")
            Me.columnn34n = MyBase.Columns("n34n")
            Me.columnn35n = MyBase.Columns("n35n")
            Me.columnn36n = MyBase.Columns("n36n")
            Me.columnn37n = MyBase.Columns("n37n")
            Me.columnn38n = MyBase.Columns("n38n")
            Me.columnn39n = MyBase.Columns("n39n")
            Me.columnn40n = MyBase.Columns("n40n")
            Me.columnn41n = MyBase.Columns("n41n")
            Me.columnn42n = MyBase.Columns("n42n")
            Me.columnn43n = MyBase.Columns("n43n")
            Me.columnn44n = MyBase.Columns("n44n")
            Me.columnn45n = MyBase.Columns("n45n")
            Me.columnn46n = MyBase.Columns("n46n")
            Me.columnn47n = MyBase.Columns("n47n")
            Me.columnn48n = MyBase.Columns("n48n")
            Me.columnn49n = MyBase.Columns("n49n")
            Me.columnn50n = MyBase.Columns("n50n")
            Me.columnn51n = MyBase.Columns("n51n")
            Me.columnn52n = MyBase.Columns("n52n")
            Me.columnn53n = MyBase.Columns("n53n")
            Me.columnn54n = MyBase.Columns("n54n")
            Me.columnn55n = MyBase.Columns("n55n")
            Me.columnn56n = MyBase.Columns("n56n")
            Me.columnn57n = MyBase.Columns("n57n")
            Me.columnn58n = MyBase.Columns("n58n")
            Me.columnn59n = MyBase.Columns("n59n")
            Me.columnn60n = MyBase.Columns("n60n")
            Me.columnn61n = MyBase.Columns("n61n")
            Me.columnn62n = MyBase.Columns("n62n")
            Me.columnn63n = MyBase.Columns("n63n")
            Me.columnn64n = MyBase.Columns("n64n")
            Me.columnn65n = MyBase.Columns("n65n")
            Me.columnn66n = MyBase.Columns("n66n")
            Me.columnn67n = MyBase.Columns("n67n")
            Me.columnn68n = MyBase.Columns("n68n")
            Me.columnn69n = MyBase.Columns("n69n")
            Me.columnn70n = MyBase.Columns("n70n")
            Me.columnn71n = MyBase.Columns("n71n")
            Me.columnn72n = MyBase.Columns("n72n")
            Me.columnn73n = MyBase.Columns("n73n")
            Me.columnn74n = MyBase.Columns("n74n")
            Me.columnn75n = MyBase.Columns("n75n")
            Me.columnn76n = MyBase.Columns("n76n")
            Me.columnn77n = MyBase.Columns("n77n")
            Me.columnn78n = MyBase.Columns("n78n")
            Me.columnn79n = MyBase.Columns("n79n")
            Me.columnn80n = MyBase.Columns("n80n")
            Me.columnn81n = MyBase.Columns("n81n")
            Me.columnn82n = MyBase.Columns("n82n")
            Me.columnn83n = MyBase.Columns("n83n")
            Me.columnn84n = MyBase.Columns("n84n")
            Me.columnn85n = MyBase.Columns("n85n")
            Me.columnn86n = MyBase.Columns("n86n")
            Me.columnn87n = MyBase.Columns("n87n")
            Me.columnn88n = MyBase.Columns("n88n")
            Me.columnn89n = MyBase.Columns("n89n")
            Me.columnn90n = MyBase.Columns("n90n")
            Me.columnn91n = MyBase.Columns("n91n")
            Me.columnn92n = MyBase.Columns("n92n")
            Me.columnn93n = MyBase.Columns("n93n")
            Me.columnn94n = MyBase.Columns("n94n")
            Me.columnn95n = MyBase.Columns("n95n")
            Me.columnn96n = MyBase.Columns("n96n")
            Me.columnn97n = MyBase.Columns("n97n")
            Me.columnn98n = MyBase.Columns("n98n")
            Me.columnn99n = MyBase.Columns("n99n")
            Me.columnn100n = MyBase.Columns("n100n")
            Me.columnn101n = MyBase.Columns("n101n")
            Me.columnn102n = MyBase.Columns("n102n")
            Me.columnn103n = MyBase.Columns("n103n")
            Me.columnn104n = MyBase.Columns("n104n")
            Me.columnn105n = MyBase.Columns("n105n")
            Me.columnn106n = MyBase.Columns("n106n")
            Me.columnn107n = MyBase.Columns("n107n")
            Me.columnn108n = MyBase.Columns("n108n")
            Me.columnn109n = MyBase.Columns("n109n")
            Me.columnn110n = MyBase.Columns("n110n")
            Me.columnn111n = MyBase.Columns("n111n")
            Me.columnn112n = MyBase.Columns("n112n")
            Me.columnn113n = MyBase.Columns("n113n")
            Me.columnn114n = MyBase.Columns("n114n")
            Me.columnn115n = MyBase.Columns("n115n")
            Me.columnn116n = MyBase.Columns("n116n")
            Me.columnn117n = MyBase.Columns("n117n")
            Me.columnn118n = MyBase.Columns("n118n")
            Me.columnn119n = MyBase.Columns("n119n")
            Me.columnn120n = MyBase.Columns("n120n")
            Me.columnn121n = MyBase.Columns("n121n")
            Me.columnn122n = MyBase.Columns("n122n")
            Me.columnn123n = MyBase.Columns("n123n")
            Me.columnn124n = MyBase.Columns("n124n")
            Me.columnn125n = MyBase.Columns("n125n")
            Me.columnn126n = MyBase.Columns("n126n")
            Me.columnn127n = MyBase.Columns("n127n")
            Me.columnn128n = MyBase.Columns("n128n")
            Me.columnn129n = MyBase.Columns("n129n")
            Me.columnn130n = MyBase.Columns("n130n")
            Me.columnn131n = MyBase.Columns("n131n")
            Me.columnn132n = MyBase.Columns("n132n")
            Me.columnn133n = MyBase.Columns("n133n")
            Me.columnn134n = MyBase.Columns("n134n")
            Me.columnn135n = MyBase.Columns("n135n")
            Me.columnn136n = MyBase.Columns("n136n")
            Me.columnn137n = MyBase.Columns("n137n")
            Me.columnn138n = MyBase.Columns("n138n")
            Me.columnn139n = MyBase.Columns("n139n")
            Me.columnn140n = MyBase.Columns("n140n")
        End Sub
        
    End Class
    
End Class
