' Builds and handles the grid form's context-menu entries for subcontractor selection, resource
' assignment and deletion, and unit-of-measure changes, working directly on the project object pj
' and its task assignments. ShowSubcontractorContextMenu fills the supplier submenu from the
' project's resources, while TSMI32_FromResList_changed resolves the clicked item to a resource
' and passes it to AssignResource, which creates the assignment, fills its custom fields and adds
' a row to the nested resource grid. The assignment and delete handlers turn off
' DALREBEX_Handlers.AsgBeforeChangeEventAllow while they edit assignments and turn it back on only
' if it was on before. Both edit paths end by calling DALREBEX_Handlers.OpenedFormsGridUpdate so
' that other open forms pick up the change.
Imports System.Drawing
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports System.Data
Imports Microsoft.Office.Interop.MSProject
Imports Constr = ConstructionProject
Imports MPJ = Microsoft.Office.Interop.MSProject

Partial Public Class DALREBEX_Grid_SMR
    Inherits System.Windows.Forms.Form

#Region "Столбцы таблицы"

#End Region

#Region "Управляющие переменные"

#End Region

#Region "Элементы управления"

#End Region

#Region "Контекстное меню"

    ''' <summary>
    ''' Shows only the supplier-change entry of the context menu and rebuilds its submenu from the
    ''' project's material resources that qualify as subcontractors and are not yet on SelTask.
    ''' Above 30 candidates the submenu is grouped by first letter. A first entry is then added,
    ''' depending on whether the project is an enterprise one.
    ''' </summary>
    Private Sub ShowSubcontractorContextMenu(ByVal SelTask As MPJ.Task)

        ' Настраиваем контекстное меню
        ContextMenuStrip1.Items(0).Visible = False
        ' Of the first eight menu items only index 1 stays visible. Items past index 7, if any,
        ' keep their current visibility.
        ContextMenuStrip1.Items(1).Visible = True
        ContextMenuStrip1.Items(2).Visible = False
        ContextMenuStrip1.Items(3).Visible = False
        ContextMenuStrip1.Items(4).Visible = False
        ContextMenuStrip1.Items(5).Visible = False
        ContextMenuStrip1.Items(6).Visible = False
        ContextMenuStrip1.Items(7).Visible = False

        ' The submenu is rebuilt on every call, so old entries, tooltip and colour are reset first
        ' to keep repeated openings from piling up items.
        TSMI2_ChngSupplier.DropDownItems.Clear()
        TSMI2_ChngSupplier.ToolTipText = ""
        TSMI2_ChngSupplier.ForeColor = SystemColors.ControlText

        TSMI2_ChngSupplier.Text = My.Resources.DALREBEXLoc_strings.cm_SMR_Subcontr_ch

        ' PrjIsEnterprise selects which filter is used below. isEnterpriseFieldAvailable becomes
        ' True only when the field lookup at the next step throws.
        Dim PrjIsEnterprise = False
        Dim isEnterpriseFieldAvailable = False

        Dim isSCField As Long

        ' Если проект корпоративный
        If pj.Type = MPJ.PjProjectType.pjProjectTypeEnterpriseCheckedOut OrElse pj.Type = MPJ.PjProjectType.pjProjectTypeEnterpriseReadOnly Then
            Try
                ' Resolves the custom resource field named by DALREBEX_Constants.Flag17_Res to its
                ' field constant. If the lookup throws, enterprise resources are judged by Flag17
                ' below instead of by this field.
                isSCField = pj.Application.FieldNameToFieldConstant(DALREBEX_Constants.Flag17_Res, PjFieldType.pjResource)
            Catch
                isEnterpriseFieldAvailable = True
            End Try
            PrjIsEnterprise = True
        End If

        ' Формируем таблицу с имеющимися субподрядчиками
        Using dt_res As New DataTable("ResToBeSelected")
            ' Name becomes the menu item text and Notes its tooltip.
            dt_res.Columns.Add("ResName", GetType(String))  ' Column 0
            dt_res.Columns.Add("Notes", GetType(String))    ' Column 1

            Dim r As MPJ.Resource

            ' Обрабатываем таблицу всех ресурсов на предмет наличия подходящих записей
            For Each r In pj.Resources
                ' Если ресурс существует, он не свободный, его имя не пустое, материального типа и включён в проект, то...
                If Not r Is Nothing AndAlso Not r.Budget AndAlso Not String.IsNullOrEmpty(r.Name) AndAlso DALREBEX_PjServer.ResourceBelongsToProject(pj, r) AndAlso r.Type = PjResourceTypes.pjResourceTypeMaterial Then
                    ' проверяем - не назначен ли ресурс на выбранное задание
                    Dim ResAlreadyAssigned = False
                    ' Если это не суммарное задание, то проверяем - не назначен ли на него уже этот ресурс
                    If Not SelTask.Summary Then
                        ' Matches on ResourceID. Summary tasks skip this check, so every
                        ' qualifying resource is listed for them.
                        For Each a As MPJ.Assignment In SelTask.Assignments
                            If a.ResourceID = r.ID Then
                                ResAlreadyAssigned = True
                                Exit For
                            End If
                        Next
                    End If
                    ' Если ресурс не был назначен, то добавляем его в таблицу назначаемых ресурсов
                    If Not ResAlreadyAssigned Then
                        ' Enterprise resources with a resolved field are included unless the
                        ' field's text is one of the three listed "no" values. All other
                        ' resources, and enterprise ones when the lookup failed, are included only
                        ' when Flag17 is set.
                        If PrjIsEnterprise Then
                            If r.Enterprise AndAlso Not isEnterpriseFieldAvailable Then
                                Dim isSC As String
                                ' GetField returns the field's display text, so the comparison
                                ' below is against that text and not against a boolean.
                                isSC = CStr(r.GetField(CType(isSCField, PjField)))
                                If isSC <> "Нет" AndAlso isSC <> "No" AndAlso isSC <> "Ні" Then
                                    Dim nrow As DataRow = dt_res.NewRow()
                                    nrow("ResName") = r.Name
                                    nrow("Notes") = r.Notes
                                    dt_res.Rows.Add(nrow)
                                End If
                            ElseIf r.Flag17 Then
                                Dim nrow As DataRow = dt_res.NewRow()
                                nrow("ResName") = r.Name
                                nrow("Notes") = r.Notes
                                dt_res.Rows.Add(nrow)
                            End If
                        Else
                            If r.Flag17 Then
                                Dim nrow As DataRow = dt_res.NewRow()
                                nrow("ResName") = r.Name
                                nrow("Notes") = r.Notes
                                dt_res.Rows.Add(nrow)
                            End If
                        End If
                    End If
                End If
            Next

            ' Sorting applies only to DefaultView. Both loops below walk the view, so the items
            ' come out alphabetical while dt_res.Rows keeps insertion order.
            dt_res.DefaultView.Sort = "ResName"
            ' Example: with 31 names such as "Alpha", "apex" and "Beta", the menu gets group items
            ' "A" (holding Alpha and apex) and "B". With 30 or fewer names the list stays flat.
            If dt_res.Rows.Count > 30 Then

                For Each drv As Object In dt_res.DefaultView
                    Try
                        ' First letter, upper-cased, so names differing only in case share one
                        ' group.
                        Dim n As Char = Char.ToUpper(drv("ResName").ToString.First)
                        Dim m As ToolStripDropDownItem = Nothing
                        ' A group is filled completely when it is created, so finding an existing
                        ' one means the current row is already listed and nothing more is done.
                        For Each tsi As ToolStripDropDownItem In TSMI2_ChngSupplier.DropDownItems
                            If Char.ToUpper(tsi.Text.First) = n Then
                                m = tsi
                                Exit For
                            End If
                        Next

                        If m Is Nothing Then
                            ' Clicks on entries inside a letter group are raised on that group's
                            ' DropDownItemClicked, so each group gets its own handler attachment.
                            Dim tsi As ToolStripDropDownItem = CType(TSMI2_ChngSupplier.DropDownItems.Add(n), ToolStripDropDownItem)
                            AddHandler tsi.DropDownItemClicked, AddressOf TSMI2_ChngSupplier_Changed

                            ' The DataTable LIKE filter is case-insensitive by default, so "apex"
                            ' falls into group "A" together with "Alpha", sorted by name.
                            Dim filteredRows() As DataRow = dt_res.Select(String.Format("ResName LIKE '{0}%'", n), "ResName")
                            For Each fr As DataRow In filteredRows
                                tsi.DropDownItems.Add(fr.Item("ResName")).ToolTipText = fr.Item("Notes")
                            Next

                        End If

                    Catch ex As Exception
                    End Try
                Next

            Else

                For Each drv As Object In dt_res.DefaultView
                    Try
                        ' Any failure while adding a single entry is swallowed, so that entry is
                        ' skipped and the rest are still added.
                        TSMI2_ChngSupplier.DropDownItems.Add(drv("ResName")).ToolTipText = drv("Notes")
                    Catch ex As Exception
                    End Try
                Next

            End If

            ' Checked before the extra first entry is inserted, so the hint appears only when no
            ' resource entries were added.
            If TSMI2_ChngSupplier.HasDropDownItems Then
                TSMI2_ChngSupplier.ToolTipText = ""
            Else
                TSMI2_ChngSupplier.ToolTipText = My.Resources.DALREBEXLoc_strings.cm_AddSubContRes
            End If

            ' Разделитель
            Dim TSS1 As New ToolStripSeparator

            ' Если проект корпоративный:
            If PrjIsEnterprise Then

                ' The Name "_GetFromResCenter" is what a click handler can match on, because Text
                ' is localized. The entry goes at index 0 with a separator at index 1, above the
                ' resource entries.
                Dim TSMI2_getres_SC As New ToolStripMenuItem With
                        {.Text = My.Resources.DALREBEXLoc_strings.cm_SelResCentre, .Name = "_GetFromResCenter", .ToolTipText = My.Resources.DALREBEXLoc_strings.cm_ttEntChngSupplier, .Image = My.Resources.DALREBEX_Resources.BuildTeam}
                TSMI2_ChngSupplier.DropDownItems.Insert(0, TSMI2_getres_SC)
                TSMI2_ChngSupplier.DropDownItems.Insert(1, TSS1)

                ' Если проект не корпоративный:
            Else

                ' Опция "Создать нового субподрядчика"
                Dim TSMI2_greate_SC As New ToolStripMenuItem With
                        {.Text = My.Resources.DALREBEXLoc_strings.cm_SMR_Subcontr_cr, .Name = "_GreateLocalSC", .ToolTipText = My.Resources.DALREBEXLoc_strings.cm_SMR_ttSubcontr_cr, .Image = My.Resources.DALREBEX_Resources.AddSC}
                ' The same layout as the enterprise case, with the entry named "_GreateLocalSC".
                TSMI2_ChngSupplier.DropDownItems.Insert(0, TSMI2_greate_SC)
                TSMI2_ChngSupplier.DropDownItems.Insert(1, TSS1)

            End If

        End Using

    End Sub

#End Region

#Region "Обработчики событий контекстных меню"


    ''' <summary>
    ''' Reacts only to the Enter key. The typed text is applied only if CheckAndAddMeasure accepts
    ''' it, and then the dropdown and the whole menu are closed. Any exception is swallowed without
    ''' a message.
    ''' </summary>
    Private Sub NewML_Entered(ByVal sender As Object, ByVal e As KeyEventArgs)

        ' Код выполняется при вводе новой единицы измерения в выпадающем списке измерений

        Try

            If e.KeyCode = Keys.Enter Then

                Dim StringVal = CType(sender, ToolStripTextBox).Text

                If DALREBEX_Main.CheckAndAddMeasure(StringVal, pj) Then
                    TSMI1_ChngMeasure.HideDropDown()

                    SetMeasure(StringVal)
                    ContextMenuStrip1.Hide()
                Else
                    MsgBox(My.Resources.DALREBEXLoc_messages.WrongML, vbExclamation + vbOKOnly, "!")
                End If

            End If

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "УТИЛИТЫ"

#Region "Обработчики событий в таблице"


    ''' <summary>
    ''' Dispatches on the clicked item's Name. "_GreateLocalMT" opens a creation dialog,
    ''' "_AssignMany" opens a multi-select dialog, and any other item is looked up as a resource by
    ''' its text.
    ''' </summary>
    Private Sub TSMI32_FromResList_changed(sender As Object, e As ToolStripItemClickedEventArgs) Handles TSMI32_FromResList.DropDownItemClicked

        ' Данный код выполняется при выборе сметчиком ресурса из списка выпадающего меню:

        Dim AllowBeforeTaskChanging As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow

        ' The flag is cleared only if it was set, and the last line restores it only in that case.
        ' Because the Try catches everything, the restore still runs after an error.
        If AllowBeforeTaskChanging Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

        Try

            ' Acts on the first selected element, which must be a grid cell. In a nested
            ' (assignment) grid the task is read from the "TaskID_Nested" column.
            Dim SelCell = CType(SGrid_SMR.ActiveGrid.SelectedElements(0), WinFrame.WinGrid.GridCell)

            Dim SelTask As MPJ.Task

            If Not SelCell.Grid.IsNested Then
                SelTask = pj.Tasks.UniqueID(CLng(SelCell.ParentRow.GetCellValue(SelCell.ParentRow.Grid.Columns("TaskID"))))
            Else
                SelTask = pj.Tasks.UniqueID(CLng(SelCell.ParentRow.GetCellValue(SelCell.ParentRow.Grid.Columns("TaskID_Nested"))))
            End If

            Dim resToAssign As Resource = Nothing

            ' Если сметчик выбрал в выпадающем списке опцию создания ресурса:
            If e.ClickedItem.Name = "_GreateLocalMT" Then

                ' If the dialog is closed without creating a resource, resToAssign stays Nothing
                ' and AssignResource does nothing.
                Using FormOfMTCreating As New DALREBEX_CreatingLocResMT(pj)
                    FormOfMTCreating.ShowDialog()

                    ' Если ресурс был создан, то:
                    If FormOfMTCreating.resHasBeenCreated Then
                        resToAssign = FormOfMTCreating.CreatedRes  ' Сохраняем ссылку на него в новую переменную
                    End If
                End Using

                AssignResource(resToAssign, SelTask, SelCell)

                ' Если выбрано назначение нескольких ресурсов
            ElseIf e.ClickedItem.Name = "_AssignMany" Then
                ' Определяем задание, на которое будет назначен ресурс
                If Not SelCell.Grid.IsNested Then
                    SelTask = pj.Tasks.UniqueID(CLng(SelCell.ParentRow.GetCellValue(SelCell.ParentRow.Grid.Columns("TaskID"))))
                Else
                    SelTask = pj.Tasks.UniqueID(CLng(SelCell.ParentRow.GetCellValue(SelCell.ParentRow.Grid.Columns("TaskID_Nested"))))
                End If

                Dim ListOfGreatedAssignment As List(Of Resource)

                ' Запускаем форму со списком ресурсов
                Using assign_many As New ResSelection(SelTask)
                    assign_many.ShowDialog()
                    ' The list is read before the Using block disposes the dialog.
                    ListOfGreatedAssignment = assign_many.ResListToAssign
                End Using

                If ListOfGreatedAssignment.Count > 0 Then
                    For Each r As Resource In ListOfGreatedAssignment
                        AssignResource(r, SelTask, SelCell)
                    Next
                End If

            Else
                ' просто ресурс

                For Each r As Resource In pj.Resources
                    ' Ищем ресурс, который существует, не свободный, включён в проект и имеет выбранное имя
                    If Not r Is Nothing AndAlso Not r.Budget AndAlso Not String.IsNullOrEmpty(r.Name) AndAlso DALREBEX_PjServer.ResourceBelongsToProject(pj, r) AndAlso r.Name = e.ClickedItem.Text Then
                        ' Exact, case-sensitive match on the item text, and the first match wins.
                        ' With no match resToAssign stays Nothing and no assignment is made.
                        resToAssign = r
                        Exit For
                    End If
                Next

                AssignResource(resToAssign, SelTask, SelCell)

            End If

        Catch ex As Exception
            ' The localized template receives a line break as {0} and the exception message as
            ' {1}.
            Dim msg = String.Format(My.Resources.DALREBEXLoc_messages.SMR_FormResList_ex, vbCrLf, ex.Message)
            MsgBox(msg, vbCritical + vbOKOnly)
        End Try

        If AllowBeforeTaskChanging Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True

    End Sub


    ''' <summary>
    ''' Adds ResToAssign to SelTask unless it is already assigned, fills the new assignment's custom
    ''' fields according to the resource type, zeroes several cost fields and inserts a row into the
    ''' nested grid under the selected cell. A Nothing resource or task makes the call a no-op, with
    ''' no grid refresh.
    ''' </summary>
    Private Sub AssignResource(ByVal ResToAssign As MPJ.Resource, ByVal SelTask As MPJ.Task, ByVal SelCell As WinFrame.WinGrid.GridCell)

        ' Проверяем, назначен ли уже данный ресурс
        If ResToAssign IsNot Nothing AndAlso SelTask IsNot Nothing Then
            Dim ResAlreadyAssigned = False
            For Each a As MPJ.Assignment In SelTask.Assignments
                ' Compares resource IDs, so the same resource is never assigned twice to one task.
                If a.Resource.ID = ResToAssign.ID Then
                    ResAlreadyAssigned = True
                    Exit For
                End If
            Next

            ' Если ресурс ещё не был назначен, то добавляем его в задание
            If Not ResAlreadyAssigned Then
                ' -----------  ВСПОМОГАТЕЛЬНЫЕ ПЕРЕМЕННЫЕ НАЗНАЧЕНИЯ

                Dim TaskEffortDriven As Boolean = SelTask.EffortDriven

                ' А) Для борьбы с "Зеленым тупиком"
                If SelTask.Type <> PjTaskFixedType.pjFixedWork AndAlso SelTask.EffortDriven Then
                    ' With effort-driven scheduling on, Project keeps the task's total work
                    ' constant and spreads it over the new resource. Switching it off for the Add
                    ' keeps existing assignments unchanged; fixed-work tasks are left alone.
                    SelTask.EffortDriven = False
                End If

                ' The first argument is omitted, so the assignment is created for SelTask itself.
                Dim newasg = SelTask.Assignments.Add(, ResToAssign.ID)

                ' Б) Возвращаем исходное состояние задания, если изменяли его
                If SelTask.Type <> PjTaskFixedType.pjFixedWork AndAlso TaskEffortDriven.Equals(SelTask.EffortDriven) = False Then
                    ' Restored only when the earlier step actually changed it.
                    SelTask.EffortDriven = TaskEffortDriven
                End If

                newasg.Flag16 = True    ' Помечаем назначение как рассчитывающееся

                Dim CoEf As Double = 0
                If ResToAssign.Type = MPJ.PjResourceTypes.pjResourceTypeMaterial Then ' Если назначение сделано на материал

                    ' For a material resource, Work over WorkScaler is the quantity in material
                    ' units, rounded to 4 places.
                    newasg.Number20 = Math.Round(newasg.Work / WorkScaler, 4)

                    ' - - проходим по всем назначениям, чтобы найти созданное...
                    For Each asgbuf As MPJ.Assignment In SelTask.Assignments
                        ' Finds the same assignment in the task's collection by Index and writes
                        ' the fields through that reference. newasg is then pointed at it for the
                        ' steps that follow.
                        If asgbuf.Index = newasg.Index Then

                            Try
                                ' A failure here only shows a warning naming the resource and its
                                ' label, and the rest of the setup continues.
                                asgbuf.Text30 = ResToAssign.MaterialLabel
                                newasg.Text30 = ResToAssign.MaterialLabel
                                newasg.Text28 = ResToAssign.MaterialLabel
                            Catch
                                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_FormResList, asgbuf.Resource.MaterialLabel, asgbuf.ResourceName, vbCrLf), vbExclamation, My.Resources.DALREBEXLoc_messages.SMR_FormResList_title)
                            End Try

                            ' Number20 is copied so both references hold the value computed above.
                            asgbuf.Number20 = newasg.Number20 ' присваиваем код, чтобы затем мог отыскать ссылку на объект

                            ' настраиваем наименование ресурса у назначения (Текст23)
                            If SelTask.Number20 <> 0 Then CoEf = Math.Round(asgbuf.Number20 / SelTask.Number20, 4)
                            ' Example: assignment Number20 12.5 and task Number20 5 give CoEf 2.5
                            ' and Text23 "2.5 <assignment unit>/<task unit>". When the task's
                            ' Number20 is 0, CoEf stays 0. ToString uses the current culture's
                            ' decimal separator.
                            asgbuf.Text23 = String.Format("{0} {1}/{2}", CoEf.ToString, asgbuf.Text30, SelTask.Text30)

                            asgbuf.Text28 = ResToAssign.MaterialLabel
                            asgbuf.Flag16 = True    ' Помечаем назначение как рассчитывающееся

                            newasg = asgbuf
                            Exit For
                        End If
                    Next

                ElseIf ResToAssign.Type = MPJ.PjResourceTypes.pjResourceTypeWork Then ' Если хотят назначить трудовой ресурс, то конвертируем единицы измерения

                    ' - - пытаемся сконвертировать единицы измерения, если ресурс трудового типа
                    ConstructionProject.DALREBEX_Main.CheckAndAddMeasure(WorkUnits, pj)

                    ' The work unit is registered with CheckAndAddMeasure before it is written to
                    ' Text30.
                    newasg.Text30 = WorkUnits
                    ' Example: Work 480 with a WorkScaler of 60 would give Number20 8.
                    newasg.Number20 = Math.Round(newasg.Work / WorkScaler, 4)

                    ' - - проходим по всем назначениям, чтобы найти созданное...
                    For Each asgbuf As MPJ.Assignment In SelTask.Assignments
                        If asgbuf.Index = newasg.Index Then ' Если нашли...

                            asgbuf.Text30 = WorkUnits ' присваиваем новые Ед.Изм.
                            asgbuf.Number20 = newasg.Number20 ' присваиваем код, чтобы затем мог отыскать ссылку на объект
                            asgbuf.Flag16 = True    ' Помечаем назначение как рассчитывающееся

                            ' настраиваем наименование ресурса у назначения (Текст23)
                            If SelTask.Number20 <> 0 Then CoEf = Math.Round(asgbuf.Number20 / SelTask.Number20, 4)
                            asgbuf.Text23 = String.Format("{0} {1}/{2}", CoEf.ToString, WorkUnits, SelTask.Text30)

                            ' возвращаем назначение
                            newasg = asgbuf
                            ' Resource types other than material and work skip both branches and
                            ' get only the cost reset and grid row below.
                            Exit For
                        End If
                    Next
                End If

                ' - - настраиваем оставшиеся параметры возвратом ссылки на назначение из оператора IF
                newasg.Cost2 = 0
                ' These cost fields are zeroed before SetdResCostAsgValuesEqualToTask runs on the
                ' new assignment.
                newasg.Cost3 = 0
                newasg.Cost4 = 0
                newasg.Cost5 = 0
                newasg.Cost6 = 0
                newasg.Cost8 = 0
                newasg.Cost7 = 0

                ConstructionProject.DALREBEX_Main.SetdResCostAsgValuesEqualToTask(newasg)

                ' Добавляем назначение в таблицу:
                If SelCell.Grid.IsNested Then
                    ' When the selection is already inside a nested grid, the row is added to that
                    ' grid's parent nested row.
                    ConstructionProject.DALREBEX_Grid_SMR_LoadRefresh.AddNestedRow(DirectCast(SelCell.Grid.ParentElement, WinFrame.WinGrid.NestedGridRow), newasg)
                Else
                    If SelCell.ParentRow.HasRows Then
                        ' For a task row that already has a nested grid, the row is appended to
                        ' its first nested row. Otherwise a nested row is created, filled and
                        ' attached.
                        ConstructionProject.DALREBEX_Grid_SMR_LoadRefresh.AddNestedRow(CType(SelCell.ParentRow.NestedRows(0), WinFrame.WinGrid.NestedGridRow), newasg)
                    Else
                        Dim NewNested = ConstructionProject.DALREBEX_Grid_SMR_LoadRefresh.GreateNewNestedRow()
                        ConstructionProject.DALREBEX_Grid_SMR_LoadRefresh.AddNestedRow(NewNested, newasg)
                        SelCell.ParentRow.NestedRows.Add(NewNested)
                    End If

                    ' Expanded so the new assignment row is visible right away.
                    SelCell.ParentRow.Expanded = True
                End If

            End If

            ' Обновляем форму
            DALREBEX_Handlers.OpenedFormsGridUpdate(pj)

        End If

    End Sub


    ''' <summary>
    ''' Works only when the selected cell is in a nested (assignment) grid. Deletion happens after a
    ''' Yes in the confirmation box, and the same flag guard as in the assignment handler applies.
    ''' </summary>
    Private Sub TSMI4_DeleteResource_Сlick(sender As Object, e As EventArgs) Handles TSMI4_DeleteResource.Click

        Dim AllowBeforeTaskChanging As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow

        If AllowBeforeTaskChanging Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

        Try
            Dim SelCell = CType(SGrid_SMR.ActiveGrid.SelectedElements(0), WinFrame.WinGrid.GridCell)

            Dim SelTask As MPJ.Task
            Dim SelAssignment As MPJ.Assignment = Nothing

            ' Если пользователь выбрал строку с ресурсом, то
            If SelCell.Grid.IsNested Then
                ' СЧИТЫВАЕМ НОМЕР ЗАДАНИЯ
                SelTask = pj.Tasks.UniqueID(CLng(SelCell.ParentRow.GetCellValue(SelCell.ParentRow.Grid.Columns("TaskID_Nested"))))

                ' СЧИТЫВАЕМ НОМЕР НАЗНАЧЕНИЯ
                SelAssignment = ConstructionProject.DALREBEX_Grid_SMR_LoadRefresh.GetAssignmentByIndex(SelTask, CLng(SelCell.ParentRow.GetCellValue(SelCell.ParentRow.Grid.Columns("AssgID_Nested"))))

                If Not SelAssignment Is Nothing AndAlso MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMR_DelRes, SelAssignment.ResourceName, SelAssignment.TaskName), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    ' The Index is saved before Delete, because the assignment object cannot be
                    ' read afterwards.
                    Dim DelIndex As Long = SelAssignment.Index
                    SelAssignment.Delete()  ' Удаляем назначение
                    ' The host renumbers the task's later assignments, so their rows take the new Index as the load gives it.
                    For Each r As WinFrame.WinGrid.GridRow In SelCell.Grid.Rows
                        ' Example: rows with indices 1, 2 and 3, deleting 2, leaves 1 unchanged
                        ' and turns 3 into 2. The deleted row itself is not greater than DelIndex,
                        ' so it is not changed.
                        If CLng(r.GetCellValue(r.Grid.Columns("AssgID_Nested"))) > DelIndex Then r.SetCellValue(r.Grid.Columns("AssgID_Nested"), CLng(r.GetCellValue(r.Grid.Columns("AssgID_Nested"))) - 1)
                    Next
                    ' Removed after renumbering, and before the task's incoming and outgoing costs
                    ' are recalculated.
                    SelCell.ParentRow.Remove()  ' и соответствующую строку из ресурсной таблицы
                    DALREBEX_Grid_SMR_LoadRefresh.ItemCostInRecalculate(SelTask)
                    DALREBEX_Grid_SMR_LoadRefresh.ItemCostOUTRecalculate(SelTask)

                    DALREBEX_Handlers.OpenedFormsGridUpdate(pj)

                End If
            End If

        Catch ex As Exception
            Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.SMR_DelRes_ex)
        End Try

        If AllowBeforeTaskChanging Then DALREBEX_Handlers.AsgBeforeChangeEventAllow = True

    End Sub

    Private Sub TSMI31_FromProcurements_Click(sender As Object, e As EventArgs) Handles TSMI31_FromProcurements.Click
        ' Uses the first selected element of the active grid, which is cast to a grid cell.
        SetProcurement(CType(SGrid_SMR.ActiveGrid.SelectedElements(0), WinFrame.WinGrid.GridCell))
    End Sub

    ''' <summary>
    ''' Entry 0 of the measure submenu is a text box. Its Modified flag tells typed text, which is
    ''' validated and registered first, from a click on a listed unit, which is applied as is.
    ''' Exceptions are swallowed.
    ''' </summary>
    Private Sub TSMI1_ChngMeasure_Changed(sender As Object, e As ToolStripItemClickedEventArgs) Handles TSMI1_ChngMeasure.DropDownItemClicked

        Try

            ' Assumes entry 0 is a ToolStripTextBox. If it is not, the cast fails and the catch
            ' ends the handler silently.
            Dim tsmi_tb As ToolStripTextBox = CType(TSMI1_ChngMeasure.DropDownItems(0), ToolStripTextBox)

            If tsmi_tb.Modified Then
                ' Это НОВАЯ единица измерения:
                If DALREBEX_Main.CheckAndAddMeasure(tsmi_tb.Text, pj) Then
                    ' Сохраняем валидированные значения
                    SetMeasure(tsmi_tb.Text)
                Else
                    MsgBox(My.Resources.DALREBEXLoc_messages.WrongML, vbExclamation + vbOKOnly, "!")
                End If
            Else
                ' Это просто задание единицы измерения
                SetMeasure(e.ClickedItem.Text)
            End If

        Catch ex As Exception

        End Try

    End Sub

#End Region

#End Region

End Class
