Option Strict Off
Option Explicit On

Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OgretmenlerDataTable
        Inherits Global.System.Data.TypedTableBase(Of OgretmenlerRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AciklamaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAciklama
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OgretmenlerRow
            Get
                Return CType(Me.Rows(index),OgretmenlerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OgretmenlerRowChanging As OgretmenlerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OgretmenlerRowChanged As OgretmenlerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OgretmenlerRowDeleting As OgretmenlerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OgretmenlerRowDeleted As OgretmenlerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddOgretmenlerRow(ByVal row As OgretmenlerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddOgretmenlerRow( _
                    ByVal Ogr_Kod As String,  _
                    ByVal Ogr_Adi As String,  _
                    ByVal Ogr_Soyadi As String,  _
                    ByVal Ogr_Tedrisati As String,  _
                    ByVal Ogr_Z_Ucretli As Byte,  _
                    ByVal Ogr_Ucretli As Byte,  _
                    ByVal Ogr_Zaman_Tablosu As String,  _
                    ByVal XOgr_Oncelik_Sira_No As Byte,  _
                    ByVal parentBranslarRowByBranslarOgretmenler As BranslarRow,  _
                    ByVal Ogr_Sabah_Toplam As Byte,  _
                    ByVal Ogr_Ogle_Toplam As Byte,  _
                    ByVal Ogr_Yon As Boolean,  _
                    ByVal Ogr_EgitselKol As String,  _
                    ByVal Ogr_SinifOgr As String,  _
                    ByVal Ogr_EnFazlaSaat As Byte,  _
                    ByVal BosSaatOlmasin As Boolean,  _
                    ByVal KacAdetBos As Byte,  _
                    ByVal EnUzunBos As Byte,  _
                    ByVal AyniGuneGelmesin As Boolean,  _
                    ByVal OgrMaxPencere As Short,  _
                    ByVal OgrSira As Short,  _
                    ByVal OgrEgzersiz As Byte,  _
                    ByVal OgrKilit As Byte,  _
                    ByVal OgrMaas As Byte,  _
                    ByVal Ogr_BosSaat As String,  _
                    ByVal Email As String,  _
                    ByVal Ogr_Oncelik_Sira_No As Short,  _
                    ByVal Fotograf As String,  _
                    ByVal Unvan As String,  _
                    ByVal Ogr_KisaKodu As String,  _
                    ByVal idareci As Boolean,  _
                    ByVal atolyeSefi As Boolean,  _
                    ByVal alanSefi As Boolean,  _
                    ByVal koordinator As Boolean,  _
                    ByVal OgretmenTipi As String,  _
                    ByVal TCKimlikNo As String,  _
                    ByVal Derecesi As String,  _
                    ByVal MezunOlduguOkul As String,  _
                    ByVal Aciklama As String) As OgretmenlerRow
            Dim rowOgretmenlerRow As OgretmenlerRow = CType(Me.NewRow,OgretmenlerRow)
            Dim columnValuesArray() As Object = New Object() {Ogr_Kod, Ogr_Adi, Ogr_Soyadi, Ogr_Tedrisati, Ogr_Z_Ucretli, Ogr_Ucretli, Ogr_Zaman_Tablosu, XOgr_Oncelik_Sira_No, Nothing, Ogr_Sabah_Toplam, Ogr_Ogle_Toplam, Ogr_Yon, Ogr_EgitselKol, Ogr_SinifOgr, Ogr_EnFazlaSaat, BosSaatOlmasin, KacAdetBos, EnUzunBos, AyniGuneGelmesin, OgrMaxPencere, OgrSira, OgrEgzersiz, OgrKilit, OgrMaas, Ogr_BosSaat, Email, Ogr_Oncelik_Sira_No, Fotograf, Unvan, Ogr_KisaKodu, idareci, atolyeSefi, alanSefi, koordinator, OgretmenTipi, TCKimlikNo, Derecesi, MezunOlduguOkul, Aciklama}
            If (Not (parentBranslarRowByBranslarOgretmenler) Is Nothing) Then
                columnValuesArray(8) = parentBranslarRowByBranslarOgretmenler(0)
            End If
            rowOgretmenlerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOgretmenlerRow)
            Return rowOgretmenlerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByOgr_Kod(ByVal Ogr_Kod As String) As OgretmenlerRow
            Return CType(Me.Rows.Find(New Object() {Ogr_Kod}),OgretmenlerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OgretmenlerDataTable = CType(MyBase.Clone,OgretmenlerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OgretmenlerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOgr_Kod = MyBase.Columns("Ogr_Kod")
            Me.columnOgr_Adi = MyBase.Columns("Ogr_Adi")
            Me.columnOgr_Soyadi = MyBase.Columns("Ogr_Soyadi")
            Me.columnOgr_Tedrisati = MyBase.Columns("Ogr_Tedrisati")
            Me.columnOgr_Z_Ucretli = MyBase.Columns("Ogr_Z_Ucretli")
            Me.columnOgr_Ucretli = MyBase.Columns("Ogr_Ucretli")
            Me.columnOgr_Zaman_Tablosu = MyBase.Columns("Ogr_Zaman_Tablosu")
            Me.columnXOgr_Oncelik_Sira_No = MyBase.Columns("XOgr_Oncelik_Sira_No")
            Me.columnBrans_Kod = MyBase.Columns("Brans_Kod")
            Me.columnOgr_Sabah_Toplam = MyBase.Columns("Ogr_Sabah_Toplam")
            Me.columnOgr_Ogle_Toplam = MyBase.Columns("Ogr_Ogle_Toplam")
            Me.columnOgr_Yon = MyBase.Columns("Ogr_Yon")
            Me.columnOgr_EgitselKol = MyBase.Columns("Ogr_EgitselKol")
            Me.columnOgr_SinifOgr = MyBase.Columns("Ogr_SinifOgr")
            Me.columnOgr_EnFazlaSaat = MyBase.Columns("Ogr_EnFazlaSaat")
            Me.columnBosSaatOlmasin = MyBase.Columns("BosSaatOlmasin")
            Me.columnKacAdetBos = MyBase.Columns("KacAdetBos")
            Me.columnEnUzunBos = MyBase.Columns("EnUzunBos")
            Me.columnAyniGuneGelmesin = MyBase.Columns("AyniGuneGelmesin")
            Me.columnOgrMaxPencere = MyBase.Columns("OgrMaxPencere")
            Me.columnOgrSira = MyBase.Columns("OgrSira")
            Me.columnOgrEgzersiz = MyBase.Columns("OgrEgzersiz")
            Me.columnOgrKilit = MyBase.Columns("OgrKilit")
            Me.columnOgrMaas = MyBase.Columns("OgrMaas")
            Me.columnOgr_BosSaat = MyBase.Columns("Ogr_BosSaat")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnOgr_Oncelik_Sira_No = MyBase.Columns("Ogr_Oncelik_Sira_No")
            Me.columnFotograf = MyBase.Columns("Fotograf")
            Me.columnUnvan = MyBase.Columns("Unvan")
            Me.columnOgr_KisaKodu = MyBase.Columns("Ogr_KisaKodu")
            Me.columnidareci = MyBase.Columns("idareci")
            Me.columnatolyeSefi = MyBase.Columns("atolyeSefi")
            Me.columnalanSefi = MyBase.Columns("alanSefi")
            Me.columnkoordinator = MyBase.Columns("koordinator")
            Me.columnOgretmenTipi = MyBase.Columns("OgretmenTipi")
            Me.columnTCKimlikNo = MyBase.Columns("TCKimlikNo")
            Me.columnDerecesi = MyBase.Columns("Derecesi")
            Me.columnMezunOlduguOkul = MyBase.Columns("MezunOlduguOkul")
            Me.columnAciklama = MyBase.Columns("Aciklama")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOgr_Kod = New Global.System.Data.DataColumn("Ogr_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgr_Kod)
            Me.columnOgr_Adi = New Global.System.Data.DataColumn("Ogr_Adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgr_Adi)
            Me.columnOgr_Soyadi = New Global.System.Data.DataColumn("Ogr_Soyadi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgr_Soyadi)
            Me.columnOgr_Tedrisati = New Global.System.Data.DataColumn("Ogr_Tedrisati", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgr_Tedrisati)
            Me.columnOgr_Z_Ucretli = New Global.System.Data.DataColumn("Ogr_Z_Ucretli", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgr_Z_Ucretli)
            Me.columnOgr_Ucretli = New Global.System.Data.DataColumn("Ogr_Ucretli", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgr_Ucretli)
            Me.columnOgr_Zaman_Tablosu = New Global.System.Data.DataColumn("Ogr_Zaman_Tablosu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgr_Zaman_Tablosu)
            Me.columnXOgr_Oncelik_Sira_No = New Global.System.Data.DataColumn("XOgr_Oncelik_Sira_No", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXOgr_Oncelik_Sira_No)
            Me.columnBrans_Kod = New Global.System.Data.DataColumn("Brans_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrans_Kod)
            Me.columnOgr_Sabah_Toplam = New Global.System.Data.DataColumn("Ogr_Sabah_Toplam", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgr_Sabah_Toplam)
            Me.columnOgr_Ogle_Toplam = New Global.System.Data.DataColumn("Ogr_Ogle_Toplam", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgr_Ogle_Toplam)
            Me.columnOgr_Yon = New Global.System.Data.DataColumn("Ogr_Yon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgr_Yon)
            Me.columnOgr_EgitselKol = New Global.System.Data.DataColumn("Ogr_EgitselKol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgr_EgitselKol)
            Me.columnOgr_SinifOgr = New Global.System.Data.DataColumn("Ogr_SinifOgr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgr_SinifOgr)
            Me.columnOgr_EnFazlaSaat = New Global.System.Data.DataColumn("Ogr_EnFazlaSaat", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgr_EnFazlaSaat)
            Me.columnBosSaatOlmasin = New Global.System.Data.DataColumn("BosSaatOlmasin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBosSaatOlmasin)
            Me.columnKacAdetBos = New Global.System.Data.DataColumn("KacAdetBos", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKacAdetBos)
            Me.columnEnUzunBos = New Global.System.Data.DataColumn("EnUzunBos", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnUzunBos)
            Me.columnAyniGuneGelmesin = New Global.System.Data.DataColumn("AyniGuneGelmesin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAyniGuneGelmesin)
            Me.columnOgrMaxPencere = New Global.System.Data.DataColumn("OgrMaxPencere", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrMaxPencere)
            Me.columnOgrSira = New Global.System.Data.DataColumn("OgrSira", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrSira)
            Me.columnOgrEgzersiz = New Global.System.Data.DataColumn("OgrEgzersiz", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrEgzersiz)
            Me.columnOgrKilit = New Global.System.Data.DataColumn("OgrKilit", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrKilit)
            Me.columnOgrMaas = New Global.System.Data.DataColumn("OgrMaas", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrMaas)
            Me.columnOgr_BosSaat = New Global.System.Data.DataColumn("Ogr_BosSaat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgr_BosSaat)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnOgr_Oncelik_Sira_No = New Global.System.Data.DataColumn("Ogr_Oncelik_Sira_No", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgr_Oncelik_Sira_No)
            Me.columnFotograf = New Global.System.Data.DataColumn("Fotograf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFotograf)
            Me.columnUnvan = New Global.System.Data.DataColumn("Unvan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnvan)
            Me.columnOgr_KisaKodu = New Global.System.Data.DataColumn("Ogr_KisaKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgr_KisaKodu)
            Me.columnidareci = New Global.System.Data.DataColumn("idareci", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidareci)
            Me.columnatolyeSefi = New Global.System.Data.DataColumn("atolyeSefi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatolyeSefi)
            Me.columnalanSefi = New Global.System.Data.DataColumn("alanSefi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalanSefi)
            Me.columnkoordinator = New Global.System.Data.DataColumn("koordinator", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkoordinator)
            Me.columnOgretmenTipi = New Global.System.Data.DataColumn("OgretmenTipi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgretmenTipi)
            Me.columnTCKimlikNo = New Global.System.Data.DataColumn("TCKimlikNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCKimlikNo)
            Me.columnDerecesi = New Global.System.Data.DataColumn("Derecesi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDerecesi)
            Me.columnMezunOlduguOkul = New Global.System.Data.DataColumn("MezunOlduguOkul", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMezunOlduguOkul)
            Me.columnAciklama = New Global.System.Data.DataColumn("Aciklama", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAciklama)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnOgr_Kod}, true))
            Me.columnOgr_Kod.AllowDBNull = false
            Me.columnOgr_Kod.Unique = true
            Me.columnOgr_Kod.MaxLength = 4
            Me.columnOgr_Adi.MaxLength = 20
            Me.columnOgr_Soyadi.MaxLength = 20
            Me.columnOgr_Tedrisati.MaxLength = 1
            Me.columnOgr_Zaman_Tablosu.MaxLength = 175
            Me.columnBrans_Kod.MaxLength = 10
            Me.columnOgr_EgitselKol.MaxLength = 50
            Me.columnOgr_SinifOgr.MaxLength = 20
            Me.columnOgr_BosSaat.MaxLength = 100
            Me.columnEmail.MaxLength = 100
            Me.columnFotograf.MaxLength = 536870910
            Me.columnUnvan.MaxLength = 20
            Me.columnOgr_KisaKodu.MaxLength = 10
            Me.columnOgretmenTipi.MaxLength = 120
            Me.columnTCKimlikNo.MaxLength = 11
            Me.columnDerecesi.MaxLength = 1
            Me.columnMezunOlduguOkul.MaxLength = 100
            Me.columnAciklama.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewOgretmenlerRow() As OgretmenlerRow
            Return CType(Me.NewRow,OgretmenlerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OgretmenlerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OgretmenlerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OgretmenlerRowChangedEvent) Is Nothing) Then
                RaiseEvent OgretmenlerRowChanged(Me, New OgretmenlerRowChangeEvent(CType(e.Row,OgretmenlerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OgretmenlerRowChangingEvent) Is Nothing) Then
                RaiseEvent OgretmenlerRowChanging(Me, New OgretmenlerRowChangeEvent(CType(e.Row,OgretmenlerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OgretmenlerRowDeletedEvent) Is Nothing) Then
                RaiseEvent OgretmenlerRowDeleted(Me, New OgretmenlerRowChangeEvent(CType(e.Row,OgretmenlerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OgretmenlerRowDeletingEvent) Is Nothing) Then
                RaiseEvent OgretmenlerRowDeleting(Me, New OgretmenlerRowChangeEvent(CType(e.Row,OgretmenlerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveOgretmenlerRow(ByVal row As OgretmenlerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HDP02DataSet = New HDP02DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "OgretmenlerDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class OkulDataTable
        Inherits Global.System.Data.TypedTableBase(Of OkulRow)
        
        Private columnOkul_Baslik1 As Global.System.Data.DataColumn
        
        Private columnOkul_Baslik2 As Global.System.Data.DataColumn
        
        Private columnOkul_Baslik3 As Global.System.Data.DataColumn
        
        Private columnOkul_Tedrisati As Global.System.Data.DataColumn
        
        Private columnOkul_Kontrol As Global.System.Data.DataColumn
        
        Private columnCalisma_Adi As Global.System.Data.DataColumn
        
        Private columnCalisma_Tarih As Global.System.Data.DataColumn
        
        Private columnOkulMuduru As Global.System.Data.DataColumn
        
        Private columnOkulMuduruUnvani As Global.System.Data.DataColumn
        
        Private columnOkulEnFazlaSaat As Global.System.Data.DataColumn
        
        Private columnBosSaatOlmasin As Global.System.Data.DataColumn
        
        Private columnKacAdetBos As Global.System.Data.DataColumn
        
        Private columnEnUzunBos As Global.System.Data.DataColumn
        
        Private columnAyniGuneGelmesin As Global.System.Data.DataColumn
        
        Private columnOkulMaxPencere As Global.System.Data.DataColumn
        
        Private columnOkulKilit As Global.System.Data.DataColumn
        
        Private columnBosGunBirakilsin As Global.System.Data.DataColumn
        
        Private columnZorlukKontrol As Global.System.Data.DataColumn
        
        Private columnSecmeliDersKontrolu As Global.System.Data.DataColumn
        
        Private columnSecmeliDersDagitim As Global.System.Data.DataColumn
        
        Private columnokulTuru As Global.System.Data.DataColumn
        
        Private columnalanDalDersleriOrtakDagitilmasin As Global.System.Data.DataColumn
        
        Private columnAyniGuneGelmesinKesin As Global.System.Data.DataColumn
        
        Private columnisBlokBirlestirme As Global.System.Data.DataColumn
        
        Private columnisBlokBolme As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Okul"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OkulRowChanging As OkulRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OkulRowChanged As OkulRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OkulRowDeleting As OkulRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OkulRowDeleted As OkulRowChangeEventHandler
        
    End Class
    
End Class
