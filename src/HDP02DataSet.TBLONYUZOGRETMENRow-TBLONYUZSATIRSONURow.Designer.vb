Option Strict Off
Option Explicit On

Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLONYUZOGRETMENRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTDIPLOMAALDIGIOKUL() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZOGRETMEN.TXTDIPLOMAALDIGIOKULColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTDIPLOMAALDIGIOKUL' in table 'TBLONYUZOGRETMEN' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZOGRETMEN.TXTDIPLOMAALDIGIOKULColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTBRANSI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZOGRETMEN.TXTBRANSIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTBRANSI' in table 'TBLONYUZOGRETMEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZOGRETMEN.TXTBRANSIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTOGRETMENKODU() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZOGRETMEN.TXTOGRETMENKODUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTOGRETMENKODU' in table 'TBLONYUZOGRETMEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZOGRETMEN.TXTOGRETMENKODUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BYTHAFTALIKMAASLI() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZOGRETMEN.BYTHAFTALIKMAASLIColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BYTHAFTALIKMAASLI' in table 'TBLONYUZOGRETMEN' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZOGRETMEN.BYTHAFTALIKMAASLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BYTHAFTALIKUCRETLI() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZOGRETMEN.BYTHAFTALIKUCRETLIColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BYTHAFTALIKUCRETLI' in table 'TBLONYUZOGRETMEN' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZOGRETMEN.BYTHAFTALIKUCRETLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSAYFA() As Integer
            Get
                Return CType(Me(Me.tableTBLONYUZOGRETMEN.LNGSAYFAColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLONYUZOGRETMEN.LNGSAYFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTMASTERDOKTORA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZOGRETMEN.TXTMASTERDOKTORAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTMASTERDOKTORA' in table 'TBLONYUZOGRETMEN' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZOGRETMEN.TXTMASTERDOKTORAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTYONETIMGOREVI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZOGRETMEN.TXTYONETIMGOREVIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTYONETIMGOREVI' in table 'TBLONYUZOGRETMEN' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZOGRETMEN.TXTYONETIMGOREVIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTXTADISOYADINull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZOGRETMEN.TXTADISOYADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTXTADISOYADINull()
            Me(Me.tableTBLONYUZOGRETMEN.TXTADISOYADIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTXTDIPLOMAALDIGIOKULNull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZOGRETMEN.TXTDIPLOMAALDIGIOKULColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTXTDIPLOMAALDIGIOKULNull()
            Me(Me.tableTBLONYUZOGRETMEN.TXTDIPLOMAALDIGIOKULColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTXTBRANSINull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZOGRETMEN.TXTBRANSIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTXTBRANSINull()
            Me(Me.tableTBLONYUZOGRETMEN.TXTBRANSIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTXTOGRETMENKODUNull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZOGRETMEN.TXTOGRETMENKODUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTXTOGRETMENKODUNull()
            Me(Me.tableTBLONYUZOGRETMEN.TXTOGRETMENKODUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBYTHAFTALIKMAASLINull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZOGRETMEN.BYTHAFTALIKMAASLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBYTHAFTALIKMAASLINull()
            Me(Me.tableTBLONYUZOGRETMEN.BYTHAFTALIKMAASLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBYTHAFTALIKUCRETLINull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZOGRETMEN.BYTHAFTALIKUCRETLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBYTHAFTALIKUCRETLINull()
            Me(Me.tableTBLONYUZOGRETMEN.BYTHAFTALIKUCRETLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTXTMASTERDOKTORANull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZOGRETMEN.TXTMASTERDOKTORAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTXTMASTERDOKTORANull()
            Me(Me.tableTBLONYUZOGRETMEN.TXTMASTERDOKTORAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTXTYONETIMGOREVINull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZOGRETMEN.TXTYONETIMGOREVIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTXTYONETIMGOREVINull()
            Me(Me.tableTBLONYUZOGRETMEN.TXTYONETIMGOREVIColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLONYUZSATIRSONURow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLONYUZSATIRSONU As TBLONYUZSATIRSONUDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLONYUZSATIRSONU = CType(Me.Table,TBLONYUZSATIRSONUDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSIRANO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.LNGSIRANOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSIRANO' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.LNGSIRANOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTSINIFLAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.TXTSINIFLARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTSINIFLAR' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.TXTSINIFLARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTGRUPSAYI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.TXTGRUPSAYIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTGRUPSAYI' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.TXTGRUPSAYIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGAYLIKTOPLAM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.LNGAYLIKTOPLAMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGAYLIKTOPLAM' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.LNGAYLIKTOPLAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGUCRETLITOPLAM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.LNGUCRETLITOPLAMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGUCRETLITOPLAM' in table 'TBLONYUZSATIRSONU' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.LNGUCRETLITOPLAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTDERECE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.TXTDERECEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTDERECE' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.TXTDERECEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGDERSSAATI1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.LNGDERSSAATI1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGDERSSAATI1' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.LNGDERSSAATI1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGDERSSAATI2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.LNGDERSSAATI2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGDERSSAATI2' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.LNGDERSSAATI2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGDERSSAATI3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.LNGDERSSAATI3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGDERSSAATI3' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.LNGDERSSAATI3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGDERSSAATI4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.LNGDERSSAATI4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGDERSSAATI4' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.LNGDERSSAATI4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGDERSSAATI5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.LNGDERSSAATI5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGDERSSAATI5' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.LNGDERSSAATI5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGDERSSAATI6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.LNGDERSSAATI6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGDERSSAATI6' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.LNGDERSSAATI6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGTOPLAMSAAT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.LNGTOPLAMSAATColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGTOPLAMSAAT' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.LNGTOPLAMSAATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTDUSUNCELER() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.TXTDUSUNCELERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTDUSUNCELER' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.TXTDUSUNCELERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSAYFA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.LNGSAYFAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSAYFA' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.LNGSAYFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGYAYGINEGITIM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.LNGYAYGINEGITIMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGYAYGINEGITIM' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.LNGYAYGINEGITIMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGAYLIKOKULDA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.LNGAYLIKOKULDAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGAYLIKOKULDA' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.LNGAYLIKOKULDAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGAYLIKISLETMEDE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZSATIRSONU.LNGAYLIKISLETMEDEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGAYLIKISLETMEDE' in table 'TBLONYUZSATIRSONU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZSATIRSONU.LNGAYLIKISLETMEDEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
