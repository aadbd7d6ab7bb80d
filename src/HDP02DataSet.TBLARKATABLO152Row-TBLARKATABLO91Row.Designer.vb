Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLARKATABLO152Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSIRANull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO152.LNGSIRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSIRANull()
            Me(Me.tableTBLARKATABLO152.LNGSIRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSINIFBOLUMNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO152.SINIFBOLUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSINIFBOLUMNull()
            Me(Me.tableTBLARKATABLO152.SINIFBOLUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOGRENCINull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO152.OGRENCIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOGRENCINull()
            Me(Me.tableTBLARKATABLO152.OGRENCIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGOREVLINull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO152.GOREVLIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGOREVLINull()
            Me(Me.tableTBLARKATABLO152.GOREVLIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGRUPNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO152.GRUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGRUPNull()
            Me(Me.tableTBLARKATABLO152.GRUPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLARKATABLO161Row
        Inherits Global.System.Data.DataRow
        
        Private tableTBLARKATABLO161 As TBLARKATABLO161DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLARKATABLO161 = CType(Me.Table,TBLARKATABLO161DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSATIR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO161.LNGSATIRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSATIR' in table 'TBLARKATABLO161' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO161.LNGSATIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSUTUN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO161.LNGSUTUNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSUTUN' in table 'TBLARKATABLO161' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO161.LNGSUTUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property METIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO161.METINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'METIN' in table 'TBLARKATABLO161' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO161.METINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSATIRNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO161.LNGSATIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSATIRNull()
            Me(Me.tableTBLARKATABLO161.LNGSATIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSUTUNNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO161.LNGSUTUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSUTUNNull()
            Me(Me.tableTBLARKATABLO161.LNGSUTUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMETINNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO161.METINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMETINNull()
            Me(Me.tableTBLARKATABLO161.METINColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLARKATABLO162Row
        Inherits Global.System.Data.DataRow
        
        Private tableTBLARKATABLO162 As TBLARKATABLO162DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLARKATABLO162 = CType(Me.Table,TBLARKATABLO162DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSATIR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO162.LNGSATIRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSATIR' in table 'TBLARKATABLO162' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO162.LNGSATIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSUTUN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO162.LNGSUTUNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSUTUN' in table 'TBLARKATABLO162' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO162.LNGSUTUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DEGER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO162.DEGERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEGER' in table 'TBLARKATABLO162' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO162.DEGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSATIRNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO162.LNGSATIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSATIRNull()
            Me(Me.tableTBLARKATABLO162.LNGSATIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSUTUNNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO162.LNGSUTUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSUTUNNull()
            Me(Me.tableTBLARKATABLO162.LNGSUTUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDEGERNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO162.DEGERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDEGERNull()
            Me(Me.tableTBLARKATABLO162.DEGERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLARKATABLO81Row
        Inherits Global.System.Data.DataRow
        
        Private tableTBLARKATABLO81 As TBLARKATABLO81DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLARKATABLO81 = CType(Me.Table,TBLARKATABLO81DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGDERSSIRA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO81.LNGDERSSIRAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGDERSSIRA' in table 'TBLARKATABLO81' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO81.LNGDERSSIRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERSADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO81.DERSADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERSADI' in table 'TBLARKATABLO81' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO81.DERSADIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGDERSSIRANull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO81.LNGDERSSIRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGDERSSIRANull()
            Me(Me.tableTBLARKATABLO81.LNGDERSSIRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDERSADINull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO81.DERSADIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDERSADINull()
            Me(Me.tableTBLARKATABLO81.DERSADIColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLARKATABLO82Row
        Inherits Global.System.Data.DataRow
        
        Private tableTBLARKATABLO82 As TBLARKATABLO82DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLARKATABLO82 = CType(Me.Table,TBLARKATABLO82DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSUTUN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO82.LNGSUTUNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSUTUN' in table 'TBLARKATABLO82' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO82.LNGSUTUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSATIR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO82.LNGSATIRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSATIR' in table 'TBLARKATABLO82' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO82.LNGSATIRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DEGER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO82.DEGERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEGER' in table 'TBLARKATABLO82' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO82.DEGERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSUTUNNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO82.LNGSUTUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSUTUNNull()
            Me(Me.tableTBLARKATABLO82.LNGSUTUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSATIRNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO82.LNGSATIRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSATIRNull()
            Me(Me.tableTBLARKATABLO82.LNGSATIRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDEGERNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO82.DEGERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDEGERNull()
            Me(Me.tableTBLARKATABLO82.DEGERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLARKATABLO91Row
        Inherits Global.System.Data.DataRow
        
        Private tableTBLARKATABLO91 As TBLARKATABLO91DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLARKATABLO91 = CType(Me.Table,TBLARKATABLO91DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO91.GRUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRUP' in table 'TBLARKATABLO91' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO91.GRUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSIRA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO91.LNGSIRAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSIRA' in table 'TBLARKATABLO91' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO91.LNGSIRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GOREV() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO91.GOREVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GOREV' in table 'TBLARKATABLO91' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO91.GOREVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADSOYAD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO91.ADSOYADColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADSOYAD' in table 'TBLARKATABLO91' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO91.ADSOYADColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BRANS() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO91.BRANSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRANS' in table 'TBLARKATABLO91' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO91.BRANSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KADEME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO91.KADEMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KADEME' in table 'TBLARKATABLO91' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO91.KADEMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERECE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO91.DERECEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERECE' in table 'TBLARKATABLO91' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO91.DERECEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAYISI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLARKATABLO91.SAYISIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAYISI' in table 'TBLARKATABLO91' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLARKATABLO91.SAYISIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGRUPNull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO91.GRUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGRUPNull()
            Me(Me.tableTBLARKATABLO91.GRUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSIRANull() As Boolean
            Return Me.IsNull(Me.tableTBLARKATABLO91.LNGSIRAColumn)
        End Function
        
    End Class
    
End Class
