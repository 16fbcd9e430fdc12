' Rebuilds one contract's payment schedule in the Project plan through a modal dialog. The OK
' handler deletes the contract's existing non-estimated payment tasks and inserts a header task
' named after the contract. Beneath that header it nests an optional advance task, one payment
' task per week, month or quarter, and an optional final settlement task. Each period's amount
' comes from the contract's work assignments: each assignment adds the share of its Cost5 that
' matches the share of its daily timescaled work falling inside the period. The plan and
' assignment lists are read through the Owner chain, so Owner must be set before Load runs, and
' the owning forms are refreshed once the tasks are written.
Imports Microsoft.Office.Interop.MSProject

''' <summary>
''' Dialog that replaces one contract's payment tasks with one task per week, month or quarter, each
''' costed from the work done in that period. Its Owner must be a DALREBEX_Grid_Payments_GOP, whose Owner
''' is a DALREBEX_Grid_Payments.
''' </summary>
Public Class DALREBEX_Grid_Payments_SpreadMode
    ''' <summary>
    ''' Read through Owner on every access, so this is valid only after the dialog has been shown
    ''' with a DALREBEX_Grid_Payments_GOP owner.
    ''' </summary>
    Public ReadOnly Property pj As Project
        Get
            Return CType(Owner, DALREBEX_Grid_Payments_GOP).pj
        End Get
    End Property
    Property DG_Name As String
    Property Spr_Value As DALREBEX_Constants.PaymentSpreadMode
    ''' <summary>
    ''' Work assignments of the selected subcontractor, which drive both the description text and
    ''' the per-period amounts.
    ''' </summary>
    Public ReadOnly Property SubConAssignments As List(Of Microsoft.Office.Interop.MSProject.Assignment)
        Get
            Return CType(Me.Owner, DALREBEX_Grid_Payments_GOP).SubConAssignments
        End Get
    End Property
    ''' <summary>
    ''' Stores the spread mode and contract name that Load and the OK handler read later.
    ''' </summary>
    Sub New(SpreadValue As DALREBEX_Constants.PaymentSpreadMode, DOGName As String)
        If SpreadValue <> Nothing Then
            Spr_Value = SpreadValue
            DG_Name = DOGName
            ' This call is required by the designer.
            InitializeComponent()
            ' Add any initialization after the InitializeComponent() call.

        End If
    End Sub

    ''' <summary>
    ''' Load indexes SubConAssignments(0), so the owner's assignment list must hold at least one
    ''' item before the dialog is shown.
    ''' </summary>
    Private Sub DALREBEX_Grid_Payments_SpreadMode_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = String.Format(My.Resources.DALREBEXLoc_strings.PAY_GOP_SpreadMode_ContractNumber, DG_Name)
        FillComboBox1_Day(Spr_Value)
        ' Adds one localized name per PaymentPeriod value. The OK handler matches SelectedItem
        ' against these same localized strings, so the names must stay unique.
        For Each item In [Enum].GetValues(GetType(DALREBEX_Constants.PaymentPeriod))
            ComboBox2_Period.Items.Add(DALREBEX_Constants.GetPaymentPeriod_LocName(item))
        Next
        If Spr_Value = DALREBEX_Constants.PaymentSpreadMode.Quarterly Then
            ComboBox2_Period.Items.Remove(1)
        End If
        ' Defaults the timing to the "last" period item, which places each payment after the end
        ' of its period.
        ComboBox2_Period.SelectedItem = DALREBEX_Constants.GetPaymentPeriod_LocName(DALREBEX_Constants.PaymentPeriod.last)
        TextBox1_PayTaskPrefix.Text = My.Resources.DALREBEXLoc_strings.PAY_GOP_SpreadMode_PayForPeriod
        Label1_Description.Text = String.Format(My.Resources.DALREBEXLoc_strings.PAY_GOP_SpreadMode_Descr, _
            SubConAssignments(0).ResourceName,
            Me.DG_Name, vbNewLine)
        Me.CenterToParent()
    End Sub

    ''' <summary>
    ''' Day choices cover the longest possible period: 31 for a month, 92 for a quarter (three
    ''' consecutive months of 31+30+31 days), and 7 for a week.
    ''' </summary>
    Private Sub FillComboBox1_Day(paymentSpreadMode As DALREBEX_Constants.PaymentSpreadMode)
        Select Case Spr_Value
            Case DALREBEX_Constants.PaymentSpreadMode.Monthly
                For i = 1 To 31
                    ComboBox1_Day.Items.Add(i)
                Next
            Case DALREBEX_Constants.PaymentSpreadMode.Quarterly
                For i = 1 To 92
                    ComboBox1_Day.Items.Add(i)
                Next
            Case DALREBEX_Constants.PaymentSpreadMode.Weekly
                For i = 1 To 7
                    ComboBox1_Day.Items.Add(i)
                Next
        End Select
    End Sub

    ''' <summary>
    ''' Each step runs inside one Try. An exception part-way through leaves the tasks created so far
    ''' in the plan and shows only the generic error message.
    ''' </summary>
    Private Sub Button1_OK_Click(sender As Object, e As EventArgs) Handles Button1_OK.Click
        Try
            ' The day number is required because every payment task's start date is derived from
            ' it.
            If ComboBox1_Day.SelectedItem IsNot Nothing Then
                Dim SubConPayments As List(Of Microsoft.Office.Interop.MSProject.Assignment) = CType(Owner, DALREBEX_Grid_Payments_GOP).SubConPayments
                Dim subResource As Microsoft.Office.Interop.MSProject.Resource = Nothing
                Dim OwnerForm As DALREBEX_Grid_Payments = CType(CType(Owner, DALREBEX_Grid_Payments_GOP).Owner, DALREBEX_Grid_Payments)
                Dim inTaskID As Long = OwnerForm.inTask.ID
                Dim OpenGOPTask As Boolean = False
                ' The subcontractor resource is taken from the first work assignment and is
                ' assigned to every payment task created below.
                If SubConAssignments.Count <> 0 Then
                    subResource = SubConAssignments(0).Resource
                    Dim ParentTask As Microsoft.Office.Interop.MSProject.Task
                    ' A selected ID of 0 means no task is selected, so new tasks are placed
                    ' relative to the project summary task.
                    If OwnerForm.TaskID_Selected = 0 Then
                        ParentTask = pj.ProjectSummaryTask
                    Else
                        ParentTask = pj.Tasks(OwnerForm.TaskID_Selected)
                    End If
                    ' Remembers whether the grid's input task is the insertion point, so the
                    ' selection can be restored to it once the list is reloaded.
                    If inTaskID = ParentTask.ID Then OpenGOPTask = True
                    ' Clears the contract's previous schedule first. Tasks flagged Estimated and
                    ' the parent task itself are kept. A task that cannot be deleted is skipped
                    ' silently.
                    For Each asg1 In SubConPayments
                        If Not asg1.Task.Estimated AndAlso
                        asg1.Task.OutlineCode10 = DG_Name AndAlso Not asg1.Task.UniqueID = ParentTask.UniqueID Then
                            Try
                                asg1.Task.Delete()
                            Catch

                            End Try
                        End If
                    Next
                    Dim DogovorDate As Date = Nothing
                    Dim EndDate As Date
                    Dim DogovorSumm As Double
                    ' Supplies the contract start date, its end date and its total sum through
                    ' ByRef arguments. The end date bounds the period loop, and the total sum
                    ' drives the advance and settlement amounts.
                    DALREBEX_Grid_Payments_LoadRefresh.GetDogovorParams(Me.SubConAssignments,
                                                                   Me.DG_Name,
                                                                   DogovorDate,
                                                                   EndDate,
                                                                   DogovorSumm)
                    Dim StartLoadDate As Date


                    ' The first period boundary is the start of the next calendar month, quarter
                    ' or week after the contract date. The first period therefore runs from the
                    ' contract date itself and may be partial.
                    Select Case Me.Spr_Value
                        Case DALREBEX_Constants.PaymentSpreadMode.Monthly
                            ' DateSerial normalises month 13 to January of the following year, so
                            ' a contract dated in December still yields a valid boundary.
                            StartLoadDate = DateSerial(DogovorDate.Year, DogovorDate.Month + 1, 1)
                        Case DALREBEX_Constants.PaymentSpreadMode.Quarterly
                            ' For a contract in month 5: 3*((5-1)\3)+1 = 4 gives the first day of
                            ' its quarter, month 4. Adding three months gives the first day of
                            ' month 7.
                            StartLoadDate = DateSerial(DogovorDate.Year, 3 * ((DogovorDate.Month - 1) \ 3) + 1, 1).AddMonths(3)
                        Case DALREBEX_Constants.PaymentSpreadMode.Weekly
                            ' DayOfWeek counts from Sunday = 0. A Wednesday (3) adds 7-3+1 = 5
                            ' days and a Monday adds 7, landing on the next Monday. A Sunday adds
                            ' 8, reaching the Monday after the next day.
                            StartLoadDate = DateSerial(DogovorDate.Year, DogovorDate.Month, DogovorDate.Day).AddDays(7 - DogovorDate.DayOfWeek + 1)
                    End Select

                    Dim DGTask As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.Add(Me.DG_Name, ParentTask.ID)
                    ' Tasks.Add inserts above ParentTask and may inherit a deeper level. Clamping
                    ' the level makes DGTask a sibling of the parent (a top-level task under the
                    ' project summary task), and later tasks are indented under it.
                    If DGTask.OutlineLevel > ParentTask.OutlineLevel Then DGTask.OutlineLevel = Math.Max(ParentTask.OutlineLevel, 1)
                    DGTask.OutlineCode10 = Me.DG_Name
                    MLsupport.SetPaymentTaskType(DGTask)
                    ' value1 is the advance percent and value3 the withheld percent. Nothing means
                    ' the option is off, and the settlement step below tests for it.
                    Dim value1 As Double? = Nothing
                    Dim value3 As Double? = Nothing
                    ' Each new task is inserted at the parent's current ID, so it goes directly
                    ' above the parent and below the tasks added before it. It is indented once
                    ' when it lands at the header's level, which nests it under DGTask.
                    If cb1_AdvPay.Checked Then
                        value1 = nd1_AdvPayPercent.Value
                        Dim AdvTask As Microsoft.Office.Interop.MSProject.Task =
                            pj.Tasks.Add(String.Format(My.Resources.DALREBEXLoc_strings.PAY_GOP_Nested_AdvPay, value1.Value.ToString("N1")),
                                         ParentTask.ID)
                        If AdvTask.OutlineLevel = DGTask.OutlineLevel Then AdvTask.OutlineIndent()
                        MLsupport.SetPaymentTaskType(AdvTask)
                        AdvTask.OutlineCode10 = Me.DG_Name
                        AdvTask.Number19 = value1
                        AdvTask.Text24 = "advnp"
                        ' The advance equals the percent of the whole contract sum; for example, 4
                        ' percent of 100000 is 4000.
                        Dim value2 As Double = (DogovorSumm * value1 / 100)
                        AdvTask.Cost10 = Math.Round(value2, 5)
                        Dim asgA = AdvTask.Assignments.Add(, subResource.ID)
                        asgA.Flag20 = True
                        asgA.Cost10 = value2
                        asgA.Text24 = "advnp"
                        asgA.Number19 = value1
                        ' The same amount, tag and percent are also written to the task's first
                        ' assignment, so both assignment records carry them.
                        Dim DeleteSub = asgA.Task.Assignments.Item(1)
                        DeleteSub.Flag20 = True
                        DeleteSub.Cost10 = value2
                        DeleteSub.Text24 = "advnp"
                        DeleteSub.Number19 = value1
                    End If
                    If cb2_Withheld.Checked Then
                        value3 = nd2_WithheldPrc.Value
                    End If
                    ' d2 is the period start and d1 the period end. Each pass advances both, until
                    ' a period starts on or after the contract end date.
                    Dim d1 = StartLoadDate
                    Dim d2 = DateSerial(DogovorDate.Year, DogovorDate.Month, DogovorDate.Day)
                    Dim LatestPayTask As Microsoft.Office.Interop.MSProject.Task = Nothing
                    While d2 < EndDate
                        Dim StepIterationPaySumm = 0.0
                        For Each asgX In Me.SubConAssignments
                            ' Only the contract's assignments that overlap the period are counted.
                            ' An assignment that throws while being read adds nothing to the
                            ' period.
                            If asgX.Task.OutlineCode10 = Me.DG_Name AndAlso asgX.Start < d1 AndAlso asgX.Finish > d2 Then
                                Try
                                    If Not asgX.Work.Equals(0.0) Then
                                        Dim TempWork = 0.0
                                        ' Sums the assignment's work day by day from d2 to d1.
                                        ' Non-numeric cells, such as days with no work, are
                                        ' ignored.
                                        For Each tsv As TimeScaleValue In asgX.TimeScaleData(d2, d1, PjAssignmentTimescaledData.pjAssignmentTimescaledWork, PjTimescaleUnit.pjTimescaleDays, 1)
                                            If IsNumeric(tsv.Value) Then TempWork += tsv.Value
                                        Next
                                        ' When the whole of the work falls in the period, the full
                                        ' Cost5 is added, which avoids rounding losses. Otherwise
                                        ' cost is prorated: with a Cost5 of 1000 and a quarter of
                                        ' the work in this period, 250 is added.
                                        If Math.Abs(TempWork - asgX.Work) < 0.00001 Then
                                            StepIterationPaySumm = StepIterationPaySumm + asgX.Cost5
                                        Else
                                            StepIterationPaySumm = StepIterationPaySumm + asgX.Cost5 * TempWork / asgX.Work
                                        End If
                                    End If
                                Catch ex As Exception
                                End Try
                            End If
                        Next
                        Dim PayTask As Microsoft.Office.Interop.MSProject.Task = _
                            pj.Tasks.Add(String.Format(My.Resources.DALREBEXLoc_strings.PAY_GOP_Nested_FromTo, Me.TextBox1_PayTaskPrefix.Text, d2.ToShortDateString, d1.ToShortDateString), _
                                         ParentTask.ID)
                        If PayTask.OutlineLevel = DGTask.OutlineLevel Then PayTask.OutlineIndent()
                        MLsupport.SetPaymentTaskType(PayTask)
                        PayTask.OutlineCode10 = Me.DG_Name
                        ' SelectedItem is compared against the same localized names that Load
                        ' filled in. The day number is then added to a base date worked out from
                        ' d1.
                        Select Case ComboBox2_Period.SelectedItem
                            Case DALREBEX_Constants.GetPaymentPeriod_LocName(DALREBEX_Constants.PaymentPeriod.last)
                                ' For "last", the payment falls N days after the period end. For
                                ' example, day 5 of a monthly period ending on the 1st gives the
                                ' 6th of the next month.
                                PayTask.Start = d1.AddDays(ComboBox1_Day.SelectedItem)
                            Case DALREBEX_Constants.GetPaymentPeriod_LocName(DALREBEX_Constants.PaymentPeriod.current)
                                Select Case Spr_Value
                                    Case DALREBEX_Constants.PaymentSpreadMode.Monthly
                                        ' For "current", the base date is d1 minus the length of
                                        ' d2's month. With d2 on the 1st of a 30-day month and day
                                        ' 10, the payment starts on the 11th of that month.
                                        PayTask.Start = d1.AddDays(-(DateSerial(d2.Year, d2.Month + 1, 1).Subtract(DateSerial(d2.Year, d2.Month, 1)).Days) + ComboBox1_Day.SelectedItem)

                                    Case DALREBEX_Constants.PaymentSpreadMode.Quarterly
                                        PayTask.Start = d1.AddDays(-(DateSerial(d2.Year, d2.Month + 3, 1).Subtract(DateSerial(d2.Year, d2.Month, 1)).Days) + ComboBox1_Day.SelectedItem)

                                    Case DALREBEX_Constants.PaymentSpreadMode.Weekly
                                        ' For a weekly "current" period, d1 minus 7 is the week's
                                        ' start, so day N falls N days into the week.
                                        PayTask.Start = d1.AddDays(-7 + ComboBox1_Day.SelectedItem)

                                End Select
                            Case DALREBEX_Constants.GetPaymentPeriod_LocName(DALREBEX_Constants.PaymentPeriod.future)
                                Select Case Spr_Value
                                    Case DALREBEX_Constants.PaymentSpreadMode.Monthly
                                        PayTask.Start = d1.AddDays(-(DateSerial(d2.Year, d2.Month + 2, 1).Subtract(DateSerial(d2.Year, d2.Month, 1)).Days) + ComboBox1_Day.SelectedItem)

                                    Case DALREBEX_Constants.PaymentSpreadMode.Quarterly
                                        PayTask.Start = d1.AddDays(-(DateSerial(d2.Year, d2.Month + 6, 1).Subtract(DateSerial(d2.Year, d2.Month, 1)).Days) + ComboBox1_Day.SelectedItem)

                                    Case DALREBEX_Constants.PaymentSpreadMode.Weekly
                                        PayTask.Start = d1.AddDays(-14 + ComboBox1_Day.SelectedItem)


                                End Select
                        End Select

                        ' The payment is booked to the subcontractor's resource, and Flag20 is set
                        ' on every assignment this dialog creates.
                        Dim asgPayTask = PayTask.Assignments.Add(, subResource.ID)
                        asgPayTask.Flag20 = True
                        If value3 IsNot Nothing Then
                            ' Withholding reduces every period payment by the same percent; for
                            ' example, 250 with 10 percent withheld becomes 225.
                            StepIterationPaySumm = StepIterationPaySumm * (1 - value3 / 100)
                            PayTask.Number19 = value3
                        End If
                        ' The rounded amount is written to the new assignment, to the task's first
                        ' assignment and to the task itself, so all three hold the same value.
                        StepIterationPaySumm = Math.Round(StepIterationPaySumm, 5)
                        asgPayTask.Cost10 = StepIterationPaySumm
                        Dim asgPayTask2 = asgPayTask.Task.Assignments.Item(1)
                        asgPayTask2.Flag20 = True
                        asgPayTask2.Cost10 = StepIterationPaySumm
                        PayTask.Cost10 = StepIterationPaySumm
                        Dim provider As New System.Globalization.CultureInfo("es-ES") 'это необходимо чтобы код работал в любом регионе
                        ' Records the period bounds as "start|end" in the day-first es-ES form,
                        ' independent of the current culture.
                        PayTask.Text24 = d2.ToString(provider) & "|" & d1.ToString(provider)
                        LatestPayTask = PayTask
                        ' The old end becomes the new start. AddMonths keeps the 1st-of-month
                        ' boundaries that the monthly and quarterly starts produce.
                        d2 = d1
                        Select Case Spr_Value
                            Case DALREBEX_Constants.PaymentSpreadMode.Monthly
                                d1 = d1.AddMonths(1)
                            Case DALREBEX_Constants.PaymentSpreadMode.Quarterly
                                d1 = d1.AddMonths(3)
                            Case DALREBEX_Constants.PaymentSpreadMode.Weekly
                                d1 = d1.AddDays(7)
                        End Select
                    End While
                    ' The settlement returns the withheld percent minus any advance percent. When
                    ' the advance equals or exceeds the withholding, nothing is added.
                    If value3 IsNot Nothing Then
                        ' AndAlso binds tighter than OrElse, so this reads as (advance set and
                        ' advance < withheld) or no advance.
                        If Not value1 Is Nothing AndAlso value1 < value3 OrElse value1 Is Nothing Then
                            Dim value4 As Double = value3
                            If value1 IsNot Nothing Then value4 -= value1
                            ' Example: a contract sum of 100000 with 10 percent withheld and 4
                            ' percent advance gives value4 = 6 and value5 = 6000.
                            Dim value5 As Double = Math.Round(DogovorSumm * value4 / 100, 5)
                            ' Cumulative mode adds the settlement to the last period payment and
                            ' stores the returned percent there as a negative Number19, with the
                            ' advance percent in Number18. If the loop made no payment task, a
                            ' separate task is created instead.
                            If rb1_CumOnLastPay.Checked AndAlso LatestPayTask IsNot Nothing Then
                                LatestPayTask.Number19 = -value4
                                If value1 IsNot Nothing Then LatestPayTask.Number18 = value1
                                Dim temp6 As Double = LatestPayTask.Cost10 + value5
                                LatestPayTask.Cost10 = temp6
                                Dim asgLatestPayTask = LatestPayTask.Assignments.Item(1)
                                asgLatestPayTask.Cost10 = temp6
                                asgLatestPayTask.Number19 = -value4
                                ' The same assignment is fetched again through its resource's
                                ' collection by UniqueID, and the new cost and percent are written
                                ' there as well.
                                Dim asgLatestPayTask1 = asgLatestPayTask.Resource.Assignments.UniqueID(asgLatestPayTask.UniqueID)
                                asgLatestPayTask1.Cost10 = temp6
                                asgLatestPayTask1.Number19 = -value4
                            Else
                                ' The separate settlement task is nested under DGTask like the
                                ' other payment tasks.
                                Dim PostPayTask = pj.Tasks.Add(String.Format(My.Resources.DALREBEXLoc_strings.PAY_GOP_Nested_PostPay, value4.ToString("N1")), ParentTask.ID)
                                If PostPayTask.OutlineLevel = DGTask.OutlineLevel Then PostPayTask.OutlineIndent()
                                MLsupport.SetPaymentTaskType(PostPayTask)
                                PostPayTask.OutlineCode10 = Me.DG_Name
                                PostPayTask.Number19 = value4
                                PostPayTask.Text24 = "postp"
                                PostPayTask.Cost10 = value5
                                ' As Late As Possible scheduling pushes the settlement to the
                                ' latest date the schedule allows.
                                PostPayTask.ConstraintType = PjConstraint.pjALAP
                                Dim asgD = PostPayTask.Assignments.Add(, subResource.ID)
                                asgD.Flag20 = True
                                asgD.Cost10 = value5
                                asgD.Text24 = "postp"
                                asgD.Number19 = value4
                                Dim DeleteSub = asgD.Task.Assignments.Item(1)
                                DeleteSub.Flag20 = True
                                DeleteSub.Cost10 = value5
                                DeleteSub.Text24 = "postp"
                                DeleteSub.Number19 = value4
                            End If

                        End If
                    End If
                    ' Removes non-summary tasks named after the contract among DGTask's
                    ' siblings. A DGTask that received no nested tasks stays non-summary, so it is
                    ' removed too.
                    For Each ChildTask As Microsoft.Office.Interop.MSProject.Task In DGTask.OutlineParent.OutlineChildren
                        Try
                            If Not ChildTask.Summary AndAlso ChildTask.Name = Me.DG_Name Then ChildTask.Delete()
                        Catch

                        End Try
                    Next
                    ' The payment list is reloaded in both branches. Only the task that is
                    ' reselected differs: the input task's ID after the inserts, or the parent's.
                    If OpenGOPTask Then
                        DALREBEX_Grid_Payments_LoadRefresh.TaskListLoadPayments(OwnerForm.inTask, OwnerForm)
                        OwnerForm.TaskID_Selected = OwnerForm.inTask.ID
                    Else
                        DALREBEX_Grid_Payments_LoadRefresh.TaskListLoadPayments(OwnerForm.inTask, OwnerForm)
                        OwnerForm.TaskID_Selected = ParentTask.ID
                    End If
                    ' Points the grid at the subcontractor whose schedule was rebuilt, then
                    ' refreshes its finance totals and the owner's view before closing.
                    OwnerForm.SubconSelected = subResource.Name
                    OwnerForm.UpdateFinanceOnBottom(subResource)
                    CType(Owner, DALREBEX_Grid_Payments_GOP).GOP_load()
                    Me.Close()
                Else
                    MsgBox(My.Resources.DALREBEXLoc_messages.PAY_GOPSpreadMode_NoTasks, MsgBoxStyle.Exclamation)
                End If
            Else
                MsgBox(My.Resources.DALREBEXLoc_messages.PAY_GOPSpreadMode_SelDay, MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MsgBox(My.Resources.DALREBEXLoc_messages.PAY_GOPSpreadMode_Error, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Button1_Cancel_Click(sender As Object, e As EventArgs) Handles Button1_Cancel.Click

    End Sub

    ''' <summary>
    ''' An advance requires withholding, so checking it also checks the withheld option.
    ''' </summary>
    Private Sub cb1_AdvPay_CheckedChanged(sender As Object, e As EventArgs) Handles cb1_AdvPay.CheckedChanged
        If cb1_AdvPay.Checked Then
            cb2_Withheld.Checked = True
        End If
        nd1_AdvPayPercent.Enabled = cb1_AdvPay.Checked
    End Sub

    ''' <summary>
    ''' Unchecking withholding also clears the advance, keeping the advance from ever standing
    ''' alone.
    ''' </summary>
    Private Sub cb2_Withheld_CheckedChanged(sender As Object, e As EventArgs) Handles cb2_Withheld.CheckedChanged
        If Not cb2_Withheld.Checked Then
            cb1_AdvPay.Checked = False
        End If
        nd2_WithheldPrc.Enabled = cb2_Withheld.Checked
    End Sub

    ''' <summary>
    ''' Keeps the withheld percent at or above the advance percent. The settlement choice is enabled
    ''' only while withholding strictly exceeds the advance, the same condition under which the OK
    ''' handler creates a settlement.
    ''' </summary>
    Private Sub nd1_AdvPayPercent_ValueChanged(sender As Object, e As EventArgs) Handles nd1_AdvPayPercent.ValueChanged
        If nd2_WithheldPrc.Value < nd1_AdvPayPercent.Value Then nd2_WithheldPrc.Value = nd1_AdvPayPercent.Value
        Dim Enab As Boolean = cb2_Withheld.Checked AndAlso nd2_WithheldPrc.Value > nd1_AdvPayPercent.Value
        rb1_CumOnLastPay.Enabled = Enab
        rb2_CumOnNewPay.Enabled = Enab
    End Sub

    Private Sub nd2_WithheldPrc_ValueChanged(sender As Object, e As EventArgs) Handles nd2_WithheldPrc.ValueChanged
        ' Mirrors the advance handler: lowering the withheld percent below the advance pulls the
        ' advance down to match.
        If nd2_WithheldPrc.Value < nd1_AdvPayPercent.Value Then nd1_AdvPayPercent.Value = nd2_WithheldPrc.Value
        Dim Enab As Boolean = cb2_Withheld.Checked AndAlso nd2_WithheldPrc.Value > nd1_AdvPayPercent.Value
        rb1_CumOnLastPay.Enabled = Enab
        rb2_CumOnNewPay.Enabled = Enab
    End Sub
End Class
