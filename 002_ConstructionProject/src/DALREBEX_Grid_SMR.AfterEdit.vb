' Takes a finished cell edit in the SMR grid and pushes the typed value into the open Microsoft
' Project model. The edited column is matched by its data property name, and each column has its
' own branch. A branch parses the text, checks it, asks the user to confirm when other assignments
' would be overwritten, and then calls a *_changing helper whose Boolean result becomes e.Cancel.
' All branches run inside one Project undo transaction named after the column. Task rows find
' their task through the TaskID cell, while nested resource rows use the TaskID_Nested and
' AssgID_Nested cells to find a task and one of its assignments. Only an accepted edit moves focus
' one cell down and refreshes the other open grids.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject
Imports ConstructionProject.My.Resources

Partial Public Class DALREBEX_Grid_SMR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setting e.Cancel to True rejects the edit. Branches that assign e.Value replace the typed
    ''' text with the normalized text the cell should show. Each *_changing helper called here
    ''' signals rejection by returning True, so its result is copied straight into e.Cancel.
    ''' </summary>
    Private Sub WinGrid1_AfterEdit(sender As Object, e As WinFrame.WinGrid.GridAfterEditEventArgs) Handles _
        SGrid_SMR.AfterEdit
        ' Saves whether assignment before-change events are allowed and switches them off while
        ' this handler writes Project fields. The saved state is put back only after the undo
        ' transaction has closed, and it is also put back when the outer Catch swallowed an
        ' exception.
        Dim acb = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If acb Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        Cursor = Cursors.WaitCursor
        Try
            ' Each edit gets a fresh GUID for its undo transaction. The transaction label is a
            ' fixed prefix plus the column's property name, so every edit is recorded as one undo
            ' step tagged with its column.
            Dim snapshot As Guid = Guid.NewGuid()
            pj.Application.OpenUndoTransaction(DALREBEX_Constants.undo_smr_prfx + e.Column.DataPropertyName, snapshot)
            Select Case e.Column.DataPropertyName
                Case TaskName.DataPropertyName
                    ' Forbidden characters are replaced by spaces. A name that comes back null or
                    ' empty rejects the edit rather than renaming the task.
                    Dim newname As String = Misc.ReplaceForbiddenSymbolsForTaskname(e.Value.ToString, " ")
                    If Not String.IsNullOrEmpty(newname) Then
                        Dim t As MSProject.Task = pj.Tasks.UniqueID(e.Row.GetCellValue(TaskID))
                        ' The cleaned name goes both into the cell and into the Project task, so
                        ' the grid shows what was actually stored.
                        e.Value = newname
                        t.Name = newname
                    Else
                        e.Cancel = True
                    End If
                Case CodeName.DataPropertyName
                    ' CodeName_Changing returns the code to display, or null/empty to reject. Only
                    ' the displayed value is set here, so any write to the task is left to that
                    ' helper.
                    Dim newcode As String = CodeName_Changing(e.Row, e.Value.ToString)
                    If Not String.IsNullOrEmpty(newcode) Then
                        e.Value = newcode
                    Else
                        e.Cancel = True
                    End If
                Case FValue.DataPropertyName
                    Dim fv As Double
                    ' The text is trimmed before parsing. Unparseable input shows a format message
                    ' and cancels without touching the task.
                    If Double.TryParse(Trim(e.Value), fv) Then
                        e.Cancel = FValue_changing(e.Row, fv, Nothing)
                    Else
                        MsgBox(DALREBEXLoc_messages.NotFormat_FV, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End If
                Case "FValue_Nested"
                    Dim fv As Double
                    ' Nested rows carry the quantity on the assignment row. The parsed number goes
                    ' to FValue_Nested_changing, which decides whether to accept it.
                    If Double.TryParse(Trim(e.Value), fv) Then
                        e.Cancel = FValue_Nested_changing(e.Row, fv)
                    Else
                        MsgBox(DALREBEXLoc_messages.NotFormat_FV, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End If
                Case "Consumption_Nested"
                    Dim v As Double
                    ' Only the text before the first space is parsed, after leading blanks are
                    ' removed. For example, "2.5 X/Y" parses as 2.5 and the unit text is ignored.
                    If Double.TryParse(Split(LTrim(e.Value), " ")(0), v) Then
                        Dim t As MSProject.Task = pj.Tasks.UniqueID(e.Row.GetCellValue(e.Row.Grid.Columns("TaskID_Nested")))
                        ' The edit starts as rejected, so a missing task or a zero Number20 falls
                        ' through with the cell unchanged.
                        e.Cancel = True
                        If Not t Is Nothing Then
                            If Not t.Number20.Equals(0.0) Then
                                ' The consumption is scaled by the task's Number20 to get the
                                ' nested quantity. For example, v = 2.5 with Number20 = 40 passes
                                ' 100 to FValue_Nested_changing.
                                e.Cancel = FValue_Nested_changing(e.Row, v * t.Number20)
                                If Not e.Cancel Then
                                    Dim a As MSProject.Assignment = DALREBEX_Grid_SMR_LoadRefresh.GetAssignmentByIndex(t, e.Row.GetCellValue(e.Row.Grid.Columns("AssgID_Nested")))
                                    ' On success the cell is rebuilt as the consumption rounded to
                                    ' four decimals, followed by the assignment's Text30 and the
                                    ' task's Text30 joined by a slash.
                                    e.Value = String.Format("{0} {1}/{2}", Math.Round(v, 4), a.Text30, t.Text30)
                                End If
                            End If
                        End If
                    Else
                        MsgBox(DALREBEXLoc_messages.NotFormat_Consumption, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End If
                Case "TaskPerformance_Nested"
                    Dim t As MSProject.Task = pj.Tasks.UniqueID(e.Row.GetCellValue(e.Row.Grid.Columns("TaskID_Nested")))
                    ' Rejected by default. Only paths that reach Performance_changing, or that
                    ' clear a zero value, can accept the edit.
                    e.Cancel = True
                    If Not t Is Nothing Then
                        If Not t.Number20.Equals(0.0) Then
                            Dim v As Double
                            ' The number is the text before " {Text30}/". If Text30 is "X", then
                            ' "12.5 X/…" parses as 12.5. Text without that separator is parsed
                            ' whole.
                            If Double.TryParse(Split(e.Value, $" {t.Text30}/")(0), v) Then
                                Dim mp As Double = 0
                                ' fa is the index of the edited assignment, taken from the hidden
                                ' AssgID_Nested column.
                                Dim fa As Long = e.Row.GetCellValue(e.Row.Grid.Columns("AssgID_Nested"))
                                Dim faa As MSProject.Assignment = Nothing
                                Dim mpa As MSProject.Assignment = Nothing
                                ' Scans the task's other assignments that are not Flag20. Parsed
                                ' Text22 values of material assignments are summed into mp, and a
                                ' work assignment with a nonzero value is remembered in mpa (the
                                ' last such one wins). Because every path through the Try ends in
                                ' Continue For, the faa check below is reached only by Flag20
                                ' assignments or by the edited one.
                                For Each ass As MSProject.Assignment In t.Assignments
                                    If Not ass.Flag20 AndAlso ass.Index <> fa Then
                                        Try
                                            Dim mpv As Double = 0
                                            Dim astxt = ass.Text22
                                            If Not String.IsNullOrEmpty(astxt) AndAlso
                                               Double.TryParse(Split(astxt, $" {t.Text30}/")(0), mpv) Then
                                                If ass.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                                                    mp += mpv
                                                ElseIf ass.ResourceType = PjResourceTypes.pjResourceTypeWork AndAlso
                                                       mpv <> 0 Then
                                                    mpa = ass
                                                End If
                                            End If
                                            Continue For
                                        Catch
                                            Continue For
                                        End Try
                                    End If
                                    If ass.Index = fa Then faa = ass
                                Next
                                If Not faa Is Nothing Then
                                    ' Work and material performance are kept exclusive per task.
                                    ' Editing one kind asks before clearing the performance texts
                                    ' of the other kind.
                                    Select Case faa.ResourceType
                                        Case PjResourceTypes.pjResourceTypeWork
                                            ' Other material assignments already carry
                                            ' performance. With the user's OK their Text22 is
                                            ' cleared; Cancel leaves Exit Select with e.Cancel
                                            ' still True.
                                            If Not mp.Equals(0.0) Then
                                                Dim a = MsgBox(String.Format(DALREBEXLoc_messages.SMR_AfterEdit_PerfWork),
                                                                MsgBoxStyle.OkCancel,
                                                                DALREBEXLoc_messages.SMR_AfterEdit_ResChng_title)
                                                If a = MsgBoxResult.Ok Then
                                                    For Each ass As MSProject.Assignment In t.Assignments
                                                        If ass.ResourceType = PjResourceTypes.pjResourceTypeMaterial AndAlso
                                                            Not ass.Flag20 Then ass.Text22 = String.Empty
                                                    Next
                                                Else
                                                    e.Cancel = True
                                                    Exit Select
                                                End If
                                            End If
                                            If Not v.Equals(0.0) Then
                                                ' The other work assignments' performance texts are
                                                ' saved and then cleared before Performance_changing
                                                ' runs, so the edited assignment is the only work
                                                ' source. The saved texts can be restored if that
                                                ' call rejects the value.
                                                Dim savedPerf As New Dictionary(Of MSProject.Assignment, String)
                                                For Each ass As MSProject.Assignment In t.Assignments
                                                    If ass.ResourceType = PjResourceTypes.pjResourceTypeWork AndAlso
                                                        ass.Index <> faa.Index Then savedPerf(ass) = ass.Text22 : ass.Text22 = String.Empty
                                                Next
                                                e.Cancel = Performance_changing(e.Row, v)
                                                If Not e.Cancel Then
                                                    ' The format gives group separators and one to four
                                                    ' decimals. For example, 1234.5 becomes "1,234.5"
                                                    ' and 12 becomes "12.0", followed by Text30, a slash
                                                    ' and DALREBEX_Constants.d.
                                                    faa.Text22 = $"{Format(v, "#,###,##0.0###")} {t.Text30}/{DALREBEX_Constants.d}"
                                                    e.Value = faa.Text22
                                                Else
                                                    ' A rejected change puts back the other work
                                                    ' assignments' performance texts.
                                                    For Each kept In savedPerf
                                                        kept.Key.Text22 = kept.Value
                                                    Next
                                                End If
                                            Else
                                                ' A zero performance only clears this assignment's
                                                ' text and is accepted without calling
                                                ' Performance_changing.
                                                faa.Text22 = String.Empty
                                                e.Value = String.Empty
                                                e.Cancel = False
                                            End If
                                        Case PjResourceTypes.pjResourceTypeMaterial
                                            ' A work assignment already has performance.
                                            ' Confirming clears Text22 on all work assignments of
                                            ' the task, including Flag20 ones, before the material
                                            ' value is written.
                                            If Not mpa Is Nothing Then
                                                Dim a = MsgBox(
                                                        String.Format(DALREBEXLoc_messages.SMR_AfterEdit_PerfMat,
                                                                      mpa.ResourceName), MsgBoxStyle.OkCancel,
                                                        DALREBEXLoc_messages.SMR_AfterEdit_ResChng_title)
                                                If a = MsgBoxResult.Ok Then
                                                    For Each ass As MSProject.Assignment In t.Assignments
                                                        If ass.ResourceType = PjResourceTypes.pjResourceTypeWork Then _
                                                            ass.Text22 = String.Empty
                                                    Next
                                                Else
                                                    e.Cancel = True
                                                    Exit Select
                                                End If
                                            End If
                                            ' The previous text is kept so it can be put back if
                                            ' Performance_changing rejects the new total.
                                            Dim savePerf As String = faa.Text22
                                            If Not v.Equals(0.0) Then
                                                faa.Text22 = $"{Format(v, "#,###,##0.0###")} {t.Text30}/{DALREBEX_Constants.d}"
                                            Else
                                                faa.Text22 = String.Empty
                                            End If
                                            ' Task performance is the sum over material
                                            ' assignments: for example, mp = 10 from other
                                            ' materials plus v = 5 sends 15. If both are zero,
                                            ' nothing is recalculated and the cleared text is
                                            ' accepted.
                                            If Not mp.Equals(0.0) Then
                                                e.Cancel = Performance_changing(e.Row, mp + v)
                                            ElseIf Not v.Equals(0.0) Then
                                                e.Cancel = Performance_changing(e.Row, v)
                                            Else
                                                e.Cancel = False
                                            End If
                                            If Not e.Cancel Then
                                                e.Value = faa.Text22
                                            Else
                                                faa.Text22 = savePerf
                                            End If
                                    End Select
                                End If
                            Else
                                ' The value failed to parse. The message is shown and e.Cancel
                                ' stays True from the default set above.
                                MsgBox(DALREBEXLoc_messages.NotFormat_Performance, MsgBoxStyle.Exclamation)
                            End If
                        End If
                    End If
                Case "Units_Nested"
                    Dim t As MSProject.Task = pj.Tasks.UniqueID(e.Row.GetCellValue(e.Row.Grid.Columns("TaskID_Nested")))
                    ' Rejected by default. The edit is accepted only through the work-resource
                    ' path below, and only when Duration_changing allows it.
                    e.Cancel = True
                    If Not t Is Nothing Then
                        If Not t.Number20.Equals(0.0) Then
                            Dim rateS As Double
                            Dim faa As MSProject.Assignment = DALREBEX_Grid_SMR_LoadRefresh.GetAssignmentByIndex(t, e.Row.GetCellValue(e.Row.Grid.Columns("AssgID_Nested")))
                            ' The edit needs an existing assignment, nonzero Work, and a nonzero
                            ' parsed rate, because all three feed the duration division below. Any
                            ' other input leaves the edit rejected.
                            If Not faa Is Nothing AndAlso
                               Not faa.Work.Equals(0.0) AndAlso
                               Double.TryParse(e.Value, rateS) AndAlso
                               Not rateS.Equals(0.0) Then
                                Select Case faa.ResourceType
                                    Case PjResourceTypes.pjResourceTypeWork

                                        Dim mpa As MSProject.Assignment = Nothing
                                        ' Looks for the first material assignment, not Flag20,
                                        ' that already has a performance text. Its resource name
                                        ' is shown in the confirmation.
                                        For Each ass As MSProject.Assignment In t.Assignments
                                            If Not ass.Flag20 AndAlso
                                               ass.ResourceType = PjResourceTypes.pjResourceTypeMaterial AndAlso
                                               Not String.IsNullOrEmpty(ass.Text22) Then
                                                mpa = ass
                                                Exit For
                                            End If
                                        Next
                                        If Not mpa Is Nothing Then
                                            Dim a = MsgBox(
                                                        String.Format(DALREBEXLoc_messages.SMR_AfterEdit_Unit,
                                                                      mpa.ResourceName), MsgBoxStyle.OkCancel,
                                                        DALREBEXLoc_messages.SMR_AfterEdit_ResChng_title)
                                            ' OK clears performance on every non-Flag20 material
                                            ' assignment. Cancel keeps e.Cancel True and leaves
                                            ' the inner Select.
                                            If a = MsgBoxResult.Ok Then
                                                For Each ass As MSProject.Assignment In t.Assignments
                                                    If ass.ResourceType = PjResourceTypes.pjResourceTypeMaterial AndAlso
                                                        Not ass.Flag20 Then ass.Text22 = String.Empty
                                                Next
                                            Else
                                                e.Cancel = True
                                                Exit Select
                                            End If
                                        End If
                                        ' Project reports Work in minutes, so dividing by 60 ×
                                        ' hours per day × rate gives days. For example, Work =
                                        ' 4800 with 8 hours per day and a rate of 2 gives 4800 /
                                        ' 960 = 5 days.
                                        Dim newD As Double = faa.Work / (60 * pj.HoursPerDay * rateS)
                                        ' The new duration goes through the same helper as a
                                        ' direct duration edit, and its result decides acceptance.
                                        e.Cancel = Duration_changing(e.Row, newD, Nothing)
                                        If Not e.Cancel Then
                                            ' Once the duration is accepted, the edited assignment
                                            ' becomes the task's only performance source among
                                            ' non-Flag20 assignments.
                                            For Each ass As MSProject.Assignment In t.Assignments
                                                If Not ass.Flag20 AndAlso
                                                   Not ass.Index.Equals(faa.Index) Then ass.Text22 = String.Empty
                                            Next
                                            ' Number17 is read after Duration_changing has run, so
                                            ' the text shows the task value as updated by that
                                            ' call. The typed rate is stored in Number19.
                                            faa.Text22 = $"{Format(t.Number17, "#,###,##0.0###")} {t.Text30}/{DALREBEX_Constants.d}"
                                            faa.Number19 = rateS
                                        End If
                                    Case PjResourceTypes.pjResourceTypeMaterial
                                End Select
                            End If
                        End If
                    End If
                Case "Prorated"
                    Try
                        ' The check box value is compared with CheckState.Checked to get a
                        ' Boolean. A value that cannot be compared or processed raises an
                        ' exception, which shows a format message and rejects the edit.
                        e.Cancel = Prorated_changing(e.Row, e.Value = CheckState.Checked)
                    Catch
                        MsgBox(DALREBEXLoc_messages.NotFormat_Prorated, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End Try
                ' No code runs here, so the edit keeps e.Cancel False and the Undo button is still
                ' enabled.
                Case ItemCostINdetailed.DataPropertyName, ItemCostOUTdetailed.DataPropertyName 'не изменять Читать
                Case "CostRateTableIN"
                    Try
                        ' The typed number is cast to the RateTablesApplied enum, and the cell
                        ' keeps that value. Non-numeric text throws and is reported by the Catch
                        ' below.
                        e.Value = CType(CInt(e.Value), DALREBEX_Constants.RateTablesApplied)
                        Dim t As MSProject.Task = pj.Tasks.UniqueID(e.Row.GetCellValue(e.Row.Grid.Columns("TaskID_Nested")))
                        Dim a As MSProject.Assignment = DALREBEX_Grid_SMR_LoadRefresh.GetAssignmentByIndex(t, e.Row.GetCellValue(e.Row.Grid.Columns("AssgID_Nested")))
                        ' An assignment with Flag14 set is locked for incoming cost. The user is
                        ' told, and the edit is rejected.
                        If Not a.Flag14 Then
                            a.Number12 = e.Value
                            If t.Flag14 Then
                                ' When the task's Flag14 is set, the whole task's incoming item
                                ' cost is recalculated instead of just this assignment.
                                DALREBEX_Grid_SMR_LoadRefresh.ItemCostInRecalculate(t)
                            ElseIf Not a.Number12.Equals(0.0) AndAlso a.Number12 < 6 _
                                AndAlso Not a.Number20.Equals(0.0) Then
                                ' Number12 holds a 1-based table choice and CostRateTable is
                                ' 0-based, so pc is the current table in the same 1-based form.
                                ' Only choices 1 to 5 with a nonzero Number20 get a per-assignment
                                ' calculation.
                                Dim pc = CShort(a.CostRateTable + 1)
                                If pc <> a.Number12 Then
                                    ' Temporarily switches to the chosen table so Cost is read at
                                    ' that table's rates, stores Cost/Number20 in Cost2 and the
                                    ' full Cost in Cost5, then restores the original table. For
                                    ' example, current table 0 gives pc = 1, and a choice of 3
                                    ' reads cost under table 2 before switching back to 0.
                                    a.CostRateTable = a.Number12 - 1
                                    a.Cost2 = a.Cost / a.Number20
                                    a.Cost5 = a.Cost
                                    a.CostRateTable = pc - 1
                                Else
                                    ' The chosen table is already active, so the cost is read
                                    ' directly with no switch.
                                    a.Cost2 = a.Cost / a.Number20
                                    a.Cost5 = a.Cost
                                End If
                            ElseIf a.Task.Cost2 = a.Cost2 Then
                                a.Cost2 = a.Task.Cost2
                            End If
                        Else
                            MsgBox(DALREBEXLoc_messages.SMR_AfterEdit_CostIN,
                                   MsgBoxStyle.Information, DALREBEXLoc_messages.NotChange)
                            e.Cancel = True
                        End If
                    Catch
                        MsgBox(DALREBEXLoc_messages.NotFormat_CostRateTableIN, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End Try
                Case "CostRateTableOUT"
                    Try
                        e.Value = CType(CInt(e.Value), DALREBEX_Constants.RateTablesApplied)
                        Dim t As MSProject.Task = pj.Tasks.UniqueID(e.Row.GetCellValue(e.Row.Grid.Columns("TaskID_Nested")))
                        Dim a As MSProject.Assignment = DALREBEX_Grid_SMR_LoadRefresh.GetAssignmentByIndex(t, e.Row.GetCellValue(e.Row.Grid.Columns("AssgID_Nested")))
                        ' Outgoing rate-table choice is handled like the incoming one, using
                        ' Number13, Cost3, Cost8 and the task's Flag15. There is no Flag14 lock
                        ' check in this branch.
                        a.Number13 = e.Value
                        If t.Flag15 Then
                            DALREBEX_Grid_SMR_LoadRefresh.ItemCostOUTRecalculate(t)
                        ElseIf Not a.Number13.Equals(0.0) AndAlso a.Number13 < 6 _
                            AndAlso Not a.Number20.Equals(0.0) Then
                            Dim pc = CShort(a.CostRateTable + 1)
                            If pc <> a.Number13 Then
                                a.CostRateTable = a.Number13 - 1
                                a.Cost3 = a.Cost / a.Number20
                                a.Cost8 = a.Cost
                                a.CostRateTable = pc - 1
                            Else
                                a.Cost3 = a.Cost / a.Number20
                                a.Cost8 = a.Cost
                            End If
                        ElseIf a.Task.Cost3 = a.Cost3 Then
                            a.Cost3 = a.Task.Cost3
                        End If
                    Catch
                        MsgBox(DALREBEXLoc_messages.NotFormat_CostRateTableOUT, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End Try
                Case "ItemCostIN_Res"
                    Dim t As MSProject.Task = pj.Tasks.UniqueID(e.Row.GetCellValue(e.Row.Grid.Columns("TaskID_Nested")))
                    ' Incoming item cost of a nested resource can only be changed when the
                    ' assignment's Flag14 is not set. Otherwise the user is told the value is
                    ' fixed.
                    If Not DALREBEX_Grid_SMR_LoadRefresh.GetAssignmentByIndex(t, e.Row.GetCellValue(e.Row.Grid.Columns("AssgID_Nested"))).Flag14 Then
                        Dim v As Double
                        ' PPInterop.ParseNumber is used for cost columns, while other branches use
                        ' Double.TryParse.
                        If PPInterop.ParseNumber(e.Value, v) Then
                            e.Cancel = ItemCostIN_Res_changing(e.Row, v)
                        Else
                            MsgBox(DALREBEXLoc_messages.NotFormat_ItemCost, MsgBoxStyle.Exclamation)
                            e.Cancel = True
                        End If
                    Else
                        MsgBox(DALREBEXLoc_messages.SMR_AfterEdit_CostIN,
                               MsgBoxStyle.Information, DALREBEXLoc_messages.NotChange)
                        e.Cancel = True
                    End If
                Case "ItemCostOUT_Res"
                    Dim t As MSProject.Task = pj.Tasks.UniqueID(e.Row.GetCellValue(e.Row.Grid.Columns("TaskID_Nested")))
                    Dim a As MSProject.Assignment = DALREBEX_Grid_SMR_LoadRefresh.GetAssignmentByIndex(t, e.Row.GetCellValue(e.Row.Grid.Columns("AssgID_Nested")))
                    Dim v As Double
                    If PPInterop.ParseNumber(e.Value, v) Then
                        e.Cancel = ItemCostOUT_Res_changing(e.Row, v)
                    Else
                        MsgBox(DALREBEXLoc_messages.NotFormat_ItemCost, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End If
                ' The typed total cost is turned into a unit cost by dividing by the row's nested
                ' quantity.
                Case "CostIN_Res"
                    Dim t As MSProject.Task = pj.Tasks.UniqueID(e.Row.GetCellValue(e.Row.Grid.Columns("TaskID_Nested")))
                    If Not DALREBEX_Grid_SMR_LoadRefresh.GetAssignmentByIndex(t, e.Row.GetCellValue(e.Row.Grid.Columns("AssgID_Nested"))).Flag14 Then
                        Dim v As Double
                        If PPInterop.ParseNumber(e.Value, v) Then
                            ' A total is split over the quantity: for example, 5000 over q = 20
                            ' sends 250 as the item cost. A zero or negative quantity rejects the
                            ' edit, which also avoids dividing by zero.
                            Dim q As Double = e.Row.GetCellValue(e.Row.Grid.Columns("FValue_Nested"))
                            If q > 0 Then
                                e.Cancel = ItemCostIN_Res_changing(e.Row, v / q)
                            Else
                                e.Cancel = True
                            End If
                        Else
                            MsgBox(DALREBEXLoc_messages.NotFormat_Cost, MsgBoxStyle.Exclamation)
                            e.Cancel = True
                        End If
                    Else
                        MsgBox(DALREBEXLoc_messages.SMR_AfterEdit_CostIN,
                               MsgBoxStyle.Information, DALREBEXLoc_messages.NotChange)
                        e.Cancel = True
                    End If
                Case "CostOUT_Res"
                    Dim t As MSProject.Task = pj.Tasks.UniqueID(e.Row.GetCellValue(e.Row.Grid.Columns("TaskID_Nested")))
                    Dim a As MSProject.Assignment = DALREBEX_Grid_SMR_LoadRefresh.GetAssignmentByIndex(t, e.Row.GetCellValue(e.Row.Grid.Columns("AssgID_Nested")))
                    Dim v As Double
                    If PPInterop.ParseNumber(e.Value, v) Then
                        ' Same conversion as CostIN_Res, for the outgoing side: the total divided
                        ' by a positive quantity becomes the outgoing item cost.
                        Dim q As Double = e.Row.GetCellValue(e.Row.Grid.Columns("FValue_Nested"))
                        If q > 0 Then
                            e.Cancel = ItemCostOUT_Res_changing(e.Row, v / q)
                        Else
                            e.Cancel = True
                        End If
                    Else
                        MsgBox(DALREBEXLoc_messages.NotFormat_Cost, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End If
                Case "VA_Res"
                    Dim t As MSProject.Task = pj.Tasks.UniqueID(e.Row.GetCellValue(e.Row.Grid.Columns("TaskID_Nested")))
                    Dim a As MSProject.Assignment = DALREBEX_Grid_SMR_LoadRefresh.GetAssignmentByIndex(t, e.Row.GetCellValue(e.Row.Grid.Columns("AssgID_Nested")))
                    Dim v As Double
                    If Double.TryParse(e.Value, v) Then
                        ' The percentage must lie strictly between -100 and 100, so the divisor 1
                        ' - v/100 stays between 0 and 2 and never reaches zero.
                        If v < 100 And v > -100 Then
                            Dim b As Double
                            If PPInterop.ParseNumber(e.Row.GetCellValue(e.Row.Grid.Columns("ItemCostIN_Res")), b) Then
                                If b > 0 Then
                                    ' The outgoing item cost is set so that v% of it is margin
                                    ' over the incoming cost. For example, incoming 100 with v =
                                    ' 20 gives 100 / 0.8 = 125.
                                    e.Cancel = ItemCostOUT_Res_changing(e.Row, b / (1 - v / 100))
                                Else
                                    e.Cancel = True
                                End If
                            Else
                                e.Cancel = True
                            End If
                        Else
                            e.Cancel = True
                        End If
                    Else
                        MsgBox(DALREBEXLoc_messages.NotFormat_VA, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End If

                Case "VAvalue_Res"
                    Dim t As MSProject.Task = pj.Tasks.UniqueID(e.Row.GetCellValue(e.Row.Grid.Columns("TaskID_Nested")))
                    Dim a As MSProject.Assignment = DALREBEX_Grid_SMR_LoadRefresh.GetAssignmentByIndex(t, e.Row.GetCellValue(e.Row.Grid.Columns("AssgID_Nested")))
                    Dim v As Double
                    If Double.TryParse(e.Value, v) Then
                        Dim b As Double
                        ' The absolute added value is added to the incoming total and spread over
                        ' the quantity. For example, (1000 + 200) / 50 gives an outgoing item cost
                        ' of 24. A non-positive cost or quantity rejects the edit.
                        If PPInterop.ParseNumber(e.Row.GetCellValue(e.Row.Grid.Columns("CostIN_Res")), b) Then
                            If b > 0 Then
                                Dim q As Double = e.Row.GetCellValue(e.Row.Grid.Columns("FValue_Nested"))
                                If q > 0 Then
                                    e.Cancel = ItemCostOUT_Res_changing(e.Row, (b + v) / q)
                                Else
                                    e.Cancel = True
                                End If
                            Else
                                e.Cancel = True
                            End If
                        Else
                            e.Cancel = True
                        End If
                    Else
                        MsgBox(DALREBEXLoc_messages.NotFormat_VAabs, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End If
                Case Duration.DataPropertyName
                    Dim tm As Double
                    ' The duration is the number before the first space, so "12 d" parses as 12.
                    If Double.TryParse(Split(e.Value, " ")(0), tm) Then
                        Dim t As MSProject.Task = pj.Tasks.UniqueID(e.Row.GetCellValue(TaskID))
                        ' Summary tasks that are not Flag20 ask first through MsgBoxAdv under the
                        ' key "SummaryTaskDurationChange". The change goes ahead on OK, or when
                        ' the doNotAsk result is set.
                        If t.Summary AndAlso Not t.Flag20 Then
                            Dim a As String = "SummaryTaskDurationChange"
                            Dim doNotAsk As Boolean
                            If PPInterop.MsgBoxAdv(a, String.Format(DALREBEXLoc_messages.AfterEdit_DurationForSumTasks, tm), _
                                         MsgBoxStyle.OkCancel, "Construction Project", HorizontalAlignment.Center, doNotAsk) = MsgBoxResult.Ok _
                                         OrElse doNotAsk _
                                         Then _
                                                 e.Cancel = Duration_changing(e.Row, tm, Nothing) _
                            Else e.Cancel = True
                        Else : e.Cancel = Duration_changing(e.Row, tm, Nothing)
                        End If
                    Else
                        MsgBox(DALREBEXLoc_messages.NotFormat_Dur, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End If
                Case Performance.DataPropertyName
                    Dim tm As Double
                    ' Task performance also drops any unit text after the first space before
                    ' calling Performance_changing.
                    If Double.TryParse(Split(e.Value, " ")(0), tm) Then
                        e.Cancel = Performance_changing(e.Row, tm)
                    Else
                        MsgBox(DALREBEXLoc_messages.NotFormat_Performance, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End If
                Case Start.DataPropertyName
                    ' Start and finish branches read the task ID from the cell's display text
                    ' rather than the cell value.
                    Dim t As MSProject.Task = pj.Tasks.UniqueID(CInt(e.Row.Cells(TaskID.Index).Text))
                    If Not t.Summary Then
                        Try
                            ' Yes applies a start-no-earlier-than constraint and No a
                            ' must-start-on constraint, both at the typed date. Project is then
                            ' recalculated before assignment performance is synced, so the sync
                            ' sees the new dates.
                            Select Case MsgBox(
                                    String.Format(DALREBEXLoc_messages.AfterEdit_Start, vbCrLf), MsgBoxStyle.YesNoCancel)
                                Case MsgBoxResult.Yes
                                    t.ConstraintType = PjConstraint.pjSNET
                                    t.ConstraintDate = CDate(e.Value)
                                    pj.Application.CalculateProject()
                                    DALREBEX_Grid_SMR_LoadRefresh.AssgPerformanceSync(t)
                                Case MsgBoxResult.No
                                    t.ConstraintType = PjConstraint.pjMSO
                                    t.ConstraintDate = CDate(e.Value)
                                    pj.Application.CalculateProject()
                                    DALREBEX_Grid_SMR_LoadRefresh.AssgPerformanceSync(t)
                                Case MsgBoxResult.Cancel
                                    e.Cancel = True
                            End Select
                        Catch ex As Exception
                            ' A date that CDate cannot convert, or a constraint Project refuses,
                            ' is reported and rejects the edit.
                            MsgBox(DALREBEXLoc_messages.NoSet_TaskDate, MsgBoxStyle.Exclamation)
                            e.Cancel = True
                        End Try
                    Else
                        Try
                            Dim newVal As Date = CDate(e.Value)
                            Dim a As String = "SummaryTaskStartChange"
                            Dim doNotAsk As Boolean
                            If PPInterop.MsgBoxAdv(a, DALREBEXLoc_messages.AfterEditSum_Start, MsgBoxStyle.OkCancel,
                                         "Construction Project", HorizontalAlignment.Center, doNotAsk) = MsgBoxResult.Ok OrElse
                                                doNotAsk _
                            Then
                                ' For a summary task the new start is applied through
                                ' SetStartDateForDetailedTasks. Recalculation and screen updating
                                ' follow only when that call reports success.
                                If SetStartDateForDetailedTasks(t, newVal) Then
                                    pj.Application.CalculateProject()
                                    pj.Application.ScreenUpdating = True
                                Else
                                    e.Cancel = True
                                End If
                            Else
                                e.Cancel = True
                            End If
                        Catch ex As Exception
                            e.Cancel = True
                        End Try
                    End If
                Case Finish.DataPropertyName
                    Dim t As MSProject.Task = pj.Tasks.UniqueID(CInt(e.Row.Cells(TaskID.Index).Text))
                    If Not t.Summary Then
                        Try
                            ' Yes applies finish-no-later-than and No must-finish-on at the typed
                            ' date. The same recalculation and performance sync follow as for the
                            ' start.
                            Select Case MsgBox(
                                    String.Format(DALREBEXLoc_messages.AfterEdit_Finish, vbCrLf), MsgBoxStyle.YesNoCancel)
                                Case MsgBoxResult.Yes
                                    t.ConstraintType = PjConstraint.pjFNLT
                                    t.ConstraintDate = CDate(e.Value)
                                    pj.Application.CalculateProject()
                                    DALREBEX_Grid_SMR_LoadRefresh.AssgPerformanceSync(t)
                                Case MsgBoxResult.No
                                    t.ConstraintType = PjConstraint.pjMFO
                                    t.ConstraintDate = CDate(e.Value)
                                    pj.Application.CalculateProject()
                                    DALREBEX_Grid_SMR_LoadRefresh.AssgPerformanceSync(t)
                                Case MsgBoxResult.Cancel
                                    e.Cancel = True
                            End Select
                        Catch ex As Exception
                            MsgBox(DALREBEXLoc_messages.NoSet_TaskDate, MsgBoxStyle.Exclamation)
                            e.Cancel = True
                        End Try
                    End If
                Case ItemCostIN.DataPropertyName
                    Dim v As Double
                    If PPInterop.ParseNumber(e.Value, v) Then
                        ' Task-level cost edits are parsed with PPInterop.ParseNumber and passed
                        ' straight to their *_changing helpers.
                        e.Cancel = ItemCostIN_changing(e.Row, v)
                    Else
                        MsgBox(DALREBEXLoc_messages.NotFormat_ItemCost, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End If
                Case ItemCostOUT.DataPropertyName
                    Dim v As Double
                    If PPInterop.ParseNumber(e.Value, v) Then
                        e.Cancel = ItemCostOUT_changing(e.Row, v)
                    Else
                        MsgBox(DALREBEXLoc_messages.NotFormat_ItemCost, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End If
                Case CostOUT.DataPropertyName
                    Dim v As Double
                    If PPInterop.ParseNumber(e.Value, v) Then
                        e.Cancel = CostOUT_changing(e.Row, v)
                    Else
                        MsgBox(DALREBEXLoc_messages.NotFormat_CostOUT, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End If
                Case MarginAdd.DataPropertyName
                    Dim v As Double
                    ' Text before the first "%" is the margin, so "15%" and "15" both give 15.
                    If Double.TryParse(Split(e.Value, "%")(0), v) Then
                        e.Cancel = VA_changing(e.Row, v)
                    Else
                        MsgBox(DALREBEXLoc_messages.NotFormat_VA, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End If
            End Select
            ' Reached only when no exception escaped the branches, including edits that were
            ' rejected.
            Button2_Undo.Enabled = True
        Catch ex As Exception
            ' Any unexpected exception in a branch is shown as a critical message and rejects the
            ' edit; it is not rethrown.
            MsgBox(DALREBEXLoc_messages.AfterEdit_ex, MsgBoxStyle.Critical)
            e.Cancel = True
        Finally
            ' Closing in Finally pairs every open undo transaction with a close, whatever path the
            ' branch took.
            pj.Application.CloseUndoTransaction()
        End Try
        If acb Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
        If Not e.Cancel Then
            ' After an accepted edit IsPasted is reset and focus moves to the cell below. A failed
            ' move, for example on the last row, is ignored.
            IsPasted = False
            Try
                SGrid_SMR.SelectElement(
                    (CType(e.Row.Cells(e.Column.Index), WinFrame.WinGrid.FocusableGridElement)).GetNextElement(
                        WinFrame.WinGrid.FocusAdvanceDirection.Down))
            Catch
            End Try
        End If
        ' Other open forms showing this project refresh their grids only after an accepted edit.
        If Not e.Cancel Then DALREBEX_Handlers.OpenedFormsGridUpdate(pj)
        Me.Cursor = Cursors.Default
    End Sub

End Class
