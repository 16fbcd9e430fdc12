' Builds a multi-contract construction-work block in a WinGrid from a Microsoft Project task: one
' summary row for the task, one nested row per qualifying child task, and under each child a
' further nested block of its other resource assignments. For each child the rate table is
' refreshed first. Cells are then filled from the child's custom fields and from its
' volume-counting assignment, the one with Flag20 set. That assignment's work and actual work are
' written back into the child and, for a child flagged as main, into the parent task. Children
' without such an assignment are shown grayed as not assigned and set a flag on the owning form,
' and the summary row's remaining cells are written after the loop so they reflect parent fields
' changed inside it.
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports WinFrame.CommandManager
Imports WinFrame.WinGraph
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop.MSProject
Imports WinFrame
Imports WinFrame.WinGrid
Imports ConstructionProject.DALREBEX_Constants

Partial Public Class DALREBEX_Grid_SMR_LoadRefresh

#Region "Refresh_Functions"

    'Мультиконтрактная ассоциация СМР-заданий

    Private Shared Sub MultiContractSMR_Task(SGrid As WinFrame.WinGrid.WinGrid,
                                             task_ As Microsoft.Office.Interop.MSProject.Task,
                                             Optional ByVal SubRow As GridRow = Nothing)
        ' The task's own parent project supplies hours per day for turning Duration, which Project
        ' keeps in minutes, into days; for example 4800 minutes at 8 hours per day shows as 10
        ' days.
        Dim _pj As Microsoft.Office.Interop.MSProject.Project = task_.Parent
        Dim subRowContents As GridRow
        ' Created before the loop because a child flagged as main writes FValue, Performance and
        ' FactFValue into it while its assignments are scanned; the remaining summary cells are
        ' filled after the loop.
        Dim MultiContractSMR_GridSummary As WinFrame.WinGrid.GridRow = SGrid.NewRow
        Dim loopNestedGridRow As WinFrame.WinGrid.NestedGridRow
        Dim d As Double

        ' Only direct outline children are visited, and each one that passes the filter becomes
        ' one nested row under the summary, whatever its assignments.
        For Each asg As Microsoft.Office.Interop.MSProject.Task In task_.OutlineChildren
            ' The Nothing check comes first so AndAlso stops before any property is read from an
            ' empty entry; manual, inactive and summary children, and those whose Text29 fails the
            ' CheckInStr test against the three codes, are skipped.
            If asg IsNot Nothing AndAlso Not asg.Manual AndAlso asg.Active AndAlso
                    CheckInStr("CON,СМР,БМР", asg.Text29) AndAlso Not asg.Summary Then
                'Перерасчет по ценнику
                'При подключении через одного из пользователей сервер приложений выдавал ошибку, не уверен, что причина была в пользователе, но на всякий случай не трогаю
                Dim enableAsgBeforeChangeEvent As Boolean = AsgBeforeChangeEventAllow
                ' The event flag is cleared only if it was set and restored only in that case, so
                ' a caller that had already turned it off still finds it off afterwards.
                If enableAsgBeforeChangeEvent Then AsgBeforeChangeEventAllow = False
                RateTableChangesCheckAndUpdate(asg)
                If enableAsgBeforeChangeEvent Then AsgBeforeChangeEventAllow = True

                subRowContents = SGrid.NewRow()
                subRowContents.SetCellValue(SGrid.Columns("Main"), asg.Flag20)
                subRowContents.SetCellValue(SGrid.Columns("TaskName"), asg.Name)
                subRowContents.SetCellValue(SGrid.Columns("CodeName"), asg.Text20)

                subRowContents.SetCellValue(SGrid.Columns("Measure"), asg.Text30)
                ' Starts with the parent's per-day output. It is overwritten by the child's own
                ' rate in the Flag20 branch, or from Number20 when there is no such assignment,
                ' and keeps the parent's value if neither applies. It reads task_.Number17 before
                ' later children may change it.
                subRowContents.SetCellValue(SGrid.Columns("Performance"), $"{task_.Number17} {task_.Text30}/{_dayid}")

                subRowContents.SetCellValue(SGrid.Columns("Duration"), Format(asg.Duration / (_pj.HoursPerDay * 60),
                                                                              $"#,###,###.## {_dayid}"))

                subRowContents.SetCellValue(SGrid.Columns("TaskID"), asg.UniqueID)
                subRowContents.SetCellValue(SGrid.Columns("Start"), asg.Start)
                subRowContents.SetCellValue(SGrid.Columns("Finish"), asg.Finish)

                If asg.Flag14 Then
                    subRowContents.SetCellValue(SGrid.Columns("ItemCostINdetailed"), True)
                End If

                If asg.Flag15 Then
                    subRowContents.SetCellValue(SGrid.Columns("ItemCostOUTdetailed"), True)
                End If

                'Результаты факт. ввода из подзадания
                'Не влияет на прогресс основной задачи
                If Not asg.PhysicalPercentComplete = 0 Then
                    ' Physical percent is held as 0 to 100 and the grid takes a fraction, so 45
                    ' becomes 0.45; zero leaves the cell empty.
                    subRowContents.SetCellValue(SGrid.Columns("Progress"), CDbl(asg.PhysicalPercentComplete / 100))
                End If

                ' Zero amounts are left blank instead of showing a formatted zero.
                If asg.Number15 <> 0 Then subRowContents.SetCellValue(SGrid.Columns("Procure"), Format(asg.Number15, PPInterop.FormatCurrency()))
                If asg.Number19 <> 0 Then subRowContents.SetCellValue(SGrid.Columns("ActsIN"), Format(asg.Number19, PPInterop.FormatCurrency()))
                If asg.Number18 <> 0 Then subRowContents.SetCellValue(SGrid.Columns("ActsOUT"), Format(asg.Number18, PPInterop.FormatCurrency()))

                subRowContents.SetCellValue(SGrid.Columns("ContractsIN"), asg.OutlineCode10)
                subRowContents.SetCellValue(SGrid.Columns("ContractsOUT"), asg.OutlineCode9)
                'Новые вложенные строки представляющие назначения отдельных субподрядчиков
                loopNestedGridRow = GreateNewNestedRow()
                ' These two flags record whether the child had a volume-counting assignment and
                ' whether it had any other assignment; they decide below whether it is styled as
                ' not assigned and whether its nested block is attached.
                Dim loopSubRowHasNestedAssignment As Boolean = False
                Dim loopSubRowHasTaskAssignment As Boolean = False
                'Бежим по всем назначениям задачи. Для МК нам нужно отобразить также назначения которые указывают на тип ресурса
                For Each loopAssignment As Microsoft.Office.Interop.MSProject.Assignment In
                asg.Assignments
                    ' Every assignment with Flag20 is treated as the volume source; if several
                    ' exist, each pass overwrites the same cells and task fields, so the last one
                    ' wins.
                    If loopAssignment.Flag20 Then 'Это назначение подсчитывающее количество по субсмете
                        'Коррекция ошибок проекта
                        'add (20160105): округление для всех назначений
                        asg.Number20 = Math.Round(loopAssignment.Work / WorkScaler, 4)
                        ' Work and actual work are divided by WorkScaler and rounded to four
                        ' places, then stored on the child so its Number20 and Number16 match this
                        ' assignment.
                        asg.Number16 = Math.Round(loopAssignment.ActualWork / WorkScaler, 4)
                        'Выводим таблицу объемов субподрядных работ
                        subRowContents.SetCellValue(SGrid.Columns("FValue"), asg.Number20)
                        ' Actual volume appears only when nonzero, formatted to two decimals and
                        ' followed by the unit from Text30.
                        If Not asg.Number16 = 0 Then
                            subRowContents.SetCellValue(SGrid.Columns("FactFValue"),
                                                        String.Format("{0:F2} {1}", asg.Number16,
                                                                      asg.Text30))
                        End If

                        If Not (asg.Duration = 0) Then
                            ' Output per day = minutes per day * volume / duration in minutes.
                            ' For example, 8 h/day, Work 60000 (volume 1000) and Duration 4800
                            ' give 480 * 60000 / (60 * 4800) = 100 per day.
                            d = Math.Round(CurPj.HoursPerDay * 60 * loopAssignment.Work / (WorkScaler * asg.Duration), 4)
                        Else
                            ' Assigning Nothing to a Double yields 0, so a zero-duration child
                            ' stores 0 as its per-day output on both the assignment and the task.
                            d = Nothing
                        End If
                        'add [20141225]
                        loopAssignment.Number17 = d
                        asg.Number17 = d
                        'Если задание с активными субресурсами то производим суммирование объемов
                        If loopAssignment.Task.Flag20 Then 'Если мы суммарную строку добавляем при разворачивании
                            task_.Number20 = Math.Round(loopAssignment.Work / WorkScaler, 4)
                            MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("FValue"),
                                                                      task_.Number20)
                            ' Same per-day formula as for the child, but over the parent's
                            ' duration: Work 60000 (volume 1000) over 9600 minutes at 8 hours per
                            ' day gives 480 * 60000 / (60 * 9600) = 50 per day.
                            task_.Number17 = Math.Round(CurPj.HoursPerDay * 60 * loopAssignment.Work / (WorkScaler * task_.Duration),
                                                        4)
                            ' The parent takes the child's unit, which the summary's Measure cell
                            ' and its FactFValue text then use.
                            task_.Text30 = asg.Text30

                            MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("Performance"),
                                                                      $"{task_.Number17} {task_.Text30}/{_dayid}")

                            task_.Number16 = Math.Round(loopAssignment.ActualWork / WorkScaler, 4)

                            If Not task_.Number16 = 0 Then
                                MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("FactFValue"),
                                                                          String.Format("{0:F2} {1}",
                                                                                        task_.Number16,
                                                                                        task_.Text30))
                            End If
                        End If

                        'Если у субресурса расчет выполняется по его объему
                        subRowContents.SetCellValue(SGrid.Columns("Performance"), $"{CStr(d)} {asg.Text30}/{_dayid}")
                        ' Performance has just been replaced by the child's own rate d. The
                        ' resource name and the assignment Index identify the subcontractor that
                        ' carries the volume.
                        subRowContents.SetCellValue(SGrid.Columns("Subcontractor"), loopAssignment.ResourceName)
                        subRowContents.SetCellValue(SGrid.Columns("AssgID"), loopAssignment.Index)
                        subRowContents.SetCellValue(SGrid.Columns("ItemCostIN"),
                                                    $"{Format(CDbl(loopAssignment.Cost2), PPInterop.FormatCurrency())}/{asg.Text30}")

                        ' Added margin is 1 minus (inbound cost plus the task's Number15) over
                        ' outbound cost, computed only when outbound cost is nonzero; Cost5 700,
                        ' Number15 100 and Cost8 1000 give 1 - 800 / 1000 = 0.2, shown as 20.00%.
                        If CDbl(loopAssignment.Cost8) <> 0 Then subRowContents.SetCellValue(SGrid.Columns("MarginAdd"),
                                                    FormatPercent(
                                                        Math.Round(
                                                            1 - (CDbl(loopAssignment.Cost5) + loopAssignment.Task.Number15) /
                                                            CDbl(loopAssignment.Cost8), 4), 2))

                        subRowContents.SetCellValue(SGrid.Columns("ItemCostOUT"),
                                                    $"{Format(CDbl(loopAssignment.Cost3), PPInterop.FormatCurrency())}/{asg.Text30}")

                        subRowContents.SetCellValue(SGrid.Columns("CostIN"), Format(CDbl(loopAssignment.Cost5),
                                                                                    PPInterop.FormatCurrency()))

                        subRowContents.SetCellValue(SGrid.Columns("CostOUT"),
                                                    Format(CDbl(loopAssignment.Cost8), PPInterop.FormatCurrency()))

                        ' Actual inbound and outbound costs appear only when nonzero.
                        If CDbl(loopAssignment.Cost4) <> 0 Then subRowContents.SetCellValue(SGrid.Columns("FactCostIN"),
                                                                                         Format(
                                                                                             CDbl(loopAssignment.Cost4),
                                                                                             PPInterop.FormatCurrency()))

                        If CDbl(loopAssignment.Cost7) <> 0 Then subRowContents.SetCellValue(SGrid.Columns("FactCostOUT"),
                                                                                         Format(
                                                                                             CDbl(loopAssignment.Cost7),
                                                                                             PPInterop.FormatCurrency()))
                        ' Marks that the child has a volume source, so the not-assigned styling
                        ' below is skipped.
                        loopSubRowHasTaskAssignment = True
                    Else
                        ' Each assignment without Flag20 becomes a row in this child's own nested
                        ' block; the block is attached only if at least one was added.
                        AddNestedRow(loopNestedGridRow, loopAssignment)
                        loopSubRowHasNestedAssignment = True
                    End If
                Next

                ' Reached when no assignment had Flag20. Volume and unit prices then come from the
                ' child task's own fields, and the row is styled as not assigned.
                If Not loopSubRowHasTaskAssignment Then
                    If asg.Number20 <> 0 Then
                        'Если назначение для задания с объемом не создано
                        subRowContents.SetCellValue(SGrid.Columns("FValue"), asg.Number20)

                        If Not (asg.Duration = 0) Then
                            ' Same per-day output as above but from the stored Number20, without
                            ' WorkScaler: Number20 1000 over 4800 minutes at 8 hours per day gives
                            ' 100. With zero duration, the parent's rate written earlier stays.
                            subRowContents.SetCellValue(SGrid.Columns("Performance"),
                                                        $"{Math.Round(CurPj.HoursPerDay * 60 * asg.Number20 / asg.Duration, 4)} {asg.Text30}/{_dayid}")
                        End If
                    End If
                    ' Unit prices appear here only when nonzero, unlike the summary row, which
                    ' always writes them.
                    If Not asg.Cost2 = 0 Then subRowContents.SetCellValue(SGrid.Columns("ItemCostIN"),
                                                                          $"{Format(asg.Cost2, PPInterop.FormatCurrency())}/{asg.Text30}")

                    If Not asg.Cost3 = 0 Then subRowContents.SetCellValue(SGrid.Columns("ItemCostOUT"),
                                                                          $"{Format(asg.Cost3, PPInterop.FormatCurrency())}/{asg.Text30}")

                    ' DarkRed text on LightYellow marks the subcontractor cell before the whole
                    ' row is passed to SetRowGrayed.
                    subRowContents.Cells(SGrid.Columns("Subcontractor").Index).ForeColor = Color.DarkRed
                    subRowContents.Cells(SGrid.Columns("Subcontractor").Index).BackColor = Color.LightYellow

                    subRowContents.SetCellValue(SGrid.Columns("Subcontractor"), NotAssigned)
                    SetRowGrayed(subRowContents)

                    ' The grid must sit on a DALREBEX_Grid_SMR form, or DirectCast throws. The flag
                    ' is only ever set to True here, never cleared.
                    If Not (DirectCast(SGrid.FindForm, DALREBEX_Grid_SMR).SubConNotAssignedTaskExist) Then _
                        DirectCast(SGrid.FindForm, DALREBEX_Grid_SMR).SubConNotAssignedTaskExist = True

                End If

                ' A child with only volume-counting assignments gets no nested block.
                If loopSubRowHasNestedAssignment Then subRowContents.NestedRows.Add(loopNestedGridRow)

                ' Each accepted child is attached to the summary, with or without assignments.
                MultiContractSMR_GridSummary.NestedRows.Add(subRowContents)

                loopNestedGridRow = Nothing
                subRowContents = Nothing
            End If
        Next

        ' The summary's remaining cells are written only now, so Measure and the other parent
        ' fields reflect any values a flagged child copied onto task_ during the loop.
        MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("Main"), task_.Flag20)
        MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("TaskName"), task_.Name)
        MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("Measure"), task_.Text30)

        MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("Duration"),
                                                  Format(task_.Duration / (_pj.HoursPerDay * 60),
                                                         $"#,###,###.## {_dayid}"))

        MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("TaskID"), task_.UniqueID)
        MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("Start"), task_.Start)
        MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("Finish"), task_.Finish)

        If task_.Flag14 Then MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("ItemCostINdetailed"), True)
        If task_.Flag15 Then MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("ItemCostOUTdetailed"), True)

        ' Unit prices are always written on the summary row, even when zero.
        MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("ItemCostIN"),
                                                  $"{Format(task_.Cost2, PPInterop.FormatCurrency())}/{task_.Text30}")

        ' Same margin formula as for child rows, computed only when outbound cost is nonzero.
        If task_.Cost8 <> 0 Then MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("MarginAdd"),
                                                  FormatPercent(
                                                      Math.Round(1 - (task_.Cost5 + task_.Number15) / task_.Cost8,
                                                                 4), 2))

        MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("ItemCostOUT"),
                                                  $"{Format(task_.Cost3, PPInterop.FormatCurrency())}/{task_.Text30}")

        MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("CostIN"), Format(task_.Cost5, PPInterop.FormatCurrency()))

        If Not task_.Number15 = 0 Then MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("Procure"),
                                                                                 Format(
                                                                                     task_.Number15,
                                                                                     PPInterop.FormatCurrency()))

        MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("CostOUT"), Format(task_.Cost8, PPInterop.FormatCurrency()))

        If Not task_.PhysicalPercentComplete = 0 Then MultiContractSMR_GridSummary.SetCellValue(
            SGrid.Columns("Progress"), CDbl(task_.PhysicalPercentComplete / 100))

        If Not task_.Cost4 = 0 Then MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("FactCostIN"),
                                                                              Format(task_.Cost4,
                                                                                     PPInterop.FormatCurrency()))

        If Not task_.Number19 = 0 Then MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("ActsIN"),
                                                                                 Format(
                                                                                     task_.Number19,
                                                                                     PPInterop.FormatCurrency()))

        If Not task_.Cost7 = 0 Then MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("FactCostOUT"),
                                                                              Format(task_.Cost7,
                                                                                     PPInterop.FormatCurrency()))

        If Not task_.Number18 = 0 Then MultiContractSMR_GridSummary.SetCellValue(SGrid.Columns("ActsOUT"),
                                                                                 Format(
                                                                                     task_.Number18,
                                                                                     PPInterop.FormatCurrency()))

        ' With no SubRow the block becomes a top-level grid row; otherwise it is nested under the
        ' given row.
        If SubRow Is Nothing Then
            SGrid.Rows.Add(MultiContractSMR_GridSummary)
        Else
            SubRow.NestedRows.Add(MultiContractSMR_GridSummary)
        End If
        MultiContractSMR_GridSummary = Nothing
    End Sub

#End Region

End Class
