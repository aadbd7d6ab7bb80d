Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OgrencilerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiniflarRow() As SiniflarRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Siniflar_Ogrenciler_Sinif_Kodu")),SiniflarRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Siniflar_Ogrenciler_Sinif_Kodu"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdiNull() As Boolean
            Return Me.IsNull(Me.tableOgrenciler.AdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAdiNull()
            Me(Me.tableOgrenciler.AdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSoyadiNull() As Boolean
            Return Me.IsNull(Me.tableOgrenciler.SoyadiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSoyadiNull()
            Me(Me.tableOgrenciler.SoyadiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSinif_KodNull() As Boolean
            Return Me.IsNull(Me.tableOgrenciler.Sinif_KodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSinif_KodNull()
            Me(Me.tableOgrenciler.Sinif_KodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFotografNull() As Boolean
            Return Me.IsNull(Me.tableOgrenciler.FotografColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFotografNull()
            Me(Me.tableOgrenciler.FotografColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTCKimlikNoNull() As Boolean
            Return Me.IsNull(Me.tableOgrenciler.TCKimlikNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTCKimlikNoNull()
            Me(Me.tableOgrenciler.TCKimlikNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGSMTelNoNull() As Boolean
            Return Me.IsNull(Me.tableOgrenciler.GSMTelNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGSMTelNoNull()
            Me(Me.tableOgrenciler.GSMTelNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetOgrenciSecmeliDersleriRows() As OgrenciSecmeliDersleriRow()
            If (Me.Table.ChildRelations("Ogrenciler_OgrenciSecmeliDersleri_No") Is Nothing) Then
                Return New OgrenciSecmeliDersleriRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Ogrenciler_OgrenciSecmeliDersleri_No")),OgrenciSecmeliDersleriRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetOgrenciSecmeliDersleriYedekRows() As OgrenciSecmeliDersleriYedekRow()
            If (Me.Table.ChildRelations("Ogrenciler_OgrenciSecmeliDersleriYedek_No") Is Nothing) Then
                Return New OgrenciSecmeliDersleriYedekRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Ogrenciler_OgrenciSecmeliDersleriYedek_No")),OgrenciSecmeliDersleriYedekRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class OgrenciSecmeliDersleriRow
        Inherits Global.System.Data.DataRow
        
        Private tableOgrenciSecmeliDersleri As OgrenciSecmeliDersleriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOgrenciSecmeliDersleri = CType(Me.Table,OgrenciSecmeliDersleriDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property No() As String
            Get
                Return CType(Me(Me.tableOgrenciSecmeliDersleri.NoColumn),String)
            End Get
            Set
                Me(Me.tableOgrenciSecmeliDersleri.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ders_Kod() As String
            Get
                Return CType(Me(Me.tableOgrenciSecmeliDersleri.Ders_KodColumn),String)
            End Get
            Set
                Me(Me.tableOgrenciSecmeliDersleri.Ders_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sira() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOgrenciSecmeliDersleri.SiraColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sira' in table 'OgrenciSecmeliDersleri' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgrenciSecmeliDersleri.SiraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DerslerRow() As DerslerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Ogrenciler_OgrenciSecmeliDersleri_Ders_Kod")),DerslerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Ogrenciler_OgrenciSecmeliDersleri_Ders_Kod"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrencilerRow() As OgrencilerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Ogrenciler_OgrenciSecmeliDersleri_No")),OgrencilerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Ogrenciler_OgrenciSecmeliDersleri_No"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSiraNull() As Boolean
            Return Me.IsNull(Me.tableOgrenciSecmeliDersleri.SiraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSiraNull()
            Me(Me.tableOgrenciSecmeliDersleri.SiraColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class OgrenciSecmeliDersleriYedekRow
        Inherits Global.System.Data.DataRow
        
        Private tableOgrenciSecmeliDersleriYedek As OgrenciSecmeliDersleriYedekDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOgrenciSecmeliDersleriYedek = CType(Me.Table,OgrenciSecmeliDersleriYedekDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property No() As String
            Get
                Return CType(Me(Me.tableOgrenciSecmeliDersleriYedek.NoColumn),String)
            End Get
            Set
                Me(Me.tableOgrenciSecmeliDersleriYedek.NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ders_Kod() As String
            Get
                Return CType(Me(Me.tableOgrenciSecmeliDersleriYedek.Ders_KodColumn),String)
            End Get
            Set
                Me(Me.tableOgrenciSecmeliDersleriYedek.Ders_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sira() As Short
            Get
                Try 
                    Return CType(Me(Me.tableOgrenciSecmeliDersleriYedek.SiraColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sira' in table 'OgrenciSecmeliDersleriYedek' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgrenciSecmeliDersleriYedek.SiraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DerslerRow() As DerslerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Ogrenciler_OgrenciSecmeliDersleriYedek_Ders_Kod")),DerslerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Ogrenciler_OgrenciSecmeliDersleriYedek_Ders_Kod"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrencilerRow() As OgrencilerRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Ogrenciler_OgrenciSecmeliDersleriYedek_No")),OgrencilerRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Ogrenciler_OgrenciSecmeliDersleriYedek_No"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSiraNull() As Boolean
            Return Me.IsNull(Me.tableOgrenciSecmeliDersleriYedek.SiraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSiraNull()
            Me(Me.tableOgrenciSecmeliDersleriYedek.SiraColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class OgretmenlerRow
        Inherits Global.System.Data.DataRow
        
        Private tableOgretmenler As OgretmenlerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOgretmenler = CType(Me.Table,OgretmenlerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_Kod() As String
            Get
                Return CType(Me(Me.tableOgretmenler.Ogr_KodColumn),String)
            End Get
            Set
                Me(Me.tableOgretmenler.Ogr_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_Adi() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.Ogr_AdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogr_Adi' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.Ogr_AdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_Soyadi() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.Ogr_SoyadiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogr_Soyadi' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.Ogr_SoyadiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_Tedrisati() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.Ogr_TedrisatiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogr_Tedrisati' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.Ogr_TedrisatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_Z_Ucretli() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.Ogr_Z_UcretliColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogr_Z_Ucretli' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.Ogr_Z_UcretliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_Ucretli() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.Ogr_UcretliColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogr_Ucretli' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.Ogr_UcretliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_Zaman_Tablosu() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.Ogr_Zaman_TablosuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogr_Zaman_Tablosu' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.Ogr_Zaman_TablosuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XOgr_Oncelik_Sira_No() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.XOgr_Oncelik_Sira_NoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XOgr_Oncelik_Sira_No' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.XOgr_Oncelik_Sira_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Brans_Kod() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.Brans_KodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brans_Kod' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.Brans_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_Sabah_Toplam() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.Ogr_Sabah_ToplamColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogr_Sabah_Toplam' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.Ogr_Sabah_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_Ogle_Toplam() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.Ogr_Ogle_ToplamColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogr_Ogle_Toplam' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.Ogr_Ogle_ToplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_Yon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.Ogr_YonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogr_Yon' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.Ogr_YonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_EgitselKol() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.Ogr_EgitselKolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogr_EgitselKol' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.Ogr_EgitselKolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_SinifOgr() As String
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.Ogr_SinifOgrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogr_SinifOgr' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.Ogr_SinifOgrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ogr_EnFazlaSaat() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.Ogr_EnFazlaSaatColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ogr_EnFazlaSaat' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.Ogr_EnFazlaSaatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BosSaatOlmasin() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.BosSaatOlmasinColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BosSaatOlmasin' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.BosSaatOlmasinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KacAdetBos() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.KacAdetBosColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KacAdetBos' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.KacAdetBosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnUzunBos() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOgretmenler.EnUzunBosColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EnUzunBos' in table 'Ogretmenler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOgretmenler.EnUzunBosColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
