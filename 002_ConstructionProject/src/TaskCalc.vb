' Recalculates volume and cost custom fields of Microsoft Project assignments and their tasks,
' picking the rules from the category code held in the task's Text29, and turns a text spinner in
' the application status bar. ConstructionAssignmentUpdate first copies an assignment's work and
' cost fields into its ByRef outputs. Then, holding locks on the assignment and its task, it
' derives unit rates and cost totals from volumes and writes them back to the assignment, the task
' and, for flagged construction tasks, the outline parent. A changed procurement rate also
' triggers recalculation of the tasks listed in the task's Text24. Exceptions are swallowed, so a
' failing step ends the update silently and keeps the writes made before it.
Imports System.Reflection
Imports System.Windows.Forms
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject

Partial Public NotInheritable Class DALREBEX_Main

    Partial Private Class TaskCalc

        ''' <summary>
        ''' The Shared ConstructionAssignmentUpdate cannot reach this instance field; it uses its
        ''' own SubCntField parameter, which carries the same meaning.
        ''' </summary>
        Dim SubCntField As Long     'Номер настраиваемого поля в котором можно определить что ресурс Субподрядчик

        ''' <summary>
        ''' The caller gets the assignment's values back through the ByRef parameters, including any
        ''' values recalculated here. If the resource is a cost resource, or an exception occurs
        ''' before the reads, the outputs keep what the caller passed in (0 by default). Fields are
        ''' written only when they differ from the new value, so fields that are already correct are
        ''' not rewritten.
        ''' </summary>
        Friend Shared Sub ConstructionAssignmentUpdate(ByVal assg_ As MSProject.Assignment, ByVal SubCntField As Long, ByVal Is_pjEnterprise As Boolean, Optional ByRef Assg_Work_Value As Double = 0D, Optional ByRef Assg_ActualWork_Value As Double = 0D,
                                        Optional ByRef Assg_Cost4_Value As Double = 0D, Optional ByRef Assg_Cost5_Value As Double = 0D, Optional ByRef Assg_Cost7_Value As Double = 0D, Optional ByRef Assg_Cost8_Value As Double = 0D,
                                        Optional ByRef Assg_Cost9_Value As Double = 0D, Optional ByRef Assg_Cost10_Value As Double = 0D)
            'Процедура изменения основных показателей Трудозатрат и Стоимости
            Try
                ' Cost resources carry no work volume, so nothing is read or changed for them.
                If assg_.ResourceType <> PjResourceTypes.pjResourceTypeCost Then    'Если в назначении НЕ затратный ресурс то выполняем изменения
                    ' The values are read before any field is written, a material's Work and
                    ' ActualWork over WorkScaler (its volumes). Several branches later replace
                    ' these copies with recalculated values.
                    SyncLock assg_
                        ' For work resources, Work and ActualWork are kept unscaled here. Later
                        ' formulas divide by WorkScaler only where they need that unit.
                        Assg_Work_Value = If(assg_.ResourceType = PjResourceTypes.pjResourceTypeMaterial, assg_.Work / WorkScaler, assg_.Work)
                        Assg_ActualWork_Value = If(assg_.ResourceType = PjResourceTypes.pjResourceTypeMaterial, assg_.ActualWork / WorkScaler, assg_.ActualWork)
                        Assg_Cost4_Value = assg_.Cost4
                        Assg_Cost5_Value = assg_.Cost5
                        Assg_Cost7_Value = assg_.Cost7
                        Assg_Cost8_Value = assg_.Cost8
                        Assg_Cost9_Value = assg_.Cost9
                        Assg_Cost10_Value = assg_.Cost10
                    End SyncLock

                    ' The later SyncLock uses the task object, so threads that lock the same task
                    ' reference run this block one at a time.
                    Dim tsk As MSProject.Task
                    tsk = assg_.Task
                    SyncLock tsk
                        ' Holds a unit rate in the Flag20 branch and a scaled work volume in the
                        ' work-resource branch.
                        Dim _Factor_Value As Double = 0D
                        'Обработка значимых полей из Свойств Основного задания
                        If CheckInStr("CON,СМР,БМР", tsk.Text29) Then

                            ' Flag20 chooses between two directions: deriving costs from the
                            ' fact-cost fields, or deriving them from the resource's volume.
                            If assg_.Flag20 Then 'Если назначение через Изменение Факта стоимости
                                ' With Flag19 set or any progress on the task, the stored total
                                ' Cost8 is treated as given and the rate Cost3 is derived from it.
                                ' Otherwise the rate is treated as given and Cost8 is recomputed
                                ' from it.
                                If assg_.Flag19 Or tsk.PercentComplete > 0 Then 'Или работы выполнены или в задании указан процент выполнения то сразу расчитываем стоимость по Изменению прогресса

                                    ' The actual-cost rate is derived as Cost8 / volume, e.g. 24000
                                    ' / 20 = 1200. When the volume is 0 the rate stays 0 and Cost3
                                    ' is overwritten with 0.
                                    If Assg_Work_Value <> 0 Then _Factor_Value = Assg_Cost8_Value / Assg_Work_Value
                                    If Not assg_.Cost3.Equals(_Factor_Value) Then assg_.Cost3 = _Factor_Value 'Единичная Расценка Стоимости Факта, если её удалось расчитать
                                Else 'Иначе сразу расчитываем Стоимость по Изменению Factor
                                    ' Example: a Cost3 of 1200 and a volume of 20 give a Cost8 of
                                    ' 24000.
                                    Assg_Cost8_Value = assg_.Cost3 * Assg_Work_Value
                                    ' Each total passes through CheckOverFlow, tagged with the
                                    ' number of the Cost field it is meant for, before it is
                                    ' stored.
                                    CheckOverFlow("8", assg_, Assg_Cost8_Value)
                                    If Not assg_.Cost8.Equals(Assg_Cost8_Value) Then assg_.Cost8 = Assg_Cost8_Value 'Стоимость в Свойствах задания Завершение в Изменение Прогресса не зависимо от флага /В Базе PercentWorkComplete может измениться но не меняется тогда когда тоже меняются PercentComplete и ActualWork/
                                End If

                                ' The next four totals use the volumes read at the start without
                                ' rounding. For a work resource that volume is Work itself, not
                                ' Work / WorkScaler.
                                Assg_Cost7_Value = assg_.Cost3 * Assg_ActualWork_Value   'Стоимость в Изменение Прогресса - Фактические затраты СМР
                                CheckOverFlow("7", assg_, Assg_Cost7_Value)
                                If Not assg_.Cost7.Equals(Assg_Cost7_Value) Then assg_.Cost7 = Assg_Cost7_Value

                                ' Example: a Cost2 of 500 times a volume of 20 gives a Cost5 of
                                ' 10000. With an ActualWork of 5, the next step gives a Cost4 of
                                ' 2500.
                                Assg_Cost5_Value = assg_.Cost2 * Assg_Work_Value   'Стоимость плановая в Изменение Прогресса - Затраты по графику
                                CheckOverFlow("5", assg_, Assg_Cost5_Value)
                                If Not assg_.Cost5.Equals(Assg_Cost5_Value) Then assg_.Cost5 = Assg_Cost5_Value

                                Assg_Cost4_Value = assg_.Cost2 * Assg_ActualWork_Value   'Стоимость Освоения в Изменение Прогресса - Затраты освоения
                                CheckOverFlow("4", assg_, Assg_Cost4_Value)
                                If Not assg_.Cost4.Equals(Assg_Cost4_Value) Then assg_.Cost4 = Assg_Cost4_Value

                                ' Task progress is mirrored from the assignment's
                                ' PercentWorkComplete.
                                If Not tsk.PhysicalPercentComplete.Equals(assg_.PercentWorkComplete) Then tsk.PhysicalPercentComplete = assg_.PercentWorkComplete

                                'Добавляем единицы измерения из Назначения в Задание в Изменение Прогресса для подсчёта проценат выполнения
                                Try
                                    ' A failure writing the unit to the assignment is ignored, so
                                    ' the task-level updates below still run.
                                    If Not assg_.Text30.Equals(tsk.Text30) Then assg_.Text30 = tsk.Text30
                                    If Not assg_.Text28.Equals(tsk.Text30) Then assg_.Text28 = tsk.Text30
                                Catch ex As Exception
                                    'ЗАГЛУШКА
                                End Try
                                If Not tsk.Text28.Equals(tsk.Text30) Then tsk.Text28 = tsk.Text30

                                ' The 0.00001 tolerance keeps floating-point noise from causing
                                ' repeated writes of the same volume.
                                If Math.Abs(tsk.Number20 - Assg_Work_Value) > 0.00001 Then tsk.Number20 = Assg_Work_Value
                                If Math.Abs(assg_.Number20 - Assg_Work_Value) > 0.00001 Then assg_.Number20 = Assg_Work_Value
                                If Math.Abs(tsk.Number16 - Assg_ActualWork_Value) > 0.00001 Then tsk.Number16 = Assg_ActualWork_Value

                                ' Rates flow from assignment to task here, the opposite direction
                                ' from the procurement branch.
                                If Math.Abs(tsk.Cost2 - assg_.Cost2) > 0.00001 Then tsk.Cost2 = assg_.Cost2
                                If Math.Abs(tsk.Cost3 - assg_.Cost3) > 0.00001 Then tsk.Cost3 = assg_.Cost3

                                ' Only tasks whose own Flag20 is set copy their volume, actual
                                ' volume and unit up to the outline parent. The parent is also
                                ' marked with Flag20.
                                If CBool(tsk.Flag20) Then ' только если Задание - СМР, не от базового графика

                                        ' --- меняем значения в этом же основном задании 
                                        ' --- меняем значения точно такие же в СУЭ заданиях, если они есть !!
                                        If Not tsk.OutlineParent.Number20.Equals(tsk.Number20) Then tsk.OutlineParent.Number20 = tsk.Number20    'Сохраняем объём работ в Изменение Прогресса СУЭ задании
                                        If Not tsk.OutlineParent.Number16.Equals(tsk.Number16) Then tsk.OutlineParent.Number16 = tsk.Number16    'сохраняем трудоёмкость Факта в Изменение Прогресса

                                        If Not tsk.OutlineParent.Text30.Equals(tsk.Text30) Then tsk.OutlineParent.Text30 = tsk.Text30    'сохраняем единицы измерения в Изменение Прогресса СУЭ задании
                                        If Not tsk.OutlineParent.Text28.Equals(tsk.Text30) Then tsk.OutlineParent.Text28 = tsk.Text30

                                        If Not tsk.OutlineParent.Flag20 Then tsk.OutlineParent.Flag20 = True
                                End If

                            Else    'Иначе Если задание НЕ через изменение Факта стоимости
                                ' The assignment-to-task volume ratio stays 0 when the task has no
                                ' volume, which avoids dividing by zero.
                                Dim tmp_No20 As Double = 0D
                                ' The Else branch here covers every resource type other than work,
                                ' because cost resources were filtered out earlier.
                                If assg_.ResourceType = PjResourceTypes.pjResourceTypeWork Then 'Если трудовой ресурс
                                    Try
                                        ' WorkUnits is written to both unit fields.
                                        If Not assg_.Text30.Equals(WorkUnits) Then assg_.Text30 = WorkUnits    'Сохраняем единицу измерения в назначении - Час
                                        If Not assg_.Text28.Equals(WorkUnits) Then assg_.Text28 = WorkUnits
                                    Catch ex As Exception
                                        ' If the write fails, CheckAndAddMeasure is called with
                                        ' the unit and the project. The write is not retried
                                        ' within this call.
                                        CheckAndAddMeasure(WorkUnits, tsk.Parent)
                                    End Try
                                    ' Converts the raw Work into the unit that is stored in
                                    ' Number20.
                                    _Factor_Value = Assg_Work_Value / WorkScaler
                                    If Not assg_.Number20.Equals(_Factor_Value) Then assg_.Number20 = _Factor_Value

                                    ' Example: 40 scaled units on a task with a volume of 8 give
                                    ' 5. Text23 then reads "5 <WorkUnits>/<task unit>".
                                    If assg_.Task.Number20 <> 0 Then tmp_No20 = Math.Round(_Factor_Value / tsk.Number20, 4)
                                    Dim _Text23 As String = String.Format("{0} {1}/{2}", tmp_No20, WorkUnits, tsk.Text30)

                                    Try
                                        If Not assg_.Text23.Equals(_Text23) Then assg_.Text23 = _Text23
                                    Catch ex As Exception
                                        'ЗАГЛУШКА
                                    End Try

                                    ' The planned total (for Cost5) and the actual total (for
                                    ' Cost8) are the volume times the rates Cost2 and Cost3,
                                    ' rounded to two decimals.
                                    Dim cost2_Value As Double = Math.Round(_Factor_Value * assg_.Cost2, 2)
                                    Dim cost3_Value As Double = Math.Round(_Factor_Value * assg_.Cost3, 2)
                                    CheckOverFlow("5", assg_, cost2_Value)
                                    CheckOverFlow("8", assg_, cost3_Value)
                                    If Not assg_.Cost5.Equals(cost2_Value) Then assg_.Cost5 = cost2_Value
                                    If Not assg_.Cost8.Equals(cost3_Value) Then assg_.Cost8 = cost3_Value

                                    ' A zero planned total forces the earned cost Cost4 to 0.
                                    ' Otherwise it is Cost2 times ActualWork / WorkScaler, e.g.
                                    ' 500 × 3 = 1500 when the scaled actual work is 3.
                                    If Not cost2_Value.Equals(0.0) Then
                                        Assg_Cost4_Value = Math.Round(assg_.Cost2 * Assg_ActualWork_Value / WorkScaler, 2) 'Стоимость освоения = Единичная Расценка Плановая * Трудоёмкость факт
                                        If Not assg_.Cost4.Equals(Assg_Cost4_Value) Then assg_.Cost4 = Assg_Cost4_Value
                                    Else
                                        If Not assg_.Cost4.Equals(0.0) Then assg_.Cost4 = 0.0
                                    End If

                                    ' Cost7 follows the same rule, using the fact rate Cost3 and
                                    ' the Cost8 total.
                                    If Not cost3_Value.Equals(0.0) Then
                                        Assg_Cost7_Value = Math.Round(assg_.Cost3 * Assg_ActualWork_Value / WorkScaler, 2) 'Стоимость ФактическиеЗатраты = Единичная Расценка Факта * Трудоёмкость факт
                                        If Not assg_.Cost7.Equals(Assg_Cost7_Value) Then assg_.Cost7 = Assg_Cost7_Value
                                    Else
                                        If Not assg_.Cost7.Equals(0.0) Then assg_.Cost7 = 0.0
                                    End If

                                Else  ' (if assg_.ResourceType = 0)    'Если материальный ресурс

                                    ' An empty MaterialLabel leaves the assignment's unit fields
                                    ' untouched. Text23 is still built from whatever Text30
                                    ' already holds.
                                    If assg_.Resource.MaterialLabel <> "" Then
                                        If Not assg_.Text30.Equals(assg_.Resource.MaterialLabel) Then
                                            Try
                                                assg_.Text30 = assg_.Resource.MaterialLabel    'Сохраняем единицу измерения в назначении
                                            Catch ex As Exception
                                                'ЗАГЛУШКА
                                            End Try
                                        End If
                                        ' Unlike the Text30 write above, this write is not
                                        ' wrapped, so a failure here ends the whole update through
                                        ' the outer catch.
                                        If Not assg_.Text28.Equals(assg_.Resource.MaterialLabel) Then
                                            assg_.Text28 = assg_.Resource.MaterialLabel
                                        End If
                                    End If

                                    ' The material's volume (its Work over WorkScaler, read above)
                                    ' is stored as is.
                                    If Not assg_.Number20.Equals(Assg_Work_Value) Then assg_.Number20 = Assg_Work_Value
                                    ' Material volumes are already scaled, so the ratio and the
                                    ' costs below use Assg_Work_Value without WorkScaler.
                                    If assg_.Task.Number20 <> 0 Then tmp_No20 = Math.Round(Assg_Work_Value / tsk.Number20, 4)
                                    Dim _Text23 As String = String.Format("{0} {1}/{2}", tmp_No20, assg_.Text30, tsk.Text30)

                                    If Not assg_.Text23.Equals(_Text23) Then assg_.Text23 = _Text23

                                    ' Example: 12.5 units at a Cost2 of 80 give a Cost5 of
                                    ' 1000.00.
                                    Dim cost2_Value As Double = Math.Round(Assg_Work_Value * assg_.Cost2, 2)
                                    Dim cost3_Value As Double = Math.Round(Assg_Work_Value * assg_.Cost3, 2)
                                    CheckOverFlow("5", assg_, cost2_Value)
                                    CheckOverFlow("8", assg_, cost3_Value)
                                    If Not assg_.Cost5.Equals(cost2_Value) Then assg_.Cost5 = cost2_Value
                                    If Not assg_.Cost8.Equals(cost3_Value) Then assg_.Cost8 = cost3_Value

                                    If Not cost2_Value.Equals(0.0) Then
                                        Assg_Cost4_Value = Math.Round(assg_.Cost2 * Assg_ActualWork_Value, 2)
                                        If Not assg_.Cost4.Equals(Assg_Cost4_Value) Then assg_.Cost4 = Assg_Cost4_Value
                                    Else
                                        If Not assg_.Cost4.Equals(0.0) Then assg_.Cost4 = 0.0
                                    End If

                                    If Not cost3_Value.Equals(0.0) Then
                                        Assg_Cost7_Value = Math.Round(assg_.Cost3 * Assg_ActualWork_Value, 2)
                                        If Not assg_.Cost7.Equals(Assg_Cost7_Value) Then assg_.Cost7 = Assg_Cost7_Value
                                    Else
                                        If Not assg_.Cost7.Equals(0.0) Then assg_.Cost7 = 0.0
                                    End If
                                End If ' (if assg_.ResourceType = 0)
                            End If
                            ' <<<'Обработка значимых полей из Свойств Основного задания
                        ElseIf CBool(CheckInStr("PRC,Закупки,Закупівлі", tsk.Text29)) AndAlso CBool(assg_.Flag20) Then ' Обработка назначения работ закупки
                            'Дополнительный набор условий только для Назначений Работ в Заданиях Закупка. 

                            If Not tsk.Number20.Equals(0.0) AndAlso Not tsk.Number20.Equals(Assg_Work_Value) Then
                                Assg_Work_Value = tsk.Number20
                                assg_.Work = Math.Round(Assg_Work_Value * WorkScaler, 4)
                                assg_.Number20 = Assg_Work_Value
                            End If

                            ' A task rate of 0 is treated as not set and never overwrites the
                            ' assignment's rate.
                            If Not (tsk.Cost2.Equals(0.0) OrElse tsk.Cost2.Equals(assg_.Cost2)) Then
                                assg_.Cost2 = tsk.Cost2

                                'Стоимость в Назначении = ЕдРасценка*ОбъёмРабот. Обновляем в Назначении и основном Задании
                                Assg_Cost5_Value = tsk.Cost2 * Assg_Work_Value

                                CheckOverFlow("5", assg_, Assg_Cost5_Value)
                                assg_.Cost5 = Assg_Cost5_Value
                                tsk.Cost5 = Assg_Cost5_Value

                                ' Text24 is read as a list of task indexes separated by ", ".
                                ' Entries that do not parse, or that the Tasks collection rejects,
                                ' are skipped. Each remaining task is passed to
                                ' TaskProcurementCost_Recalc. This happens only when the rate
                                ' changed.
                                Dim _Text24 As String = tsk.Text24
                                If Not String.IsNullOrEmpty(_Text24) Then
                                    For Each iid As String In Split(_Text24, ", ")
                                        Dim ui_it As Long = 0
                                        If Long.TryParse(iid, ui_it) Then
                                            Dim it_tmp As MSProject.Task = Nothing
                                            Try
                                                it_tmp = CType(tsk.Parent, Project).Tasks(ui_it)
                                            Catch ex As Exception
                                                'ЗАГЛУШКА
                                            End Try
                                            If it_tmp IsNot Nothing Then
                                                DALREBEX_Grid_SMR_LoadRefresh.TaskProcurementCost_Recalc(it_tmp)
                                            End If
                                        End If
                                    Next
                                End If
                            End If

                            ' The earned cost is always recomputed, whether or not the rate
                            ' changed. Only work resources need the WorkScaler division, because a
                            ' material's ActualWork was already scaled at the start.
                            Assg_Cost4_Value = assg_.Cost2 * Assg_ActualWork_Value
                            If assg_.ResourceType = PjResourceTypes.pjResourceTypeWork Then Assg_Cost4_Value = Assg_Cost4_Value / WorkScaler
                            CheckOverFlow("4", assg_, Assg_Cost4_Value)

                            ' Progress is mirrored from the assignment to the task, as in the
                            ' construction branch.
                            If Not tsk.PhysicalPercentComplete.Equals(assg_.PercentWorkComplete) Then tsk.PhysicalPercentComplete = assg_.PercentWorkComplete
                            If Not assg_.Cost4.Equals(Assg_Cost4_Value) Then assg_.Cost4 = Assg_Cost4_Value
                        ElseIf CheckInStr("PAY,Платеж,Платіж", tsk.Text29) Then 'Обработка Назначений
                            ' An unflagged payment assignment is flagged when its resource is
                            ' marked as a subcontractor. The check is done only once, because
                            ' later calls see Flag20 already set.
                            If Not assg_.Flag20 Then
                                If Is_pjEnterprise Then
                                    Try
                                        ' In the enterprise case the mark is the custom field
                                        ' numbered SubCntField. It counts only when it holds one
                                        ' of the three listed strings, and any error in reading it
                                        ' is ignored.
                                        Dim subcnt_res = assg_.Resource.GetField(SubCntField)
                                        If subcnt_res = "Да" OrElse subcnt_res = "Yes" OrElse subcnt_res = "Так" Then
                                            assg_.Flag20 = True
                                        End If
                                    Catch ex As Exception
                                        'Заглушка
                                    End Try
                                Else 'Значит ProjectProfessional
                                    ' Without the enterprise setting, the resource's Flag17 serves
                                    ' as the mark instead.
                                    If CBool(assg_.Resource.Flag17) Then assg_.Flag20 = True
                                End If
                            End If
                            ' Task payment amounts that are zero, or that already match, leave
                            ' Cost9 and Cost10 and their ByRef outputs unchanged.
                            If CBool(assg_.Flag20) Then
                                If Not tsk.Cost9.Equals(0.0) AndAlso Not tsk.Cost9.Equals(assg_.Cost9) Then
                                    Assg_Cost9_Value = tsk.Cost9
                                    assg_.Cost9 = Assg_Cost9_Value
                                End If

                                If Not tsk.Cost10.Equals(0.0) AndAlso Not tsk.Cost10.Equals(assg_.Cost10) Then
                                    Assg_Cost10_Value = tsk.Cost10
                                    assg_.Cost10 = Assg_Cost10_Value
                                End If
                            End If
                        End If
                    End SyncLock
                End If ' (if assg_.ResourceType <> PjResourceTypes.pjResourceTypeCost)

            Catch ex As Exception
                'ЗАГЛУШКА
            End Try

        End Sub


        ''' <summary>
        ''' Each call advances a spinner at the front of the status bar text through \, |, /, -- and
        ''' back to \. The "--" step still starts with "-", so the cycle continues. Any other
        ''' leading character restarts the spinner at "|". An empty status bar makes Chars(0) throw,
        ''' and the catch then leaves the bar unchanged.
        ''' </summary>
        Private Sub ShowProgress(ByVal pj As Microsoft.Office.Interop.MSProject.Project, ByVal StatusMsg As String)
            Dim lock0 As New Object
            SyncLock lock0
                Try
                    Select Case pj.Application.StatusBar.ToString.Chars(0)
                        Case "\"
                            pj.Application.StatusBar = String.Format("{0} {1}", "|", StatusMsg)
                        Case "|"
                            pj.Application.StatusBar = String.Format("{0} {1}", "/", StatusMsg)
                        Case "/"
                            pj.Application.StatusBar = String.Format("{0} {1}", "--", StatusMsg)
                        Case "-"
                            pj.Application.StatusBar = String.Format("{0} {1}", "\", StatusMsg)
                        Case Else
                            pj.Application.StatusBar = String.Format("{0} {1}", "|", StatusMsg)
                    End Select
                Catch e As Exception
                    'ЗАГЛУШКА 
                End Try
            End SyncLock
        End Sub

        'Для выноса процедур задания
        Private Structure AsgWC
            'Для Назначений Ресурсов Работ и Транспорта
            Public Property Assg_Work_Value As Double
            ''' <summary>
            ''' The eight properties here carry the same names as the ByRef outputs of
            ''' ConstructionAssignmentUpdate and match them one for one.
            ''' </summary>
            Public Property Assg_ActualWork_Value As Double
            Public Property Assg_Cost4_Value As Double
            Public Property Assg_Cost5_Value As Double
            Public Property Assg_Cost7_Value As Double
            Public Property Assg_Cost8_Value As Double
            Public Property Assg_Cost9_Value As Double
            Public Property Assg_Cost10_Value As Double
        End Structure

        Partial Private Structure BS
            'Для расчёта базовых стоимостей
            Public Property BS4_FACT_IN_Value As Double
            ''' <summary>
            ''' Each of the BS4 and BS5 base costs pairs a Value with a Rate.
            ''' </summary>
            Public Property BS4_FACT_IN_Rate As Double

            Public Property BS5_PLAN_IN_Value As Double
            Public Property BS5_PLAN_IN_Rate As Double
            ''' <summary>
            ''' BS7 holds only a Value, with no Rate beside it.
            ''' </summary>
            Public Property BS7_FACT_Value As Double

        End Structure


    End Class


End Class
