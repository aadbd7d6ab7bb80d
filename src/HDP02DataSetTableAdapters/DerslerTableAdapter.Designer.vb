Namespace HDP02DataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    Public Class DerslerTableAdapter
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
            tableMapping.DataSetTable = "Dersler"
            tableMapping.ColumnMappings.Add("Ders_Kod", "Ders_Kod")
            tableMapping.ColumnMappings.Add("Ders_Adi", "Ders_Adi")
            tableMapping.ColumnMappings.Add("Ders_Onem_Derecesi", "Ders_Onem_Derecesi")
            tableMapping.ColumnMappings.Add("Ders_Divideability", "Ders_Divideability")
            tableMapping.ColumnMappings.Add("Ders_Toplam_Saati", "Ders_Toplam_Saati")
            tableMapping.ColumnMappings.Add("Ders_Bloklari", "Ders_Bloklari")
            tableMapping.ColumnMappings.Add("Brans_Kod", "Brans_Kod")
            tableMapping.ColumnMappings.Add("Ders_Agirlik", "Ders_Agirlik")
            tableMapping.ColumnMappings.Add("Ders_Zaman_Tablosu", "Ders_Zaman_Tablosu")
            tableMapping.ColumnMappings.Add("Ders_Zorluk", "Ders_Zorluk")
            tableMapping.ColumnMappings.Add("Ders_TumSinifAraBolmesin", "Ders_TumSinifAraBolmesin")
            tableMapping.ColumnMappings.Add("isSecmeliDers", "isSecmeliDers")
            tableMapping.ColumnMappings.Add("SecmeliDersGroupAdi", "SecmeliDersGroupAdi")
            tableMapping.ColumnMappings.Add("AnaSecmeliDersKodu", "AnaSecmeliDersKodu")
            tableMapping.ColumnMappings.Add("GrupNo", "GrupNo")
            tableMapping.ColumnMappings.Add("BlokNo", "BlokNo")
            tableMapping.ColumnMappings.Add("OgrenciKacDefaAlabilir", "OgrenciKacDefaAlabilir")
            tableMapping.ColumnMappings.Add("DersTuru", "DersTuru")
            tableMapping.ColumnMappings.Add("RayNo", "RayNo")
            tableMapping.ColumnMappings.Add("isRehbelikDersi", "isRehbelikDersi")
            tableMapping.ColumnMappings.Add("isBlokBolme", "isBlokBolme")
            tableMapping.ColumnMappings.Add("isBlokBirlestirme", "isBlokBirlestirme")
            tableMapping.ColumnMappings.Add("isIsletme", "isIsletme")
            tableMapping.ColumnMappings.Add("isFaaliyet", "isFaaliyet")
            tableMapping.ColumnMappings.Add("SeviyeKodu", "SeviyeKodu")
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
            Me._commandCollection(0).CommandText = "SELECT Ders_Kod, Ders_Adi, Ders_Onem_Derecesi, Ders_Divideability, Ders_Toplam_S"& _ 
                "aati, Ders_Bloklari, Brans_Kod, Ders_Agirlik, Ders_Zaman_Tablosu, Ders_Zorluk, D"& _ 
                "ers_TumSinifAraBolmesin, isSecmeliDers, SecmeliDersGroupAdi, AnaSecmeliDersKodu,"& _ 
                " GrupNo, BlokNo, OgrenciKacDefaAlabilir, DersTuru, RayNo, isRehbelikDersi, isBlo"& _ 
                "kBolme, isBlokBirlestirme, isIsletme, isFaaliyet, SeviyeKodu FROM Dersler"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        Public Overloads Overridable Function Fill(ByVal dataTable As HDP02DataSet.DerslerDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
