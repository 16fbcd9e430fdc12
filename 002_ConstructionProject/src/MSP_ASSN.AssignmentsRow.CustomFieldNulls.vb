Option Explicit On
Option Strict Off

Partial Public Class MSP_ASSN
    Inherits Global.System.Data.DataSet

    Partial Public Class MSP_ASSIGNMENTSRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' This stores DBNull in the second cost field rather than zero. Afterwards the row records
        ''' that no cost was entered, not a cost of 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_COST2Null()
            ' The write goes through the row indexer, so it raises the table's ColumnChanging and
            ' ColumnChanged events. A row in its table with RowState Unchanged moves to Modified,
            ' or at EndEdit if an edit is open. RejectChanges brings the earlier cost back, and
            ' AcceptChanges keeps the null. If the column does not allow DBNull,
            ' NoNullAllowedException is raised; inside BeginEdit that happens at EndEdit. Writing
            ' to a deleted row fails with DeletedRowInaccessibleException.
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This returns True only when the stored value is DBNull. A cost of 0 is a value, so a row
        ''' holding 0 here returns False. A row cleared by SetASSN_COST3Null returns True until a
        ''' new cost is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_COST3Null() As Boolean
            ' IsNull reads the row's default version, which is the proposed value while BeginEdit
            ' is open. A clear made inside an edit therefore already reports True before EndEdit.
            ' A deleted row has no current value to read, so the call throws
            ' DeletedRowInaccessibleException.
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_COST3Column)
        End Function

        ''' <summary>
        ''' This setter and IsASSN_COST3Null use the same column object. After this call the test
        ''' returns True with no AcceptChanges needed in between.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_COST3Null()
            ' Convert.DBNull is the same object as DBNull.Value, so the field ends up equal to
            ' DBNull.Value. Calling this again on a field that is already cleared leaves it
            ' DBNull, so the stored value does not depend on how many times the method runs.
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DebuggerNonUserCodeAttribute makes the debugger step over this method under Just My
        ''' Code, so an exception thrown inside IsNull is shown at the caller's line rather than
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_COST4Null() As Boolean
            ' The column is passed as a DataColumn object rather than a name, so no name lookup
            ' takes place. IsNull throws ArgumentException if that column does not belong to the
            ' table this row is in.
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_COST4Column)
        End Function

        ''' <summary>
        ''' A ColumnChanging handler may replace e.ProposedValue, and the row stores whatever value
        ''' the handler leaves there. If a handler swaps DBNull for 0, IsASSN_COST4Null returns
        ''' False straight after this call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_COST4Null()
            ' The DataSet does not synchronise writes. Clearing fields on rows of one table from
            ' several threads at once, or while another thread reads them, needs a lock held by
            ' the caller.
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' This test only reads. No ColumnChanging or ColumnChanged event fires and RowState stays
        ''' as it was, so the test can run inside a ColumnChanged handler without triggering that
        ''' handler again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_COST5Null() As Boolean
            ' This overload looks only at the default version. IsNull(column,
            ' DataRowVersion.Original) tells whether the field was null before the current
            ' changes. An Added row has no Original version, so that overload throws
            ' VersionNotFoundException on it.
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_COST5Column)
        End Function

        ''' <summary>
        ''' On a row made by NewRow and not yet added to its table, the write still stores DBNull
        ''' and RowState stays Detached. Once the row is added it becomes Added, and the field is
        ''' null in its current version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_COST5Null()
            ' Any expression column in the same table that reads ASSN_COST5 is evaluated again
            ' after the write. As part of this call, its result can change or become DBNull, for
            ' example ASSN_COST5 * 2.
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST5Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' In a DataView RowFilter or DataTable.Select, a cleared field matches neither ASSN_COST6
        ''' = 0 nor ASSN_COST6 &lt;&gt; 0. Only ASSN_COST6 IS NULL selects such a row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_COST6Null() As Boolean
            ' In an expression column or a filter, ISNULL(ASSN_COST6, 0) turns a cleared field
            ' into 0. For a row cleared by SetASSN_COST6Null that expression gives 0, while this
            ' method still returns True.
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_COST6Column)
        End Function

        ''' <summary>
        ''' After the clear, a row that was Unchanged is Modified.
        ''' DataTable.GetChanges(DataRowState.Modified) then includes it, and HasChanges returns
        ''' True on a DataSet that holds the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_COST6Null()
            ' DataSet.WriteXml leaves a DBNull field out of the row's element, while 0 is written
            ' as 0. Reading that XML back gives DBNull again, so the difference between cleared
            ' and zero survives the round trip.
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST6Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A DataView sorted ascending on this column puts DBNull ahead of every value. For 4,
        ''' cleared and 6 the order is cleared, 4, 6, and descending gives 6, 4, cleared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_COST7Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_COST7Column)
        End Function

        ''' <summary>
        ''' Until AcceptChanges runs, the value held before the clear stays readable as the Original
        ''' version. If the field held 250, the Original version of ASSN_COST7Column still returns
        ''' 250 while the current version is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_COST7Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST7Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' When a DataView sorts or filters on this column, a clear moves the row within the view.
        ''' With a filter such as ASSN_COST8 IS NOT NULL the clear drops the row from the view, and
        ''' the view raises ListChanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_COST8Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_COST8Column)
        End Function

        ''' <summary>
        ''' Calling this from a ColumnChanged handler that listens to this same column raises the
        ''' events again for the new write. Without its own guard against re-entry, such a handler
        ''' keeps calling itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_COST8Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST8Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Min and Max also skip DBNull. For 4, cleared and 6, Min is 4 and Max is 6. Storing 0
        ''' instead of clearing makes Min 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_COST9Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_COST9Column)
        End Function

        ''' <summary>
        ''' Inside BeginEdit, CancelEdit discards the proposed DBNull. The field and
        ''' IsASSN_COST9Null then go back to what they were before the edit, and RowState does not
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_COST9Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST9Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Unless the column was given another DefaultValue, a row from NewRow starts with DBNull
        ''' here. This method therefore returns True before any value or clear has been written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_COST10Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_COST10Column)
        End Function

        ''' <summary>
        ''' Clearing changes a value but adds or removes no rows, so the table's Rows collection
        ''' keeps its count and order while each row is cleared in a loop.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_COST10Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_COST10Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For a flag field, a stored false or 0 is still a value and returns False here. Only
        ''' DBNull returns True, which is how the row tells "not set" apart from "set to false".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG1Null() As Boolean
            ' Converting the raw indexer value with CBool throws InvalidCastException on DBNull,
            ' so this test has to come before any such conversion of the flag.
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG1Null()
            ' Clearing stores DBNull, not false. Code that needs a definite flag must test
            ' IsASSN_FLAG1Null before treating the field as off.
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A filter of ASSN_FLAG2 = false leaves out cleared rows. When an unset flag should count
        ''' as off, ISNULL(ASSN_FLAG2, false) = false matches both false rows and cleared rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG2Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG2Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG2Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For three rows holding true, false and DBNull, Count(ASSN_FLAG3) gives 2 because the
        ''' cleared row is skipped. The filter ASSN_FLAG3 = true selects one row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG3Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG3Column)
        End Function

        ''' <summary>
        ''' The clear goes through the same indexer as any other write. On a row already in its
        ''' table, a column marked ReadOnly rejects it with ReadOnlyException and stores nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG3Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A null test followed by a read of the value is two separate reads, and another thread
        ''' could clear the field between them. Any lock the caller holds has to cover both reads
        ''' together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG4Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG4Column)
        End Function

        ''' <summary>
        ''' Each Set…Null method here clears exactly one column, and column events fire once per
        ''' call. Wrapping several clears on one row in BeginEdit and EndEdit moves the RowState
        ''' change and constraint checks to a single EndEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG4Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG4Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG5Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG5Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG6Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG6Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG6Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG6Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' After this clear, a DataView with RowStateFilter ModifiedCurrent shows the row with the
        ''' flag null, and ModifiedOriginal shows the flag as it was before.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG7Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG7Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG7Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG7Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG8Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG8Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG8Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG8Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' In ColumnChanged the row already holds the new value, and e.ProposedValue is DBNull for
        ''' this write. A handler that reacts to clearing can therefore test IsASSN_FLAG9Null there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG9Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG9Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG9Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG9Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG10Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG10Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG10Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG10Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG11Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG11Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG11Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG11Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG12Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG12Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG12Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG12Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG13Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG13Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG13Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG13Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG14Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG14Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG14Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG14Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DataRowVersion.Proposed exists only while an edit is open. Outside BeginEdit, the clear
        ''' goes straight to the current version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG15Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG15Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG15Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG15Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG16Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG16Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG16Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG16Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG17Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG17Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG17Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG17Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG18Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG18Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG18Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG18Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG19Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG19Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG19Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG19Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' As with every pair here, this test and its clear use the same column member,
        ''' ASSN_FLAG20Column, so the two always refer to one field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_FLAG20Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG20Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_FLAG20Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_FLAG20Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Number fields follow the same rule: 0 is a value and DBNull is none. DataTable aggregate
        ''' expressions skip DBNull. For the three values 4, cleared and 6, Sum is 10 and Count is
        ''' 2, so Avg is 5. With 0 in place of the clear, Count is 3 and Avg drops to about 3.3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_NUM1Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_NUM1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_NUM1Null()
            ' Clearing a number makes it absent rather than zero. Any total or average that should
            ' treat an empty field as 0 has to substitute that value itself after checking
            ' IsASSN_NUM1Null.
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM1Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' If ASSN_NUM2 is cleared on every row, DataTable.Compute of Sum(ASSN_NUM2) returns DBNull
        ''' rather than 0, while Count(ASSN_NUM2) returns 0. The Sum result needs the same null test
        ''' before it is converted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_NUM2Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_NUM2Column)
        End Function

        ''' <summary>
        ''' Converting a cleared raw value with CDec or CDbl throws InvalidCastException, because
        ''' DBNull has no numeric value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_NUM2Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_NUM3Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_NUM3Column)
        End Function

        ''' <summary>
        ''' A computed column such as ASSN_NUM3 * 2 yields DBNull for a cleared row but 0 for a row
        ''' holding 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_NUM3Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_NUM4Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_NUM4Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_NUM4Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM4Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Sum alone cannot tell the two cases apart: 4, cleared and 6 sum to 10, and 4, 0 and 6
        ''' also sum to 10. Only Count, Avg, Min and the null tests separate them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_NUM5Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_NUM5Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_NUM5Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM5Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_NUM6Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_NUM6Column)
        End Function

        ''' <summary>
        ''' A DataView filter of ASSN_NUM6 &gt; 5 excludes cleared rows along with rows holding 0 or
        ''' less.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_NUM6Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM6Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_NUM7Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_NUM7Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_NUM7Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM7Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_NUM8Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_NUM8Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_NUM8Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM8Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' In VB code, the raw value of a cleared field is the DBNull object, not Nothing. An Is
        ''' Nothing test misses it, and DBNull.Value.Equals(0) is False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_NUM9Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_NUM9Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_NUM9Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM9Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_NUM10Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_NUM10Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_NUM10Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM10Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_NUM11Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_NUM11Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_NUM11Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM11Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' To count cleared rows, select them with the filter ASSN_NUM12 IS NULL and count the rows
        ''' returned. Count(ASSN_NUM12) over those same rows is 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_NUM12Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_NUM12Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_NUM12Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM12Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsASSN_NUM13Null() As Boolean
            Return Me.IsNull(Me.tableMSP_ASSIGNMENTS.ASSN_NUM13Column)
        End Function

        ''' <summary>
        ''' Like every other Set…Null method here, this assigns through the DataRow indexer. All the
        ''' event, RowState, edit and exception behaviour noted on SetASSN_COST2Null applies to
        ''' ASSN_NUM13 as well.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetASSN_NUM13Null()
            Me(Me.tableMSP_ASSIGNMENTS.ASSN_NUM13Column) = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
