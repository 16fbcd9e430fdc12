' Drives a dialog for one work task, whose UniqueID is held as text in Label3_TaskID.
' DataGridView1_Proc lists the procurement tasks that supply the work task. SGrid_ProcChoice shows
' a tree of the project's tasks, where procurement tasks can be ticked, renamed, given a volume or
' unit cost, and given a resource or supplier. The link is stored in Text24 on both sides: the
' work task holds "UID, volume" pairs joined by "|", and each procurement task holds a comma list
' of the work task UIDs that reference it. DataGridRefresh reads the work task's pairs into the
' grid, ProjectProcDataRefresh writes the grid back, and Button4_OK_Click turns ticked rows into
' assignments. Most methods that change tasks first clear AsgBeforeChangeEventAllow and set it
' back to True only if it was True on entry.
Imports ConstructionProject.DALREBEX_Constants
Imports MSProject = Microsoft.Office.Interop.MSProject

Public Class ProcManager

    ''' <summary>
    ''' Set to True only by the Cancel button; the OK path closes the form without touching it, so
    ''' whoever holds the form can tell the two closes apart.
    ''' </summary>
    Public ProcEditingCancelProc As Boolean

    ''' <summary>
    ''' Two fixed formats make volumes culture-independent: Convert.ToString with
    ''' DotDecimalSeparator writes 2.5 as "2.5" on any machine, and parsing tries the comma form
    ''' first, then the dot form, so stored values with either separator read back.
    ''' </summary>
    Public DotDecimalSeparator As New System.Globalization.NumberFormatInfo() With {.NumberDecimalSeparator = "."}
    Public CommaDecimalSeparator As New System.Globalization.NumberFormatInfo() With {.NumberDecimalSeparator = ","}

    ''' <summary>
    ''' Holds the project taken from CurPj when the form loads; the event handlers use it to find
    ''' tasks by UniqueID, while Button4_OK_Click and ProjectProcDataRefresh read CurPj again and
    ''' some builders take the project from a task's Parent.
    ''' </summary>
    Private Property pj As MSProject.Project

    ''' <summary>
    ''' Sizes the left panel so every visible grid column fits without horizontal scrolling, then
    ''' derives a DPI-aware minimum form size. The form opens with the choice tree hidden and the
    ''' search box off.
    ''' </summary>
    Private Sub ProcManager_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Captured once, so handlers that use pj keep acting on the project that was current when
        ' the form appeared.
        pj = CurPj

        Me.AutoSize = False
        ' Dpi scaling on the form with Inherit on the splitters makes the form and all three
        ' containers scale together from the form's DPI setting.
        Me.AutoScaleMode = AutoScaleMode.Dpi
        SplitContainer1.AutoScaleMode = AutoScaleMode.Inherit
        SplitContainer2.AutoScaleMode = AutoScaleMode.Inherit
        SplitContainer3.AutoScaleMode = AutoScaleMode.Inherit

        ' MINIMUM Height & WIDTH
        Dim ColumnsWidth As Integer = 0

        ' Only visible columns take room in the panel; hidden ones are left out of the width.
        For Each col As DataGridViewColumn In DataGridView1_Proc.Columns
            If col.Visible Then ColumnsWidth += col.Width
        Next
        'Надо же учесть ширину ячейки у header
        ColumnsWidth += DataGridView1_Proc.TopLeftHeaderCell.Size.Width
        ' Panel1 gets the column total plus the splitter width and a 4-pixel margin. Panel1MinSize
        ' stops the user from dragging the splitter below the columns' width, which is why
        ' horizontal scrolling can be turned off.
        SplitContainer1.SplitterDistance = ColumnsWidth + SplitContainer1.SplitterWidth + 4
        SplitContainer1.Panel1MinSize = ColumnsWidth
        DataGridView1_Proc.ScrollBars = ScrollBars.Vertical

        ' At 144 DPI the scaling width is 144, so the ratio is 1.5. Minimum width is columns +
        ' splitter + Panel2MinSize × ratio + 16, e.g. 400 + 4 + 200 × 1.5 + 16 = 720. Minimum
        ' height is 450 × ratio, 675 at that DPI. Only Panel2's minimum and the height are scaled;
        ' column widths are used as measured.
        Dim dpiXRatio As Decimal = Me.CurrentAutoScaleDimensions.Width / 96
        Me.MinimumSize = New System.Drawing.Size(CInt(Decimal.Add(Decimal.Add(New Decimal(ColumnsWidth + SplitContainer1.SplitterWidth), Decimal.Multiply(New Decimal(SplitContainer1.Panel2MinSize), dpiXRatio)), 16D)),
                                                CInt(Decimal.Multiply(New Decimal(450), dpiXRatio)))

        ' Opening at the minimum width shows the grid fully with the right panel at its smallest.
        Me.Width = MinimumSize.Width

        ' F1 help on the form opens the help file found at HelpPathStr.
        HelpProvider_SMR_PROC.HelpNamespace = HelpPathStr
        ' The tree stays collapsed and the search box disabled until Button1_Change loads it, so
        ' searching can't start before the tree is filled.
        SplitContainer3.Panel2Collapsed = True
        TextBox1_Search.Enabled = False
    End Sub

    ''' <summary>
    ''' Top-level rows are never filtered themselves; only their nested rows go through FilterRow on
    ''' each keystroke.
    ''' </summary>
    Private Sub TextBox1_Search_Changed(sender As Object, e As EventArgs) Handles TextBox1_Search.TextChanged
        For Each row As WinFrame.WinGrid.GridRow In SGrid_ProcChoice.Rows
            FilterRow(row)
        Next
    End Sub

    ''' <summary>
    ''' A non-summary row stays visible if it is ticked or its ResToProcure text contains the search
    ''' text, ignoring case; an empty search matches every row. Summary rows are not hidden but
    ''' searched recursively. A row that throws while its task is read, such as one without a usable
    ''' TaskID, keeps its current filter state.
    ''' </summary>
    Private Sub FilterRow(ByVal _row As WinFrame.WinGrid.GridRow)
        For Each row As WinFrame.WinGrid.GridRow In _row.NestedRows
            Try
                ' The summary test reads the task in the project, not the grid, so it follows the
                ' task's current outline state.
                If Not pj.Tasks.UniqueID(CLng(row.GetCellValue(TaskID))).Summary Then
                    ' It's task row so check for filtering string
                    If CBool(row.GetCellValue(Checked)) OrElse
                            row.GetCellValue(ResToProcure).ToString.ToLower.Contains(TextBox1_Search.Text.ToLower) Then
                        ' SetFilteredOut hides or shows the row without removing it, so clearing
                        ' the search text brings every row back.
                        row.SetFilteredOut(False)
                    Else
                        row.SetFilteredOut(True)
                    End If
                Else
                    ' It's summary row
                    FilterRow(row)
                End If
            Catch ex As Exception
                ' Nothing to do...
            End Try

        Next
    End Sub

    ''' <summary>
    ''' Applies the grid in three stages: ProjectProcDataRefresh saves the rows to Text24, each row
    ''' then adds or removes an assignment of its resource on the work task, and every assignment of
    ''' that task is reconciled against the ticked rows before ItemCostInRecalculate runs. An error
    ''' stops the stages and is shown, but the form still closes.
    ''' </summary>
    Private Sub Button4_OK_Click(sender As Object, e As EventArgs) Handles Button4_OK.Click

        ' The flag is restored only if it was on; if it was already off when OK was pressed it
        ' stays off.
        Dim AsgMgrEventAllow As Boolean = AsgBeforeChangeEventAllow
        If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = False
        Try
            ' Saving first also recomputes each row's ProcCostIN as ProcFV × ProcItemCostIN, which
            ' the totals below read.
            ProjectProcDataRefresh()

            Dim pj As MSProject.Project = CurPj
            ' Label3_TaskID must hold a whole number; CLng throws otherwise and the Catch reports
            ' it.
            Dim SMR_task As MSProject.Task = pj.Tasks.UniqueID(CLng(Label3_TaskID.Text))
            Dim SelCell As WinFrame.WinGrid.GridCell = Nothing
            ' Requires the owner to be the DALREBEX_Grid_SMR form with a cell selected. Otherwise the
            ' cast throws, the error is shown and nothing below runs.
            SelCell = CType(CType(Owner, DALREBEX_Grid_SMR).SGrid_SMR.SelectedElements(0), WinFrame.WinGrid.GridCell)

            ' Each grid row is matched to an assignment by resource name. A resource appearing on
            ' several rows gets one assignment: the first ticked row adds it, and later rows find
            ' it and do nothing.
            For Each Row As DataGridViewRow In DataGridView1_Proc.Rows
                Dim asg As MSProject.Assignment = Nothing

                For Each Assg As MSProject.Assignment In SMR_task.Assignments
                    ' Cost-type assignments are skipped, so a cost resource sharing a row's name
                    ' never counts as the row's assignment.
                    If Assg.ResourceType <> MSProject.PjResourceTypes.pjResourceTypeCost AndAlso CStr(Row.Cells("ProcResource").Value) = Assg.ResourceName Then
                        asg = Assg
                        Exit For
                    End If
                Next

                ' Branch for a ticked row whose resource has no assignment yet; the resource is
                ' looked up by name among named, non-budget resources, and the first match wins.
                If asg Is Nothing AndAlso CBool(Row.Cells("IsAdded").Value) Then            'Если такого ресурса не нашли, то добавим из списка
                    Dim res As MSProject.Resource = Nothing

                    For Each r As MSProject.Resource In pj.Resources
                        If r IsNot Nothing AndAlso Not r.Budget AndAlso Not String.IsNullOrEmpty(r.Name) AndAlso r.Name = CStr(Row.Cells("ProcResource").Value) Then
                            res = r
                            Exit For
                        End If
                    Next

                    ' A missing, budget or cost resource leaves the row without an assignment and
                    ' shows no message.
                    If res IsNot Nothing AndAlso res.Type <> MSProject.PjResourceTypes.pjResourceTypeCost Then
                        AsgBeforeChangeEventAllow = False
                        ' Missing.Value leaves the other Add arguments to the project defaults;
                        ' only the resource ID is given.
                        Dim Assg As MSProject.Assignment = SMR_task.Assignments.Add(System.Reflection.Missing.Value, res.ID, System.Reflection.Missing.Value)
                        Dim total_FV As Double = 0
                        Dim total_QTY As Double = 0

                        ' Totals across every row for the same resource: rows with volumes 2 and 3
                        ' and costs 100 and 200 give total_FV 5 and total_QTY 300, so Cost2
                        ' becomes 60 per unit. A total volume of 0 leaves Cost2 unset.
                        For Each row1 As DataGridViewRow In DataGridView1_Proc.Rows
                            If row1.Cells("ProcResource").Value.ToString = res.Name Then
                                total_FV += row1.Cells("ProcFV").Value
                                total_QTY += row1.Cells("ProcCostIN").Value
                            End If
                        Next
                        ' Unit text: a material resource's MaterialLabel, otherwise
                        ' WorkUnitsHours, the same rule used when a resource is chosen from the
                        ' context menu.
                        If res.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                            Assg.Text30 = res.MaterialLabel
                        Else
                            Assg.Text30 = WorkUnitsHours
                        End If

                        ' Work holds the volume scaled by WorkScaler while Number20 keeps the
                        ' unscaled volume, both rounded to 6 places.
                        Assg.Work = Math.Round(total_FV * DALREBEX_Main.WorkScaler, 6)
                        Assg.Number20 = Math.Round(total_FV, 6)

                        If Not total_FV.Equals(0.0) Then
                            Assg.Cost2 = Math.Round(total_QTY / total_FV, 6)  'Стой-ть БУ за единицу 
                        End If

                        ' Flag14 set and Number12 zeroed here match what the reconcile pass below
                        ' sets for ticked resources.
                        Assg.Flag16 = True
                        Assg.Flag14 = True
                        Assg.Number12 = 0
                        Assg.Number13 = 0

                        ' The values are written again to the instance found by Index in the
                        ' collection, and Assg is replaced by that instance before it is added to
                        ' the owner's nested grid.
                        For Each newAsg As MSProject.Assignment In SMR_task.Assignments            'Cicle from Collection is needed here
                            If newAsg.Index = Assg.Index Then
                                If res.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                                    newAsg.Text30 = res.MaterialLabel
                                Else
                                    newAsg.Text30 = WorkUnitsHours
                                End If

                                newAsg.Number20 = Assg.Number20
                                newAsg.Cost2 = Assg.Cost2

                                Dim fv As Double = 0

                                ' Text23 shows the assignment's volume per unit of the work task,
                                ' e.g. volume 15 over a task volume of 30 gives 0.5. With task
                                ' volume 0 the ratio is shown as 0.
                                If SMR_task.Number20 <> 0 Then
                                    fv = Math.Round(newAsg.Work / (DALREBEX_Main.WorkScaler * SMR_task.Number20), 4)
                                End If
                                ' The text joins the ratio, the assignment's unit and the task's
                                ' unit, e.g. "0.5 kg/m" for units kg and m.
                                newAsg.Text23 = String.Format("{0} {1}/{2}", fv.ToString, newAsg.Text30, SMR_task.Text30)
                                newAsg.Flag16 = True
                                newAsg.Flag14 = True
                                newAsg.Number12 = 0
                                newAsg.Number13 = 0
                                Assg = newAsg
                                Exit For
                            End If
                        Next

                        ' The new assignment goes under the selected row of the owner's grid, into
                        ' its first nested grid when the row already has one, or into a newly
                        ' created nested grid otherwise.
                        If SelCell.ParentRow.HasRows Then
                            DALREBEX_Grid_SMR_LoadRefresh.AddNestedRow(CType(SelCell.ParentRow.NestedRows(0), WinFrame.WinGrid.NestedGridRow), Assg)
                        Else
                            Dim nested_grid_ As WinFrame.WinGrid.NestedGridRow = DALREBEX_Grid_SMR_LoadRefresh.GreateNewNestedRow()
                            DALREBEX_Grid_SMR_LoadRefresh.AddNestedRow(nested_grid_, Assg)
                            SelCell.ParentRow.NestedRows.Add(nested_grid_)
                        End If
                        ' Expanding the row shows the new nested entry at once.
                        SelCell.ParentRow.Expanded = True
                        AsgBeforeChangeEventAllow = False
                    End If
                ElseIf asg IsNot Nothing AndAlso Not CBool(Row.Cells("IsAdded").Value) AndAlso
                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ProcManager_but4click_1, asg.ResourceName, asg.TaskName), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then    'Удаляем ресурс и его строку из вложенной таблицы
                    ' Reached only when the resource is assigned, its row is unticked and the user
                    ' answers Yes; AndAlso means the question is asked only after the first two
                    ' tests pass. The nested row whose Resource_Nested text equals the resource
                    ' name is removed from the first nested grid before the assignment itself is
                    ' deleted.
                    Dim nrow As WinFrame.WinGrid.NestedGridRow = TryCast(SelCell.ParentRow.NestedRows(0), WinFrame.WinGrid.NestedGridRow)
                    If nrow IsNot Nothing Then
                        For Each row1 As WinFrame.WinGrid.GridRow In nrow.NestedGrid.Rows
                            If row1.Cells(nrow.NestedGrid.Columns("Resource_Nested").Index).Text = asg.ResourceName Then
                                row1.Remove()
                                Exit For
                            End If
                        Next
                    End If
                    asg.Delete()
                    SelCell.ParentRow.Expanded = True
                End If
            Next

            ' Reconcile pass over every assignment of the work task, counting ticked rows again
            ' for each one.
            For Each Assg As MSProject.Assignment In SMR_task.Assignments            'Cicle from Collection is needed here

                ' Volume is summed with each row rounded to 4 places, cost is summed unrounded.
                Dim found As Boolean = False
                Dim total_FV As Double = 0
                Dim total_cost As Double = 0

                For Each Row As DataGridViewRow In DataGridView1_Proc.Rows        'Cicle from Grid rows is needed here
                    If Row.Cells("ProcResource").Value.ToString = Assg.ResourceName AndAlso CBool(Row.Cells("IsAdded").Value) Then
                        found = True
                        total_FV += Math.Round(Row.Cells("ProcFV").Value, 4)       ' Достаём количество
                        total_cost += Row.Cells("ProcCostIN").Value
                    End If
                Next

                ' A ticked resource gets Flag14 set, Number12 zeroed and Cost2 as total cost over
                ' total volume. An assignment with no ticked row that still has Flag14 loses the
                ' flag and its Cost2; one without Flag14 is left alone.
                If found Then
                    Assg.Flag14 = True
                    If Not total_FV.Equals(0.0) Then
                        Assg.Cost2 = total_cost / total_FV
                    End If
                    Assg.Number12 = 0
                ElseIf CBool(Assg.Flag14) Then
                    Assg.Flag14 = False
                    Assg.Cost2 = 0
                End If

                ' When the assignment's Cost3 matches the task's Cost3 within 0.00001 and the task
                ' has more than two assignments, the assignment's Cost3 and Number13 are zeroed.
                If Math.Abs(SMR_task.Cost3 - Assg.Cost3) < 0.00001 AndAlso SMR_task.Assignments.Count > 2 Then
                    Assg.Cost3 = 0
                    Assg.Number13 = 0
                End If

                ' Compares the grid total with Number20 rounded to 4 places: rows 1.5 and 2 sum to
                ' 3.5, so Number20 3.5 passes silently while 3 raises the question. Only
                ' assignments with PercentWorkComplete 0 can be changed; started ones just get a
                ' message.
                If found AndAlso total_FV <> Math.Round(Assg.Number20, 4) Then
                    If Assg.PercentWorkComplete = 0 Then
                        If MsgBox(
                            String.Format(My.Resources.DALREBEXLoc_messages.ProcManager_but4click_2,
                                          Assg.ResourceName, Assg.TaskName, total_FV, Assg.Text30, Assg.Number20), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            ' On Yes, Work, Cost2 and Text23 are rebuilt from the grid total, and
                            ' Number20 is derived back from Work so the two stay consistent at 5
                            ' places.
                            Assg.Work = Math.Round(total_FV * DALREBEX_Main.WorkScaler, 5)
                            If Not total_FV.Equals(0.0) Then
                                Assg.Cost2 = Math.Round(total_cost / total_FV, 5)
                            End If

                            Dim fv As Double = 0
                            If SMR_task.Number20 <> 0 Then
                                fv = Math.Round(Assg.Work / (DALREBEX_Main.WorkScaler * SMR_task.Number20), 4)
                            End If
                            Assg.Text23 = String.Format("{0} {1}/{2}", fv.ToString, Assg.Text30, SMR_task.Text30)
                            Assg.Number20 = Math.Round(Assg.Work / DALREBEX_Main.WorkScaler, 5)
                        End If
                    Else
                        ' A started assignment keeps its work; the message names the resource
                        ' whose volume can't be changed.
                        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ProcManager_but4click_3, Assg.ResourceName), MsgBoxStyle.Information, My.Resources.DALREBEXLoc_messages.ProcManager_but4click_3_title)
                    End If
                End If
            Next

            ' Runs after all assignments are settled, so the task's item cost reflects the final
            ' set.
            DALREBEX_Grid_SMR_LoadRefresh.ItemCostInRecalculate(SMR_task)
        Catch ex As Exception
            ShowException(ex, String.Format(My.Resources.DALREBEXLoc_messages.ProcManager_but4click_ex, vbCrLf))
        End Try
        ' The restore runs even after an error, because the Catch doesn't leave the method; Close
        ' follows in every case.
        If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = True

        Close()
    End Sub

    ''' <summary>
    ''' Cancel skips only the assignment stages of OK: grid edits already saved by CellEndEdit or a
    ''' row deletion stay in the project. The form closed is whichever one is active at the time.
    ''' </summary>
    Private Sub Button2_Cancel_Click(sender As Object, e As EventArgs) Handles Button5_Cancel.Click
        ProcEditingCancelProc = True
        ActiveForm.Close()
    End Sub

    ''' <summary>
    ''' Column 2 is the one DataGridRefresh fills with the volume. Editing it saves the whole grid
    ''' to Text24 and, if the tree is shown, reloads it so its ticks and required volumes follow.
    ''' The tree is enabled again after any edit, pairing with CellBeginEdit.
    ''' </summary>
    Private Sub DataGrid_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_Proc.CellEndEdit
        If e.ColumnIndex = 2 Then                                                      'If FV has been edited
            ProjectProcDataRefresh()                                                   'Save all primary data from Grid
            If SplitContainer3.Panel2Collapsed = False Then
                TskListloadProcChoice(pj.ProjectSummaryTask, SGrid_ProcChoice)
                SplitContainer3.Panel2Collapsed = False
            End If
        End If
        SGrid_ProcChoice.Enabled = True
    End Sub

    Private Sub DataGrid_CellChanged(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DataGridView1_Proc.CellBeginEdit
        SGrid_ProcChoice.Enabled = False                                   'While we are editing DataGridView we keep grid from changing 
    End Sub

    ''' <summary>
    ''' Clicking column 0 inverts that row's value and writes the result to IsAdded on every row
    ''' with the same resource, so rows sharing a resource are ticked or unticked together. Header
    ''' clicks (row index -1) are ignored.
    ''' </summary>
    Private Sub DataGrid_CellValueCLick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1_Proc.CellClick        'If CheckBoxColumn has been clicked
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            Try
                Dim checkedValue As Boolean = Not CBool(DataGridView1_Proc.Rows(e.RowIndex).Cells(0).Value)  'Inverse value

                For Each Row As DataGridViewRow In DataGridView1_Proc.Rows
                    If Row.Cells("ProcResource").Value = DataGridView1_Proc.Rows(e.RowIndex).Cells("ProcResource").Value Then Row.Cells("IsAdded").Value = checkedValue
                Next
            Catch ex As Exception
                ShowException(ex, My.Resources.DALREBEXLoc_messages.ProcManager_CellClick_ex)
            End Try
        End If
    End Sub


    ''' <summary>
    ''' e.Cancel keeps the edit open until PPInterop.ParseNumber accepts the text, so CellEndEdit
    ''' only saves volumes that parse.
    ''' </summary>
    Private Sub DataGrid_CellValueValidation(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles DataGridView1_Proc.CellValidating
        If e.ColumnIndex = DataGridView1_Proc.Columns("ProcFV").Index Then          'FV must be in right format
            Dim value As Decimal
            If Not PPInterop.ParseNumber(e.FormattedValue, value) Then
                MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_FV)
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Answering No cancels the deletion; otherwise UserDeletedRow saves the shortened grid.
    ''' </summary>
    Private Sub DataGrid_UserDeletingRow(sender As Object, e As DataGridViewRowCancelEventArgs) Handles DataGridView1_Proc.UserDeletingRow
        If MsgBox(My.Resources.DALREBEXLoc_messages.ProcManager_DelRow, MsgBoxStyle.YesNo, My.Resources.DALREBEXLoc_messages.UserDelete_title) = MsgBoxResult.No Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' The shortened grid is written to Text24, so the work task drops that pair; the procurement
    ''' task's own list of referencing work tasks is left as it was.
    ''' </summary>
    Private Sub DataGrid_UserDeletedRow(sender As Object, e As DataGridViewRowEventArgs) Handles DataGridView1_Proc.UserDeletedRow
        ProjectProcDataRefresh()                                                    'Save all primary data from Grid
        If SplitContainer3.Panel2Collapsed = False Then
            TskListloadProcChoice(pj.ProjectSummaryTask, SGrid_ProcChoice)
            SplitContainer3.Panel2Collapsed = False
        End If
    End Sub

    ''' <summary>
    ''' First click loads the tree from the project summary task and enables search; the next click
    ''' hides it and disables search. Each show reloads from the project.
    ''' </summary>
    Private Sub Button1_Change_Click(sender As Object, e As EventArgs) Handles Button1_Change.Click
        If SplitContainer3.Panel2Collapsed = True Then
            TskListloadProcChoice(pj.ProjectSummaryTask, SGrid_ProcChoice)
            TextBox1_Search.Enabled = True
            SplitContainer3.Panel2Collapsed = False
            Exit Sub
        End If
        TextBox1_Search.Enabled = False
        SplitContainer3.Panel2Collapsed = True
    End Sub

    ''' <summary>
    ''' Clears the tree and rebuilds it from task_: an active summary task becomes a bold root row
    ''' filled by GridBuilderProc, an active plain task becomes a single row through
    ''' Procurement_Task. The flag and cursor are reset after the Try, so an error doesn't leave
    ''' them changed.
    ''' </summary>
    Private Sub TskListloadProcChoice(ByVal task_ As MSProject.Task, ByVal SGrid As WinFrame.WinGrid.WinGrid)
        Dim AsgMgrEventAllow As Boolean = AsgBeforeChangeEventAllow
        If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = False
        Try
            Dim pj As MSProject.Project = task_.Parent
            Dim NewRow As WinFrame.WinGrid.GridRow
            Dim SummaryStyle As New Drawing.Font(SGrid.Font.FontFamily, SGrid.Font.Size, Drawing.FontStyle.Bold)

            ' Clearing before each load means the tree always reflects current project values,
            ' including the Number20 and Number16 rewrites done in Procurement_Task.
            SGrid.Rows.Clear()
            SGrid.AllowGroupCollapse = True
            SGrid.ShowTreeButtons = True
            SGrid.ShowTreeLines = True
            SGrid.AllowPaste = True
            SGrid.CausesValidation = True
            SGrid.ColumnClickBehavior = WinFrame.WinGrid.ColumnClickBehavior.Sort
            SGrid.GridLines = WinFrame.WinGrid.GridLinesDisplayType.Both
            ' Editing starts only by double-click, with keyboard editing off; finished edits
            ' arrive through the ValueParsing handler.
            SGrid.KeyboardEditMode = WinFrame.WinGrid.KeyboardEditMode.None
            SGrid.MouseEditMode = WinFrame.WinGrid.MouseEditMode.DoubleClick
            SGrid.NullRepresentation = ""
            SGrid.RowEditMode = WinFrame.WinGrid.RowEditMode.Inline
            SGrid.RowHighlightType = WinFrame.WinGrid.RowHighlightType.Mixed
            SGrid.TabStop = True
            ' The wait cursor stays until the tree is built and is reset after the Try, even on
            ' error.
            Me.Cursor = Cursors.WaitCursor

            If task_.Summary AndAlso task_.Active Then              'выводим первый сумарри-таск и его дочерние таски и их дочерние таски и т.д., т.е. вывод рекурсивный
                NewRow = SGrid.NewRow
                NewRow.SetCellValue(SGrid.Columns("TaskName"), task_.Name)
                NewRow.SetCellValue(SGrid.Columns("Measure"), task_.Text30)
                NewRow.SetCellValue(SGrid.Columns("Start"), task_.Start)
                NewRow.SetCellValue(SGrid.Columns("Finish"), task_.Finish)
                ' Duration is in minutes, so dividing by 60 × HoursPerDay gives days: 4800 minutes
                ' at 8 hours a day is 10 days.
                NewRow.SetCellValue(SGrid.Columns("Duration"), Format(task_.Duration / (60 * pj.HoursPerDay), $"#,###,##0.## {d}"))
                NewRow.SetCellValue(SGrid.Columns("TaskID"), task_.UniqueID)
                ' A zero Number20 leaves FValue empty rather than showing 0; summary volumes are
                ' shown in light grey.
                If task_.Number20 <> 0 Then NewRow.SetCellValue(SGrid.Columns("FValue"), task_.Number20)
                NewRow.Cells(SGrid.Columns("FValue").Index).ForeColor = Color.LightGray
                NewRow.SetCellValue(SGrid.Columns("CostIN"), Format(task_.Cost5, PPInterop.FormatCurrency()))
                NewRow.SetCellValue(SGrid.Columns("Progress"), CInt(task_.PhysicalPercentComplete))
                NewRow.SetCellValue(SGrid.Columns("FactCostIN"), Format(task_.Cost4, PPInterop.FormatCurrency()))

                NewRow.Cells(SGrid.Columns("TaskName").Index).Font = SummaryStyle
                NewRow.Cells(SGrid.Columns("FValue").Index).Font = SummaryStyle
                NewRow.Cells(SGrid.Columns("Duration").Index).Font = SummaryStyle
                NewRow.Cells(SGrid.Columns("Start").Index).Font = SummaryStyle
                NewRow.Cells(SGrid.Columns("Finish").Index).Font = SummaryStyle
                NewRow.Cells(SGrid.Columns("TaskID").Index).Font = SummaryStyle
                NewRow.Cells(SGrid.Columns("CostIN").Index).Font = SummaryStyle
                NewRow.Cells(SGrid.Columns("FactCostIN").Index).Font = SummaryStyle

                TryCast(NewRow.Cells(SGrid.Columns("Checked").Index), WinFrame.WinGrid.Specialized.GridCheckBoxCell).DrawButton = False   'Disable any choice for headers with procurement

                ' Children are built before the root is added to the grid.
                GridBuilderProc(SGrid, task_, NewRow)             'Рекурсия 
                SGrid.Rows.Add(NewRow)

            ElseIf task_.Active Then
                Procurement_Task(SGrid, task_, Nothing)
            End If
            ' Opens the first top-level row so the first level of the outline is visible.
            SGrid.Rows(0).Expanded = True
        Catch ex As Exception
            ShowException(ex, My.Resources.DALREBEXLoc_messages.TskListloadProcEx)
        End Try
        If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = True
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Walks the outline children of a summary task, keeping only non-null active children that
    ''' pass IsInside_PROC. Child summaries become bold, expanded nested rows with no checkbox and
    ''' are recursed into, so depth follows the outline; other children are built by
    ''' Procurement_Task under Row, in OutlineChildren order.
    ''' </summary>
    Private Sub GridBuilderProc(ByVal SGrid As WinFrame.WinGrid.WinGrid, task_ As MSProject.Task, Row As WinFrame.WinGrid.GridRow)   'Gets here, if task is Summary
        Dim NewSubRow As WinFrame.WinGrid.GridRow

        Dim SummaryStyle As New Drawing.Font(SGrid.Font.FontFamily, SGrid.Font.Size, Drawing.FontStyle.Bold)

        Dim pj As MSProject.Project = task_.Parent

        For Each Sub_task As MSProject.Task In task_.OutlineChildren
            If Sub_task IsNot Nothing AndAlso Sub_task.Active AndAlso DALREBEX_Grid_Procure_LoadRefresh.IsInside_PROC(Sub_task) Then
                If Sub_task.Summary Then                            'Tasks only and Summary tasks only can be nested to the summary tasks
                    NewSubRow = SGrid.NewRow
                    NewSubRow.SetCellValue(SGrid.Columns("TaskName"), Sub_task.Name)
                    NewSubRow.SetCellValue(SGrid.Columns("Measure"), Sub_task.Text30)
                    ' Unlike the root row's format, no digit is forced before the decimal point,
                    ' so half a day shows as ".5".
                    NewSubRow.SetCellValue(SGrid.Columns("Duration"), Format(Sub_task.Duration / (pj.HoursPerDay * 60), $"#,###,###.## {d}"))
                    NewSubRow.SetCellValue(SGrid.Columns("Start"), Sub_task.Start)
                    NewSubRow.SetCellValue(SGrid.Columns("Finish"), Sub_task.Finish)
                    NewSubRow.SetCellValue(SGrid.Columns("TaskID"), Sub_task.UniqueID)

                    If Sub_task.Number20 <> 0 Then NewSubRow.SetCellValue(SGrid.Columns("FValue"), Sub_task.Number20)
                    NewSubRow.SetCellValue(SGrid.Columns("CostIN"), Format(Sub_task.Cost5, PPInterop.FormatCurrency()))
                    NewSubRow.SetCellValue(SGrid.Columns("Progress"), CInt(Sub_task.PhysicalPercentComplete))
                    NewSubRow.SetCellValue(SGrid.Columns("FactCostIN"), Format(Sub_task.Cost4, PPInterop.FormatCurrency()))

                    NewSubRow.Cells(SGrid.Columns("TaskName").Index).Font = SummaryStyle
                    NewSubRow.Cells(SGrid.Columns("Measure").Index).Font = SummaryStyle
                    NewSubRow.Cells(SGrid.Columns("Duration").Index).Font = SummaryStyle
                    NewSubRow.Cells(SGrid.Columns("Start").Index).Font = SummaryStyle
                    NewSubRow.Cells(SGrid.Columns("Finish").Index).Font = SummaryStyle
                    NewSubRow.Cells(SGrid.Columns("TaskID").Index).Font = SummaryStyle
                    NewSubRow.Cells(SGrid.Columns("FValue").Index).Font = SummaryStyle
                    NewSubRow.Cells(SGrid.Columns("FValue").Index).ForeColor = Color.LightGray
                    NewSubRow.Cells(SGrid.Columns("CostIN").Index).Font = SummaryStyle
                    NewSubRow.Cells(SGrid.Columns("FactCostIN").Index).Font = SummaryStyle
                    TryCast(NewSubRow.Cells(SGrid.Columns("Checked").Index), WinFrame.WinGrid.Specialized.GridCheckBoxCell).DrawButton = False       'Disable any choice for headers with procurement
                    ' Nested summaries start expanded so leaf tasks are visible without clicking.
                    NewSubRow.Expanded = True
                    Row.NestedRows.Add(NewSubRow)
                    GridBuilderProc(SGrid, Sub_task, NewSubRow)
                Else
                    Procurement_Task(SGrid, Sub_task, Row)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds one row for a non-summary task: supplier data from its first Flag20 assignment, and a
    ''' nested grid of the work tasks that list this task in their Text24. It writes back to the
    ''' task too: Number20 and Number16 from the supplier, and Number14 as the sum of required
    ''' volumes. The row goes under SubRow, or at top level when SubRow is Nothing.
    ''' </summary>
    Private Sub Procurement_Task(ByVal SGrid As WinFrame.WinGrid.WinGrid, task_ As MSProject.Task, Optional ByVal SubRow As WinFrame.WinGrid.GridRow = Nothing)
        Dim NewRow As WinFrame.WinGrid.GridRow
        Dim asgn As MSProject.Assignment
        Dim procTask As MSProject.Task = Nothing
        Dim nested As WinFrame.WinGrid.NestedGridRow
        Dim hlpStr As String
        Dim new_nested_row As WinFrame.WinGrid.GridRow
        Dim TotalFVReqDecimal As Decimal = 0
        Dim pj As MSProject.Project = task_.Parent
        Dim FoundComplex As Boolean = False
        Dim NestedFound As Boolean = False


        NewRow = SGrid.NewRow

        Dim TaskNameStyle As New Drawing.Font(SGrid.Font.FontFamily, SGrid.Font.Size, Drawing.FontStyle.Bold)
        NewRow.SetCellValue(SGrid.Columns("TaskName"), task_.Name)
        NewRow.SetCellValue(SGrid.Columns("Measure"), task_.Text30)
        NewRow.SetCellValue(SGrid.Columns("Duration"), Format(task_.Duration / (pj.HoursPerDay * 60), $"#,###,###.## {d}"))
        NewRow.SetCellValue(SGrid.Columns("TaskID"), task_.UniqueID)
        NewRow.SetCellValue(SGrid.Columns("Start"), task_.Start)
        NewRow.SetCellValue(SGrid.Columns("Finish"), task_.Finish)
        NewRow.SetCellValue(SGrid.Columns("Progress"), CInt(task_.PhysicalPercentComplete))
        ' ContractsIN shows the task's OutlineCode10.
        NewRow.SetCellValue(SGrid.Columns("ContractsIN"), task_.OutlineCode10)

        ' Only the first assignment with Flag20 set is treated as the supplier. Its Work and
        ' ActualWork over WorkScaler, rounded to 4 places, overwrite the task's Number20 and Number16 on every
        ' load.
        For Each asgn In task_.Assignments                 'Контрагент заполняется, только если найденный в цикле таск complex
            If CBool(asgn.Flag20) Then
                task_.Number20 = Math.Round(asgn.Work / DALREBEX_Main.WorkScaler, 4)
                task_.Number16 = Math.Round(asgn.ActualWork / DALREBEX_Main.WorkScaler, 4)
                NewRow.SetCellValue(SGrid.Columns("FValue"), task_.Number20)
                NewRow.SetCellValue(SGrid.Columns("FactFValue"), task_.Number16)
                NewRow.SetCellValue(SGrid.Columns("Subcontractor"), asgn.ResourceName)
                NewRow.SetCellValue(SGrid.Columns("AssgID"), asgn.Index)
                ' Shows the supplier's formatted unit cost, a slash and the task's unit.
                NewRow.SetCellValue(SGrid.Columns("ItemCostIN"), $"{Format(asgn.Cost2, PPInterop.FormatCurrency())}/{task_.Text30}")
                NewRow.SetCellValue(SGrid.Columns("CostIN"), Format(asgn.Cost5, PPInterop.FormatCurrency()))
                NewRow.SetCellValue(SGrid.Columns("FactCostIN"), Format(asgn.Cost4, PPInterop.FormatCurrency()))
                FoundComplex = True
                Exit For
            End If
        Next

        ' A procurement task's Text24 is a comma list of work task UIDs, e.g. "12,15"; each one is
        ' looked up and its own Text24 searched for this task's UID.
        hlpStr = task_.Text24

        ' The nested grid object is always built but gets columns only when references exist, and
        ' is attached to the row only if at least one matching pair is found.
        nested = New WinFrame.WinGrid.NestedGridRow With {.AllowEditing = False}
        If Not String.IsNullOrEmpty(hlpStr) Then

            Dim splStr As String() = Split(hlpStr, ",")

            ' TaskUID_Nested is hidden; the ItemCostIN edit reads it back to recalculate each
            ' referencing work task.
            nested.NestedGrid.Columns.Add(New WinFrame.WinGrid.GridColumn() With {
                    .HeaderText = "№",
                    .DataPropertyName = "TaskID_Nested",
                    .Width = 35,
                    .AllowEditing = False
                })

            nested.NestedGrid.Columns.Add(New WinFrame.WinGrid.GridColumn() With {
                    .HeaderText = My.Resources.DALREBEXLoc_strings.NestedTask,
                    .DataPropertyName = "TaskName_Nested",
                    .Width = 300,
                    .HeaderHorizontalAlignment = Drawing.StringAlignment.Near,
                    .AllowEditing = False
                })
            'Столбец Объем работ (FV)
            nested.NestedGrid.Columns.Add(New WinFrame.WinGrid.GridColumn() With {
                    .HeaderText = My.Resources.DALREBEXLoc_strings.FV,
                    .DataPropertyName = "FValue_Nested",
                    .MinimumWidth = 60,
                    .Width = 60,
                    .CellHorizontalAlignment = Drawing.StringAlignment.Far,
                    .HeaderHorizontalAlignment = Drawing.StringAlignment.Center,
                    .AllowEditing = False
                })

            nested.NestedGrid.Columns.Add(New WinFrame.WinGrid.Specialized.GridDateTimeColumn() With {
                    .HeaderText = My.Resources.DALREBEXLoc_strings.Start,
                    .DataPropertyName = "Start_Nested",
                    .AllowEditing = False,
                    .DataFormatString = "{0:d}",
                    .EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor),
                    .HeaderHorizontalAlignment = Drawing.StringAlignment.Center,
                    .MinimumWidth = 70,
                    .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllRows,
                    .CellHorizontalAlignment = Drawing.StringAlignment.Far
                })

            nested.NestedGrid.Columns.Add(New WinFrame.WinGrid.Specialized.GridDateTimeColumn() With {.HeaderText = My.Resources.DALREBEXLoc_strings.Finish, .DataPropertyName = "Finish_Nested", .AllowEditing = False, .DataFormatString = "{0:d}", .EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor), .HeaderHorizontalAlignment = Drawing.StringAlignment.Center, .MinimumWidth = 70, .AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllRows, .CellHorizontalAlignment = Drawing.StringAlignment.Far})

            nested.NestedGrid.Columns.Add(New WinFrame.WinGrid.GridColumn() With {
                    .HeaderText = "TaskID",
                    .DataPropertyName = "TaskUID_Nested",
                    .AllowEditing = False,
                    .Visible = False
                    })
            nested.NestedGrid.AllowRowResize = True
            nested.NestedGrid.RowEditMode = WinFrame.WinGrid.RowEditMode.Inline
            nested.NestedGrid.AllowGroupCollapse = True
            nested.NestedGrid.ShowTreeButtons = True

            nested.NestedGrid.ColumnClickBehavior = WinFrame.WinGrid.ColumnClickBehavior.Sort
            nested.NestedGrid.GridLines = WinFrame.WinGrid.GridLinesDisplayType.Both
            nested.NestedGrid.ShowRootLines = False
            nested.NestedGrid.NullRepresentation = ""
            nested.NestedGrid.ParentRowDoubleClick = WinFrame.WinGrid.ParentRowDoubleClickBehavior.None
            nested.NestedGrid.RowHighlightType = WinFrame.WinGrid.RowHighlightType.Rectangle
            nested.NestedGrid.ShowRowHeaders = False
            nested.NestedGrid.SelectionGranularity = WinFrame.WinGrid.SelectionGranularity.Row

            Dim Nested_TaskID As Long
            Dim Nested_FV As Double

            For Each Sub_TaskID As String In splStr
                ' Entries that aren't whole numbers are skipped, and the Try turns a UID that no
                ' longer resolves into Nothing so the loop moves on.
                If Long.TryParse(Sub_TaskID, Nested_TaskID) Then
                    Try
                        procTask = pj.Tasks.UniqueID(Nested_TaskID)
                    Catch
                        procTask = Nothing
                    End Try
                    If procTask IsNot Nothing Then
                        Dim Nested_task_Text24 As String = procTask.Text24
                        If Not String.IsNullOrEmpty(Nested_task_Text24) Then
                            For Each atom0 As String In Split(Nested_task_Text24, "|")
                                ' Split on ", " (comma and space), the separator
                                ' ProjectProcDataRefresh writes between UID and volume.
                                Dim atom1() As String = Split(atom0, ", ")
                                Dim Sub_Task_FVStr As Long
                                ' Example: work task 12 with Text24 "30, 2.5|31, 4" gives task 31
                                ' a nested row for task 12 with volume 4 and adds nothing for
                                ' other tasks.
                                If Long.TryParse(atom1(0), Sub_Task_FVStr) AndAlso Sub_Task_FVStr.Equals(CLng(task_.UniqueID)) Then
                                    ' Comma form first, then dot; pairs saved by
                                    ' ProjectProcDataRefresh use the dot.
                                    If Double.TryParse(atom1(1), Globalization.NumberStyles.Number, CommaDecimalSeparator, Nested_FV) OrElse
                                    Double.TryParse(atom1(1), Globalization.NumberStyles.Number, DotDecimalSeparator, Nested_FV) Then
                                        new_nested_row = nested.NestedGrid.NewRow()
                                        new_nested_row.SetCellValue(nested.NestedGrid.Columns("TaskID_Nested"), procTask.ID)
                                        new_nested_row.SetCellValue(nested.NestedGrid.Columns("TaskName_Nested"), procTask.Name)
                                        new_nested_row.SetCellValue(nested.NestedGrid.Columns("Start_Nested"), procTask.Start)
                                        new_nested_row.SetCellValue(nested.NestedGrid.Columns("Finish_Nested"), procTask.Finish)
                                        new_nested_row.SetCellValue(nested.NestedGrid.Columns("FValue_Nested"), Nested_FV)
                                        new_nested_row.SetCellValue(nested.NestedGrid.Columns("TaskUID_Nested"), procTask.UniqueID)
                                        nested.NestedGrid.Rows.Add(new_nested_row)
                                        ' Summing as Decimal: 0.1 and 0.2 add to exactly 0.3, so
                                        ' the comparisons below aren't thrown by binary fractions.
                                        TotalFVReqDecimal += Nested_FV
                                        ' The row is pre-ticked when the work task open in this
                                        ' form is one of those referencing it.
                                        If procTask.UniqueID.ToString.Equals(Label3_TaskID.Text) Then
                                            NewRow.SetCellValue(SGrid.Columns("Checked"), True)
                                        End If
                                        NestedFound = True
                                        new_nested_row = Nothing
                                    End If
                                End If
                            Next
                        End If
                    End If
                End If
            Next

        End If

        ' A task without Text25 shows the NotAssigned text highlighted, and FilterRow then matches
        ' the search against that text.
        If Not task_.Text25 = "" Then
            NewRow.SetCellValue(SGrid.Columns("ResToProcure"), task_.Text25)
        Else
            NewRow.Cells(SGrid.Columns("ResToProcure").Index).ForeColor = Color.DarkRed
            NewRow.Cells(SGrid.Columns("ResToProcure").Index).BackColor = Color.LightYellow
            NewRow.SetCellValue(SGrid.Columns("ResToProcure"), NotAssigned)
        End If

        If NestedFound Then                     'Adds nested grid only, if found, because it needs more memory
            NewRow.NestedRows.Add(nested)
            ' Number14 is rewritten on every load as the sum of required volumes, e.g. 4 + 2.5 =
            ' 6.5.
            task_.Number14 = CDbl(TotalFVReqDecimal)

            ' Past 248 characters AddReferenceToProcTaskIfNeeded no longer appends to this list,
            ' so an unticked row is greyed and its checkbox hidden; a ticked row keeps its
            ' checkbox so it can still be unticked.
            If task_.Text24.Length > 248 Then
                Dim checkCell As WinFrame.WinGrid.Specialized.GridCheckBoxCell = CType(NewRow.Cells(SGrid.Columns("Checked").Index), WinFrame.WinGrid.Specialized.GridCheckBoxCell)
                If Not checkCell.Checked Then
                    checkCell.DrawButton = False
                    checkCell.BackColor = Color.LightGray
                    NewRow.Cells(SGrid.Columns("ResToProcure").Index).BackColor = Color.LightGray
                End If
            End If
            ' FValueReq shows the total required volume next to the supplied FValue.
            NewRow.SetCellValue(SGrid.Columns("FValueReq"), TotalFVReqDecimal)

            ' Colour compares supplied with required: 5 against 6.5 is red; 7 against 6.5 leaves
            ' 0.5 and is blue; 6.5004 against 6.5 rounds to 0 at 3 places and keeps the grid's own
            ' colour and font.
            If task_.Number20 < CDbl(TotalFVReqDecimal) Then                                'FValue меньше FValueReq
                NewRow.Cells(SGrid.Columns("FValue").Index).ForeColor = Color.Red
                NewRow.Cells(SGrid.Columns("FValue").Index).Font = TaskNameStyle
            ElseIf Math.Round(task_.Number20 - CDbl(TotalFVReqDecimal), 3) > 0 Then 'FValue больше FValueReq с точностью до 3 знаков после запятой
                NewRow.Cells(SGrid.Columns("FValue").Index).ForeColor = Color.Blue
                NewRow.Cells(SGrid.Columns("FValue").Index).Font = TaskNameStyle
            Else
                NewRow.Cells(SGrid.Columns("FValue").Index).ForeColor = SGrid.ForeColor
                NewRow.Cells(SGrid.Columns("FValue").Index).Font = SGrid.Font
            End If
        End If

        ' With no Flag20 assignment the Subcontractor cell shows NotAssigned highlighted, as a
        ' missing resource does.
        If Not FoundComplex Then
            NewRow.Cells(SGrid.Columns("Subcontractor").Index).ForeColor = Color.DarkRed           ' Highlight error cell
            NewRow.Cells(SGrid.Columns("Subcontractor").Index).BackColor = Color.LightYellow        ' Highlight error cell
            NewRow.SetCellValue(SGrid.Columns("Subcontractor"), NotAssigned)
        End If

        ' The row is placed only after its nested grid and cells are complete.
        If SubRow Is Nothing Then
            SGrid.Rows.Add(NewRow)
        Else
            SubRow.NestedRows.Add(NewRow)
        End If
    End Sub


    ''' <summary>
    ''' Handles values typed or pasted into the tree, by column. Checked rebuilds the work task's
    ''' whole link string from the tree; TaskName renames the task; FValue and ItemCostIN push the
    ''' new figure into the supplier assignment. Rejected values are undone by setting e.Value back
    ''' to the project's old value.
    ''' </summary>
    Private Sub SGrid_ProcChoice_Paste(sender As Object, e As WinFrame.WinGrid.GridValueTransformingEventArgs) Handles SGrid_ProcChoice.ValueParsing
        Dim ColumnName As String = e.Column.DataPropertyName

        If ColumnName = Checked.DataPropertyName Then
            ' Only a value of 1 counts as ticked; the cell is set before the walk so
            ' ProcurementEdit sees the new state.
            Dim newcheckedValue As Boolean = (CInt(e.Value) = 1)
            e.Row.SetCellValue(Checked, newcheckedValue)

            ' The walk builds "UID, volume|..." for every ticked leaf row in tree order.
            Dim new_DataGrid_rows As String = ""
            For Each Row As WinFrame.WinGrid.GridRow In SGrid_ProcChoice.Rows
                ProcurementEdit(Row, new_DataGrid_rows)
            Next

            ' A string of 256 characters or more is refused with a message and the work task keeps
            ' its previous Text24.
            If new_DataGrid_rows.Length < 256 Then
                pj.Tasks.UniqueID(CLng(Label3_TaskID.Text)).Text24 = new_DataGrid_rows
                ' Reloads the left grid from the string just written.
                DataGridRefresh(pj.Tasks.UniqueID(CLng(Label3_TaskID.Text)))  'Visualize changed data 
                Return
            End If
            MsgBox(My.Resources.DALREBEXLoc_messages.ResProcTooManyRes, vbExclamation, My.Resources.DALREBEXLoc_messages.ResProcTooManyRes_title)
            Return

        ElseIf ColumnName = TaskName.DataPropertyName Then
            Dim evenddt As MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(TaskID)))
            Try
                ' If the project rejects the name, the cell shows the task's current name instead.
                Dim newName As String = CStr(e.Value)
                evenddt.Name = newName

            Catch ex As Exception
                e.Value = evenddt.Name
            End Try

        ElseIf ColumnName = FValue.DataPropertyName Then
            Dim evenddt As MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(TaskID)))

            Dim FValue_new As Double
            Dim ParseRes As Boolean
            Dim OldFV As Double = evenddt.Number20
            ' Only the first space-separated token is parsed, so "12.5 m" gives 12.5, using the
            ' current culture. FVProcChanged returns True on refusal or failure, so a bad number
            ' and a failed update both put the old Number20 back.
            If Double.TryParse(Split(CStr(e.Value), " ").First(), FValue_new) Then
                ParseRes = FVProcChanged(evenddt, FValue_new)
            Else
                MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_FV, vbExclamation)
                ParseRes = True
            End If

            If ParseRes Then
                e.Value = OldFV
                Return
            End If
        ElseIf ColumnName = ItemCostIN.DataPropertyName Then
            Dim proc_assg As MSProject.Assignment = Nothing
            Dim pj_task As MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(TaskID)))
            ' The task's Cost2 is kept to undo the cell; summary tasks are ignored entirely.
            Dim OldItemCostIN As Double = CDbl(pj_task.Cost2)
            If Not pj_task.Summary Then
                Dim NewItemCostIN As Double
                If PPInterop.ParseNumber(e.Value, NewItemCostIN) Then 'Проверка на правильность формата числа
                    ' The first Flag20 assignment is the supplier, the same rule Procurement_Task
                    ' and FVProcChanged use.
                    For Each assg As Object In pj_task.Assignments
                        If CBool(assg.Flag20) Then
                            proc_assg = CType(assg, MSProject.Assignment)
                            Exit For
                        End If
                    Next

                    If proc_assg IsNot Nothing Then
                        ' When the parent summary has Flag20 set, PAYCorrection_ForComplexSMR
                        ' receives the change in total cost: new unit cost × Number20 minus the
                        ' old Cost5, e.g. 50 × 10 − 400 = 100.
                        If pj_task.OutlineParent IsNot Nothing AndAlso CBool(pj_task.OutlineParent.Flag20) Then
                            DALREBEX_Grid_SMR_LoadRefresh.PAYCorrection_ForComplexSMR(pj_task, ((NewItemCostIN * proc_assg.Number20) - proc_assg.Cost5))
                        End If

                        ' Cost5 is recomputed as unit cost × volume, e.g. 50 × 10 = 500, and the
                        ' task copies both figures from the supplier.
                        proc_assg.Cost2 = NewItemCostIN
                        proc_assg.Cost5 = proc_assg.Cost2 * proc_assg.Number20
                        pj_task.Cost2 = proc_assg.Cost2
                        pj_task.Cost5 = proc_assg.Cost5
                        DALREBEX_Main.SetdResCostAsgValuesEqualToTask(proc_assg)
                        ' Same text as Procurement_Task's ItemCostIN cell: formatted cost, slash,
                        ' task unit.
                        e.Value = $"{Format(NewItemCostIN, PPInterop.FormatCurrency())}/{pj_task.Text30}"

                        Try
                            ' For a row with exactly one nested grid, each referencing work task's
                            ' procurement cost is recalculated and payments synced; errors here
                            ' are ignored so the edit itself stands.
                            If e.Row.NestedRows.Count = 1 AndAlso TypeOf e.Row.NestedRows(0) Is WinFrame.WinGrid.NestedGridRow Then
                                Dim sm As WinFrame.WinGrid.NestedGridRow = CType(e.Row.NestedRows(0), WinFrame.WinGrid.NestedGridRow)
                                For Each nrw As Object In sm.NestedGrid.Rows
                                    DALREBEX_Grid_SMR_LoadRefresh.TaskProcurementCost_Recalc(pj.Tasks.UniqueID(nrw.GetCellValue(nrw.Grid.Columns("TaskUID_Nested"))))
                                Next
                                DALREBEX_Grid_Payments_LoadRefresh.CostIN_PaymentsOUT_Sync(pj)
                            End If
                        Catch ex As Exception
                        End Try

                        DataGridRefresh(pj.Tasks.UniqueID(CLng(Label3_TaskID.Text)))           'Visualize changed data 
                        Return
                    End If
                    ' No supplier assignment: the cell is reverted without a message.
                    e.Value = OldItemCostIN
                    Return
                End If
                ' An unparsable cost shows a message and reverts the cell.
                MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_ItemCost, vbExclamation)
                e.Value = OldItemCostIN
            End If

        End If
    End Sub

    ''' <summary>
    ''' Sets a new volume on a non-summary task and its first Flag20 assignment: Work becomes volume
    ''' × WorkScaler rounded to 4 places, Number20 on both becomes the volume, Cost5 on both becomes
    ''' Cost2 × volume (40 × 12.5 = 500), and other assignments' Cost5 is zeroed. Returns True when
    ''' refused for lack of a supplier or on error; a summary task returns False and nothing
    ''' changes.
    ''' </summary>
    Public Function FVProcChanged(Sel_Task As MSProject.Task, FvalueNew As Double) As Boolean

        Dim AsgMgrEventAllow As Boolean = AsgBeforeChangeEventAllow
        If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = False
        Dim resflag As Boolean = False
        Try
            Dim Proc_assg As MSProject.Assignment = Nothing
            If Not Sel_Task.Summary Then
                'получение ассайментов задачи
                For Each Asg As Object In Sel_Task.Assignments
                    If CBool(Asg.Flag20) Then
                        Proc_assg = CType(Asg, MSProject.Assignment)
                        Exit For
                    End If
                Next

                If Proc_assg IsNot Nothing Then
                    Proc_assg.Work = Math.Round(FvalueNew * DALREBEX_Constants.WorkScaler, 4)
                    Sel_Task.Number20 = FvalueNew
                    Proc_assg.Number20 = FvalueNew
                    Sel_Task.Cost5 = Sel_Task.Cost2 * Sel_Task.Number20
                    Proc_assg.Cost5 = Proc_assg.Cost2 * Sel_Task.Number20

                    ' After this loop the supplier is the only assignment of the task with a
                    ' nonzero Cost5, before the cost copy and payment sync run.
                    For Each assg As Object In Sel_Task.Assignments
                        If Not assg.Index = Proc_assg.Index Then assg.Cost5 = 0
                    Next
                    'Пересчёт значений во всех Tasks
                    DALREBEX_Main.SetdResCostAsgValuesEqualToTask(Proc_assg)
                    DALREBEX_Grid_Payments_LoadRefresh.CostIN_PaymentsOUT_Sync(pj)
                Else
                    ' Without a supplier the volume can't be set; the message names the task and
                    ' True tells the caller to revert.
                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PROCFVChanged, Sel_Task.Name), MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.PROCFVChanged_title)
                    resflag = True
                End If
            End If
        Catch ex As Exception
            ShowException(ex, String.Format(My.Resources.DALREBEXLoc_messages.PROCFVChanged_ex, vbCrLf))
            resflag = True
        End Try
        If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = True
        Return resflag
    End Function

    ''' <summary>
    ''' Shapes the menu for a single selected cell of the top-level tree: TaskName shows item 0,
    ''' ResToProcure shows item 1 with a resource list, Subcontractor shows item 2 with a supplier
    ''' list. Any other column, a nested-grid cell, several selected elements, a row without a
    ''' nonzero TaskID, or an error cancels the opening.
    ''' </summary>
    Private Sub CMenuStrip1_Opening(sender As Object, e As ComponentModel.CancelEventArgs) Handles CMenuStrip1.Opening
        Try
            ' GetType() Is GetType(GridCell) is an exact type test, so cells of derived types
            ' don't count.
            If SGrid_ProcChoice.ActiveGrid.SelectedElementCount = 1 AndAlso SGrid_ProcChoice.ActiveGrid.SelectedElements(0).GetType() Is GetType(WinFrame.WinGrid.GridCell) Then
                Dim nSelElem As WinFrame.WinGrid.GridCell = CType(SGrid_ProcChoice.ActiveGrid.SelectedElements(0), WinFrame.WinGrid.GridCell)
                If Not nSelElem.Grid.IsNested Then
                    Dim SelectedTask_ As MSProject.Task
                    Dim TaskToChng_UID As Long

                    ' --- Get current Task
                    If Long.TryParse(CStr(nSelElem.ParentRow.GetCellValue(TaskID)), TaskToChng_UID) AndAlso Not TaskToChng_UID.Equals(0L) Then
                        SelectedTask_ = pj.Tasks.UniqueID(TaskToChng_UID)

                        Select Case nSelElem.ParentColumn.DataPropertyName
                            Case "TaskName"
                                CMenuStrip1.Items(0).Visible = True
                                CMenuStrip1.Items(1).Visible = False
                                CMenuStrip1.Items(2).Visible = False
                            Case "ResToProcure"
                                CMenuStrip1.Items(0).Visible = False
                                CMenuStrip1.Items(1).Visible = True
                                CMenuStrip1.Items(2).Visible = False
                                CMenuStrip1.AutoSize = True
                                TSM2_ChooseResource.DropDownItems.Clear()
                                ' The resource list is cleared before the check, so a row with
                                ' nested rows gets item 1 disabled with a tooltip and no stale
                                ' names.
                                If nSelElem.ParentRow.HasRows Then
                                    CMenuStrip1.Items(1).Enabled = False
                                    CMenuStrip1.Items(1).ToolTipText = My.Resources.DALREBEXLoc_strings.cm_PROC_ttItem1
                                    Exit Sub
                                Else
                                    CMenuStrip1.Items(1).Enabled = True
                                    CMenuStrip1.Items(1).ToolTipText = ""
                                End If

                                TSM2_ChooseResource.Text = My.Resources.DALREBEXLoc_strings.cm_PROC_ChooseRes
                                Dim FLD_Flag17_id As Long
                                Dim ImpExptFlag As Boolean = False
                                Dim Flag17Catch As Boolean = False
                                ' For enterprise projects that are checked out or read-only,
                                ' Flag17 of enterprise resources is read through the field named
                                ' by Flag17_Res; if that lookup throws, Flag17Catch makes them
                                ' fall back to their own Flag17.
                                If pj.Type = MSProject.PjProjectType.pjProjectTypeEnterpriseCheckedOut OrElse pj.Type = MSProject.PjProjectType.pjProjectTypeEnterpriseReadOnly Then
                                    Try
                                        FLD_Flag17_id = pj.Application.FieldNameToFieldConstant(DALREBEX_Constants.Flag17_Res, MSProject.PjFieldType.pjResource)       'Field catch
                                    Catch
                                        Flag17Catch = True
                                    End Try
                                    ImpExptFlag = True
                                End If

                                ' The table is disposed at the end of the Using; menu items are
                                ' built from it before then.
                                Using ResList As New DataTable("ResToBeSelected")
                                    ResList.Columns.Add("ResName", GetType(String))
                                    ResList.Columns.Add("Measure", GetType(String))
                                    For Each res As MSProject.Resource In pj.Resources
                                        ' Candidates are named, non-budget, non-cost resources
                                        ' other than the one already in Text25. Resources with
                                        ' Flag17 off, or whose enterprise field reads one of the
                                        ' three listed "no" texts, go into this list; the supplier
                                        ' list below takes the opposite set.
                                        If res IsNot Nothing AndAlso Not res.Budget AndAlso Not String.IsNullOrEmpty(res.Name) AndAlso
                                            Not SelectedTask_.Text25 = res.Name AndAlso res.Type <> MSProject.PjResourceTypes.pjResourceTypeCost Then

                                            Dim measure As String
                                            If res.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                                                measure = res.MaterialLabel
                                            Else
                                                measure = WorkUnitsHours
                                            End If
                                            If ImpExptFlag Then                         'Только если объект импортирован или экспортирован
                                                If res.Enterprise AndAlso Not Flag17Catch Then
                                                    Dim WorkWfres As String = res.GetField(FLD_Flag17_id)
                                                    If WorkWfres = "Нет" OrElse WorkWfres = "No" OrElse WorkWfres = "Ні" Then 'достаем Flag17 в Общее поле персональное 
                                                        Dim newRes As DataRow = ResList.NewRow
                                                        newRes("ResName") = res.Name
                                                        newRes("Measure") = measure
                                                        ResList.Rows.Add(newRes)
                                                    End If
                                                ElseIf Not res.Flag17 Then
                                                    Dim newRes As DataRow = ResList.NewRow
                                                    newRes("ResName") = res.Name
                                                    newRes("Measure") = measure
                                                    ResList.Rows.Add(newRes)
                                                End If
                                            ElseIf Not res.Flag17 Then
                                                Dim newRes As DataRow = ResList.NewRow
                                                newRes("ResName") = res.Name
                                                newRes("Measure") = measure
                                                ResList.Rows.Add(newRes)
                                            End If
                                        End If
                                    Next

                                    ResList.DefaultView.Sort = "ResName"
                                    ' Up to 30 names go straight into the submenu; 31 to 6000 are
                                    ' grouped into one submenu per upper-cased first letter; above
                                    ' 6000 no names are added.
                                    If ResList.Rows.Count > 30 Then
                                        If ResList.Rows.Count <= 6000 Then
                                            Dim old_s As Char = Nothing
                                            Dim old_dd As ToolStripDropDownItem = Nothing
                                            Dim new_ddi_menu_items() As ToolStripItem = Nothing
                                            Dim ar_size As Integer = 0
                                            ' Grouping relies on the sorted view keeping names
                                            ' with the same initial together: "Alpha", "anchor",
                                            ' "Beta" give group "A" with two items and group "B"
                                            ' with one. Items gather in an array that is attached
                                            ' when the next letter starts. Clicks inside a letter
                                            ' submenu are raised on that submenu, hence the
                                            ' AddHandler.
                                            For Each res As Object In ResList.DefaultView
                                                Dim res_name_slice As Char = Char.ToUpper(res("ResName").ToString.First())
                                                Dim mi As New ToolStripMenuItem With {
                                                    .Text = CStr(res("ResName")),
                                                    .ToolTipText = CStr(res("Measure"))}

                                                If Not res_name_slice.Equals(old_s) Then
                                                    ' old_s starts as the null character, so the first
                                                    ' group has nothing earlier to attach.
                                                    If Not old_s.Equals(ChrW(0)) Then old_dd.DropDownItems.AddRange(new_ddi_menu_items)
                                                    ar_size = 0
                                                    ReDim new_ddi_menu_items(ar_size)
                                                    new_ddi_menu_items(ar_size) = mi
                                                    old_dd = CType(TSM2_ChooseResource.DropDownItems.Add(CStr(res_name_slice)), ToolStripDropDownItem)
                                                    old_s = res_name_slice
                                                    AddHandler old_dd.DropDownItemClicked, AddressOf TSM2_ChooseResource_changed
                                                Else
                                                    ar_size += 1
                                                    ReDim Preserve new_ddi_menu_items(ar_size)
                                                    new_ddi_menu_items(ar_size) = mi
                                                End If
                                            Next
                                            ' The last group has no following letter to trigger
                                            ' its attach, so it is attached after the loop.
                                            old_dd.DropDownItems.AddRange(new_ddi_menu_items)
                                        End If
                                    Else
                                        For Each res As Object In ResList.DefaultView
                                            CType(TSM2_ChooseResource.DropDownItems.Add(res("ResName")), ToolStripDropDownItem).ToolTipText = CStr(res("Measure"))
                                        Next
                                    End If

                                    ' --- Add TSMI item
                                    If pj.Type = MSProject.PjProjectType.pjProjectTypeEnterpriseCheckedOut Or pj.Type = MSProject.PjProjectType.pjProjectTypeEnterpriseReadOnly Then
                                        TSM2_ChooseResource.Enabled = True
                                        TSM2_ChooseResource.ToolTipText = My.Resources.DALREBEXLoc_strings.cm_SMR_EntRes_1
                                    Else
                                        Dim _separator As New ToolStripSeparator
                                        Dim NewMT As ToolStripMenuItem = New ToolStripMenuItem With {
                                        .Text = My.Resources.DALREBEXLoc_strings.cm_SMR_EntRes_cr,
                                        .Name = "_GreateLocalMT",
                                        .ToolTipText = My.Resources.DALREBEXLoc_strings.cm_SMR_ttEntRes_cr,
                                        .Image = My.Resources.DALREBEX_Resources.AddMT}
                                        TSM2_ChooseResource.DropDownItems.Insert(0, NewMT)
                                        TSM2_ChooseResource.DropDownItems.Insert(1, _separator)
                                    End If

                                End Using
                            Case "Subcontractor"
                                ' The supplier can be changed only on an unstarted task
                                ' (PercentComplete 0). A started task shows item 2 disabled in red
                                ' with a tooltip; a row with task rows nested under it cancels the
                                ' menu.
                                If SelectedTask_.PercentComplete = 0 Then
                                    ' Leaf test as in ProcurementEdit: no nested rows, or only the
                                    ' nested grid of referencing tasks.
                                    If nSelElem.ParentRow.NestedRows.Count = 0 OrElse nSelElem.ParentRow.NestedRows(0).GetType = GetType(WinFrame.WinGrid.NestedGridRow) Then
                                        CMenuStrip1.Items(0).Visible = False
                                        CMenuStrip1.Items(1).Visible = False
                                        CMenuStrip1.Items(2).Visible = True
                                        CMenuStrip1.Items(2).Enabled = True

                                        TSMI2_ChngSupplier.DropDownItems.Clear()
                                        TSMI2_ChngSupplier.ToolTipText = ""
                                        TSMI2_ChngSupplier.ForeColor = Drawing.SystemColors.ControlText
                                        TSMI2_ChngSupplier.Text = My.Resources.DALREBEXLoc_strings.cm_PROC_Subcontr
                                        Dim FLD_Flag17_id As Long
                                        Dim ImpExptFlag As Boolean = False
                                        Dim Flag17Catch As Boolean = False
                                        If pj.Type = MSProject.PjProjectType.pjProjectTypeEnterpriseCheckedOut OrElse pj.Type = MSProject.PjProjectType.pjProjectTypeEnterpriseReadOnly Then
                                            Try
                                                FLD_Flag17_id = pj.Application.FieldNameToFieldConstant(DALREBEX_Constants.Flag17_Res, MSProject.PjFieldType.pjResource)       'Field catch
                                            Catch
                                                Flag17Catch = True
                                            End Try
                                            ImpExptFlag = True
                                        End If

                                        Using ResList As New DataTable("ResToBeSelected")
                                            ResList.Columns.Add("ResName", GetType(String))
                                            ResList.Columns.Add("Notes", GetType(String))
                                            For Each res As MSProject.Resource In pj.Resources
                                                ' Supplier candidates are named, non-budget material
                                                ' resources not yet assigned to this task in any
                                                ' role, with Flag17 set or an enterprise field not
                                                ' reading a "no" text.
                                                If res IsNot Nothing AndAlso Not res.Budget AndAlso Not String.IsNullOrEmpty(res.Name) AndAlso res.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                                                    Dim SpecAsgnFl_NewCapa As Boolean = False
                                                    For Each asgn As MSProject.Assignment In SelectedTask_.Assignments
                                                        If asgn.ResourceID = res.ID Then
                                                            SpecAsgnFl_NewCapa = True
                                                            Exit For
                                                        End If
                                                    Next
                                                    If Not SpecAsgnFl_NewCapa Then
                                                        If ImpExptFlag Then                 'Only if project is checked Out Add Flag17 setting
                                                            If res.Enterprise AndAlso Not Flag17Catch Then
                                                                Dim WorkWfres As String = res.GetField(FLD_Flag17_id)
                                                                If WorkWfres <> "Нет" AndAlso WorkWfres <> "No" AndAlso WorkWfres <> "Ні" Then 'достаем Flag17 в Общее поле персональное 
                                                                    Dim newSC As DataRow = ResList.NewRow
                                                                    newSC("ResName") = res.Name
                                                                    newSC("Notes") = res.Notes
                                                                    ResList.Rows.Add(newSC)
                                                                End If
                                                            ElseIf CBool(res.Flag17) Then
                                                                Dim newSC As DataRow = ResList.NewRow
                                                                newSC("ResName") = res.Name
                                                                newSC("Notes") = res.Notes
                                                                ResList.Rows.Add(newSC)
                                                            End If
                                                        ElseIf CBool(res.Flag17) Then
                                                            Dim newSC As DataRow = ResList.NewRow
                                                            newSC("ResName") = res.Name
                                                            newSC("Notes") = res.Notes
                                                            ResList.Rows.Add(newSC)
                                                        End If
                                                    End If
                                                End If
                                            Next

                                            ResList.DefaultView.Sort = "ResName"

                                            ' Above 30 suppliers, each new first letter gets a
                                            ' submenu filled at once by a LIKE filter on the
                                            ' table; later names with that letter find the
                                            ' existing submenu and add nothing. Quotes are doubled
                                            ' and *, %, [ and ] wrapped in brackets so the letter
                                            ' matches literally, e.g. "[%]%".
                                            If ResList.Rows.Count > 30 Then
                                                For Each res As Object In ResList.DefaultView
                                                    Dim res_name_slice As Char = Char.ToUpper(res("ResName").ToString.First())

                                                    Dim res_supp As ToolStripDropDownItem = Nothing

                                                    For Each item As ToolStripDropDownItem In TSMI2_ChngSupplier.DropDownItems
                                                        If Char.ToUpper(item.Text.First()) = res_name_slice Then
                                                            res_supp = item
                                                            Exit For
                                                        End If
                                                    Next

                                                    If res_supp Is Nothing Then
                                                        res_supp = CType(TSMI2_ChngSupplier.DropDownItems.Add(CStr(res_name_slice)), ToolStripDropDownItem)
                                                        AddHandler res_supp.DropDownItemClicked, AddressOf TSMI2_ChngSupplier_Changed

                                                        Dim res_supp_ As ToolStripDropDownItem
                                                        Dim like_slice As String = CStr(res_name_slice).Replace("'", "''")
                                                        If "*%[]".IndexOf(res_name_slice) >= 0 Then like_slice = "[" & res_name_slice & "]"

                                                        For Each row_filt As DataRow In ResList.Select(String.Format("ResName LIKE '{0}%'", like_slice), "ResName")
                                                            res_supp_ = res_supp.DropDownItems.Add(row_filt("ResName"))
                                                            res_supp_.ToolTipText = CStr(row_filt("Notes"))
                                                        Next
                                                    End If
                                                Next
                                            Else
                                                For Each res As Object In ResList.DefaultView
                                                    CType(TSMI2_ChngSupplier.DropDownItems.Add(res("ResName")), ToolStripDropDownItem).ToolTipText = CStr(res("Notes"))
                                                Next
                                            End If
                                            ' An empty list gets a tooltip pointing to adding a
                                            ' supplier resource.
                                            If TSMI2_ChngSupplier.HasDropDownItems Then
                                                TSMI2_ChngSupplier.ToolTipText = ""
                                            Else
                                                TSMI2_ChngSupplier.ToolTipText = My.Resources.DALREBEXLoc_strings.cm_AddSubContRes
                                            End If

                                            Dim separator As ToolStripSeparator = New ToolStripSeparator()
                                            ' Enterprise projects get an item opening the
                                            ' resource-centre picker on top; others get an item
                                            ' creating a local supplier.
                                            If ImpExptFlag Then
                                                Dim NewRes As ToolStripMenuItem = New ToolStripMenuItem With {
                                                .Text = My.Resources.DALREBEXLoc_strings.cm_SelResCentre,
                                                .Name = "_GetFromResCenter",
                                                .ToolTipText = My.Resources.DALREBEXLoc_strings.cm_ttEntChngSupplier,
                                                .Image = My.Resources.DALREBEX_Resources.BuildTeam}
                                                TSMI2_ChngSupplier.DropDownItems.Insert(0, NewRes)
                                                TSMI2_ChngSupplier.DropDownItems.Insert(1, separator)
                                            Else
                                                Dim NewSC As New ToolStripMenuItem With {
                                                .Text = My.Resources.DALREBEXLoc_strings.cm_SMR_Subcontr_cr,
                                                .Name = "_GreateLocalSC",
                                                .ToolTipText = My.Resources.DALREBEXLoc_strings.cm_SMR_ttSubcontr_cr,
                                                .Image = My.Resources.DALREBEX_Resources.AddSC}
                                                TSMI2_ChngSupplier.DropDownItems.Insert(0, NewSC)
                                                TSMI2_ChngSupplier.DropDownItems.Insert(1, separator)
                                            End If

                                        End Using
                                    Else
                                        ' A row with task rows nested under it is a summary, so no
                                        ' supplier menu is shown.
                                        e.Cancel = True
                                    End If
                                Else
                                    CMenuStrip1.Items(0).Visible = False
                                    CMenuStrip1.Items(1).Visible = False
                                    CMenuStrip1.Items(2).Visible = True

                                    CMenuStrip1.Items(2).Enabled = False
                                    TSMI2_ChngSupplier.DropDownItems.Clear()

                                    TSMI2_ChngSupplier.ToolTipText = My.Resources.DALREBEXLoc_strings.cm_SMR_Subcontr_ttChngSuppl
                                    TSMI2_ChngSupplier.ForeColor = Drawing.Color.Red
                                    TSMI2_ChngSupplier.Text = My.Resources.DALREBEXLoc_strings.cm_PROC_Subcontr
                                End If
                            Case Else
                                e.Cancel = True
                        End Select
                    Else
                        e.Cancel = True                 'Don't show ContextMenuStrip1 at all cause sum and Proc tasks haven't right for these actions 
                    End If
                Else
                    e.Cancel = True                 'Don't show ContextMenuStrip1 at all cause ResToProcure column does not exist at nested grid 
                End If
            Else
                e.Cancel = True
            End If
        Catch ex As Exception
            ' The message includes the exception text and stack trace, and the menu stays closed.
            MsgBox(String.Format(My.Resources.DALREBEXLoc_strings.cm_SMR_ex, vbCrLf, ex.Message, ex.StackTrace))
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' Sets the selected task's procurement resource from the clicked entry or from a newly created
    ''' local material resource. Text25 takes the name; Text30 and Text28 take the unit (material
    ''' label, or WorkUnitsHours for other types); every assignment of the task copies that unit. A
    ''' click whose text matches no resource, or a dialog that creates nothing, changes nothing.
    ''' </summary>
    Private Sub TSM2_ChooseResource_changed(sender As Object, e As ToolStripItemClickedEventArgs) Handles TSM2_ChooseResource.DropDownItemClicked
        Dim AsgMgrEventAllow As Boolean = AsgBeforeChangeEventAllow
        If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = False
        Try
            ' Uses the first selected element of the tree, which the Opening handler required to
            ' be a single top-level cell.
            Dim nSelElem = CType(SGrid_ProcChoice.SelectedElements(0), WinFrame.WinGrid.GridCell)
            ' --- Get current Task
            Dim CurTask As MSProject.Task = pj.Tasks.UniqueID(CLng(nSelElem.ParentRow.GetCellValue(TaskID)))           'Get current task
            Dim selres As MSProject.Resource = Nothing

            If e.ClickedItem.Name = "_GreateLocalMT" Then
                'Ветка добавления локального материального ресурса
                Using NewMatRes As New DALREBEX_CreatingLocResMT(pj)
                    NewMatRes.ShowDialog()
                    If NewMatRes.resHasBeenCreated Then selres = NewMatRes.CreatedRes
                End Using
            Else
                'Получение ресурса из списка при выборе из контекстного меню
                For Each resource As MSProject.Resource In pj.Resources
                    ' Matched by name; with duplicate names the first resource in pj.Resources
                    ' wins.
                    If resource IsNot Nothing AndAlso Not resource.Budget AndAlso Not String.IsNullOrEmpty(resource.Name) AndAlso resource.Name = e.ClickedItem.Text Then
                        selres = resource
                        Exit For
                    End If
                Next
            End If
            Try
                If selres IsNot Nothing Then
                    CurTask.Text25 = selres.Name
                    If selres.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                        CurTask.Text30 = selres.MaterialLabel
                    Else
                        CurTask.Text30 = DALREBEX_Constants.WorkUnitsHours
                    End If

                    CurTask.Text28 = CurTask.Text30
                    For Each aasg As MSProject.Assignment In CurTask.Assignments
                        aasg.Text30 = CurTask.Text30            'set the same value
                        aasg.Text28 = CurTask.Text30
                    Next
                    ' The two cells are set directly; the tree is not reloaded.
                    nSelElem.ParentRow.SetCellValue(ResToProcure, selres.Name)
                    nSelElem.ParentRow.SetCellValue(Measure, CurTask.Text30)
                End If
            Catch ex As Exception
                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PROCChngRes_ex, vbCrLf, ex.Message), MsgBoxStyle.OkOnly)
            End Try
        Catch ex As Exception
            MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_FormResList_ex, vbCrLf, ex.Message), MsgBoxStyle.Critical)
        End Try

        If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = True
    End Sub
    'Menu for all ProjectIntegrated case. Material, other, other complex
    Private Sub TSMI2_ChngSupplier_Changed(sender As Object, e As ToolStripItemClickedEventArgs) Handles TSMI2_ChngSupplier.DropDownItemClicked
        Dim AsgMgrEventAllow As Boolean = AsgBeforeChangeEventAllow
        If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = False
        Try
            Dim SupplTask As MSProject.Task
            Dim selres As MSProject.Resource = Nothing
            Dim sel_cell As WinFrame.WinGrid.GridCell
            ' Nothing is taken from this dialog here, so selres stays Nothing and no further
            ' change follows.
            If e.ClickedItem.Name = "_GetFromResCenter" Then
                Using SelComplResfResCent As New DALREBEX_GetResFromEntResCenterSC(pj)
                    SelComplResfResCent.ShowDialog(Me)
                End Using
            ElseIf e.ClickedItem.Name = "_GreateLocalSC" Then
                Using NewMatRes As New DALREBEX_CreatingLocResSC(pj)
                    NewMatRes.ShowDialog()
                    If NewMatRes.resHasBeenCreated Then selres = NewMatRes.CreatedLocResSC
                End Using
            Else
                For Each resource As MSProject.Resource In pj.Resources
                    If resource IsNot Nothing AndAlso Not resource.Budget AndAlso Not String.IsNullOrEmpty(resource.Name) AndAlso resource.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial AndAlso
                        resource.Name = e.ClickedItem.Text Then
                        selres = resource
                        Exit For
                    End If
                Next
            End If

            If selres IsNot Nothing Then
                sel_cell = CType(SGrid_ProcChoice.ActiveGrid.SelectedElements(0), WinFrame.WinGrid.GridCell)
                SupplTask = pj.Tasks.UniqueID(CLng(sel_cell.ParentRow.GetCellValue(TaskID)))

                Dim AsgPresentFl As Boolean = False
                ' A resource already assigned in any role leaves the task unchanged, though open
                ' forms are still refreshed.
                For Each asg As MSProject.Assignment In SupplTask.Assignments         'Проверка на наличие уже выбранного субконтрактора
                    If asg.Resource.ID = selres.ID Then
                        AsgPresentFl = True
                        Exit For
                    End If
                Next

                If Not AsgPresentFl Then
                    ' Only Flag20 assignments are deleted; other assignments stay.
                    If SupplTask.Assignments.Count > 0 Then
                        For Each asgum As MSProject.Assignment In SupplTask.Assignments
                            If CBool(asgum.Flag20) Then
                                asgum.Delete()
                            End If
                        Next
                    End If
                    Dim proc_assg As MSProject.Assignment = SupplTask.Assignments.Add(System.Reflection.Missing.Value, selres.ID, System.Reflection.Missing.Value)
                    ' FValue 12.5 gives Work 12.5 × WorkScaler rounded to 4 places, while Number20
                    ' below keeps 12.5 unscaled.
                    proc_assg.Work = Math.Round(CDec(sel_cell.ParentRow.Cells(FValue.Index).GetValue()) * DALREBEX_Constants.WorkScaler, 4)
                    ' Flag20 and the units are set on the instance found by ResourceID in the
                    ' collection.
                    For Each asg As MSProject.Assignment In SupplTask.Assignments
                        If asg.ResourceID = selres.ID Then
                            asg.Flag20 = True               ' Обозначаем Complex
                            asg.Text30 = SupplTask.Text30
                            asg.Text28 = SupplTask.Text30
                        End If
                    Next
                    proc_assg.Cost2 = SupplTask.Cost2
                    proc_assg.Cost5 = SupplTask.Cost5
                    proc_assg.Number20 = CDec(sel_cell.ParentRow.Cells(FValue.Index).GetValue())      'НП ед. 
                    proc_assg.Text30 = SupplTask.Text30
                    proc_assg.Text28 = SupplTask.Text30    '28 Бух ед
                    proc_assg.Text29 = SupplTask.Text29    '29 НР ед 
                    ' A value OutlineCode8 won't accept is ignored so the assignment change
                    ' stands.
                    Try
                        SupplTask.OutlineCode8 = selres.Name      'Подрядчик 
                    Catch
                    End Try
                    sel_cell.ParentRow.SetCellValue(Subcontractor, selres.Name)
                End If
                ' Other open grids are refreshed to show the new supplier.
                DALREBEX_Handlers.OpenedFormsGridUpdate(pj)
            End If
        Catch ex As Exception
            ShowException(ex, My.Resources.DALREBEXLoc_messages.SMR_ChngSuppl_ex)
        End Try
        If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = True
    End Sub

    ''' <summary>
    ''' Inserts a task named NewProcTask at the selected task's ID, so it lands before it, marks
    ''' Text29 as Procurement, raises its outline level to the selected task's if it came out
    ''' deeper, and inserts a matching row at the selected row's index in the same parent. Any error
    ''' is dropped without a message.
    ''' </summary>
    Private Sub UpperSelectedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpperSelectedToolStripMenuItem.Click
        Try
            If SGrid_ProcChoice.ActiveGrid.SelectedElementCount = 1 AndAlso SGrid_ProcChoice.ActiveGrid.SelectedElements(0).GetType() Is GetType(WinFrame.WinGrid.GridCell) Then
                Dim selectedCell As WinFrame.WinGrid.GridCell = CType(SGrid_ProcChoice.ActiveGrid.SelectedElements(0), WinFrame.WinGrid.GridCell)
                Dim selectedTask As MSProject.Task = pj.Tasks.UniqueID(CLng(selectedCell.ParentRow.GetCellValue(TaskID)))
                If selectedTask IsNot Nothing Then
                    Dim AsgMgrEventAllow As Boolean = AsgBeforeChangeEventAllow
                    If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = False
                    Try
                        Dim NProc_task As MSProject.Task = pj.Tasks.Add(My.Resources.DALREBEXLoc_strings.NewProcTask, selectedTask.ID)
                        ' The level is only raised to match, never lowered.
                        If selectedTask.OutlineLevel < NProc_task.OutlineLevel Then NProc_task.OutlineLevel = selectedTask.OutlineLevel
                        NProc_task.Text29 = My.Resources.DALREBEXLoc_strings.Procurement

                        Dim NewProc_row = SGrid_ProcChoice.NewRow         'Add new procurement task to the SGrid
                        NewProc_row.SetCellValue(TaskName, My.Resources.DALREBEXLoc_strings.NewProcTask)
                        NewProc_row.SetCellValue(TaskID, NProc_task.UniqueID)
                        NewProc_row.SetCellValue(Finish, NProc_task.Finish)
                        NewProc_row.SetCellValue(Duration, Format(NProc_task.Duration / (pj.HoursPerDay * 60), $"#,###,###.## {d}"))

                        ' The row goes into the selected row's parent when it has one, otherwise
                        ' into the top level.
                        If selectedCell.ParentRow.ParentRow IsNot Nothing Then
                            selectedCell.ParentRow.ParentRow.NestedRows.Insert(selectedCell.ParentRow.Index, NewProc_row)
                        Else
                            SGrid_ProcChoice.Rows.Insert(selectedCell.ParentRow.Index, NewProc_row)
                        End If

                    Finally
                        If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = True
                    End Try
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as the insert above, but at ID + 1 and index + 1, so the task lands after the
    ''' selection; the outline level is not adjusted and Finish and Duration are not filled in the
    ''' new row.
    ''' </summary>
    Private Sub LowerSelectedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LowerSelectedToolStripMenuItem.Click
        Try
            If SGrid_ProcChoice.ActiveGrid.SelectedElementCount = 1 AndAlso SGrid_ProcChoice.ActiveGrid.SelectedElements(0).GetType() Is GetType(WinFrame.WinGrid.GridCell) Then
                Dim selectedCell As WinFrame.WinGrid.GridCell = CType(SGrid_ProcChoice.ActiveGrid.SelectedElements(0), WinFrame.WinGrid.GridCell)
                Dim selectedTask As MSProject.Task = pj.Tasks.UniqueID(CLng(selectedCell.ParentRow.GetCellValue(TaskID)))
                If selectedTask IsNot Nothing Then
                    Dim AsgMgrEventAllow As Boolean = AsgBeforeChangeEventAllow
                    If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = False
                    Try
                        Dim NProc_task As MSProject.Task = pj.Tasks.Add(My.Resources.DALREBEXLoc_strings.NewProcTask, selectedTask.ID + 1)
                        NProc_task.Text29 = My.Resources.DALREBEXLoc_strings.Procurement
                        Dim newProcRow = SGrid_ProcChoice.NewRow
                        newProcRow.SetCellValue(TaskName, My.Resources.DALREBEXLoc_strings.NewProcTask)
                        newProcRow.SetCellValue(TaskID, NProc_task.UniqueID)

                        If selectedCell.ParentRow.ParentRow IsNot Nothing Then
                            selectedCell.ParentRow.ParentRow.NestedRows.Insert(selectedCell.ParentRow.Index + 1, newProcRow)
                        Else
                            SGrid_ProcChoice.Rows.Insert(selectedCell.ParentRow.Index + 1, newProcRow)
                        End If
                    Finally
                        If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = True
                    End Try
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the left grid from SMRTask's Text24, e.g. "31, 4|35, 2.5" gives rows for tasks 31
    ''' and 35 with volumes 4 and 2.5. Only tasks whose Text29 passes CheckInStr against the
    ''' procurement labels are shown, each with its back-reference ensured. The sum of Cost2 ×
    ''' volume goes to the total label and Number15.
    ''' </summary>
    Private Sub DataGridRefresh(ByVal SMRTask As MSProject.Task)
        Dim AsgMgrEventAllow As Boolean = AsgBeforeChangeEventAllow
        If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = False

        Dim PrCost As Decimal = 0

        Try
            Dim pj As MSProject.Project = SMRTask.Parent
            Dim sourceText As String = SMRTask.Text24
            Dim splStr As String()

            ' Clear data grid
            DataGridView1_Proc.Rows.Clear()
            If sourceText <> "" Then
                For Each atom0 As String In Split(sourceText, "|")
                    splStr = Split(atom0, ", ")

                    Dim Sub_TaskID As Long
                    ' An entry with a non-numeric UID or volume is skipped after a message; the
                    ' rest still load.
                    If Not Long.TryParse(splStr(0), Sub_TaskID) Then
                        MsgBox(My.Resources.DALREBEXLoc_messages.ProcTaskID)
                        Continue For
                    End If

                    Dim Sub_FV As Double
                    If Not Double.TryParse(splStr(1), Globalization.NumberStyles.Number, CommaDecimalSeparator, Sub_FV) AndAlso Not Double.TryParse(splStr(1), Globalization.NumberStyles.Number, DotDecimalSeparator, Sub_FV) Then
                        MsgBox(My.Resources.DALREBEXLoc_messages.ProcTaskFV)
                        Continue For
                    End If

                    Try
                        Dim Sub_Task As MSProject.Task = pj.Tasks.UniqueID(Sub_TaskID)
                        Dim ItemCostINDec As Decimal = Nothing
                        ' Check for "PRC" or "Закупки" or "Закупівлі"
                        If Sub_Task IsNot Nothing AndAlso DALREBEX_Main.CheckInStr("PRC,Закупки,Закупівлі", Sub_Task.Text29) Then

                            ' The procurement task gets this work task's UID in its own list if
                            ' missing, so the tree shows the link.
                            AddReferenceToProcTaskIfNeeded(Sub_Task, SMRTask)

                            Dim Supp_WorkName As String = ""
                            ' Supplier column shows the first Flag20 assignment's resource, empty
                            ' when there is none.
                            For Each proc_asgs As MSProject.Assignment In Sub_Task.Assignments
                                If CBool(proc_asgs.Flag20) Then
                                    Supp_WorkName = proc_asgs.ResourceName
                                    Exit For
                                End If
                            Next
                            ' The first column is ticked when the work task already has an
                            ' assignment whose resource name equals the procurement task's Text25.
                            Dim Asgn_found As Boolean = False
                            For Each sasgn As MSProject.Assignment In SMRTask.Assignments
                                If sasgn.ResourceName = Sub_Task.Text25 Then
                                    Asgn_found = True
                                    Exit For
                                End If
                            Next
                            ' Row cost is unit cost × volume, e.g. 40 × 2.5 = 100. The values must
                            ' follow the grid's column order: tick, resource, volume, unit, unit
                            ' cost, cost, supplier, supplied volume, finish, UID.
                            ItemCostINDec = CDec(Sub_Task.Cost2 * Sub_FV)
                            DataGridView1_Proc.Rows.Add(
                                Asgn_found,
                                Sub_Task.Text25,
                                Sub_FV,
                                Sub_Task.Text30,
                                Sub_Task.Cost2,
                                ItemCostINDec,
                                Supp_WorkName,
                                Sub_Task.Number20,
                                Sub_Task.Finish,
                                Sub_Task.UniqueID)

                            PrCost += ItemCostINDec

                        End If
                    Catch
                        ' A failed lookup or add shows a message and moves on to the next entry.
                        MsgBox(My.Resources.DALREBEXLoc_messages.ProcManager_DGridRefr_REF)
                        Continue For
                    End Try
                Next
                Label1_TotalCost.Text = Format(PrCost, PPInterop.FormatCurrency())
                SMRTask.Number15 = CDbl(PrCost)
            Else
                ' With no links the label shows 0 followed by the currency symbol, and Number15 is
                ' reset.
                Label1_TotalCost.Text = "0" & pj.CurrencySymbol
                SMRTask.Number15 = 0
            End If
        Catch ex As Exception
            ShowException(ex, My.Resources.DALREBEXLoc_messages.ProcManager_DGridRefr_ex)
        End Try

        If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = True
    End Sub
    'Gets only DGV data. SGrid changes are not processing. 
    Private Sub ProjectProcDataRefresh()
        ' Writes the grid back: each row becomes "UID, volume" with a dot decimal, joined by "|",
        ' e.g. "31, 4|35, 2.5". ProcCostIN is recomputed as volume × unit cost and summed into
        ' Number15 and the label. Each procurement task also gets this work task's UID appended to
        ' its comma list when missing, here with no length check. An empty grid clears Text24 and
        ' Number15.
        Dim AsgMgrEventAllow As Boolean = AsgBeforeChangeEventAllow
        If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = False

        Try
            Dim pj As MSProject.Project = CurPj
            Dim smrTask As MSProject.Task = pj.Tasks.UniqueID(CLng(Label3_TaskID.Text))  ' get current task 
            Dim outp As String = ""     ' Final string in Text24
            Dim total As Decimal = 0
            Dim SplitStr() As String

            If DataGridView1_Proc.Rows.Count > 0 Then
                ' Read Grid and get data
                For Each Row As DataGridViewRow In DataGridView1_Proc.Rows
                    If outp <> "" Then outp += "|"
                    Dim subTask As MSProject.Task = pj.Tasks.UniqueID(CInt(Row.Cells("ProcTaskID").Value))
                    outp += String.Format("{0}{1}{2}", subTask.UniqueID, ", ", Convert.ToString(Row.Cells("ProcFV").Value, DotDecimalSeparator))
                    ' Calculate item cost IN
                    Row.Cells("ProcCostIN").Value = CDec(Row.Cells("ProcFV").Value) * CDec(Row.Cells("ProcItemCostIN").Value)
                    ' Calculate total procurement cost
                    total += Row.Cells("ProcCostIN").Value
                    SplitStr = Split(subTask.Text24, ",")
                    Dim Detected As Boolean = False
                    For Each atom In SplitStr
                        ' Exact text match of each list entry: "31" is found in "12,31".
                        If atom = smrTask.UniqueID.ToString Then
                            Detected = True
                            Exit For
                        End If
                    Next
                    If Not Detected Then
                        If Not String.IsNullOrEmpty(subTask.Text24) Then
                            subTask.Text24 &= $",{smrTask.UniqueID}"
                        Else
                            subTask.Text24 = CStr(smrTask.UniqueID)
                        End If
                    End If
                Next
                ' Write outp as string in current Task
                smrTask.Text24 = outp
                Label1_TotalCost.Text = Format(total, PPInterop.FormatCurrency())
                smrTask.Number15 = CDbl(total)
            Else
                smrTask.Text24 = ""
                smrTask.Number15 = 0
            End If
        Catch ex As Exception
            ShowException(ex, String.Format(My.Resources.DALREBEXLoc_messages.ProcManager_ProjRefr_ex, vbCrLf))
        End Try
        If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = True
    End Sub

    ''' <summary>
    ''' Recursively appends "UID, volume" for each ticked leaf row whose task has a Text25 resource,
    ''' with "|" between entries. A task already in the left grid keeps its grid volume rounded to
    ''' 4; a new one takes 1, or the work task's assignment Number20 for that resource when nonzero
    ''' and no grid row already uses that resource. Example: a new task 40 whose resource is
    ''' assigned with Number20 8 adds "40, 8".
    ''' </summary>
    Private Sub ProcurementEdit(ByVal row As WinFrame.WinGrid.GridRow, ByRef Proc_Data As String)

        ' Leaf test: no nested rows, or only the nested grid of referencing work tasks; summary
        ' rows have task rows nested instead.
        If row.NestedRows.Count = 0 OrElse row.NestedRows(0).GetType() = GetType(WinFrame.WinGrid.NestedGridRow) Then
            ' It's task row so check if procurement needed
            If CType(row.Cells(row.Grid.Columns("Checked").Index), WinFrame.WinGrid.Specialized.GridCheckBoxCell).Checked Then
                ' If procurement allowed
                Dim sub_task As MSProject.Task = pj.Tasks.UniqueID(CLng(row.GetCellValue(row.Grid.Columns("TaskID"))))

                If Not String.IsNullOrEmpty(sub_task.Text25) Then                               ' If procurement resource is valid
                    Dim CurrentTask As MSProject.Task = pj.Tasks.UniqueID(CLng(Label3_TaskID.Text))
                    Dim inDGV As Boolean = False
                    Dim existed As Boolean = False
                    ' The separator is added before the entry, and an entry always follows once
                    ' this point is reached.
                    If Proc_Data <> "" Then Proc_Data &= "|"
                    For Each Proc_row As DataGridViewRow In DataGridView1_Proc.Rows
                        If CInt(Proc_row.Cells("ProcTaskID").Value) = sub_task.UniqueID Then
                            Proc_Data &= String.Format("{0}{1}{2}", sub_task.UniqueID, ", ", Convert.ToString(Math.Round(Proc_row.Cells("ProcFV").Value, 4), DotDecimalSeparator))
                            inDGV = True
                            Exit For
                        ElseIf Proc_row.Cells("ProcResource").Value.ToString = sub_task.Text25 Then
                            existed = True
                        End If
                    Next

                    If Not inDGV Then          ' Если ресурса нет в таблице, то добавляем
                        Dim SumFV As Double = 1
                        If Not existed AndAlso CurrentTask IsNot Nothing Then
                            'Выбираем кол-во из кол-ва потребного.
                            For Each Asg As MSProject.Assignment In CurrentTask.Assignments
                                If Asg.ResourceName = sub_task.Text25 Then
                                    ' A zero Number20 also leaves the default volume of 1.
                                    If Asg.Number20.Equals(0.0) Then      ' If FValue is equal to 0 then skip this task
                                        Exit For
                                    Else
                                        SumFV = Asg.Number20
                                        Exit For
                                    End If
                                End If
                            Next
                        End If
                        Proc_Data &= String.Format("{0}{1}{2}", sub_task.UniqueID, ", ", Convert.ToString(Math.Round(SumFV, 4), DotDecimalSeparator))

                    End If
                End If
            End If
        Else
            ' It's summary row so check for children
            For Each Sub_row As WinFrame.WinGrid.GridRow In row.NestedRows
                ProcurementEdit(Sub_row, Proc_Data)
            Next

        End If
    End Sub
    'Add reference to SMR task from Procurement.Task
    Friend Shared Sub AddReferenceToProcTaskIfNeeded(ByVal ProcTask As MSProject.Task, ByVal SMRTask As MSProject.Task)
        ' Appends SMRTask's UID to ProcTask's comma list unless it's already there or the list is
        ' longer than 248 characters: "12,15" with UID 20 becomes "12,15,20", and an empty list
        ' becomes "20". The flag is lowered only around each write; after an exception it is set
        ' back to its value on entry.
        Dim AsgMgrEventAllow As Boolean = AsgBeforeChangeEventAllow
        Try
            Dim SplitStr() As String
            Dim ProcTask_Text24 As String = ProcTask.Text24
            If Not String.IsNullOrEmpty(ProcTask_Text24) Then
                Dim Detected As Boolean = False

                Dim SplStr_TaskID As Long
                SplitStr = Split(ProcTask_Text24, ",")

                For Each atoms In SplitStr
                    ' Entries are compared as numbers, so one with surrounding spaces still
                    ' matches.
                    If Long.TryParse(atoms, SplStr_TaskID) AndAlso SplStr_TaskID.Equals(CLng(SMRTask.UniqueID)) Then
                        Detected = True
                        Exit For
                    End If
                Next

                If Not Detected AndAlso ProcTask.Text24.Length <= 248 Then
                    If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = False
                    ProcTask.Text24 &= $",{SMRTask.UniqueID}"
                    If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = True
                End If
            Else
                If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = False
                ProcTask.Text24 = CStr(SMRTask.UniqueID)
                If AsgMgrEventAllow Then AsgBeforeChangeEventAllow = True
            End If

        Catch
            AsgBeforeChangeEventAllow = AsgMgrEventAllow
        End Try
    End Sub
End Class
