Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class BloklarRow
        Inherits Global.System.Data.DataRow
        
        Private tableBloklar As BloklarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBlok_Uygun_GunlerNull()
            Me(Me.tableBloklar.Blok_Uygun_GunlerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsisHiddenNull() As Boolean
            Return Me.IsNull(Me.tableBloklar.isHiddenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetisHiddenNull()
            Me(Me.tableBloklar.isHiddenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetBagliBloklarRows() As BagliBloklarRow()
            If (Me.Table.ChildRelations("BloklarBagliBloklar") Is Nothing) Then
                Return New BagliBloklarRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BloklarBagliBloklar")),BagliBloklarRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetMekanlar_BloklarRows() As Mekanlar_BloklarRow()
            If (Me.Table.ChildRelations("BloklarMekanlar_Bloklar") Is Nothing) Then
                Return New Mekanlar_BloklarRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BloklarMekanlar_Bloklar")),Mekanlar_BloklarRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetOgr_BloklarRows() As Ogr_BloklarRow()
            If (Me.Table.ChildRelations("BloklarOgr_Bloklar") Is Nothing) Then
                Return New Ogr_BloklarRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BloklarOgr_Bloklar")),Ogr_BloklarRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class BranslarRow
        Inherits Global.System.Data.DataRow
        
        Private tableBranslar As BranslarDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBranslar = CType(Me.Table,BranslarDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Brans_Kod() As String
            Get
                Return CType(Me(Me.tableBranslar.Brans_KodColumn),String)
            End Get
            Set
                Me(Me.tableBranslar.Brans_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Brans_Adi() As String
            Get
                Try 
                    Return CType(Me(Me.tableBranslar.Brans_AdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brans_Adi' in table 'Branslar' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranslar.Brans_AdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SecmeliDersOgretmenSayisi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableBranslar.SecmeliDersOgretmenSayisiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecmeliDersOgretmenSayisi' in table 'Branslar' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableBranslar.SecmeliDersOgretmenSayisiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBrans_AdiNull() As Boolean
            Return Me.IsNull(Me.tableBranslar.Brans_AdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBrans_AdiNull()
            Me(Me.tableBranslar.Brans_AdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSecmeliDersOgretmenSayisiNull() As Boolean
            Return Me.IsNull(Me.tableBranslar.SecmeliDersOgretmenSayisiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSecmeliDersOgretmenSayisiNull()
            Me(Me.tableBranslar.SecmeliDersOgretmenSayisiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetDerslerRows() As DerslerRow()
            If (Me.Table.ChildRelations("BranslarDersler") Is Nothing) Then
                Return New DerslerRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BranslarDersler")),DerslerRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetOgretmenlerRows() As OgretmenlerRow()
            If (Me.Table.ChildRelations("BranslarOgretmenler") Is Nothing) Then
                Return New OgretmenlerRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("BranslarOgretmenler")),OgretmenlerRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DerslerRow
        Inherits Global.System.Data.DataRow
        
        Private tableDersler As DerslerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDersler = CType(Me.Table,DerslerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ders_Kod() As String
            Get
                Return CType(Me(Me.tableDersler.Ders_KodColumn),String)
            End Get
            Set
                Me(Me.tableDersler.Ders_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ders_Adi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.Ders_AdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ders_Adi' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.Ders_AdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ders_Onem_Derecesi() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDersler.Ders_Onem_DerecesiColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ders_Onem_Derecesi' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.Ders_Onem_DerecesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ders_Divideability() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDersler.Ders_DivideabilityColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ders_Divideability' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.Ders_DivideabilityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ders_Toplam_Saati() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDersler.Ders_Toplam_SaatiColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ders_Toplam_Saati' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.Ders_Toplam_SaatiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ders_Bloklari() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.Ders_BloklariColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ders_Bloklari' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.Ders_BloklariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Brans_Kod() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.Brans_KodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brans_Kod' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.Brans_KodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ders_Agirlik() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDersler.Ders_AgirlikColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ders_Agirlik' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.Ders_AgirlikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ders_Zaman_Tablosu() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.Ders_Zaman_TablosuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ders_Zaman_Tablosu' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.Ders_Zaman_TablosuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ders_Zorluk() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDersler.Ders_ZorlukColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ders_Zorluk' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.Ders_ZorlukColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ders_TumSinifAraBolmesin() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDersler.Ders_TumSinifAraBolmesinColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ders_TumSinifAraBolmesin' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.Ders_TumSinifAraBolmesinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property isSecmeliDers() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDersler.isSecmeliDersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'isSecmeliDers' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.isSecmeliDersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SecmeliDersGroupAdi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.SecmeliDersGroupAdiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecmeliDersGroupAdi' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.SecmeliDersGroupAdiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AnaSecmeliDersKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.AnaSecmeliDersKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnaSecmeliDersKodu' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.AnaSecmeliDersKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GrupNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDersler.GrupNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrupNo' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.GrupNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BlokNo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDersler.BlokNoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BlokNo' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.BlokNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OgrenciKacDefaAlabilir() As Short
            Get
                Try 
                    Return CType(Me(Me.tableDersler.OgrenciKacDefaAlabilirColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OgrenciKacDefaAlabilir' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.OgrenciKacDefaAlabilirColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DersTuru() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.DersTuruColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DersTuru' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.DersTuruColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RayNo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDersler.RayNoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RayNo' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.RayNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property isRehbelikDersi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDersler.isRehbelikDersiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'isRehbelikDersi' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.isRehbelikDersiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property isBlokBolme() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDersler.isBlokBolmeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'isBlokBolme' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.isBlokBolmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property isBlokBirlestirme() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDersler.isBlokBirlestirmeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'isBlokBirlestirme' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.isBlokBirlestirmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property isIsletme() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDersler.isIsletmeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'isIsletme' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.isIsletmeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property isFaaliyet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDersler.isFaaliyetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'isFaaliyet' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.isFaaliyetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SeviyeKodu() As String
            Get
                Try 
                    Return CType(Me(Me.tableDersler.SeviyeKoduColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeviyeKodu' in table 'Dersler' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDersler.SeviyeKoduColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BranslarRow() As BranslarRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BranslarDersler")),BranslarRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BranslarDersler"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDers_AdiNull() As Boolean
            Return Me.IsNull(Me.tableDersler.Ders_AdiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDers_AdiNull()
            Me(Me.tableDersler.Ders_AdiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDers_Onem_DerecesiNull() As Boolean
            Return Me.IsNull(Me.tableDersler.Ders_Onem_DerecesiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDers_Onem_DerecesiNull()
            Me(Me.tableDersler.Ders_Onem_DerecesiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDers_DivideabilityNull() As Boolean
            Return Me.IsNull(Me.tableDersler.Ders_DivideabilityColumn)
        End Function
        
    End Class
    
End Class
