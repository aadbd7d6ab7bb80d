Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLONYUZDERSSAATRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBYTDERSSAATINull()
            Me(Me.tableTBLONYUZDERSSAAT.BYTDERSSAATIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSAYFANull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDERSSAAT.LNGSAYFAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSAYFANull()
            Me(Me.tableTBLONYUZDERSSAAT.LNGSAYFAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TBLONYUZDIGEROKULRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLONYUZDIGEROKUL As TBLONYUZDIGEROKULDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLONYUZDIGEROKUL = CType(Me.Table,TBLONYUZDIGEROKULDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSAYFA() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDIGEROKUL.LNGSAYFAColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LNGSAYFA' in table 'TBLONYUZDIGEROKUL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDIGEROKUL.LNGSAYFAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGEROKUL01() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIGEROKUL01' in table 'TBLONYUZDIGEROKUL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGEROKUL02() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIGEROKUL02' in table 'TBLONYUZDIGEROKUL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGEROKUL03() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIGEROKUL03' in table 'TBLONYUZDIGEROKUL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGEROKUL04() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIGEROKUL04' in table 'TBLONYUZDIGEROKUL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGEROKUL05() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIGEROKUL05' in table 'TBLONYUZDIGEROKUL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGEROKUL06() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIGEROKUL06' in table 'TBLONYUZDIGEROKUL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGEROKUL07() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIGEROKUL07' in table 'TBLONYUZDIGEROKUL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGEROKUL08() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIGEROKUL08' in table 'TBLONYUZDIGEROKUL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGEROKUL09() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIGEROKUL09' in table 'TBLONYUZDIGEROKUL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGEROKUL10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIGEROKUL10' in table 'TBLONYUZDIGEROKUL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGEROKUL11() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIGEROKUL11' in table 'TBLONYUZDIGEROKUL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGEROKUL12() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIGEROKUL12' in table 'TBLONYUZDIGEROKUL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGEROKUL13() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIGEROKUL13' in table 'TBLONYUZDIGEROKUL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGEROKUL14() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIGEROKUL14' in table 'TBLONYUZDIGEROKUL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DIGEROKUL15() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIGEROKUL15' in table 'TBLONYUZDIGEROKUL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLNGSAYFANull() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDIGEROKUL.LNGSAYFAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLNGSAYFANull()
            Me(Me.tableTBLONYUZDIGEROKUL.LNGSAYFAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIGEROKUL01Null() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIGEROKUL01Null()
            Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIGEROKUL02Null() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIGEROKUL02Null()
            Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIGEROKUL03Null() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIGEROKUL03Null()
            Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIGEROKUL04Null() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIGEROKUL04Null()
            Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL04Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIGEROKUL05Null() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIGEROKUL05Null()
            Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL05Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIGEROKUL06Null() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL06Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIGEROKUL06Null()
            Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL06Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIGEROKUL07Null() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL07Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIGEROKUL07Null()
            Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL07Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIGEROKUL08Null() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIGEROKUL08Null()
            Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL08Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIGEROKUL09Null() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL09Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIGEROKUL09Null()
            Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL09Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIGEROKUL10Null() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIGEROKUL10Null()
            Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIGEROKUL11Null() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIGEROKUL11Null()
            Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIGEROKUL12Null() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIGEROKUL12Null()
            Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIGEROKUL13Null() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIGEROKUL13Null()
            Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIGEROKUL14Null() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIGEROKUL14Null()
            Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDIGEROKUL15Null() As Boolean
            Return Me.IsNull(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDIGEROKUL15Null()
            Me(Me.tableTBLONYUZDIGEROKUL.DIGEROKUL15Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TBLONYUZOGRETMENRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLONYUZOGRETMEN As TBLONYUZOGRETMENDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLONYUZOGRETMEN = CType(Me.Table,TBLONYUZOGRETMENDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LNGSIRANO() As Integer
            Get
                Return CType(Me(Me.tableTBLONYUZOGRETMEN.LNGSIRANOColumn),Integer)
            End Get
            Set
                Me(Me.tableTBLONYUZOGRETMEN.LNGSIRANOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TXTADISOYADI() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLONYUZOGRETMEN.TXTADISOYADIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTADISOYADI' in table 'TBLONYUZOGRETMEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLONYUZOGRETMEN.TXTADISOYADIColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
