Namespace HDP02DataSetTableAdapters
    
    '''<summary>
    '''Holds the dataset's TableAdapters and the order in which they would save; the tables that have no
    '''TableAdapter in this program are held as plain components.
    '''</summary>
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Property UpdateOrder() As UpdateOrderOption
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
        
        Public Property AlanDallarTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property AyniGunBilgilerTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property AyniGunDerslerTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property AyniGunSiniflarTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property BagliBilgilerTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property BagliBloklarTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property BaskaGorevTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property BaskaOkulTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property BaskaOkulGorevSayiTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property BloklarTableAdapter() As BloklarTableAdapter
        
        Public Property BranslarTableAdapter() As BranslarTableAdapter
        
        Public Property DerslerTableAdapter() As DerslerTableAdapter
        
        Public Property KomisyonVeKurullarTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property MekanlarTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property Mekanlar_BloklarTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property Nobet_YerleriTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property OgleDersSinifTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property OgleTatiliTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property Ogr_BloklarTableAdapter() As Ogr_BloklarTableAdapter
        
        Public Property Ogr_DonerNobetTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property Ogr_NobetlerTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property OgrencilerTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property OgrenciSecmeliDersleriTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property OgrenciSecmeliDersleriYedekTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property OgretmenlerTableAdapter() As OgretmenlerTableAdapter
        
        Public Property OkulTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property OkulDersleriTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property okulTurleriTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property SeviyelerTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property SiniflarTableAdapter() As SiniflarTableAdapter
        
        Public Property SinifOgleTatiliTableAdapter() As SinifOgleTatiliTableAdapter
        
        Public Property TBLARKATABLO101TableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLARKATABLO102TableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLARKATABLO103TableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLARKATABLO11121314TableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLARKATABLO151TableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLARKATABLO152TableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLARKATABLO161TableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLARKATABLO162TableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLARKATABLO81TableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLARKATABLO82TableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLARKATABLO91TableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLARKATABLO92TableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLDDCIZELGEDERSSIRATableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLHAFTALIKPROGRAMTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLONYUZBASLIKTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLONYUZDERSTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLONYUZDERSSAATTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLONYUZDIGEROKULTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLONYUZOGRETMENTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property TBLONYUZSATIRSONUTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property VeliGorusmeleriTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property VersionTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property ZamanlarTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property ZitGruplarTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property ZitGunBilgilerTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property ZitGunDerslerTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property ZitGunSiniflarTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property ZitOgretmenlerTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property ZumreBranslariTableAdapter() As Global.System.ComponentModel.Component
        
        Public Property ZumrelerTableAdapter() As Global.System.ComponentModel.Component
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
    
End Namespace
