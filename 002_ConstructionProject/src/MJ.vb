' Publishes MS Project schedules read with the MPXJ library into SQL Server. Publish_MPXJ loads
' the active project's saved file, or each of its subprojects, and PublishPj_MPXJ turns outline
' codes, resources, tasks, assignments and per-day timephased values into DataTable rows. Those
' rows are bulk-copied into the MSP tables in one transaction on the instance's shared connection.
' Per-day values come from GetTSValue_, which spreads timephased items over calendar days via
' GetRealFinish and a per-instance cache cleared between assignments. The nested
' ResAsgTimephasedData class and GetAsgTSforPeriod compute Gantt period totals from a Shared
' per-assignment cache; the other shared helpers convert Java dates, durations and fields.
Imports net.sf.mpxj.MpxjUtilities

Partial Public NotInheritable Class MJ
    Implements IDisposable

    ''' <summary>
    ''' Single SqlConnection shared by every adapter below. setConnection opens it from the
    ''' constructor, it also hosts the transactions of PublishOultineCode_MPXJ and PublishPj_MPXJ,
    ''' and only Dispose closes it, so an instance holds an open connection for its whole life.
    ''' </summary>
    Private _connTrs As SqlClient.SqlConnection
    ''' <summary>
    ''' Typed table adapters created once per instance in the constructor. None of them works until
    ''' setConnection points it at _connTrs, and all are disposed together in Dispose. lookupAdapter
    ''' reads and writes outline-code lookups; storedProcAdapter runs ProjId and Clear.
    ''' </summary>
    Private ReadOnly lookupAdapter As dsMSPTableAdapters.MSP_LOOKUPSTableAdapter
    Private ReadOnly projAdapter As dsMSPTableAdapters.MSP_PROJECTSTableAdapter
    Private ReadOnly tasksAdapter As MSP_TASKSTableAdapters.MSP_TASKSTableAdapter
    Private ReadOnly resAdapter As dsMSPTableAdapters.MSP_RESOURCESTableAdapter
    Private ReadOnly assnAdapter As MSP_ASSNTableAdapters.MSP_ASSIGNMENTSTableAdapter
    Private ReadOnly tdAdapter As dsMSPTableAdapters.MSP_TIMEPHASED_DATATableAdapter
    Private ReadOnly sqlAssnAdapter As MSP_ASSNTableAdapters.MSP_ASSIGNMENTS_SQLTableAdapter
    Private ReadOnly storedProcAdapter As dsMSPTableAdapters.MSP_SP
    ''' <summary>
    ''' Per-instance memo for GetTSValue_, keyed by the timephased type code. Each entry holds the
    ''' start of the last timephased item read for that code and the per-day amount computed for it,
    ''' so later days of the same item skip the recount. The key does not include the assignment,
    ''' which is why PublishPj_MPXJ clears it between assignments.
    ''' </summary>
    Friend cache_TSD As Dictionary(Of Integer, KeyValuePair(Of Date, Double?))
    ''' <summary>
    ''' Shared memo for ResAsgTimephasedData.GetTSD, keyed by assignment unique ID and holding one
    ''' AsgTSdata per timephased type already computed. Because it is Shared it outlives MJ and
    ''' ResAsgTimephasedData instances. It is created lazily on the first GetTSD call.
    ''' </summary>
    Friend Shared cache_AsgTS As Dictionary(Of Integer, List(Of AsgTSdata))

    ''' <summary>
    ''' JavaDateToDate and JavaDateToDateTime add this tick count to a Java millisecond time, at
    ''' 10,000 ticks per millisecond, to build a .NET DateTime.
    ''' </summary>
    Private Const DATE_EPOCH_TICKS As Long = 621355968000000000L

    ''' <summary>
    ''' Case-insensitive ordinal comparison used by the field-name matching in TSDtypeFromFieldName
    ''' and GetAsgTSforPeriod_, so "work" and "Work" select the same series.
    ''' </summary>
    Private Shared _cmp As StringComparison = StringComparison.OrdinalIgnoreCase

    ''' <summary>
    ''' Local UTC offset captured once, when the class is first used; it is not recomputed if
    ''' daylight saving changes later in the session.
    ''' </summary>
    Public Shared CurTimeOffset As TimeSpan = TimeZone.CurrentTimeZone.GetUtcOffset(Now)

    Private Shared TsdUtil As New net.sf.mpxj.utility.TimephasedUtility

    Private Shared ReadOnly Property cmp As StringComparison
        Get
            Return _cmp
        End Get
    End Property

    ''' <summary>
    ''' Releases the shared connection first and then each adapter. Any exception raised while
    ''' disposing is swallowed, so once one Dispose throws, the adapters after it are not reached.
    ''' The adapter fields are ReadOnly and keep their references; only _connTrs is set to Nothing.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            If _connTrs IsNot Nothing Then
                _connTrs.Dispose()
                _connTrs = Nothing
            End If
            If lookupAdapter IsNot Nothing Then lookupAdapter.Dispose()
            If projAdapter IsNot Nothing Then projAdapter.Dispose()
            If tasksAdapter IsNot Nothing Then tasksAdapter.Dispose()
            If resAdapter IsNot Nothing Then resAdapter.Dispose()
            If assnAdapter IsNot Nothing Then assnAdapter.Dispose()
            If tdAdapter IsNot Nothing Then tdAdapter.Dispose()
            If sqlAssnAdapter IsNot Nothing Then sqlAssnAdapter.Dispose()
            If storedProcAdapter IsNot Nothing Then storedProcAdapter.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The adapters must be created before setConnection runs, because it assigns the connection to
    ''' each of them. The connection is opened here, so constructing an MJ fails if the database
    ''' cannot be reached.
    ''' </summary>
    Public Sub New()
        lookupAdapter = New dsMSPTableAdapters.MSP_LOOKUPSTableAdapter
        projAdapter = New dsMSPTableAdapters.MSP_PROJECTSTableAdapter
        tasksAdapter = New MSP_TASKSTableAdapters.MSP_TASKSTableAdapter
        resAdapter = New dsMSPTableAdapters.MSP_RESOURCESTableAdapter
        assnAdapter = New MSP_ASSNTableAdapters.MSP_ASSIGNMENTSTableAdapter
        tdAdapter = New dsMSPTableAdapters.MSP_TIMEPHASED_DATATableAdapter
        sqlAssnAdapter = New MSP_ASSNTableAdapters.MSP_ASSIGNMENTS_SQLTableAdapter
        storedProcAdapter = New dsMSPTableAdapters.MSP_SP
        ' Must come after all adapter assignments above.
        setConnection()
        cache_TSD = New Dictionary(Of Integer, KeyValuePair(Of Date, Double?))
    End Sub

    ''' <summary>
    ''' Creates the connection from the application's connection string only when none exists, then
    ''' opens it. It binds the connection to all eight adapters so their commands share one
    ''' connection and can join the transactions started on it.
    ''' </summary>
    Private Sub setConnection()
        If _connTrs Is Nothing Then _connTrs = New SqlClient.SqlConnection(UltraXLS.CommonMisc.ConnectionStr)
        ' Open is called unconditionally, so calling setConnection again while the connection is
        ' still open throws.
        _connTrs.Open()
        lookupAdapter.Connection = _connTrs
        projAdapter.Connection = _connTrs
        tasksAdapter.Connection = _connTrs
        resAdapter.Connection = _connTrs
        assnAdapter.Connection = _connTrs
        tdAdapter.Connection = _connTrs
        sqlAssnAdapter.Connection = _connTrs
        storedProcAdapter.Connection = _connTrs
    End Sub

    ''' <summary>
    ''' Parses the leading unsigned number of a string in the culture of PPInterop.PpCulture and
    ''' ignores any trailing text. With a comma separator, "12,5 m" gives 12.5 and "7 pcs" gives 7.
    ''' "-3", "abc" or a leading space give 0, because the pattern must match at the very start.
    ''' </summary>
    Public Shared Function StringToDec(ByVal value As String) As Decimal
        Dim decSeparator As String = PPInterop.PpCulture.NumberFormat.NumberDecimalSeparator
        ' The separator is escaped with a backslash so that a "." separator is matched literally
        ' rather than as any character.
        Dim pattern As String = "^[0-9]+(\" & decSeparator & "[0-9]+)?"
        Dim match As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(value, pattern, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        If match.Value <> "" Then
            Return Decimal.Parse(match.Value, PPInterop.PpCulture)
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Builds the dotted full path of an Interop lookup-table entry by recursing through
    ''' ParentEntry until level 1; for entry C under B under A the result is "A.B.C". A Nothing
    ''' entry yields an empty string, so a missing parent in the middle of the chain leaves an empty
    ''' leading segment such as ".C".
    ''' </summary>
    Function GetFullName(ByVal LookupTable As Microsoft.Office.Interop.MSProject.LookupTableEntry) As String
        If LookupTable Is Nothing Then
            Return String.Empty
        ElseIf LookupTable.Level = 1 Then
            Return LookupTable.Name
        Else
            Return GetFullName(LookupTable.ParentEntry) & "." & LookupTable.Name
        End If

    End Function

    ''' <summary>
    ''' Reads an .mpp file with MPXJ. An empty path, or any exception while reading, returns
    ''' Nothing, so callers must treat Nothing as "could not read" rather than expect an exception.
    ''' </summary>
    Shared Function ReadMPP(ByVal Path As String) As net.sf.mpxj.ProjectFile
        If String.IsNullOrEmpty(Path) Then Return Nothing

        Dim reader As New net.sf.mpxj.mpp.MPPReader
        ' Requests raw rather than normalised timephased items; the per-day and per-period code in
        ' this class then spreads those items itself.
        reader.setUseRawTimephasedData(True)
        Try
            Return CType(reader.read(Path), net.sf.mpxj.ProjectFile)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Entry point that publishes the project open in MS Project. It reads the saved file from disk
    ''' rather than the in-memory project, so unsaved edits are not published. A project without
    ''' subprojects is published once. Otherwise each subproject file is published on its own with a
    ''' progress prefix, and the failures are collected and reported in one message.
    ''' </summary>
    Sub Publish_MPXJ()
        ' PPInterop.application is the running MS Project instance; only the active project's path
        ' and name are used here.
        Dim pj As Microsoft.Office.Interop.MSProject.Project = PPInterop.application.ActiveProject
        ' The file path is built from Path and Name. An unreadable file is reported before
        ' anything is written.
        Dim project As net.sf.mpxj.ProjectFile = ReadMPP(pj.Path & "\" & pj.Name)
        Dim intPj As Integer

        If project Is Nothing Then
            MsgBox(String.Format(My.Resources.messages.SqlSyn_FailedPublish, pj.Name), MsgBoxStyle.Exclamation, pj.Name)
            Return
        End If

        ' A plain project goes straight to PublishPj_MPXJ with no progress prefix.
        If project.getSubProjects.isEmpty Then
            If Not PublishPj_MPXJ(project, , intPj) Then MsgBox(String.Format(My.Resources.messages.SqlSyn_FailedPublish, pj.Name), MsgBoxStyle.Exclamation, pj.Name)

        Else

            ' er collects the position and path of each subproject that failed to publish.
            ' undupProjects records every path already attempted, so a subproject inserted twice
            ' in the master is published only once.
            Dim er As New Dictionary(Of Integer, String)
            Dim undupProjects As New Dictionary(Of Integer, String)

            Dim counter As Integer = 1
            ' counter is the 1-based position of the subproject in the master's list. It also
            ' advances for skipped duplicates, so the "n of total" progress numbers and the error
            ' keys keep the master's numbering.
            For Each subpj As net.sf.mpxj.SubProject In project.getSubProjects
                Dim sp As net.sf.mpxj.ProjectFile = ReadMPP(subpj.getFullPath)
                If Not undupProjects.ContainsValue(subpj.getFullPath) Then
                    ' The prefix is built from position and total, for example 2 and 5, and is put
                    ' before every progress text of that publish; IsSubPrj is passed as True here.
                    If Not PublishPj_MPXJ(sp, String.Format(My.Resources.messages.SqlSyn_SubPjPublish, counter, project.getSubProjects.size), intPj, True) Then
                        er.Add(counter, subpj.getFullPath)
                    Else
                        ' Drops the reference to a published subproject's model before the next
                        ' file is read.
                        sp = Nothing
                    End If
                    ' The path is recorded whether or not publishing succeeded, so a failed
                    ' subproject is not retried later in the list.
                    undupProjects.Add(counter, subpj.getFullPath)
                End If
                counter += 1
            Next
            ' Builds one "- path" line per failed subproject, in the order they failed, and shows
            ' them together under the master project's name.
            If er.Count > 0 Then
                Dim projectNames As String = String.Empty
                For Each p As KeyValuePair(Of Integer, String) In er
                    projectNames = String.Format("{0}- {1}{2}", projectNames, p.Value, vbCrLf)
                Next
                MsgBox(String.Format(My.Resources.messages.SqlSyn_SubPjPublish_Error, projectNames), MsgBoxStyle.Exclamation, project.getProjectProperties.getName)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Publishes one MPXJ project. It resolves the SQL project ID from the project code and the
    ''' GUID of task 0, refreshes the outline-code lookups, and builds resource, task, assignment
    ''' and per-day timephased rows in memory. It then clears the project's old rows and bulk-copies
    ''' the new ones inside one transaction. Any failure shows a message and returns False.
    ''' </summary>
    Private Function PublishPj_MPXJ(ByVal project As net.sf.mpxj.ProjectFile, _
       Optional ByVal StatusPreliminaryMessage As String = "", Optional ByRef _pjSQLID As Integer = -1, Optional ByVal IsSubPrj As Boolean = False) As Boolean

        Dim publishRes As Boolean = True

        ' The local holds the negation of SM.UltraDontPublishDetailResources. When it is True,
        ' every named resource and every assignment with a resource is published; when it is
        ' False, only those that pass the project-type or flag test below are published.
        Dim UltraDontPublishDetailResources As Boolean = Not SM.UltraDontPublishDetailResources
        Try
            ' Exit Try jumps to the final Return, so a Nothing project leaves without writing and
            ' returns publishRes, which is still True.
            If project Is Nothing Then Exit Try

            Dim sdFunc As New dsSmetaSSTableAdapters.SPAdapter
            sdFunc.Connection = UltraXLS.CommonMisc.db


            Dim projectname As String = project.getProjectProperties.getProjectTitle
            ' Shortens long titles for the progress text: a 20-character title becomes its first
            ' 13 characters plus "..", 15 characters in all. Titles of 15 characters or fewer are
            ' kept.
            If projectname.Length > 15 Then
                projectname = String.Concat(projectname.Substring(0, 13), "..")
            End If
            DALREBEX_Main.ShowProgress(My.Resources.messages.SqlSyn_publshPj)


            Dim _tsd_row As dsMSP.MSP_TIMEPHASED_DATARow

            Dim projname As String = project.getProjectProperties.getName
            Dim PRJ As New PmProject
            Dim pp As New ProjectProperties(DALREBEX_Main.CurPj)
            Dim Pcode As String = pp.Code
            Dim projectType As String = pp.ProjType

            ' The project code from the document's ProjectProperties is required; without it the
            ' user is told and nothing is published. When a PmProject with that code exists, its
            ' name replaces the file's name.
            If Not String.IsNullOrEmpty(Pcode) Then
                PRJ = PmProject.GetByCode(Pcode)
                If PRJ.SObjectId <> 0 Then
                    projname = PRJ.Name
                End If
            Else
                MsgBox(My.Resources.messages.SqlSyn_EmptyCode, MsgBoxStyle.Information, projname)
                Return False
            End If

            ' Task 0 is read by ID and its GUID identifies the project to ProjId. If a file has no
            ' task 0, the outer handler reports the failure.
            Dim ProjTaskZero = project.getTaskByID(New java.lang.Integer(0))
            Dim projSqlID As Integer

            ' The stored procedure maps the project code and the upper-cased GUID of task 0 to the
            ' SQL project ID returned in projSqlID. Every row built below carries that ID, and it
            ' is also handed back through _pjSQLID.
            storedProcAdapter.ProjId(Pcode, ProjTaskZero.getGUID.toString.ToUpper, projSqlID)
            _pjSQLID = projSqlID
            ' Long command timeout on the stored-procedure adapter. It is set after ProjId has run
            ' and before Clear is issued in the transaction.
            storedProcAdapter.AllCommandsTimeout = 4800

            Dim outlineCodeDict As New Dictionary(Of String, String)
            ' Outline codes must be published first. This call fills outlineCodeDict with
            ' type+number+full-name keys mapped to lookup GUIDs, which PublishResource_MPXJ and
            ' PublishTask_MPXJ use for their outline-code GUID columns. A failed lookup update
            ' aborts the publish.
            If Not PublishOultineCode_MPXJ(project, outlineCodeDict) Then
                Return False
            End If


            ' All rows are first collected in memory; nothing reaches the project tables until the
            ' transaction below.
            Dim resources As New dsMSP.MSP_RESOURCESDataTable
            Dim threadTaskId As Integer

            ' Resources without a name are skipped. PublishResource_MPXJ may switch a work
            ' resource to material on the MPXJ object itself, and that change later affects
            ' GetAsgCalendar for the resource's assignments, because resources are processed
            ' before tasks.
            For Each r As net.sf.mpxj.Resource In project.getResources()
                If Not r.getName Is Nothing Then
                    ' Detail-resource filter: a resource is published when the negated setting is
                    ' True, the project type equals the "СТМ" literal, or resource flag 17 is set.
                    If UltraDontPublishDetailResources OrElse projectType = "СТМ" OrElse r.getFlag(17) Then
                        resources.Rows.Add(PublishResource_MPXJ(resources, r, projSqlID, outlineCodeDict))
                    End If
                End If
            Next


            Dim tasks As New MSP_TASKS.MSP_TASKSDataTable

            Dim assn As New MSP_ASSN.MSP_ASSIGNMENTSDataTable
            Dim timephased As New dsMSP.MSP_TIMEPHASED_DATADataTable

            ' Task 0 is skipped by the task loop below, so it is published only when the file
            ' shows the project summary task.
            If project.getProjectProperties.getShowProjectSummaryTask Then
                tasks.Rows.Add(PublishTask_MPXJ(tasks, project.getTaskByID(New java.lang.Integer(0)), projSqlID, outlineCodeDict))
            End If

            For Each t As net.sf.mpxj.Task In project.getTasks()
                ' Skips Nothing and blank rows, task ID 0, inactive tasks and external tasks. Only
                ' the remaining tasks produce task, assignment and timephased rows.
                If Not t Is Nothing AndAlso Not t.getNull AndAlso Not t.getID.intValue = 0 AndAlso t.getActive AndAlso Not t.getExternalTask Then

                    DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_1, StatusPreliminaryMessage, projectname))
                    ' DoEvents lets the progress display repaint during the long loop, and it also
                    ' lets other UI events run while the publish is in progress.
                    System.Windows.Forms.Application.DoEvents()

                    tasks.Rows.Add(PublishTask_MPXJ(tasks, t, projSqlID, outlineCodeDict))
                    ' The task's unique ID, not its row ID, links the task row to its assignment
                    ' and timephased rows.
                    threadTaskId = t.getUniqueID.intValue

                    Dim threadTaskGuid As String = t.getGUID.toString.ToUpper
                    Dim assnList As java.util.List = t.getResourceAssignments()

                    Dim baseCalendar As java.util.Calendar = java.util.Calendar.getInstance()
                    For i As Integer = 0 To assnList.size - 1

                        Dim Aasn As net.sf.mpxj.ResourceAssignment = assnList.get(i)

                        If Not Aasn.getResource Is Nothing Then
                            ' Same detail filter as for resources, using assignment flag 20.
                            ' Assignments whose resource is Nothing are never published, so no row
                            ' refers to a missing resource.
                            If UltraDontPublishDetailResources OrElse projectType = "СТМ" OrElse Aasn.getFlag(20) Then


                                ' The resource's unique ID and GUID are copied onto every
                                ' timephased row of this assignment.
                                Dim tresId As Integer = Aasn.getResourceUniqueID.intValue
                                Dim tresGuid As String = Aasn.getResource.getGUID.toString.ToUpper

                                Dim Scale As Integer = 1
                                ' Adds the assignment row first, then walks the assignment day by
                                ' day to build its timephased rows.
                                assn.Rows.Add(PublishAssn_MPXJ(assn, Aasn, projSqlID, threadTaskId, Scale))

                                ' Both ends are date-only values from JavaDateToDate. The finish
                                ' first goes through GetRealFinish with the assignment's calendar,
                                ' so a finish at the start of a working day counts as the previous
                                ' working day instead of adding an empty day.
                                Dim dtStart As Date = JavaDateToDate(Aasn.getStart).Value
                                Dim dtFinish As Date = JavaDateToDate(GetRealFinish(GetAsgCalendar(Aasn), Aasn.getFinish)).Value
                                Dim assnguid As String = Aasn.getGUID.toString.ToUpper
                                ' The work and actual-work series drive the rows. Baseline series
                                ' 0–3, 6, 9 and 10 fill extra columns, while the slots for
                                ' baselines 4, 5, 7 and 8 are filled from actual and combined work
                                ' below.
                                Dim tphdWork As java.util.List = Aasn.getTimephasedWork()
                                Dim tphdActWork As java.util.List = Aasn.getTimephasedActualWork()
                                Dim tphdCost As java.util.List = Aasn.getTimephasedCost()
                                Dim tphdActCost As java.util.List = Aasn.getTimephasedActualCost()
                                Dim tphdBaseLineWork As java.util.List = Aasn.getTimephasedBaselineWork(0)
                                Dim tphdBaseLine1Work As java.util.List = Aasn.getTimephasedBaselineWork(1)
                                Dim tphdBaseLine2Work As java.util.List = Aasn.getTimephasedBaselineWork(2)
                                Dim tphdBaseLine3Work As java.util.List = Aasn.getTimephasedBaselineWork(3)
                                Dim tphdBaseLine6Work As java.util.List = Aasn.getTimephasedBaselineWork(6)
                                Dim tphdBaselineLine9Work As java.util.List = Aasn.getTimephasedBaselineWork(9)
                                Dim tphdBaselineLine10Work As java.util.List = Aasn.getTimephasedBaselineWork(10)
                                Dim tphdBaseLineCost As java.util.List = Aasn.getTimephasedBaselineCost(0)
                                Dim tphdBaseLine1Cost As java.util.List = Aasn.getTimephasedBaselineCost(1)
                                Dim tphdBaseLine2Cost As java.util.List = Aasn.getTimephasedBaselineCost(2)
                                Dim tphdBaseLine3Cost As java.util.List = Aasn.getTimephasedBaselineCost(3)
                                Dim tphdBaseLine6Cost As java.util.List = Aasn.getTimephasedBaselineCost(6)
                                Dim tphdBaselineLine9Cost As java.util.List = Aasn.getTimephasedBaselineCost(9)
                                Dim tphdBaselineLine10Cost As java.util.List = Aasn.getTimephasedBaselineCost(10)

                                Dim TsItervals_Work As New TSIntervals(TSIntervals.eMode.AsIs)
                                Dim TsItervals_Cost As New TSIntervals(TSIntervals.eMode.AsIs)

                                Dim TsItervals_BS0_W As New TSIntervals(TSIntervals.eMode.AsIs)

                                ' d runs over whole days from start to real finish inclusive; a
                                ' start of 3 March and a finish of 7 March give five iterations.
                                Dim d As Date = dtStart
                                While d <= dtFinish
                                    ' Work is passed as TSDtype.work (10000) and actual work as
                                    ' TSDtype.ActualWork (10001), which also gives them separate
                                    ' cache_TSD entries.
                                    Dim _Work As Double? = GetTSValue(Aasn, d, tphdWork, TSDtype.work)
                                    Dim _ActualWork As Double? = GetTSValue(Aasn, d, tphdActWork, TSDtype.ActualWork)

                                    ' A day gets a row only when at least one of the two series
                                    ' has a value on it; days outside every timephased item are
                                    ' left out.
                                    If Not _ActualWork Is Nothing OrElse Not _Work Is Nothing Then

                                        ' NewMSP_TIMEPHASED_DATARow creates a detached row with
                                        ' the table's schema; the row is added only after all of
                                        ' its columns are set.
                                        _tsd_row = timephased.NewMSP_TIMEPHASED_DATARow

                                        _tsd_row.PROJ_ID = projSqlID
                                        _tsd_row.RES_UID = tresId
                                        _tsd_row.TASK_UID = threadTaskId
                                        _tsd_row.ASSN_GUID = assnguid
                                        _tsd_row.TASK_GUID = threadTaskGuid
                                        _tsd_row.RES_GUID = tresGuid

                                        _tsd_row.TD_START = d.Date 'Time part removed
                                        ' Each row covers one calendar day, from midnight to 23:59
                                        ' of the same day.
                                        _tsd_row.TD_FINISH = _tsd_row.TD_START.AddDays(1).AddMinutes(-1)

                                        Dim actW As Double = 0
                                        Dim orgActW As Double = 0
                                        ' ASSN_WORK holds the actual value plus the work-series
                                        ' value for the day: actual 3 and work 5 give
                                        ' ASSN_ACT_WORK 3 and ASSN_WORK 8. With no actual value,
                                        ' ASSN_ACT_WORK stays unset and ASSN_WORK is the work
                                        ' value alone.
                                        If Not _ActualWork Is Nothing Then
                                            orgActW = _ActualWork
                                            _tsd_row.ASSN_ACT_WORK = CDec(_ActualWork)
                                            actW = _ActualWork
                                            If Not _Work Is Nothing Then
                                                actW += _Work
                                            End If
                                            _tsd_row.ASSN_WORK = CDec(actW)
                                        Else
                                            ' Only _Work has a value in this branch, because of
                                            ' the condition above.
                                            actW = _Work
                                            _tsd_row.ASSN_WORK = CDec(actW)
                                        End If

                                        ' Assignment totals as MPXJ reports them; they turn the
                                        ' day's amounts into fractions of the total for the cost
                                        ' columns.
                                        Dim workDur As Double = Aasn.getWork.getDuration
                                        Dim actualWorkDur As Double = Aasn.getActualWork.getDuration

                                        Dim _workH As Double = 0
                                        ' _workH is the day's share of total work: with total work
                                        ' 40 and a day value of 8 it is 0.2. A zero total leaves
                                        ' it at 0 instead of dividing by zero.
                                        If Not workDur.Equals(0) Then _workH = actW / workDur

                                        ' _ActWorkH is the same share for actual work; it is 0
                                        ' when the assignment has no actual work.
                                        Dim _ActWorkH As Double = IIf(actualWorkDur.Equals(0), 0, orgActW / actualWorkDur)

                                        ' Baseline columns take that baseline's own per-day value
                                        ' for this date, or 0 when the series has nothing there.
                                        ' The type codes are the TSDtype baseline values, so
                                        ' IsTPHDisWrong compares against the matching baseline
                                        ' finish.
                                        _tsd_row.ASSN_BASE_WORK = SetTSValueToTD(Aasn, d, tphdBaseLineWork, 10010)
                                        _tsd_row.ASSN_BASE1_WORK = SetTSValueToTD(Aasn, d, tphdBaseLine1Work, 10011)
                                        _tsd_row.ASSN_BASE2_WORK = SetTSValueToTD(Aasn, d, tphdBaseLine2Work, 10012)
                                        _tsd_row.ASSN_BASE3_WORK = SetTSValueToTD(Aasn, d, tphdBaseLine3Work, 10013)
                                        _tsd_row.ASSN_BASE_COST = SetTSValueToTD(Aasn, d, tphdBaseLineCost, 20010)
                                        _tsd_row.ASSN_BASE1_COST = SetTSValueToTD(Aasn, d, tphdBaseLine1Cost, 20011)
                                        _tsd_row.ASSN_BASE2_COST = SetTSValueToTD(Aasn, d, tphdBaseLine2Cost, 20012)
                                        _tsd_row.ASSN_BASE3_COST = SetTSValueToTD(Aasn, d, tphdBaseLine3Cost, 20013)

                                        ' Slots 4 and 5 of the baseline work columns carry the
                                        ' day's actual work and combined work rather than baseline
                                        ' values.
                                        _tsd_row.ASSN_BASE4_WORK = orgActW
                                        _tsd_row.ASSN_BASE5_WORK = actW
                                        _tsd_row.ASSN_BASE6_WORK = SetTSValueToTD(Aasn, d, tphdBaseLine6Work, 10016)
                                        '7,8 - используются для расчета текущих значений
                                        _tsd_row.ASSN_BASE7_WORK = orgActW
                                        _tsd_row.ASSN_BASE8_WORK = actW
                                        _tsd_row.ASSN_BASE9_WORK = SetTSValueToTD(Aasn, d, tphdBaselineLine9Work, 10019)
                                        _tsd_row.ASSN_BASE10_WORK = SetTSValueToTD(Aasn, d, tphdBaselineLine10Work, 10020)

                                        ' Custom costs 4 and 7 are spread by the actual-work
                                        ' share, and 5 and 8 by the work share: with _ActWorkH at
                                        ' 0.2 and cost 4 at 1,000, the day gets 200. A Nothing
                                        ' custom cost leaves its column unset.
                                        If Not Aasn.getCost(4) Is Nothing Then
                                            _tsd_row.ASSN_BASE4_COST = _ActWorkH * Aasn.getCost(4).doubleValue
                                        End If
                                        If Not Aasn.getCost(5) Is Nothing Then
                                            _tsd_row.ASSN_BASE5_COST = _workH * Aasn.getCost(5).doubleValue
                                        End If
                                        ' Custom cost fields 6, 9 and 10 only decide whether the
                                        ' column is filled. The value itself is the timephased
                                        ' baseline 6, 9 or 10 cost for the day.
                                        If Not Aasn.getCost(6) Is Nothing Then
                                            _tsd_row.ASSN_BASE6_COST = SetTSValueToTD(Aasn, d, tphdBaseLine6Cost, 20016) 'не выбирал значений в строительном плане из выпадающего списка, а руками вписывал цены
                                        End If
                                        If Not Aasn.getCost(7) Is Nothing Then
                                            _tsd_row.ASSN_BASE7_COST = _ActWorkH * Aasn.getCost(7).doubleValue
                                        End If
                                        If Not Aasn.getCost(8) Is Nothing Then
                                            _tsd_row.ASSN_BASE8_COST = _workH * Aasn.getCost(8).doubleValue
                                        End If
                                        If Not Aasn.getCost(9) Is Nothing Then
                                            _tsd_row.ASSN_BASE9_COST = SetTSValueToTD(Aasn, d, tphdBaselineLine9Cost, 20019)
                                        End If
                                        If Not Aasn.getCost(10) Is Nothing Then
                                            _tsd_row.ASSN_BASE10_COST = SetTSValueToTD(Aasn, d, tphdBaselineLine10Cost, 20020)
                                        End If
                                        timephased.Rows.Add(_tsd_row)

                                    End If
                                    d = d.AddDays(1)
                                End While

                                ' cache_TSD is keyed only by type code. Clearing it before the
                                ' extra baseline rows and again after them keeps this assignment's
                                ' cached amounts from being returned for the next assignment.
                                cache_TSD.Clear()
                                ' Adds rows for baseline days outside the assignment's current
                                ' span; days inside it already got their baseline columns in the
                                ' loop above.
                                Add_BS0_BS3_Rows_MPXJ(Aasn, timephased, projSqlID)

                                cache_TSD.Clear()


                            End If
                        End If
                    Next
                End If

            Next

            ' Lets the UI catch up once before the database phase starts.
            System.Windows.Forms.Application.DoEvents()

            ' The project's rows are cleared in one transaction with the writes below, so a failed
            ' write (the transaction is then disposed uncommitted) leaves the rows as they were.
            Using trans As SqlClient.SqlTransaction = _connTrs.BeginTransaction, s As New SqlClient.SqlBulkCopy(_connTrs, SqlClient.SqlBulkCopyOptions.Default, trans)
                ' The stored-procedure adapter and the bulk copy both take part in trans. A
                ' command on a connection with an open local transaction must carry that
                ' transaction, so this call has to come before Clear.
                storedProcAdapter.SetTransaction(trans)
                storedProcAdapter.Clear(projSqlID)
                ' Bulk-copy timeout in seconds, applied to each WriteToServer call.
                s.BulkCopyTimeout = 1000

                Try
                    DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_2, StatusPreliminaryMessage, projectname))
                    System.Windows.Forms.Application.DoEvents()

                    ' Tables are written in order: resources, tasks, assignments, timephased data.
                    ' One SqlBulkCopy is reused by switching DestinationTableName. Without column
                    ' mappings, columns map by ordinal, so each DataTable's column order must
                    ' match its target table.
                    s.DestinationTableName = "MSP.RESOURCES"
                    s.WriteToServer(resources)
                Catch ex As Exception
                    Dim strErrColumns As String = String.Empty
                    Try
                        ' Tries to dump the resource rows to an XML file for inspection. Any
                        ' failure of the dump is ignored so that the error message still appears.
                        resources.WriteXml("J:\ARPS\err.txt")
                    Catch
                    End Try

                    DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_21, projectname))
                    MsgBox(String.Format(My.Resources.messages.SqlSyn_ShowProgress_Msg, vbCrLf, ex.ToString), MsgBoxStyle.OkOnly, String.Format(My.Resources.messages.SqlSyn_ShowProgress_MsgRes, project.getProjectProperties.getName))
                    Return False
                End Try

                Try
                    DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_3, StatusPreliminaryMessage, projectname))
                    System.Windows.Forms.Application.DoEvents()

                    s.DestinationTableName = "MSP.TASKS"
                    s.WriteToServer(tasks)
                Catch ex As Exception
                    DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_31, projectname))
                    publishRes = False
                    MsgBox(String.Format(My.Resources.messages.SqlSyn_ShowProgress_Msg, vbCrLf, ex.ToString), MsgBoxStyle.OkOnly, String.Format(My.Resources.messages.SqlSyn_ShowProgress_MsgTasks, project.getProjectProperties.getName))
                    Return False

                End Try


                Try
                    DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_4, StatusPreliminaryMessage, projectname))
                    System.Windows.Forms.Application.DoEvents()

                    s.DestinationTableName = "MSP.ASSIGNMENTS"
                    s.WriteToServer(assn)
                Catch ex As Exception
                    DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_41, projectname))
                    publishRes = False

                    MsgBox(String.Format(My.Resources.messages.SqlSyn_ShowProgress_Msg, vbCrLf, ex.ToString), MsgBoxStyle.OkOnly, String.Format(My.Resources.messages.SqlSyn_ShowProgress_MsgAsg, project.getProjectProperties.getName))
                    Return False

                End Try

                Try
                    DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_5, StatusPreliminaryMessage, projectname))
                    System.Windows.Forms.Application.DoEvents()
                    s.DestinationTableName = "MSP.TIMEPHASED_DATA"
                    s.WriteToServer(timephased)
                Catch ex As Exception
                    DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_ShowProgress_51, projectname))
                    publishRes = False

                    MsgBox(String.Format(My.Resources.messages.SqlSyn_ShowProgress_Msg, vbCrLf, ex.ToString), MsgBoxStyle.OkOnly, String.Format(My.Resources.messages.SqlSyn_ShowProgress_MsgTime, project.getProjectProperties.getName))
                    Return False
                End Try

                ' Commit runs only after all four copies have succeeded; Close then ends the bulk
                ' copy before disposal.
                trans.Commit()
                s.Close()

            End Using

            ' Marks the document as published through ProjectProperties and resets the MS Project
            ' status bar, but only after a committed write.
            If Not publishRes Then Return False
            pp.Publish()
            PPInterop.application.ActiveProject.Application.StatusBar = False


        Catch ex As Exception
            MsgBox(ex.ToString())
            Return False
        End Try

        Return publishRes
    End Function

    ''' <summary>
    ''' Public entry for per-day values; it forwards its arguments unchanged to GetTSValue_.
    ''' </summary>
    Public Function GetTSValue(ByVal asg As net.sf.mpxj.ResourceAssignment,
                               ByVal dt As Date, ByVal ts As java.util.List,
                               ByVal TSfieldType As Integer) As Double?
        Return GetTSValue_(asg, dt, ts, TSfieldType)
    End Function
    ''' <summary>
    ''' Returns the amount of a timephased series that falls on calendar day dt, or Nothing when dt
    ''' lies outside the series. Normally each item's total is spread evenly over its calendar days,
    ''' weekends included. When the last item ends after the relevant finish, IsTPHDisWrong switches
    ''' to an even spread of the whole list from its first start up to that finish.
    ''' </summary>
    Public Function GetTSValue_(ByVal asg As net.sf.mpxj.ResourceAssignment,
                               ByVal dt As Date, ByVal ts As java.util.List,
                               ByVal TSfieldType As Integer) As Double?

        ' A missing or empty list, or a Nothing assignment, means no value. Callers treat that as
        ' "no row" or as 0.
        If ts Is Nothing OrElse ts.size = 0 OrElse asg Is Nothing Then Return Nothing

        Dim FinishDate As Date

        Dim cal As java.util.Calendar = java.util.Calendar.getInstance
        Dim clnd As net.sf.mpxj.ProjectCalendar


        If IsTPHDisWrong(asg, ts, TSfieldType) Then
            Dim SumTaskTPHDstart As Date? = JavaDateToDate(ts.get(0).Start)
            Dim dtStart As Date = SumTaskTPHDstart.Value


            ' Fallback: every day on or after the first item's start gets the same average. For
            ' items totalling 40 hours, a first start on Monday and an assignment finish of
            ' Saturday 00:00, the one-minute step makes the finish Friday, DayCount is 5, and each
            ' day gets 8.
            If dt >= dtStart Then
                cal.setTime(asg.getFinish)
                cal.add(java.util.Calendar.MINUTE, -1)

                Dim FinishDate__ As Date? = JavaDateToDate(cal.getTime)
                FinishDate = FinishDate__
                Dim DayCount As Integer = GetAsgListItemWorkingDays(dtStart, FinishDate)
                Dim amnt As Double = 0
                For k As Integer = 0 To ts.size - 1
                    amnt += GetTotalAmount(ts.get(k).TotalAmount)
                Next
                Return amnt / DayCount

            Else
                Return Nothing
            End If

        Else

            ' The assignment's calendar is fetched once and used for all the items.
            clnd = GetAsgCalendar(asg)

            For i As Integer = 0 To ts.size - 1

                Dim ti As net.sf.mpxj.TimephasedItem = ts.get(i)

                Dim tiStart As DateTime = JavaDateToDate(ti.getStart).Value
                ' Item finishes go through GetRealFinish, so an end at a working-day boundary
                ' belongs to the previous working day. Both ends are then reduced to dates.
                cal.setTime(GetRealFinish(clnd, ti.getFinish))
                Dim tiFinish As DateTime = JavaDateToDate(cal.getTime).Value

                ' Items are scanned in list order, and the first item whose start-to-finish days
                ' contain dt is used. Later items that overlap the same day are reached only
                ' through the look-ahead below.
                If tiStart <= dt AndAlso tiFinish >= dt Then


                    Dim cachkeys As KeyValuePair(Of Date, Double?)
                    ' Cache hit: if the last item computed for this type started at the same
                    ' moment, and dt is not that item's last day, the stored per-day amount is
                    ' returned without recounting. The last day is always recomputed because it
                    ' may add following items.
                    If cache_TSD.TryGetValue(TSfieldType, cachkeys) Then
                        If cachkeys.Key = tiStart Then
                            If tiFinish = dt Then
                            Else
                                Return cachkeys.Value
                            End If

                        End If
                    End If


                    ' Inclusive calendar-day count of the item; the 3rd to the 7th gives 5.
                    Dim DayCount As Integer = GetAsgListItemWorkingDays(tiStart, tiFinish)

                    Dim _amount As Double = 0

                    ' On the item's last day, other items ending on that day are added in full,
                    ' and an item that starts that day and runs on adds one day's share. Item A,
                    ' days 1–5 with 40, gives 8 a day; an item ending on day 5 with 2 and one
                    ' running days 5–9 with 25 make day 5 worth 8 + 2 + 5 = 15.
                    If tiFinish = dt Then

                        If Not ti.getTotalAmount Is Nothing AndAlso Not DayCount.Equals(0) Then
                            _amount = GetTotalAmount(ti.getTotalAmount) / DayCount
                        End If

                        For k As Integer = i + 1 To ts.size - 1

                            Dim ti1 As net.sf.mpxj.TimephasedItem = ts.get(k)
                            Dim tiFinish1 As java.util.Date = GetRealFinish(clnd, ti1.getFinish)

                            If JavaDateToDate(tiFinish1) = tiFinish Then
                                If Not ti1.getTotalAmount Is Nothing Then
                                    _amount += GetTotalAmount(ti1.getTotalAmount)
                                End If

                            ElseIf JavaDateToDate(ti1.getStart) = tiFinish AndAlso JavaDateToDate(tiFinish1) > tiFinish Then

                                Dim DayCount1 As Integer = GetAsgListItemWorkingDays(tiFinish, JavaDateToDate(tiFinish1))
                                If Not ti1.getTotalAmount Is Nothing AndAlso Not DayCount1.Equals(0) Then
                                    _amount += GetTotalAmount(ti1.getTotalAmount) / DayCount1
                                End If
                                Exit For
                            Else
                                ' The look-ahead stops at the first item that matches neither
                                ' case, so it relies on the list being in time order.
                                Exit For
                            End If
                        Next
                    Else
                        If Not ti.getTotalAmount Is Nothing AndAlso Not DayCount.Equals(0) Then
                            _amount = GetTotalAmount(ti.getTotalAmount) / DayCount
                        End If
                    End If

                    ' Stores the item start and the amount for this type. Any exception while
                    ' storing is ignored, so caching never changes the value returned.
                    Try
                        Dim keyVal As New KeyValuePair(Of Date, Double?)(tiStart, _amount)
                        If cache_TSD.ContainsKey(TSfieldType) Then
                            cache_TSD(TSfieldType) = keyVal
                        Else
                            cache_TSD.Add(TSfieldType, keyVal)
                        End If
                    Catch ex As Exception
                    End Try

                    Return _amount
                Else
                    Continue For
                End If
            Next
        End If

        ' Reached when dt lies in no item.
        Return Nothing

    End Function

    ''' <summary>
    ''' Returns True when the list's last item, after GetRealFinish, ends after the finish that
    ''' governs the series. Baseline codes 10010–10020 and 20010–20020 use the finish of that
    ''' baseline, its index being the last two digits minus 10; other codes use the assignment's
    ''' finish. The list must be non-empty, which GetTSValue_ checks before calling.
    ''' </summary>
    Shared Function IsTPHDisWrong(ByVal asg As net.sf.mpxj.ResourceAssignment, ByVal ts As java.util.List, ByVal TSfieldType As Integer) As Boolean
        If asg Is Nothing OrElse ts Is Nothing Then Return False
        Dim asgFinish As java.util.Date = asg.getFinish

        Select Case TSfieldType
            Case 10010, 20010
                asgFinish = asg.getBaselineFinish
            Case 10011, 20011
                asgFinish = asg.getBaselineFinish(1)
            Case 10012, 20012
                asgFinish = asg.getBaselineFinish(2)
            Case 10013, 20013
                asgFinish = asg.getBaselineFinish(3)
            Case 10014, 20014
                asgFinish = asg.getBaselineFinish(4)
            Case 10015, 20015
                asgFinish = asg.getBaselineFinish(5)
            Case 10016, 20016
                asgFinish = asg.getBaselineFinish(6)
            Case 10017, 20017
                asgFinish = asg.getBaselineFinish(7)
            Case 10018, 20018
                asgFinish = asg.getBaselineFinish(8)
            Case 10019, 20019
                asgFinish = asg.getBaselineFinish(9)
            Case 10020, 20020
                asgFinish = asg.getBaselineFinish(10)
        End Select

        Return GetRealFinish(GetAsgCalendar(asg), ts.get(ts.size - 1).Finish).compareTo(asgFinish) > 0
    End Function

    ''' <summary>
    ''' Picks the calendar used to read item finishes. A work resource uses the assignment's own
    ''' calendar when it has one; any other resource type, or a work assignment without its own
    ''' calendar, uses the project's baseline calendar.
    ''' </summary>
    Public Shared Function GetAsgCalendar(ByVal asg As net.sf.mpxj.ResourceAssignment) As net.sf.mpxj.ProjectCalendar
        If asg Is Nothing Then Return Nothing

        Dim clnd As net.sf.mpxj.ProjectCalendar

        If asg.getResource.getType.compareTo(net.sf.mpxj.ResourceType.WORK) = 0 Then
            If Not asg.getCalendar Is Nothing Then
                clnd = asg.getCalendar
            Else
                clnd = asg.getParentFile.getBaselineCalendar
            End If
        Else
            clnd = asg.getParentFile.getBaselineCalendar
        End If


        Return clnd
    End Function


    ''' <summary>
    ''' Turns an end instant into the last moment that still belongs to the work, so an item ending
    ''' at the start of a day is not counted on that day. With no calendar the finish is returned
    ''' unchanged. If reading the calendar throws, the finish is returned as adjusted so far.
    ''' </summary>
    Public Shared Function GetRealFinish(ByVal clnd As net.sf.mpxj.ProjectCalendar, ByVal finish As java.util.Date) As java.util.Date
        If clnd Is Nothing Then Return finish
        ' A fresh Java Calendar holds the finish while it is adjusted, so the caller's Date is not
        ' modified.
        Dim cal As java.util.Calendar = java.util.Calendar.getInstance
        cal.setTime(finish)
        Dim fDayofWeek As Short
        Dim prevDayNum As Short

        Try
            ' Java's DAY_OF_WEEK starts at 1, so subtracting one gives the zero-based day number
            ' passed to Day.getInstance.
            fDayofWeek = CShort(cal.get(java.util.Calendar.DAY_OF_WEEK) - 1)

            'Child и дочерние задачи в разных календарях...
            Dim DayCalandarHours As net.sf.mpxj.ProjectCalendarHours = clnd.getCalendarHours(net.sf.mpxj.Day.getInstance(fDayofWeek))
            ' Non-working day: a finish at exactly midnight is moved back one minute, so Sunday
            ' 00:00 becomes Saturday 23:59 and the day itself is not counted.
            If DayCalandarHours.size = 0 Then
                If cal.get(java.util.Calendar.HOUR_OF_DAY) = 0 AndAlso cal.get(java.util.Calendar.MINUTE) = 0 Then
                    cal.add(java.util.Calendar.MINUTE, -1)
                End If
            Else
                Dim calForHours As java.util.Calendar = java.util.Calendar.getInstance

                calForHours.setTime(DayCalandarHours.get(0).getStart)
                ' The finish coincides with the start of the first working period of that day, so
                ' no work has fallen on that day yet.
                If calForHours.get(java.util.Calendar.HOUR_OF_DAY) = cal.get(java.util.Calendar.HOUR_OF_DAY) AndAlso calForHours.get(java.util.Calendar.MINUTE) = cal.get(java.util.Calendar.MINUTE) Then
                    '// previous day
                    prevDayNum = CShort(IIf(fDayofWeek = 0, 6, fDayofWeek - 1))
                    Dim prevDayCalandarHours As net.sf.mpxj.ProjectCalendarHours = clnd.getCalendarHours(net.sf.mpxj.Day.getInstance(prevDayNum))
                    ' Previous day non-working: subtracts the period start's hours, then its
                    ' minutes plus one, which lands on 23:59 of the previous day; Monday 08:00
                    ' becomes Sunday 23:59.
                    If prevDayCalandarHours.size = 0 Then
                        cal.add(java.util.Calendar.HOUR_OF_DAY, -calForHours.get(java.util.Calendar.HOUR_OF_DAY))
                        cal.add(java.util.Calendar.MINUTE, -(calForHours.get(java.util.Calendar.MINUTE) + 1))
                    Else
                        ' Previous day working: moves to the previous day at the end of its last
                        ' working period; Tuesday 08:00, with Monday ending at 17:00, becomes
                        ' Monday 17:00.
                        calForHours.setTime(prevDayCalandarHours.get(prevDayCalandarHours.size - 1).getEnd)
                        cal.add(java.util.Calendar.DAY_OF_MONTH, -1)
                        cal.set(java.util.Calendar.HOUR_OF_DAY, calForHours.get(java.util.Calendar.HOUR_OF_DAY))
                        cal.set(java.util.Calendar.MINUTE, calForHours.get(java.util.Calendar.MINUTE))
                    End If
                End If
            End If
        Catch ex As Exception
        End Try

        ' Returns the adjusted Calendar time as a new Date.
        Return cal.getTime
    End Function

    ''' <summary>
    ''' Counts calendar days inclusive, weekends included: the 3rd to the 7th gives 5, equal dates
    ''' give 1, and a finish before the start gives 0. With time parts present, TimeSpan.Days counts
    ''' only whole days.
    ''' </summary>
    Shared Function GetAsgListItemWorkingDays(ByVal start As Date, ByVal finish As Date) As Integer
        If finish < start Then Return 0
        Return (finish - start).Days + 1
    End Function

    ''' <summary>
    ''' Converts a timephased amount to a plain number. A Duration in minutes ("m") becomes hours
    ''' rounded to six decimals, so 480 m gives 8. Any other Duration returns its number unchanged,
    ''' a java Double is rounded to five decimals, and anything else, Nothing included, gives 0.
    ''' </summary>
    Shared Function GetTotalAmount(ByVal Amount As Object) As Double
        If TypeOf (Amount) Is net.sf.mpxj.Duration Then
            Dim t As net.sf.mpxj.Duration = DirectCast(Amount, net.sf.mpxj.Duration)
            If t.getUnits.getName = "m" Then
                Return Math.Round(CDbl(t.getDuration) / 60, 6)
            Else
                ' Amount.Duration is resolved late-bound on the Duration object.
                Return CDbl(Amount.Duration)
            End If
        ElseIf TypeOf (Amount) Is java.lang.Double Then
            ' The five-decimal rounding keeps floating-point noise out of the money values passed
            ' on.
            Return Math.Round(CDbl(DirectCast(Amount, java.lang.Double).doubleValue), 5)
        End If

        Return 0
    End Function

    ''' <summary>
    ''' Wraps GetTSValue for DataRow columns. A missing list, or a day without a value, gives 0 as a
    ''' Decimal, so baseline columns hold zero instead of staying unset.
    ''' </summary>
    Function SetTSValueToTD(ByVal asg As net.sf.mpxj.ResourceAssignment, ByVal dt As Date, ByVal ts As java.util.List, ByVal TSfieldType As Integer) As Object
        If ts Is Nothing Then Return 0D

        Dim tsV As Double? = GetTSValue(asg, dt, ts, TSfieldType)

        If tsV Is Nothing Then
            Return 0D

        Else
            Return tsV
        End If
    End Function

    ''' <summary>
    ''' Builds, but does not add, an MSP_TASKS row from an MPXJ task; the caller adds it to the
    ''' table. Dates arrive date-only through JavaDateToDate and stay unset when missing. Durations
    ''' and work are copied as the raw MPXJ numbers, in whatever units the file uses.
    ''' </summary>
    Public Shared Function PublishTask_MPXJ(ByVal tasks As MSP_TASKS.MSP_TASKSDataTable,
                                      ByVal t As net.sf.mpxj.Task,
                                      ByVal prjId As Integer, ByRef dict As Dictionary(Of String, String)) As MSP_TASKS.MSP_TASKSRow

        Dim r As MSP_TASKS.MSP_TASKSRow = tasks.NewMSP_TASKSRow
        r.PROJ_ID = prjId
        Dim hoursPerDay As Double = t.getParentFile.getProjectProperties.getMinutesPerDay.intValue / 60
        If hoursPerDay.Equals(0) Then hoursPerDay = 1
        Dim d As Date?

        ' CInt rounds the duration number to the nearest integer, with halves going to the even
        ' number.
        r.TASK_ACT_DUR = CInt(t.getActualDuration.getDuration)

        ' A missing date leaves its column unset (DBNull) rather than writing a default date.
        d = JavaDateToDate(t.getActualFinish)
        If d.HasValue Then r.TASK_ACT_FINISH = d.Value

        d = JavaDateToDate(t.getActualStart)
        If d.HasValue Then r.TASK_ACT_START = d.Value

        ' Baseline costs 0–10 and custom costs are read without null checks, so these getters must
        ' return a number for every task.
        r.TASK_BASE_COST = CDec(t.getBaselineCost.doubleValue)
        r.TASK_BASE1_COST = CDec(t.getBaselineCost(1).doubleValue)
        r.TASK_BASE2_COST = CDec(t.getBaselineCost(2).doubleValue)
        r.TASK_BASE3_COST = CDec(t.getBaselineCost(3).doubleValue)
        r.TASK_BASE4_COST = CDec(t.getBaselineCost(4).doubleValue)
        r.TASK_BASE5_COST = CDec(t.getBaselineCost(5).doubleValue)
        r.TASK_BASE6_COST = CDec(t.getBaselineCost(6).doubleValue)
        r.TASK_BASE7_COST = CDec(t.getBaselineCost(7).doubleValue)
        r.TASK_BASE8_COST = CDec(t.getBaselineCost(8).doubleValue)
        r.TASK_BASE9_COST = CDec(t.getBaselineCost(9).doubleValue)
        r.TASK_BASE10_COST = CDec(t.getBaselineCost(10).doubleValue)

        r.TASK_COST = CDec(t.getCost.doubleValue)
        r.TASK_COST1 = CDec(t.getCost(1).doubleValue)
        r.TASK_COST2 = CDec(t.getCost(2).doubleValue)
        r.TASK_COST3 = CDec(t.getCost(3).doubleValue)
        r.TASK_COST4 = CDec(t.getCost(4).doubleValue)
        r.TASK_COST5 = CDec(t.getCost(5).doubleValue)
        r.TASK_COST6 = CDec(t.getCost(6).doubleValue)
        r.TASK_COST7 = CDec(t.getCost(7).doubleValue)
        r.TASK_COST8 = CDec(t.getCost(8).doubleValue)
        r.TASK_COST9 = CDec(t.getCost(9).doubleValue)
        r.TASK_COST10 = CDec(t.getCost(10).doubleValue)

        d = JavaDateToDate(t.getDate(1))
        If d.HasValue Then r.TASK_DATE1 = d.Value

        d = JavaDateToDate(t.getDate(2))
        If d.HasValue Then r.TASK_DATE2 = d.Value

        d = JavaDateToDate(t.getDate(3))
        If d.HasValue Then r.TASK_DATE3 = d.Value

        d = JavaDateToDate(t.getDate(4))
        If d.HasValue Then r.TASK_DATE4 = d.Value

        d = JavaDateToDate(t.getDate(5))
        If d.HasValue Then r.TASK_DATE5 = d.Value

        d = JavaDateToDate(t.getDate(6))
        If d.HasValue Then r.TASK_DATE6 = d.Value

        d = JavaDateToDate(t.getDate(7))
        If d.HasValue Then r.TASK_DATE7 = d.Value

        d = JavaDateToDate(t.getDate(8))
        If d.HasValue Then r.TASK_DATE8 = d.Value

        d = JavaDateToDate(t.getDate(9))
        If d.HasValue Then r.TASK_DATE9 = d.Value

        d = JavaDateToDate(t.getDate(10))
        If d.HasValue Then r.TASK_DATE10 = d.Value

        d = JavaDateToDate(t.getDeadline)
        If d.HasValue Then r.TASK_DEADLINE = d.Value

        ' Durations are checked for Nothing because a missing one would otherwise throw on
        ' getDuration.
        If Not t.getDuration Is Nothing Then r.TASK_DUR = CInt(t.getDuration.getDuration)

        If Not t.getDuration(1) Is Nothing Then r.TASK_DUR1 = CInt(t.getDuration(1).getDuration)
        If Not t.getDuration(2) Is Nothing Then r.TASK_DUR2 = CInt(t.getDuration(2).getDuration)
        If Not t.getDuration(3) Is Nothing Then r.TASK_DUR3 = CInt(t.getDuration(3).getDuration)
        If Not t.getDuration(4) Is Nothing Then r.TASK_DUR4 = CInt(t.getDuration(4).getDuration)
        If Not t.getDuration(5) Is Nothing Then r.TASK_DUR5 = CInt(t.getDuration(5).getDuration)
        If Not t.getDuration(6) Is Nothing Then r.TASK_DUR6 = CInt(t.getDuration(6).getDuration)
        If Not t.getDuration(7) Is Nothing Then r.TASK_DUR7 = CInt(t.getDuration(7).getDuration)
        If Not t.getDuration(8) Is Nothing Then r.TASK_DUR8 = CInt(t.getDuration(8).getDuration)
        If Not t.getDuration(9) Is Nothing Then r.TASK_DUR9 = CInt(t.getDuration(9).getDuration)
        If Not t.getDuration(10) Is Nothing Then r.TASK_DUR10 = CInt(t.getDuration(10).getDuration)

        d = JavaDateToDate(t.getFinish)
        If d.HasValue Then r.TASK_FINISH_DATE = d.Value

        r.TASK_FIXED_COST = CDec(t.getFixedCost.doubleValue)

        r.TASK_FLAG1 = t.getFlag(1)
        r.TASK_FLAG2 = t.getFlag(2)
        r.TASK_FLAG3 = t.getFlag(3)
        r.TASK_FLAG4 = t.getFlag(4)
        r.TASK_FLAG5 = t.getFlag(5)
        r.TASK_FLAG6 = t.getFlag(6)
        r.TASK_FLAG7 = t.getFlag(7)
        r.TASK_FLAG8 = t.getFlag(8)
        r.TASK_FLAG9 = t.getFlag(9)
        r.TASK_FLAG10 = t.getFlag(10)
        r.TASK_FLAG11 = t.getFlag(11)
        r.TASK_FLAG12 = t.getFlag(12)
        r.TASK_FLAG13 = t.getFlag(13)
        r.TASK_FLAG14 = t.getFlag(14)
        r.TASK_FLAG15 = t.getFlag(15)
        r.TASK_FLAG16 = t.getFlag(16)
        r.TASK_FLAG17 = t.getFlag(17)
        r.TASK_FLAG18 = t.getFlag(18)
        r.TASK_FLAG19 = t.getFlag(19)
        r.TASK_FLAG20 = t.getFlag(20)

        ' GUIDs are stored upper-case throughout, so task, parent, assignment and resource GUIDs
        ' compare equal as strings across the four tables.
        r.TASK_GUID = t.getGUID.toString.ToUpper

        ' Only tasks below the top outline level get a parent GUID.
        If t.getOutlineLevel.intValue > 0 Then
            r.TASK_PARENT_GUID = t.getParentTask.getGUID.toString.ToUpper
        End If

        r.TASK_ID = t.getID.intValue
        r.TASK_IS_MILESTONE = t.getMilestone
        r.TASK_IS_SUMMARY = t.getSummary
        ' Name, text and hyperlink strings are copied exactly as MPXJ returns them, Nothing
        ' included.
        r.TASK_NAME = t.getName

        r.TASK_NUM1 = CDec(t.getNumber(1).doubleValue)
        r.TASK_NUM2 = CDec(t.getNumber(2).doubleValue)
        r.TASK_NUM3 = CDec(t.getNumber(3).doubleValue)
        r.TASK_NUM4 = CDec(t.getNumber(4).doubleValue)
        r.TASK_NUM5 = CDec(t.getNumber(5).doubleValue)
        r.TASK_NUM6 = CDec(t.getNumber(6).doubleValue)
        r.TASK_NUM7 = CDec(t.getNumber(7).doubleValue)
        r.TASK_NUM8 = CDec(t.getNumber(8).doubleValue)
        r.TASK_NUM9 = CDec(t.getNumber(9).doubleValue)
        r.TASK_NUM10 = CDec(t.getNumber(10).doubleValue)
        r.TASK_NUM11 = CDec(t.getNumber(11).doubleValue)
        r.TASK_NUM12 = CDec(t.getNumber(12).doubleValue)
        r.TASK_NUM13 = CDec(t.getNumber(13).doubleValue)
        r.TASK_NUM14 = CDec(t.getNumber(14).doubleValue)
        r.TASK_NUM15 = CDec(t.getNumber(15).doubleValue)
        r.TASK_NUM16 = CDec(t.getNumber(16).doubleValue)
        r.TASK_NUM17 = CDec(t.getNumber(17).doubleValue)
        r.TASK_NUM18 = CDec(t.getNumber(18).doubleValue)
        r.TASK_NUM19 = CDec(t.getNumber(19).doubleValue)
        r.TASK_NUM20 = CDec(t.getNumber(20).doubleValue)

        r.TASK_OUTLINE_LEVEL = t.getOutlineLevel.intValue
        r.TASK_OUTLINE_NUM = t.getOutlineNumber

        ' Percent values are narrowed to Short.
        r.TASK_PCT_COMP = t.getPercentageComplete.shortValue
        r.TASK_PCT_WORK_COMP = t.getPercentageWorkComplete.shortValue
        r.TASK_PHY_PCT_COMP = t.getPhysicalPercentComplete.shortValue
        r.TASK_REM_DUR = CInt(t.getRemainingDuration.getDuration)

        d = JavaDateToDate(t.getStart)
        If d.HasValue Then r.TASK_START_DATE = d.Value

        r.TASK_TEXT1 = t.getText(1)
        r.TASK_TEXT2 = t.getText(2)
        r.TASK_TEXT3 = t.getText(3)
        r.TASK_TEXT4 = t.getText(4)
        r.TASK_TEXT5 = t.getText(5)
        r.TASK_TEXT6 = t.getText(6)
        r.TASK_TEXT7 = t.getText(7)
        r.TASK_TEXT8 = t.getText(8)
        r.TASK_TEXT9 = t.getText(9)
        r.TASK_TEXT10 = t.getText(10)
        r.TASK_TEXT11 = t.getText(11)
        r.TASK_TEXT12 = t.getText(12)
        r.TASK_TEXT13 = t.getText(13)
        r.TASK_TEXT14 = t.getText(14)
        r.TASK_TEXT15 = t.getText(15)
        r.TASK_TEXT16 = t.getText(16)
        r.TASK_TEXT17 = t.getText(17)
        r.TASK_TEXT18 = t.getText(18)
        r.TASK_TEXT19 = t.getText(19)
        r.TASK_TEXT20 = t.getText(20)
        r.TASK_TEXT21 = t.getText(21)
        r.TASK_TEXT22 = t.getText(22)
        r.TASK_TEXT23 = t.getText(23)
        r.TASK_TEXT24 = t.getText(24)
        r.TASK_TEXT25 = t.getText(25)
        r.TASK_TEXT26 = t.getText(26)
        r.TASK_TEXT27 = t.getText(27)
        r.TASK_TEXT28 = t.getText(28)
        r.TASK_TEXT29 = t.getText(29)
        r.TASK_TEXT30 = t.getText(30)

        ' This unique ID is the same value written as TASK_UID on the assignment and timephased
        ' rows.
        r.TASK_UID = t.getUniqueID.intValue

        r.TASK_WBS = t.getWBS

        ' Work values are the raw duration numbers; their unit is not converted.
        r.TASK_REM_WORK = CDec(t.getRemainingWork.getDuration)
        r.TASK_WORK = CDec(t.getWork.getDuration)
        r.TASK_ACT_WORK = CDec(t.getActualWork.getDuration)

        r.TASK_BASE_WORK = CDec(t.getBaselineWork.getDuration)
        r.TASK_BASE1_WORK = CDec(t.getBaselineWork(1).getDuration)
        r.TASK_BASE2_WORK = CDec(t.getBaselineWork(2).getDuration)
        r.TASK_BASE3_WORK = CDec(t.getBaselineWork(3).getDuration)
        r.TASK_BASE4_WORK = CDec(t.getBaselineWork(4).getDuration)
        r.TASK_BASE5_WORK = CDec(t.getBaselineWork(5).getDuration)
        r.TASK_BASE6_WORK = CDec(t.getBaselineWork(6).getDuration)
        r.TASK_BASE7_WORK = CDec(t.getBaselineWork(7).getDuration)
        r.TASK_BASE8_WORK = CDec(t.getBaselineWork(8).getDuration)
        r.TASK_BASE9_WORK = CDec(t.getBaselineWork(9).getDuration)
        r.TASK_BASE10_WORK = CDec(t.getBaselineWork(10).getDuration)

        Dim str As String = String.Empty

        ' Task outline-code keys are "0" (task type) + code number + full value path, so outline
        ' code 3 with value "A.B" looks up "03A.B". A value not in the dictionary leaves the GUID
        ' column unset.
        If dict.TryGetValue(String.Concat("01", t.getOutlineCode(1)), str) Then
            r.TASK_OUTLINECODE1_GUID = str
        End If
        If dict.TryGetValue(String.Concat("02", t.getOutlineCode(2)), str) Then
            r.TASK_OUTLINECODE2_GUID = str
        End If
        If dict.TryGetValue(String.Concat("03", t.getOutlineCode(3)), str) Then
            r.TASK_OUTLINECODE3_GUID = str
        End If
        If dict.TryGetValue(String.Concat("04", t.getOutlineCode(4)), str) Then
            r.TASK_OUTLINECODE4_GUID = str
        End If
        If dict.TryGetValue(String.Concat("05", t.getOutlineCode(5)), str) Then
            r.TASK_OUTLINECODE5_GUID = str
        End If
        If dict.TryGetValue(String.Concat("06", t.getOutlineCode(6)), str) Then
            r.TASK_OUTLINECODE6_GUID = str
        End If
        If dict.TryGetValue(String.Concat("07", t.getOutlineCode(7)), str) Then
            r.TASK_OUTLINECODE7_GUID = str
        End If
        If dict.TryGetValue(String.Concat("08", t.getOutlineCode(8)), str) Then
            r.TASK_OUTLINECODE8_GUID = str
        End If
        If dict.TryGetValue(String.Concat("09", t.getOutlineCode(9)), str) Then
            r.TASK_OUTLINECODE9_GUID = str
        End If
        ' Code 10 uses "0" + "10", matching the key built from OUTLINE_TYPE and OUTLINE_NUMBER in
        ' PublishOultineCode_MPXJ.
        If dict.TryGetValue(String.Concat("010", t.getOutlineCode(10)), str) Then
            r.TASK_OUTLINECODE10_GUID = str
        End If

        ' Notes are cut to at most 254 characters; shorter notes are kept whole.
        r.TASK_NOTES = t.getNotes.Substring(0, IIf(t.getNotes.Length > 254, 254, t.getNotes.Length))

        ' The parent unique ID is set whenever a parent exists, independent of the outline-level
        ' test used for the parent GUID.
        If Not t.getParentTask Is Nothing Then r.TASK_PARENT_UID = t.getParentTask.getUniqueID.intValue
        ' True when MPXJ links the task to a subproject.
        r.TASK_IS_SUBPROJ = Not t.getSubProject Is Nothing

        ' TASK_INDEX repeats the row ID.
        r.TASK_INDEX = t.getID.intValue
        r.TASK_OVERTIME_COST = CDec(t.getOvertimeCost.doubleValue)

        If Not t.getOvertimeWork Is Nothing Then r.TASK_OVERTIME_WORK = CDec(t.getOvertimeWork.getDuration)

        r.TASK_ACT_OVERTIME_COST = CDec(t.getActualOvertimeCost.doubleValue)
        r.TASK_ACT_OVERTIME_WORK = CDec(t.getActualOvertimeWork.getDuration)

        If Not t.getDurationVariance Is Nothing Then r.TASK_DUR_VARIANCE = CDec(t.getDurationVariance.getDuration)

        r.TASK_START_VARIANCE = CDec(t.getStartVariance.getDuration)
        r.TASK_FINISH_VARIANCE = CDec(t.getFinishVariance.getDuration)
        r.TASK_COST_VARIANCE = CDec(t.getCostVariance.doubleValue)
        r.TASK_WORK_VARIANCE = CDec(t.getWorkVariance.getDuration)
        ' Priority is stored as its numeric value.
        r.TASK_PRIORITY = CShort(t.getPriority.getValue)

        If Not t.getACWP Is Nothing Then r.TASK_ACWP = CDec(t.getACWP.doubleValue)
        If Not t.getBCWP Is Nothing Then r.TASK_BCWP = CDec(t.getBCWP.doubleValue)
        If Not t.getBCWS Is Nothing Then r.TASK_BCWS = CDec(t.getBCWS.doubleValue)
        If Not t.getCV Is Nothing Then r.TASK_CV = CDec(t.getCV.doubleValue)
        If Not t.getSV Is Nothing Then r.TASK_SV = CDec(t.getSV.doubleValue)

        d = JavaDateToDate(t.getEarlyFinish)
        If d.HasValue Then r.TASK_EARLY_FINISH = d.Value

        d = JavaDateToDate(t.getEarlyStart)
        If d.HasValue Then r.TASK_EARLY_START = d.Value

        d = JavaDateToDate(t.getLateFinish)
        If d.HasValue Then r.TASK_LATE_FINISH = d.Value

        d = JavaDateToDate(t.getLateStart)
        If d.HasValue Then r.TASK_LATE_START = d.Value


        r.TASK_LEVELING_DELAY = CDec(t.getLevelingDelay.getDuration)

        r.TASK_HYPERLINK = t.getHyperlink
        r.TASK_HYPERLINK_ADDRESS = t.getHyperlinkAddress
        r.TASK_HYPERLINK_SUBADDRESS = t.getHyperlinkSubAddress

        r.TASK_IGNORES_RES_CALENDAR = t.getIgnoreResourceCalendar
        r.TASK_IS_EFFORT_DRIVEN = t.getEffortDriven
        r.TASK_IS_EXTERNAL = t.getExternalTask

        ' Task mode value 0 is stored as manually scheduled.
        r.TASK_IS_MANUALLY_SCHEDULED = t.getTaskMode.getValue = 0
        r.TASK_IS_ACTIVE = t.getActive
        r.TASK_IS_MARKED = t.getMarked
        r.TASK_IS_OVERALLOCATED = t.getOverAllocated
        r.TASK_IS_CRITICAL = t.getCritical

        If Not t.getTotalSlack Is Nothing Then r.TASK_TOTAL_SLACK = CDec(t.getTotalSlack.getDuration)

        If Not t.getFreeSlack Is Nothing Then r.TASK_FREE_SLACK = CDec(t.getFreeSlack.getDuration)

        If Not t.getBaselineDuration Is Nothing Then r.TASK_BASE_DUR = CInt(t.getBaselineDuration.getDuration)
        If Not t.getBaselineDuration(1) Is Nothing Then r.TASK_BASE1_DUR = CInt(t.getBaselineDuration(1).getDuration)
        If Not t.getBaselineDuration(2) Is Nothing Then r.TASK_BASE2_DUR = CInt(t.getBaselineDuration(2).getDuration)
        If Not t.getBaselineDuration(3) Is Nothing Then r.TASK_BASE3_DUR = CInt(t.getBaselineDuration(3).getDuration)
        If Not t.getBaselineDuration(4) Is Nothing Then r.TASK_BASE4_DUR = CInt(t.getBaselineDuration(4).getDuration)
        If Not t.getBaselineDuration(5) Is Nothing Then r.TASK_BASE5_DUR = CInt(t.getBaselineDuration(5).getDuration)
        If Not t.getBaselineDuration(6) Is Nothing Then r.TASK_BASE6_DUR = CInt(t.getBaselineDuration(6).getDuration)
        If Not t.getBaselineDuration(7) Is Nothing Then r.TASK_BASE7_DUR = CInt(t.getBaselineDuration(7).getDuration)
        If Not t.getBaselineDuration(8) Is Nothing Then r.TASK_BASE8_DUR = CInt(t.getBaselineDuration(8).getDuration)
        If Not t.getBaselineDuration(9) Is Nothing Then r.TASK_BASE9_DUR = CInt(t.getBaselineDuration(9).getDuration)
        If Not t.getBaselineDuration(10) Is Nothing Then r.TASK_BASE10_DUR = CInt(t.getBaselineDuration(10).getDuration)

        d = JavaDateToDate(t.getBaselineFinish)
        If d.HasValue Then r.TASK_BASE_FINISH = d.Value

        d = JavaDateToDate(t.getBaselineFinish(1))
        If d.HasValue Then r.TASK_BASE1_FINISH = d.Value

        d = JavaDateToDate(t.getBaselineFinish(2))
        If d.HasValue Then r.TASK_BASE2_FINISH = d.Value

        d = JavaDateToDate(t.getBaselineFinish(3))
        If d.HasValue Then r.TASK_BASE3_FINISH = d.Value

        d = JavaDateToDate(t.getBaselineFinish(4))
        If d.HasValue Then r.TASK_BASE4_FINISH = d.Value

        d = JavaDateToDate(t.getBaselineFinish(5))
        If d.HasValue Then r.TASK_BASE5_FINISH = d.Value

        d = JavaDateToDate(t.getBaselineFinish(6))
        If d.HasValue Then r.TASK_BASE6_FINISH = d.Value

        d = JavaDateToDate(t.getBaselineFinish(7))
        If d.HasValue Then r.TASK_BASE7_FINISH = d.Value

        d = JavaDateToDate(t.getBaselineFinish(8))
        If d.HasValue Then r.TASK_BASE8_FINISH = d.Value

        d = JavaDateToDate(t.getBaselineFinish(9))
        If d.HasValue Then r.TASK_BASE9_FINISH = d.Value

        d = JavaDateToDate(t.getBaselineFinish(10))
        If d.HasValue Then r.TASK_BASE10_FINISH = d.Value

        d = JavaDateToDate(t.getBaselineStart)
        If d.HasValue Then r.TASK_BASE_START = d.Value

        d = JavaDateToDate(t.getBaselineStart(1))
        If d.HasValue Then r.TASK_BASE1_START = d.Value

        d = JavaDateToDate(t.getBaselineStart(2))
        If d.HasValue Then r.TASK_BASE2_START = d.Value

        d = JavaDateToDate(t.getBaselineStart(3))
        If d.HasValue Then r.TASK_BASE3_START = d.Value

        d = JavaDateToDate(t.getBaselineStart(4))
        If d.HasValue Then r.TASK_BASE4_START = d.Value

        d = JavaDateToDate(t.getBaselineStart(5))
        If d.HasValue Then r.TASK_BASE5_START = d.Value

        d = JavaDateToDate(t.getBaselineStart(6))
        If d.HasValue Then r.TASK_BASE6_START = d.Value

        d = JavaDateToDate(t.getBaselineStart(7))
        If d.HasValue Then r.TASK_BASE7_START = d.Value

        d = JavaDateToDate(t.getBaselineStart(8))
        If d.HasValue Then r.TASK_BASE8_START = d.Value

        d = JavaDateToDate(t.getBaselineStart(9))
        If d.HasValue Then r.TASK_BASE9_START = d.Value

        d = JavaDateToDate(t.getBaselineStart(10))
        If d.HasValue Then r.TASK_BASE10_START = d.Value

        ' Only the baseline 0 fixed cost is null-checked; baselines 1–10 are read directly.
        If Not t.getBaselineFixedCost Is Nothing Then
            r.TASK_BASE_FIXED_COST = CDec(t.getBaselineFixedCost.doubleValue)
        End If
        r.TASK_BASE1_FIXED_COST = CDec(t.getBaselineFixedCost(1).doubleValue)
        r.TASK_BASE2_FIXED_COST = CDec(t.getBaselineFixedCost(2).doubleValue)
        r.TASK_BASE3_FIXED_COST = CDec(t.getBaselineFixedCost(3).doubleValue)
        r.TASK_BASE4_FIXED_COST = CDec(t.getBaselineFixedCost(4).doubleValue)
        r.TASK_BASE5_FIXED_COST = CDec(t.getBaselineFixedCost(5).doubleValue)
        r.TASK_BASE6_FIXED_COST = CDec(t.getBaselineFixedCost(6).doubleValue)
        r.TASK_BASE7_FIXED_COST = CDec(t.getBaselineFixedCost(7).doubleValue)
        r.TASK_BASE8_FIXED_COST = CDec(t.getBaselineFixedCost(8).doubleValue)
        r.TASK_BASE9_FIXED_COST = CDec(t.getBaselineFixedCost(9).doubleValue)
        r.TASK_BASE10_FIXED_COST = CDec(t.getBaselineFixedCost(10).doubleValue)


        ' Accrual values are stored as Short codes, and only when present.
        If Not t.getBaselineFixedCostAccrual Is Nothing Then
            r.TASK_BASE_FIXED_COST_ACCRUAL = CShort(t.getBaselineFixedCostAccrual.getValue)
        End If
        If Not t.getBaselineFixedCostAccrual(1) Is Nothing Then
            r.TASK_BASE1_FIXED_COST_ACCRUAL = CShort(t.getBaselineFixedCostAccrual(1).getValue)
        End If
        If Not t.getBaselineFixedCostAccrual(2) Is Nothing Then
            r.TASK_BASE2_FIXED_COST_ACCRUAL = CShort(t.getBaselineFixedCostAccrual(2).getValue)
        End If
        If Not t.getBaselineFixedCostAccrual(3) Is Nothing Then
            r.TASK_BASE3_FIXED_COST_ACCRUAL = CShort(t.getBaselineFixedCostAccrual(3).getValue)
        End If
        If Not t.getBaselineFixedCostAccrual(4) Is Nothing Then
            r.TASK_BASE4_FIXED_COST_ACCRUAL = CShort(t.getBaselineFixedCostAccrual(4).getValue)
        End If
        If Not t.getBaselineFixedCostAccrual(5) Is Nothing Then
            r.TASK_BASE5_FIXED_COST_ACCRUAL = CShort(t.getBaselineFixedCostAccrual(5).getValue)
        End If
        If Not t.getBaselineFixedCostAccrual(6) Is Nothing Then
            r.TASK_BASE6_FIXED_COST_ACCRUAL = CShort(t.getBaselineFixedCostAccrual(6).getValue)
        End If
        If Not t.getBaselineFixedCostAccrual(7) Is Nothing Then
            r.TASK_BASE7_FIXED_COST_ACCRUAL = CShort(t.getBaselineFixedCostAccrual(7).getValue)
        End If
        If Not t.getBaselineFixedCostAccrual(8) Is Nothing Then
            r.TASK_BASE8_FIXED_COST_ACCRUAL = CShort(t.getBaselineFixedCostAccrual(8).getValue)
        End If
        If Not t.getBaselineFixedCostAccrual(9) Is Nothing Then
            r.TASK_BASE9_FIXED_COST_ACCRUAL = CShort(t.getBaselineFixedCostAccrual(9).getValue)
        End If
        If Not t.getBaselineFixedCostAccrual(10) Is Nothing Then
            r.TASK_BASE10_FIXED_COST_ACCRUAL = CShort(t.getBaselineFixedCostAccrual(10).getValue)
        End If
        Return r
    End Function

    ''' <summary>
    ''' Builds an MSP_ASSIGNMENTS row from an MPXJ assignment, using the caller's project ID and
    ''' task unique ID. GUIDs, dates and raw work numbers follow the same conventions as
    ''' PublishTask_MPXJ.
    ''' </summary>
    Public Shared Function PublishAssn_MPXJ(ByVal assignments As MSP_ASSN.MSP_ASSIGNMENTSDataTable, _
     ByVal a As net.sf.mpxj.ResourceAssignment, _
      ByVal prjId As Integer, ByVal taskUid As Integer, ByVal scale As Integer) As MSP_ASSN.MSP_ASSIGNMENTSRow

        Dim r As MSP_ASSN.MSP_ASSIGNMENTSRow = assignments.NewMSP_ASSIGNMENTSRow
        Dim d As Date?
        r.PROJ_ID = prjId
        r.TASK_UID = taskUid

        ' The resource must not be Nothing; PublishPj_MPXJ passes only assignments that have one.
        r.RES_UID = a.getResource.getUniqueID.intValue
        r.ASSN_GUID = a.getGUID.toString.ToUpper
        r.TASK_GUID = a.getTask.getGUID.toString.ToUpper
        r.RES_GUID = a.getResource.getGUID.toString.ToUpper

        ' Dates go through JavaDateToDate and so lose their time of day.
        d = JavaDateToDate(a.getActualFinish)
        If d.HasValue Then r.ASSN_ACT_FINISH = d.Value

        d = JavaDateToDate(a.getActualStart)
        If d.HasValue Then r.ASSN_ACT_START = d.Value

        r.ASSN_BASE_COST = CDec(a.getBaselineCost.doubleValue)
        r.ASSN_BASE1_COST = CDec(a.getBaselineCost(1).doubleValue)
        r.ASSN_BASE2_COST = CDec(a.getBaselineCost(2).doubleValue)
        r.ASSN_BASE3_COST = CDec(a.getBaselineCost(3).doubleValue)
        r.ASSN_BASE4_COST = CDec(a.getBaselineCost(4).doubleValue)
        r.ASSN_BASE5_COST = CDec(a.getBaselineCost(5).doubleValue)
        r.ASSN_BASE6_COST = CDec(a.getBaselineCost(6).doubleValue)
        r.ASSN_BASE7_COST = CDec(a.getBaselineCost(7).doubleValue)
        r.ASSN_BASE8_COST = CDec(a.getBaselineCost(8).doubleValue)
        r.ASSN_BASE9_COST = CDec(a.getBaselineCost(9).doubleValue)
        r.ASSN_BASE10_COST = CDec(a.getBaselineCost(10).doubleValue)

        ' Only the baseline 0 start and finish are copied for assignments.
        d = JavaDateToDate(a.getBaselineFinish)
        If d.HasValue Then r.ASSN_BASE_FINISH = d.Value

        d = JavaDateToDate(a.getBaselineStart)
        If d.HasValue Then r.ASSN_BASE_START = d.Value

        r.ASSN_COST = CDec(a.getCost.doubleValue)
        r.ASSN_COST1 = CDec(a.getCost(1).doubleValue)
        r.ASSN_COST2 = CDec(a.getCost(2).doubleValue)
        r.ASSN_COST3 = CDec(a.getCost(3).doubleValue)
        r.ASSN_COST4 = CDec(a.getCost(4).doubleValue)
        r.ASSN_COST5 = CDec(a.getCost(5).doubleValue)
        r.ASSN_COST6 = CDec(a.getCost(6).doubleValue)
        r.ASSN_COST7 = CDec(a.getCost(7).doubleValue)
        r.ASSN_COST8 = CDec(a.getCost(8).doubleValue)
        r.ASSN_COST9 = CDec(a.getCost(9).doubleValue)
        r.ASSN_COST10 = CDec(a.getCost(10).doubleValue)

        d = JavaDateToDate(a.getDate(1))
        If d.HasValue Then r.ASSN_DATE1 = d.Value

        d = JavaDateToDate(a.getDate(2))
        If d.HasValue Then r.ASSN_DATE2 = d.Value

        d = JavaDateToDate(a.getDate(3))
        If d.HasValue Then r.ASSN_DATE3 = d.Value

        d = JavaDateToDate(a.getDate(4))
        If d.HasValue Then r.ASSN_DATE4 = d.Value

        d = JavaDateToDate(a.getDate(5))
        If d.HasValue Then r.ASSN_DATE5 = d.Value

        d = JavaDateToDate(a.getDate(6))
        If d.HasValue Then r.ASSN_DATE6 = d.Value

        d = JavaDateToDate(a.getDate(7))
        If d.HasValue Then r.ASSN_DATE7 = d.Value

        d = JavaDateToDate(a.getDate(8))
        If d.HasValue Then r.ASSN_DATE8 = d.Value

        d = JavaDateToDate(a.getDate(9))
        If d.HasValue Then r.ASSN_DATE9 = d.Value

        d = JavaDateToDate(a.getDate(10))
        If d.HasValue Then r.ASSN_DATE10 = d.Value

        d = JavaDateToDate(a.getFinish)
        If d.HasValue Then r.ASSN_FINISH_DATE = d.Value

        r.ASSN_FLAG1 = a.getFlag(1)
        r.ASSN_FLAG2 = a.getFlag(2)
        r.ASSN_FLAG3 = a.getFlag(3)
        r.ASSN_FLAG4 = a.getFlag(4)
        r.ASSN_FLAG5 = a.getFlag(5)
        r.ASSN_FLAG6 = a.getFlag(6)
        r.ASSN_FLAG7 = a.getFlag(7)
        r.ASSN_FLAG8 = a.getFlag(8)
        r.ASSN_FLAG9 = a.getFlag(9)
        r.ASSN_FLAG10 = a.getFlag(10)

        r.ASSN_FLAG11 = a.getFlag(11)
        r.ASSN_FLAG12 = a.getFlag(12)
        r.ASSN_FLAG13 = a.getFlag(13)
        r.ASSN_FLAG14 = a.getFlag(14)
        r.ASSN_FLAG15 = a.getFlag(15)
        r.ASSN_FLAG16 = a.getFlag(16)
        r.ASSN_FLAG17 = a.getFlag(17)
        r.ASSN_FLAG18 = a.getFlag(18)
        r.ASSN_FLAG19 = a.getFlag(19)
        r.ASSN_FLAG20 = a.getFlag(20)

        r.ASSN_NUM1 = CDec(a.getNumber(1).doubleValue)
        r.ASSN_NUM2 = CDec(a.getNumber(2).doubleValue)
        r.ASSN_NUM3 = CDec(a.getNumber(3).doubleValue)
        r.ASSN_NUM4 = CDec(a.getNumber(4).doubleValue)
        r.ASSN_NUM5 = CDec(a.getNumber(5).doubleValue)
        r.ASSN_NUM6 = CDec(a.getNumber(6).doubleValue)
        r.ASSN_NUM7 = CDec(a.getNumber(7).doubleValue)
        r.ASSN_NUM8 = CDec(a.getNumber(8).doubleValue)
        r.ASSN_NUM9 = CDec(a.getNumber(9).doubleValue)
        r.ASSN_NUM10 = CDec(a.getNumber(10).doubleValue)
        r.ASSN_NUM11 = CDec(a.getNumber(11).doubleValue)
        r.ASSN_NUM12 = CDec(a.getNumber(12).doubleValue)
        r.ASSN_NUM13 = CDec(a.getNumber(13).doubleValue)
        r.ASSN_NUM14 = CDec(a.getNumber(14).doubleValue)
        r.ASSN_NUM15 = CDec(a.getNumber(15).doubleValue)
        r.ASSN_NUM16 = CDec(a.getNumber(16).doubleValue)
        r.ASSN_NUM17 = CDec(a.getNumber(17).doubleValue)
        r.ASSN_NUM18 = CDec(a.getNumber(18).doubleValue)
        r.ASSN_NUM19 = CDec(a.getNumber(19).doubleValue)
        r.ASSN_NUM20 = CDec(a.getNumber(20).doubleValue)

        ' Outline number, WBS and task name come from the assignment's task.
        r.ASSN_OUTLINE_NUM = a.getTask.getOutlineNumber

        ' Percent work complete is narrowed to Short and stays unset when missing.
        If Not a.getPercentageWorkComplete Is Nothing Then
            r.ASSN_PCT_WORK_COMP = a.getPercentageWorkComplete.shortValue
        End If

        r.ASSN_RES_NAME = a.getResource.getName

        d = JavaDateToDate(a.getStart)
        If d.HasValue Then r.ASSN_START_DATE = d.Value

        r.ASSN_TASK_NAME = a.getTask.getName


        ' Read from the parent task without a null check.
        r.ASSN_SUMTASK_NAME = a.getTask.getParentTask.getName()

        r.ASSN_TEXT1 = a.getText(1)
        r.ASSN_TEXT2 = a.getText(2)
        r.ASSN_TEXT3 = a.getText(3)
        r.ASSN_TEXT4 = a.getText(4)
        r.ASSN_TEXT5 = a.getText(5)
        r.ASSN_TEXT6 = a.getText(6)
        r.ASSN_TEXT7 = a.getText(7)
        r.ASSN_TEXT8 = a.getText(8)
        r.ASSN_TEXT9 = a.getText(9)
        r.ASSN_TEXT10 = a.getText(10)
        r.ASSN_TEXT11 = a.getText(11)
        r.ASSN_TEXT12 = a.getText(12)
        r.ASSN_TEXT13 = a.getText(13)
        r.ASSN_TEXT14 = a.getText(14)
        r.ASSN_TEXT15 = a.getText(15)
        r.ASSN_TEXT16 = a.getText(16)
        r.ASSN_TEXT17 = a.getText(17)
        r.ASSN_TEXT18 = a.getText(18)
        r.ASSN_TEXT19 = a.getText(19)
        r.ASSN_TEXT20 = a.getText(20)
        r.ASSN_TEXT21 = a.getText(21)
        r.ASSN_TEXT22 = a.getText(22)
        r.ASSN_TEXT23 = a.getText(23)
        r.ASSN_TEXT24 = a.getText(24)
        r.ASSN_TEXT25 = a.getText(25)
        r.ASSN_TEXT26 = a.getText(26)
        r.ASSN_TEXT27 = a.getText(27)
        r.ASSN_TEXT28 = a.getText(28)
        r.ASSN_TEXT29 = a.getText(29)
        r.ASSN_TEXT30 = a.getText(30)

        r.ASSN_WBS = a.getTask.getWBS

        r.ASSN_NOTES = a.getNotes.Substring(0, IIf(a.getNotes.Length > 254, 254, a.getNotes.Length))

        r.ASSN_UNITS = CDec(a.getUnits.doubleValue)

        ' Work values are the raw duration numbers in the assignment's units.
        r.ASSN_WORK = CDec(a.getWork.getDuration)
        r.ASSN_ACT_WORK = CDec(a.getActualWork.getDuration)
        r.ASSN_REM_WORK = CDec(a.getRemainingWork.getDuration)

        r.ASSN_BASE_WORK = CDec(a.getBaselineWork.getDuration)
        r.ASSN_BASE1_WORK = CDec(a.getBaselineWork(1).getDuration)
        r.ASSN_BASE2_WORK = CDec(a.getBaselineWork(2).getDuration)
        r.ASSN_BASE3_WORK = CDec(a.getBaselineWork(3).getDuration)
        r.ASSN_BASE4_WORK = CDec(a.getBaselineWork(4).getDuration)
        r.ASSN_BASE5_WORK = CDec(a.getBaselineWork(5).getDuration)
        r.ASSN_BASE6_WORK = CDec(a.getBaselineWork(6).getDuration)
        r.ASSN_BASE7_WORK = CDec(a.getBaselineWork(7).getDuration)
        r.ASSN_BASE8_WORK = CDec(a.getBaselineWork(8).getDuration)
        r.ASSN_BASE9_WORK = CDec(a.getBaselineWork(9).getDuration)
        r.ASSN_BASE10_WORK = CDec(a.getBaselineWork(10).getDuration)

        Return r

    End Function


    ''' <summary>
    ''' Adds timephased rows for days on which baseline 0, 1, 2, 3 or 6 has values but which lie
    ''' outside the assignment's current start-to-finish dates. Each such row fills only that
    ''' baseline's work and cost columns. Days inside the current span are skipped because
    ''' PublishPj_MPXJ already wrote them with all baseline columns. One day may get several rows,
    ''' one per baseline.
    ''' </summary>
    Private Sub Add_BS0_BS3_Rows_MPXJ(ByVal a As net.sf.mpxj.ResourceAssignment, _
                                      ByVal timephased As dsMSP.MSP_TIMEPHASED_DATADataTable, _
                                      ByVal prjId As Integer)

        Try

            Dim tsd_val As dsMSP.MSP_TIMEPHASED_DATARow
            ' Current span as dates, compared with baseline days of the same form.
            Dim dtStart As Date = JavaDateToDate(a.getStart).Value
            Dim dtFinish As Date = JavaDateToDate(a.getFinish).Value
            Dim tphd As java.util.List
            Dim tcph As java.util.List

            Dim assngGuidStr As String = a.getGUID.toString.ToUpper
            Dim resUid As Integer = a.getResourceUniqueID.intValue
            Dim resGuidStr As String = a.getResource.getGUID.toString.ToUpper
            Dim taskUid As Integer = a.getTask.getUniqueID.intValue
            Dim TaskGuidStr As String = a.getTask.getGUID.toString().ToUpper

            ' A baseline is handled only when its start is set; its finish is then expected to be
            ' set as well.
            If Not a.getBaselineStart Is Nothing Then
                Dim BaselineStart As Date = JavaDateToDate(a.getBaselineStart).Value
                Dim BaselineFinish As Date = JavaDateToDate(a.getBaselineFinish).Value

                ' tphd and tcph are reassigned for each baseline.
                tphd = a.getTimephasedBaselineWork(0)
                tcph = a.getTimephasedBaselineCost(0)

                Dim d As Date = BaselineStart
                While d <= BaselineFinish
                    ' For baseline 0 the whole current span is skipped at once by jumping to the
                    ' day after the current finish.
                    If d >= dtStart AndAlso d <= dtFinish Then
                        d = dtFinish.AddDays(1D)
                        Continue While
                    End If
                    ' Type 10010 makes IsTPHDisWrong compare against the baseline 0 finish; the
                    ' cost lookup uses 20010.
                    Dim TSvalue As Double? = GetTSValue(a, d, tphd, 10010)
                    If TSvalue.HasValue Then

                        tsd_val = timephased.NewMSP_TIMEPHASED_DATARow

                        tsd_val.PROJ_ID = prjId
                        tsd_val.RES_UID = resUid
                        tsd_val.TASK_UID = taskUid
                        tsd_val.ASSN_GUID = assngGuidStr
                        tsd_val.TASK_GUID = TaskGuidStr
                        tsd_val.RES_GUID = resGuidStr

                        ' Rows cover one calendar day, like those built in PublishPj_MPXJ.
                        tsd_val.TD_START = d.Date
                        tsd_val.TD_FINISH = tsd_val.TD_START.AddDays(1D).AddMinutes(-1D)

                        Dim BS0_val As Double = TSvalue
                        tsd_val.ASSN_BASE_WORK = BS0_val
                        tsd_val.ASSN_BASE_COST = SetTSValueToTD(a, d, tcph, 20010)
                        timephased.Rows.Add(tsd_val)
                    End If
                    d = d.AddDays(1D)
                End While
            End If

            ' Baselines 1, 2, 3 and 6 repeat the same scheme with their own indexes and type codes
            ' (10011/20011 and so on). Unlike baseline 0, they step through the current span one
            ' day at a time instead of jumping past it.
            If Not a.getBaselineStart(1) Is Nothing Then
                Dim BaselineStart As Date = JavaDateToDate(a.getBaselineStart(1)).Value
                Dim BaselineFinish As Date = JavaDateToDate(a.getBaselineFinish(1)).Value
                tphd = a.getTimephasedBaselineWork(1)
                tcph = a.getTimephasedBaselineCost(1)

                Dim d As Date = BaselineStart
                While d <= BaselineFinish
                    If d >= dtStart AndAlso d <= dtFinish Then
                        d = d.AddDays(1D)
                        Continue While
                    End If
                    Dim TSvalue1 As Double? = GetTSValue(a, d, tphd, 10011)
                    If TSvalue1.HasValue Then

                        tsd_val = timephased.NewMSP_TIMEPHASED_DATARow

                        tsd_val.PROJ_ID = prjId
                        tsd_val.RES_UID = resUid
                        tsd_val.TASK_UID = taskUid
                        tsd_val.ASSN_GUID = assngGuidStr
                        tsd_val.TASK_GUID = TaskGuidStr
                        tsd_val.RES_GUID = resGuidStr

                        tsd_val.TD_START = d.Date
                        tsd_val.TD_FINISH = tsd_val.TD_START.AddDays(1D).AddMinutes(-1D)

                        Dim BS1_val As Double = TSvalue1
                        tsd_val.ASSN_BASE1_WORK = BS1_val
                        tsd_val.ASSN_BASE1_COST = SetTSValueToTD(a, d, tcph, 20011)
                        timephased.Rows.Add(tsd_val)
                    End If
                    d = d.AddDays(1D)
                End While
            End If


            If Not a.getBaselineStart(2) Is Nothing Then
                Dim BaselineStart As Date = JavaDateToDate(a.getBaselineStart(2)).Value
                Dim BaselineFinish As Date = JavaDateToDate(a.getBaselineFinish(2)).Value
                tphd = a.getTimephasedBaselineWork(2)
                tcph = a.getTimephasedBaselineCost(2)

                Dim d As Date = BaselineStart
                While d <= BaselineFinish
                    If d >= dtStart AndAlso d <= dtFinish Then
                        d = d.AddDays(1D)
                        Continue While
                    End If
                    Dim TSvalue2 As Double? = GetTSValue(a, d, tphd, 10012)
                    If TSvalue2.HasValue Then

                        tsd_val = timephased.NewMSP_TIMEPHASED_DATARow

                        tsd_val.PROJ_ID = prjId
                        tsd_val.RES_UID = resUid
                        tsd_val.TASK_UID = taskUid
                        tsd_val.ASSN_GUID = assngGuidStr
                        tsd_val.TASK_GUID = TaskGuidStr
                        tsd_val.RES_GUID = resGuidStr

                        tsd_val.TD_START = d.Date
                        tsd_val.TD_FINISH = tsd_val.TD_START.AddDays(1D).AddMinutes(-1D)

                        Dim BS2_val As Double = TSvalue2
                        tsd_val.ASSN_BASE2_WORK = BS2_val
                        tsd_val.ASSN_BASE2_COST = SetTSValueToTD(a, d, tcph, 20012)
                        timephased.Rows.Add(tsd_val)
                    End If
                    d = d.AddDays(1D)
                End While
            End If


            If Not a.getBaselineStart(3) Is Nothing Then
                Dim BaselineStart As Date = JavaDateToDate(a.getBaselineStart(3)).Value
                Dim BaselineFinish As Date = JavaDateToDate(a.getBaselineFinish(3)).Value
                tphd = a.getTimephasedBaselineWork(3)
                tcph = a.getTimephasedBaselineCost(3)

                Dim d As Date = BaselineStart
                While d <= BaselineFinish
                    If d >= dtStart AndAlso d <= dtFinish Then
                        d = d.AddDays(1D)
                        Continue While
                    End If
                    Dim TSvalue3 As Double? = GetTSValue(a, d, tphd, 10013)
                    If TSvalue3.HasValue Then

                        tsd_val = timephased.NewMSP_TIMEPHASED_DATARow

                        tsd_val.PROJ_ID = prjId
                        tsd_val.RES_UID = resUid
                        tsd_val.TASK_UID = taskUid
                        tsd_val.ASSN_GUID = assngGuidStr
                        tsd_val.TASK_GUID = TaskGuidStr
                        tsd_val.RES_GUID = resGuidStr

                        tsd_val.TD_START = d.Date
                        tsd_val.TD_FINISH = tsd_val.TD_START.AddDays(1D).AddMinutes(-1D)

                        Dim BS3_val As Double = TSvalue3
                        tsd_val.ASSN_BASE3_WORK = BS3_val
                        tsd_val.ASSN_BASE3_COST = SetTSValueToTD(a, d, tcph, 20013)
                        timephased.Rows.Add(tsd_val)
                    End If
                    d = d.AddDays(1D)
                End While
            End If


            If Not a.getBaselineStart(6) Is Nothing Then
                Dim BaselineStart As Date = JavaDateToDate(a.getBaselineStart(6)).Value
                Dim BaselineFinish As Date = JavaDateToDate(a.getBaselineFinish(6)).Value
                tphd = a.getTimephasedBaselineWork(6)
                tcph = a.getTimephasedBaselineCost(6)

                Dim d As Date = BaselineStart
                While d <= BaselineFinish
                    If d >= dtStart AndAlso d <= dtFinish Then
                        d = d.AddDays(1D)
                        Continue While
                    End If
                    Dim TSvalue6 As Double? = GetTSValue(a, d, tphd, 10016)
                    If TSvalue6.HasValue Then

                        tsd_val = timephased.NewMSP_TIMEPHASED_DATARow

                        tsd_val.PROJ_ID = prjId
                        tsd_val.RES_UID = resUid
                        tsd_val.TASK_UID = taskUid
                        tsd_val.ASSN_GUID = assngGuidStr
                        tsd_val.TASK_GUID = TaskGuidStr
                        tsd_val.RES_GUID = resGuidStr

                        tsd_val.TD_START = d.Date
                        tsd_val.TD_FINISH = tsd_val.TD_START.AddDays(1D).AddMinutes(-1D)

                        Dim BS6_val As Double = TSvalue6
                        tsd_val.ASSN_BASE6_WORK = BS6_val
                        tsd_val.ASSN_BASE6_COST = SetTSValueToTD(a, d, tcph, 20016)
                        timephased.Rows.Add(tsd_val)
                    End If
                    d = d.AddDays(1D)
                End While
            End If

        Catch ex As Exception
            ' Rethrows unchanged, so PublishPj_MPXJ's outer handler reports the failure and
            ' returns False.
            Throw
        End Try

    End Sub


    ''' <summary>
    ''' Builds an MSP_RESOURCES row for one MPXJ resource, or returns Nothing when the resource,
    ''' table, name or dictionary is missing. It may change the resource's type on the MPXJ object
    ''' before copying fields.
    ''' </summary>
    Public Shared Function PublishResource_MPXJ(ByVal resources As dsMSP.MSP_RESOURCESDataTable, _
                                          ByVal r As net.sf.mpxj.Resource, _
                                          ByVal prjId As Integer, ByRef dict As Dictionary(Of String, String)) As dsMSP.MSP_RESOURCESRow

        If r Is Nothing OrElse resources Is Nothing OrElse r.getName Is Nothing OrElse dict Is Nothing Then Return Nothing

        Dim re As dsMSP.MSP_RESOURCESRow = resources.NewMSP_RESOURCESRow

        Dim Scale As Integer = 1
        ' A work resource with flag 17 or a material label is switched to material in the project
        ' model. Any other work resource gets the hours unit label from DALREBEX_Constants.
        If r.getType.name = net.sf.mpxj.ResourceType.WORK.name Then
            If r.getFlag(17) OrElse Not r.getMaterialLabel Is Nothing Then
                ' The change stays on the MPXJ resource for the rest of the publish, so
                ' GetAsgCalendar later treats its assignments as non-work and uses the baseline
                ' calendar.
                r.setType(net.sf.mpxj.ResourceType.MATERIAL)

            Else
                re.RES_MATERIAL_LABEL = DALREBEX_Constants.WorkUnitsHours
            End If

        End If


        re.PROJ_ID = prjId
        re.RES_UID = r.getUniqueID.intValue
        re.RES_ID = r.getID.intValue
        re.RES_NAME = r.getName
        ' Type values 0 and 1 are swapped for RES_RTYPE; any other value becomes 2.
        Select Case r.getType.getValue
            Case 0
                re.RES_RTYPE = 1
            Case 1
                re.RES_RTYPE = 0
            Case Else
                re.RES_RTYPE = 2
        End Select

        re.RES_GUID = r.getGUID.toString.ToUpper
        re.RES_CODE = r.getCode
        ' Rates store the amount only; the rate's time unit is dropped.
        re.RES_STANDARD_RATE = CDec(r.getStandardRate.getAmount)
        re.RES_OVERTIME_RATE = CDec(r.getOvertimeRate.getAmount)
        re.RES_COST_PER_USE = CDec(r.getCostPerUse.doubleValue)
        re.RES_EMAIL_ADDRESS = r.getEmailAddress
        ' An explicit material label overrides the hours label set above.
        If Not r.getMaterialLabel Is Nothing Then re.RES_MATERIAL_LABEL = r.getMaterialLabel()
        re.RES_GROUP = r.getGroup
        If IsNumeric(r.getMaxUnits.intValue) Then
            re.RES_MAX_UNITS = r.getMaxUnits.intValue
        Else
            re.RES_MAX_UNITS = 0
        End If
        ' Booking type is stored as a Byte code.
        re.RES_BOOKING_TYPE = CByte(r.getBookingType.getValue)
        re.RES_CANLEVEL = r.getCanLevel
        re.RES_HYPERLINK = r.getHyperlink
        re.RES_HYPERLINK_HREF = r.getHyperlinkAddress
        re.RES_NTACCOUNT = r.getNtAccount
        re.RES_IS_GENERIC = r.getGeneric
        re.RES_IS_TEAM = False 'Exclude resource attribute usage.
        re.RES_BASE_CALENDAR = r.getBaseCalendar
        re.RES_COST_CENTER = ""
        ' Scale is 1, so work values are stored as read.
        re.RES_WORK = CDec(r.getWork.getDuration / Scale)

        re.RES_ACT_WORK = CDec(r.getActualWork.getDuration / Scale)
        re.RES_REM_WORK = CDec(r.getRemainingWork.getDuration / Scale)
        re.RES_ACT_COST = CDec(r.getActualCost.doubleValue)
        re.RES_ACT_OVERTIME_COST = CDec(r.getOvertimeCost.doubleValue)
        re.RES_ACT_OVERTIME_WORK = CDec(r.getOvertimeWork.getDuration / Scale)

        re.RES_COST_VARIANCE = CDec(r.getCostVariance.doubleValue)
        re.RES_WORK_VARIANCE = CDec(r.getWorkVariance.getDuration / Scale)

        ' Budget columns are always written as 0.
        re.RES_BUDGET_COST = 0
        re.RES_BUDGET_WORK = 0
        If Not r.getBCWP Is Nothing Then
            re.RES_BCWP = CDec(r.getBCWP.doubleValue)
        End If
        If Not r.getBCWS Is Nothing Then
            re.RES_BCWS = CDec(r.getBCWS.doubleValue)
        End If

        Dim str As String = String.Empty

        ' Resource outline-code keys start with "1" (resource type) instead of "0"; code 2 with
        ' value "X" looks up "12X".
        If dict.TryGetValue(String.Concat("11", r.getOutlineCode(1)), str) Then
            re.RES_OUTLINECODE1_GUID = str
        End If
        If dict.TryGetValue(String.Concat("12", r.getOutlineCode(2)), str) Then
            re.RES_OUTLINECODE2_GUID = str
        End If
        If dict.TryGetValue(String.Concat("13", r.getOutlineCode(3)), str) Then
            re.RES_OUTLINECODE3_GUID = str
        End If
        If dict.TryGetValue(String.Concat("14", r.getOutlineCode(4)), str) Then
            re.RES_OUTLINECODE4_GUID = str
        End If
        If dict.TryGetValue(String.Concat("15", r.getOutlineCode(5)), str) Then
            re.RES_OUTLINECODE5_GUID = str
        End If
        If dict.TryGetValue(String.Concat("16", r.getOutlineCode(6)), str) Then
            re.RES_OUTLINECODE6_GUID = str
        End If
        If dict.TryGetValue(String.Concat("17", r.getOutlineCode(7)), str) Then
            re.RES_OUTLINECODE7_GUID = str
        End If
        If dict.TryGetValue(String.Concat("18", r.getOutlineCode(8)), str) Then
            re.RES_OUTLINECODE8_GUID = str
        End If
        If dict.TryGetValue(String.Concat("19", r.getOutlineCode(9)), str) Then
            re.RES_OUTLINECODE9_GUID = str
        End If
        If dict.TryGetValue(String.Concat("110", r.getOutlineCode(10)), str) Then
            re.RES_OUTLINECODE10_GUID = str
        End If

        re.RES_COST = CDec(r.getCost.doubleValue)

        re.RES_COST1 = CDec(r.getCost(1).doubleValue)
        re.RES_COST2 = CDec(r.getCost(2).doubleValue)
        re.RES_COST3 = CDec(r.getCost(3).doubleValue)
        re.RES_COST4 = CDec(r.getCost(4).doubleValue)
        re.RES_COST5 = CDec(r.getCost(5).doubleValue)
        re.RES_COST6 = CDec(r.getCost(6).doubleValue)
        re.RES_COST7 = CDec(r.getCost(7).doubleValue)
        re.RES_COST8 = CDec(r.getCost(8).doubleValue)
        re.RES_COST9 = CDec(r.getCost(9).doubleValue)
        re.RES_COST10 = CDec(r.getCost(10).doubleValue)

        Dim d As Date? = JavaDateToDate(r.getDate(1))
        If d.HasValue Then re.RES_DATE1 = d.Value

        d = JavaDateToDate(r.getDate(2))
        If d.HasValue Then re.RES_DATE2 = d.Value

        d = JavaDateToDate(r.getDate(3))
        If d.HasValue Then re.RES_DATE3 = d.Value

        d = JavaDateToDate(r.getDate(4))
        If d.HasValue Then re.RES_DATE4 = d.Value

        d = JavaDateToDate(r.getDate(5))
        If d.HasValue Then re.RES_DATE5 = d.Value

        d = JavaDateToDate(r.getDate(6))
        If d.HasValue Then re.RES_DATE6 = d.Value

        d = JavaDateToDate(r.getDate(7))
        If d.HasValue Then re.RES_DATE7 = d.Value

        d = JavaDateToDate(r.getDate(8))
        If d.HasValue Then re.RES_DATE8 = d.Value

        d = JavaDateToDate(r.getDate(9))
        If d.HasValue Then re.RES_DATE9 = d.Value

        d = JavaDateToDate(r.getDate(10))
        If d.HasValue Then re.RES_DATE10 = d.Value

        If Not r.getDuration(1) Is Nothing Then re.RES_DUR1 = CInt(r.getDuration(1).getDuration)
        If Not r.getDuration(2) Is Nothing Then re.RES_DUR2 = CInt(r.getDuration(2).getDuration)
        If Not r.getDuration(3) Is Nothing Then re.RES_DUR3 = CInt(r.getDuration(3).getDuration)
        If Not r.getDuration(4) Is Nothing Then re.RES_DUR4 = CInt(r.getDuration(4).getDuration)
        If Not r.getDuration(5) Is Nothing Then re.RES_DUR5 = CInt(r.getDuration(5).getDuration)
        If Not r.getDuration(6) Is Nothing Then re.RES_DUR6 = CInt(r.getDuration(6).getDuration)
        If Not r.getDuration(7) Is Nothing Then re.RES_DUR7 = CInt(r.getDuration(7).getDuration)
        If Not r.getDuration(8) Is Nothing Then re.RES_DUR8 = CInt(r.getDuration(8).getDuration)
        If Not r.getDuration(9) Is Nothing Then re.RES_DUR9 = CInt(r.getDuration(9).getDuration)
        If Not r.getDuration(10) Is Nothing Then re.RES_DUR10 = CInt(r.getDuration(10).getDuration)

        re.RES_FLAG1 = r.getFlag(1)
        re.RES_FLAG2 = r.getFlag(2)
        re.RES_FLAG3 = r.getFlag(3)
        re.RES_FLAG4 = r.getFlag(4)
        re.RES_FLAG5 = r.getFlag(5)
        re.RES_FLAG6 = r.getFlag(6)
        re.RES_FLAG7 = r.getFlag(7)
        re.RES_FLAG8 = r.getFlag(8)
        re.RES_FLAG9 = r.getFlag(9)
        re.RES_FLAG10 = r.getFlag(10)
        re.RES_FLAG11 = r.getFlag(11)
        re.RES_FLAG12 = r.getFlag(12)
        re.RES_FLAG13 = r.getFlag(13)
        re.RES_FLAG14 = r.getFlag(14)
        re.RES_FLAG15 = r.getFlag(15)
        re.RES_FLAG16 = r.getFlag(16)
        re.RES_FLAG17 = r.getFlag(17)
        re.RES_FLAG18 = r.getFlag(18)
        re.RES_FLAG19 = r.getFlag(19)
        re.RES_FLAG20 = r.getFlag(20)

        re.RES_NUM1 = CDec(r.getNumber(1).doubleValue)
        re.RES_NUM2 = CDec(r.getNumber(2).doubleValue)
        re.RES_NUM3 = CDec(r.getNumber(3).doubleValue)
        re.RES_NUM4 = CDec(r.getNumber(4).doubleValue)
        re.RES_NUM5 = CDec(r.getNumber(5).doubleValue)
        re.RES_NUM6 = CDec(r.getNumber(6).doubleValue)
        re.RES_NUM7 = CDec(r.getNumber(7).doubleValue)
        re.RES_NUM8 = CDec(r.getNumber(8).doubleValue)
        re.RES_NUM9 = CDec(r.getNumber(9).doubleValue)
        re.RES_NUM10 = CDec(r.getNumber(10).doubleValue)
        re.RES_NUM11 = CDec(r.getNumber(11).doubleValue)
        re.RES_NUM12 = CDec(r.getNumber(12).doubleValue)
        re.RES_NUM13 = CDec(r.getNumber(13).doubleValue)
        re.RES_NUM14 = CDec(r.getNumber(14).doubleValue)
        re.RES_NUM15 = CDec(r.getNumber(15).doubleValue)
        re.RES_NUM16 = CDec(r.getNumber(16).doubleValue)
        re.RES_NUM17 = CDec(r.getNumber(17).doubleValue)
        re.RES_NUM18 = CDec(r.getNumber(18).doubleValue)
        re.RES_NUM19 = CDec(r.getNumber(19).doubleValue)
        re.RES_NUM20 = CDec(r.getNumber(20).doubleValue)

        re.RES_TEXT1 = r.getText(1)
        re.RES_TEXT2 = r.getText(2)
        re.RES_TEXT3 = r.getText(3)
        re.RES_TEXT4 = r.getText(4)
        re.RES_TEXT5 = r.getText(5)
        re.RES_TEXT6 = r.getText(6)
        re.RES_TEXT7 = r.getText(7)
        re.RES_TEXT8 = r.getText(8)
        re.RES_TEXT9 = r.getText(9)
        re.RES_TEXT10 = r.getText(10)
        re.RES_TEXT11 = r.getText(11)
        re.RES_TEXT12 = r.getText(12)
        re.RES_TEXT13 = r.getText(13)
        re.RES_TEXT14 = r.getText(14)
        re.RES_TEXT15 = r.getText(15)
        re.RES_TEXT16 = r.getText(16)
        re.RES_TEXT17 = r.getText(17)
        re.RES_TEXT18 = r.getText(18)
        re.RES_TEXT19 = r.getText(19)
        re.RES_TEXT20 = r.getText(20)
        re.RES_TEXT21 = r.getText(21)
        re.RES_TEXT22 = r.getText(22)
        re.RES_TEXT23 = r.getText(23)
        re.RES_TEXT24 = r.getText(24)
        re.RES_TEXT25 = r.getText(25)
        re.RES_TEXT26 = r.getText(26)
        re.RES_TEXT27 = r.getText(27)
        re.RES_TEXT28 = r.getText(28)
        re.RES_TEXT29 = r.getText(29)
        re.RES_TEXT30 = r.getText(30)

        re.RES_BASE_WORK = CDec(r.getBaselineWork.getDuration)
        re.RES_BASE1_WORK = CDec(r.getBaselineWork(1).getDuration)
        re.RES_BASE2_WORK = CDec(r.getBaselineWork(2).getDuration)
        re.RES_BASE3_WORK = CDec(r.getBaselineWork(3).getDuration)

        re.RES_BASE4_WORK = CDec(r.getBaselineWork(4).getDuration)
        re.RES_BASE5_WORK = CDec(r.getBaselineWork(5).getDuration)
        re.RES_BASE6_WORK = CDec(r.getBaselineWork(6).getDuration)
        re.RES_BASE7_WORK = CDec(r.getBaselineWork(7).getDuration)
        re.RES_BASE8_WORK = CDec(r.getBaselineWork(8).getDuration)
        re.RES_BASE9_WORK = CDec(r.getBaselineWork(9).getDuration)
        re.RES_BASE10_WORK = CDec(r.getBaselineWork(10).getDuration)

        re.RES_BASE_COST = CDec(r.getBaselineCost.doubleValue)
        re.RES_BASE1_COST = CDec(r.getBaselineCost(1).doubleValue)
        re.RES_BASE2_COST = CDec(r.getBaselineCost(2).doubleValue)
        re.RES_BASE3_COST = CDec(r.getBaselineCost(3).doubleValue)

        re.RES_BASE4_COST = CDec(r.getBaselineCost(4).doubleValue)
        re.RES_BASE5_COST = CDec(r.getBaselineCost(5).doubleValue)
        re.RES_BASE6_COST = CDec(r.getBaselineCost(6).doubleValue)
        re.RES_BASE7_COST = CDec(r.getBaselineCost(7).doubleValue)
        re.RES_BASE8_COST = CDec(r.getBaselineCost(8).doubleValue)
        re.RES_BASE9_COST = CDec(r.getBaselineCost(9).doubleValue)
        re.RES_BASE10_COST = CDec(r.getBaselineCost(10).doubleValue)

        Return re

    End Function

    ''' <summary>
    ''' Loads the outline-code lookup rows already stored in the database, then adds rows for lookup
    ''' values of the project's "Outline Code N" custom fields that are not yet known. The new rows
    ''' are saved in a transaction, and dict ends up mapping type+number+full path to lookup GUID
    ''' for the row builders. Returns False for Nothing arguments or a failed update.
    ''' </summary>
    Public Function PublishOultineCode_MPXJ(ByVal project As net.sf.mpxj.ProjectFile, ByRef dict As Dictionary(Of String, String)) As Boolean

        If dict Is Nothing OrElse project Is Nothing Then Return False
        Dim key As String
        ' GetFullName fills the table with the stored lookups, and the same table then receives
        ' the new rows, so Update inserts only the rows added here.
        Dim tbl As dsMSP.MSP_LOOKUPSDataTable = lookupAdapter.GetFullName

        For Each dmrp As dsMSP.MSP_LOOKUPSRow In tbl.Rows
            ' Key format: OUTLINE_TYPE (0 task, 1 resource) + OUTLINE_NUMBER + full name; type 0,
            ' number 3 and "A.B" give "03A.B".
            key = String.Concat(dmrp.OUTLINE_TYPE.ToString, dmrp.OUTLINE_NUMBER.ToString, dmrp.LOOK_FULL_NAME)
            ' Dictionary.Add throws on a repeated key, so stored lookups must be unique per type,
            ' number and full name.
            dict.Add(key, dmrp.LOOK_GUID)
        Next dmrp

        For Each cf As net.sf.mpxj.CustomField In project.getCustomFields
            If Not cf.getFieldType Is Nothing Then
                Dim FieldName As String = cf.getFieldType.getName(java.util.Locale.getDefault)
                Dim OutlineNumberInt As Byte
                ' The field name must start with "Outline Code" followed by a number. Removing
                ' those 12 characters leaves the number, so "Outline Code3" gives 3 and "Outline
                ' Code10" gives 10. Other custom fields are ignored.
                If FieldName.StartsWith("Outline Code", StringComparison.OrdinalIgnoreCase) AndAlso
                   Byte.TryParse(FieldName.Remove(0, 12), OutlineNumberInt) Then

                    Dim OutliNN As Byte = 0
                    ' Resource outline codes get type 1; all others get type 0.
                    If cf.getFieldType.getFieldTypeClass.name = net.sf.mpxj.FieldTypeClass.RESOURCE.name Then OutliNN = 1

                    ' Each lookup value becomes a candidate row carrying its name, description,
                    ' code number and type.
                    For Each LtableEntry As net.sf.mpxj.mpp.CustomFieldValueItem In cf.getLookupTable
                        Dim r As dsMSP.MSP_LOOKUPSRow = tbl.NewMSP_LOOKUPSRow
                        r.LOOK_NAME = CStr(LtableEntry.getValue)
                        r.LOOK_DESCRIPTION = LtableEntry.getDescription
                        r.OUTLINE_NUMBER = OutlineNumberInt
                        r.OUTLINE_TYPE = OutliNN

                        ' FullNamePrefix starts at 1, GetFullName_MPXJ raises it once per
                        ' ancestor, and the result is stored as the level.
                        Dim FullNamePrefix As Byte = 1
                        Dim _FullName As String = String.Empty
                        Dim fullName1 As String = String.Concat(r.OUTLINE_TYPE.ToString, r.OUTLINE_NUMBER.ToString, GetFullName_MPXJ(cf.getLookupTable, LtableEntry, FullNamePrefix))

                        r.LOOK_LEVEL = FullNamePrefix

                        ' Values already stored, or already seen in this run, are skipped, so a
                        ' value keeps the GUID it had before.
                        If dict.TryGetValue(fullName1, _FullName) Then
                            Continue For
                        Else
                            ' The GUID is registered in dict before the parent check, so a value
                            ' whose parent is not found can still be looked up even though its row
                            ' is not saved.
                            r.LOOK_GUID = LtableEntry.getGUID.toString.ToUpper
                            dict.Add(fullName1, r.LOOK_GUID)

                            ' Values below level 1 need their parent's GUID, found by matching the
                            ' parent's unique ID in the same lookup table.
                            If FullNamePrefix > 1 Then
                                Dim SearchCollection = From _ltEntry As net.sf.mpxj.mpp.CustomFieldValueItem In cf.getLookupTable
                                                            Where _ltEntry.getUniqueID.intValue = LtableEntry.getParent.intValue


                                If SearchCollection.Any() Then
                                    r.LOOK_PARENT_GUID = SearchCollection.First.getGUID.toString.ToUpper
                                Else
                                    Continue For
                                End If
                            End If
                            tbl.Rows.Add(r)

                        End If
                    Next
                End If
            End If
        Next cf

        ' A local transaction on the shared connection; lookupAdapter has to join it before Update
        ' runs.
        Dim trans As SqlClient.SqlTransaction = _connTrs.BeginTransaction
        lookupAdapter.SetTransaction(trans)
        Try
            lookupAdapter.Update(tbl)
            trans.Commit()
        Catch
            ' On failure the new lookup rows are rolled back, and the whole publish stops before
            ' any project data is touched.
            trans.Rollback()
            Return False

        End Try

        Return True
    End Function

    ''' <summary>
    ''' Builds the dotted value path of an MPXJ lookup entry by following parent unique IDs upward,
    ''' adding one to level for each step. A root "A" with child "B" gives "A.B" and raises level
    ''' from 1 to 2. A Nothing argument, or a parent ID not found in the table, yields an empty
    ''' string.
    ''' </summary>
    Public Function GetFullName_MPXJ(ByVal LookupTable As net.sf.mpxj.CustomFieldLookupTable,
                                            ByVal LookupTableEntry As net.sf.mpxj.mpp.CustomFieldValueItem,
                                            ByRef level As Byte) As String
        If LookupTable Is Nothing OrElse LookupTableEntry Is Nothing Then
            Return String.Empty
        ElseIf LookupTableEntry.getParent.intValue = 0 Then
            Return CStr(LookupTableEntry.getValue)
        Else
            For Each lt As net.sf.mpxj.mpp.CustomFieldValueItem In LookupTable
                If lt.getUniqueID.intValue = LookupTableEntry.getParent.intValue Then
                    level += 1
                    Return GetFullName_MPXJ(LookupTable, lt, level) + "." + LookupTableEntry.getValue
                End If
            Next
        End If
        Return ""
    End Function


    ''' <summary>
    ''' Converts a Java Date to a local calendar date without its time. The millisecond count is
    ''' shifted by the default Java time zone's offset at that instant and turned into ticks; 22:30
    ''' UTC in a zone at +3 hours is 01:30 the next day locally, so the next day's date is returned.
    ''' Nothing stays Nothing.
    ''' </summary>
    Public Shared Function JavaDateToDate(ByVal jDate As java.util.Date) As Date?

        If jDate Is Nothing Then Return Nothing

        Dim dTime As Long = jDate.getTime
        ' getOffset at the instant itself includes any daylight-saving shift in force on that
        ' date.
        Dim timezoneOffsetMilliseconds As Integer = java.util.TimeZone.getDefault().getOffset(dTime)

        ' Milliseconds times 10,000 gives ticks; .Date then drops the time of day.
        Return New DateTime(DATE_EPOCH_TICKS + (dTime + timezoneOffsetMilliseconds) * 10000).Date
        'NOTE: this date does not match  what you see in MSProject when looking at debug window.
        'It has to be adjusted by TimeSpan.

    End Function
    ''' <summary>
    ''' Same conversion as JavaDateToDate, but it keeps the local time of day.
    ''' </summary>
    Public Shared Function JavaDateToDateTime(ByVal jDate As java.util.Date) As Date?

        If jDate Is Nothing Then Return Nothing

        Dim dTime As Long = jDate.getTime
        Dim timezoneOffsetMilliseconds As Integer = java.util.TimeZone.getDefault().getOffset(dTime)

        Return New DateTime(DATE_EPOCH_TICKS + (dTime + timezoneOffsetMilliseconds) * 10000)
        'NOTE: this date does not match  what you see in MSProject when looking at debug window.
        'It has to be adjusted by TimeSpan.

    End Function

    ''' <summary>
    ''' Reverse conversion: the milliseconds between the given date, taken as local wall time, and
    ''' the local-time value of 1 January 1970 UTC.
    ''' </summary>
    Public Shared Function DateToJavaDate(ByVal Dt As Date) As java.util.Date
        Dim msElapsed As Double = (Dt - New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc).ToLocalTime()).TotalMilliseconds
        Return New java.util.Date(CLng(msElapsed))
    End Function

    ''' <summary>
    ''' Returns the first assignment on the task whose resource GUID equals the given resource's
    ''' GUID, and logs a warning when there is none.
    ''' </summary>
    Public Shared Function GetAssnByRes(ByVal t As net.sf.mpxj.Task, ByVal r As net.sf.mpxj.Resource) As net.sf.mpxj.ResourceAssignment
        If t Is Nothing OrElse r Is Nothing Then Return Nothing

        Dim LIt As java.util.ListIterator = t.getResourceAssignments.listIterator
        While LIt.hasNext
            Dim ass As net.sf.mpxj.ResourceAssignment = LIt.next
            If ass.getResource.getGUID.compareTo(r.getGUID) = 0 Then Return ass
        End While
        GlobalLogger.Log("MPXJ. Assignmnet not found.", "MJ.GetAssnByRes", GlobalLogger.Messages.LogLevel.Warning, Nothing)
        Return Nothing
    End Function

    ''' <summary>
    ''' Maps a field name to a timephased type code. The fixed names Work, ActualWork, Cost,
    ''' ActualCost, BaselineWork and BaselineCost map directly. Names starting with "Baseline" that
    ''' do not contain "Budget" take the digits in the name as the baseline index, so
    ''' "Baseline3Work" gives 10013 and "Baseline10Cost" gives 20020. Anything else, or a baseline
    ''' name without digits, returns Nothing.
    ''' </summary>
    Public Shared Function TSDtypeFromFieldName(ByVal fName As String) As TSDtype?
        With fName
            If .Equals("Work", cmp) Then
                Return TSDtype.work
            ElseIf .Equals("ActualWork", cmp) Then
                Return TSDtype.ActualWork
            ElseIf .Equals("Cost", cmp) Then
                Return TSDtype.Cost
            ElseIf .Equals("ActualCost", cmp) Then
                Return TSDtype.ActualCost

            ElseIf .Equals("BaselineWork", cmp) Then
                Return TSDtype.BS00_work
            ElseIf .Equals("BaselineCost", cmp) Then
                Return TSDtype.BS00_cost
            Else
                If .StartsWith("Baseline", cmp) AndAlso .IndexOf("Budget", cmp) < 0 Then
                    Dim PrdNum As Short? = GetNumbersFromString(fName)
                    If .IndexOf("Work", cmp) > 0 Then
                        If Not PrdNum Is Nothing Then
                            Dim ind As Integer? = PrdNum

                            Dim TSDtypeNum As Integer? = 10010 + ind
                            Return TSDtypeNum
                        End If
                    ElseIf .IndexOf("Cost", cmp) > 0 AndAlso Not PrdNum Is Nothing Then
                        Dim ind As Integer? = PrdNum

                        Dim TSDtypeNum As Integer? = 20010 + ind
                        Return TSDtypeNum
                    End If
                End If
            End If
        End With
        Return Nothing
    End Function

    Partial Public Class ResAsgTimephasedData
        ''' <summary>
        ''' The class holds one assignment and the list of Gantt periods (periodArr) built in the
        ''' constructor. GetTSD computes a series over those periods and stores it in the Shared
        ''' cache_AsgTS, while curTsdType tells GetTinyValue and GetTimephasedSegment which series
        ''' is being processed.
        ''' </summary>
        Private gp As GanttPeriod
        Private assn As net.sf.mpxj.ResourceAssignment
        Private TsUnits As net.sf.mpxj.mpp.TimescaleUnits
        Private periodArr As java.util.ArrayList
        Private curTsdType As TSDtype


        ''' <summary>
        ''' Converts each Gantt period into an MPXJ DateRange and keeps the periods that overlap the
        ''' assignment. Periods that do not overlap are kept only if their date is marked True in
        ''' ReqGanntPrd. A Nothing assignment or period object leaves the instance empty.
        ''' </summary>
        Sub New(ByVal ResAsg As net.sf.mpxj.ResourceAssignment, _
                ByVal TsU As net.sf.mpxj.mpp.TimescaleUnits, _
                ByVal GanttPrd As GanttPeriod, Optional ByVal ReqGanntPrd As Dictionary(Of Date, Boolean) = Nothing)


            If ResAsg Is Nothing OrElse GanttPrd Is Nothing Then Exit Sub


            Me.gp = GanttPrd
            Me.assn = ResAsg
            Me.TsUnits = TsU

            ' periodArr keeps the order of gp.Items, and series are built in that order.
            Me.periodArr = New java.util.ArrayList

            For Each kvp As KeyValuePair(Of Date, Date) In gp.Items
                Dim bl As Boolean = False

                ' The end is moved one minute later, so a period ending 31 January 23:59 becomes a
                ' range ending 1 February 00:00.
                Dim period As New net.sf.mpxj.DateRange(DateToJavaDate(kvp.Key), DateToJavaDate(kvp.Value.AddMinutes(1D)))

                ' No overlap: the period is kept only when ReqGanntPrd exists, contains the
                ' period's start key and maps it to True. A missing dictionary makes a Nothing,
                ' which also drops the period.
                If Me.assn.getFinish.compareTo(period.getStart) <= 0 OrElse Me.assn.getStart.compareTo(period.getEnd) >= 0 Then
                    Dim a As Boolean? = ReqGanntPrd?.TryGetValue(kvp.Key, bl)
                    If a.HasValue AndAlso Not a Then Continue For
                    If Not bl OrElse Not a.HasValue Then Continue For
                End If
                Me.periodArr.add(period)

            Next
        End Sub

        ''' <summary>
        ''' Returns the Current and PeakUnits values of a series for one period, building and
        ''' caching the whole series over this instance's periods on first use. The Shared cache is
        ''' keyed by assignment unique ID and type only, so later calls reuse the periods of the
        ''' first build; a period missing from that build gives Nothing. Any exception returns
        ''' whatever was found so far, usually Nothing.
        ''' </summary>
        Public Function GetTSD(ByVal TStype As TSDtype, ByVal period As net.sf.mpxj.DateRange) As Dictionary(Of AsgTSdata.TSvalue, Double?)
            curTsdType = TStype
            Dim AsgTS As List(Of AsgTSdata) = Nothing
            Dim hasCachedData As Boolean = False
            Dim ResAsgTSD As Dictionary(Of AsgTSdata.TSvalue, Double?) = Nothing

            Try
                ' The first call anywhere creates the cache; otherwise a stored series of the same
                ' type answers at once.
                If cache_AsgTS Is Nothing Then
                    cache_AsgTS = New Dictionary(Of Integer, List(Of AsgTSdata))
                Else
                    If cache_AsgTS.TryGetValue(assn.getUniqueID.intValue, AsgTS) Then
                        hasCachedData = True
                        Dim csDat = AsgTS.Find(Function(i) i.TStype = TStype)

                        ' Counts as a hit only when the found entry really has the requested type.
                        If csDat.TStype = TStype Then
                            csDat.AsgTSD?.TryGetValue(period, ResAsgTSD)
                            Return ResAsgTSD
                        End If
                    End If
                End If


                ' Actual work is computed only when the task's percent complete is non-zero. The
                ' Double is converted to Boolean, so any non-zero value passes.
                If TStype = TSDtype.ActualWork Then
                    If assn.getTask.getPercentageComplete.doubleValue Then
                        Dim wk As AsgTSdata = GetCachedTPHD(assn.getTimephasedActualWork, Nothing)
                        wk.TStype = TStype
                        If hasCachedData Then
                            cache_AsgTS(assn.getUniqueID.intValue).Add(wk)
                        Else
                            cache_AsgTS.Add(assn.getUniqueID.intValue, New List(Of AsgTSdata) From {wk})
                        End If
                        wk.AsgTSD?.TryGetValue(period, ResAsgTSD)
                    End If

                ElseIf TStype = TSDtype.work Then
                    ' Work is built from the work series, with the assignment finish passed to
                    ' GetCachedTPHD. If that yields no data, the actual-work series stands in,
                    ' provided the assignment has actual work. With data and no actual work, the
                    ' work series is used alone; with both, the two are added period by period.
                    Dim asW As AsgTSdata = GetCachedTPHD(assn.getTimephasedWork, assn.getFinish)
                    If asW.AsgTSD Is Nothing Then
                        Dim actWork As Double = assn.getActualWork.getDuration
                        If actWork.Equals(0) Then Return Nothing
                        Dim asAw As New AsgTSdata
                        Dim hasActWack As Boolean = False
                        If cache_AsgTS.TryGetValue(assn.getUniqueID.intValue, AsgTS) Then
                            hasActWack = True
                            asAw = AsgTS.Find(Function(i) i.TStype = TSDtype.ActualWork)
                        End If

                        If asAw.AsgTSD Is Nothing Then 'get actual work to convert/fill work leftovers
                            curTsdType = TSDtype.ActualWork
                            ' curTsdType is switched to ActualWork around this call, so code that
                            ' reads curTsdType treats the list as actual work, and it is then set
                            ' back.
                            asAw = GetCachedTPHD(assn.getTimephasedActualWork, Nothing)
                            curTsdType = TSDtype.work
                            asAw.TStype = TSDtype.ActualWork
                            If hasActWack Then
                                cache_AsgTS(assn.getUniqueID.intValue).Add(asAw)
                            Else
                                cache_AsgTS.Add(assn.getUniqueID.intValue, New List(Of AsgTSdata) From {asAw})
                                hasCachedData = True
                            End If
                        End If
                        ' The actual-work data is also stored under the work type, so later Work
                        ' requests hit the cache.
                        asAw.TStype = TSDtype.work
                        cache_AsgTS(assn.getUniqueID.intValue).Add(asAw)
                        asAw.AsgTSD?.TryGetValue(period, ResAsgTSD)

                    Else
                        ' With data present, the work entry is tagged and, if the assignment has
                        ' no actual work, cached and used as it is.
                        asW.TStype = TStype
                        If assn.getActualWork.getDuration = 0 Then
                            If Not hasCachedData Then
                                cache_AsgTS.Add(assn.getUniqueID.intValue, New List(Of AsgTSdata) From {asW})
                            Else
                                cache_AsgTS(assn.getUniqueID.intValue).Add(asW)
                            End If
                            asW.AsgTSD?.TryGetValue(period, ResAsgTSD)
                        Else
                            Dim asAw As New AsgTSdata
                            Dim hasActWack As Boolean = False
                            If cache_AsgTS.TryGetValue(assn.getUniqueID.intValue, AsgTS) Then
                                hasActWack = True
                                asAw = AsgTS.Find(Function(i) i.TStype = TSDtype.ActualWork)
                            End If

                            If asAw.AsgTSD Is Nothing Then 'get actual work to convert/fill work leftovers
                                curTsdType = TSDtype.ActualWork
                                asAw = GetCachedTPHD(assn.getTimephasedActualWork, Nothing)
                                curTsdType = TSDtype.work
                                asAw.TStype = TSDtype.ActualWork
                                If hasActWack Then
                                    cache_AsgTS(assn.getUniqueID.intValue).Add(asAw)
                                Else
                                    cache_AsgTS.Add(assn.getUniqueID.intValue, New List(Of AsgTSdata) From {asAw})
                                    hasCachedData = True
                                End If
                            End If
                            ' Combined series: for each period, Current and Cumulative are the
                            ' sums of the actual and work values, and PeakUnits is the larger of
                            ' the two; actual 6 and work 2 in a period give 8.
                            Dim wrk As New AsgTSdata
                            wrk.TStype = TSDtype.work
                            wrk.AsgTSD = New Dictionary(Of net.sf.mpxj.DateRange, Dictionary(Of AsgTSdata.TSvalue, Double?))

                            For kk As Integer = 0 To periodArr.size - 1
                                Dim wrk_y As New Dictionary(Of AsgTSdata.TSvalue, Double?)
                                ' Both series are indexed by the same period object, so both must
                                ' have been built over this instance's periodArr.
                                Dim rtear_w As Dictionary(Of AsgTSdata.TSvalue, Double?) = asAw.AsgTSD(periodArr.get(kk))
                                Dim rtwork_w As Dictionary(Of AsgTSdata.TSvalue, Double?) = asW.AsgTSD(periodArr.get(kk))
                                wrk_y.Add(AsgTSdata.TSvalue.Current, rtear_w(AsgTSdata.TSvalue.Current) + rtwork_w(AsgTSdata.TSvalue.Current))
                                wrk_y.Add(AsgTSdata.TSvalue.Cumulative, rtear_w(AsgTSdata.TSvalue.Cumulative) + rtwork_w(AsgTSdata.TSvalue.Cumulative))
                                wrk_y.Add(AsgTSdata.TSvalue.PeakUnits, Math.Max(rtear_w(AsgTSdata.TSvalue.PeakUnits).Value, rtwork_w(AsgTSdata.TSvalue.PeakUnits).Value))
                                wrk.AsgTSD.Add(periodArr.get(kk), wrk_y)
                            Next

                            cache_AsgTS(assn.getUniqueID.intValue).Add(wrk)
                            wrk.AsgTSD?.TryGetValue(period, ResAsgTSD)
                        End If
                    End If

                ElseIf TStype = TSDtype.Cost Then
                    ' Cost follows the same scheme, with actual cost in place of actual work. An
                    ' assignment with zero total cost returns Nothing at once.
                    If assn.getCost.doubleValue = 0 Then Return Nothing
                    Dim asC As AsgTSdata = GetCachedTPHD(assn.getTimephasedCost, assn.getFinish)
                    If asC.AsgTSD Is Nothing Then
                        Dim actCost As Double = assn.getActualCost.doubleValue
                        If actCost.Equals(0) Then Return Nothing
                        Dim asAc As New AsgTSdata
                        Dim hasActCost As Boolean = False
                        If cache_AsgTS.TryGetValue(assn.getUniqueID.intValue, AsgTS) Then
                            hasActCost = True
                            asAc = AsgTS.Find(Function(i) i.TStype = TSDtype.ActualCost)
                        End If

                        If asAc.AsgTSD Is Nothing Then 'get actual Cost to convert/fill Cost leftovers
                            curTsdType = TSDtype.ActualCost
                            asAc = GetCachedTPHD(assn.getTimephasedActualCost, Nothing)
                            curTsdType = TSDtype.Cost
                            asAc.TStype = TSDtype.ActualCost
                            If hasActCost Then
                                cache_AsgTS(assn.getUniqueID.intValue).Add(asAc)
                            Else
                                cache_AsgTS.Add(assn.getUniqueID.intValue, New List(Of AsgTSdata) From {asAc})
                                hasCachedData = True
                            End If
                        End If
                        asAc.TStype = TSDtype.Cost
                        cache_AsgTS(assn.getUniqueID.intValue).Add(asAc)
                        asAc.AsgTSD?.TryGetValue(period, ResAsgTSD)
                    Else
                        asC.TStype = TStype
                        If assn.getActualCost.doubleValue = 0 Then
                            If Not hasCachedData Then
                                cache_AsgTS.Add(assn.getUniqueID.intValue, New List(Of AsgTSdata) From {asC})
                            Else
                                cache_AsgTS(assn.getUniqueID.intValue).Add(asC)
                            End If
                            asC.AsgTSD?.TryGetValue(period, ResAsgTSD)
                        Else
                            Dim asAc As New AsgTSdata
                            Dim hasActCost As Boolean = False
                            If cache_AsgTS.TryGetValue(assn.getUniqueID.intValue, AsgTS) Then
                                hasActCost = True
                                asAc = AsgTS.Find(Function(i) i.TStype = TSDtype.ActualCost)
                            End If

                            If asAc.AsgTSD Is Nothing Then 'get actual work to convert/fill work leftovers
                                curTsdType = TSDtype.ActualCost
                                asAc = GetCachedTPHD(assn.getTimephasedActualCost, Nothing)
                                curTsdType = TSDtype.Cost
                                asAc.TStype = TSDtype.ActualCost
                                If hasActCost Then
                                    cache_AsgTS(assn.getUniqueID.intValue).Add(asAc)
                                Else
                                    cache_AsgTS.Add(assn.getUniqueID.intValue, New List(Of AsgTSdata) From {asAc})
                                    hasCachedData = True
                                End If
                            End If
                            Dim scos As New AsgTSdata
                            scos.TStype = TSDtype.Cost
                            scos.AsgTSD = New Dictionary(Of net.sf.mpxj.DateRange, Dictionary(Of AsgTSdata.TSvalue, Double?))

                            For kk As Integer = 0 To periodArr.size - 1
                                Dim wrk_y As New Dictionary(Of AsgTSdata.TSvalue, Double?)
                                Dim wrk_s As Dictionary(Of AsgTSdata.TSvalue, Double?) = asAc.AsgTSD(periodArr.get(kk))
                                Dim scos_s As Dictionary(Of AsgTSdata.TSvalue, Double?) = asC.AsgTSD(periodArr.get(kk))
                                wrk_y.Add(AsgTSdata.TSvalue.Current, wrk_s(AsgTSdata.TSvalue.Current) + scos_s(AsgTSdata.TSvalue.Current))
                                wrk_y.Add(AsgTSdata.TSvalue.Cumulative, wrk_s(AsgTSdata.TSvalue.Cumulative) + scos_s(AsgTSdata.TSvalue.Cumulative))
                                wrk_y.Add(AsgTSdata.TSvalue.PeakUnits, Math.Max(wrk_s(AsgTSdata.TSvalue.PeakUnits).Value, scos_s(AsgTSdata.TSvalue.PeakUnits).Value))

                                scos.AsgTSD.Add(periodArr.get(kk), wrk_y)
                            Next
                            cache_AsgTS(assn.getUniqueID.intValue).Add(scos)
                            scos.AsgTSD?.TryGetValue(period, ResAsgTSD)
                        End If
                    End If

                ElseIf TStype = TSDtype.ActualCost Then
                    ' Actual cost is built only when it is non-zero, again through a
                    ' Double-to-Boolean conversion.
                    If assn.getActualCost.doubleValue Then
                        Dim actCosT As AsgTSdata = GetCachedTPHD(assn.getTimephasedActualCost, assn.getFinish)
                        actCosT.TStype = TStype
                        If hasCachedData Then
                            cache_AsgTS(assn.getUniqueID.intValue).Add(actCosT)
                        Else
                            cache_AsgTS.Add(assn.getUniqueID.intValue, New List(Of AsgTSdata) From {actCosT})
                        End If
                        actCosT.AsgTSD?.TryGetValue(period, ResAsgTSD)
                    End If

                ElseIf TStype = TSDtype.BS00_work Then
                    ' Baseline 0 work and cost are built against the baseline 0 finish.
                    If Not assn.getBaselineWork Is Nothing Then
                        Dim wk As AsgTSdata = GetCachedTPHD(assn.getTimephasedBaselineWork(0), assn.getBaselineFinish)
                        wk.TStype = TStype
                        If hasCachedData Then
                            cache_AsgTS(assn.getUniqueID.intValue).Add(wk)
                        Else
                            cache_AsgTS.Add(assn.getUniqueID.intValue, New List(Of AsgTSdata) From {wk})
                        End If
                        wk.AsgTSD?.TryGetValue(period, ResAsgTSD)
                    End If

                ElseIf TStype = TSDtype.BS00_cost Then
                    If Not assn.getBaselineCost Is Nothing Then
                        Dim wc As AsgTSdata = GetCachedTPHD(assn.getTimephasedBaselineCost(0), assn.getBaselineFinish)
                        wc.TStype = TStype
                        If hasCachedData Then
                            cache_AsgTS(assn.getUniqueID.intValue).Add(wc)
                        Else
                            cache_AsgTS.Add(assn.getUniqueID.intValue, New List(Of AsgTSdata) From {wc})
                        End If
                        wc.AsgTSD?.TryGetValue(period, ResAsgTSD)
                    End If

                ElseIf TStype > 20000 Then 'cost series
                    ' Other baseline costs: the index is the code minus 20010, so 20013 gives
                    ' baseline 3. ActualCost (20001) is also above 20000, so the explicit branches
                    ' above must stay before this test.
                    Dim indexC As Integer = TStype - 20010
                    If Not assn.getBaselineCost(indexC) Is Nothing Then
                        Dim wc As AsgTSdata = GetCachedTPHD(assn.getTimephasedBaselineCost(indexC), assn.getBaselineFinish(indexC))
                        wc.TStype = TStype
                        If hasCachedData Then
                            cache_AsgTS(assn.getUniqueID.intValue).Add(wc)
                        Else
                            cache_AsgTS.Add(assn.getUniqueID.intValue, New List(Of AsgTSdata) From {wc})
                        End If

                        wc.AsgTSD?.TryGetValue(period, ResAsgTSD)
                    End If
                ElseIf TStype > 10000 Then ' work series
                    ' Other baseline work: the index is the code minus 10010, so 10016 gives
                    ' baseline 6.
                    Dim indexW As Integer = TStype - 10010
                    If Not assn.getBaselineWork(indexW) Is Nothing Then
                        Dim ww As AsgTSdata = GetCachedTPHD(assn.getTimephasedBaselineWork(indexW), assn.getBaselineFinish(indexW))
                        ww.TStype = TStype
                        If hasCachedData Then
                            cache_AsgTS(assn.getUniqueID.intValue).Add(ww)
                        Else
                            cache_AsgTS.Add(assn.getUniqueID.intValue, New List(Of AsgTSdata) From {ww})
                        End If
                        ww.AsgTSD?.TryGetValue(period, ResAsgTSD)
                    End If
                End If
            Catch ex As Exception

            End Try

            Return ResAsgTSD

        End Function

        ''' <summary>
        ''' If the last item ends before the assignment finish, stretches it to the finish. Its
        ''' per-day amount becomes its total divided by the days from its start to the new finish,
        ''' as measured by DateHelper.getVariance for the task; 16 over 4 days gives 4. The item is
        ''' changed in place, and its total must be a Duration.
        ''' </summary>
        Private Function CheckTphd(ByVal tphdList As java.util.List) As java.util.List
            If tphdList Is Nothing OrElse tphdList.size = 0 Then Return Nothing
            Dim ti As net.sf.mpxj.TimephasedItem = tphdList.get(tphdList.size - 1)
            If Me.assn.getFinish.compareTo(ti.getFinish) > 0 Then
                Dim resVar As Double = net.sf.mpxj.common.DateHelper.getVariance(Me.assn.getTask, ti.getStart, Me.assn.getFinish, net.sf.mpxj.TimeUnit.DAYS).getDuration
                ti.setFinish(Me.assn.getFinish)
                ti.setAmountPerDay(DirectCast(ti.getTotalAmount, net.sf.mpxj.Duration).getDuration / resVar)
            End If
            Return tphdList
        End Function

        ''' <summary>
        ''' Reduces a work or actual-work list to its first item; other series types pass through
        ''' unchanged. A zero first item is rebuilt from the assignment's units and percent
        ''' complete; otherwise the assignment's work and actual work are reset from the item
        ''' totals. Items and assignment are modified in place, and any exception returns the list
        ''' as it stands.
        ''' </summary>
        Private Function GetTinyValue(ByVal TphdLst As java.util.List) As java.util.List

            Try
                If curTsdType <> TSDtype.ActualWork AndAlso curTsdType <> TSDtype.work Then Return TphdLst
                'Tinky hack for tiny task
                Dim ti As net.sf.mpxj.TimephasedItem = TphdLst.get(0)
                ' A zero total on the first item triggers the rebuild from units and percent
                ' complete.
                If ti.getTotalAmount.Duration = 0 Then
                    Dim perCent As Double = Me.assn.getTask.getPercentageComplete.doubleValue
                    Dim tskDuration As Double = net.sf.mpxj.common.DateHelper.getVariance(Me.assn.getTask, assn.getStart, assn.getFinish, net.sf.mpxj.TimeUnit.DAYS).getDuration
                    ' 0 % or 100 % complete: one item spans the whole assignment with total 60 ×
                    ' units / 100, so units 100 give 60 in the item's units. At 100 % the same
                    ' total also becomes the actual work.
                    If perCent = 0 OrElse perCent = 100 Then
                        ti.setStart(Me.assn.getStart)
                        ti.setFinish(Me.assn.getFinish)
                        ti.setTotalAmount(net.sf.mpxj.Duration.getInstance(60 * Me.assn.getUnits.doubleValue / 100, ti.getTotalAmount.Units))
                        If perCent = 100 Then assn.setActualWork(ti.getTotalAmount)
                        Me.assn.setWork(ti.getTotalAmount)
                    Else
                        ' Partly complete: the split day is the start plus the rounded share of
                        ' the duration, so 8 days at 25 % give start + 2 days. Actual work covers
                        ' start to split with 60 × units × percent / 10,000 (units 100 at 25 %
                        ' give 15); work covers split to finish with the rest (45).
                        Dim actEndDate As java.util.Date = DateToJavaDate(Me.assn.getStart.ToDateTime.AddDays(Math.Round(tskDuration * perCent / 100, 0)))

                        If curTsdType = TSDtype.ActualWork Then
                            ti.setStart(Me.assn.getStart)
                            ti.setFinish(actEndDate)
                            ti.setTotalAmount(net.sf.mpxj.Duration.getInstance(60 * Me.assn.getUnits.doubleValue * perCent / 10000, ti.getTotalAmount.Units))
                            Me.assn.setActualWork(ti.getTotalAmount)
                        Else
                            ti.setStart(actEndDate)
                            ti.setFinish(Me.assn.getFinish)
                            ti.setTotalAmount(net.sf.mpxj.Duration.getInstance(60 * Me.assn.getUnits.doubleValue * (1 - perCent / 100) / 100, ti.getTotalAmount.Units))
                            Me.assn.setWork(ti.getTotalAmount)
                        End If
                    End If

                    ' Per-day amount = total ÷ duration in days; it is assigned only when the
                    ' duration is non-zero.
                    Dim tphdAmnt As net.sf.mpxj.Duration = net.sf.mpxj.Duration.getInstance(ti.getTotalAmount.Duration / tskDuration, ti.getTotalAmount.Units)
                    If Not tskDuration.Equals(0) Then ti.setAmountPerDay(tphdAmnt)

                ElseIf curTsdType = TSDtype.ActualWork Then
                    ' Non-zero actual-work item: actual work becomes its total, and work becomes
                    ' actual plus the first work item's total, or just actual when there is no
                    ' work item.
                    Me.assn.setActualWork(ti.getTotalAmount)
                    If Me.assn.getTimephasedWork.size > 0 Then
                        Me.assn.setWork(net.sf.mpxj.Duration.getInstance(Me.assn.getActualWork.getDuration + DirectCast(Me.assn.getTimephasedWork.get(0).TotalAmount, net.sf.mpxj.Duration).getDuration, ti.getTotalAmount.Units))
                    Else
                        Me.assn.setWork(Me.assn.getActualWork)
                    End If
                Else
                    ' Non-zero work item: actual work is taken from the first actual item if there
                    ' is one, and work becomes actual plus this item's total.
                    If Me.assn.getTimephasedActualWork.size > 0 Then
                        Me.assn.setActualWork(Me.assn.getTimephasedActualWork.get(0).TotalAmount)
                        Me.assn.setWork(net.sf.mpxj.Duration.getInstance(Me.assn.getActualWork.getDuration + DirectCast(ti.getTotalAmount, net.sf.mpxj.Duration).getDuration, ti.getTotalAmount.Units))
                    Else
                        Me.assn.setWork(ti.getTotalAmount)
                    End If

                End If

                ' Removes every item after the first, working from the end so the indexes stay
                ' valid.
                For kk As Integer = TphdLst.size - 1 To 1 Step -1
                    TphdLst.remove(kk)
                Next

            Catch ex As Exception

            End Try
            Return TphdLst

        End Function

        ''' <summary>
        ''' Sums a timephased list into each period of periodArr, giving Current (the amount in the
        ''' period) and PeakUnits (the highest per-day amount among items touching it). A Nothing
        ''' periodArr returns an empty dictionary; a Nothing or empty list gives Nothing for both
        ''' values in each period.
        ''' </summary>
        Public Function GetTimephasedSegment(ByVal TphdLst As java.util.List,
                                             ByVal periodArr As java.util.ArrayList) As Dictionary(Of net.sf.mpxj.DateRange, Dictionary(Of AsgTSdata.TSvalue, Double?))

            Dim GanttTsvalues As New Dictionary(Of net.sf.mpxj.DateRange, Dictionary(Of AsgTSdata.TSvalue, Double?))
            If periodArr Is Nothing Then Return GanttTsvalues
            Dim _sumOfValues As Double?
            Dim peakUnits As Double?

            For j As Integer = 0 To periodArr.size - 1
                _sumOfValues = Nothing
                peakUnits = Nothing

                Dim ganttPrd As net.sf.mpxj.DateRange = periodArr.get(j)

                Dim tskDuration As Double = net.sf.mpxj.common.DateHelper.getVariance(Me.assn.getTask, ganttPrd.getStart, ganttPrd.getEnd, net.sf.mpxj.TimeUnit.DAYS).getDuration

                ' TphdLst?.size() = 0 is Nothing for a Nothing list, and If treats Nothing as
                ' False, so a missing list skips the summing just as an empty one does.
                If Not TphdLst?.size() = 0 Then
                    _sumOfValues = 0
                    peakUnits = 0

                    For k As Integer = 0 To TphdLst.size - 1

                        Dim ti As net.sf.mpxj.TimephasedItem = TphdLst.get(k)

                        ' An item counts when it overlaps the period, that is, it ends after the
                        ' period start and starts before the period end.
                        If ti.getFinish.compareTo(ganttPrd.getStart) > 0 AndAlso ti.getStart.compareTo(ganttPrd.getEnd) < 0 Then
                            ' tiAmount, the item's per-day rate, is the value that feeds
                            ' PeakUnits.
                            Dim tiAmount As Double = GetTotalAmount(ti.getAmountPerDay)
                            ' Daily timescale with an actual series: an item wholly inside the
                            ' period adds its total; otherwise it adds one calendar day's share.
                            If Me.TsUnits.getValue = net.sf.mpxj.mpp.TimescaleUnits.DAYS.getValue AndAlso
                               (Me.curTsdType = TSDtype.ActualWork OrElse Me.curTsdType = TSDtype.ActualCost) Then

                                Dim tiDayCnt As Double = GetAsgListItemWorkingDays(JavaDateToDate(ti.getStart).Value, JavaDateToDate(ti.getFinish).Value)
                                Dim ntAmount As Double

                                If ti.getFinish.compareTo(ganttPrd.getEnd) <= 0 AndAlso ti.getStart.compareTo(ganttPrd.getStart) >= 0 Then
                                    '-----------------------------------------------------------------------------------------------------------
                                    'проверка попадания в гантт. Актуально, когда Гантт меньше, чем задача стройплана. В вертикальных гистограммах по ресурсам
                                    '-----------------------------------------------------------------------------------------------------------
                                    ntAmount = GetTotalAmount(ti.getTotalAmount)

                                Else
                                    ' An item only partly inside adds its total divided by its
                                    ' inclusive calendar-day count; 24 over a 3-day item adds 8.
                                    ntAmount = GetTotalAmount(ti.getTotalAmount) / tiDayCnt
                                End If


                                _sumOfValues += ntAmount
                                ' For actual work, the peak then uses this per-period amount
                                ' instead of the item's per-day rate.
                                If Me.curTsdType = TSDtype.ActualWork AndAlso Not tiAmount.Equals(ntAmount) Then
                                    tiAmount = ntAmount
                                End If

                            Else

                                'Create hourly distributed   
                                If ti.getFinish.compareTo(ganttPrd.getEnd) <= 0 AndAlso ti.getStart.compareTo(ganttPrd.getStart) >= 0 Then
                                    ' Other cases split the total by overlap in days from
                                    ' DateHelper.getVariance. An item inside adds its whole total;
                                    ' one starting inside adds total × (item start to period end)
                                    ' ÷ item days; one ending inside uses period start to item
                                    ' finish; one spanning the period uses the period length. A
                                    ' 10-day item of 80 with 4 days in the period adds 32.
                                    _sumOfValues += GetTotalAmount(ti.getTotalAmount)

                                ElseIf ti.getStart.compareTo(ganttPrd.getStart) >= 0 Then
                                    _sumOfValues += GetTotalAmount(ti.getTotalAmount) * net.sf.mpxj.common.DateHelper.getVariance(Me.assn.getTask, ti.getStart, ganttPrd.getEnd, net.sf.mpxj.TimeUnit.DAYS).getDuration / net.sf.mpxj.common.DateHelper.getVariance(Me.assn.getTask, ti.getStart, ti.getFinish, net.sf.mpxj.TimeUnit.DAYS).getDuration
                                ElseIf ti.getFinish.compareTo(ganttPrd.getEnd) <= 0 Then
                                    _sumOfValues += GetTotalAmount(ti.getTotalAmount) * net.sf.mpxj.common.DateHelper.getVariance(Me.assn.getTask, ganttPrd.getStart, ti.getFinish, net.sf.mpxj.TimeUnit.DAYS).getDuration / net.sf.mpxj.common.DateHelper.getVariance(Me.assn.getTask, ti.getStart, ti.getFinish, net.sf.mpxj.TimeUnit.DAYS).getDuration
                                Else
                                    _sumOfValues += GetTotalAmount(ti.getTotalAmount) * net.sf.mpxj.common.DateHelper.getVariance(Me.assn.getTask, ganttPrd.getStart, ganttPrd.getEnd, net.sf.mpxj.TimeUnit.DAYS).getDuration / net.sf.mpxj.common.DateHelper.getVariance(Me.assn.getTask, ti.getStart, ti.getFinish, net.sf.mpxj.TimeUnit.DAYS).getDuration
                                End If
                            End If

                            ' Peak units track the largest per-day rate among the overlapping
                            ' items.
                            If tiAmount > peakUnits Then peakUnits = tiAmount

                        ElseIf ti.getStart.compareTo(ganttPrd.getEnd) > 0 Then
                            ' An item starting after the period end stops the scan, which assumes
                            ' the list is ordered by start.
                            Exit For

                        End If
                    Next
                End If


                ' Every period gets an entry, with Nothing values when nothing was summed.
                Dim tsV As New Dictionary(Of AsgTSdata.TSvalue, Double?)
                tsV.Add(AsgTSdata.TSvalue.Current, _sumOfValues)
                tsV.Add(AsgTSdata.TSvalue.PeakUnits, peakUnits)
                GanttTsvalues.Add(ganttPrd, tsV)

            Next

            Return GanttTsvalues
        End Function

    End Class

    ''' <summary>
    ''' Returns one series value of an assignment for a period. It builds a ResAsgTimephasedData
    ''' over the Gantt periods and reads Current, or PeakUnits for "PeakUnits", from the series the
    ''' field name selects. Names are matched case-insensitively, and unknown names return Nothing.
    ''' </summary>
    Shared Function GetAsgTSforPeriod_(ByVal assn As net.sf.mpxj.ResourceAssignment,
                               ByVal fieldName As String,
                               ByVal period As net.sf.mpxj.DateRange,
                               ByVal TsUnits As net.sf.mpxj.mpp.TimescaleUnits,
                               ByVal gp As GanttPeriod,
                               Optional ByVal RequiredPeriods As Dictionary(Of Date, Boolean) = Nothing) As Double?
        If String.IsNullOrEmpty(fieldName) OrElse assn Is Nothing Then Return Nothing

        ' A new instance per call rebuilds the period list, but the series may come from the
        ' Shared cache filled by earlier calls for the same assignment.
        Dim ResTSD As New ResAsgTimephasedData(assn, TsUnits, gp, RequiredPeriods)
        Dim ind As Short?

        With fieldName
            If .Equals("Work", cmp) Then
                Return ResTSD.GetTSD(TSDtype.work, period)?(AsgTSdata.TSvalue.Current)
            ElseIf .Equals("ActualWork", cmp) Then
                Return ResTSD.GetTSD(TSDtype.ActualWork, period)?(AsgTSdata.TSvalue.Current)
            ElseIf .Equals("Cost", cmp) Then
                Return ResTSD.GetTSD(TSDtype.Cost, period)?(AsgTSdata.TSvalue.Current)
            ElseIf .Equals("ActualCost", cmp) Then
                Return ResTSD.GetTSD(TSDtype.ActualCost, period)?(AsgTSdata.TSvalue.Current)

            ElseIf .Equals("BaselineWork", cmp) Then
                Return ResTSD.GetTSD(TSDtype.BS00_work, period)?(AsgTSdata.TSvalue.Current)
            ElseIf .Equals("BaselineCost", cmp) Then
                Return ResTSD.GetTSD(TSDtype.BS00_cost, period)?(AsgTSdata.TSvalue.Current)
            Else
                ' Baseline names follow the same digit rule as TSDtypeFromFieldName, so
                ' "Baseline2Cost" reads code 20012.
                If .StartsWith("Baseline", cmp) AndAlso .IndexOf("Budget", cmp) < 0 Then
                    ind = GetNumbersFromString(fieldName)
                    If .IndexOf("Work", cmp) > 0 Then
                        If Not ind Is Nothing Then
                            Dim tsInd As Integer = ind
                            tsInd += 10010
                            Return ResTSD.GetTSD(tsInd, period)?(AsgTSdata.TSvalue.Current)
                        End If
                    ElseIf .IndexOf("Cost", cmp) > 0 AndAlso Not ind Is Nothing Then
                        Dim tsInd As Integer = ind
                        tsInd += 20010
                        Return ResTSD.GetTSD(tsInd, period)?(AsgTSdata.TSvalue.Current)
                    End If
                End If


                ' PeakUnits comes from the work series.
                If .Equals("PeakUnits", cmp) Then Return ResTSD.GetTSD(TSDtype.work, period)?(AsgTSdata.TSvalue.PeakUnits)

                If .Equals("BCWS", cmp) Then
                    ' BCWS is the period's value of the baseline cost series chosen as the
                    ' earned-value baseline; baseline 1 reads 20011.
                    Dim baseIndex As Integer = assn.getParentFile().getProjectProperties().getBaselineForEarnedValue().intValue
                    Return ResTSD.GetTSD(20010 + baseIndex, period)?(AsgTSdata.TSvalue.Current)
                End If

                ' ACWP is the period's actual cost.
                If .Equals("ACWP", cmp) Then
                    Dim baseIndex As Integer = assn.getParentFile().getProjectProperties().getBaselineForEarnedValue().intValue
                    Return ResTSD.GetTSD(TSDtype.ActualCost, period)?(AsgTSdata.TSvalue.Current)
                End If

                If .Equals("BCWP", cmp) Then
                    Dim baseIndex As Integer = assn.getParentFile().getProjectProperties().getBaselineForEarnedValue().intValue
                    ' BCWP = baseline cost × period actual work ÷ total work; a baseline cost of
                    ' 1,000, 8 hours of actual work in the period and 40 hours in total give 200.
                    ' Zero actual work or zero total gives 0. A missing baseline cost or
                    ' actual-work value falls through to Nothing.
                    Dim bCosT As Double? = If(baseIndex = 0, assn.getBaselineCost.ToNullableDouble, assn.getBaselineCost(baseIndex).ToNullableDouble)

                    If bCosT IsNot Nothing Then
                        Dim aWork As Double? = ResTSD.GetTSD(TSDtype.ActualWork, period)?(AsgTSdata.TSvalue.Current)
                        If aWork IsNot Nothing Then

                            Dim ttlWork As Double = GetTotalAmount(assn.getWork)
                            If aWork.Equals(0.0) OrElse ttlWork.Equals(0) Then Return 0 Else Return (bCosT * aWork) / ttlWork

                        End If
                    End If
                End If
            End If
        End With
        ResTSD = Nothing
        Return Nothing

    End Function

    ''' <summary>
    ''' Public wrapper that forwards its arguments to GetAsgTSforPeriod_.
    ''' </summary>
    Public Shared Function GetAsgTSforPeriod(ByVal assn As net.sf.mpxj.ResourceAssignment,
                               ByVal fieldName As String,
                               ByVal period As net.sf.mpxj.DateRange,
                               ByVal TsUnits As net.sf.mpxj.mpp.TimescaleUnits,
                               ByVal gp As GanttPeriod,
                               Optional ByVal RequiredPeriods As Dictionary(Of Date, Boolean) = Nothing) As Double?
        Return GetAsgTSforPeriod_(assn, fieldName, period, TsUnits, gp, RequiredPeriods)
    End Function

    ''' <summary>
    ''' Reads an assignment field by name. "pjAssignment" + name is parsed case-insensitively as an
    ''' Interop field constant and mapped to an MPXJ field type. If MPXJ has no such type, a
    ''' property with exactly that name is read by reflection. The value goes through JCType, and a
    ''' name that does not parse returns Nothing.
    ''' </summary>
    Public Shared Function GetAssnField(ByVal assn As net.sf.mpxj.ResourceAssignment, ByVal fName As String) As Object
        If assn Is Nothing OrElse String.IsNullOrEmpty(fName) Then Return Nothing
        Dim _assignment_field As Microsoft.Office.Interop.MSProject.PjAssignmentField
        ' The prefix makes "Work" parse as pjAssignmentWork.
        If System.Enum.TryParse(Of Microsoft.Office.Interop.MSProject.PjAssignmentField)("pjAssignment" & fName, True, _assignment_field) Then
            Dim _ft As net.sf.mpxj.FieldType = net.sf.mpxj.common.FieldTypeHelper.getInstance(assn.getParentFile, _assignment_field)
            'fName value is not a custom field. It has been set up in the data section. 
            If _ft Is Nothing Then
                ' The reflection fallback matches the property name exactly and case-sensitively,
                ' unlike the enum parse.
                Dim _f = From _field As System.ComponentModel.PropertyDescriptor In System.ComponentModel.TypeDescriptor.GetProperties(assn)
                                             Where _field.Name = fName

                If _f.Any Then
                    Return JCType(_f.First.GetValue(assn))
                Else
                    Return Nothing
                End If
            Else
                Return JCType(assn.get(_ft))
            End If
        End If
        Return Nothing

    End Function

    ''' <summary>
    ''' Same lookup for resources, using the "pjResource" prefix on the PjField enumeration.
    ''' </summary>
    Public Shared Function GetResField(ByVal res As net.sf.mpxj.Resource, ByVal fName As String) As Object
        If res Is Nothing OrElse String.IsNullOrEmpty(fName) Then Return Nothing
        Dim _resource_field As Microsoft.Office.Interop.MSProject.PjField
        If System.Enum.TryParse(Of Microsoft.Office.Interop.MSProject.PjField)("pjResource" & fName, True, _resource_field) Then
            Dim _ft As net.sf.mpxj.FieldType = net.sf.mpxj.common.FieldTypeHelper.getInstance(res.getParentFile, _resource_field)
            'fName value is not a custom field. It has been set up in the data section. 
            If _ft Is Nothing Then
                Dim _f = From _field As System.ComponentModel.PropertyDescriptor In System.ComponentModel.TypeDescriptor.GetProperties(res)
                                             Where _field.Name = fName

                If _f.Any Then
                    Return JCType(_f.First.GetValue(res))
                Else
                    Return Nothing
                End If
            Else
                Return JCType(res.get(_ft))
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Same lookup for tasks, using the "pjTask" prefix.
    ''' </summary>
    Public Shared Function GetTskField(ByVal tsk As net.sf.mpxj.Task, ByVal fName As String) As Object
        If tsk Is Nothing OrElse String.IsNullOrEmpty(fName) Then Return Nothing
        Dim _tsk_field As Microsoft.Office.Interop.MSProject.PjField
        If System.Enum.TryParse(Of Microsoft.Office.Interop.MSProject.PjField)("pjTask" & fName, True, _tsk_field) Then
            Dim _ft As net.sf.mpxj.FieldType = net.sf.mpxj.common.FieldTypeHelper.getInstance(tsk.getParentFile, _tsk_field)
            'fName value is not a custom field. It has been set up in the data section. 
            If _ft Is Nothing Then
                Dim _f = From _field As System.ComponentModel.PropertyDescriptor In System.ComponentModel.TypeDescriptor.GetProperties(tsk)
                                             Where _field.Name = fName

                If _f.Any Then
                    Return JCType(_f.First.GetValue(tsk))
                Else
                    Return Nothing
                End If
            Else
                Return JCType(tsk.get(_ft))
            End If
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Joins every digit in the string, wherever it occurs, and parses the result as Short:
    ''' "Baseline10Work" gives 10 and "A1B2" gives 12. No digits, an empty string, or a value beyond
    ''' Short's range gives Nothing.
    ''' </summary>
    Public Shared Function GetNumbersFromString(ByVal Str As String) As Short?
        If Not String.IsNullOrEmpty(Str) Then
            Dim _output As Integer
            Dim _characters = From ch As Char In Str
                                Where IsNumeric(ch)

            If _characters.Any Then
                Dim _string As String = New String(_characters.ToArray)
                If Short.TryParse(_string, _output) Then
                    Return _output
                End If
            End If
        End If

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the tasks to process. When SM.SummaryTaskId names a summary, that task and all its
    ''' descendants are used; when a task filter with the given name exists, only tasks it accepts
    ''' pass; otherwise every project task is returned. With a summary chosen and a named filter
    ''' that is not a task filter, no task passes.
    ''' </summary>
    Shared Function GetFilteredTasks(ByVal pj As net.sf.mpxj.ProjectFile, ByVal taskFilterName As String) As List(Of net.sf.mpxj.Task)
        If pj Is Nothing Then Return Nothing
        Dim tsk As net.sf.mpxj.Task


        Dim tf As net.sf.mpxj.Filter = pj.getFilters.getFilterByName(taskFilterName)
        Dim _filteredTasksList As New List(Of net.sf.mpxj.Task)

        If SM.SummaryTaskId <> -1 OrElse
            (tf IsNot Nothing AndAlso tf.isTaskFilter) Then

            Dim tasksIterator As java.util.ListIterator
            If SM.SummaryTaskId = -1 Then
                tasksIterator = pj.getTasks.listIterator
            Else

                ' SummaryTaskId is a row ID and is looked up with getByID.
                tasksIterator = GetAllChildTasks(pj.getTasks().getByID(New java.lang.Integer(SM.SummaryTaskId)))
            End If
            'Can't convert Scala iterator into List
            While tasksIterator.hasNext()
                tsk = tasksIterator.next
                ' Without a filter, every task of the chosen subtree is kept.
                If tf Is Nothing OrElse
                     (tf.isTaskFilter AndAlso tf.evaluate(tsk, Nothing)) Then
                    _filteredTasksList.Add(tsk)
                End If
            End While

            Return _filteredTasksList
        Else
            ' No summary chosen and no task filter: all project tasks.
            Return pj.getTasks.ToIEnumerable(Of net.sf.mpxj.Task).ToList
        End If


    End Function

    ''' <summary>
    ''' Builds a depth-first list of a summary task and its descendants: the summary comes first,
    ''' then each child in order, with nested summaries expanded in place through recursion.
    ''' </summary>
    Private Shared Function GetAllChildTasks(ByVal SumTask As net.sf.mpxj.Task) As java.util.ListIterator

        Dim itemList As New java.util.ArrayList
        itemList.add(SumTask)
        Dim childIterator As java.util.ListIterator = SumTask.getChildTasks().listIterator
        While childIterator.hasNext
            Dim item As net.sf.mpxj.Task = childIterator.next
            If item.getSummary Then
                Dim LIstChild As java.util.ListIterator = GetAllChildTasks(item)
                While LIstChild.hasNext
                    itemList.add(LIstChild.next)
                End While
            Else
                itemList.add(item)
            End If

        End While
        Return itemList.listIterator
    End Function


    ''' <summary>
    ''' Converts MPXJ and Java values into .NET values. Numbers become nullable Double, durations go
    ''' through GetTotalAmount (minutes to hours), booleans and dates are unwrapped, UUIDs become
    ''' strings, and other values are returned unchanged.
    ''' </summary>
    Shared Function JCType(ByVal Value As Object) As Object
        If Value Is Nothing Then Return Nothing
        If TypeOf (Value) Is java.lang.Number Then
            ' Because Number is tested first, Integer values also come back as nullable Double.
            Return CType(Value, java.lang.Number).ToNullableDouble
        ElseIf TypeOf (Value) Is net.sf.mpxj.Duration Then
            Return GetTotalAmount(Value)
        ElseIf TypeOf (Value) Is java.lang.Boolean Then
            Return CType(Value, java.lang.Boolean).booleanValue
        ElseIf TypeOf (Value) Is java.util.Date Then
            Return CType(Value, java.util.Date).ToNullableDateTime
        ElseIf TypeOf (Value) Is java.lang.Integer Then
            Return CType(Value, java.lang.Integer).intValue
        ElseIf TypeOf (Value) Is java.util.UUID Then
            Return CType(Value, java.util.UUID).toString
        End If

        Return Value
    End Function

    ''' <summary>
    ''' Converts a duration to days using the project's minutes per day. 16 hours at 480 minutes per
    ''' day gives 60 × 16 ÷ 480 = 2, and one week at 2,400 minutes per week gives 5. Elapsed and
    ''' other units return Nothing.
    ''' </summary>
    Shared Function GetDurationDays(ByVal duration As net.sf.mpxj.Duration, ByVal pjProp As net.sf.mpxj.ProjectProperties) As Double?

        If duration Is Nothing Then Return Nothing

        Select Case duration.getUnits.getValue
            Case net.sf.mpxj.TimeUnit.DAYS.getValue
                Return duration.getDuration
            Case net.sf.mpxj.TimeUnit.HOURS.getValue
                Return 60 * duration.getDuration / pjProp.getMinutesPerDay.intValue
            Case net.sf.mpxj.TimeUnit.MINUTES.getValue
                Return duration.getDuration / pjProp.getMinutesPerDay.intValue
            Case net.sf.mpxj.TimeUnit.WEEKS.getValue
                Return duration.getDuration * pjProp.getMinutesPerWeek.intValue / pjProp.getMinutesPerDay.intValue
            Case net.sf.mpxj.TimeUnit.MONTHS.getValue
                Return duration.getDuration * pjProp.getMinutesPerMonth.intValue / pjProp.getMinutesPerDay.intValue
            Case Else
                Return Nothing
        End Select


    End Function

    ''' <summary>
    ''' Timephased series codes: 10000 and 10001 are work and actual work, 20000 and 20001 are cost
    ''' and actual cost, and baseline n is 10010 + n for work and 20010 + n for cost. The code
    ''' converts these values to and from integers, so the numbering must be kept.
    ''' </summary>
    Enum TSDtype
        work = 10000
        ActualWork = 10001
        BS00_work = 10010
        BS01_work = 10011
        BS02_work = 10012
        BS03_work = 10013
        BS04_work = 10014
        BS05_work = 10015
        BS06_work = 10016
        BS07_work = 10017
        BS08_work = 10018
        BS09_work = 10019
        BS10_work = 10020

        Cost = 20000
        ActualCost = 20001
        BS00_cost = 20010
        BS01_cost = 20011
        BS02_cost = 20012
        BS03_cost = 20013
        BS04_cost = 20014
        BS05_cost = 20015
        BS06_cost = 20016
        BS07_cost = 20017
        BS08_cost = 20018
        BS09_cost = 20019
        BS10_cost = 20020

    End Enum
End Class
