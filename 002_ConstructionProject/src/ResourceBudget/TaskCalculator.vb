' Computes the resource assignments of one MS Project task from its calculated resources through
' norms, in one plan mode and two actual modes, and writes them back into the project. Each public
' Calculate method first calls initCalculation, which rebuilds the per-task lists of calculated
' resources, teams and local norms through collectAssignments, creates a new NormCalculator and
' fills an AssignmentSearcher cache. It then expands each calculated resource through the
' calculator, saves local norms, and writes the values read from nc.NewAssnValues onto task
' assignments. It refreshes the visual columns and finally puts the summed cost of selected
' categories on one assignment of the summary resource. All working state lives in instance
' fields, so an instance handles one task at a time, and the summary resource is looked up or
' created once per instance and then reused.
Imports Microsoft.Office.Interop.MSProject
Imports MSProject = Microsoft.Office.Interop.MSProject

Namespace ResourceBudget
''' <summary>
''' Расчет назначений задачи
''' </summary>
''' <remarks></remarks>
Friend Class TaskCalculator
    '''<summary>
    ''' Расчет фактических значений
    '''</summary>
    '''<remarks></remarks>
    Public CalculateActual As Boolean = False
    ''' <summary>
    ''' Период проекта
    ''' </summary>
    ''' <remarks></remarks>
    Public Period As TotalPeriod = Nothing
    ''' <summary>
    ''' Ссылка на MS Project
    ''' </summary>
    ''' <remarks></remarks>
    Dim ppApp As Microsoft.Office.Interop.MSProject.Application
    ''' <summary>
    ''' Проект MS Project
    ''' </summary>
    ''' <remarks></remarks>
    Dim destProject As Microsoft.Office.Interop.MSProject.Project
    ''' <summary>
    ''' Текущая расчитываемая задача
    ''' </summary>
    ''' <remarks></remarks>
    Dim destTask As Microsoft.Office.Interop.MSProject.Task
    ''' <summary>
    ''' Список подчиненных ресурсов
    ''' </summary>
    ''' <remarks></remarks>
    Dim assignedCRs As List(Of CRAssignment)
    ''' <summary>
    ''' Список назначенных бригад
    ''' </summary>
    ''' <remarks></remarks>
    Dim assignedTeams As List(Of TeamAssignment)
    ''' <summary>
    ''' Локальные нормы назначенные в задаче
    ''' </summary>
    ''' <remarks></remarks>
    Dim localNorms As LocalNormReaders
    ''' <summary>
    ''' Код расценки бригады
    ''' </summary>
    ''' <remarks></remarks>
    Dim _teamParentCode As String
    ''' <summary>
    ''' Set only by collectAssignments, from the prefix of the first team assignment whose NormCode
    ''' splits into two parts. It stays Nothing when no team qualifies. Declared without a type, so
    ''' it returns Object.
    ''' </summary>
    Public ReadOnly Property TeamParentCode
        Get
            Return _teamParentCode
        End Get
    End Property
    ''' <summary>
    ''' Ссылка на пул существующих норм
    ''' </summary>
    ''' <remarks></remarks>
    Dim pool As NormPool = Nothing
    ''' <summary>
    ''' Инструмент поиска назначения в задаче по ресурсу
    ''' </summary>
    ''' <remarks></remarks>
    Dim searcher As AssignmentSearcher
    ''' <summary>
    ''' Делегат записи лога
    ''' </summary>
    ''' <remarks></remarks>
    Dim logger As CalcLogger
    ''' <summary>
    ''' Расчетчик назначений
    ''' </summary>
    ''' <remarks></remarks>
    Dim nc As NormCalculator
    ''' <summary>
    ''' Список расчетных колонок справа
    ''' </summary>
    ''' <remarks></remarks>
    Dim virtualWriters As List(Of VisualColumn)

    ''' <summary>
    ''' Создание расчетчика задачи
    ''' </summary>
    ''' <param name="pNormStore">пул существующих норм</param>
    ''' <param name="pDestProject">проект MS Project</param>
    ''' <param name="pLogger">лог расчета</param>
    ''' <remarks></remarks>
    Public Sub New(ByRef pNormStore As NormPool, ByRef pDestProject As Microsoft.Office.Interop.MSProject.Project, ByRef pLogger As CalcLogger)
        ' The application object is needed only for the calendar-aware DateAdd and DateDifference
        ' calls used in productivity mode.
        ppApp = PPInterop.application
        destProject = pDestProject
        logger = pLogger
        pool = pNormStore
        ' Read once per instance. collectAssignments uses these columns as the fallback source of
        ' calculated resources when a task has none assigned.
        virtualWriters = Modules.VisualColumns.SettingsPool.GetVirtualWriters()
    End Sub

#Region "Helpers"

    ''' <summary>
    ''' Установка параметров расчета
    ''' </summary>
    ''' <param name="task"></param>
    ''' <remarks></remarks>
    Private Sub initCalculation(ByRef task As MSProject.Task)
        ' Order matters: collectAssignments replaces localNorms, and the NormCalculator built on
        ' the next line must receive the new list rather than the previous task's.
        destTask = task
        collectAssignments(destTask)
        nc = New NormCalculator(pool, localNorms, logger, destTask.UniqueID)
        searcher = New AssignmentSearcher(destTask)
        ' Pre-fills the searcher with the task's existing assignments. AddToCache ignores a
        ' repeated resource ID, so when a resource is assigned twice, the first assignment is the
        ' one found later.
        For Each assn As MSProject.Assignment In destTask.Assignments
            searcher.AddToCache(assn.ResourceUniqueID, assn)
        Next
    End Sub

    ''' <summary>
    ''' Logs against destTask, so it is only usable after initCalculation has set the current task.
    ''' </summary>
    Private Sub toLog(ByVal msg As String, Optional ByVal msgType As Byte = 1)
        logger.Log(msg, destTask.UniqueID, msgType, 0, Nothing)
    End Sub

    ''' <summary>
    ''' Кэш расчетного ресурса
    ''' </summary>
    ''' <remarks></remarks>
    Dim cachedSumRes As Microsoft.Office.Interop.MSProject.Resource = Nothing
    ''' <summary>
    ''' Имя расчетного ресурса
    ''' </summary>
    ''' <remarks>Можно было бы сделать его видимым и передавать как параметр, но согласно ТЗ,
    ''' "расчетные ресурсы не редактируются".</remarks>
    Const sumResName As String = "Итог"

    ''' <summary>
    ''' Найти или создать расчетный ресурс
    ''' </summary>
    ''' <param name="project"></param>
    ''' <param name="task"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function findSummaryResource(ByRef project As Microsoft.Office.Interop.MSProject.Project,
                                         ByRef task As Microsoft.Office.Interop.MSProject.Task) As Microsoft.Office.Interop.MSProject.Resource
        ' The project is searched only on the first call. Later calls return the cached resource
        ' without looking at the project argument.
        If cachedSumRes Is Nothing Then
            Dim r As Microsoft.Office.Interop.MSProject.Resource = ResourceHelper.GetResByName(project, sumResName)
            If r Is Nothing Then
                Dim rc As Microsoft.Office.Interop.MSProject.Resources = project.Resources
                ' New summary resources are material resources whose standard rate is -1 in cost
                ' table A and 1 in table B. setSummaryAssn relies on this pairing: a sumCost of
                ' 500 goes on table A as 500 units, costing -500, while -200 goes on table B as
                ' 200 units, costing 200. Either way, the assignment cost is the negation of the
                ' summed cost.
                r = rc.Add(sumResName)
                r.Code = "ИТОГ"
                r.Type = PjResourceTypes.pjResourceTypeMaterial
                r.CostRateTables(1).PayRates(1).StandardRate = -1
                r.CostRateTables(2).PayRates(1).StandardRate = 1
                ' Giving the kind "Служебный" makes collectAssignments tag and then skip this
                ' resource, so the summary is never expanded as a calculated resource.
                r.SetField(ResProperties.ResKindFieldId, "Служебный")
                logger.Log("Создан ресурс [" & sumResName & "]", task.UniqueID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
            End If
            cachedSumRes = r
        End If
        Return cachedSumRes
    End Function
#End Region
    ''' <summary>
    ''' Вернуть список назначенных локальных норм задачи
    ''' </summary>
    ''' <param name="t"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetLocalNorms(ByRef t As MSProject.Task) As LocalNormReaders
        ' Collects lazily on first use. After that, it returns the lists from the last collected
        ' task even if t is a different task; GetAssignedCRs and GetAssignedTeams behave the same
        ' way.
        If localNorms Is Nothing Then collectAssignments(t)
        Return localNorms
    End Function

    ''' <summary>
    ''' Возвратить список вложенных расчетных ресурсов (трудовые, матереиальные ресурсы, материалы)
    ''' </summary>
    ''' <param name="t"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetAssignedCRs(ByRef t As MSProject.Task) As List(Of CRAssignment)
        If assignedCRs Is Nothing Then collectAssignments(t)
        Return assignedCRs
    End Function

    ''' <summary>
    ''' Возвращает список назначенных задаче бригад
    ''' </summary>
    ''' <param name="t"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetAssignedTeams(ByRef t As MSProject.Task) As List(Of TeamAssignment)
        If assignedTeams Is Nothing Then collectAssignments(t)
        Return assignedTeams
    End Function

#Region "Подбор подчиненных ресурсов"

    ''' <summary>
    ''' Перебрать все назначения задачи и найти подчиненные ресурсы и локальные нормы
    ''' </summary>
    ''' <param name="task"></param>
    ''' <remarks></remarks>
    Private Sub collectAssignments(ByRef task As Microsoft.Office.Interop.MSProject.Task)
        ' All four results are reset on every call, so nothing from a previously calculated task
        ' leaks into this one.
        assignedCRs = New List(Of CRAssignment)
        assignedTeams = New List(Of TeamAssignment)
        localNorms = New LocalNormReaders()
        _teamParentCode = Nothing

        For Each asn As Microsoft.Office.Interop.MSProject.Assignment In task.Assignments
            ' Assignments with no resource name are skipped before any resource lookup.
            If asn.ResourceName = String.Empty Then Continue For
            Dim r As Microsoft.Office.Interop.MSProject.Resource = _
                AssignmentHelper.GetResource(destProject, asn)
            ' Resources with an empty kind take part in nothing: they are not calculated
            ' resources, teams or local norms.
            Dim rKind As String = ResProperties.GetKind(r)
            If rKind = String.Empty Then Continue For
            Dim rCode As String = r.Code
            ' An empty resource code falls back to the resource group; the fallback is logged only
            ' when the group is not empty. With both empty, the assignment is skipped.
            If rCode = String.Empty Then
                rCode = r.Group
                If rCode <> String.Empty Then
                    logger.Log("Код ресурса [" & asn.ResourceName & "] пустой - используем группу",
                               task.UniqueID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
                End If
            End If
            If rCode = String.Empty Then Continue For
            ' A team counts only if its assignment NormCode splits at "_" into exactly two parts.
            ' For "A12_3", the prefix "A12" becomes the team parent code if none is set yet, and
            ' later teams with another prefix are skipped. With "_3", the parent stays unset, yet
            ' the team still passes the comparison, because VB compares a Nothing string as equal
            ' to "".
            If rKind = "5.КОМАНДЫ" Then
                Dim codes() As String = CType(XMLCustomFieldsManage.GetAssigmentField(
                                            asn.UniqueID, "NormCode", Nothing, Nothing), String).Split("_"c)
                If codes.Length <> 2 Then Continue For
                If _teamParentCode Is Nothing And codes(0).Length > 0 Then _teamParentCode = codes(0)
                If _teamParentCode <> codes(0) Then Continue For
                Dim r2 As ResProperties = ResProperties.Load(r)
                assignedTeams.Add(New TeamAssignment(asn, r2, Period))
            ElseIf CType(XMLCustomFieldsManage.GetAssigmentField(
                    asn.UniqueID, "ActualMode", Nothing, Nothing), String) = String.Empty Then
                ' The kind is written into the assignment field before the service check, so the
                ' summary assignment is tagged as well as skipped.
                AssignmentHelper.SetAssnField(asn, SM.cfRBAssnResKind, rKind, Nothing)
                If rKind = "Служебный" Then Continue For
                assignedCRs.Add(New CRAssignment(asn, ResProperties.Load(r)))
            Else
                localNorms.Add(New LocalNormReader(logger, Period, destProject, task, asn))
            End If
        Next
        ' Fallback when the task has no calculated-resource assignment. Each visual column whose
        ' LinkParam names an existing resource, and whose task field holds a positive number,
        ' becomes a CRAssignment with that number as Work. For example, a field value of 12.5
        ' gives Work 12.5. A missing or non-numeric field is caught and read as 0, so it is
        ' skipped.
        If assignedCRs.Count = 0 Then
            For Each c As VisualColumn In virtualWriters
                Dim r As Microsoft.Office.Interop.MSProject.Resource = ResourceHelper.GetResByName(destProject, c.LinkParam)
                If r Is Nothing Then Continue For

                Dim rVal As Double = 0
                Try
                    rVal = CType(task.GetField(c.VisColumnField), Double)
                Catch ex As System.Exception
                End Try
                If rVal <= 0 Then Continue For

                Dim r2 As ResProperties = ResProperties.Load(r)
                Dim r3 As New CRAssignment(r2)
                r3.Work = rVal
                assignedCRs.Add(r3)
            Next
        End If
    End Sub
#End Region

#Region "Расчет планового плана"
    ''' <summary>
    ''' One adapter is created per instance and reused for every task it calculates.
    ''' </summary>
    Dim columnsAdapter As VCAdapter = Modules.VisualColumns.CreateAdapter()
    ''' <summary>
    ''' Расчитать указанный ресурс задачи
    ''' </summary>
    ''' <param name="assn"></param>
    ''' <remarks></remarks>
    Private Sub tryExpandRes(ByRef assn As CRAssignment)
        logger.Log("Раскрытие ресурса [" & assn.Resource.Name & "]: " & assn.Work.ToString("F"), destTask.UniqueID,
                   GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
        Dim ts As List(Of TeamAssignment)
        ' Teams are passed only to the calculated resource whose code equals the team parent code;
        ' every other resource is calculated with an empty team list.
        If _teamParentCode = assn.Resource.Code Then
            ts = assignedTeams
        Else
            ts = New List(Of TeamAssignment)
        End If
        nc.Calculate(assn.Work, assn.Resource, ts)
    End Sub

    ''' <summary>
    ''' Сохранение локальных норм задачи
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub saveLocalNorms()
        ' Walks the norms produced by the nc.Calculate calls. Payment-category norms are ignored.
        ' Virtual norms only add their resource to the project, and the rest are saved as
        ' assignments. Log lines use task ID -2 rather than the current task.
        For Each norm As LocalNormWriter In nc.NewAssignments
            If norm.Resource.Category <> ResProperties.Categories.Payment Then
                If norm.Virtual Then
                    norm.Resource.AddToProject(destProject)
                    logger.Log("Сохранение локального норматива " & norm.NormCode & " отключено",
                               -2, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
                Else
                    If norm.SaveAssn(destProject, destTask) Then
                        logger.Log("Сохраняем локальный норматив " & norm.NormCode,
                                   -2, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
                    Else
                        logger.Log("Локальный норматив " & norm.NormCode & " создать невозможно",
                                   -2, GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
                    End If
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Установка календаря для ресурса-ограничения
    ''' </summary>
    ''' <remarks>Функция вызывается только если не передается проект. Необходимость задается в коде.</remarks>
    Private Sub createCalendarForLimit(ByVal res As Microsoft.Office.Interop.MSProject.Resource, ByVal numberOfMonths As Integer, ByVal startDate As Date)
        ' Spreads 6000 minutes of working time over every day of each month for numberOfMonths
        ' months. Months that already have a work week named after their first day are left
        ' unchanged.
        Dim resCal As Microsoft.Office.Interop.MSProject.Calendar = res.Calendar
        '   Приводим дату начала к первому числу месяца
        startDate = startDate.AddDays(-DatePart("d", startDate) + 1)
        Dim iterationDate As Date = startDate
        For i As Integer = 1 To numberOfMonths
            Dim d As Integer = getDaysInMonth(iterationDate)
            Dim Shift2 As Double
            Dim endTime As Date
            Dim wweek As MSProject.WorkWeek = Nothing
            Try
                ' The lookup is by name, the short date of the month's first day. A failed lookup
                ' is treated as "no work week yet".
                wweek = resCal.WorkWeeks(iterationDate.ToShortDateString)
            Catch ex As System.Exception
            End Try
            If wweek Is Nothing Then
                Dim finishDate As Date = iterationDate.AddDays(d - 1)
                ' The new work week covers the whole month and carries the same date-string name
                ' that the lookup uses, which lets a repeated call recognise the month.
                wweek = resCal.WorkWeeks.Add(iterationDate, finishDate, iterationDate.ToShortDateString)
                ' Minutes per ordinary day, rounded by CInt. For a 30-day month, this is 200
                ' minutes; for a 31-day month, 6000 / 31 rounds to 194.
                Shift2 = CInt(100 * 60 / d)
                endTime = iterationDate.AddMinutes(Shift2)
                For w As Integer = 1 To 7
                    Dim wday As MSProject.WorkWeekDay = wweek.WeekDays(w)
                    wday.Shift1.Start = "0:00"
                    wday.Shift1.Finish = endTime.ToShortTimeString
                    wday.Shift2.Clear()
                    wday.Shift3.Clear()
                    wday.Shift4.Clear()
                    wday.Shift5.Clear()
                Next
                ' The last day gets an exception holding the remainder, so the month totals
                ' exactly 6000 minutes. For 31 days: 6000 - 194 * 30 = 180 minutes on the last
                ' day.
                Dim exc As MSProject.CalendarException = resCal.Exceptions.Add(MSProject.PjExceptionType.pjDaily, finishDate, finishDate, , iterationDate.ToShortDateString)
                exc.Shift1.Start = "0:00"
                endTime = iterationDate.AddMinutes(100 * 60 - Shift2 * (d - 1))
                exc.Shift1.Finish = endTime.ToShortTimeString
                exc.Shift2.Clear()
                exc.Shift3.Clear()
                exc.Shift4.Clear()
                exc.Shift5.Clear()
            End If
            ' Steps to the first day of the next month; the start was already normalised to the
            ' 1st.
            iterationDate = iterationDate.AddMonths(1)
        Next
    End Sub
    ''' <summary>
    ''' Количество дней в месяце
    ''' </summary>
    ''' <param name="dDate">дата, для которой считаем количество д.н. в месяце</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function getDaysInMonth(ByVal dDate As Date) As Integer
        ' Counts the days from the given date to the same date one month later. On the first of a
        ' 30-day month, this gives 30.
        Return DateDiff("d", dDate, DateAdd("m", 1, dDate))
    End Function

    ''' <summary>
    ''' Only productivity mode recomputes the finish and duration below. Both duration and
    ''' productivity switch the task to automatic scheduling and to fixed work, while asmsproject
    ''' leaves scheduling to MS Project.
    ''' </summary>
    Public Enum CalcMode
        asmsproject = 0
        duration = 1
        productivity = 2
    End Enum

    ''' <summary>
    ''' An EDU license always yields asmsproject. Otherwise, field value 1 means duration, 2 means
    ''' productivity, and any other value means asmsproject.
    ''' </summary>
    Public Shared Function GetCalcMode(ByRef task As MSProject.Task) As CalcMode
        If Activation.License = EnumLicenseType.EDU.ToString Then Return CalcMode.asmsproject
        Dim m As Integer = XMLCustomFieldsManage.GetTaskField(task.UniqueID, "CalcMode", Nothing, Nothing)
        If m = 1 Then
            Return CalcMode.duration
        ElseIf m = 2 Then
            Return CalcMode.productivity
        Else
            Return CalcMode.asmsproject
        End If
    End Function

    ''' <summary>
    ''' Picks the cost table by sign and stores the magnitude as units. Combined with the rates set
    ''' in findSummaryResource, this makes the summary cost the negation of sumCost. A failure to
    ''' set units is logged, and the method continues.
    ''' </summary>
    Private Sub setSummaryAssn(sumAssn As MSProject.Assignment, ByVal sumCost As Decimal)
        AssignmentHelper.SetAssnField(sumAssn, SM.cfRBAssnResKind, "Служебный", destTask.Assignments)
        Dim costUnits As Decimal = sumCost
        If sumCost < 0 Then
            sumAssn.CostRateTable = PjCostRateTable.pjCostRateTableB
            costUnits = -sumCost
        Else
            sumAssn.CostRateTable = PjCostRateTable.pjCostRateTableA
        End If
        Try
            sumAssn.Units = costUnits
        Catch ex As System.Exception
            logger.Log(String.Format("Невозможно установить единицы назначения [{0}] в значение {1}", sumResName, costUnits.ToString("F")),
                       destTask.UniqueID, GlobalLogger.Messages.LogLevel.Err, 0, Nothing)
        End Try
        logger.Log("Назначен ресурс [" & sumAssn.ResourceName & "] стоимостью " & sumCost.ToString("F"),
               destTask.UniqueID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
    End Sub
    ''' <summary>
    ''' Расчитать плановые значения задачи
    ''' </summary>
    ''' <param name="task"></param>
    ''' <remarks></remarks>
    Public Sub CalculateTaskPlan(ByRef task As MSProject.Task)
        ' The task is skipped when the license restriction check returns True.
        If task Is Nothing OrElse LicenseRestrictions.CheckRestrictionsRBM(False) Then Return
        Dim taskID As Integer = task.UniqueID
        logger.Log("Расчет задачи """ & task.Name & """", taskID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
        ' Summary tasks return before initCalculation, so the instance fields still describe the
        ' previous task.
        If CBool(task.Summary) Then
            logger.Log("Задача является суммарной - игнорируем", taskID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
            Return
        End If
        initCalculation(task)
        Dim tCM As CalcMode = GetCalcMode(destTask)
        ' With no calculated resources, nothing is written, including the summary assignment.
        If assignedCRs.Count = 0 Then Return
        '   Переводим в авторасчет
        If tCM <> CalcMode.asmsproject Then TaskHelper.ToAutomatic(task)
        '   Раскрытие ресурсов
        For Each assn As CRAssignment In assignedCRs
            tryExpandRes(assn)
        Next
        '   Сохранение локальных норм
        saveLocalNorms()
        '   Расчет значений назначений задачи
        '   Назначаем дату начала сохраняемым назначениям
        Dim taskStart As Date = destTask.Start, taskFinish As Date = destTask.Finish
        ' Every named assignment is moved to the task start before volumes are written.
        For Each asn As MSProject.Assignment In destTask.Assignments
            If asn.ResourceName = String.Empty Then Continue For
            asn.Start = taskStart
        Next
        ' Under MS Project's fixed-duration, effort-driven rules, the Work values written below
        ' change units rather than the task duration.
        destTask.Type = PjTaskFixedType.pjFixedDuration
        destTask.EffortDriven = True
        logger.Log("Назначаемые ресурсы:" & vbNewLine & nc.NewAssnValues.ToString, taskID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
        For Each assn As AssignmentInfo In nc.NewAssnValues
            If assn.Virtual Then Continue For
            If assn.Resource.Category = ResProperties.Categories.Payment Then Continue For
            Dim res As MSProject.Resource = assn.Resource.AddToProject(destProject)
            '   Фикс календаря
            If ResProperties.GetCategory(res) = ResProperties.Categories.Limit Then createCalendarForLimit(res, 12, Date.Today)
            ' Reuses the task's existing assignment for the resource when there is one; otherwise,
            ' it creates the assignment.
            Dim newAssn As MSProject.Assignment = searcher.GetAssnByRes(res)
            Dim AsnWasExist As Boolean = True
            If newAssn Is Nothing Then
                AsnWasExist = False
                newAssn = searcher.CreateAssnByRes(res)
            End If
            ' Writes only when the volume differs, or when a work resource's units differ. Or
            ' evaluates every operand, so Units is read for material resources too.
            If AssignmentHelper.GetResVolume(newAssn, False) <> assn.Work Or
                  (res.Type = PjResourceTypes.pjResourceTypeWork And
                        Not (newAssn.Units = assn.Units)) Then
                '   Устанавливаем объем
                If AsnWasExist And res.Type = PjResourceTypes.pjResourceTypeWork Then
                    If newAssn.ActualWork > 0 Then
                        newAssn.Work = newAssn.ActualWork
                    Else
                        newAssn.Work = 1D
                    End If
                End If
                '   Сохраняем расход ресурса или количество
                If res.Type = PjResourceTypes.pjResourceTypeWork Then newAssn.Units = assn.Units
                ' Volumes are multiplied by 60 before writing; 2.5 becomes 150. A negative volume,
                ' such as -3, is written as 180 on cost table B.
                Dim sumQty As Decimal = assn.Work * 60
                If sumQty < 0 Then
                    sumQty = -sumQty
                    newAssn.CostRateTable = PjCostRateTable.pjCostRateTableB
                End If
                Try
                    newAssn.Work = sumQty
                Catch ex As System.Exception
                    logger.Log(String.Format("Ошибка установки трудозатрат назначения [{0}]" &
                                             " в значение {1}", newAssn.ResourceName, sumQty.ToString("F")), taskID,
                               GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
                End Try
            End If
            ' The formula text is stored only while logging is enabled; the resource kind is
            ' always stored.
            If Not logger.Disable Then AssignmentHelper.SetAssnField(newAssn, SM.cfRBFormula, assn.Formula, destTask.Assignments)
            AssignmentHelper.SetAssnField(newAssn, SM.cfRBAssnResKind, ResProperties.GetKind(res), destTask.Assignments)
        Next
        ' Once values are written, tasks in duration and productivity mode are switched to fixed
        ' work.
        If tCM <> CalcMode.asmsproject Then destTask.Type = PjTaskFixedType.pjFixedWork
        '   Считаем окончание
        Dim hasTraffic As Boolean = False
        ' In productivity mode, each work resource's finish is its start plus Work / Units of
        ' working time on the resource calendar. For example, 4800 minutes at Units 2 adds 2400
        ' minutes. The latest finish among non-Limit resources becomes the task finish.
        If tCM = CalcMode.productivity Then
            taskFinish = destTask.Start
            Dim mainAssn As MSProject.Assignment = Nothing
            Dim assnStart As Date = destTask.Start
            For Each assn As MSProject.Assignment In destTask.Assignments
                If assn.ResourceName = String.Empty Then Continue For
                Dim r As Microsoft.Office.Interop.MSProject.Resource = AssignmentHelper.GetResource(destProject, assn)
                If r.Type <> PjResourceTypes.pjResourceTypeWork Then Continue For
                hasTraffic = True
                ' hasTraffic is set before the zero check, so a work resource with zero work or
                ' units still enables the duration step below.
                If CDec(assn.Work) <= 0 Or CDec(assn.Units) <= 0 Then Continue For
                Dim assnFinish As Date = ppApp.DateAdd(assnStart, assn.Work / assn.Units, r.Calendar)
                If taskFinish < assnFinish And ResProperties.GetCategory(r) <> ResProperties.Categories.Limit Then
                    logger.Log("Окончание назначения [" & assn.ResourceName & "]: " & assnFinish.ToString, taskID,
                               GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
                    taskFinish = assnFinish
                    mainAssn = assn
                End If
            Next
            If Not mainAssn Is Nothing Then
                logger.Log("Максимальное окончание - у ресурса [" & mainAssn.ResourceName &
                           "]: " & taskFinish.ToString & vbNewLine & vbNewLine, taskID,
                           GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
                Dim assnFormula As String = AssignmentHelper.GetAssnField(mainAssn, SM.cfRBFormula)
                ' Marks the assignment that sets the finish with a leading "*". TrimStart keeps
                ' the marker single when the task is calculated again.
                AssignmentHelper.SetAssnField(mainAssn, SM.cfRBFormula, "*" & assnFormula.TrimStart("*"c), destTask.Assignments)
            End If
        Else
            ' Outside productivity mode, the finish logged here is the one read before any
            ' assignments were changed.
            logger.Log("Окончание задачи: " & taskFinish.ToString & vbNewLine & vbNewLine, taskID,
                       GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
        End If
        '   Устанавливаем длительность (игнорируем выходные и праздники)
        If taskFinish.Year > 2040 Then
            logger.Log("У задачи слишком большая длительность. Результаты расчёта будут некорректными",
                       destTask.UniqueID, GlobalLogger.Messages.LogLevel.Err, 0, Nothing)
        ElseIf hasTraffic And tCM <> CalcMode.asmsproject Then
            Dim currDur As Decimal
            Try
                ' Measures the duration on the task calendar and retries without a calendar if
                ' that call throws. Durations of zero or less are not written.
                currDur = ppApp.DateDifference(destTask.Start, taskFinish, destTask.Calendar)
            Catch ex As System.Exception
                currDur = ppApp.DateDifference(destTask.Start, taskFinish)
            End Try
            If currDur > 0 Then destTask.Duration = currDur
        End If

        ' Visual columns are filled from the plan values, with no period.
        columnsAdapter.ReadAllVCVirtual(destTask, nc.NewAssnValues, Nothing)

        '   Устанавливаем значение ИТОГОВОГО расчетного ресурса
        Dim sumCost As Decimal = 0
        ' The summary cost sums the current Cost of Volume, Team, Item and Center category
        ' assignments only.
        For Each assn As MSProject.Assignment In destTask.Assignments
            If assn.ResourceName = String.Empty Then Continue For
            Dim r As Microsoft.Office.Interop.MSProject.Resource = AssignmentHelper.GetResource(destProject, assn)
            Dim asnKind As ResProperties.Categories = ResProperties.GetCategory(r)
            If asnKind = ResProperties.Categories.Volume Or asnKind = ResProperties.Categories.Team Or
                    asnKind = ResProperties.Categories.Item Or asnKind = ResProperties.Categories.Center Then
                sumCost += CDec(assn.Cost)
            End If
        Next
        Dim sumRes As MSProject.Resource = findSummaryResource(destProject, destTask)

        '   Указываем одно назначение на расчетный ресурс
        Dim sumAssn As MSProject.Assignment = AssignmentHelper.GetAssnByRes(destTask, sumRes)
        If sumAssn Is Nothing Then
            ' With no summary assignment and zero cost, none is created; an existing one is always
            ' updated, even to zero.
            If sumCost = 0 Then Return
            sumAssn = AssignmentHelper.CreateAssnByRes(destTask, sumRes, True)
        End If
        setSummaryAssn(sumAssn, sumCost)
    End Sub
#End Region

#Region "Расчет фактического плана"

    ''' <summary>
    ''' Сумма фактической стоимости назначения за период
    ''' </summary>
    ''' <param name="startDate"></param>
    ''' <param name="endDate"></param>
    ''' <param name="assn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function sumActualCostForPeriod(ByVal startDate As Date, ByVal endDate As Date, ByRef assn As MSProject.Assignment) As Decimal
        '   Суммируем стоимость по датам периода
        Dim assnSum As Decimal = 0
        ' Reads daily actual cost up to endDate plus one day, so the end date is included. Empty
        ' cells are skipped rather than converted.
        Dim vals As MSProject.TimeScaleValues = assn.TimeScaleData(startDate, endDate.AddDays(1),
                        MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualCost, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
        For Each tsValue As MSProject.TimeScaleValue In vals
            If tsValue.Value.ToString <> String.Empty Then assnSum += CDec(tsValue.Value)
            GC.Collect()
            GC.WaitForPendingFinalizers()
        Next
        Return assnSum
    End Function

    Private Sub setSummaryAssnActual(sumAssn As MSProject.Assignment, sumCost As Decimal, ByVal actualPeriodStart As Date, ByVal actualPeriodFinish As Date)
        AssignmentHelper.SetAssnField(sumAssn, SM.cfRBAssnResKind, "Служебный", destTask.Assignments)
        ' A negative sum writes no actual work and is only logged.
        If sumCost >= 0 Then
            AssignmentHelper.SetActualWorkForPeriod(sumAssn, actualPeriodStart, actualPeriodFinish, sumCost)
        End If
        logger.Log("Назначен ресурс [" & sumAssn.ResourceName & "] стоимостью " & sumCost.ToString("F"),
                   destTask.UniqueID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
    End Sub

    ''' <summary>
    ''' Returns True only when CollectActualWorkForPeriod reports actual work for the period.
    ''' periodStart and periodFinish are passed by reference, so they hold whatever that call leaves
    ''' in them; the caller starts them at Date.MaxValue and Date.MinValue.
    ''' </summary>
    Private Function tryExpandResActual(ByRef assn As CRAssignment, ByRef periodStart As Date, ByRef periodFinish As Date,
                               Optional ByVal useClosedPeriods As Boolean = False)
        logger.Log("Раскрытие ресурса [" & assn.Resource.Name & "]", destTask.UniqueID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
        Dim actualWork As Decimal
        If AssignmentHelper.CollectActualWorkForPeriod(Period, assn.Assignment,
                periodStart, periodFinish, actualWork, useClosedPeriods) Then
            logger.Log("Фактический объем ресурса за период: " & actualWork.ToString("F"),
                       destTask.UniqueID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
            ' Actual mode is switched on in the calculator before each expansion.
            nc.CalculateActual = True
            Dim ts As List(Of TeamAssignment)
            If _teamParentCode = assn.Resource.Code Then
                ts = assignedTeams
            Else
                ts = New List(Of TeamAssignment)
            End If
            nc.Calculate(actualWork, assn.Resource, ts)
            Return True
        Else
            logger.Log("Фактический объем ресурса в периоде отсутствует", destTask.UniqueID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
            Return False
        End If
    End Function
#End Region

#Region "Расчет фактического плана без учета периода контроля"

    ''' <summary>
    ''' Расчитать указанный ресурс задачи (фактические значения)
    ''' </summary>
    ''' <param name="assn"></param>
    ''' <remarks></remarks>
    Private Sub tryExpandResActualWithoutPeriod(ByRef assn As CRAssignment)
        ' Expands the assignment's whole ActualWork instead of collecting it by control period.
        logger.Log("Раскрытие ресурса [" & assn.Resource.Name & "]: " & assn.ActualWork.ToString("F"),
                   destTask.UniqueID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
        nc.CalculateActual = True
        Dim ts As List(Of TeamAssignment)
        If _teamParentCode = assn.Resource.Code Then
            ts = assignedTeams
        Else
            ts = New List(Of TeamAssignment)
        End If
        nc.Calculate(assn.ActualWork, assn.Resource, ts)
    End Sub

#End Region

    ''' <summary>
    ''' Расчитать фактические значения задачи
    ''' </summary>
    ''' <param name="task">задача</param>
    ''' <remarks></remarks>
    Public Sub CalculateTaskActual(ByRef task As MSProject.Task, Optional ByVal useClosedPeriods As Boolean = False)
        ' Unlike the other modes, a task with no assignments at all also returns here.
        If task Is Nothing OrElse LicenseRestrictions.CheckRestrictionsRBM(False) OrElse task.Assignments.Count = 0 Then Return
        Dim taskID As Integer = task.UniqueID
        logger.Log("Расчет задачи """ & task.Name & """", taskID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
        If CBool(task.Summary) Then
            logger.Log("Задача является суммарной - игнорируем", taskID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
            Return
        End If
        initCalculation(task)
        '   Раскрываем ресурсы
        Dim assnGot As Boolean = False
        Dim aStart As Date = Date.MaxValue, aFinish As Date = Date.MinValue
        For Each r As CRAssignment In assignedCRs
            ' Or is used rather than OrElse, so every calculated resource is expanded even after
            ' one has already succeeded.
            assnGot = assnGot Or tryExpandResActual(r, aStart, aFinish, useClosedPeriods)
        Next
        ' When no resource has actual volume in the period, nothing is saved or written.
        If assignedCRs.Count = 0 Or Not assnGot Then Return
        logger.Log("Фактический период для назначений: от " & aStart.ToShortDateString _
                   & " до " & aFinish.ToShortDateString, taskID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
        '   Сохраняем локальные нормы
        saveLocalNorms()
        '   Устанавливаем фактические значения назначений задачи
        logger.Log("Фактические значения:" & vbNewLine & nc.NewAssnValues.ToString, taskID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
        For Each assn As AssignmentInfo In nc.NewAssnValues
            If assn.Virtual Then Continue For
            Dim res As MSProject.Resource = assn.Resource.AddToProject(destProject)
            Dim newAssn As MSProject.Assignment = searcher.GetAssnByRes(res)
            If newAssn Is Nothing Then Continue For
            ' Only assignments that already exist receive actual work. The absolute value is
            ' spread over the combined period gathered from all resources.
            AssignmentHelper.SetActualWorkForPeriod(newAssn, aStart, aFinish, Math.Abs(assn.Work))
            If Not logger.Disable Then
                AssignmentHelper.SetAssnField(newAssn, SM.cfRBFormula, assn.Formula, destTask.Assignments)
            End If
        Next

        ' Unlike the plan modes, the control period is passed to the visual columns.
        columnsAdapter.ReadAllVCVirtual(destTask, nc.NewAssnValues, Period)
        '   Устанавливаем значение ИТОГОВОГО расчетного ресурса
        Dim sumCost As Decimal = 0
        For Each assn As MSProject.Assignment In destTask.Assignments
            Dim asnKind As Integer = ResProperties.GetCategory(AssignmentHelper.GetResource(destProject, assn))
            If asnKind = ResProperties.Categories.Volume Or asnKind = ResProperties.Categories.Team Or
                    asnKind = ResProperties.Categories.Item Or asnKind = ResProperties.Categories.Center Then
                ' In this mode, the summary cost is the actual daily cost inside the combined
                ' period, not the assignment's total Cost.
                sumCost += sumActualCostForPeriod(aStart, aFinish, assn)
            End If
        Next
        Dim sumRes As MSProject.Resource = findSummaryResource(destProject, destTask)
        Dim sumAssn As MSProject.Assignment = AssignmentHelper.GetAssnByRes(destTask, sumRes)
        If sumAssn Is Nothing Then
            ' A negative or zero sum does not create a summary assignment; an existing one is
            ' still passed on, but setSummaryAssnActual ignores negative sums.
            If sumCost <= 0 Then Return
            sumAssn = AssignmentHelper.CreateAssnByRes(destTask, sumRes, True)
        End If
        setSummaryAssnActual(sumAssn, sumCost, aStart, aFinish)
    End Sub


    ''' <summary>
    ''' Расчитать фактические значения задачи без учета периода контроля
    ''' </summary>
    ''' <param name="task"></param>
    ''' <remarks></remarks>
    Public Sub CalculateTaskActualWithoutPeriod(ByRef task As MSProject.Task)
        If task Is Nothing OrElse LicenseRestrictions.CheckRestrictionsRBM(False) Then Return
        Dim taskID As Integer = task.UniqueID
        logger.Log("Расчет задачи """ & task.Name & """", taskID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
        If CBool(task.Summary) Then
            logger.Log("Задача является суммарной - игнорируем", taskID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
            Return
        End If
        initCalculation(task)
        '   Раскрываем ресурсы
        If assignedCRs.Count = 0 Then Return
        For Each r As CRAssignment In assignedCRs
            tryExpandResActualWithoutPeriod(r)
        Next
        '   Сохраняем локальные нормы
        saveLocalNorms()
        '   Устанавливаем фактические значения назначений задачи
        logger.Log("Назначаемые ресурсы:" & vbNewLine & nc.NewAssnValues.ToString, taskID, GlobalLogger.Messages.LogLevel.Info, 0, Nothing)
        For Each assn As AssignmentInfo In nc.NewAssnValues
            If assn.Virtual Then Continue For
            Dim res As MSProject.Resource = assn.Resource.AddToProject(destProject)
            Dim newAssn As MSProject.Assignment = searcher.GetAssnByRes(res)
            ' Missing assignments are created here, unlike the period-based actual mode.
            If newAssn Is Nothing Then newAssn = searcher.CreateAssnByRes(res)
            If res.Type = PjResourceTypes.pjResourceTypeWork Then
                newAssn.Units = assn.Units
            End If
            '   Сохраняем расход ресурса или количество
            Dim sumQty As Decimal = assn.Work * 60
            Try
                newAssn.ActualWork = sumQty
            Catch ex As System.Exception
                logger.Log(String.Format("Ошибка установки трудозатрат назначения [{0}]" &
                                         " в значение {1}", newAssn.ResourceName, sumQty.ToString("F")), taskID,
                           GlobalLogger.Messages.LogLevel.Warning, 0, Nothing)
            End Try
            If Not logger.Disable Then
                AssignmentHelper.SetAssnField(newAssn, SM.cfRBFormula, assn.Formula, destTask.Assignments)
            End If
            AssignmentHelper.SetAssnField(newAssn, SM.cfRBAssnResKind, ResProperties.GetKind(res), destTask.Assignments)
        Next
        ' Visual columns are filled without a period, as in plan mode.
        columnsAdapter.ReadAllVCVirtual(destTask, nc.NewAssnValues, Nothing)
        '   Устанавливаем значение ИТОГОВОГО расчетного ресурса
        Dim sumCost As Decimal = 0
        For Each assn As MSProject.Assignment In destTask.Assignments
            If assn.ResourceName = String.Empty Then Continue For
            Dim asnKind As Integer = ResProperties.GetCategory(AssignmentHelper.GetResource(destProject, assn))
            If asnKind = ResProperties.Categories.Volume Or asnKind = ResProperties.Categories.Team Or
                    asnKind = ResProperties.Categories.Item Or asnKind = ResProperties.Categories.Center Then
                ' The total uses each assignment's full Cost, not a period sum.
                sumCost += CDec(assn.Cost)
            End If
        Next
        Dim sumRes As MSProject.Resource = findSummaryResource(destProject, destTask)

        '   Указываем одно назначение на расчетный ресурс
        Dim sumAssn As MSProject.Assignment = AssignmentHelper.GetAssnByRes(destTask, sumRes)
        If sumAssn Is Nothing Then
            If sumCost = 0 Then Return
            sumAssn = AssignmentHelper.CreateAssnByRes(destTask, sumRes, True)
        End If
        ' The plan-mode writer is reused, so the summary assignment gets units and a cost table
        ' here rather than actual work.
        setSummaryAssn(sumAssn, sumCost)
    End Sub

    ''' <summary>
    ''' Класс поиска существующего назначения задачи для указанного ресурса
    ''' </summary>
    ''' <remarks>Класс создан для уменьшения нагрузки на MS Project или MS Project Server интерфейс</remarks>
    Private Class AssignmentSearcher

        ''' <summary>
        ''' Caches assignments of one task by resource UniqueID, so repeated lookups avoid walking
        ''' task.Assignments through the MS Project interface.
        ''' </summary>
        Private task As MSProject.Task
        Private taskId As Integer
        ''' <summary>
        ''' Key is the resource UniqueID. AddToCache keeps the first assignment stored for a key and
        ''' ignores later ones.
        ''' </summary>
        Private cache As New Dictionary(Of Integer, MSProject.Assignment)

        Public Sub New(ByRef pTask As MSProject.Task)
            task = pTask
            taskId = task.UniqueID
        End Sub
        ''' <summary>
        ''' Добавить существующее назначение в кэш
        ''' </summary>
        ''' <param name="resUniqueId"></param>
        ''' <param name="assn"></param>
        ''' <remarks></remarks>
        Public Sub AddToCache(ByVal resUniqueId As Integer, ByVal assn As MSProject.Assignment)
            If cache.ContainsKey(resUniqueId) Then Return
            cache.Add(resUniqueId, assn)
        End Sub
        ''' <summary>
        ''' Найти назначение в задаче по ресурсу.
        ''' Если назначение уже найдено то искать его в задаче не будет
        ''' </summary>
        ''' <param name="r"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetAssnByRes(ByRef r As MSProject.Resource) As MSProject.Assignment
            '   Если назначение есть в кэше - возвращаем его
            If cache.ContainsKey(r.UniqueID) Then Return cache(r.UniqueID)
            '   Если в кэше его не обнаружили - запрашиваем напрямую
            For Each assn As MSProject.Assignment In task.Assignments
                ' Every assignment passed over is cached, and the scan stops at the first match. A
                ' miss therefore caches the whole task and returns Nothing.
                AddToCache(assn.ResourceUniqueID, assn)
                If assn.ResourceUniqueID = r.UniqueID Then Return assn
            Next
            Return Nothing
        End Function
        ''' <summary>
        ''' Создать назначение по ресурсу. Обычно используется после проверки через GetAssnByRes,
        ''' где проверка отсутствия назначения уже выполнена, либо в случаях - когда в кэше
        ''' назначения и так нет.
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function CreateAssnByRes(ByRef r As MSProject.Resource) As MSProject.Assignment
            ' Assignments.Add takes the task ID and resource ID, not the unique IDs; the cache key
            ' remains the resource UniqueID.
            CreateAssnByRes = task.Assignments.Add(task.ID, r.ID)
            AddToCache(r.UniqueID, CreateAssnByRes)
            Return CreateAssnByRes
        End Function
        ''' <summary>
        ''' Получить назначение по ресурсу. Если отсутсвует - создать.
        ''' </summary>
        ''' <param name="r"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetOrCreateAssnByRes(ByRef r As MSProject.Resource) As MSProject.Assignment
            ' Calls GetAssnByRes and falls back to CreateAssnByRes only on a miss, so a resource
            ' is never assigned twice through this path.
            GetOrCreateAssnByRes = GetAssnByRes(r)
            If GetOrCreateAssnByRes Is Nothing Then GetOrCreateAssnByRes = CreateAssnByRes(r)
        End Function
    End Class

End Class
End Namespace
