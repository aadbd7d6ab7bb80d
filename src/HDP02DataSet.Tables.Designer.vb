Option Strict Off
Option Explicit On

Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property Dersler() As DerslerDataTable
        Get
            Return Me.tableDersler
        End Get
    End Property
    
    Public ReadOnly Property Siniflar() As SiniflarDataTable
        Get
            Return Me.tableSiniflar
        End Get
    End Property
    
    Public ReadOnly Property SinifOgleTatili() As SinifOgleTatiliDataTable
        Get
            Return Me.tableSinifOgleTatili
        End Get
    End Property
    
    Public ReadOnly Property Bloklar() As BloklarDataTable
        Get
            Return Me.tableBloklar
        End Get
    End Property
    
    Public ReadOnly Property Ogretmenler() As OgretmenlerDataTable
        Get
            Return Me.tableOgretmenler
        End Get
    End Property
    
    Public ReadOnly Property Branslar() As BranslarDataTable
        Get
            Return Me.tableBranslar
        End Get
    End Property
    
    Public ReadOnly Property Ogr_Bloklar() As Ogr_BloklarDataTable
        Get
            Return Me.tableOgr_Bloklar
        End Get
    End Property
    
    Public Delegate Sub AyniGunDerslerRowChangeEventHandler(ByVal sender As Object, ByVal e As AyniGunDerslerRowChangeEvent)
    
    Public Delegate Sub AyniGunSiniflarRowChangeEventHandler(ByVal sender As Object, ByVal e As AyniGunSiniflarRowChangeEvent)
    
    Public Delegate Sub BagliBloklarRowChangeEventHandler(ByVal sender As Object, ByVal e As BagliBloklarRowChangeEvent)
    
    Public Delegate Sub BaskaGorevRowChangeEventHandler(ByVal sender As Object, ByVal e As BaskaGorevRowChangeEvent)
    
    Public Delegate Sub BaskaOkulRowChangeEventHandler(ByVal sender As Object, ByVal e As BaskaOkulRowChangeEvent)
    
    Public Delegate Sub BaskaOkulGorevSayiRowChangeEventHandler(ByVal sender As Object, ByVal e As BaskaOkulGorevSayiRowChangeEvent)
    
    Public Delegate Sub BloklarRowChangeEventHandler(ByVal sender As Object, ByVal e As BloklarRowChangeEvent)
    
    Public Delegate Sub DerslerRowChangeEventHandler(ByVal sender As Object, ByVal e As DerslerRowChangeEvent)
    
    Public Delegate Sub KomisyonVeKurullarRowChangeEventHandler(ByVal sender As Object, ByVal e As KomisyonVeKurullarRowChangeEvent)
    
    Public Delegate Sub MekanlarRowChangeEventHandler(ByVal sender As Object, ByVal e As MekanlarRowChangeEvent)
    
    Public Delegate Sub OgleTatiliRowChangeEventHandler(ByVal sender As Object, ByVal e As OgleTatiliRowChangeEvent)
    
    Public Delegate Sub Ogr_BloklarRowChangeEventHandler(ByVal sender As Object, ByVal e As Ogr_BloklarRowChangeEvent)
    
    Public Delegate Sub Ogr_DonerNobetRowChangeEventHandler(ByVal sender As Object, ByVal e As Ogr_DonerNobetRowChangeEvent)
    
    Public Delegate Sub Ogr_NobetlerRowChangeEventHandler(ByVal sender As Object, ByVal e As Ogr_NobetlerRowChangeEvent)
    
    Public Delegate Sub OgrencilerRowChangeEventHandler(ByVal sender As Object, ByVal e As OgrencilerRowChangeEvent)
    
    Public Delegate Sub OgretmenlerRowChangeEventHandler(ByVal sender As Object, ByVal e As OgretmenlerRowChangeEvent)
    
    Public Delegate Sub OkulRowChangeEventHandler(ByVal sender As Object, ByVal e As OkulRowChangeEvent)
    
    Public Delegate Sub okulTurleriRowChangeEventHandler(ByVal sender As Object, ByVal e As okulTurleriRowChangeEvent)
    
    Public Delegate Sub SeviyelerRowChangeEventHandler(ByVal sender As Object, ByVal e As SeviyelerRowChangeEvent)
    
    Public Delegate Sub SiniflarRowChangeEventHandler(ByVal sender As Object, ByVal e As SiniflarRowChangeEvent)
    
    Public Delegate Sub SinifOgleTatiliRowChangeEventHandler(ByVal sender As Object, ByVal e As SinifOgleTatiliRowChangeEvent)
    
    Public Delegate Sub TBLARKATABLO103RowChangeEventHandler(ByVal sender As Object, ByVal e As TBLARKATABLO103RowChangeEvent)
    
    Public Delegate Sub TBLARKATABLO11121314RowChangeEventHandler(ByVal sender As Object, ByVal e As TBLARKATABLO11121314RowChangeEvent)
    
    Public Delegate Sub TBLARKATABLO151RowChangeEventHandler(ByVal sender As Object, ByVal e As TBLARKATABLO151RowChangeEvent)
    
    Public Delegate Sub TBLARKATABLO161RowChangeEventHandler(ByVal sender As Object, ByVal e As TBLARKATABLO161RowChangeEvent)
    
    Public Delegate Sub TBLARKATABLO162RowChangeEventHandler(ByVal sender As Object, ByVal e As TBLARKATABLO162RowChangeEvent)
    
    Public Delegate Sub TBLARKATABLO82RowChangeEventHandler(ByVal sender As Object, ByVal e As TBLARKATABLO82RowChangeEvent)
    
    Public Delegate Sub TBLARKATABLO91RowChangeEventHandler(ByVal sender As Object, ByVal e As TBLARKATABLO91RowChangeEvent)
    
    Public Delegate Sub TBLDDCIZELGEDERSSIRARowChangeEventHandler(ByVal sender As Object, ByVal e As TBLDDCIZELGEDERSSIRARowChangeEvent)
    
    Public Delegate Sub TBLHAFTALIKPROGRAMRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLHAFTALIKPROGRAMRowChangeEvent)
    
    Public Delegate Sub TBLONYUZBASLIKRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLONYUZBASLIKRowChangeEvent)
    
    Public Delegate Sub TBLONYUZDERSSAATRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLONYUZDERSSAATRowChangeEvent)
    
    Public Delegate Sub TBLONYUZDIGEROKULRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLONYUZDIGEROKULRowChangeEvent)
    
    Public Delegate Sub TBLONYUZOGRETMENRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLONYUZOGRETMENRowChangeEvent)
    
    Public Delegate Sub VersionRowChangeEventHandler(ByVal sender As Object, ByVal e As VersionRowChangeEvent)
    
    Public Delegate Sub ZamanlarRowChangeEventHandler(ByVal sender As Object, ByVal e As ZamanlarRowChangeEvent)
    
    Public Delegate Sub ZitGruplarRowChangeEventHandler(ByVal sender As Object, ByVal e As ZitGruplarRowChangeEvent)
    
    Public Delegate Sub ZitGunBilgilerRowChangeEventHandler(ByVal sender As Object, ByVal e As ZitGunBilgilerRowChangeEvent)
    
    Public Delegate Sub ZitGunDerslerRowChangeEventHandler(ByVal sender As Object, ByVal e As ZitGunDerslerRowChangeEvent)
    
    Public Delegate Sub ZitGunSiniflarRowChangeEventHandler(ByVal sender As Object, ByVal e As ZitGunSiniflarRowChangeEvent)
    
    Public Delegate Sub ZitOgretmenlerRowChangeEventHandler(ByVal sender As Object, ByVal e As ZitOgretmenlerRowChangeEvent)
    
    Public Class AlanDallarDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlanDallarRow)
        
        Private columnAlanDalKodu As Global.System.Data.DataColumn
        
        Private columnAlanDalAdi As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AlanDallar"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property AlanDalKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlanDalKodu
            End Get
        End Property
        
        Public ReadOnly Property AlanDalAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlanDalAdi
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnAlanDalKodu = MyBase.Columns("AlanDalKodu")
            Me.columnAlanDalAdi = MyBase.Columns("AlanDalAdi")
        End Sub
        
        Private Sub InitClass()
            Me.columnAlanDalKodu = New Global.System.Data.DataColumn("AlanDalKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlanDalKodu)
            Me.columnAlanDalAdi = New Global.System.Data.DataColumn("AlanDalAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlanDalAdi)
            Me.columnAlanDalKodu.AllowDBNull = false
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AlanDallarRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AlanDallarRow)
        End Function
    End Class
    
    Public Class AyniGunBilgilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of AyniGunBilgilerRow)
        
        Private columnAyniGunSiraNo As Global.System.Data.DataColumn
        
        Private columnAyniGunTumSiniflar As Global.System.Data.DataColumn
        
        Private columnAyniGunAciklama As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AyniGunBilgiler"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property AyniGunSiraNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAyniGunSiraNo
            End Get
        End Property
        
        Public ReadOnly Property AyniGunTumSiniflarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAyniGunTumSiniflar
            End Get
        End Property
        
        Public ReadOnly Property AyniGunAciklamaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAyniGunAciklama
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnAyniGunSiraNo = MyBase.Columns("AyniGunSiraNo")
            Me.columnAyniGunTumSiniflar = MyBase.Columns("AyniGunTumSiniflar")
            Me.columnAyniGunAciklama = MyBase.Columns("AyniGunAciklama")
        End Sub
        
        Private Sub InitClass()
            Me.columnAyniGunSiraNo = New Global.System.Data.DataColumn("AyniGunSiraNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAyniGunSiraNo)
            Me.columnAyniGunTumSiniflar = New Global.System.Data.DataColumn("AyniGunTumSiniflar", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAyniGunTumSiniflar)
            Me.columnAyniGunAciklama = New Global.System.Data.DataColumn("AyniGunAciklama", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAyniGunAciklama)
            Me.columnAyniGunSiraNo.AllowDBNull = false
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AyniGunBilgilerRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AyniGunBilgilerRow)
        End Function
    End Class
    
    Partial Public Class AyniGunDerslerDataTable
        Inherits Global.System.Data.TypedTableBase(Of AyniGunDerslerRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AyniGunDersler"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property AyniGunSiraNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAyniGunSiraNo
            End Get
        End Property
        
        Public ReadOnly Property AyniGunDersKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAyniGunDersKodu
            End Get
        End Property
    End Class
    
    Public Class BagliBilgilerDataTable
        Inherits Global.System.Data.TypedTableBase(Of BagliBilgilerRow)
        
        Private columnBagil_No As Global.System.Data.DataColumn
        
        Private columnBagil_Aciklama As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "BagliBilgiler"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property Bagil_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBagil_No
            End Get
        End Property
        
        Public ReadOnly Property Bagil_AciklamaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBagil_Aciklama
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnBagil_No = MyBase.Columns("Bagil_No")
            Me.columnBagil_Aciklama = MyBase.Columns("Bagil_Aciklama")
        End Sub
        
        Private Sub InitClass()
            Me.columnBagil_No = New Global.System.Data.DataColumn("Bagil_No", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagil_No)
            Me.columnBagil_Aciklama = New Global.System.Data.DataColumn("Bagil_Aciklama", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagil_Aciklama)
            Me.columnBagil_No.AllowDBNull = false
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BagliBilgilerRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BagliBilgilerRow)
        End Function
    End Class
    
    Partial Public Class BagliBloklarDataTable
        Inherits Global.System.Data.TypedTableBase(Of BagliBloklarRow)
        
        Private columnBagil_No As Global.System.Data.DataColumn
        
        Private columnDers_Kod As Global.System.Data.DataColumn
        
        Private columnSinif_Kod As Global.System.Data.DataColumn
        
        Private columnBlok_Kardes_Sira_No As Global.System.Data.DataColumn
        
        Private columnGrupNo As Global.System.Data.DataColumn
        
        Private columnisHidden As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "BagliBloklar"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property Bagil_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBagil_No
            End Get
        End Property
        
        Public ReadOnly Property Ders_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers_Kod
            End Get
        End Property
        
        Public ReadOnly Property Sinif_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSinif_Kod
            End Get
        End Property
        
        Public ReadOnly Property Blok_Kardes_Sira_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlok_Kardes_Sira_No
            End Get
        End Property
        
        Public ReadOnly Property GrupNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupNo
            End Get
        End Property
        
        Public ReadOnly Property isHiddenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisHidden
            End Get
        End Property
        
        Public Event BagliBloklarRowChanging As BagliBloklarRowChangeEventHandler
        
        Public Event BagliBloklarRowChanged As BagliBloklarRowChangeEventHandler
        
        Public Event BagliBloklarRowDeleting As BagliBloklarRowChangeEventHandler
        
        Public Event BagliBloklarRowDeleted As BagliBloklarRowChangeEventHandler
        
        Friend Sub InitVars()
            Me.columnBagil_No = MyBase.Columns("Bagil_No")
            Me.columnDers_Kod = MyBase.Columns("Ders_Kod")
            Me.columnSinif_Kod = MyBase.Columns("Sinif_Kod")
            Me.columnBlok_Kardes_Sira_No = MyBase.Columns("Blok_Kardes_Sira_No")
            Me.columnGrupNo = MyBase.Columns("GrupNo")
            Me.columnisHidden = MyBase.Columns("isHidden")
        End Sub
        
        Private Sub InitClass()
            Me.columnBagil_No = New Global.System.Data.DataColumn("Bagil_No", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBagil_No)
            Me.columnDers_Kod = New Global.System.Data.DataColumn("Ders_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers_Kod)
            Me.columnSinif_Kod = New Global.System.Data.DataColumn("Sinif_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSinif_Kod)
            Me.columnBlok_Kardes_Sira_No = New Global.System.Data.DataColumn("Blok_Kardes_Sira_No", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlok_Kardes_Sira_No)
            Me.columnGrupNo = New Global.System.Data.DataColumn("GrupNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupNo)
            Me.columnisHidden = New Global.System.Data.DataColumn("isHidden", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisHidden)
            Me.columnBagil_No.AllowDBNull = false
            Me.columnDers_Kod.AllowDBNull = false
            Me.columnSinif_Kod.AllowDBNull = false
            Me.columnBlok_Kardes_Sira_No.AllowDBNull = false
        End Sub
    End Class
    
    Public Class BranslarDataTable
        Inherits Global.System.Data.TypedTableBase(Of BranslarRow)
        
        Private columnBrans_Kod As Global.System.Data.DataColumn
        
        Private columnBrans_Adi As Global.System.Data.DataColumn
        
        Private columnSecmeliDersOgretmenSayisi As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Branslar"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property Brans_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrans_Kod
            End Get
        End Property
        
        Public ReadOnly Property Brans_AdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrans_Adi
            End Get
        End Property
        
        Public ReadOnly Property SecmeliDersOgretmenSayisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecmeliDersOgretmenSayisi
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnBrans_Kod = MyBase.Columns("Brans_Kod")
            Me.columnBrans_Adi = MyBase.Columns("Brans_Adi")
            Me.columnSecmeliDersOgretmenSayisi = MyBase.Columns("SecmeliDersOgretmenSayisi")
        End Sub
        
        Private Sub InitClass()
            Me.columnBrans_Kod = New Global.System.Data.DataColumn("Brans_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrans_Kod)
            Me.columnBrans_Adi = New Global.System.Data.DataColumn("Brans_Adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrans_Adi)
            Me.columnSecmeliDersOgretmenSayisi = New Global.System.Data.DataColumn("SecmeliDersOgretmenSayisi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecmeliDersOgretmenSayisi)
            Me.columnBrans_Kod.AllowDBNull = false
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BranslarRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BranslarRow)
        End Function
    End Class
    
    Partial Public Class DerslerDataTable
        Inherits Global.System.Data.TypedTableBase(Of DerslerRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Dersler"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property Ders_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers_Kod
            End Get
        End Property
        
        Public ReadOnly Property Ders_AdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers_Adi
            End Get
        End Property
        
        Public ReadOnly Property Ders_Onem_DerecesiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers_Onem_Derecesi
            End Get
        End Property
        
        Public ReadOnly Property Ders_DivideabilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers_Divideability
            End Get
        End Property
        
        Public ReadOnly Property Ders_Toplam_SaatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers_Toplam_Saati
            End Get
        End Property
        
        Public ReadOnly Property Ders_BloklariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers_Bloklari
            End Get
        End Property
        
        Public ReadOnly Property Brans_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrans_Kod
            End Get
        End Property
        
        Public ReadOnly Property Ders_AgirlikColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers_Agirlik
            End Get
        End Property
        
        Public ReadOnly Property Ders_Zaman_TablosuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers_Zaman_Tablosu
            End Get
        End Property
        
        Public ReadOnly Property Ders_ZorlukColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers_Zorluk
            End Get
        End Property
        
        Public ReadOnly Property Ders_TumSinifAraBolmesinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers_TumSinifAraBolmesin
            End Get
        End Property
        
        Public ReadOnly Property isSecmeliDersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisSecmeliDers
            End Get
        End Property
        
        Public ReadOnly Property SecmeliDersGroupAdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecmeliDersGroupAdi
            End Get
        End Property
        
        Public ReadOnly Property AnaSecmeliDersKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnaSecmeliDersKodu
            End Get
        End Property
        
        Public ReadOnly Property GrupNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupNo
            End Get
        End Property
        
        Public ReadOnly Property BlokNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlokNo
            End Get
        End Property
        
        Public ReadOnly Property OgrenciKacDefaAlabilirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgrenciKacDefaAlabilir
            End Get
        End Property
        
        Public ReadOnly Property DersTuruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDersTuru
            End Get
        End Property
        
        Public ReadOnly Property RayNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRayNo
            End Get
        End Property
    End Class
    
    Public Class Mekanlar_BloklarDataTable
        Inherits Global.System.Data.TypedTableBase(Of Mekanlar_BloklarRow)
        
        Private columnMekan_Kod As Global.System.Data.DataColumn
        
        Private columnDers_Kod As Global.System.Data.DataColumn
        
        Private columnSinif_Kod As Global.System.Data.DataColumn
        
        Private columnBlok_Kardes_Sira_No As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Mekanlar_Bloklar"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property Mekan_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMekan_Kod
            End Get
        End Property
        
        Public ReadOnly Property Ders_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers_Kod
            End Get
        End Property
        
        Public ReadOnly Property Sinif_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSinif_Kod
            End Get
        End Property
        
        Public ReadOnly Property Blok_Kardes_Sira_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlok_Kardes_Sira_No
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnMekan_Kod = MyBase.Columns("Mekan_Kod")
            Me.columnDers_Kod = MyBase.Columns("Ders_Kod")
            Me.columnSinif_Kod = MyBase.Columns("Sinif_Kod")
            Me.columnBlok_Kardes_Sira_No = MyBase.Columns("Blok_Kardes_Sira_No")
        End Sub
        
        Private Sub InitClass()
            Me.columnMekan_Kod = New Global.System.Data.DataColumn("Mekan_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMekan_Kod)
            Me.columnDers_Kod = New Global.System.Data.DataColumn("Ders_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers_Kod)
            Me.columnSinif_Kod = New Global.System.Data.DataColumn("Sinif_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSinif_Kod)
            Me.columnBlok_Kardes_Sira_No = New Global.System.Data.DataColumn("Blok_Kardes_Sira_No", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlok_Kardes_Sira_No)
            Me.columnMekan_Kod.AllowDBNull = false
            Me.columnDers_Kod.AllowDBNull = false
            Me.columnSinif_Kod.AllowDBNull = false
            Me.columnBlok_Kardes_Sira_No.AllowDBNull = false
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Mekanlar_BloklarRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Mekanlar_BloklarRow)
        End Function
    End Class
    
    Public Class Nobet_YerleriDataTable
        Inherits Global.System.Data.TypedTableBase(Of Nobet_YerleriRow)
        
        Private columnNobet_Kod As Global.System.Data.DataColumn
        
        Private columnNobet_Yer As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Nobet_Yerleri"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property Nobet_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNobet_Kod
            End Get
        End Property
        
        Public ReadOnly Property Nobet_YerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNobet_Yer
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnNobet_Kod = MyBase.Columns("Nobet_Kod")
            Me.columnNobet_Yer = MyBase.Columns("Nobet_Yer")
        End Sub
        
        Private Sub InitClass()
            Me.columnNobet_Kod = New Global.System.Data.DataColumn("Nobet_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNobet_Kod)
            Me.columnNobet_Yer = New Global.System.Data.DataColumn("Nobet_Yer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNobet_Yer)
            Me.columnNobet_Kod.AllowDBNull = false
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Nobet_YerleriRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Nobet_YerleriRow)
        End Function
    End Class
    
    Public Class OgleDersSinifDataTable
        Inherits Global.System.Data.TypedTableBase(Of OgleDersSinifRow)
        
        Private columnDers_Kod As Global.System.Data.DataColumn
        
        Private columnSinif_Kod As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "OgleDersSinif"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property Ders_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers_Kod
            End Get
        End Property
        
        Public ReadOnly Property Sinif_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSinif_Kod
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnDers_Kod = MyBase.Columns("Ders_Kod")
            Me.columnSinif_Kod = MyBase.Columns("Sinif_Kod")
        End Sub
        
        Private Sub InitClass()
            Me.columnDers_Kod = New Global.System.Data.DataColumn("Ders_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers_Kod)
            Me.columnSinif_Kod = New Global.System.Data.DataColumn("Sinif_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSinif_Kod)
            Me.columnDers_Kod.AllowDBNull = false
            Me.columnSinif_Kod.AllowDBNull = false
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OgleDersSinifRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OgleDersSinifRow)
        End Function
    End Class
    
    Partial Public Class OgleTatiliDataTable
        Inherits Global.System.Data.TypedTableBase(Of OgleTatiliRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "OgleTatili"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property GunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGun
            End Get
        End Property
        
        Public ReadOnly Property SiraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSira
            End Get
        End Property
        
        Public ReadOnly Property BaslamaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBaslama
            End Get
        End Property
        
        Public Event OgleTatiliRowChanging As OgleTatiliRowChangeEventHandler
        
        Public Event OgleTatiliRowChanged As OgleTatiliRowChangeEventHandler
        
        Public Event OgleTatiliRowDeleting As OgleTatiliRowChangeEventHandler
    End Class
    
    Public Class OgrenciSecmeliDersleriDataTable
        Inherits Global.System.Data.TypedTableBase(Of OgrenciSecmeliDersleriRow)
        
        Private columnNo As Global.System.Data.DataColumn
        
        Private columnDers_Kod As Global.System.Data.DataColumn
        
        Private columnSira As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "OgrenciSecmeliDersleri"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo
            End Get
        End Property
        
        Public ReadOnly Property Ders_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers_Kod
            End Get
        End Property
        
        Public ReadOnly Property SiraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSira
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnNo = MyBase.Columns("No")
            Me.columnDers_Kod = MyBase.Columns("Ders_Kod")
            Me.columnSira = MyBase.Columns("Sira")
        End Sub
        
        Private Sub InitClass()
            Me.columnNo = New Global.System.Data.DataColumn("No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo)
            Me.columnDers_Kod = New Global.System.Data.DataColumn("Ders_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers_Kod)
            Me.columnSira = New Global.System.Data.DataColumn("Sira", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSira)
            Me.columnNo.AllowDBNull = false
            Me.columnDers_Kod.AllowDBNull = false
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OgrenciSecmeliDersleriRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OgrenciSecmeliDersleriRow)
        End Function
    End Class
    
    Public Class OgrenciSecmeliDersleriYedekDataTable
        Inherits Global.System.Data.TypedTableBase(Of OgrenciSecmeliDersleriYedekRow)
        
        Private columnNo As Global.System.Data.DataColumn
        
        Private columnDers_Kod As Global.System.Data.DataColumn
        
        Private columnSira As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "OgrenciSecmeliDersleriYedek"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo
            End Get
        End Property
        
        Public ReadOnly Property Ders_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers_Kod
            End Get
        End Property
        
        Public ReadOnly Property SiraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSira
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnNo = MyBase.Columns("No")
            Me.columnDers_Kod = MyBase.Columns("Ders_Kod")
            Me.columnSira = MyBase.Columns("Sira")
        End Sub
        
        Private Sub InitClass()
            Me.columnNo = New Global.System.Data.DataColumn("No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNo)
            Me.columnDers_Kod = New Global.System.Data.DataColumn("Ders_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers_Kod)
            Me.columnSira = New Global.System.Data.DataColumn("Sira", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSira)
            Me.columnNo.AllowDBNull = false
            Me.columnDers_Kod.AllowDBNull = false
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OgrenciSecmeliDersleriYedekRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OgrenciSecmeliDersleriYedekRow)
        End Function
    End Class
    
    Partial Public Class OgretmenlerDataTable
        Inherits Global.System.Data.TypedTableBase(Of OgretmenlerRow)
        
        Private columnOgr_Kod As Global.System.Data.DataColumn
        
        Private columnOgr_Adi As Global.System.Data.DataColumn
        
        Private columnOgr_Soyadi As Global.System.Data.DataColumn
        
        Private columnOgr_Tedrisati As Global.System.Data.DataColumn
        
        Private columnOgr_Z_Ucretli As Global.System.Data.DataColumn
        
        Private columnOgr_Ucretli As Global.System.Data.DataColumn
        
        Private columnOgr_Zaman_Tablosu As Global.System.Data.DataColumn
        
        Private columnXOgr_Oncelik_Sira_No As Global.System.Data.DataColumn
        
        Private columnBrans_Kod As Global.System.Data.DataColumn
        
        Private columnOgr_Sabah_Toplam As Global.System.Data.DataColumn
        
        Private columnOgr_Ogle_Toplam As Global.System.Data.DataColumn
        
        Private columnOgr_Yon As Global.System.Data.DataColumn
        
        Private columnOgr_EgitselKol As Global.System.Data.DataColumn
        
        Private columnOgr_SinifOgr As Global.System.Data.DataColumn
        
        Private columnOgr_EnFazlaSaat As Global.System.Data.DataColumn
        
        Private columnBosSaatOlmasin As Global.System.Data.DataColumn
        
        Private columnKacAdetBos As Global.System.Data.DataColumn
        
        Private columnEnUzunBos As Global.System.Data.DataColumn
        
        Private columnAyniGuneGelmesin As Global.System.Data.DataColumn
        
        Private columnOgrMaxPencere As Global.System.Data.DataColumn
        
        Private columnOgrSira As Global.System.Data.DataColumn
        
        Private columnOgrEgzersiz As Global.System.Data.DataColumn
        
        Private columnOgrKilit As Global.System.Data.DataColumn
        
        Private columnOgrMaas As Global.System.Data.DataColumn
        
        Private columnOgr_BosSaat As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnOgr_Oncelik_Sira_No As Global.System.Data.DataColumn
        
        Private columnFotograf As Global.System.Data.DataColumn
        
        Private columnUnvan As Global.System.Data.DataColumn
        
        Private columnOgr_KisaKodu As Global.System.Data.DataColumn
        
        Private columnidareci As Global.System.Data.DataColumn
        
        Private columnatolyeSefi As Global.System.Data.DataColumn
        
        Private columnalanSefi As Global.System.Data.DataColumn
        
        Private columnkoordinator As Global.System.Data.DataColumn
        
        Private columnOgretmenTipi As Global.System.Data.DataColumn
        
        Private columnTCKimlikNo As Global.System.Data.DataColumn
        
        Private columnDerecesi As Global.System.Data.DataColumn
        
        Private columnMezunOlduguOkul As Global.System.Data.DataColumn
        
        Private columnAciklama As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Ogretmenler"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property Ogr_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_Kod
            End Get
        End Property
        
        Public ReadOnly Property Ogr_AdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_Adi
            End Get
        End Property
        
        Public ReadOnly Property Ogr_SoyadiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_Soyadi
            End Get
        End Property
        
        Public ReadOnly Property Ogr_TedrisatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_Tedrisati
            End Get
        End Property
        
        Public ReadOnly Property Ogr_Z_UcretliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_Z_Ucretli
            End Get
        End Property
        
        Public ReadOnly Property Ogr_UcretliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_Ucretli
            End Get
        End Property
        
        Public ReadOnly Property Ogr_Zaman_TablosuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_Zaman_Tablosu
            End Get
        End Property
        
        Public ReadOnly Property XOgr_Oncelik_Sira_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXOgr_Oncelik_Sira_No
            End Get
        End Property
        
        Public ReadOnly Property Brans_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrans_Kod
            End Get
        End Property
        
        Public ReadOnly Property Ogr_Sabah_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_Sabah_Toplam
            End Get
        End Property
        
        Public ReadOnly Property Ogr_Ogle_ToplamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_Ogle_Toplam
            End Get
        End Property
        
        Public ReadOnly Property Ogr_YonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_Yon
            End Get
        End Property
        
        Public ReadOnly Property Ogr_EgitselKolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_EgitselKol
            End Get
        End Property
        
        Public ReadOnly Property Ogr_SinifOgrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_SinifOgr
            End Get
        End Property
        
        Public ReadOnly Property Ogr_EnFazlaSaatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_EnFazlaSaat
            End Get
        End Property
        
        Public ReadOnly Property BosSaatOlmasinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBosSaatOlmasin
            End Get
        End Property
        
        Public ReadOnly Property KacAdetBosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKacAdetBos
            End Get
        End Property
        
        Public ReadOnly Property EnUzunBosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnUzunBos
            End Get
        End Property
        
        Public ReadOnly Property AyniGuneGelmesinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAyniGuneGelmesin
            End Get
        End Property
        
        Public ReadOnly Property OgrMaxPencereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgrMaxPencere
            End Get
        End Property
        
        Public ReadOnly Property OgrSiraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgrSira
            End Get
        End Property
        
        Public ReadOnly Property OgrEgzersizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgrEgzersiz
            End Get
        End Property
        
        Public ReadOnly Property OgrKilitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgrKilit
            End Get
        End Property
        
        Public ReadOnly Property OgrMaasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgrMaas
            End Get
        End Property
        
        Public ReadOnly Property Ogr_BosSaatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_BosSaat
            End Get
        End Property
        
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        Public ReadOnly Property Ogr_Oncelik_Sira_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_Oncelik_Sira_No
            End Get
        End Property
        
        Public ReadOnly Property FotografColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFotograf
            End Get
        End Property
        
        Public ReadOnly Property UnvanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnvan
            End Get
        End Property
        
        Public ReadOnly Property Ogr_KisaKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_KisaKodu
            End Get
        End Property
        
        Public ReadOnly Property idareciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidareci
            End Get
        End Property
        
        Public ReadOnly Property atolyeSefiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatolyeSefi
            End Get
        End Property
        
        Public ReadOnly Property alanSefiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalanSefi
            End Get
        End Property
        
        Public ReadOnly Property koordinatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkoordinator
            End Get
        End Property
        
        Public ReadOnly Property OgretmenTipiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgretmenTipi
            End Get
        End Property
        
        Public ReadOnly Property TCKimlikNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTCKimlikNo
            End Get
        End Property
        
        Public ReadOnly Property DerecesiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDerecesi
            End Get
        End Property
        
        Public ReadOnly Property MezunOlduguOkulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMezunOlduguOkul
            End Get
        End Property
    End Class
    
    Public Class OkulDersleriDataTable
        Inherits Global.System.Data.TypedTableBase(Of OkulDersleriRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "OkulDersleri"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OkulDersleriRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OkulDersleriRow)
        End Function
    End Class
    
    Partial Public Class okulTurleriDataTable
        Inherits Global.System.Data.TypedTableBase(Of okulTurleriRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "okulTurleri"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public Event okulTurleriRowChanging As okulTurleriRowChangeEventHandler
    End Class
    
    Partial Public Class SinifOgleTatiliDataTable
        Inherits Global.System.Data.TypedTableBase(Of SinifOgleTatiliRow)
        
        Public ReadOnly Property Sinif_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSinif_Kod
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnSinif_Kod = MyBase.Columns("Sinif_Kod")
            Me.columnGun = MyBase.Columns("Gun")
            Me.columnSira = MyBase.Columns("Sira")
            Me.columnBaslama = MyBase.Columns("Baslama")
        End Sub
        
        Private Sub InitClass()
            Me.columnSinif_Kod = New Global.System.Data.DataColumn("Sinif_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSinif_Kod)
            Me.columnGun = New Global.System.Data.DataColumn("Gun", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGun)
            Me.columnSira = New Global.System.Data.DataColumn("Sira", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSira)
            Me.columnBaslama = New Global.System.Data.DataColumn("Baslama", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBaslama)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SinifOgleTatiliRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SinifOgleTatiliRow)
        End Function
    End Class
    
    Public Class TBLARKATABLO101DataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLARKATABLO101Row)
        
        Private columnOGRTMEZUN As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLARKATABLO101"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property OGRTMEZUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOGRTMEZUN
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnOGRTMEZUN = MyBase.Columns("OGRTMEZUN")
        End Sub
        
        Private Sub InitClass()
            Me.columnOGRTMEZUN = New Global.System.Data.DataColumn("OGRTMEZUN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOGRTMEZUN)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLARKATABLO101Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLARKATABLO101Row)
        End Function
    End Class
    
    Public Class TBLARKATABLO102DataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLARKATABLO102Row)
        
        Private columnLNGSIRA As Global.System.Data.DataColumn
        
        Private columnBRANS As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLARKATABLO102"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property LNGSIRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGSIRA
            End Get
        End Property
        
        Public ReadOnly Property BRANSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBRANS
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnLNGSIRA = MyBase.Columns("LNGSIRA")
            Me.columnBRANS = MyBase.Columns("BRANS")
        End Sub
        
        Private Sub InitClass()
            Me.columnLNGSIRA = New Global.System.Data.DataColumn("LNGSIRA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGSIRA)
            Me.columnBRANS = New Global.System.Data.DataColumn("BRANS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRANS)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLARKATABLO102Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLARKATABLO102Row)
        End Function
    End Class
    
    Partial Public Class TBLARKATABLO103DataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLARKATABLO103Row)
        
        Private columnLNGSATIR As Global.System.Data.DataColumn
        
        Private columnLNGSUTUN As Global.System.Data.DataColumn
        
        Private columnDEGER As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLARKATABLO103"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property LNGSATIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGSATIR
            End Get
        End Property
        
        Public ReadOnly Property LNGSUTUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGSUTUN
            End Get
        End Property
        
        Public ReadOnly Property DEGERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEGER
            End Get
        End Property
        
        Public Event TBLARKATABLO103RowChanging As TBLARKATABLO103RowChangeEventHandler
        
        Public Event TBLARKATABLO103RowChanged As TBLARKATABLO103RowChangeEventHandler
        
        Public Event TBLARKATABLO103RowDeleting As TBLARKATABLO103RowChangeEventHandler
        
        Public Event TBLARKATABLO103RowDeleted As TBLARKATABLO103RowChangeEventHandler
        
        Friend Sub InitVars()
            Me.columnLNGSATIR = MyBase.Columns("LNGSATIR")
            Me.columnLNGSUTUN = MyBase.Columns("LNGSUTUN")
            Me.columnDEGER = MyBase.Columns("DEGER")
        End Sub
        
        Private Sub InitClass()
            Me.columnLNGSATIR = New Global.System.Data.DataColumn("LNGSATIR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGSATIR)
            Me.columnLNGSUTUN = New Global.System.Data.DataColumn("LNGSUTUN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGSUTUN)
            Me.columnDEGER = New Global.System.Data.DataColumn("DEGER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEGER)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLARKATABLO103Row(builder)
        End Function
    End Class
    
    Partial Public Class TBLARKATABLO151DataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLARKATABLO151Row)
        
        Public ReadOnly Property BASLIKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBASLIK
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnGRUP = MyBase.Columns("GRUP")
            Me.columnLNGSIRA = MyBase.Columns("LNGSIRA")
            Me.columnBASLIK = MyBase.Columns("BASLIK")
        End Sub
        
        Private Sub InitClass()
            Me.columnGRUP = New Global.System.Data.DataColumn("GRUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUP)
            Me.columnLNGSIRA = New Global.System.Data.DataColumn("LNGSIRA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGSIRA)
            Me.columnBASLIK = New Global.System.Data.DataColumn("BASLIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBASLIK)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLARKATABLO151Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLARKATABLO151Row)
        End Function
    End Class
    
    Partial Public Class TBLARKATABLO152DataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLARKATABLO152Row)
        
        Private columnLNGSIRA As Global.System.Data.DataColumn
        
        Private columnSINIFBOLUM As Global.System.Data.DataColumn
        
        Private columnOGRENCI As Global.System.Data.DataColumn
        
        Private columnGOREVLI As Global.System.Data.DataColumn
        
        Private columnGRUP As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLARKATABLO152"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property LNGSIRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGSIRA
            End Get
        End Property
        
        Public ReadOnly Property SINIFBOLUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSINIFBOLUM
            End Get
        End Property
        
        Public ReadOnly Property OGRENCIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOGRENCI
            End Get
        End Property
        
        Public ReadOnly Property GOREVLIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGOREVLI
            End Get
        End Property
        
        Public ReadOnly Property GRUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGRUP
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnLNGSIRA = MyBase.Columns("LNGSIRA")
            Me.columnSINIFBOLUM = MyBase.Columns("SINIFBOLUM")
            Me.columnOGRENCI = MyBase.Columns("OGRENCI")
            Me.columnGOREVLI = MyBase.Columns("GOREVLI")
            Me.columnGRUP = MyBase.Columns("GRUP")
        End Sub
        
        Private Sub InitClass()
            Me.columnLNGSIRA = New Global.System.Data.DataColumn("LNGSIRA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGSIRA)
            Me.columnSINIFBOLUM = New Global.System.Data.DataColumn("SINIFBOLUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSINIFBOLUM)
            Me.columnOGRENCI = New Global.System.Data.DataColumn("OGRENCI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOGRENCI)
            Me.columnGOREVLI = New Global.System.Data.DataColumn("GOREVLI", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOREVLI)
            Me.columnGRUP = New Global.System.Data.DataColumn("GRUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRUP)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLARKATABLO152Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLARKATABLO152Row)
        End Function
    End Class
    
    Partial Public Class TBLARKATABLO162DataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLARKATABLO162Row)
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLARKATABLO162Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLARKATABLO162Row)
        End Function
    End Class
    
    Public Class TBLARKATABLO81DataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLARKATABLO81Row)
        
        Private columnLNGDERSSIRA As Global.System.Data.DataColumn
        
        Private columnDERSADI As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLARKATABLO81"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property LNGDERSSIRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGDERSSIRA
            End Get
        End Property
        
        Public ReadOnly Property DERSADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDERSADI
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnLNGDERSSIRA = MyBase.Columns("LNGDERSSIRA")
            Me.columnDERSADI = MyBase.Columns("DERSADI")
        End Sub
        
        Private Sub InitClass()
            Me.columnLNGDERSSIRA = New Global.System.Data.DataColumn("LNGDERSSIRA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGDERSSIRA)
            Me.columnDERSADI = New Global.System.Data.DataColumn("DERSADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDERSADI)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLARKATABLO81Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLARKATABLO81Row)
        End Function
    End Class
    
    Partial Public Class TBLARKATABLO82DataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLARKATABLO82Row)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLARKATABLO82"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property LNGSUTUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGSUTUN
            End Get
        End Property
        
        Public ReadOnly Property LNGSATIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGSATIR
            End Get
        End Property
        
        Public ReadOnly Property DEGERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEGER
            End Get
        End Property
        
        Public Event TBLARKATABLO82RowChanging As TBLARKATABLO82RowChangeEventHandler
        
        Public Event TBLARKATABLO82RowChanged As TBLARKATABLO82RowChangeEventHandler
        
        Public Event TBLARKATABLO82RowDeleting As TBLARKATABLO82RowChangeEventHandler
    End Class
    
    Public Class TBLARKATABLO92DataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLARKATABLO92Row)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLARKATABLO92"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLARKATABLO92Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLARKATABLO92Row)
        End Function
    End Class
    
    Partial Public Class TBLDDCIZELGEDERSSIRADataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLDDCIZELGEDERSSIRARow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLDDCIZELGEDERSSIRA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public Event TBLDDCIZELGEDERSSIRARowChanging As TBLDDCIZELGEDERSSIRARowChangeEventHandler
        
        Public Event TBLDDCIZELGEDERSSIRARowChanged As TBLDDCIZELGEDERSSIRARowChangeEventHandler
        
        Public Event TBLDDCIZELGEDERSSIRARowDeleting As TBLDDCIZELGEDERSSIRARowChangeEventHandler
        
        Public Event TBLDDCIZELGEDERSSIRARowDeleted As TBLDDCIZELGEDERSSIRARowChangeEventHandler
    End Class
    
    Partial Public Class TBLONYUZDERSDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLONYUZDERSRow)
        
        Public ReadOnly Property LNGSIRANOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGSIRANO
            End Get
        End Property
        
        Public ReadOnly Property TXTDERSADIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTXTDERSADI
            End Get
        End Property
        
        Public ReadOnly Property BYTHFTDERSSAATIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBYTHFTDERSSAATI
            End Get
        End Property
        
        Public ReadOnly Property LNGSAYFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGSAYFA
            End Get
        End Property
        
        Public ReadOnly Property TXTDERSKODUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTXTDERSKODU
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnLNGSIRANO = MyBase.Columns("LNGSIRANO")
            Me.columnTXTDERSADI = MyBase.Columns("TXTDERSADI")
            Me.columnBYTHFTDERSSAATI = MyBase.Columns("BYTHFTDERSSAATI")
            Me.columnLNGSAYFA = MyBase.Columns("LNGSAYFA")
            Me.columnTXTDERSKODU = MyBase.Columns("TXTDERSKODU")
        End Sub
        
        Private Sub InitClass()
            Me.columnLNGSIRANO = New Global.System.Data.DataColumn("LNGSIRANO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGSIRANO)
            Me.columnTXTDERSADI = New Global.System.Data.DataColumn("TXTDERSADI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTXTDERSADI)
            Me.columnBYTHFTDERSSAATI = New Global.System.Data.DataColumn("BYTHFTDERSSAATI", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBYTHFTDERSSAATI)
            Me.columnLNGSAYFA = New Global.System.Data.DataColumn("LNGSAYFA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGSAYFA)
            Me.columnTXTDERSKODU = New Global.System.Data.DataColumn("TXTDERSKODU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTXTDERSKODU)
            Me.columnLNGSIRANO.AllowDBNull = false
            Me.columnLNGSAYFA.AllowDBNull = false
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLONYUZDERSRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLONYUZDERSRow)
        End Function
    End Class
    
    Partial Public Class TBLONYUZDERSSAATDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLONYUZDERSSAATRow)
        
        Private columnLNGSUTUN As Global.System.Data.DataColumn
        
        Private columnLNGSATIR As Global.System.Data.DataColumn
        
        Private columnBYTDERSSAATI As Global.System.Data.DataColumn
        
        Private columnLNGSAYFA As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLONYUZDERSSAAT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property LNGSUTUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGSUTUN
            End Get
        End Property
        
        Public ReadOnly Property LNGSATIRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGSATIR
            End Get
        End Property
        
        Public ReadOnly Property BYTDERSSAATIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBYTDERSSAATI
            End Get
        End Property
        
        Public ReadOnly Property LNGSAYFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGSAYFA
            End Get
        End Property
        
        Public Event TBLONYUZDERSSAATRowChanging As TBLONYUZDERSSAATRowChangeEventHandler
        
        Public Event TBLONYUZDERSSAATRowDeleting As TBLONYUZDERSSAATRowChangeEventHandler
        
        Public Event TBLONYUZDERSSAATRowDeleted As TBLONYUZDERSSAATRowChangeEventHandler
        
        Friend Sub InitVars()
            Me.columnLNGSUTUN = MyBase.Columns("LNGSUTUN")
            Me.columnLNGSATIR = MyBase.Columns("LNGSATIR")
            Me.columnBYTDERSSAATI = MyBase.Columns("BYTDERSSAATI")
            Me.columnLNGSAYFA = MyBase.Columns("LNGSAYFA")
        End Sub
        
        Private Sub InitClass()
            Me.columnLNGSUTUN = New Global.System.Data.DataColumn("LNGSUTUN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGSUTUN)
            Me.columnLNGSATIR = New Global.System.Data.DataColumn("LNGSATIR", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGSATIR)
            Me.columnBYTDERSSAATI = New Global.System.Data.DataColumn("BYTDERSSAATI", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBYTDERSSAATI)
            Me.columnLNGSAYFA = New Global.System.Data.DataColumn("LNGSAYFA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGSAYFA)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLONYUZDERSSAATRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLONYUZDERSSAATRow)
        End Function
    End Class
    
    Public Class TBLONYUZSATIRSONUDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLONYUZSATIRSONURow)
        
        Private columnLNGSIRANO As Global.System.Data.DataColumn
        
        Private columnTXTSINIFLAR As Global.System.Data.DataColumn
        
        Private columnTXTGRUPSAYI As Global.System.Data.DataColumn
        
        Private columnLNGAYLIKTOPLAM As Global.System.Data.DataColumn
        
        Private columnLNGUCRETLITOPLAM As Global.System.Data.DataColumn
        
        Private columnTXTDERECE As Global.System.Data.DataColumn
        
        Private columnLNGDERSSAATI1 As Global.System.Data.DataColumn
        
        Private columnLNGDERSSAATI2 As Global.System.Data.DataColumn
        
        Private columnLNGDERSSAATI3 As Global.System.Data.DataColumn
        
        Private columnLNGDERSSAATI4 As Global.System.Data.DataColumn
        
        Private columnLNGDERSSAATI5 As Global.System.Data.DataColumn
        
        Private columnLNGDERSSAATI6 As Global.System.Data.DataColumn
        
        Private columnLNGTOPLAMSAAT As Global.System.Data.DataColumn
        
        Private columnTXTDUSUNCELER As Global.System.Data.DataColumn
        
        Private columnLNGSAYFA As Global.System.Data.DataColumn
        
        Private columnLNGYAYGINEGITIM As Global.System.Data.DataColumn
        
        Private columnLNGAYLIKOKULDA As Global.System.Data.DataColumn
        
        Private columnLNGAYLIKISLETMEDE As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLONYUZSATIRSONU"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public ReadOnly Property LNGSIRANOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGSIRANO
            End Get
        End Property
        
        Public ReadOnly Property TXTSINIFLARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTXTSINIFLAR
            End Get
        End Property
        
        Public ReadOnly Property TXTGRUPSAYIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTXTGRUPSAYI
            End Get
        End Property
        
        Public ReadOnly Property LNGAYLIKTOPLAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGAYLIKTOPLAM
            End Get
        End Property
        
        Public ReadOnly Property LNGUCRETLITOPLAMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGUCRETLITOPLAM
            End Get
        End Property
        
        Public ReadOnly Property TXTDERECEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTXTDERECE
            End Get
        End Property
        
        Public ReadOnly Property LNGDERSSAATI1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGDERSSAATI1
            End Get
        End Property
        
        Public ReadOnly Property LNGDERSSAATI2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGDERSSAATI2
            End Get
        End Property
        
        Public ReadOnly Property LNGDERSSAATI3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGDERSSAATI3
            End Get
        End Property
        
        Public ReadOnly Property LNGDERSSAATI4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGDERSSAATI4
            End Get
        End Property
        
        Public ReadOnly Property LNGDERSSAATI5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGDERSSAATI5
            End Get
        End Property
        
        Public ReadOnly Property LNGDERSSAATI6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGDERSSAATI6
            End Get
        End Property
        
        Public ReadOnly Property LNGTOPLAMSAATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGTOPLAMSAAT
            End Get
        End Property
        
        Public ReadOnly Property TXTDUSUNCELERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTXTDUSUNCELER
            End Get
        End Property
        
        Public ReadOnly Property LNGSAYFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGSAYFA
            End Get
        End Property
        
        Public ReadOnly Property LNGYAYGINEGITIMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGYAYGINEGITIM
            End Get
        End Property
        
        Public ReadOnly Property LNGAYLIKOKULDAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGAYLIKOKULDA
            End Get
        End Property
        
        Public ReadOnly Property LNGAYLIKISLETMEDEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGAYLIKISLETMEDE
            End Get
        End Property
        
        Friend Sub InitVars()
            Me.columnLNGSIRANO = MyBase.Columns("LNGSIRANO")
            Me.columnTXTSINIFLAR = MyBase.Columns("TXTSINIFLAR")
            Me.columnTXTGRUPSAYI = MyBase.Columns("TXTGRUPSAYI")
            Me.columnLNGAYLIKTOPLAM = MyBase.Columns("LNGAYLIKTOPLAM")
            Me.columnLNGUCRETLITOPLAM = MyBase.Columns("LNGUCRETLITOPLAM")
            Me.columnTXTDERECE = MyBase.Columns("TXTDERECE")
            Me.columnLNGDERSSAATI1 = MyBase.Columns("LNGDERSSAATI1")
            Me.columnLNGDERSSAATI2 = MyBase.Columns("LNGDERSSAATI2")
            Me.columnLNGDERSSAATI3 = MyBase.Columns("LNGDERSSAATI3")
            Me.columnLNGDERSSAATI4 = MyBase.Columns("LNGDERSSAATI4")
            Me.columnLNGDERSSAATI5 = MyBase.Columns("LNGDERSSAATI5")
            Me.columnLNGDERSSAATI6 = MyBase.Columns("LNGDERSSAATI6")
            Me.columnLNGTOPLAMSAAT = MyBase.Columns("LNGTOPLAMSAAT")
            Me.columnTXTDUSUNCELER = MyBase.Columns("TXTDUSUNCELER")
            Me.columnLNGSAYFA = MyBase.Columns("LNGSAYFA")
            Me.columnLNGYAYGINEGITIM = MyBase.Columns("LNGYAYGINEGITIM")
            Me.columnLNGAYLIKOKULDA = MyBase.Columns("LNGAYLIKOKULDA")
            Me.columnLNGAYLIKISLETMEDE = MyBase.Columns("LNGAYLIKISLETMEDE")
        End Sub
        
        Private Sub InitClass()
            Me.columnLNGSIRANO = New Global.System.Data.DataColumn("LNGSIRANO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGSIRANO)
            Me.columnTXTSINIFLAR = New Global.System.Data.DataColumn("TXTSINIFLAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTXTSINIFLAR)
            Me.columnTXTGRUPSAYI = New Global.System.Data.DataColumn("TXTGRUPSAYI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTXTGRUPSAYI)
            Me.columnLNGAYLIKTOPLAM = New Global.System.Data.DataColumn("LNGAYLIKTOPLAM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGAYLIKTOPLAM)
            Me.columnLNGUCRETLITOPLAM = New Global.System.Data.DataColumn("LNGUCRETLITOPLAM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGUCRETLITOPLAM)
            Me.columnTXTDERECE = New Global.System.Data.DataColumn("TXTDERECE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTXTDERECE)
            Me.columnLNGDERSSAATI1 = New Global.System.Data.DataColumn("LNGDERSSAATI1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGDERSSAATI1)
            Me.columnLNGDERSSAATI2 = New Global.System.Data.DataColumn("LNGDERSSAATI2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGDERSSAATI2)
            Me.columnLNGDERSSAATI3 = New Global.System.Data.DataColumn("LNGDERSSAATI3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGDERSSAATI3)
            Me.columnLNGDERSSAATI4 = New Global.System.Data.DataColumn("LNGDERSSAATI4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGDERSSAATI4)
            Me.columnLNGDERSSAATI5 = New Global.System.Data.DataColumn("LNGDERSSAATI5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGDERSSAATI5)
            Me.columnLNGDERSSAATI6 = New Global.System.Data.DataColumn("LNGDERSSAATI6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGDERSSAATI6)
            Me.columnLNGTOPLAMSAAT = New Global.System.Data.DataColumn("LNGTOPLAMSAAT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGTOPLAMSAAT)
            Me.columnTXTDUSUNCELER = New Global.System.Data.DataColumn("TXTDUSUNCELER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTXTDUSUNCELER)
            Me.columnLNGSAYFA = New Global.System.Data.DataColumn("LNGSAYFA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGSAYFA)
            Me.columnLNGYAYGINEGITIM = New Global.System.Data.DataColumn("LNGYAYGINEGITIM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGYAYGINEGITIM)
            Me.columnLNGAYLIKOKULDA = New Global.System.Data.DataColumn("LNGAYLIKOKULDA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGAYLIKOKULDA)
            Me.columnLNGAYLIKISLETMEDE = New Global.System.Data.DataColumn("LNGAYLIKISLETMEDE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGAYLIKISLETMEDE)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLONYUZSATIRSONURow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLONYUZSATIRSONURow)
        End Function
    End Class
    
    Public Class VeliGorusmeleriDataTable
        Inherits Global.System.Data.TypedTableBase(Of VeliGorusmeleriRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "VeliGorusmeleri"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VeliGorusmeleriRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VeliGorusmeleriRow)
        End Function
    End Class
    
    Partial Public Class VersionDataTable
        Inherits Global.System.Data.TypedTableBase(Of VersionRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Version"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Public Event VersionRowChanging As VersionRowChangeEventHandler
        
        Public Event VersionRowDeleting As VersionRowChangeEventHandler
        
        Public Event VersionRowDeleted As VersionRowChangeEventHandler
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VersionRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VersionRow)
        End Function
    End Class
    
    Partial Public Class ZumreBranslariDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZumreBranslariRow)
        
        Friend Sub InitVars()
            Me.columnBrans_Kod = MyBase.Columns("Brans_Kod")
            Me.columnZumre_Kod = MyBase.Columns("Zumre_Kod")
        End Sub
        
        Private Sub InitClass()
            Me.columnBrans_Kod = New Global.System.Data.DataColumn("Brans_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrans_Kod)
            Me.columnZumre_Kod = New Global.System.Data.DataColumn("Zumre_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZumre_Kod)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZumreBranslariRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZumreBranslariRow)
        End Function
    End Class
    
    Partial Public Class ZumrelerDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZumrelerRow)
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Zumreler"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        Friend Sub InitVars()
        End Sub
        
        Private Sub InitClass()
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ZumrelerRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ZumrelerRow)
        End Function
    End Class
    
End Class
