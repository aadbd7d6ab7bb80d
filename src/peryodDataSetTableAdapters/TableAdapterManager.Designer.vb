Namespace peryodDataSetTableAdapters
    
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
        
        Private _cARSAF_SAATTableAdapter As CARSAF_SAATTableAdapter
        
        Private _gUN_OGRETMENTableAdapter As GUN_OGRETMENTableAdapter
        
        Private _gUN_SINIFTableAdapter As GUN_SINIFTableAdapter
        
        Private _oGRETMEN_CARSAFTableAdapter As OGRETMEN_CARSAFTableAdapter
        
        Private _oGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter As OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
        
        Private _rSODTableAdapter As RSODTableAdapter
        
        Private _sINIF_CARSAFTableAdapter As SINIF_CARSAFTableAdapter
        
        Private _sINIF_HAFTALIK_DERS_PROGRAMITableAdapter As SINIF_HAFTALIK_DERS_PROGRAMITableAdapter
        
        Private _tABLO_ATAMATableAdapter As TABLO_ATAMATableAdapter
        
        Private _tABLO_DERSTableAdapter As TABLO_DERSTableAdapter
        
        Private _tABLO_DERS_SAATI_KISITLAMATableAdapter As TABLO_DERS_SAATI_KISITLAMATableAdapter
        
        Private _tABLO_DERS_VS_DERS_KISITLAMATableAdapter As TABLO_DERS_VS_DERS_KISITLAMATableAdapter
        
        Private _tABLO_GUNTableAdapter As TABLO_GUNTableAdapter
        
        Private _tABLO_OGRETMENTableAdapter As TABLO_OGRETMENTableAdapter
        
        Private _tABLO_OGRETMEN_UNVANTableAdapter As TABLO_OGRETMEN_UNVANTableAdapter
        
        Private _tABLO_SAATTableAdapter As TABLO_SAATTableAdapter
        
        Private _tABLO_SINIFTableAdapter As TABLO_SINIFTableAdapter
        
        Private _tABLO_SINIF_GIRIS_CIKISTableAdapter As TABLO_SINIF_GIRIS_CIKISTableAdapter
        
        Private _tABLO_SINIF_KADROTableAdapter As TABLO_SINIF_KADROTableAdapter
        
        Private _tABLO_SODTableAdapter As TABLO_SODTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CARSAF_SAATTableAdapter() As CARSAF_SAATTableAdapter
            Get
                Return Me._cARSAF_SAATTableAdapter
            End Get
            Set
                Me._cARSAF_SAATTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GUN_OGRETMENTableAdapter() As GUN_OGRETMENTableAdapter
            Get
                Return Me._gUN_OGRETMENTableAdapter
            End Get
            Set
                Me._gUN_OGRETMENTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GUN_SINIFTableAdapter() As GUN_SINIFTableAdapter
            Get
                Return Me._gUN_SINIFTableAdapter
            End Get
            Set
                Me._gUN_SINIFTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_CARSAFTableAdapter() As OGRETMEN_CARSAFTableAdapter
            Get
                Return Me._oGRETMEN_CARSAFTableAdapter
            End Get
            Set
                Me._oGRETMEN_CARSAFTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter() As OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
            Get
                Return Me._oGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
            End Get
            Set
                Me._oGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RSODTableAdapter() As RSODTableAdapter
            Get
                Return Me._rSODTableAdapter
            End Get
            Set
                Me._rSODTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SINIF_CARSAFTableAdapter() As SINIF_CARSAFTableAdapter
            Get
                Return Me._sINIF_CARSAFTableAdapter
            End Get
            Set
                Me._sINIF_CARSAFTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SINIF_HAFTALIK_DERS_PROGRAMITableAdapter() As SINIF_HAFTALIK_DERS_PROGRAMITableAdapter
            Get
                Return Me._sINIF_HAFTALIK_DERS_PROGRAMITableAdapter
            End Get
            Set
                Me._sINIF_HAFTALIK_DERS_PROGRAMITableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TABLO_ATAMATableAdapter() As TABLO_ATAMATableAdapter
            Get
                Return Me._tABLO_ATAMATableAdapter
            End Get
            Set
                Me._tABLO_ATAMATableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TABLO_DERSTableAdapter() As TABLO_DERSTableAdapter
            Get
                Return Me._tABLO_DERSTableAdapter
            End Get
            Set
                Me._tABLO_DERSTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TABLO_DERS_SAATI_KISITLAMATableAdapter() As TABLO_DERS_SAATI_KISITLAMATableAdapter
            Get
                Return Me._tABLO_DERS_SAATI_KISITLAMATableAdapter
            End Get
            Set
                Me._tABLO_DERS_SAATI_KISITLAMATableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TABLO_DERS_VS_DERS_KISITLAMATableAdapter() As TABLO_DERS_VS_DERS_KISITLAMATableAdapter
            Get
                Return Me._tABLO_DERS_VS_DERS_KISITLAMATableAdapter
            End Get
            Set
                Me._tABLO_DERS_VS_DERS_KISITLAMATableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TABLO_GUNTableAdapter() As TABLO_GUNTableAdapter
            Get
                Return Me._tABLO_GUNTableAdapter
            End Get
            Set
                Me._tABLO_GUNTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TABLO_OGRETMENTableAdapter() As TABLO_OGRETMENTableAdapter
            Get
                Return Me._tABLO_OGRETMENTableAdapter
            End Get
            Set
                Me._tABLO_OGRETMENTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TABLO_OGRETMEN_UNVANTableAdapter() As TABLO_OGRETMEN_UNVANTableAdapter
            Get
                Return Me._tABLO_OGRETMEN_UNVANTableAdapter
            End Get
            Set
                Me._tABLO_OGRETMEN_UNVANTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TABLO_SAATTableAdapter() As TABLO_SAATTableAdapter
            Get
                Return Me._tABLO_SAATTableAdapter
            End Get
            Set
                Me._tABLO_SAATTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TABLO_SINIFTableAdapter() As TABLO_SINIFTableAdapter
            Get
                Return Me._tABLO_SINIFTableAdapter
            End Get
            Set
                Me._tABLO_SINIFTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TABLO_SINIF_GIRIS_CIKISTableAdapter() As TABLO_SINIF_GIRIS_CIKISTableAdapter
            Get
                Return Me._tABLO_SINIF_GIRIS_CIKISTableAdapter
            End Get
            Set
                Me._tABLO_SINIF_GIRIS_CIKISTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TABLO_SINIF_KADROTableAdapter() As TABLO_SINIF_KADROTableAdapter
            Get
                Return Me._tABLO_SINIF_KADROTableAdapter
            End Get
            Set
                Me._tABLO_SINIF_KADROTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TABLO_SODTableAdapter() As TABLO_SODTableAdapter
            Get
                Return Me._tABLO_SODTableAdapter
            End Get
            Set
                Me._tABLO_SODTableAdapter = value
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
