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
    Public Class TABLO_SODTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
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
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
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
            tableMapping.DataSetTable = "TABLO_SOD"
            tableMapping.ColumnMappings.Add("INDEX", "INDEX")
            tableMapping.ColumnMappings.Add("OGRETMEN_SAYISI", "OGRETMEN_SAYISI")
            tableMapping.ColumnMappings.Add("SINIF_ID", "SINIF_ID")
            tableMapping.ColumnMappings.Add("OGRETMEN_ID", "OGRETMEN_ID")
            tableMapping.ColumnMappings.Add("OGRETMEN_ID_1", "OGRETMEN_ID_1")
            tableMapping.ColumnMappings.Add("OGRETMEN_ID_2", "OGRETMEN_ID_2")
            tableMapping.ColumnMappings.Add("OGRETMEN_ID_3", "OGRETMEN_ID_3")
            tableMapping.ColumnMappings.Add("OGRETMEN_ID_4", "OGRETMEN_ID_4")
            tableMapping.ColumnMappings.Add("OGRETMEN_ID_5", "OGRETMEN_ID_5")
            tableMapping.ColumnMappings.Add("DERS_ID", "DERS_ID")
            tableMapping.ColumnMappings.Add("HAFTA_NO", "HAFTA_NO")
            tableMapping.ColumnMappings.Add("SINIF_ID_1", "SINIF_ID_1")
            tableMapping.ColumnMappings.Add("SINIF_ID_2", "SINIF_ID_2")
            tableMapping.ColumnMappings.Add("SINIF_ID_3", "SINIF_ID_3")
            tableMapping.ColumnMappings.Add("SINIF_ID_4", "SINIF_ID_4")
            tableMapping.ColumnMappings.Add("SINIF_ID_5", "SINIF_ID_5")
            tableMapping.ColumnMappings.Add("SINIF_SAYISI", "SINIF_SAYISI")
            tableMapping.ColumnMappings.Add("OGRETMEN_ID_6", "OGRETMEN_ID_6")
            tableMapping.ColumnMappings.Add("OGRETMEN_ID_7", "OGRETMEN_ID_7")
            tableMapping.ColumnMappings.Add("OGRETMEN_ID_8", "OGRETMEN_ID_8")
            tableMapping.ColumnMappings.Add("OGRETMEN_ID_9", "OGRETMEN_ID_9")
            tableMapping.ColumnMappings.Add("OGRETMEN_ID_10", "OGRETMEN_ID_10")
            tableMapping.ColumnMappings.Add("SINIF_ID_6", "SINIF_ID_6")
            tableMapping.ColumnMappings.Add("SINIF_ID_7", "SINIF_ID_7")
            tableMapping.ColumnMappings.Add("SINIF_ID_8", "SINIF_ID_8")
            tableMapping.ColumnMappings.Add("SINIF_ID_9", "SINIF_ID_9")
            tableMapping.ColumnMappings.Add("SINIF_ID_10", "SINIF_ID_10")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `TABLO_SOD` (`INDEX`, `OGRETMEN_SAYISI`, `SINIF_ID`, `OGRETMEN_ID`, `"& _ 
                "OGRETMEN_ID_1`, `OGRETMEN_ID_2`, `OGRETMEN_ID_3`, `OGRETMEN_ID_4`, `OGRETMEN_ID"& _ 
                "_5`, `DERS_ID`, `HAFTA_NO`, `SINIF_ID_1`, `SINIF_ID_2`, `SINIF_ID_3`, `SINIF_ID"& _ 
                "_4`, `SINIF_ID_5`, `SINIF_SAYISI`, `OGRETMEN_ID_10`, `OGRETMEN_ID_6`, `OGRETMEN_"& _ 
                "ID_7`, `OGRETMEN_ID_8`, `OGRETMEN_ID_9`, `SINIF_ID_10`, `SINIF_ID_6`, `SINIF_ID"& _ 
                "_7`, `SINIF_ID_8`, `SINIF_ID_9`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("INDEX", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "INDEX", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_SAYISI", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_SAYISI", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_4", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_5", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DERS_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DERS_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("HAFTA_NO", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HAFTA_NO", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_4", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_5", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_SAYISI", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_SAYISI", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_10", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_8", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_10", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_8", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_9", Global.System.Data.DataRowVersion.Current, false, Nothing))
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
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(18) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [INDEX], OGRETMEN_SAYISI, SINIF_ID, OGRETMEN_ID, OGRETMEN_ID_1, OGRETMEN_"& _ 
                "ID_2, OGRETMEN_ID_3, OGRETMEN_ID_4, OGRETMEN_ID_5, DERS_ID, HAFTA_NO, SINIF_ID_1"& _ 
                ", SINIF_ID_2, SINIF_ID_3, SINIF_ID_4, SINIF_ID_5, SINIF_SAYISI, OGRETMEN_ID_10, "& _ 
                "OGRETMEN_ID_6, OGRETMEN_ID_7, OGRETMEN_ID_8, OGRETMEN_ID_9, SINIF_ID_10, SINIF_I"& _ 
                "D_6, SINIF_ID_7, SINIF_ID_8, SINIF_ID_9 FROM TABLO_SOD"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT [INDEX], OGRETMEN_SAYISI, SINIF_ID, OGRETMEN_ID, OGRETMEN_ID_1, OGRETMEN_"& _ 
                "ID_2, OGRETMEN_ID_3, OGRETMEN_ID_4, OGRETMEN_ID_5, DERS_ID, HAFTA_NO, SINIF_ID_1"& _ 
                ", SINIF_ID_2, SINIF_ID_3, SINIF_ID_4, SINIF_ID_5, SINIF_SAYISI, OGRETMEN_ID_10, "& _ 
                "OGRETMEN_ID_6, OGRETMEN_ID_7, OGRETMEN_ID_8, OGRETMEN_ID_9, SINIF_ID_10, SINIF_I"& _ 
                "D_6, SINIF_ID_7, SINIF_ID_8, SINIF_ID_9 FROM TABLO_SOD WHERE (DERS_ID = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DERS_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DERS_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "DELETE FROM TABLO_SOD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (DERS_ID = ?)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DERS_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DERS_ID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "UPDATE       TABLO_SOD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                OGRETMEN_ID_6 = ?, OGRETMEN"& _ 
                "_ID_7 = ?, OGRETMEN_ID_8 = ?, OGRETMEN_ID_9 = ?, OGRETMEN_ID_10 = ?, SINIF_ID_6"& _ 
                " = ?, SINIF_ID_7 = ?, SINIF_ID_8 = ?, SINIF_ID_9 = ?, SINIF_ID_10 = ?"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_8", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_10", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_8", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_10", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT [INDEX], OGRETMEN_SAYISI, SINIF_ID, OGRETMEN_ID, OGRETMEN_ID_1, OGRETMEN_"& _ 
                "ID_2, OGRETMEN_ID_3, OGRETMEN_ID_4, OGRETMEN_ID_5, DERS_ID, HAFTA_NO, SINIF_ID_1"& _ 
                ", SINIF_ID_2, SINIF_ID_3, SINIF_ID_4, SINIF_ID_5, SINIF_SAYISI, OGRETMEN_ID_10, "& _ 
                "OGRETMEN_ID_6, OGRETMEN_ID_7, OGRETMEN_ID_8, OGRETMEN_ID_9, SINIF_ID_10, SINIF_I"& _ 
                "D_6, SINIF_ID_7, SINIF_ID_8, SINIF_ID_9 FROM TABLO_SOD WHERE ([INDEX] = ?)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("INDEX", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "INDEX", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "DELETE FROM TABLO_SOD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        ([INDEX] = ?)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("INDEX", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "INDEX", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE       TABLO_SOD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                OGRETMEN_ID_1 = ?, OGRETMEN"& _ 
                "_ID_2 = ?, OGRETMEN_ID_3 = ?, OGRETMEN_ID_4 = ?, OGRETMEN_ID_5 = ?, OGRETMEN_ID"& _ 
                "_6 = ?, OGRETMEN_ID_7 = ?, OGRETMEN_ID_8 = ?, OGRETMEN_ID_9 = ?, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  OGRETMEN_ID_10 = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        ([INDEX] = ?)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_4", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_5", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_8", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_10", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_INDEX", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "INDEX", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(7) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT        [INDEX], OGRETMEN_SAYISI, SINIF_ID, OGRETMEN_ID, OGRETMEN_ID_1, OGRETME"& _ 
                "N_ID_2, OGRETMEN_ID_3, OGRETMEN_ID_4, OGRETMEN_ID_5, DERS_ID, HAFTA_NO, SINIF_ID"& _ 
                "_1, SINIF_ID_2, SINIF_ID_3, SINIF_ID_4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SINIF_ID_5, "& _ 
                "SINIF_SAYISI, OGRETMEN_ID_10, OGRETMEN_ID_6, OGRETMEN_ID_7, OGRETMEN_ID_8, OGRET"& _ 
                "MEN_ID_9, SINIF_ID_10, SINIF_ID_6, SINIF_ID_7, SINIF_ID_8, SINIF_ID_9"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM"& _ 
                "            TABLO_SOD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (OGRETMEN_ID_1 <> ?) AND (OGRETMEN_ID"& _ 
                "_2 <> ?) AND (OGRETMEN_ID_3 <> ?) AND (OGRETMEN_ID_4 <> ?) AND (OGRETMEN_ID_5 <>"& _ 
                " ?) AND (OGRETMEN_ID_6 <> ?) AND (OGRETMEN_ID_7 <> ?) AND "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         (OGRETMEN_ID_8 <> ?) AND (OGRETMEN_ID_9 <> ?) AND (OGRETMEN_ID_10 <>"& _ 
                " ?)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_4", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_5", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_8", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_10", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT        [INDEX], OGRETMEN_SAYISI, SINIF_ID, OGRETMEN_ID, OGRETMEN_ID_1, OGRETME"& _ 
                "N_ID_2, OGRETMEN_ID_3, OGRETMEN_ID_4, OGRETMEN_ID_5, DERS_ID, HAFTA_NO, SINIF_ID"& _ 
                "_1, SINIF_ID_2, SINIF_ID_3, SINIF_ID_4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SINIF_ID_5, "& _ 
                "SINIF_SAYISI, OGRETMEN_ID_10, OGRETMEN_ID_6, OGRETMEN_ID_7, OGRETMEN_ID_8, OGRET"& _ 
                "MEN_ID_9, SINIF_ID_10, SINIF_ID_6, SINIF_ID_7, SINIF_ID_8, SINIF_ID_9"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM"& _ 
                "            TABLO_SOD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (OGRETMEN_ID_1 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  (OGRETMEN_ID_2 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (OGRETMEN_ID_3 = ?"& _ 
                ") OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (OGRETMEN_ID_4 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                      (OGRETMEN_ID_5 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (OGRETMEN_ID_6 ="& _ 
                " ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (OGRETMEN_ID_7 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                       (OGRETMEN_ID_8 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (OGRETMEN_ID_9 = ?"& _ 
                ") OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (OGRETMEN_ID_10 = ?)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_4", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_5", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_8", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_10", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(9) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "DELETE FROM TABLO_SOD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (OGRETMEN_ID_1 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  (OGRETMEN_ID_2 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (OGRETMEN_ID_3 = ?"& _ 
                ") OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (OGRETMEN_ID_4 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                      (OGRETMEN_ID_5 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (OGRETMEN_ID_6 ="& _ 
                " ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (OGRETMEN_ID_7 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                       (OGRETMEN_ID_8 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (OGRETMEN_ID_9 = ?"& _ 
                ") OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (OGRETMEN_ID_10 = ?)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_1", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_2", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_3", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_4", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_4", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_5", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_5", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_6", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_7", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_8", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_8", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_9", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_10", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_10", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(10) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "UPDATE       TABLO_SOD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                SINIF_ID_1 = ?, SINIF_ID_2 = ?"& _ 
                ", SINIF_ID_3 = ?, SINIF_ID_4 = ?, SINIF_ID_5 = ?, SINIF_ID_6 = ?, SINIF_ID_7 = ?"& _ 
                ", SINIF_ID_8 = ?, SINIF_ID_9 = ?, SINIF_ID_10 = ?, SINIF_SAYISI = ?"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (["& _ 
                "INDEX] = ?)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_4", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_5", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_8", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_10", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_SAYISI", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_SAYISI", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_INDEX", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "INDEX", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(11) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT        [INDEX], OGRETMEN_SAYISI, SINIF_ID, OGRETMEN_ID, OGRETMEN_ID_1, OGRETME"& _ 
                "N_ID_2, OGRETMEN_ID_3, OGRETMEN_ID_4, OGRETMEN_ID_5, DERS_ID, HAFTA_NO, SINIF_ID"& _ 
                "_1, SINIF_ID_2, SINIF_ID_3, SINIF_ID_4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SINIF_ID_5, "& _ 
                "SINIF_SAYISI, OGRETMEN_ID_10, OGRETMEN_ID_6, OGRETMEN_ID_7, OGRETMEN_ID_8, OGRET"& _ 
                "MEN_ID_9, SINIF_ID_10, SINIF_ID_6, SINIF_ID_7, SINIF_ID_8, SINIF_ID_9"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM"& _ 
                "            TABLO_SOD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (SINIF_ID_1 <> ?) AND (SINIF_ID_2 <>"& _ 
                " ?) AND (SINIF_ID_3 <> ?) AND (SINIF_ID_4 <> ?) AND (SINIF_ID_5 <> ?) AND (SINIF_"& _ 
                "ID_6 <> ?) AND (SINIF_ID_7 <> ?) AND (SINIF_ID_8 <> ?) AND (SINIF_ID_9 <> ?) AND"& _ 
                " (SINIF_ID_10 <> ?)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_4", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_5", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_8", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_10", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT        [INDEX], OGRETMEN_SAYISI, SINIF_ID, OGRETMEN_ID, OGRETMEN_ID_1, OGRETME"& _ 
                "N_ID_2, OGRETMEN_ID_3, OGRETMEN_ID_4, OGRETMEN_ID_5, DERS_ID, HAFTA_NO, SINIF_ID"& _ 
                "_1, SINIF_ID_2, SINIF_ID_3, SINIF_ID_4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SINIF_ID_5, "& _ 
                "SINIF_SAYISI, OGRETMEN_ID_10, OGRETMEN_ID_6, OGRETMEN_ID_7, OGRETMEN_ID_8, OGRET"& _ 
                "MEN_ID_9, SINIF_ID_10, SINIF_ID_6, SINIF_ID_7, SINIF_ID_8, SINIF_ID_9"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM"& _ 
                "            TABLO_SOD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (SINIF_ID_1 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  (SINIF_ID_2 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (SINIF_ID_3 = ?) "& _ 
                "OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (SINIF_ID_4 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "& _ 
                "                     (SINIF_ID_5 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (SINIF_ID_6 = ?)"& _ 
                " OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (SINIF_ID_7 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                      (SINIF_ID_8 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (SINIF_ID_9 = ?)"& _ 
                " OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (SINIF_ID_10 = ?)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_4", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_5", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_8", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_10", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(13) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "DELETE FROM TABLO_SOD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (SINIF_ID_1 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  (SINIF_ID_2 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (SINIF_ID_3 = ?) "& _ 
                "OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (SINIF_ID_4 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "& _ 
                "                     (SINIF_ID_5 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (SINIF_ID_6 = ?)"& _ 
                " OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (SINIF_ID_7 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                      (SINIF_ID_8 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (SINIF_ID_9 = ?)"& _ 
                " OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (SINIF_ID_10 = ?)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_1", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_2", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_3", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_4", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_4", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_5", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_5", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_6", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_7", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_8", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_8", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_9", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_10", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_10", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._commandCollection(14) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT        [INDEX], OGRETMEN_SAYISI, SINIF_ID, OGRETMEN_ID, OGRETMEN_ID_1, OGRETME"& _ 
                "N_ID_2, OGRETMEN_ID_3, OGRETMEN_ID_4, OGRETMEN_ID_5, DERS_ID, HAFTA_NO, SINIF_ID"& _ 
                "_1, SINIF_ID_2, SINIF_ID_3, SINIF_ID_4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SINIF_ID_5, "& _ 
                "SINIF_SAYISI, OGRETMEN_ID_10, OGRETMEN_ID_6, OGRETMEN_ID_7, OGRETMEN_ID_8, OGRET"& _ 
                "MEN_ID_9, SINIF_ID_10, SINIF_ID_6, SINIF_ID_7, SINIF_ID_8, SINIF_ID_9"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM"& _ 
                "            TABLO_SOD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (DERS_ID = ?) AND (SINIF_ID_1 = ?) O"& _ 
                "R"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (DERS_ID = ?) AND (SINIF_ID_2 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                       (DERS_ID = ?) AND (SINIF_ID_3 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "               (DERS_ID = ?) AND (SINIF_ID_4 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ("& _ 
                "DERS_ID = ?) AND (SINIF_ID_5 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (DERS_ID = ?) AND"& _ 
                " (SINIF_ID_6 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (DERS_ID = ?) AND (S"& _ 
                "INIF_ID_7 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (DERS_ID = ?) AND (SINIF_ID_8 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"     "& _ 
                "                    (DERS_ID = ?) AND (SINIF_ID_9 = ?) OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (DERS_ID = ?"& _ 
                ") AND (SINIF_ID_10 = ?)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DERS_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DERS_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_1", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DERS_ID1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DERS_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_2", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DERS_ID2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DERS_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_3", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DERS_ID3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DERS_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_4", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_4", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DERS_ID4", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DERS_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_5", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_5", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DERS_ID5", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DERS_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DERS_ID6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DERS_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DERS_ID7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DERS_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_8", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DERS_ID8", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DERS_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("DERS_ID9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "DERS_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_10", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(15) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "UPDATE       TABLO_SOD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                SINIF_ID = ?"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(16) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT        MAX([INDEX]) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            TABLO_SOD"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "DELETE FROM TABLO_SOD"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "UPDATE       TABLO_SOD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                OGRETMEN_ID_6 = ?, OGRETMEN"& _ 
                "_ID_7 = ?, OGRETMEN_ID_8 = ?, OGRETMEN_ID_9 = ?, OGRETMEN_ID_10 = ?, SINIF_ID_6"& _ 
                " = ?, SINIF_ID_7 = ?, SINIF_ID_8 = ?, SINIF_ID_9 = ?, SINIF_ID_10 = ?"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_8", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("OGRETMEN_ID_10", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "OGRETMEN_ID_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_6", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_6", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_7", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_7", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_8", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_8", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_9", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_9", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("SINIF_ID_10", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SINIF_ID_10", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As peryodDataSet.TABLO_SODDataTable) As Integer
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As peryodDataSet.TABLO_SODDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As peryodDataSet.TABLO_SODDataTable = New peryodDataSet.TABLO_SODDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function derse_gore_bul(ByVal dataTable As peryodDataSet.TABLO_SODDataTable, ByVal DERS_ID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (DERS_ID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DERS_ID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function indexe_gore_bul(ByVal dataTable As peryodDataSet.TABLO_SODDataTable, ByVal INDEX As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (INDEX.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(INDEX.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function ogretmene_ait_olmayan_kayitlari_bul(ByVal dataTable As peryodDataSet.TABLO_SODDataTable, ByVal OGRETMEN_ID_1 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_2 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_3 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_4 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_5 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_6 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_7 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_8 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_9 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_10 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (OGRETMEN_ID_1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(OGRETMEN_ID_1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(OGRETMEN_ID_2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_3.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(OGRETMEN_ID_3.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_4.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(OGRETMEN_ID_4.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_5.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(OGRETMEN_ID_5.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_6.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(OGRETMEN_ID_6.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_7.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(OGRETMEN_ID_7.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_8.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(OGRETMEN_ID_8.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_9.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(OGRETMEN_ID_9.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_10.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(OGRETMEN_ID_10.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function ogretmene_gore_bul(ByVal dataTable As peryodDataSet.TABLO_SODDataTable, ByVal OGRETMEN_ID_1 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_2 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_3 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_4 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_5 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_6 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_7 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_8 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_9 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_10 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (OGRETMEN_ID_1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(OGRETMEN_ID_1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(OGRETMEN_ID_2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_3.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(OGRETMEN_ID_3.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_4.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(OGRETMEN_ID_4.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_5.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(OGRETMEN_ID_5.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_6.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(OGRETMEN_ID_6.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_7.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(OGRETMEN_ID_7.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_8.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(OGRETMEN_ID_8.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_9.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(OGRETMEN_ID_9.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_10.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(OGRETMEN_ID_10.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function sinifa_ait_olmayan_kayitlari_bul(ByVal dataTable As peryodDataSet.TABLO_SODDataTable, ByVal SINIF_ID_1 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_2 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_3 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_4 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_5 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_6 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_7 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_8 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_9 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_10 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (SINIF_ID_1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SINIF_ID_1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(SINIF_ID_2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_3.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(SINIF_ID_3.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_4.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(SINIF_ID_4.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_5.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(SINIF_ID_5.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_6.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(SINIF_ID_6.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_7.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(SINIF_ID_7.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_8.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(SINIF_ID_8.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_9.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(SINIF_ID_9.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_10.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(SINIF_ID_10.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function sinifa_gore_bul(ByVal dataTable As peryodDataSet.TABLO_SODDataTable, ByVal SINIF_ID_1 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_2 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_3 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_4 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_5 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_6 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_7 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_8 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_9 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_10 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(12)
            If (SINIF_ID_1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SINIF_ID_1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(SINIF_ID_2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_3.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(SINIF_ID_3.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_4.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(SINIF_ID_4.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_5.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(SINIF_ID_5.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_6.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(SINIF_ID_6.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_7.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(SINIF_ID_7.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_8.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(SINIF_ID_8.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_9.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(SINIF_ID_9.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_10.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(SINIF_ID_10.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function sinifa_ve_derse_gore_bul(ByVal dataTable As peryodDataSet.TABLO_SODDataTable, ByVal DERS_ID As Global.System.Nullable(Of Integer), ByVal SINIF_ID_1 As Global.System.Nullable(Of Integer), ByVal DERS_ID1 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_2 As Global.System.Nullable(Of Integer), ByVal DERS_ID2 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_3 As Global.System.Nullable(Of Integer), ByVal DERS_ID3 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_4 As Global.System.Nullable(Of Integer), ByVal DERS_ID4 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_5 As Global.System.Nullable(Of Integer), ByVal DERS_ID5 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_6 As Global.System.Nullable(Of Integer), ByVal DERS_ID6 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_7 As Global.System.Nullable(Of Integer), ByVal DERS_ID7 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_8 As Global.System.Nullable(Of Integer), ByVal DERS_ID8 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_9 As Global.System.Nullable(Of Integer), ByVal DERS_ID9 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_10 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (DERS_ID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DERS_ID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(SINIF_ID_1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (DERS_ID1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(DERS_ID1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(SINIF_ID_2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (DERS_ID2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(DERS_ID2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_3.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(SINIF_ID_3.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (DERS_ID3.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(DERS_ID3.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_4.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(SINIF_ID_4.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (DERS_ID4.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(DERS_ID4.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_5.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(9).Value = CType(SINIF_ID_5.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (DERS_ID5.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(10).Value = CType(DERS_ID5.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_6.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(11).Value = CType(SINIF_ID_6.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DERS_ID6.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(12).Value = CType(DERS_ID6.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_7.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(13).Value = CType(SINIF_ID_7.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (DERS_ID7.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(14).Value = CType(DERS_ID7.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_8.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(15).Value = CType(SINIF_ID_8.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (DERS_ID8.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(16).Value = CType(DERS_ID8.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_9.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(17).Value = CType(SINIF_ID_9.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (DERS_ID9.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(18).Value = CType(DERS_ID9.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_10.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(19).Value = CType(SINIF_ID_10.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As peryodDataSet.TABLO_SODDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As peryodDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "TABLO_SOD")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal INDEX As Global.System.Nullable(Of Integer), ByVal OGRETMEN_SAYISI As Global.System.Nullable(Of Integer), ByVal SINIF_ID As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_1 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_2 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_3 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_4 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_5 As Global.System.Nullable(Of Integer), ByVal DERS_ID As Global.System.Nullable(Of Integer), ByVal HAFTA_NO As Global.System.Nullable(Of Integer), ByVal SINIF_ID_1 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_2 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_3 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_4 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_5 As Global.System.Nullable(Of Integer), ByVal SINIF_SAYISI As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_10 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_6 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_7 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_8 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_9 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_10 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_6 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_7 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_8 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_9 As Global.System.Nullable(Of Integer)) As Integer
            If (INDEX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(INDEX.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_SAYISI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(OGRETMEN_SAYISI.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SINIF_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(OGRETMEN_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(OGRETMEN_ID_1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(OGRETMEN_ID_2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(OGRETMEN_ID_3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(OGRETMEN_ID_4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(OGRETMEN_ID_5.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (DERS_ID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(DERS_ID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (HAFTA_NO.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(HAFTA_NO.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SINIF_ID_1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(SINIF_ID_2.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(SINIF_ID_3.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(SINIF_ID_4.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SINIF_ID_5.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (SINIF_SAYISI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(SINIF_SAYISI.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(OGRETMEN_ID_10.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(OGRETMEN_ID_6.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(OGRETMEN_ID_7.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(OGRETMEN_ID_8.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(OGRETMEN_ID_9.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(SINIF_ID_10.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(SINIF_ID_6.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(SINIF_ID_7.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(SINIF_ID_8.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_9.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(SINIF_ID_9.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function derse_gore_sil(ByVal DERS_ID As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            If (DERS_ID.HasValue = true) Then
                command.Parameters(0).Value = CType(DERS_ID.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function eksile(ByVal OGRETMEN_ID_6 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_7 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_8 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_9 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_10 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_6 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_7 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_8 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_9 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_10 As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(3)
            If (OGRETMEN_ID_6.HasValue = true) Then
                command.Parameters(0).Value = CType(OGRETMEN_ID_6.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_7.HasValue = true) Then
                command.Parameters(1).Value = CType(OGRETMEN_ID_7.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_8.HasValue = true) Then
                command.Parameters(2).Value = CType(OGRETMEN_ID_8.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_9.HasValue = true) Then
                command.Parameters(3).Value = CType(OGRETMEN_ID_9.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_10.HasValue = true) Then
                command.Parameters(4).Value = CType(OGRETMEN_ID_10.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_6.HasValue = true) Then
                command.Parameters(5).Value = CType(SINIF_ID_6.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_7.HasValue = true) Then
                command.Parameters(6).Value = CType(SINIF_ID_7.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_8.HasValue = true) Then
                command.Parameters(7).Value = CType(SINIF_ID_8.Value,Integer)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_9.HasValue = true) Then
                command.Parameters(8).Value = CType(SINIF_ID_9.Value,Integer)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_10.HasValue = true) Then
                command.Parameters(9).Value = CType(SINIF_ID_10.Value,Integer)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function indexe_gore_sil(ByVal INDEX As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(5)
            If (INDEX.HasValue = true) Then
                command.Parameters(0).Value = CType(INDEX.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function ogretmen_atama_guncelle(ByVal OGRETMEN_ID_1 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_2 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_3 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_4 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_5 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_6 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_7 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_8 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_9 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_10 As Global.System.Nullable(Of Integer), ByVal Original_INDEX As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(6)
            If (OGRETMEN_ID_1.HasValue = true) Then
                command.Parameters(0).Value = CType(OGRETMEN_ID_1.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_2.HasValue = true) Then
                command.Parameters(1).Value = CType(OGRETMEN_ID_2.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_3.HasValue = true) Then
                command.Parameters(2).Value = CType(OGRETMEN_ID_3.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_4.HasValue = true) Then
                command.Parameters(3).Value = CType(OGRETMEN_ID_4.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_5.HasValue = true) Then
                command.Parameters(4).Value = CType(OGRETMEN_ID_5.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_6.HasValue = true) Then
                command.Parameters(5).Value = CType(OGRETMEN_ID_6.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_7.HasValue = true) Then
                command.Parameters(6).Value = CType(OGRETMEN_ID_7.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_8.HasValue = true) Then
                command.Parameters(7).Value = CType(OGRETMEN_ID_8.Value,Integer)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_9.HasValue = true) Then
                command.Parameters(8).Value = CType(OGRETMEN_ID_9.Value,Integer)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_10.HasValue = true) Then
                command.Parameters(9).Value = CType(OGRETMEN_ID_10.Value,Integer)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (Original_INDEX.HasValue = true) Then
                command.Parameters(10).Value = CType(Original_INDEX.Value,Integer)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function ogretmene_gore_sil(ByVal OGRETMEN_ID_1 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_2 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_3 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_4 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_5 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_6 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_7 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_8 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_9 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_10 As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(9)
            If (OGRETMEN_ID_1.HasValue = true) Then
                command.Parameters(0).Value = CType(OGRETMEN_ID_1.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_2.HasValue = true) Then
                command.Parameters(1).Value = CType(OGRETMEN_ID_2.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_3.HasValue = true) Then
                command.Parameters(2).Value = CType(OGRETMEN_ID_3.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_4.HasValue = true) Then
                command.Parameters(3).Value = CType(OGRETMEN_ID_4.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_5.HasValue = true) Then
                command.Parameters(4).Value = CType(OGRETMEN_ID_5.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_6.HasValue = true) Then
                command.Parameters(5).Value = CType(OGRETMEN_ID_6.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_7.HasValue = true) Then
                command.Parameters(6).Value = CType(OGRETMEN_ID_7.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_8.HasValue = true) Then
                command.Parameters(7).Value = CType(OGRETMEN_ID_8.Value,Integer)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_9.HasValue = true) Then
                command.Parameters(8).Value = CType(OGRETMEN_ID_9.Value,Integer)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_10.HasValue = true) Then
                command.Parameters(9).Value = CType(OGRETMEN_ID_10.Value,Integer)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function sinif_guncelle(ByVal SINIF_ID_1 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_2 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_3 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_4 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_5 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_6 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_7 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_8 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_9 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_10 As Global.System.Nullable(Of Integer), ByVal SINIF_SAYISI As Global.System.Nullable(Of Integer), ByVal Original_INDEX As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(10)
            If (SINIF_ID_1.HasValue = true) Then
                command.Parameters(0).Value = CType(SINIF_ID_1.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_2.HasValue = true) Then
                command.Parameters(1).Value = CType(SINIF_ID_2.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_3.HasValue = true) Then
                command.Parameters(2).Value = CType(SINIF_ID_3.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_4.HasValue = true) Then
                command.Parameters(3).Value = CType(SINIF_ID_4.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_5.HasValue = true) Then
                command.Parameters(4).Value = CType(SINIF_ID_5.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_6.HasValue = true) Then
                command.Parameters(5).Value = CType(SINIF_ID_6.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_7.HasValue = true) Then
                command.Parameters(6).Value = CType(SINIF_ID_7.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_8.HasValue = true) Then
                command.Parameters(7).Value = CType(SINIF_ID_8.Value,Integer)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_9.HasValue = true) Then
                command.Parameters(8).Value = CType(SINIF_ID_9.Value,Integer)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_10.HasValue = true) Then
                command.Parameters(9).Value = CType(SINIF_ID_10.Value,Integer)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (SINIF_SAYISI.HasValue = true) Then
                command.Parameters(10).Value = CType(SINIF_SAYISI.Value,Integer)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_INDEX.HasValue = true) Then
                command.Parameters(11).Value = CType(Original_INDEX.Value,Integer)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function sinifa_gore_sil(ByVal SINIF_ID_1 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_2 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_3 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_4 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_5 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_6 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_7 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_8 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_9 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_10 As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(13)
            If (SINIF_ID_1.HasValue = true) Then
                command.Parameters(0).Value = CType(SINIF_ID_1.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_2.HasValue = true) Then
                command.Parameters(1).Value = CType(SINIF_ID_2.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_3.HasValue = true) Then
                command.Parameters(2).Value = CType(SINIF_ID_3.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_4.HasValue = true) Then
                command.Parameters(3).Value = CType(SINIF_ID_4.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_5.HasValue = true) Then
                command.Parameters(4).Value = CType(SINIF_ID_5.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_6.HasValue = true) Then
                command.Parameters(5).Value = CType(SINIF_ID_6.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_7.HasValue = true) Then
                command.Parameters(6).Value = CType(SINIF_ID_7.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_8.HasValue = true) Then
                command.Parameters(7).Value = CType(SINIF_ID_8.Value,Integer)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_9.HasValue = true) Then
                command.Parameters(8).Value = CType(SINIF_ID_9.Value,Integer)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_10.HasValue = true) Then
                command.Parameters(9).Value = CType(SINIF_ID_10.Value,Integer)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function sinifidsifirla(ByVal SINIF_ID As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(15)
            If (SINIF_ID.HasValue = true) Then
                command.Parameters(0).Value = CType(SINIF_ID.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function son_id_bul() As Global.System.Nullable(Of Integer)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(16)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                Return New Global.System.Nullable(Of Integer)(CInt(returnValue))
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function tumunusil() As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(17)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function yenilerieksile(ByVal OGRETMEN_ID_6 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_7 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_8 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_9 As Global.System.Nullable(Of Integer), ByVal OGRETMEN_ID_10 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_6 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_7 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_8 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_9 As Global.System.Nullable(Of Integer), ByVal SINIF_ID_10 As Global.System.Nullable(Of Integer)) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(18)
            If (OGRETMEN_ID_6.HasValue = true) Then
                command.Parameters(0).Value = CType(OGRETMEN_ID_6.Value,Integer)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_7.HasValue = true) Then
                command.Parameters(1).Value = CType(OGRETMEN_ID_7.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_8.HasValue = true) Then
                command.Parameters(2).Value = CType(OGRETMEN_ID_8.Value,Integer)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_9.HasValue = true) Then
                command.Parameters(3).Value = CType(OGRETMEN_ID_9.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (OGRETMEN_ID_10.HasValue = true) Then
                command.Parameters(4).Value = CType(OGRETMEN_ID_10.Value,Integer)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_6.HasValue = true) Then
                command.Parameters(5).Value = CType(SINIF_ID_6.Value,Integer)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_7.HasValue = true) Then
                command.Parameters(6).Value = CType(SINIF_ID_7.Value,Integer)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_8.HasValue = true) Then
                command.Parameters(7).Value = CType(SINIF_ID_8.Value,Integer)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_9.HasValue = true) Then
                command.Parameters(8).Value = CType(SINIF_ID_9.Value,Integer)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (SINIF_ID_10.HasValue = true) Then
                command.Parameters(9).Value = CType(SINIF_ID_10.Value,Integer)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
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
