Option Strict Off
Option Explicit On

Partial Public Class RL
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class ASSIGNMENTS_RM_ByTaskGuidDataTable
        Inherits Global.System.Data.TypedTableBase(Of ASSIGNMENTS_RM_ByTaskGuidRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ASSIGNMENTS_RM_ByTaskGuidRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ASSIGNMENTS_RM_ByTaskGuidRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ASSIGNMENTS_RM_ByTaskGuidRowChangedEvent) Is Nothing) Then
                RaiseEvent ASSIGNMENTS_RM_ByTaskGuidRowChanged(Me, New ASSIGNMENTS_RM_ByTaskGuidRowChangeEvent(CType(e.Row,ASSIGNMENTS_RM_ByTaskGuidRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ASSIGNMENTS_RM_ByTaskGuidRowChangingEvent) Is Nothing) Then
                RaiseEvent ASSIGNMENTS_RM_ByTaskGuidRowChanging(Me, New ASSIGNMENTS_RM_ByTaskGuidRowChangeEvent(CType(e.Row,ASSIGNMENTS_RM_ByTaskGuidRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ASSIGNMENTS_RM_ByTaskGuidRowDeletedEvent) Is Nothing) Then
                RaiseEvent ASSIGNMENTS_RM_ByTaskGuidRowDeleted(Me, New ASSIGNMENTS_RM_ByTaskGuidRowChangeEvent(CType(e.Row,ASSIGNMENTS_RM_ByTaskGuidRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ASSIGNMENTS_RM_ByTaskGuidRowDeletingEvent) Is Nothing) Then
                RaiseEvent ASSIGNMENTS_RM_ByTaskGuidRowDeleting(Me, New ASSIGNMENTS_RM_ByTaskGuidRowChangeEvent(CType(e.Row,ASSIGNMENTS_RM_ByTaskGuidRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveASSIGNMENTS_RM_ByTaskGuidRow(ByVal row As ASSIGNMENTS_RM_ByTaskGuidRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As RL = New RL()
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
            attribute2.FixedValue = "ASSIGNMENTS_RM_ByTaskGuidDataTable"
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
    Partial Public Class TASKS_RMRow
        Inherits Global.System.Data.DataRow
        
        Private tableTASKS_RM As TASKS_RMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTASKS_RM = CType(Me.Table,TASKS_RMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PROJ_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.PROJ_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'PROJ_ID' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.PROJ_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_UID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_UIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_UID' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_ID' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_PARENT_UID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_PARENT_UIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_PARENT_UID' в таблице 'TASKS_RM' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_PARENT_UIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_GUID() As String
            Get
                Return CType(Me(Me.tableTASKS_RM.TASK_GUIDColumn),String)
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_START_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_START_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_START_DATE' в таблице 'TASKS_RM' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_START_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_FINISH_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_FINISH_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_FINISH_DATE' в таблице 'TASKS_RM' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_FINISH_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_WBS() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_WBSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_WBS' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_WBSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_NAME' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_RES_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_RES_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_RES_NAME' в таблице 'TASKS_RM' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_RES_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_OUTLINE_LEVEL() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_OUTLINE_LEVELColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_OUTLINE_LEVEL' в таблице 'TASKS_RM' равно DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_OUTLINE_LEVELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_OUTLINE_NUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_OUTLINE_NUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_OUTLINE_NUM' в таблице 'TASKS_RM' равно DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_OUTLINE_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_PCT_COMP() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_PCT_COMPColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_PCT_COMP' в таблице 'TASKS_RM' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_PCT_COMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_PCT_WORK_COMP() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_PCT_WORK_COMPColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_PCT_WORK_COMP' в таблице 'TASKS_RM' равно D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_PCT_WORK_COMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_PHY_PCT_COMP() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_PHY_PCT_COMPColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_PHY_PCT_COMP' в таблице 'TASKS_RM' равно DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_PHY_PCT_COMPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_ACT_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_ACT_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_ACT_START' в таблице 'TASKS_RM' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_ACT_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_ACT_FINISH() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_ACT_FINISHColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_ACT_FINISH' в таблице 'TASKS_RM' равно DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_ACT_FINISHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_WORK' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_ACT_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_ACT_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_ACT_WORK' в таблице 'TASKS_RM' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_ACT_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_REM_WORK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_REM_WORKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_REM_WORK' в таблице 'TASKS_RM' равно DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_REM_WORKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_DUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_DURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_DUR' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_DURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_ACT_DUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_ACT_DURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_ACT_DUR' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_ACT_DURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_REM_DUR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_REM_DURColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_REM_DUR' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_REM_DURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_FIXED_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_FIXED_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_FIXED_COST' в таблице 'TASKS_RM' равно DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_FIXED_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_COST' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TASK_COST1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTASKS_RM.TASK_COST1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TASK_COST1' в таблице 'TASKS_RM' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTASKS_RM.TASK_COST1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
