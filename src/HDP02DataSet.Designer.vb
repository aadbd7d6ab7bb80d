Option Strict Off
Option Explicit On

Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("AlanDallar")) Is Nothing) Then
                MyBase.Tables.Add(New AlanDallarDataTable(ds.Tables("AlanDallar")))
            End If
            If (Not (ds.Tables("AyniGunBilgiler")) Is Nothing) Then
                MyBase.Tables.Add(New AyniGunBilgilerDataTable(ds.Tables("AyniGunBilgiler")))
            End If
            If (Not (ds.Tables("AyniGunDersler")) Is Nothing) Then
                MyBase.Tables.Add(New AyniGunDerslerDataTable(ds.Tables("AyniGunDersler")))
            End If
            If (Not (ds.Tables("AyniGunSiniflar")) Is Nothing) Then
                MyBase.Tables.Add(New AyniGunSiniflarDataTable(ds.Tables("AyniGunSiniflar")))
            End If
            If (Not (ds.Tables("BagliBilgiler")) Is Nothing) Then
                MyBase.Tables.Add(New BagliBilgilerDataTable(ds.Tables("BagliBilgiler")))
            End If
            If (Not (ds.Tables("BagliBloklar")) Is Nothing) Then
                MyBase.Tables.Add(New BagliBloklarDataTable(ds.Tables("BagliBloklar")))
            End If
            If (Not (ds.Tables("BaskaGorev")) Is Nothing) Then
                MyBase.Tables.Add(New BaskaGorevDataTable(ds.Tables("BaskaGorev")))
            End If
            If (Not (ds.Tables("BaskaOkul")) Is Nothing) Then
                MyBase.Tables.Add(New BaskaOkulDataTable(ds.Tables("BaskaOkul")))
            End If
            If (Not (ds.Tables("BaskaOkulGorevSayi")) Is Nothing) Then
                MyBase.Tables.Add(New BaskaOkulGorevSayiDataTable(ds.Tables("BaskaOkulGorevSayi")))
            End If
            If (Not (ds.Tables("Bloklar")) Is Nothing) Then
                MyBase.Tables.Add(New BloklarDataTable(ds.Tables("Bloklar")))
            End If
            If (Not (ds.Tables("Branslar")) Is Nothing) Then
                MyBase.Tables.Add(New BranslarDataTable(ds.Tables("Branslar")))
            End If
            If (Not (ds.Tables("Dersler")) Is Nothing) Then
                MyBase.Tables.Add(New DerslerDataTable(ds.Tables("Dersler")))
            End If
            If (Not (ds.Tables("KomisyonVeKurullar")) Is Nothing) Then
                MyBase.Tables.Add(New KomisyonVeKurullarDataTable(ds.Tables("KomisyonVeKurullar")))
            End If
            If (Not (ds.Tables("Mekanlar")) Is Nothing) Then
                MyBase.Tables.Add(New MekanlarDataTable(ds.Tables("Mekanlar")))
            End If
            If (Not (ds.Tables("Mekanlar_Bloklar")) Is Nothing) Then
                MyBase.Tables.Add(New Mekanlar_BloklarDataTable(ds.Tables("Mekanlar_Bloklar")))
            End If
            If (Not (ds.Tables("Nobet_Yerleri")) Is Nothing) Then
                MyBase.Tables.Add(New Nobet_YerleriDataTable(ds.Tables("Nobet_Yerleri")))
            End If
            If (Not (ds.Tables("OgleDersSinif")) Is Nothing) Then
                MyBase.Tables.Add(New OgleDersSinifDataTable(ds.Tables("OgleDersSinif")))
            End If
            If (Not (ds.Tables("OgleTatili")) Is Nothing) Then
                MyBase.Tables.Add(New OgleTatiliDataTable(ds.Tables("OgleTatili")))
            End If
            If (Not (ds.Tables("Ogr_Bloklar")) Is Nothing) Then
                MyBase.Tables.Add(New Ogr_BloklarDataTable(ds.Tables("Ogr_Bloklar")))
            End If
            If (Not (ds.Tables("Ogr_DonerNobet")) Is Nothing) Then
                MyBase.Tables.Add(New Ogr_DonerNobetDataTable(ds.Tables("Ogr_DonerNobet")))
            End If
            If (Not (ds.Tables("Ogr_Nobetler")) Is Nothing) Then
                MyBase.Tables.Add(New Ogr_NobetlerDataTable(ds.Tables("Ogr_Nobetler")))
            End If
            If (Not (ds.Tables("Ogrenciler")) Is Nothing) Then
                MyBase.Tables.Add(New OgrencilerDataTable(ds.Tables("Ogrenciler")))
            End If
            If (Not (ds.Tables("OgrenciSecmeliDersleri")) Is Nothing) Then
                MyBase.Tables.Add(New OgrenciSecmeliDersleriDataTable(ds.Tables("OgrenciSecmeliDersleri")))
            End If
            If (Not (ds.Tables("OgrenciSecmeliDersleriYedek")) Is Nothing) Then
                MyBase.Tables.Add(New OgrenciSecmeliDersleriYedekDataTable(ds.Tables("OgrenciSecmeliDersleriYedek")))
            End If
            If (Not (ds.Tables("Ogretmenler")) Is Nothing) Then
                MyBase.Tables.Add(New OgretmenlerDataTable(ds.Tables("Ogretmenler")))
            End If
            If (Not (ds.Tables("Okul")) Is Nothing) Then
                MyBase.Tables.Add(New OkulDataTable(ds.Tables("Okul")))
            End If
            If (Not (ds.Tables("OkulDersleri")) Is Nothing) Then
                MyBase.Tables.Add(New OkulDersleriDataTable(ds.Tables("OkulDersleri")))
            End If
            If (Not (ds.Tables("okulTurleri")) Is Nothing) Then
                MyBase.Tables.Add(New okulTurleriDataTable(ds.Tables("okulTurleri")))
            End If
            If (Not (ds.Tables("Seviyeler")) Is Nothing) Then
                MyBase.Tables.Add(New SeviyelerDataTable(ds.Tables("Seviyeler")))
            End If
            If (Not (ds.Tables("Siniflar")) Is Nothing) Then
                MyBase.Tables.Add(New SiniflarDataTable(ds.Tables("Siniflar")))
            End If
            If (Not (ds.Tables("SinifOgleTatili")) Is Nothing) Then
                MyBase.Tables.Add(New SinifOgleTatiliDataTable(ds.Tables("SinifOgleTatili")))
            End If
            If (Not (ds.Tables("TBLARKATABLO101")) Is Nothing) Then
                MyBase.Tables.Add(New TBLARKATABLO101DataTable(ds.Tables("TBLARKATABLO101")))
            End If
            If (Not (ds.Tables("TBLARKATABLO102")) Is Nothing) Then
                MyBase.Tables.Add(New TBLARKATABLO102DataTable(ds.Tables("TBLARKATABLO102")))
            End If
            If (Not (ds.Tables("TBLARKATABLO103")) Is Nothing) Then
                MyBase.Tables.Add(New TBLARKATABLO103DataTable(ds.Tables("TBLARKATABLO103")))
            End If
            If (Not (ds.Tables("TBLARKATABLO11121314")) Is Nothing) Then
                MyBase.Tables.Add(New TBLARKATABLO11121314DataTable(ds.Tables("TBLARKATABLO11121314")))
            End If
            If (Not (ds.Tables("TBLARKATABLO151")) Is Nothing) Then
                MyBase.Tables.Add(New TBLARKATABLO151DataTable(ds.Tables("TBLARKATABLO151")))
            End If
            If (Not (ds.Tables("TBLARKATABLO152")) Is Nothing) Then
                MyBase.Tables.Add(New TBLARKATABLO152DataTable(ds.Tables("TBLARKATABLO152")))
            End If
            If (Not (ds.Tables("TBLARKATABLO161")) Is Nothing) Then
                MyBase.Tables.Add(New TBLARKATABLO161DataTable(ds.Tables("TBLARKATABLO161")))
            End If
            If (Not (ds.Tables("TBLARKATABLO162")) Is Nothing) Then
                MyBase.Tables.Add(New TBLARKATABLO162DataTable(ds.Tables("TBLARKATABLO162")))
            End If
            If (Not (ds.Tables("TBLARKATABLO81")) Is Nothing) Then
                MyBase.Tables.Add(New TBLARKATABLO81DataTable(ds.Tables("TBLARKATABLO81")))
            End If
            If (Not (ds.Tables("TBLARKATABLO82")) Is Nothing) Then
                MyBase.Tables.Add(New TBLARKATABLO82DataTable(ds.Tables("TBLARKATABLO82")))
            End If
            If (Not (ds.Tables("TBLARKATABLO91")) Is Nothing) Then
                MyBase.Tables.Add(New TBLARKATABLO91DataTable(ds.Tables("TBLARKATABLO91")))
            End If
            If (Not (ds.Tables("TBLARKATABLO92")) Is Nothing) Then
                MyBase.Tables.Add(New TBLARKATABLO92DataTable(ds.Tables("TBLARKATABLO92")))
            End If
            If (Not (ds.Tables("TBLDDCIZELGEDERSSIRA")) Is Nothing) Then
                MyBase.Tables.Add(New TBLDDCIZELGEDERSSIRADataTable(ds.Tables("TBLDDCIZELGEDERSSIRA")))
            End If
            If (Not (ds.Tables("TBLHAFTALIKPROGRAM")) Is Nothing) Then
                MyBase.Tables.Add(New TBLHAFTALIKPROGRAMDataTable(ds.Tables("TBLHAFTALIKPROGRAM")))
            End If
            If (Not (ds.Tables("TBLONYUZBASLIK")) Is Nothing) Then
                MyBase.Tables.Add(New TBLONYUZBASLIKDataTable(ds.Tables("TBLONYUZBASLIK")))
            End If
            If (Not (ds.Tables("TBLONYUZDERS")) Is Nothing) Then
                MyBase.Tables.Add(New TBLONYUZDERSDataTable(ds.Tables("TBLONYUZDERS")))
            End If
            If (Not (ds.Tables("TBLONYUZDERSSAAT")) Is Nothing) Then
                MyBase.Tables.Add(New TBLONYUZDERSSAATDataTable(ds.Tables("TBLONYUZDERSSAAT")))
            End If
            If (Not (ds.Tables("TBLONYUZDIGEROKUL")) Is Nothing) Then
                MyBase.Tables.Add(New TBLONYUZDIGEROKULDataTable(ds.Tables("TBLONYUZDIGEROKUL")))
            End If
            If (Not (ds.Tables("TBLONYUZOGRETMEN")) Is Nothing) Then
                MyBase.Tables.Add(New TBLONYUZOGRETMENDataTable(ds.Tables("TBLONYUZOGRETMEN")))
            End If
            If (Not (ds.Tables("TBLONYUZSATIRSONU")) Is Nothing) Then
                MyBase.Tables.Add(New TBLONYUZSATIRSONUDataTable(ds.Tables("TBLONYUZSATIRSONU")))
            End If
            If (Not (ds.Tables("VeliGorusmeleri")) Is Nothing) Then
                MyBase.Tables.Add(New VeliGorusmeleriDataTable(ds.Tables("VeliGorusmeleri")))
            End If
            If (Not (ds.Tables("Version")) Is Nothing) Then
                MyBase.Tables.Add(New VersionDataTable(ds.Tables("Version")))
            End If
            If (Not (ds.Tables("Zamanlar")) Is Nothing) Then
                MyBase.Tables.Add(New ZamanlarDataTable(ds.Tables("Zamanlar")))
            End If
            If (Not (ds.Tables("ZitGruplar")) Is Nothing) Then
                MyBase.Tables.Add(New ZitGruplarDataTable(ds.Tables("ZitGruplar")))
            End If
            If (Not (ds.Tables("ZitGunBilgiler")) Is Nothing) Then
                MyBase.Tables.Add(New ZitGunBilgilerDataTable(ds.Tables("ZitGunBilgiler")))
            End If
            If (Not (ds.Tables("ZitGunDersler")) Is Nothing) Then
                MyBase.Tables.Add(New ZitGunDerslerDataTable(ds.Tables("ZitGunDersler")))
            End If
            If (Not (ds.Tables("ZitGunSiniflar")) Is Nothing) Then
                MyBase.Tables.Add(New ZitGunSiniflarDataTable(ds.Tables("ZitGunSiniflar")))
            End If
            If (Not (ds.Tables("ZitOgretmenler")) Is Nothing) Then
                MyBase.Tables.Add(New ZitOgretmenlerDataTable(ds.Tables("ZitOgretmenler")))
            End If
            If (Not (ds.Tables("ZumreBranslari")) Is Nothing) Then
                MyBase.Tables.Add(New ZumreBranslariDataTable(ds.Tables("ZumreBranslari")))
            End If
            If (Not (ds.Tables("Zumreler")) Is Nothing) Then
                MyBase.Tables.Add(New ZumrelerDataTable(ds.Tables("Zumreler")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds,  _
                    False,  _
                    Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
End Class
