Option Strict Off
Option Explicit On

Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLONYUZBASLIKRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLONYUZBASLIK As TBLONYUZBASLIKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTOKULADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZBASLIK.TXTOKULADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTOKULADI' in table 'TBLONYUZBASLIK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZBASLIK.TXTOKULADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTILILCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZBASLIK.TXTILILCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTILILCE' in table 'TBLONYUZBASLIK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZBASLIK.TXTILILCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTTELEFONNUMARASI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZBASLIK.TXTTELEFONNUMARASIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTTELEFONNUMARASI' in table 'TBLONYUZBASLIK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZBASLIK.TXTTELEFONNUMARASIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSAYFA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZBASLIK.LNGSAYFAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSAYFA' in table 'TBLONYUZBASLIK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZBASLIK.LNGSAYFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTKURUMKODU() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZBASLIK.TXTKURUMKODUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTKURUMKODU' in table 'TBLONYUZBASLIK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZBASLIK.TXTKURUMKODUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTEMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZBASLIK.TXTEMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTEMAIL' in table 'TBLONYUZBASLIK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZBASLIK.TXTEMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTFAKSNUMARASI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZBASLIK.TXTFAKSNUMARASIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTFAKSNUMARASI' in table 'TBLONYUZBASLIK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZBASLIK.TXTFAKSNUMARASIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGKADROLUOGRT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZBASLIK.LNGKADROLUOGRTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGKADROLUOGRT' in table 'TBLONYUZBASLIK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZBASLIK.LNGKADROLUOGRTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGBASKAOKULDANGELENOGRT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZBASLIK.LNGBASKAOKULDANGELENOGRTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGBASKAOKULDANGELENOGRT' in table 'TBLONYUZBASLIK' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZBASLIK.LNGBASKAOKULDANGELENOGRTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGBASKAOKULAGIDENOGRT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZBASLIK.LNGBASKAOKULAGIDENOGRTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGBASKAOKULAGIDENOGRT' in table 'TBLONYUZBASLIK' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZBASLIK.LNGBASKAOKULAGIDENOGRTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGHICDERSVERILEMEYENOGRT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZBASLIK.LNGHICDERSVERILEMEYENOGRTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGHICDERSVERILEMEYENOGRT' in table 'TBLONYUZBASLIK' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZBASLIK.LNGHICDERSVERILEMEYENOGRTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTXTOKULADINull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZBASLIK.TXTOKULADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTXTOKULADINull()
            Me(Me.tableTBLONYUZBASLIK.TXTOKULADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTXTILILCENull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZBASLIK.TXTILILCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTXTILILCENull()
            Me(Me.tableTBLONYUZBASLIK.TXTILILCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTXTTELEFONNUMARASINull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZBASLIK.TXTTELEFONNUMARASIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTXTTELEFONNUMARASINull()
            Me(Me.tableTBLONYUZBASLIK.TXTTELEFONNUMARASIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSAYFANull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZBASLIK.LNGSAYFAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSAYFANull()
            Me(Me.tableTBLONYUZBASLIK.LNGSAYFAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTXTKURUMKODUNull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZBASLIK.TXTKURUMKODUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTXTKURUMKODUNull()
            Me(Me.tableTBLONYUZBASLIK.TXTKURUMKODUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTXTEMAILNull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZBASLIK.TXTEMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTXTEMAILNull()
            Me(Me.tableTBLONYUZBASLIK.TXTEMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTXTFAKSNUMARASINull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZBASLIK.TXTFAKSNUMARASIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTXTFAKSNUMARASINull()
            Me(Me.tableTBLONYUZBASLIK.TXTFAKSNUMARASIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGKADROLUOGRTNull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZBASLIK.LNGKADROLUOGRTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGKADROLUOGRTNull()
            Me(Me.tableTBLONYUZBASLIK.LNGKADROLUOGRTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGBASKAOKULDANGELENOGRTNull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZBASLIK.LNGBASKAOKULDANGELENOGRTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGBASKAOKULDANGELENOGRTNull()
            Me(Me.tableTBLONYUZBASLIK.LNGBASKAOKULDANGELENOGRTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGBASKAOKULAGIDENOGRTNull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZBASLIK.LNGBASKAOKULAGIDENOGRTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGBASKAOKULAGIDENOGRTNull()
            Me(Me.tableTBLONYUZBASLIK.LNGBASKAOKULAGIDENOGRTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGHICDERSVERILEMEYENOGRTNull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZBASLIK.LNGHICDERSVERILEMEYENOGRTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGHICDERSVERILEMEYENOGRTNull()
            Me(Me.tableTBLONYUZBASLIK.LNGHICDERSVERILEMEYENOGRTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLONYUZDERSRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLONYUZDERS As TBLONYUZDERSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLONYUZDERS = CType(Me.Table,TBLONYUZDERSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSIRANO() As Integer
            Get
                Return CType(Me(Me.tableTBLONYUZDERS.LNGSIRANOColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLONYUZDERS.LNGSIRANOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTDERSADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDERS.TXTDERSADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTDERSADI' in table 'TBLONYUZDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDERS.TXTDERSADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BYTHFTDERSSAATI() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDERS.BYTHFTDERSSAATIColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BYTHFTDERSSAATI' in table 'TBLONYUZDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDERS.BYTHFTDERSSAATIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSAYFA() As Integer
            Get
                Return CType(Me(Me.tableTBLONYUZDERS.LNGSAYFAColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLONYUZDERS.LNGSAYFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTDERSKODU() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDERS.TXTDERSKODUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTDERSKODU' in table 'TBLONYUZDERS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDERS.TXTDERSKODUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTXTDERSADINull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDERS.TXTDERSADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTXTDERSADINull()
            Me(Me.tableTBLONYUZDERS.TXTDERSADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBYTHFTDERSSAATINull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDERS.BYTHFTDERSSAATIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBYTHFTDERSSAATINull()
            Me(Me.tableTBLONYUZDERS.BYTHFTDERSSAATIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTXTDERSKODUNull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDERS.TXTDERSKODUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTXTDERSKODUNull()
            Me(Me.tableTBLONYUZDERS.TXTDERSKODUColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLONYUZDERSSAATRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLONYUZDERSSAAT As TBLONYUZDERSSAATDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLONYUZDERSSAAT = CType(Me.Table,TBLONYUZDERSSAATDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSUTUN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDERSSAAT.LNGSUTUNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSUTUN' in table 'TBLONYUZDERSSAAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDERSSAAT.LNGSUTUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSATIR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDERSSAAT.LNGSATIRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSATIR' in table 'TBLONYUZDERSSAAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDERSSAAT.LNGSATIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BYTDERSSAATI() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDERSSAAT.BYTDERSSAATIColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BYTDERSSAATI' in table 'TBLONYUZDERSSAAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDERSSAAT.BYTDERSSAATIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSAYFA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDERSSAAT.LNGSAYFAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSAYFA' in table 'TBLONYUZDERSSAAT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDERSSAAT.LNGSAYFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSUTUNNull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDERSSAAT.LNGSUTUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSUTUNNull()
            Me(Me.tableTBLONYUZDERSSAAT.LNGSUTUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSATIRNull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDERSSAAT.LNGSATIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSATIRNull()
            Me(Me.tableTBLONYUZDERSSAAT.LNGSATIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBYTDERSSAATINull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDERSSAAT.BYTDERSSAATIColumn)
        End Function
        
    End Class
    
End Class
