' Exports the active Microsoft Project plan to a tab-separated XER text file in code page 1251.
' ButtonClick asks for a target file, opens a writer and passes it with the project to save. save
' writes a resource template with its date placeholders filled, then the PROJECT, PROJWBS, TASK
' and CALENDAR tables, and adds UDFTYPE and UDFVALUE unless SM.FieldSettings reports Empty. Each
' table goes through XerTableWriter, which writes its "%T" line when constructed, holds rows as
' dictionaries and writes the "%F" header and "%R" rows on Write. Summary tasks become WBS rows
' and leaf tasks become TASK rows, linked by a map from UniqueID to WBS id that is built before
' either table is written.
Imports System.Globalization
Imports Microsoft.Office.Interop
Imports System.IO
Imports System.Text
Imports System.Windows.Forms

''' <summary>
''' Each instance writes a table line as soon as it is created, so the next table's writer must be
''' created only after the previous one's Write, or the table blocks interleave in the stream.
''' </summary>
Public Class XerTableWriter
    Dim writer As StreamWriter
    ''' <summary>
    ''' Rows are kept until Write, because the column header depends on the union of keys across all
    ''' rows.
    ''' </summary>
    Dim dataRows As New List(Of Dictionary(Of String, String))
    ''' <summary>
    ''' Начинает таблицу
    ''' </summary>
    Public Sub New(ByRef fileWriter As StreamWriter, ByVal tableName As String)
        ' The stream is shared with the caller and with every other table writer, and this class
        ' never closes it.
        writer = fileWriter
        writer.WriteLine("%T" + vbTab + tableName)
    End Sub

    Private Sub writeHeader(columns As List(Of String))
        writer.Write("%F")
        For Each column As String In columns
            writer.Write(vbTab + column)
        Next
        ' Lines end with CRLF explicitly, whatever Environment.NewLine is.
        writer.Write(vbCrLf)
    End Sub

    Public Sub AddRow(ByVal row As Dictionary(Of String, String))
        dataRows.Add(row)
    End Sub

    ''' <summary>
    ''' Builds the column list in first-seen order across rows, then writes one tab-prefixed field
    ''' per column. For example, rows {a,b} and {b,c} give the header "%F a b c", and the second row
    ''' starts with an empty field for a.
    ''' </summary>
    Public Sub Write()
        'Составление полного списка колонок
        Dim allColumns As New List(Of String)
        For Each row As Dictionary(Of String, String) In dataRows
            For Each column As String In row.Keys
                ' List.Contains is a linear search, so a duplicated key is added only once.
                If Not allColumns.Contains(column) Then allColumns.Add(column)
            Next
        Next

        'Запись заголовка таблицы
        writeHeader(allColumns)

        'Запись строк
        For Each row As Dictionary(Of String, String) In dataRows
            writer.Write("%R")
            For Each column As String In allColumns
                writer.Write(vbTab)
                ' A column missing from this row still gets its tab, which keeps the fields
                ' aligned with the header.
                If row.ContainsKey(column) Then writer.Write(row(column))
            Next
            writer.Write(vbCrLf)
        Next
    End Sub
End Class

Public Class XerExport
    ''' <summary>
    ''' The whole export describes a single project and a single calendar, and every row that refers
    ''' to them uses these ids.
    ''' </summary>
    Const projectId As String = "1"
    Const calendarId As String = "1"
    Const defDateFormat As String = "yyyy-MM-dd HH:mm"

    ''' <summary>
    ''' Выгружает данные из программы в заданный поток
    ''' </summary>
    Private Shared Sub save(ByVal proj As MSProject.Project, ByVal outStream As StreamWriter)
        'Шаблон файла XER
        Dim xerTemplate As String = System.Text.Encoding.GetEncoding(1251).GetString(My.Resources.xerTemplate)

        'Подстановка дат (текущая и начальная).
        xerTemplate = xerTemplate.Replace("{CurrentDate}", Date.Now.ToString("yyyy-MM-dd"))
        ' One timestamp is taken so that the template placeholders and the PROJECT
        ' last_recalc_date carry the same value.
        Dim curDateStr = Date.Now.ToString(defDateFormat)
        xerTemplate = xerTemplate.Replace("{add_date}", curDateStr)
        xerTemplate = xerTemplate.Replace("{last_recalc_date}", curDateStr)
        ' The template is written before any table, so every table writer appends after it.
        outStream.Write(xerTemplate)

        'Выгрузка таблицы PROJECT
        Dim projectWriter As New XerTableWriter(outStream, "PROJECT")
        Dim projectData As New Dictionary(Of String, String)
        projectData("proj_id") = projectId
        ' Integer values assigned to this string dictionary are converted to text implicitly, so 1
        ' is stored as "1".
        projectData("fy_start_month_num") = 1
        projectData("chng_eff_cmp_pct_flag") = "N"
        projectData("rsrc_self_add_flag") = "Y"
        projectData("allow_complete_flag") = "Y"
        projectData("rsrc_multi_assign_flag") = "Y"
        projectData("ts_rsrc_mark_act_finish_flag") = "N"
        projectData("ts_rsrc_vw_inact_actv_flag") = "N"
        projectData("checkout_flag") = "N"
        projectData("project_flag") = "Y"
        projectData("step_complete_flag") = "N"
        projectData("cost_qty_recalc_flag") = "Y"
        projectData("sum_only_flag") = "N"
        projectData("batch_sum_flag") = "Y"
        projectData("name_sep_char") = "."
        projectData("def_complete_pct_type") = "CP_Drtn"
        ' Removes ".mpp" wherever it occurs in the name, not only at the end.
        projectData("proj_short_name") = proj.Name.Replace(".mpp", "")
        projectData("clndr_id") = calendarId
        projectData("task_code_base") = 1000
        projectData("task_code_step") = 10
        projectData("priority_num") = 10
        projectData("critical_drtn_hr_cnt") = 0
        projectData("def_cost_per_qty") = 0
        projectData("last_recalc_date") = curDateStr
        projectData("def_duration_type") = "DT_FixedRate"
        projectData("task_code_prefix") = "A"
        projectData("def_qty_type") = "QT_Hour"
        projectData("def_rate_type") = "COST_PER_QTY"
        projectData("add_act_remain_flag") = "Y"
        projectData("act_this_per_link_flag") = "Y"
        projectData("def_task_type") = "TT_Task"
        projectData("act_pct_link_flag") = "N"
        projectData("critical_path_type") = "CT_TotFloat"
        projectData("task_code_prefix_flag") = "N"
        projectData("def_rollup_dates_flag") = "Y"
        projectData("use_project_baseline_flag") = "Y"
        projectData("rem_target_link_flag") = "Y"
        projectData("reset_planned_flag") = "N"
        projectData("allow_neg_act_flag") = "N"
        projectData("sum_assign_level") = "SL_Taskrsrc"
        projectData("loaded_scope_level") = 7
        projectData("export_flag") = "Y"
        projectWriter.AddRow(projectData)
        projectWriter.Write()

        'Таблица PROJWBS
        'Организация иерархии задач
        Dim wbsWriter As New XerTableWriter(outStream, "PROJWBS")
        Dim wbsData As Dictionary(Of String, String)
        'Добавление корневой структуры, где ID родительского объекта = -1
        wbsData = New Dictionary(Of String, String)
        ' The root WBS row takes id "1", so summary task ids start at 2 and leaf tasks with no
        ' summary parent attach to "1".
        wbsData("wbs_id") = "1"
        wbsData("proj_id") = projectId
        wbsData("proj_node_flag") = "Y"
        wbsData("sum_data_flag") = "Y"
        wbsData("wbs_short_name") = "проект"
        wbsData("wbs_name") = proj.Name
        wbsData("parent_wbs_id") = "-1"
        wbsWriter.AddRow(wbsData)

        'Сопоставление UniqueID и индекса строки WBS, если объект имеет дочерние объекты
        Dim WBSIDCorresp As New Dictionary(Of String, Integer)
        ' Starts at 1 so the first summary task found gets 2. Summary tasks with UniqueIDs 5, 9
        ' and 12 map to 2, 3 and 4.
        Dim indx As Integer = 1
        For Each task As Microsoft.Office.Interop.MSProject.Task In proj.Tasks
            ' Nothing entries in proj.Tasks are skipped, and only tasks with outline children
            ' count as WBS nodes.
            If task IsNot Nothing AndAlso task.OutlineChildren.Count > 0 Then
                indx += 1
                WBSIDCorresp.Add(task.UniqueID.ToString, indx)
            End If
        Next

        'Добавление WBS
        Dim wbsRowCount As Integer = 0
        ' wbs_short_name uses a separate counter, so the row with wbs_id 2 gets the short name
        ' "1".
        For Each item As KeyValuePair(Of String, Integer) In WBSIDCorresp
            wbsRowCount += 1
            wbsData = New Dictionary(Of String, String)
            wbsData("wbs_id") = item.Value.ToString
            wbsData("proj_id") = projectId
            wbsData("proj_node_flag") = "N"
            wbsData("sum_data_flag") = "Y"
            wbsData("wbs_short_name") = wbsRowCount.ToString

            'Получение задачи по UniqueID
            Dim tsk As Microsoft.Office.Interop.MSProject.Task = proj.Tasks.UniqueID(Integer.Parse(item.Key))

            wbsData("wbs_name") = tsk.Name

            'Обязательно указываем родительский WBS с учетом структуры задач
            If tsk.OutlineParent.UniqueID > 0 Then
                wbsData("parent_wbs_id") = WBSIDCorresp(tsk.OutlineParent.UniqueID.ToString).ToString
            Else
                wbsData("parent_wbs_id") = "1"
            End If

            wbsWriter.AddRow(wbsData)
        Next
        wbsWriter.Write()

        'Выгрузка таблицы TASK (задачи)
        Dim taskWriter As New XerTableWriter(outStream, "TASK")
        Dim taskData As Dictionary(Of String, String)
        For Each tsk As Microsoft.Office.Interop.MSProject.Task In proj.Tasks
            ' Summary tasks are already WBS rows, so only leaf tasks are written here.
            If tsk Is Nothing OrElse tsk.OutlineChildren.Count > 0 Then Continue For
            taskData = New Dictionary(Of String, String)
            ' task_id and task_code use the task's ID, not its UniqueID, and UDFVALUE fk_id uses
            ' the same ID so its values match these rows.
            taskData("task_id") = tsk.ID.ToString

            'Получение WBS родительского объекта, ID родителя будет записан, кроме корневого объекта
            taskData("proj_id") = projectId
            If tsk.OutlineParent.UniqueID > 0 Then
                taskData("wbs_id") = WBSIDCorresp(tsk.OutlineParent.UniqueID.ToString).ToString
            Else
                taskData("wbs_id") = "1"
            End If
            taskData("clndr_id") = calendarId
            taskData("phys_complete_pct") = "0"
            taskData("auto_compute_act_flag") = "Y"
            taskData("task_type") = "TT_Task"
            taskData("duration_type") = "DT_FixedDrtn"
            taskData("task_code") = tsk.ID.ToString
            taskData("task_name") = tsk.Name
            ' Start is turned into text and parsed back with CDate under the current culture
            ' before it is formatted with defDateFormat.
            taskData("cstr_date") = CDate(tsk.Start.ToString).ToString(defDateFormat)
            taskData("cstr_type") = "CS_MSOA"
            taskData("target_start_date") = CDate(tsk.Start.ToString).ToString(defDateFormat)
            ' Duration is taken as minutes and divided by 60 to give hours with two decimals and a
            ' dot separator, so 480 becomes "8.00".
            taskData("target_drtn_hr_cnt") = CSng(CInt(tsk.Duration) / 60).ToString("F", CultureInfo.InvariantCulture)

            taskWriter.AddRow(taskData)
        Next
        taskWriter.Write()

        'Таблица CALENDAR (календарь)
        Dim calendarWriter As New XerTableWriter(outStream, "CALENDAR")
        Dim calendarData As New Dictionary(Of String, String)
        calendarData("clndr_id") = calendarId
        calendarData("clndr_name") = proj.Calendar.Name
        calendarData("clndr_type") = "CA_Base"
        calendarData("default_flag") = "Y"

        ' Рабочие дни недели.
        Dim weekDayCount As Integer = 0
        ' Builds the nested clndr_data text. Weekdays are numbered from 1 in the order
        ' proj.Calendar.WeekDays returns them.
        Dim calendarStr As String = "(0||CalendarData()((0||DaysOfWeek()("
        For Each w As MSProject.WeekDay In proj.Calendar.WeekDays
            weekDayCount += 1
            Dim singleDay As String
            If w.Working = True Then
                singleDay = "(0||" & weekDayCount & "()("
                ' WeekDay exposes Shift1 to Shift5 as separate properties, so reflection reads
                ' them by name. They are written with numbers 0 to 4.
                For shiftnum As Byte = 1 To 5
                    Dim Sh As MSProject.Shift = GetType(MSProject.WeekDay).GetProperty("Shift" & shiftnum).GetValue(w, Nothing)
                    ' A shift whose Start text is "0" is left out. A working day whose first two
                    ' shifts are set therefore lists entries 0 and 1.
                    If Sh.Start.ToString() <> "0" Then singleDay &= "(0||" & (shiftnum - 1) & "(s|" & Sh.Start.ToString() & "|f|" & Sh.Finish.ToString() & ")())"
                Next
                singleDay &= "))"
            Else
                ' A non-working day is written with an empty shift list.
                singleDay = "(0||" & weekDayCount & "()())"
            End If
            calendarStr &= singleDay
        Next
        ' Closes DaysOfWeek and appends a VIEW block and an empty Exceptions block.
        calendarStr += "))(0||VIEW(ShowTotal|Y)())(0||Exceptions()())))"
        calendarData("clndr_data") = calendarStr
        calendarWriter.AddRow(calendarData)
        calendarWriter.Write()

        'Таблицы UDFTYPE (пользовательские поля)
        '+UDFVALUE (данные пользовательских полей)
        Dim userFields As New List(Of String)
        If Not SM.FieldSettings.Empty Then
            For Each setRow As DataRow In SM.FieldSettings.Rows
                ' A field is exported when its Mode is not "OFF" and its export column equals the
                ' YES resource string. And evaluates both tests.
                If (setRow("Mode") <> "OFF") And
                   (setRow("PrimaveraExport") = My.Resources.ApplicationDependentStrings.YES) Then
                    userFields.Add(setRow("FieldName"))
                End If
            Next

            'Запись UDFTYPE
            Dim udfTypeWriter As New XerTableWriter(outStream, "UDFTYPE")
            For fieldIndx As Integer = 0 To userFields.Count - 1
                Dim fieldHeadRow As New Dictionary(Of String, String)
                ' The id is the list index plus 1. UDFVALUE rows use the same formula, so both
                ' tables depend on the same userFields order.
                fieldHeadRow("udf_type_id") = fieldIndx + 1

                'Это задача или ресурс
                fieldHeadRow("table_name") = "TASK"

                Dim fieldName As String = userFields(fieldIndx)
                fieldHeadRow("udf_type_name") = fieldName
                ' The field's alias becomes the label, and the field name is used when the alias
                ' is empty. Spaces become underscores.
                Dim fieldLabel As String = TaskHelper.GetFieldAlias(fieldName)
                If fieldLabel = "" Then fieldLabel = fieldName
                fieldHeadRow("udf_type_label") = fieldLabel.Replace(" ", "_")

                'Тип вводится вручную, так как, видимо, все пользовательские поля проекта заданы с помощью лукапов
                If fieldName.Contains("Number") Or fieldName.Contains("Cost") Then
                    fieldHeadRow("logical_data_type") = "FT_FLOAT_2_DECIMALS"
                Else
                    fieldHeadRow("logical_data_type") = "FT_TEXT"
                End If
                udfTypeWriter.AddRow(fieldHeadRow)
            Next
            udfTypeWriter.Write()

            'Запись UDFVALUE
            Dim udfValueWriter As New XerTableWriter(outStream, "UDFVALUE")
            'Перебор задач проекта
            For Each tsk As MSProject.Task In proj.Tasks
                ' The same filter as the TASK table, so every value row points at an exported
                ' task.
                If tsk Is Nothing OrElse tsk.OutlineChildren.Count > 0 Then Continue For
                'Перебираем пользовательские поля, добавляя для каждого поля новую строку
                For fieldIndx As Integer = 0 To userFields.Count - 1
                    Dim udfValueRow As New Dictionary(Of String, String)
                    ' Same value as projectId.
                    udfValueRow("proj_id") = "1"
                    udfValueRow("ObjType") = "TASK"
                    'ID пользовательского поля - то же самое, что и ID строки заголовка
                    udfValueRow("udf_type_id") = fieldIndx + 1
                    udfValueRow("fk_id") = tsk.ID.ToString
                    Dim fieldName As String = userFields(fieldIndx)
                    ' The field name is converted to a task field constant before the value is
                    ' read.
                    Dim fieldValue As String = tsk.GetField(PPInterop.application.FieldNameToFieldConstant(fieldName, MSProject.PjFieldType.pjTask))
                    If fieldName.Contains("Number") Or fieldName.Contains("Cost") Then
                        ' Non-numeric text, including an empty value, makes CSng throw. The export
                        ' then stops in ButtonClick's Catch, leaving the tables written so far in
                        ' the file.
                        udfValueRow("udf_number") = CSng(fieldValue).ToString("F", CultureInfo.InvariantCulture)
                    Else
                        udfValueRow("udf_text") = fieldValue
                    End If
                    udfValueWriter.AddRow(udfValueRow)
                Next
            Next
            udfValueWriter.Write()

        End If
    End Sub

    Friend Shared Sub ButtonClick(cbDescr As CallbackRegistrator.CallbackDescr)
        ' Nothing is exported when LicenseRestrictions.TaskLimitExceeded(True) returns True.
        If LicenseRestrictions.TaskLimitExceeded(True) Then Exit Sub
        Try
            Dim prj = PPInterop.application.ActiveProject

            ' Проверка наличия открытых проектов
            If prj Is Nothing Then
                MsgBox(My.Resources.messages.XerExport)
                Exit Sub
            End If

            'Диалог сохранения файла
            Dim sf As New SaveFileDialog
            ' The default name is the active project's name with its extension replaced by xer.
            sf.FileName = Path.ChangeExtension(PPInterop.application.ActiveProject.Name, "xer")
            sf.DefaultExt = "xer"
            sf.SupportMultiDottedExtensions = False
            sf.ValidateNames = True
            If sf.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' Opens the file to overwrite rather than append, with the same code page 1251
                ' used to decode the template.
                Dim writer As New IO.StreamWriter(sf.FileName, False, System.Text.Encoding.GetEncoding(1251))

                Try
                    save(prj, writer)
                Finally
                    writer.Close()
                    writer.Dispose()
                End Try
            End If

        Catch exc As Exception
            ' Any failure, including dialog or file errors, is shown with the full exception text
            ' instead of propagating.
            Misc.ShowExtError("", exc.ToString)
        End Try
    End Sub

End Class
