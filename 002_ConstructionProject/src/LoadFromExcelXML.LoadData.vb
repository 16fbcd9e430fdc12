' Loads the rows of a worksheet grid into the tasks of the active Microsoft Project plan. The
' schema chosen by SchemaName sets how resource columns are read, whether total rows are skipped,
' the period size and which resource or group gets time-phased data. Each active task is matched
' to sheet rows by a key built from _keyFields. For each matching row it writes task fields,
' planned and actual work per period, remaining work, period comments and resource-column values.
' Calculation, the planning wizard and screen updating are switched off during the run and set
' back after the outer Try. Messages are gathered and logged once at the end.
Imports System.Xml, ConstructionProject.ExchangeSchema, Microsoft.Office.Interop.MSProject, System.Enum
Imports Microsoft.Office.Core, System.Globalization, System.Text, System.Text.RegularExpressions
Imports System.Collections.Generic, System.Threading.Thread, ixlemex.Misc, ixlemex, ConstructionProject.CellsArea
Imports System.Data.OleDb, ConstructionProject.Admin, ConstructionProject.WsActivation, ConstructionProject.ExtensionMethods

Partial Friend Class LoadFromExcelXML
    Inherits Form

    ''' <summary>
    ''' Reads form state filled before this call: _keyFields, _taskResExKeyList, _headersToLoad,
    ''' _resourceColumns, _tsdDates and the row-keyed _tsdPlanDic, _tsdFactDic and _tsdCommentsDic.
    ''' The same index kp or kc is used in both _tsdDates and each row's ArrayList, so those lists
    ''' must line up period by period.
    ''' </summary>
    Private Sub LoadData()

        ' Keeps the enum's default value when the schema has no ResourceColumns node. Otherwise it
        ' is set from the AssignmentField attribute text, or falls back to PercentWorkComplete
        ' when that attribute is missing.
        Dim resColFieldTypeEnum As ResColumnFieldTypes
        ' Stays False unless DuringPeriodEntire is present, and then holds its negation. So "true"
        ' keeps total rows and "false" skips them.
        Dim skipSumRows As Boolean
        ' Set only for the exact texts Day, Week or Month. Any other Dimension value leaves the
        ' enum's default unit, and that unit is then used for every TimeScaleData call and comment
        ' span below.
        Dim MppFiscalInterval As PjTimescaleUnit
        Dim TsdInterval As ExchangeTimeInterval
        ' Shared by every AllowWriteToAssigment call in this run. It becomes False the first time
        ' a write is refused and is passed as False to later checks.
        Dim canUpdate = True

        ' Returns before any application setting is changed, so there is nothing to restore.
        If PPInterop.application.ActiveProject Is Nothing Then Return

        ' The current calculation mode and wizard setting are saved here and written back after
        ' the Try/Catch, whether or not an exception was caught.
        Dim calcVal As Microsoft.Office.Interop.MSProject.PjCalculation = PPInterop.application.Calculation
        Dim DisplayPlanningWizard = PPInterop.application.DisplayPlanningWizard

        Try
            Dim agg As String
            ' Manual calculation, no wizard and no screen updates keep the many field and
            ' time-phased writes below from rescheduling or redrawing after each one.
            PPInterop.application.Calculation = Microsoft.Office.Interop.MSProject.PjCalculation.pjManual
            PPInterop.application.DisplayPlanningWizard = False
            PPInterop.application.ScreenUpdating = False
            ' Collects one message per line from the whole run. The messages are logged as a
            ' single ErrorEntry near the end.
            Dim errstr = ""

            'loading schema
            Dim Schema As XmlNode = xschema.DocumentElement.SelectSingleNode( _
                "Schema[@ID=" + ExchangeSchema.XPathLiteral(SchemaName.Text) + "]")

            Dim TaskNode As XmlNode
            Dim ResourceColumns As XmlNode
            Dim tsdNode As XmlNode
            ' Starts as Nothing because the per-cell SummaryRows lookup checks it, and the schema
            ' may have no Fields node.
            Dim FieldsNode As XmlNode = Nothing

            Dim showFact As Boolean = False
            Dim ResGroup As String = ""
            ' While True, a missing assignment is created before actual work is written. It is set
            ' to False when the schema names a ResGroup.
            Dim toConvVol As Boolean = True
            ' In receiver mode, cancel starts True for every row, so actual work is never written
            ' there. OnlySender additionally blocks period comments, but planned work is still
            ' written.
            Dim Confirmation = False
            Dim OnlySender = False
            If LoadType = ExcelLoadType.Receiver Then
                Confirmation = True
                OnlySender = True
            End If
            ' Set when the schema's Task entity has a ResourceReport node. In receiver mode it
            ' makes GantResUID point at the default resource.
            Dim GantTypeResource = False
            '28.09.2016 в зависимости от типа выгрузки отчеты или расстановка проекта
            'Get Resource report
            'Get resource group and resource
            If Schema IsNot Nothing Then
                ' Without a Schema node, every setting above keeps its default, and TsdInterval is
                ' not parsed.
                TaskNode = Schema.SelectSingleNode("Entity[@type='Task']")
                If TaskNode IsNot Nothing Then
                    If TaskNode.SelectSingleNode("ResourceReport") IsNot Nothing Then
                        GantTypeResource = True
                    End If
                    FieldsNode = TaskNode.SelectSingleNode("Fields")
                    ResourceColumns = TaskNode.SelectSingleNode("ResourceColumns")
                    If ResourceColumns IsNot Nothing Then
                        If ResourceColumns.Attributes("AssignmentField") IsNot Nothing Then
                            resColFieldTypeEnum = ResourceColumns.Attributes("AssignmentField").Value
                        Else
                            resColFieldTypeEnum = ResColumnFieldTypes.PercentWorkComplete
                        End If
                        Dim attr = ResourceColumns.Attributes("DuringPeriodEntire")
                        If attr IsNot Nothing Then
                            ' CBool on the attribute text, so "true" gives skipSumRows = False.
                            skipSumRows = Not CBool(attr.InnerText)
                        End If
                    End If
                    tsdNode = TaskNode.SelectSingleNode("TSData")
                    If tsdNode IsNot Nothing Then
                        Dim periodNode As XmlNode = tsdNode.SelectSingleNode("Period")
                        Dim resourceNode As XmlNode = tsdNode.SelectSingleNode("Resource")
                        ' Only fills GantResUID when it is still 0, so a value that is already set
                        ' wins over the schema's Resource UID.
                        If resourceNode IsNot Nothing And GantResUID = 0 Then
                            GantResUID = resourceNode.Attributes("UID").InnerText
                        End If
                        'end 28.09
                        Dim groupNode As XmlNode = tsdNode.SelectSingleNode("ResGroup")
                        'For Assessment sheet - get resource group from Timesheet sheet
                        If groupNode IsNot Nothing Then
                            ResGroup = groupNode.Attributes("Name").InnerText
                            toConvVol = False 'Оценка объёмов вводиться вручную\прочерками -> конвертация объёмов не требуется
                        End If

                        Dim showFactNode As XmlNode = tsdNode.SelectSingleNode("ShowFact")
                        If showFactNode IsNot Nothing Then
                            showFact = CBool(showFactNode.InnerText)
                        End If

                        If periodNode IsNot Nothing Then
                            Dim stringVal As String = periodNode.Attributes("Dimension").Value
                            ' The Select compares texts case-sensitively, while the Parse below
                            ' ignores case. For example, "week" sets TsdInterval to Week but
                            ' leaves MppFiscalInterval at its default.
                            Select Case stringVal
                                Case ExchangeTimeInterval.Day.ToString
                                    MppFiscalInterval = PjTimescaleUnit.pjTimescaleDays
                                Case ExchangeTimeInterval.Week.ToString
                                    MppFiscalInterval = PjTimescaleUnit.pjTimescaleWeeks
                                Case ExchangeTimeInterval.Month.ToString
                                    MppFiscalInterval = PjTimescaleUnit.pjTimescaleMonths
                            End Select

                            Try
                                ' A failed parse is swallowed, and TsdInterval keeps its default
                                ' value.
                                TsdInterval = [Enum].Parse(GetType(ExchangeTimeInterval), stringVal, True)
                            Catch ex As Exception
                            End Try
                        End If
                    End If
                End If
            End If


            'Очищаем список датапериодов, которые выходят за закрытую неделю
            For Each tsdDate As DateTime In _tsdDates
                ' addInterval gives the end of the period that starts at tsdDate. Periods that
                ' BulkOfPeriods rejects are stored as start → end. The plan, fact and comment
                ' loops then skip those periods and log both dates.
                Dim tsdPeriod = addInterval(tsdDate, TsdInterval)
                If BulkOfPeriods.IsValidInterval(tsdDate, tsdPeriod) = False Then _
                _invalidIntervals.Add(tsdDate, tsdPeriod)
            Next

            Dim DefaultResource As Microsoft.Office.Interop.MSProject.Resource = Nothing
            ' Only in receiver mode with a non-empty resource name. The resource is looked up by
            ' name. If it is not found, Item throws, and the Catch leaves DefaultResource as
            ' Nothing, so the resource is created and given SM.MyGroup.
            If LoadType = ExcelLoadType.Receiver And SM.MyResource <> "" Then
                Try
                    DefaultResource = PPInterop.application.ActiveProject.Resources.Item(SM.MyResource)
                Catch ex As Exception
                End Try

                If DefaultResource Is Nothing Then
                    DefaultResource = PPInterop.application.ActiveProject.Resources.Add(SM.MyResource)
                    DefaultResource.Group = SM.MyGroup
                End If

                ' When the schema asks for a resource report, the default resource's UniqueID
                ' replaces GantResUID. The time-phased block then targets this resource.
                If GantTypeResource Then GantResUID = DefaultResource.UniqueID
            End If

            ' Filled with every processed task's key. After the loop, each sheet key missing from
            ' this list is reported as not found.
            Dim TasksUids = New List(Of String) ' save uids for final checking what all tasks is exals vs mpp
            ' Tasks are only collected here and deleted after the loop, so the Tasks collection is
            ' not changed while it is being enumerated.
            Dim deleteList = New List(Of Task)
            For Each t As Task In PPInterop.application.ActiveProject.Tasks

                ' Items of the Tasks collection can be Nothing for blank rows. Inactive tasks are
                ' skipped, and so are tasks without Flag2 in receiver mode.
                If t Is Nothing OrElse Not t.Active OrElse (LoadType = ExcelLoadType.Receiver _
                        And t.Flag2 = False) Then Continue For

                ' Adds the default resource unless some assignment already has the same resource
                ' name or the same group. Because Or does not short-circuit, both sides are
                ' evaluated for every assignment.
                If DefaultResource IsNot Nothing Then
                    Dim isAllreadyExists As Boolean = False
                    For Each asn As Assignment In t.Assignments
                        If asn.ResourceName = DefaultResource.Name Or asn.Resource.Group = DefaultResource.Group Then
                            'если назначение уже есть - ничего не делаем
                            isAllreadyExists = True
                            Exit For
                        End If
                    Next
                    If isAllreadyExists = False Then t.Assignments.Add(t.ID, DefaultResource.ID)
                End If
                'актуальное на текущий момент(до импорта) назначение ресурса
                Dim existedAssnsWork = New Dictionary(Of Integer, Double)
                ' Snapshot of Work per ResourceID, taken after the default assignment may have
                ' been added. It is used later to put Work back after actual work is written.
                For Each asn As Assignment In t.Assignments
                    existedAssnsWork.Add(asn.ResourceID, asn.Work)
                Next

                ' Key format: each key field's value followed by vbCr. For example, fields with
                ' values 12 and A give "12" & vbCr & "A" & vbCr, and this must match TaskUid in
                ' _taskResExKeyList exactly.
                agg = ""
                For Each sv In _keyFields
                    agg += t.GetField(sv) + vbCr
                Next
                TasksUids.Add(agg)
                ' The LINQ query is deferred, so Count and the For Each below each run the filter
                ' over _taskResExKeyList.
                Dim TaskResList = (From list In _taskResExKeyList Where list.TaskUid = agg)

                If TaskResList.Count > 0 Then

                    For Each Expair As TaskResourceExcelKeys In TaskResList

                        ' With skipSumRows, rows with an empty ResourceUid, a non-numeric one or a
                        ' zero one are skipped as total rows. A parsed UID is stored in
                        ' GantResUID, so the time-phased block below uses this row's resource. A
                        ' failed TryParse leaves GantResUID at 0.
                        If skipSumRows And Not String.IsNullOrEmpty(Expair.ResourceUid) Then
                            If Not Integer.TryParse(Expair.ResourceUid, GantResUID) Then Continue For ' in total row resourceUID is empty. old way is different sorf of total rows
                            If GantResUID Then ' it means that uid is not 0
                            Else
                                Continue For 'this is total count row
                            End If
                        ElseIf skipSumRows And String.IsNullOrEmpty(Expair.ResourceUid) Then
                            Continue For 'this is total count row
                        End If

                        ' The grid row index is the key into the plan, fact and comment
                        ' dictionaries, and it also locates the remaining-work and resource cells.
                        Dim rowIndex As Integer = Expair.ExcelRowIndex
                        ' Records header name → value for every known-type cell, including the
                        ' ones receiver mode does not write. The collection is stored on the task
                        ' as ExportedValues.
                        Dim CellsComparison = New Specialized.NameValueCollection

                        'loading non res data
                        For Each headerArea As CellsArea.CellsSimpleArea In _headersToLoad.Areas
                            ' Each area covers columns LeftC to RightC inclusive, and its header
                            ' names come from row TopR.
                            For columnIndex As Integer = headerArea.LeftC To headerArea.RightC
                                Dim cell As DataGridViewCell = Worksheet.Rows(rowIndex).Cells(columnIndex)
                                Dim cellData As CellExtData = cell.Tag
                                ' The cell's Tag carries the parsed value. Cells without one, or
                                ' of an unknown type, are neither compared nor imported.
                                If cellData Is Nothing OrElse Not cellData.IsKnownType Then Continue For

                                Dim Name As String = Worksheet.Rows(headerArea.TopR).Cells(columnIndex).Value
                                'если мастер распределения использовался, то не надо заполнять только ПЗ - синхронизация с ПВД
                                If LoadType = ExcelLoadType.Receiver And Name = PPInterop.application.FieldConstantToFieldName(Microsoft.Office.Interop.MSProject.PjField.pjTaskDuration) AndAlso cellData.Value = String.Empty Then
                                    ' In receiver mode, an empty Duration cell becomes 0 before it
                                    ' is recorded and imported.
                                    cellData.Value = 0
                                End If

                                CellsComparison.Add(Name, cellData.Value)
                                'Заполняем только те ячейки которые не попадают на лист ввода
                                If LoadType = ExcelLoadType.Receiver AndAlso Not _receiverHeaders.Contains(columnIndex) AndAlso _
                                        Not _newTaskKeys.Contains(agg) Then Continue For


                                Dim summRowsVal As String = ""
                                Dim summRowAttr As XmlAttribute = Nothing
                                ' The field's SummaryRows attribute, if any, decides through
                                ' getTaskForLoad which task receives the value.
                                If FieldsNode IsNot Nothing Then summRowAttr = FieldsNode.SelectSingleNode( _
                                    String.Format("Field[@name='{0}']/@SummaryRows", Name))
                                If summRowAttr IsNot Nothing Then summRowsVal = summRowAttr.Value

                                Dim taskForLoad As Task = Nothing
                                Try
                                    ' On TaskTotalsException, the message is formatted with the
                                    ' task name and added to errstr. taskForLoad stays Nothing and
                                    ' is still handed to ImportTaskField.
                                    taskForLoad = getTaskForLoad(t, summRowsVal)
                                Catch ex As TaskTotalsException
                                    errstr += Printf(ex.Message, ex.TaskName) + vbNewLine
                                End Try

                                ImportTaskField(taskForLoad, Name, cellData.Value)
                            Next
                        Next
                        ' ExportedValues is not stored when the license type is EDU.
                        If GetLicenseType() <> EnumLicenseType.EDU.ToString() Then
                            XMLCustomFieldsManage.SetTaskField(t.UniqueID, "ExportedValues", CellsComparison)
                        End If
                        ' Time-phased plan, fact, remaining work and comments are handled only
                        ' when the schema's ShowFact is true, and never for summary tasks.
                        If showFact And Not t.Summary Then
                            Dim assn As Assignment = Nothing
                            ' Finish before any time-phased writes. The fixed-work block compares
                            ' it with the new finish and may move assignments back to it.
                            Dim predDivFinish As Date = t.Finish
                            Dim DivFinish As Date
                            Dim currentRes As Microsoft.Office.Interop.MSProject.Resource = Nothing
                            Dim cancel As Boolean = Confirmation
                            ' With a resource UID, receiver mode uses the default resource and the
                            ' first assignment whose group is SM.MyGroup. Otherwise it uses the
                            ' task's resource with that UID and that resource's assignment. Any
                            ' exception here is swallowed, which can leave currentRes or assn as
                            ' Nothing.
                            If GantResUID > 0 Then
                                Try
                                    If LoadType = ExcelLoadType.Receiver Then
                                        currentRes = DefaultResource
                                        For Each asn1 As Assignment In t.Assignments
                                            If asn1.Resource.Group = SM.MyGroup Then
                                                assn = asn1
                                                Exit For
                                            End If
                                        Next
                                    Else
                                        currentRes = t.Resources.UniqueID(GantResUID)
                                        For Each asn1 As Assignment In t.Assignments
                                            If asn1.ResourceUniqueID = currentRes.UniqueID Then
                                                assn = asn1
                                                Exit For
                                            End If
                                        Next
                                    End If
                                Catch ex As Exception

                                End Try
                            ElseIf ResGroup <> String.Empty Then
                                ' With a ResGroup, the single assignment from that group is taken.
                                ' A second match logs an error and sets cancel, which stops actual
                                ' work and comments for this row.
                                For Each asn1 As Assignment In t.Assignments
                                    If asn1.Resource.Group = ResGroup Then
                                        If currentRes Is Nothing Then
                                            currentRes = asn1.Resource
                                            assn = asn1
                                        Else
                                            Dim err As New ErrorEntry(My.Resources.messages.LoadFromExcelXML_import, String.Format(My.Resources.messages.LoadFromExcelXML_load, t.Name, ResGroup))
                                            _logger.Log(err, _modName)
                                            cancel = True
                                            Exit For
                                        End If
                                    End If
                                Next
                            End If

                            Dim delPeriods As New List(Of Integer)
                            Dim tsdPlanValuesInMinutes As ArrayList = Nothing
                            ' Planned work is written only when a resource was found and it has no
                            ' assignment yet, so an existing assignment's plan is never
                            ' overwritten here.
                            If _tsdPlanDic.TryGetValue(rowIndex, tsdPlanValuesInMinutes) And currentRes IsNot Nothing And assn Is Nothing Then
                                Dim kp As Integer = 0
                                ' Walks the row's values by period index. A Nothing entry means
                                ' the cell is empty for that period and is skipped.
                                While kp <> tsdPlanValuesInMinutes.Count
                                    If tsdPlanValuesInMinutes(kp) IsNot Nothing Then
                                        'если назначение есть то проверяется попадание дат назначений в закрытую неделю
                                        If _invalidIntervals.ContainsKey(_tsdDates(kp)) Then
                                            Dim e As New ErrorEntry(My.Resources.messages.LoadFromExcelXML_import, String.Format(My.Resources.Exceptions.Excel_DataImportInCosedPeriod, CDate(_tsdDates(kp)).ToShortDateString, _invalidIntervals.Item(_tsdDates(kp)).ToShortDateString))
                                            SimpleLogger.SingleInst.Log(e, _modName)
                                            kp += 1
                                            Continue While
                                        End If
                                        'создание назначения 
                                        If assn Is Nothing Then assn = t.Assignments.Add(t.ID, currentRes.ID)
                                        ' A refused write ends the plan loop for this row and
                                        ' turns canUpdate off for the rest of the run.
                                        If Not LicenseRestrictions.AllowWriteToAssigment(assn, canUpdate) Then
                                            canUpdate = False
                                            Exit While
                                        End If

                                        Dim PlanValueInMinutes As Double = tsdPlanValuesInMinutes(kp)
                                        ' The sheet holds hours (a material's volume) and is
                                        ' multiplied by 60 before writing, so 2.5 becomes 150.
                                        PlanValueInMinutes *= 60

                                        ' Start and end are both the period date, so TimeScaleData
                                        ' returns one item, indexed from 1, for the period of size
                                        ' MppFiscalInterval that holds that date.
                                        assn.TimeScaleData(_tsdDates(kp), _tsdDates(kp), PjAssignmentTimescaledData.pjAssignmentTimescaledWork, MppFiscalInterval)(1).Value = PlanValueInMinutes
                                        delPeriods.Add(kp)
                                    End If
                                    kp += 1
                                End While
                            End If

                            Dim delFactPeriods As New List(Of Integer)
                            Dim factValuesInMinutes As ArrayList = Nothing
                            Dim tid As Integer = t.ID
                            ' Actual work needs a value list for the row, a chosen resource and
                            ' cancel False. It is therefore skipped in receiver mode and when the
                            ' group had two assignments.
                            If _tsdFactDic.TryGetValue(rowIndex, factValuesInMinutes) And currentRes IsNot Nothing And Not cancel Then
                                Dim kp As Integer = 0
                                While kp <> factValuesInMinutes.Count

                                    If factValuesInMinutes(kp) IsNot Nothing Then
                                        'если назначение есть то проверяется попадание дат назначений в закрытую недель
                                        If _invalidIntervals.ContainsKey(_tsdDates(kp)) Then
                                            Dim e As New ErrorEntry(My.Resources.messages.LoadFromExcelXML_import, String.Format(My.Resources.Exceptions.Excel_DataImportInCosedPeriod, CDate(_tsdDates(kp)).ToShortDateString, _invalidIntervals.Item(_tsdDates(kp)).ToShortDateString))
                                            SimpleLogger.SingleInst.Log(e, _modName)
                                            kp += 1
                                            Continue While
                                        End If
                                        'создание назначения 
                                        If assn Is Nothing And toConvVol Then assn = t.Assignments.Add(t.ID, currentRes.ID)
                                        If Not LicenseRestrictions.AllowWriteToAssigment(assn, canUpdate) Then
                                            canUpdate = False
                                            Exit While
                                        End If

                                        Dim FactValueInMinutes As Double = factValuesInMinutes(kp)
                                        ' Same hours-to-minutes factor as the plan values: 8
                                        ' becomes 480.
                                        FactValueInMinutes *= 60

                                        ' Reads the one ActualWork item for this period.
                                        Dim tsValue = assn.TimeScaleData(_tsdDates(kp), _tsdDates(kp), PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, MppFiscalInterval)(1)
                                        ' EndDate is the start of the next period, so one day less
                                        ' is the last day of this period. For example, a
                                        ' Monday-started week gives the following Sunday. The
                                        ' value from the last written period is compared later
                                        ' with the old finish.
                                        DivFinish = CDate(tsValue.EndDate).AddDays(-1)
                                        ' An empty or different period value is overwritten. Equal
                                        ' values are left alone, so the Work restore below runs
                                        ' only after a real change.
                                        If Not IsNumeric(tsValue.Value) OrElse tsValue.Value <> FactValueInMinutes Then
                                            ' Writing actual work can change the assignment's
                                            ' Work. If the saved pre-import Work differs and is
                                            ' still above actual work, this assignment and every
                                            ' other one in the snapshot are set back to their values.
                                            ' Non-material work is scaled by WorkScaler and
                                            ' rounded to 4 decimals.
                                            tsValue.Value = FactValueInMinutes
                                            ' The snapshot holds only assignments that existed
                                            ' before this task was processed; one made during
                                            ' the import has no work to be set back to.
                                            If existedAssnsWork.ContainsKey(assn.ResourceID) Then
                                                Dim dDivAssn As Double = existedAssnsWork.Item(assn.ResourceID)

                                                If dDivAssn <> assn.Work AndAlso dDivAssn > assn.ActualWork Then
                                                    If assn.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                                                        assn.Work = Math.Round((dDivAssn), 4)
                                                    Else
                                                        assn.Work = Math.Round((dDivAssn * DALREBEX_Main.WorkScaler), 4)
                                                    End If
                                                    For Each exassn1 As Assignment In t.Assignments
                                                        If existedAssnsWork.ContainsKey(exassn1.ResourceID) AndAlso Not exassn1.Work.Equals(existedAssnsWork.Item(exassn1.ResourceID)) Then
                                                            If exassn1.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                                                                exassn1.Work = Math.Round(existedAssnsWork.Item(exassn1.ResourceID), 4)
                                                            Else
                                                                exassn1.Work = Math.Round(existedAssnsWork.Item(exassn1.ResourceID) * DALREBEX_Main.WorkScaler, 4)
                                                            End If
                                                        End If
                                                    Next
                                                End If

                                            End If
                                        End If

                                        ' Records every non-empty, open period, whether or not its
                                        ' value changed. Comments for these periods carry the
                                        ' resource link and the sheet value.
                                        delFactPeriods.Add(kp)

                                    End If
                                    kp += 1
                                End While
                            End If
                            ' Remaining work needs a configured column and an assignment chosen or
                            ' created for this row.
                            If _RemainWorkColumnIdx > 0 And assn IsNot Nothing Then
                                Dim cell As DataGridViewCell = Worksheet.Rows(rowIndex).Cells(_RemainWorkColumnIdx)
                                Dim cellData As CellExtData = cell.Tag
                                If cellData IsNot Nothing Then
                                    'поскольку мы не можем подсчитывать остаток для отчетных головных элементом
                                    'потому что мы не можем редактировать их (кнопка блокирована)
                                    If String.IsNullOrEmpty(cellData.excelCell.Formula) AndAlso Not String.IsNullOrEmpty(cellData.Value) AndAlso cellData.IsKnownType Then
                                        Dim sval = CType(cellData.Value, String)

                                        If IsNumeric(sval) Then
                                            ' Hours to minutes: "3" becomes 180.
                                            Dim wval = CDbl(sval)
                                            wval *= 60
                                            assn.RemainingWork = wval
                                        End If
                                    End If
                                End If
                            End If
                            Dim tsdCommentsValues As ArrayList = Nothing
                            ' Comments are read only outside receiver mode and only when the row
                            ' was not cancelled.
                            If _tsdCommentsDic.TryGetValue(rowIndex, tsdCommentsValues) And Not OnlySender And Not cancel Then
                                Dim Block As New TsdCommentBunch
                                ' The block spans from the earliest period date to one interval
                                ' past the latest one. With weekly dates, it ends one week after
                                ' the last start.
                                Dim taskStart As Date = Date.MaxValue
                                Dim taskEnd As Date = Date.MinValue
                                For Each tsdDate As Date In _tsdDates
                                    If tsdDate < taskStart Then taskStart = tsdDate
                                    If tsdDate > taskEnd Then taskEnd = tsdDate
                                Next

                                taskEnd = addToDate(taskEnd, 1, MppFiscalInterval)
                                Block.Start = taskStart
                                Block.Finish = taskEnd

                                Dim kc As Integer = 0
                                While kc <> tsdCommentsValues.Count
                                    If tsdCommentsValues(kc) IsNot Nothing Then
                                        'если коммент есть то проверяется попадание даты коммента в закрытую недель
                                        If _invalidIntervals.ContainsKey(_tsdDates(kc)) Then
                                            Dim e As New ErrorEntry(My.Resources.messages.LoadFromExcelXML_import, String.Format(My.Resources.Exceptions.Excel_CommentsImportInCosedPeriod, CDate(_tsdDates(kc)).ToShortDateString, _invalidIntervals.Item(_tsdDates(kc)).ToShortDateString))
                                            SimpleLogger.SingleInst.Log(e, _modName)
                                            kc += 1
                                            Continue While
                                        End If

                                        Dim commStart As Date = _tsdDates(kc)
                                        ' Each comment covers exactly one period, from its start
                                        ' date to one MppFiscalInterval later.
                                        Dim commEnd As Date = addToDate(commStart, 1, MppFiscalInterval)

                                        Dim comment As New TsdComment
                                        comment.Start = commStart
                                        comment.Finish = commEnd
                                        comment.Text = CStr(tsdCommentsValues(kc))

                                        ' For periods whose actual work was processed, the comment
                                        ' names the resource, or the group if there is no
                                        ' resource. It also takes the raw sheet value before the
                                        ' ×60.
                                        If delFactPeriods.Contains(kc) Then
                                            If currentRes IsNot Nothing Then
                                                comment.AssnLink = currentRes.Name
                                            ElseIf ResGroup <> "" Then
                                                comment.AssnLink = ResGroup
                                            End If

                                            Dim value As Object = factValuesInMinutes(kc)
                                            If value IsNot Nothing Then comment.Work = value
                                        End If

                                        Block.AddComment(comment)
                                    End If
                                    kc += 1
                                End While

                                ' The block's text is appended to the task notes only when at
                                ' least one comment was added.
                                If Block.Count > 0 Then t.Notes &= Block.ToString
                            End If
                            ' For fixed-work tasks whose finish moved later during the import: if
                            ' the last fact period reached the old finish date, every assignment
                            ' is stretched to the new finish. DivFinish keeps its default minimum
                            ' date when no fact was read.
                            If t.Type = PjTaskFixedType.pjFixedWork Then
                                Dim cDivFinish As DateTime = t.Finish
                                If cDivFinish > predDivFinish Then
                                    For Each ass As Assignment In t.Assignments
                                        If DivFinish >= predDivFinish.Date Then
                                            ass.Finish = cDivFinish
                                        ElseIf Not ass.Work.Equals(ass.ActualWork) Then
                                            Dim work As Double = ass.Work
                                            ass.Finish = predDivFinish
                                            Dim cl As Short = 1
                                            While Math.Abs(work - ass.Work) > 0.0000001 AndAlso cl < 10
                                                If ass.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
                                                    ass.Work = Math.Round(work, 6)
                                                Else
                                                    ass.Work = Math.Round(work * DALREBEX_Main.WorkScaler, 6)
                                                End If
                                                cl += 1
                                                ass.Finish = predDivFinish
                                            End While
                                        End If
                                    Next
                                End If
                            End If

                            ' Copies PercentWorkComplete from assignments in the group
                            ' SM.workVolGroupName into the task field
                            ' SM.PercentWorkCompleteFieldId. If several match, the last one wins.
                            For Each volAssn As Assignment In t.Assignments
                                If volAssn.Resource.Group = SM.workVolGroupName Then
                                    t.SetField(SM.PercentWorkCompleteFieldId, volAssn.PercentWorkComplete)
                                End If
                            Next
                        End If
                        ' Each resource column maps to a resource UniqueID through
                        ' _resColumnUidDic, keyed by grid column index. Only non-empty, known-type
                        ' cells are written.
                        For Each resAreas As CellsArea.CellsSimpleArea In _resourceColumns.Areas
                            For columnIndex As Integer = resAreas.LeftC To resAreas.RightC
                                Dim cell As DataGridViewCell = Worksheet.Rows(rowIndex).Cells(columnIndex)
                                Dim cellData As CellExtData = cell.Tag
                                If cellData IsNot Nothing AndAlso Not String.IsNullOrEmpty(cellData.Value) AndAlso cellData.IsKnownType Then

                                    Dim resUid As Integer = _resColumnUidDic(cell.ColumnIndex)
                                    Dim res As Microsoft.Office.Interop.MSProject.Resource = Nothing
                                    ' Linear search of the project's resources for the mapped
                                    ' UniqueID. If it is not found, res stays Nothing and the cell
                                    ' is ignored.
                                    For Each projectRes As Microsoft.Office.Interop.MSProject.Resource In PPInterop.application.ActiveProject.Resources
                                        If projectRes IsNot Nothing AndAlso projectRes.UniqueID = resUid Then _
                                        res = projectRes : Exit For
                                    Next

                                    If res IsNot Nothing Then
                                        Dim assn As Assignment = AssignmentHelper.GetAssnByRes(t, res)
                                        ' Uses the task's assignment for this resource, creating
                                        ' one if none exists.
                                        If assn Is Nothing Then assn = AssignmentHelper.CreateAssnByRes(t, res, True)

                                        Dim val As Object = cellData.Value
                                        ' Dots become the culture's decimal separator before
                                        ' conversion, so "2.5" is read as two and a half in any culture.
                                        val = val.ToString.Replace(".", CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator)
                                        AssignmentHelper.ConvertWorkDataRev(val, resColFieldTypeEnum.ToString, assn.ResourceType)

                                        ' ActualWork is spread over days from the later of the
                                        ' first period and task start to the earlier of the last
                                        ' period and task finish. diff.ToString("dd") takes whole
                                        ' days, and 0 becomes 1. Example: 10.5 over 4 days gives 2
                                        ' per day and a remainder of 2.5, written as 3, 3, 2.5, 2.
                                        If resColFieldTypeEnum.ToString = "ActualWork" Then
                                            ' Material values are multiplied by 60 before being
                                            ' spread. Other types are spread as converted.
                                            If assn.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then val = val * 60
                                            Dim taskStart As Date = IIf(_tsdDates.Item(0) < t.Start,
                                                t.Start,
                                                _tsdDates.Item(0))
                                            Dim diff As TimeSpan = CDate(IIf(_tsdDates.Item(_tsdDates.Count - 1) > t.Finish,
                                                t.Finish,
                                                _tsdDates.Item(_tsdDates.Count - 1))) - taskStart
                                            Dim divisor As Integer = Convert.ToInt32(diff.ToString("dd"))
                                            divisor = IIf(divisor = 0, 1, divisor)
                                            Dim valueInDay As Double = CType(Fix(val / divisor), Double)
                                            Dim remainder As Double = CType(val Mod divisor, Double)
                                            For i As Integer = 0 To divisor - 1
                                                Dim valueInCurrentDay As Double = valueInDay
                                                If remainder > 0 And remainder >= 1 Then
                                                    valueInCurrentDay += 1 : remainder -= 1
                                                ElseIf remainder > 0 And remainder < 1 Then
                                                    valueInCurrentDay += remainder
                                                    remainder = 0
                                                End If

                                                Dim currentDay As Date = taskStart.AddDays(i)
                                                assn.TimeScaleData(currentDay, currentDay, PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, PjTimescaleUnit.pjTimescaleDays)(1).Value = valueInCurrentDay
                                            Next
                                        Else
                                            ' Every other field type goes through SetAssnField,
                                            ' but only while the license check allows writes to
                                            ' the assignment.
                                            If LicenseRestrictions.AllowWriteToAssigment(assn, canUpdate) Then
                                                AssignmentHelper.SetAssnField(assn, resColFieldTypeEnum.ToString, val, Nothing)
                                            Else
                                                canUpdate = False
                                            End If
                                        End If

                                    End If

                                End If
                            Next
                        Next

                        ' The assign-resource column holds a resource name. Item throws when no
                        ' resource has that name, and the Catch then adds one. The task is given
                        ' an assignment to it unless it already has one.
                        If _assignResColumnIdx > 0 Then

                            Dim cell As DataGridViewCell = Worksheet.Rows(rowIndex).Cells(_assignResColumnIdx)
                            Dim cellData As CellExtData = cell.Tag

                            If cellData IsNot Nothing AndAlso Not String.IsNullOrEmpty(cellData.Value) AndAlso cellData.IsKnownType Then

                                Dim resName As String = cellData.Value
                                Dim res As Microsoft.Office.Interop.MSProject.Resource
                                Try
                                    res = PPInterop.application.ActiveProject.Resources.Item(resName)
                                Catch ex As Exception
                                    res = PPInterop.application.ActiveProject.Resources.Add(resName)
                                End Try

                                If res IsNot Nothing AndAlso AssignmentHelper.GetAssnByRes(t, res) Is Nothing _
                                                Then AssignmentHelper.CreateAssnByRes(t, res, True)
                            End If
                        End If
                    Next
                Else
                    ' In receiver mode, an active flagged task with no sheet rows is queued for
                    ' deletion.
                    If LoadType = ExcelLoadType.Receiver Then deleteList.Add(t)
                End If
            Next

            'удаляем пустые задания - лишние(появившиеся потому, что только задание, без строк оценок- это уже задание)
            For Each t As Task In deleteList
                t.Delete()
            Next
            ' Every sheet key that matched no processed task is reported. The trailing vbCr is
            ' dropped, and the row is shown 1-based. For example, key "12" & vbCr on grid row 4 is
            ' reported as 12, row 5.
            For Each listColl In _taskResExKeyList
                If Not TasksUids.Contains(listColl.TaskUid) Then
                    errstr += Printf(My.Resources.messages.EXCEL_ID_not_found, Mid(listColl.TaskUid, 1, listColl.TaskUid.Length - 1),
                                     (listColl.ExcelRowIndex + 1).ToString()) + vbNewLine
                    LoadedWithErrors = True
                End If
            Next
            ' Logs all gathered messages as one entry.
            If errstr <> "" Then
                Dim err As New ErrorEntry(My.Resources.messages.LoadFromExcelXML_import, errstr)
                _logger.Log(err, _modName)
            End If
        Catch ex As Exception
            ' Any exception stops the remaining rows. Rows already written stay in the plan, and
            ' the settings below are still restored.
            ShowExtError("", ex.ToString)
        End Try

        ' ScreenUpdating is always set to True here, not to a saved value.
        PPInterop.application.Calculation = calcVal
        PPInterop.application.DisplayPlanningWizard = DisplayPlanningWizard
        PPInterop.application.ScreenUpdating = True

    End Sub

End Class
