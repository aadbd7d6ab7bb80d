Option Strict Off
Option Explicit On

Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Mekanlar_BloklarRow
        Inherits Global.System.Data.DataRow
        
        Private tableMekanlar_Bloklar As Mekanlar_BloklarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMekanlar_Bloklar = CType(Me.Table,Mekanlar_BloklarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mekan_Kod() As String
            Get
                Return CType(Me(Me.tableMekanlar_Bloklar.Mekan_KodColumn),String)
            End Get
            Set
                Me(Me.tableMekanlar_Bloklar.Mekan_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ders_Kod() As String
            Get
                Return CType(Me(Me.tableMekanlar_Bloklar.Ders_KodColumn),String)
            End Get
            Set
                Me(Me.tableMekanlar_Bloklar.Ders_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sinif_Kod() As String
            Get
                Return CType(Me(Me.tableMekanlar_Bloklar.Sinif_KodColumn),String)
            End Get
            Set
                Me(Me.tableMekanlar_Bloklar.Sinif_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Blok_Kardes_Sira_No() As Byte
            Get
                Return CType(Me(Me.tableMekanlar_Bloklar.Blok_Kardes_Sira_NoColumn),Byte)
            End Get
            Set
                Me(Me.tableMekanlar_Bloklar.Blok_Kardes_Sira_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BloklarRowParent() As BloklarRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BloklarMekanlar_Bloklar")),BloklarRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BloklarMekanlar_Bloklar"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MekanlarRow() As MekanlarRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MekanlarMekanlar_Bloklar")),MekanlarRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MekanlarMekanlar_Bloklar"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Nobet_YerleriRow
        Inherits Global.System.Data.DataRow
        
        Private tableNobet_Yerleri As Nobet_YerleriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNobet_Yerleri = CType(Me.Table,Nobet_YerleriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nobet_Kod() As String
            Get
                Return CType(Me(Me.tableNobet_Yerleri.Nobet_KodColumn),String)
            End Get
            Set
                Me(Me.tableNobet_Yerleri.Nobet_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nobet_Yer() As String
            Get
                Try 
                    Return CType(Me(Me.tableNobet_Yerleri.Nobet_YerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nobet_Yer' in table 'Nobet_Yerleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNobet_Yerleri.Nobet_YerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNobet_YerNull() As Boolean
            Return Me.IsNull(Me.tableNobet_Yerleri.Nobet_YerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNobet_YerNull()
            Me(Me.tableNobet_Yerleri.Nobet_YerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetOgr_DonerNobetRows() As Ogr_DonerNobetRow()
            If (Me.Table.ChildRelations("Nobet_YerleriOgr_DonerNobet") Is Nothing) Then
                Return New Ogr_DonerNobetRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Nobet_YerleriOgr_DonerNobet")),Ogr_DonerNobetRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetOgr_NobetlerRows() As Ogr_NobetlerRow()
            If (Me.Table.ChildRelations("Nobet_YerleriOgr_Nobetler") Is Nothing) Then
                Return New Ogr_NobetlerRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Nobet_YerleriOgr_Nobetler")),Ogr_NobetlerRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class OgleDersSinifRow
        Inherits Global.System.Data.DataRow
        
        Private tableOgleDersSinif As OgleDersSinifDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOgleDersSinif = CType(Me.Table,OgleDersSinifDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ders_Kod() As String
            Get
                Return CType(Me(Me.tableOgleDersSinif.Ders_KodColumn),String)
            End Get
            Set
                Me(Me.tableOgleDersSinif.Ders_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sinif_Kod() As String
            Get
                Return CType(Me(Me.tableOgleDersSinif.Sinif_KodColumn),String)
            End Get
            Set
                Me(Me.tableOgleDersSinif.Sinif_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DerslerRow() As DerslerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("DersToOgleDersSinif")),DerslerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("DersToOgleDersSinif"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiniflarRow() As SiniflarRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("SinifToOgleDersSinif")),SiniflarRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("SinifToOgleDersSinif"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class OgleTatiliRow
        Inherits Global.System.Data.DataRow
        
        Private tableOgleTatili As OgleTatiliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOgleTatili = CType(Me.Table,OgleTatiliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gun() As Byte
            Get
                Return CType(Me(Me.tableOgleTatili.GunColumn),Byte)
            End Get
            Set
                Me(Me.tableOgleTatili.GunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sira() As Byte
            Get
                Return CType(Me(Me.tableOgleTatili.SiraColumn),Byte)
            End Get
            Set
                Me(Me.tableOgleTatili.SiraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Baslama() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOgleTatili.BaslamaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Baslama' in table 'OgleTatili' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgleTatili.BaslamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBaslamaNull() As Boolean
            Return Me.IsNull(Me.tableOgleTatili.BaslamaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBaslamaNull()
            Me(Me.tableOgleTatili.BaslamaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Ogr_BloklarRow
        Inherits Global.System.Data.DataRow
        
        Private tableOgr_Bloklar As Ogr_BloklarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOgr_Bloklar = CType(Me.Table,Ogr_BloklarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_Kod() As String
            Get
                Return CType(Me(Me.tableOgr_Bloklar.Ogr_KodColumn),String)
            End Get
            Set
                Me(Me.tableOgr_Bloklar.Ogr_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ders_Kod() As String
            Get
                Return CType(Me(Me.tableOgr_Bloklar.Ders_KodColumn),String)
            End Get
            Set
                Me(Me.tableOgr_Bloklar.Ders_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sinif_Kod() As String
            Get
                Return CType(Me(Me.tableOgr_Bloklar.Sinif_KodColumn),String)
            End Get
            Set
                Me(Me.tableOgr_Bloklar.Sinif_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Blok_Kardes_Sira_No() As Byte
            Get
                Return CType(Me(Me.tableOgr_Bloklar.Blok_Kardes_Sira_NoColumn),Byte)
            End Get
            Set
                Me(Me.tableOgr_Bloklar.Blok_Kardes_Sira_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BloklarRowParent() As BloklarRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BloklarOgr_Bloklar")),BloklarRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BloklarOgr_Bloklar"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgretmenlerRow() As OgretmenlerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("OgretmenlerOgr_Bloklar")),OgretmenlerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("OgretmenlerOgr_Bloklar"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Ogr_DonerNobetRow
        Inherits Global.System.Data.DataRow
        
        Private tableOgr_DonerNobet As Ogr_DonerNobetDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOgr_DonerNobet = CType(Me.Table,Ogr_DonerNobetDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_Kod() As String
            Get
                Return CType(Me(Me.tableOgr_DonerNobet.Ogr_KodColumn),String)
            End Get
            Set
                Me(Me.tableOgr_DonerNobet.Ogr_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nobet_Kod() As String
            Get
                Return CType(Me(Me.tableOgr_DonerNobet.Nobet_KodColumn),String)
            End Get
            Set
                Me(Me.tableOgr_DonerNobet.Nobet_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nobet_Tarih() As Date
            Get
                Return CType(Me(Me.tableOgr_DonerNobet.Nobet_TarihColumn),Date)
            End Get
            Set
                Me(Me.tableOgr_DonerNobet.Nobet_TarihColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nobet_Tedrisati() As String
            Get
                Return CType(Me(Me.tableOgr_DonerNobet.Nobet_TedrisatiColumn),String)
            End Get
            Set
                Me(Me.tableOgr_DonerNobet.Nobet_TedrisatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kilit() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOgr_DonerNobet.KilitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kilit' in table 'Ogr_DonerNobet' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgr_DonerNobet.KilitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nobet_YerleriRow() As Nobet_YerleriRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Nobet_YerleriOgr_DonerNobet")),Nobet_YerleriRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Nobet_YerleriOgr_DonerNobet"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgretmenlerRow() As OgretmenlerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("OgretmenlerOgr_DonerNobet")),OgretmenlerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("OgretmenlerOgr_DonerNobet"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKilitNull() As Boolean
            Return Me.IsNull(Me.tableOgr_DonerNobet.KilitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKilitNull()
            Me(Me.tableOgr_DonerNobet.KilitColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Ogr_NobetlerRow
        Inherits Global.System.Data.DataRow
        
        Private tableOgr_Nobetler As Ogr_NobetlerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOgr_Nobetler = CType(Me.Table,Ogr_NobetlerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_Kod() As String
            Get
                Return CType(Me(Me.tableOgr_Nobetler.Ogr_KodColumn),String)
            End Get
            Set
                Me(Me.tableOgr_Nobetler.Ogr_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nobet_Kod() As String
            Get
                Return CType(Me(Me.tableOgr_Nobetler.Nobet_KodColumn),String)
            End Get
            Set
                Me(Me.tableOgr_Nobetler.Nobet_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nobet_Gun() As String
            Get
                Return CType(Me(Me.tableOgr_Nobetler.Nobet_GunColumn),String)
            End Get
            Set
                Me(Me.tableOgr_Nobetler.Nobet_GunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nobet_Tedrisati() As String
            Get
                Return CType(Me(Me.tableOgr_Nobetler.Nobet_TedrisatiColumn),String)
            End Get
            Set
                Me(Me.tableOgr_Nobetler.Nobet_TedrisatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nobet_YerleriRow() As Nobet_YerleriRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Nobet_YerleriOgr_Nobetler")),Nobet_YerleriRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Nobet_YerleriOgr_Nobetler"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgretmenlerRow() As OgretmenlerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("OgretmenlerOgr_Nobetler")),OgretmenlerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("OgretmenlerOgr_Nobetler"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OgrencilerRow
        Inherits Global.System.Data.DataRow
        
        Private tableOgrenciler As OgrencilerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOgrenciler = CType(Me.Table,OgrencilerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property No() As String
            Get
                Return CType(Me(Me.tableOgrenciler.NoColumn),String)
            End Get
            Set
                Me(Me.tableOgrenciler.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Adi() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgrenciler.AdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adi' in table 'Ogrenciler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgrenciler.AdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Soyadi() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgrenciler.SoyadiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Soyadi' in table 'Ogrenciler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgrenciler.SoyadiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sinif_Kod() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgrenciler.Sinif_KodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sinif_Kod' in table 'Ogrenciler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgrenciler.Sinif_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fotograf() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgrenciler.FotografColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fotograf' in table 'Ogrenciler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgrenciler.FotografColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TCKimlikNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgrenciler.TCKimlikNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TCKimlikNo' in table 'Ogrenciler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgrenciler.TCKimlikNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GSMTelNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgrenciler.GSMTelNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSMTelNo' in table 'Ogrenciler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgrenciler.GSMTelNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
