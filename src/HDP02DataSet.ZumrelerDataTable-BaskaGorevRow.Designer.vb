Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ZumrelerDataTable
        Inherits Global.System.Data.TypedTableBase(Of ZumrelerRow)
        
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
            attribute2.FixedValue = "ZumrelerDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AlanDallarRow
        Inherits Global.System.Data.DataRow
        
        Private tableAlanDallar As AlanDallarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlanDallar = CType(Me.Table,AlanDallarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlanDalKodu() As String
            Get
                Return CType(Me(Me.tableAlanDallar.AlanDalKoduColumn),String)
            End Get
            Set
                Me(Me.tableAlanDallar.AlanDalKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlanDalAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableAlanDallar.AlanDalAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlanDalAdi' in table 'AlanDallar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAlanDallar.AlanDalAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAlanDalAdiNull() As Boolean
            Return Me.IsNull(Me.tableAlanDallar.AlanDalAdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAlanDalAdiNull()
            Me(Me.tableAlanDallar.AlanDalAdiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AyniGunBilgilerRow
        Inherits Global.System.Data.DataRow
        
        Private tableAyniGunBilgiler As AyniGunBilgilerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAyniGunBilgiler = CType(Me.Table,AyniGunBilgilerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AyniGunSiraNo() As Short
            Get
                Return CType(Me(Me.tableAyniGunBilgiler.AyniGunSiraNoColumn),Short)
            End Get
            Set
                Me(Me.tableAyniGunBilgiler.AyniGunSiraNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AyniGunTumSiniflar() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAyniGunBilgiler.AyniGunTumSiniflarColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AyniGunTumSiniflar' in table 'AyniGunBilgiler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyniGunBilgiler.AyniGunTumSiniflarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AyniGunAciklama() As String
            Get
                Try 
                    Return CType(Me(Me.tableAyniGunBilgiler.AyniGunAciklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AyniGunAciklama' in table 'AyniGunBilgiler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAyniGunBilgiler.AyniGunAciklamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAyniGunTumSiniflarNull() As Boolean
            Return Me.IsNull(Me.tableAyniGunBilgiler.AyniGunTumSiniflarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAyniGunTumSiniflarNull()
            Me(Me.tableAyniGunBilgiler.AyniGunTumSiniflarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAyniGunAciklamaNull() As Boolean
            Return Me.IsNull(Me.tableAyniGunBilgiler.AyniGunAciklamaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAyniGunAciklamaNull()
            Me(Me.tableAyniGunBilgiler.AyniGunAciklamaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAyniGunDerslerRows() As AyniGunDerslerRow()
            If (Me.Table.ChildRelations("AyniBilgiAyniDers") Is Nothing) Then
                Return New AyniGunDerslerRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("AyniBilgiAyniDers")),AyniGunDerslerRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetAyniGunSiniflarRows() As AyniGunSiniflarRow()
            If (Me.Table.ChildRelations("AyniBilgiAyniSinif") Is Nothing) Then
                Return New AyniGunSiniflarRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("AyniBilgiAyniSinif")),AyniGunSiniflarRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AyniGunDerslerRow
        Inherits Global.System.Data.DataRow
        
        Private tableAyniGunDersler As AyniGunDerslerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAyniGunDersler = CType(Me.Table,AyniGunDerslerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AyniGunSiraNo() As Short
            Get
                Return CType(Me(Me.tableAyniGunDersler.AyniGunSiraNoColumn),Short)
            End Get
            Set
                Me(Me.tableAyniGunDersler.AyniGunSiraNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AyniGunDersKodu() As String
            Get
                Return CType(Me(Me.tableAyniGunDersler.AyniGunDersKoduColumn),String)
            End Get
            Set
                Me(Me.tableAyniGunDersler.AyniGunDersKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AyniGunBilgilerRow() As AyniGunBilgilerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("AyniBilgiAyniDers")),AyniGunBilgilerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("AyniBilgiAyniDers"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DerslerRow() As DerslerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DersAyniDers")),DerslerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DersAyniDers"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AyniGunSiniflarRow
        Inherits Global.System.Data.DataRow
        
        Private tableAyniGunSiniflar As AyniGunSiniflarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAyniGunSiniflar = CType(Me.Table,AyniGunSiniflarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AyniGunSiraNo() As Short
            Get
                Return CType(Me(Me.tableAyniGunSiniflar.AyniGunSiraNoColumn),Short)
            End Get
            Set
                Me(Me.tableAyniGunSiniflar.AyniGunSiraNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AyniGunSinifKodu() As String
            Get
                Return CType(Me(Me.tableAyniGunSiniflar.AyniGunSinifKoduColumn),String)
            End Get
            Set
                Me(Me.tableAyniGunSiniflar.AyniGunSinifKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AyniGunBilgilerRow() As AyniGunBilgilerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("AyniBilgiAyniSinif")),AyniGunBilgilerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("AyniBilgiAyniSinif"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiniflarRow() As SiniflarRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("SinifAyniSinif")),SiniflarRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("SinifAyniSinif"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BagliBilgilerRow
        Inherits Global.System.Data.DataRow
        
        Private tableBagliBilgiler As BagliBilgilerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBagliBilgiler = CType(Me.Table,BagliBilgilerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bagil_No() As Short
            Get
                Return CType(Me(Me.tableBagliBilgiler.Bagil_NoColumn),Short)
            End Get
            Set
                Me(Me.tableBagliBilgiler.Bagil_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bagil_Aciklama() As String
            Get
                Try 
                    Return CType(Me(Me.tableBagliBilgiler.Bagil_AciklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bagil_Aciklama' in table 'BagliBilgiler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBagliBilgiler.Bagil_AciklamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBagil_AciklamaNull() As Boolean
            Return Me.IsNull(Me.tableBagliBilgiler.Bagil_AciklamaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBagil_AciklamaNull()
            Me(Me.tableBagliBilgiler.Bagil_AciklamaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetBagliBloklarRows() As BagliBloklarRow()
            If (Me.Table.ChildRelations("BagliBilgilerBagliBloklar") Is Nothing) Then
                Return New BagliBloklarRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BagliBilgilerBagliBloklar")),BagliBloklarRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BagliBloklarRow
        Inherits Global.System.Data.DataRow
        
        Private tableBagliBloklar As BagliBloklarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBagliBloklar = CType(Me.Table,BagliBloklarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bagil_No() As Short
            Get
                Return CType(Me(Me.tableBagliBloklar.Bagil_NoColumn),Short)
            End Get
            Set
                Me(Me.tableBagliBloklar.Bagil_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ders_Kod() As String
            Get
                Return CType(Me(Me.tableBagliBloklar.Ders_KodColumn),String)
            End Get
            Set
                Me(Me.tableBagliBloklar.Ders_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sinif_Kod() As String
            Get
                Return CType(Me(Me.tableBagliBloklar.Sinif_KodColumn),String)
            End Get
            Set
                Me(Me.tableBagliBloklar.Sinif_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Blok_Kardes_Sira_No() As Byte
            Get
                Return CType(Me(Me.tableBagliBloklar.Blok_Kardes_Sira_NoColumn),Byte)
            End Get
            Set
                Me(Me.tableBagliBloklar.Blok_Kardes_Sira_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrupNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBagliBloklar.GrupNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrupNo' in table 'BagliBloklar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBagliBloklar.GrupNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property isHidden() As String
            Get
                Try 
                    Return CType(Me(Me.tableBagliBloklar.isHiddenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'isHidden' in table 'BagliBloklar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBagliBloklar.isHiddenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BagliBilgilerRow() As BagliBilgilerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BagliBilgilerBagliBloklar")),BagliBilgilerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BagliBilgilerBagliBloklar"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BloklarRowParent() As BloklarRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BloklarBagliBloklar")),BloklarRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BloklarBagliBloklar"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGrupNoNull() As Boolean
            Return Me.IsNull(Me.tableBagliBloklar.GrupNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGrupNoNull()
            Me(Me.tableBagliBloklar.GrupNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsisHiddenNull() As Boolean
            Return Me.IsNull(Me.tableBagliBloklar.isHiddenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetisHiddenNull()
            Me(Me.tableBagliBloklar.isHiddenColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BaskaGorevRow
        Inherits Global.System.Data.DataRow
        
        Private tableBaskaGorev As BaskaGorevDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBaskaGorev = CType(Me.Table,BaskaGorevDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_Kod() As String
            Get
                Return CType(Me(Me.tableBaskaGorev.Ogr_KodColumn),String)
            End Get
            Set
                Me(Me.tableBaskaGorev.Ogr_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OkulKisaAdi() As String
            Get
                Return CType(Me(Me.tableBaskaGorev.OkulKisaAdiColumn),String)
            End Get
            Set
                Me(Me.tableBaskaGorev.OkulKisaAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gun() As Byte
            Get
                Return CType(Me(Me.tableBaskaGorev.GunColumn),Byte)
            End Get
            Set
                Me(Me.tableBaskaGorev.GunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Saat() As Byte
            Get
                Return CType(Me(Me.tableBaskaGorev.SaatColumn),Byte)
            End Get
            Set
                Me(Me.tableBaskaGorev.SaatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Turu() As String
            Get
                Try 
                    Return CType(Me(Me.tableBaskaGorev.TuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turu' in table 'BaskaGorev' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBaskaGorev.TuruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BaskaOkulRow() As BaskaOkulRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BaskaOkulToBaskaGorev")),BaskaOkulRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BaskaOkulToBaskaGorev"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgretmenlerRow() As OgretmenlerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("OgretmenToBaskaGorev")),OgretmenlerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("OgretmenToBaskaGorev"))
            End Set
        End Property
    End Class
    
End Class
