Option Strict Off
Option Explicit On

Namespace Database3DataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _danismanRaporTableAdapter As DanismanRaporTableAdapter
        
        Private _dersKapatmaTableAdapter As DersKapatmaTableAdapter
        
        Private _dersKapatmaOgrTableAdapter As DersKapatmaOgrTableAdapter
        
        Private _derslerTableAdapter As DerslerTableAdapter
        
        Private _digerGelirlerTableAdapter As DigerGelirlerTableAdapter
        
        Private _digerGiderlerTableAdapter As DigerGiderlerTableAdapter
        
        Private _eOzelTableAdapter As EOzelTableAdapter
        
        Private _grupAtamaTableAdapter As GrupAtamaTableAdapter
        
        Private _grupBirebirGeciciDersTableAdapter As GrupBirebirGeciciDersTableAdapter
        
        Private _grupDersTableAdapter As GrupDersTableAdapter
        
        Private _grupDersOgrenciTableAdapter As GrupDersOgrenciTableAdapter
        
        Private _grupDersOgretmenTableAdapter As GrupDersOgretmenTableAdapter
        
        Private _grupGeciciTableAdapter As GrupGeciciTableAdapter
        
        Private _gruplarTableAdapter As GruplarTableAdapter
        
        Private _islemGecmisiOgrenciTableAdapter As IslemGecmisiOgrenciTableAdapter
        
        Private _islemGecmisiOgretmenTableAdapter As IslemGecmisiOgretmenTableAdapter
        
        Private _muhDersOgrenciTableAdapter As MuhDersOgrenciTableAdapter
        
        Private _muhDersOgretmenTableAdapter As MuhDersOgretmenTableAdapter
        
        Private _muhMakbuzTakipTableAdapter As MuhMakbuzTakipTableAdapter
        
        Private _muhOgrenciDetayTableAdapter As MuhOgrenciDetayTableAdapter
        
        Private _muhOgrenciOdemeTableAdapter As MuhOgrenciOdemeTableAdapter
        
        Private _muhOgretmenOdemeTableAdapter As MuhOgretmenOdemeTableAdapter
        
        Private _muhOgretmenUcretleriTableAdapter As MuhOgretmenUcretleriTableAdapter
        
        Private _notlarTableAdapter As NotlarTableAdapter
        
        Private _ogrencilerTableAdapter As OgrencilerTableAdapter
        
        Private _ogretmenTelTableAdapter As OgretmenTelTableAdapter
        
        Private _ogretmenlerTableAdapter As OgretmenlerTableAdapter
        
        Private _saatlerTableAdapter As SaatlerTableAdapter
        
        Private _taksitKalanBorclarTableAdapter As TaksitKalanBorclarTableAdapter
        
        Private _taksitOdemeleriTableAdapter As TaksitOdemeleriTableAdapter
        
        Private _taksitPlanlariTableAdapter As TaksitPlanlariTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DanismanRaporTableAdapter() As DanismanRaporTableAdapter
            Get
                Return Me._danismanRaporTableAdapter
            End Get
            Set
                Me._danismanRaporTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DersKapatmaTableAdapter() As DersKapatmaTableAdapter
            Get
                Return Me._dersKapatmaTableAdapter
            End Get
            Set
                Me._dersKapatmaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DersKapatmaOgrTableAdapter() As DersKapatmaOgrTableAdapter
            Get
                Return Me._dersKapatmaOgrTableAdapter
            End Get
            Set
                Me._dersKapatmaOgrTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DerslerTableAdapter() As DerslerTableAdapter
            Get
                Return Me._derslerTableAdapter
            End Get
            Set
                Me._derslerTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DigerGelirlerTableAdapter() As DigerGelirlerTableAdapter
            Get
                Return Me._digerGelirlerTableAdapter
            End Get
            Set
                Me._digerGelirlerTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DigerGiderlerTableAdapter() As DigerGiderlerTableAdapter
            Get
                Return Me._digerGiderlerTableAdapter
            End Get
            Set
                Me._digerGiderlerTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property EOzelTableAdapter() As EOzelTableAdapter
            Get
                Return Me._eOzelTableAdapter
            End Get
            Set
                Me._eOzelTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property GrupAtamaTableAdapter() As GrupAtamaTableAdapter
            Get
                Return Me._grupAtamaTableAdapter
            End Get
            Set
                Me._grupAtamaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property GrupBirebirGeciciDersTableAdapter() As GrupBirebirGeciciDersTableAdapter
            Get
                Return Me._grupBirebirGeciciDersTableAdapter
            End Get
            Set
                Me._grupBirebirGeciciDersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property GrupDersTableAdapter() As GrupDersTableAdapter
            Get
                Return Me._grupDersTableAdapter
            End Get
            Set
                Me._grupDersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property GrupDersOgrenciTableAdapter() As GrupDersOgrenciTableAdapter
            Get
                Return Me._grupDersOgrenciTableAdapter
            End Get
            Set
                Me._grupDersOgrenciTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property GrupDersOgretmenTableAdapter() As GrupDersOgretmenTableAdapter
            Get
                Return Me._grupDersOgretmenTableAdapter
            End Get
            Set
                Me._grupDersOgretmenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property GrupGeciciTableAdapter() As GrupGeciciTableAdapter
            Get
                Return Me._grupGeciciTableAdapter
            End Get
            Set
                Me._grupGeciciTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property GruplarTableAdapter() As GruplarTableAdapter
            Get
                Return Me._gruplarTableAdapter
            End Get
            Set
                Me._gruplarTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property IslemGecmisiOgrenciTableAdapter() As IslemGecmisiOgrenciTableAdapter
            Get
                Return Me._islemGecmisiOgrenciTableAdapter
            End Get
            Set
                Me._islemGecmisiOgrenciTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property IslemGecmisiOgretmenTableAdapter() As IslemGecmisiOgretmenTableAdapter
            Get
                Return Me._islemGecmisiOgretmenTableAdapter
            End Get
            Set
                Me._islemGecmisiOgretmenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MuhDersOgrenciTableAdapter() As MuhDersOgrenciTableAdapter
            Get
                Return Me._muhDersOgrenciTableAdapter
            End Get
            Set
                Me._muhDersOgrenciTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MuhDersOgretmenTableAdapter() As MuhDersOgretmenTableAdapter
            Get
                Return Me._muhDersOgretmenTableAdapter
            End Get
            Set
                Me._muhDersOgretmenTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MuhMakbuzTakipTableAdapter() As MuhMakbuzTakipTableAdapter
            Get
                Return Me._muhMakbuzTakipTableAdapter
            End Get
            Set
                Me._muhMakbuzTakipTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MuhOgrenciDetayTableAdapter() As MuhOgrenciDetayTableAdapter
            Get
                Return Me._muhOgrenciDetayTableAdapter
            End Get
            Set
                Me._muhOgrenciDetayTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MuhOgrenciOdemeTableAdapter() As MuhOgrenciOdemeTableAdapter
            Get
                Return Me._muhOgrenciOdemeTableAdapter
            End Get
            Set
                Me._muhOgrenciOdemeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MuhOgretmenOdemeTableAdapter() As MuhOgretmenOdemeTableAdapter
            Get
                Return Me._muhOgretmenOdemeTableAdapter
            End Get
            Set
                Me._muhOgretmenOdemeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MuhOgretmenUcretleriTableAdapter() As MuhOgretmenUcretleriTableAdapter
            Get
                Return Me._muhOgretmenUcretleriTableAdapter
            End Get
            Set
                Me._muhOgretmenUcretleriTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property NotlarTableAdapter() As NotlarTableAdapter
            Get
                Return Me._notlarTableAdapter
            End Get
            Set
                Me._notlarTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property OgrencilerTableAdapter() As OgrencilerTableAdapter
            Get
                Return Me._ogrencilerTableAdapter
            End Get
            Set
                Me._ogrencilerTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property OgretmenTelTableAdapter() As OgretmenTelTableAdapter
            Get
                Return Me._ogretmenTelTableAdapter
            End Get
            Set
                Me._ogretmenTelTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property OgretmenlerTableAdapter() As OgretmenlerTableAdapter
            Get
                Return Me._ogretmenlerTableAdapter
            End Get
            Set
                Me._ogretmenlerTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SaatlerTableAdapter() As SaatlerTableAdapter
            Get
                Return Me._saatlerTableAdapter
            End Get
            Set
                Me._saatlerTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TaksitKalanBorclarTableAdapter() As TaksitKalanBorclarTableAdapter
            Get
                Return Me._taksitKalanBorclarTableAdapter
            End Get
            Set
                Me._taksitKalanBorclarTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TaksitOdemeleriTableAdapter() As TaksitOdemeleriTableAdapter
            Get
                Return Me._taksitOdemeleriTableAdapter
            End Get
            Set
                Me._taksitOdemeleriTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TaksitPlanlariTableAdapter() As TaksitPlanlariTableAdapter
            Get
                Return Me._taksitPlanlariTableAdapter
            End Get
            Set
                Me._taksitPlanlariTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._danismanRaporTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._danismanRaporTableAdapter.Connection) Is Nothing)) Then
                    Return Me._danismanRaporTableAdapter.Connection
                End If
                If ((Not (Me._dersKapatmaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dersKapatmaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dersKapatmaTableAdapter.Connection
                End If
                If ((Not (Me._dersKapatmaOgrTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dersKapatmaOgrTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dersKapatmaOgrTableAdapter.Connection
                End If
                If ((Not (Me._derslerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._derslerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._derslerTableAdapter.Connection
                End If
                If ((Not (Me._digerGelirlerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._digerGelirlerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._digerGelirlerTableAdapter.Connection
                End If
                If ((Not (Me._digerGiderlerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._digerGiderlerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._digerGiderlerTableAdapter.Connection
                End If
                If ((Not (Me._eOzelTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eOzelTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eOzelTableAdapter.Connection
                End If
                If ((Not (Me._grupAtamaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._grupAtamaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._grupAtamaTableAdapter.Connection
                End If
                If ((Not (Me._grupBirebirGeciciDersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._grupBirebirGeciciDersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._grupBirebirGeciciDersTableAdapter.Connection
                End If
                If ((Not (Me._grupDersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._grupDersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._grupDersTableAdapter.Connection
                End If
                If ((Not (Me._grupDersOgrenciTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._grupDersOgrenciTableAdapter.Connection) Is Nothing)) Then
                    Return Me._grupDersOgrenciTableAdapter.Connection
                End If
                If ((Not (Me._grupDersOgretmenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._grupDersOgretmenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._grupDersOgretmenTableAdapter.Connection
                End If
                If ((Not (Me._grupGeciciTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._grupGeciciTableAdapter.Connection) Is Nothing)) Then
                    Return Me._grupGeciciTableAdapter.Connection
                End If
                If ((Not (Me._gruplarTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._gruplarTableAdapter.Connection) Is Nothing)) Then
                    Return Me._gruplarTableAdapter.Connection
                End If
                If ((Not (Me._islemGecmisiOgrenciTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._islemGecmisiOgrenciTableAdapter.Connection) Is Nothing)) Then
                    Return Me._islemGecmisiOgrenciTableAdapter.Connection
                End If
                If ((Not (Me._islemGecmisiOgretmenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._islemGecmisiOgretmenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._islemGecmisiOgretmenTableAdapter.Connection
                End If
                If ((Not (Me._muhDersOgrenciTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._muhDersOgrenciTableAdapter.Connection) Is Nothing)) Then
                    Return Me._muhDersOgrenciTableAdapter.Connection
                End If
                If ((Not (Me._muhDersOgretmenTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._muhDersOgretmenTableAdapter.Connection) Is Nothing)) Then
                    Return Me._muhDersOgretmenTableAdapter.Connection
                End If
                If ((Not (Me._muhMakbuzTakipTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._muhMakbuzTakipTableAdapter.Connection) Is Nothing)) Then
                    Return Me._muhMakbuzTakipTableAdapter.Connection
                End If
                If ((Not (Me._muhOgrenciDetayTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._muhOgrenciDetayTableAdapter.Connection) Is Nothing)) Then
                    Return Me._muhOgrenciDetayTableAdapter.Connection
                End If
                If ((Not (Me._muhOgrenciOdemeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._muhOgrenciOdemeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._muhOgrenciOdemeTableAdapter.Connection
                End If
                If ((Not (Me._muhOgretmenOdemeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._muhOgretmenOdemeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._muhOgretmenOdemeTableAdapter.Connection
                End If
                If ((Not (Me._muhOgretmenUcretleriTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._muhOgretmenUcretleriTableAdapter.Connection) Is Nothing)) Then
                    Return Me._muhOgretmenUcretleriTableAdapter.Connection
                End If
                If ((Not (Me._notlarTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._notlarTableAdapter.Connection) Is Nothing)) Then
                    Return Me._notlarTableAdapter.Connection
                End If
                If ((Not (Me._ogrencilerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ogrencilerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ogrencilerTableAdapter.Connection
                End If
                If ((Not (Me._ogretmenTelTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ogretmenTelTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ogretmenTelTableAdapter.Connection
                End If
                If ((Not (Me._ogretmenlerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._ogretmenlerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._ogretmenlerTableAdapter.Connection
                End If
                If ((Not (Me._saatlerTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._saatlerTableAdapter.Connection) Is Nothing)) Then
                    Return Me._saatlerTableAdapter.Connection
                End If
                If ((Not (Me._taksitKalanBorclarTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._taksitKalanBorclarTableAdapter.Connection) Is Nothing)) Then
                    Return Me._taksitKalanBorclarTableAdapter.Connection
                End If
                If ((Not (Me._taksitOdemeleriTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._taksitOdemeleriTableAdapter.Connection) Is Nothing)) Then
                    Return Me._taksitOdemeleriTableAdapter.Connection
                End If
                If ((Not (Me._taksitPlanlariTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._taksitPlanlariTableAdapter.Connection) Is Nothing)) Then
                    Return Me._taksitPlanlariTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._danismanRaporTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dersKapatmaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dersKapatmaOgrTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._derslerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._digerGelirlerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._digerGiderlerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eOzelTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._grupAtamaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._grupBirebirGeciciDersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._grupDersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._grupDersOgrenciTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._grupDersOgretmenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._grupGeciciTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._gruplarTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._islemGecmisiOgrenciTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._islemGecmisiOgretmenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._muhDersOgrenciTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._muhDersOgretmenTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._muhMakbuzTakipTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._muhOgrenciDetayTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._muhOgrenciOdemeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._muhOgretmenOdemeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._muhOgretmenUcretleriTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._notlarTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ogrencilerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ogretmenTelTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._ogretmenlerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._saatlerTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._taksitKalanBorclarTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._taksitOdemeleriTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._taksitPlanlariTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As Database3DataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._danismanRaporTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DanismanRapor.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._danismanRaporTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dersKapatmaTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DersKapatma.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dersKapatmaTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dersKapatmaOgrTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DersKapatmaOgr.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dersKapatmaOgrTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._derslerTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Dersler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._derslerTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._digerGelirlerTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DigerGelirler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._digerGelirlerTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._digerGiderlerTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DigerGiderler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._digerGiderlerTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eOzelTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.EOzel.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eOzelTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._grupAtamaTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.GrupAtama.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._grupAtamaTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._grupBirebirGeciciDersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.GrupBirebirGeciciDers.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._grupBirebirGeciciDersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._grupDersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.GrupDers.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._grupDersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._grupDersOgrenciTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.GrupDersOgrenci.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._grupDersOgrenciTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._grupDersOgretmenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.GrupDersOgretmen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._grupDersOgretmenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._grupGeciciTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.GrupGecici.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._grupGeciciTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._gruplarTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Gruplar.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._gruplarTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._islemGecmisiOgrenciTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.IslemGecmisiOgrenci.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._islemGecmisiOgrenciTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._islemGecmisiOgretmenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.IslemGecmisiOgretmen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._islemGecmisiOgretmenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._muhDersOgrenciTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.MuhDersOgrenci.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._muhDersOgrenciTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._muhDersOgretmenTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.MuhDersOgretmen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._muhDersOgretmenTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._muhMakbuzTakipTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.MuhMakbuzTakip.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._muhMakbuzTakipTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._muhOgrenciDetayTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.MuhOgrenciDetay.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._muhOgrenciDetayTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._muhOgrenciOdemeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.MuhOgrenciOdeme.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._muhOgrenciOdemeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._muhOgretmenOdemeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.MuhOgretmenOdeme.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._muhOgretmenOdemeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._muhOgretmenUcretleriTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.MuhOgretmenUcretleri.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._muhOgretmenUcretleriTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._notlarTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Notlar.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._notlarTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ogrencilerTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Ogrenciler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ogrencilerTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ogretmenTelTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.OgretmenTel.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ogretmenTelTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._ogretmenlerTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Ogretmenler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._ogretmenlerTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._saatlerTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Saatler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._saatlerTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._taksitKalanBorclarTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TaksitKalanBorclar.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._taksitKalanBorclarTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._taksitOdemeleriTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TaksitOdemeleri.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._taksitOdemeleriTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._taksitPlanlariTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TaksitPlanlari.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._taksitPlanlariTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As Database3DataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._danismanRaporTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DanismanRapor.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._danismanRaporTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dersKapatmaTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DersKapatma.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dersKapatmaTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dersKapatmaOgrTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DersKapatmaOgr.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dersKapatmaOgrTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._derslerTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Dersler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._derslerTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._digerGelirlerTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DigerGelirler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._digerGelirlerTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._digerGiderlerTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DigerGiderler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._digerGiderlerTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eOzelTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.EOzel.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eOzelTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._grupAtamaTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.GrupAtama.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._grupAtamaTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._grupBirebirGeciciDersTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.GrupBirebirGeciciDers.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._grupBirebirGeciciDersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._grupDersTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.GrupDers.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._grupDersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._grupDersOgrenciTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.GrupDersOgrenci.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._grupDersOgrenciTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._grupDersOgretmenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.GrupDersOgretmen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._grupDersOgretmenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._grupGeciciTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.GrupGecici.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._grupGeciciTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._gruplarTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Gruplar.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._gruplarTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._islemGecmisiOgrenciTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.IslemGecmisiOgrenci.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._islemGecmisiOgrenciTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._islemGecmisiOgretmenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.IslemGecmisiOgretmen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._islemGecmisiOgretmenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._muhDersOgrenciTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.MuhDersOgrenci.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._muhDersOgrenciTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._muhDersOgretmenTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.MuhDersOgretmen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._muhDersOgretmenTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._muhMakbuzTakipTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.MuhMakbuzTakip.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._muhMakbuzTakipTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._muhOgrenciDetayTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.MuhOgrenciDetay.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._muhOgrenciDetayTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._muhOgrenciOdemeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.MuhOgrenciOdeme.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._muhOgrenciOdemeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._muhOgretmenOdemeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.MuhOgretmenOdeme.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._muhOgretmenOdemeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._muhOgretmenUcretleriTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.MuhOgretmenUcretleri.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._muhOgretmenUcretleriTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._notlarTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Notlar.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._notlarTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ogrencilerTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Ogrenciler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ogrencilerTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ogretmenTelTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.OgretmenTel.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ogretmenTelTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._ogretmenlerTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Ogretmenler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._ogretmenlerTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._saatlerTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Saatler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._saatlerTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._taksitKalanBorclarTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TaksitKalanBorclar.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._taksitKalanBorclarTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._taksitOdemeleriTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TaksitOdemeleri.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._taksitOdemeleriTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._taksitPlanlariTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TaksitPlanlari.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._taksitPlanlariTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As Database3DataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._taksitPlanlariTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TaksitPlanlari.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._taksitPlanlariTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._taksitOdemeleriTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TaksitOdemeleri.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._taksitOdemeleriTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._taksitKalanBorclarTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TaksitKalanBorclar.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._taksitKalanBorclarTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._saatlerTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Saatler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._saatlerTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ogretmenlerTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Ogretmenler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ogretmenlerTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ogretmenTelTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.OgretmenTel.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ogretmenTelTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._ogrencilerTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Ogrenciler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._ogrencilerTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._notlarTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Notlar.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._notlarTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._muhOgretmenUcretleriTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.MuhOgretmenUcretleri.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._muhOgretmenUcretleriTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._muhOgretmenOdemeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.MuhOgretmenOdeme.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._muhOgretmenOdemeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._muhOgrenciOdemeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.MuhOgrenciOdeme.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._muhOgrenciOdemeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._muhOgrenciDetayTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.MuhOgrenciDetay.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._muhOgrenciDetayTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._muhMakbuzTakipTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.MuhMakbuzTakip.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._muhMakbuzTakipTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._muhDersOgretmenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.MuhDersOgretmen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._muhDersOgretmenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._muhDersOgrenciTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.MuhDersOgrenci.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._muhDersOgrenciTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._islemGecmisiOgretmenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.IslemGecmisiOgretmen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._islemGecmisiOgretmenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._islemGecmisiOgrenciTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.IslemGecmisiOgrenci.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._islemGecmisiOgrenciTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._gruplarTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Gruplar.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._gruplarTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._grupGeciciTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.GrupGecici.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._grupGeciciTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._grupDersOgretmenTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.GrupDersOgretmen.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._grupDersOgretmenTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._grupDersOgrenciTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.GrupDersOgrenci.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._grupDersOgrenciTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._grupDersTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.GrupDers.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._grupDersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._grupBirebirGeciciDersTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.GrupBirebirGeciciDers.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._grupBirebirGeciciDersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._grupAtamaTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.GrupAtama.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._grupAtamaTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eOzelTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.EOzel.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eOzelTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._digerGiderlerTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DigerGiderler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._digerGiderlerTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._digerGelirlerTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DigerGelirler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._digerGelirlerTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._derslerTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Dersler.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._derslerTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dersKapatmaOgrTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DersKapatmaOgr.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dersKapatmaOgrTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dersKapatmaTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DersKapatma.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dersKapatmaTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._danismanRaporTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DanismanRapor.[Select](Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._danismanRaporTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As Database3DataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._danismanRaporTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._danismanRaporTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dersKapatmaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dersKapatmaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dersKapatmaOgrTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dersKapatmaOgrTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._derslerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._derslerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._digerGelirlerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._digerGelirlerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._digerGiderlerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._digerGiderlerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._eOzelTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eOzelTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._grupAtamaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._grupAtamaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._grupBirebirGeciciDersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._grupBirebirGeciciDersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._grupDersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._grupDersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._grupDersOgrenciTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._grupDersOgrenciTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._grupDersOgretmenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._grupDersOgretmenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._grupGeciciTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._grupGeciciTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._gruplarTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._gruplarTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._islemGecmisiOgrenciTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._islemGecmisiOgrenciTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._islemGecmisiOgretmenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._islemGecmisiOgretmenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._muhDersOgrenciTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._muhDersOgrenciTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._muhDersOgretmenTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._muhDersOgretmenTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._muhMakbuzTakipTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._muhMakbuzTakipTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._muhOgrenciDetayTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._muhOgrenciDetayTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._muhOgrenciOdemeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._muhOgrenciOdemeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._muhOgretmenOdemeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._muhOgretmenOdemeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._muhOgretmenUcretleriTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._muhOgretmenUcretleriTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._notlarTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._notlarTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._ogrencilerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ogrencilerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._ogretmenTelTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ogretmenTelTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._ogretmenlerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._ogretmenlerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._saatlerTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._saatlerTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._taksitKalanBorclarTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._taksitKalanBorclarTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._taksitOdemeleriTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._taksitOdemeleriTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._taksitPlanlariTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._taksitPlanlariTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transa"& _ 
                        "ctions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._danismanRaporTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._danismanRaporTableAdapter, Me._danismanRaporTableAdapter.Connection)
                    Me._danismanRaporTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._danismanRaporTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._danismanRaporTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._danismanRaporTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._danismanRaporTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dersKapatmaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dersKapatmaTableAdapter, Me._dersKapatmaTableAdapter.Connection)
                    Me._dersKapatmaTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dersKapatmaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dersKapatmaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dersKapatmaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dersKapatmaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dersKapatmaOgrTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dersKapatmaOgrTableAdapter, Me._dersKapatmaOgrTableAdapter.Connection)
                    Me._dersKapatmaOgrTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dersKapatmaOgrTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._dersKapatmaOgrTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dersKapatmaOgrTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dersKapatmaOgrTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._derslerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._derslerTableAdapter, Me._derslerTableAdapter.Connection)
                    Me._derslerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._derslerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._derslerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._derslerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._derslerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._digerGelirlerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._digerGelirlerTableAdapter, Me._digerGelirlerTableAdapter.Connection)
                    Me._digerGelirlerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._digerGelirlerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._digerGelirlerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._digerGelirlerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._digerGelirlerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._digerGiderlerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._digerGiderlerTableAdapter, Me._digerGiderlerTableAdapter.Connection)
                    Me._digerGiderlerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._digerGiderlerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._digerGiderlerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._digerGiderlerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._digerGiderlerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eOzelTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eOzelTableAdapter, Me._eOzelTableAdapter.Connection)
                    Me._eOzelTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eOzelTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._eOzelTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eOzelTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eOzelTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._grupAtamaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._grupAtamaTableAdapter, Me._grupAtamaTableAdapter.Connection)
                    Me._grupAtamaTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._grupAtamaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._grupAtamaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._grupAtamaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._grupAtamaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._grupBirebirGeciciDersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._grupBirebirGeciciDersTableAdapter, Me._grupBirebirGeciciDersTableAdapter.Connection)
                    Me._grupBirebirGeciciDersTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._grupBirebirGeciciDersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._grupBirebirGeciciDersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._grupBirebirGeciciDersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._grupBirebirGeciciDersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._grupDersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._grupDersTableAdapter, Me._grupDersTableAdapter.Connection)
                    Me._grupDersTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._grupDersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._grupDersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._grupDersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._grupDersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._grupDersOgrenciTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._grupDersOgrenciTableAdapter, Me._grupDersOgrenciTableAdapter.Connection)
                    Me._grupDersOgrenciTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._grupDersOgrenciTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._grupDersOgrenciTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._grupDersOgrenciTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._grupDersOgrenciTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._grupDersOgretmenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._grupDersOgretmenTableAdapter, Me._grupDersOgretmenTableAdapter.Connection)
                    Me._grupDersOgretmenTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._grupDersOgretmenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._grupDersOgretmenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._grupDersOgretmenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._grupDersOgretmenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._grupGeciciTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._grupGeciciTableAdapter, Me._grupGeciciTableAdapter.Connection)
                    Me._grupGeciciTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._grupGeciciTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._grupGeciciTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._grupGeciciTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._grupGeciciTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._gruplarTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._gruplarTableAdapter, Me._gruplarTableAdapter.Connection)
                    Me._gruplarTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._gruplarTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._gruplarTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._gruplarTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._gruplarTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._islemGecmisiOgrenciTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._islemGecmisiOgrenciTableAdapter, Me._islemGecmisiOgrenciTableAdapter.Connection)
                    Me._islemGecmisiOgrenciTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._islemGecmisiOgrenciTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._islemGecmisiOgrenciTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._islemGecmisiOgrenciTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._islemGecmisiOgrenciTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._islemGecmisiOgretmenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._islemGecmisiOgretmenTableAdapter, Me._islemGecmisiOgretmenTableAdapter.Connection)
                    Me._islemGecmisiOgretmenTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._islemGecmisiOgretmenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._islemGecmisiOgretmenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._islemGecmisiOgretmenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._islemGecmisiOgretmenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._muhDersOgrenciTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._muhDersOgrenciTableAdapter, Me._muhDersOgrenciTableAdapter.Connection)
                    Me._muhDersOgrenciTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._muhDersOgrenciTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._muhDersOgrenciTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._muhDersOgrenciTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._muhDersOgrenciTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._muhDersOgretmenTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._muhDersOgretmenTableAdapter, Me._muhDersOgretmenTableAdapter.Connection)
                    Me._muhDersOgretmenTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._muhDersOgretmenTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._muhDersOgretmenTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._muhDersOgretmenTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._muhDersOgretmenTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._muhMakbuzTakipTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._muhMakbuzTakipTableAdapter, Me._muhMakbuzTakipTableAdapter.Connection)
                    Me._muhMakbuzTakipTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._muhMakbuzTakipTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._muhMakbuzTakipTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._muhMakbuzTakipTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._muhMakbuzTakipTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._muhOgrenciDetayTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._muhOgrenciDetayTableAdapter, Me._muhOgrenciDetayTableAdapter.Connection)
                    Me._muhOgrenciDetayTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._muhOgrenciDetayTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._muhOgrenciDetayTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._muhOgrenciDetayTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._muhOgrenciDetayTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._muhOgrenciOdemeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._muhOgrenciOdemeTableAdapter, Me._muhOgrenciOdemeTableAdapter.Connection)
                    Me._muhOgrenciOdemeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._muhOgrenciOdemeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._muhOgrenciOdemeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._muhOgrenciOdemeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._muhOgrenciOdemeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._muhOgretmenOdemeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._muhOgretmenOdemeTableAdapter, Me._muhOgretmenOdemeTableAdapter.Connection)
                    Me._muhOgretmenOdemeTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._muhOgretmenOdemeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._muhOgretmenOdemeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._muhOgretmenOdemeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._muhOgretmenOdemeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._muhOgretmenUcretleriTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._muhOgretmenUcretleriTableAdapter, Me._muhOgretmenUcretleriTableAdapter.Connection)
                    Me._muhOgretmenUcretleriTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._muhOgretmenUcretleriTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._muhOgretmenUcretleriTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._muhOgretmenUcretleriTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._muhOgretmenUcretleriTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._notlarTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._notlarTableAdapter, Me._notlarTableAdapter.Connection)
                    Me._notlarTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._notlarTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._notlarTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._notlarTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._notlarTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ogrencilerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ogrencilerTableAdapter, Me._ogrencilerTableAdapter.Connection)
                    Me._ogrencilerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ogrencilerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._ogrencilerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ogrencilerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ogrencilerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ogretmenTelTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ogretmenTelTableAdapter, Me._ogretmenTelTableAdapter.Connection)
                    Me._ogretmenTelTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ogretmenTelTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._ogretmenTelTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ogretmenTelTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ogretmenTelTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._ogretmenlerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._ogretmenlerTableAdapter, Me._ogretmenlerTableAdapter.Connection)
                    Me._ogretmenlerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ogretmenlerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._ogretmenlerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._ogretmenlerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._ogretmenlerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._saatlerTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._saatlerTableAdapter, Me._saatlerTableAdapter.Connection)
                    Me._saatlerTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._saatlerTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._saatlerTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._saatlerTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._saatlerTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._taksitKalanBorclarTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._taksitKalanBorclarTableAdapter, Me._taksitKalanBorclarTableAdapter.Connection)
                    Me._taksitKalanBorclarTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._taksitKalanBorclarTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._taksitKalanBorclarTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._taksitKalanBorclarTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._taksitKalanBorclarTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._taksitOdemeleriTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._taksitOdemeleriTableAdapter, Me._taksitOdemeleriTableAdapter.Connection)
                    Me._taksitOdemeleriTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._taksitOdemeleriTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._taksitOdemeleriTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._taksitOdemeleriTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._taksitOdemeleriTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._taksitPlanlariTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._taksitPlanlariTableAdapter, Me._taksitPlanlariTableAdapter.Connection)
                    Me._taksitPlanlariTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._taksitPlanlariTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlServerCe.SqlCeTransaction)
                    If Me._taksitPlanlariTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._taksitPlanlariTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._taksitPlanlariTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._danismanRaporTableAdapter) Is Nothing) Then
                    Me._danismanRaporTableAdapter.Connection = CType(revertConnections(Me._danismanRaporTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._danismanRaporTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dersKapatmaTableAdapter) Is Nothing) Then
                    Me._dersKapatmaTableAdapter.Connection = CType(revertConnections(Me._dersKapatmaTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dersKapatmaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dersKapatmaOgrTableAdapter) Is Nothing) Then
                    Me._dersKapatmaOgrTableAdapter.Connection = CType(revertConnections(Me._dersKapatmaOgrTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._dersKapatmaOgrTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._derslerTableAdapter) Is Nothing) Then
                    Me._derslerTableAdapter.Connection = CType(revertConnections(Me._derslerTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._derslerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._digerGelirlerTableAdapter) Is Nothing) Then
                    Me._digerGelirlerTableAdapter.Connection = CType(revertConnections(Me._digerGelirlerTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._digerGelirlerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._digerGiderlerTableAdapter) Is Nothing) Then
                    Me._digerGiderlerTableAdapter.Connection = CType(revertConnections(Me._digerGiderlerTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._digerGiderlerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eOzelTableAdapter) Is Nothing) Then
                    Me._eOzelTableAdapter.Connection = CType(revertConnections(Me._eOzelTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._eOzelTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._grupAtamaTableAdapter) Is Nothing) Then
                    Me._grupAtamaTableAdapter.Connection = CType(revertConnections(Me._grupAtamaTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._grupAtamaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._grupBirebirGeciciDersTableAdapter) Is Nothing) Then
                    Me._grupBirebirGeciciDersTableAdapter.Connection = CType(revertConnections(Me._grupBirebirGeciciDersTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._grupBirebirGeciciDersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._grupDersTableAdapter) Is Nothing) Then
                    Me._grupDersTableAdapter.Connection = CType(revertConnections(Me._grupDersTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._grupDersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._grupDersOgrenciTableAdapter) Is Nothing) Then
                    Me._grupDersOgrenciTableAdapter.Connection = CType(revertConnections(Me._grupDersOgrenciTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._grupDersOgrenciTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._grupDersOgretmenTableAdapter) Is Nothing) Then
                    Me._grupDersOgretmenTableAdapter.Connection = CType(revertConnections(Me._grupDersOgretmenTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._grupDersOgretmenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._grupGeciciTableAdapter) Is Nothing) Then
                    Me._grupGeciciTableAdapter.Connection = CType(revertConnections(Me._grupGeciciTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._grupGeciciTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._gruplarTableAdapter) Is Nothing) Then
                    Me._gruplarTableAdapter.Connection = CType(revertConnections(Me._gruplarTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._gruplarTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._islemGecmisiOgrenciTableAdapter) Is Nothing) Then
                    Me._islemGecmisiOgrenciTableAdapter.Connection = CType(revertConnections(Me._islemGecmisiOgrenciTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._islemGecmisiOgrenciTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._islemGecmisiOgretmenTableAdapter) Is Nothing) Then
                    Me._islemGecmisiOgretmenTableAdapter.Connection = CType(revertConnections(Me._islemGecmisiOgretmenTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._islemGecmisiOgretmenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._muhDersOgrenciTableAdapter) Is Nothing) Then
                    Me._muhDersOgrenciTableAdapter.Connection = CType(revertConnections(Me._muhDersOgrenciTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._muhDersOgrenciTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._muhDersOgretmenTableAdapter) Is Nothing) Then
                    Me._muhDersOgretmenTableAdapter.Connection = CType(revertConnections(Me._muhDersOgretmenTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._muhDersOgretmenTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._muhMakbuzTakipTableAdapter) Is Nothing) Then
                    Me._muhMakbuzTakipTableAdapter.Connection = CType(revertConnections(Me._muhMakbuzTakipTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._muhMakbuzTakipTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._muhOgrenciDetayTableAdapter) Is Nothing) Then
                    Me._muhOgrenciDetayTableAdapter.Connection = CType(revertConnections(Me._muhOgrenciDetayTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._muhOgrenciDetayTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._muhOgrenciOdemeTableAdapter) Is Nothing) Then
                    Me._muhOgrenciOdemeTableAdapter.Connection = CType(revertConnections(Me._muhOgrenciOdemeTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._muhOgrenciOdemeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._muhOgretmenOdemeTableAdapter) Is Nothing) Then
                    Me._muhOgretmenOdemeTableAdapter.Connection = CType(revertConnections(Me._muhOgretmenOdemeTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._muhOgretmenOdemeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._muhOgretmenUcretleriTableAdapter) Is Nothing) Then
                    Me._muhOgretmenUcretleriTableAdapter.Connection = CType(revertConnections(Me._muhOgretmenUcretleriTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._muhOgretmenUcretleriTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._notlarTableAdapter) Is Nothing) Then
                    Me._notlarTableAdapter.Connection = CType(revertConnections(Me._notlarTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._notlarTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ogrencilerTableAdapter) Is Nothing) Then
                    Me._ogrencilerTableAdapter.Connection = CType(revertConnections(Me._ogrencilerTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ogrencilerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ogretmenTelTableAdapter) Is Nothing) Then
                    Me._ogretmenTelTableAdapter.Connection = CType(revertConnections(Me._ogretmenTelTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ogretmenTelTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._ogretmenlerTableAdapter) Is Nothing) Then
                    Me._ogretmenlerTableAdapter.Connection = CType(revertConnections(Me._ogretmenlerTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._ogretmenlerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._saatlerTableAdapter) Is Nothing) Then
                    Me._saatlerTableAdapter.Connection = CType(revertConnections(Me._saatlerTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._saatlerTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._taksitKalanBorclarTableAdapter) Is Nothing) Then
                    Me._taksitKalanBorclarTableAdapter.Connection = CType(revertConnections(Me._taksitKalanBorclarTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._taksitKalanBorclarTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._taksitOdemeleriTableAdapter) Is Nothing) Then
                    Me._taksitOdemeleriTableAdapter.Connection = CType(revertConnections(Me._taksitOdemeleriTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._taksitOdemeleriTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._taksitPlanlariTableAdapter) Is Nothing) Then
                    Me._taksitPlanlariTableAdapter.Connection = CType(revertConnections(Me._taksitPlanlariTableAdapter),Global.System.Data.SqlServerCe.SqlCeConnection)
                    Me._taksitPlanlariTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
