' Handles the grid's detailed item-cost check boxes (IN and OUT) and the Procure, Acts IN and Acts
' OUT buttons. It works on MS Project tasks found by the UniqueID held in each row's TaskID cell.
' The two changing functions write Flag14 (IN) or Flag15 (OUT) on the task and push a summary
' row's choice down through its nested task rows by recursion. On unchecking, they clear the same
' flag up the outline through ClearItemCostFlagForSummaryTasks. The acts handlers load the act
' list stored in a task text field into an ActsManager dialog and wrap that dialog in a named
' Project undo transaction, so a cancelled edit can be rolled back in one step.
Imports WinFrame.WinGrid
Imports Microsoft.Office.Interop.MSProject
Imports ConstructionProject.DALREBEX_Handlers
Imports WinFrame.WinGridStorage
Imports System.Globalization
Imports Microsoft.Office.Core
Imports WinFrame.GanttImageComboBoxWinGrid.DrawItemsGantt

Partial Public Class DALREBEX_Grid_SMR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True when the change is refused: the user answers Cancel or No, or an exception is
    ''' raised. Returns False once the flag is stored. For a summary row the result is that of the
    ''' last nested task row visited, and it stays False if there is none. It is also False when a
    ''' plain task is unchecked.
    ''' </summary>
    Private Function ItemCostINdetailed_changing(row As GridRow, NewValue As CheckState, Optional ShowWarninig As Boolean = True) As Boolean
        ' The flag is switched off only if it was on, and put back only in that case. Recursive
        ' calls for nested rows therefore find it already False and leave the restoring to the
        ' outermost call.
        Dim previous_allow As Boolean = AsgBeforeChangeEventAllow
        If previous_allow Then AsgBeforeChangeEventAllow = False
        Try
            ' The task is found by the UniqueID in the TaskID cell; non-numeric text throws and
            ' ends in the Catch, returning True.
            Dim tsk As Task = pj.Tasks.UniqueID(CLng(row.Cells(TaskID.Index).Text))
            ' A summary row asks only once. Nested rows are called with ShowWarninig False, so no
            ' further dialogs appear and each child takes the same check state.
            If tsk.Summary Then
                If ShowWarninig Then
                    If MsgBox(IIf(NewValue = CheckState.Checked, My.Resources.DALREBEXLoc_messages.SMR_ItemCostIN_ch1, My.Resources.DALREBEXLoc_messages.SMR_ItemCostIN_ch2),
                              MsgBoxStyle.OkCancel, tsk.Name) = vbOK Then
                        tsk.Flag14 = NewValue = CheckState.Checked
                        For Each nestedrow As Object In row.NestedRows
                            ' NestedGridRow entries are skipped, so recursion reaches only task
                            ' rows.
                            If Not TypeOf nestedrow Is NestedGridRow Then
                                ItemCostINdetailed_changing = ItemCostINdetailed_changing(nestedrow, NewValue, False)
                            End If
                        Next
                    Else
                        ' Cancel leaves Flag14 untouched and reports the change as refused.
                        ItemCostINdetailed_changing = True
                    End If
                Else
                    tsk.Flag14 = NewValue = CheckState.Checked
                    For Each nestedrow As Object In row.NestedRows
                        If Not TypeOf nestedrow Is NestedGridRow Then
                            ItemCostINdetailed_changing = ItemCostINdetailed_changing(nestedrow, NewValue, False)
                        End If
                    Next
                End If
            Else
                If NewValue = CheckState.Checked Then
                    ItemCostINdetailed_changing = True
                    If row.HasRows Then
                        ' sumfor14 totals Number20 × Cost2 over assignments that have neither
                        ' Flag20 nor Flag14, and num3 divides it by the task's Number20. Example:
                        ' assignments (2, 100) and (3, 50) with a task Number20 of 5 give sumfor14
                        ' = 350 and num3 = 70. With a task Number20 of 0, num3 stays 0.
                        Dim sumfor14 As Double = 0, num3 As Double
                        For Each asg As Assignment In tsk.Assignments
                            If Not asg.Flag20 AndAlso Not asg.Flag14 Then sumfor14 += asg.Number20 * asg.Cost2
                        Next
                        num3 = 0
                        If CDbl(tsk.Number20) <> 0 Then num3 = sumfor14 / tsk.Number20
                        ' With warnings off, the condition short-circuits to True and the flag is
                        ' set without a dialog. With warnings on, only Yes applies it, and No
                        ' leaves the True set above as the result.
                        If Not ShowWarninig OrElse MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_ItemCostINdetailed, vbCrLf, Format(num3, "#,###,##0.00"),
                                                                        pj.CurrencySymbol, tsk.Text30, Format(tsk.Cost2, "#,###,##0.00"), Format(tsk.Cost5, "#,###,##0.00"), Format(sumfor14, "#,###,##0.00")),
                                                          MsgBoxStyle.YesNo, My.Resources.DALREBEXLoc_messages.SMR_ItemCostINdetailed_title) = vbYes Then
                            tsk.Flag14 = True
                            DALREBEX_Grid_SMR_LoadRefresh.ItemCostInRecalculate(tsk)
                            ' The row is expanded only on the interactive path, so a cascade from
                            ' a summary does not expand every child.
                            If ShowWarninig AndAlso Not row.Expanded Then row.Expanded = True
                            ItemCostINdetailed_changing = False
                        End If
                    Else
                        ' A task row without nested rows is flagged without the cost breakdown.
                        ' The notice appears only when the user acts on this row directly.
                        If ShowWarninig Then MsgBox(My.Resources.DALREBEXLoc_messages.SMR_ItemCostdetailed_ex, vbInformation, My.Resources.DALREBEXLoc_messages.SMR_ItemCostdetailed_ex_title)
                        tsk.Flag14 = True
                        ItemCostINdetailed_changing = False
                    End If
                Else
                    ' Unchecking never asks for confirmation. It also clears Flag14 on qualifying
                    ' outline ancestors.
                    tsk.Flag14 = False
                    ClearItemCostFlagForSummaryTasks(tsk, True)
                End If
            End If
        Catch
            ItemCostINdetailed_changing = True
        End Try
        ' This runs after the Try block, so the flag is restored even when the Catch has swallowed
        ' an error.
        If previous_allow Then AsgBeforeChangeEventAllow = True
    End Function
    ''' <summary>
    ''' inORout True clears Flag14 and False clears Flag15. Each call climbs one outline level. The
    ''' walk stops at a task without a parent or at the first task whose Text29 fails the CheckInStr
    ''' test. That test is made on the current task before its parent's flag is cleared, so a parent
    ''' is cleared only while its child qualifies.
    ''' </summary>
    Private Sub ClearItemCostFlagForSummaryTasks(tsk As Task, inORout As Boolean)
        If tsk.OutlineParent IsNot Nothing AndAlso CheckInStr("CON,СМР,БМР", tsk.Text29) Then
            If inORout Then
                If tsk.OutlineParent.Flag14 Then tsk.OutlineParent.Flag14 = False
            Else
                If tsk.OutlineParent.Flag15 Then tsk.OutlineParent.Flag15 = False
            End If
            ClearItemCostFlagForSummaryTasks(tsk.OutlineParent, inORout)
        End If
    End Sub
    ''' <summary>
    ''' Mirrors ItemCostINdetailed_changing using Flag15, Cost3, Cost8 and the OUT recalculation.
    ''' The return value has the same meaning.
    ''' </summary>
    Private Function ItemCostOUTdetailed_changing(row As GridRow, NewValue As CheckState, Optional ShowWarninig As Boolean = True) As Boolean
        Dim previous_allow As Boolean = AsgBeforeChangeEventAllow
        If previous_allow Then AsgBeforeChangeEventAllow = False
        Try
            Dim tsk As Task = pj.Tasks.UniqueID(CLng(row.Cells(TaskID.Index).Text))
            If tsk.Summary Then
                If ShowWarninig Then
                    If MsgBox(IIf(NewValue = CheckState.Checked, My.Resources.DALREBEXLoc_messages.SMR_ItemCostOUT_ch1, My.Resources.DALREBEXLoc_messages.SMR_ItemCostOUT_ch2),
                              MsgBoxStyle.OkCancel, tsk.Name) = vbOK Then
                        tsk.Flag15 = NewValue = CheckState.Checked
                        For Each nestedrow As Object In row.NestedRows
                            If Not TypeOf nestedrow Is NestedGridRow Then
                                ItemCostOUTdetailed_changing = ItemCostOUTdetailed_changing(nestedrow, NewValue, False)
                            End If
                        Next
                    Else
                        ItemCostOUTdetailed_changing = True
                    End If
                Else
                    tsk.Flag15 = NewValue = CheckState.Checked
                    For Each nestedrow As Object In row.NestedRows
                        If Not TypeOf nestedrow Is NestedGridRow Then
                            ItemCostOUTdetailed_changing = ItemCostOUTdetailed_changing(nestedrow, NewValue, False)
                        End If
                    Next
                End If
            Else
                If NewValue = CheckState.Checked Then
                    ItemCostOUTdetailed_changing = True
                    If row.HasRows Then
                        Dim sumfor15 As Double = 0, num3 As Double
                        For Each asg As Assignment In tsk.Assignments
                            ' Unlike the IN total, only Flag20 excludes an assignment here, and an
                            ' assignment's own Flag15 is not checked. With the earlier example
                            ' numbers taken from Cost3, sumfor15 = 350 and num3 = 70.
                            If Not asg.Flag20 Then sumfor15 += asg.Number20 * asg.Cost3
                        Next
                        num3 = 0
                        If CDbl(tsk.Number20) <> 0 Then num3 = sumfor15 / tsk.Number20
                        If Not ShowWarninig OrElse MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_ItemCostOUTdetailed, vbCrLf, Format(num3, "#,###,##0.00"),
                                                                        pj.CurrencySymbol, tsk.Text30, Format(tsk.Cost3, "#,###,##0.00"), Format(tsk.Cost8, "#,###,##0.00"), Format(sumfor15, "#,###,##0.00")),
                                                          MsgBoxStyle.YesNo, My.Resources.DALREBEXLoc_messages.SMR_ItemCostOUTdetailed_title) = vbYes Then
                            tsk.Flag15 = True
                            DALREBEX_Grid_SMR_LoadRefresh.ItemCostOUTRecalculate(tsk)
                            ' As in the IN version, the row is expanded only when the user
                            ' confirmed in person.
                            If ShowWarninig AndAlso Not row.Expanded Then row.Expanded = True
                            ItemCostOUTdetailed_changing = False
                        End If
                    Else
                        If ShowWarninig Then MsgBox(My.Resources.DALREBEXLoc_messages.SMR_ItemCostdetailed_ex, vbInformation, My.Resources.DALREBEXLoc_messages.SMR_ItemCostdetailed_ex_title)
                        tsk.Flag15 = True
                        ItemCostOUTdetailed_changing = False
                    End If
                Else
                    tsk.Flag15 = False
                    ClearItemCostFlagForSummaryTasks(tsk, False)
                End If
            End If
        Catch
            ItemCostOUTdetailed_changing = True
        End Try
        If previous_allow Then AsgBeforeChangeEventAllow = True
    End Function
    ''' <summary>
    ''' Passes the clicked cell itself to SetProcurement. This handler leaves
    ''' AsgBeforeChangeEventAllow as it is.
    ''' </summary>
    Private Sub Procure_Clicked(sender As Object, e As GridRowColumnEventArgs) Handles Procure.ButtonClicked
        SetProcurement(e.Row.Cells(e.Column.Index))
    End Sub
    Private Sub ActsIN_Clicked(sender As Object, e As GridRowColumnEventArgs) Handles ActsIN.ButtonClicked
        Dim previous_allow As Boolean = AsgBeforeChangeEventAllow
        If previous_allow Then AsgBeforeChangeEventAllow = False
        Try
            ' For a summary task, only an information message is shown and no dialog opens.
            If pj.Tasks.UniqueID(CLng(e.Row.Cells(TaskID.Index).Text)).Summary Then
                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ActsINClick_Summ, vbCrLf), MsgBoxStyle.Information)
            Else
                Using acts_manager As New ActsManager
                    Dim sum_cost As Double = 0, acts_ As String, act_() As String, cost_, FV_ As Double, totalsumfv As Double = 0, date_ As DateTime
                    ' The task is looked up a second time, here from the cell value rather than
                    ' its text.
                    Dim tsk As Task = pj.Tasks.UniqueID(e.Row.GetCellValue(TaskID))
                    acts_manager.Text = String.Format(My.Resources.DALREBEXLoc_messages.ActsIN_frm, tsk.ID, e.Row.Cells(TaskName.Index).Text)
                    acts_manager.StartPosition = FormStartPosition.CenterParent
                    acts_manager.Label3_SubContractor.Text = ""
                    acts_manager.Label3_SubContractor.ForeColor = Color.Maroon
                    acts_manager.DataGridView1_Acts.Columns("ActDate").ValueType = GetType(DateTime)
                    acts_manager.DataGridView1_Acts.Columns("ActCost").ValueType = GetType(String)
                    acts_manager.DataGridView1_Acts.Columns("ActsFV").ValueType = GetType(Double) 'Формат полей
                    ' Text27 holds the IN acts as records joined by "|". Each record has four
                    ' fields joined by ", ": cost, the act's label used in messages, date, and the
                    ' FV amount. Example: two records with costs 1000 and 500 and FV values 10 and
                    ' 5 give a total cost of 1500 and an FV total of 15.
                    acts_ = tsk.Text27
                    If acts_ <> "" Then
                        For Each occ_ As String In Split(acts_, "|")
                            act_ = Split(occ_, ", ")
                            ' An unparsable cost or FV is reported with the act's label and
                            ' counted as 0, so the totals still cover every record. A record with
                            ' fewer than four fields throws, and the outer Catch ends the handler
                            ' with no message.
                            If Not ParseNumber(act_(0), cost_) Then MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ActsClick_Cost, act_(1))) : cost_ = 0
                            If Not Double.TryParse(act_(3), FV_) Then MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ActsClick_FV, act_(1))) : FV_ = 0
                            totalsumfv += FV_ 'Подсчет суммарной ФО
                            sum_cost += cost_ 'Подсчет суммарной стоимости
                            ' An unparsable date falls back to the string "01.01.01", converted
                            ' implicitly to DateTime.
                            If Not DateTime.TryParse(act_(2), CurCulture, System.Globalization.DateTimeStyles.None, date_) Then date_ = "01.01.01"
                            acts_manager.DataGridView1_Acts.Rows.Add(Format(cost_, FormatCurrency), act_(1), date_, FV_)
                        Next
                    End If
                    acts_manager.Label1.Text = Format(sum_cost, FormatCurrency) 'Вывод суммарной стоимости
                    acts_manager.Label3_ActsFV.Text = totalsumfv.ToString 'Вывод суммарной ФО
                    ' The first assignment with Flag20 names the subcontractor. If there is none,
                    ' the label turns red and shows the resource-string notice.
                    For Each asg As Assignment In tsk.Assignments
                        If asg.Flag20 Then acts_manager.Label3_SubContractor.Text = asg.ResourceName : Exit For
                    Next
                    If acts_manager.Label3_SubContractor.Text = "" Then
                        acts_manager.Label3_SubContractor.ForeColor = Color.Red
                        acts_manager.Label3_SubContractor.Text = My.Resources.DALREBEXLoc_messages.ActsIN_frm_SubContr
                    End If
                    acts_manager.Label3_TaskID.Text = tsk.ID
                    acts_manager.Label4_INOUT.Text = "IN"
                    acts_manager.ChangeProcessingAllowed = False
                    ' ActsEditingCancel is reset here and read after the dialog closes to decide
                    ' whether to undo.
                    acts_manager.ActsEditingCancel = False
                    ' Everything the dialog writes to the project is grouped into one undo
                    ' transaction whose name carries a fresh GUID. Undo(1) then runs only when
                    ' editing was cancelled and the newest undo entry is exactly this transaction,
                    ' so an earlier unrelated action is not undone.
                    Dim undoTransactionKey As Guid = Guid.NewGuid()
                    pj.Application.OpenUndoTransaction(String.Format("ActIN_{0}", undoTransactionKey))
                    acts_manager.ShowDialog()
                    pj.Application.CloseUndoTransaction()
                    If acts_manager.ActsEditingCancel AndAlso pj.Application.GetUndoListItem(1) = String.Format("ActIN_{0}", undoTransactionKey) Then
                        pj.Application.Undo(1)
                    End If
                End Using
                ' This runs after the dialog is disposed, whether the edits were kept or undone.
                OpenedFormsGridUpdate(pj)
            End If
        Catch
        End Try
        ' Restored after the silent Catch as well, matching the changing functions.
        If previous_allow Then AsgBeforeChangeEventAllow = True
    End Sub
    ''' <summary>
    ''' Same flow as ActsIN_Clicked, but it reads the OUT acts from Text26 in the same record
    ''' format, marks the dialog "OUT", and does not look up a subcontractor.
    ''' </summary>
    Private Sub ActsOUT_Clicked(sender As Object, e As GridRowColumnEventArgs) Handles ActsOUT.ButtonClicked
        Dim previous_allow As Boolean = AsgBeforeChangeEventAllow
        If previous_allow Then AsgBeforeChangeEventAllow = False
        Try
            If pj.Tasks.UniqueID(e.Row.Cells(TaskID.Index).Text).Summary Then
                MsgBox(My.Resources.DALREBEXLoc_messages.ActsOUTClick_Summ, MsgBoxStyle.Information)
            Else
                Dim acts_manager As New ActsManager
                Dim sum_cost As Double = 0, acts_ As String, act_() As String, cost_, FV_ As Double, totalsumfo As Double = 0, dt As DateTime
                Dim tsk As Task = pj.Tasks.UniqueID(e.Row.GetCellValue(TaskID))
                acts_manager.Text = String.Format(My.Resources.DALREBEXLoc_messages.ActsOUT_frm, tsk.ID, e.Row.Cells(TaskName.Index).Text)
                acts_manager.StartPosition = FormStartPosition.CenterParent
                acts_manager.Label3_SubContractor.Text = ""
                acts_manager.Label3_SubContractor.ForeColor = Color.Maroon
                acts_manager.DataGridView1_Acts.Columns("ActDate").ValueType = GetType(DateTime)
                acts_manager.DataGridView1_Acts.Columns("ActCost").ValueType = GetType(String)
                acts_manager.DataGridView1_Acts.Columns("ActsFV").ValueType = GetType(Double) 'Формат полей
                acts_ = tsk.Text26
                If acts_ <> "" Then
                    For Each occ_ As String In Split(acts_, "|")
                        act_ = Split(occ_, ", ")
                        If Not ParseNumber(act_(0), cost_) Then MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ActsClick_Cost, act_(1))) : cost_ = 0
                        If Not Double.TryParse(act_(3), FV_) Then MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ActsClick_FV, act_(1))) : FV_ = 0
                        totalsumfo += FV_ 'Подсчет суммарной ФО
                        sum_cost += cost_ 'Подсчет суммарной стоимости
                        ' The same fallback to "01.01.01" applies when the date field cannot be
                        ' parsed with CurCulture.
                        If Not DateTime.TryParse(act_(2), CurCulture, System.Globalization.DateTimeStyles.None, dt) Then dt = "01.01.01"
                        acts_manager.DataGridView1_Acts.Rows.Add(Format(cost_, FormatCurrency), act_(1), dt, FV_)
                    Next
                End If
                acts_manager.Label1.Text = Format(sum_cost, FormatCurrency) 'Вывод суммарной стоимости
                acts_manager.Label3_ActsFV.Text = totalsumfo.ToString 'Вывод суммарной ФО
                acts_manager.Label3_TaskID.Text = tsk.ID
                acts_manager.ChangeProcessingAllowed = False
                acts_manager.Label4_INOUT.Text = "OUT"
                acts_manager.ActsEditingCancel = False
                ' The transaction is named ActOUT_ plus its own GUID, so the check below matches
                ' only this dialog's transaction.
                Dim undoTransactionKey As Guid = Guid.NewGuid()
                pj.Application.OpenUndoTransaction(String.Format("ActOUT_{0}", undoTransactionKey))
                acts_manager.ShowDialog()
                pj.Application.CloseUndoTransaction()
                If acts_manager.ActsEditingCancel AndAlso pj.Application.GetUndoListItem(1) = String.Format("ActOUT_{0}", undoTransactionKey) Then
                    pj.Application.Undo(1)
                End If
                ' Called after any undo, so open forms reflect the final state of the task.
                OpenedFormsGridUpdate(pj)
            End If
        Catch
        End Try
        ' Restored only if it was on at entry, as in the other handlers.
        If previous_allow Then AsgBeforeChangeEventAllow = True
    End Sub
End Class
