Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("peryodDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class peryodDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCARSAF_SAAT As CARSAF_SAATDataTable
    
    Private tableGUN_OGRETMEN As GUN_OGRETMENDataTable
    
    Private tableGUN_SINIF As GUN_SINIFDataTable
    
    Private tableOGRETMEN_CARSAF As OGRETMEN_CARSAFDataTable
    
    Private tableOGRETMEN_HAFTALIK_DERS_PROGRAMI As OGRETMEN_HAFTALIK_DERS_PROGRAMIDataTable
    
    Private tableRSOD As RSODDataTable
    
    Private tableSINIF_CARSAF As SINIF_CARSAFDataTable
    
    Private tableSINIF_HAFTALIK_DERS_PROGRAMI As SINIF_HAFTALIK_DERS_PROGRAMIDataTable
    
    Private tableTABLO_ATAMA As TABLO_ATAMADataTable
    
    Private tableTABLO_DERS As TABLO_DERSDataTable
    
    Private tableTABLO_DERS_SAATI_KISITLAMA As TABLO_DERS_SAATI_KISITLAMADataTable
    
    Private tableTABLO_DERS_VS_DERS_KISITLAMA As TABLO_DERS_VS_DERS_KISITLAMADataTable
    
    Private tableTABLO_GUN As TABLO_GUNDataTable
    
    Private tableTABLO_OGRETMEN As TABLO_OGRETMENDataTable
    
    Private tableTABLO_OGRETMEN_UNVAN As TABLO_OGRETMEN_UNVANDataTable
    
    Private tableTABLO_SAAT As TABLO_SAATDataTable
    
    Private tableTABLO_SINIF As TABLO_SINIFDataTable
    
    Private tableTABLO_SINIF_GIRIS_CIKIS As TABLO_SINIF_GIRIS_CIKISDataTable
    
    Private tableTABLO_SINIF_KADRO As TABLO_SINIF_KADRODataTable
    
    Private tableTABLO_SOD As TABLO_SODDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property CARSAF_SAAT() As CARSAF_SAATDataTable
        Get
            Return Me.tableCARSAF_SAAT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property GUN_OGRETMEN() As GUN_OGRETMENDataTable
        Get
            Return Me.tableGUN_OGRETMEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property GUN_SINIF() As GUN_SINIFDataTable
        Get
            Return Me.tableGUN_SINIF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property OGRETMEN_CARSAF() As OGRETMEN_CARSAFDataTable
        Get
            Return Me.tableOGRETMEN_CARSAF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property OGRETMEN_HAFTALIK_DERS_PROGRAMI() As OGRETMEN_HAFTALIK_DERS_PROGRAMIDataTable
        Get
            Return Me.tableOGRETMEN_HAFTALIK_DERS_PROGRAMI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property RSOD() As RSODDataTable
        Get
            Return Me.tableRSOD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property SINIF_CARSAF() As SINIF_CARSAFDataTable
        Get
            Return Me.tableSINIF_CARSAF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property SINIF_HAFTALIK_DERS_PROGRAMI() As SINIF_HAFTALIK_DERS_PROGRAMIDataTable
        Get
            Return Me.tableSINIF_HAFTALIK_DERS_PROGRAMI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property TABLO_ATAMA() As TABLO_ATAMADataTable
        Get
            Return Me.tableTABLO_ATAMA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property TABLO_DERS() As TABLO_DERSDataTable
        Get
            Return Me.tableTABLO_DERS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property TABLO_DERS_SAATI_KISITLAMA() As TABLO_DERS_SAATI_KISITLAMADataTable
        Get
            Return Me.tableTABLO_DERS_SAATI_KISITLAMA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property TABLO_DERS_VS_DERS_KISITLAMA() As TABLO_DERS_VS_DERS_KISITLAMADataTable
        Get
            Return Me.tableTABLO_DERS_VS_DERS_KISITLAMA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property TABLO_GUN() As TABLO_GUNDataTable
        Get
            Return Me.tableTABLO_GUN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property TABLO_OGRETMEN() As TABLO_OGRETMENDataTable
        Get
            Return Me.tableTABLO_OGRETMEN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property TABLO_OGRETMEN_UNVAN() As TABLO_OGRETMEN_UNVANDataTable
        Get
            Return Me.tableTABLO_OGRETMEN_UNVAN
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property TABLO_SAAT() As TABLO_SAATDataTable
        Get
            Return Me.tableTABLO_SAAT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property TABLO_SINIF() As TABLO_SINIFDataTable
        Get
            Return Me.tableTABLO_SINIF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property TABLO_SINIF_GIRIS_CIKIS() As TABLO_SINIF_GIRIS_CIKISDataTable
        Get
            Return Me.tableTABLO_SINIF_GIRIS_CIKIS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property TABLO_SINIF_KADRO() As TABLO_SINIF_KADRODataTable
        Get
            Return Me.tableTABLO_SINIF_KADRO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public ReadOnly Property TABLO_SOD() As TABLO_SODDataTable
        Get
            Return Me.tableTABLO_SOD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "peryodDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/peryodDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCARSAF_SAAT = New CARSAF_SAATDataTable()
        MyBase.Tables.Add(Me.tableCARSAF_SAAT)
        Me.tableGUN_OGRETMEN = New GUN_OGRETMENDataTable()
        MyBase.Tables.Add(Me.tableGUN_OGRETMEN)
        Me.tableGUN_SINIF = New GUN_SINIFDataTable()
        MyBase.Tables.Add(Me.tableGUN_SINIF)
        Me.tableOGRETMEN_CARSAF = New OGRETMEN_CARSAFDataTable()
        MyBase.Tables.Add(Me.tableOGRETMEN_CARSAF)
        Me.tableOGRETMEN_HAFTALIK_DERS_PROGRAMI = New OGRETMEN_HAFTALIK_DERS_PROGRAMIDataTable()
        MyBase.Tables.Add(Me.tableOGRETMEN_HAFTALIK_DERS_PROGRAMI)
        Me.tableRSOD = New RSODDataTable()
        MyBase.Tables.Add(Me.tableRSOD)
        Me.tableSINIF_CARSAF = New SINIF_CARSAFDataTable()
        MyBase.Tables.Add(Me.tableSINIF_CARSAF)
        Me.tableSINIF_HAFTALIK_DERS_PROGRAMI = New SINIF_HAFTALIK_DERS_PROGRAMIDataTable()
        MyBase.Tables.Add(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI)
        Me.tableTABLO_ATAMA = New TABLO_ATAMADataTable()
        MyBase.Tables.Add(Me.tableTABLO_ATAMA)
        Me.tableTABLO_DERS = New TABLO_DERSDataTable()
        MyBase.Tables.Add(Me.tableTABLO_DERS)
        Me.tableTABLO_DERS_SAATI_KISITLAMA = New TABLO_DERS_SAATI_KISITLAMADataTable()
        MyBase.Tables.Add(Me.tableTABLO_DERS_SAATI_KISITLAMA)
        Me.tableTABLO_DERS_VS_DERS_KISITLAMA = New TABLO_DERS_VS_DERS_KISITLAMADataTable()
        MyBase.Tables.Add(Me.tableTABLO_DERS_VS_DERS_KISITLAMA)
        Me.tableTABLO_GUN = New TABLO_GUNDataTable()
        MyBase.Tables.Add(Me.tableTABLO_GUN)
        Me.tableTABLO_OGRETMEN = New TABLO_OGRETMENDataTable()
        MyBase.Tables.Add(Me.tableTABLO_OGRETMEN)
        Me.tableTABLO_OGRETMEN_UNVAN = New TABLO_OGRETMEN_UNVANDataTable()
        MyBase.Tables.Add(Me.tableTABLO_OGRETMEN_UNVAN)
        Me.tableTABLO_SAAT = New TABLO_SAATDataTable()
        MyBase.Tables.Add(Me.tableTABLO_SAAT)
        Me.tableTABLO_SINIF = New TABLO_SINIFDataTable()
        MyBase.Tables.Add(Me.tableTABLO_SINIF)
        Me.tableTABLO_SINIF_GIRIS_CIKIS = New TABLO_SINIF_GIRIS_CIKISDataTable()
        MyBase.Tables.Add(Me.tableTABLO_SINIF_GIRIS_CIKIS)
        Me.tableTABLO_SINIF_KADRO = New TABLO_SINIF_KADRODataTable()
        MyBase.Tables.Add(Me.tableTABLO_SINIF_KADRO)
        Me.tableTABLO_SOD = New TABLO_SODDataTable()
        MyBase.Tables.Add(Me.tableTABLO_SOD)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class CARSAF_SAATDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CARSAF_SAAT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("SAAT_ADI", GetType(String))
            MyBase.Columns.Add("SMS_ID", GetType(String))
            MyBase.Columns.Add("KISI_SAYISI", GetType(Integer))
            MyBase.Columns.Add("BILGI_KODU", GetType(String))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class GUN_OGRETMENDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GUN_OGRETMEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class GUN_SINIFDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GUN_SINIF"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OGRETMEN_CARSAFDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OGRETMEN_CARSAF"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class OGRETMEN_HAFTALIK_DERS_PROGRAMIDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OGRETMEN_HAFTALIK_DERS_PROGRAMI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("OGRETMEN_ID", GetType(Integer))
            MyBase.Columns.Add("GUN_ID", GetType(Integer))
            MyBase.Columns.Add("DERS_1", GetType(String))
            MyBase.Columns.Add("SINIF_1", GetType(String))
            MyBase.Columns.Add("DERS_2", GetType(String))
            MyBase.Columns.Add("SINIF_2", GetType(String))
            MyBase.Columns.Add("DERS_3", GetType(String))
            MyBase.Columns.Add("SINIF_3", GetType(String))
            MyBase.Columns.Add("DERS_4", GetType(String))
            MyBase.Columns.Add("SINIF_4", GetType(String))
            MyBase.Columns.Add("DERS_5", GetType(String))
            MyBase.Columns.Add("SINIF_5", GetType(String))
            MyBase.Columns.Add("DERS_6", GetType(String))
            MyBase.Columns.Add("SINIF_6", GetType(String))
            MyBase.Columns.Add("DERS_7", GetType(String))
            MyBase.Columns.Add("SINIF_7", GetType(String))
            MyBase.Columns.Add("DERS_8", GetType(String))
            MyBase.Columns.Add("SINIF_8", GetType(String))
            MyBase.Columns.Add("DERS_9", GetType(String))
            MyBase.Columns.Add("SINIF_9", GetType(String))
            MyBase.Columns.Add("DERS_10", GetType(String))
            MyBase.Columns.Add("SINIF_10", GetType(String))
            MyBase.Columns.Add("DERS_11", GetType(String))
            MyBase.Columns.Add("SINIF_11", GetType(String))
            MyBase.Columns.Add("DERS_12", GetType(String))
            MyBase.Columns.Add("SINIF_12", GetType(String))
            MyBase.Columns.Add("DERS_13", GetType(String))
            MyBase.Columns.Add("SINIF_13", GetType(String))
            MyBase.Columns.Add("DERS_14", GetType(String))
            MyBase.Columns.Add("SINIF_14", GetType(String))
            MyBase.Columns.Add("DERS_15", GetType(String))
            MyBase.Columns.Add("SINIF_15", GetType(String))
            MyBase.Columns.Add("DERS_16", GetType(String))
            MyBase.Columns.Add("SINIF_16", GetType(String))
            MyBase.Columns.Add("TOPLAM_DERS_SAATI", GetType(Integer))
            MyBase.Columns.Add("OGRETMEN_GUN_ID", GetType(Integer))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class RSODDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RSOD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SINIF_CARSAFDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SINIF_CARSAF"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SINIF_HAFTALIK_DERS_PROGRAMIDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SINIF_HAFTALIK_DERS_PROGRAMI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("SINIF_ID", GetType(Integer))
            MyBase.Columns.Add("GUN_ID", GetType(Integer))
            MyBase.Columns.Add("DERS_1", GetType(String))
            MyBase.Columns.Add("OGRETMEN_1", GetType(String))
            MyBase.Columns.Add("DERS_2", GetType(String))
            MyBase.Columns.Add("OGRETMEN_2", GetType(String))
            MyBase.Columns.Add("DERS_3", GetType(String))
            MyBase.Columns.Add("OGRETMEN_3", GetType(String))
            MyBase.Columns.Add("DERS_4", GetType(String))
            MyBase.Columns.Add("OGRETMEN_4", GetType(String))
            MyBase.Columns.Add("DERS_5", GetType(String))
            MyBase.Columns.Add("OGRETMEN_5", GetType(String))
            MyBase.Columns.Add("DERS_6", GetType(String))
            MyBase.Columns.Add("OGRETMEN_6", GetType(String))
            MyBase.Columns.Add("DERS_7", GetType(String))
            MyBase.Columns.Add("OGRETMEN_7", GetType(String))
            MyBase.Columns.Add("DERS_8", GetType(String))
            MyBase.Columns.Add("OGRETMEN_8", GetType(String))
            MyBase.Columns.Add("DERS_9", GetType(String))
            MyBase.Columns.Add("OGRETMEN_9", GetType(String))
            MyBase.Columns.Add("DERS_10", GetType(String))
            MyBase.Columns.Add("OGRETMEN_10", GetType(String))
            MyBase.Columns.Add("DERS_11", GetType(String))
            MyBase.Columns.Add("OGRETMEN_11", GetType(String))
            MyBase.Columns.Add("DERS_12", GetType(String))
            MyBase.Columns.Add("OGRETMEN_12", GetType(String))
            MyBase.Columns.Add("DERS_13", GetType(String))
            MyBase.Columns.Add("OGRETMEN_13", GetType(String))
            MyBase.Columns.Add("DERS_14", GetType(String))
            MyBase.Columns.Add("OGRETMEN_14", GetType(String))
            MyBase.Columns.Add("DERS_15", GetType(String))
            MyBase.Columns.Add("OGRETMEN_15", GetType(String))
            MyBase.Columns.Add("DERS_16", GetType(String))
            MyBase.Columns.Add("OGRETMEN_16", GetType(String))
            MyBase.Columns.Add("TOPLAM_DERS_SAATI", GetType(Integer))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TABLO_ATAMADataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TABLO_ATAMA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
            MyBase.Columns.Add("SOD_ID", GetType(Integer))
            MyBase.Columns.Add("HAFTA_NO", GetType(Integer))
            MyBase.Columns.Add("SURE", GetType(Integer))
            MyBase.Columns.Add("GUN_ID", GetType(Integer))
            MyBase.Columns.Add("SAAT_ID", GetType(Integer))
            MyBase.Columns.Add("YERLESTIMI", GetType(Boolean))
            MyBase.Columns.Add("CAKILDIMI", GetType(Boolean))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TABLO_DERSDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TABLO_DERS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
            MyBase.Columns.Add("DERS_ADI", GetType(String))
            MyBase.Columns.Add("DERS_KISA_ADI", GetType(String))
            MyBase.Columns.Add("HDS", GetType(Integer))
            MyBase.Columns.Add("DAGILIM_1", GetType(Integer))
            MyBase.Columns.Add("DAGILIM_2", GetType(Integer))
            MyBase.Columns.Add("DAGILIM_3", GetType(Integer))
            MyBase.Columns.Add("DAGILIM_4", GetType(Integer))
            MyBase.Columns.Add("DAGILIM_5", GetType(Integer))
            MyBase.Columns.Add("DAGILIM_6", GetType(Integer))
            MyBase.Columns.Add("DAGILIM_7", GetType(Integer))
            MyBase.Columns.Add("BOLUNEBILIR", GetType(Boolean))
            MyBase.Columns.Add("BIRLESEBILIR", GetType(Boolean))
            MyBase.Columns.Add("RENK", GetType(Integer))
            MyBase.Columns.Add("DERS_SAAT_TABLOSU", GetType(String))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TABLO_DERS_SAATI_KISITLAMADataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TABLO_DERS_SAATI_KISITLAMA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
            MyBase.Columns.Add("DERS_ID", GetType(Integer))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TABLO_DERS_VS_DERS_KISITLAMADataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TABLO_DERS_VS_DERS_KISITLAMA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
            MyBase.Columns.Add("DERS_ID_1", GetType(Integer))
            MyBase.Columns.Add("DERS_ID_2", GetType(Integer))
            MyBase.Columns.Add("KISITLAMA_TIPI", GetType(Integer))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TABLO_GUNDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TABLO_GUN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
            MyBase.Columns.Add("GUN_ADI", GetType(String))
            MyBase.Columns.Add("GUN_KISA_ADI", GetType(String))
            MyBase.Columns.Add("SMS_KULLANICI_ADI", GetType(String))
            MyBase.Columns.Add("SMS_SIFRESI", GetType(String))
            MyBase.Columns.Add("SMS_GONDEREN_ADI", GetType(String))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TABLO_OGRETMENDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TABLO_OGRETMEN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
            MyBase.Columns.Add("ADI", GetType(String))
            MyBase.Columns.Add("KODU", GetType(String))
            MyBase.Columns.Add("BRANSI", GetType(String))
            MyBase.Columns.Add("UNVAN_ID", GetType(Integer))
            MyBase.Columns.Add("NOBET_GUN_ID", GetType(Integer))
            MyBase.Columns.Add("MAX_SAAT_ADEDI", GetType(Integer))
            MyBase.Columns.Add("MAX_KARNIYARIK_ADEDI", GetType(Integer))
            MyBase.Columns.Add("KAPALI_SAAT_TABLOSU_1", GetType(String))
            MyBase.Columns.Add("KAPALI_SAAT_TABLOSU_2", GetType(String))
            MyBase.Columns.Add("KAPALI_SAAT_TABLOSU_3", GetType(String))
            MyBase.Columns.Add("KAPALI_SAAT_TABLOSU_4", GetType(String))
            MyBase.Columns.Add("KAPALI_SAAT_TABLOSU_5", GetType(String))
            MyBase.Columns.Add("KAPALI_SAAT_TABLOSU_6", GetType(String))
            MyBase.Columns.Add("NOBET_YERI", GetType(String))
            MyBase.Columns.Add("SAGP", GetType(String))
            MyBase.Columns.Add("NOBET_GUNLERI", GetType(String))
            MyBase.Columns.Add("SINIF_OGRETMENLIGI", GetType(String))
            MyBase.Columns.Add("KULUP", GetType(String))
            MyBase.Columns.Add("KULLANICI_ADI", GetType(String))
            MyBase.Columns.Add("SIFRESI", GetType(String))
            MyBase.Columns.Add("TELEFONU", GetType(String))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TABLO_OGRETMEN_UNVANDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TABLO_OGRETMEN_UNVAN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TABLO_SAATDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TABLO_SAAT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
            MyBase.Columns.Add("SAAT_ADI", GetType(String))
            MyBase.Columns.Add("HAFTA_ICI", GetType(Boolean))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TABLO_SINIFDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TABLO_SINIF"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
            MyBase.Columns.Add("SINIF_ADI", GetType(String))
            MyBase.Columns.Add("SUBE_ID", GetType(Integer))
            MyBase.Columns.Add("ALAN_ID", GetType(Integer))
            MyBase.Columns.Add("KAPALI_SAAT_TABLOSU", GetType(String))
            MyBase.Columns.Add("SINIF_TIP_ID", GetType(Integer))
            MyBase.Columns.Add("YEMEK_UYGULANIYOR", GetType(Boolean))
            MyBase.Columns.Add("YEMEK_SAATI", GetType(Integer))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TABLO_SINIF_GIRIS_CIKISDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TABLO_SINIF_GIRIS_CIKIS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
            MyBase.Columns.Add("SINIF_ID", GetType(Integer))
            MyBase.Columns.Add("HAFTA_NO", GetType(Integer))
            MyBase.Columns.Add("PAZARTESI_GIRIS", GetType(Integer))
            MyBase.Columns.Add("PAZARTESI_CIKIS", GetType(Integer))
            MyBase.Columns.Add("SALI_GIRIS", GetType(Integer))
            MyBase.Columns.Add("SALI_CIKIS", GetType(Integer))
            MyBase.Columns.Add("CARSAMBA_GIRIS", GetType(Integer))
            MyBase.Columns.Add("CARSAMBA_CIKIS", GetType(Integer))
            MyBase.Columns.Add("PERSEMBE_GIRIS", GetType(Integer))
            MyBase.Columns.Add("PERSEMBE_CIKIS", GetType(Integer))
            MyBase.Columns.Add("CUMA_GIRIS", GetType(Integer))
            MyBase.Columns.Add("CUMA_CIKIS", GetType(Integer))
            MyBase.Columns.Add("CUMARTESI_GIRIS", GetType(Integer))
            MyBase.Columns.Add("CUMARTESI_CIKIS", GetType(Integer))
            MyBase.Columns.Add("PAZAR_GIRIS", GetType(Integer))
            MyBase.Columns.Add("PAZAR_CIKIS", GetType(Integer))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TABLO_SINIF_KADRODataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TABLO_SINIF_KADRO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TABLO_SODDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TABLO_SOD"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            MyBase.Columns.Add("INDEX", GetType(Integer))
            MyBase.Columns.Add("OGRETMEN_SAYISI", GetType(Integer))
            MyBase.Columns.Add("SINIF_ID", GetType(Integer))
            MyBase.Columns.Add("OGRETMEN_ID", GetType(Integer))
            MyBase.Columns.Add("OGRETMEN_ID_1", GetType(Integer))
            MyBase.Columns.Add("OGRETMEN_ID_2", GetType(Integer))
            MyBase.Columns.Add("OGRETMEN_ID_3", GetType(Integer))
            MyBase.Columns.Add("OGRETMEN_ID_4", GetType(Integer))
            MyBase.Columns.Add("OGRETMEN_ID_5", GetType(Integer))
            MyBase.Columns.Add("DERS_ID", GetType(Integer))
            MyBase.Columns.Add("HAFTA_NO", GetType(Integer))
            MyBase.Columns.Add("SINIF_ID_1", GetType(Integer))
            MyBase.Columns.Add("SINIF_ID_2", GetType(Integer))
            MyBase.Columns.Add("SINIF_ID_3", GetType(Integer))
            MyBase.Columns.Add("SINIF_ID_4", GetType(Integer))
            MyBase.Columns.Add("SINIF_ID_5", GetType(Integer))
            MyBase.Columns.Add("SINIF_SAYISI", GetType(Integer))
            MyBase.Columns.Add("OGRETMEN_ID_6", GetType(Integer))
            MyBase.Columns.Add("OGRETMEN_ID_7", GetType(Integer))
            MyBase.Columns.Add("OGRETMEN_ID_8", GetType(Integer))
            MyBase.Columns.Add("OGRETMEN_ID_9", GetType(Integer))
            MyBase.Columns.Add("OGRETMEN_ID_10", GetType(Integer))
            MyBase.Columns.Add("SINIF_ID_6", GetType(Integer))
            MyBase.Columns.Add("SINIF_ID_7", GetType(Integer))
            MyBase.Columns.Add("SINIF_ID_8", GetType(Integer))
            MyBase.Columns.Add("SINIF_ID_9", GetType(Integer))
            MyBase.Columns.Add("SINIF_ID_10", GetType(Integer))
        End Sub
    End Class
End Class
