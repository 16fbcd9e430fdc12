' Provides commands for a Project add-in backed by a SQL Server database. DBSynch is the static
' entry point: it routes publish, fact and plan commands to SqlSynch, SmetaSS or Detal, and it
' reads the current user's server record over the shared connection db. Detal reads from the
' server the pending detail rows for each parent task of the active project. It inserts the rows
' missing from the plan directly below their parent and derives their outline levels from leading
' whitespace. It then copies field values onto them by reflection, clears the server rows and
' saves the file. TimescaledPeriod holds a date range together with a count of whole timescale
' units.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop.MSProject
Imports UltraXLS
Imports System.Text

''' <summary>
''' Date range with a timescale unit. The unit count is recomputed whenever the range changes.
''' </summary>
Public Class TimescaledPeriod
    Private _beginDate As Date
    Private _endDate As Date
    Private _units As PjTimescaleUnit
    ''' <summary>
    ''' Starts at -1 in the constructor and stays -1 for any unit other than years, months or days,
    ''' because countFullUnits sets it only for those three.
    ''' </summary>
    Private _unitsInPeriod As Integer

    ''' Дата начала
    Public ReadOnly Property BeginDate As Date
        Get
            Return _beginDate
        End Get
    End Property

    ''' Дата окончания
    Public ReadOnly Property EndDate As Date
        Get
            Return _endDate
        End Get
    End Property

    ''' Единица измерения периода
    Public ReadOnly Property Units As PjTimescaleUnit
        Get
            Return _units
        End Get
    End Property

    ''' <summary>
    ''' The end date is treated as inclusive by adding one day before DateDiff. A range from the 1st
    ''' to the 31st of a month gives 31 days and 1 month. DateDiff counts calendar boundaries
    ''' crossed, so a one-day range on the last day of a month also gives 1 month. The week
    ''' arguments do not affect these intervals.
    ''' </summary>
    Private Sub countFullUnits()
        Select Case _units
            Case PjTimescaleUnit.pjTimescaleYears
                _unitsInPeriod = CInt(DateDiff(DateInterval.Year, _beginDate, _endDate.AddDays(1), vbSunday, vbFirstJan1))
            Case PjTimescaleUnit.pjTimescaleMonths
                _unitsInPeriod = CInt(DateDiff(DateInterval.Month, _beginDate, _endDate.AddDays(1), vbSunday, vbFirstJan1))
            Case PjTimescaleUnit.pjTimescaleDays
                _unitsInPeriod = CInt(DateDiff(DateInterval.Day, _beginDate, _endDate.AddDays(1), vbSunday, vbFirstJan1))
        End Select
    End Sub

    ''' Количество полных единиц измерения периода
    Public ReadOnly Property UnitsInPeriod As Integer
        Get
            Return _unitsInPeriod
        End Get
    End Property

    ''' <summary>
    ''' The -1 is kept as the count when countFullUnits has no case for the unit.
    ''' </summary>
    Public Sub New(beginDate As Date, endDate As Date, units As PjTimescaleUnit)
        _unitsInPeriod = -1
        _beginDate = beginDate
        _endDate = endDate
        _units = units
        countFullUnits()
    End Sub

    ''' Объединяет текущий период с указанным
    ''' периодом
    Public Sub Combine(period As TimescaledPeriod)
        ' Widens the range to cover both periods, including any gap between them, then recounts
        ' the units.
        If period.BeginDate < _beginDate Then _beginDate = period.BeginDate
        If period.EndDate > _endDate Then _endDate = period.EndDate
        countFullUnits()
    End Sub
End Class

Public Class DBSynch
    ''' <summary>
    ''' When there is no active project, the type stays empty and the call goes to the generic
    ''' SqlSynch publish. Only the single matching type value goes to the SmetaSS master publish.
    ''' </summary>
    Public Shared Sub Publish()
        Dim projType As String = String.Empty
        If PPInterop.application.ActiveProject IsNot Nothing Then
            Dim prop As New ProjectProperties(PPInterop.application.ActiveProject)
            projType = prop.ProjType
        End If
        If projType = "СТМ" Then
            ConstructionProject.Smeta.SmetaSS.PublishMaster()
        Else
            Dim SqlS As New SqlSynch
            SqlS.Publish()
        End If
    End Sub

    Public Shared Sub RecalcPlan()
    End Sub

    ''' <summary>
    ''' Each wrapper builds a fresh worker object per call, so no state is kept between commands.
    ''' </summary>
    Public Shared Sub Fact()
        Dim SqlS As New SqlSynch
        SqlS.Fact()
    End Sub
    Public Shared Sub Detal()
        Dim s As New Detal
        s.Detalisation()
    End Sub
    Public Shared Sub Update_RM_Plan()
        Dim SqlS As New SqlSynch
        SqlS.Update_RM_Plan()
    End Sub

    Public Shared Sub Update_PM_Plan()
        Dim SqlS As New SqlSynch
        SqlS.Update_PM_Plan()
    End Sub
    ''' <summary>
    ''' Returns Nothing, not an empty table, when the shared connection db is absent or when any
    ''' step fails (the failure case also shows a message). Callers must check for Nothing. An
    ''' unknown login gives a table with no rows.
    ''' </summary>
    Public Shared Function GetUserData(UserLogin As String) As DataTable
        Dim dt As New DataTable
        Dim cmd As SqlCommand

        Try
            If db Is Nothing Then
                Return Nothing
            End If
            cmd = New SqlClient.SqlCommand("dbo.UserGetUserbyLogin", db)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("UserLogin", UserLogin)

            ' Load reads the whole result set. Using then closes the reader so that the shared
            ' connection can run later commands.
            Using reader As SqlDataReader = cmd.ExecuteReader
                dt.Load(reader)
            End Using
        Catch ex As Exception

            MsgBox(My.Resources.messages.ULTRA_FailedToFindUser)
            Return Nothing
        End Try
        Return dt
    End Function

    Public Shared Function CurrUserIsAdmin() As Boolean

        Try
            Dim s As String = ConnectUser
            If String.IsNullOrEmpty(s) Then
                s = IIf(String.IsNullOrEmpty(Environment.UserDomainName), Environment.UserName, Environment.UserDomainName & "\" & Environment.UserName)
            End If

            'Если пустой, значит человек не зарегистрирован
            Dim dt As DataTable = GetUserData(s)
            If dt Is Nothing Then Return False

            ' Zero or several matching rows both count as not an administrator.
            If dt.Rows.Count = 1 Then
                If dt.Rows(0)("RoleID") = 1 Then Return True
            End If

        Catch ex As Exception
            MsgBox(My.Resources.messages.ULTRA_CouldNoConnectServer)
        End Try

        ' Nothing in a Boolean function yields False, so every other path, errors included,
        ' reports not an administrator.
        Return Nothing
    End Function

    ''' <summary>
    ''' Uses the same login resolution as CurrUserIsAdmin. The result can still be Nothing, because
    ''' GetUserData returns Nothing on failure.
    ''' </summary>
    Public Shared Function GetCurrUserSrvData() As DataTable
        Dim dt As New DataTable

        Try
            Dim s As String = ConnectUser
            If String.IsNullOrEmpty(s) Then
                s = IIf(String.IsNullOrEmpty(Environment.UserDomainName), Environment.UserName, Environment.UserDomainName & "\" & Environment.UserName)
            End If

            dt = GetUserData(s)
        Catch ex As Exception
            MsgBox(My.Resources.messages.ULTRA_CouldNoConnectServer)
        End Try

        Return dt
    End Function
End Class

''' <summary>
''' Serves two roles. One instance runs Detalisation. The instances built in GetList each pair a
''' server parent task with the new subtasks pending for it.
''' </summary>
Public Class Detal

    Private _ParentTask As AppTask
    Public Property ParentTask As AppTask
        Get
            Return _ParentTask
        End Get
        Set(value As AppTask)
            _ParentTask = value
        End Set
    End Property

    Private _NewTaskList As List(Of AppTask)
    Public Property NewTaskList As List(Of AppTask)
        Get
            Return _NewTaskList
        End Get
        Set(value As List(Of AppTask))
            _NewTaskList = value
        End Set
    End Property

    ''' <summary>
    ''' For every detailed parent task the server lists for the active project's name, it also
    ''' fetches that parent's pending children. If an error occurs, the items gathered so far are
    ''' still returned.
    ''' </summary>
    Private Function GetList() As List(Of Detal)
        Dim ParentTaskList As New List(Of Detal)
        Try
            Dim cmd As New SqlClient.SqlCommand("msp.PJ_TASKS_GetDetailedTask", db)
            cmd.CommandType = Data.CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("ProjectName", PPInterop.application.ActiveProject.Name)

            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader

            While reader.Read
                Dim DetTask As New Detal
                ' The AppTask is filled from the current reader row through
                ' DbOperation.SetProperty. Its TASK_GUID is then the key for the child query.
                DetTask.ParentTask = DbOperation.SetProperty(New AppTask, reader)
                DetTask.NewTaskList = GetNewTask(DetTask.ParentTask.TASK_GUID)
                ParentTaskList.Add(DetTask)
            End While
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try

        Return ParentTaskList
    End Function

    ''' <summary>
    ''' Returns the rows keyed by the parent's GUID in reader order. Detalisation depends on this
    ''' order to place tasks one below another.
    ''' </summary>
    Private Function GetNewTask(parentGuid As String) As List(Of AppTask)
        Dim NewTask As New List(Of AppTask)
        Try
            Dim cmd As New SqlClient.SqlCommand("msp.PJ_TASKS_GetDetailedNewTask", db)
            cmd.CommandType = Data.CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("TaskGuid", parentGuid)

            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader

            While reader.Read
                Dim t As New AppTask
                t = DbOperation.SetProperty(t, reader)
                NewTask.Add(t)
            End While
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
        Return NewTask
    End Function

    ''' <summary>
    ''' Called after a parent's children have been processed, whether or not any were inserted.
    ''' </summary>
    Private Sub DeleteNewTask(parentGuid As String)
        Try
            Dim cmd As New SqlClient.SqlCommand("msp.PJ_TASKS_DelDetailedNewTask", db)
            cmd.CommandType = Data.CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("TaskGuid", parentGuid)

            cmd.ExecuteNonQuery()
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub

    ''' <summary>
    ''' For each parent task it finds the task in the plan and inserts the missing children below
    ''' it. It then fixes their outline levels and clears the server rows. Finally, the file is
    ''' saved once for all parents.
    ''' </summary>
    Public Sub Detalisation()
        Try
            Dim detTaskList As List(Of Detal) = GetList()

            ' With nothing pending, the method returns before touching or saving the project.
            If detTaskList.Count = 0 Then Exit Sub
            Dim proj As Project = PPInterop.application.ActiveProject
            Dim parentTaskIndex As Integer

            For Each taskToDet As Detal In detTaskList

                'Наидем родительскую задачу
                Dim projParentTask As Task = Nothing
                ' Linear scan by UniqueID. The row ID of the match becomes the insertion anchor
                ' for the first new child.
                For Each projTask As Task In proj.Tasks
                    If projTask.UniqueID = taskToDet.ParentTask.TASK_UID Then
                        projParentTask = projTask
                        parentTaskIndex = projParentTask.ID
                        Exit For
                    End If
                Next
                'например там ссылки на другие проекты

                If projParentTask Is Nothing Then Continue For

                'Далее удалим задачи, которые присуствуют на сервере
                'Обрабатывать будем лишь задачи, которых нет на северре

                Dim parentSubTask As String = String.Empty

                ' Children are handled in server order. Each inserted or matched task moves the
                ' anchor, so the next one lands just below it.
                For Each t As AppTask In taskToDet.NewTaskList

                    If t.TASK_NAME = "" And t IsNot Nothing Then Continue For

                    ' ByRef call: the task's name loses its leading whitespace here, and the
                    ' returned count is used as the indent depth.
                    Dim spaceCount As Integer = RemoveSpaces(t.TASK_NAME)

                    Dim isExist As Boolean = False
                    'Если все таки найдем то 
                    For Each projTask As Task In proj.Tasks
                        ' An existing task counts as a match when its name equals the stripped
                        ' name and its outline parent has the same name as the parent task.
                        If projTask.Name = t.TASK_NAME AndAlso projParentTask.Name = projTask.OutlineParent.Name Then
                            ' An unindented child becomes the reference name that indented
                            ' children below it are checked against.
                            If spaceCount = 0 Then parentSubTask = t.TASK_NAME
                            ' When an indented child's match sits under a different subtask, it is
                            ' not treated as existing, so it gets inserted.
                            If spaceCount > 0 And projTask.OutlineParent.Name <> parentSubTask Then
                                Exit For
                            End If
                            ' An existing match becomes the new anchor, so later insertions follow
                            ' it rather than the previous one.
                            parentTaskIndex = projTask.ID
                            isExist = True
                            Exit For
                        End If
                    Next

                    If Not isExist Then
                        ' Adding before position anchor+1 puts the task directly below the anchor.
                        ' With the anchor at ID 10, the new task gets ID 11 and the next insertion
                        ' gets ID 12.
                        Dim projTask As Task = proj.Tasks.Add(t.TASK_NAME, parentTaskIndex + 1)
                        'Далее присвоим значения полям
                        parentTaskIndex = projTask.ID
                        'Создадим список для последующей корректировки
                        _spaceCountList.Add(New KeyValuePair(Of Task, Integer)(projTask, spaceCount))
                        ' Values are copied after the task is queued for outline correction.
                        ' CopyFieldValue skips outline level, so SetDetOutline alone decides it.
                        CopyFieldValue(projTask, t)
                    End If

                Next
                'И меняем outline нашей задачи
                If _spaceCountList.Count > 0 Then
                    ' Levels are computed relative to the parent's own outline level.
                    SetDetOutline(projParentTask.OutlineLevel)
                End If

                DeleteNewTask(taskToDet.ParentTask.TASK_GUID)

            Next

            ' A read-only project is left unsaved. A COM error on save is reported without
            ' rethrowing.
            If Not PPInterop.application.ActiveProject.ReadOnly Then
                'Обработка трактует фалй как не модифицированный и не спросит сохраняем ли мы изменения
                Try
                    PPInterop.application.FileSave()
                Catch ex As Runtime.InteropServices.COMException

                    ErrorMessage.Show(ex)
                End Try
            End If


        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Collects newly inserted tasks with their indent counts for the parent currently being
    ''' processed. SetDetOutline empties it at the end of each run.
    ''' </summary>
    Private ReadOnly _spaceCountList As New List(Of KeyValuePair(Of Task, Integer))

    ''' <summary>
    ''' Maps indent counts to outline levels. The first task gets parent level+1. A deeper indent by
    ''' any amount adds exactly one level, and an equal indent keeps the level. A shallower indent
    ''' returns to the level just above the first recorded indent that is greater than it. Example:
    ''' with parent level 2 and indents 0,4,8,4,0, the levels become 3,4,5,4,3.
    ''' </summary>
    Private Sub SetDetOutline(parentTaskOutline As Integer)
        Dim operList As New List(Of KeyValuePair(Of Task, Integer))

        Dim stL As New List(Of Integer)

        Dim startIndex As Integer = parentTaskOutline + 1
        Dim iStr As Integer = startIndex
        Dim subTaskCnt As Integer = 1

        If _spaceCountList.Count > 0 Then
            operList.Add(New KeyValuePair(Of Task, Integer)(_spaceCountList(0).Key, iStr))
            stL.Add(_spaceCountList(0).Value)
        End If


        Do While subTaskCnt <= _spaceCountList.Count - 1

            If _spaceCountList(subTaskCnt).Value > _spaceCountList(subTaskCnt - 1).Value Then
                'Продвиентеся на один ряд вниз
                iStr += 1
                ' stL records the indent seen at each depth. Its index i stands for level
                ' startIndex+i, and it grows only when a row goes past the deepest recorded level.
                If iStr > startIndex + stL.Count - 1 Then
                    stL.Add(_spaceCountList(subTaskCnt).Value)
                End If
            End If

            If _spaceCountList(subTaskCnt).Value < _spaceCountList(subTaskCnt - 1).Value Then
                For Each lvl As Integer In stL
                    If _spaceCountList(subTaskCnt).Value < lvl Then
                        ' In the example, indent 4 after 8 finds 8 at index 2, giving 3+2-1=4.
                        iStr = startIndex + stL.IndexOf(lvl) - 1
                        ' An indent shallower than every recorded one would fall above the first
                        ' child level, so it is clamped there.
                        If iStr < startIndex Then
                            iStr = startIndex
                            Exit For
                        End If
                        Exit For
                    End If
                Next
            End If

            operList.Add(New KeyValuePair(Of Task, Integer)(_spaceCountList(subTaskCnt).Key, iStr))
            subTaskCnt += 1
        Loop

        ' Levels are applied top-down only after all have been computed, so the computation never
        ' reads a level that was already changed.
        For Each oList As KeyValuePair(Of Task, Integer) In operList
            oList.Key.OutlineLevel = oList.Value
        Next

        ' Cleared so the next parent's tasks start from an empty list.
        _spaceCountList.Clear()
    End Sub

    'Возврщает количестов пробелов в слове
    Private Function RemoveSpaces(ByRef taskName As String) As Integer
        ' The two one-character strings built from these byte arrays form a character class. The
        ' pattern matches only the leading run of those characters.
        Dim space As String = Encoding.Unicode.GetString({32, 0})
        Dim fixspace As String = Encoding.Unicode.GetString({160, 0})
        Dim pattern As String = "^[" & space & fixspace & "]+"
        Dim r As Text.RegularExpressions.Regex
        Dim match As Text.RegularExpressions.Match
        r = New System.Text.RegularExpressions.Regex(pattern)
        ' The match is taken before the replace, so the returned count measures the original
        ' prefix. A name with no such prefix returns 0.
        match = r.Match(taskName)
        taskName = r.Replace(taskName, "")
        Return match.Value.Length
    End Function

    ''' <summary>
    ''' Copies each TASK_-prefixed property of the AppTask onto the Project task. The property name
    ''' is turned into a Project field name, resolved to a field constant and written as text.
    ''' Resource names are handled as assignments instead.
    ''' </summary>
    Private Sub CopyFieldValue(ByRef taskToCopy As Task, valuesForTask As AppTask)
        Try
            Dim props() As Reflection.PropertyInfo = valuesForTask.GetType.GetProperties
            For Each p As Reflection.PropertyInfo In props
                If Not p.Name.IndexOf("TASK_", StringComparison.Ordinal) = 0 Then
                    Continue For
                End If
                ' Drops the five-character TASK_ prefix. TASK_ACT_DUR becomes ACT_DUR, which the
                ' chain below maps to ActualDuration.
                Dim taskFieldName As String = p.Name.Substring(5, p.Name.Length - 5)

                ' The first prefix that matches wins. Names with no branch pass through unchanged
                ' and are looked up as they are.
                If taskFieldName.IndexOf("ACT_DUR", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "ActualDuration"
                ElseIf taskFieldName.IndexOf("ACT_FINISH", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "ActualFinish"
                ElseIf taskFieldName.IndexOf("ACT_START", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "ActualStart"
                ElseIf taskFieldName.IndexOf("BASE_COST", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "BaselineCost"
                ElseIf taskFieldName.IndexOf("BASE_DUR", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "BaselineDuration"
                ElseIf taskFieldName.IndexOf("BASE_FINISH", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "BaselineFinish"
                ElseIf taskFieldName.IndexOf("BASE_START", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "BaselineStart"
                ElseIf taskFieldName.IndexOf("DUR", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "Duration"
                ElseIf taskFieldName.IndexOf("FINISH_DATE", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "Finish"
                ElseIf taskFieldName.IndexOf("FIXED_COST", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "FixedCost"
                ElseIf taskFieldName.IndexOf("IS_MILESTONE", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "Milestone"
                ElseIf taskFieldName.IndexOf("IS_SUMMARY", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "Summary"
                ElseIf taskFieldName.IndexOf("NUM", StringComparison.Ordinal) = 0 Then
                    ' A name such as NUM1 becomes Number1, keeping the suffix.
                    taskFieldName = taskFieldName.Replace("NUM", "Number")
                ElseIf taskFieldName.IndexOf("OUTLINE_LEVEL", StringComparison.Ordinal) = 0 Then
                    ' Outline level is skipped because SetDetOutline sets it.
                    Continue For
                ElseIf taskFieldName.IndexOf("OUTLINE_NUM", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "OutlineNumber"
                ElseIf taskFieldName.IndexOf("PCT_COMP", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "PercentComplete"
                ElseIf taskFieldName.IndexOf("PCT_WORK_COMP", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "PercentWorkComplete"
                ElseIf taskFieldName.IndexOf("PHY_PCT_COMP", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "PhysicalPercentComplete"
                ElseIf taskFieldName.IndexOf("REM_DUR", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "RemainingDuration"
                ElseIf taskFieldName.IndexOf("RES_NAME", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "ResourceNames"
                ElseIf taskFieldName.IndexOf("START_DATE", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "Start"
                ElseIf taskFieldName.IndexOf("UID", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "UniqueID"
                ElseIf taskFieldName.IndexOf("REM_WORK", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "RemainingWork"
                ElseIf taskFieldName.IndexOf("ACT_WORK", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "ActualWork"
                ElseIf taskFieldName.IndexOf("BASE_WORK", StringComparison.Ordinal) = 0 Then
                    taskFieldName = "BaselineWork"
                ElseIf taskFieldName.IndexOf("IS_SUBPROJ", StringComparison.Ordinal) = 0 Then
                    Continue For
                End If
                Try
                    If taskFieldName = "ResourceNames" Then
                        Dim resName As String = p.GetValue(valuesForTask).ToString
                        If resName = "" Then Continue For

                        Dim currResName As Resource = Nothing
                        For Each res As Microsoft.Office.Interop.MSProject.Resource In PPInterop.application.ActiveProject.Resources
                            If resName = res.Name Then
                                currResName = res
                                Exit For
                            End If
                        Next

                        ' A resource missing from the project is created from its server record,
                        ' with the server's name and type.
                        If currResName Is Nothing Then
                            Dim mspr As New MspResource
                            mspr.Name = resName
                            mspr.GetByName()
                            currResName = PPInterop.application.ActiveProject.Resources.Add(mspr.Name)
                            currResName.Type = mspr.TypeId
                        End If

                        ' An assignment is created only if the task has none for this resource, so
                        ' rerunning does not duplicate it.
                        If AssignmentHelper.GetAssnByRes(taskToCopy, currResName) Is Nothing Then AssignmentHelper.CreateAssnByRes(taskToCopy, currResName, True)
                    Else
                        Dim fChsr As PjField = PPInterop.application.FieldNameToFieldConstant(taskFieldName, PjFieldType.pjTask)
                        ' A non-positive constant is treated as a name Project does not know, and
                        ' that property is skipped.
                        If CInt(fChsr) <= 0 Then Continue For
                        taskToCopy.SetField(fChsr, CStr(p.GetValue(valuesForTask)))
                    End If
                Catch ex As Exception
                    ' A failure on one property is logged and the loop moves on to the next
                    ' property.
                    Call New XlsErrorLog(ex).Save()
                End Try


            Next
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try

    End Sub
End Class
