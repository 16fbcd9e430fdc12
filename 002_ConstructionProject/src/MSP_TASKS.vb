Option Strict Off
Option Explicit On

Partial Public Class MSP_TASKS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_TASKSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Clears this number field by storing DBNull. If the column does not allow nulls, the
        ''' assignment throws NoNullAllowedException and the row keeps its old value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_NUM14Null()
            ' The assignment goes through the DataRow indexer, so ColumnChanging and ColumnChanged
            ' fire, and an Unchanged row becomes Modified. A later update through a data adapter
            ' then sends the field as cleared.
            Me(Me.tableMSP_TASKS.TASK_NUM14Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull tests only for DBNull. A zero stored in a number field counts as a value, so a
        ''' task with TASK_NUM15 = 0 returns False here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_NUM15Null() As Boolean
            ' On a deleted row the current version no longer exists, so this call throws
            ' DeletedRowInaccessibleException. Check RowState first when looping over rows that
            ' may have been deleted.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_NUM15Column)
        End Function
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit the DBNull is only a proposed value. CancelEdit brings
        ''' back the earlier number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_NUM15Null()
            ' The column is looked up by its object, not by its name, so a change to ColumnName
            ' does not affect this line. The column object must belong to this row's table, or the
            ' indexer throws ArgumentException.
            Me(Me.tableMSP_TASKS.TASK_NUM15Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' During an edit, IsNull reads the proposed version. Calling SetTASK_NUM16Null and then
        ''' this method returns True even before EndEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_NUM16Null() As Boolean
            ' IsNull(column) reads the row's default version. To ask whether the field was empty
            ' before the last AcceptChanges, call IsNull with DataRowVersion.Original instead.
            ' That call throws VersionNotFoundException on an Added row, because such a row has no
            ' original version.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_NUM16Column)
        End Function
        
        ''' <summary>
        ''' Convert.DBNull and DBNull.Value are the same single instance, so either one marks the
        ''' field as empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_NUM16Null()
            ' Outside BeginEdit, the indexer opens and closes its own edit around this one
            ' assignment, so RowChanging and RowChanged fire once per call. Clearing several
            ' fields between one BeginEdit and EndEdit raises those row events only once, at
            ' EndEdit, while ColumnChanging and ColumnChanged still fire for each field.
            Me(Me.tableMSP_TASKS.TASK_NUM16Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' With Just My Code turned on, the debugger steps over these members, so a breakpoint
        ''' inside one is needed to stop here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_NUM17Null() As Boolean
            ' Reading a cleared field through Me(column) gives DBNull.Value, not Nothing, so an Is
            ' Nothing test misses it. This method, or Microsoft.VisualBasic.IsDBNull on the
            ' indexer result, matches what the setter below stores.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_NUM17Column)
        End Function
        
        ''' <summary>
        ''' These members carry the TypedDataSetGenerator attribute. Because the row class is
        ''' Partial, hand-written logic can go in a separate partial file and keep this one as the
        ''' generator wrote it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_NUM17Null()
            ' DataSet objects are safe for concurrent reads but not for writes. Calls to these
            ' setters from several threads on the same table need outside locking.
            Me(Me.tableMSP_TASKS.TASK_NUM17Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' With Option Strict Off, assigning Me(column) straight to an Integer or Double variable
        ''' compiles, but the implicit conversion throws InvalidCastException when the field holds
        ''' DBNull. Calling this method first keeps such code off that path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_NUM18Null() As Boolean
            ' On a row taken out of its table with Remove, or on an Added row after Delete, there
            ' is no record left to read, and this call throws RowNotInTableException instead of
            ' returning True.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_NUM18Column)
        End Function
        
        ''' <summary>
        ''' An Added row stays Added after this call. RejectChanges afterwards puts back the number
        ''' held before the call, as long as AcceptChanges has not run in between.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_NUM18Null()
            ' A ColumnChanging handler sees DBNull in e.ProposedValue and may replace it with
            ' another value, so after this call IsTASK_NUM18Null can still return False. An
            ' exception thrown from that handler leaves the old number stored.
            Me(Me.tableMSP_TASKS.TASK_NUM18Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Aggregates in DataTable.Compute skip DBNull. For three rows holding 10, DBNull and 20 in
        ''' this field, Sum gives 30 and Avg gives 15, whereas a stored 0 in place of the DBNull
        ''' would pull Avg down to 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_NUM19Null() As Boolean
            ' An expression column that multiplies this field, for example by 2, evaluates to
            ' DBNull on rows where this returns True. Wrapping the field in the expression
            ' function ISNULL with 0 as the fallback gives 0 there instead.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_NUM19Column)
        End Function
        
        ''' <summary>
        ''' Compared with writing 0, clearing keeps the row out of Compute sums and averages on this
        ''' column. A data adapter passes DBNull for the field, which the provider sends as SQL
        ''' NULL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_NUM19Null()
            ' Columns whose Expression refers to this field are evaluated again after the
            ' assignment, so they may turn to DBNull as a side effect of this call.
            Me(Me.tableMSP_TASKS.TASK_NUM19Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataTable.Select with an IS NULL filter on this column returns exactly the rows for
        ''' which this method returns True. A filter that compares the column with 0 returns none of
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_NUM20Null() As Boolean
            ' CInt, CDbl or Convert.ToInt32 on the raw value of a cleared field throws
            ' InvalidCastException rather than returning 0, so code that converts the indexer
            ' result must branch on this first. Field(Of Integer?) from DataSetExtensions gives
            ' Nothing for the same field.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_NUM20Column)
        End Function
        
        ''' <summary>
        ''' In a DataView sorted ascending on this column, rows cleared by this call come before
        ''' every row that holds a number, negative numbers included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_NUM20Null()
            ' The DataColumn overload of the indexer goes straight to the column and skips the
            ' name lookup of the string overload, which helps when this runs for many rows in a
            ' loop.
            Me(Me.tableMSP_TASKS.TASK_NUM20Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For date fields, DBNull is the only empty marker tested. DateTime.MinValue, or any other
        ''' placeholder date stored in the column, returns False here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_DATE1Null() As Boolean
            ' CDate on the raw value of a cleared date throws InvalidCastException, so code that
            ' formats or compares the field needs this check first. Field(Of DateTime?) from
            ' DataSetExtensions returns Nothing for the same field.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_DATE1Column)
        End Function
        
        ''' <summary>
        ''' Clears the date by storing DBNull. Writing DateTime.MinValue to the field instead would
        ''' leave IsTASK_DATE1Null returning False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_DATE1Null()
            ' WriteXml leaves out the element for a field holding DBNull, and ReadXml of a
            ' document without that element leaves the field DBNull. A cleared date therefore
            ' comes back cleared after an XML round trip.
            Me(Me.tableMSP_TASKS.TASK_DATE1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A RowFilter or Select expression that compares this column with a date leaves out rows
        ''' where this returns True, because a comparison with DBNull is not true in either
        ''' direction. Only an IS NULL test picks those rows up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_DATE2Null() As Boolean
            ' On a row made with NewRow and not yet added, the field starts at the column's
            ' DefaultValue. This returns True at once only when that default is DBNull, which
            ' holds unless the column sets another default.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_DATE2Column)
        End Function
        
        ''' <summary>
        ''' Once the row belongs to a table, a column marked ReadOnly rejects this call with
        ''' ReadOnlyException. On a new row not yet added, the same assignment goes through.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_DATE2Null()
            ' Calling this from a RowChanging handler for the same row throws
            ' InRowChangingEventException, so a row cannot be adjusted this way while its change
            ' is being validated.
            Me(Me.tableMSP_TASKS.TASK_DATE2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' When this returns True, the row's ItemArray holds DBNull.Value at this column's ordinal.
        ''' Code reading the whole row as an array needs the same test for each element.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_DATE3Null() As Boolean
            ' A Nullable(Of DateTime) variable cannot take the raw value when the field is DBNull,
            ' since the conversion throws InvalidCastException. This check picks between Nothing
            ' and the stored date.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_DATE3Column)
        End Function
        
        ''' <summary>
        ''' AcceptChanges after this call makes DBNull the original value too. RejectChanges can
        ''' then no longer bring back the earlier date, and the row drops out of GetChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_DATE3Null()
            Me(Me.tableMSP_TASKS.TASK_DATE3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A date that was never filled and one cleared through SetTASK_DATE4Null both return True
        ''' here. On a loaded row, RowState tells them apart: Modified for the cleared one,
        ''' Unchanged for the other as long as nothing else changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_DATE4Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_DATE4Column)
        End Function
        
        ''' <summary>
        ''' If this column is a child column of a ForeignKeyConstraint, DBNull is not checked
        ''' against the parent table. Clearing it leaves the row with no parent and raises no
        ''' constraint error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_DATE4Null()
            ' A DataView filtered or sorted on this column is updated by the assignment, so the
            ' row can move or leave that view while code is walking through it.
            Me(Me.tableMSP_TASKS.TASK_DATE4Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' GetChanges with DataRowState.Modified includes a row cleared here like any other edit.
        ''' This method only says the field is empty now, not whether it changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_DATE5Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_DATE5Column)
        End Function
        
        ''' <summary>
        ''' Calling this on a field that already holds DBNull still goes through the indexer and
        ''' raises ColumnChanging and ColumnChanged again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_DATE5Null()
            Me(Me.tableMSP_TASKS.TASK_DATE5Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The answer comes from the row's own record in memory; nothing is read from the data
        ''' store. A change made there after the fill shows up only when the table is filled again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_DATE6Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_DATE6Column)
        End Function
        
        ''' <summary>
        ''' After this call, GetChanges returns a copy containing the row with DBNull in this field.
        ''' That copy is what a data adapter's Update hands to its update or insert command.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_DATE6Null()
            Me(Me.tableMSP_TASKS.TASK_DATE6Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Code that finds the latest date across rows must skip rows where this returns True. The
        ''' Max aggregate of DataTable.Compute skips them by itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_DATE7Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_DATE7Column)
        End Function
        
        ''' <summary>
        ''' On a row already marked Deleted, the assignment throws DeletedRowInaccessibleException,
        ''' so the same RowState check that guards the Is...Null methods is needed before this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_DATE7Null()
            Me(Me.tableMSP_TASKS.TASK_DATE7Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An expression column using ISNULL with this column and a fallback date supplies a value
        ''' for rows where this returns True, without a per-row check in code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_DATE8Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_DATE8Column)
        End Function
        
        ''' <summary>
        ''' The column object is shared by every row of the table, but the assignment writes only
        ''' this row's record, so other tasks keep their dates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_DATE8Null()
            Me(Me.tableMSP_TASKS.TASK_DATE8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_DATE9Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_DATE9Column)
        End Function
        
        ''' <summary>
        ''' A ColumnChanged handler runs with DBNull already stored as the row's value, so a handler
        ''' that calls IsTASK_DATE9Null on e.Row sees True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_DATE9Null()
            Me(Me.tableMSP_TASKS.TASK_DATE9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Any code holding the row or its table can assign this field, so the result can change
        ''' between two calls. Read it right before using the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_DATE10Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_DATE10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_DATE10Null()
            Me(Me.tableMSP_TASKS.TASK_DATE10Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An empty string is a value, not a null. A text field holding "" returns False here, so a
        ''' check for a blank field needs both this call and a length test.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT1Null() As Boolean
            ' DBNull.Value.ToString() returns an empty string, so a cleared field formats like "",
            ' but CStr on the raw value throws InvalidCastException. Output code and conversion
            ' code therefore need different handling.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT1Column)
        End Function
        
        ''' <summary>
        ''' Clears the field to DBNull, not to an empty string. The two states look alike on screen
        ''' but give different results from IsTASK_TEXT1Null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT1Null()
            ' MaxLength is not checked against DBNull, so clearing passes that check, whereas
            ' storing a string longer than MaxLength throws ArgumentException.
            Me(Me.tableMSP_TASKS.TASK_TEXT1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Text searches with LIKE in a RowFilter or Select miss rows where this returns True. A
        ''' search that should also list tasks with no text needs an added IS NULL condition.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT2Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT2Column)
        End Function
        
        ''' <summary>
        ''' An expression column that joins this field with other text turns to DBNull once this
        ''' runs, so a derived label goes empty instead of showing the remaining text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT2Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Whitespace also counts as a value. A stored string of one space returns False here, so a
        ''' blank check has to trim it to "" and then test for length 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT3Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT3Column)
        End Function
        
        ''' <summary>
        ''' After this call, WriteXml leaves out the element for the field, while an empty string is
        ''' written as an empty element, so the two states stay apart in XML.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT3Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataTable.CaseSensitive has no bearing here, since only DBNull is tested and no string
        ''' comparison takes place.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT4Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT4Column)
        End Function
        
        ''' <summary>
        ''' In a DataView sorted ascending on this column, clearing moves the row ahead of every row
        ''' with text, rows holding an empty string included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT4Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT5Null() As Boolean
            ' Only the value already in the row is read, so text typed into a bound control counts
            ' here only after the binding has written it to the row.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT5Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT6Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT6Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT7Null() As Boolean
            ' Equals("") on the raw value is False for DBNull, and an empty string's
            ' Equals(DBNull.Value) is False too, so each state needs its own test.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT7Null()
            ' An Added row stays Added after this, so the adapter inserts it with DBNull for this
            ' field rather than sending an update.
            Me(Me.tableMSP_TASKS.TASK_TEXT7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT8Null() As Boolean
            ' Looping over rows with this check visits each row in turn. For repeated lookups, a
            ' DataView whose RowFilter uses IS NULL on this column keeps its own index of the
            ' matching rows.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT8Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT9Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT9Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT10Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT10Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT11Null() As Boolean
            ' Nothing is cached; each call reads the row afresh, so a field cleared by a
            ' ColumnChanged handler is seen at once.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT11Null()
            ' A ColumnChanged handler that calls this setter for the same column raises
            ' ColumnChanged again. Such a handler has to check IsTASK_TEXT11Null first, or it
            ' keeps calling itself.
            Me(Me.tableMSP_TASKS.TASK_TEXT11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT12Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT12Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT13Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT13Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT14Null() As Boolean
            ' DataTable.Copy and ImportRow carry DBNull across, so a copied row gives the same
            ' answer here as the row it came from.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT14Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT15Null() As Boolean
            ' The Field(Of String) method from DataSetExtensions returns Nothing for a field where
            ' this returns True, so code using it tests for Nothing instead of calling this.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT15Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT16Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT16Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT17Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT17Null()
            ' Handlers for ColumnChanging and ColumnChanged get this same column object in
            ' e.Column, so they can pick out this field by reference rather than by name.
            Me(Me.tableMSP_TASKS.TASK_TEXT17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT18Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT18Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT19Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT19Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT20Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT20Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT21Null() As Boolean
            ' Select with an expression that compares the column with '' finds stored empty
            ' strings only. Rows where this returns True need IS NULL, and a filter that wants
            ' both joins the two tests with OR.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT21Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT21Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT21Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT22Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT22Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT22Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT22Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT23Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT23Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT23Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT23Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT24Null() As Boolean
            ' String.IsNullOrEmpty cannot take the raw value without a conversion to String, and
            ' that conversion throws for DBNull, so this call comes first in a blank test.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT24Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT24Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT24Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT25Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT25Null()
            ' The old text leaves the current version, but until AcceptChanges, reading the column
            ' with DataRowVersion.Original still returns it on a row that was Unchanged before the
            ' call.
            Me(Me.tableMSP_TASKS.TASK_TEXT25Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT26Null() As Boolean
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT26Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTASK_TEXT26Null()
            Me(Me.tableMSP_TASKS.TASK_TEXT26Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTASK_TEXT27Null() As Boolean
            ' To treat a task as having no text at all, each TASK_TEXT field needs its own test:
            ' IsNull for DBNull plus a length check for empty strings.
            Return Me.IsNull(Me.tableMSP_TASKS.TASK_TEXT27Column)
        End Function
        
    End Class
    
End Class
