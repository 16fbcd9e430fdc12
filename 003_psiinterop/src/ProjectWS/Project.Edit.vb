' Defines the column layout, primary key and row helpers of a typed table of project resources
' nested in a typed DataSet. InitClass builds every column, the composite key over RES_UID and
' PROJ_UID, and the read-only flags, while InitVars looks the same columns up again by name so the
' typed column fields point at this table's own DataColumn objects. Clone and CreateInstance keep
' copies of the table typed and rebound. NewRowFromBuilder makes NewRow produce ProjectResourceRow
' objects, which NewProjectResourceRow and AddProjectResourceRow depend on, and
' FindByRES_UIDPROJ_UID uses the composite key to locate a row.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics

Namespace ProjectWS
Partial Public Class ProjectDataSet
	Inherits System.Data.DataSet
	
	Partial Public Class ProjectResourceDataTable
		Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
		
		''' <summary>
		''' Builds a complete row from one argument per column and adds it to the table in one step.
		''' The DebuggerNonUserCode attribute on this and the other members makes the debugger step
		''' over them by default. The order of the arguments follows the column order set up in
		''' InitClass, not the key order used by FindByRES_UIDPROJ_UID.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Overloads Function AddProjectResourceRow(ByVal PROJ_UID As System.Guid, ByVal RES_UID As System.Guid, ByVal RES_AD_GUID As System.Guid, ByVal RES_NAME As String, ByVal RES_ID As Integer, ByVal RES_INITIALS As String, ByVal RES_PHONETICS As String, ByVal RES_CODE As String, ByVal RES_GROUP As String, ByVal RES_HYPERLINK_ADDRESS As String, ByVal RES_HYPERLINK_FRIENDLY_NAME As String, ByVal RES_HYPERLINK_SUB_ADDRESS As String, ByVal RES_TYPE As Integer, ByVal RES_BOOKING_TYPE As Integer, ByVal RES_MATERIAL_LABEL As String, ByVal RES_STD_RATE As Double, ByVal RES_STD_RATE_FMT As Integer, ByVal RES_PEAK As Double, ByVal RES_COST As Double, ByVal RES_OVT_COST As Double, ByVal RES_OVT_RATE As Double, ByVal RES_OVT_RATE_FMT As Integer, ByVal RES_COST_PER_USE As Double, ByVal RES_ACT_COST As Double, ByVal RES_ACT_OVT_COST As Double, ByVal RES_REM_COST As Double, ByVal RES_REM_OVT_COST As Double, ByVal RES_WORK As Double, ByVal RES_ACT_WORK As Double, ByVal RES_ACT_OVT_WORK As Double, ByVal RES_OVT_WORK As Double, ByVal RES_REM_WORK As Double, ByVal RES_REM_OVT_WORK As Double, ByVal RES_REG_WORK As Double, ByVal RES_ACCRUE_AT As Short, ByVal RES_AVAIL_FROM As Date, ByVal RES_AVAIL_TO As Date, ByVal RES_MAX_UNITS As Double, ByVal RES_HAS_NOTES As Boolean, ByVal WRES_ACCOUNT As String, ByVal WRES_EMAIL As String, ByVal RES_ASSN_START As Date, ByVal RES_ASSN_FINISH As Date, ByVal RES_ACWP As Double, ByVal RES_BCWP As Double, ByVal RES_BCWS As Double, ByVal RES_PCT_WORK_COMPLETE As Integer, ByVal RES_CAN_LEVEL As Boolean, ByVal RES_HAS_LINKED_FIELDS As Boolean, ByVal RES_IS_OVERALLOCATED As Boolean, ByVal RES_IS_ENTERPRISE_RESOURCE As Boolean, ByVal RES_DEF_ASSN_OWNER As System.Guid, ByVal ResourceIsBudget As Boolean, ByVal RES_BUDGET_COST As Double, ByVal RES_BUDGET_WORK As Double, ByVal RES_COST_CENTER As String, ByVal PROJ_NAME As String, ByVal PROJ_OPT_CURRENCY_DIGITS As Integer, ByVal PROJ_OPT_CURRENCY_POSITION As Integer, ByVal PROJ_OPT_CURRENCY_SYMBOL As String, ByVal RES_NOTES As String, ByVal RES_COST_VAR As Double, ByVal RES_CV As Double, ByVal ResourceIsGeneric As Boolean, ByVal RES_SV As Double, ByVal RES_VAC As Double, ByVal RES_WORK_VAR As Double, ByVal RB_BASE_WORK As Double, ByVal RB_BASE_COST As Double, ByVal MOD_DATE As Date, ByVal CREATED_DATE As Date) As ProjectResourceRow
			' NewRow returns a detached row that already belongs to this table's schema; the CType
			' succeeds because NewRowFromBuilder creates ProjectResourceRow instances.
			Dim rowProjectResourceRow As ProjectResourceRow = CType(Me.NewRow,ProjectResourceRow)
			' ItemArray assigns by position, so this array must list values in exactly the order
			' InitClass adds columns, from PROJ_UID first to CREATED_DATE last. Swapping PROJ_UID
			' and RES_UID here would raise no error, because both columns are Guid, but each row
			' would then store the project identifier as the resource identifier and the reverse.
			Dim columnValuesArray() As Object = New Object() {PROJ_UID, RES_UID, RES_AD_GUID, RES_NAME, RES_ID, RES_INITIALS, RES_PHONETICS, RES_CODE, RES_GROUP, RES_HYPERLINK_ADDRESS, RES_HYPERLINK_FRIENDLY_NAME, RES_HYPERLINK_SUB_ADDRESS, RES_TYPE, RES_BOOKING_TYPE, RES_MATERIAL_LABEL, RES_STD_RATE, RES_STD_RATE_FMT, RES_PEAK, RES_COST, RES_OVT_COST, RES_OVT_RATE, RES_OVT_RATE_FMT, RES_COST_PER_USE, RES_ACT_COST, RES_ACT_OVT_COST, RES_REM_COST, RES_REM_OVT_COST, RES_WORK, RES_ACT_WORK, RES_ACT_OVT_WORK, RES_OVT_WORK, RES_REM_WORK, RES_REM_OVT_WORK, RES_REG_WORK, RES_ACCRUE_AT, RES_AVAIL_FROM, RES_AVAIL_TO, RES_MAX_UNITS, RES_HAS_NOTES, WRES_ACCOUNT, WRES_EMAIL, RES_ASSN_START, RES_ASSN_FINISH, RES_ACWP, RES_BCWP, RES_BCWS, RES_PCT_WORK_COMPLETE, RES_CAN_LEVEL, RES_HAS_LINKED_FIELDS, RES_IS_OVERALLOCATED, RES_IS_ENTERPRISE_RESOURCE, RES_DEF_ASSN_OWNER, ResourceIsBudget, RES_BUDGET_COST, RES_BUDGET_WORK, RES_COST_CENTER, PROJ_NAME, PROJ_OPT_CURRENCY_DIGITS, PROJ_OPT_CURRENCY_POSITION, PROJ_OPT_CURRENCY_SYMBOL, RES_NOTES, RES_COST_VAR, RES_CV, ResourceIsGeneric, RES_SV, RES_VAC, RES_WORK_VAR, RB_BASE_WORK, RB_BASE_COST, MOD_DATE, CREATED_DATE }
			' Each value is converted to its column's type as it is written, so a mismatch throws
			' here, before the row is in the table. DataColumn.ReadOnly only blocks changes once a
			' row has been added to a table, so writing the values while the row is still detached
			' lets read-only columns such as RES_COST and MOD_DATE be filled.
			rowProjectResourceRow.ItemArray = columnValuesArray
			' Adding the row is the point where constraints are checked: a second row with the
			' same RES_UID and PROJ_UID pair breaks the ResourceKey primary key and raises a
			' ConstraintException, and the table is left without the new row. The row that is
			' returned is the same object now held by the table, so later edits through it change
			' the table.
			Me.Rows.Add(rowProjectResourceRow)
			Return rowProjectResourceRow
		End Function
		
		''' <summary>
		''' Looks up a single row by the composite primary key declared in InitClass.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function FindByRES_UIDPROJ_UID(ByVal RES_UID As System.Guid, ByVal PROJ_UID As System.Guid) As ProjectResourceRow
			' DataRowCollection.Find expects key values in primary key order, which here is
			' RES_UID then PROJ_UID, the reverse of the order these columns appear in the table.
			' For example, a row added with PROJ_UID p and RES_UID r is found by
			' FindByRES_UIDPROJ_UID(r, p). When no row matches, Find returns Nothing, and the cast
			' passes Nothing through to the caller. Rows that are detached, such as those from
			' NewProjectResourceRow that have not been added, are not searched.
			Return CType(Me.Rows.Find(New Object() {RES_UID, PROJ_UID}),ProjectResourceRow)
		End Function
		
		''' <summary>
		''' Implements IEnumerable so For Each over the table walks its rows directly; it is
		''' Overridable so a derived table can enumerate differently.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			' The enumerator yields the table's DataRow objects typed as Object, and because
			' NewRowFromBuilder creates every row, each item can be cast to ProjectResourceRow.
			Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Copies the table's structure so the copy is still a ProjectResourceDataTable with
        ''' working typed column fields.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' DataTable.Clone copies columns and constraints but no rows, and it creates the new
            ' instance through CreateInstance, which is why the cast to ProjectResourceDataTable
            ' succeeds.
            Dim cln As ProjectResourceDataTable = CType(MyBase.Clone, ProjectResourceDataTable)
			' The cloned columns are new DataColumn objects, so InitVars must repoint the clone's
			' column fields at them; skipping this leaves the fields out of step with the clone's
			' own Columns collection.
			cln.InitVars
			Return cln
		End Function
		
		''' <summary>
		''' Factory that DataTable.Clone and DataTable.Copy call to create the empty table they fill
		''' in.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Protected Overrides Function CreateInstance() As System.Data.DataTable
			' Returning the typed class here, rather than letting the base create a plain
			' DataTable, is what keeps copies typed.
			Return New ProjectResourceDataTable
		End Function
		
		''' <summary>
		''' Rebinds each column field by looking the column up by name in the table's existing
		''' Columns collection, for use after the schema has been created by other means, as in
		''' Clone. Friend access lets the enclosing dataset call it within the assembly.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub InitVars()
			' The string indexer of DataColumnCollection returns Nothing for a name it does not
			' find, so a column renamed in InitClass but not here leaves its field set to Nothing
			' with no error raised at this point.
			Me.columnPROJ_UID = MyBase.Columns("PROJ_UID")
			Me.columnRES_UID = MyBase.Columns("RES_UID")
			Me.columnRES_AD_GUID = MyBase.Columns("RES_AD_GUID")
			Me.columnRES_NAME = MyBase.Columns("RES_NAME")
			Me.columnRES_ID = MyBase.Columns("RES_ID")
			Me.columnRES_INITIALS = MyBase.Columns("RES_INITIALS")
			Me.columnRES_PHONETICS = MyBase.Columns("RES_PHONETICS")
			Me.columnRES_CODE = MyBase.Columns("RES_CODE")
			Me.columnRES_GROUP = MyBase.Columns("RES_GROUP")
			Me.columnRES_HYPERLINK_ADDRESS = MyBase.Columns("RES_HYPERLINK_ADDRESS")
			Me.columnRES_HYPERLINK_FRIENDLY_NAME = MyBase.Columns("RES_HYPERLINK_FRIENDLY_NAME")
			Me.columnRES_HYPERLINK_SUB_ADDRESS = MyBase.Columns("RES_HYPERLINK_SUB_ADDRESS")
			Me.columnRES_TYPE = MyBase.Columns("RES_TYPE")
			Me.columnRES_BOOKING_TYPE = MyBase.Columns("RES_BOOKING_TYPE")
			Me.columnRES_MATERIAL_LABEL = MyBase.Columns("RES_MATERIAL_LABEL")
			Me.columnRES_STD_RATE = MyBase.Columns("RES_STD_RATE")
			Me.columnRES_STD_RATE_FMT = MyBase.Columns("RES_STD_RATE_FMT")
			Me.columnRES_PEAK = MyBase.Columns("RES_PEAK")
			Me.columnRES_COST = MyBase.Columns("RES_COST")
			Me.columnRES_OVT_COST = MyBase.Columns("RES_OVT_COST")
			Me.columnRES_OVT_RATE = MyBase.Columns("RES_OVT_RATE")
			Me.columnRES_OVT_RATE_FMT = MyBase.Columns("RES_OVT_RATE_FMT")
			Me.columnRES_COST_PER_USE = MyBase.Columns("RES_COST_PER_USE")
			Me.columnRES_ACT_COST = MyBase.Columns("RES_ACT_COST")
			Me.columnRES_ACT_OVT_COST = MyBase.Columns("RES_ACT_OVT_COST")
			Me.columnRES_REM_COST = MyBase.Columns("RES_REM_COST")
			Me.columnRES_REM_OVT_COST = MyBase.Columns("RES_REM_OVT_COST")
			Me.columnRES_WORK = MyBase.Columns("RES_WORK")
			Me.columnRES_ACT_WORK = MyBase.Columns("RES_ACT_WORK")
			Me.columnRES_ACT_OVT_WORK = MyBase.Columns("RES_ACT_OVT_WORK")
			Me.columnRES_OVT_WORK = MyBase.Columns("RES_OVT_WORK")
			Me.columnRES_REM_WORK = MyBase.Columns("RES_REM_WORK")
			Me.columnRES_REM_OVT_WORK = MyBase.Columns("RES_REM_OVT_WORK")
			Me.columnRES_REG_WORK = MyBase.Columns("RES_REG_WORK")
			Me.columnRES_ACCRUE_AT = MyBase.Columns("RES_ACCRUE_AT")
			Me.columnRES_AVAIL_FROM = MyBase.Columns("RES_AVAIL_FROM")
			Me.columnRES_AVAIL_TO = MyBase.Columns("RES_AVAIL_TO")
			Me.columnRES_MAX_UNITS = MyBase.Columns("RES_MAX_UNITS")
			Me.columnRES_HAS_NOTES = MyBase.Columns("RES_HAS_NOTES")
			Me.columnWRES_ACCOUNT = MyBase.Columns("WRES_ACCOUNT")
			Me.columnWRES_EMAIL = MyBase.Columns("WRES_EMAIL")
			Me.columnRES_ASSN_START = MyBase.Columns("RES_ASSN_START")
			Me.columnRES_ASSN_FINISH = MyBase.Columns("RES_ASSN_FINISH")
			Me.columnRES_ACWP = MyBase.Columns("RES_ACWP")
			Me.columnRES_BCWP = MyBase.Columns("RES_BCWP")
			Me.columnRES_BCWS = MyBase.Columns("RES_BCWS")
			Me.columnRES_PCT_WORK_COMPLETE = MyBase.Columns("RES_PCT_WORK_COMPLETE")
			Me.columnRES_CAN_LEVEL = MyBase.Columns("RES_CAN_LEVEL")
			Me.columnRES_HAS_LINKED_FIELDS = MyBase.Columns("RES_HAS_LINKED_FIELDS")
			Me.columnRES_IS_OVERALLOCATED = MyBase.Columns("RES_IS_OVERALLOCATED")
			Me.columnRES_IS_ENTERPRISE_RESOURCE = MyBase.Columns("RES_IS_ENTERPRISE_RESOURCE")
			Me.columnRES_DEF_ASSN_OWNER = MyBase.Columns("RES_DEF_ASSN_OWNER")
			' ResourceIsBudget and ResourceIsGeneric do not follow the RES_ prefix of their
			' neighbours; the lookup string must match the name given in InitClass.
			Me.columnResourceIsBudget = MyBase.Columns("ResourceIsBudget")
			Me.columnRES_BUDGET_COST = MyBase.Columns("RES_BUDGET_COST")
			Me.columnRES_BUDGET_WORK = MyBase.Columns("RES_BUDGET_WORK")
			Me.columnRES_COST_CENTER = MyBase.Columns("RES_COST_CENTER")
			Me.columnPROJ_NAME = MyBase.Columns("PROJ_NAME")
			Me.columnPROJ_OPT_CURRENCY_DIGITS = MyBase.Columns("PROJ_OPT_CURRENCY_DIGITS")
			Me.columnPROJ_OPT_CURRENCY_POSITION = MyBase.Columns("PROJ_OPT_CURRENCY_POSITION")
			Me.columnPROJ_OPT_CURRENCY_SYMBOL = MyBase.Columns("PROJ_OPT_CURRENCY_SYMBOL")
			Me.columnRES_NOTES = MyBase.Columns("RES_NOTES")
			Me.columnRES_COST_VAR = MyBase.Columns("RES_COST_VAR")
			Me.columnRES_CV = MyBase.Columns("RES_CV")
			Me.columnResourceIsGeneric = MyBase.Columns("ResourceIsGeneric")
			Me.columnRES_SV = MyBase.Columns("RES_SV")
			Me.columnRES_VAC = MyBase.Columns("RES_VAC")
			Me.columnRES_WORK_VAR = MyBase.Columns("RES_WORK_VAR")
			Me.columnRB_BASE_WORK = MyBase.Columns("RB_BASE_WORK")
			Me.columnRB_BASE_COST = MyBase.Columns("RB_BASE_COST")
			' MOD_DATE and CREATED_DATE are the last two columns, matching the final two entries
			' of the value array in AddProjectResourceRow.
			Me.columnMOD_DATE = MyBase.Columns("MOD_DATE")
			Me.columnCREATED_DATE = MyBase.Columns("CREATED_DATE")
		End Sub
		
		''' <summary>
		''' Creates the schema from nothing: each column is created, stored in its field and added
		''' in turn, then the key constraint and per-column flags are set. The order of the
		''' Columns.Add calls fixes each column's ordinal, which AddProjectResourceRow relies on,
		''' and the names used here are the ones InitVars looks up.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitClass()
			' The arguments are the name, the data type, Nothing for the expression so the value
			' is stored rather than computed, and MappingType.Element so the column is written as
			' an XML element rather than an attribute when the dataset is serialized.
			Me.columnPROJ_UID = New System.Data.DataColumn("PROJ_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnPROJ_UID)
			Me.columnRES_UID = New System.Data.DataColumn("RES_UID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_UID)
			Me.columnRES_AD_GUID = New System.Data.DataColumn("RES_AD_GUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_AD_GUID)
			Me.columnRES_NAME = New System.Data.DataColumn("RES_NAME", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_NAME)
			' Integer parameters of AddProjectResourceRow map onto Int32 columns such as this one,
			' while Double, Boolean, Date and Guid parameters map onto the matching System types.
			Me.columnRES_ID = New System.Data.DataColumn("RES_ID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_ID)
			Me.columnRES_INITIALS = New System.Data.DataColumn("RES_INITIALS", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_INITIALS)
			Me.columnRES_PHONETICS = New System.Data.DataColumn("RES_PHONETICS", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_PHONETICS)
			Me.columnRES_CODE = New System.Data.DataColumn("RES_CODE", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_CODE)
			Me.columnRES_GROUP = New System.Data.DataColumn("RES_GROUP", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_GROUP)
			Me.columnRES_HYPERLINK_ADDRESS = New System.Data.DataColumn("RES_HYPERLINK_ADDRESS", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_HYPERLINK_ADDRESS)
			Me.columnRES_HYPERLINK_FRIENDLY_NAME = New System.Data.DataColumn("RES_HYPERLINK_FRIENDLY_NAME", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_HYPERLINK_FRIENDLY_NAME)
			Me.columnRES_HYPERLINK_SUB_ADDRESS = New System.Data.DataColumn("RES_HYPERLINK_SUB_ADDRESS", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_HYPERLINK_SUB_ADDRESS)
			Me.columnRES_TYPE = New System.Data.DataColumn("RES_TYPE", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_TYPE)
			Me.columnRES_BOOKING_TYPE = New System.Data.DataColumn("RES_BOOKING_TYPE", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_BOOKING_TYPE)
			Me.columnRES_MATERIAL_LABEL = New System.Data.DataColumn("RES_MATERIAL_LABEL", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_MATERIAL_LABEL)
			Me.columnRES_STD_RATE = New System.Data.DataColumn("RES_STD_RATE", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_STD_RATE)
			Me.columnRES_STD_RATE_FMT = New System.Data.DataColumn("RES_STD_RATE_FMT", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_STD_RATE_FMT)
			Me.columnRES_PEAK = New System.Data.DataColumn("RES_PEAK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_PEAK)
			Me.columnRES_COST = New System.Data.DataColumn("RES_COST", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_COST)
			Me.columnRES_OVT_COST = New System.Data.DataColumn("RES_OVT_COST", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_OVT_COST)
			Me.columnRES_OVT_RATE = New System.Data.DataColumn("RES_OVT_RATE", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_OVT_RATE)
			Me.columnRES_OVT_RATE_FMT = New System.Data.DataColumn("RES_OVT_RATE_FMT", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_OVT_RATE_FMT)
			Me.columnRES_COST_PER_USE = New System.Data.DataColumn("RES_COST_PER_USE", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_COST_PER_USE)
			Me.columnRES_ACT_COST = New System.Data.DataColumn("RES_ACT_COST", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_ACT_COST)
			Me.columnRES_ACT_OVT_COST = New System.Data.DataColumn("RES_ACT_OVT_COST", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_ACT_OVT_COST)
			Me.columnRES_REM_COST = New System.Data.DataColumn("RES_REM_COST", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_REM_COST)
			Me.columnRES_REM_OVT_COST = New System.Data.DataColumn("RES_REM_OVT_COST", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_REM_OVT_COST)
			Me.columnRES_WORK = New System.Data.DataColumn("RES_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_WORK)
			Me.columnRES_ACT_WORK = New System.Data.DataColumn("RES_ACT_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_ACT_WORK)
			Me.columnRES_ACT_OVT_WORK = New System.Data.DataColumn("RES_ACT_OVT_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_ACT_OVT_WORK)
			Me.columnRES_OVT_WORK = New System.Data.DataColumn("RES_OVT_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_OVT_WORK)
			Me.columnRES_REM_WORK = New System.Data.DataColumn("RES_REM_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_REM_WORK)
			Me.columnRES_REM_OVT_WORK = New System.Data.DataColumn("RES_REM_OVT_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_REM_OVT_WORK)
			Me.columnRES_REG_WORK = New System.Data.DataColumn("RES_REG_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_REG_WORK)
			' RES_ACCRUE_AT is the only Int16 column, which matches the Short parameter of
			' AddProjectResourceRow; a value outside the Int16 range fails conversion when the row
			' is filled.
			Me.columnRES_ACCRUE_AT = New System.Data.DataColumn("RES_ACCRUE_AT", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_ACCRUE_AT)
			Me.columnRES_AVAIL_FROM = New System.Data.DataColumn("RES_AVAIL_FROM", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_AVAIL_FROM)
			Me.columnRES_AVAIL_TO = New System.Data.DataColumn("RES_AVAIL_TO", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_AVAIL_TO)
			Me.columnRES_MAX_UNITS = New System.Data.DataColumn("RES_MAX_UNITS", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_MAX_UNITS)
			Me.columnRES_HAS_NOTES = New System.Data.DataColumn("RES_HAS_NOTES", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_HAS_NOTES)
			Me.columnWRES_ACCOUNT = New System.Data.DataColumn("WRES_ACCOUNT", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnWRES_ACCOUNT)
			Me.columnWRES_EMAIL = New System.Data.DataColumn("WRES_EMAIL", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnWRES_EMAIL)
			Me.columnRES_ASSN_START = New System.Data.DataColumn("RES_ASSN_START", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_ASSN_START)
			Me.columnRES_ASSN_FINISH = New System.Data.DataColumn("RES_ASSN_FINISH", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_ASSN_FINISH)
			Me.columnRES_ACWP = New System.Data.DataColumn("RES_ACWP", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_ACWP)
			Me.columnRES_BCWP = New System.Data.DataColumn("RES_BCWP", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_BCWP)
			Me.columnRES_BCWS = New System.Data.DataColumn("RES_BCWS", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_BCWS)
			Me.columnRES_PCT_WORK_COMPLETE = New System.Data.DataColumn("RES_PCT_WORK_COMPLETE", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_PCT_WORK_COMPLETE)
			Me.columnRES_CAN_LEVEL = New System.Data.DataColumn("RES_CAN_LEVEL", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_CAN_LEVEL)
			Me.columnRES_HAS_LINKED_FIELDS = New System.Data.DataColumn("RES_HAS_LINKED_FIELDS", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_HAS_LINKED_FIELDS)
			Me.columnRES_IS_OVERALLOCATED = New System.Data.DataColumn("RES_IS_OVERALLOCATED", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_IS_OVERALLOCATED)
			Me.columnRES_IS_ENTERPRISE_RESOURCE = New System.Data.DataColumn("RES_IS_ENTERPRISE_RESOURCE", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_IS_ENTERPRISE_RESOURCE)
			Me.columnRES_DEF_ASSN_OWNER = New System.Data.DataColumn("RES_DEF_ASSN_OWNER", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_DEF_ASSN_OWNER)
			Me.columnResourceIsBudget = New System.Data.DataColumn("ResourceIsBudget", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnResourceIsBudget)
			Me.columnRES_BUDGET_COST = New System.Data.DataColumn("RES_BUDGET_COST", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_BUDGET_COST)
			Me.columnRES_BUDGET_WORK = New System.Data.DataColumn("RES_BUDGET_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_BUDGET_WORK)
			Me.columnRES_COST_CENTER = New System.Data.DataColumn("RES_COST_CENTER", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_COST_CENTER)
			Me.columnPROJ_NAME = New System.Data.DataColumn("PROJ_NAME", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnPROJ_NAME)
			Me.columnPROJ_OPT_CURRENCY_DIGITS = New System.Data.DataColumn("PROJ_OPT_CURRENCY_DIGITS", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnPROJ_OPT_CURRENCY_DIGITS)
			Me.columnPROJ_OPT_CURRENCY_POSITION = New System.Data.DataColumn("PROJ_OPT_CURRENCY_POSITION", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnPROJ_OPT_CURRENCY_POSITION)
			Me.columnPROJ_OPT_CURRENCY_SYMBOL = New System.Data.DataColumn("PROJ_OPT_CURRENCY_SYMBOL", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnPROJ_OPT_CURRENCY_SYMBOL)
			Me.columnRES_NOTES = New System.Data.DataColumn("RES_NOTES", GetType(System.String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_NOTES)
			Me.columnRES_COST_VAR = New System.Data.DataColumn("RES_COST_VAR", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_COST_VAR)
			Me.columnRES_CV = New System.Data.DataColumn("RES_CV", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_CV)
			Me.columnResourceIsGeneric = New System.Data.DataColumn("ResourceIsGeneric", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnResourceIsGeneric)
			Me.columnRES_SV = New System.Data.DataColumn("RES_SV", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_SV)
			Me.columnRES_VAC = New System.Data.DataColumn("RES_VAC", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_VAC)
			Me.columnRES_WORK_VAR = New System.Data.DataColumn("RES_WORK_VAR", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRES_WORK_VAR)
			Me.columnRB_BASE_WORK = New System.Data.DataColumn("RB_BASE_WORK", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRB_BASE_WORK)
			Me.columnRB_BASE_COST = New System.Data.DataColumn("RB_BASE_COST", GetType(System.Double), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnRB_BASE_COST)
			Me.columnMOD_DATE = New System.Data.DataColumn("MOD_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnMOD_DATE)
			Me.columnCREATED_DATE = New System.Data.DataColumn("CREATED_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnCREATED_DATE)
			' Passing True for isPrimaryKey makes this constraint the table's primary key, with
			' RES_UID as the first key column and PROJ_UID as the second; Find and
			' FindByRES_UIDPROJ_UID depend on that order. The constraint can only be built after
			' both columns have been added.
			Me.Constraints.Add(New System.Data.UniqueConstraint("ResourceKey", New System.Data.DataColumn() {Me.columnRES_UID, Me.columnPROJ_UID}, true))
			' The two key columns reject DBNull, so a row whose PROJ_UID or RES_UID is left unset
			' is refused when it is added to the table.
			Me.columnPROJ_UID.AllowDBNull = false
			Me.columnRES_UID.AllowDBNull = false
			' From here on, columns are marked read-only: they can be filled on a detached row, as
			' AddProjectResourceRow does, but changing them on a row already in the table throws a
			' ReadOnlyException. Columns not listed, such as RES_NAME, RES_STD_RATE, RES_OVT_RATE
			' and RES_COST_CENTER, stay editable.
			Me.columnRES_AD_GUID.ReadOnly = true
			Me.columnRES_ID.ReadOnly = true
			Me.columnRES_PEAK.ReadOnly = true
			Me.columnRES_COST.ReadOnly = true
			Me.columnRES_OVT_COST.ReadOnly = true
			Me.columnRES_ACT_COST.ReadOnly = true
			Me.columnRES_ACT_OVT_COST.ReadOnly = true
			Me.columnRES_REM_COST.ReadOnly = true
			Me.columnRES_REM_OVT_COST.ReadOnly = true
			Me.columnRES_WORK.ReadOnly = true
			Me.columnRES_ACT_WORK.ReadOnly = true
			Me.columnRES_ACT_OVT_WORK.ReadOnly = true
			Me.columnRES_OVT_WORK.ReadOnly = true
			Me.columnRES_REM_WORK.ReadOnly = true
			Me.columnRES_REM_OVT_WORK.ReadOnly = true
			Me.columnRES_REG_WORK.ReadOnly = true
			Me.columnRES_AVAIL_FROM.ReadOnly = true
			Me.columnRES_AVAIL_TO.ReadOnly = true
			Me.columnRES_HAS_NOTES.ReadOnly = true
			' RES_ASSN_START and RES_ASSN_FINISH are read-only, whereas the key columns PROJ_UID
			' and RES_UID stay writable and are guarded only by the null and uniqueness rules
			' above.
			Me.columnRES_ASSN_START.ReadOnly = true
			Me.columnRES_ASSN_FINISH.ReadOnly = true
			Me.columnRES_ACWP.ReadOnly = true
			Me.columnRES_BCWP.ReadOnly = true
			Me.columnRES_BCWS.ReadOnly = true
			Me.columnRES_PCT_WORK_COMPLETE.ReadOnly = true
			Me.columnRES_HAS_LINKED_FIELDS.ReadOnly = true
			Me.columnRES_IS_OVERALLOCATED.ReadOnly = true
			Me.columnRES_IS_ENTERPRISE_RESOURCE.ReadOnly = true
			Me.columnResourceIsBudget.ReadOnly = true
			Me.columnRES_BUDGET_COST.ReadOnly = true
			Me.columnRES_BUDGET_WORK.ReadOnly = true
			' PROJ_NAME is read-only, while the PROJ_OPT_CURRENCY_DIGITS,
			' PROJ_OPT_CURRENCY_POSITION and PROJ_OPT_CURRENCY_SYMBOL columns next to it remain
			' writable.
			Me.columnPROJ_NAME.ReadOnly = true
			Me.columnRES_NOTES.ReadOnly = true
			Me.columnRES_COST_VAR.ReadOnly = true
			Me.columnRES_CV.ReadOnly = true
			Me.columnResourceIsGeneric.ReadOnly = true
			Me.columnRES_SV.ReadOnly = true
			Me.columnRES_VAC.ReadOnly = true
			Me.columnRES_WORK_VAR.ReadOnly = true
			Me.columnRB_BASE_WORK.ReadOnly = true
			Me.columnRB_BASE_COST.ReadOnly = true
			Me.columnMOD_DATE.ReadOnly = true
			' CREATED_DATE is the last read-only column, so MOD_DATE and CREATED_DATE, like the
			' other read-only columns, can only be set before a row joins the table.
			Me.columnCREATED_DATE.ReadOnly = true
		End Sub
		
		''' <summary>
		''' Gives callers an empty typed row to fill column by column, as an alternative to passing
		''' every value to AddProjectResourceRow.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function NewProjectResourceRow() As ProjectResourceRow
			' The row returned is detached: it is not in Rows, FindByRES_UIDPROJ_UID cannot see
			' it, and the key and null rules are not checked until the caller passes it to
			' Rows.Add. Until then, read-only columns on it can still be set.
			Return CType(Me.NewRow,ProjectResourceRow)
		End Function
		
        ''' <summary>
        ''' Hook that DataTable.NewRow calls to create each row object, used by
        ''' NewProjectResourceRow, AddProjectResourceRow and any plain NewRow call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The builder argument is passed in by the DataTable itself; wrapping it in
            ' ProjectResourceRow is what makes every row in this table castable to the typed row
            ' class.
            Return New ProjectResourceRow(builder)
        End Function
		
	End Class
	
End Class
End Namespace
