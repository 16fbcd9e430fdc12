' These two routines work on the Microsoft Project plan held in pj, using class-level state (pj,
' PjCalcMode, WorkScaler, WorkUnits) shared across the partial class. SetProcurement resolves the
' selected grid row to a task and parses its Text24 list of "UniqueID, factor" entries into rows
' of the ProcManager dialog, with a cost total. It shows the dialog modally inside a uniquely
' named undo transaction and rolls that transaction back when the dialog reports a cancel.
' AssgFV_Changing applies a new volume (FValue) and performance (Perf) to a flagged assignment,
' rescales the task's duration and the work of its other assignments, and copies volume and cost
' fields onto the task. It returns True when it refuses the change after showing a message, and
' False when the change is applied.
Imports WinFrame
Imports System.Math
Imports Microsoft.Office.Interop.MSProject
Imports System.Globalization
Imports System.Windows.Forms
Partial Public Class DALREBEX_Grid_SMR
    Inherits System.Windows.Forms.Form

    Private Sub SetProcurement(SelCell As WinFrame.WinGrid.GridCell)
        Try
            ' A cell in a nested grid is replaced by the TaskName cell of the outer row, so the
            ' TaskID lookup below reads the outer task row.
            If SelCell.ParentRow.Grid.IsNested Then SelCell = CType(CType(SelCell.Grid.ParentElement, WinFrame.WinGrid.GridRow).ParentRow.Cells(TaskName.Index), WinFrame.WinGrid.GridCell)
            Dim T As Microsoft.Office.Interop.MSProject.Task
            ' The TaskID cell holds the task's UniqueID, and CInt throws on non-numeric text,
            ' which the outer Catch reports.
            T = pj.Tasks.UniqueID(CInt(SelCell.ParentRow.Cells(TaskID.Index).Text))
            ' Summary tasks stop here with a message, before any dialog or undo transaction is
            ' opened.
            If T.Summary Then MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ProcClick_Summ, vbCrLf), vbInformation) : Exit Sub
            Dim arr() As String
            Dim arr2() As String
            Dim PTID As Long
            Dim procFv As Double
            Dim tstr As String
            Using PM As New ProcManager

                ' Text24 holds the procurement links as "|"-separated entries of "UniqueID,
                ' factor", for example "105, 1.5|107, 2".
                tstr = T.Text24 : Dim money As Double : Dim PProc As Microsoft.Office.Interop.MSProject.Task
                Dim sumProc As Double = 0
                ' Each factor is parsed with a comma decimal separator first and then with a
                ' point, so "1.5" fails the comma format and is read as 1.5 by the point format.
                Dim nfi As NumberFormatInfo = New NumberFormatInfo
                nfi.NumberDecimalSeparator = "."
                Dim cnfi As NumberFormatInfo = New NumberFormatInfo
                cnfi.NumberDecimalSeparator = ","

                PM.Text = String.Format(My.Resources.DALREBEXLoc_messages.SMR_SetProcClick_frm, T.ID, T.Name) 'frm, task.ID, task.Name
                PM.StartPosition = FormStartPosition.CenterParent
                ' Typed column values let the dialog grid sort and format these columns as
                ' numbers, dates and IDs instead of text.
                PM.DataGridView1_Proc.Columns("ProcFV").ValueType = GetType(Double)
                PM.DataGridView1_Proc.Columns("ProcFinish").ValueType = GetType(Date)
                PM.DataGridView1_Proc.Columns("ProcItemCostIN").ValueType = GetType(Double)
                PM.DataGridView1_Proc.Columns("ProcCostIN").ValueType = GetType(Double)
                PM.DataGridView1_Proc.Columns("ProcTaskID").ValueType = GetType(Long)


                ' An empty Text24 adds no rows and leaves the total at zero.
                If tstr <> "" Then
                    arr = Split(tstr, "|")
                    Dim i As Integer
                    For i = 0 To arr.Length - 1
                        arr2 = Split(arr(i), ", ")

                        ' An unparsable ID or factor shows a message and skips only that entry,
                        ' and the loop carries on.
                        If Long.TryParse(arr2(0), PTID) = False Then
                            MsgBox(My.Resources.DALREBEXLoc_messages.ProcTaskID)
                        ElseIf (Double.TryParse(arr2(1), NumberStyles.Number, cnfi, procFv) = False) AndAlso (Double.TryParse(arr2(1), NumberStyles.Number, nfi, procFv) = False) Then
                            MsgBox(My.Resources.DALREBEXLoc_messages.ProcTaskFV)
                        Else
                            ' The inner Try confines a failing lookup or field read to its own
                            ' entry, which then adds no row.
                            Try
                                PProc = pj.Tasks.UniqueID(PTID)
                                money = 0
                                If PProc IsNot Nothing Then
                                    ' Only linked tasks whose Text29 matches one of the
                                    ' procurement categories become rows; others are skipped
                                    ' without a message.
                                    If DALREBEX_Main.CheckInStr("PRC,Закупки,Закупівлі", PProc.Text29) Then
                                        ProcManager.AddReferenceToProcTaskIfNeeded(PProc, T)
                                        Dim ass As Microsoft.Office.Interop.MSProject.Assignment
                                        Dim RName As String = ""
                                        ' RName comes from the first assignment with Flag20 set
                                        ' and stays empty when none has it.
                                        For Each ass In PProc.Assignments
                                            If ass.Flag20 = True Then
                                                RName = ass.ResourceName
                                                Exit For
                                            End If
                                        Next
                                        Dim chk As Boolean = False
                                        ' The first column is checked when the task already has an
                                        ' assignment for the resource named in the procurement
                                        ' task's Text25.
                                        For Each ass In T.Assignments
                                            If ass.ResourceName = PProc.Text25 Then chk = True : Exit For
                                        Next
                                        ' Row cost is the unit cost times the factor, so Cost2 120
                                        ' and factor 2.5 give 300, which is also added to sumProc.
                                        money = PProc.Cost2 * procFv
                                        ' The argument order has to match the column order of the
                                        ' dialog grid.
                                        PM.DataGridView1_Proc.Rows.Add(chk, PProc.Text25, procFv, PProc.Text30, PProc.Cost2, money, RName, PProc.Number20, PProc.Finish, PProc.UniqueID)

                                        sumProc += money
                                    End If
                                End If ' If PProc IsNot Nothing Then
                            Catch
                                MsgBox(My.Resources.DALREBEXLoc_messages.SMR_SetProcClick_ref)
                            End Try
                        End If
                    Next
                End If

                PM.Label1_TotalCost.Text = Format(sumProc, PPInterop.FormatCurrency)
                PM.Label3_TaskID.Text = T.UniqueID
                ' The flag is cleared before the dialog is shown, so it reads True afterwards only
                ' if the dialog itself set it.
                PM.ProcEditingCancelProc = False
                ' A GUID in the transaction name lets the cancel branch confirm that the top undo
                ' item is this transaction before undoing it.
                Dim guid As Guid = Guid.NewGuid
                pj.Application.OpenUndoTransaction(String.Format(My.Resources.DALREBEXLoc_messages.SMR_SetProcClick_undo, guid))

                SGrid_SMR.SelectedElements.Clear()
                SGrid_SMR.SelectElement(CType(SelCell.ParentRow.Cells(TaskName.Index), WinFrame.WinGrid.GridCell))
                PM.ShowDialog(Me)
                ' The transaction is closed before the cancel check, so all edits made in the
                ' dialog form a single undo item.
                pj.Application.CloseUndoTransaction()

                ' On cancel, the undo runs only if the newest undo entry carries this
                ' transaction's name; otherwise nothing is reverted. An accepted dialog enables
                ' the form's undo button instead.
                If PM.ProcEditingCancelProc AndAlso pj.Application.GetUndoListCount > 0 Then
                    If pj.Application.GetUndoListItem(1) = String.Format(My.Resources.DALREBEXLoc_messages.SMR_SetProcClick_undo, guid) Then pj.Application.Undo(1)

                Else
                    Me.Button2_Undo.Enabled = True
                End If
            End Using 'PM
            ' Other open forms are refreshed after the dialog is disposed, whether it was accepted
            ' or cancelled.
            DALREBEX_Handlers.OpenedFormsGridUpdate(pj)
        Catch ex As Exception
            ' Any exception is reported with its message and not rethrown.
            MsgBox(My.Resources.DALREBEXLoc_messages.SMR_SetProcClick_ex & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' The checks run in order: a volume limit, then Flag20 on the assignment, then a non-zero
    ''' Perf, then actual work below the new volume, then the duration limit. Each failure shows a
    ''' message and returns True.
    ''' </summary>
    Private Function AssgFV_Changing(ByVal Assg_ As Microsoft.Office.Interop.MSProject.Assignment, ByVal FValue As Double, ByVal Perf As Double) As Boolean
        If FValue >= 60000000 Then
            MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_AssgFV_msg5, vbCrLf, Assg_.Task.Name), MsgBoxStyle.Exclamation, Assg_.TaskName)
            Return True
        ElseIf Not Assg_ Is Nothing AndAlso Assg_.Flag20 Then
            Dim Task As Microsoft.Office.Interop.MSProject.Task = Assg_.Task
            ' Empty task Text30 and Text29 fields are filled in from the assignment's unit and
            ' from the parent task's category.
            If String.IsNullOrEmpty(Task.Text30) AndAlso Not String.IsNullOrEmpty(Assg_.Text30) Then Task.Text30 = Assg_.Text30
            If String.IsNullOrEmpty(Task.Text29) AndAlso DALREBEX_Main.CheckInStr("CON,СМР,БМР", Task.OutlineParent.Text29) Then Task.Text29 = DALREBEX_Constants.Text29_SMR
            If Perf <> 0 Then
                ' A tolerance of 0.0001 lets a new volume that equals the actual work still pass.
                If Assg_.ActualWork < FValue + 0.0001 Then
                    ' d is the resulting duration in minutes, for example HoursPerDay 8, FValue
                    ' 100 and Perf 10 give 480*100/10 = 4800.
                    Dim d As Double = (pj.HoursPerDay * 60) * FValue / Perf
                    Dim bDo1dayMax As Boolean = False
                    If d > 336000 And Assg_.Task.Duration = pj.HoursPerDay * 60 And Perf = 1 Then
                        bDo1dayMax = True
                    End If

                    If d < 336000 Or bDo1dayMax Then
                        ' The current calculation mode is saved in PjCalcMode and switched to
                        ' automatic, and it is restored at the end if it changed.
                        PjCalcMode = CInt(pj.Application.Calculation)
                        If Not PjCalcMode.Equals(-1) Then
                            Try
                                pj.Application.Calculation = PjCalculation.pjAutomatic
                            Catch
                            End Try
                        End If
                        Dim dCoef As Double = FValue
                        ' dCoef is the ratio of new to old work used for the other assignments, so
                        ' FValue*WorkScaler 1200 over Work 600 gives 2. When the old Work is zero,
                        ' dCoef is FValue itself.
                        If Not Assg_.Work.Equals(0) Then dCoef = dCoef * WorkScaler / Assg_.Work

                        ' Fixed work keeps work constant while the duration is rewritten; the
                        ' original type is restored after the loop.
                        Dim Ttype As PjTaskFixedType = CType(Task.Type, PjTaskFixedType)
                        Task.Type = PjTaskFixedType.pjFixedWork

                        For Each Assg As Microsoft.Office.Interop.MSProject.Assignment In Assg_.Task.Assignments
                            ' Assignments with no progress are first aligned to the task's start
                            ' and finish.
                            If Assg.PercentWorkComplete = 0 Then
                                Assg.Start = Task.Start
                                Assg.Finish = Task.Finish
                            End If
                        Next

                        Assg_.Work = System.Math.Round(FValue * WorkScaler, 5)

                        ' Setting Perf to FValue makes the duration exactly one day, for example
                        ' HoursPerDay 8, FValue 1 and Perf 10 give d 48, so Perf becomes 1 and the
                        ' duration becomes 480.
                        If bDo1dayMax OrElse d < 60 Then Perf = FValue

                        Task.Duration = Round((pj.HoursPerDay * 60 * FValue / Perf), 4)
                        Dim Tfin As Date = CDate(Task.Finish)
                        Dim Tstart As Date = CDate(Task.Start)
                        ' Only the end on the scheduling side is pinned to the task: the finish
                        ' for forward scheduling and the start for backward.
                        If pj.ScheduleFromStart Then
                            Assg_.Finish = Tfin
                        Else
                            Assg_.Start = Tstart
                        End If
                        Assg_.Number20 = System.Math.Round(FValue, 5)
                        Task.Number20 = Assg_.Number20
                        Assg_.Number17 = Perf
                        Task.Number17 = Perf
                        Assg_.Cost5 = Math.Round(Assg_.Number20 * Assg_.Cost2, 5)
                        Task.Cost5 = Assg_.Cost5

                        ' With progress or Flag19 set, the fact cost Cost8 is kept and the unit
                        ' rate Cost3 is derived from it. Otherwise Cost8 is recomputed from Cost3.
                        If Assg_.Task.PercentComplete > 0 OrElse Assg_.Task.Flag19 Then
                            Assg_.Cost3 = Math.Round(Assg_.Cost8 / Assg_.Number20, 6)
                            Task.Cost3 = Assg_.Cost3
                        Else
                            Assg_.Cost8 = Math.Round(Assg_.Number20 * Assg_.Cost3, 5)
                            Task.Cost8 = Assg_.Cost8
                        End If
                        DALREBEX_Main.SetdResCostAsgValuesEqualToTask(Assg_)

                        Dim dCostFact As Double
                        Dim dCostP As Double

                        ' Every other assignment is scaled by dCoef. Work resources get the task's
                        ' finish or start, while material assignments are only clipped to stay
                        ' inside it.
                        For Each assg As Microsoft.Office.Interop.MSProject.Assignment In Task.Assignments
                            If assg.Index <> Assg_.Index Then

                                If assg.Resource.Type = PjResourceTypes.pjResourceTypeWork Then
                                    assg.Work = Math.Round(assg.Work * dCoef, 5)
                                    If pj.ScheduleFromStart Then
                                        assg.Finish = Tfin
                                    Else
                                        assg.Start = Tstart
                                    End If

                                    assg.Number20 = Math.Round(assg.Work / WorkScaler, 5)
                                    Try
                                        assg.Text30 = WorkUnits
                                    Catch
                                    End Try
                                    ' Number17 is the per-day rate, 60*HoursPerDay*Work divided by
                                    ' WorkScaler*Duration.
                                    assg.Number17 = Math.Round((60 * pj.HoursPerDay * assg.Work) / (WorkScaler * assg.Task.Duration), 5)
                                    dCostFact = Round(assg.Work * assg.Cost2 / WorkScaler, 4)

                                    If Assg_.Task.PercentComplete > 0 OrElse Assg_.Task.Flag19 Then
                                        assg.Cost3 = Math.Round(assg.Cost8 * WorkScaler / assg.Work, 8)
                                    End If
                                    dCostP = Round(assg.Work * assg.Cost3 / WorkScaler, 4)

                                ElseIf assg.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                                    assg.Work = Math.Round(assg.Work * dCoef, 5)
                                    If pj.ScheduleFromStart Then
                                        If assg.Finish > Tfin Then assg.Finish = Tfin
                                    Else
                                        If assg.Start < Tstart Then assg.Start = Tstart
                                    End If
                                    System.Windows.Forms.Application.DoEvents()
                                    assg.Number20 = Math.Round(assg.Work / WorkScaler, 5)
                                    assg.Number17 = Math.Round((60 * pj.HoursPerDay * assg.Work) / (WorkScaler * assg.Task.Duration), 5)
                                    dCostFact = Round(assg.Work * assg.Cost2 / WorkScaler, 4)

                                    If Assg_.Task.PercentComplete > 0 OrElse Assg_.Task.Flag19 Then
                                        assg.Cost3 = Math.Round(assg.Cost8 * WorkScaler / assg.Work, 8)
                                    End If
                                    dCostP = Round(assg.Work * assg.Cost3 / WorkScaler, 4)
                                End If

                                ' After the correction routine runs, Cost5 and Cost8 are
                                ' overwritten only when they differ from the computed values by
                                ' more than 0.01.
                                DALREBEX_Main.ResProcureValueCorrect(assg, False) 'для материалов и работ
                                If Math.Abs(assg.Cost5 - dCostFact) > 0.01 Then
                                    assg.Cost5 = dCostFact
                                End If
                                If Math.Abs(assg.Cost8 - dCostP) > 0.01 Then
                                    assg.Cost8 = dCostP
                                End If
                            End If
                        Next

                        Task.Type = Ttype
                        ' The task type is restored before the performance sync so the sync sees
                        ' the task's own type.
                        Call DALREBEX_Grid_SMR_LoadRefresh.AssgPerformanceSync(Task)
                        ' Exit Function returns False here, the value for an applied change; a
                        ' failure to restore the mode is ignored.
                        If pj.Application.Calculation.Equals(PjCalcMode) Then Exit Function
                        Try
                            pj.Application.Calculation = CType(PjCalcMode, PjCalculation)
                        Catch
                        End Try
                    Else
                        ' The message reports the rejected duration converted from minutes to
                        ' days.
                        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_AssgFV_msg1, vbCrLf, Perf, FValue, Assg_.Text30, Math.Round(d / (pj.HoursPerDay * 60), 2)), MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.SMR_AssgFV_msg1_title)
                        Return True
                    End If '
                Else
                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_AssgFV_msg2, Assg_.ActualWork, Assg_.Text30, Math.Round(FValue, 3), vbCrLf), MsgBoxStyle.Exclamation, Assg_.TaskName)
                    Return True
                End If
            Else
                MsgBox(My.Resources.DALREBEXLoc_messages.SMR_AssgFV_msg3, MsgBoxStyle.Exclamation, Assg_.TaskName)
                Return True
            End If
        Else
            MsgBox(My.Resources.DALREBEXLoc_messages.SMR_AssgSubcontr, MsgBoxStyle.Exclamation, Assg_.TaskName)
            Return True
        End If
        Return False
    End Function
End Class
