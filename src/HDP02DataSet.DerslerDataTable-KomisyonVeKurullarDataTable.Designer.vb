Option Strict Off
Option Explicit On

Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DerslerDataTable
        Inherits Global.System.Data.TypedTableBase(Of DerslerRow)
        
        Private columnDers_Kod As Global.System.Data.DataColumn
        
        Private columnDers_Adi As Global.System.Data.DataColumn
        
        Private columnDers_Onem_Derecesi As Global.System.Data.DataColumn
        
        Private columnDers_Divideability As Global.System.Data.DataColumn
        
        Private columnDers_Toplam_Saati As Global.System.Data.DataColumn
        
        Private columnDers_Bloklari As Global.System.Data.DataColumn
        
        Private columnBrans_Kod As Global.System.Data.DataColumn
        
        Private columnDers_Agirlik As Global.System.Data.DataColumn
        
        Private columnDers_Zaman_Tablosu As Global.System.Data.DataColumn
        
        Private columnDers_Zorluk As Global.System.Data.DataColumn
        
        Private columnDers_TumSinifAraBolmesin As Global.System.Data.DataColumn
        
        Private columnisSecmeliDers As Global.System.Data.DataColumn
        
        Private columnSecmeliDersGroupAdi As Global.System.Data.DataColumn
        
        Private columnAnaSecmeliDersKodu As Global.System.Data.DataColumn
        
        Private columnGrupNo As Global.System.Data.DataColumn
        
        Private columnBlokNo As Global.System.Data.DataColumn
        
        Private columnOgrenciKacDefaAlabilir As Global.System.Data.DataColumn
        
        Private columnDersTuru As Global.System.Data.DataColumn
        
        Private columnRayNo As Global.System.Data.DataColumn
        
        Private columnisRehbelikDersi As Global.System.Data.DataColumn
        
        Private columnisBlokBolme As Global.System.Data.DataColumn
        
        Private columnisBlokBirlestirme As Global.System.Data.DataColumn
        
        Private columnisIsletme As Global.System.Data.DataColumn
        
        Private columnisFaaliyet As Global.System.Data.DataColumn
        
        Private columnSeviyeKodu As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property isRehbelikDersiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisRehbelikDersi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property isBlokBolmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisBlokBolme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property isBlokBirlestirmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisBlokBirlestirme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property isIsletmeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisIsletme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property isFaaliyetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisFaaliyet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property SeviyeKoduColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeviyeKodu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DerslerRow
            Get
                Return CType(Me.Rows(index),DerslerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event DerslerRowChanging As DerslerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event DerslerRowChanged As DerslerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event DerslerRowDeleting As DerslerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event DerslerRowDeleted As DerslerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddDerslerRow(ByVal row As DerslerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddDerslerRow(ByVal Ders_Kod As String, ByVal Ders_Adi As String, ByVal Ders_Onem_Derecesi As Byte, ByVal Ders_Divideability As Boolean, ByVal Ders_Toplam_Saati As Byte, ByVal Ders_Bloklari As String, ByVal parentBranslarRowByBranslarDersler As BranslarRow, ByVal Ders_Agirlik As Byte, ByVal Ders_Zaman_Tablosu As String, ByVal Ders_Zorluk As Byte, ByVal Ders_TumSinifAraBolmesin As Byte, ByVal isSecmeliDers As Boolean, ByVal SecmeliDersGroupAdi As String, ByVal AnaSecmeliDersKodu As String, ByVal GrupNo As Short, ByVal BlokNo As Byte, ByVal OgrenciKacDefaAlabilir As Short, ByVal DersTuru As String, ByVal RayNo As Byte, ByVal isRehbelikDersi As Boolean, ByVal isBlokBolme As Boolean, ByVal isBlokBirlestirme As Boolean, ByVal isIsletme As Boolean, ByVal isFaaliyet As Boolean, ByVal SeviyeKodu As String) As DerslerRow
            Dim rowDerslerRow As DerslerRow = CType(Me.NewRow,DerslerRow)
            Dim columnValuesArray() As Object = New Object() {Ders_Kod, Ders_Adi, Ders_Onem_Derecesi, Ders_Divideability, Ders_Toplam_Saati, Ders_Bloklari, Nothing, Ders_Agirlik, Ders_Zaman_Tablosu, Ders_Zorluk, Ders_TumSinifAraBolmesin, isSecmeliDers, SecmeliDersGroupAdi, AnaSecmeliDersKodu, GrupNo, BlokNo, OgrenciKacDefaAlabilir, DersTuru, RayNo, isRehbelikDersi, isBlokBolme, isBlokBirlestirme, isIsletme, isFaaliyet, SeviyeKodu}
            If (Not (parentBranslarRowByBranslarDersler) Is Nothing) Then
                columnValuesArray(6) = parentBranslarRowByBranslarDersler(0)
            End If
            rowDerslerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDerslerRow)
            Return rowDerslerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function FindByDers_Kod(ByVal Ders_Kod As String) As DerslerRow
            Return CType(Me.Rows.Find(New Object() {Ders_Kod}),DerslerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DerslerDataTable = CType(MyBase.Clone,DerslerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DerslerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnDers_Kod = MyBase.Columns("Ders_Kod")
            Me.columnDers_Adi = MyBase.Columns("Ders_Adi")
            Me.columnDers_Onem_Derecesi = MyBase.Columns("Ders_Onem_Derecesi")
            Me.columnDers_Divideability = MyBase.Columns("Ders_Divideability")
            Me.columnDers_Toplam_Saati = MyBase.Columns("Ders_Toplam_Saati")
            Me.columnDers_Bloklari = MyBase.Columns("Ders_Bloklari")
            Me.columnBrans_Kod = MyBase.Columns("Brans_Kod")
            Me.columnDers_Agirlik = MyBase.Columns("Ders_Agirlik")
            Me.columnDers_Zaman_Tablosu = MyBase.Columns("Ders_Zaman_Tablosu")
            Me.columnDers_Zorluk = MyBase.Columns("Ders_Zorluk")
            Me.columnDers_TumSinifAraBolmesin = MyBase.Columns("Ders_TumSinifAraBolmesin")
            Me.columnisSecmeliDers = MyBase.Columns("isSecmeliDers")
            Me.columnSecmeliDersGroupAdi = MyBase.Columns("SecmeliDersGroupAdi")
            Me.columnAnaSecmeliDersKodu = MyBase.Columns("AnaSecmeliDersKodu")
            Me.columnGrupNo = MyBase.Columns("GrupNo")
            Me.columnBlokNo = MyBase.Columns("BlokNo")
            Me.columnOgrenciKacDefaAlabilir = MyBase.Columns("OgrenciKacDefaAlabilir")
            Me.columnDersTuru = MyBase.Columns("DersTuru")
            Me.columnRayNo = MyBase.Columns("RayNo")
            Me.columnisRehbelikDersi = MyBase.Columns("isRehbelikDersi")
            Me.columnisBlokBolme = MyBase.Columns("isBlokBolme")
            Me.columnisBlokBirlestirme = MyBase.Columns("isBlokBirlestirme")
            Me.columnisIsletme = MyBase.Columns("isIsletme")
            Me.columnisFaaliyet = MyBase.Columns("isFaaliyet")
            Me.columnSeviyeKodu = MyBase.Columns("SeviyeKodu")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnDers_Kod = New Global.System.Data.DataColumn("Ders_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers_Kod)
            Me.columnDers_Adi = New Global.System.Data.DataColumn("Ders_Adi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers_Adi)
            Me.columnDers_Onem_Derecesi = New Global.System.Data.DataColumn("Ders_Onem_Derecesi", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers_Onem_Derecesi)
            Me.columnDers_Divideability = New Global.System.Data.DataColumn("Ders_Divideability", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers_Divideability)
            Me.columnDers_Toplam_Saati = New Global.System.Data.DataColumn("Ders_Toplam_Saati", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers_Toplam_Saati)
            Me.columnDers_Bloklari = New Global.System.Data.DataColumn("Ders_Bloklari", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers_Bloklari)
            Me.columnBrans_Kod = New Global.System.Data.DataColumn("Brans_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrans_Kod)
            Me.columnDers_Agirlik = New Global.System.Data.DataColumn("Ders_Agirlik", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers_Agirlik)
            Me.columnDers_Zaman_Tablosu = New Global.System.Data.DataColumn("Ders_Zaman_Tablosu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers_Zaman_Tablosu)
            Me.columnDers_Zorluk = New Global.System.Data.DataColumn("Ders_Zorluk", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers_Zorluk)
            Me.columnDers_TumSinifAraBolmesin = New Global.System.Data.DataColumn("Ders_TumSinifAraBolmesin", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers_TumSinifAraBolmesin)
            Me.columnisSecmeliDers = New Global.System.Data.DataColumn("isSecmeliDers", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisSecmeliDers)
            Me.columnSecmeliDersGroupAdi = New Global.System.Data.DataColumn("SecmeliDersGroupAdi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecmeliDersGroupAdi)
            Me.columnAnaSecmeliDersKodu = New Global.System.Data.DataColumn("AnaSecmeliDersKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnaSecmeliDersKodu)
            Me.columnGrupNo = New Global.System.Data.DataColumn("GrupNo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupNo)
            Me.columnBlokNo = New Global.System.Data.DataColumn("BlokNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlokNo)
            Me.columnOgrenciKacDefaAlabilir = New Global.System.Data.DataColumn("OgrenciKacDefaAlabilir", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOgrenciKacDefaAlabilir)
            Me.columnDersTuru = New Global.System.Data.DataColumn("DersTuru", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDersTuru)
            Me.columnRayNo = New Global.System.Data.DataColumn("RayNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRayNo)
            Me.columnisRehbelikDersi = New Global.System.Data.DataColumn("isRehbelikDersi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisRehbelikDersi)
            Me.columnisBlokBolme = New Global.System.Data.DataColumn("isBlokBolme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisBlokBolme)
            Me.columnisBlokBirlestirme = New Global.System.Data.DataColumn("isBlokBirlestirme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisBlokBirlestirme)
            Me.columnisIsletme = New Global.System.Data.DataColumn("isIsletme", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisIsletme)
            Me.columnisFaaliyet = New Global.System.Data.DataColumn("isFaaliyet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisFaaliyet)
            Me.columnSeviyeKodu = New Global.System.Data.DataColumn("SeviyeKodu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeviyeKodu)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDers_Kod}, true))
            Me.columnDers_Kod.AllowDBNull = false
            Me.columnDers_Kod.Unique = true
            Me.columnDers_Kod.MaxLength = 10
            Me.columnDers_Adi.MaxLength = 50
            Me.columnDers_Bloklari.MaxLength = 14
            Me.columnBrans_Kod.MaxLength = 10
            Me.columnDers_Zaman_Tablosu.MaxLength = 175
            Me.columnSecmeliDersGroupAdi.MaxLength = 10
            Me.columnAnaSecmeliDersKodu.MaxLength = 10
            Me.columnDersTuru.MaxLength = 100
            Me.columnSeviyeKodu.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewDerslerRow() As DerslerRow
            Return CType(Me.NewRow,DerslerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DerslerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DerslerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DerslerRowChangedEvent) Is Nothing) Then
                RaiseEvent DerslerRowChanged(Me, New DerslerRowChangeEvent(CType(e.Row,DerslerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DerslerRowChangingEvent) Is Nothing) Then
                RaiseEvent DerslerRowChanging(Me, New DerslerRowChangeEvent(CType(e.Row,DerslerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DerslerRowDeletedEvent) Is Nothing) Then
                RaiseEvent DerslerRowDeleted(Me, New DerslerRowChangeEvent(CType(e.Row,DerslerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DerslerRowDeletingEvent) Is Nothing) Then
                RaiseEvent DerslerRowDeleting(Me, New DerslerRowChangeEvent(CType(e.Row,DerslerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveDerslerRow(ByVal row As DerslerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "DerslerDataTable"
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
    Partial Public Class KomisyonVeKurullarDataTable
        Inherits Global.System.Data.TypedTableBase(Of KomisyonVeKurullarRow)
        
        Private columnOgr_Kod As Global.System.Data.DataColumn
        
        Private columnKomisyonKurulBilgisi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "KomisyonVeKurullar"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        Public ReadOnly Property Ogr_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOgr_Kod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomisyonKurulBilgisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomisyonKurulBilgisi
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As KomisyonVeKurullarRow
            Get
                Return CType(Me.Rows(index),KomisyonVeKurullarRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KomisyonVeKurullarRowChanging As KomisyonVeKurullarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KomisyonVeKurullarRowChanged As KomisyonVeKurullarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KomisyonVeKurullarRowDeleting As KomisyonVeKurullarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event KomisyonVeKurullarRowDeleted As KomisyonVeKurullarRowChangeEventHandler
        
    End Class
    
End Class
