' Builds a single MSP_RESOURCES row from a Microsoft Project interop Resource, copying its
' identity, rates, costs, work, custom fields and baseline values into the typed dataset columns.
' Work-type resources get their work values divided by 60 and their material label replaced with a
' constant, while every other resource type keeps values unchanged. Outline code text is turned
' into GUID strings through a lookup dictionary that the caller fills beforehand. Fields guarded
' by IsNumeric or IsDate are skipped when the source value fails the check, leaving the column at
' its dataset default. The row is created from the table but not added to it; the caller gets it
' back and decides where it goes.
Imports ConstructionProject.dsMSP
Imports ConstructionProject.DALREBEX_Constants
Imports Microsoft.Office.Interop.MSProject
Partial Public Class SqlSynch
    Implements IDisposable

#Region "Publish Resource"

    ''' <summary>
    ''' Returns a detached row for one resource; resources serves only as the row factory, prjId is
    ''' stamped on the row, and dict is passed ByRef but only read here.
    ''' </summary>
    Public Function PublishResource(ByVal resources As MSP_RESOURCESDataTable,
                                    ByVal r As Resource,
                                    ByVal prjId As Integer,
                                    ByRef dict As Dictionary(Of String, String)) As MSP_RESOURCESRow

        Dim row As MSP_RESOURCESRow
        ' NewMSP_RESOURCESRow gives a row with the table's schema that is not yet in
        ' resources.Rows, so nothing is written to the table until a caller adds it.
        row = resources.NewMSP_RESOURCESRow()
        ' The divisor stays 1 for non-work resources so their values pass through untouched; for a
        ' work resource a Work of 480 becomes 8.
        Dim divide As Integer = 1
        If r.Type = PjResourceTypes.pjResourceTypeWork Then
            'Work values of labor resources are converted from minutes to hours.
            divide = 60
        End If

        row.PROJ_ID = prjId
        row.RES_UID = r.UniqueID
        row.RES_ID = r.ID
        row.RES_NAME = r.Name
        row.RES_RTYPE = r.Type
        row.RES_GUID = r.Guid
        row.RES_CODE = r.Code
        ' The three rate values go through StringToDec instead of being assigned directly like the
        ' surrounding fields.
        row.RES_STANDARD_RATE = StringToDec(r.StandardRate)
        row.RES_OVERTIME_RATE = StringToDec(r.OvertimeRate)
        row.RES_COST_PER_USE = StringToDec(r.CostPerUse)
        row.RES_EMAIL_ADDRESS = r.EMailAddress
        row.RES_MATERIAL_LABEL = r.MaterialLabel
        ' This must come after the plain copy above: for work resources it always overwrites
        ' whatever label the source carried, so moving it earlier would let the source label win.
        If r.Type = PjResourceTypes.pjResourceTypeWork Then
            'It is possible for labor resources to have a Material Label. Project Server does not
            'allow for this, so it is replaced with the work units.
            row.RES_MATERIAL_LABEL = DALREBEX_Constants.WorkUnitsHours
        End If
        row.RES_GROUP = r.Group
        ' A non-numeric MaxUnits is stored as zero, unlike the work and cost fields below, which
        ' simply stay unset when their check fails.
        If IsNumeric(r.MaxUnits) Then
            row.RES_MAX_UNITS = r.MaxUnits
        Else
            row.RES_MAX_UNITS = Decimal.Zero
        End If
        row.RES_BOOKING_TYPE = r.BookingType
        row.RES_CANLEVEL = r.CanLevel
        row.RES_HYPERLINK = r.Hyperlink
        row.RES_HYPERLINK_HREF = r.HyperlinkHREF
        row.RES_NTACCOUNT = r.WindowsUserAccount
        row.RES_IS_GENERIC = r.EnterpriseGeneric
        row.RES_IS_TEAM = r.IsTeam
        row.RES_BASE_CALENDAR = r.BaseCalendar
        row.RES_COST_CENTER = r.CostCenter
        ' Each work value is written only if IsNumeric accepts it, then scaled by divide; for a
        ' work resource a Work of 2400 is stored as 40, and a material resource's 2400 stays 2400.
        If IsNumeric(r.Work) Then
            row.RES_WORK = r.Work / divide
        End If

        If IsNumeric(r.ActualWork) Then
            row.RES_ACT_WORK = r.ActualWork / divide
        End If

        If IsNumeric(r.RemainingWork) Then
            row.RES_REM_WORK = r.RemainingWork / divide
        End If

        ' Cost values are guarded the same way but never divided, whatever the resource type.
        If IsNumeric(r.ActualCost) Then
            row.RES_ACT_COST = r.ActualCost
        End If

        If IsNumeric(r.OvertimeCost) Then
            row.RES_ACT_OVERTIME_COST = r.OvertimeCost
        End If

        If IsNumeric(r.OvertimeWork) Then
            row.RES_ACT_OVERTIME_WORK = r.OvertimeWork / divide
        End If

        If IsNumeric(r.CostVariance) Then
            row.RES_COST_VARIANCE = r.CostVariance
        End If

        If IsNumeric(r.WorkVariance) Then
            row.RES_WORK_VARIANCE = r.WorkVariance / divide
        End If

        If IsNumeric(r.BudgetCost) Then
            row.RES_BUDGET_COST = r.BudgetCost
        End If

        If IsNumeric(r.BudgetWork) Then
            row.RES_BUDGET_WORK = r.BudgetWork / divide
        End If

        ' BCWP and BCWS are copied as they are, with neither a numeric check nor scaling.
        row.RES_BCWP = r.BCWP
        row.RES_BCWS = r.BCWS

        ' The key is the digit 1, then the outline field number, then the resource's code text, so
        ' OutlineCode3 "A.B" looks up "13A.B" and OutlineCode10 looks up "110" plus its text; dict
        ' must be built with the same scheme. The value variable is shared by all ten lookups, but
        ' a column is set only when its own lookup hits.
        Dim value As String = String.Empty
        If dict.TryGetValue("11" & r.OutlineCode1, value) Then
            row.RES_OUTLINECODE1_GUID = value
        End If

        If dict.TryGetValue("12" & r.OutlineCode2, value) Then
            row.RES_OUTLINECODE2_GUID = value
        End If

        If dict.TryGetValue("13" & r.OutlineCode3, value) Then
            row.RES_OUTLINECODE3_GUID = value
        End If

        If dict.TryGetValue("14" & r.OutlineCode4, value) Then
            row.RES_OUTLINECODE4_GUID = value
        End If

        If dict.TryGetValue("15" & r.OutlineCode5, value) Then
            row.RES_OUTLINECODE5_GUID = value
        End If

        If dict.TryGetValue("16" & r.OutlineCode6, value) Then
            row.RES_OUTLINECODE6_GUID = value
        End If

        If dict.TryGetValue("17" & r.OutlineCode7, value) Then
            row.RES_OUTLINECODE7_GUID = value
        End If

        If dict.TryGetValue("18" & r.OutlineCode8, value) Then
            row.RES_OUTLINECODE8_GUID = value
        End If

        If dict.TryGetValue("19" & r.OutlineCode9, value) Then
            row.RES_OUTLINECODE9_GUID = value
        End If

        ' Field 10 follows the same pattern, giving the prefix "110".
        If dict.TryGetValue("110" & r.OutlineCode10, value) Then
            row.RES_OUTLINECODE10_GUID = value
        End If

        ' The general and custom cost fields are assigned without any IsNumeric guard.
        row.RES_COST = r.Cost
        row.RES_COST1 = r.Cost1
        row.RES_COST2 = r.Cost2
        row.RES_COST3 = r.Cost3
        row.RES_COST4 = r.Cost4
        row.RES_COST5 = r.Cost5
        row.RES_COST6 = r.Cost6
        row.RES_COST7 = r.Cost7
        row.RES_COST8 = r.Cost8
        row.RES_COST9 = r.Cost9
        row.RES_COST10 = r.Cost10

        ' Each custom date is written only when IsDate accepts it; any other value leaves the
        ' column at its default.
        If IsDate(r.Date1) Then
            row.RES_DATE1 = r.Date1
        End If

        If IsDate(r.Date2) Then
            row.RES_DATE2 = r.Date2
        End If

        If IsDate(r.Date3) Then
            row.RES_DATE3 = r.Date3
        End If

        If IsDate(r.Date4) Then
            row.RES_DATE4 = r.Date4
        End If

        If IsDate(r.Date5) Then
            row.RES_DATE5 = r.Date5
        End If

        If IsDate(r.Date6) Then
            row.RES_DATE6 = r.Date6
        End If

        If IsDate(r.Date7) Then
            row.RES_DATE7 = r.Date7
        End If

        If IsDate(r.Date8) Then
            row.RES_DATE8 = r.Date8
        End If

        If IsDate(r.Date9) Then
            row.RES_DATE9 = r.Date9
        End If

        If IsDate(r.Date10) Then
            row.RES_DATE10 = r.Date10
        End If

        ' Custom durations are copied raw and are not divided, so they keep whatever units the
        ' interop returns, unlike the work fields.
        row.RES_DUR1 = r.Duration1
        row.RES_DUR2 = r.Duration2
        row.RES_DUR3 = r.Duration3
        row.RES_DUR4 = r.Duration4
        row.RES_DUR5 = r.Duration5
        row.RES_DUR6 = r.Duration6
        row.RES_DUR7 = r.Duration7
        row.RES_DUR8 = r.Duration8
        row.RES_DUR9 = r.Duration9
        row.RES_DUR10 = r.Duration10
        ' Flags, numbers and text fields are straight copies with no validation or conversion.
        row.RES_FLAG1 = r.Flag1
        row.RES_FLAG2 = r.Flag2
        row.RES_FLAG3 = r.Flag3
        row.RES_FLAG4 = r.Flag4
        row.RES_FLAG5 = r.Flag5
        row.RES_FLAG6 = r.Flag6
        row.RES_FLAG7 = r.Flag7
        row.RES_FLAG8 = r.Flag8
        row.RES_FLAG9 = r.Flag9
        row.RES_FLAG10 = r.Flag10
        row.RES_FLAG11 = r.Flag11
        row.RES_FLAG12 = r.Flag12
        row.RES_FLAG13 = r.Flag13
        row.RES_FLAG14 = r.Flag14
        row.RES_FLAG15 = r.Flag15
        row.RES_FLAG16 = r.Flag16
        row.RES_FLAG17 = r.Flag17
        row.RES_FLAG18 = r.Flag18
        row.RES_FLAG19 = r.Flag19
        row.RES_FLAG20 = r.Flag20
        row.RES_NUM1 = r.Number1
        row.RES_NUM2 = r.Number2
        row.RES_NUM3 = r.Number3
        row.RES_NUM4 = r.Number4
        row.RES_NUM5 = r.Number5
        row.RES_NUM6 = r.Number6
        row.RES_NUM7 = r.Number7
        row.RES_NUM8 = r.Number8
        row.RES_NUM9 = r.Number9
        row.RES_NUM10 = r.Number10
        row.RES_NUM11 = r.Number11
        row.RES_NUM12 = r.Number12
        row.RES_NUM13 = r.Number13
        row.RES_NUM14 = r.Number14
        row.RES_NUM15 = r.Number15
        row.RES_NUM16 = r.Number16
        row.RES_NUM17 = r.Number17
        row.RES_NUM18 = r.Number18
        row.RES_NUM19 = r.Number19
        row.RES_NUM20 = r.Number20
        row.RES_TEXT1 = r.Text1
        row.RES_TEXT2 = r.Text2
        row.RES_TEXT3 = r.Text3
        row.RES_TEXT4 = r.Text4
        row.RES_TEXT5 = r.Text5
        row.RES_TEXT6 = r.Text6
        row.RES_TEXT7 = r.Text7
        row.RES_TEXT8 = r.Text8
        row.RES_TEXT9 = r.Text9
        row.RES_TEXT10 = r.Text10
        row.RES_TEXT11 = r.Text11
        row.RES_TEXT12 = r.Text12
        row.RES_TEXT13 = r.Text13
        row.RES_TEXT14 = r.Text14
        row.RES_TEXT15 = r.Text15
        row.RES_TEXT16 = r.Text16
        row.RES_TEXT17 = r.Text17
        row.RES_TEXT18 = r.Text18
        row.RES_TEXT19 = r.Text19
        row.RES_TEXT20 = r.Text20
        row.RES_TEXT21 = r.Text21
        row.RES_TEXT22 = r.Text22
        row.RES_TEXT23 = r.Text23
        row.RES_TEXT24 = r.Text24
        row.RES_TEXT25 = r.Text25
        row.RES_TEXT26 = r.Text26
        row.RES_TEXT27 = r.Text27
        row.RES_TEXT28 = r.Text28
        row.RES_TEXT29 = r.Text29
        row.RES_TEXT30 = r.Text30

        ' Baseline work, from the unnumbered baseline through Baseline10, follows the same rule as
        ' the work fields above: write only numeric values, divided by divide.
        If IsNumeric(r.BaselineWork) Then
            row.RES_BASE_WORK = r.BaselineWork / divide
        End If

        If IsNumeric(r.Baseline1Work) Then
            row.RES_BASE1_WORK = r.Baseline1Work / divide
        End If

        If IsNumeric(r.Baseline2Work) Then
            row.RES_BASE2_WORK = r.Baseline2Work / divide
        End If

        If IsNumeric(r.Baseline3Work) Then
            row.RES_BASE3_WORK = r.Baseline3Work / divide
        End If

        If IsNumeric(r.Baseline4Work) Then
            row.RES_BASE4_WORK = r.Baseline4Work / divide
        End If

        If IsNumeric(r.Baseline5Work) Then
            row.RES_BASE5_WORK = r.Baseline5Work / divide
        End If

        If IsNumeric(r.Baseline6Work) Then
            row.RES_BASE6_WORK = r.Baseline6Work / divide
        End If

        If IsNumeric(r.Baseline7Work) Then
            row.RES_BASE7_WORK = r.Baseline7Work / divide
        End If

        If IsNumeric(r.Baseline8Work) Then
            row.RES_BASE8_WORK = r.Baseline8Work / divide
        End If

        If IsNumeric(r.Baseline9Work) Then
            row.RES_BASE9_WORK = r.Baseline9Work / divide
        End If

        If IsNumeric(r.Baseline10Work) Then
            row.RES_BASE10_WORK = r.Baseline10Work / divide
        End If

        ' Baseline costs are assigned directly, with no numeric check.
        row.RES_BASE_COST = r.BaselineCost
        row.RES_BASE1_COST = r.Baseline1Cost
        row.RES_BASE2_COST = r.Baseline2Cost
        row.RES_BASE3_COST = r.Baseline3Cost
        row.RES_BASE4_COST = r.Baseline4Cost
        row.RES_BASE5_COST = r.Baseline5Cost
        row.RES_BASE6_COST = r.Baseline6Cost
        row.RES_BASE7_COST = r.Baseline7Cost
        row.RES_BASE8_COST = r.Baseline8Cost
        row.RES_BASE9_COST = r.Baseline9Cost
        row.RES_BASE10_COST = r.Baseline10Cost

        ' Baseline budget costs are checked with IsNumeric but never scaled, matching the other
        ' cost fields.
        If IsNumeric(r.BaselineBudgetCost) Then
            row.RES_BASE_BUDGET_COST = r.BaselineBudgetCost
        End If

        If IsNumeric(r.Baseline1BudgetCost) Then
            row.RES_BASE1_BUDGET_COST = r.Baseline1BudgetCost
        End If

        If IsNumeric(r.Baseline2BudgetCost) Then
            row.RES_BASE2_BUDGET_COST = r.Baseline2BudgetCost
        End If

        If IsNumeric(r.Baseline3BudgetCost) Then
            row.RES_BASE3_BUDGET_COST = r.Baseline3BudgetCost
        End If

        If IsNumeric(r.Baseline4BudgetCost) Then
            row.RES_BASE4_BUDGET_COST = r.Baseline4BudgetCost
        End If

        If IsNumeric(r.Baseline5BudgetCost) Then
            row.RES_BASE5_BUDGET_COST = r.Baseline5BudgetCost
        End If

        If IsNumeric(r.Baseline6BudgetCost) Then
            row.RES_BASE6_BUDGET_COST = r.Baseline6BudgetCost
        End If

        If IsNumeric(r.Baseline7BudgetCost) Then
            row.RES_BASE7_BUDGET_COST = r.Baseline7BudgetCost
        End If

        If IsNumeric(r.Baseline8BudgetCost) Then
            row.RES_BASE8_BUDGET_COST = r.Baseline8BudgetCost
        End If

        If IsNumeric(r.Baseline9BudgetCost) Then
            row.RES_BASE9_BUDGET_COST = r.Baseline9BudgetCost
        End If

        If IsNumeric(r.Baseline10BudgetCost) Then
            row.RES_BASE10_BUDGET_COST = r.Baseline10BudgetCost
        End If

        ' Baseline budget work is both checked and divided, so for a work resource every work-type
        ' column ends up in the same unit.
        If IsNumeric(r.BaselineBudgetWork) Then
            row.RES_BASE_BUDGET_WORK = r.BaselineBudgetWork / divide
        End If

        If IsNumeric(r.Baseline1BudgetWork) Then
            row.RES_BASE1_BUDGET_WORK = r.Baseline1BudgetWork / divide
        End If

        If IsNumeric(r.Baseline2BudgetWork) Then
            row.RES_BASE2_BUDGET_WORK = r.Baseline2BudgetWork / divide
        End If

        If IsNumeric(r.Baseline3BudgetWork) Then
            row.RES_BASE3_BUDGET_WORK = r.Baseline3BudgetWork / divide
        End If

        If IsNumeric(r.Baseline4BudgetWork) Then
            row.RES_BASE4_BUDGET_WORK = r.Baseline4BudgetWork / divide
        End If

        If IsNumeric(r.Baseline5BudgetWork) Then
            row.RES_BASE5_BUDGET_WORK = r.Baseline5BudgetWork / divide
        End If

        If IsNumeric(r.Baseline6BudgetWork) Then
            row.RES_BASE6_BUDGET_WORK = r.Baseline6BudgetWork / divide
        End If

        If IsNumeric(r.Baseline7BudgetWork) Then
            row.RES_BASE7_BUDGET_WORK = r.Baseline7BudgetWork / divide
        End If

        If IsNumeric(r.Baseline8BudgetWork) Then
            row.RES_BASE8_BUDGET_WORK = r.Baseline8BudgetWork / divide
        End If

        If IsNumeric(r.Baseline9BudgetWork) Then
            row.RES_BASE9_BUDGET_WORK = r.Baseline9BudgetWork / divide
        End If

        If IsNumeric(r.Baseline10BudgetWork) Then
            row.RES_BASE10_BUDGET_WORK = r.Baseline10BudgetWork / divide
        End If

        ' The row goes back still detached; adding it to resources or saving it is left to the
        ' caller.
        Return row
    End Function

#End Region
End Class
