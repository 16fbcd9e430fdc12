' Builds one typed data row of the MSP_TASKS table from a single Microsoft Project task, so the
' task's values can be stored in a database table. PublishTask reads the project's hours per day
' once and uses it to turn minute-based durations into days. Work values are turned from minutes
' into hours. Outline codes are mapped to GUID strings through a lookup dictionary the caller
' supplies. The row is returned to the caller, which decides whether to add it to the table.
Imports MSProject = Microsoft.Office.Interop.MSProject

Partial Public Class SqlSynch
    Implements IDisposable

    ''' <summary>
    ''' Copies a task's values into a new MSP_TASKS row tagged with prjId and returns it. The row
    ''' comes from tasks.NewMSP_TASKSRow, which gives a row with the table's schema but does not add
    ''' it to tasks; the caller must add it. dict holds keys made of a field prefix plus an outline
    ''' code value, mapped to GUID strings; it is only read here.
    ''' </summary>
    Function PublishTask(ByVal tasks As MSP_TASKS.MSP_TASKSDataTable, ByVal t As MSProject.Task, ByVal prjId As Integer, ByRef dict As Dictionary(Of String, String)) As MSP_TASKS.MSP_TASKSRow
        ' From here on, any column that is never assigned keeps the value the new row was created
        ' with.
        Dim x = tasks.NewMSP_TASKSRow
        ' The project id comes from the caller, not from the task, so every row built in one pass
        ' can share the same PROJ_ID.
        x.PROJ_ID = prjId

        ' get hours per day
        Dim hpd As Double = CType(t.Parent, Microsoft.Office.Interop.MSProject.Project).HoursPerDay
        ' A zero hours-per-day value would make each 60 * hpd divisor zero. Using 1 instead means
        ' durations come out in hours: 960 minutes becomes 960 / 60 = 16.
        If hpd.Equals(0.0) Then hpd = 1

        ' Everything after this line runs under On Error Resume Next. A statement that raises an
        ' error is skipped and the next one runs, so a failed read leaves its column at the row's
        ' initial value. A failure while reading HoursPerDay above is not covered by this and
        ' still reaches the caller.
        On Error Resume Next


        ' date fields
        x.TASK_ACT_DUR = t.ActualDuration / (60 * hpd)

        ' Actual finish is recorded only for tasks that have an actual start. A task with no
        ' actual start leaves both columns unset.
        If IsDate(t.ActualStart) Then
            x.TASK_ACT_START = t.ActualStart
            ' A real actual finish is used when Project has one; otherwise an estimate is computed
            ' from progress.
            If IsDate(t.ActualFinish) Then
                x.TASK_ACT_FINISH = t.ActualFinish
            Else
                ' The estimated finish is Start plus PercentComplete of the calendar minutes
                ' between Start and Finish, rounded to whole minutes. Example: Start Mon 08:00,
                ' Finish Wed 08:00 gives 2880 minutes; at 25% that is round(2880 * 25 / 100) = 720
                ' minutes, so the finish is Mon 20:00. Working-time calendars are not considered.
                x.TASK_ACT_FINISH = CDate(t.Start).AddMinutes(Math.Round((CType(t.Finish - t.Start, TimeSpan).TotalMinutes * t.PercentComplete) / 100))
            End If
        End If

        'numbers
        x.TASK_BASE_COST = GetDecValue(t.BaselineCost)
        ' Baselines 1 to 10 follow the same pattern as the main baseline cost. Each value goes
        ' through GetDecValue before it is stored in the decimal column.
        x.TASK_BASE1_COST = GetDecValue(t.Baseline1Cost)
        x.TASK_BASE2_COST = GetDecValue(t.Baseline2Cost)
        x.TASK_BASE3_COST = GetDecValue(t.Baseline3Cost)
        x.TASK_BASE4_COST = GetDecValue(t.Baseline4Cost)
        x.TASK_BASE5_COST = GetDecValue(t.Baseline5Cost)
        x.TASK_BASE6_COST = GetDecValue(t.Baseline6Cost)
        x.TASK_BASE7_COST = GetDecValue(t.Baseline7Cost)
        x.TASK_BASE8_COST = GetDecValue(t.Baseline8Cost)
        x.TASK_BASE9_COST = GetDecValue(t.Baseline9Cost)
        x.TASK_BASE10_COST = GetDecValue(t.Baseline10Cost)

        ' Current cost and the ten custom cost fields are converted the same way as the baseline
        ' costs.
        x.TASK_COST = GetDecValue(t.Cost)
        x.TASK_COST1 = GetDecValue(t.Cost1)
        x.TASK_COST2 = GetDecValue(t.Cost2)
        x.TASK_COST3 = GetDecValue(t.Cost3)
        x.TASK_COST4 = GetDecValue(t.Cost4)
        x.TASK_COST5 = GetDecValue(t.Cost5)
        x.TASK_COST6 = GetDecValue(t.Cost6)
        x.TASK_COST7 = GetDecValue(t.Cost7)
        x.TASK_COST8 = GetDecValue(t.Cost8)
        x.TASK_COST9 = GetDecValue(t.Cost9)
        x.TASK_COST10 = GetDecValue(t.Cost10)

        ' Custom dates are copied only when IsDate accepts the value. Any other value, such as a
        ' text placeholder, leaves the column unset rather than failing the assignment.
        If IsDate(t.Date1) Then x.TASK_DATE1 = t.Date1
        If IsDate(t.Date2) Then x.TASK_DATE2 = t.Date2
        If IsDate(t.Date3) Then x.TASK_DATE3 = t.Date3
        If IsDate(t.Date4) Then x.TASK_DATE4 = t.Date4
        If IsDate(t.Date5) Then x.TASK_DATE5 = t.Date5
        If IsDate(t.Date6) Then x.TASK_DATE6 = t.Date6
        If IsDate(t.Date7) Then x.TASK_DATE7 = t.Date7
        If IsDate(t.Date8) Then x.TASK_DATE8 = t.Date8
        If IsDate(t.Date9) Then x.TASK_DATE9 = t.Date9
        If IsDate(t.Date10) Then x.TASK_DATE10 = t.Date10


        ' The deadline uses the same IsDate guard, so a task with no deadline leaves TASK_DEADLINE
        ' unset.
        If IsDate(t.Deadline) Then x.TASK_DEADLINE = t.Deadline

        ' Project reports durations in minutes. Dividing by 60 * hpd turns them into days; with 8
        ' hours per day, 960 minutes becomes 960 / 480 = 2 days.
        x.TASK_DUR = t.Duration / (60 * hpd)
        x.TASK_DUR1 = t.Duration1 / (60 * hpd)
        x.TASK_DUR2 = t.Duration2 / (60 * hpd)
        x.TASK_DUR3 = t.Duration3 / (60 * hpd)
        x.TASK_DUR4 = t.Duration4 / (60 * hpd)
        x.TASK_DUR5 = t.Duration5 / (60 * hpd)
        x.TASK_DUR6 = t.Duration6 / (60 * hpd)
        x.TASK_DUR7 = t.Duration7 / (60 * hpd)
        x.TASK_DUR8 = t.Duration8 / (60 * hpd)
        x.TASK_DUR9 = t.Duration9 / (60 * hpd)
        x.TASK_DUR10 = t.Duration10 / (60 * hpd)

        ' Start and finish dates are copied without an IsDate guard. If Project supplies a value
        ' that cannot be assigned, On Error Resume Next skips the line.
        x.TASK_FINISH_DATE = t.Finish
        x.TASK_FIXED_COST = t.FixedCost
        ' The twenty flag fields are copied one-to-one as they come from Project.
        x.TASK_FLAG1 = t.Flag1
        x.TASK_FLAG2 = t.Flag2
        x.TASK_FLAG3 = t.Flag3
        x.TASK_FLAG4 = t.Flag4
        x.TASK_FLAG5 = t.Flag5
        x.TASK_FLAG6 = t.Flag6
        x.TASK_FLAG7 = t.Flag7
        x.TASK_FLAG8 = t.Flag8
        x.TASK_FLAG9 = t.Flag9
        x.TASK_FLAG10 = t.Flag10
        x.TASK_FLAG11 = t.Flag11
        x.TASK_FLAG12 = t.Flag12
        x.TASK_FLAG13 = t.Flag13
        x.TASK_FLAG14 = t.Flag14
        x.TASK_FLAG15 = t.Flag15
        x.TASK_FLAG16 = t.Flag16
        x.TASK_FLAG17 = t.Flag17
        x.TASK_FLAG18 = t.Flag18
        x.TASK_FLAG19 = t.Flag19
        x.TASK_FLAG20 = t.Flag20

        ' The GUID identifies the task; TASK_PARENT_GUID links it to its outline parent.
        x.TASK_GUID = t.Guid
        ' The parent GUID is set only below outline level 0, the level of the project summary
        ' task, so the summary row keeps TASK_PARENT_GUID unset.
        If t.OutlineLevel > 0 Then
            x.TASK_PARENT_GUID = t.OutlineParent.Guid
        End If
        ' Both the task's ID and its UniqueID are stored; TASK_UID is assigned further down.
        x.TASK_ID = t.ID

        ' The milestone and summary flags are stored so readers of the table can tell these rows
        ' apart from ordinary tasks.
        x.TASK_IS_MILESTONE = t.Milestone
        x.TASK_IS_SUMMARY = t.Summary
        x.TASK_NAME = t.Name
        'Numbers
        x.TASK_NUM1 = GetDecValue(t.Number1)
        ' Custom number fields 2 to 20 follow Number1 and are all converted through GetDecValue.
        x.TASK_NUM2 = GetDecValue(t.Number2)
        x.TASK_NUM3 = GetDecValue(t.Number3)
        x.TASK_NUM4 = GetDecValue(t.Number4)
        x.TASK_NUM5 = GetDecValue(t.Number5)
        x.TASK_NUM6 = GetDecValue(t.Number6)
        x.TASK_NUM7 = GetDecValue(t.Number7)
        x.TASK_NUM8 = GetDecValue(t.Number8)
        x.TASK_NUM9 = GetDecValue(t.Number9)
        x.TASK_NUM10 = GetDecValue(t.Number10)
        x.TASK_NUM11 = GetDecValue(t.Number11)
        x.TASK_NUM12 = GetDecValue(t.Number12)
        x.TASK_NUM13 = GetDecValue(t.Number13)
        x.TASK_NUM14 = GetDecValue(t.Number14)
        x.TASK_NUM15 = GetDecValue(t.Number15)
        x.TASK_NUM16 = GetDecValue(t.Number16)
        x.TASK_NUM17 = GetDecValue(t.Number17)
        x.TASK_NUM18 = GetDecValue(t.Number18)
        x.TASK_NUM19 = GetDecValue(t.Number19)
        x.TASK_NUM20 = GetDecValue(t.Number20)
        ' Outline level and outline number together place the task in the hierarchy that the
        ' parent GUID and parent UID also describe.
        x.TASK_OUTLINE_LEVEL = t.OutlineLevel
        x.TASK_OUTLINE_NUM = t.OutlineNumber
        ' The three completion percentages are copied as they are; only the estimated actual
        ' finish above depends on PercentComplete.
        x.TASK_PCT_COMP = t.PercentComplete
        x.TASK_PCT_WORK_COMP = t.PercentWorkComplete
        x.TASK_PHY_PCT_COMP = t.PhysicalPercentComplete

        ' Remaining duration uses the same minutes-to-days conversion as the other durations.
        x.TASK_REM_DUR = t.RemainingDuration / (60 * hpd)
        x.TASK_START_DATE = t.Start

        ' The thirty custom text fields are copied without truncation, unlike the notes further
        ' down.
        x.TASK_TEXT1 = t.Text1
        x.TASK_TEXT2 = t.Text2
        x.TASK_TEXT3 = t.Text3
        x.TASK_TEXT4 = t.Text4
        x.TASK_TEXT5 = t.Text5
        x.TASK_TEXT6 = t.Text6
        x.TASK_TEXT7 = t.Text7
        x.TASK_TEXT8 = t.Text8
        x.TASK_TEXT9 = t.Text9
        x.TASK_TEXT10 = t.Text10
        x.TASK_TEXT11 = t.Text11
        x.TASK_TEXT12 = t.Text12
        x.TASK_TEXT13 = t.Text13
        x.TASK_TEXT14 = t.Text14
        x.TASK_TEXT15 = t.Text15
        x.TASK_TEXT16 = t.Text16
        x.TASK_TEXT17 = t.Text17
        x.TASK_TEXT18 = t.Text18
        x.TASK_TEXT19 = t.Text19
        x.TASK_TEXT20 = t.Text20
        x.TASK_TEXT21 = t.Text21
        x.TASK_TEXT22 = t.Text22
        x.TASK_TEXT23 = t.Text23
        x.TASK_TEXT24 = t.Text24
        x.TASK_TEXT25 = t.Text25
        x.TASK_TEXT26 = t.Text26
        x.TASK_TEXT27 = t.Text27
        x.TASK_TEXT28 = t.Text28
        x.TASK_TEXT29 = t.Text29
        x.TASK_TEXT30 = t.Text30

        ' UniqueID and WBS code are copied as Project reports them.
        x.TASK_UID = t.UniqueID
        x.TASK_WBS = t.WBS

        ' Work values are in minutes and are divided by 60 only, so they are stored in hours
        ' regardless of hours per day: 2400 minutes becomes 40 hours.
        x.TASK_REM_WORK = GetDecValue(t.RemainingWork / 60)
        x.TASK_WORK = GetDecValue(t.Work / 60)
        x.TASK_ACT_WORK = GetDecValue(t.ActualWork / 60)

        ' Baseline work and baselines 1 to 10 are likewise converted from minutes to hours before
        ' GetDecValue.
        x.TASK_BASE_WORK = GetDecValue(t.BaselineWork / 60)
        x.TASK_BASE1_WORK = GetDecValue(t.Baseline1Work / 60)
        x.TASK_BASE2_WORK = GetDecValue(t.Baseline2Work / 60)
        x.TASK_BASE3_WORK = GetDecValue(t.Baseline3Work / 60)
        x.TASK_BASE4_WORK = GetDecValue(t.Baseline4Work / 60)
        x.TASK_BASE5_WORK = GetDecValue(t.Baseline5Work / 60)
        x.TASK_BASE6_WORK = GetDecValue(t.Baseline6Work / 60)
        x.TASK_BASE7_WORK = GetDecValue(t.Baseline7Work / 60)
        x.TASK_BASE8_WORK = GetDecValue(t.Baseline8Work / 60)
        x.TASK_BASE9_WORK = GetDecValue(t.Baseline9Work / 60)
        x.TASK_BASE10_WORK = GetDecValue(t.Baseline10Work / 60)

        ' One variable receives the result of each outline-code lookup. A failed TryGetValue
        ' resets it, but the If guards mean it is only used after a successful lookup.
        Dim s = String.Empty

        ' The lookup key is a two-character field prefix plus the task's code value, so equal code
        ' values in different outline-code fields map to different GUIDs. If no key matches, the
        ' GUID column stays unset.
        If dict.TryGetValue("01" & t.OutlineCode1, s) = True Then
            x.TASK_OUTLINECODE1_GUID = s
        End If
        If dict.TryGetValue("02" & t.OutlineCode2, s) = True Then
            x.TASK_OUTLINECODE2_GUID = s
        End If
        If dict.TryGetValue("03" & t.OutlineCode3, s) = True Then
            x.TASK_OUTLINECODE3_GUID = s
        End If
        If dict.TryGetValue("04" & t.OutlineCode4, s) = True Then
            x.TASK_OUTLINECODE4_GUID = s
        End If
        If dict.TryGetValue("05" & t.OutlineCode5, s) = True Then
            x.TASK_OUTLINECODE5_GUID = s
        End If
        If dict.TryGetValue("06" & t.OutlineCode6, s) = True Then
            x.TASK_OUTLINECODE6_GUID = s
        End If
        If dict.TryGetValue("07" & t.OutlineCode7, s) = True Then
            x.TASK_OUTLINECODE7_GUID = s
        End If
        If dict.TryGetValue("08" & t.OutlineCode8, s) = True Then
            x.TASK_OUTLINECODE8_GUID = s
        End If
        If dict.TryGetValue("09" & t.OutlineCode9, s) = True Then
            x.TASK_OUTLINECODE9_GUID = s
        End If
        ' For the tenth outline code the prefix is "010", not "10", so the dictionary must hold
        ' keys built with that same prefix for lookups to match.
        If dict.TryGetValue("010" & t.OutlineCode10, s) = True Then
            x.TASK_OUTLINECODE10_GUID = s
        End If

        ' Notes are cut to at most their first 254 characters. A 300-character note keeps
        ' characters 0 to 253; an empty note gives an empty string.
        x.TASK_NOTES = t.Notes.Substring(0, IIf(t.Notes.Length > 254, 254, t.Notes.Length))

        ' The parent UniqueID is read without the outline-level check used for the parent GUID. If
        ' OutlineParent cannot be read, the line is skipped and TASK_PARENT_UID stays unset.
        x.TASK_PARENT_UID = t.OutlineParent.UniqueID
        ' A task counts as a subproject when its Subproject path is any non-empty string.
        x.TASK_IS_SUBPROJ = (t.Subproject <> "")

        ' Index is the task's position in its collection, stored alongside ID and UniqueID.
        x.TASK_INDEX = t.Index

        ' Overtime costs go through GetDecValue unchanged, while overtime work is first divided by
        ' 60 to give hours.
        x.TASK_OVERTIME_COST = GetDecValue(t.OvertimeCost)
        x.TASK_OVERTIME_WORK = GetDecValue(t.OvertimeWork / 60)
        x.TASK_ACT_OVERTIME_COST = GetDecValue(t.ActualOvertimeCost)
        x.TASK_ACT_OVERTIME_WORK = GetDecValue(t.ActualOvertimeWork / 60)

        ' For these three variances GetDecValue is applied first and the result is then divided
        ' into days, unlike work values, which are divided by 60 before conversion.
        x.TASK_DUR_VARIANCE = GetDecValue(t.DurationVariance) / (60 * hpd)
        x.TASK_START_VARIANCE = GetDecValue(t.StartVariance) / (60 * hpd)
        x.TASK_FINISH_VARIANCE = GetDecValue(t.FinishVariance) / (60 * hpd)
        ' Cost variance needs no unit change. Work variance is turned from minutes into hours like
        ' the other work values.
        x.TASK_COST_VARIANCE = GetDecValue(t.CostVariance)
        x.TASK_WORK_VARIANCE = GetDecValue(t.WorkVariance / 60)

        ' Deliverable dates are copied only when they are real dates.
        If IsDate(t.DeliverableFinish) Then
            x.TASK_DELIVERABLE_FINISH = t.DeliverableFinish
        End If
        If IsDate(t.DeliverableStart) Then
            x.TASK_DELIVERABLE_START = t.DeliverableStart
        End If

        ' Budget cost and budget work are stored only when IsNumeric accepts them, so a
        ' non-numeric value leaves the column unset instead of reaching GetDecValue.
        If IsNumeric(t.BudgetCost) Then
            x.TASK_BUDGET_COST = GetDecValue(t.BudgetCost)
        End If
        ' Budget work passes the same IsNumeric guard and is then converted from minutes to hours.
        If IsNumeric(t.BudgetWork) Then
            x.TASK_BUDGET_WORK = GetDecValue(t.BudgetWork / 60)
        End If

        ' Priority is copied as an integer with no scaling.
        x.TASK_PRIORITY = t.Priority

        ' Earned-value amounts are stored through GetDecValue with no unit conversion.
        x.TASK_ACWP = GetDecValue(t.ACWP)
        x.TASK_BCWP = GetDecValue(t.BCWP)
        x.TASK_BCWS = GetDecValue(t.BCWS)

        ' The earned-value indices and variances are stored as Project computes them, without
        ' recomputation here.
        x.TASK_SPI = GetDecValue(t.SPI)
        x.TASK_TCPI = GetDecValue(t.TCPI)
        x.TASK_VAC = GetDecValue(t.VAC)
        x.TASK_EAC = GetDecValue(t.EAC)
        x.TASK_CV = GetDecValue(t.CV)
        x.TASK_CPI = GetDecValue(t.CPI)
        x.TASK_SV = GetDecValue(t.SV)

        ' Early and late dates use the same IsDate guard as the other optional dates.
        If IsDate(t.EarlyFinish) Then x.TASK_EARLY_FINISH = t.EarlyFinish
        If IsDate(t.EarlyStart) Then x.TASK_EARLY_START = t.EarlyStart

        If IsDate(t.LateFinish) Then
            x.TASK_LATE_FINISH = t.LateFinish
        End If

        If IsDate(t.LateStart) Then
            x.TASK_LATE_START = t.LateStart
        End If

        ' Leveling delay is copied raw, without the 60 * hpd conversion applied to the duration
        ' columns.
        x.TASK_LEVELING_DELAY = t.LevelingDelay

        ' The hyperlink text, address and sub-address are stored as three separate columns.
        x.TASK_HYPERLINK = t.Hyperlink
        x.TASK_HYPERLINK_ADDRESS = t.HyperlinkAddress
        x.TASK_HYPERLINK_SUBADDRESS = t.HyperlinkSubAddress
        x.TASK_IGNORES_RES_CALENDAR = t.IgnoreResourceCalendar

        ' These boolean properties are copied directly; a failed read leaves the column unset
        ' under On Error Resume Next.
        x.TASK_IS_EFFORT_DRIVEN = t.EffortDriven
        x.TASK_IS_EXTERNAL = t.ExternalTask
        x.TASK_IS_MANUALLY_SCHEDULED = t.Manual

        ' The active flag is copied straight from the task.
        x.TASK_IS_ACTIVE = t.Active

        x.TASK_IS_MARKED = t.Marked
        x.TASK_IS_OVERALLOCATED = t.Overallocated
        x.TASK_IS_CRITICAL = t.Critical
        ' Total and free slack go through GetDecValue in Project's own units and are not divided
        ' into days.
        x.TASK_TOTAL_SLACK = GetDecValue(t.TotalSlack)
        x.TASK_FREE_SLACK = GetDecValue(t.FreeSlack)

        ' Baseline durations use the same minutes-to-days conversion as the current durations.
        x.TASK_BASE_DUR = t.BaselineDuration / (60 * hpd)
        x.TASK_BASE1_DUR = t.Baseline1Duration / (60 * hpd)
        x.TASK_BASE2_DUR = t.Baseline2Duration / (60 * hpd)
        x.TASK_BASE3_DUR = t.Baseline3Duration / (60 * hpd)
        x.TASK_BASE4_DUR = t.Baseline4Duration / (60 * hpd)
        x.TASK_BASE5_DUR = t.Baseline5Duration / (60 * hpd)
        x.TASK_BASE6_DUR = t.Baseline6Duration / (60 * hpd)
        x.TASK_BASE7_DUR = t.Baseline7Duration / (60 * hpd)
        x.TASK_BASE8_DUR = t.Baseline8Duration / (60 * hpd)
        x.TASK_BASE9_DUR = t.Baseline9Duration / (60 * hpd)
        x.TASK_BASE10_DUR = t.Baseline10Duration / (60 * hpd)

        ' Baseline finish dates 0 to 10 are each guarded by IsDate, so a baseline that was never
        ' saved leaves its column unset.
        If IsDate(t.BaselineFinish) Then
            x.TASK_BASE_FINISH = t.BaselineFinish
        End If

        If IsDate(t.Baseline1Finish) Then
            x.TASK_BASE1_FINISH = t.Baseline1Finish
        End If

        If IsDate(t.Baseline2Finish) Then
            x.TASK_BASE2_FINISH = t.Baseline2Finish
        End If

        If IsDate(t.Baseline3Finish) Then
            x.TASK_BASE3_FINISH = t.Baseline3Finish
        End If

        If IsDate(t.Baseline4Finish) Then
            x.TASK_BASE4_FINISH = t.Baseline4Finish
        End If

        If IsDate(t.Baseline5Finish) Then
            x.TASK_BASE5_FINISH = t.Baseline5Finish
        End If

        If IsDate(t.Baseline6Finish) Then
            x.TASK_BASE6_FINISH = t.Baseline6Finish
        End If

        If IsDate(t.Baseline7Finish) Then
            x.TASK_BASE7_FINISH = t.Baseline7Finish
        End If

        If IsDate(t.Baseline8Finish) Then
            x.TASK_BASE8_FINISH = t.Baseline8Finish
        End If

        If IsDate(t.Baseline9Finish) Then
            x.TASK_BASE9_FINISH = t.Baseline9Finish
        End If

        If IsDate(t.Baseline10Finish) Then
            x.TASK_BASE10_FINISH = t.Baseline10Finish
        End If

        ' Baseline start dates follow the same IsDate guard as the baseline finish dates.
        If IsDate(t.BaselineStart) Then
            x.TASK_BASE_START = t.BaselineStart
        End If

        If IsDate(t.Baseline1Start) Then
            x.TASK_BASE1_START = t.Baseline1Start
        End If

        If IsDate(t.Baseline2Start) Then
            x.TASK_BASE2_START = t.Baseline2Start
        End If

        If IsDate(t.Baseline3Start) Then
            x.TASK_BASE3_START = t.Baseline3Start
        End If

        If IsDate(t.Baseline4Start) Then
            x.TASK_BASE4_START = t.Baseline4Start
        End If

        If IsDate(t.Baseline5Start) Then
            x.TASK_BASE5_START = t.Baseline5Start
        End If

        If IsDate(t.Baseline6Start) Then
            x.TASK_BASE6_START = t.Baseline6Start
        End If

        If IsDate(t.Baseline7Start) Then
            x.TASK_BASE7_START = t.Baseline7Start
        End If

        If IsDate(t.Baseline8Start) Then
            x.TASK_BASE8_START = t.Baseline8Start
        End If

        If IsDate(t.Baseline9Start) Then
            x.TASK_BASE9_START = t.Baseline9Start
        End If

        If IsDate(t.Baseline10Start) Then
            x.TASK_BASE10_START = t.Baseline10Start
        End If

        ' Baseline deliverable finish dates are copied only when they are real dates.
        If IsDate(t.BaselineDeliverableFinish) Then
            x.TASK_BASE_DELIVERABLE_FINISH = t.BaselineDeliverableFinish
        End If
        If IsDate(t.Baseline1DeliverableFinish) Then
            x.TASK_BASE1_DELIVERABLE_FINISH = t.Baseline1DeliverableFinish
        End If
        If IsDate(t.Baseline2DeliverableFinish) Then
            x.TASK_BASE2_DELIVERABLE_FINISH = t.Baseline2DeliverableFinish
        End If
        If IsDate(t.Baseline3DeliverableFinish) Then
            x.TASK_BASE3_DELIVERABLE_FINISH = t.Baseline3DeliverableFinish
        End If
        If IsDate(t.Baseline4DeliverableFinish) Then
            x.TASK_BASE4_DELIVERABLE_FINISH = t.Baseline4DeliverableFinish
        End If
        If IsDate(t.Baseline5DeliverableFinish) Then
            x.TASK_BASE5_DELIVERABLE_FINISH = t.Baseline5DeliverableFinish
        End If
        If IsDate(t.Baseline6DeliverableFinish) Then
            x.TASK_BASE6_DELIVERABLE_FINISH = t.Baseline6DeliverableFinish
        End If
        If IsDate(t.Baseline7DeliverableFinish) Then
            x.TASK_BASE7_DELIVERABLE_FINISH = t.Baseline7DeliverableFinish
        End If
        If IsDate(t.Baseline8DeliverableFinish) Then
            x.TASK_BASE8_DELIVERABLE_FINISH = t.Baseline8DeliverableFinish
        End If
        If IsDate(t.Baseline9DeliverableFinish) Then
            x.TASK_BASE9_DELIVERABLE_FINISH = t.Baseline9DeliverableFinish
        End If
        If IsDate(t.Baseline10DeliverableFinish) Then
            x.TASK_BASE10_DELIVERABLE_FINISH = t.Baseline10DeliverableFinish
        End If
        ' Baseline deliverable start dates use the same guard.
        If IsDate(t.BaselineDeliverableStart) Then
            x.TASK_BASE_DELIVERABLE_START = t.BaselineDeliverableStart
        End If
        If IsDate(t.Baseline1DeliverableStart) Then
            x.TASK_BASE1_DELIVERABLE_START = t.Baseline1DeliverableStart
        End If
        If IsDate(t.Baseline2DeliverableStart) Then
            x.TASK_BASE2_DELIVERABLE_START = t.Baseline2DeliverableStart
        End If
        If IsDate(t.Baseline3DeliverableStart) Then
            x.TASK_BASE3_DELIVERABLE_START = t.Baseline3DeliverableStart
        End If
        If IsDate(t.Baseline4DeliverableStart) Then
            x.TASK_BASE4_DELIVERABLE_START = t.Baseline4DeliverableStart
        End If
        If IsDate(t.Baseline5DeliverableStart) Then
            x.TASK_BASE5_DELIVERABLE_START = t.Baseline5DeliverableStart
        End If
        If IsDate(t.Baseline6DeliverableStart) Then
            x.TASK_BASE6_DELIVERABLE_START = t.Baseline6DeliverableStart
        End If
        If IsDate(t.Baseline7DeliverableStart) Then
            x.TASK_BASE7_DELIVERABLE_START = t.Baseline7DeliverableStart
        End If
        If IsDate(t.Baseline8DeliverableStart) Then
            x.TASK_BASE8_DELIVERABLE_START = t.Baseline8DeliverableStart
        End If
        If IsDate(t.Baseline9DeliverableStart) Then
            x.TASK_BASE9_DELIVERABLE_START = t.Baseline9DeliverableStart
        End If
        If IsDate(t.Baseline10DeliverableStart) Then
            x.TASK_BASE10_DELIVERABLE_START = t.Baseline10DeliverableStart
        End If
        ' Baseline budget costs are stored only when IsNumeric accepts the value.
        If IsNumeric(t.BaselineBudgetCost) Then
            x.TASK_BASE_BUDGET_COST = GetDecValue(t.BaselineBudgetCost)
        End If
        If IsNumeric(t.Baseline1BudgetCost) Then
            x.TASK_BASE1_BUDGET_COST = GetDecValue(t.Baseline1BudgetCost)
        End If
        If IsNumeric(t.Baseline2BudgetCost) Then
            x.TASK_BASE2_BUDGET_COST = GetDecValue(t.Baseline2BudgetCost)
        End If
        If IsNumeric(t.Baseline3BudgetCost) Then
            x.TASK_BASE3_BUDGET_COST = GetDecValue(t.Baseline3BudgetCost)
        End If
        If IsNumeric(t.Baseline4BudgetCost) Then
            x.TASK_BASE4_BUDGET_COST = GetDecValue(t.Baseline4BudgetCost)
        End If
        If IsNumeric(t.Baseline5BudgetCost) Then
            x.TASK_BASE5_BUDGET_COST = GetDecValue(t.Baseline5BudgetCost)
        End If
        If IsNumeric(t.Baseline6BudgetCost) Then
            x.TASK_BASE6_BUDGET_COST = GetDecValue(t.Baseline6BudgetCost)
        End If
        If IsNumeric(t.Baseline7BudgetCost) Then
            x.TASK_BASE7_BUDGET_COST = GetDecValue(t.Baseline7BudgetCost)
        End If
        If IsNumeric(t.Baseline8BudgetCost) Then
            x.TASK_BASE8_BUDGET_COST = GetDecValue(t.Baseline8BudgetCost)
        End If
        If IsNumeric(t.Baseline9BudgetCost) Then
            x.TASK_BASE9_BUDGET_COST = GetDecValue(t.Baseline9BudgetCost)
        End If
        If IsNumeric(t.Baseline10BudgetCost) Then
            x.TASK_BASE10_BUDGET_COST = GetDecValue(t.Baseline10BudgetCost)
        End If
        ' Baseline budget work is checked with IsNumeric before the division by 60, so a
        ' non-numeric value is never divided.
        If IsNumeric(t.BaselineBudgetWork) Then
            x.TASK_BASE_BUDGET_WORK = GetDecValue(t.BaselineBudgetWork / 60)
        End If
        If IsNumeric(t.Baseline1BudgetWork) Then
            x.TASK_BASE1_BUDGET_WORK = GetDecValue(t.Baseline1BudgetWork / 60)
        End If
        If IsNumeric(t.Baseline2BudgetWork) Then
            x.TASK_BASE2_BUDGET_WORK = GetDecValue(t.Baseline2BudgetWork / 60)
        End If
        If IsNumeric(t.Baseline3BudgetWork) Then
            x.TASK_BASE3_BUDGET_WORK = GetDecValue(t.Baseline3BudgetWork / 60)
        End If
        If IsNumeric(t.Baseline4BudgetWork) Then
            x.TASK_BASE4_BUDGET_WORK = GetDecValue(t.Baseline4BudgetWork / 60)
        End If
        If IsNumeric(t.Baseline5BudgetWork) Then
            x.TASK_BASE5_BUDGET_WORK = GetDecValue(t.Baseline5BudgetWork / 60)
        End If
        If IsNumeric(t.Baseline6BudgetWork) Then
            x.TASK_BASE6_BUDGET_WORK = GetDecValue(t.Baseline6BudgetWork / 60)
        End If
        If IsNumeric(t.Baseline7BudgetWork) Then
            x.TASK_BASE7_BUDGET_WORK = GetDecValue(t.Baseline7BudgetWork / 60)
        End If
        If IsNumeric(t.Baseline8BudgetWork) Then
            x.TASK_BASE8_BUDGET_WORK = GetDecValue(t.Baseline8BudgetWork / 60)
        End If
        If IsNumeric(t.Baseline9BudgetWork) Then
            x.TASK_BASE9_BUDGET_WORK = GetDecValue(t.Baseline9BudgetWork / 60)
        End If
        If IsNumeric(t.Baseline10BudgetWork) Then
            x.TASK_BASE10_BUDGET_WORK = GetDecValue(t.Baseline10BudgetWork / 60)
        End If
        ' Baseline fixed costs always go through GetDecValue, with no IsNumeric guard.
        x.TASK_BASE_FIXED_COST = GetDecValue(t.BaselineFixedCost)
        x.TASK_BASE1_FIXED_COST = GetDecValue(t.Baseline1FixedCost)
        x.TASK_BASE2_FIXED_COST = GetDecValue(t.Baseline2FixedCost)
        x.TASK_BASE3_FIXED_COST = GetDecValue(t.Baseline3FixedCost)
        x.TASK_BASE4_FIXED_COST = GetDecValue(t.Baseline4FixedCost)
        x.TASK_BASE5_FIXED_COST = GetDecValue(t.Baseline5FixedCost)
        x.TASK_BASE6_FIXED_COST = GetDecValue(t.Baseline6FixedCost)
        x.TASK_BASE7_FIXED_COST = GetDecValue(t.Baseline7FixedCost)
        x.TASK_BASE8_FIXED_COST = GetDecValue(t.Baseline8FixedCost)
        x.TASK_BASE9_FIXED_COST = GetDecValue(t.Baseline9FixedCost)
        x.TASK_BASE10_FIXED_COST = GetDecValue(t.Baseline10FixedCost)
        ' Fixed-cost accrual values are copied raw into their columns.
        x.TASK_BASE_FIXED_COST_ACCRUAL = t.BaselineFixedCostAccrual
        x.TASK_BASE1_FIXED_COST_ACCRUAL = t.Baseline1FixedCostAccrual
        x.TASK_BASE2_FIXED_COST_ACCRUAL = t.Baseline2FixedCostAccrual
        x.TASK_BASE3_FIXED_COST_ACCRUAL = t.Baseline3FixedCostAccrual
        x.TASK_BASE4_FIXED_COST_ACCRUAL = t.Baseline4FixedCostAccrual
        x.TASK_BASE5_FIXED_COST_ACCRUAL = t.Baseline5FixedCostAccrual
        x.TASK_BASE6_FIXED_COST_ACCRUAL = t.Baseline6FixedCostAccrual
        x.TASK_BASE7_FIXED_COST_ACCRUAL = t.Baseline7FixedCostAccrual
        x.TASK_BASE8_FIXED_COST_ACCRUAL = t.Baseline8FixedCostAccrual
        x.TASK_BASE9_FIXED_COST_ACCRUAL = t.Baseline9FixedCostAccrual
        x.TASK_BASE10_FIXED_COST_ACCRUAL = t.Baseline10FixedCostAccrual
        ' The returned row is still detached from tasks, and any column whose read failed keeps
        ' the value NewMSP_TASKSRow gave it.
        Return x
    End Function
End Class
