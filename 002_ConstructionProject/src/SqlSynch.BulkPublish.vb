' Moves a Microsoft Project plan into SQL Server tables. It bulk-copies prepared DataTables and
' checks each copy by counting that project's rows on the server. It can also re-save a project
' before publishing it. It copies baseline dates into a PmProject, fills timephased rows with
' daily baseline work and cost, and turns interop values into decimals. RePublishPj raises
' SyneVik.programmaticallySaving only around its SaveAs and then hands off to PublishPj.
' BulkPublishToServer reads the status bar through the pj field so progress is shown next to the
' existing text.
Imports ConstructionProject.Aras
Imports ConstructionProject.Hyperlinks
Imports ConstructionProject.MSProjectExtensions
Imports ConstructionProject.PMFVSO
Imports ConstructionProject.ProjectExtensions
Imports ConstructionProject.Publish
Imports ConstructionProject.ResourceExtensions
Imports ConstructionProject.TypesExtensions
Imports ConstructionProject.XmlExtensions
Imports HgCo.WindowsLive.SkyDrive.ServiceClient
Imports LeftosCommonLibrary
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject
Imports Microsoft.ProjectServer.Client
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.CompilerServices
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.IO
Imports System.Runtime.CompilerServices
Imports System.Threading
Imports System.Web.UI.WebControls
Partial Public Class SqlSynch
    Implements IDisposable

#Region "PUBLISH PROJECT TO CP DATA SERVER"

    ''' <summary>
    ''' Bulk copies data to a CP server table and verifies the number of rows received.
    ''' </summary>
    ''' <param name="destTableName">Table name to write to</param>
    ''' <param name="sourceDT">Data to write</param>
    ''' <param name="connTrs">SQL connection</param>
    ''' <param name="prjID">Project Unique ID</param>
    Private Function BulkPublishToServer(destTableName As String, sourceDT As DataTable, connTrs As SqlConnection, prjID As Integer) As Boolean
        ' Starts as False, so a guard exit or a count that never matches returns False.
        Dim result As Boolean = False

        'Init BulkCopy object - Copy file from local to SQL table
        If String.IsNullOrEmpty(destTableName) OrElse (connTrs Is Nothing) OrElse (sourceDT Is Nothing) Then Return result
        ' The copy opens on the _connTrs field. The counting and deleting commands below run on
        ' the connTrs parameter.
        Using bulkCopy As New System.Data.SqlClient.SqlBulkCopy(_connTrs)
            ' The same name is pasted into the COUNT and DELETE text, so it must be usable there
            ' exactly as given.
            bulkCopy.DestinationTableName = destTableName

            'count the number of rows to send
            Dim sentRows As Integer = sourceDT.Rows.Count
            'create a SQL command to check number of recieved by CP server rows
            Using cmd As New SqlCommand(String.Format("SELECT COUNT(*) FROM {0} WHERE [PROJ_ID] = @prjID", destTableName), connTrs)
                ' Filtering on PROJ_ID means rows of other projects in the same table don't
                ' disturb the check. Only this project's rows are counted and deleted.
                cmd.Parameters.AddWithValue("@prjID", prjID)
                ' Holds the server count after each attempt. On a retry, the warning log shows the
                ' count from the attempt that just failed.
                Dim rcvdRows As Long 'number of rows actually received
                ' Counts attempts made so far. The loop stops once it passes 4: attempt 1 leaves
                ' it at 1, and attempt 5 leaves it at 5. That allows at most five WriteToServer
                ' calls.
                Dim retryCnt As Short = 0
                'retry to send bulkInsert statement
                Do
                    ' Only retries pause, log and delete. The first attempt writes straight away.
                    If retryCnt > 0 Then
                        ' The pause before the next write grows with each retry: 1, 2, 3 and then
                        ' 4 seconds before attempts 2 to 5.
                        DALREBEX_Main.ShowProgress(String.Format(My.Resources.messages.SqlSyn_publshPj_Retry, retryCnt))
                        'pause before retrying
                        Thread.Sleep(retryCnt * 1000)
                        ' Logged as a warning with the sent and received counts, so every mismatch
                        ' is traced even if a later attempt succeeds.
                        GlobalLogger.Log(String.Format("RETRY publish project to CP Server, prjID '{0}', DataTable '{1}', sentRows: '{2}', rcvdRows: '{3}',  attempt:{4}", prjID, destTableName, sentRows, rcvdRows, retryCnt), String.Format("{0}.{1}", System.Reflection.MethodBase.GetCurrentMethod.DeclaringType.ToString, System.Reflection.MethodBase.GetCurrentMethod().Name), GlobalLogger.Messages.LogLevel.Warning, Nothing)
                        'remove the rows of the failed attempt, so the retry writes the table's rows once
                        Using delCmd As New SqlCommand(String.Format("DELETE FROM {0} WHERE [PROJ_ID] = @prjID", destTableName), connTrs)
                            delCmd.Parameters.AddWithValue("@prjID", prjID)
                            ' Deletes every row of this project in the table, not just the last
                            ' attempt's rows. If rows of this project were already there before
                            ' the first attempt, the count comes out higher than sentRows. That
                            ' forces a retry, which clears them and writes the table once.
                            delCmd.ExecuteNonQuery()
                        End Using
                    End If

                    'this is used for correct status line in MS Project to show progress to user
                    Dim statusBarText As String = CStr(pj.Application.StatusBar)
                    ' Progress is only wired for tables over 1000 rows. BatchSize 500 sends rows
                    ' in batches of 500, and NotifyAfter 1000 raises SqlRowsCopied every 1000
                    ' rows. For 2500 rows, events fire at 1000 and 2000.
                    If sentRows > 1000 Then
                        bulkCopy.BatchSize = 500
                        bulkCopy.NotifyAfter = 1000
                        ' Adds the running row count to the status text captured before the copy,
                        ' e.g. the existing text followed by " 2000".
                        AddHandler bulkCopy.SqlRowsCopied, Sub(s, e) DALREBEX_Main.ShowProgress(statusBarText & " " & e.RowsCopied)
                    End If

                    ' Sends every row of sourceDT. An exception here is not caught, so it leaves
                    ' the method after the Using blocks dispose the command and the copy object.
                    bulkCopy.WriteToServer(sourceDT)
                    ' COUNT(*) returns the number of this project's rows now in the table.
                    ' Convert.ToInt32 turns the returned object into a number for the comparison
                    ' below.
                    rcvdRows = Convert.ToInt32(cmd.ExecuteScalar()) 'verify number of recieved rows

                    ' Counted after the write so the loop condition and the next retry's pause use
                    ' the number of attempts made.
                    retryCnt += 1
                Loop Until rcvdRows.Equals(sentRows) OrElse retryCnt > 4
                ' A mismatch here is only possible after the fifth attempt. It is logged as an
                ' error and the method returns False.
                If Not rcvdRows.Equals(sentRows) Then
                    GlobalLogger.Log(String.Format("ERROR project publishing to CP Server, prjID '{0}', DataTable '{1}', sentRows: '{2}', rcvdRows: '{3}'", prjID, destTableName, sentRows, rcvdRows), String.Format("{0}.{1}", System.Reflection.MethodBase.GetCurrentMethod.DeclaringType.ToString, System.Reflection.MethodBase.GetCurrentMethod().Name), GlobalLogger.Messages.LogLevel.Err, Nothing)
                Else
                    result = True
                End If
            End Using
            ' Closes the copy explicitly before the Using block disposes it.
            bulkCopy.Close()
        End Using
        Return result
    End Function

    ''' <summary>
    ''' Re-publish current MSP project to CP sql server database
    ''' </summary>
    ''' <param name="_pjSQLID">SQL table row id</param>
    ''' <returns>Success or not</returns>
    Private Function RePublishPj(prj As Project, Optional StatusPreliminaryMessage As String = "", Optional ByRef _pjSQLID As Integer = -1, Optional IsSubPrj As Boolean = False) As Boolean
        ' Marks the SaveAs below as a save made by the code itself. The flag is cleared whether or
        ' not the save throws, because the Catch swallows the error.
        SyneVik.programmaticallySaving = True
        Try
            ' The summary task GUID is read before the save, in upper case, so it can be passed
            ' alongside the value read after the save.
            Dim subprjGuid As String = prj.ProjectSummaryTask.Guid.ToUpper
            ' Saves the project over its own path in MPP format.
            prj.SaveAs(prj.FullName, PjFileFormat.pjMPP)
            ' Passes the GUID from before the save and the one after it, both in upper case.
            UpdateSmetaRollUpDSreference(subprjGuid, prj.ProjectSummaryTask.Guid.ToUpper)
        Catch ex As Exception
            ' A failed save is only logged at Debug level. Execution goes on to publish the
            ' project as it is.
            GlobalLogger.Log(String.Format("ERROR project savingAs while republishing to CP Server, project '{0}', --> '{1}'", prj.Name, ex.Message), String.Format("{0}.{1}", System.Reflection.MethodBase.GetCurrentMethod.DeclaringType.ToString, System.Reflection.MethodBase.GetCurrentMethod().Name), GlobalLogger.Messages.LogLevel.Debug, Nothing)
        End Try
        SyneVik.programmaticallySaving = False
        ' Publishing runs even when the save failed. _pjSQLID is passed on ByRef, so any value
        ' assigned inside PublishPj reaches this method's caller.
        Return PublishPj(prj, StatusPreliminaryMessage, _pjSQLID, IsSubPrj, Nothing)
    End Function

#End Region

#Region "LOAD/SAVE PROJECTS TO CP DATA SERVER"

    ''' <summary>
    ''' Copies the project's path, status and the saved dates of baselines 0 to 3 onto the
    ''' PmProject. Other baselines are not copied.
    ''' </summary>
    Private Shared Sub SetPMpjProperties(pmprj As PmProject, prj As Project)
        ' A Nothing pmprj makes the call do nothing.
        If pmprj IsNot Nothing Then
            pmprj.FilePath = prj.FullName
            Dim prjprop As ProjectProperties = New ProjectProperties(prj)
            pmprj.Status = prjprop.Status
            ' BaselineSavedDate returns an Object. The date is copied only when that value is a
            ' Date, so otherwise the PmProject property keeps its previous value.
            If TypeOf prj.BaselineSavedDate(Microsoft.Office.Interop.MSProject.PjBaselines.pjBaseline) Is Date Then pmprj.BS0savedDate = CType(prj.BaselineSavedDate(Microsoft.Office.Interop.MSProject.PjBaselines.pjBaseline), Date?)
            If TypeOf prj.BaselineSavedDate(Microsoft.Office.Interop.MSProject.PjBaselines.pjBaseline1) Is Date Then pmprj.BS1savedDate = CType(prj.BaselineSavedDate(Microsoft.Office.Interop.MSProject.PjBaselines.pjBaseline1), Date?)
            If TypeOf prj.BaselineSavedDate(Microsoft.Office.Interop.MSProject.PjBaselines.pjBaseline2) Is Date Then pmprj.BS2savedDate = CType(prj.BaselineSavedDate(Microsoft.Office.Interop.MSProject.PjBaselines.pjBaseline2), Date?)
            If TypeOf prj.BaselineSavedDate(Microsoft.Office.Interop.MSProject.PjBaselines.pjBaseline3) Is Date Then pmprj.BS3savedDate = CType(prj.BaselineSavedDate(Microsoft.Office.Interop.MSProject.PjBaselines.pjBaseline3), Date?)
        End If
    End Sub

    ''' <summary>
    ''' Adds one row per day to timephased for each of baselines 0, 1, 2, 3 and 6 of the assignment.
    ''' All baselines for the same day share one row, matched on ASSN_GUID and TD_START. The blocks
    ''' must run in this order, because later baselines look for rows that earlier ones created.
    ''' Only days before a.Start's day or after a.Finish are taken: the caller's rows hold the days
    ''' from the assignment's first day to its last.
    ''' </summary>
    Private Sub Add_BS0_BS3_Rows(a As Assignment, timephased As DSmsp.MSP_TIMEPHASED_DATADataTable, prjId As Integer)
        Try
            Dim timephasedRow As DSmsp.MSP_TIMEPHASED_DATARow
            Dim workData As TimeScaleValues
            Dim costData As TimeScaleValues
            ' The daily unit makes each TimeScaleValue cover one day, which is why each row spans
            ' a single day.
            Dim TimeScale As PjTimescaleUnit = PjTimescaleUnit.pjTimescaleDays
            ' Start is cut to midnight but Finish keeps its time. For a task starting 09:00, the
            ' slot at midnight of that day is not earlier than this date, so it is skipped. A slot
            ' at midnight of the finish day is not after a 17:00 finish, so it is skipped too.
            Dim parentTaskStartDate As Date = CDate(a.Start).Date
            Dim parentTaskEndDate As Date = a.Finish
            Dim assn_guid As String = a.Guid
            Dim resId As Integer = a.ResourceUniqueID
            Dim resGuid As String = a.ResourceGuid
            Dim taskUID As Integer = a.Task.UniqueID
            Dim taskGUID As String = a.Task.Guid
            Dim durationFactor As Integer = 1
            ' Work values of work resources are divided by 60, e.g. 480 minutes become 8 hours, as in
            ' the publish's own rows. Values of other resource types are stored as returned.
            If a.ResourceType = PjResourceTypes.pjResourceTypeWork Then durationFactor = 60
            ' These flags record which earlier blocks ran. A later block creates rows directly
            ' only if no earlier block ran; otherwise it first looks for that day's row.
            Dim hasBaseline0 As Boolean = False
            Dim hasBaseline1 As Boolean = False
            Dim hasBaseline2 As Boolean = False

            'BASELINE ZERO
            If TypeOf a.BaselineStart Is Date AndAlso TypeOf a.BaselineFinish Is Date Then
                ' Set as soon as both dates exist, even if no day produces a row. Later blocks
                ' then search first and still create a row when none is found.
                hasBaseline0 = True
                ' Work and cost are read over the same span and unit, so index i refers to the
                ' same day in both collections.
                workData = a.TimeScaleData(a.BaselineStart, a.BaselineFinish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaselineWork, TimeScale)
                costData = a.TimeScaleData(a.BaselineStart, a.BaselineFinish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaselineCost, TimeScale)
                ' TimeScaleValues is indexed from 1, so the loop runs from 1 to Count inclusive.
                For i = 1 To workData.Count 'workData.Count - количество дней между начальной и конечной датами Назначения
                    Dim subAssnWorkStartDate As Date = workData(i).StartDate
                    ' Keeps only days outside the assignment's current span. Days inside it are
                    ' left to the caller's rows.
                    If subAssnWorkStartDate < parentTaskStartDate OrElse subAssnWorkStartDate > parentTaskEndDate Then
                        ' A day whose work value is not numeric gets no row, and that day's cost
                        ' is dropped with it.
                        If IsNumeric(workData(i).Value) Then
                            timephasedRow = timephased.NewMSP_TIMEPHASED_DATARow
                            With timephasedRow
                                .PROJ_ID = prjId
                                .RES_UID = resId
                                .TASK_UID = taskUID
                                .ASSN_GUID = assn_guid
                                .TASK_GUID = taskGUID
                                .RES_GUID = resGuid
                                .TD_START = subAssnWorkStartDate
                                ' The row ends one minute before the next midnight: a day starting
                                ' at 00:00 ends at 23:59 the same day.
                                .TD_FINISH = .TD_START.AddDays(1).AddMinutes(-1)
                                .ASSN_BASE_WORK = GetDecValue(workData(i).Value) / durationFactor '# Сохраняем часы в базу в правильной размерности в ЧЕЛ/ЧАС
                                .ASSN_BASE_COST = GetDecValue(costData(i).Value)
                            End With
                            timephased.Rows.Add(timephasedRow)
                        End If
                        ' Cleared so the next day never reuses the previous row object.
                        timephasedRow = Nothing
                    End If
                Next i
            End If
            'BASELINE One
            If TypeOf a.Baseline1Start Is Date AndAlso TypeOf a.Baseline1Finish Is Date Then
                hasBaseline1 = True
                workData = a.TimeScaleData(a.Baseline1Start, a.Baseline1Finish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline1Work, TimeScale)
                costData = a.TimeScaleData(a.Baseline1Start, a.Baseline1Finish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline1Cost, TimeScale)
                For i = 1 To workData.Count 'workData.Count - количество дней между начальной и конечной датами Назначения
                    Dim subAssnWorkStartDate As Date = workData(i).StartDate
                    If subAssnWorkStartDate < parentTaskStartDate OrElse subAssnWorkStartDate > parentTaskEndDate Then
                        If IsNumeric(workData(i).Value) Then
                            ' Without baseline 0, this method has made no rows for the assignment
                            ' yet. The day's row can be created without a search.
                            If Not hasBaseline0 Then
                                timephasedRow = timephased.NewMSP_TIMEPHASED_DATARow
                                With timephasedRow
                                    .PROJ_ID = prjId
                                    .RES_UID = resId
                                    .TASK_UID = taskUID
                                    .ASSN_GUID = assn_guid
                                    .TASK_GUID = taskGUID
                                    .RES_GUID = resGuid
                                    .TD_START = subAssnWorkStartDate
                                    .TD_FINISH = .TD_START.AddDays(1).AddMinutes(-1)
                                    .ASSN_BASE1_WORK = GetDecValue(workData(i).Value) / durationFactor '# Сохраняем часы в базу в правильной размерности в ЧЕЛ/ЧАС
                                    .ASSN_BASE1_COST = GetDecValue(costData(i).Value)
                                End With
                                timephased.Rows.Add(timephasedRow)
                            Else
                                ' The query scans the whole table. It is deferred, so Count and
                                ' the (0) lookup each run it again.
                                Dim baseline1Rows = From el In timephased Where el.ASSN_GUID = assn_guid AndAlso el.TD_START = subAssnWorkStartDate

                                ' A match gets only its BASE1 columns filled, and its other
                                ' baseline columns stay as they are. Without a match, a new row is
                                ' added with only BASE1 values.
                                If baseline1Rows.Count > 0 Then
                                    baseline1Rows(0).ASSN_BASE1_WORK = GetDecValue(workData(i).Value) / durationFactor '# Сохраняем часы в базу в правильной размерности в ЧЕЛ/ЧАС
                                    baseline1Rows(0).ASSN_BASE1_COST = GetDecValue(costData(i).Value)
                                Else
                                    timephasedRow = timephased.NewMSP_TIMEPHASED_DATARow
                                    With timephasedRow
                                        .PROJ_ID = prjId
                                        .RES_UID = resId
                                        .TASK_UID = taskUID
                                        .ASSN_GUID = assn_guid
                                        .TASK_GUID = taskGUID
                                        .RES_GUID = resGuid
                                        .TD_START = subAssnWorkStartDate
                                        .TD_FINISH = .TD_START.AddDays(1).AddMinutes(-1)
                                        .ASSN_BASE1_WORK = GetDecValue(workData(i).Value) / durationFactor '# Сохраняем часы в базу в правильной размерности в ЧЕЛ/ЧАС
                                        .ASSN_BASE1_COST = GetDecValue(costData(i).Value)
                                    End With
                                    timephased.Rows.Add(timephasedRow)
                                End If
                            End If
                        End If
                        timephasedRow = Nothing
                    End If
                Next i
            End If
            'BASELINE Two
            If TypeOf a.Baseline2Start Is Date AndAlso TypeOf a.Baseline2Finish Is Date Then
                hasBaseline2 = True
                workData = a.TimeScaleData(a.Baseline2Start, a.Baseline2Finish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline2Work, TimeScale)
                costData = a.TimeScaleData(a.Baseline2Start, a.Baseline2Finish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline2Cost, TimeScale)
                For i = 1 To workData.Count 'workData.Count - количество дней между начальной и конечной датами Назначения
                    Dim subAssnWorkStartDate As Date = workData(i).StartDate
                    If subAssnWorkStartDate < parentTaskStartDate OrElse subAssnWorkStartDate > parentTaskEndDate Then
                        If IsNumeric(workData(i).Value) Then
                            ' Creates directly only when neither baseline 0 nor baseline 1 could
                            ' have added rows.
                            If Not (hasBaseline0 OrElse hasBaseline1) Then
                                timephasedRow = timephased.NewMSP_TIMEPHASED_DATARow
                                With timephasedRow
                                    .PROJ_ID = prjId
                                    .RES_UID = resId
                                    .TASK_UID = taskUID
                                    .ASSN_GUID = assn_guid
                                    .TASK_GUID = taskGUID
                                    .RES_GUID = resGuid
                                    .TD_START = subAssnWorkStartDate
                                    .TD_FINISH = .TD_START.AddDays(1).AddMinutes(-1)
                                    .ASSN_BASE2_WORK = GetDecValue(workData(i).Value) / durationFactor '# Сохраняем часы в базу в правильной размерности в ЧЕЛ/ЧАС
                                    .ASSN_BASE2_COST = GetDecValue(costData(i).Value)
                                End With
                                timephased.Rows.Add(timephasedRow)
                            Else
                                Dim baseline2Rows = From el In timephased Where el.ASSN_GUID = assn_guid AndAlso el.TD_START = subAssnWorkStartDate

                                If baseline2Rows.Count > 0 Then
                                    baseline2Rows(0).ASSN_BASE2_WORK = GetDecValue(workData(i).Value) / durationFactor '# Сохраняем часы в базу в правильной размерности в ЧЕЛ/ЧАС
                                    baseline2Rows(0).ASSN_BASE2_COST = GetDecValue(costData(i).Value)
                                Else
                                    timephasedRow = timephased.NewMSP_TIMEPHASED_DATARow
                                    With timephasedRow
                                        .PROJ_ID = prjId
                                        .RES_UID = resId
                                        .TASK_UID = taskUID
                                        .ASSN_GUID = assn_guid
                                        .TASK_GUID = taskGUID
                                        .RES_GUID = resGuid
                                        .TD_START = subAssnWorkStartDate
                                        .TD_FINISH = .TD_START.AddDays(1).AddMinutes(-1)
                                        .ASSN_BASE2_WORK = GetDecValue(workData(i).Value) / durationFactor '# Сохраняем часы в базу в правильной размерности в ЧЕЛ/ЧАС
                                        .ASSN_BASE2_COST = GetDecValue(costData(i).Value)
                                    End With
                                    timephased.Rows.Add(timephasedRow)
                                End If
                            End If
                        End If
                        timephasedRow = Nothing
                    End If
                Next i
            End If
            'BASELINE Three
            If TypeOf a.Baseline3Start Is Date AndAlso TypeOf a.Baseline3Finish Is Date Then
                ' No flag is set here, because baseline 6, the only block after this one, always
                ' searches.
                workData = a.TimeScaleData(a.Baseline3Start, a.Baseline3Finish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline3Work, TimeScale)
                costData = a.TimeScaleData(a.Baseline3Start, a.Baseline3Finish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline3Cost, TimeScale)
                For i = 1 To workData.Count 'workData.Count - количество дней между начальной и конечной датами Назначения
                    Dim subAssnWorkStartDate As Date = workData(i).StartDate
                    If subAssnWorkStartDate < parentTaskStartDate OrElse subAssnWorkStartDate > parentTaskEndDate Then
                        If IsNumeric(workData(i).Value) Then
                            ' Creates directly only when none of baselines 0, 1 or 2 were present.
                            If Not (hasBaseline0 OrElse hasBaseline1 OrElse hasBaseline2) Then
                                timephasedRow = timephased.NewMSP_TIMEPHASED_DATARow
                                With timephasedRow
                                    .PROJ_ID = prjId
                                    .RES_UID = resId
                                    .TASK_UID = taskUID
                                    .ASSN_GUID = assn_guid
                                    .TASK_GUID = taskGUID
                                    .RES_GUID = resGuid
                                    .TD_START = subAssnWorkStartDate
                                    .TD_FINISH = .TD_START.AddDays(1).AddMinutes(-1)
                                    .ASSN_BASE3_WORK = GetDecValue(workData(i).Value) / durationFactor '# Сохраняем часы в базу в правильной размерности в ЧЕЛ/ЧАС
                                    .ASSN_BASE3_COST = GetDecValue(costData(i).Value)
                                End With
                                timephased.Rows.Add(timephasedRow)
                            Else
                                Dim baseline3Rows = From el In timephased Where el.ASSN_GUID = assn_guid AndAlso el.TD_START = subAssnWorkStartDate

                                If baseline3Rows.Count > 0 Then
                                    baseline3Rows(0).ASSN_BASE3_WORK = GetDecValue(workData(i).Value) / durationFactor '# Сохраняем часы в базу в правильной размерности в ЧЕЛ/ЧАС
                                    baseline3Rows(0).ASSN_BASE3_COST = GetDecValue(costData(i).Value)
                                Else
                                    timephasedRow = timephased.NewMSP_TIMEPHASED_DATARow
                                    With timephasedRow
                                        .PROJ_ID = prjId
                                        .RES_UID = resId
                                        .TASK_UID = taskUID
                                        .ASSN_GUID = assn_guid
                                        .TASK_GUID = taskGUID
                                        .RES_GUID = resGuid
                                        .TD_START = subAssnWorkStartDate
                                        .TD_FINISH = .TD_START.AddDays(1).AddMinutes(-1)
                                        .ASSN_BASE3_WORK = GetDecValue(workData(i).Value) / durationFactor '# Сохраняем часы в базу в правильной размерности в ЧЕЛ/ЧАС
                                        .ASSN_BASE3_COST = GetDecValue(costData(i).Value)
                                    End With
                                    timephased.Rows.Add(timephasedRow)
                                End If
                            End If
                        End If
                        timephasedRow = Nothing
                    End If
                Next i
            End If
            'BASELINE Six
            If TypeOf a.Baseline6Start Is Date AndAlso TypeOf a.Baseline6Finish Is Date Then
                workData = a.TimeScaleData(a.Baseline6Start, a.Baseline6Finish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline6Work, TimeScale)
                costData = a.TimeScaleData(a.Baseline6Start, a.Baseline6Finish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline6Cost, TimeScale)
                For i = 1 To workData.Count 'workData.Count - количество дней между начальной и конечной датами Назначения
                    Dim subAssnWorkStartDate As Date = workData(i).StartDate
                    If subAssnWorkStartDate < parentTaskStartDate OrElse subAssnWorkStartDate > parentTaskEndDate Then
                        If IsNumeric(workData(i).Value) Then
                            ' Always searches first, because any of baselines 0 to 3 may already
                            ' have created this day's row.
                            Dim baseline6Rows = From el In timephased Where el.ASSN_GUID = assn_guid AndAlso el.TD_START = subAssnWorkStartDate

                            ' Filling the first match keeps one row per assignment and day, which
                            ' is the rule every block relies on.
                            If baseline6Rows.Count > 0 Then
                                baseline6Rows(0).ASSN_BASE6_WORK = GetDecValue(workData(i).Value) / durationFactor '# Сохраняем часы в базу в правильной размерности в ЧЕЛ/ЧАС
                                baseline6Rows(0).ASSN_BASE6_COST = GetDecValue(costData(i).Value)
                            Else
                                timephasedRow = timephased.NewMSP_TIMEPHASED_DATARow
                                With timephasedRow
                                    .PROJ_ID = prjId
                                    .RES_UID = resId
                                    .TASK_UID = taskUID
                                    .ASSN_GUID = assn_guid
                                    .TASK_GUID = taskGUID
                                    .RES_GUID = resGuid
                                    .TD_START = subAssnWorkStartDate
                                    .TD_FINISH = .TD_START.AddDays(1).AddMinutes(-1)
                                    .ASSN_BASE6_WORK = GetDecValue(workData(i).Value) / durationFactor '# Сохраняем часы в базу в правильной размерности в ЧЕЛ/ЧАС
                                    .ASSN_BASE6_COST = GetDecValue(costData(i).Value)
                                End With
                                timephased.Rows.Add(timephasedRow)
                            End If
                        End If
                        timephasedRow = Nothing
                    End If
                Next i
            End If
        Catch ex As Exception
            ' Rethrows the original exception unchanged, so errors reach the caller.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Turns an interop value into a Decimal and falls back to 0 instead of failing.
    ''' </summary>
    Public Function GetDecValue(value As Object) As Decimal
        GetDecValue = 0D
        ' Non-numeric input, such as an empty or text value, returns 0.
        If IsNumeric(value) Then
            Try
                ' A value that passes IsNumeric can still overflow Decimal, e.g. 1E+30. The empty
                ' Catch turns that into 0.
                GetDecValue = CDec(value)
            Catch
            End Try
        End If
    End Function

#End Region

End Class
