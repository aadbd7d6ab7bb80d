Option Strict Off
Option Explicit On

Partial Public Class HDP02DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TBLONYUZDERSSAATDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLONYUZDERSSAATRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLONYUZDERSSAATRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLONYUZDERSSAATRowChanging(Me, New TBLONYUZDERSSAATRowChangeEvent(CType(e.Row,TBLONYUZDERSSAATRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLONYUZDERSSAATRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLONYUZDERSSAATRowDeleted(Me, New TBLONYUZDERSSAATRowChangeEvent(CType(e.Row,TBLONYUZDERSSAATRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLONYUZDERSSAATRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLONYUZDERSSAATRowDeleting(Me, New TBLONYUZDERSSAATRowChangeEvent(CType(e.Row,TBLONYUZDERSSAATRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTBLONYUZDERSSAATRow(ByVal row As TBLONYUZDERSSAATRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HDP02DataSet = New HDP02DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TBLONYUZDERSSAATDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TBLONYUZDIGEROKULDataTable
        Inherits Global.System.Data.TypedTableBase(Of TBLONYUZDIGEROKULRow)
        
        Private columnLNGSAYFA As Global.System.Data.DataColumn
        
        Private columnDIGEROKUL01 As Global.System.Data.DataColumn
        
        Private columnDIGEROKUL02 As Global.System.Data.DataColumn
        
        Private columnDIGEROKUL03 As Global.System.Data.DataColumn
        
        Private columnDIGEROKUL04 As Global.System.Data.DataColumn
        
        Private columnDIGEROKUL05 As Global.System.Data.DataColumn
        
        Private columnDIGEROKUL06 As Global.System.Data.DataColumn
        
        Private columnDIGEROKUL07 As Global.System.Data.DataColumn
        
        Private columnDIGEROKUL08 As Global.System.Data.DataColumn
        
        Private columnDIGEROKUL09 As Global.System.Data.DataColumn
        
        Private columnDIGEROKUL10 As Global.System.Data.DataColumn
        
        Private columnDIGEROKUL11 As Global.System.Data.DataColumn
        
        Private columnDIGEROKUL12 As Global.System.Data.DataColumn
        
        Private columnDIGEROKUL13 As Global.System.Data.DataColumn
        
        Private columnDIGEROKUL14 As Global.System.Data.DataColumn
        
        Private columnDIGEROKUL15 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TBLONYUZDIGEROKUL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LNGSAYFAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLNGSAYFA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIGEROKUL01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGEROKUL01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIGEROKUL02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGEROKUL02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIGEROKUL03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGEROKUL03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIGEROKUL04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGEROKUL04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIGEROKUL05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGEROKUL05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIGEROKUL06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGEROKUL06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIGEROKUL07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGEROKUL07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIGEROKUL08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGEROKUL08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIGEROKUL09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGEROKUL09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIGEROKUL10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGEROKUL10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIGEROKUL11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGEROKUL11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIGEROKUL12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGEROKUL12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIGEROKUL13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGEROKUL13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIGEROKUL14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGEROKUL14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DIGEROKUL15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIGEROKUL15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TBLONYUZDIGEROKULRow
            Get
                Return CType(Me.Rows(index),TBLONYUZDIGEROKULRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLONYUZDIGEROKULRowChanging As TBLONYUZDIGEROKULRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLONYUZDIGEROKULRowChanged As TBLONYUZDIGEROKULRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLONYUZDIGEROKULRowDeleting As TBLONYUZDIGEROKULRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TBLONYUZDIGEROKULRowDeleted As TBLONYUZDIGEROKULRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTBLONYUZDIGEROKULRow(ByVal row As TBLONYUZDIGEROKULRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTBLONYUZDIGEROKULRow( _
                    ByVal LNGSAYFA As Integer,  _
                    ByVal DIGEROKUL01 As String,  _
                    ByVal DIGEROKUL02 As String,  _
                    ByVal DIGEROKUL03 As String,  _
                    ByVal DIGEROKUL04 As String,  _
                    ByVal DIGEROKUL05 As String,  _
                    ByVal DIGEROKUL06 As String,  _
                    ByVal DIGEROKUL07 As String,  _
                    ByVal DIGEROKUL08 As String,  _
                    ByVal DIGEROKUL09 As String,  _
                    ByVal DIGEROKUL10 As String,  _
                    ByVal DIGEROKUL11 As String,  _
                    ByVal DIGEROKUL12 As String,  _
                    ByVal DIGEROKUL13 As String,  _
                    ByVal DIGEROKUL14 As String,  _
                    ByVal DIGEROKUL15 As String) As TBLONYUZDIGEROKULRow
            Dim rowTBLONYUZDIGEROKULRow As TBLONYUZDIGEROKULRow = CType(Me.NewRow,TBLONYUZDIGEROKULRow)
            Dim columnValuesArray() As Object = New Object() {LNGSAYFA, DIGEROKUL01, DIGEROKUL02, DIGEROKUL03, DIGEROKUL04, DIGEROKUL05, DIGEROKUL06, DIGEROKUL07, DIGEROKUL08, DIGEROKUL09, DIGEROKUL10, DIGEROKUL11, DIGEROKUL12, DIGEROKUL13, DIGEROKUL14, DIGEROKUL15}
            rowTBLONYUZDIGEROKULRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTBLONYUZDIGEROKULRow)
            Return rowTBLONYUZDIGEROKULRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TBLONYUZDIGEROKULDataTable = CType(MyBase.Clone,TBLONYUZDIGEROKULDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TBLONYUZDIGEROKULDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLNGSAYFA = MyBase.Columns("LNGSAYFA")
            Me.columnDIGEROKUL01 = MyBase.Columns("DIGEROKUL01")
            Me.columnDIGEROKUL02 = MyBase.Columns("DIGEROKUL02")
            Me.columnDIGEROKUL03 = MyBase.Columns("DIGEROKUL03")
            Me.columnDIGEROKUL04 = MyBase.Columns("DIGEROKUL04")
            Me.columnDIGEROKUL05 = MyBase.Columns("DIGEROKUL05")
            Me.columnDIGEROKUL06 = MyBase.Columns("DIGEROKUL06")
            Me.columnDIGEROKUL07 = MyBase.Columns("DIGEROKUL07")
            Me.columnDIGEROKUL08 = MyBase.Columns("DIGEROKUL08")
            Me.columnDIGEROKUL09 = MyBase.Columns("DIGEROKUL09")
            Me.columnDIGEROKUL10 = MyBase.Columns("DIGEROKUL10")
            Me.columnDIGEROKUL11 = MyBase.Columns("DIGEROKUL11")
            Me.columnDIGEROKUL12 = MyBase.Columns("DIGEROKUL12")
            Me.columnDIGEROKUL13 = MyBase.Columns("DIGEROKUL13")
            Me.columnDIGEROKUL14 = MyBase.Columns("DIGEROKUL14")
            Me.columnDIGEROKUL15 = MyBase.Columns("DIGEROKUL15")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLNGSAYFA = New Global.System.Data.DataColumn("LNGSAYFA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLNGSAYFA)
            Me.columnDIGEROKUL01 = New Global.System.Data.DataColumn("DIGEROKUL01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGEROKUL01)
            Me.columnDIGEROKUL02 = New Global.System.Data.DataColumn("DIGEROKUL02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGEROKUL02)
            Me.columnDIGEROKUL03 = New Global.System.Data.DataColumn("DIGEROKUL03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGEROKUL03)
            Me.columnDIGEROKUL04 = New Global.System.Data.DataColumn("DIGEROKUL04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGEROKUL04)
            Me.columnDIGEROKUL05 = New Global.System.Data.DataColumn("DIGEROKUL05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGEROKUL05)
            Me.columnDIGEROKUL06 = New Global.System.Data.DataColumn("DIGEROKUL06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGEROKUL06)
            Me.columnDIGEROKUL07 = New Global.System.Data.DataColumn("DIGEROKUL07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGEROKUL07)
            Me.columnDIGEROKUL08 = New Global.System.Data.DataColumn("DIGEROKUL08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGEROKUL08)
            Me.columnDIGEROKUL09 = New Global.System.Data.DataColumn("DIGEROKUL09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGEROKUL09)
            Me.columnDIGEROKUL10 = New Global.System.Data.DataColumn("DIGEROKUL10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGEROKUL10)
            Me.columnDIGEROKUL11 = New Global.System.Data.DataColumn("DIGEROKUL11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGEROKUL11)
            Me.columnDIGEROKUL12 = New Global.System.Data.DataColumn("DIGEROKUL12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGEROKUL12)
            Me.columnDIGEROKUL13 = New Global.System.Data.DataColumn("DIGEROKUL13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGEROKUL13)
            Me.columnDIGEROKUL14 = New Global.System.Data.DataColumn("DIGEROKUL14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGEROKUL14)
            Me.columnDIGEROKUL15 = New Global.System.Data.DataColumn("DIGEROKUL15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIGEROKUL15)
            Me.columnDIGEROKUL01.MaxLength = 200
            Me.columnDIGEROKUL02.MaxLength = 200
            Me.columnDIGEROKUL03.MaxLength = 200
            Me.columnDIGEROKUL04.MaxLength = 200
            Me.columnDIGEROKUL05.MaxLength = 200
            Me.columnDIGEROKUL06.MaxLength = 200
            Me.columnDIGEROKUL07.MaxLength = 200
            Me.columnDIGEROKUL08.MaxLength = 200
            Me.columnDIGEROKUL09.MaxLength = 200
            Me.columnDIGEROKUL10.MaxLength = 200
            Me.columnDIGEROKUL11.MaxLength = 200
            Me.columnDIGEROKUL12.MaxLength = 200
            Me.columnDIGEROKUL13.MaxLength = 50
            Me.columnDIGEROKUL14.MaxLength = 200
            Me.columnDIGEROKUL15.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTBLONYUZDIGEROKULRow() As TBLONYUZDIGEROKULRow
            Return CType(Me.NewRow,TBLONYUZDIGEROKULRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TBLONYUZDIGEROKULRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TBLONYUZDIGEROKULRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TBLONYUZDIGEROKULRowChangedEvent) Is Nothing) Then
                RaiseEvent TBLONYUZDIGEROKULRowChanged(Me, New TBLONYUZDIGEROKULRowChangeEvent(CType(e.Row,TBLONYUZDIGEROKULRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TBLONYUZDIGEROKULRowChangingEvent) Is Nothing) Then
                RaiseEvent TBLONYUZDIGEROKULRowChanging(Me, New TBLONYUZDIGEROKULRowChangeEvent(CType(e.Row,TBLONYUZDIGEROKULRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TBLONYUZDIGEROKULRowDeletedEvent) Is Nothing) Then
                RaiseEvent TBLONYUZDIGEROKULRowDeleted(Me, New TBLONYUZDIGEROKULRowChangeEvent(CType(e.Row,TBLONYUZDIGEROKULRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TBLONYUZDIGEROKULRowDeletingEvent) Is Nothing) Then
                RaiseEvent TBLONYUZDIGEROKULRowDeleting(Me, New TBLONYUZDIGEROKULRowChangeEvent(CType(e.Row,TBLONYUZDIGEROKULRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
