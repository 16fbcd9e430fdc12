Imports Microsoft.Office.Interop
Imports WinFrame.WinGrid
Imports WinFrame.WinGrid.Specialized


''' <summary>
''' Dialog for one subcontractor: one top-level row per contract (task OutlineCode10) with that
''' contract's payment tasks in a nested grid. Its Owner must be a DALREBEX_Grid_Payments, because
''' loading and every refresh read pj, SubconSelected and inTask from it.
''' </summary>
Public Class DALREBEX_Grid_Payments_GOP

#Region "Variables"
    Public Property pj As Microsoft.Office.Interop.MSProject.Project
    Public Property SubConAssignments As List(Of Microsoft.Office.Interop.MSProject.Assignment)
    Public Property SubConPayments As List(Of Microsoft.Office.Interop.MSProject.Assignment)
    ''' <summary>
    ''' True means the next ValueParsing call acts. AfterEdit sets it to False for exactly one call
    ''' once it has applied a PayFixed edit.
    ''' </summary>
    Dim IsPasted As Boolean = True
#End Region

#Region "Form Load"
    Private Sub DALREBEX_Grid_Payments_GOP_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor
        Me.AutoSize = False
        Me.CenterToParent()
        ' With Dpi scaling, CurrentAutoScaleDimensions returns the screen DPI (96 at 100%), which
        ' the size and splitter formulas below divide by.
        Me.AutoScaleMode = Windows.Forms.AutoScaleMode.Dpi
        Me.SplitContainer1.AutoScaleMode = Windows.Forms.AutoScaleMode.Inherit
        Me.SplitContainer2.AutoScaleMode = Windows.Forms.AutoScaleMode.Inherit

        Dim WorkingArea = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea
        Dim WorkWidth, WorkHeight As Integer

        'Добавляем необходимые столбцы в Grid
        Me.SGrid_GOP.Columns.Add(New GridColumn(Of DALREBEX_Constants.PaymentSpreadMode) With {.HeaderText = My.Resources.DALREBEXLoc_strings.PAY_GOP_SpreadMode_Header, .DataPropertyName = "SpreadMode", .AllowEditing = True, .EditorType = GetType(GridComboBoxEditor), .ForeColorSource = CellForeColorSource.Default, .HeaderHorizontalAlignment = StringAlignment.Center, .ToolTip = My.Resources.DALREBEXLoc_strings.PAY_GOP_SpreadMode_HeaderToolTtip, .MinimumWidth = 80, .Width = 110, .AutoSize = ColumnAutoSizeMode.None, .CellHorizontalAlignment = StringAlignment.Center})

        'Настраиваем Grid
        Me.SGrid_GOP.AllowGroupCollapse = True
        Me.SGrid_GOP.ShowTreeButtons = True
        Me.SGrid_GOP.ShowTreeLines = True
        Me.SGrid_GOP.CausesValidation = True
        Me.SGrid_GOP.AllowPaste = True
        Me.SGrid_GOP.CausesValidation = True
        Me.SGrid_GOP.ColumnClickBehavior = ColumnClickBehavior.SortsEnabled
        Me.SGrid_GOP.GridLines = GridLinesDisplayType.Both
        Me.SGrid_GOP.KeyboardEditMode = KeyboardEditMode.Minimal
        Me.SGrid_GOP.MouseEditMode = MouseEditMode.ClickEvents
        Me.SGrid_GOP.NullRepresentation = ""
        Me.SGrid_GOP.RowEditMode = RowEditMode.EditControl
        Me.SGrid_GOP.RowHighlightType = RowHighlightType.FadeAndHighlightSelected
        Me.SGrid_GOP.TabStop = True


#Region "GOP"
        GOP_load()

#End Region

        WorkWidth = WorkingArea.Width
        WorkHeight = WorkingArea.Height
        Me.MaximumSize = New System.Drawing.Size(WorkWidth - 40, WorkHeight - 100)
        ' The minimum width is derived from the height. For example, with a working height of 1040
        ' at 96 DPI: (1040 - 100) * 96 / 192 = 470 px.
        Me.MinimumSize = New System.Drawing.Size(((WorkHeight - 100) * Me.CurrentAutoScaleDimensions.Width / 192), 300)

        Me.StartPosition = FormStartPosition.CenterParent

        'Меняем ширину формы
        Dim CumWidth As Integer
        ' This runs after GOP_load, so the SpreadMode column added at runtime is counted.
        For Each Col As GridColumn In Me.SGrid_GOP.Columns
            If Col.Visible = True Then
                CumWidth += Col.Bounds.Width
            End If
        Next
        ' If the columns plus a 70 px margin do not fit, the form takes the maximum width.
        ' Otherwise 180 px is added, for example 700 px of columns gives 880. Setting Width is
        ' still clamped by MaximumSize.
        If CumWidth + 70 > Me.MaximumSize.Width Then
            Me.Width = Me.MaximumSize.Width
        Else
            Me.Width = CumWidth + 180
        End If

        ' For example, a working height of 1040 gives a form height of 460.
        Me.Height = (WorkHeight - 120) / 2
        ' Leaves Panel2 its minimum size plus the splitter width, scaled by DPI/96. For example,
        ' at 144 DPI a 4 px splitter and a 40 px minimum give 66 px. The same vertical DPI factor
        ' is used for SplitContainer2's width.
        Me.SplitContainer1.SplitterDistance = Me.SplitContainer1.Height - (Me.SplitContainer1.SplitterWidth + Me.SplitContainer1.Panel2MinSize) * Me.CurrentAutoScaleDimensions.Height / 96
        Me.SplitContainer2.SplitterDistance = Me.SplitContainer2.Width - (Me.SplitContainer2.SplitterWidth + Me.SplitContainer2.Panel2MinSize) * Me.CurrentAutoScaleDimensions.Height / 96

        Me.HelpProvider_Payments_GOP.HelpNamespace = DALREBEX_Main.HelpPathStr

        Me.Cursor = Cursors.Default
    End Sub
#End Region

#Region "Grid Operations"
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Public Sub GOP_load()

        ' CType throws if the owner is not a DALREBEX_Grid_Payments. This method also runs after a
        ' delete or undo to rebuild the grid.
        Dim Form As DALREBEX_Grid_Payments = CType(Me.Owner, DALREBEX_Grid_Payments)
        pj = Form.pj

        ' With no subcontractor selected, the grid, title and labels are left unchanged.
        If Not String.IsNullOrEmpty(Form.SubconSelected) Then
            Me.Text = Form.SubconSelected

            'Пытаемся найти ресурс на вкладке "Сводная информация по подрядчикам" с фактически выбранным именем ресурса
            Dim pj_Resource As Microsoft.Office.Interop.MSProject.Resource = Nothing
            ' The resource is matched by exact name, and the first match wins. If none is found,
            ' nothing is loaded.
            For Each item As Microsoft.Office.Interop.MSProject.Resource In Form.pj.Resources
                If item.Name = Form.SubconSelected Then
                    pj_Resource = item
                    Exit For
                End If
            Next

            If pj_Resource IsNot Nothing Then
                'Сводная информация по Подрядчику на основании его Ресурса с соответствующим именем
                'Назначения ресурса на задачи с датами из проекта даты Начала и Окончания Задач с поправкой на признак JVACS ("Вернуть целиком")
                'Платежи, которые "лежат" на задачах Подрядчика с признаком JVACS = Not JVACS (пустой идентификатор задачи). Платеж лежит на задаче с соответствующим идентификатором

                'Очищаем Grid, обновляем список JVACS-задач
                If Not (Me.SGrid_GOP.Rows.Count.Equals(0)) Then Me.SGrid_GOP.Rows.Clear()

                SubConAssignments = New List(Of Microsoft.Office.Interop.MSProject.Assignment)
                SubConPayments = New List(Of Microsoft.Office.Interop.MSProject.Assignment)
                'Загружаем присланные для ресурса Подрядчика назначения
                Dim SubCon_Cost_in As Double 'Сумма стоимостей назначений на JVACS-задачах - стоимость работ, выполненных Подрядчиком
                Dim SubCon_Cost_DG_Pay As Double 'Сумма платежей на JVACS-задачах Подрядчика
                DALREBEX_Grid_Payments_LoadRefresh.GetSubCon_Assignments(pj_Resource, SubConAssignments, SubConPayments, SubCon_Cost_in, SubCon_Cost_DG_Pay)
                ' A zero sum leaves the label with its designer text rather than showing 0.00.
                If Not (SubCon_Cost_in = 0) Then Label2_CostINValue.Text = Format(SubCon_Cost_in, String.Format("#,###,##0.00 {0}", Form.pj.CurrencySymbol))
                If Not (SubCon_Cost_DG_Pay = 0) Then Label1_PaymentsValue.Text = Format(SubCon_Cost_DG_Pay, String.Format("#,###,##0.00 {0}", Form.pj.CurrencySymbol))

                'Загружаем платежи Подрядчика, разбитые по Договору и находящиеся на JVACS-задаче
                For Each ASG In SubConPayments
                    'Ищем в потоке данных строки Договоров
                    Dim DogRow As GridRow = Nothing
                    ' Only top-level rows are searched. All payments with the same OutlineCode10
                    ' therefore collect under one contract row.
                    For Each row As GridRow In Me.SGrid_GOP.Rows
                        If row.GetCellValue(Me.SGrid_GOP.Columns.Item("Dogovor")) = ASG.Task.OutlineCode10 Then
                            DogRow = row
                            Exit For
                        End If
                    Next

                    If DogRow Is Nothing Then
                        DogRow = Me.SGrid_GOP.NewRow()
                        DogRow.SetCellValue(Me.SGrid_GOP.Columns.Item("Dogovor"), ASG.Task.OutlineCode10) 'Устанавливаем Договор
                        'Находим значения некоторых исходных полей и закрепляем их в Grid
                        Dim DG_Start_temp As Date
                        Dim DG_Finish_temp As Date
                        Dim DG_Total_temp As Double
                        DALREBEX_Grid_Payments_LoadRefresh.GetDogovorParams(SubConAssignments, ASG.Task.OutlineCode10, DG_Start_temp, DG_Finish_temp, DG_Total_temp)
                        DogRow.SetCellValue(Me.SGrid_GOP.Columns.Item("DG_Start"), DG_Start_temp) 'Дата Назначения Договора в работу
                        DogRow.SetCellValue(Me.SGrid_GOP.Columns.Item("DG_Finish"), DG_Finish_temp) 'Дата Окончания работ по Договору
                        DogRow.SetCellValue(Me.SGrid_GOP.Columns.Item("DG_Total"), DG_Total_temp) 'Полная стоимость СМР по Договору
                        DogRow.SetCellValue(Me.SGrid_GOP.Columns.Item("DG_TotalPay"), ASG.Cost10) 'Общая сумма платежей по Договору
                        DogRow.SetCellValue(Me.SGrid_GOP.Columns.Item("SpreadMode"), DALREBEX_Constants.PaymentSpreadMode.__________) 'По-умолчанию

                        'Выделяем строки Договоров жирным шрифтом
                        Dim fnt As Font = New Font(Me.SGrid_GOP.Font.FontFamily, Me.SGrid_GOP.Font.Size, FontStyle.Bold)
                        DogRow.Cells(Me.SGrid_GOP.Columns.Item("Dogovor").Index).Font = fnt
                        DogRow.Cells(Me.SGrid_GOP.Columns.Item("DG_Total").Index).Font = fnt
                        DogRow.Cells(Me.SGrid_GOP.Columns.Item("DG_TotalPay").Index).Font = fnt

                        'Разворачиваем строку (раскрываем вложенную)
                        DogRow.Expanded = True
                        Me.SGrid_GOP.Rows.Add(DogRow)
                    Else
                        Dim Summa_temp As Double = DogRow.GetCellValue(Me.SGrid_GOP.Columns.Item("DG_TotalPay"))
                        DogRow.SetCellValue(Me.SGrid_GOP.Columns.Item("DG_TotalPay"), Summa_temp + ASG.Cost10) 'Общая сумма платежей по Договору
                    End If

                    'Подгружаем вложенную строку с платежами
                    AddNewPayNestedRow(ASG, DogRow)
                Next

                ' This list collects the contract codes of assignments that have no payment, each
                ' code once. Those contracts get a row with no nested payments.
                Dim SubCon_DogovorsPaid As New List(Of String)
                'Подгружаем строки Договоров с JVACS-Назначениями на JVACS-задачах, но которые не имеют парных Платежей
                For Each ASG In SubConAssignments
                    Dim ASG_Paid As Boolean = False
                    ' Matching is by contract code only. One payment anywhere on a contract marks
                    ' all of that contract's assignments as paid.
                    For Each AsgPay In SubConPayments
                        If ASG.Task.OutlineCode10 = AsgPay.Task.OutlineCode10 Then
                            ASG_Paid = True
                            Exit For
                        End If
                    Next

                    If Not ASG_Paid Then
                        'У Назначения нет Платежа в пределах JVACS-задачи. Добавляем строку Договора
                        'Проверяем, была ли уже подгружена строка Договора
                        Dim DogovorLoaded As Boolean = False

                        For Each item In SubCon_DogovorsPaid
                            If item = ASG.Task.OutlineCode10 Then
                                DogovorLoaded = True
                                Exit For
                            End If
                        Next
                        ' Duplicates are skipped, so a contract with several unpaid assignments
                        ' gets one row.
                        If Not DogovorLoaded Then SubCon_DogovorsPaid.Add(ASG.Task.OutlineCode10)
                    End If
                Next

                For Each item As String In SubCon_DogovorsPaid
                    Dim DogRow As GridRow = Me.SGrid_GOP.NewRow()
                    DogRow.SetCellValue(Me.SGrid_GOP.Columns.Item("Dogovor"), item) 'Устанавливаем Договор
                    'Находим значения некоторых исходных полей и закрепляем их в Grid
                    Dim DG_Start_temp As Date
                    Dim DG_Finish_temp As Date
                    Dim DG_Total_temp As Double
                    DALREBEX_Grid_Payments_LoadRefresh.GetDogovorParams(SubConAssignments, item, DG_Start_temp, DG_Finish_temp, DG_Total_temp)
                    DogRow.SetCellValue(Me.SGrid_GOP.Columns.Item("DG_Start"), DG_Start_temp) 'Дата Назначения Договора в работу
                    DogRow.SetCellValue(Me.SGrid_GOP.Columns.Item("DG_Finish"), DG_Finish_temp) 'Дата Окончания работ по Договору
                    DogRow.SetCellValue(Me.SGrid_GOP.Columns.Item("DG_Total"), DG_Total_temp) 'Полная стоимость СМР по Договору
                    ' These contracts have no payments, so the total is a literal zero rather than
                    ' a Cost10.
                    DogRow.SetCellValue(Me.SGrid_GOP.Columns.Item("DG_TotalPay"), 0.0R) 'Общая сумма платежей по Договору
                    DogRow.SetCellValue(Me.SGrid_GOP.Columns.Item("SpreadMode"), DALREBEX_Constants.PaymentSpreadMode.__________) 'По-умолчанию

                    'Выделяем строки Договоров жирным шрифтом
                    Dim fnt As Font = New Font(Me.SGrid_GOP.Font.FontFamily, Me.SGrid_GOP.Font.Size, FontStyle.Bold)
                    DogRow.Cells(Me.SGrid_GOP.Columns.Item("Dogovor").Index).Font = fnt
                    DogRow.Cells(Me.SGrid_GOP.Columns.Item("DG_Total").Index).Font = fnt
                    DogRow.Cells(Me.SGrid_GOP.Columns.Item("DG_TotalPay").Index).Font = fnt

                    Me.SGrid_GOP.Rows.Add(DogRow)
                Next
            End If
        End If

    End Sub
    Private Function FindDOG_Row(DOG_Name As String, Row As GridRow) As GridRow
        For Each SubRow As GridRow In Row.NestedRows
            If SubRow.HasRows Then
                Call FindDOG_Row(DOG_Name, SubRow)
            Else
                If SubRow.GetCellValue(Me.SGrid_GOP.Columns.Item("Dogovor")) = DOG_Name Then Return SubRow
            End If
        Next

        Return Nothing
    End Function
    ''' <summary>
    ''' A contract row holds at most one NestedGridRow, at index 0, and all of its payments are rows
    ''' of that one nested grid. The nested columns are built only when the NestedGridRow is first
    ''' created.
    ''' </summary>
    Friend Sub AddNewPayNestedRow(_pay As Microsoft.Office.Interop.MSProject.Assignment, row As GridRow)
        'Вставляет новую вложенную строку (Платеж)
        Dim nested As GridRow
        Dim NestedPayRow As NestedGridRow
        If row.HasRows Then
            NestedPayRow = DirectCast(row.NestedRows.Item(0), NestedGridRow)
        Else
            NestedPayRow = New NestedGridRow With {.AllowEditing = True}

            CreateNewPayNestedRow(NestedPayRow) 'Создаём вложенную строку

        End If

        nested = NestedPayRow.NestedGrid.NewRow
        ' ID_Nested and TaskID_Nested both hold TaskID. The edit, menu and delete handlers look
        ' the task up through the hidden TaskID_Nested column, so that column must stay filled.
        nested.SetCellValue(NestedPayRow.NestedGrid.Columns.Item("ID_Nested"), _pay.TaskID)
        nested.SetCellValue(NestedPayRow.NestedGrid.Columns.Item("PayName_Nested"), _pay.TaskName)
        nested.SetCellValue(NestedPayRow.NestedGrid.Columns.Item("PayStart_Nested"), _pay.Task.Start)
        ' The Fixed checkbox mirrors the task's Estimated flag, and editing it writes back to
        ' Estimated.
        nested.SetCellValue(NestedPayRow.NestedGrid.Columns.Item("PayFixed"), _pay.Task.Estimated)
        nested.SetCellValue(NestedPayRow.NestedGrid.Columns.Item("PayValue_Nested"), _pay.Cost10)
        nested.SetCellValue(NestedPayRow.NestedGrid.Columns.Item("AssgID_Nested"), _pay.Index)
        nested.SetCellValue(NestedPayRow.NestedGrid.Columns.Item("TaskID_Nested"), _pay.TaskID)

        ' PercentComplete (0–100) is stored as a fraction for the {0:P0} format, for example 45
        ' becomes 0.45 and shows as 45%. At 0% the cell stays empty and shows blank through
        ' NullRepresentation.
        If Not _pay.Task.PercentComplete = 0 Then nested.SetCellValue(NestedPayRow.NestedGrid.Columns.Item("Progress_Nested"), CDbl(_pay.Task.PercentComplete / 100))

        NestedPayRow.NestedGrid.Rows.Add(nested)

        ' The NestedGridRow is attached only when the contract row had none. Attaching a second
        ' one would create a second nested grid under the same contract.
        If Not row.HasRows Then row.NestedRows.Add(NestedPayRow)
    End Sub
    ''' <summary>
    ''' The parameter is Object, so its members are bound late. The argument must be a NestedGridRow
    ''' or these calls fail at run time.
    ''' </summary>
    Private Sub CreateNewPayNestedRow(NGridRow As Object)
        'Функция создаём структуру новой вложенной строки, разрешения на изменение и прочие параметры
        NGridRow.NestedGrid.Columns.Add(New GridColumn With {.HeaderText = "ID", .Width = 30, .AutoSizeIncludeHeader = True, .DataPropertyName = "ID_Nested", .AllowEditing = False})
        NGridRow.NestedGrid.Columns.Add(New GridColumn With {.HeaderText = My.Resources.DALREBEXLoc_strings.PAY_GOP_Nested_PayTaskName, .DataPropertyName = "PayName_Nested", .Width = 210, .CellHorizontalAlignment = StringAlignment.Near, .AllowEditing = True, .HeaderHorizontalAlignment = StringAlignment.Center})
        NGridRow.NestedGrid.Columns.Add(New GridDateTimeColumn With {.HeaderText = My.Resources.DALREBEXLoc_strings.PAY_GOP_Nested_Date, .DataPropertyName = "PayStart_Nested", .AllowEditing = True, .DataFormatString = "{0:d}", .EditorType = GetType(GridDateTimeEditor), .HeaderHorizontalAlignment = StringAlignment.Center, .MinimumWidth = 70, .AutoSize = ColumnAutoSizeMode.AllCells, .AutoSizeIncludeHeader = True, .CellHorizontalAlignment = StringAlignment.Far})
        NGridRow.NestedGrid.Columns.Add(New GridDoubleColumn With {.HeaderText = My.Resources.DALREBEXLoc_strings.PAY_GOP_Nested_PercComplete, .CellHorizontalAlignment = StringAlignment.Center, .DataFormatString = "{0:P0}", .DataPropertyName = "Progress_Nested", .AllowEditing = False, .Width = 30, .AutoSizeIncludeHeader = True, .HeaderHorizontalAlignment = StringAlignment.Center})
        NGridRow.NestedGrid.Columns.Add(New GridCheckBoxColumn With {.HeaderText = My.Resources.DALREBEXLoc_strings.PAY_GOP_Nested_DoesntChange, .DataPropertyName = "PayFixed", .AllowEditing = True, .HeaderHorizontalAlignment = StringAlignment.Center, .ToolTip = My.Resources.DALREBEXLoc_strings.PAY_GOP_Nested_DoesntChangdToolTip, .MinimumWidth = 40, .Width = 80, .AutoSize = ColumnAutoSizeMode.None, .CellHorizontalAlignment = StringAlignment.Center})
        NGridRow.NestedGrid.Columns.Add(New GridDoubleColumn With {.HeaderText = My.Resources.DALREBEXLoc_strings.PAY_GOP_Nested_Amount, .DataPropertyName = "PayValue_Nested", .DataFormatString = "{0:N2}", .MinimumWidth = 100, .AutoSize = ColumnAutoSizeMode.AllCells, .AutoSizeIncludeHeader = True, .HeaderHorizontalAlignment = StringAlignment.Center, .CellHorizontalAlignment = StringAlignment.Far})

        ' These hidden columns are lookup keys, read by DataPropertyName in the handlers. Renaming
        ' them breaks the edit, menu and delete handlers.
        NGridRow.NestedGrid.Columns.Add(New GridColumn With {.HeaderText = "TaskID", .DataPropertyName = "TaskID_Nested", .AllowEditing = False, .Visible = False})
        NGridRow.NestedGrid.Columns.Add(New GridColumn With {.HeaderText = "AssgID", .DataPropertyName = "AssgID_Nested", .AllowEditing = False, .Visible = False})

        'Настраиваем Nested Grid
        NGridRow.NestedGrid.AllowRowResize = True
        NGridRow.NestedGrid.RowEditMode = RowEditMode.EditControl
        NGridRow.NestedGrid.AllowGroupCollapse = True
        NGridRow.NestedGrid.ShowTreeButtons = True
        NGridRow.NestedGrid.ColumnClickBehavior = ColumnClickBehavior.SortsEnabled
        NGridRow.NestedGrid.GridLines = GridLinesDisplayType.Both
        NGridRow.NestedGrid.ShowRootLines = False
        NGridRow.NestedGrid.NullRepresentation = ""
        NGridRow.NestedGrid.ParentRowDoubleClick = ParentRowDoubleClickBehavior.DoNothing
        NGridRow.NestedGrid.RowHighlightType = RowHighlightType.Smart
        NGridRow.NestedGrid.ShowRowHeaders = False
        NGridRow.NestedGrid.SelectionGranularity = SelectionGranularity.Cell

    End Sub
#End Region

#Region "Form Operations"
    Private Sub SGrid_GOP_BeforeEdit(sender As Object, e As GridBeforeEditEventArgs) Handles SGrid_GOP.BeforeEdit
        'Перед редактированием
        Try
            Select Case e.Column.DataPropertyName
                Case "SpreadMode"
                    Dim comboEditor As GridComboBoxEditor = TryCast(e.Editor, GridComboBoxEditor)
                    If Not comboEditor Is Nothing Then
                        Dim itemsArray() As NameValuePair = Nothing
                        Dim idx As Integer = 0
                        ' The list is rebuilt from every PaymentSpreadMode value on each edit,
                        ' with localized names. The array grows by one element per value.
                        For Each spreadMode As Integer In CType([Enum].GetValues(GetType(DALREBEX_Constants.PaymentSpreadMode)), Integer())
                            ReDim Preserve itemsArray(idx)
                            itemsArray(idx) = New NameValuePair(DALREBEX_Constants.GetPaymentSpreadMode_LocName(spreadMode), spreadMode)
                            idx += 1
                        Next
                        ReDim Preserve itemsArray(idx - 1)

                        comboEditor.Populate(itemsArray)
                        ' DropDownList limits input to the listed modes, so the AfterEdit cast
                        ' always gets a defined value.
                        comboEditor.DropDownStyle = ComboBoxStyle.DropDownList
                    End If
            End Select
        Catch ex As Exception
            Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.SMR_BeforeEdit_ex)
            e.Cancel = True
        End Try
    End Sub
    Private Sub SGrid_GOP_AfterEdit(sender As Object, e As GridAfterEditEventArgs) Handles SGrid_GOP.AfterEdit
        'После редактирования
        Dim AwaitNewEvents As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If AwaitNewEvents Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        Me.Cursor = Cursors.WaitCursor

        Try
            'Открываем New UndoTransaction
            Dim unGuid As Guid = Guid.NewGuid()
            ' The undo entry name starts with undo_pay_prfx. Button2_Undo relies on that prefix to
            ' undo only this form's actions.
            pj.Application.OpenUndoTransaction(DALREBEX_Constants.undo_pay_prfx + e.Column.DataPropertyName, unGuid)
            Dim _task As Microsoft.Office.Interop.MSProject.Task

            Select Case e.Column.DataPropertyName
                Case "SpreadMode"
                    e.Value = CType(e.Value, DALREBEX_Constants.PaymentSpreadMode)
                    ' The spread-mode dialog opens only when the subcontractor has assignments. It
                    ' receives the chosen mode and the contract text.
                    If SubConAssignments.Count > 0 Then
                        Using FormSM As New DALREBEX_Grid_Payments_SpreadMode(e.Value, e.Row.Cells(Dogovor.Index).Text)
                            FormSM.ShowDialog(Me)
                        End Using
                    End If
                Case "PayFixed"
                    Try
                        ' PayFixed_changing returns True on failure, and that cancels the edit.
                        e.Cancel = PayFixed_changing(e.Row, e.Value = CheckState.Checked) 'Изменение характера Платежа
                        IsPasted = e.Cancel
                    Catch
                        MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_Prorated, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End Try

                Case "PayName_Nested"
                    'Переименовываем Задачу на основании найденного Платежа
                    _task = pj.Tasks.Item(CLng(e.Row.GetCellValue(e.Row.Grid.Columns.Item("TaskID_Nested")))) 'Находим Задачу, указанную в строке
                    ' Blank names are refused, and summary tasks are never renamed.
                    If Not String.IsNullOrEmpty(e.Value) AndAlso Not String.IsNullOrWhiteSpace(e.Value) AndAlso Not _task.Summary Then 'Проверям значение на пустоту и безопасность имении Задачи
                        _task.Name = e.Value.ToString 'Переименовываем Задачу
                    Else
                        e.Cancel = True
                    End If
                Case "PayStart_Nested"
                    _task = pj.Tasks.Item(CLng(e.Row.GetCellValue(e.Row.Grid.Columns.Item("TaskID_Nested")))) 'Находим Задачу, указанную в строке
                    ' Only a non-summary task at 0% complete can be moved. Any other task keeps
                    ' its start date.
                    If Not _task.Summary AndAlso _task.PercentComplete = 0 Then
                        'Только для обычных, негрупповых задач и если Задача не начата (0% Выполнения)
                        _task.Start = e.Value
                    Else
                        e.Cancel = True
                    End If
                Case "PayValue_Nested"
                    _task = pj.Tasks.Item(CLng(e.Row.GetCellValue(e.Row.Grid.Columns.Item("TaskID_Nested")))) 'Находим Задачу, указанную в строке
                    Dim NewCost As Double
                    ' The value is parsed in the current culture. When the owner's ChangePaid
                    ' returns True the edit is cancelled; otherwise the cell takes the parsed
                    ' number.
                    If Double.TryParse(Trim(e.Value), NewCost) Then
                        Dim form As DALREBEX_Grid_Payments = CType(Me.Owner, DALREBEX_Grid_Payments)
                        If form.ChangePaid(_task, "cost10", NewCost.ToString) Then
                            e.Cancel = True
                        Else
                            e.Value = NewCost
                        End If
                    Else
                        e.Cancel = True
                    End If
            End Select

            pj.Application.CloseUndoTransaction()
            Button2_Undo.Enabled = True 'Разрешаем отменить изменения

        Catch ex As Exception
            pj.Application.CloseUndoTransaction()
            MsgBox(My.Resources.DALREBEXLoc_messages.AfterEdit_ex, MsgBoxStyle.Critical)
            e.Cancel = True
        End Try

        If AwaitNewEvents Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True

        ' Other open grids are refreshed only when the edit was accepted.
        If Not e.Cancel Then DALREBEX_Handlers.OpenedFormsGridUpdate(pj)
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' This handles ValueParsing and shares its name with the AfterEdit handler through a different
    ''' argument type. Only PayFixed is acted on here, in its own undo transaction, unless AfterEdit
    ''' has just applied it; a value that cannot be applied is refused.
    ''' </summary>
    Private Sub SGrid_GOP_AfterEdit(sender As Object, e As GridValueTransformingEventArgs) Handles SGrid_GOP.ValueParsing
        'После редактирования
        If Not IsPasted Then
            IsPasted = True
            Exit Sub
        End If
        Dim AwaitNewEvents As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If AwaitNewEvents Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        Me.Cursor = Cursors.WaitCursor

        Try
            'Открываем New UndoTransaction
            Dim unGuid As Guid = Guid.NewGuid()
            pj.Application.OpenUndoTransaction(DALREBEX_Constants.undo_pay_prfx + e.Column.DataPropertyName, unGuid)

            Select Case e.Column.DataPropertyName
                Case "PayFixed"
                    Try
                        e.Cancel = PayFixed_changing(e.Row, e.Value = CheckState.Checked) 'Изменение характера Платежа
                    Catch
                        MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_Prorated, MsgBoxStyle.Exclamation)
                        e.Cancel = True
                    End Try

            End Select

            pj.Application.CloseUndoTransaction()
            Button2_Undo.Enabled = True 'Разрешаем отменить изменения

        Catch ex As Exception
            MsgBox(My.Resources.DALREBEXLoc_messages.AfterEdit_ex, MsgBoxStyle.Critical)
        End Try

        If AwaitNewEvents Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True

        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Returns True if setting Estimated failed. The suppression flag is restored either way.
    ''' </summary>
    Private Function PayFixed_changing(row As GridRow, Estimated As Boolean) As Boolean
        'Изменение признака фиксированности Платежа; возвращает True при ошибке
        Dim AwaitNewEvents As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        PayFixed_changing = False
        If AwaitNewEvents Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

        Try
            pj.Tasks.Item(CLng(row.GetCellValue(row.Grid.Columns.Item("TaskID_Nested")))).Estimated = Estimated
        Catch
            PayFixed_changing = True
        End Try

        If AwaitNewEvents Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
    End Function
    Private Sub CTMenuStrip1_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles CTMenuStrip1.Opening
        'Открытие контекстного меню
        Try
            ' The menu is offered only for exactly one selected cell.
            If Me.SGrid_GOP.ActiveGrid.SelectedElementCount = 1 AndAlso Me.SGrid_GOP.ActiveGrid.SelectedElements(0).GetType Is GetType(GridCell) Then
                Dim _cell As GridCell = DirectCast(Me.SGrid_GOP.ActiveGrid.SelectedElements(0), GridCell)
                'Проверяем активность Dogovor-row (Select One: пустой = All-rows)
                If Not _cell.Grid.IsNested Then
                    e.Cancel = True 'Запрещаем открытие CTMenuStrip1
                Else
                    'Проверка на задачу, в которой лежит Платеж
                    Dim _task As Microsoft.Office.Interop.MSProject.Task = pj.Tasks.Item(CLng(_cell.ParentRow.GetCellValue(_cell.ParentRow.Grid.Columns.Item("TaskID_Nested"))))

                    Select Case _cell.ParentColumn.DataPropertyName
                        Case "PayName_Nested"
                            'Тип записи - Платеж (Возможно добавление/удаление Платежей)
                            CTMenuStrip1.Items.Item(0).Visible = False 'Disable Add Task
                            CTMenuStrip1.Items.Item(1).Visible = False 'Disable Delete Task

                        Case Else
                            'Другие строки в Grid выбирать нельзя
                            e.Cancel = True
                    End Select
                End If
            Else
                'Блокируем меню для неопознанного типа строк
                e.Cancel = True
            End If
        Catch
            e.Cancel = True
        End Try
    End Sub
    Private Sub TSMI_1_AddTask_Click(sender As Object, e As EventArgs) Handles TSMI_1_AddTask.Click
    End Sub
    Private Sub TSMI_2_DeleteTask_Click(sender As Object, e As EventArgs) Handles TSMI_2_DeleteTask.Click
        Dim AwaitNewEvents As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow 'Проверяем активность запрета на события проекта
        If AwaitNewEvents Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

        'Пользователь выбрал Удалить Задачу с Назначением
        Try
            Dim _task As Microsoft.Office.Interop.MSProject.Task
            Dim _cell As GridCell = DirectCast(Me.SGrid_GOP.ActiveGrid.SelectedElements(0), GridCell) 'Загружаем выбранную ячейку
            ' Every early exit jumps to Ending, so the suppression flag is always restored.
            If Not _cell.Grid.IsNested Then GoTo Ending
            _task = pj.Tasks.Item(CLng(_cell.ParentRow.GetCellValue(_cell.ParentRow.Grid.Columns.Item("TaskID_Nested")))) 'Находим Задачу, указанную в строке
            If _task Is Nothing OrElse MsgBox(String.Format("Вы действительно хотите удалить Задачу '{0}'?", _task.Name), MsgBoxStyle.YesNo, "!") <> MsgBoxResult.Yes Then GoTo Ending

            Dim form As DALREBEX_Grid_Payments = CType(Me.Owner, DALREBEX_Grid_Payments)
            ' Deleting the owner's own inTask closes the owner instead of reloading, since its
            ' task no longer exists.
            If _task.UniqueID = form.inTask.UniqueID Then
                'Closing - Удаление от сюда
                _task.Delete()
                form.Close()
            Else
                _task.Delete()

                'Обновляем форму
                DALREBEX_Grid_Payments_LoadRefresh.TaskListLoadPayments(form.inTask, form) 'Обновляем родительская форма
                GOP_load()
                DALREBEX_Handlers.OpenedFormsGridUpdate(pj) 'Обновляем Grid, Custom Field
            End If
        Catch ex As Exception
            Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.SMR_DelRes_ex)
        End Try

Ending:
        If AwaitNewEvents Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
    End Sub
    Private Sub Button2_Undo_Click(sender As Object, e As EventArgs) Handles Button2_Undo.Click
        'Отменяем действия на форме Платежи
        Dim action_form As Form = Form.ActiveForm
        Button2_Undo.Enabled = False

        ' GetUndoListItem(1) is the most recent undo entry. It is undone only if it came from this
        ' form, so other forms' changes are never undone here.
        If pj.Application.GetUndoListCount > 0 AndAlso pj.Application.GetUndoListItem(1).StartsWith(DALREBEX_Constants.undo_pay_prfx) Then
            CType(pj.Application, Microsoft.Office.Interop.MSProject.Application).Undo(1) 'Отменяем последнее действие на форме ProjectListPayments
            DALREBEX_Handlers.OpenedFormsGridUpdate(pj) 'Обновляем Grid, Custom Field
            action_form.Focus()

            If pj.Application.GetUndoListCount > 0 Then
                Dim next_action As String = pj.Application.GetUndoListItem(1) 'Получем следующее действие (если есть)
                Dim form As DALREBEX_Grid_Payments = CType(Me.Owner, DALREBEX_Grid_Payments)
                DALREBEX_Grid_Payments_LoadRefresh.TaskListLoadPayments(form.inTask, form) 'Обновляем родительская форма
                GOP_load()
                DALREBEX_Handlers.OpenedFormsGridUpdate(pj) 'Обновляем Grid, Custom Field
                ' The button is enabled again only if the next undo entry is also one of this
                ' form's.
                If next_action.StartsWith(DALREBEX_Constants.undo_pay_prfx) Then Button2_Undo.Enabled = True 'Разрешаем cледующий отмены действия
            End If
        End If
    End Sub

#End Region

End Class
