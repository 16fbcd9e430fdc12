' Handles three events of the SGrid_SMR grid on this form and writes pasted grid values into the
' Microsoft Project plan held in pj. A multi-cell paste raises ValueParsing once per cell, so the
' paste handler keeps a running counter in PasteItemNumber. The first cell opens a Project undo
' transaction, and the cell whose count reaches the number of clipboard items closes it, so the
' whole paste undoes as one step. While each cell is handled, AsgBeforeChangeEventAllow is
' switched off and later restored, and IsPasted gates the work. BeforeEdit fills the rate-table
' combo boxes from the RateTablesApplied enum, and DataError reports grid binding failures.
Imports Microsoft.Office.Interop
Imports WinFrame
Imports WinFrame.WinGrid
Imports WinFrame.WinGrid.Specialized
Imports ConstructionProject.DALREBEX_Constants


Partial Public Class DALREBEX_Grid_SMR
    Inherits System.Windows.Forms.Form



#Region "Добавлено что бы работал редактор в WinGrid"
    ''' <summary>
    ''' Walks the outline recursively: a summary task passes the date to each of its
    ''' OutlineChildren, and a detail task gets a start-no-earlier-than constraint on StartDate
    ''' followed by AssgPerformanceSync. A Nothing or inactive task is skipped and counts as
    ''' success.
    ''' </summary>
    Private Function SetStartDateForDetailedTasks(ByVal SumTask As MSProject.Task, ByVal StartDate As DateTime) As Boolean
        SetStartDateForDetailedTasks = True
        If SumTask IsNot Nothing AndAlso SumTask.Active Then
            If SumTask.Summary Then
                For Each Task As MSProject.Task In SumTask.OutlineChildren
                    ' A failing child only clears the result; the loop goes on, so the remaining
                    ' siblings are still updated and the caller learns only that at least one
                    ' failed.
                    If Not SetStartDateForDetailedTasks(Task, StartDate) Then SetStartDateForDetailedTasks = False
                Next
            Else
                Try
                    ' The constraint type is set before the date, so the date is stored as a
                    ' start-no-earlier-than constraint; an exception from either step or from the
                    ' sync marks this task as failed.
                    SumTask.ConstraintType = MSProject.PjConstraint.pjSNET
                    SumTask.ConstraintDate = StartDate
                    AssgPerformanceSync(SumTask)
                Catch ex As Exception
                    SetStartDateForDetailedTasks = False
                End Try
            End If
        End If
    End Function
#End Region


    ''' <summary>
    ''' Runs once for every pasted cell. The handler tells the grid the value to store by leaving or
    ''' replacing e.Value. When a cell is refused, cancel is set and the cell's current value is put
    ''' back.
    ''' </summary>
    Private Sub WinGrid1_Paste(sender As Object, e As WinFrame.WinGrid.GridValueTransformingEventArgs) Handles SGrid_SMR.ValueParsing

        Dim AsgBeforeChangeEventAllow_INITIAL = AsgBeforeChangeEventAllow 'записываем начальное значение, чтобы потом вернуть его в исходное состояние

        If AsgBeforeChangeEventAllow Then AsgBeforeChangeEventAllow = False 'отменяем обработчик изменения данных

        Dim cancel As Boolean
        Cursor = Cursors.WaitCursor

        Try
            If IsPasted Then
                Dim oVal As Object = Nothing
                ' The count is recomputed on every call from the whole clipboard. For example,
                ' "1<Tab>2<CR><LF>3<Tab>4" splits into 4 entries. Empty clipboard cells are
                ' dropped by RemoveEmptyEntries, so a range with blanks gives a smaller count than
                ' the number of cells.
                Dim pastedItemsCount As Integer = Clipboard.GetText().Trim().Split(New Char() {vbCr, vbTab}, StringSplitOptions.RemoveEmptyEntries).Count 'количество элементов в буфере обмена
                Dim isValueApplied As Boolean = False

                ' Only the first cell of a paste batch opens the transaction. Its name joins
                ' undo_smr_prfx with the column's DataPropertyName.
                If PasteItemNumber = 0 Then
                    Dim undotrans_id As Guid = Guid.NewGuid
                    pj.Application.OpenUndoTransaction(undo_smr_prfx + e.Column.DataPropertyName, undotrans_id)  'открываем транзакцию Undo
                End If
                PasteItemNumber += 1

                'производим действия со значениями
                Select Case e.Column.DataPropertyName
                    Case FValue.DataPropertyName
                        Dim nVal As Double
                        If Double.TryParse(Trim(e.Value), nVal) Then
                            ' Each *_changing method returns True to refuse the change. oVal keeps
                            ' the parsed number so it can be written back when the batch closes.
                            cancel = Me.FValue_changing(e.Row, nVal, Nothing)
                            oVal = nVal
                        Else
                            cancel = True
                        End If

                    Case Measure.DataPropertyName
                        ' Forbidden characters become underscores. The result must be non-blank
                        ' and must be accepted or registered by CheckAndAddMeasure before the task
                        ' is touched.
                        Dim NewMeasureNorm As String = ReplaceForbiddenSymbols(e.Value, "_")
                        If Not String.IsNullOrWhiteSpace(NewMeasureNorm) AndAlso CheckAndAddMeasure(NewMeasureNorm, pj) Then
                            e.Value = NewMeasureNorm
                            Try
                                Dim TaskResult As MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.Cells(TaskID.Index).Text))
                                ' The measure unit is changed only on tasks with 0 percent
                                ' complete; a started task refuses the paste.
                                If TaskResult.PercentComplete = 0 Then
                                    TaskResult.Text30 = NewMeasureNorm

                                    For Each assg As MSProject.Assignment In TaskResult.Assignments
                                        ' Only the first assignment with Flag20 set receives the
                                        ' unit, because of Exit For.
                                        If assg.Flag20 Then 'если назначение основных ресурсов
                                            'записываем единицы расценок
                                            assg.Text30 = NewMeasureNorm
                                            Exit For
                                        End If
                                    Next

                                    ' The parent summary row also takes the unit, but only when
                                    ' both the task and its outline parent have Flag20 set.
                                    If TaskResult.Flag20 AndAlso TaskResult.OutlineParent.Flag20 Then
                                        TaskResult.OutlineParent.Text30 = NewMeasureNorm
                                    End If

                                Else
                                    cancel = True
                                End If
                            Catch ex As Exception
                                cancel = True
                            End Try
                        Else
                            cancel = True
                        End If

                    Case "FValue_Nested" 'вложенная таблица расчётных объёмов работ
                        Dim nVal As Double
                        If Double.TryParse(Trim(e.Value), nVal) Then
                            cancel = Me.FValue_Nested_changing(e.Row, nVal)
                            oVal = nVal
                        Else
                            cancel = True
                        End If

                    Case "Prorated"
                        Try
                            ' The pasted value is compared with CheckState.Checked, so any other
                            ' value is treated as unchecked.
                            cancel = Me.Prorated_changing(e.Row, e.Value = CheckState.Checked)
                            ' An applied checkbox value sets isValueApplied, which closes the undo
                            ' transaction after this single cell whatever the clipboard count is.
                            isValueApplied = Not cancel
                        Catch ex As Exception
                            MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_Prorated, MsgBoxStyle.Exclamation)
                            cancel = True
                        End Try

                    Case ItemCostINdetailed.DataPropertyName
                        Try
                            cancel = Me.ItemCostINdetailed_changing(e.Row, CType(e.Value, CheckState), True)
                            isValueApplied = Not cancel
                        Catch ex As Exception
                            cancel = True
                        End Try

                    Case ItemCostOUTdetailed.DataPropertyName
                        Try
                            cancel = Me.ItemCostOUTdetailed_changing(e.Row, CType(e.Value, CheckState), True)
                            isValueApplied = Not cancel
                        Catch ex As Exception
                            cancel = True
                        End Try

                    Case "ItemCostIN_Res"
                        ' The nested row's task and assignment are found through the TaskID_Nested
                        ' and AssgID_Nested cells. If the assignment has Flag14 set, the paste is
                        ' refused without parsing.
                        If Not GetAssignmentByIndex(pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(e.Row.Grid.Columns("TaskID_Nested")))), e.Row.GetCellValue(e.Row.Grid.Columns("AssgID_Nested"))).Flag14 Then
                            Dim nVal As Double
                            If ParseNumber(e.Value, nVal) Then
                                cancel = Me.ItemCostIN_Res_changing(e.Row, nVal)
                            Else
                                MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_ItemCost, MsgBoxStyle.Exclamation)
                                cancel = True
                            End If
                        Else
                            cancel = True
                        End If

                    Case "ItemCostOUT_Res"
                        If Not GetAssignmentByIndex(pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(e.Row.Grid.Columns("TaskID_Nested")))), e.Row.GetCellValue(e.Row.Grid.Columns("AssgID_Nested"))).Flag14 Then
                            Dim nVal As Double
                            If ParseNumber(e.Value, nVal) Then
                                cancel = Me.ItemCostOUT_Res_changing(e.Row, nVal)
                            Else
                                MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_ItemCost, MsgBoxStyle.Exclamation)
                                cancel = True
                            End If
                        Else
                            cancel = True
                        End If

                    Case "CostIN_Res"
                        If Not GetAssignmentByIndex(pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(e.Row.Grid.Columns("TaskID_Nested")))), e.Row.GetCellValue(e.Row.Grid.Columns("AssgID_Nested"))).Flag14 Then
                            Dim nVal As Double
                            If ParseNumber(e.Value, nVal) Then
                                'делаем расчёт комплексной цены ресурса без OH и EP на единицу измерения
                                Dim FVal As Double = e.Row.GetCellValue(e.Row.Grid.Columns("FValue_Nested"))
                                ' A zero or negative volume refuses the paste, which also avoids
                                ' dividing by zero.
                                If FVal > 0 Then
                                    cancel = Me.ItemCostIN_Res_changing(e.Row, nVal / FVal)
                                Else
                                    cancel = True
                                End If
                            Else
                                MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_Cost, MsgBoxStyle.Exclamation)
                                cancel = True
                            End If
                        Else
                            cancel = True
                        End If

                    Case "CostOUT_Res"
                        If Not GetAssignmentByIndex(pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(e.Row.Grid.Columns("TaskID_Nested")))), e.Row.GetCellValue(e.Row.Grid.Columns("AssgID_Nested"))).Flag14 Then
                            Dim nVal As Double
                            If ParseNumber(e.Value, nVal) Then
                                'делаем расчёт комплексной цены ресурса без OH и EP на единицу измерения
                                Dim FVal As Double = e.Row.GetCellValue(e.Row.Grid.Columns("FValue_Nested"))
                                If FVal > 0 Then
                                    ' This is the same total-to-unit-price conversion as the
                                    ' CostIN_Res case, applied to the OUT price.
                                    cancel = Me.ItemCostOUT_Res_changing(e.Row, nVal / FVal)
                                Else
                                    cancel = True
                                End If
                            Else
                                MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_Cost, MsgBoxStyle.Exclamation)
                                cancel = True
                            End If
                        Else
                            cancel = True
                        End If

                    Case Duration.DataPropertyName
                        Dim nVal As Double
                        ' Only the first space-separated token is parsed, so a value with a unit
                        ' suffix such as "5 days" yields 5.
                        If Double.TryParse(Split(LTrim(e.Value), " ")(0), nVal) Then
                            cancel = Me.Duration_changing(e.Row, nVal, Nothing)
                            oVal = nVal
                        Else
                            cancel = True
                        End If

                    Case Performance.DataPropertyName
                        Dim nVal As Double
                        If Double.TryParse(Split(LTrim(e.Value), " ")(0), nVal) Then
                            cancel = Me.Performance_changing(e.Row, nVal)
                            oVal = nVal
                        Else
                            cancel = True
                        End If

                    Case Start.DataPropertyName
                        Dim Task As MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.Cells(TaskID.Index).Text))
                        ' Summary tasks are skipped here with cancel left False and oVal left
                        ' Nothing, so the grid keeps the pasted text unchanged.
                        If Not Task.Summary Then
                            Try
                                Task.ConstraintType = MSProject.PjConstraint.pjSNET
                                ' CDate parses with the current culture. A text that is not a date
                                ' throws, is caught, and refuses the paste.
                                Task.ConstraintDate = CDate(e.Value)
                                ' The project is recalculated at once, so oVal takes the
                                ' constraint date as Project stores it after recalculation.
                                pj.Application.CalculateProject()
                                oVal = Task.ConstraintDate
                            Catch ex As Exception
                                cancel = True
                            End Try
                        End If

                    Case Finish.DataPropertyName
                        Dim Task As MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.Cells(TaskID.Index).Text))
                        If Not Task.Summary Then
                            Try
                                ' For the finish column the constraint is finish-no-later-than,
                                ' mirroring the start-no-earlier-than used for Start.
                                Task.ConstraintType = MSProject.PjConstraint.pjFNLT
                                Task.ConstraintDate = CDate(e.Value)
                                pj.Application.CalculateProject()
                                oVal = Task.ConstraintDate
                            Catch ex As Exception
                                cancel = True
                            End Try
                        End If


                    Case ItemCostIN.DataPropertyName
                        Dim nVal As Double
                        If ParseNumber(e.Value, nVal) Then
                            cancel = ItemCostIN_changing(e.Row, nVal)
                            oVal = nVal
                        Else
                            cancel = True
                        End If

                    Case ItemCostOUT.DataPropertyName
                        Dim nVal As Double
                        If ParseNumber(e.Value, nVal) Then
                            cancel = ItemCostOUT_changing(e.Row, nVal)
                            oVal = nVal
                        Else
                            cancel = True
                        End If

                    Case CostOUT.DataPropertyName
                        Dim nVal As Double
                        If ParseNumber(e.Value, nVal) Then
                            cancel = CostOUT_changing(e.Row, nVal)
                            oVal = nVal
                        Else
                            cancel = True
                        End If

                    Case MarginAdd.DataPropertyName
                        Dim nVal As Double
                        ' Text before the first "%" is parsed, so "12.5%" gives 12.5.
                        If Double.TryParse(Split(e.Value, "%")(0), nVal) Then
                            cancel = VA_changing(e.Row, nVal)
                            oVal = nVal
                        Else
                            cancel = True
                        End If


                    Case Else
                        ' Columns not listed above always refuse pasted values.
                        cancel = True
                End Select

                If cancel Then e.Value = e.Row.Cells(e.Column.Index).GetValue

                ' The transaction closes once PasteItemNumber reaches the item count, so
                ' with 4 items it closes on the 4th call. A checkbox column that applies its value
                ' closes it after that one cell.
                If PasteItemNumber >= pastedItemsCount OrElse isValueApplied Then 'если вставлены все элементы, что были в буфере обмена
                    pj.Application.CloseUndoTransaction()  'закрываем транзакцию Undo
                    Button2_Undo.Enabled = True 'Включаем кнопку Undo
                    PasteItemNumber = 0
                    ' oVal is written back only on the call that closes the batch, so only that
                    ' last cell shows the normalized value. Earlier cells keep the value they were
                    ' given.
                    If oVal IsNot Nothing Then e.Value = oVal
                    ' Other open forms are refreshed once per closed batch rather than once per
                    ' cell.
                    OpenedFormsGridUpdate(pj)
                End If

            End If

        Catch ex As Exception
            ' If the failure comes after a transaction was opened, it is closed and the counter is
            ' reset, so the next paste starts a fresh transaction.
            If PasteItemNumber > 0 Then
                PasteItemNumber = 0
                pj.Application.CloseUndoTransaction()  'закрываем транзакцию Undo
                Button2_Undo.Enabled = True
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

        ' IsPasted is set to True after every call, whatever the outcome.
        IsPasted = True

        ' The flag is turned back on only if it was on at entry; this line sits after the Try
        ' block, so it runs after an exception too.
        If AsgBeforeChangeEventAllow_INITIAL Then AsgBeforeChangeEventAllow = True 'возвращаем начальное значение

        Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Before either rate-table column is edited, its combo box is filled with one entry per
    ''' RateTablesApplied member, using the member name as text and its integer as value.
    ''' </summary>
    Private Sub WinGrid1_BeforeEdit(sender As Object, e As GridBeforeEditEventArgs) Handles SGrid_SMR.BeforeEdit
        Try
            Select Case e.Column.DataPropertyName
                Case "CostRateTableIN"
                    Dim comboBoxEditor = TryCast(e.Editor, GridComboBoxEditor)
                    If comboBoxEditor IsNot Nothing Then
                        Dim options As NameValuePair() = Nothing
                        Dim i As Integer = 0

                        For Each item As Integer In [Enum].GetValues(GetType(DALREBEX_Constants.RateTablesApplied))
                            ' The array grows by one slot per enum member, so after the loop it
                            ' holds exactly i entries.
                            ReDim Preserve options(i)
                            options(i) = New NameValuePair(CType(item, DALREBEX_Constants.RateTablesApplied).ToString(), item)
                            i += 1
                        Next
                        ' With a non-empty enum this keeps the same length. With no members, i is
                        ' 0, ReDim gives options(-1), and the result is an empty array.
                        ReDim Preserve options(i - 1)

                        comboBoxEditor.Populate(options)
                        ' DropDownList allows only the listed options, so free text cannot be
                        ' typed into the cell.
                        comboBoxEditor.DropDownStyle = ComboBoxStyle.DropDownList
                    End If


                Case "CostRateTableOUT"
                    Dim comboBoxEditor = TryCast(e.Editor, GridComboBoxEditor)
                    If comboBoxEditor IsNot Nothing Then
                        Dim options As NameValuePair() = Nothing
                        Dim i As Integer = 0

                        For Each item As Integer In [Enum].GetValues(GetType(DALREBEX_Constants.RateTablesApplied))
                            ReDim Preserve options(i)
                            options(i) = New NameValuePair(CType(item, DALREBEX_Constants.RateTablesApplied).ToString(), item)
                            i += 1
                        Next
                        ReDim Preserve options(i - 1)

                        comboBoxEditor.Populate(options)
                        comboBoxEditor.DropDownStyle = ComboBoxStyle.DropDownList
                    End If
            End Select
        Catch ex As Exception
            ShowException(ex, My.Resources.DALREBEXLoc_messages.SMR_BeforeEdit_ex)
            ' Any failure while preparing the editor is shown to the user and the edit is
            ' cancelled.
            e.Cancel = True
        End Try
    End Sub

    Private Sub WinGrid1_DataError(sender As Object, e As GridDataErrorEventArgs) Handles SGrid_SMR.DataError
        ' The message names the grid operation that failed. Setting e.Cancel suppresses the grid's
        ' own handling of the error.
        MsgBox(My.Resources.DALREBEXLoc_messages.SMR_DataError & e.Operation.ToString & " ", , My.Resources.DALREBEXLoc_messages.SMR_DataError_title)
        e.Cancel = True
    End Sub


End Class
