Option Strict Off
Option Explicit On

Namespace ResourceWS
Partial Public Class ResourceDataSet

	Inherits Global.System.Data.DataSet

	Partial Public Class ResourceRatesDataTable
		
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		''' <summary>
		''' Builds the XML schema type that XmlSerializer uses for this table, because the class is
		''' marked with an XmlSchemaProvider attribute. The content is described as a sequence: any
		''' number of XML Schema elements, then one diffgram element. Two fixed attributes name the
		''' data set namespace and the table class. The full data set schema is added to xs unless a
		''' byte-identical copy is already there.
		''' </summary>
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
			Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
			Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
			Dim ds As ResourceDataSet = New ResourceDataSet()
			Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
			any1.Namespace = "http://www.w3.org/2001/XMLSchema"
			' MinOccurs 0 and MaxOccurs Decimal.MaxValue make the inline-schema part optional and
			' unbounded.
			any1.MinOccurs = New Decimal(0)
			any1.MaxOccurs = Decimal.MaxValue
			any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
			sequence.Items.Add(any1)
			Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
			any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
			' Exactly one diffgram element is required, because MaxOccurs keeps its default of 1.
			any2.MinOccurs = New Decimal(1)
			any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
			sequence.Items.Add(any2)
			Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
			attribute1.Name = "namespace"
			attribute1.FixedValue = ds.Namespace
			type.Attributes.Add(attribute1)
			Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
			attribute2.Name = "tableTypeName"
			attribute2.FixedValue = "ResourceRatesDataTable"
			type.Attributes.Add(attribute2)
			type.Particle = sequence
			' Each call gets the schema from a new ResourceDataSet, so the comparison below works
			' on a fresh serialization rather than on a shared object.
			Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
			' A schema is only compared when xs already holds one with the same target namespace;
			' otherwise it is added directly below.
			If xs.Contains(dsSchema.TargetNamespace) Then
				Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
				Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
				Try 
					Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
					' The candidate is serialized once into s1, and every schema already in xs is
					' serialized into s2 for a byte comparison.
					dsSchema.Write(s1)
					Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
					Do While schemas.MoveNext
						schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
						' Truncating s2 lets one stream be reused for each candidate, so bytes
						' from an earlier, longer schema cannot linger.
						s2.SetLength(0)
						schema.Write(s2)
						' Different lengths cannot match, so the byte scan runs only when the
						' lengths are equal.
						If (s1.Length = s2.Length) Then
							s1.Position = 0
							s2.Position = 0
							
							' Reads both streams in step and stops at the first differing byte.
							' For two 500-byte streams that differ at byte 10, s1.Position stops
							' at 10, not at 500.
							Do While ((s1.Position <> s1.Length)  _
										AndAlso (s1.ReadByte = s2.ReadByte))
								
								
							Loop
							' Reaching the end of s1 means every byte matched, so the schema is
							' already present and is not added twice.
							If (s1.Position = s1.Length) Then
								Return type
							End If
						End If
						
					Loop
				Finally
					' Both streams are closed whether the comparison returns early, completes or
					' throws.
					If (Not (s1) Is Nothing) Then
						s1.Close
					End If
					If (Not (s2) Is Nothing) Then
						s2.Close
					End If
				End Try
			End If
			' This runs when the namespace is new or when no existing schema matched byte for
			' byte.
			xs.Add(dsSchema)
			Return type
		End Function
	End Class
	
	'''<summary>
	'''Represents the strongly named DataTable class.
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
	 Global.System.Serializable(),  _
	 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
	Public Class ResourceAvailabilitiesDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		''' <summary>
		''' Cached references to the four columns, filled by InitClass for a new table or by
		''' InitVars for a cloned or deserialized one; the Column properties below return them.
		''' </summary>
		Private columnRES_UID As Global.System.Data.DataColumn
		
		Private columnRES_AVAIL_FROM As Global.System.Data.DataColumn
		
		Private columnRES_AVAIL_TO As Global.System.Data.DataColumn
		
		Private columnRES_AVAIL_UNITS As Global.System.Data.DataColumn
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub New()
			' The table name is set before the columns are built. InitClass runs between BeginInit
			' and EndInit so that initialization finishes as a unit.
			MyBase.New
			Me.TableName = "ResourceAvailabilities"
			Me.BeginInit
			Me.InitClass
			Me.EndInit
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
			' The base constructor restores the columns from the serialized data. InitClass is not
			' run here, so InitVars must bind the typed fields to those restored columns by name.
			MyBase.New(info, context)
			Me.InitVars
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property RES_UIDColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnRES_UID
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property RES_AVAIL_FROMColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnRES_AVAIL_FROM
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property RES_AVAIL_TOColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnRES_AVAIL_TO
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public ReadOnly Property RES_AVAIL_UNITSColumn() As Global.System.Data.DataColumn
			Get
				Return Me.columnRES_AVAIL_UNITS
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Browsable(false)>  _
		Public ReadOnly Property Count() As Integer
			Get
				' Rows.Count includes rows that are marked deleted but not yet accepted.
				Return Me.Rows.Count
			End Get
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Default ReadOnly Property Item(ByVal index As Integer) As ResourceAvailabilitiesRow
			Get
				' Index checking is done by Rows. The cast succeeds because NewRowFromBuilder
				' makes every row of this table a ResourceAvailabilitiesRow.
				Return CType(Me.Rows(index),ResourceAvailabilitiesRow)
			End Get
		End Property
		
		''' <summary>
		''' Typed versions of the four DataTable row events. The On* overrides below raise them with
		''' the row already cast.
		''' </summary>
		Public Event ResourceAvailabilitiesRowChanging As ResourceAvailabilitiesRowChangeEventHandler
		
		Public Event ResourceAvailabilitiesRowChanged As ResourceAvailabilitiesRowChangeEventHandler
		
		Public Event ResourceAvailabilitiesRowDeleting As ResourceAvailabilitiesRowChangeEventHandler
		
		Public Event ResourceAvailabilitiesRowDeleted As ResourceAvailabilitiesRowChangeEventHandler
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Sub AddResourceAvailabilitiesRow(ByVal row As ResourceAvailabilitiesRow)
			' The row must come from this table's NewRow or NewResourceAvailabilitiesRow, and it
			' must not already be in a table.
			Me.Rows.Add(row)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Function AddResourceAvailabilitiesRow(ByVal parentResourcesRowByResourcesResourceAvailabilities As ResourcesRow, ByVal RES_AVAIL_FROM As Date, ByVal RES_AVAIL_TO As Date, ByVal RES_AVAIL_UNITS As Double) As ResourceAvailabilitiesRow
			Dim rowResourceAvailabilitiesRow As ResourceAvailabilitiesRow = CType(Me.NewRow,ResourceAvailabilitiesRow)
			' The array order must match the column order that InitClass creates: RES_UID,
			' RES_AVAIL_FROM, RES_AVAIL_TO, RES_AVAIL_UNITS.
			Dim columnValuesArray() As Object = New Object() {Nothing, RES_AVAIL_FROM, RES_AVAIL_TO, RES_AVAIL_UNITS}
			If (Not (parentResourcesRowByResourcesResourceAvailabilities) Is Nothing) Then
				' RES_UID is taken from the parent row's first column. With a Nothing parent the
				' slot stays Nothing, even though InitClass marks RES_UID as not allowing DBNull.
				columnValuesArray(0) = parentResourcesRowByResourcesResourceAvailabilities(0)
			End If
			' Setting ItemArray fills all four columns in one step before the row is added and its
			' change events fire.
			rowResourceAvailabilitiesRow.ItemArray = columnValuesArray
			Me.Rows.Add(rowResourceAvailabilitiesRow)
			Return rowResourceAvailabilitiesRow
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			' Enumerates Rows directly, so items come back as Object and rows marked deleted are
			' included.
			Return Me.Rows.GetEnumerator
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overrides Function Clone() As Global.System.Data.DataTable
			' The base Clone creates the new table through CreateInstance and copies the columns.
			' The typed column fields of the copy are still empty until InitVars runs.
			Dim cln As ResourceAvailabilitiesDataTable = CType(MyBase.Clone,ResourceAvailabilitiesDataTable)
			cln.InitVars
			Return cln
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			' The base class calls this when it needs a new empty table, so clones and copies stay
			' ResourceAvailabilitiesDataTable.
			Return New ResourceAvailabilitiesDataTable()
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub InitVars()
			' Looks up each column by its name; a name that is not present leaves the matching
			' field Nothing.
			Me.columnRES_UID = MyBase.Columns("RES_UID")
			Me.columnRES_AVAIL_FROM = MyBase.Columns("RES_AVAIL_FROM")
			Me.columnRES_AVAIL_TO = MyBase.Columns("RES_AVAIL_TO")
			Me.columnRES_AVAIL_UNITS = MyBase.Columns("RES_AVAIL_UNITS")
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitClass()
			' MappingType.Element writes each column as a child element in XML output.
			Me.columnRES_UID = New Global.System.Data.DataColumn("RES_UID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_UID)
			Me.columnRES_AVAIL_FROM = New Global.System.Data.DataColumn("RES_AVAIL_FROM", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_AVAIL_FROM)
			Me.columnRES_AVAIL_TO = New Global.System.Data.DataColumn("RES_AVAIL_TO", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_AVAIL_TO)
			Me.columnRES_AVAIL_UNITS = New Global.System.Data.DataColumn("RES_AVAIL_UNITS", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_AVAIL_UNITS)
			' RES_UID is the only column here that rejects DBNull; the three availability columns
			' accept empty values.
			Me.columnRES_UID.AllowDBNull = false
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function NewResourceAvailabilitiesRow() As ResourceAvailabilitiesRow
			Return CType(Me.NewRow,ResourceAvailabilitiesRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			' The base NewRow calls this, which is why the casts to ResourceAvailabilitiesRow in
			' this class succeed.
			Return New ResourceAvailabilitiesRow(builder)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function GetRowType() As Global.System.Type
			' Tells the base class which row type this table holds, for example when it builds
			' arrays of rows.
			Return GetType(ResourceAvailabilitiesRow)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			' The base handler runs first and raises the plain RowChanged event. The typed event
			' is raised only when its hidden backing field shows at least one subscriber, which
			' avoids creating event arguments for nobody.
			MyBase.OnRowChanged(e)
			If (Not (Me.ResourceAvailabilitiesRowChangedEvent) Is Nothing) Then
				RaiseEvent ResourceAvailabilitiesRowChanged(Me, New ResourceAvailabilitiesRowChangeEvent(CType(e.Row,ResourceAvailabilitiesRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			' Same pattern as OnRowChanged, here before a change is committed, so typed handlers
			' see the row while it is being changed.
			MyBase.OnRowChanging(e)
			If (Not (Me.ResourceAvailabilitiesRowChangingEvent) Is Nothing) Then
				RaiseEvent ResourceAvailabilitiesRowChanging(Me, New ResourceAvailabilitiesRowChangeEvent(CType(e.Row,ResourceAvailabilitiesRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			' Raised after deletion; the row is still passed in the typed arguments.
			MyBase.OnRowDeleted(e)
			If (Not (Me.ResourceAvailabilitiesRowDeletedEvent) Is Nothing) Then
				RaiseEvent ResourceAvailabilitiesRowDeleted(Me, New ResourceAvailabilitiesRowChangeEvent(CType(e.Row,ResourceAvailabilitiesRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			' Typed handlers run after the base Deleting event and before the row is marked
			' deleted.
			MyBase.OnRowDeleting(e)
			If (Not (Me.ResourceAvailabilitiesRowDeletingEvent) Is Nothing) Then
				RaiseEvent ResourceAvailabilitiesRowDeleting(Me, New ResourceAvailabilitiesRowChangeEvent(CType(e.Row,ResourceAvailabilitiesRow), e.Action))
			End If
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub RemoveResourceAvailabilitiesRow(ByVal row As ResourceAvailabilitiesRow)
			' Rows.Remove takes the row out of the collection entirely, rather than marking it
			' deleted as Delete does.
			Me.Rows.Remove(row)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
			Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
			Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
			Dim ds As ResourceDataSet = New ResourceDataSet()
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
			attribute2.FixedValue = "ResourceAvailabilitiesDataTable"
			type.Attributes.Add(attribute2)
			type.Particle = sequence
			Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
			' The scan below only runs when a schema for the data set's target namespace is
			' already registered.
			If xs.Contains(dsSchema.TargetNamespace) Then
				Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
				Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
				Try 
					Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
					dsSchema.Write(s1)
					Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
					Do While schemas.MoveNext
						schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
						' Clears the reused comparison stream before each candidate is written.
						s2.SetLength(0)
						schema.Write(s2)
						If (s1.Length = s2.Length) Then
							s1.Position = 0
							s2.Position = 0
							
							' Stops at the first byte where the two streams differ. Only a
							' complete run to the end of s1 counts as a match.
							Do While ((s1.Position <> s1.Length)  _
										AndAlso (s1.ReadByte = s2.ReadByte))
								
								
							Loop
							If (s1.Position = s1.Length) Then
								' A byte-identical schema is already present, so xs is left
								' unchanged.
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
			' Adds the schema when the namespace is new or when no registered schema matched
			' exactly.
			xs.Add(dsSchema)
			Return type
		End Function
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
	Partial Public Class ResourcesRow
		Inherits Global.System.Data.DataRow
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tableResources = CType(Me.Table,ResourcesDataTable)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property RES_UID() As System.Guid
			Get
				' This getter has no Try. A DBNull value makes the cast throw a plain
				' InvalidCastException instead of a StrongTypingException.
				Return CType(Me(Me.tableResources.RES_UIDColumn),Global.System.Guid)
			End Get
			Set
				Me(Me.tableResources.RES_UIDColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property RES_ID() As Integer
			Get
				Return CType(Me(Me.tableResources.RES_IDColumn),Integer)
			End Get
			Set
				Me(Me.tableResources.RES_IDColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property RES_TYPE() As Integer
			Get
				Return CType(Me(Me.tableResources.RES_TYPEColumn),Integer)
			End Get
			Set
				Me(Me.tableResources.RES_TYPEColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property RES_HAS_NOTES() As Boolean
			Get
				' The cast fails when the column holds DBNull. The Try turns that failure into a
				' StrongTypingException whose message names the column, and it keeps the original
				' exception as the inner one.
				Try 
					Return CType(Me(Me.tableResources.RES_HAS_NOTESColumn),Boolean)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'RES_HAS_NOTES' in table 'Resources' is DBNull.", e)
				End Try
			End Get
			Set
				' Setters write the value through the row indexer, which raises the table's row
				' change events.
				Me(Me.tableResources.RES_HAS_NOTESColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property RES_CAN_LEVEL() As Boolean
			Get
				Try 
					Return CType(Me(Me.tableResources.RES_CAN_LEVELColumn),Boolean)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'RES_CAN_LEVEL' in table 'Resources' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableResources.RES_CAN_LEVELColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property RES_ACCRUE_AT() As Short
			Get
				Try 
					' The column value is cast to Short, so the column must hold a 16-bit integer
					' or DBNull.
					Return CType(Me(Me.tableResources.RES_ACCRUE_ATColumn),Short)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'RES_ACCRUE_AT' in table 'Resources' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableResources.RES_ACCRUE_ATColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property RES_BOOKING_TYPE() As Integer
			Get
				Try 
					Return CType(Me(Me.tableResources.RES_BOOKING_TYPEColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'RES_BOOKING_TYPE' in table 'Resources' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableResources.RES_BOOKING_TYPEColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property RES_NAME() As String
			Get
				' Like RES_UID, RES_ID and RES_TYPE, this getter has no Try, so a DBNull value
				' surfaces as an InvalidCastException.
				Return CType(Me(Me.tableResources.RES_NAMEColumn),String)
			End Get
			Set
				Me(Me.tableResources.RES_NAMEColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property RES_INITIALS() As String
			Get
				Try 
					Return CType(Me(Me.tableResources.RES_INITIALSColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'RES_INITIALS' in table 'Resources' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableResources.RES_INITIALSColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property RES_PHONETICS() As String
			Get
				Try 
					Return CType(Me(Me.tableResources.RES_PHONETICSColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'RES_PHONETICS' in table 'Resources' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableResources.RES_PHONETICSColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property RES_MATERIAL_LABEL() As String
			Get
				Try 
					Return CType(Me(Me.tableResources.RES_MATERIAL_LABELColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'RES_MATERIAL_LABEL' in table 'Resources' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableResources.RES_MATERIAL_LABELColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property RES_RTF_NOTES() As Byte()
			Get
				Try 
					' Returns the stored value cast to a byte array. An empty column raises
					' StrongTypingException as the other wrapped getters do.
					Return CType(Me(Me.tableResources.RES_RTF_NOTESColumn),Byte())
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'RES_RTF_NOTES' in table 'Resources' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableResources.RES_RTF_NOTESColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property WRES_ACCOUNT() As String
			Get
				Try 
					Return CType(Me(Me.tableResources.WRES_ACCOUNTColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'WRES_ACCOUNT' in table 'Resources' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableResources.WRES_ACCOUNTColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property RES_IS_WINDOWS_USER() As Boolean
			Get
				Try 
					' Same DBNull handling as the other Boolean getters; a stored False is
					' returned normally, and only DBNull throws.
					Return CType(Me(Me.tableResources.RES_IS_WINDOWS_USERColumn),Boolean)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'RES_IS_WINDOWS_USER' in table 'Resources' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableResources.RES_IS_WINDOWS_USERColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property WRES_EMAIL() As String
			Get
				Try 
					' Follows the same pattern as the other optional string columns; check for
					' DBNull before reading when the value may be absent.
					Return CType(Me(Me.tableResources.WRES_EMAILColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("The value for column 'WRES_EMAIL' in table 'Resources' is DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableResources.WRES_EMAILColumn) = value
			End Set
		End Property
		
	End Class
	
End Class
End Namespace
