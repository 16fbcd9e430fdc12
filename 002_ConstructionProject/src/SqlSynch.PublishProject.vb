' Publishes an open Microsoft Project plan to a SQL database as four tables: resources, tasks,
' assignments and daily timephased data. PublishPj first links the plan to a PM project record by
' its code and resolves the SQL project id. It then reads the project through Project interop into
' typed DataTables and bulk-writes them in a fixed order through BulkPublishToServer. Finally it
' updates and saves the PM record. The app's calculation mode, task warnings and wait cursor are
' changed for the run and put back on the exit paths.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports TPExchange.Service
Imports TPExchange.Service.CommScheduleServiceReference

Partial Public Class SqlSynch
    Implements IDisposable
    ''' <summary>
    ''' Target table names passed to BulkPublishToServer, one for each DataTable built in PublishPj.
    ''' </summary>
    Public Const CPSresTableName As String = "MSP.RESOURCES"
    Public Const CPStaskTableName As String = "MSP.TASKS"
    Public Const CPSasnTableName As String = "MSP.ASSIGNMENTS"
    Public Const CPStphTableName As String = "MSP.TIMEPHASED_DATA"

    ''' <summary>
    ''' Returns True only if all four bulk writes succeed and both the ProjectProperties.Publish
    ''' step and the PM save succeed. _pjSQLID is ByRef, so the caller gets the SQL project id
    ''' resolved by storedProcAdapter.ProjId. ShPrg is optional and only receives task-loop
    ''' progress.
    ''' </summary>
    Private Function PublishPj(ByVal project As Microsoft.Office.Interop.MSProject.Project, Optional ByVal StatusPreliminaryMessage As String = "", Optional ByRef _pjSQLID As Integer = -1, Optional IsSubPrj As Boolean = False, Optional ShPrg As ShowProgress = Nothing) As Boolean
        ' When the UltraDontPublishDetailResources setting is on, only resources with Flag17 and
        ' assignments with Flag20 are published. Otherwise every resource and assignment that
        ' passes the other checks is published.
        Dim PublishTransferredResources As Boolean = Not SM.UltraDontPublishDetailResources

        Dim result As Boolean = True
        ' Reset on every call, so the caller can read PublishErrorCode after a False result to
        ' tell a specific SQL error apart from other failures.
        PublishErrorCode = 0
        Dim strTrsProj As String
        Dim PjCalc As Microsoft.Office.Interop.MSProject.PjCalculation
        Dim PjID As Integer
        Dim MSPXNamesDictionary As Dictionary(Of String, String)

        ' Cleared again at the end and on each early Exit Function, so the UI does not stay in the
        ' wait state.
        System.Windows.Forms.Application.UseWaitCursor = True

        ' The calculation mode is saved before the Try so that every exit path, including the
        ' outer Catch, can restore it.
        PjCalc = project.Application.Calculation
        Dim PmPjCode As String
        Try
            ' The whole publish runs only when the lookup-table check passes. If it fails, nothing
            ' is written and result stays True.
            If project IsNot Nothing AndAlso DALREBEX_Main.CheckIfSMRLookUpTableBroken(project, False) Then

                ' Manual calculation and muted task warnings keep Project from recalculating or
                ' prompting while thousands of interop reads run.
                project.Application.Calculation = Microsoft.Office.Interop.MSProject.PjCalculation.pjManual
                project.ShowTaskWarnings = False
                strTrsProj = project.Name
                ' Shortens the name used in status messages to at most 15 characters. For example,
                ' a 20-character name becomes its first 13 characters followed by "..".
                If strTrsProj.Length > 15 Then
                    strTrsProj = strTrsProj.Substring(0, 13) & ".."
                End If
                DALREBEX_Main.ShowProgress(My.Resources.messages.SqlSyn_publshPj)

                ' check if an analogue project exists in PM
                Dim pmPrj As PmProject = New PmProject
                ' Starts as the plan name and is used as the message-box title. It is replaced by
                ' the PM project name once a matching PM record is found.
                Dim CPSprojectName As String = project.Name
                ' check if project properties are filled in

                Dim ProjectProperties As ProjectProperties = New ProjectProperties(project)
                PmPjCode = ProjectProperties.Code
                ' A missing code, or a code with no PM match, sends the user to fill in the
                ' project card. Cancelling the card aborts the publish with result False through
                ' Exit Try.
                If String.IsNullOrEmpty(PmPjCode) OrElse PmProject.GetByCode(PmPjCode).Code Is Nothing Then
                    MsgBox(My.Resources.messages.SqlSyn_EmptyCard, MsgBoxStyle.Information, CPSprojectName)
                    If FillPjCard(project) = False Then
                        result = False
                        Exit Try
                    End If
                    ' The properties are re-read because FillPjCard edits the project, and the old
                    ' ProjectProperties instance holds the values from before the edit.
                    ProjectProperties = New ProjectProperties(project)
                    PmPjCode = ProjectProperties.Code
                End If

                pmPrj = PmProject.GetByCode(PmPjCode)
                ' A PM record with SObjectId 0 is treated as not yet linked to the server.
                ' Otherwise the code variable is replaced by the numeric SObjectId, converted to a
                ' string, and that value is what ProjId receives.
                If pmPrj.SObjectId <> 0 Then
                    PmPjCode = pmPrj.SObjectId
                    CPSprojectName = pmPrj.Name
                Else
                    MsgBox(My.Resources.messages.SqlSyn_EmptySTM,
                    MsgBoxStyle.Information, CPSprojectName)

                    ' Second chance: the user fills the card again and the PM record is looked up
                    ' once more from the new code. Cancelling aborts the same way as above.
                    If FillPjCard(project) Then
                        ProjectProperties = New ProjectProperties(project)
                        PmPjCode = ProjectProperties.Code
                        pmPrj = PmProject.GetByCode(PmPjCode)
                        PmPjCode = pmPrj.SObjectId
                        CPSprojectName = pmPrj.Name
                    Else
                        result = False
                        Exit Try
                    End If
                End If

                ' write MSP.RESOURCES, MSP.TASKS, MSP.ASSIGNMENTS

                storedProcAdapter.ProjId(PmPjCode, project.ProjectSummaryTask.Guid, _pjSQLID)
                ' ProjId sets _pjSQLID through its ByRef argument. Every row built below is
                ' stamped with this id.
                PjID = _pjSQLID

                ' The timeout is raised before any server call so that Clear and the long bulk
                ' writes share it.
                storedProcAdapter.AllCommandsTimeout = 4800
                storedProcAdapter.Clear(PjID)

                ' Filled by PublishOultineCode and then read by PublishResource and PublishTask.
                ' It must therefore be populated before any resource or task row is built.
                MSPXNamesDictionary = New Dictionary(Of String, String)

                ' If outline codes fail, the function restores calculation, warnings and cursor
                ' itself and returns False before any table is written.
                If Not PublishOultineCode(project, MSPXNamesDictionary) Then
                    result = False
                    project.ShowTaskWarnings = True
                    project.Application.Calculation = PjCalc
                    System.Windows.Forms.Application.UseWaitCursor = False
                    Exit Function
                End If

                Dim mspResources = New dsMSP.MSP_RESOURCESDataTable
                For Each Resource As Microsoft.Office.Interop.MSProject.Resource In project.Resources
                    If (Resource IsNot Nothing) AndAlso (Not String.IsNullOrEmpty(Resource.Name)) _
                        AndAlso DALREBEX_PjServer.ResourceBelongsToProject(pj, Resource) _
                        AndAlso (PublishTransferredResources OrElse Resource.Flag17) Then
                        ' PublishResource builds the row from the table's schema, and the row is
                        ' then added here, one row for each qualifying resource.
                        mspResources.Rows.Add(PublishResource(mspResources, Resource, PjID, MSPXNamesDictionary))
                    End If
                Next


                Dim mspTasks = New MSP_TASKS.MSP_TASKSDataTable
                Dim mspAssignments = New MSP_ASSN.MSP_ASSIGNMENTSDataTable
                Dim mspTimes = New dsMSP.MSP_TIMEPHASED_DATADataTable

                ' The project summary task is added first and separately, because iterating
                ' project.Tasks does not return it.
                mspTasks.Rows.Add(PublishTask(mspTasks, project.ProjectSummaryTask, PjID, MSPXNamesDictionary))

                ' The current status-bar text is captured once and used as the prefix for the
                ' per-task progress messages below.
                Dim msg As String = CStr(project.Application.StatusBar)

                For Each tsk As Microsoft.Office.Interop.MSProject.Task In project.Tasks
                    ' Null entries (blank rows), inactive tasks and external tasks produce no task
                    ' row, assignments or timephased data. DoEvents keeps the UI responsive during
                    ' the long loop.
                    If (tsk IsNot Nothing) AndAlso (tsk.Active) AndAlso (Not tsk.ExternalTask) Then
                        System.Windows.Forms.Application.DoEvents()
                        mspTasks.Rows.Add(PublishTask(mspTasks, tsk, PjID, MSPXNamesDictionary))

                        Dim data As System.Object

                        Dim stUID As Integer = tsk.UniqueID
                        Dim stGuid = tsk.Guid

                        Dim asgn As Microsoft.Office.Interop.MSProject.Assignments
                        asgn = tsk.Assignments

                        Dim ts1, ts2, ts3, ts4, ts5, ts6, ts7, ts8, ts9, ts10, ts11, ts12, ts13, ts14, ts15, ts16, ts17, ts18, ts19, ts20, ts21, ts22, ts23, ts24, ts25, ts26, ts27 As Microsoft.Office.Interop.MSProject.TimeScaleValues

                        ' Timephased data is read in one-day buckets. The TD_FINISH calculation
                        ' below depends on this unit.
                        Dim TimeScaleUnit As Microsoft.Office.Interop.MSProject.PjTimescaleUnit = MSProject.PjTimescaleUnit.pjTimescaleDays

                        For Each asn As Microsoft.Office.Interop.MSProject.Assignment In asgn

                            ' Assignments with a negative resource unique ID are skipped, along
                            ' with detail assignments when PublishTransferredResources is False.
                            If (asn IsNot Nothing) AndAlso (asn.ResourceUniqueID >= 0) AndAlso _
                               (PublishTransferredResources OrElse asn.Flag20) Then
                                Dim stResUID As Integer = asn.ResourceUniqueID
                                Dim asstGUID As String = asn.ResourceGuid

                                Dim itm As Integer = 1
                                ' Project returns timescaled work in minutes for work resources,
                                ' so dividing by 60 gives hours (480 becomes 8). For other
                                ' resource types the divisor 1 leaves the units unchanged. Cost
                                ' values below are never divided.
                                If asn.ResourceType = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeWork Then itm = 60
                                mspAssignments.Rows.Add(PublishAssn(mspAssignments, asn, PjID, stUID, itm))
                                Dim bgn As Date = asn.Start
                                Dim stp As Date = asn.Finish
                                Dim asgnGuid As String = asn.Guid

                                ' All 27 series use the same start, finish and daily unit. Their
                                ' buckets therefore line up, and index i can address the same day
                                ' in every series.
                                ts1 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, TimeScaleUnit, 1)
                                ts2 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, TimeScaleUnit, 1)
                                ts3 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledCost, TimeScaleUnit, 1)
                                ts4 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualCost, TimeScaleUnit, 1)
                                ts5 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaselineWork, TimeScaleUnit, 1)
                                ts6 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline1Work, TimeScaleUnit, 1)
                                ts7 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline2Work, TimeScaleUnit, 1)
                                ts8 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline3Work, TimeScaleUnit, 1)
                                ts9 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline4Work, TimeScaleUnit, 1)
                                ts10 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline5Work, TimeScaleUnit, 1)
                                ts11 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline6Work, TimeScaleUnit, 1)
                                ts12 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline7Work, TimeScaleUnit, 1)
                                ts13 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline8Work, TimeScaleUnit, 1)
                                ts14 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline9Work, TimeScaleUnit, 1)
                                ts15 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline10Work, TimeScaleUnit, 1)
                                ts16 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaselineCost, TimeScaleUnit, 1)
                                ts17 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline1Cost, TimeScaleUnit, 1)
                                ts18 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline2Cost, TimeScaleUnit, 1)
                                ts19 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline3Cost, TimeScaleUnit, 1)
                                ts20 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline4Cost, TimeScaleUnit, 1)
                                ts21 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline5Cost, TimeScaleUnit, 1)
                                ts22 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline6Cost, TimeScaleUnit, 1)
                                ts23 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline7Cost, TimeScaleUnit, 1)
                                ts24 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline8Cost, TimeScaleUnit, 1)
                                ts25 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline9Cost, TimeScaleUnit, 1)
                                ts26 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline10Cost, TimeScaleUnit, 1)
                                ts27 = asn.TimeScaleData(bgn, stp, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledPeakUnits, TimeScaleUnit, 1)

                                ' The bucket count is taken from the work series alone, and the
                                ' other 26 series are read at the same indexes. The interop
                                ' collections are 1-based, hence 1 To tscnt.
                                Dim tscnt As Integer = ts1.Count
                                For i As Integer = 1 To tscnt

                                    data = ts1(i).Value
                                    ' A day gets a row only when its work value is numeric.
                                    ' Non-numeric buckets, such as empty days, are skipped, even
                                    ' if they hold cost or baseline values.
                                    If IsNumeric(data) Then
                                        Dim tpRow = mspTimes.NewMSP_TIMEPHASED_DATARow
                                        tpRow.PROJ_ID = PjID
                                        tpRow.RES_UID = stResUID
                                        tpRow.TASK_UID = stUID
                                        tpRow.ASSN_GUID = asgnGuid
                                        tpRow.TASK_GUID = stGuid
                                        tpRow.RES_GUID = asstGUID
                                        tpRow.TD_START = ts1(i).StartDate
                                        ' Each row covers one whole day, ending one minute before
                                        ' the next day starts. A bucket starting at 00:00 ends at
                                        ' 23:59 on the same date.
                                        tpRow.TD_FINISH = tpRow.TD_START.AddDays(+1).AddMinutes(-1)
                                        tpRow.ASSN_WORK = (data / itm)
                                        ' GetDecValue is applied to every series except the work
                                        ' value. That value was already checked with IsNumeric, so
                                        ' it is divided directly.
                                        tpRow.ASSN_ACT_WORK = GetDecValue(ts2(i).Value) / itm
                                        tpRow.ASSN_BASE_WORK = GetDecValue(ts5(i).Value) / itm
                                        tpRow.ASSN_BASE1_WORK = GetDecValue(ts6(i).Value) / itm
                                        tpRow.ASSN_BASE2_WORK = GetDecValue(ts7(i).Value) / itm
                                        tpRow.ASSN_BASE3_WORK = GetDecValue(ts8(i).Value) / itm
                                        tpRow.ASSN_BASE4_WORK = GetDecValue(ts9(i).Value) / itm
                                        tpRow.ASSN_BASE5_WORK = GetDecValue(ts10(i).Value) / itm
                                        tpRow.ASSN_BASE6_WORK = GetDecValue(ts11(i).Value) / itm
                                        tpRow.ASSN_BASE7_WORK = GetDecValue(ts12(i).Value) / itm
                                        tpRow.ASSN_BASE8_WORK = GetDecValue(ts13(i).Value) / itm
                                        tpRow.ASSN_BASE9_WORK = GetDecValue(ts14(i).Value) / itm
                                        tpRow.ASSN_BASE10_WORK = GetDecValue(ts15(i).Value) / itm
                                        tpRow.ASSN_COST = GetDecValue(ts3(i).Value)
                                        tpRow.ASSN_ACT_COST = GetDecValue(ts4(i).Value)
                                        tpRow.ASSN_BASE_COST = GetDecValue(ts16(i).Value)
                                        tpRow.ASSN_BASE1_COST = GetDecValue(ts17(i).Value)
                                        tpRow.ASSN_BASE2_COST = GetDecValue(ts18(i).Value)
                                        tpRow.ASSN_BASE3_COST = GetDecValue(ts19(i).Value)
                                        tpRow.ASSN_BASE4_COST = GetDecValue(ts20(i).Value)
                                        tpRow.ASSN_BASE5_COST = GetDecValue(ts21(i).Value)
                                        tpRow.ASSN_BASE6_COST = GetDecValue(ts22(i).Value)
                                        tpRow.ASSN_BASE7_COST = GetDecValue(ts23(i).Value)
                                        tpRow.ASSN_BASE8_COST = GetDecValue(ts24(i).Value)
                                        tpRow.ASSN_BASE9_COST = GetDecValue(ts25(i).Value)
                                        tpRow.ASSN_BASE10_COST = GetDecValue(ts26(i).Value)
                                        tpRow.ASSN_PEAK_UNITS = GetDecValue(ts27(i).Value)
                                        mspTimes.Rows.Add(tpRow)
                                        tpRow = Nothing
                                        data = Nothing
                                    End If
                                Next
                                ' Called once per published assignment after its daily rows,
                                ' adding more rows to the same timephased table.
                                Add_BS0_BS3_Rows(asn, mspTimes, PjID)
                            End If

                        Next
                        ' The COM references are dropped after each task so they do not accumulate
                        ' across the loop.
                        ts1 = Nothing : ts2 = Nothing : ts3 = Nothing : ts4 = Nothing
                        ts5 = Nothing : ts6 = Nothing : ts7 = Nothing : ts8 = Nothing
                        ts9 = Nothing : ts10 = Nothing : ts11 = Nothing : ts12 = Nothing
                        ts13 = Nothing : ts14 = Nothing : ts15 = Nothing : ts16 = Nothing
                        ts17 = Nothing : ts18 = Nothing : ts19 = Nothing : ts20 = Nothing
                        ts21 = Nothing : ts22 = Nothing : ts23 = Nothing : ts24 = Nothing
                        ts25 = Nothing : ts26 = Nothing : ts27 = Nothing : asgn = Nothing
                    End If
                    ' Progress is reported only when a task's ID is a multiple of 10. The ShPrg
                    ' percentage spans 5 to 90. For ID 50 of 100 tasks, 85*50/100 = 42.5, CInt
                    ' rounds to even giving 42, and the result is 47.
                    If tsk IsNot Nothing AndAlso CBool(tsk.ID Mod 10 = 0) Then
                        DALREBEX_Main.ShowProgress(msg & " -> " & tsk.ID)
                        If ShPrg IsNot Nothing Then ShPrg.ProgressChanged(My.Resources.messages.SqlSyn_TaskPreprocessing,
                        5 + CInt(85 * tsk.ID / project.Tasks.Count))
                    End If
                Next
                System.Windows.Forms.Application.DoEvents()

                ' writing MSP.RESOURCES
                Try

                    ' The four writes run in a fixed order: resources, tasks, assignments,
                    ' timephased data. Each has its own Try, so any failure reports which table
                    ' failed and stops before the later tables.
                    System.Windows.Forms.Application.DoEvents()
                    DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_2, StatusPreliminaryMessage, strTrsProj))
                    ' A False return from BulkPublishToServer exits quietly with result False.
                    ' Exceptions are handled by the Catch below.
                    If Not (BulkPublishToServer(CPSresTableName,
                                       mspResources, _connTrs, PjID)) Then
                        project.ShowTaskWarnings = True
                        project.Application.Calculation = PjCalc
                        System.Windows.Forms.Application.UseWaitCursor = False

                        result = False
                        Exit Function
                    End If

                Catch ex As Exception
                    ' SQL error number 2627 is recorded in PublishErrorCode and exits without a
                    ' message box, leaving the handling to the caller. Any other exception is
                    ' shown to the user in full.
                    If TypeOf (ex) Is SqlClient.SqlException AndAlso DirectCast(ex, SqlClient.SqlException).Number = 2627 Then
                        PublishErrorCode = 2627
                        result = False
                        project.ShowTaskWarnings = True
                        project.Application.Calculation = PjCalc
                        System.Windows.Forms.Application.UseWaitCursor = False
                        Exit Function
                    Else
                        DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_21, strTrsProj))
                        System.Windows.Forms.Application.UseWaitCursor = False
                        ' ex.ToString includes the stack trace. The box title names the project
                        ' and the table that failed.
                        MsgBox(String.Format(My.Resources.messages.SqlSyn_ShowProgress_Msg, vbCrLf, ex.ToString), , String.Format(My.Resources.messages.SqlSyn_ShowProgress_MsgRes, project.Name))
                        project.ShowTaskWarnings = True
                        project.Application.Calculation = PjCalc
                        System.Windows.Forms.Application.UseWaitCursor = False
                        result = False
                        Exit Function
                    End If
                End Try

                ' writing MSP.TASKS
                Try
                    ' Tasks are written only after the resource write has succeeded.
                    System.Windows.Forms.Application.DoEvents()
                    DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_3, StatusPreliminaryMessage, strTrsProj))
                    If Not BulkPublishToServer(CPStaskTableName,
                                                mspTasks,
                                                _connTrs, PjID) Then
                        project.ShowTaskWarnings = True
                        project.Application.Calculation = PjCalc
                        System.Windows.Forms.Application.UseWaitCursor = False

                        result = False
                        Exit Function
                    End If

                Catch ex As Exception
                    ' Same handling as the resource write: SQL error 2627 is recorded silently,
                    ' and other exceptions are shown to the user.
                    If TypeOf (ex) Is SqlClient.SqlException AndAlso DirectCast(ex, SqlClient.SqlException).Number = 2627 Then
                        PublishErrorCode = 2627
                        result = False
                        project.ShowTaskWarnings = True
                        project.Application.Calculation = PjCalc
                        System.Windows.Forms.Application.UseWaitCursor = False
                        Exit Function
                    Else
                        DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_31, strTrsProj))
                        result = False
                        System.Windows.Forms.Application.UseWaitCursor = False
                        ' This message reuses the shared body format, and its title names the
                        ' tasks table.
                        MsgBox(String.Format(My.Resources.messages.SqlSyn_ShowProgress_Msg, vbCrLf, ex.ToString), , String.Format(My.Resources.messages.SqlSyn_ShowProgress_MsgTasks, project.Name))
                        project.ShowTaskWarnings = True
                        project.Application.Calculation = PjCalc
                        System.Windows.Forms.Application.UseWaitCursor = False
                        result = False
                        Exit Function
                    End If
                End Try

                ' writing MSP_ASSIGNMENTS
                Try
                    ' Assignments are written after tasks.
                    System.Windows.Forms.Application.DoEvents()
                    DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_4, StatusPreliminaryMessage, strTrsProj))
                    If Not BulkPublishToServer(CPSasnTableName,
                                                mspAssignments,
                                                _connTrs, PjID) Then
                        project.ShowTaskWarnings = True
                        project.Application.Calculation = PjCalc
                        System.Windows.Forms.Application.UseWaitCursor = False

                        result = False
                        Exit Function
                    End If

                Catch ex As Exception
                    ' SQL error 2627 is recorded silently, as for the earlier tables.
                    If TypeOf (ex) Is SqlClient.SqlException AndAlso DirectCast(ex, SqlClient.SqlException).Number = 2627 Then
                        PublishErrorCode = 2627
                        result = False
                        project.ShowTaskWarnings = True
                        project.Application.Calculation = PjCalc
                        System.Windows.Forms.Application.UseWaitCursor = False
                        Exit Function
                    Else
                        DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_41, strTrsProj))
                        result = False
                        System.Windows.Forms.Application.UseWaitCursor = False
                        ' The title format names the assignments table.
                        MsgBox(String.Format(My.Resources.messages.SqlSyn_ShowProgress_Msg, vbCrLf, ex.ToString), , String.Format(My.Resources.messages.SqlSyn_ShowProgress_MsgAsg, project.Name))
                        project.ShowTaskWarnings = True
                        project.Application.Calculation = PjCalc
                        System.Windows.Forms.Application.UseWaitCursor = False
                        result = False
                        Exit Function
                    End If
                End Try

                ' writing MSP_TIMEPHASED_DATA
                Try
                    ' Timephased rows, including those added by Add_BS0_BS3_Rows, are written
                    ' last.
                    System.Windows.Forms.Application.DoEvents()
                    DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_5, StatusPreliminaryMessage, strTrsProj))
                    If Not BulkPublishToServer(CPStphTableName,
                                                mspTimes,
                                                _connTrs, PjID) Then
                        project.ShowTaskWarnings = True
                        project.Application.Calculation = PjCalc
                        System.Windows.Forms.Application.UseWaitCursor = False

                        result = False
                        Exit Function
                    End If

                Catch ex As Exception
                    ' Same SQL error 2627 handling as for the other three tables.
                    If TypeOf (ex) Is SqlClient.SqlException AndAlso DirectCast(ex, SqlClient.SqlException).Number = 2627 Then
                        PublishErrorCode = 2627
                        result = False
                        project.ShowTaskWarnings = True
                        project.Application.Calculation = PjCalc
                        System.Windows.Forms.Application.UseWaitCursor = False
                        Exit Function
                    Else
                        DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_51, strTrsProj))
                        result = False
                        System.Windows.Forms.Application.UseWaitCursor = False
                        ' The title format names the timephased table.
                        MsgBox(String.Format(My.Resources.messages.SqlSyn_ShowProgress_Msg, vbCrLf, ex.ToString), , String.Format(My.Resources.messages.SqlSyn_ShowProgress_MsgTime, project.Name))
                        project.ShowTaskWarnings = True
                        project.Application.Calculation = PjCalc
                        System.Windows.Forms.Application.UseWaitCursor = False
                        result = False
                        Exit Function
                    End If
                End Try

                System.Windows.Forms.Application.DoEvents()
                ' Runs only after all four tables are written. A False result ends the function
                ' with result False before the PM record is updated or saved.
                If Not ProjectProperties.Publish Then

                    result = False
                    Exit Try
                End If

                ' The PM record found during code resolution is filled from the plan and then
                ' saved. A failed save makes the whole publish return False, even though the SQL
                ' tables are already written.
                SetPMpjProperties(pmPrj, project)
                If Not pmPrj.Save(False, "") Then
                    result = False
                    Exit Try
                End If
                ' Setting StatusBar to False hands the status bar back to Project's own text after
                ' the progress messages.
                project.Application.StatusBar = False

                project.ShowTaskWarnings = True
                project.Application.Calculation = PjCalc
            End If
        Catch ex As Exception
            ' Any exception not caught by the inner blocks ends here. It is logged at Debug level
            ' with the method's declaring type and name, and the function returns False.
            project.Application.Calculation = PjCalc
            GlobalLogger.Log(String.Format("ERROR while publishing project to CP Server, project '{0}', --> '{1}'",
                                           project.Name, ex.Message),
                             String.Format("{0}.{1}",
                                           System.Reflection.MethodBase.GetCurrentMethod.DeclaringType.ToString,
                                           System.Reflection.MethodBase.GetCurrentMethod.Name),
                             GlobalLogger.Messages.LogLevel.Debug, Nothing)
            ' The calculation mode is restored above without a null check, but warnings and the
            ' status bar are restored only when the project object exists.
            If project IsNot Nothing Then
                project.ShowTaskWarnings = True
                project.Application.StatusBar = False
            End If
            result = False
        End Try
        ' Reached on normal completion, on every Exit Try, and after the outer Catch. Early Exit
        ' Function paths clear the cursor themselves.
        System.Windows.Forms.Application.UseWaitCursor = False
        Return result

    End Function

End Class
