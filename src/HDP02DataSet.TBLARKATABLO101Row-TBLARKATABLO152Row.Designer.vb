Option Strict Off
Option Explicit On

Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLARKATABLO101Row
        Inherits Global.System.Data.DataRow
        
        Private tableTBLARKATABLO101 As TBLARKATABLO101DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOGRTMEZUNNull()
            Me(Me.tableTBLARKATABLO101.OGRTMEZUNColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLARKATABLO102Row
        Inherits Global.System.Data.DataRow
        
        Private tableTBLARKATABLO102 As TBLARKATABLO102DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLARKATABLO102 = CType(Me.Table,TBLARKATABLO102DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSIRA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO102.LNGSIRAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSIRA' in table 'TBLARKATABLO102' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO102.LNGSIRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BRANS() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO102.BRANSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRANS' in table 'TBLARKATABLO102' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO102.BRANSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSIRANull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO102.LNGSIRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSIRANull()
            Me(Me.tableTBLARKATABLO102.LNGSIRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBRANSNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO102.BRANSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBRANSNull()
            Me(Me.tableTBLARKATABLO102.BRANSColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLARKATABLO103Row
        Inherits Global.System.Data.DataRow
        
        Private tableTBLARKATABLO103 As TBLARKATABLO103DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLARKATABLO103 = CType(Me.Table,TBLARKATABLO103DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSATIR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO103.LNGSATIRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSATIR' in table 'TBLARKATABLO103' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO103.LNGSATIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSUTUN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO103.LNGSUTUNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSUTUN' in table 'TBLARKATABLO103' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO103.LNGSUTUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DEGER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO103.DEGERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEGER' in table 'TBLARKATABLO103' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO103.DEGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSATIRNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO103.LNGSATIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSATIRNull()
            Me(Me.tableTBLARKATABLO103.LNGSATIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSUTUNNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO103.LNGSUTUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSUTUNNull()
            Me(Me.tableTBLARKATABLO103.LNGSUTUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDEGERNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO103.DEGERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDEGERNull()
            Me(Me.tableTBLARKATABLO103.DEGERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLARKATABLO11121314Row
        Inherits Global.System.Data.DataRow
        
        Private tableTBLARKATABLO11121314 As TBLARKATABLO11121314DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLARKATABLO11121314 = CType(Me.Table,TBLARKATABLO11121314DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSIRA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO11121314.LNGSIRAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSIRA' in table 'TBLARKATABLO11121314' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO11121314.LNGSIRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO11121314.GRUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUP' in table 'TBLARKATABLO11121314' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO11121314.GRUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADSOYAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO11121314.ADSOYADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADSOYAD' in table 'TBLARKATABLO11121314' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO11121314.ADSOYADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AYRILDIGITARIHULKE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO11121314.AYRILDIGITARIHULKEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AYRILDIGITARIHULKE' in table 'TBLARKATABLO11121314' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO11121314.AYRILDIGITARIHULKEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GOREVUNVAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO11121314.GOREVUNVANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GOREVUNVAN' in table 'TBLARKATABLO11121314' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO11121314.GOREVUNVANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAYI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO11121314.SAYIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAYI' in table 'TBLARKATABLO11121314' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO11121314.SAYIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SUTUN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO11121314.SUTUNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUTUN' in table 'TBLARKATABLO11121314' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO11121314.SUTUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSIRANull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO11121314.LNGSIRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSIRANull()
            Me(Me.tableTBLARKATABLO11121314.LNGSIRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGRUPNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO11121314.GRUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGRUPNull()
            Me(Me.tableTBLARKATABLO11121314.GRUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsADSOYADNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO11121314.ADSOYADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetADSOYADNull()
            Me(Me.tableTBLARKATABLO11121314.ADSOYADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAYRILDIGITARIHULKENull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO11121314.AYRILDIGITARIHULKEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAYRILDIGITARIHULKENull()
            Me(Me.tableTBLARKATABLO11121314.AYRILDIGITARIHULKEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGOREVUNVANNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO11121314.GOREVUNVANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGOREVUNVANNull()
            Me(Me.tableTBLARKATABLO11121314.GOREVUNVANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSAYINull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO11121314.SAYIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSAYINull()
            Me(Me.tableTBLARKATABLO11121314.SAYIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSUTUNNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO11121314.SUTUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSUTUNNull()
            Me(Me.tableTBLARKATABLO11121314.SUTUNColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLARKATABLO151Row
        Inherits Global.System.Data.DataRow
        
        Private tableTBLARKATABLO151 As TBLARKATABLO151DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLARKATABLO151 = CType(Me.Table,TBLARKATABLO151DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO151.GRUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUP' in table 'TBLARKATABLO151' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO151.GRUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSIRA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO151.LNGSIRAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSIRA' in table 'TBLARKATABLO151' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO151.LNGSIRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BASLIK() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO151.BASLIKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BASLIK' in table 'TBLARKATABLO151' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO151.BASLIKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGRUPNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO151.GRUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGRUPNull()
            Me(Me.tableTBLARKATABLO151.GRUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSIRANull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO151.LNGSIRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSIRANull()
            Me(Me.tableTBLARKATABLO151.LNGSIRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBASLIKNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO151.BASLIKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBASLIKNull()
            Me(Me.tableTBLARKATABLO151.BASLIKColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLARKATABLO152Row
        Inherits Global.System.Data.DataRow
        
        Private tableTBLARKATABLO152 As TBLARKATABLO152DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLARKATABLO152 = CType(Me.Table,TBLARKATABLO152DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSIRA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO152.LNGSIRAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSIRA' in table 'TBLARKATABLO152' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO152.LNGSIRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SINIFBOLUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO152.SINIFBOLUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SINIFBOLUM' in table 'TBLARKATABLO152' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO152.SINIFBOLUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRENCI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO152.OGRENCIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRENCI' in table 'TBLARKATABLO152' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO152.OGRENCIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GOREVLI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO152.GOREVLIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GOREVLI' in table 'TBLARKATABLO152' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO152.GOREVLIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO152.GRUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUP' in table 'TBLARKATABLO152' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO152.GRUPColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
