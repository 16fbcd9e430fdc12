' Shows the procurement tasks under one task of an open project in an editable grid and writes
' each change back to the project: to the task and to its one flagged assignment (Flag20), which
' holds quantity (Number20), unit cost (Cost2) and total cost (Cost5). Typed edits go through
' AfterEdit and pasted cells through ValueParsing. Both wrap their changes in named undo
' transactions whose prefix lets the form's Undo button step back through this form's work only.
' Quantity and cost changes then roll up to the parent group, to tasks that use the row and to
' payments, and handlers end with DALREBEX_Handlers.OpenedFormsGridUpdate so other open grids
' redraw.
Imports System.ComponentModel
Imports Microsoft.Office.Interop
Imports WinFrame.WinGrid.Specialized
Imports WinFrame.WinGrid
Imports WinFrame.WinGrid.Rendering
Imports System.Windows.Forms

''' <summary>
''' Every handler finds its project task by the unique ID held in the row's TaskID column, so rows
''' and tasks stay linked even when rows are inserted or reordered. Handlers that change assignments
''' save DALREBEX_Handlers.AsgBeforeChangeEventAllow, turn it off, and turn it back on only if it
''' was on at entry. A nested call, such as FVProcChanged called from AfterEdit, therefore sees it
''' already off and does not turn it back on before the outer handler finishes.
''' </summary>
Public Class DALREBEX_Grid_Procure

    ''' <summary>
    ''' The task the form was opened for. It is set only when the constructor accepts the task, and
    ''' Load uses it for the title and to fill the grid.
    ''' </summary>
    Public inTask As Microsoft.Office.Interop.MSProject.Task
    ''' <summary>
    ''' The project that owns inTask. Task lookups, undo transactions, recalculation and the undo
    ''' list all go through its Application.
    ''' </summary>
    Public pj As Microsoft.Office.Interop.MSProject.Project
    ''' <summary>
    ''' Factor that turns a quantity into assignment Work. The quantity handlers set Work to
    ''' quantity times this value, rounded.
    ''' </summary>
    Public WorkScaler As Decimal = DALREBEX_Constants.WorkScaler
    Public WorkUnits As String = DALREBEX_Constants.WorkUnitsHours

    ''' <summary>
    ''' When False, the next ValueParsing call skips all processing. AfterEdit clears it after an
    ''' accepted typed edit, and ValueParsing sets it back to True on every path before it returns.
    ''' </summary>
    Dim IsPasted As Boolean = True
    ''' <summary>
    ''' Number of cells handled so far in the current paste. Zero means no paste transaction is
    ''' open: the first piece opens one, and the last piece closes it and resets the count to zero.
    ''' </summary>
    Dim PasteItemNumber As Integer = 0


    ''' <summary>
    ''' The form is built only for a non-null task that
    ''' DALREBEX_Grid_Procure_LoadRefresh.IsInside_PROC accepts. Otherwise InitializeComponent is
    ''' not run, and inTask and pj stay Nothing.
    ''' </summary>
    Public Sub New(task_ As MSProject.Task)
        If Not task_ Is Nothing Then
            If DALREBEX_Grid_Procure_LoadRefresh.IsInside_PROC(task_) Then
                inTask = task_
                ' In the Project object model a task's Parent is its project. It is kept here so
                ' every handler can reach the project's tasks and Application directly.
                pj = task_.Parent
                Me.InitializeComponent()
            End If
        End If
    End Sub

    Private Sub TaskBuildInfoProc_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        'Замечание!
        'В случае если используется небольшое разрешение экрана + размер шрифта стандартный,
        'отображаемая форма может не влезать на рабочий стол,
        'так как формы проектируются с размерами шрифта 9, a Дефолтный шрифт Sand Grid размером с 8,25
        'В связи с чем формы генерируются уменьшенными. Детали: http://www.winforms.ru/faq10.htm#10.01
        'Для этих форм шрифт Sand Grid увеличен до 9, что приводит к увеличению лейаута всей формы.
        'При разворачивании на весь экран - проблем нет.
        Me.AutoSize = False
        ' The form scales by screen DPI, and the two split containers inherit that scaling from
        ' the form instead of applying their own.
        Me.AutoScaleMode = Windows.Forms.AutoScaleMode.Dpi
        Me.SplitContainer1.AutoScaleMode = Windows.Forms.AutoScaleMode.Inherit
        Me.SplitContainer2.AutoScaleMode = Windows.Forms.AutoScaleMode.Inherit
        ' The shared current project is set before the rows are loaded, so shared code run during
        ' loading works on this form's project.
        DALREBEX_Main.CurPj = pj
        Me.Text = inTask.Name
        ' Fills SGrid_Procure with the procurement rows for inTask. The column widths summed below
        ' are read after this call.
        DALREBEX_Grid_Procure_LoadRefresh.TskListloadProc(inTask, Me)

        Dim RWA = Windows.Forms.Screen.PrimaryScreen.WorkingArea
        ' The largest allowed size leaves 40 pixels of the working area free across and 100 pixels
        ' down.
        Me.MaximumSize = New Size(RWA.Width - 40, RWA.Height - 100)
        ' The minimum width follows working-area height and DPI. For example, a working height of
        ' 1040 at 96 DPI gives (1040 - 100) * 96 / 192 = 470 pixels. The minimum height is fixed
        ' at 300.
        Me.MinimumSize = New Size((RWA.Height - 100) * CurrentAutoScaleDimensions.Width / 192, 300)
        Me.StartPosition = FormStartPosition.CenterParent

        Dim ColsWidth As Integer
        Dim GridColumn_ As GridColumn
        ' Visible column widths are summed so the form opens just wide enough for them plus 70
        ' pixels. For example, columns of 400 and 250 give a width of 720, unless that passes
        ' MaximumSize.Width, in which case the maximum is used.
        For Each GridColumn_ In SGrid_Procure.Columns
            If GridColumn_.Visible Then ColsWidth = ColsWidth + GridColumn_.Bounds.Width
        Next GridColumn_
        If ColsWidth + 70 > Me.MaximumSize.Width Then
            Me.Width = Me.MaximumSize.Width
        Else
            Me.Width = ColsWidth + 70
        End If

        ' Starts at half of the usable screen height. The user can enlarge the form up to
        ' MaximumSize.
        Me.Height = (RWA.Height - 100) / 2 ' Экран/2
        ' Puts the splitter so the second panel keeps its minimum size plus the splitter width,
        ' scaled by DPI / 96. For example, at 144 DPI a reserve of 4 + 100 pixels becomes 104 *
        ' 144 / 96 = 156 pixels above the bottom.
        SplitContainer1.SplitterDistance = SplitContainer1.Height - (SplitContainer1.SplitterWidth + SplitContainer1.Panel2MinSize) * CurrentAutoScaleDimensions.Height / 96
        ' Same reserve for the vertical split, measured from the container's width. The DPI factor
        ' is still taken from the height dimension.
        SplitContainer2.SplitterDistance = SplitContainer2.Width - (SplitContainer2.SplitterWidth + SplitContainer2.Panel2MinSize) * CurrentAutoScaleDimensions.Height / 96

        HelProvider_Procure.HelpNamespace = DALREBEX_Main.HelpPathStr ' инициализация пути к файлу справки
        ' Only one date can be edited: Start when the project is scheduled forward from its start,
        ' Finish when it is scheduled backward from its finish. The edit handlers below turn the
        ' chosen date into a constraint.
        If pj.ScheduleFromStart Then
            Me.Start.AllowEditing = True
            Me.Finish.AllowEditing = False
        Else
            Me.Start.AllowEditing = False
            Me.Finish.AllowEditing = True
        End If
        Me.CenterToParent()
    End Sub

    ''' <summary>
    ''' Writes one typed cell value to the project, according to the cell's column. Setting e.Cancel
    ''' rejects the edit. Work runs inside one undo transaction, and the transaction is closed on
    ''' both the normal path and the error path.
    ''' </summary>
    Private Sub WinGrid2_Proc_AfterEdit(ByVal sender As Object, ByVal e As GridAfterEditEventArgs) Handles SGrid_Procure.AfterEdit
        Dim ExistingSwitcher As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        Try
            ' The transaction name is the shared prefix plus the column's property name, with a
            ' fresh GUID. ProcUndoActionFound finds this form's entries in the undo list by that
            ' prefix.
            Dim CurUniquelID As System.Guid = System.Guid.NewGuid
            pj.Application.OpenUndoTransaction(DALREBEX_Constants.undo_proc_prfx + e.Column.DataPropertyName, CurUniquelID) '' по кнопкам меню формы будет выполняться Undo по этому префиксу
            Select Case e.Column.DataPropertyName
                ' Quantity column. Only the text before the first space is parsed, so a cell
                ' showing "12 pcs" yields 12, and the number format follows the current culture.
                Case FValue.DataPropertyName
                    Dim Sel_Task As MSProject.Task, Sel_Asg As MSProject.Assignment = Nothing, FvalueNew As Decimal
                    Sel_Task = pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(TaskID)))
                    If Decimal.TryParse(Split(e.Value, " ").First, FvalueNew) Then
                        ' FVProcChanged returns True when it could not apply the quantity, and
                        ' that result becomes the edit's cancel flag.
                        e.Cancel = FVProcChanged(Sel_Task, FvalueNew)
                    Else
                        MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_FV, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End If
                ' Duration column, typed in days. A unit suffix after a space is dropped in the
                ' same way as for quantity.
                Case Duration.DataPropertyName
                    Dim Sel_Task As MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(TaskID)))
                    Dim DurationNew As Decimal
                    If Decimal.TryParse(Split(e.Value, " ").First, DurationNew) Then
                        Dim SavedType As Integer = Sel_Task.Type
                        ' The task is made fixed-work while its duration changes, so the
                        ' assignment Work, which encodes the quantity, is kept. The saved task
                        ' type is put back right after.
                        Sel_Task.Type = MSProject.PjTaskFixedType.pjFixedWork
                        ' Project stores durations in minutes. For example, 2.5 days at 8 hours
                        ' per day gives 60 * 8 * 2.5 = 1200 minutes.
                        Sel_Task.Duration = 60 * pj.HoursPerDay * CDbl(DurationNew)
                        Sel_Task.Type = SavedType
                    Else
                        MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_Dur, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End If
                ' Start column. Summary tasks are left unchanged, and their edit is not cancelled.
                Case Start.DataPropertyName
                    Dim Sel_Task As MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(TaskID)))
                    If Not Sel_Task.Summary Then
                        Try
                            ' The answer chooses which of two constraint types pins the task to
                            ' the typed date. Cancel rejects the edit. The project is recalculated
                            ' so dependent dates show at once. A date that CDate cannot read
                            ' throws, and the Catch below reports it and cancels the edit.
                            Select Case MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.AfterEdit_Start, vbNewLine), MsgBoxStyle.YesNoCancel)
                                Case MsgBoxResult.Yes
                                    Sel_Task.ConstraintType = 4
                                    Sel_Task.ConstraintDate = CDate(e.Value) '
                                    pj.Application.CalculateProject()
                                Case MsgBoxResult.No
                                    Sel_Task.ConstraintType = 2
                                    Sel_Task.ConstraintDate = CDate(e.Value) '
                                    pj.Application.CalculateProject()
                                Case MsgBoxResult.Cancel
                                    e.Cancel = True
                            End Select
                        Catch ex As Exception
                            MsgBox(My.Resources.DALREBEXLoc_messages.NoSet_TaskDate, MsgBoxStyle.Exclamation)
                            e.Cancel = True
                        End Try
                    End If
                ' Finish column: the same three-way choice as Start, using the finish constraint
                ' types noted beside each value.
                Case Finish.DataPropertyName
                    Dim Sel_Task As MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(TaskID)))
                    If Not Sel_Task.Summary Then
                        Try
                            Select Case MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.AfterEdit_Finish, vbNewLine), MsgBoxStyle.YesNoCancel)
                                Case MsgBoxResult.Yes
                                    Sel_Task.ConstraintType = 7 'pjFNLT
                                    Sel_Task.ConstraintDate = CDate(e.Value) '
                                    pj.Application.CalculateProject()
                                Case MsgBoxResult.No
                                    Sel_Task.ConstraintType = 3 'pjMFO
                                    Sel_Task.ConstraintDate = CDate(e.Value) '
                                    pj.Application.CalculateProject()
                                Case MsgBoxResult.Cancel
                                    e.Cancel = True
                            End Select
                        Catch ex As Exception
                            MsgBox(My.Resources.DALREBEXLoc_messages.NoSet_TaskDate, MsgBoxStyle.Exclamation)
                            e.Cancel = True
                        End Try
                    End If
                ' Unit-cost column. It works on the first flagged assignment. If there is none,
                ' the edit is rejected without a message.
                Case ItemCostIN.DataPropertyName
                    Dim Sel_Asg As MSProject.Assignment = Nothing
                    Dim Sel_Task As MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(TaskID)))
                    If Not Sel_Task.Summary Then
                        Dim ItemCostNew As Double
                        If PPInterop.ParseNumber(e.Value, ItemCostNew) Then
                            For Each Asg_ As MSProject.Assignment In Sel_Task.Assignments
                                If CBool(Asg_.Flag20) Then
                                    Sel_Asg = Asg_
                                    Exit For
                                End If
                            Next
                            If Sel_Asg IsNot Nothing Then
                                ' When the parent task is flagged, the change in total cost is
                                ' passed on before any field is overwritten. For example, with
                                ' quantity 4, an old total of 600 and a new unit cost of 200, the
                                ' correction is 4 * 200 - 600 = 200. Moving this call below the
                                ' next lines would always pass zero.
                                If CBool(Sel_Task.OutlineParent IsNot Nothing AndAlso Sel_Task.OutlineParent.Flag20) Then
                                    DALREBEX_Grid_SMR_LoadRefresh.PAYCorrection_ForComplexSMR(Sel_Task, ItemCostNew * Sel_Asg.Number20 - Sel_Asg.Cost5)
                                End If
                                Sel_Asg.Cost2 = ItemCostNew
                                ' The total is unit cost times quantity, and the task gets the
                                ' assignment's unit and total costs so both show the same numbers.
                                Sel_Asg.Cost5 = Sel_Asg.Cost2 * Sel_Asg.Number20
                                Sel_Task.Cost2 = Sel_Asg.Cost2
                                Sel_Task.Cost5 = Sel_Asg.Cost5
                                DALREBEX_Main.SetdResCostAsgValuesEqualToTask(Sel_Asg)
                                ' Tasks that use this procurement row, listed in its nested grid,
                                ' recalculate their procurement cost, and payments are synced.
                                ChangeTasksWhereProcUsed(e.Row)
                            Else
                                e.Cancel = True
                            End If
                        Else
                            MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_ItemCost, MsgBoxStyle.Exclamation)
                            e.Cancel = True
                        End If
                    End If
                ' If Project refuses the new name, the cell shows the task's current name instead,
                ' and the edit is not cancelled.
                Case TaskName.DataPropertyName
                    Dim Sel_Task As MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(TaskID)))
                    Try
                        Sel_Task.Name = e.Value
                    Catch ex As Exception
                        e.Value = Sel_Task.Name
                    End Try
                ' Columns not listed above cannot be edited here.
                Case Else
                    e.Cancel = True
            End Select
            pj.Application.CloseUndoTransaction()
            ' The Undo button is enabled after every closed transaction. Its click handler checks
            ' whether an entry of this form is actually reachable.
            Button2_Undo.Enabled = True
        Catch ex As Exception
            pj.Application.CloseUndoTransaction()
            MsgBox(My.Resources.DALREBEXLoc_messages.AfterEdit_ex, MsgBoxStyle.Critical)
            e.Cancel = True
        End Try


        ' After an accepted edit, IsPasted is cleared so the ValueParsing call that follows does
        ' not apply the value a second time. The selection then moves to the next element in the
        ' Left direction, and a failure there, for example at the grid edge, is ignored.
        If Not e.Cancel Then
            IsPasted = False
            Try
                SGrid_Procure.SelectElement(e.Row.Cells(e.Column.Index).GetNextElement(FocusAdvanceDirection.Left))
            Catch ex As Exception
            End Try
        End If
        ' The switch is restored, and open grids are refreshed even when the edit was cancelled,
        ' so a rejected cell shows project data again.
        If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
        DALREBEX_Handlers.OpenedFormsGridUpdate(pj)
    End Sub
    ''' <summary>
    ''' Applies each pasted cell to the project without the prompts AfterEdit shows. All pieces of
    ''' one paste share one undo transaction, so a single Undo reverts the whole paste. It returns
    ''' at once when IsPasted is False.
    ''' </summary>
    Private Sub WinGrid2_Proc_Paste(sender As Object, e As GridValueTransformingEventArgs) Handles SGrid_Procure.ValueParsing
        Dim ExistingSwitcher As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        Dim InputedColumn As Integer
        Try
            If IsPasted = True Then
                Dim CancelMessage As Boolean
                Dim FinnalValue As Object = Nothing
                ' Counts the pieces of the clipboard text, split on carriage returns and tabs. For
                ' "5<Tab>7<CR><LF>" the pieces are "5", "7" and a lone line feed, which is 3
                ' pieces, so the paste is treated as finished on the second cell, when the counter
                ' reaches 3 - 1.
                InputedColumn = Clipboard.GetText.Split(New Char() {ControlChars.Cr, ControlChars.Tab}).Count
                ' Only the first piece opens the transaction. It is named after that piece's
                ' column, with the same prefix AfterEdit uses.
                If PasteItemNumber = 0 Then
                    Dim CurUniquelID As System.Guid = System.Guid.NewGuid
                    pj.Application.OpenUndoTransaction(DALREBEX_Constants.undo_proc_prfx + e.Column.DataPropertyName, CurUniquelID) '' по кнопкам меню формы будет выполняться Undo по этому префиксу
                End If
                PasteItemNumber = PasteItemNumber + 1
                Select Case e.Column.DataPropertyName
                    Case FValue.DataPropertyName

                        Dim Sel_Asg As MSProject.Assignment = Nothing, Sel_Task As MSProject.Task
                        Sel_Task = pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(TaskID)))
                        Dim FvalueNew As Decimal
                        CancelMessage = False
                        ' Quantity paste. Like FVProcChanged, but a zero is kept, Work is rounded
                        ' to five places, and no payment sync or resource-cost copy is done here.
                        If Decimal.TryParse(Split(e.Value, " ").First, FvalueNew) Then
                            If Not Sel_Task.Summary Then

                                For Each Asg_ As MSProject.Assignment In Sel_Task.Assignments
                                    If CBool(Asg_.Flag20) Then
                                        Sel_Asg = Asg_
                                        Exit For
                                    End If
                                Next

                                If Sel_Asg IsNot Nothing Then
                                    Sel_Asg.Work = Math.Round(FvalueNew * WorkScaler, 5)
                                    Sel_Task.Number20 = FvalueNew
                                    Sel_Asg.Number20 = FvalueNew
                                    Sel_Task.Cost5 = Sel_Task.Cost2 * Sel_Task.Number20
                                    Sel_Asg.Cost5 = Sel_Asg.Cost2 * Sel_Task.Number20

                                    ' Only the flagged assignment keeps a total. Every other
                                    ' assignment of the task has its total set to zero, so the
                                    ' task's cost is not counted twice.
                                    For Each Asg_ As MSProject.Assignment In Sel_Task.Assignments
                                        If Asg_.Index <> Sel_Asg.Index Then Asg_.Cost5 = 0
                                    Next

                                    ' Updates the parent group's quantity sum after the change.
                                    ProcFvalueSummaryResfresh(Sel_Task)
                                Else
                                    CancelMessage = True
                                End If
                            Else
                                CancelMessage = True
                            End If
                            ' The parsed quantity is kept as the value to show, even when the
                            ' project was not changed.
                            FinnalValue = FvalueNew
                        Else
                            CancelMessage = True
                        End If
                    ' Duration paste works as in AfterEdit. Days are turned into minutes under a
                    ' temporary fixed-work type.
                    Case Duration.DataPropertyName
                        Dim Sel_Task As MSProject.Task
                        Sel_Task = pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(TaskID)))
                        Dim DurationNew As Decimal
                        If Decimal.TryParse(Split(e.Value, " ").First, DurationNew) Then

                            Dim SavedType As Integer = Sel_Task.Type
                            Sel_Task.Type = MSProject.PjTaskFixedType.pjFixedWork
                            Sel_Task.Duration = 60 * pj.HoursPerDay * CDbl(DurationNew)
                            Sel_Task.Type = SavedType
                            CancelMessage = False
                            FinnalValue = DurationNew
                        Else
                            CancelMessage = True
                        End If
                    ' Start paste asks nothing. It always uses the constraint type that a Yes
                    ' answer picks in AfterEdit, and shows the constraint date Project actually
                    ' stored.
                    Case Start.DataPropertyName
                        Dim Sel_Task As MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(TaskID)))
                        If Not Sel_Task.Summary Then
                            Try
                                Sel_Task.ConstraintType = 4
                                Sel_Task.ConstraintDate = CDate(e.Value) '
                                pj.Application.CalculateProject()
                                FinnalValue = Sel_Task.ConstraintDate
                            Catch ex As Exception
                                CancelMessage = True
                            End Try

                        End If

                    ' Finish paste likewise always uses the type of AfterEdit's Yes answer.
                    Case Finish.DataPropertyName
                        Dim Sel_Task As MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(TaskID)))
                        If Not Sel_Task.Summary Then
                            Try
                                Sel_Task.ConstraintType = 7 'pjFNLT
                                Sel_Task.ConstraintDate = CDate(e.Value) '
                                pj.Application.CalculateProject()
                                FinnalValue = Sel_Task.ConstraintDate
                            Catch ex As Exception
                                CancelMessage = True
                            End Try

                        End If
                    ' Unit-cost paste repeats the AfterEdit steps. The correction for a flagged
                    ' parent is again computed before the old total is overwritten.
                    Case ItemCostIN.DataPropertyName

                        Dim Sel_Asg As MSProject.Assignment = Nothing
                        Dim Sel_Task As MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(TaskID)))
                        If Not Sel_Task.Summary Then
                            CancelMessage = False
                            Dim ItemCostNew As Double
                            If PPInterop.ParseNumber(e.Value, ItemCostNew) Then
                                For Each Asg_ As MSProject.Assignment In Sel_Task.Assignments
                                    If CBool(Asg_.Flag20) Then
                                        Sel_Asg = Asg_
                                        Exit For
                                    End If
                                Next
                                If Sel_Asg IsNot Nothing Then
                                    If CBool(Sel_Task.OutlineParent IsNot Nothing AndAlso Sel_Task.OutlineParent.Flag20) Then
                                        DALREBEX_Grid_SMR_LoadRefresh.PAYCorrection_ForComplexSMR(Sel_Task, ItemCostNew * Sel_Asg.Number20 - Sel_Asg.Cost5)
                                    End If
                                    Sel_Asg.Cost2 = ItemCostNew
                                    Sel_Asg.Cost5 = Sel_Asg.Cost2 * Sel_Asg.Number20
                                    Sel_Task.Cost2 = Sel_Asg.Cost2
                                    Sel_Task.Cost5 = Sel_Asg.Cost5
                                    DALREBEX_Main.SetdResCostAsgValuesEqualToTask(Sel_Asg)
                                    ChangeTasksWhereProcUsed(e.Row)
                                Else
                                    CancelMessage = True
                                End If
                                FinnalValue = ItemCostNew
                            Else
                                CancelMessage = True
                            End If
                        End If

                    Case TaskName.DataPropertyName
                        Dim Sel_Task As MSProject.Task = pj.Tasks.UniqueID(CLng(e.Row.GetCellValue(TaskID)))
                        Try
                            Sel_Task.Name = e.Value
                        Catch ex As Exception
                            e.Value = Sel_Task.Name
                        End Try
                End Select

                ' A rejected piece keeps the cell's current value instead of the pasted text.
                If CancelMessage Then
                    e.Value = e.Row.Cells(e.Column.Index).GetValue
                End If

                'Проверка последней вставки - Обновление гридов после вставки
                If PasteItemNumber >= InputedColumn - 1 Then
                    ' Last piece: the shared transaction is closed, the counter is reset for the
                    ' next paste, and open grids are refreshed once for the whole paste. A kept
                    ' parsed value is then written as the cell value, after any restore above.
                    pj.Application.CloseUndoTransaction()
                    Button2_Undo.Enabled = True
                    PasteItemNumber = 0
                    If FinnalValue IsNot Nothing Then e.Value = FinnalValue
                    DALREBEX_Handlers.OpenedFormsGridUpdate(pj)
                End If
            End If
        Catch ex As Exception
            ' A failed piece is shown. On the last piece it closes the paste's transaction and
            ' resets the counter, as the last piece does above.
            If PasteItemNumber > 0 AndAlso PasteItemNumber >= InputedColumn - 1 Then
                pj.Application.CloseUndoTransaction()
                Button2_Undo.Enabled = True
                PasteItemNumber = 0
            End If
            ' The error text is shown for the piece that failed. Later pieces still run through
            ' this handler.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

        ' Runs on every path, including a failed piece, so the skip requested by AfterEdit
        ' lasts for exactly one ValueParsing call.
        IsPasted = True
        If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
    End Sub
    ''' <summary>
    ''' Applies a new quantity to a task's flagged assignment and passes it on to totals, the parent
    ''' group and payments. It returns True when the caller should reject the change: when there is
    ''' no flagged assignment or when an error occurs. A summary task returns False and nothing is
    ''' changed.
    ''' </summary>
    Public Function FVProcChanged(Sel_Task As MSProject.Task, FvalueNew As Decimal) As Boolean
        Dim ExistingSwitcher As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        FVProcChanged = False
        Try
            Dim Sel_Asg As MSProject.Assignment = Nothing
            If Not Sel_Task.Summary Then

                For Each Asg_ In Sel_Task.Assignments
                    If Asg_.Flag20 Then
                        Sel_Asg = Asg_
                        Exit For
                    End If
                Next

                If Sel_Asg IsNot Nothing Then
                    ' A quantity of zero is stored as one, so the assignment never gets zero Work.
                    ' For example, 0 gives Work = Math.Round(1 * WorkScaler, 4).
                    If FvalueNew = 0 Then FvalueNew = 1
                    Sel_Asg.Work = Math.Round(FvalueNew * WorkScaler, 4)
                    Sel_Task.Number20 = FvalueNew
                    Sel_Asg.Number20 = FvalueNew
                    ' The total is unit cost times quantity. For example, a unit cost of 150 with
                    ' a quantity of 4 gives 600, on both the task and the assignment.
                    Sel_Task.Cost5 = Sel_Task.Cost2 * Sel_Task.Number20
                    Sel_Asg.Cost5 = Sel_Asg.Cost2 * Sel_Task.Number20
                    ' Every assignment other than the flagged one has its total set to zero, so
                    ' only one total counts.
                    For Each Asg_ In Sel_Task.Assignments
                        If Not Asg_.Index = Sel_Asg.Index Then Asg_.Cost5 = 0
                    Next
                    ' Then, in order: resource cost values are aligned with the task, the parent
                    ' sum is updated, and payments are synced with the new incoming cost.
                    DALREBEX_Main.SetdResCostAsgValuesEqualToTask(Sel_Asg)
                    ProcFvalueSummaryResfresh(Sel_Task)
                    DALREBEX_Grid_Payments_LoadRefresh.CostIN_PaymentsOUT_Sync(pj)
                Else
                    ' With no flagged assignment, a message names the task and the change is
                    ' reported as rejected.
                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PROCFVChanged, Sel_Task.Name), MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.PROCFVChanged_title)
                    FVProcChanged = True
                End If
            End If
        Catch ex As Exception
            Misc.ShowException(ex, String.Format(My.Resources.DALREBEXLoc_messages.PROCFVChanged_ex, vbNewLine))
            FVProcChanged = True
        End Try
        If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
    End Function
    ''' <summary>
    ''' Sets a group parent's quantity to the sum of its children's quantities, but only when every
    ''' child is a procurement task and all share the edited task's unit (Text30). Otherwise the
    ''' parent's quantity is set to zero.
    ''' </summary>
    Private Sub ProcFvalueSummaryResfresh(sel_task As Microsoft.Office.Interop.MSProject.Task)
        'Суммарное значение (summary) для группы задач Закупки
        Dim AllOfuniformGroup As Boolean
        Dim AnyInChildren As Decimal
        ' A parent with Flag20 set keeps its own quantity, and the method leaves at once.
        If sel_task Is Nothing OrElse CBool(sel_task.OutlineParent.Flag20) Then Exit Sub
        Dim ExistingSwitcher As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        Try
            AllOfuniformGroup = True
            AnyInChildren = 0
            ' For example, children with quantities 3 and 5, both with unit "m", give the parent
            ' 8. A child that is not procurement, has no unit or has another unit stops the loop
            ' and the parent gets zero. Errors are swallowed, leaving whatever was already set.
            For Each Task_ As MSProject.Task In sel_task.OutlineParent.OutlineChildren
                AnyInChildren = AnyInChildren + Task_.Number20
                If Not DALREBEX_Main.CheckInStr("PRC,Закупки,Закупівлі", Task_.Text29) OrElse String.IsNullOrEmpty(Task_.Text30) OrElse Task_.Text30 <> sel_task.Text30 Then
                    AllOfuniformGroup = False
                    Exit For
                End If
            Next Task_
            If AllOfuniformGroup Then
                sel_task.OutlineParent.Number20 = AnyInChildren
            Else
                sel_task.OutlineParent.Number20 = 0
            End If
        Catch ex As Exception
        End Try
        If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
    End Sub
    ''' <summary>
    ''' Recalculates the procurement cost of each task that uses this row, then syncs payments once.
    ''' Errors are ignored.
    ''' </summary>
    Private Sub ChangeTasksWhereProcUsed(row As WinFrame.WinGrid.GridRow)
        Try
            ' Acts only when the row has exactly one nested row and that row is a nested grid.
            ' Each of its rows names a task by the TaskUID_Nested cell.
            If row.NestedRows.Count = 1 AndAlso TypeOf row.NestedRows(0) Is NestedGridRow Then
                Dim NestRow As WinFrame.WinGrid.NestedGridRow = row.NestedRows(0)
                For Each Task_ In NestRow.NestedGrid.Rows
                    DALREBEX_Grid_SMR_LoadRefresh.TaskProcurementCost_Recalc(pj.Tasks.UniqueID(Task_.GetCellValue(Task_.Grid.Columns("TaskUID_Nested"))))
                Next Task_
                DALREBEX_Grid_Payments_LoadRefresh.CostIN_PaymentsOUT_Sync(pj)
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Opens the acts editor for a non-summary task, filled from the act list stored in Text27. Any
    ''' changes made while the dialog is open are grouped into one undo transaction, so Cancel can
    ''' revert exactly them. Errors are silently dropped.
    ''' </summary>
    Private Sub ActsIN_Clicked(ByVal sender As Object, ByVal e As WinFrame.WinGrid.GridRowColumnEventArgs) Handles ActsIN.ButtonClicked
        Dim ExistingSwitcher As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        Try
            Dim SelTask As MSProject.Task = pj.Tasks.UniqueID(e.Row.GetCellValue(TaskID))
            If SelTask.Summary Then
                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ActsINClick_Summ, vbNewLine), MsgBoxStyle.Information)
            Else
                Dim ActsEditor As New ActsManager

                Dim ColumnACTCost As Double
                Dim SingleActFV As Double
                Dim ActsSumm, ActsFV As Decimal

                ActsEditor.Text = String.Format(My.Resources.DALREBEXLoc_messages.ActsIN_frm, SelTask.ID, e.Row.Cells(TaskName.Index).Text)
                ActsEditor.StartPosition = FormStartPosition.CenterParent
                ActsEditor.Label3_SubContractor.Text = ""
                ActsEditor.Label3_SubContractor.ForeColor = Drawing.Color.Maroon

                ActsEditor.DataGridView1_Acts.Columns("ActDate").ValueType = GetType(DateTime)
                ActsEditor.DataGridView1_Acts.Columns("ActCost").ValueType = GetType(String)
                ActsEditor.DataGridView1_Acts.Columns("ActsFV").ValueType = GetType(Double)
                ' Text27 holds records separated by "|", each with ", "-separated fields: cost,
                ' field 1 (shown in messages and in the second grid column), date, and quantity.
                ' For example, two records joined by "|" become two grid rows.
                Dim ActInfo As String = SelTask.Text27
                If ActInfo <> "" Then
                    Dim ActsArr() As String = Split(ActInfo, "|")
                    For i = 0 To ActsArr.Length - 1
                        Dim SingleAct() As String = Split(ActsArr(i), ", ")

                        ' A cost or quantity that does not parse is reported by naming field 1 of
                        ' the record and counts as zero, so the totals below still add up.
                        If Not PPInterop.ParseNumber(SingleAct(0), ColumnACTCost) Then
                            MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ActsClick_Cost, SingleAct(1)), MsgBoxStyle.OkOnly)
                            ColumnACTCost = 0
                        End If
                        If Not Decimal.TryParse(SingleAct(3), SingleActFV) Then
                            MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ActsClick_FV, SingleAct(1)), MsgBoxStyle.OkOnly)
                            SingleActFV = 0
                        End If
                        ' Running totals of quantity and cost over all records, shown below the
                        ' grid after the loop.
                        ActsFV = ActsFV + SingleActFV
                        ActsSumm = ActsSumm + ColumnACTCost

                        Dim DataGridView1_Acts_ActDate As Date
                        ' Dates are parsed with DALREBEX_Main.CurCulture. A date that fails to parse is
                        ' shown as a fixed fallback date instead of aborting the list.
                        If Not Date.TryParse(SingleAct(2), DALREBEX_Main.CurCulture, System.Globalization.DateTimeStyles.None, DataGridView1_Acts_ActDate) Then
                            DataGridView1_Acts_ActDate = CDate("01.01.01")
                        End If

                        ActsEditor.DataGridView1_Acts.Rows.Add(Format(ColumnACTCost, PPInterop.FormatCurrency), SingleAct(1), DataGridView1_Acts_ActDate, SingleActFV)
                    Next
                End If
                ActsEditor.Label1.Text = Format(ActsSumm, PPInterop.FormatCurrency)
                ActsEditor.Label3_ActsFV.Text = ActsFV.ToString

                ' The first flagged assignment's resource is shown as the subcontractor. Without
                ' one, the label shows a warning in red.
                For Each Asg_ As MSProject.Assignment In SelTask.Assignments
                    If Asg_.Flag20 Then
                        ActsEditor.Label3_SubContractor.Text = Asg_.ResourceName
                        Exit For
                    End If
                Next
                If ActsEditor.Label3_SubContractor.Text = "" Then
                    ActsEditor.Label3_SubContractor.ForeColor = Drawing.Color.Red
                    ActsEditor.Label3_SubContractor.Text = My.Resources.DALREBEXLoc_messages.ActsIN_frm_SubContr
                End If

                ActsEditor.Label3_TaskID.Text = SelTask.ID
                ' Tells the shared acts editor that these are incoming acts.
                ActsEditor.Label4_INOUT.Text = "IN"
                ActsEditor.ChangeProcessingAllowed = False
                ActsEditor.ActsEditingCancel = False
                Dim CurUniquelID As System.Guid = System.Guid.NewGuid
                ' This transaction name lacks the shared prefix, so ProcUndoActionFound stops at
                ' it and the form's Undo button does not step past an act edit.
                pj.Application.OpenUndoTransaction(String.Format("ActIN_{0}", CurUniquelID)) '' по кнопкам меню формы будет выполняться Undo по этому префиксу
                ActsEditor.ShowDialog()
                pj.Application.CloseUndoTransaction()
                ' On cancel, one step is undone only if the newest undo entry is this very
                ' transaction, so nothing recorded before it is reverted.
                If ActsEditor.ActsEditingCancel Then
                    If pj.Application.GetUndoListItem(1) = String.Format("ActIN_{0}", CurUniquelID) Then pj.Application.Undo(1)
                End If
                'Меняем в форме отображение (например, выводим "№Акта/Дата" )
                DALREBEX_Handlers.OpenedFormsGridUpdate(pj)
            End If
        Catch
        End Try
        If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
    End Sub

    'Кнопка "Выход"
    Private Sub Button1_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes whichever form is active when the button is clicked.
        Windows.Forms.Form.ActiveForm.Close()
    End Sub

    'Кнопка "Отмена" - возвращает состояние проекта на 1 шаг назад, пока по просьбам трудящихся
    Private Sub Button2_Undo_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Button2_Undo.Click
        ' The active form is remembered so focus can be returned to it after Undo changes the
        ' project.
        Dim CurrentForm As Windows.Forms.Form = Windows.Forms.Form.ActiveForm
        ' The button is disabled at once and enabled again only if another entry of this form is
        ' still reachable.
        Me.Button2_Undo.Enabled = False
        Dim ActionCount As Long = 0
        If ProcUndoActionFound(ActionCount) Then
            ' Undo with a count reverts that many of the newest entries, including any SMR refresh
            ' entries that lie above the target.
            pj.Application.Undo(ActionCount)
            DALREBEX_Handlers.OpenedFormsGridUpdate(pj)
            CurrentForm.Focus()
            ' ActionCount is reused by reference, so the second check only decides whether the
            ' button stays enabled.
            Me.Button2_Undo.Enabled = ProcUndoActionFound(ActionCount)
        End If
    End Sub
    ''' <summary>
    ''' Walks the undo list, with item 1 treated as the newest (as the acts handler also does).
    ''' Entries starting with the SMR refresh text are skipped. The first entry with the shared
    ''' prefix sets UndoDeep to its depth and returns True. Any other entry ends the search with
    ''' False. For example, [SMR refresh, prefix + quantity, ...] gives True with depth 2, while
    ''' [other, prefix + quantity] gives False.
    ''' </summary>
    Private Function ProcUndoActionFound(ByRef UndoDeep As Long) As Boolean
        ProcUndoActionFound = False
        ' An empty undo list returns False and leaves UndoDeep unchanged.
        Dim CountToCancel As Long = pj.Application.GetUndoListCount()
        If CountToCancel > 0 Then
            For undocounter As Long = 1 To CountToCancel
                Dim Operation1 As String = pj.Application.GetUndoListItem(undocounter)
                If Operation1.StartsWith(DALREBEX_Constants.undo_proc_prfx) Then
                    ProcUndoActionFound = True
                    UndoDeep = undocounter
                    Exit Function
                ElseIf Not Operation1.StartsWith(My.Resources.DALREBEXLoc_strings.undo_SMRrefr) Then
                    Exit Function
                End If
            Next undocounter
        End If
    End Function
    'Контекстные меню
    Private Sub ContextMenuStrip1_Opening(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Sets up the context menu for the single selected cell. Item 0 is shown for task names,
        ' item 1 for the resource to procure, and item 2 for the supplier. Any other case, or any
        ' error, cancels the menu.
        Try

            ' Only one plain cell in the top-level grid on a non-summary task qualifies.
            If SGrid_Procure.ActiveGrid.SelectedElementCount = 1 AndAlso SGrid_Procure.ActiveGrid.SelectedElements(0).[GetType]() Is GetType(GridCell) Then
                Dim GridCell_ As GridCell = SGrid_Procure.ActiveGrid.SelectedElements(0)
                If Not GridCell_.Grid.IsNested Then
                    Dim inTask As MSProject.Task = pj.Tasks.UniqueID(CLng(GridCell_.ParentRow.GetCellValue(TaskID)))
                    If Not inTask.Summary Then
                        Select Case GridCell_.ParentColumn.DataPropertyName
                            Case "ResToProcure"

                                ' Only a row with no nested rows of using tasks may change its
                                ' resource. Otherwise item 1 is shown disabled, with an
                                ' explanatory tooltip.
                                If GridCell_.ParentRow.NestedRows.Count = 0 Then
                                    ContextMenuStrip1.Items(0).Visible = False
                                    ContextMenuStrip1.Items(1).Visible = True
                                    ContextMenuStrip1.Items(2).Visible = False
                                    ContextMenuStrip1.Items(1).Enabled = True
                                    ContextMenuStrip1.Items(1).ToolTipText = ""
                                    ' The submenu is rebuilt from scratch on every opening, so it
                                    ' reflects the current resource pool.
                                    TSMI2_ChngResource.DropDownItems.Clear()
                                    Dim Flag17_Res_FieldConstName As Long
                                    Dim WUWasFound As Boolean = False
                                    Dim IfError As Boolean = False
                                    ' In enterprise projects the resource field named by
                                    ' Flag17_Res is looked up by name. If the lookup fails, every
                                    ' resource falls back to the local Flag17 test. Enterprise
                                    ' projects also get the resource-centre entry further down.
                                    If pj.Type = MSProject.PjProjectType.pjProjectTypeEnterpriseCheckedOut OrElse pj.Type = MSProject.PjProjectType.pjProjectTypeEnterpriseReadOnly Then
                                        Try
                                            Flag17_Res_FieldConstName = pj.Application.FieldNameToFieldConstant(DALREBEX_Constants.Flag17_Res, MSProject.PjFieldType.pjResource)
                                        Catch
                                            IfError = True
                                        End Try
                                        WUWasFound = True
                                    End If
                                    Using ResToBeSelectedDT As New DataTable("ResToBeSelected")
                                        With ResToBeSelectedDT
                                            .Columns.Add("ResName", GetType(String))
                                            .Columns.Add("Measure", GetType(String))
                                            For Each Res_ As MSProject.Resource In pj.Resources
                                                If Res_ IsNot Nothing Then
                                                    ' Candidates are resources that are not budget
                                                    ' resources, have a name, are not already the task's
                                                    ' resource (Text25), and are not cost resources.
                                                    If Not Res_.Budget AndAlso (Not String.IsNullOrEmpty(Res_.Name)) AndAlso Res_.Name <> inTask.Text25 Then
                                                        If Res_.Type <> MSProject.PjResourceTypes.pjResourceTypeCost Then
                                                            Dim WorkUnit As String
                                                            ' The unit is the material label for material
                                                            ' resources and the hour unit for others, the same
                                                            ' rule TSMI2_ChngResource_Changed uses when it sets
                                                            ' Text30.
                                                            If Res_.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                                                                WorkUnit = Res_.MaterialLabel
                                                            Else
                                                                WorkUnit = DALREBEX_Constants.WorkUnitsHours
                                                            End If
                                                            If WUWasFound AndAlso Not IfError Then
                                                                ' An enterprise resource is listed when its
                                                                ' enterprise field reads "no" in any of the three
                                                                ' languages, and a local resource when Flag17 is
                                                                ' off. The supplier list below takes the opposite
                                                                ' set.
                                                                If CBool(Res_.Enterprise) Then
                                                                    Dim AppendToSelection As String = Res_.GetField(Flag17_Res_FieldConstName)
                                                                    If AppendToSelection = "Нет" OrElse AppendToSelection = "No" OrElse AppendToSelection = "Ні" Then
                                                                        Dim dr = .NewRow()
                                                                        dr("ResName") = Res_.Name
                                                                        dr("Measure") = WorkUnit
                                                                        .Rows.Add(dr)
                                                                    End If
                                                                ElseIf Not Res_.Flag17 Then
                                                                    Dim dr = .NewRow()
                                                                    dr("ResName") = Res_.Name
                                                                    dr("Measure") = WorkUnit
                                                                    .Rows.Add(dr)
                                                                End If
                                                            Else
                                                                If Not Res_.Flag17 Then
                                                                    Dim dr = .NewRow()
                                                                    dr("ResName") = Res_.Name
                                                                    dr("Measure") = WorkUnit
                                                                    .Rows.Add(dr)
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            Next

                                            ' Sorted by name. More than 30 names are grouped into
                                            ' one submenu per first letter. For example, 45 names
                                            ' starting with A and B give two submenus.
                                            .DefaultView.Sort = ("ResName")
                                            If .Rows.Count > 30 Then
                                                For Each ResToBeSelectedDVrow In .DefaultView
                                                    ' The first letter is uppercased, and a submenu for
                                                    ' that letter is created only if none with that
                                                    ' initial exists yet.
                                                    Dim ActualChar As Char = Char.ToUpper((ResToBeSelectedDVrow("ResName").ToString).First)
                                                    Dim FoundedToolStripItem As System.Windows.Forms.ToolStripDropDownItem = Nothing
                                                    For Each TSDI_ As System.Windows.Forms.ToolStripDropDownItem In TSMI2_ChngResource.DropDownItems
                                                        If Char.ToUpper(TSDI_.Text.First) = ActualChar Then
                                                            FoundedToolStripItem = TSDI_
                                                            Exit For
                                                        End If
                                                    Next
                                                    If FoundedToolStripItem Is Nothing Then
                                                        Dim TS_Charactered As System.Windows.Forms.ToolStripDropDownItem = TSMI2_ChngResource.DropDownItems.Add(ActualChar)
                                                        ' Clicks inside a letter submenu are raised by that
                                                        ' submenu, not by the parent item, so each letter
                                                        ' submenu gets the same handler.
                                                        AddHandler TS_Charactered.DropDownItemClicked, AddressOf TSMI2_ChngResource_Changed
                                                        ' Picks the names that begin with the letter, sorted
                                                        ' by name, and shows each resource's unit as its
                                                        ' tooltip.
                                                        Dim DRArray() As DataRow = ResToBeSelectedDT.Select(String.Format("ResName LIKE '{0}%'", ActualChar), "ResName")
                                                        For Each DR In DRArray
                                                            CType(TS_Charactered.DropDownItems.Add(DR("ResName")), System.Windows.Forms.ToolStripDropDownItem).ToolTipText = DR("Measure")
                                                        Next
                                                    End If
                                                Next
                                            Else
                                                ' Thirty names or fewer are listed directly, each
                                                ' with its unit as the tooltip.
                                                For Each r In .DefaultView
                                                    CType(TSMI2_ChngResource.DropDownItems.Add(r("ResName")), System.Windows.Forms.ToolStripDropDownItem).ToolTipText = r("Measure")
                                                Next
                                            End If

                                        End With
                                    End Using
                                    ' Enterprise projects get a resource-centre entry and a
                                    ' separator above the names.
                                    If WUWasFound Then
                                        Dim _GetMTFromResCenter As New ToolStripMenuItem With {.Text = My.Resources.DALREBEXLoc_strings.cm_SelResCentre, .Name = "_GetMTFromResCenter", .ToolTipText = My.Resources.DALREBEXLoc_strings.cm_PROC_ttResToProc, .Image = My.Resources.DALREBEX_Resources.BuildTeam}
                                        Dim Separator1 As New ToolStripSeparator
                                        TSMI2_ChngResource.DropDownItems.Insert(0, _GetMTFromResCenter)
                                        TSMI2_ChngResource.DropDownItems.Insert(1, Separator1)
                                    End If
                                Else
                                    ContextMenuStrip1.Items(0).Visible = False
                                    ContextMenuStrip1.Items(1).Visible = True
                                    ContextMenuStrip1.Items(2).Visible = False
                                    ContextMenuStrip1.Items(1).Enabled = False
                                    ContextMenuStrip1.Items(1).ToolTipText = My.Resources.DALREBEXLoc_strings.cm_PROC_ttItem1
                                End If
                            ' Supplier menu: material resources not yet assigned to the task, with
                            ' Flag17 on, or for enterprise resources with the enterprise field not
                            ' reading "no".
                            Case "Subcontractor"
                                ContextMenuStrip1.Items(0).Visible = False
                                ContextMenuStrip1.Items(1).Visible = False
                                ContextMenuStrip1.Items(2).Visible = True
                                TSMI3_ChngSupplier.DropDownItems.Clear()
                                TSMI3_ChngSupplier.Text = My.Resources.DALREBEXLoc_strings.cm_PROC_Subcontr
                                Dim WUWasFound As Boolean = False
                                Dim IfError As Boolean = False
                                Dim Flag17_Res_FieldConstName As Long
                                If pj.Type = MSProject.PjProjectType.pjProjectTypeEnterpriseCheckedOut OrElse pj.Type = MSProject.PjProjectType.pjProjectTypeEnterpriseReadOnly Then
                                    Try
                                        Flag17_Res_FieldConstName = pj.Application.FieldNameToFieldConstant(DALREBEX_Constants.Flag17_Res, MSProject.PjFieldType.pjResource)
                                    Catch
                                        IfError = True
                                    End Try
                                    WUWasFound = True
                                End If
                                Using ResToBeSelectedDT As New DataTable("ResToBeSelected")
                                    With ResToBeSelectedDT
                                        .Columns.Add("ResName", GetType(String))
                                        .Columns.Add("Notes", GetType(String))
                                        For Each Res_ As MSProject.Resource In pj.Resources
                                            If Res_ IsNot Nothing Then
                                                If Not Res_.Budget AndAlso (Not String.IsNullOrEmpty(Res_.Name)) Then
                                                    If Res_.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                                                        Dim ResAssigned As Boolean = False
                                                        ' A resource already assigned to the task is left
                                                        ' out by comparing resource IDs.
                                                        For Each Asg_ As MSProject.Assignment In inTask.Assignments
                                                            If Asg_.ResourceID = Res_.ID Then
                                                                ResAssigned = True
                                                                Exit For
                                                            End If
                                                        Next
                                                        If Not ResAssigned Then
                                                            If WUWasFound Then
                                                                If CBool(Res_.Enterprise) AndAlso Not IfError Then
                                                                    Dim AppendToSelection As String = Res_.GetField(Flag17_Res_FieldConstName)
                                                                    If AppendToSelection <> "Нет" AndAlso AppendToSelection <> "No" AndAlso AppendToSelection <> "Ні" Then
                                                                        Dim dr = .NewRow()
                                                                        dr("ResName") = Res_.Name
                                                                        dr("Notes") = Res_.Notes
                                                                        .Rows.Add(dr)
                                                                    End If
                                                                Else
                                                                    If CBool(Res_.Flag17) Then
                                                                        Dim dr = .NewRow()
                                                                        dr("ResName") = Res_.Name
                                                                        dr("Notes") = Res_.Notes
                                                                        .Rows.Add(dr)
                                                                    End If
                                                                End If
                                                            Else
                                                                If CBool(Res_.Flag17) Then
                                                                    Dim dr = .NewRow()
                                                                    dr("ResName") = Res_.Name
                                                                    dr("Notes") = Res_.Notes
                                                                    .Rows.Add(dr)
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        Next
                                        ' Grouped the same way as the resource menu, but tooltips
                                        ' show the resource notes.
                                        .DefaultView.Sort = ("ResName")
                                        If .Rows.Count > 30 Then
                                            For Each ResToBeSelectedDVrow In .DefaultView
                                                Dim ActualChar As Char = Char.ToUpper((ResToBeSelectedDVrow("ResName").ToString).First)
                                                Dim FoundedToolStripItem As System.Windows.Forms.ToolStripDropDownItem = Nothing
                                                For Each TSDI_ As System.Windows.Forms.ToolStripDropDownItem In TSMI3_ChngSupplier.DropDownItems
                                                    If Char.ToUpper(TSDI_.Text.First) = ActualChar Then
                                                        FoundedToolStripItem = TSDI_
                                                        Exit For
                                                    End If
                                                Next
                                                If FoundedToolStripItem Is Nothing Then
                                                    Dim TS_Charactered As System.Windows.Forms.ToolStripDropDownItem = TSMI3_ChngSupplier.DropDownItems.Add(ActualChar)
                                                    AddHandler TS_Charactered.DropDownItemClicked, AddressOf TSMI3_ChngSupplier_Changed
                                                    Dim DRArray() As DataRow = ResToBeSelectedDT.Select(String.Format("ResName LIKE '{0}%'", ActualChar), "ResName")
                                                    For Each DR In DRArray
                                                        CType(TS_Charactered.DropDownItems.Add(DR("ResName")), System.Windows.Forms.ToolStripDropDownItem).ToolTipText = DR("Notes")
                                                    Next
                                                End If
                                            Next
                                        Else
                                            For Each r In .DefaultView
                                                CType(TSMI3_ChngSupplier.DropDownItems.Add(r("ResName")), System.Windows.Forms.ToolStripDropDownItem).ToolTipText = r("Notes")
                                            Next
                                        End If
                                    End With
                                End Using
                                ' With no supplier to offer, the item's tooltip tells the user to
                                ' add a subcontractor resource.
                                If TSMI3_ChngSupplier.HasDropDownItems Then
                                    TSMI3_ChngSupplier.ToolTipText = ""
                                Else
                                    TSMI3_ChngSupplier.ToolTipText = My.Resources.DALREBEXLoc_strings.cm_AddSubContRes
                                End If
                                If WUWasFound Then
                                    Dim _GetFromResCenter As New ToolStripMenuItem With {.Text = My.Resources.DALREBEXLoc_strings.cm_SelResCentre, .Name = "_GetFromResCenter", .ToolTipText = My.Resources.DALREBEXLoc_strings.cm_PROC_ttSubcotr, .Image = My.Resources.DALREBEX_Resources.BuildTeam}
                                    Dim Separator1 As New ToolStripSeparator
                                    TSMI3_ChngSupplier.DropDownItems.Insert(0, _GetFromResCenter)
                                    TSMI3_ChngSupplier.DropDownItems.Insert(1, Separator1)
                                End If
                            ' Task-name cells show only item 0.
                            Case "TaskName"
                                ContextMenuStrip1.Items(0).Visible = True
                                ContextMenuStrip1.Items(1).Visible = False
                                ContextMenuStrip1.Items(2).Visible = False
                                ContextMenuStrip1.Items(0).Enabled = True
                            Case Else
                                e.Cancel = True
                        End Select
                    Else
                        e.Cancel = True
                    End If
                Else
                    e.Cancel = True
                End If
            Else
                e.Cancel = True
            End If
        Catch
            e.Cancel = True
        End Try

    End Sub
    ''' <summary>
    ''' Sets the procurement resource of the selected row from the clicked menu entry. The
    ''' resource-centre entry opens a dialog instead, and no resource is applied here in that case.
    ''' Open grids are refreshed either way.
    ''' </summary>
    Private Sub TSMI2_ChngResource_Changed(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSMI2_ChngResource.DropDownItemClicked
        Dim NewResource As MSProject.Resource = Nothing
        If e.ClickedItem.Name = "_GetMTFromResCenter" Then
            Using DALREBEX_GetResFromEntResCenterMT_ As New DALREBEX_GetResFromEntResCenterMT(pj)
                DALREBEX_GetResFromEntResCenterMT_.ShowDialog(Me)
            End Using
        Else
            For Each Res_ As MSProject.Resource In pj.Resources
                If Res_ IsNot Nothing Then
                    If Not Res_.Budget AndAlso (Not String.IsNullOrEmpty(Res_.Name)) Then
                        If Res_.Type <> MSProject.PjResourceTypes.pjResourceTypeCost Then
                            ' The first material or work resource with the clicked name wins, as
                            ' the menu lists both.
                            If Res_.Name = e.ClickedItem.Text Then
                                NewResource = Res_
                                Exit For
                            End If
                        End If
                    End If
                End If
            Next
        End If
        ' The change runs in its own named undo transaction. An error is reported, and the
        ' transaction is still closed after the switch is restored.
        If NewResource IsNot Nothing Then
            Dim CurUniquelID As System.Guid = System.Guid.NewGuid
            pj.Application.OpenUndoTransaction(My.Resources.DALREBEXLoc_messages.PROCChngRes_undo, CurUniquelID) '' по кнопкам меню формы будет выполняться Undo по этому префиксу
            Dim ExistingSwitcher As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
            If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
            Try
                Dim ActiveGridCell As GridCell = SGrid_Procure.SelectedElements(0)
                Dim SelectedTask As MSProject.Task = pj.Tasks.UniqueID(CLng(ActiveGridCell.ParentRow.GetCellValue(TaskID)))
                ' The task records the resource by name and takes its unit: the material label, or
                ' the hour unit for other types.
                SelectedTask.Text25 = NewResource.Name
                If NewResource.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                    SelectedTask.Text30 = NewResource.MaterialLabel
                Else
                    SelectedTask.Text30 = DALREBEX_Constants.WorkUnitsHours
                End If
                ' The unit is copied to Text28 on the task and to both fields on every assignment,
                ' so they all match.
                SelectedTask.Text28 = SelectedTask.Text30
                For Each Asg_ As MSProject.Assignment In SelectedTask.Assignments
                    Asg_.Text30 = SelectedTask.Text30
                    Asg_.Text28 = SelectedTask.Text30
                Next
            Catch ex As Exception
                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PROCChngRes_ex, vbNewLine, ex.Message))
            End Try
            If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
            pj.Application.CloseUndoTransaction()
            Button2_Undo.Enabled = True
        End If
        DALREBEX_Handlers.OpenedFormsGridUpdate(pj)

    End Sub
    ''' <summary>
    ''' Replaces the row's supplier with the clicked material resource. The new assignment becomes
    ''' the flagged one and takes over quantity and costs. Nothing changes when no matching resource
    ''' is found or when it is already assigned.
    ''' </summary>
    Private Sub TSMI3_ChngSupplier_Changed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TSMI3_ChngSupplier.DropDownItemClicked
        Dim ExistingSwitcher As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        Try

            Dim NewResource As MSProject.Resource = Nothing
            If e.ClickedItem.Name = "_GetFromResCenter" Then
                Using DALREBEX_GetResFromEntResCenterSC_ As New DALREBEX_GetResFromEntResCenterSC(pj)
                    DALREBEX_GetResFromEntResCenterSC_.ShowDialog(Me)
                    ' After the resource-centre dialog closes, Exit Try skips the assignment
                    ' change and the grid refresh. The Using block disposes the dialog on the way
                    ' out.
                    Exit Try
                End Using
            Else
                For Each Res_ As MSProject.Resource In pj.Resources
                    If Res_ IsNot Nothing Then
                        If Not Res_.Budget AndAlso (Not String.IsNullOrEmpty(Res_.Name)) Then
                            If Res_.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial Then
                                If Res_.Name = e.ClickedItem.Text Then
                                    NewResource = Res_
                                    Exit For
                                End If
                            End If
                        End If
                    End If
                Next
            End If

            Dim ActiveGridCell As GridCell = SGrid_Procure.SelectedElements(0)
            Dim SelectedTask As MSProject.Task = pj.Tasks.UniqueID(CLng(ActiveGridCell.ParentRow.GetCellValue(TaskID)))
            Dim ResourceAssigned As Boolean = False
            For Each Asg_ As MSProject.Assignment In SelectedTask.Assignments
                If NewResource IsNot Nothing AndAlso Asg_.Resource.ID = NewResource.ID Then
                    ResourceAssigned = True
                    Exit For
                End If
            Next
            If Not ResourceAssigned Then
                If NewResource IsNot Nothing Then
                    Dim CurUniquelID As System.Guid = System.Guid.NewGuid
                    pj.Application.OpenUndoTransaction(My.Resources.DALREBEXLoc_messages.PROCChngSupplier_undo, CurUniquelID) '' по кнопкам меню формы будет выполняться Undo по этому префиксу

                    ' Flagged assignments are deleted before the new one is added, so the task is
                    ' left with one flagged supplier.
                    If SelectedTask.Assignments.Count > 0 Then
                        For Each Asg_ As MSProject.Assignment In SelectedTask.Assignments
                            If CBool(Asg_.Flag20) Then
                                Asg_.Delete()
                            End If
                        Next
                    End If
                    Dim NewAsg As MSProject.Assignment = SelectedTask.Assignments.Add(ResourceID:=NewResource.ID)
                    ' The quantity comes from the grid cell. Zero becomes one and is written back
                    ' to the cell. For example, 0 gives Work = Math.Round(1 * WorkScaler, 4).
                    Dim ExistingFV As Double = ActiveGridCell.ParentRow.Cells(FValue.Index).GetValue
                    If ExistingFV = 0 Then
                        ExistingFV = 1
                        ActiveGridCell.ParentRow.Cells(FValue.Index).SetValue(ExistingFV)
                    End If
                    NewAsg.Work = Math.Round(ExistingFV * WorkScaler, 4)
                    ' Flags the new resource's assignment and gives it the task's unit. Every
                    ' other handler looks for this flag.
                    For Each Asg_ As MSProject.Assignment In SelectedTask.Assignments
                        If Asg_.ResourceID = NewResource.ID Then
                            Asg_.Flag20 = True
                            Asg_.Text30 = SelectedTask.Text30
                            Asg_.Text28 = SelectedTask.Text30
                        End If
                    Next
                    ' Unit cost and total are copied from the task, and the quantity from the cell
                    ' is set on both the assignment and its task.
                    NewAsg.Cost2 = SelectedTask.Cost2
                    NewAsg.Cost5 = SelectedTask.Cost5
                    NewAsg.Number20 = CDec(ActiveGridCell.ParentRow.Cells(FValue.Index).GetValue)
                    NewAsg.Task.Number20 = NewAsg.Number20
                    NewAsg.Text30 = SelectedTask.Text30
                    NewAsg.Text28 = SelectedTask.Text30
                    NewAsg.Text29 = SelectedTask.Text29
                    Try
                        ' A failure to set OutlineCode8 to the supplier name is ignored and does
                        ' not undo the rest.
                        SelectedTask.OutlineCode8 = NewResource.Name
                    Catch
                    End Try
                    pj.Application.CloseUndoTransaction()
                    Button2_Undo.Enabled = True
                End If
            End If
            DALREBEX_Handlers.OpenedFormsGridUpdate(pj)
        Catch ex As Exception
            ' An error closes the transaction and is shown. The switch is restored after the
            ' Catch.
            pj.Application.CloseUndoTransaction()
            Misc.ShowException(ex, String.Format(My.Resources.DALREBEXLoc_messages.PROCChngSupplier_ex, vbNewLine))
        End Try
        If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
    End Sub

    ''' <summary>
    ''' Inserts a new procurement task directly above the selected one, both in the project and as a
    ''' hand-built grid row at the same position, without reloading the grid.
    ''' </summary>
    Private Sub UpperSelectedToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles UpperSelectedTSM.Click
        Dim ExistingSwitcher As Boolean
        Try
            Dim InputedTask As Microsoft.Office.Interop.MSProject.Task
            If SGrid_Procure.ActiveGrid.SelectedElementCount = 1 AndAlso SGrid_Procure.ActiveGrid.SelectedElements(0).[GetType]() Is GetType(GridCell) Then
                Dim GridCell_ As GridCell = SGrid_Procure.ActiveGrid.SelectedElements(0)
                Dim ActiveTask As MSProject.Task = pj.Tasks.UniqueID(CLng(GridCell_.ParentRow.GetCellValue(TaskID)))
                If ActiveTask IsNot Nothing Then

                    ExistingSwitcher = DALREBEX_Handlers.AsgBeforeChangeEventAllow
                    If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
                    ' Tasks.Add with a task ID inserts before that task, so the active task moves
                    ' down one place.
                    InputedTask = pj.Tasks.Add(My.Resources.DALREBEXLoc_strings.NewProcTask, ActiveTask.ID)
                    ' A new task placed deeper than the active one is raised to the active task's
                    ' outline level, so it becomes a sibling.
                    If ActiveTask.OutlineLevel < InputedTask.OutlineLevel Then InputedTask.OutlineLevel = ActiveTask.OutlineLevel
                    InputedTask.Text29 = My.Resources.DALREBEXLoc_strings.Procurement
                    Dim NewRow As GridRow = SGrid_Procure.NewRow()
                    NewRow.SetCellValue(TaskName, My.Resources.DALREBEXLoc_strings.NewProcTask)
                    NewRow.SetCellValue(TaskID, InputedTask.UniqueID)

                    NewRow.SetCellValue(Finish, InputedTask.Finish)
                    ' Shown in days: minutes divided by hours per day times 60. For example, 480
                    ' minutes at 8 hours per day shows as 1.
                    NewRow.SetCellValue(Duration, Format((InputedTask.Duration) / (pj.HoursPerDay * 60), String.Format("#,###,###.## {0}", DALREBEX_Constants.d)))
                    ' A row inside a nested grid goes into its parent row's nested rows; otherwise
                    ' it goes into the top-level rows, at the active row's index.
                    If Not GridCell_.ParentRow.ParentRow Is Nothing Then
                        GridCell_.ParentRow.ParentRow.NestedRows.Insert(GridCell_.ParentRow.Index, NewRow)
                    Else
                        SGrid_Procure.Rows.Insert(GridCell_.ParentRow.Index, NewRow)
                    End If
                    If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
                End If
            End If
        Catch ex As Exception
            ' A failure after handling was turned off must not leave it off, and is shown.
            If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
            MsgBox(ex.Message, vbExclamation)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a new procurement task directly below the selected one. Adding at ID + 1 places it
    ''' after the active task. Outline level, finish and duration are not set here.
    ''' </summary>
    Private Sub LowerSelectedToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles LowerSelectedTSM.Click
        Dim ExistingSwitcher As Boolean
        Try
            Dim InputedTask As Microsoft.Office.Interop.MSProject.Task
            If SGrid_Procure.ActiveGrid.SelectedElementCount = 1 AndAlso SGrid_Procure.ActiveGrid.SelectedElements(0).[GetType]() Is GetType(GridCell) Then
                Dim GridCell_ As GridCell = SGrid_Procure.ActiveGrid.SelectedElements(0)
                Dim ActiveTask As MSProject.Task = pj.Tasks.UniqueID(CLng(GridCell_.ParentRow.GetCellValue(TaskID)))
                If ActiveTask IsNot Nothing Then
                    ExistingSwitcher = DALREBEX_Handlers.AsgBeforeChangeEventAllow
                    If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
                    InputedTask = pj.Tasks.Add(My.Resources.DALREBEXLoc_strings.NewProcTask, ActiveTask.ID + 1)
                    InputedTask.Text29 = My.Resources.DALREBEXLoc_strings.Procurement
                    Dim NewRow As GridRow = SGrid_Procure.NewRow()
                    NewRow.SetCellValue(TaskName, My.Resources.DALREBEXLoc_strings.NewProcTask)
                    NewRow.SetCellValue(TaskID, InputedTask.UniqueID)
                    If Not GridCell_.ParentRow.ParentRow Is Nothing Then
                        GridCell_.ParentRow.ParentRow.NestedRows.Insert(GridCell_.ParentRow.Index + 1, NewRow)
                    Else
                        SGrid_Procure.Rows.Insert(GridCell_.ParentRow.Index + 1, NewRow)
                    End If
                    If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
                End If
            End If
        Catch ex As Exception
            ' A failure after handling was turned off must not leave it off, and is shown.
            If ExistingSwitcher Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
            MsgBox(ex.Message, vbExclamation)
        End Try
    End Sub

    Private Sub Button3_Print_Click(sender As System.Object, e As System.EventArgs) Handles Button3_Print.Click
        ' Preview and page setup act on the grid's own printing support.
        SGrid_Procure.PrintPreview()
    End Sub

    Private Sub Button2_PageSetup_Click(sender As System.Object, e As System.EventArgs) Handles Button2_PageSetup.Click
        SGrid_Procure.PageSetup()
    End Sub
End Class
