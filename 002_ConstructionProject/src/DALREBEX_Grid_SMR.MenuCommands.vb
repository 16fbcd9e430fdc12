' Context-menu commands for a grid form whose rows mirror tasks of the Microsoft Project project
' held in pj; each row's TaskID cell holds a task UniqueID. Most handlers take the first selected
' grid cell and look up its task by that UniqueID. They write task or assignment fields inside a
' named undo transaction, enable Button2_Undo, and then call
' DALREBEX_Handlers.OpenedFormsGridUpdate so that open forms show the change. Most of them also
' switch off DALREBEX_Handlers.AsgBeforeChangeEventAllow while they edit and switch it back on
' only if it was on before. Recursive helpers walk a row's nested rows so that one command on a
' summary row reaches every leaf task beneath it.
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject
Imports WF = WinFrame.WinGrid

Partial Public Class DALREBEX_Grid_SMR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Процедуры с изменением полей в работе
    ''' </summary>
    Private Sub SetMeasure(ByVal NewMeasure As String)

        ' A null or empty measure returns at once, so no transaction is opened and no refresh is
        ' done.
        If Not String.IsNullOrEmpty(NewMeasure) Then

            ' The flag is only turned off if it was on, and it is only turned back on in that
            ' case, so a caller that had already switched it off still finds it off afterwards.
            Dim resumeEventHandling As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
            If resumeEventHandling Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

            ' Failures here are shown through Misc.ShowException, for example when nothing is
            ' selected or the TaskID text is not numeric. Because the Catch does not rethrow, the
            ' flag is still restored below.
            Try

                ' Assumes a cell is selected. The row's TaskID cell text is the UniqueID passed to
                ' pj.Tasks.UniqueID.
                Dim activeCell As WF.GridCell = Me.SGrid_SMR.ActiveGrid.SelectedElements(0)

                ' CLng throws on a non-numeric TaskID, and SelectedElements(0) throws when the
                ' selection is empty; both are caught by the outer Catch.
                Dim selTask As Task = pj.Tasks.UniqueID(CLng(activeCell.ParentRow.Cells(TaskID.Index).Text))

                Dim guid_ As Guid = Guid.NewGuid

                ' All three writes below fall into one undo transaction, so a single Undo reverts
                ' the measure on the task, the assignment and the parent together.
                pj.Application.OpenUndoTransaction(My.Resources.DALREBEXLoc_messages.SMR_ChngMeasure_undo, guid_)

                ' The empty Catch means a failed write still reaches CloseUndoTransaction. Writes
                ' made before the failure stay in place.
                Try
                    selTask.Text30 = NewMeasure

                    ' Only the first assignment with Flag20 set gets the measure; Exit For skips
                    ' any later assignment that also has Flag20 set.
                    For Each assn As MSProject.Assignment In selTask.Assignments
                        If CBool(assn.Flag20) Then assn.Text30 = NewMeasure : Exit For
                    Next

                    ' The parent is updated only when both the task and its outline parent have
                    ' Flag20 set. For example, if the task's flag is True and the parent's is
                    ' False, the parent keeps its own Text30.
                    If CBool(selTask.Flag20) AndAlso CBool(selTask.OutlineParent.Flag20) Then selTask.OutlineParent.Text30 = NewMeasure

                Catch
                End Try

                pj.Application.CloseUndoTransaction()
                Button2_Undo.Enabled = True

                ' The refresh comes after the transaction is closed, so the other forms read the
                ' finished state.
                DALREBEX_Handlers.OpenedFormsGridUpdate(pj)

            Catch ex As Exception
                Call Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.SMR_ChngMeasure_ex)
            End Try

            If resumeEventHandling Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
        End If

    End Sub

    ''' <summary>
    ''' Three kinds of dropdown item are handled. "_GetFromResCenter" only shows a dialog and
    ''' assigns nothing. "_GreateLocalSC" shows a creation dialog and uses the resource it created,
    ''' if any. Any other item is matched by its text against the project's material resources.
    ''' </summary>
    Private Sub TSMI2_ChngSupplier_Changed(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSMI2_ChngSupplier.DropDownItemClicked

        Dim resumeEventHandling As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If resumeEventHandling Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

        Try
            Dim selTask As Task
            Dim selRes As Resource = Nothing

            ' Exit Try leaves the Using block, so the dialog is disposed and the flag is restored
            ' below without any assignment being made.
            If e.ClickedItem.Name = "_GetFromResCenter" Then
                Using formDALREBEX_GetResFromEntResCenterSC As New DALREBEX_GetResFromEntResCenterSC(pj)
                    Call formDALREBEX_GetResFromEntResCenterSC.ShowDialog(Me)
                    Exit Try
                End Using

            ElseIf e.ClickedItem.Name = "_GreateLocalSC" Then
                Using formDALREBEX_CreatingLocResSC As New DALREBEX_CreatingLocResSC(pj)
                    Call formDALREBEX_CreatingLocResSC.ShowDialog()

                    ' If the dialog reports that nothing was created, selRes stays Nothing and the
                    ' command ends without changes.
                    If formDALREBEX_CreatingLocResSC.resHasBeenCreated Then
                        selRes = formDALREBEX_CreatingLocResSC.CreatedLocResSC
                    End If
                End Using

            Else

                ' Only non-budget, named material resources that
                ' DALREBEX_PjServer.ResourceBelongsToProject accepts are compared. The first one
                ' whose name equals the item text is used; if no name matches, nothing is
                ' assigned.
                For Each r As Resource In pj.Resources

                    If Not r Is Nothing AndAlso
                    Not r.Budget AndAlso
                    Not String.IsNullOrEmpty(r.Name) AndAlso
                    DALREBEX_PjServer.ResourceBelongsToProject(pj, r) AndAlso
                    r.Type = PjResourceTypes.pjResourceTypeMaterial Then

                        If r.Name = e.ClickedItem.Text Then selRes = r : Exit For
                    End If
                Next

            End If

            If selRes IsNot Nothing Then

                Dim activeCell As WF.GridCell = Me.SGrid_SMR.ActiveGrid.SelectedElements(0)

                selTask = pj.Tasks.UniqueID(CLng(activeCell.ParentRow.Cells(TaskID.Index).Text))

                ' A leaf task gets the resource directly, but only if none of its assignments
                ' already uses a resource with the same ID. Adding the same resource twice is
                ' therefore a no-op.
                If Not selTask.Summary Then

                    Dim AssnExists As Boolean = False

                    For Each assn As Assignment In selTask.Assignments
                        If assn.Resource.ID = selRes.ID Then AssnExists = True : Exit For
                    Next

                    If Not AssnExists AndAlso selRes IsNot Nothing Then

                        Dim guid_ As Guid = Guid.NewGuid

                        pj.Application.OpenUndoTransaction(My.Resources.DALREBEXLoc_messages.SMR_ChngSuppl_undo, guid_)
                        AssignSubcontractor(activeCell.ParentRow, selRes)
                        pj.Application.CloseUndoTransaction()
                        Button2_Undo.Enabled = True

                    End If
                Else

                    ' Cancel is passed into PPInterop.MsgBoxAdv. The change to the whole summary
                    ' goes ahead when the box returns Ok or when Cancel is True after the call.
                    Dim Cancel As Boolean

                    If PPInterop.MsgBoxAdv("SummaryTaskSubconChange", String.Format(My.Resources.DALREBEXLoc_messages.AfterEditSum_Subcon, selRes.Name), MsgBoxStyle.OkCancel, "Construction Project", HorizontalAlignment.Center, Cancel) = MsgBoxResult.Ok OrElse Cancel Then

                        Dim guid_ As Guid = Guid.NewGuid

                        pj.Application.OpenUndoTransaction(My.Resources.DALREBEXLoc_messages.SMR_ChngSuppl_undo, guid_)
                        ' For a summary row, the resource is spread to the leaf tasks under it
                        ' within a single undo transaction.
                        AssignSubcontractorSum(activeCell.ParentRow, selRes)
                        pj.Application.CloseUndoTransaction()
                        Button2_Undo.Enabled = True

                    End If

                End If

                ' The refresh runs only when a resource was chosen, even if the duplicate check
                ' skipped the assignment.
                DALREBEX_Handlers.OpenedFormsGridUpdate(pj)

            End If

        Catch ex As Exception

            Call Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.SMR_ChngSuppl_ex)

        End Try

        If resumeEventHandling Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True

    End Sub

    ''' <summary>
    ''' Walks the grid's nested rows, not the project outline. Rows whose TaskID does not parse as
    ''' Int64 are skipped, summary rows recurse, and a leaf gets AssignSubcontractor only when its
    ''' PercentComplete is 0. A leaf at 30% keeps its current assignments.
    ''' </summary>
    Private Sub AssignSubcontractorSum(ByVal parentRow As WF.GridRow, ByVal selRes As Resource)

        For Each row_ As WF.GridRow In parentRow.NestedRows

            Dim tUid As Int64

            If Int64.TryParse(row_.GetCellValue(TaskID), tUid) Then
                Dim nestedTask As MSProject.Task = pj.Tasks.UniqueID(tUid)

                If CBool(nestedTask.Summary) Then

                    AssignSubcontractorSum(row_, selRes)

                ElseIf nestedTask.PercentComplete = 0 Then

                    AssignSubcontractor(row_, selRes)

                End If
            End If

        Next

    End Sub

    ''' <summary>
    ''' Opens the enterprise pool dialog modally and disposes it. This command does not touch the
    ''' event flag, the undo transaction or the refresh.
    ''' </summary>
    Private Sub TSMI33_FromEntPool_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSMI33_FromEntPool.Click
        Using formDALREBEX_GetResFromEntResCenterMT As New DALREBEX_GetResFromEntResCenterMT(pj)
            Call formDALREBEX_GetResFromEntResCenterMT.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>
    ''' Shows a dialog for a new total CostOUT, seeded from the selected cell's value. It turns the
    ''' entered value into a ratio, which is then passed to one of two recalculation methods
    ''' depending on which cost field is non-zero.
    ''' </summary>
    Private Sub TSMI5_EqualVA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI5_EqualVA.Click

        Dim resumeEventHandling As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If resumeEventHandling Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

        Try
            Dim activeCell As WF.GridCell = Me.SGrid_SMR.ActiveGrid.SelectedElements(0)
            Dim selTask As Task = pj.Tasks.UniqueID(CLng(activeCell.ParentRow.Cells(TaskID.Index).Text))

            Dim SelectedCostOUT As Double = 0
            ' The parsed cell value starts at 0 and is compared with Cost8 to decide whether to
            ' warn.
            PPInterop.ParseNumber(activeCell.GetValue, SelectedCostOUT)

            Dim selTaskDialog As New DALREBEX_DialogSpreadVA() With {.NewCostOUT = CDec(SelectedCostOUT)}
            selTaskDialog.TextBox1_NewCostOUT.Text = Format(SelectedCostOUT, PPInterop.FormatCurrency)
            selTaskDialog.Label1_Desc.Text = String.Format(My.Resources.DALREBEXLoc_messages.SMR_EqualVA_label1,
                    selTask.Name, vbCrLf)

            ' The warning shows only when the cell value is non-zero and differs from Cost8
            ' rounded to two places. For example, a cell value of 1500 and a Cost8 of 1499.996
            ' round to equal values, so no warning appears.
            Dim rounCheckResult As Boolean = SelectedCostOUT <> 0 AndAlso
                    SelectedCostOUT <> Math.Round(selTask.Cost8, 2)

            If rounCheckResult Then

                selTaskDialog.Label2_DopInfo.Text = My.Resources.DALREBEXLoc_messages.SMR_EqualVA_label2
                selTaskDialog.Label2_DopInfo.ForeColor = Drawing.Color.Red
                selTaskDialog.TextBox1_NewCostOUT.ForeColor = Drawing.Color.OrangeRed
            Else
                selTaskDialog.Label2_DopInfo.Text = String.Empty
                selTaskDialog.TextBox1_NewCostOUT.ForeColor = selTaskDialog.ForeColor
            End If

            selTaskDialog.ShowDialog()

            ' Only OK applies the change; any other result leaves the project untouched.
            If selTaskDialog.DialogResult = DialogResult.OK Then

                ' With a non-zero Cost5, the ratio is the new value divided by Cost5 plus
                ' Number15. For example, 1200 / (900 + 100) = 1.2 is passed to
                ' CostOUTCalculationNewValue.
                If selTask.Cost5 <> 0 Then
                    Dim guid_ As Guid = Guid.NewGuid
                    pj.Application.OpenUndoTransaction(My.Resources.DALREBEXLoc_messages.SMR_EqualVA_undo, guid_)
                    Call CostOUTCalculationNewValue(selTask, selTaskDialog.NewCostOUT / (selTask.Cost5 + selTask.Number15))
                    pj.Application.CloseUndoTransaction()
                    Button2_Undo.Enabled = True
                    DALREBEX_Handlers.OpenedFormsGridUpdate(pj)

                ElseIf Not selTask.Cost8.Equals(0R) Then

                    Dim guid_ As Guid = Guid.NewGuid
                    pj.Application.OpenUndoTransaction(My.Resources.DALREBEXLoc_messages.SMR_EqualVA_undo, guid_)
                    Call CostOUTCalculationNewValue_IfCost5IsZero(selTask, selTaskDialog.NewCostOUT / selTask.Cost8)
                    pj.Application.CloseUndoTransaction()
                    Button2_Undo.Enabled = True
                    DALREBEX_Handlers.OpenedFormsGridUpdate(pj)

                Else
                    Call MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_CostOUT, vbCrLf), MsgBoxStyle.Exclamation)
                End If

            End If

        Catch ex As Exception
            Call Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.SMR_EqualVA_ex)

        End Try

        If resumeEventHandling Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
    End Sub


    ''' <summary>
    ''' Sets Flag20 to True on a leaf task and False on a summary. Flag20 is the flag that
    ''' SetMeasure tests on the task, its assignments and its parent. The event flag is not switched
    ''' off here, and an error before the transaction opens is not caught.
    ''' </summary>
    Private Sub TSMI7_SetComplexTask_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSMI7_SetComplexTask.Click
        Dim activeCell As WF.GridCell = Me.SGrid_SMR.ActiveGrid.SelectedElements(0)
        Dim selTask As Task = pj.Tasks.UniqueID(CLng(activeCell.ParentRow.Cells(TaskID.Index).Text))

        Me.Cursor = Cursors.WaitCursor

        Dim guid_ As Guid = Guid.NewGuid
        pj.Application.OpenUndoTransaction(My.Resources.DALREBEXLoc_messages.SMR_SetCmplxTask_undo, guid_)
        ' The empty Catch makes sure the transaction is closed and the cursor is reset even when
        ' the write fails.
        Try
            selTask.Flag20 = Not selTask.Summary
        Catch
        End Try
        pj.Application.CloseUndoTransaction()
        Button2_Undo.Enabled = True
        DALREBEX_Handlers.OpenedFormsGridUpdate(pj)

        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Hands the selected row to the scale dialog. Any scaling is done through FValueScale with
    ''' this row.
    ''' </summary>
    Private Sub TSMI6_Scale_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSMI6_Scale.Click
        Dim activeCell As WF.GridCell = Me.SGrid_SMR.ActiveGrid.SelectedElements(0)

        Dim selTaskDialog As New DALREBEX_FValueScale With {.SelRow = activeCell.ParentRow}
        selTaskDialog.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Multiplies the FValue of every leaf row under SelRow, recursing into summary rows. For
    ''' example, an FValue of 40 with a scale of 1.5 sends 60 to FValue_changing. Rows whose FValue
    ''' does not parse as Double are skipped, and SelRow itself is never changed. No undo
    ''' transaction is opened here.
    ''' </summary>
    Public Sub FValueScale(ByVal scale As Double, SelRow As WF.GridRow)
        For Each r_ As WF.GridRow In SelRow.NestedRows
            If pj.Tasks.UniqueID(CLng(r_.Cells(TaskID.Index).Text)).Summary Then
                Call FValueScale(scale, r_)
            Else
                Dim tFvalue As Double
                If Double.TryParse(r_.Cells(FValue.Index).GetValue, tFvalue) Then
                    Call FValue_changing(r_, tFvalue * scale, Nothing)
                End If
            End If
        Next
    End Sub

    Private Sub BeforeSelectedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BeforeSelectedToolStripMenuItem.Click
        Dim resumeEventHandling As Boolean
        Try
            ' Acts only when exactly one element is selected and it is a grid cell; otherwise
            ' nothing happens.
            If Me.SGrid_SMR.ActiveGrid.SelectedElementCount = 1 AndAlso GetType(WF.GridCell).Equals(Me.SGrid_SMR.ActiveGrid.SelectedElements(0).GetType) Then
                Dim activeCell As WF.GridCell = Me.SGrid_SMR.ActiveGrid.SelectedElements(0)
                Dim selTask As Task = pj.Tasks.UniqueID(CLng(activeCell.ParentRow.GetCellValue(TaskID)))

                If selTask IsNot Nothing Then

                    resumeEventHandling = DALREBEX_Handlers.AsgBeforeChangeEventAllow
                    If resumeEventHandling Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

                    ' Tasks.Add with selTask.ID places the new task just before the selected task
                    ' in the project.
                    Dim ProjTask As Task = pj.Tasks.Add(My.Resources.DALREBEXLoc_strings.NewSMRTask, selTask.ID)
                    ' If the new task comes out deeper in the outline than the selected one, it is
                    ' raised to the selected task's level so that the two are siblings.
                    If selTask.OutlineLevel < ProjTask.OutlineLevel Then ProjTask.OutlineLevel = selTask.OutlineLevel
                    ProjTask.Text29 = selTask.Text29

                    Dim NewRow As WF.GridRow = Me.SGrid_SMR.NewRow
                    NewRow.SetCellValue(TaskName, My.Resources.DALREBEXLoc_strings.NewSMRTask)
                    NewRow.SetCellValue(TaskID, ProjTask.UniqueID)

                    If activeCell.ParentRow.ParentRow IsNot Nothing Then
                        ' The grid row goes in at the selected row's index in the same parent
                        ' collection, so the grid matches the project order without a reload.
                        activeCell.ParentRow.ParentRow.NestedRows.Insert(activeCell.ParentRow.Index, NewRow)
                    Else
                        Me.SGrid_SMR.Rows.Insert(activeCell.ParentRow.Index, NewRow)
                    End If

                    ' The flag is turned back on before the refresh, so the refresh runs with
                    ' normal event handling.
                    If resumeEventHandling Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True

                    DALREBEX_Handlers.OpenedFormsGridUpdate(pj)
                End If
            End If

        Catch ex As Exception
            ' A failure after handling was turned off must not leave it off, and is shown.
            If resumeEventHandling Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
            MsgBox(ex.Message, vbExclamation)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a new task right after the selected one. Rows without a parent row are ignored by
    ''' the check below, so top-level rows get nothing.
    ''' </summary>
    Private Sub AfterSlectedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AfterSlectedToolStripMenuItem.Click
        Dim resumeEventHandling As Boolean
        Try
            If Me.SGrid_SMR.ActiveGrid.SelectedElementCount = 1 AndAlso GetType(WF.GridCell).Equals(Me.SGrid_SMR.ActiveGrid.SelectedElements(0).GetType) Then
                Dim activeCell As WF.GridCell = Me.SGrid_SMR.ActiveGrid.SelectedElements(0)

                If activeCell.ParentRow.ParentRow IsNot Nothing Then

                    Dim selTask As Task = pj.Tasks.UniqueID(CLng(activeCell.ParentRow.GetCellValue(TaskID)))

                    If selTask IsNot Nothing Then

                        resumeEventHandling = DALREBEX_Handlers.AsgBeforeChangeEventAllow
                        If resumeEventHandling Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

                        ' Adding before ID + 1 places the task after the selected one. For
                        ' example, with the selected task at ID 7, the new task becomes ID 8. Its
                        ' outline level is not adjusted here.
                        Dim ProjTask As Task = pj.Tasks.Add(My.Resources.DALREBEXLoc_strings.NewSMRTask, selTask.ID + 1)
                        ProjTask.Text29 = selTask.Text29

                        Dim NewRow As WF.GridRow = Me.SGrid_SMR.NewRow
                        NewRow.SetCellValue(TaskName, My.Resources.DALREBEXLoc_strings.NewSMRTask)
                        NewRow.SetCellValue(TaskID, ProjTask.UniqueID)

                        If activeCell.ParentRow.ParentRow IsNot Nothing Then
                            ' Index + 1 puts the grid row directly under the selected row,
                            ' matching the project position.
                            activeCell.ParentRow.ParentRow.NestedRows.Insert(activeCell.ParentRow.Index + 1, NewRow)
                        Else
                            Me.SGrid_SMR.Rows.Insert(activeCell.ParentRow.Index, NewRow)
                        End If

                        If resumeEventHandling Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True

                        DALREBEX_Handlers.OpenedFormsGridUpdate(pj)
                    End If
                End If
            End If

        Catch ex As Exception
            ' A failure after handling was turned off must not leave it off, and is shown.
            If resumeEventHandling Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
            MsgBox(ex.Message, vbExclamation)
        End Try
    End Sub
    ''' <summary>
    ''' Creates a new summary task with one child just before the selected task. Both tasks get the
    ''' SMR category in Text29.
    ''' </summary>
    Private Sub AddSummaryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddSummaryToolStripMenuItem.Click
        Dim resumeEventHandling As Boolean

        Try
            If Me.SGrid_SMR.ActiveGrid.SelectedElementCount = 1 AndAlso GetType(WF.GridCell).Equals(Me.SGrid_SMR.ActiveGrid.SelectedElements(0).GetType) Then
                Dim activeCell As WF.GridCell = Me.SGrid_SMR.ActiveGrid.SelectedElements(0)

                Dim selTask As Task = pj.Tasks.UniqueID(CLng(activeCell.ParentRow.GetCellValue(TaskID)))

                If selTask IsNot Nothing Then

                    resumeEventHandling = DALREBEX_Handlers.AsgBeforeChangeEventAllow
                    If resumeEventHandling Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

                    Dim ProjTask As Task = pj.Tasks.Add(My.Resources.DALREBEXLoc_strings.NewSMRTask, selTask.ID)
                    If selTask.OutlineLevel < ProjTask.OutlineLevel Then ProjTask.OutlineLevel = selTask.OutlineLevel
                    ProjTask.Text29 = My.Resources.DALREBEXLoc_strings.SMR

                    Dim NewRow As WF.GridRow = Me.SGrid_SMR.NewRow
                    NewRow.SetCellValue(TaskName, My.Resources.DALREBEXLoc_strings.NewSMRTask)
                    NewRow.SetCellValue(TaskID, ProjTask.UniqueID)
                    ' Bold type is applied to the summary row's cells so that it looks like the
                    ' other summary rows.
                    Dim BoldFontStyle As New Drawing.Font(Me.SGrid_SMR.Font.FontFamily, Me.SGrid_SMR.Font.Size, Drawing.FontStyle.Bold)
                    NewRow.Cells(SGrid_SMR.Columns("TaskName").Index).Font = BoldFontStyle
                    NewRow.Cells(SGrid_SMR.Columns("Procure").Index).Font = BoldFontStyle
                    NewRow.Cells(SGrid_SMR.Columns("Duration").Index).Font = BoldFontStyle
                    NewRow.Cells(SGrid_SMR.Columns("Start").Index).Font = BoldFontStyle
                    NewRow.Cells(SGrid_SMR.Columns("Finish").Index).Font = BoldFontStyle
                    NewRow.Cells(SGrid_SMR.Columns("CostIN").Index).Font = BoldFontStyle
                    NewRow.Cells(SGrid_SMR.Columns("Procure").Index).Font = BoldFontStyle
                    NewRow.Cells(SGrid_SMR.Columns("CostOUT").Index).Font = BoldFontStyle
                    NewRow.Cells(SGrid_SMR.Columns("MarginAdd").Index).Font = BoldFontStyle
                    NewRow.Cells(SGrid_SMR.Columns("Progress").Index).Font = BoldFontStyle
                    NewRow.Cells(SGrid_SMR.Columns("FactCostIN").Index).Font = BoldFontStyle
                    NewRow.Cells(SGrid_SMR.Columns("ActsIN").Index).Font = BoldFontStyle
                    NewRow.Cells(SGrid_SMR.Columns("FactCostOUT").Index).Font = BoldFontStyle
                    NewRow.Cells(SGrid_SMR.Columns("ActsOUT").Index).Font = BoldFontStyle

                    ' Adding again at selTask.ID, which has already moved up by one, lands the
                    ' child between the new summary and the selected task. For example, with the
                    ' selected task at ID 10, the summary becomes 10, the child 11 and the
                    ' selected task 12. OutlineIndent then puts the child under the summary.
                    Dim ProjTaskFirstChild As Task = pj.Tasks.Add(My.Resources.DALREBEXLoc_strings.NewSMRTask, selTask.ID)
                    ProjTaskFirstChild.OutlineIndent()
                    ProjTaskFirstChild.Text29 = My.Resources.DALREBEXLoc_strings.SMR

                    Dim NewRowFirstChild As WF.GridRow = Me.SGrid_SMR.NewRow
                    NewRowFirstChild.SetCellValue(TaskName, My.Resources.DALREBEXLoc_strings.NewSMRTask)
                    NewRowFirstChild.SetCellValue(TaskID, ProjTaskFirstChild.UniqueID)

                    If activeCell.ParentRow.ParentRow IsNot Nothing Then
                        activeCell.ParentRow.ParentRow.NestedRows.Insert(activeCell.ParentRow.Index, NewRow)
                        ' After the insert, the selected row's Index has moved up by one, so Index
                        ' - 1 points at NewRow. For example, with the selection at 3, NewRow is at
                        ' 3, the selection moves to 4, and the child goes under row 3.
                        activeCell.ParentRow.ParentRow.NestedRows(activeCell.ParentRow.Index - 1).NestedRows.Add(NewRowFirstChild)
                    Else
                        Me.SGrid_SMR.Rows.Insert(activeCell.ParentRow.Index, NewRow)
                        ' At the top level, the child is attached to NewRow directly, so no index
                        ' arithmetic is needed.
                        NewRow.NestedRows.Add(NewRowFirstChild)
                    End If

                    If resumeEventHandling Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True

                    DALREBEX_Handlers.OpenedFormsGridUpdate(pj)
                End If
            End If

        Catch ex As Exception
            ' A failure after handling was turned off must not leave it off, and is shown.
            If resumeEventHandling Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
            MsgBox(ex.Message, vbExclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True if any leaf under task_ has progress or Flag19 set. Summaries are searched
    ''' recursively. The category test reads Text29 of the leaf's direct outline parent, not of the
    ''' leaf, and passes it to DALREBEX_Main.CheckInStr with the list "CON,СМР,БМР".
    ''' </summary>
    Private Function IsAnyChildrenInExecutionMode(ByVal task_ As Task) As Boolean
        For Each ChildTask As Task In task_.OutlineChildren
            If CBool(ChildTask.Summary) Then
                If IsAnyChildrenInExecutionMode(ChildTask) Then Return True
            Else
                ' The category is read from task_ and not from the leaf, so at a given level it
                ' either passes for every leaf or for none. For example, if task_'s Text29 fails
                ' it, a leaf at 50% does not count here, although deeper summaries are still
                ' checked against their own Text29.
                If DALREBEX_Main.CheckInStr("CON,СМР,БМР", task_.Text29) AndAlso (ChildTask.PercentComplete > 0 OrElse CBool(ChildTask.Flag19)) Then Return True
            End If
        Next

        ' A task with no outline children, or with no leaf that meets the test, gives False.
        Return False
    End Function


End Class
