' Drags checked estimate rows from wgSmeta onto a task in wgProject, where a RollUpSelector dialog
' attaches them to that Microsoft Project task, and undoes the Project changes if the dialog is
' cancelled. Rows whose task-name cell has a non-transparent back colour count as rolled up, and
' the check handlers keep them unchecked while propagating check state through the row hierarchy
' with bold maroon highlighting. The toolbar handlers undo, save and close, hide rolled-up rows,
' switch the estimate cost type across every document, and apply favourite-resource and
' unit-of-measure edits to selected tasks. All of them work on the shared CurPj, RollUpTasksDS,
' SmetaLoader and Smeta.UASTS state, and most finish by reloading wgProject and re-marking
' rolled-up estimate positions.
Imports System.Windows.Forms
Imports WinFrame.WinGrid
Imports Microsoft.Office.Interop


Partial Friend Class SmetaRollUpManager
    Inherits System.Windows.Forms.Form

    Private Sub wgSmeta_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles wgSmeta.ItemDrag
        ' The selected elements go into the drag data, but wgProject_DragDrop never reads them;
        ' the RollUpSelector is handed wgSmeta itself and works from its rows.
        wgSmeta.DoDragDrop(wgSmeta.SelectedElements, DragDropEffects.Copy)
    End Sub
    Private Sub wgProject_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles wgProject.DragEnter
        ' Only a SelectedElementCollection payload, which wgSmeta_ItemDrag produces, gets the Copy
        ' effect on entry.
        If e.Data.GetDataPresent(GetType(SelectedElementCollection)) Then _
            e.Effect = DragDropEffects.Copy
    End Sub
    Private Sub wgProject_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles wgProject.DragOver
        ' The effect is set and auto-scroll runs only while at least one estimate row is checked
        ' somewhere in the tree, so a drag with nothing checked is refused.
        If IsSmetaRowsSelected(wgSmeta.Rows) Then
            Dim dragDropSourceSelection As GridRow = CType(e.Data.GetData(GetType(GridRow)), GridRow)
            ' e.X and e.Y are screen coordinates; they are converted to client coordinates for the
            ' edge test and then to grid coordinates for hit-testing.
            Dim pt As Point = wgProject.PointToClient(New Point(e.X, e.Y))
            Dim ptg As Point = wgProject.PointToGrid(pt)
            Dim dragDropTargetElement As GridElement = wgProject.GetElementAt(ptg)
            If TypeOf dragDropTargetElement Is GridRow OrElse TypeOf dragDropTargetElement Is GridCell Then
                If Not dragDropTargetElement.Grid.IsNested Then
                    ' Selecting the hovered element makes it SelectedElements(0), which is how
                    ' wgProject_DragDrop finds the drop target. Elements in nested grids are never
                    ' selected.
                    wgProject.SelectElement(dragDropTargetElement)
                    e.Effect = DragDropEffects.Copy
                End If
            End If

            ' auto scroll
            If pt.Y < 8 Then
                ' Within 8 pixels of the top or bottom edge each DragOver event scrolls by 2, so
                ' holding the cursor there keeps scrolling.
                wgProject.VScrollOffset -= 2
            ElseIf pt.Y > wgProject.ClientRectangle.Height - 8 Then
                wgProject.VScrollOffset += 2
            End If
        End If
    End Sub

    ''' <summary>
    ''' Depth-first search that stops at the first checked row. A row's nested rows are searched
    ''' only when the row itself is unchecked. An empty collection returns False.
    ''' </summary>
    Private Function IsSmetaRowsSelected(ByVal rows As GridRowCollection) As Boolean
        Dim cRow As GridRow

        For Each cRow In rows
            If cRow.Checked Then
                Return True
            ElseIf cRow.HasRows Then
                If IsSmetaRowsSelected(cRow.NestedRows) Then Return True
            End If
        Next
        Return False
    End Function
    Private Sub wgProject_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles wgProject.DragDrop
        ' perform drop 
        If wgProject.SelectedElements.Count > 0 Then
            Dim parentRow As GridRow = Nothing
            Dim selCell As GridCell = TryCast(wgProject.SelectedElements(0), GridCell)
            If (selCell IsNot Nothing) Then
                parentRow = selCell.ParentRow
            End If
            If parentRow IsNot Nothing Then
                ' The TaskID cell holds the Project task's UniqueID. A drop only has a target when
                ' a cell is selected.
                Dim seltask As Microsoft.Office.Interop.MSProject.Task = CurPj.Tasks.UniqueID(CInt(parentRow.GetCellValue(TaskID)))
                If seltask IsNot Nothing Then
                    ' Tasks that are, or sit under, a task tagged as a full set are refused and a
                    ' warning is shown instead.
                    If Not isInsideFullSet(seltask) Then
                        Dim UndoSmetaAddedTasks As Boolean = False
                        ' The Using block disposes the dialog before any rollback, so the undo and
                        ' grid reload run after it has closed.
                        Using RollUpSelector As New RollUpSelector(seltask, wgSmeta)
                            If cbUseAsDefaultSCon.Checked Then
                                ' With the default box ticked, the chosen subcontractor is
                                ' resolved to a resource through CheckAndCreateSubcontractorRes.
                                ' It is then added to the dialog's list and selected there,
                                ' because Items.Add returns the new index. The combo is disabled
                                ' so the dialog cannot override it.
                                Smeta.UASTS.SubcontractorByDefault = CheckAndCreateSubcontractorRes(cbSubconValue.SelectedItem)
                                RollUpSelector.cboxSubcon.SelectedIndex = RollUpSelector.cboxSubcon.Items.Add(cbSubconValue.SelectedItem)
                                RollUpSelector.cboxSubcon.Enabled = False
                            Else
                                ' Clearing the default keeps a subcontractor from an earlier drop
                                ' from carrying over when the box is unticked.
                                Smeta.UASTS.SubcontractorByDefault = Nothing
                                RollUpSelector.cboxSubcon.Enabled = True
                            End If

                            If RollUpSelector.ShowDialog() = DialogResult.OK Then
                                CheckAndMarkRolledUPsmPositions()
                            Else
                                ' Anything other than OK, including closing the dialog, flags the
                                ' tasks the dialog added for removal through the Project undo
                                ' list.
                                UndoSmetaAddedTasks = True
                            End If
                        End Using
                        If UndoSmetaAddedTasks Then
                            RollBackChanges(My.Resources.DALREBEXLoc_strings.undo_SmetaAddedTasks)
                            TaskGridReLoad(wgProject)
                        End If
                        ' The grid is reloaded in every case, so after a rollback it is reloaded
                        ' twice.
                        TaskGridReLoad(wgProject)
                    Else
                        MsgBox(My.Resources.messages.SMETA_InsertToFullSet, MsgBoxStyle.Exclamation, "!")
                    End If
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Climbs the outline: a task counts when its own Text19 or any ancestor's starts with
    ''' "FullSetFrom_". The climb stops at OutlineLevel 0. For example, a level-3 task whose level-1
    ''' ancestor carries the prefix returns True after two recursive calls.
    ''' </summary>
    Private Function isInsideFullSet(ByVal seltask As Microsoft.Office.Interop.MSProject.Task) As Boolean
        If seltask.Text19.StartsWith("FullSetFrom_", StringComparison.InvariantCulture) Then
            Return True
        ElseIf (seltask.OutlineLevel > 0) Then
            Return isInsideFullSet(seltask.OutlineParent)
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Scans the Project undo list from position 1 and passes the position of the first entry whose
    ''' text begins with the given label, ignoring case, to Application.Undo. If no entry matches,
    ''' nothing is undone.
    ''' </summary>
    Private Shared Sub RollBackChanges(ByVal undo_SmetaAddedTasks As String)
        If CurPj.Application.GetUndoListCount > 0 Then
            Dim cnt As Integer = CurPj.Application.GetUndoListCount()
            For i As Integer = 1 To cnt
                If CurPj.Application.GetUndoListItem(i).StartsWith(undo_SmetaAddedTasks, StringComparison.CurrentCultureIgnoreCase) Then
                    CurPj.Application.Undo(i)
                    Exit For
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' A non-transparent task-name cell marks an estimate position as already rolled up. Checking
    ''' such a row is cancelled and reverted at once.
    ''' </summary>
    Private Sub wgSmeta_AfterCheck(ByVal sender As Object, ByVal e As WinFrame.WinGrid.GridRowCheckEventArgs) Handles wgSmeta.AfterCheck
        Dim cRow As GridRow = e.Row
        If cRow IsNot Nothing Then
            If cRow.Checked AndAlso cRow.Cells(gcSmTaskName.Index).BackColor <> Color.Transparent Then
                e.Cancel = True
                cRow.Checked = False
                Exit Sub
            End If
            ' Children take the parent's new state before the parent is validated, and
            ' MarkChildRows still leaves rolled-up children unchecked.
            If cRow.HasRows Then MarkChildRows(cRow.NestedRows, cRow.Checked)
            If cRow.Checked Then
                If cRow.HasRows Then
                    ' A checked parent with any rolled-up descendant at any depth is unchecked
                    ' again, and e.Cancel records that.
                    e.Cancel = UncheckPartiallySelected(cRow)
                    cRow.Checked = Not e.Cancel
                End If
                ' Both branches pass the row's final checked state, so the styling always matches
                ' the outcome above.
                If cRow.Checked Then
                    CheckUnCheckRow(cRow, cRow.Checked)
                Else
                    CheckUnCheckRow(cRow, cRow.Checked)
                End If
            Else
                CheckUnCheckRow(cRow, cRow.Checked)
                ' Unchecking a row also unchecks every ancestor, so no parent stays checked over
                ' an unchecked child.
                UnMarkParentRows(cRow.ParentRow)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checked rows get a bold copy of the grid font in maroon; unchecked rows go back to the
    ''' grid's own font and colour.
    ''' </summary>
    Private Sub CheckUnCheckRow(ByVal cRow As GridRow, checked As Boolean)
        If checked Then
            Dim myFont As New Font(wgSmeta.Font.FontFamily, wgSmeta.Font.Size, FontStyle.Bold)
                For Each c As GridCell In cRow.Cells
                    c.Font = myFont
                    c.ForeColor = Color.Maroon
                Next
                Return
        End If
        For Each c As GridCell In cRow.Cells
            c.ForeColor = wgSmeta.ForeColor
            c.Font = wgSmeta.Font
        Next
    End Sub

    ''' <summary>
    ''' Returns True if any descendant at any depth is rolled up. It also unchecks cRow, and each
    ''' intermediate row on the way down to such a descendant.
    ''' </summary>
    Private Function UncheckPartiallySelected(ByVal cRow As GridRow) As Boolean
        Dim result As Boolean = False
        For Each chRow As GridRow In cRow.NestedRows
            If chRow.Cells(gcSmTaskName.Index).BackColor <> Color.Transparent Then
                cRow.Checked = False
                result = True
            End If
            If chRow.HasRows Then
                Dim c As Boolean = UncheckPartiallySelected(chRow)
                If c Then cRow.Checked = False
                If c Then result = True
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' Looks up the row's UASTS_ID in RollUpTasks and then climbs ancestors, so a row counts as
    ''' rolled up when it or any parent has an entry. It returns False when no rollup dataset is
    ''' loaded.
    ''' </summary>
    Private Function RowIsRolledUP(cRow As GridRow) As Boolean
        If RollUpTasksDS IsNot Nothing Then
            If RollUpTasksDS.RollUpTasks.FindBysmTaskUID(cRow.GetCellValue(gcUASTS_ID)) IsNot Nothing Then Return True
            If cRow.ParentRow IsNot Nothing Then Return RowIsRolledUP(cRow.ParentRow)
            Return False
        Else : Return False
        End If
    End Function
    Private Sub UnMarkParentRows(ByVal parentRow As GridRow)
        If parentRow IsNot Nothing Then
            ' Recursion reaches the root first, so ancestors are unchecked from the top down to
            ' the immediate parent.
            If parentRow.ParentRow IsNot Nothing Then UnMarkParentRows(parentRow.ParentRow)
            If parentRow.Checked Then
                parentRow.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Children are handled before their parent row. Rolled-up rows are forced unchecked whatever
    ''' state is passed, and each row is restyled to match its resulting check state.
    ''' </summary>
    Private Sub MarkChildRows(ByVal nestedRows As GridRowCollection, state As Boolean)
        For Each row As GridRow In nestedRows
            If row.HasRows Then
                MarkChildRows(row.NestedRows, state)
            End If
            If row.Cells(gcSmTaskName.Index).BackColor = Color.Transparent Then
                row.Checked = state
            Else : row.Checked = False
            End If
            If row.Checked Then
                Dim myFont As New Font(wgSmeta.Font.FontFamily, wgSmeta.Font.Size, FontStyle.Bold)
                    For Each c As GridCell In row.Cells
                        c.Font = myFont
                        c.ForeColor = Color.Maroon
                    Next
            Else
                For Each c As GridCell In row.Cells
                    c.ForeColor = wgSmeta.ForeColor
                    c.Font = wgSmeta.Font
                Next
            End If
        Next
    End Sub

    Private Sub Undo_Click(sender As Object, e As EventArgs) Handles Undo.Click
        ' Rolls back the first matching "added tasks" undo entry, then re-synchronises both grids.
        RollBackChanges(My.Resources.DALREBEXLoc_strings.undo_SmetaAddedTasks)
        RefreshGrids()
    End Sub
    ''' <summary>
    ''' The order matters: the project grid is reloaded, RollUpTasksDS is rebuilt from Project, and
    ''' only then are estimate rows re-marked, so the marks follow the resynchronised data.
    ''' </summary>
    Private Sub RefreshGrids()
        TaskGridReLoad(wgProject)
        PjToRollUpDSsynch()
        CheckAndMarkRolledUPsmPositions()
    End Sub
    Private Sub Exitform_Click(sender As Object, e As EventArgs) Handles Exitform.Click
        ' The rollup dataset is saved before the form closes.
        SaveRollUpDataset()
        Me.Close()
    End Sub
    Private Sub tsbHideRolledUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbHideRolledUp.Click
        ' Applies only when the estimate comes from the UASTS loader.
        If TypeOf SmetaLoader Is ConstructionProject.Smeta.UASTS Then
            If tsbHideRolledUp.Checked Then
                HideRolledupRows(wgSmeta.Rows)
            Else
                ' Removed rows cannot be brought back directly, so showing them again reloads the
                ' whole estimate and then re-marks the rolled-up rows.
                LoadUASTS()
                CheckAndMarkRolledUPsmPositions()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Children are processed before their parent. Rows are collected first and removed after the
    ''' loop so the collection is not changed while it is being enumerated. A rolled-up parent takes
    ''' its remaining children with it.
    ''' </summary>
    Private Sub HideRolledupRows(ByVal nestedRows As GridRowCollection)
        Dim rowsToRemove As New Generic.List(Of GridRow)
        For Each row As GridRow In nestedRows
            If row.HasRows Then
                HideRolledupRows(row.NestedRows)
            End If
            If row.Cells(gcSmTaskName.Index).BackColor <> Color.Transparent Then
                rowsToRemove.Add(row)
            End If
        Next
        For Each row As GridRow In rowsToRemove
            row.Remove()
        Next
    End Sub

    Private Sub SmetaType_Click(sender As Object, e As EventArgs) Handles SmetaType.Click
        If TypeOf SmetaLoader Is Smeta.UASTS Then
            ' Checked after the click means cost type _OUT, and unchecked means _IN. Cancelling
            ' the confirmation puts the checkbox back, so the button always matches the stored
            ' type.
            If SmetaType.Checked Then
                If MsgBox(My.Resources.messages.UASTS_ChangeSmetaTypeToCust, MsgBoxStyle.OkCancel, "!") = MsgBoxResult.Ok Then
                    Smeta.ARPSDoc.DocSettings.SmetaType = Smeta.ESmetaType._OUT
                    SmetaType.Text = My.Resources.messages.SMETA_CostOUTtype
                    SmetaType.ToolTipText = My.Resources.messages.SMETA_CostOUTtypeToolTip
                    SaveSmetaType()
                Else
                    SmetaType.Checked = False
                End If
            Else
                If MsgBox(My.Resources.messages.UASTS_ChangeSmetaTypeToSubcon, MsgBoxStyle.OkCancel, "!") = MsgBoxResult.Ok Then
                    Smeta.ARPSDoc.DocSettings.SmetaType = Smeta.ESmetaType._IN
                    SmetaType.Text = My.Resources.messages.SMETA_CostINtype
                    SmetaType.ToolTipText = My.Resources.messages.SMETA_CostINtypeToolTip
                    SaveSmetaType()
                Else
                    SmetaType.Checked = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' For each document in Smeta.UASTS.STS_doc, its dataset is read, the first Settings row is
    ''' reused or created, the shared SmetaType is written, and the dataset is saved back. An
    ''' exception from any document ends the loop for the rest without a message.
    ''' </summary>
    Private Sub SaveSmetaType()
        Try
            For Each Multimestniye As Smeta.ARPSDoc In Smeta.UASTS.STS_doc
                Using MultiDS As New dsARPS
                    SmetaLoader.ReadDataSet(MultiDS, Multimestniye.UASTS_DOCUMS_ID)
                    Dim SaveSettings As dsARPS.SettingsRow
                    If MultiDS.Settings.Rows.Count > 0 Then
                        SaveSettings = MultiDS.Settings.Rows(0)
                    Else
                        SaveSettings = MultiDS.Settings.NewSettingsRow
                        MultiDS.Settings.Rows.Add(SaveSettings)
                    End If
                    SaveSettings.SmetaType = Smeta.ARPSDoc.DocSettings.SmetaType
                    If SmetaLoader IsNot Nothing Then SmetaLoader.SaveDataSet(MultiDS, Multimestniye.UASTS_DOCUMS_ID)
                End Using
            Next
        Catch
        End Try
    End Sub



    Private Sub tsbFavoriteRes_Click(sender As Object, e As EventArgs) Handles tsbFavoriteRes.Click
        If wgProject.SelectedElements.Count > 0 Then
            Dim selTasksUID As New Generic.List(Of Integer)
            Dim selRowList As New Generic.List(Of GridRow)

            ' Selected cells and rows both map to their row, and each row is kept once even when
            ' several of its cells are selected.
            For Each o In wgProject.SelectedElements
                Dim selrow As GridRow = Nothing
                Dim cell As GridCell = TryCast(o, GridCell)
                If cell IsNot Nothing Then
                    selrow = cell.ParentRow
                Else
                    selrow = TryCast(o, GridRow)
                End If

                If selrow IsNot Nothing AndAlso Not selRowList.Contains(selrow) Then selRowList.Add(selrow)
            Next
            For Each selrow As GridRow In selRowList
                If selrow IsNot Nothing Then
                    GetSelectedDetailedGridRows(selrow, selTasksUID)
                End If
            Next
            Dim TaskspDsArpsList As New Generic.Dictionary(Of Guid, dsARPS)
            ' GetSummaryResTable builds one summary resource table over the selected tasks and
            ' fills TaskspDsArpsList with the per-task datasets that edits are copied into.
            Using ResView As dsARPS.ResourceDataTable = GetSummaryResTable(selTasksUID, TaskspDsArpsList)
                Using wfResources As New Smeta.LoadFavoriteResources
                    wfResources.ResourcesView.Table = ResView
                    If wfResources.ShowDialog = Windows.Forms.DialogResult.OK Then
                        wgProject.Cursor = Cursors.WaitCursor

                        ProgressBar1.Value = 0
                        ProgressBar1.Visible = True
                        ' The maximum is the task count plus two: one step at the start and one
                        ' after the datasets are synchronised.
                        ProgressBar1.Maximum = selTasksUID.Count + 2
                        ProgressBar1.Increment(1)
                        System.Windows.Forms.Application.DoEvents()
                        ' Optimizing Measure                        
                        Dim MeasureErrorHasShown As Boolean = False
                        For Each rr As dsARPS.ResourceRow In ResView.Rows
                            ' The unit of measure is optimised only for favourite resources of
                            ' MSPResType 1 whose measure the user left unchanged.
                            If rr.isFavoriteResource AndAlso rr.NewMeasure = rr.Measure AndAlso rr.MSPResType = 1 Then
                                Call PPInterop.MeasureChecker.OptimizeMeasure(rr.MSPResType, rr.MinUnits, rr.MaxUnits, rr.Measure, rr.MeasureCoeff, rr.NewMeasure)
                            End If
                            For Each sm As KeyValuePair(Of Guid, dsARPS) In TaskspDsArpsList
                                ' Edits reach each task's dataset through the resource Code. A
                                ' code missing from a dataset is skipped.
                                Dim smRow As dsARPS.ResourceRow = sm.Value.Resource.FindByCode(rr.Code)
                                If smRow IsNot Nothing Then
                                    smRow.isFavoriteResource = rr.isFavoriteResource
                                    If rr.NewMeasure <> rr.Measure Then 'переименовывала. Применяем новую ЕИ. Не меняя размеры
                                        If rr.MSPResType = 1 Then                                             'Трудовые ресурсы не переименовываются
                                            smRow.MeasureCoeff = rr.MeasureCoeff
                                            smRow.NewMeasure = rr.NewMeasure
                                        Else
                                            ' Renamed measures on other resource types are not
                                            ' applied, and the notice appears at most once per
                                            ' run.
                                            If Not MeasureErrorHasShown Then
                                                MsgBox(My.Resources.messages.SMETA_ML_NotScalingForWorkRes,
                                                       MsgBoxStyle.Information)
                                                MeasureErrorHasShown = True
                                            End If
                                        End If
                                    End If
                                End If
                            Next
                        Next

                        ' The summary table's changes are accepted only after every task dataset
                        ' has taken the edits. The task datasets are then synchronised and the
                        ' rolled-up assignments saved for the collected task UIDs.
                        ResView.AcceptChanges()
                        SynchResourcesWithXmlDS(TaskspDsArpsList)
                        ProgressBar1.Increment(1)
                        System.Windows.Forms.Application.DoEvents()

                        SaveResourceAssignmentsRolledUp(selTasksUID, False)

                        ProgressBar1.Visible = False
                        wgProject.Cursor = Cursors.Default
                    End If
                End Using
            End Using

            TaskGridReLoad(wgProject)
        Else
            MsgBox("Выберите задачи проекта (слева) для которых нужно добавить ресурсы из сметы. Удерживайте нажатой Ctrl для выделения нескольких задач.")
        End If
    End Sub

    Private Sub GetSelectedDetailedGridRows(ByVal selrow As GridRow, ByRef selTasksUID As Generic.List(Of Integer))
        ' A row whose first nested row is not a NestedGridRow is a summary row, and recursion
        ' descends to its leaves. Any other row is treated as a task.
        If selrow.HasRows AndAlso TypeOf selrow.NestedRows(0) IsNot NestedGridRow Then
            For Each row In selrow.NestedRows
                GetSelectedDetailedGridRows(row, selTasksUID)
            Next
        Else
            If RollUpTasksDS IsNot Nothing Then
                ' When a rollup dataset is loaded, only tasks that have a RollUpTaskInfo entry are
                ' collected. Without one, the TaskID cell value is taken directly. Contains keeps
                ' each UID once.
                Dim rr As UASTSdsRollUp.RollUpTaskInfoRow = RollUpTasksDS.RollUpTaskInfo.FindBypjTaskUID(selrow.GetCellValue(TaskID))
                If rr IsNot Nothing AndAlso Not selTasksUID.Contains(rr.pjTaskUID) Then selTasksUID.Add(rr.pjTaskUID)
            Else
                If Not selTasksUID.Contains(selrow.GetCellValue(TaskID)) Then selTasksUID.Add(selrow.GetCellValue(TaskID))
            End If
        End If
    End Sub

End Class
