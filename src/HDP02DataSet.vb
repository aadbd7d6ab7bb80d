' Holds typed references to a fixed set of tables and relations kept in the base DataSet's Tables
' and Relations collections, and rebinds them by name. InitVars makes one pass over the tables in
' the order they are declared. It casts each entry found under a fixed name to its typed class,
' stores it in a private field and, on request, lets that table initialise itself. It then looks
' up each relation by its own name into a field of its own. The fields are only as current as the
' last InitVars call, so any change to the collections' contents must be followed by another call
' before the fields are read.
Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Each table field caches a typed reference into MyBase.Tables. In this file only InitVars
    ''' assigns it. It stays Nothing until InitVars runs, and also when the collection has no table
    ''' of that name.
    ''' </summary>
    Private tableAlanDallar As AlanDallarDataTable
    
    ''' <summary>
    ''' Like every table field here, it is typed to its own DataTable subclass, so the cast in
    ''' InitVars ties the lookup string to the class. A wrong string yields Nothing or an
    ''' InvalidCastException at run time rather than a compile error.
    ''' </summary>
    Private tableAyniGunBilgiler As AyniGunBilgilerDataTable
    
    Private tableAyniGunDersler As AyniGunDerslerDataTable
    
    Private tableAyniGunSiniflar As AyniGunSiniflarDataTable
    
    Private tableBagliBilgiler As BagliBilgilerDataTable
    
    Private tableBagliBloklar As BagliBloklarDataTable
    
    Private tableBaskaGorev As BaskaGorevDataTable
    
    Private tableBaskaOkul As BaskaOkulDataTable
    
    ''' <summary>
    ''' BaskaOkulGorevSayi is a separate table from BaskaOkul and is found under its own full name.
    ''' The string indexer matches whole names, so a lookup for one never returns the other even
    ''' though one name begins with the other.
    ''' </summary>
    Private tableBaskaOkulGorevSayi As BaskaOkulGorevSayiDataTable
    
    Private tableBloklar As BloklarDataTable
    
    Private tableBranslar As BranslarDataTable
    
    Private tableDersler As DerslerDataTable
    
    Private tableKomisyonVeKurullar As KomisyonVeKurullarDataTable
    
    Private tableMekanlar As MekanlarDataTable
    
    Private tableMekanlar_Bloklar As Mekanlar_BloklarDataTable
    
    Private tableNobet_Yerleri As Nobet_YerleriDataTable
    
    Private tableOgleDersSinif As OgleDersSinifDataTable
    
    Private tableOgleTatili As OgleTatiliDataTable
    
    Private tableOgr_Bloklar As Ogr_BloklarDataTable
    
    Private tableOgr_DonerNobet As Ogr_DonerNobetDataTable
    
    Private tableOgr_Nobetler As Ogr_NobetlerDataTable
    
    Private tableOgrenciler As OgrencilerDataTable
    
    ''' <summary>
    ''' This table and the Yedek table declared next have separate classes, separate lookup strings
    ''' and separate relation fields. A change to the name or class of one of them does not carry
    ''' over to the other and has to be made twice.
    ''' </summary>
    Private tableOgrenciSecmeliDersleri As OgrenciSecmeliDersleriDataTable
    
    Private tableOgrenciSecmeliDersleriYedek As OgrenciSecmeliDersleriYedekDataTable
    
    Private tableOgretmenler As OgretmenlerDataTable
    
    Private tableOkul As OkulDataTable
    
    Private tableOkulDersleri As OkulDersleriDataTable
    
    ''' <summary>
    ''' The lowercase first letter matches the lookup string okulTurleri used in InitVars. The
    ''' Tables string indexer falls back to a case-insensitive match when no exact match exists, so
    ''' a table stored as OkulTurleri would still be found, provided no two tables differ only by
    ''' case.
    ''' </summary>
    Private tableokulTurleri As okulTurleriDataTable
    
    Private tableSeviyeler As SeviyelerDataTable
    
    Private tableSiniflar As SiniflarDataTable
    
    Private tableSinifOgleTatili As SinifOgleTatiliDataTable
    
    ''' <summary>
    ''' The TBLARKATABLO fields differ only in their digits, and those digits are part of both the
    ''' table name and the class name. A field cannot receive another one's cast, but a string with
    ''' the wrong digits is simply looked up as a different name.
    ''' </summary>
    Private tableTBLARKATABLO101 As TBLARKATABLO101DataTable
    
    Private tableTBLARKATABLO102 As TBLARKATABLO102DataTable
    
    Private tableTBLARKATABLO103 As TBLARKATABLO103DataTable
    
    Private tableTBLARKATABLO11121314 As TBLARKATABLO11121314DataTable
    
    Private tableTBLARKATABLO151 As TBLARKATABLO151DataTable
    
    Private tableTBLARKATABLO152 As TBLARKATABLO152DataTable
    
    Private tableTBLARKATABLO161 As TBLARKATABLO161DataTable
    
    Private tableTBLARKATABLO162 As TBLARKATABLO162DataTable
    
    Private tableTBLARKATABLO81 As TBLARKATABLO81DataTable
    
    Private tableTBLARKATABLO82 As TBLARKATABLO82DataTable
    
    Private tableTBLARKATABLO91 As TBLARKATABLO91DataTable
    
    Private tableTBLARKATABLO92 As TBLARKATABLO92DataTable
    
    Private tableTBLDDCIZELGEDERSSIRA As TBLDDCIZELGEDERSSIRADataTable
    
    Private tableTBLHAFTALIKPROGRAM As TBLHAFTALIKPROGRAMDataTable
    
    Private tableTBLONYUZBASLIK As TBLONYUZBASLIKDataTable
    
    Private tableTBLONYUZDERS As TBLONYUZDERSDataTable
    
    Private tableTBLONYUZDERSSAAT As TBLONYUZDERSSAATDataTable
    
    Private tableTBLONYUZDIGEROKUL As TBLONYUZDIGEROKULDataTable
    
    Private tableTBLONYUZOGRETMEN As TBLONYUZOGRETMENDataTable
    
    Private tableTBLONYUZSATIRSONU As TBLONYUZSATIRSONUDataTable
    
    Private tableVeliGorusmeleri As VeliGorusmeleriDataTable
    
    Private tableVersion As VersionDataTable
    
    Private tableZamanlar As ZamanlarDataTable
    
    Private tableZitGruplar As ZitGruplarDataTable
    
    Private tableZitGunBilgiler As ZitGunBilgilerDataTable
    
    Private tableZitGunDersler As ZitGunDerslerDataTable
    
    Private tableZitGunSiniflar As ZitGunSiniflarDataTable
    
    Private tableZitOgretmenler As ZitOgretmenlerDataTable
    
    Private tableZumreBranslari As ZumreBranslariDataTable
    
    ''' <summary>
    ''' This is the last table field. InitVars binds the tables in exactly this declaration order,
    ''' ending here, and only then starts on the relations.
    ''' </summary>
    Private tableZumreler As ZumrelerDataTable
    
    ''' <summary>
    ''' Relation fields cache entries of Me.Relations by name. They are filled without reading any
    ''' table field, and a relation missing from the collection leaves its field Nothing.
    ''' </summary>
    Private relationAyniBilgiAyniDers As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Unlike the table fields, every relation field has the same DataRelation type, so the
    ''' compiler cannot tell one from another. Only the string paired with each field in InitVars
    ''' decides which relation it ends up holding.
    ''' </summary>
    Private relationDersAyniDers As Global.System.Data.DataRelation
    
    Private relationAyniBilgiAyniSinif As Global.System.Data.DataRelation
    
    Private relationSinifAyniSinif As Global.System.Data.DataRelation
    
    Private relationBagliBilgilerBagliBloklar As Global.System.Data.DataRelation
    
    Private relationBloklarBagliBloklar As Global.System.Data.DataRelation
    
    Private relationBaskaOkulToBaskaGorev As Global.System.Data.DataRelation
    
    Private relationOgretmenToBaskaGorev As Global.System.Data.DataRelation
    
    Private relationBaskaOkulToBaskaOkulGorevSayi As Global.System.Data.DataRelation
    
    Private relationOgretmenToBaskaOkulGorevSayi As Global.System.Data.DataRelation
    
    Private relationDerslerBloklar As Global.System.Data.DataRelation
    
    Private relationSiniflarBloklar As Global.System.Data.DataRelation
    
    Private relationBranslarDersler As Global.System.Data.DataRelation
    
    Private relationBloklarMekanlar_Bloklar As Global.System.Data.DataRelation
    
    Private relationMekanlarMekanlar_Bloklar As Global.System.Data.DataRelation
    
    Private relationDersToOgleDersSinif As Global.System.Data.DataRelation
    
    Private relationSinifToOgleDersSinif As Global.System.Data.DataRelation
    
    Private relationBloklarOgr_Bloklar As Global.System.Data.DataRelation
    
    Private relationOgretmenlerOgr_Bloklar As Global.System.Data.DataRelation
    
    Private relationNobet_YerleriOgr_DonerNobet As Global.System.Data.DataRelation
    
    Private relationOgretmenlerOgr_DonerNobet As Global.System.Data.DataRelation
    
    Private relationNobet_YerleriOgr_Nobetler As Global.System.Data.DataRelation
    
    Private relationOgretmenlerOgr_Nobetler As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' This relation name, like the four Ogrenciler relation names below it, uses underscores
    ''' between its parts. The lookup string has to keep them exactly, because they belong to the
    ''' name itself.
    ''' </summary>
    Private relationSiniflar_Ogrenciler_Sinif_Kodu As Global.System.Data.DataRelation
    
    Private relationOgrenciler_OgrenciSecmeliDersleri_Ders_Kod As Global.System.Data.DataRelation
    
    Private relationOgrenciler_OgrenciSecmeliDersleri_No As Global.System.Data.DataRelation
    
    Private relationOgrenciler_OgrenciSecmeliDersleriYedek_Ders_Kod As Global.System.Data.DataRelation
    
    Private relationOgrenciler_OgrenciSecmeliDersleriYedek_No As Global.System.Data.DataRelation
    
    Private relationBranslarOgretmenler As Global.System.Data.DataRelation
    
    Private relationrelSeviyeSinif As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' This field follows the same doubled prefix as the one above it. InitVars looks it up with
    ''' the bare string relSinifKoduUstSinifKodu.
    ''' </summary>
    Private relationrelSinifKoduUstSinifKodu As Global.System.Data.DataRelation
    
    Private relationSinifToOgleTatili As Global.System.Data.DataRelation
    
    Private relationDersZitDers As Global.System.Data.DataRelation
    
    Private relationZitBilgiZitDers As Global.System.Data.DataRelation
    
    Private relationSinifZitSinif As Global.System.Data.DataRelation
    
    Private relationZitBilgiZitSinif As Global.System.Data.DataRelation
    
    Private relationOgretmenlerZitOgretmenler As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' No table field in this class is named Zitliklar. The lookup uses only the relation's own
    ''' name, so a relation name need not match any table name held here.
    ''' </summary>
    Private relationZitliklarZitOgretmenler As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Re-points every cached typed table and relation field at the object currently held, under
    ''' the same name, in the base Tables and Relations collections. If the contents of those
    ''' collections are replaced and this is not run again, the fields keep pointing at the old
    ''' objects. With initTable False only the references held here are refreshed. With True, each
    ''' table that was found also runs its own InitVars. A name that is absent leaves its field
    ''' Nothing instead of failing, so code using a typed accessor has to allow for Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The string indexer of the Tables collection returns Nothing when no table has this name,
        ' and CType of Nothing stays Nothing. A table that exists under this name but is not an
        ' AlanDallarDataTable makes CType throw InvalidCastException instead. The same rule holds
        ' for every table bound below, so each string must match the table's name in the
        ' collection and its typed class.
        Me.tableAlanDallar = CType(MyBase.Tables("AlanDallar"),AlanDallarDataTable)
        ' The reference is refreshed whatever initTable is. Only the table's own InitVars is
        ' conditional, so a call with False leaves that table's internal state as the previous
        ' call left it.
        If (initTable = true) Then
            ' This check lets a dataset lacking the table pass through without an exception. The
            ' gap then shows up only later, as a Nothing field behind the typed accessor.
            If (Not (Me.tableAlanDallar) Is Nothing) Then
                ' The table's own InitVars is what initialises its columns. It runs only for a
                ' table that was actually found under this name.
                Me.tableAlanDallar.InitVars
            End If
        End If
        ' Every remaining table repeats the same three steps: bind the field, then call that
        ' table's InitVars only when initTable is True and the field is not Nothing. The pass runs
        ' strictly top to bottom. An InvalidCastException partway through leaves the earlier
        ' fields refreshed. The later ones, and every relation field, keep what the previous call
        ' left.
        Me.tableAyniGunBilgiler = CType(MyBase.Tables("AyniGunBilgiler"),AyniGunBilgilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAyniGunBilgiler) Is Nothing) Then
                Me.tableAyniGunBilgiler.InitVars
            End If
        End If
        Me.tableAyniGunDersler = CType(MyBase.Tables("AyniGunDersler"),AyniGunDerslerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAyniGunDersler) Is Nothing) Then
                Me.tableAyniGunDersler.InitVars
            End If
        End If
        Me.tableAyniGunSiniflar = CType(MyBase.Tables("AyniGunSiniflar"),AyniGunSiniflarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAyniGunSiniflar) Is Nothing) Then
                Me.tableAyniGunSiniflar.InitVars
            End If
        End If
        Me.tableBagliBilgiler = CType(MyBase.Tables("BagliBilgiler"),BagliBilgilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBagliBilgiler) Is Nothing) Then
                Me.tableBagliBilgiler.InitVars
            End If
        End If
        Me.tableBagliBloklar = CType(MyBase.Tables("BagliBloklar"),BagliBloklarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBagliBloklar) Is Nothing) Then
                Me.tableBagliBloklar.InitVars
            End If
        End If
        Me.tableBaskaGorev = CType(MyBase.Tables("BaskaGorev"),BaskaGorevDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBaskaGorev) Is Nothing) Then
                Me.tableBaskaGorev.InitVars
            End If
        End If
        Me.tableBaskaOkul = CType(MyBase.Tables("BaskaOkul"),BaskaOkulDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBaskaOkul) Is Nothing) Then
                Me.tableBaskaOkul.InitVars
            End If
        End If
        Me.tableBaskaOkulGorevSayi = CType(MyBase.Tables("BaskaOkulGorevSayi"),BaskaOkulGorevSayiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBaskaOkulGorevSayi) Is Nothing) Then
                Me.tableBaskaOkulGorevSayi.InitVars
            End If
        End If
        ' Binding reads only the Tables collection by name, so the order of these blocks does not
        ' have to follow any link between tables. Bloklar can be bound here, after BagliBloklar,
        ' without either lookup depending on the other.
        Me.tableBloklar = CType(MyBase.Tables("Bloklar"),BloklarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBloklar) Is Nothing) Then
                Me.tableBloklar.InitVars
            End If
        End If
        Me.tableBranslar = CType(MyBase.Tables("Branslar"),BranslarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBranslar) Is Nothing) Then
                Me.tableBranslar.InitVars
            End If
        End If
        Me.tableDersler = CType(MyBase.Tables("Dersler"),DerslerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDersler) Is Nothing) Then
                Me.tableDersler.InitVars
            End If
        End If
        Me.tableKomisyonVeKurullar = CType(MyBase.Tables("KomisyonVeKurullar"),KomisyonVeKurullarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKomisyonVeKurullar) Is Nothing) Then
                Me.tableKomisyonVeKurullar.InitVars
            End If
        End If
        Me.tableMekanlar = CType(MyBase.Tables("Mekanlar"),MekanlarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMekanlar) Is Nothing) Then
                Me.tableMekanlar.InitVars
            End If
        End If
        ' The underscore in Mekanlar_Bloklar is part of the table name. The string must keep it,
        ' or the lookup returns Nothing and the field stays empty.
        Me.tableMekanlar_Bloklar = CType(MyBase.Tables("Mekanlar_Bloklar"),Mekanlar_BloklarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMekanlar_Bloklar) Is Nothing) Then
                Me.tableMekanlar_Bloklar.InitVars
            End If
        End If
        Me.tableNobet_Yerleri = CType(MyBase.Tables("Nobet_Yerleri"),Nobet_YerleriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNobet_Yerleri) Is Nothing) Then
                Me.tableNobet_Yerleri.InitVars
            End If
        End If
        Me.tableOgleDersSinif = CType(MyBase.Tables("OgleDersSinif"),OgleDersSinifDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOgleDersSinif) Is Nothing) Then
                Me.tableOgleDersSinif.InitVars
            End If
        End If
        Me.tableOgleTatili = CType(MyBase.Tables("OgleTatili"),OgleTatiliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOgleTatili) Is Nothing) Then
                Me.tableOgleTatili.InitVars
            End If
        End If
        Me.tableOgr_Bloklar = CType(MyBase.Tables("Ogr_Bloklar"),Ogr_BloklarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOgr_Bloklar) Is Nothing) Then
                Me.tableOgr_Bloklar.InitVars
            End If
        End If
        Me.tableOgr_DonerNobet = CType(MyBase.Tables("Ogr_DonerNobet"),Ogr_DonerNobetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOgr_DonerNobet) Is Nothing) Then
                Me.tableOgr_DonerNobet.InitVars
            End If
        End If
        Me.tableOgr_Nobetler = CType(MyBase.Tables("Ogr_Nobetler"),Ogr_NobetlerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOgr_Nobetler) Is Nothing) Then
                Me.tableOgr_Nobetler.InitVars
            End If
        End If
        ' With initTable True, Ogrenciler runs its own InitVars at this point.
        ' OgrenciSecmeliDersleri and its Yedek table are bound only afterwards. While this call
        ' runs, their fields, and every relation field, still hold whatever the previous InitVars
        ' call left.
        Me.tableOgrenciler = CType(MyBase.Tables("Ogrenciler"),OgrencilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOgrenciler) Is Nothing) Then
                Me.tableOgrenciler.InitVars
            End If
        End If
        Me.tableOgrenciSecmeliDersleri = CType(MyBase.Tables("OgrenciSecmeliDersleri"),OgrenciSecmeliDersleriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOgrenciSecmeliDersleri) Is Nothing) Then
                Me.tableOgrenciSecmeliDersleri.InitVars
            End If
        End If
        Me.tableOgrenciSecmeliDersleriYedek = CType(MyBase.Tables("OgrenciSecmeliDersleriYedek"),OgrenciSecmeliDersleriYedekDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOgrenciSecmeliDersleriYedek) Is Nothing) Then
                Me.tableOgrenciSecmeliDersleriYedek.InitVars
            End If
        End If
        Me.tableOgretmenler = CType(MyBase.Tables("Ogretmenler"),OgretmenlerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOgretmenler) Is Nothing) Then
                Me.tableOgretmenler.InitVars
            End If
        End If
        ' Okul is looked up by its whole name, so this lookup cannot return OkulDersleri, which is
        ' bound next under its own longer string.
        Me.tableOkul = CType(MyBase.Tables("Okul"),OkulDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOkul) Is Nothing) Then
                Me.tableOkul.InitVars
            End If
        End If
        Me.tableOkulDersleri = CType(MyBase.Tables("OkulDersleri"),OkulDersleriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOkulDersleri) Is Nothing) Then
                Me.tableOkulDersleri.InitVars
            End If
        End If
        ' The string keeps the lowercase start of the field. As with the field itself, an
        ' exact-case match is tried first and a case-insensitive one only when that fails.
        Me.tableokulTurleri = CType(MyBase.Tables("okulTurleri"),okulTurleriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableokulTurleri) Is Nothing) Then
                Me.tableokulTurleri.InitVars
            End If
        End If
        Me.tableSeviyeler = CType(MyBase.Tables("Seviyeler"),SeviyelerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSeviyeler) Is Nothing) Then
                Me.tableSeviyeler.InitVars
            End If
        End If
        Me.tableSiniflar = CType(MyBase.Tables("Siniflar"),SiniflarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSiniflar) Is Nothing) Then
                Me.tableSiniflar.InitVars
            End If
        End If
        Me.tableSinifOgleTatili = CType(MyBase.Tables("SinifOgleTatili"),SinifOgleTatiliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSinifOgleTatili) Is Nothing) Then
                Me.tableSinifOgleTatili.InitVars
            End If
        End If
        ' Example: the string TBLARKATABLO101 finds only a table named exactly that, or a case
        ' variant of it. A table stored as TBLARKATABLO10 would not match, so tableTBLARKATABLO101
        ' would be left Nothing without any exception.
        Me.tableTBLARKATABLO101 = CType(MyBase.Tables("TBLARKATABLO101"),TBLARKATABLO101DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLARKATABLO101) Is Nothing) Then
                Me.tableTBLARKATABLO101.InitVars
            End If
        End If
        Me.tableTBLARKATABLO102 = CType(MyBase.Tables("TBLARKATABLO102"),TBLARKATABLO102DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLARKATABLO102) Is Nothing) Then
                Me.tableTBLARKATABLO102.InitVars
            End If
        End If
        Me.tableTBLARKATABLO103 = CType(MyBase.Tables("TBLARKATABLO103"),TBLARKATABLO103DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLARKATABLO103) Is Nothing) Then
                Me.tableTBLARKATABLO103.InitVars
            End If
        End If
        ' The name is used exactly as it stands in the collection. Keep the digits in this string,
        ' the field and the class in step whenever any of them changes.
        Me.tableTBLARKATABLO11121314 = CType(MyBase.Tables("TBLARKATABLO11121314"),TBLARKATABLO11121314DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLARKATABLO11121314) Is Nothing) Then
                Me.tableTBLARKATABLO11121314.InitVars
            End If
        End If
        Me.tableTBLARKATABLO151 = CType(MyBase.Tables("TBLARKATABLO151"),TBLARKATABLO151DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLARKATABLO151) Is Nothing) Then
                Me.tableTBLARKATABLO151.InitVars
            End If
        End If
        Me.tableTBLARKATABLO152 = CType(MyBase.Tables("TBLARKATABLO152"),TBLARKATABLO152DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLARKATABLO152) Is Nothing) Then
                Me.tableTBLARKATABLO152.InitVars
            End If
        End If
        Me.tableTBLARKATABLO161 = CType(MyBase.Tables("TBLARKATABLO161"),TBLARKATABLO161DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLARKATABLO161) Is Nothing) Then
                Me.tableTBLARKATABLO161.InitVars
            End If
        End If
        Me.tableTBLARKATABLO162 = CType(MyBase.Tables("TBLARKATABLO162"),TBLARKATABLO162DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLARKATABLO162) Is Nothing) Then
                Me.tableTBLARKATABLO162.InitVars
            End If
        End If
        Me.tableTBLARKATABLO81 = CType(MyBase.Tables("TBLARKATABLO81"),TBLARKATABLO81DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLARKATABLO81) Is Nothing) Then
                Me.tableTBLARKATABLO81.InitVars
            End If
        End If
        Me.tableTBLARKATABLO82 = CType(MyBase.Tables("TBLARKATABLO82"),TBLARKATABLO82DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLARKATABLO82) Is Nothing) Then
                Me.tableTBLARKATABLO82.InitVars
            End If
        End If
        Me.tableTBLARKATABLO91 = CType(MyBase.Tables("TBLARKATABLO91"),TBLARKATABLO91DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLARKATABLO91) Is Nothing) Then
                Me.tableTBLARKATABLO91.InitVars
            End If
        End If
        Me.tableTBLARKATABLO92 = CType(MyBase.Tables("TBLARKATABLO92"),TBLARKATABLO92DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLARKATABLO92) Is Nothing) Then
                Me.tableTBLARKATABLO92.InitVars
            End If
        End If
        Me.tableTBLDDCIZELGEDERSSIRA = CType(MyBase.Tables("TBLDDCIZELGEDERSSIRA"),TBLDDCIZELGEDERSSIRADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLDDCIZELGEDERSSIRA) Is Nothing) Then
                Me.tableTBLDDCIZELGEDERSSIRA.InitVars
            End If
        End If
        Me.tableTBLHAFTALIKPROGRAM = CType(MyBase.Tables("TBLHAFTALIKPROGRAM"),TBLHAFTALIKPROGRAMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLHAFTALIKPROGRAM) Is Nothing) Then
                Me.tableTBLHAFTALIKPROGRAM.InitVars
            End If
        End If
        ' Six tables share the TBLONYUZ prefix. Whole-name matching keeps the TBLONYUZDERS lookup
        ' from returning TBLONYUZDERSSAAT, whose name begins with the same letters.
        Me.tableTBLONYUZBASLIK = CType(MyBase.Tables("TBLONYUZBASLIK"),TBLONYUZBASLIKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLONYUZBASLIK) Is Nothing) Then
                Me.tableTBLONYUZBASLIK.InitVars
            End If
        End If
        Me.tableTBLONYUZDERS = CType(MyBase.Tables("TBLONYUZDERS"),TBLONYUZDERSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLONYUZDERS) Is Nothing) Then
                Me.tableTBLONYUZDERS.InitVars
            End If
        End If
        Me.tableTBLONYUZDERSSAAT = CType(MyBase.Tables("TBLONYUZDERSSAAT"),TBLONYUZDERSSAATDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLONYUZDERSSAAT) Is Nothing) Then
                Me.tableTBLONYUZDERSSAAT.InitVars
            End If
        End If
        Me.tableTBLONYUZDIGEROKUL = CType(MyBase.Tables("TBLONYUZDIGEROKUL"),TBLONYUZDIGEROKULDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLONYUZDIGEROKUL) Is Nothing) Then
                Me.tableTBLONYUZDIGEROKUL.InitVars
            End If
        End If
        Me.tableTBLONYUZOGRETMEN = CType(MyBase.Tables("TBLONYUZOGRETMEN"),TBLONYUZOGRETMENDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLONYUZOGRETMEN) Is Nothing) Then
                Me.tableTBLONYUZOGRETMEN.InitVars
            End If
        End If
        Me.tableTBLONYUZSATIRSONU = CType(MyBase.Tables("TBLONYUZSATIRSONU"),TBLONYUZSATIRSONUDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLONYUZSATIRSONU) Is Nothing) Then
                Me.tableTBLONYUZSATIRSONU.InitVars
            End If
        End If
        Me.tableVeliGorusmeleri = CType(MyBase.Tables("VeliGorusmeleri"),VeliGorusmeleriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVeliGorusmeleri) Is Nothing) Then
                Me.tableVeliGorusmeleri.InitVars
            End If
        End If
        ' A table named Version is bound exactly like the others. The name gets no special
        ' treatment here and follows the same Nothing and cast rules.
        Me.tableVersion = CType(MyBase.Tables("Version"),VersionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVersion) Is Nothing) Then
                Me.tableVersion.InitVars
            End If
        End If
        Me.tableZamanlar = CType(MyBase.Tables("Zamanlar"),ZamanlarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZamanlar) Is Nothing) Then
                Me.tableZamanlar.InitVars
            End If
        End If
        Me.tableZitGruplar = CType(MyBase.Tables("ZitGruplar"),ZitGruplarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZitGruplar) Is Nothing) Then
                Me.tableZitGruplar.InitVars
            End If
        End If
        Me.tableZitGunBilgiler = CType(MyBase.Tables("ZitGunBilgiler"),ZitGunBilgilerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZitGunBilgiler) Is Nothing) Then
                Me.tableZitGunBilgiler.InitVars
            End If
        End If
        Me.tableZitGunDersler = CType(MyBase.Tables("ZitGunDersler"),ZitGunDerslerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZitGunDersler) Is Nothing) Then
                Me.tableZitGunDersler.InitVars
            End If
        End If
        Me.tableZitGunSiniflar = CType(MyBase.Tables("ZitGunSiniflar"),ZitGunSiniflarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZitGunSiniflar) Is Nothing) Then
                Me.tableZitGunSiniflar.InitVars
            End If
        End If
        Me.tableZitOgretmenler = CType(MyBase.Tables("ZitOgretmenler"),ZitOgretmenlerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZitOgretmenler) Is Nothing) Then
                Me.tableZitOgretmenler.InitVars
            End If
        End If
        Me.tableZumreBranslari = CType(MyBase.Tables("ZumreBranslari"),ZumreBranslariDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZumreBranslari) Is Nothing) Then
                Me.tableZumreBranslari.InitVars
            End If
        End If
        ' After this block the pass has set 61 table fields. Example: with initTable True and
        ' every name present, 61 table InitVars calls run. With False, none run. With True but
        ' Okul missing, tableOkul becomes Nothing and 60 calls run.
        Me.tableZumreler = CType(MyBase.Tables("Zumreler"),ZumrelerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZumreler) Is Nothing) Then
                Me.tableZumreler.InitVars
            End If
        End If
        ' Relations are bound on every call, whatever initTable is. The DataRelationCollection
        ' string indexer returns Nothing for an unknown name instead of throwing. So a relation
        ' renamed or dropped from the schema leaves its field Nothing without any error here.
        Me.relationAyniBilgiAyniDers = Me.Relations("AyniBilgiAyniDers")
        ' DersAyniDers and AyniBilgiAyniDers, bound just above, are two relations with separate
        ' names. Each keeps its own field even if both link to the same table.
        Me.relationDersAyniDers = Me.Relations("DersAyniDers")
        Me.relationAyniBilgiAyniSinif = Me.Relations("AyniBilgiAyniSinif")
        Me.relationSinifAyniSinif = Me.Relations("SinifAyniSinif")
        Me.relationBagliBilgilerBagliBloklar = Me.Relations("BagliBilgilerBagliBloklar")
        ' The names of this relation and the one above both end in BagliBloklar but differ in
        ' their first part. The whole name is used for the lookup, so each finds only its own
        ' relation.
        Me.relationBloklarBagliBloklar = Me.Relations("BloklarBagliBloklar")
        Me.relationBaskaOkulToBaskaGorev = Me.Relations("BaskaOkulToBaskaGorev")
        Me.relationOgretmenToBaskaGorev = Me.Relations("OgretmenToBaskaGorev")
        Me.relationBaskaOkulToBaskaOkulGorevSayi = Me.Relations("BaskaOkulToBaskaOkulGorevSayi")
        Me.relationOgretmenToBaskaOkulGorevSayi = Me.Relations("OgretmenToBaskaOkulGorevSayi")
        ' After this lookup and the one below it, two different relation fields whose names end in
        ' Bloklar are filled. Confusing the two strings would still compile, because both fields
        ' share the DataRelation type.
        Me.relationDerslerBloklar = Me.Relations("DerslerBloklar")
        Me.relationSiniflarBloklar = Me.Relations("SiniflarBloklar")
        Me.relationBranslarDersler = Me.Relations("BranslarDersler")
        Me.relationBloklarMekanlar_Bloklar = Me.Relations("BloklarMekanlar_Bloklar")
        Me.relationMekanlarMekanlar_Bloklar = Me.Relations("MekanlarMekanlar_Bloklar")
        Me.relationDersToOgleDersSinif = Me.Relations("DersToOgleDersSinif")
        Me.relationSinifToOgleDersSinif = Me.Relations("SinifToOgleDersSinif")
        Me.relationBloklarOgr_Bloklar = Me.Relations("BloklarOgr_Bloklar")
        Me.relationOgretmenlerOgr_Bloklar = Me.Relations("OgretmenlerOgr_Bloklar")
        ' These four relation names each pair either Nobet_Yerleri or Ogretmenler with
        ' Ogr_DonerNobet or Ogr_Nobetler. The strings differ only in those parts, so each one must
        ' be copied exactly.
        Me.relationNobet_YerleriOgr_DonerNobet = Me.Relations("Nobet_YerleriOgr_DonerNobet")
        Me.relationOgretmenlerOgr_DonerNobet = Me.Relations("OgretmenlerOgr_DonerNobet")
        Me.relationNobet_YerleriOgr_Nobetler = Me.Relations("Nobet_YerleriOgr_Nobetler")
        Me.relationOgretmenlerOgr_Nobetler = Me.Relations("OgretmenlerOgr_Nobetler")
        Me.relationSiniflar_Ogrenciler_Sinif_Kodu = Me.Relations("Siniflar_Ogrenciler_Sinif_Kodu")
        ' Two separately named relations link these same two names, and two more do the same for
        ' the Yedek table. Each field must stay paired with its own string. Swapping two of these
        ' strings still compiles and binds each field to the other relation without any error.
        Me.relationOgrenciler_OgrenciSecmeliDersleri_Ders_Kod = Me.Relations("Ogrenciler_OgrenciSecmeliDersleri_Ders_Kod")
        Me.relationOgrenciler_OgrenciSecmeliDersleri_No = Me.Relations("Ogrenciler_OgrenciSecmeliDersleri_No")
        Me.relationOgrenciler_OgrenciSecmeliDersleriYedek_Ders_Kod = Me.Relations("Ogrenciler_OgrenciSecmeliDersleriYedek_Ders_Kod")
        Me.relationOgrenciler_OgrenciSecmeliDersleriYedek_No = Me.Relations("Ogrenciler_OgrenciSecmeliDersleriYedek_No")
        ' A relation missing under this name leaves relationBranslarOgretmenler Nothing. The
        ' lookup never fails, and the following lookups still run.
        Me.relationBranslarOgretmenler = Me.Relations("BranslarOgretmenler")
        ' The field name carries the relation prefix twice because the relation itself is named
        ' relSeviyeSinif. The lookup string is the bare relation name, with no prefix added.
        Me.relationrelSeviyeSinif = Me.Relations("relSeviyeSinif")
        ' This is the second relation whose own name begins with rel, so its field carries the
        ' doubled prefix as well.
        Me.relationrelSinifKoduUstSinifKodu = Me.Relations("relSinifKoduUstSinifKodu")
        ' SinifToOgleTatili is looked up by its own relation name only. Whether a table of a
        ' similar name exists makes no difference to this lookup.
        Me.relationSinifToOgleTatili = Me.Relations("SinifToOgleTatili")
        Me.relationDersZitDers = Me.Relations("DersZitDers")
        Me.relationZitBilgiZitDers = Me.Relations("ZitBilgiZitDers")
        Me.relationSinifZitSinif = Me.Relations("SinifZitSinif")
        Me.relationZitBilgiZitSinif = Me.Relations("ZitBilgiZitSinif")
        Me.relationOgretmenlerZitOgretmenler = Me.Relations("OgretmenlerZitOgretmenler")
        ' This is the last relation lookup. With every name present, a full call sets 38 relation
        ' fields, whatever initTable is.
        Me.relationZitliklarZitOgretmenler = Me.Relations("ZitliklarZitOgretmenler")
    End Sub
    
End Class
