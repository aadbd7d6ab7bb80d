Namespace peryodDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "OGRETMEN_HAFTALIK_DERS_PROGRAMI"
            tableMapping.ColumnMappings.Add("OGRETMEN_ID", "OGRETMEN_ID")
            tableMapping.ColumnMappings.Add("GUN_ID", "GUN_ID")
            tableMapping.ColumnMappings.Add("DERS_1", "DERS_1")
            tableMapping.ColumnMappings.Add("SINIF_1", "SINIF_1")
            tableMapping.ColumnMappings.Add("DERS_2", "DERS_2")
            tableMapping.ColumnMappings.Add("SINIF_2", "SINIF_2")
            tableMapping.ColumnMappings.Add("DERS_3", "DERS_3")
            tableMapping.ColumnMappings.Add("SINIF_3", "SINIF_3")
            tableMapping.ColumnMappings.Add("DERS_4", "DERS_4")
            tableMapping.ColumnMappings.Add("SINIF_4", "SINIF_4")
            tableMapping.ColumnMappings.Add("DERS_5", "DERS_5")
            tableMapping.ColumnMappings.Add("SINIF_5", "SINIF_5")
            tableMapping.ColumnMappings.Add("DERS_6", "DERS_6")
            tableMapping.ColumnMappings.Add("SINIF_6", "SINIF_6")
            tableMapping.ColumnMappings.Add("DERS_7", "DERS_7")
            tableMapping.ColumnMappings.Add("SINIF_7", "SINIF_7")
            tableMapping.ColumnMappings.Add("DERS_8", "DERS_8")
            tableMapping.ColumnMappings.Add("SINIF_8", "SINIF_8")
            tableMapping.ColumnMappings.Add("DERS_9", "DERS_9")
            tableMapping.ColumnMappings.Add("SINIF_9", "SINIF_9")
            tableMapping.ColumnMappings.Add("DERS_10", "DERS_10")
            tableMapping.ColumnMappings.Add("SINIF_10", "SINIF_10")
            tableMapping.ColumnMappings.Add("DERS_11", "DERS_11")
            tableMapping.ColumnMappings.Add("SINIF_11", "SINIF_11")
            tableMapping.ColumnMappings.Add("DERS_12", "DERS_12")
            tableMapping.ColumnMappings.Add("SINIF_12", "SINIF_12")
            tableMapping.ColumnMappings.Add("DERS_13", "DERS_13")
            tableMapping.ColumnMappings.Add("SINIF_13", "SINIF_13")
            tableMapping.ColumnMappings.Add("DERS_14", "DERS_14")
            tableMapping.ColumnMappings.Add("SINIF_14", "SINIF_14")
            tableMapping.ColumnMappings.Add("DERS_15", "DERS_15")
            tableMapping.ColumnMappings.Add("SINIF_15", "SINIF_15")
            tableMapping.ColumnMappings.Add("DERS_16", "DERS_16")
            tableMapping.ColumnMappings.Add("SINIF_16", "SINIF_16")
            tableMapping.ColumnMappings.Add("TOPLAM_DERS_SAATI", "TOPLAM_DERS_SAATI")
            tableMapping.ColumnMappings.Add("OGRETMEN_GUN_ID", "OGRETMEN_GUN_ID")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.peryodConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT OGRETMEN_ID, GUN_ID, DERS_1, SINIF_1, DERS_2, SINIF_2, DERS_3, SINIF_3, D"& _ 
                "ERS_4, SINIF_4, DERS_5, SINIF_5, DERS_6, SINIF_6, DERS_7, SINIF_7, DERS_8, SINIF"& _ 
                "_8, DERS_9, SINIF_9, DERS_10, SINIF_10, DERS_11, SINIF_11, DERS_12, SINIF_12, DE"& _ 
                "RS_13, SINIF_13, DERS_14, SINIF_14, DERS_15, SINIF_15, DERS_16, SINIF_16, TOPLAM"& _ 
                "_DERS_SAATI, OGRETMEN_GUN_ID FROM OGRETMEN_HAFTALIK_DERS_PROGRAMI"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM OGRETMEN_HAFTALIK_DERS_PROGRAMI"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As peryodDataSet.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function tumunusil() As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
