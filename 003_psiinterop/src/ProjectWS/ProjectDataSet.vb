' Typed ADO.NET tables nested in ProjectDataSet, giving typed access and typed events on top of
' ordinary DataTable storage. ProjectResourceDataTable takes over the four base row notifications.
' Each time it lets DataTable do its own work first, then re-raises the notification as a typed
' event that carries the same row cast to ProjectResourceRow. The same table publishes an XML
' schema by building a wildcard complex type and registering the dataset's schema in the caller's
' XmlSchemaSet, unless a byte-identical copy is already there. AssignmentDataTable provides three
' constructors (fresh creation, copying settings from another table, runtime deserialization), a
' DataColumn accessor per column, a row count and an integer indexer returning AssignmentRow.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml

Namespace ProjectWS
    
    Partial Public Class ProjectDataSet
        Inherits DataSet
        
        Partial Public Class ProjectResourceDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Reports ProjectResourceRow to the DataTable base as this table's row type, which the
            ''' base uses when it builds typed row arrays such as Select results; the CType casts in
            ''' the event overrides below likewise expect every row here to be a ProjectResourceRow
            ''' and would throw InvalidCastException otherwise.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(ProjectResourceRow)
            End Function
            
            ''' <summary>
            ''' Runs after a change is committed. The base call comes first, so DataTable's own
            ''' RowChanged listeners see the change before typed subscribers. The same row and
            ''' DataRowAction are then wrapped for the typed event. Example: after a row is added,
            ''' e.Action is Add, and typed handlers receive that row as ProjectResourceRow with
            ''' Action Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent ProjectResourceRowChanged(Me, New ProjectResourceRowChangeEvent(CType(e.Row,ProjectResourceRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a change is applied, with base listeners first and the typed event
            ''' second. An exception thrown by any handler propagates out of the operation that
            ''' caused the change, which is how a RowChanging listener can veto an edit in
            ''' DataTable, so typed handlers can reject changes the same way.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent ProjectResourceRowChanging(Me, New ProjectResourceRowChangeEvent(CType(e.Row,ProjectResourceRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Follows a deletion. The row is still handed to typed handlers, but its RowState is
            ''' normally Deleted by now. Reading its current values throws
            ''' DeletedRowInaccessibleException, while DataRowVersion.Original values stay readable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent ProjectResourceRowDeleted(Me, New ProjectResourceRowChangeEvent(CType(e.Row,ProjectResourceRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a row is deleted, while its current values can still be read, so typed
            ''' handlers can inspect the row here or throw to stop the deletion; base listeners
            ''' again run first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent ProjectResourceRowDeleting(Me, New ProjectResourceRowChangeEvent(CType(e.Row,ProjectResourceRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright, instead of marking it Deleted as
            ''' row.Delete does. The row ends up Detached, so no pending deletion is left for
            ''' GetChanges or a diffgram to report. A row that is not in this table's Rows makes
            ''' DataRowCollection.Remove throw ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveProjectResourceRow(ByVal row As ProjectResourceRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Shared schema-provider method of the form XmlSerializer calls through
            ''' XmlSchemaProviderAttribute. It returns a complex type whose content is only
            ''' wildcards, which leaves the real table structure to the dataset schema it places in
            ''' xs. It ensures that schema is present in xs without adding a second byte-identical
            ''' copy.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
                ' A fresh dataset instance is built on each call only to read its Namespace and
                ' its serializable schema, so every call pays the cost of constructing the whole
                ' dataset.
                Dim ds As ProjectDataSet = New ProjectDataSet
                ' The first wildcard allows any number of elements from the XML Schema namespace,
                ' meaning an inline schema. MinOccurs 0 with MaxOccurs Decimal.MaxValue is how
                ' XmlSchemaParticle expresses 0 to unbounded, and Lax processing validates such
                ' elements only where a declaration is available.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires exactly one element from the DataSet diffgram
                ' namespace, because MinOccurs is 1 and MaxOccurs keeps its default of 1; it
                ' follows the inline-schema elements in the sequence.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' Two fixed-value attributes record on the type which dataset namespace and which
                ' table type name the wildcard content belongs to; the fixed values mean instances
                ' can carry no other values for them.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "ProjectResourceDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The dataset schema is checked against xs before being added, because a second
                ' copy with the same target namespace and the same global declarations would
                ' produce duplicate-declaration errors when the set is compiled.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Contains matches by target namespace only, and a shared namespace does not prove
                ' the same content, which is why each candidate is compared byte for byte below.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    ' s1 receives the serialized dataset schema once; s2 is reused as scratch
                    ' space for each candidate schema in turn.
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        ' Only the schemas registered under the dataset's target namespace are
                        ' enumerated. Each is written to s2 and compared with s1.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes, so its Length
                            ' reflects only the current schema.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first is cheap: texts of different lengths cannot
                            ' match, so the byte scan is skipped for them.
                            If (s1.Length = s2.Length) Then
                                ' Both streams are rewound, because Write left each position at
                                ' its end.
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until s1 is exhausted or a byte pair
                                ' differs. Example: with both at 100 bytes and a difference at
                                ' index 40, ReadByte has already advanced past that byte, so the
                                ' loop stops with s1.Position at 41, not 100, and the candidate is
                                ' rejected.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every compared byte matched. The
                                ' existing schema counts as the same one, so xs is left unchanged
                                ' and the type is returned immediately, while the Finally block
                                ' still closes both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Closes both memory streams on every way out of the Try: an early return
                        ' on a match, the loop running out, or an exception from Write.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs holds no schema under the dataset's target namespace, or none of
                ' those schemas is byte-identical; the dataset schema is added so the set contains
                ' the declarations the table's content relies on.
                xs.Add(dsSchema)
                ' The same complex type is returned on both paths; the only difference between
                ' them is whether xs gained the dataset schema.
                Return type
            End Function
        End Class
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class AssignmentDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Creates a standalone Assignment table. TableName is set before initialization.
            ''' InitClass runs between BeginInit and EndInit, so DataTable holds back work it defers
            ''' during initialization, such as applying constraints and expressions, until EndInit
            ''' completes the batch.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "Assignment"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from another table but no columns or rows. The source
            ''' must belong to a DataSet, because its DataSet settings are read for comparison; a
            ''' source with no DataSet would make these reads throw NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' CaseSensitive, Locale and Namespace are copied only when the source overrides
                ' its dataset's value; otherwise this table keeps inheriting from whichever
                ' dataset it joins. Example: if the source's Namespace equals its dataset's, this
                ' table's Namespace stays unset and follows its own dataset instead.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by culture name through ToString, so two separate
                ' CultureInfo objects for the same culture count as equal and nothing is copied.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, with no comparison
                ' against the dataset.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization constructor used by runtime serialization of this Serializable
            ''' class. The base rebuilds the table from info first, and only then is InitVars
            ''' called, so whatever it reads sees the restored table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each Column property returns the DataColumn held in its field, with no lookup by
            ''' name. Callers can pass the column object to row indexers, IsNull or constraint setup
            ''' instead of repeating name strings. Whatever the field holds, including Nothing, is
            ''' returned as is.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJ_UIDColumn() As DataColumn
                Get
                    Return Me.columnPROJ_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TASK_UIDColumn() As DataColumn
                Get
                    Return Me.columnTASK_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_UIDColumn() As DataColumn
                Get
                    Return Me.columnASSN_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_UIDColumn() As DataColumn
                Get
                    Return Me.columnRES_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_PARENT_UIDColumn() As DataColumn
                Get
                    Return Me.columnASSN_PARENT_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_ACT_STARTColumn() As DataColumn
                Get
                    Return Me.columnASSN_ACT_START
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_ACT_FINISHColumn() As DataColumn
                Get
                    Return Me.columnASSN_ACT_FINISH
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_WORK_CONTOURColumn() As DataColumn
                Get
                    Return Me.columnASSN_WORK_CONTOUR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_DELAYColumn() As DataColumn
                Get
                    Return Me.columnASSN_DELAY
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_LEVELING_DELAYColumn() As DataColumn
                Get
                    Return Me.columnASSN_LEVELING_DELAY
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_COST_RATE_TABLEColumn() As DataColumn
                Get
                    Return Me.columnASSN_COST_RATE_TABLE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_UNITSColumn() As DataColumn
                Get
                    Return Me.columnASSN_UNITS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_WORKColumn() As DataColumn
                Get
                    Return Me.columnASSN_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_ACT_WORKColumn() As DataColumn
                Get
                    Return Me.columnASSN_ACT_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_REG_WORKColumn() As DataColumn
                Get
                    Return Me.columnASSN_REG_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_OVT_WORKColumn() As DataColumn
                Get
                    Return Me.columnASSN_OVT_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_REM_WORKColumn() As DataColumn
                Get
                    Return Me.columnASSN_REM_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_ACT_OVT_WORKColumn() As DataColumn
                Get
                    Return Me.columnASSN_ACT_OVT_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_REM_OVT_WORKColumn() As DataColumn
                Get
                    Return Me.columnASSN_REM_OVT_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_START_DATEColumn() As DataColumn
                Get
                    Return Me.columnASSN_START_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_FINISH_DATEColumn() As DataColumn
                Get
                    Return Me.columnASSN_FINISH_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property AB_WORKColumn() As DataColumn
                Get
                    Return Me.columnAB_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property AB_STARTColumn() As DataColumn
                Get
                    Return Me.columnAB_START
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property AB_FINISHColumn() As DataColumn
                Get
                    Return Me.columnAB_FINISH
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property AB_COST_PER_USEColumn() As DataColumn
                Get
                    Return Me.columnAB_COST_PER_USE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property AB_COSTColumn() As DataColumn
                Get
                    Return Me.columnAB_COST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_RESUME_DATEColumn() As DataColumn
                Get
                    Return Me.columnASSN_RESUME_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_STOP_DATEColumn() As DataColumn
                Get
                    Return Me.columnASSN_STOP_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_ENTSUMPROJIDColumn() As DataColumn
                Get
                    Return Me.columnASSN_ENTSUMPROJID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_COSTColumn() As DataColumn
                Get
                    Return Me.columnASSN_COST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_ACT_COSTColumn() As DataColumn
                Get
                    Return Me.columnASSN_ACT_COST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_ACT_OVT_COSTColumn() As DataColumn
                Get
                    Return Me.columnASSN_ACT_OVT_COST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_REM_COSTColumn() As DataColumn
                Get
                    Return Me.columnASSN_REM_COST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_REM_OVT_COSTColumn() As DataColumn
                Get
                    Return Me.columnASSN_REM_OVT_COST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_OVT_COSTColumn() As DataColumn
                Get
                    Return Me.columnASSN_OVT_COST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property TASK_NAMEColumn() As DataColumn
                Get
                    Return Me.columnTASK_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_NAMEColumn() As DataColumn
                Get
                    Return Me.columnRES_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_PCT_WORK_COMPLETEColumn() As DataColumn
                Get
                    Return Me.columnASSN_PCT_WORK_COMPLETE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_ACWPColumn() As DataColumn
                Get
                    Return Me.columnASSN_ACWP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_BCWPColumn() As DataColumn
                Get
                    Return Me.columnASSN_BCWP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_BCWSColumn() As DataColumn
                Get
                    Return Me.columnASSN_BCWS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_BOOKING_TYPEColumn() As DataColumn
                Get
                    Return Me.columnASSN_BOOKING_TYPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_DEMAND_REQColumn() As DataColumn
                Get
                    Return Me.columnASSN_DEMAND_REQ
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_MATERIAL_RATE_FMTColumn() As DataColumn
                Get
                    Return Me.columnASSN_MATERIAL_RATE_FMT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_DELAY_FMTColumn() As DataColumn
                Get
                    Return Me.columnASSN_DELAY_FMT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_START_VARColumn() As DataColumn
                Get
                    Return Me.columnASSN_START_VAR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_FINISH_VARColumn() As DataColumn
                Get
                    Return Me.columnASSN_FINISH_VAR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_HAS_LINKED_FIELDSColumn() As DataColumn
                Get
                    Return Me.columnASSN_HAS_LINKED_FIELDS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property WASSN_LOCKDOWN_BY_MANAGERColumn() As DataColumn
                Get
                    Return Me.columnWASSN_LOCKDOWN_BY_MANAGER
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_IS_CONFIRMEDColumn() As DataColumn
                Get
                    Return Me.columnASSN_IS_CONFIRMED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_IS_PUBLISHEDColumn() As DataColumn
                Get
                    Return Me.columnASSN_IS_PUBLISHED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_IS_OVERALLOCATEDColumn() As DataColumn
                Get
                    Return Me.columnASSN_IS_OVERALLOCATED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_RES_TYPEColumn() As DataColumn
                Get
                    Return Me.columnASSN_RES_TYPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_RESPONSE_PENDINGColumn() As DataColumn
                Get
                    Return Me.columnASSN_RESPONSE_PENDING
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_UPDATE_NEEDEDColumn() As DataColumn
                Get
                    Return Me.columnASSN_UPDATE_NEEDED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_UID_OWNERColumn() As DataColumn
                Get
                    Return Me.columnRES_UID_OWNER
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_BUDGET_COSTColumn() As DataColumn
                Get
                    Return Me.columnASSN_BUDGET_COST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_BUDGET_WORKColumn() As DataColumn
                Get
                    Return Me.columnASSN_BUDGET_WORK
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJ_NAMEColumn() As DataColumn
                Get
                    Return Me.columnPROJ_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJ_OPT_CURRENCY_DIGITSColumn() As DataColumn
                Get
                    Return Me.columnPROJ_OPT_CURRENCY_DIGITS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJ_OPT_CURRENCY_POSITIONColumn() As DataColumn
                Get
                    Return Me.columnPROJ_OPT_CURRENCY_POSITION
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property PROJ_OPT_CURRENCY_SYMBOLColumn() As DataColumn
                Get
                    Return Me.columnPROJ_OPT_CURRENCY_SYMBOL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_COST_VARColumn() As DataColumn
                Get
                    Return Me.columnASSN_COST_VAR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_CVColumn() As DataColumn
                Get
                    Return Me.columnASSN_CV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_HYPERLINK_FRIENDLY_NAMEColumn() As DataColumn
                Get
                    Return Me.columnASSN_HYPERLINK_FRIENDLY_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_HYPERLINK_ADDRESSColumn() As DataColumn
                Get
                    Return Me.columnASSN_HYPERLINK_ADDRESS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property AssignmentHyperlinkHrefColumn() As DataColumn
                Get
                    Return Me.columnAssignmentHyperlinkHref
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_NOTESColumn() As DataColumn
                Get
                    Return Me.columnASSN_NOTES
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_SVColumn() As DataColumn
                Get
                    Return Me.columnASSN_SV
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_VACColumn() As DataColumn
                Get
                    Return Me.columnASSN_VAC
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ASSN_WORK_VARColumn() As DataColumn
                Get
                    Return Me.columnASSN_WORK_VAR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_MATERIAL_LABELColumn() As DataColumn
                Get
                    Return Me.columnRES_MATERIAL_LABEL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_BOOKING_TYPEColumn() As DataColumn
                Get
                    Return Me.columnRES_BOOKING_TYPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_TYPEColumn() As DataColumn
                Get
                    Return Me.columnRES_TYPE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property RES_GROUPColumn() As DataColumn
                Get
                    Return Me.columnRES_GROUP
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property ResourceIsGenericColumn() As DataColumn
                Get
                    Return Me.columnResourceIsGeneric
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property MOD_DATEColumn() As DataColumn
                Get
                    Return Me.columnMOD_DATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property CREATED_DATEColumn() As DataColumn
                Get
                    Return Me.columnCREATED_DATE
                End Get
            End Property
            
            ''' <summary>
            ''' Returns Rows.Count, which includes rows whose RowState is Deleted, because they stay
            ''' in the collection until changes are accepted. Browsable(false) hides the property
            ''' from property grids and designers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' Typed indexer over Rows by position. Deleted rows still occupy their indexes, and an
            ''' index outside 0 to Count-1 makes Rows throw IndexOutOfRangeException. Example: with
            ''' 3 rows, Item(2) returns the last one as AssignmentRow and Item(3) throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As AssignmentRow
                Get
                    Return CType(Me.Rows(index),AssignmentRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed row-changing event for this table; handlers must match the
            ''' AssignmentRowChangeEventHandler delegate.
            ''' </summary>
            Public Event AssignmentRowChanging As AssignmentRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
