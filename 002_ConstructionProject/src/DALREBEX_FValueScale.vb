' A dialog that picks a scale factor, either as an up multiplier or as a down divisor, and applies
' it to a grid row or to a Project task. The caller sets SelRow or SelTask, and NewDurationToFit
' for tasks, before showing the form. Load sets the radio buttons, the numeric boxes and the info
' text from that target. The Change button turns the choice into one factor and applies it through
' DALREBEX_Grid_SMR inside one Project undo transaction. For tasks it can then rescale the
' durations of the task's subtasks.
Imports Microsoft.Office.Interop
Imports WinFrame
Imports System.Guid

Public Class DALREBEX_FValueScale
    ''' <summary>
    ''' Grid row to scale. Load and Change test it before SelTask, so it wins when both are set.
    ''' </summary>
    Public SelRow As WinGrid.GridRow
    Public SelTask As MSProject.Task

    Private Sub DALREBEX_FValueScale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AutoSize = False
        Me.AutoScaleMode = AutoScaleMode.Dpi
        CenterToScreen()
        If SelRow IsNot Nothing Then
            RadioButton1_UP.Checked = True
            RadioButton2_Down.Checked = Not RadioButton1_UP.Checked
            NumericUpDown1_UP.Enabled = RadioButton1_UP.Checked
            NumericUpDown2_Down.Enabled = RadioButton2_Down.Checked
            Label1_Info.Text = String.Format(My.Resources.DALREBEXLoc_messages.FValueScale_text1, SelRow.Cells(0).Text, vbNewLine)
        ElseIf SelTask IsNot Nothing Then
            ' Number20 holds the factor last applied to the task. Values of zero or below fall to
            ' the default up state with no value loaded.
            If SelTask.Number20 > 0 Then
                If SelTask.Number20 >= 1 Then
                    RadioButton1_UP.Checked = True
                    RadioButton2_Down.Checked = Not RadioButton1_UP.Checked
                    NumericUpDown1_UP.Enabled = RadioButton1_UP.Checked
                    NumericUpDown2_Down.Enabled = RadioButton2_Down.Checked
                    NumericUpDown1_UP.Value = Math.Round(SelTask.Number20, 3)
                    Label1_Info.Text = String.Format(My.Resources.DALREBEXLoc_messages.FValueScale_text2, SelTask.Name, vbNewLine, Math.Round(SelTask.Number20, 3))
                ElseIf SelTask.Number20 < 1 Then
                    RadioButton1_UP.Checked = False
                    RadioButton2_Down.Checked = Not RadioButton1_UP.Checked
                    NumericUpDown1_UP.Enabled = RadioButton1_UP.Checked
                    NumericUpDown2_Down.Enabled = RadioButton2_Down.Checked
                    NumericUpDown2_Down.Value = Math.Round(1 / SelTask.Number20, 3)
                    Label1_Info.Text = String.Format(My.Resources.DALREBEXLoc_messages.FValueScale_text2, SelTask.Name, vbNewLine, Math.Round(1 / SelTask.Number20, 3))
                End If
            Else
                RadioButton1_UP.Checked = True
                RadioButton2_Down.Checked = Not RadioButton1_UP.Checked
                NumericUpDown1_UP.Enabled = RadioButton1_UP.Checked
                NumericUpDown2_Down.Enabled = RadioButton2_Down.Checked
                Label1_Info.Text = String.Format(My.Resources.DALREBEXLoc_messages.FValueScale_text3, SelTask.Name, vbNewLine)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Target duration in days, because Change multiplies it by 60 and by HoursPerDay to get
    ''' Project's minutes. Values of 1.0 or less switch the fit off.
    ''' </summary>
    Public NewDurationToFit As Double = 0

    ''' <summary>
    ''' Each radio handler sets its own button to the opposite of the other one, which keeps exactly
    ''' one checked. It also enables only the numeric box that goes with it.
    ''' </summary>
    Private Sub RadioButton2_Down_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2_Down.CheckedChanged
        RadioButton2_Down.Checked = Not RadioButton1_UP.Checked
        NumericUpDown2_Down.Enabled = RadioButton2_Down.Checked
    End Sub

    Private Sub RadioButton1_UP_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1_UP.CheckedChanged
        RadioButton1_UP.Checked = Not RadioButton2_Down.Checked
        NumericUpDown1_UP.Enabled = RadioButton1_UP.Checked
    End Sub

    Private Sub Button1_Change_Click(sender As Object, e As EventArgs) Handles Button1_Change.Click
        If SelRow IsNot Nothing Then
            Dim FValueScaleDbl As Double
            If RadioButton1_UP.Checked Then
                FValueScaleDbl = CDbl(NumericUpDown1_UP.Value)
            Else
                ' The down value is a divisor, so a value of 4 gives a factor of 0.25.
                FValueScaleDbl = CDbl(1D / NumericUpDown2_Down.Value)
            End If

            Dim GuidForUndoRecord As Guid
            GuidForUndoRecord = NewGuid()
            ' A new GUID names the undo record. CloseUndoTransaction runs after the Try, so the
            ' record is closed even when scaling throws.
            CurPj.Application.OpenUndoTransaction(My.Resources.DALREBEXLoc_messages.FValueScale_undo, GuidForUndoRecord)
            ' The row path only works when the form's Owner is a DALREBEX_Grid_SMR.
            Dim MySlType1 As DALREBEX_Grid_SMR = Owner
            Try
                MySlType1.FValueScale(FValueScaleDbl, SelRow)
            Catch ex As Exception
                ShowException(ex, My.Resources.DALREBEXLoc_messages.FValueScale_ex)
            End Try
            CurPj.Application.CloseUndoTransaction()
            OpenedFormsGridUpdate(CurPj)
            MySlType1.Button2_Undo.Enabled = True
        ElseIf SelTask IsNot Nothing Then
            ' CurPj is switched to the task's own project, so the undo record and the grid refresh
            ' go to the project that holds the task.
            CurPj = DirectCast(SelTask.Parent, MSProject.Project)
            Dim FValueScaleDbl As Double
            If RadioButton1_UP.Checked Then
                FValueScaleDbl = CDbl(NumericUpDown1_UP.Value)
            Else
                FValueScaleDbl = CDbl(1D / NumericUpDown2_Down.Value)
            End If

            Dim GuidForUndoRecord As Guid
            GuidForUndoRecord = NewGuid()
            CurPj.Application.OpenUndoTransaction(My.Resources.DALREBEXLoc_messages.FValueScale_undo, GuidForUndoRecord)
            Try
                Dim TaskDur As Double = CDbl(SelTask.Duration)
                Dim MySlType1 As New DALREBEX_Grid_SMR(SelTask)
                MySlType1.FValueScalePj(FValueScaleDbl, SelTask)
                ' An explicit target wins over scaling by the factor. With a target of 10 days, 8
                ' hours per day and a current duration of 2400 minutes, the ratio is 10*60*8/2400
                ' = 2.
                If NewDurationToFit > 1.0 Then
                    Dim tmpDouble As Double = NewDurationToFit * 60 * CurPj.HoursPerDay / SelTask.Duration
                    ' Ratios within 0.001 of 1 are skipped, so durations that already fit are left
                    ' alone.
                    If Math.Abs(tmpDouble - 1) > 0.001 Then FitDuration(tmpDouble, SelTask)
                ElseIf Not FValueScaleDbl.Equals(1.0) Then
                    ' Without a target, durations scale by the same factor. Tasks whose Text29
                    ' matches the excluded lists are left out.
                    FitDuration(FValueScaleDbl, SelTask, True)
                End If

            Catch ex As Exception
                ShowException(ex, My.Resources.DALREBEXLoc_messages.FValueScale_ex)
            End Try
            CurPj.Application.CloseUndoTransaction()
            OpenedFormsGridUpdate(CurPj)
        End If
        Close()
    End Sub

    ''' <summary>
    ''' Walks the outline tree below selTask and multiplies each active non-summary task's duration
    ''' by durCoef. It recurses into summary tasks and passes the exclusion flag down.
    ''' </summary>
    Private Sub FitDuration(durCoef As Double, selTask As MSProject.Task, Optional exceptCPtasks As Boolean = False)
        For Each task As MSProject.Task In selTask.OutlineChildren
            If task IsNot Nothing AndAlso task.Active Then
                If task.Summary Then
                    FitDuration(durCoef, task, exceptCPtasks)
                ElseIf Not exceptCPtasks OrElse
                    (Not DALREBEX_Main.CheckInStr("CON,СМР,БМР", task.Text29) AndAlso
                    Not DALREBEX_Main.CheckInStr("PAY,Платеж,Платіж", task.Text29) AndAlso
                    Not DALREBEX_Main.CheckInStr("PRC,Закупки,Закупівлі", task.Text29)) Then
                    ' The assignment change handler is switched off during the edit. It is
                    ' switched back on only if it was on before.
                    Dim AsgEvent As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
                    If AsgEvent = True Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
                    Try
                        Dim CurTaskType As MSProject.PjTaskFixedType = task.Type
                        If CurTaskType <> MSProject.PjTaskFixedType.pjFixedWork Then
                            ' Fixed work makes a duration change alter units while keeping the
                            ' work. The Finally block restores the original type even when the
                            ' change fails.
                            task.Type = MSProject.PjTaskFixedType.pjFixedWork
                            Try
                                task.Duration *= durCoef
                            Finally
                                task.Type = CurTaskType
                            End Try
                        Else
                            task.Duration *= durCoef
                        End If
                    Catch ex As Exception
                        ShowException(ex, My.Resources.DALREBEXLoc_messages.FValueScale_ex)
                    End Try
                    If AsgEvent = True Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
                End If
            End If
        Next

    End Sub

    Private Sub Button2_Cancel_Click(sender As Object, e As EventArgs) Handles Button2_Cancel.Click
        ' Closes the active form and applies no change.
        ActiveForm.Close()
    End Sub
End Class
