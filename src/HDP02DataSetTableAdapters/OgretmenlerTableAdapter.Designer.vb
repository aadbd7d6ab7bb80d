Namespace HDP02DataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class OgretmenlerTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend ReadOnly Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Ogretmenler"
            tableMapping.ColumnMappings.Add("Ogr_Kod", "Ogr_Kod")
            tableMapping.ColumnMappings.Add("Ogr_Adi", "Ogr_Adi")
            tableMapping.ColumnMappings.Add("Ogr_Soyadi", "Ogr_Soyadi")
            tableMapping.ColumnMappings.Add("Ogr_Tedrisati", "Ogr_Tedrisati")
            tableMapping.ColumnMappings.Add("Ogr_Z_Ucretli", "Ogr_Z_Ucretli")
            tableMapping.ColumnMappings.Add("Ogr_Ucretli", "Ogr_Ucretli")
            tableMapping.ColumnMappings.Add("Ogr_Zaman_Tablosu", "Ogr_Zaman_Tablosu")
            tableMapping.ColumnMappings.Add("XOgr_Oncelik_Sira_No", "XOgr_Oncelik_Sira_No")
            tableMapping.ColumnMappings.Add("Brans_Kod", "Brans_Kod")
            tableMapping.ColumnMappings.Add("Ogr_Sabah_Toplam", "Ogr_Sabah_Toplam")
            tableMapping.ColumnMappings.Add("Ogr_Ogle_Toplam", "Ogr_Ogle_Toplam")
            tableMapping.ColumnMappings.Add("Ogr_Yon", "Ogr_Yon")
            tableMapping.ColumnMappings.Add("Ogr_EgitselKol", "Ogr_EgitselKol")
            tableMapping.ColumnMappings.Add("Ogr_SinifOgr", "Ogr_SinifOgr")
            tableMapping.ColumnMappings.Add("Ogr_EnFazlaSaat", "Ogr_EnFazlaSaat")
            tableMapping.ColumnMappings.Add("BosSaatOlmasin", "BosSaatOlmasin")
            tableMapping.ColumnMappings.Add("KacAdetBos", "KacAdetBos")
            tableMapping.ColumnMappings.Add("EnUzunBos", "EnUzunBos")
            tableMapping.ColumnMappings.Add("AyniGuneGelmesin", "AyniGuneGelmesin")
            tableMapping.ColumnMappings.Add("OgrMaxPencere", "OgrMaxPencere")
            tableMapping.ColumnMappings.Add("OgrSira", "OgrSira")
            tableMapping.ColumnMappings.Add("OgrEgzersiz", "OgrEgzersiz")
            tableMapping.ColumnMappings.Add("OgrKilit", "OgrKilit")
            tableMapping.ColumnMappings.Add("OgrMaas", "OgrMaas")
            tableMapping.ColumnMappings.Add("Ogr_BosSaat", "Ogr_BosSaat")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("Ogr_Oncelik_Sira_No", "Ogr_Oncelik_Sira_No")
            tableMapping.ColumnMappings.Add("Fotograf", "Fotograf")
            tableMapping.ColumnMappings.Add("Unvan", "Unvan")
            tableMapping.ColumnMappings.Add("Ogr_KisaKodu", "Ogr_KisaKodu")
            tableMapping.ColumnMappings.Add("idareci", "idareci")
            tableMapping.ColumnMappings.Add("atolyeSefi", "atolyeSefi")
            tableMapping.ColumnMappings.Add("alanSefi", "alanSefi")
            tableMapping.ColumnMappings.Add("koordinator", "koordinator")
            tableMapping.ColumnMappings.Add("OgretmenTipi", "OgretmenTipi")
            tableMapping.ColumnMappings.Add("TCKimlikNo", "TCKimlikNo")
            tableMapping.ColumnMappings.Add("Derecesi", "Derecesi")
            tableMapping.ColumnMappings.Add("MezunOlduguOkul", "MezunOlduguOkul")
            tableMapping.ColumnMappings.Add("Aciklama", "Aciklama")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.HDP02ConnectionString
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Ogr_Kod, Ogr_Adi, Ogr_Soyadi, Ogr_Tedrisati, Ogr_Z_Ucretli, Ogr_Ucretli, "& _ 
                "Ogr_Zaman_Tablosu, XOgr_Oncelik_Sira_No, Brans_Kod, Ogr_Sabah_Toplam, Ogr_Ogle_T"& _ 
                "oplam, Ogr_Yon, Ogr_EgitselKol, Ogr_SinifOgr, Ogr_EnFazlaSaat, BosSaatOlmasin, K"& _ 
                "acAdetBos, EnUzunBos, AyniGuneGelmesin, OgrMaxPencere, OgrSira, OgrEgzersiz, Ogr"& _ 
                "Kilit, OgrMaas, Ogr_BosSaat, Email, Ogr_Oncelik_Sira_No, Fotograf, Unvan, Ogr_Ki"& _ 
                "saKodu, idareci, atolyeSefi, alanSefi, koordinator, OgretmenTipi, TCKimlikNo, De"& _ 
                "recesi, MezunOlduguOkul, Aciklama FROM Ogretmenler"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As HDP02DataSet.OgretmenlerDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
