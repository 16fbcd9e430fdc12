Imports Microsoft.Office.Interop
Imports WinFrame.WinGrid

Partial Public Class DALREBEX_Grid_SMR_LoadRefresh

#Region "Refresh"

    Friend Shared Sub SGridRefresh(ByVal SGrid As WinGrid, pj As MSProject.Project)
        Dim WGRow As GridRow
        Dim task As MSProject.Task
        ' The flag is restored only if it was on, so a caller that had already suspended the event
        ' keeps it suspended.
        Dim AsgChangeStatus As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow  'Сохраняем состояние флага обработки события
        If AsgChangeStatus Then
            DALREBEX_Handlers.AsgBeforeChangeEventAllow = False                       'Приостанавливаем обработку события
        End If

        Dim guid_ = System.Guid.NewGuid()
        pj.Application.OpenUndoTransaction(My.Resources.DALREBEXLoc_strings.undo_SMRrefr, guid_)
        ' The summary task is stamped inside the transaction, so undoing the refresh also undoes
        ' the stamp.
        pj.ProjectSummaryTask.Text20 = Now.ToString

        Try
            For j As Integer = 0 To SGrid.Rows.Count - 1
                WGRow = SGrid.Rows(j)
                task = pj.Tasks.UniqueID(CLng(WGRow.GetCellValue(SGrid.Columns!TaskID)))

                'Если перед нами суммарная задача - запускаем обновление всех дочерних строк/задач
                If task.Summary Then
                    SGridRowResfresh(SGrid, WGRow, pj)
                End If

                RowRefresh1(SGrid, WGRow, task, pj)
                RowRefresh2(SGrid, WGRow, task)
            Next

        Catch ex As WinGridNotValidException
            ' The grid must sit on a DALREBEX_Grid_SMR form, because the reload takes its input task
            ' from there.
            Dim frm As DALREBEX_Grid_SMR = SGrid.FindForm
            SGrid.Rows.Clear()
            TskListload(frm.inTask, frm)
        Catch ex As System.Exception
            Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.SGridRefreshEx)
        Finally
            ' This runs after both handlers and also when a handler throws, so the undo transaction
            ' is always closed.
            pj.Application.CloseUndoTransaction()
            If AsgChangeStatus Then
                DALREBEX_Handlers.AsgBeforeChangeEventAllow = True                        'Возвращаем обработку событий
            End If
        End Try
    End Sub

    'Обновлении дочерних строк/задач (суммарных)
    Private Shared Sub SGridRowResfresh(ByVal SGrid As WinGrid, ByVal SummaryRow As GridRow, pj As MSProject.Project)
        Dim GrRow As GridRow
        Dim longTaskID As Long
        Dim SmrTask As MSProject.Task = Nothing

        For Each GrRow In SummaryRow.NestedRows

            'Выполняем проверку - на наличие TaskID в строке таблицы - в некоторых (проверяемых случаях ISG-45887) пустая строка не дает идентифицировать строку таблицы, как таковую 
            If Long.TryParse(GrRow.GetCellValue(SGrid.Columns!TaskID), longTaskID) Then

                Try
                    SmrTask = pj.Tasks.UniqueID(longTaskID)

                    'В рамках обновление строки обновляем строку - LS
                    RowRefresh1(SGrid, GrRow, SmrTask, pj)

                    'Проверяем суммарная ли задача у которой обновляем строку
                    If SmrTask.Summary Then
                        'Если суммарная - то выполняем вызов рекурсии - и проверяем всех потомков в рамках этой суммарной задачи 
                        SGridRowResfresh(SGrid, GrRow, pj)
                    Else
                        'В рамках обновления строки обновляем строку - FC (тип суммирования и итоговое значение для суммарной задачи) (см. ISG-36074)
                        'В случае обычной задачи которая обновляется в контексте вызова процедуры обновления всей иерархии 
                        RowRefresh2(SGrid, GrRow, SmrTask)
                    End If
                Catch ex As Exception
                    ' Any failure in a nested row is turned into WinGridNotValidException, so the
                    ' caller clears and reloads the whole grid instead of showing this error.
                    Throw New WinGridNotValidException
                End Try
            End If
        Next
    End Sub


#End Region
End Class
