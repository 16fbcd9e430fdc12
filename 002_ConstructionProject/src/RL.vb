' Gives each row of the ASSIGNMENTS_RM_ByTaskGuid table inside the RL DataSet a way to test and
' clear database nulls, one column at a time. It also defines the event-argument classes and
' delegate types that report changes to TASKS_RMRow and ASSIGNMENTS_RM_ByTaskGuidRow. Each
' Is...Null function and its matching Set...Null method address the same DataColumn, reached
' through the row's tableASSIGNMENTS_RM_ByTaskGuid reference. A caller can therefore test a field
' before reading it, and clear it by writing DBNull.Value. The event classes carry a row and a
' DataRowAction from whatever raises the change to handlers that match the two delegates.
Option Explicit On

Partial Public Class RL
	Inherits Global.System.Data.DataSet

	Partial Public Class ASSIGNMENTS_RM_ByTaskGuidRow
		Inherits Global.System.Data.DataRow

		''' <summary>
		''' Nulls are stored as DBNull.Value, not Nothing, because that is the value DataRow treats
		''' as a database null. The paired Is...Null functions detect exactly this value.
		''' </summary>
		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetASSN_TEXT15Null()
			' Indexing by the DataColumn object avoids a lookup by column name. The assignment
			' goes through DataRow's setter, so it raises the table's column-changing and
			' column-changed events. Outside BeginEdit it also turns an Unchanged attached row
			' into Modified. During an edit it writes only the proposed version. It throws if the
			' column does not allow nulls.
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT15Column) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsASSN_TEXT16Null() As Boolean
			' DataRow.IsNull reads the default version, which is the proposed value while an edit
			' is open and the current value otherwise. It returns True only when that value is
			' DBNull.Value, so an empty string or a zero counts as not null. On a deleted row the
			' call throws, because no current version remains to read.
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT16Column)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetASSN_TEXT16Null()
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT16Column) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsASSN_TEXT17Null() As Boolean
			' Test this before reading ASSN_TEXT17 through the row, so that callers can branch on
			' a missing value instead of handling it after a read.
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT17Column)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetASSN_TEXT17Null()
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT17Column) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsASSN_TEXT18Null() As Boolean
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT18Column)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetASSN_TEXT18Null()
			' Clears only ASSN_TEXT18. The other text columns keep their values, so clearing a
			' group of them takes one call per column.
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT18Column) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsASSN_TEXT19Null() As Boolean
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT19Column)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetASSN_TEXT19Null()
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT19Column) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsASSN_TEXT20Null() As Boolean
			' Returns False for a row where ASSN_TEXT20 was set to an empty string. Only an
			' explicit DBNull marks the column as null.
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT20Column)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetASSN_TEXT20Null()
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_TEXT20Column) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsASSN_BASE_STARTNull() As Boolean
			' Check ASSN_BASE_START before using it in any calculation, because a null here has no
			' value to compare or subtract.
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_BASE_STARTColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetASSN_BASE_STARTNull()
			' Clearing ASSN_BASE_START leaves ASSN_BASE_FINISH, ASSN_BASE_WORK and ASSN_BASE_COST
			' untouched. Each Set...Null affects one column, so keeping related fields consistent
			' is the caller's job.
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_BASE_STARTColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsASSN_BASE_FINISHNull() As Boolean
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_BASE_FINISHColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetASSN_BASE_FINISHNull()
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_BASE_FINISHColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsASSN_BASE_WORKNull() As Boolean
			' A null ASSN_BASE_WORK is not the same as a stored zero. For example, a value of 0
			' makes this return False, while SetASSN_BASE_WORKNull makes it return True.
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_BASE_WORKColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetASSN_BASE_WORKNull()
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_BASE_WORKColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsASSN_BASE_COSTNull() As Boolean
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_BASE_COSTColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetASSN_BASE_COSTNull()
			' Setting ASSN_BASE_COST to null is recorded as a change like any other write.
			' AcceptChanges or RejectChanges on the row therefore keeps or undoes it along with
			' the rest.
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_BASE_COSTColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsASSN_NOTESNull() As Boolean
			' Null notes and empty notes are distinct. This function is True only in the null
			' case.
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_NOTESColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetASSN_NOTESNull()
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_NOTESColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsASSN_UNITSNull() As Boolean
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_UNITSColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetASSN_UNITSNull()
			' After this call, IsASSN_UNITSNull returns True until a non-null value is written
			' back.
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.ASSN_UNITSColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function Ischange_flagNull() As Boolean
			' Reports only whether the change_flag column holds DBNull. It says nothing about the
			' row's RowState, which the DataRow tracks on its own.
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.change_flagColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub Setchange_flagNull()
			' Clearing change_flag is itself a modification of the row. An Unchanged row becomes
			' Modified even though only this column was touched.
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.change_flagColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsPROJ_ID1Null() As Boolean
			' Refers to PROJ_ID1Column, a column separate from any other project column on the
			' table. Each has its own null state.
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.PROJ_ID1Column)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetPROJ_ID1Null()
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.PROJ_ID1Column) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsRES_UID1Null() As Boolean
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_UID1Column)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetRES_UID1Null()
			' Like every setter here, this can fail if the column disallows nulls, for instance
			' when it belongs to a primary key.
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_UID1Column) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsRES_GUIDNull() As Boolean
			' RES_GUID and RES_UID1 are tested independently, so one can be null while the other
			' holds a value.
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_GUIDColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetRES_GUIDNull()
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_GUIDColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsRES_IDNull() As Boolean
			' Callers that read RES_ID should test it here first, since a row can exist with this
			' field empty.
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_IDColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetRES_IDNull()
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_IDColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsRES_NAMENull() As Boolean
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_NAMEColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetRES_NAMENull()
			' Clears the RES_NAME field in this row only. Other rows of the table are not
			' affected.
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_NAMEColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function IsRES_RTYPENull() As Boolean
			' Test RES_RTYPE for null before branching on its value, so that rows without one can
			' be handled separately.
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_RTYPEColumn)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub SetRES_RTYPENull()
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.RES_RTYPEColumn) = System.Convert.DBNull
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Function Ischange_flag1Null() As Boolean
			' change_flag1 is a column of its own. Its null state is independent of change_flag.
			Return Me.IsNull(Me.tableASSIGNMENTS_RM_ByTaskGuid.change_flag1Column)
		End Function

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub Setchange_flag1Null()
			' Writing DBNull here goes through the same DataRow setter as the other Set...Null
			' methods, with the same events and RowState effect.
			Me(Me.tableASSIGNMENTS_RM_ByTaskGuid.change_flag1Column) = System.Convert.DBNull
		End Sub
	End Class

	''' <summary>
	''' Holds the TASKS_RMRow and the DataRowAction that describe one change, for handlers of
	''' TASKS_RMRowChangeEventHandler. Both values are fixed in the constructor and exposed
	''' read-only.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
	Public Class TASKS_RMRowChangeEvent
		Inherits EventArgs

		''' <summary>
		''' Set once by the constructor and never reassigned. The event always reports the row it
		''' was created with.
		''' </summary>
		Private eventRow As TASKS_RMRow

		''' <summary>
		''' Tells handlers what kind of change happened, such as Add, Change, Delete, Commit or
		''' Rollback. Handlers typically branch on this value.
		''' </summary>
		Private eventAction As DataRowAction

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub New(ByVal row As TASKS_RMRow, ByVal action As DataRowAction)
			' The base EventArgs constructor runs first. The two fields are then filled from the
			' arguments without checks, so a Nothing row is stored as given and Row later returns
			' Nothing.
			MyBase.New()
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public ReadOnly Property Row() As TASKS_RMRow
			Get
				' Returns the stored row itself, so a handler can read or edit it directly.
				Return Me.eventRow
			End Get
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public ReadOnly Property Action() As DataRowAction
			Get
				Return Me.eventAction
			End Get
		End Property
	End Class

	''' <summary>
	''' Same shape as TASKS_RMRowChangeEvent, but typed to ASSIGNMENTS_RM_ByTaskGuidRow. Handlers
	''' get the row without casting from DataRow.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
	Public Class ASSIGNMENTS_RM_ByTaskGuidRowChangeEvent
		Inherits EventArgs

		''' <summary>
		''' Assigned only in the constructor, like eventAction below. The pair stays consistent for
		''' the life of the event object.
		''' </summary>
		Private eventRow As ASSIGNMENTS_RM_ByTaskGuidRow

		Private eventAction As DataRowAction

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public Sub New(ByVal row As ASSIGNMENTS_RM_ByTaskGuidRow, ByVal action As DataRowAction)
			' No validation is done. Whatever row and action the raiser passes are what Row and
			' Action return.
			MyBase.New()
			Me.eventRow = row
			Me.eventAction = action
		End Sub

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public ReadOnly Property Row() As ASSIGNMENTS_RM_ByTaskGuidRow
			Get
				Return Me.eventRow
			End Get
		End Property

		<System.Diagnostics.DebuggerNonUserCodeAttribute(), _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
		Public ReadOnly Property Action() As DataRowAction
			Get
				' Lets a handler tell, for example, a deletion from an added row before it decides
				' whether to read the row's values.
				Return Me.eventAction
			End Get
		End Property
	End Class

	''' <summary>
	''' Any method attached to a TASKS_RMRow change event must take this form: sender is the object
	''' raising the event, and e carries the row and the action.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
	Public Delegate Sub TASKS_RMRowChangeEventHandler(ByVal sender As Object, ByVal e As TASKS_RMRowChangeEvent)

	''' <summary>
	''' The matching signature for ASSIGNMENTS_RM_ByTaskGuidRow changes. A handler written for the
	''' TASKS_RM delegate cannot be attached here, because the argument types differ.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
	Public Delegate Sub ASSIGNMENTS_RM_ByTaskGuidRowChangeEventHandler(ByVal sender As Object, ByVal e As ASSIGNMENTS_RM_ByTaskGuidRowChangeEvent)

End Class
