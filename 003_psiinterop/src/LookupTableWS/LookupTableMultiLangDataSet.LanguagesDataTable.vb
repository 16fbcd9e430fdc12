' Defines two typed tables and one typed row nested in a DataSet: per-language lookup values,
' per-language lookup-table entries, and lookup-table rows. Each table builds its columns in
' InitClass, with a composite primary key, and caches the column objects in fields.
' NewRowFromBuilder makes the base NewRow return the typed row class, and the OnRow* overrides
' re-raise the base notifications as typed events. GetTypedTableSchema describes each table for
' XML serialization and adds the DataSet's schema to the caller's schema set unless a
' byte-identical copy is already there. LookupTablesRow reads and writes its values through the
' column objects exposed by the table that built it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace LookupTableWS
    
    Partial Public Class LookupTableMultiLangDataSet
        Inherits System.Data.DataSet
        
        Partial Public Class LookupTableValuesDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Creates the values table's thirteen columns and adds them in a fixed order; that
            ''' order sets each column's index in ItemArray, so inserting or moving a column shifts
            ''' every positional read or write.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnLT_STRUCT_UID = New System.Data.DataColumn("LT_STRUCT_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_STRUCT_UID)
                Me.columnLCID = New System.Data.DataColumn("LCID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCID)
                Me.columnLT_UID = New System.Data.DataColumn("LT_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_UID)
                Me.columnLT_VALUE_DUR = New System.Data.DataColumn("LT_VALUE_DUR", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_DUR)
                Me.columnLT_VALUE_NUM = New System.Data.DataColumn("LT_VALUE_NUM", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_NUM)
                Me.columnLT_VALUE_DUR_FMT = New System.Data.DataColumn("LT_VALUE_DUR_FMT", GetType(Byte), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_DUR_FMT)
                Me.columnLT_VALUE_DATE = New System.Data.DataColumn("LT_VALUE_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_DATE)
                Me.columnLT_VALUE_TEXT = New System.Data.DataColumn("LT_VALUE_TEXT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_TEXT)
                Me.columnLT_VALUE_PHONETIC = New System.Data.DataColumn("LT_VALUE_PHONETIC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_PHONETIC)
                Me.columnLT_VALUE_FULL = New System.Data.DataColumn("LT_VALUE_FULL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_FULL)
                Me.columnLT_VALUE_DESC = New System.Data.DataColumn("LT_VALUE_DESC", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_DESC)
                Me.columnLT_VALUE_SORT_INDEX = New System.Data.DataColumn("LT_VALUE_SORT_INDEX", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_SORT_INDEX)
                Me.columnLT_VALUE_LOCALIZED_COOKIE = New System.Data.DataColumn("LT_VALUE_LOCALIZED_COOKIE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_VALUE_LOCALIZED_COOKIE)
                ' Passing true makes this constraint the table's PrimaryKey on the pair
                ' (LT_STRUCT_UID, LCID): one structure id may appear under LCID 1033 and again
                ' under 1036, but adding a second row with the same id and 1033 throws
                ' ConstraintException.
                Me.Constraints.Add(New System.Data.UniqueConstraint("LookupTableMultiLangDataSetKey5", New System.Data.DataColumn() {Me.columnLT_STRUCT_UID, Me.columnLCID}, true))
                ' Both key columns reject DBNull, so a row that leaves either one unset fails when
                ' it is added or committed.
                Me.columnLT_STRUCT_UID.AllowDBNull = false
                Me.columnLCID.AllowDBNull = false
                ' Marking LT_VALUE_FULL ReadOnly makes ordinary assignment to it through the row
                ' indexer raise ReadOnlyException.
                Me.columnLT_VALUE_FULL.ReadOnly = true
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewLookupTableValuesRow() As LookupTableValuesRow
                ' The cast holds because the base NewRow builds rows through NewRowFromBuilder
                ' below; the returned row stays detached until it is added to Rows.
                Return CType(Me.NewRow,LookupTableValuesRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Every row the base class creates, including rows made while loading data, comes
                ' through here, which is why typed casts of rows from this table succeed.
                Return New LookupTableValuesRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(LookupTableValuesRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handlers run first, then the typed event; the null test on the event's
                ' backing field skips building the event arguments when nobody is subscribed.
                MyBase.OnRowChanged(e)
                If (Not (Me.LookupTableValuesRowChangedEvent) Is Nothing) Then
                    RaiseEvent LookupTableValuesRowChanged(Me, New LookupTableValuesRowChangeEvent(CType(e.Row,LookupTableValuesRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed, so an exception thrown by a handler
                ' propagates out of the edit and the change is not applied.
                MyBase.OnRowChanging(e)
                If (Not (Me.LookupTableValuesRowChangingEvent) Is Nothing) Then
                    RaiseEvent LookupTableValuesRowChanging(Me, New LookupTableValuesRowChangeEvent(CType(e.Row,LookupTableValuesRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised after the row has been marked deleted, so handlers receive a row in the
                ' Deleted state.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LookupTableValuesRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LookupTableValuesRowDeleted(Me, New LookupTableValuesRowChangeEvent(CType(e.Row,LookupTableValuesRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised before deletion takes effect; a handler that throws stops the delete.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LookupTableValuesRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LookupTableValuesRowDeleting(Me, New LookupTableValuesRowChangeEvent(CType(e.Row,LookupTableValuesRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveLookupTableValuesRow(ByVal row As LookupTableValuesRow)
                ' Rows.Remove detaches the row outright instead of marking it Deleted, so no
                ' pending delete stays in the change set for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' XML schema hook for this table: returns a complex type holding an optional,
            ''' unbounded run of inline XML Schema elements followed by one required diffgram
            ''' element, plus fixed namespace and tableTypeName attributes, and registers the
            ''' DataSet schema in xs at most once.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As LookupTableMultiLangDataSet = New LookupTableMultiLangDataSet()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Elements from the XML Schema namespace are optional and may repeat, with lax
                ' validation, so an inline schema can precede the data.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' Exactly one element from the DataSet diffgram namespace is required after any
                ' inline schema; it carries the row data.
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace is read from a freshly built DataSet, so it always matches
                ' the namespace its schema declares.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "LookupTableValuesDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Serializes the full DataSet schema; this is what gets compared against, or added
                ' to, the caller's set.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already holds schemas for this target namespace is a byte-by-byte
                ' comparison needed to decide whether adding would duplicate one.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each candidate keeps bytes from an earlier,
                            ' longer schema from remaining in the stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different serialized length cannot match, so only
                            ' equal-length candidates are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step and stops at the end of s1 or at the
                                ' first pair of bytes that differ.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1's position has reached its end, the candidate counts as
                                ' matching, so the type is returned without adding a second copy
                                ' of the schema.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams whether the method returns on a
                        ' match, finishes the loop, or throws.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent or no stored schema matched, so the DataSet
                ' schema is added before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class LookupTableLanguagesDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Cached reference to the LT_UID column, assigned by InitClass or re-read by InitVars;
            ''' the accessors and the lookup methods use these fields instead of looking columns up
            ''' by name.
            ''' </summary>
            Private columnLT_UID As System.Data.DataColumn
            
            Private columnLCID As System.Data.DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub New()
                ' Fixes the table name, then builds the columns and key between BeginInit and
                ' EndInit, so the constraint is set up as one initialization step.
                MyBase.New
                Me.TableName = "LookupTableLanguages"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                ' The base constructor restores columns from the serialized data, and InitVars
                ' then binds the cached column fields to them by name.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LT_UIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLT_UID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public ReadOnly Property LCIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnLCID
                End Get
            End Property
            
            ''' <summary>
            ''' Browsable(false) hides Count from designer property grids; the value is simply the
            ''' number of rows in Rows, including rows marked Deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As LookupTableLanguagesRow
                Get
                    ' An index outside 0 to Count - 1 raises the exception thrown by the Rows
                    ' collection.
                    Return CType(Me.Rows(index),LookupTableLanguagesRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised by the OnRow* overrides below with
            ''' the row already cast to LookupTableLanguagesRow.
            ''' </summary>
            Public Event LookupTableLanguagesRowChanging As LookupTableLanguagesRowChangeEventHandler
            
            Public Event LookupTableLanguagesRowChanged As LookupTableLanguagesRowChangeEventHandler
            
            Public Event LookupTableLanguagesRowDeleting As LookupTableLanguagesRowChangeEventHandler
            
            Public Event LookupTableLanguagesRowDeleted As LookupTableLanguagesRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Sub AddLookupTableLanguagesRow(ByVal row As LookupTableLanguagesRow)
                ' Rows.Add throws if the row already belongs to a table or if its (LT_UID, LCID)
                ' pair duplicates an existing key.
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds the values in column order {LT_UID, LCID}, taking LT_UID from column 0 of the
            ''' parent row. With no parent, slot 0 stays Nothing, which ItemArray treats as the
            ''' column default; because LT_UID rejects DBNull, a call such as (Nothing, 1033) fails
            ''' when the row is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overloads Function AddLookupTableLanguagesRow(ByVal parentLookupTablesRowByLookupTablesLookupTableLanguages As LookupTablesRow, ByVal LCID As Integer) As LookupTableLanguagesRow
                Dim rowLookupTableLanguagesRow As LookupTableLanguagesRow = CType(Me.NewRow,LookupTableLanguagesRow)
                Dim columnValuesArray() As Object = New Object() {Nothing, LCID}
                If (Not (parentLookupTablesRowByLookupTablesLookupTableLanguages) Is Nothing) Then
                    columnValuesArray(0) = parentLookupTablesRowByLookupTablesLookupTableLanguages(0)
                End If
                rowLookupTableLanguagesRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowLookupTableLanguagesRow)
                Return rowLookupTableLanguagesRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function FindByLT_UIDLCID(ByVal LT_UID As System.Guid, ByVal LCID As Integer) As LookupTableLanguagesRow
                ' Uses the primary key set in InitClass, so the values must be given in key order,
                ' LT_UID then LCID; returns Nothing when no row has that pair.
                Return CType(Me.Rows.Find(New Object() {LT_UID, LCID}),LookupTableLanguagesRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Yields the underlying DataRow objects, so a For Each over this table must cast
                ' each item to LookupTableLanguagesRow.
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Overrides Function Clone() As System.Data.DataTable
                ' The base Clone copies the structure into an instance from CreateInstance;
                ' InitVars then binds the cached column fields to the columns the clone actually
                ' holds.
                Dim cln As LookupTableLanguagesDataTable = CType(MyBase.Clone,LookupTableLanguagesDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                ' Lets the base Clone and Copy produce this typed class instead of a plain
                ' DataTable.
                Return New LookupTableLanguagesDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub InitVars()
                ' Looks columns up by name, so a field becomes Nothing when no column of that name
                ' exists.
                Me.columnLT_UID = MyBase.Columns("LT_UID")
                Me.columnLCID = MyBase.Columns("LCID")
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Private Sub InitClass()
                Me.columnLT_UID = New System.Data.DataColumn("LT_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLT_UID)
                Me.columnLCID = New System.Data.DataColumn("LCID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLCID)
                Me.Constraints.Add(New System.Data.UniqueConstraint("LookupTableMultiLangDataSetKey6", New System.Data.DataColumn() {Me.columnLT_UID, Me.columnLCID}, true))
                Me.columnLT_UID.AllowDBNull = false
                Me.columnLCID.AllowDBNull = false
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Function NewLookupTableLanguagesRow() As LookupTableLanguagesRow
                ' The cast is valid because rows come from NewRowFromBuilder; the new row is
                ' detached until it is added.
                Return CType(Me.NewRow,LookupTableLanguagesRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                ' Every row this table creates, including rows made while loading, is built here
                ' as the typed class.
                Return New LookupTableLanguagesRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Tells the base DataTable which row class to use for typed row arrays.
                Return GetType(LookupTableLanguagesRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                ' The base handlers run before the typed event, and event arguments are built only
                ' when the typed event has subscribers.
                MyBase.OnRowChanged(e)
                If (Not (Me.LookupTableLanguagesRowChangedEvent) Is Nothing) Then
                    RaiseEvent LookupTableLanguagesRowChanged(Me, New LookupTableLanguagesRowChangeEvent(CType(e.Row,LookupTableLanguagesRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised before the change is committed, so a handler that throws prevents the
                ' change.
                MyBase.OnRowChanging(e)
                If (Not (Me.LookupTableLanguagesRowChangingEvent) Is Nothing) Then
                    RaiseEvent LookupTableLanguagesRowChanging(Me, New LookupTableLanguagesRowChangeEvent(CType(e.Row,LookupTableLanguagesRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Handlers receive the row after it has been marked Deleted.
                MyBase.OnRowDeleted(e)
                If (Not (Me.LookupTableLanguagesRowDeletedEvent) Is Nothing) Then
                    RaiseEvent LookupTableLanguagesRowDeleted(Me, New LookupTableLanguagesRowChangeEvent(CType(e.Row,LookupTableLanguagesRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                ' Raised before the delete takes effect; an exception from a handler stops it.
                MyBase.OnRowDeleting(e)
                If (Not (Me.LookupTableLanguagesRowDeletingEvent) Is Nothing) Then
                    RaiseEvent LookupTableLanguagesRowDeleting(Me, New LookupTableLanguagesRowChangeEvent(CType(e.Row,LookupTableLanguagesRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Sub RemoveLookupTableLanguagesRow(ByVal row As LookupTableLanguagesRow)
                ' Removes the row outright rather than marking it Deleted, so the removal is not
                ' kept as a pending change.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema logic as the values table: optional inline XML Schema elements, one
            ''' required diffgram element, fixed attributes, and the DataSet schema added to xs only
            ''' when no byte-identical copy is present.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As LookupTableMultiLangDataSet = New LookupTableMultiLangDataSet()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' The only difference from the values table's schema hook: this fixed attribute
                ' names this table's class.
                attribute2.FixedValue = "LookupTableLanguagesDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Byte comparison runs only when xs already has schemas under the DataSet's target
                ' namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Candidates of unequal length are skipped without a byte comparison.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until s1 ends or two bytes differ;
                                ' reaching the end of s1 counts as a match below.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both streams are closed on every exit path, including an early return on
                        ' a match.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No matching schema was found, so the DataSet schema is added to the caller's
                ' set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Partial Public Class LookupTablesRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' Typed owner table, cached once at construction so every property can reach its
            ''' column objects without casting Me.Table again.
            ''' </summary>
            Private tableLookupTables As LookupTablesDataTable
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
                MyBase.New(rb)
                ' The cast requires that the row was built by LookupTablesDataTable; a builder
                ' from any other table makes it fail.
                Me.tableLookupTables = CType(Me.Table,LookupTablesDataTable)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_UID() As System.Guid
                Get
                    ' DBNull in this column makes the Guid conversion throw InvalidCastException,
                    ' which this getter does not wrap.
                    Return CType(Me(Me.tableLookupTables.LT_UIDColumn),System.Guid)
                End Get
                Set
                    Me(Me.tableLookupTables.LT_UIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_NAME() As String
                Get
                    ' A DBNull value cannot be converted to String here, so reading an unset name
                    ' throws InvalidCastException rather than returning Nothing.
                    Return CType(Me(Me.tableLookupTables.LT_NAMEColumn),String)
                End Get
                Set
                    Me(Me.tableLookupTables.LT_NAMEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_SORT_ORDER_ENUM() As Byte
                Get
                    Try 
                        ' The InvalidCastException raised by a DBNull value is rethrown as
                        ' StrongTypingException, naming the column and keeping the original as
                        ' inner exception.
                        Return CType(Me(Me.tableLookupTables.LT_SORT_ORDER_ENUMColumn),Byte)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'LT_SORT_ORDER_ENUM' in table 'LookupTables' is DBNull.",  _
                                e)
                    End Try
                End Get
                Set
                    ' Assigning stores the Byte in the column; the setter offers no way to write
                    ' DBNull.
                    Me(Me.tableLookupTables.LT_SORT_ORDER_ENUMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_PRIMARY_LCID() As Integer
                Get
                    ' Unlike the two wrapped getters, a DBNull here surfaces as a plain
                    ' InvalidCastException.
                    Return CType(Me(Me.tableLookupTables.LT_PRIMARY_LCIDColumn),Integer)
                End Get
                Set
                    Me(Me.tableLookupTables.LT_PRIMARY_LCIDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
            Public Property LT_FILL_ALL_LEVELS() As Boolean
                Get
                    Try 
                        ' DBNull is reported as StrongTypingException naming LT_FILL_ALL_LEVELS,
                        ' with the cast failure kept as inner exception.
                        Return CType(Me(Me.tableLookupTables.LT_FILL_ALL_LEVELSColumn),Boolean)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'LT_FILL_ALL_LEVELS' in table 'LookupTables' is DBNull.",  _
                                e)
                    End Try
                End Get
                Set
                    Me(Me.tableLookupTables.LT_FILL_ALL_LEVELSColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
