Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BaskaOkulGorevSayiDataTable
        Inherits Global.System.Data.TypedTableBase(Of BaskaOkulGorevSayiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BaskaOkulGorevSayiRowDeletingEvent) Is Nothing) Then
                RaiseEvent BaskaOkulGorevSayiRowDeleting(Me, New BaskaOkulGorevSayiRowChangeEvent(CType(e.Row,BaskaOkulGorevSayiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveBaskaOkulGorevSayiRow(ByVal row As BaskaOkulGorevSayiRow)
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
            attribute2.FixedValue = "BaskaOkulGorevSayiDataTable"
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
    Partial Public Class BloklarDataTable
        Inherits Global.System.Data.TypedTableBase(Of BloklarRow)
        
        Private columnBlok_Kardes_Sira_No As Global.System.Data.DataColumn
        
        Private columnBlok_Gun As Global.System.Data.DataColumn
        
        Private columnBlok_Ders_Sirasi As Global.System.Data.DataColumn
        
        Private columnBlok_Suresi As Global.System.Data.DataColumn
        
        Private columnBlok_Toplam_Kardes As Global.System.Data.DataColumn
        
        Private columnBlok_Distributed As Global.System.Data.DataColumn
        
        Private columnBlok_UnDist_Kardes_Sayisi As Global.System.Data.DataColumn
        
        Private columnBlok_Cakilmis As Global.System.Data.DataColumn
        
        Private columnBlok_Onem_Derecesi As Global.System.Data.DataColumn
        
        Private columnBlok_Divideability As Global.System.Data.DataColumn
        
        Private columnDers_Kod As Global.System.Data.DataColumn
        
        Private columnSinif_Kod As Global.System.Data.DataColumn
        
        Private columnBlok_Uygun_Gunler As Global.System.Data.DataColumn
        
        Private columnisHidden As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Bloklar"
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
        Public ReadOnly Property Blok_Kardes_Sira_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlok_Kardes_Sira_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blok_GunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlok_Gun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blok_Ders_SirasiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlok_Ders_Sirasi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blok_SuresiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlok_Suresi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blok_Toplam_KardesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlok_Toplam_Kardes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blok_DistributedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlok_Distributed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blok_UnDist_Kardes_SayisiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlok_UnDist_Kardes_Sayisi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blok_CakilmisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlok_Cakilmis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blok_Onem_DerecesiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlok_Onem_Derecesi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blok_DivideabilityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlok_Divideability
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Ders_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDers_Kod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sinif_KodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSinif_Kod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Blok_Uygun_GunlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBlok_Uygun_Gunler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property isHiddenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnisHidden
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BloklarRow
            Get
                Return CType(Me.Rows(index),BloklarRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BloklarRowChanging As BloklarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BloklarRowChanged As BloklarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BloklarRowDeleting As BloklarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BloklarRowDeleted As BloklarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddBloklarRow(ByVal row As BloklarRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddBloklarRow( _
                    ByVal Blok_Kardes_Sira_No As Byte,  _
                    ByVal Blok_Gun As Byte,  _
                    ByVal Blok_Ders_Sirasi As Byte,  _
                    ByVal Blok_Suresi As Byte,  _
                    ByVal Blok_Toplam_Kardes As Byte,  _
                    ByVal Blok_Distributed As Boolean,  _
                    ByVal Blok_UnDist_Kardes_Sayisi As Byte,  _
                    ByVal Blok_Cakilmis As Boolean,  _
                    ByVal Blok_Onem_Derecesi As Byte,  _
                    ByVal Blok_Divideability As Boolean,  _
                    ByVal parentDerslerRowByDerslerBloklar As DerslerRow,  _
                    ByVal parentSiniflarRowBySiniflarBloklar As SiniflarRow,  _
                    ByVal Blok_Uygun_Gunler As String,  _
                    ByVal isHidden As String) As BloklarRow
            Dim rowBloklarRow As BloklarRow = CType(Me.NewRow,BloklarRow)
            Dim columnValuesArray() As Object = New Object() {Blok_Kardes_Sira_No, Blok_Gun, Blok_Ders_Sirasi, Blok_Suresi, Blok_Toplam_Kardes, Blok_Distributed, Blok_UnDist_Kardes_Sayisi, Blok_Cakilmis, Blok_Onem_Derecesi, Blok_Divideability, Nothing, Nothing, Blok_Uygun_Gunler, isHidden}
            If (Not (parentDerslerRowByDerslerBloklar) Is Nothing) Then
                columnValuesArray(10) = parentDerslerRowByDerslerBloklar(0)
            End If
            If (Not (parentSiniflarRowBySiniflarBloklar) Is Nothing) Then
                columnValuesArray(11) = parentSiniflarRowBySiniflarBloklar(0)
            End If
            rowBloklarRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBloklarRow)
            Return rowBloklarRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByBlok_Kardes_Sira_NoDers_KodSinif_Kod(ByVal Blok_Kardes_Sira_No As Byte, ByVal Ders_Kod As String, ByVal Sinif_Kod As String) As BloklarRow
            Return CType(Me.Rows.Find(New Object() {Blok_Kardes_Sira_No, Ders_Kod, Sinif_Kod}),BloklarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BloklarDataTable = CType(MyBase.Clone,BloklarDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BloklarDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnBlok_Kardes_Sira_No = MyBase.Columns("Blok_Kardes_Sira_No")
            Me.columnBlok_Gun = MyBase.Columns("Blok_Gun")
            Me.columnBlok_Ders_Sirasi = MyBase.Columns("Blok_Ders_Sirasi")
            Me.columnBlok_Suresi = MyBase.Columns("Blok_Suresi")
            Me.columnBlok_Toplam_Kardes = MyBase.Columns("Blok_Toplam_Kardes")
            Me.columnBlok_Distributed = MyBase.Columns("Blok_Distributed")
            Me.columnBlok_UnDist_Kardes_Sayisi = MyBase.Columns("Blok_UnDist_Kardes_Sayisi")
            Me.columnBlok_Cakilmis = MyBase.Columns("Blok_Cakilmis")
            Me.columnBlok_Onem_Derecesi = MyBase.Columns("Blok_Onem_Derecesi")
            Me.columnBlok_Divideability = MyBase.Columns("Blok_Divideability")
            Me.columnDers_Kod = MyBase.Columns("Ders_Kod")
            Me.columnSinif_Kod = MyBase.Columns("Sinif_Kod")
            Me.columnBlok_Uygun_Gunler = MyBase.Columns("Blok_Uygun_Gunler")
            Me.columnisHidden = MyBase.Columns("isHidden")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnBlok_Kardes_Sira_No = New Global.System.Data.DataColumn("Blok_Kardes_Sira_No", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlok_Kardes_Sira_No)
            Me.columnBlok_Gun = New Global.System.Data.DataColumn("Blok_Gun", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlok_Gun)
            Me.columnBlok_Ders_Sirasi = New Global.System.Data.DataColumn("Blok_Ders_Sirasi", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlok_Ders_Sirasi)
            Me.columnBlok_Suresi = New Global.System.Data.DataColumn("Blok_Suresi", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlok_Suresi)
            Me.columnBlok_Toplam_Kardes = New Global.System.Data.DataColumn("Blok_Toplam_Kardes", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlok_Toplam_Kardes)
            Me.columnBlok_Distributed = New Global.System.Data.DataColumn("Blok_Distributed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlok_Distributed)
            Me.columnBlok_UnDist_Kardes_Sayisi = New Global.System.Data.DataColumn("Blok_UnDist_Kardes_Sayisi", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlok_UnDist_Kardes_Sayisi)
            Me.columnBlok_Cakilmis = New Global.System.Data.DataColumn("Blok_Cakilmis", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlok_Cakilmis)
            Me.columnBlok_Onem_Derecesi = New Global.System.Data.DataColumn("Blok_Onem_Derecesi", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlok_Onem_Derecesi)
            Me.columnBlok_Divideability = New Global.System.Data.DataColumn("Blok_Divideability", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlok_Divideability)
            Me.columnDers_Kod = New Global.System.Data.DataColumn("Ders_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDers_Kod)
            Me.columnSinif_Kod = New Global.System.Data.DataColumn("Sinif_Kod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSinif_Kod)
            Me.columnBlok_Uygun_Gunler = New Global.System.Data.DataColumn("Blok_Uygun_Gunler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBlok_Uygun_Gunler)
            Me.columnisHidden = New Global.System.Data.DataColumn("isHidden", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisHidden)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBlok_Kardes_Sira_No, Me.columnDers_Kod, Me.columnSinif_Kod}, true))
            Me.columnBlok_Kardes_Sira_No.AllowDBNull = false
            Me.columnDers_Kod.AllowDBNull = false
            Me.columnDers_Kod.MaxLength = 10
            Me.columnSinif_Kod.AllowDBNull = false
            Me.columnSinif_Kod.MaxLength = 10
            Me.columnBlok_Uygun_Gunler.MaxLength = 7
            Me.columnisHidden.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewBloklarRow() As BloklarRow
            Return CType(Me.NewRow,BloklarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BloklarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BloklarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BloklarRowChangedEvent) Is Nothing) Then
                RaiseEvent BloklarRowChanged(Me, New BloklarRowChangeEvent(CType(e.Row,BloklarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BloklarRowChangingEvent) Is Nothing) Then
                RaiseEvent BloklarRowChanging(Me, New BloklarRowChangeEvent(CType(e.Row,BloklarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BloklarRowDeletedEvent) Is Nothing) Then
                RaiseEvent BloklarRowDeleted(Me, New BloklarRowChangeEvent(CType(e.Row,BloklarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BloklarRowDeletingEvent) Is Nothing) Then
                RaiseEvent BloklarRowDeleting(Me, New BloklarRowChangeEvent(CType(e.Row,BloklarRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveBloklarRow(ByVal row As BloklarRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
