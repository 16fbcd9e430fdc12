' Copies one Microsoft Project assignment into a new typed MSP_ASSIGNMENTS row, and separately
' reads a leading number from text using the PpCulture number format. PublishAssn takes the
' caller's table, project id, task UID and a work scale divisor. It fills the identity, date,
' cost, flag, number, text and work columns and returns the row, which is created from the table
' but not added to it here. Most date and numeric columns are written only when the Project value
' passes IsDate or IsNumeric; otherwise they keep the row's default. StringToDec does not interact
' with PublishAssn and shares only the class's PpCulture.
Imports ConstructionProject.MSP_ASSN
Imports ConstructionProject.MSP_TASKS
Imports ConstructionProject.MSP_TIMEPHASEDDATA
Imports PPInterop
Imports Microsoft.Office.Interop
Imports ixlemex
Imports System.Data.SqlClient

Partial Public Class SqlSynch
    Implements IDisposable
    ''' <summary>
    ''' Builds and returns the row for assignment a, where scale divides every work value before it
    ''' is stored, so a Work of 480 with a scale of 60 is stored as 8.
    ''' </summary>
    Public Function PublishAssn(assignments As MSP_ASSIGNMENTSDataTable, a As MSProject.Assignment, prjId As Integer, taskUid As Integer, scale As Integer) As MSP_ASSN.MSP_ASSIGNMENTSRow
        Dim ass As MSP_ASSN.MSP_ASSIGNMENTSRow = assignments.NewMSP_ASSIGNMENTSRow
        ass.PROJ_ID = prjId
        ass.TASK_UID = taskUid
        ass.RES_UID = a.ResourceUniqueID
        ass.ASSN_GUID = a.Guid
        ass.TASK_GUID = a.TaskGuid
        ass.RES_GUID = a.ResourceGuid
        ' An actual finish is only looked for once the assignment has an actual start, so an
        ' unstarted assignment leaves both actual date columns unset.
        If IsDate(a.ActualStart) Then
            ass.ASSN_ACT_START = a.ActualStart
            If IsDate(a.ActualFinish) Then
                ass.ASSN_ACT_FINISH = a.ActualFinish
            Else
                ' With a start but no finish yet, the finish is taken from the daily actual-work
                ' timescale between Start and Finish; any error from Project is swallowed and
                ' ASSN_ACT_FINISH stays unset.
                Try
                    Dim rRange As MSProject.TimeScaleValues
                    rRange = a.TimeScaleData(a.Start, a.Finish, MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
                    ' Items are 1-based and walked from the last day backwards, so the first
                    ' numeric bucket found is the latest day with actual work; with 5 days and
                    ' work on days 1 to 3, t goes 5, 4, 3 and stops at day 3's EndDate.
                    For t As Integer = rRange.Count To 1 Step -1
                        If IsNumeric(rRange.Item(t).Value) Then
                            ass.ASSN_ACT_FINISH = rRange.Item(t).EndDate
                            Exit For
                        End If
                    Next
                Catch ex As Exception

                End Try
            End If
        End If
        ' Baseline, current and custom costs are copied unconditionally, with no IsDate or
        ' IsNumeric guard.
        ass.ASSN_BASE_COST = a.BaselineCost
        ass.ASSN_BASE1_COST = a.Baseline1Cost
        ass.ASSN_BASE2_COST = a.Baseline2Cost
        ass.ASSN_BASE3_COST = a.Baseline3Cost
        ass.ASSN_BASE4_COST = a.Baseline4Cost
        ass.ASSN_BASE5_COST = a.Baseline5Cost
        ass.ASSN_BASE6_COST = a.Baseline6Cost
        ass.ASSN_BASE7_COST = a.Baseline7Cost
        ass.ASSN_BASE8_COST = a.Baseline8Cost
        ass.ASSN_BASE9_COST = a.Baseline9Cost
        ass.ASSN_BASE10_COST = a.Baseline10Cost
        ' Baseline and custom dates are optional in Project; a value that is not a date leaves the
        ' column at its default instead of failing the assignment.
        If IsDate(a.BaselineFinish) Then
            ass.ASSN_BASE_FINISH = a.BaselineFinish
        End If
        If IsDate(a.BaselineStart) Then
            ass.ASSN_BASE_START = a.BaselineStart
        End If
        ass.ASSN_COST = a.Cost
        ass.ASSN_COST1 = a.Cost1
        ass.ASSN_COST2 = a.Cost2
        ass.ASSN_COST3 = a.Cost3
        ass.ASSN_COST4 = a.Cost4
        ass.ASSN_COST5 = a.Cost5
        ass.ASSN_COST6 = a.Cost6
        ass.ASSN_COST7 = a.Cost7
        ass.ASSN_COST8 = a.Cost8
        ass.ASSN_COST9 = a.Cost9
        ass.ASSN_COST10 = a.Cost10
        If IsDate(a.Date1) Then
            ass.ASSN_DATE1 = a.Date1
        End If
        If IsDate(a.Date2) Then
            ass.ASSN_DATE2 = a.Date2
        End If
        If IsDate(a.Date3) Then
            ass.ASSN_DATE3 = a.Date3
        End If
        If IsDate(a.Date4) Then
            ass.ASSN_DATE4 = a.Date4
        End If
        If IsDate(a.Date5) Then
            ass.ASSN_DATE5 = a.Date5
        End If
        If IsDate(a.Date6) Then
            ass.ASSN_DATE6 = a.Date6
        End If
        If IsDate(a.Date7) Then
            ass.ASSN_DATE7 = a.Date7
        End If
        If IsDate(a.Date8) Then
            ass.ASSN_DATE8 = a.Date8
        End If
        If IsDate(a.Date9) Then
            ass.ASSN_DATE9 = a.Date9
        End If
        If IsDate(a.Date10) Then
            ass.ASSN_DATE10 = a.Date10
        End If
        ' Finish and Start are copied without an IsDate check, unlike the other date columns.
        ass.ASSN_FINISH_DATE = a.Finish
        ass.ASSN_FLAG1 = a.Flag1
        ass.ASSN_FLAG2 = a.Flag2
        ass.ASSN_FLAG3 = a.Flag3
        ass.ASSN_FLAG4 = a.Flag4
        ass.ASSN_FLAG5 = a.Flag5
        ass.ASSN_FLAG6 = a.Flag6
        ass.ASSN_FLAG7 = a.Flag7
        ass.ASSN_FLAG8 = a.Flag8
        ass.ASSN_FLAG9 = a.Flag9
        ass.ASSN_FLAG10 = a.Flag10
        ass.ASSN_FLAG11 = a.Flag11
        ass.ASSN_FLAG12 = a.Flag12
        ass.ASSN_FLAG13 = a.Flag13
        ass.ASSN_FLAG14 = a.Flag14
        ass.ASSN_FLAG15 = a.Flag15
        ass.ASSN_FLAG16 = a.Flag16
        ass.ASSN_FLAG17 = a.Flag17
        ass.ASSN_FLAG18 = a.Flag18
        ass.ASSN_FLAG19 = a.Flag19
        ass.ASSN_FLAG20 = a.Flag20
        ass.ASSN_NUM1 = a.Number1
        ass.ASSN_NUM2 = a.Number2
        ass.ASSN_NUM3 = a.Number3
        ass.ASSN_NUM4 = a.Number4
        ass.ASSN_NUM5 = a.Number5
        ass.ASSN_NUM6 = a.Number6
        ass.ASSN_NUM7 = a.Number7
        ass.ASSN_NUM8 = a.Number8
        ass.ASSN_NUM9 = a.Number9
        ass.ASSN_NUM10 = a.Number10
        ass.ASSN_NUM11 = a.Number11
        ass.ASSN_NUM12 = a.Number12
        ass.ASSN_NUM13 = a.Number13
        ass.ASSN_NUM14 = a.Number14
        ass.ASSN_NUM15 = a.Number15
        ass.ASSN_NUM16 = a.Number16
        ass.ASSN_NUM17 = a.Number17
        ass.ASSN_NUM18 = a.Number18
        ass.ASSN_NUM19 = a.Number19
        ass.ASSN_NUM20 = a.Number20
        ass.ASSN_OUTLINE_NUM = a.TaskOutlineNumber
        ass.ASSN_PCT_WORK_COMP = a.PercentWorkComplete
        ass.ASSN_RES_NAME = a.ResourceName
        ass.ASSN_START_DATE = a.Start
        ass.ASSN_TASK_NAME = a.TaskName
        ass.ASSN_SUMTASK_NAME = a.TaskSummaryName
        ass.ASSN_TEXT1 = a.Text1
        ass.ASSN_TEXT2 = a.Text2
        ass.ASSN_TEXT3 = a.Text3
        ass.ASSN_TEXT4 = a.Text4
        ass.ASSN_TEXT5 = a.Text5
        ass.ASSN_TEXT6 = a.Text6
        ass.ASSN_TEXT7 = a.Text7
        ass.ASSN_TEXT8 = a.Text8
        ass.ASSN_TEXT9 = a.Text9
        ass.ASSN_TEXT10 = a.Text10
        ass.ASSN_TEXT11 = a.Text11
        ass.ASSN_TEXT12 = a.Text12
        ass.ASSN_TEXT13 = a.Text13
        ass.ASSN_TEXT14 = a.Text14
        ass.ASSN_TEXT15 = a.Text15
        ass.ASSN_TEXT16 = a.Text16
        ass.ASSN_TEXT17 = a.Text17
        ass.ASSN_TEXT18 = a.Text18
        ass.ASSN_TEXT19 = a.Text19
        ass.ASSN_TEXT20 = a.Text20
        ass.ASSN_TEXT21 = a.Text21
        ass.ASSN_TEXT22 = a.Text22
        ass.ASSN_TEXT23 = a.Text23
        ass.ASSN_TEXT24 = a.Text24
        ass.ASSN_TEXT25 = a.Text25
        ass.ASSN_TEXT26 = a.Text26
        ass.ASSN_TEXT27 = a.Text27
        ass.ASSN_TEXT28 = a.Text28
        ass.ASSN_TEXT29 = a.Text29
        ass.ASSN_TEXT30 = a.Text30
        ass.ASSN_WBS = a.WBS
        ' Notes are cut to at most 254 characters; a 300-character note keeps characters 0 to 253,
        ' while a 40-character note is kept whole.
        ass.ASSN_NOTES = a.Notes.Substring(0, IIf(a.Notes.Length > 254, 254, a.Notes.Length))
        If IsNumeric(a.Units) Then
            ass.ASSN_UNITS = a.Units
        End If
        ' All 14 work values (work, actual, remaining and the 11 baselines) go through the same
        ' IsNumeric guard and division by scale, so 960 with a scale of 60 is stored as 16.
        If IsNumeric(a.Work) Then
            ass.ASSN_WORK = a.Work / scale
        End If

        If IsNumeric(a.ActualWork) Then
            ass.ASSN_ACT_WORK = a.ActualWork / scale
        End If
        If IsNumeric(a.RemainingWork) Then
            ass.ASSN_REM_WORK = a.RemainingWork / scale
        End If
        If IsNumeric(a.BaselineWork) Then
            ass.ASSN_BASE_WORK = a.BaselineWork / scale
        End If
        If IsNumeric(a.Baseline1Work) Then
            ass.ASSN_BASE1_WORK = a.Baseline1Work / scale
        End If
        If IsNumeric(a.Baseline2Work) Then
            ass.ASSN_BASE2_WORK = a.Baseline2Work / scale
        End If
        If IsNumeric(a.Baseline3Work) Then
            ass.ASSN_BASE3_WORK = a.Baseline3Work / scale
        End If
        If IsNumeric(a.Baseline4Work) Then
            ass.ASSN_BASE4_WORK = a.Baseline4Work / scale
        End If
        If IsNumeric(a.Baseline5Work) Then
            ass.ASSN_BASE5_WORK = a.Baseline5Work / scale
        End If
        If IsNumeric(a.Baseline6Work) Then
            ass.ASSN_BASE6_WORK = a.Baseline6Work / scale
        End If
        If IsNumeric(a.Baseline7Work) Then
            ass.ASSN_BASE7_WORK = a.Baseline7Work / scale
        End If
        If IsNumeric(a.Baseline8Work) Then
            ass.ASSN_BASE8_WORK = a.Baseline8Work / scale
        End If
        If IsNumeric(a.Baseline9Work) Then
            ass.ASSN_BASE9_WORK = a.Baseline9Work / scale
        End If
        If IsNumeric(a.Baseline10Work) Then
            ass.ASSN_BASE10_WORK = a.Baseline10Work / scale
        End If

        Return ass
    End Function


    ''' <summary>
    ''' Returns the leading unsigned number of value, with an optional fraction after the PpCulture
    ''' decimal separator; text after the number is ignored, so with a comma separator "12,5 h"
    ''' gives 12.5, while "h12" or "-3" gives 0.
    ''' </summary>
    Public Function StringToDec(value As String) As Decimal
        Dim d1 As Decimal
        Dim decimalSeparator As String = PpCulture.NumberFormat.NumberDecimalSeparator
        ' The separator is prefixed with a backslash so that a "." separator matches only a
        ' literal dot and not any character.
        Dim pattern = "^[0-9]+(\" & decimalSeparator & "[0-9]+)?"
        Dim d = System.Text.RegularExpressions.Regex.Match(value, pattern, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        ' An empty match means value has no leading digits, so 0 is returned and Decimal.Parse is
        ' never called on empty text.
        If d.Value <> "" Then
            d1 = Decimal.Parse(d.Value, PpCulture)
        Else
            d1 = 0
        End If

        Return d1
    End Function


End Class
