Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OgretmenlerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AyniGuneGelmesin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.AyniGuneGelmesinColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AyniGuneGelmesin' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.AyniGuneGelmesinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrMaxPencere() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.OgrMaxPencereColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrMaxPencere' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.OgrMaxPencereColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrSira() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.OgrSiraColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrSira' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.OgrSiraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrEgzersiz() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.OgrEgzersizColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrEgzersiz' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.OgrEgzersizColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrKilit() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.OgrKilitColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrKilit' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.OgrKilitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrMaas() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.OgrMaasColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrMaas' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.OgrMaasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_BosSaat() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.Ogr_BosSaatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogr_BosSaat' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.Ogr_BosSaatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_Oncelik_Sira_No() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.Ogr_Oncelik_Sira_NoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogr_Oncelik_Sira_No' in table 'Ogretmenler' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.Ogr_Oncelik_Sira_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fotograf() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.FotografColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fotograf' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.FotografColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Unvan() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.UnvanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unvan' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.UnvanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_KisaKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.Ogr_KisaKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogr_KisaKodu' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.Ogr_KisaKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property idareci() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.idareciColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idareci' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.idareciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property atolyeSefi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.atolyeSefiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'atolyeSefi' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.atolyeSefiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property alanSefi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.alanSefiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'alanSefi' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.alanSefiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property koordinator() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.koordinatorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'koordinator' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.koordinatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgretmenTipi() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.OgretmenTipiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgretmenTipi' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.OgretmenTipiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TCKimlikNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.TCKimlikNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TCKimlikNo' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.TCKimlikNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Derecesi() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.DerecesiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Derecesi' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.DerecesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MezunOlduguOkul() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.MezunOlduguOkulColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MezunOlduguOkul' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.MezunOlduguOkulColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aciklama() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.AciklamaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aciklama' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.AciklamaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BranslarRow() As BranslarRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BranslarOgretmenler")),BranslarRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BranslarOgretmenler"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgr_AdiNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.Ogr_AdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgr_AdiNull()
            Me(Me.tableOgretmenler.Ogr_AdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgr_SoyadiNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.Ogr_SoyadiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgr_SoyadiNull()
            Me(Me.tableOgretmenler.Ogr_SoyadiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgr_TedrisatiNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.Ogr_TedrisatiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgr_TedrisatiNull()
            Me(Me.tableOgretmenler.Ogr_TedrisatiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgr_Z_UcretliNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.Ogr_Z_UcretliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgr_Z_UcretliNull()
            Me(Me.tableOgretmenler.Ogr_Z_UcretliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgr_UcretliNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.Ogr_UcretliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgr_UcretliNull()
            Me(Me.tableOgretmenler.Ogr_UcretliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgr_Zaman_TablosuNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.Ogr_Zaman_TablosuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgr_Zaman_TablosuNull()
            Me(Me.tableOgretmenler.Ogr_Zaman_TablosuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsXOgr_Oncelik_Sira_NoNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.XOgr_Oncelik_Sira_NoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetXOgr_Oncelik_Sira_NoNull()
            Me(Me.tableOgretmenler.XOgr_Oncelik_Sira_NoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBrans_KodNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.Brans_KodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBrans_KodNull()
            Me(Me.tableOgretmenler.Brans_KodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgr_Sabah_ToplamNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.Ogr_Sabah_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgr_Sabah_ToplamNull()
            Me(Me.tableOgretmenler.Ogr_Sabah_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgr_Ogle_ToplamNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.Ogr_Ogle_ToplamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgr_Ogle_ToplamNull()
            Me(Me.tableOgretmenler.Ogr_Ogle_ToplamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgr_YonNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.Ogr_YonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgr_YonNull()
            Me(Me.tableOgretmenler.Ogr_YonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgr_EgitselKolNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.Ogr_EgitselKolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgr_EgitselKolNull()
            Me(Me.tableOgretmenler.Ogr_EgitselKolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgr_SinifOgrNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.Ogr_SinifOgrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgr_SinifOgrNull()
            Me(Me.tableOgretmenler.Ogr_SinifOgrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOgr_EnFazlaSaatNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.Ogr_EnFazlaSaatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOgr_EnFazlaSaatNull()
            Me(Me.tableOgretmenler.Ogr_EnFazlaSaatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBosSaatOlmasinNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.BosSaatOlmasinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBosSaatOlmasinNull()
            Me(Me.tableOgretmenler.BosSaatOlmasinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKacAdetBosNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.KacAdetBosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKacAdetBosNull()
            Me(Me.tableOgretmenler.KacAdetBosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEnUzunBosNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.EnUzunBosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEnUzunBosNull()
            Me(Me.tableOgretmenler.EnUzunBosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAyniGuneGelmesinNull() As Boolean
            Return Me.IsNull(Me.tableOgretmenler.AyniGuneGelmesinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAyniGuneGelmesinNull()
            Me(Me.tableOgretmenler.AyniGuneGelmesinColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
