Option Strict Off
Option Explicit On

Partial Public Class dsMSP
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_RESOURCESDataTable
        Inherits Global.System.Data.TypedTableBase(Of MSP_RESOURCESRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewMSP_RESOURCESRow() As MSP_RESOURCESRow
            Return CType(Me.NewRow,MSP_RESOURCESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MSP_RESOURCESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MSP_RESOURCESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MSP_RESOURCESRowChangedEvent) Is Nothing) Then
                RaiseEvent MSP_RESOURCESRowChanged(Me, New MSP_RESOURCESRowChangeEvent(CType(e.Row,MSP_RESOURCESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MSP_RESOURCESRowChangingEvent) Is Nothing) Then
                RaiseEvent MSP_RESOURCESRowChanging(Me, New MSP_RESOURCESRowChangeEvent(CType(e.Row,MSP_RESOURCESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MSP_RESOURCESRowDeletedEvent) Is Nothing) Then
                RaiseEvent MSP_RESOURCESRowDeleted(Me, New MSP_RESOURCESRowChangeEvent(CType(e.Row,MSP_RESOURCESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MSP_RESOURCESRowDeletingEvent) Is Nothing) Then
                RaiseEvent MSP_RESOURCESRowDeleting(Me, New MSP_RESOURCESRowChangeEvent(CType(e.Row,MSP_RESOURCESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveMSP_RESOURCESRow(ByVal row As MSP_RESOURCESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMSP = New dsMSP()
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
            attribute2.FixedValue = "MSP_RESOURCESDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MSP_TIMEPHASED_DATARow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_TIMEPHASED_DATA As MSP_TIMEPHASED_DATADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_TIMEPHASED_DATA = CType(Me.Table,MSP_TIMEPHASED_DATADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PROJ_ID() As Integer
            Get
                Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.PROJ_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.PROJ_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_UID() As Integer
            Get
                Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.TASK_UIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.TASK_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_UID() As Integer
            Get
                Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.RES_UIDColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.RES_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PERIOD_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.PERIOD_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'PERIOD_ID' в таблице 'MSP_TIMEPHASED_DATA' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.PERIOD_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TD_START() As Date
            Get
                Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.TD_STARTColumn),Date)
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.TD_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TD_FINISH() As Date
            Get
                Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.TD_FINISHColumn),Date)
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.TD_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_WORK' в таблице 'MSP_TIMEPHASED_DATA' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_ACT_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_ACT_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_ACT_WORK' в таблице 'MSP_TIMEPHASED_DATA' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_ACT_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_COST' в таблице 'MSP_TIMEPHASED_DATA' равно DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_ACT_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_ACT_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_ACT_COST' в таблице 'MSP_TIMEPHASED_DATA' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_ACT_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE_WORK' в таблице 'MSP_TIMEPHASED_DATA' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE1_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE1_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE1_WORK' в таблице 'MSP_TIMEPHASED_DATA' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE1_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE2_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE2_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE2_WORK' в таблице 'MSP_TIMEPHASED_DATA' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE2_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE3_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE3_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE3_WORK' в таблице 'MSP_TIMEPHASED_DATA' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE3_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE4_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE4_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE4_WORK' в таблице 'MSP_TIMEPHASED_DATA' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE4_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE5_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE5_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE5_WORK' в таблице 'MSP_TIMEPHASED_DATA' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE5_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE6_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE6_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE6_WORK' в таблице 'MSP_TIMEPHASED_DATA' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE6_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE7_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE7_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE7_WORK' в таблице 'MSP_TIMEPHASED_DATA' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE7_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE8_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE8_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE8_WORK' в таблице 'MSP_TIMEPHASED_DATA' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE8_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE9_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE9_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE9_WORK' в таблице 'MSP_TIMEPHASED_DATA' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE9_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE10_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE10_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE10_WORK' в таблице 'MSP_TIMEPHASED_DATA' рав"& _ 
                            "но DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE10_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE_COST' в таблице 'MSP_TIMEPHASED_DATA' равно "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE1_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE1_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE1_COST' в таблице 'MSP_TIMEPHASED_DATA' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE1_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE2_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE2_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE2_COST' в таблице 'MSP_TIMEPHASED_DATA' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE2_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE3_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE3_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE3_COST' в таблице 'MSP_TIMEPHASED_DATA' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE3_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ASSN_BASE4_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE4_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ASSN_BASE4_COST' в таблице 'MSP_TIMEPHASED_DATA' равно"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_TIMEPHASED_DATA.ASSN_BASE4_COSTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
