Imports System.Runtime.InteropServices
Imports System.Data
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.Xml
Imports System.Xml.XPath
Imports System.Collections.Generic

Partial Public Class SqlSynch
    Implements IDisposable

    Private pj As MSProject.Project
    Private _connTrs As SqlClient.SqlConnection 'Подключение для RecalcPlan

    Private Function GetStrValue(value As Object) As String
        If value IsNot Nothing Then
            Return value.ToString()
        Else
            Return String.Empty
        End If
    End Function

    Public Sub RecalcPlan()
        If _connTrs Is Nothing Then setConnection()
        If _connTrs.State = ConnectionState.Closed Then _connTrs.Open()

        Dim projID As Integer

        Try
            storedProcAdapter.ProjId(New ProjectProperties(pj).Code, pj.ProjectSummaryTask.Guid, projID)
            storedProcAdapter.MSP_RecalcPlan(projID)
            'Получаем все ресурсы проекта
            Dim AllRes As New Dictionary(Of Integer, MSProject.Resource)
            For Each r As MSProject.Resource In pj.Resources
                AllRes.Add(r.UniqueID, r)
            Next

            'схлопывание ресурсов
            Dim rdata As dsMSP.MSP_RESOURCESDataTable = resAdapter.GetData()
            For Each resRow As dsMSP.MSP_RESOURCESRow In rdata.Rows
                If Not AllRes.ContainsKey(resRow.RES_UID) Then
                    Dim r As MSProject.Resource = pj.Resources.Add(resRow.RES_NAME)
                    r.Type = resRow.RES_RTYPE
                    AllRes.Add(resRow.RES_UID, r)
                End If
            Next

            Dim sqlAssn As MSP_ASSN.MSP_ASSIGNMENTS_SQLDataTable = sqlAssnAdapter.GetData()
            For Each t As MSProject.Task In pj.Tasks
                'запоминаем состояние задачи
                Dim type As MSProject.PjTaskFixedType = t.Type

                'устанавливаем фиксацию длительности
                t.Type = MSProject.PjTaskFixedType.pjFixedDuration

                Dim doneAssn As New List(Of Integer) 'UniqueID ресурсов, которые уже аллоцированы
                For Each t_assn As MSProject.Assignment In t.Assignments

                    Dim sqlAssnRow As MSP_ASSN.MSP_ASSIGNMENTS_SQLRow = CType(sqlAssn.Rows.Find(New Object() {projID, t.UniqueID, t_assn.ResourceUniqueID}), MSP_ASSN.MSP_ASSIGNMENTS_SQLRow)
                    If sqlAssnRow IsNot Nothing Then
                        Select Case t_assn.ResourceType
                            Case MSProject.PjResourceTypes.pjResourceTypeWork
                                t_assn.Units = sqlAssnRow.ASSN_UNITS
                                t_assn.Work = sqlAssnRow.ASSN_WORK * 60
                            Case MSProject.PjResourceTypes.pjResourceTypeMaterial
                                t_assn.Units = sqlAssnRow.ASSN_UNITS
                                t_assn.Work = sqlAssnRow.ASSN_WORK
                        End Select
                        doneAssn.Add(t_assn.ResourceUniqueID)
                    End If
                Next
                'добавляем назначения
                For Each assn As MSP_ASSN.MSP_ASSIGNMENTS_SQLRow In sqlAssn.Rows
                    If assn.TASK_UID = t.UniqueID AndAlso assn.PROJ_ID = projID Then
                        If Not doneAssn.Contains(assn.RES_UID) Then
                            Dim t_assn As MSProject.Assignment = t.Assignments.Add(t.ID, AllRes(assn.RES_UID).ID, assn.ASSN_UNITS)
                            Select Case t_assn.ResourceType
                                Case MSProject.PjResourceTypes.pjResourceTypeWork
                                    t_assn.Units = assn.ASSN_UNITS
                                    t_assn.Work = assn.ASSN_WORK * 60
                                Case MSProject.PjResourceTypes.pjResourceTypeMaterial
                                    t_assn.Units = assn.ASSN_UNITS
                                    t_assn.Work = assn.ASSN_WORK
                            End Select
                        End If
                    End If
                Next

                'фиксируем ЕВ
                t.Type = MSProject.PjTaskFixedType.pjFixedWork
                TaskFinishCalc(t)
                'восстанавливаем состояние задачи
                t.Type = type
            Next t
            MsgBox("План обновлен")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        _connTrs.Close()
    End Sub

    Private Sub TaskFinishCalc(destTask As MSProject.Task)
        Dim finish As Date = destTask.Start
        Dim start As Date = destTask.Start
        Dim hasResources As Boolean = False

        'пересчет окончания задачи
        For Each assn As MSProject.Assignment In destTask.Assignments
            'Зарезервированный ресурс
            If assn.ResourceName <> "" Then

                Dim resource As MSProject.Resource = assn.Resource
                If resource.Type = MSProject.PjResourceTypes.pjResourceTypeWork Then
                    hasResources = True
                    'пересчет окончания задачи
                    If CDec(assn.Work) > 0 And CDec(assn.Units) > 0 Then
                        Dim assnFinish As Date
                        assnFinish = PPInterop.application.DateAdd(start, (assn.Work / assn.Units), resource.Calendar)
                        If (finish < assnFinish) Then finish = assnFinish
                    End If
                End If
            End If
        Next

        If finish.Year <= 2040 Then
            If hasResources Then
                Dim dur As Decimal
                Try
                    dur = PPInterop.application.DateDifference(destTask.Start, finish, destTask.Calendar)
                Catch ex As Exception
                    dur = PPInterop.application.DateDifference(destTask.Start, finish) 'RecalcPlan. Невозможно рассчитать календарную длительность
                End Try
                If (dur > 0) Then destTask.Duration = dur
            End If
        End If
    End Sub

    Public Sub Fact()
        If _connTrs Is Nothing Then setConnection()
        If _connTrs.State = ConnectionState.Closed Then _connTrs.Open()

        Dim prjId As Integer

        Try
            storedProcAdapter.ProjId(New ProjectProperties(pj).Code, pj.ProjectSummaryTask.Guid, prjId)
            Dim hasChanges As Boolean = False

            Dim factData As dsMSP.MSP_TIMEPHASED_DATADataTable = tdAdapter.GetDataByChange(prjId)
            'изменения проставлены, грузим их в проект

            Dim timeScaleData As MSProject.TimeScaleValues
            Dim perhourOrDay As Integer
            For Each r As dsMSP.MSP_TIMEPHASED_DATARow In factData.Rows
                'Находим задачу
                Dim t As MSProject.Task = pj.Tasks.UniqueID(r.TASK_UID)
                'на всякий случай относительно итогов не трогаем
                If t IsNot Nothing AndAlso Not CBool(t.Summary) Then
                    hasChanges = True
                    'Находим назначение
                    For Each assn As MSProject.Assignment In t.Assignments
                        If assn.ResourceUniqueID = r.RES_UID Then
                            'находим факт
                            perhourOrDay = 1
                            If CInt(assn.ResourceType) = MSProject.PjResourceTypes.pjResourceTypeWork Then perhourOrDay = 60

                            timeScaleData = assn.TimeScaleData(CDate(r.TD_START), CDate(r.TD_FINISH), MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
                            'Изменения в
                            If r.ASSN_ACT_WORK = 0 Then
                                Exit For
                            End If

                            Dim type As MSProject.PjTaskFixedType
                            type = t.Type
                            t.Type = MSProject.PjTaskFixedType.pjFixedDuration 'фиксируем продолжительность при маненьких объемах чтобы Проджект не слетал с катушек в пересчете
                            timeScaleData.Item(1).Value = r.ASSN_ACT_WORK * perhourOrDay
                            t.Type = type
                            Exit For
                        End If
                    Next
                End If
            Next
            storedProcAdapter.Clear_Change(prjId)

            If hasChanges Then MsgBox("План обновлен")
        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
        _connTrs.Close()
    End Sub

    Public Class SqlUser
        Public Id As Integer = -1
        Public Name As String = String.Empty

        Private Shared _current As SqlUser = Nothing
        Public Shared ReadOnly Property Current As SqlUser
            Get
                If _current Is Nothing Then
                    Dim u As New SqlUser
                    Dim adp As New dsSmetaPMTableAdapters.SPAdapter()
                    adp.Connection = UltraXLS.CommonMisc.db
                    adp.User_GetCurrent(u.Id, u.Name)
                    _current = u
                End If

                Return _current
            End Get
        End Property
    End Class

End Class
