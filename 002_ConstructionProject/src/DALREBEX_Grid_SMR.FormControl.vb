' Handles the grid form's buttons and check boxes, and changes an assignment's duration. Undo
' rolls back only entries whose names start with the form's undo prefix, then refreshes every open
' grid. AssgDur_Changing returns True when it refuses a change. Otherwise it rescales the task
' duration while keeping work fixed, recomputes the Number17 rates, and then restores the task
' type and calculation mode it switched. The check boxes save their state through
' SetText25ProjectProperties and show or hide grid columns.
Imports Microsoft.Office.Interop.MSProject

Partial Public Class DALREBEX_Grid_SMR
    Inherits System.Windows.Forms.Form



#Region "Form Control"
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1_Cancel.Click
        Me.Close()
    End Sub

    Private Sub Button2_Undo_Click(sender As Object, e As EventArgs) Handles Button2_Undo.Click

        ' The active form is captured before undoing, so focus can be returned to it after the
        ' open grids are refreshed.
        Dim ActiveForm_ = Form.ActiveForm
        Button2_Undo.Enabled = False
        ' The undo runs only when the second entry in the undo list carries the prefix, and
        ' Undo(2) then rolls back both of the newest entries.
        If pj.Application.GetUndoListCount > 1 AndAlso
                pj.Application.GetUndoListItem(2).
                StartsWith(DALREBEX_Constants.undo_smr_prfx) Then
            pj.Application.Undo(2)
            DALREBEX_Handlers.OpenedFormsGridUpdate(pj)
            ActiveForm_.Focus()
            ' The button is enabled again only if the newest remaining undo entry also carries the
            ' prefix, so a further click stays within this form's own changes.
            If pj.Application.GetUndoListCount > 0 AndAlso
                    pj.Application.GetUndoListItem(1).
            StartsWith(DALREBEX_Constants.undo_smr_prfx) Then
                Button2_Undo.Enabled = True
            End If
        End If

    End Sub

    Private Sub Button3_Print_Click(sender As Object, e As EventArgs) Handles Button3_Print.Click
        SGrid_SMR.PrintPreview()
    End Sub

    Private Sub Button2_PageSetup_Click(sender As Object, e As EventArgs) Handles Button2_PageSetup.Click
        SGrid_SMR.PageSetup()
    End Sub
#End Region


#Region "Class-Specific Actions"
    Private Function AssgDur_Changing(ByVal Assg_ As Assignment, ByVal Dur As Double) As Boolean
        '' True - Cancelled
        If Assg_ IsNot Nothing AndAlso CBool(Assg_.Flag20) = True Then

            ' A new duration is accepted only if it exceeds the actual duration or is exactly
            ' zero. Any other value is reported to the user and refused.
            If Assg_.Task.ActualDuration < Dur OrElse Dur.Equals(0.0) Then
                ' Calculation is switched to automatic unless the saved mode is -1, and any
                ' failure in doing so is ignored.
                PjCalcMode = pj.Application.Calculation
                Try
                    If Not (PjCalcMode = -1) Then
                        pj.Application.Calculation = PjCalculation.pjAutomatic
                    End If
                Catch
                End Try

                Dim CoeffDur As Double = Dur / Assg_.Task.Duration
                Dim TaskType_ = Assg_.Task.Type
                ' Fixed work makes the duration change alter units rather than work, and WorkSave
                ' keeps the work value in case it is lost.
                Assg_.Task.Type = PjTaskFixedType.pjFixedWork
                Dim WorkSave As Double = Assg_.Work

                Assg_.Task.Duration = Math.Round(Assg_.Task.Duration * CoeffDur, 4)  '' 1e-4

                ' If the work has dropped to zero, it is written back under fixed duration, and
                ' the task is then returned to fixed work.
                If Assg_.Work = 0 Then
                    Assg_.Task.Type = PjTaskFixedType.pjFixedDuration
                    Assg_.Work = WorkSave
                    Assg_.Task.Type = PjTaskFixedType.pjFixedWork
                End If

                Try
                    ' The start is realigned only when no work has been done, and the finish only
                    ' while the work is incomplete.
                    If Assg_.ActualWork.Equals(0.0) Then
                        Assg_.Start = Assg_.Task.Start
                    End If
                    If Assg_.PercentWorkComplete < 100 Then
                        Assg_.Finish = Assg_.Task.Finish
                    End If
                Catch ex As Exception
                    Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.SMR_AssgDur_ex)
                End Try

                ' Rate per day, with 60 * HoursPerDay minutes in a day. Example: 8 hours/day, Work
                ' 2400, Duration 4800 gives 480 * 2400 / 4800 = 240. A zero duration has a rate of 0.
                Assg_.Number17 = If(Assg_.Task.Duration = 0, 0, Math.Round((60 * pj.HoursPerDay) * Assg_.Work / Assg_.Task.Duration, 4))  '' 1e-4
                Assg_.Task.Number17 = Assg_.Number17
                DALREBEX_Main.SetdResCostAsgValuesEqualToTask(Assg_)
                ' The other assignments on the task get their rates divided by WorkScaler, and the
                ' edited assignment itself is skipped by comparing Index.
                For Each Assg_2 As Assignment In Assg_.Task.Assignments
                    If Not Assg_2.Index = Assg_.Index Then
                        If Assg_2.ResourceType = PjResourceTypes.pjResourceTypeWork Then
                            ' Work over WorkScaler is the quantity, for work and material resources alike.
                            Assg_2.Number17 = If(Assg_.Task.Duration = 0, 0, Math.Round((60 * pj.HoursPerDay) * Assg_2.Work / (WorkScaler * Assg_.Task.Duration), 4))  '' 1e-4
                        ElseIf Assg_2.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                            Assg_2.Number17 = If(Assg_.Task.Duration = 0, 0, Math.Round((60 * pj.HoursPerDay) * Assg_2.Work / (WorkScaler * Assg_.Task.Duration), 4))  '' 1e-4
                        End If
                    End If
                Next

                ' The task type is restored before the performance sync, so the sync sees the
                ' user's original type.
                Assg_.Task.Type = TaskType_
                DALREBEX_Grid_SMR_LoadRefresh.AssgPerformanceSync(Assg_.Task)

                Try
                    If Not PjCalcMode.Equals(pj.Application.Calculation) Then
                        pj.Application.Calculation = PjCalcMode
                    End If
                Catch
                End Try

            Else
                ' Durations are shown in days by dividing the minutes by 60 times HoursPerDay and
                ' rounding to two places.
                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_AssgDur,
                                     Math.Round(Assg_.Task.Duration / (60 * pj.HoursPerDay), 2),
                                     vbCrLf, Math.Round((Dur) / (60 * pj.HoursPerDay), 2)),
                                     MsgBoxStyle.Exclamation, Assg_.TaskName)
                Return True
            End If
        Else
            MsgBox(My.Resources.DALREBEXLoc_messages.SMR_AssgSubcontr,
                   MsgBoxStyle.Exclamation, If(Assg_ IsNot Nothing, Assg_.TaskName, String.Empty))
            Return True
        End If
        ' Nothing converts to False for a Boolean, which means the change was not cancelled.
        Return Nothing
    End Function

    Private Sub Button1_ShowReport_Click(sender As Object, e As EventArgs) Handles Button1_ShowReport.Click
        If inTask IsNot Nothing Then
            If ComboBox1_Reports.Text = DALREBEX_Constants.NoReportFound Then
                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_ShowReport,
                                     vbCrLf), MsgBoxStyle.Information)
            Else
                ' The selected value holds the report path, and the export runs only for a
                ' non-empty path that does not contain the no-report marker.
                Dim ReportPath_ = CType(ComboBox1_Reports.SelectedValue, String)
                If Not String.IsNullOrEmpty(ReportPath_) AndAlso Not ReportPath_.Contains(DALREBEX_Constants.NoReportFound) _
                Then TpImportExport.ExportSchema(ReportPath_, inTask.ID)
            End If
        End If
    End Sub


    Private Sub CheckBox1_ShowCode_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1_ShowCode.CheckedChanged
        ' The choice is saved with the project and then applied to the column.
        Call DALREBEX_Grid_SMR_LoadRefresh.SetText25ProjectProperties(pj, "IsCodeShown", CheckBox1_ShowCode.Checked)
        SGrid_SMR.Columns("CodeName").Visible = CheckBox1_ShowCode.Checked
    End Sub

    Private Sub CheckBox2_ShowActs_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2_ShowActs.CheckedChanged
        Call DALREBEX_Grid_SMR_LoadRefresh.SetText25ProjectProperties(pj, "IsActsShown", CheckBox2_ShowActs.Checked)
        SGrid_SMR.Columns("ActsIN").Visible = CheckBox2_ShowActs.Checked
        SGrid_SMR.Columns("ActsOUT").Visible = CheckBox2_ShowActs.Checked
    End Sub

#End Region

End Class
