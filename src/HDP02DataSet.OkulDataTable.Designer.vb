Option Strict Off
Option Explicit On

Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OkulDataTable
        Inherits Global.System.Data.TypedTableBase(Of OkulRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Okul_Baslik1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkul_Baslik1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Okul_Baslik2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkul_Baslik2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Okul_Baslik3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkul_Baslik3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Okul_TedrisatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkul_Tedrisati
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Okul_KontrolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkul_Kontrol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Calisma_AdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalisma_Adi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Calisma_TarihColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalisma_Tarih
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OkulMuduruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkulMuduru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OkulMuduruUnvaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkulMuduruUnvani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OkulEnFazlaSaatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkulEnFazlaSaat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BosSaatOlmasinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBosSaatOlmasin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KacAdetBosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKacAdetBos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnUzunBosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnUzunBos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AyniGuneGelmesinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAyniGuneGelmesin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OkulMaxPencereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkulMaxPencere
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OkulKilitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOkulKilit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BosGunBirakilsinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBosGunBirakilsin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZorlukKontrolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZorlukKontrol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecmeliDersKontroluColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecmeliDersKontrolu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SecmeliDersDagitimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecmeliDersDagitim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property okulTuruColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnokulTuru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property alanDalDersleriOrtakDagitilmasinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalanDalDersleriOrtakDagitilmasin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AyniGuneGelmesinKesinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAyniGuneGelmesinKesin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property isBlokBirlestirmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisBlokBirlestirme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property isBlokBolmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisBlokBolme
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OkulRow
            Get
                Return CType(Me.Rows(index),OkulRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddOkulRow(ByVal row As OkulRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddOkulRow( _
                    ByVal Okul_Baslik1 As String,  _
                    ByVal Okul_Baslik2 As String,  _
                    ByVal Okul_Baslik3 As String,  _
                    ByVal Okul_Tedrisati As Boolean,  _
                    ByVal Okul_Kontrol As Boolean,  _
                    ByVal Calisma_Adi As String,  _
                    ByVal Calisma_Tarih As String,  _
                    ByVal OkulMuduru As String,  _
                    ByVal OkulMuduruUnvani As String,  _
                    ByVal OkulEnFazlaSaat As Byte,  _
                    ByVal BosSaatOlmasin As Boolean,  _
                    ByVal KacAdetBos As Byte,  _
                    ByVal EnUzunBos As Byte,  _
                    ByVal AyniGuneGelmesin As Boolean,  _
                    ByVal OkulMaxPencere As Short,  _
                    ByVal OkulKilit As Byte,  _
                    ByVal BosGunBirakilsin As Boolean,  _
                    ByVal ZorlukKontrol As Boolean,  _
                    ByVal SecmeliDersKontrolu As Boolean,  _
                    ByVal SecmeliDersDagitim As Boolean,  _
                    ByVal okulTuru As String,  _
                    ByVal alanDalDersleriOrtakDagitilmasin As Boolean,  _
                    ByVal AyniGuneGelmesinKesin As Boolean,  _
                    ByVal isBlokBirlestirme As Boolean,  _
                    ByVal isBlokBolme As Boolean) As OkulRow
            Dim rowOkulRow As OkulRow = CType(Me.NewRow,OkulRow)
            Dim columnValuesArray() As Object = New Object() {Okul_Baslik1, Okul_Baslik2, Okul_Baslik3, Okul_Tedrisati, Okul_Kontrol, Calisma_Adi, Calisma_Tarih, OkulMuduru, OkulMuduruUnvani, OkulEnFazlaSaat, BosSaatOlmasin, KacAdetBos, EnUzunBos, AyniGuneGelmesin, OkulMaxPencere, OkulKilit, BosGunBirakilsin, ZorlukKontrol, SecmeliDersKontrolu, SecmeliDersDagitim, okulTuru, alanDalDersleriOrtakDagitilmasin, AyniGuneGelmesinKesin, isBlokBirlestirme, isBlokBolme}
            rowOkulRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOkulRow)
            Return rowOkulRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OkulDataTable = CType(MyBase.Clone,OkulDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OkulDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOkul_Baslik1 = MyBase.Columns("Okul_Baslik1")
            Me.columnOkul_Baslik2 = MyBase.Columns("Okul_Baslik2")
            Me.columnOkul_Baslik3 = MyBase.Columns("Okul_Baslik3")
            Me.columnOkul_Tedrisati = MyBase.Columns("Okul_Tedrisati")
            Me.columnOkul_Kontrol = MyBase.Columns("Okul_Kontrol")
            Me.columnCalisma_Adi = MyBase.Columns("Calisma_Adi")
            Me.columnCalisma_Tarih = MyBase.Columns("Calisma_Tarih")
            Me.columnOkulMuduru = MyBase.Columns("OkulMuduru")
            Me.columnOkulMuduruUnvani = MyBase.Columns("OkulMuduruUnvani")
            Me.columnOkulEnFazlaSaat = MyBase.Columns("OkulEnFazlaSaat")
            Me.columnBosSaatOlmasin = MyBase.Columns("BosSaatOlmasin")
            Me.columnKacAdetBos = MyBase.Columns("KacAdetBos")
            Me.columnEnUzunBos = MyBase.Columns("EnUzunBos")
            Me.columnAyniGuneGelmesin = MyBase.Columns("AyniGuneGelmesin")
            Me.columnOkulMaxPencere = MyBase.Columns("OkulMaxPencere")
            Me.columnOkulKilit = MyBase.Columns("OkulKilit")
            Me.columnBosGunBirakilsin = MyBase.Columns("BosGunBirakilsin")
            Me.columnZorlukKontrol = MyBase.Columns("ZorlukKontrol")
            Me.columnSecmeliDersKontrolu = MyBase.Columns("SecmeliDersKontrolu")
            Me.columnSecmeliDersDagitim = MyBase.Columns("SecmeliDersDagitim")
            Me.columnokulTuru = MyBase.Columns("okulTuru")
            Me.columnalanDalDersleriOrtakDagitilmasin = MyBase.Columns("alanDalDersleriOrtakDagitilmasin")
            Me.columnAyniGuneGelmesinKesin = MyBase.Columns("AyniGuneGelmesinKesin")
            Me.columnisBlokBirlestirme = MyBase.Columns("isBlokBirlestirme")
            Me.columnisBlokBolme = MyBase.Columns("isBlokBolme")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOkul_Baslik1 = New Global.System.Data.DataColumn("Okul_Baslik1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOkul_Baslik1)
            Me.columnOkul_Baslik2 = New Global.System.Data.DataColumn("Okul_Baslik2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOkul_Baslik2)
            Me.columnOkul_Baslik3 = New Global.System.Data.DataColumn("Okul_Baslik3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOkul_Baslik3)
            Me.columnOkul_Tedrisati = New Global.System.Data.DataColumn("Okul_Tedrisati", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOkul_Tedrisati)
            Me.columnOkul_Kontrol = New Global.System.Data.DataColumn("Okul_Kontrol", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOkul_Kontrol)
            Me.columnCalisma_Adi = New Global.System.Data.DataColumn("Calisma_Adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalisma_Adi)
            Me.columnCalisma_Tarih = New Global.System.Data.DataColumn("Calisma_Tarih", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalisma_Tarih)
            Me.columnOkulMuduru = New Global.System.Data.DataColumn("OkulMuduru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOkulMuduru)
            Me.columnOkulMuduruUnvani = New Global.System.Data.DataColumn("OkulMuduruUnvani", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOkulMuduruUnvani)
            Me.columnOkulEnFazlaSaat = New Global.System.Data.DataColumn("OkulEnFazlaSaat", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOkulEnFazlaSaat)
            Me.columnBosSaatOlmasin = New Global.System.Data.DataColumn("BosSaatOlmasin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBosSaatOlmasin)
            Me.columnKacAdetBos = New Global.System.Data.DataColumn("KacAdetBos", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKacAdetBos)
            Me.columnEnUzunBos = New Global.System.Data.DataColumn("EnUzunBos", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnUzunBos)
            Me.columnAyniGuneGelmesin = New Global.System.Data.DataColumn("AyniGuneGelmesin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAyniGuneGelmesin)
            Me.columnOkulMaxPencere = New Global.System.Data.DataColumn("OkulMaxPencere", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOkulMaxPencere)
            Me.columnOkulKilit = New Global.System.Data.DataColumn("OkulKilit", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOkulKilit)
            Me.columnBosGunBirakilsin = New Global.System.Data.DataColumn("BosGunBirakilsin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBosGunBirakilsin)
            Me.columnZorlukKontrol = New Global.System.Data.DataColumn("ZorlukKontrol", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZorlukKontrol)
            Me.columnSecmeliDersKontrolu = New Global.System.Data.DataColumn("SecmeliDersKontrolu", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecmeliDersKontrolu)
            Me.columnSecmeliDersDagitim = New Global.System.Data.DataColumn("SecmeliDersDagitim", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecmeliDersDagitim)
            Me.columnokulTuru = New Global.System.Data.DataColumn("okulTuru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnokulTuru)
            Me.columnalanDalDersleriOrtakDagitilmasin = New Global.System.Data.DataColumn("alanDalDersleriOrtakDagitilmasin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalanDalDersleriOrtakDagitilmasin)
            Me.columnAyniGuneGelmesinKesin = New Global.System.Data.DataColumn("AyniGuneGelmesinKesin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAyniGuneGelmesinKesin)
            Me.columnisBlokBirlestirme = New Global.System.Data.DataColumn("isBlokBirlestirme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisBlokBirlestirme)
            Me.columnisBlokBolme = New Global.System.Data.DataColumn("isBlokBolme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisBlokBolme)
            Me.columnOkul_Baslik1.MaxLength = 100
            Me.columnOkul_Baslik2.MaxLength = 100
            Me.columnOkul_Baslik3.MaxLength = 100
            Me.columnCalisma_Adi.MaxLength = 50
            Me.columnCalisma_Tarih.MaxLength = 8
            Me.columnOkulMuduru.MaxLength = 30
            Me.columnOkulMuduruUnvani.MaxLength = 30
            Me.columnokulTuru.MaxLength = 120
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewOkulRow() As OkulRow
            Return CType(Me.NewRow,OkulRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OkulRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OkulRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OkulRowChangedEvent) Is Nothing) Then
                RaiseEvent OkulRowChanged(Me, New OkulRowChangeEvent(CType(e.Row,OkulRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OkulRowChangingEvent) Is Nothing) Then
                RaiseEvent OkulRowChanging(Me, New OkulRowChangeEvent(CType(e.Row,OkulRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OkulRowDeletedEvent) Is Nothing) Then
                RaiseEvent OkulRowDeleted(Me, New OkulRowChangeEvent(CType(e.Row,OkulRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OkulRowDeletingEvent) Is Nothing) Then
                RaiseEvent OkulRowDeleting(Me, New OkulRowChangeEvent(CType(e.Row,OkulRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveOkulRow(ByVal row As OkulRow)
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
            attribute2.FixedValue = "OkulDataTable"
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
    
End Class
