' Validates the schema-editing form and rebuilds the `_schema` XML node from the dialog's
' controls. It then writes the whole `_xschema` document back to the schemas file. `EditShema`
' runs in a fixed order: name and subfolder checks, a duplicate-ID check against the other
' `Schema` nodes, and a report field-count check. Only then does it touch the document: it sets
' the ID and locale, clears and refills the `Task` entity, appends `_schema` if no node had its
' ID, and saves. Every element and attribute goes through `AddXAttribute` or `_xschema.Create*`,
' so all new nodes share one owner document. The two event handlers keep the selected-fields grid
' and the `_selectedFields` table in step.
Imports System.IO
Imports System.Xml
Imports System.Globalization

Partial Public Class CreateExcelSchema
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when every check passes and the save succeeds. Each `Exit Function` in the
    ''' validation part returns the default False before the document is changed. Exceptions other
    ''' than the two caught around the save propagate to the caller.
    ''' </summary>
    Private Function EditShema() As Boolean
        Dim res As Boolean = False
        'Проверка корректности имени схемы
        If (Misc.FilenameContainsIllegalChars(schemaName.Text, Misc.ErrorMsgMode.Quiet)) Then
            ' The check above runs in quiet mode, so this message box is the only feedback the
            ' user gets.
            MsgBox(My.Resources.messages.EXCEL_schema_name)
            Exit Function
        End If

        ' An empty subfolder skips the character check and is still written later as an empty
        ' `Subfolder` element.
        If Not subfolderName.Text = "" Then
            'Проверка на недопустимые символы
            If (Misc.FilenameContainsIllegalChars(subfolderName.Text, Misc.ErrorMsgMode.Quiet)) Then
                MsgBox(My.Resources.messages.EXCEL_schema_folder_name)
                Exit Function
            End If
        End If

        'Проверка на существование
        Dim xnode As XmlNode = Nothing 'ищем по имени
        ' The scan matches the `ID` attribute exactly. `Schema` nodes without an `ID` are skipped
        ' rather than causing an error.
        For Each schemaNode As XmlNode In _xschema.DocumentElement.SelectNodes("Schema")
            If schemaNode.Attributes("ID") IsNot Nothing AndAlso schemaNode.Attributes("ID").Value = schemaName.Text Then
                xnode = schemaNode
                Exit For
            End If
        Next
        ' A match that is `_schema` itself means the user kept the name of the schema being
        ' edited, which is allowed. Only a different node with the same ID blocks the save.
        If xnode IsNot Nothing And xnode IsNot _schema Then
            MsgBox(My.Resources.messages.Schema_with_this_name_already_exists)
            Exit Function
        End If

        'Проверка на сохранение в Excel отчета из одного поля
        If (Me.cbIsReport.Checked = True And Me.selectedFieldsView.Count <= 1) Then
            MsgBox(My.Resources.messages.ReportFewFields)
            Exit Function
        End If

        'Заполняем атрибуты узла схемы
        _schema.Attributes("ID").Value = schemaName.Text
        ' This default is written before the XML is saved, so it is recorded even if the save
        ' further down fails.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "DefaultExcelSchema", schemaName.Text)

        Dim el As XmlNode = _schema.SelectSingleNode("Locale") 'Узел локали
        ' The project's LCID is reduced to an upper-case two-letter language code. For example,
        ' 1033 gives "en", which is written as "EN".
        Dim loc As String = New CultureInfo(PPInterop.application.LocaleID).TwoLetterISOLanguageName.ToUpper 'Локаль проекта
        If el Is Nothing Then  'Нет узла локали - создаем
            el = _xschema.CreateElement("Locale")
            el.InnerText = loc
            _schema.AppendChild(el)
        Else
            ' An existing `Locale` node is reused, so a schema never gets a second one.
            If el.InnerText <> loc Then el.InnerText = loc 'Локаль изменилась - заменяем
        End If

        'Перебираем поля и записываем в XML
        Dim entity As XmlNode = _schema.SelectSingleNode("Entity[@type='Task']")
        ' When the schema has no `Task` entity yet, one is created with type `Task` and name `TS`
        ' and attached to `_schema`.
        If entity Is Nothing Then
            entity = _xschema.CreateElement("Entity")
            AddXAttribute(entity, "type", "Task")
            AddXAttribute(entity, "name", "TS")
            _schema.AppendChild(entity)
        End If
        ' Clearing `InnerXml` drops every child of the entity but keeps its attributes. Everything
        ' below rebuilds the content from scratch, so any child this method does not recreate is
        ' lost on save.
        entity.InnerXml = ""

        'Элемент заданий
        Dim fields As XmlElement
        fields = _xschema.CreateElement("Fields")
        entity.AppendChild(fields)

        ' Rows are read in grid order, so the `Field` elements appear in the XML in the order the
        ' user sees.
        For Each dataRow As System.Windows.Forms.DataGridViewRow In selectedFieldsGridView.Rows
            Dim fieldRow As DataRow
            ' `Find` looks up the row by `_selectedFields`' primary key using the grid's name
            ' cell. Every grid row is expected to have a matching table row, because the code
            ' below indexes `fieldRow` directly.
            fieldRow = _selectedFields.Rows.Find(dataRow.Cells("selectedFieldName").Value) 'Строка
            '!!!Этот элемент только "выбранные поля" - остальным просто аттрибут добавляется
            Dim xfield As XmlElement = _xschema.CreateElement("Field")

            'Задаем имя поля (заголовка) в XML
            Dim fldName As String
            ' The header name is the alias when one is set. A DBNull alias counts as empty.
            If fieldRow(FieldAlias.DataPropertyName) IsNot DBNull.Value Then fldName = CStr(fieldRow(FieldAlias.DataPropertyName)) Else fldName = "" 'Alias

            ' With no alias the localized field name is used instead. For example, an empty alias
            ' with a local name "Cost" writes `name="Cost"`.
            If fldName = "" Then fldName = CStr(fieldRow(selectedFieldLocalName.DataPropertyName)) 'Локализация

            'Добавление поля в описание схемы
            AddXAttribute(xfield, "name", fldName)
            AddXAttribute(xfield, "cfName", fieldRow("Name").ToString())

            Dim formula As String = ""
            ' `formula` stays empty when the column is DBNull. It decides below whether a loaded
            ' or report field is forced to a text style.
            If fieldRow("Formula") IsNot DBNull.Value Then formula = CStr(fieldRow("Formula"))
            'Пишем форматирование
            'Load = FALSE!!!
            If Not fieldRow("Load") And Not Me.cbIsReport.Checked Then
                'трудозатраты/длительность
                Select Case fieldRow("Style").ToString
                    ' This Select applies when the field is not loaded back and the schema is not
                    ' a report. Each style maps to a type and to a style name from a set separate
                    ' from the one in the Else branch.
                    Case "Percent"
                        AddXAttribute(xfield, "type", "Number")
                        AddXAttribute(xfield, "style", "sROsPCT")
                    Case "Cost"
                        AddXAttribute(xfield, "type", "Number")
                        AddXAttribute(xfield, "style", "sROsRUR")
                    Case "Duration"
                        AddXAttribute(xfield, "type", "Number")
                        AddXAttribute(xfield, "style", "sROsDUR")
                    Case "Date", "Start", "Finish"
                        AddXAttribute(xfield, "type", "DateTime")
                        AddXAttribute(xfield, "style", "sROsDATEsTIME")
                    Case "Number"
                        AddXAttribute(xfield, "type", "Number")
                        AddXAttribute(xfield, "style", "sROsNUM")
                    Case "Work"
                        AddXAttribute(xfield, "type", "Number")
                        AddXAttribute(xfield, "style", "sROsWORK")
                    Case "Text", "Flag", "OutlineCode"
                        AddXAttribute(xfield, "type", "String")
                        AddXAttribute(xfield, "style", "sROsTXT")
                    ' Any style not listed, including an empty one, falls back to `String` with
                    ' the style name `sRO`.
                    Case Else
                        AddXAttribute(xfield, "type", "String")
                        AddXAttribute(xfield, "style", "sRO")
                End Select
            Else
                ' A loaded field, or any field in a report, with a non-empty formula is always
                ' written as a text cell, whatever its style.
                If Not String.IsNullOrEmpty(formula) Then
                    AddXAttribute(xfield, "type", "String")
                    AddXAttribute(xfield, "style", "sTXT")
                Else
                    Select Case fieldRow("Style").ToString
                        Case "Percent"
                            AddXAttribute(xfield, "type", "Number")
                            AddXAttribute(xfield, "style", "sPCT")
                        Case "Cost"
                            AddXAttribute(xfield, "type", "Number")
                            AddXAttribute(xfield, "style", "sRUR")
                        Case "Duration"
                            AddXAttribute(xfield, "type", "Number")
                            AddXAttribute(xfield, "style", "sDUR")
                        Case "Date", "Start", "Finish"
                            AddXAttribute(xfield, "type", "DateTime")
                            ' Date-like fields choose their style from the time-visibility
                            ' checkbox. The same checkbox is also stored separately as
                            ' `TimeVisible`.
                            AddXAttribute(xfield, "style", CStr(IIf(cbTimeVisible.Checked, "sDATEsTIME", "sDATE")))
                        Case "Number"
                            AddXAttribute(xfield, "type", "Number")
                            AddXAttribute(xfield, "style", "sNUM")
                        Case "Work"
                            AddXAttribute(xfield, "type", "Number")
                            AddXAttribute(xfield, "style", "sWORK")
                        Case "Text", "Flag", "OutlineCode"
                            AddXAttribute(xfield, "type", "String")
                            AddXAttribute(xfield, "style", "sTXT")
                        ' Unlisted styles get the same text settings as `Text`, `Flag` and
                        ' `OutlineCode`.
                        Case Else
                            AddXAttribute(xfield, "type", "String")
                            AddXAttribute(xfield, "style", "sTXT")
                    End Select
                End If
            End If

            ' These attributes are written for every field regardless of the branch taken above.
            ' DBNull values become empty strings through `ToString`.
            AddXAttribute(xfield, "toLoad", fieldRow("Load").ToString())
            AddXAttribute(xfield, "SummaryRows", fieldRow("SummaryRows").ToString())
            AddXAttribute(xfield, "Enterprize", fieldRow("Enterprize").ToString())
            AddXAttribute(xfield, "Formula", fieldRow("Formula").ToString())
            AddXAttribute(xfield, "Accumulative", fieldRow("Accumulative").ToString())
            AddXAttribute(xfield, "Replicate", fieldRow("Replicate").ToString())
            ' The distribution name from the row is converted by `TypeDistribution.GetId` and
            ' stored in that converted form.
            AddXAttribute(xfield, "Distribution", CStr(TypeDistribution.GetId(fieldRow("Distribution").ToString())))
            fields.AppendChild(xfield)
        Next


        ' The optional elements below exist only when their checkbox is set. Their absence is what
        ' records "off".
        If needTaskFilter.Checked Then
            Dim taskFilterElement As XmlElement
            taskFilterElement = _xschema.CreateElement("Filter")
            AddXAttribute(taskFilterElement, "name", taskFilter.Text)
            entity.AppendChild(taskFilterElement)
        End If

        Dim resourceReportElement As XmlElement
        If Me.needResourceReport.Checked Then
            resourceReportElement = _xschema.CreateElement("ResourceReport")
            entity.AppendChild(resourceReportElement)
        End If

        Dim groupReportElement, daparmentElem As XmlElement
        If Me.needGroupReport.Checked Then
            groupReportElement = _xschema.CreateElement("GroupReport")
            entity.AppendChild(groupReportElement)
            daparmentElem = _xschema.CreateElement("Field")
            AddXAttribute(daparmentElem, "Name", groupFieldName.Text)
            groupReportElement.AppendChild(daparmentElem)
        End If

        ' `Subfolder` is always written, even when the text is empty.
        Dim subFolderElement As XmlElement
        subFolderElement = _xschema.CreateElement("Subfolder")
        subFolderElement.InnerText = subfolderName.Text
        entity.AppendChild(subFolderElement)


        Dim bulkExportElement, byRequestElement As XmlElement
        If Me.ByRequest.Checked Then
            bulkExportElement = _xschema.CreateElement("BulkExport")
            entity.AppendChild(bulkExportElement)
            byRequestElement = _xschema.CreateElement("ByRequest")
            bulkExportElement.AppendChild(byRequestElement)
        End If

        'Дополнительные опции при выгрузке по элементам WBS
        Dim byWBSOptionsElement As XmlNode = _xschema.CreateElement("ByWBSOptions")
        entity.AppendChild(byWBSOptionsElement)

        If Not byWBSOptionsElement Is Nothing Then
            Dim FormNameFormulaElement As XmlNode = _xschema.CreateElement("FormNameFormula")
            FormNameFormulaElement.InnerText = tbFormNameFormula.Text
            byWBSOptionsElement.AppendChild(FormNameFormulaElement)

            If cbDontPublishCompleated.Checked = True Then
                Dim dontPublishCompleatede = _xschema.CreateElement("DontPublishCompleated")
                byWBSOptionsElement.AppendChild(dontPublishCompleatede)

            End If

            If cbPublishNewOnly.Checked = True Then
                Dim PublishNewOnly = _xschema.CreateElement("PublishNewOnly")
                byWBSOptionsElement.AppendChild(PublishNewOnly)

            End If

        End If

        Dim fileFormatElement As XmlElement
        ' The file format type is fixed as `OpenXml`. Only the clouds-compatibility child depends
        ' on the form.
        fileFormatElement = _xschema.CreateElement("FileFormat")
        entity.AppendChild(fileFormatElement)
        AddXAttribute(fileFormatElement, "Type", "OpenXml")

        Dim cloudsCompatibilityElement As XmlNode
        ' The clouds setting is saved only while its checkbox is enabled, as "True" or "False".
        ' While disabled, the element is left out entirely.
        If cloudsCompatibility.Enabled Then
            cloudsCompatibilityElement = _xschema.CreateElement("CloudsCompatibility")
            cloudsCompatibilityElement.InnerText = CStr(cloudsCompatibility.Checked)
            fileFormatElement.AppendChild(cloudsCompatibilityElement)
        End If
        '======================
        ' Форма выгрузки
        ' ======================
        If rbFullForm.Checked Then
            ' `FullForm` is a presence-only marker for the full-form radio button.
            Dim fullForm As XmlElement = _xschema.CreateElement("FullForm")
            entity.AppendChild(fullForm)
        End If

        Dim taskEntityDescriptionElement As XmlElement
        ' An empty description writes no `Description` element.
        If Not taskEntityDescription.Text = "" Then
            taskEntityDescriptionElement = _xschema.CreateElement("Description")
            taskEntityDescriptionElement.InnerText = taskEntityDescription.Text
            entity.AppendChild(taskEntityDescriptionElement)
        End If


        Dim tSDataElement As XmlElement
        ' `TSData` groups the time-scaled options. Its boolean children are stored as "True" or
        ' "False" text.
        tSDataElement = _xschema.CreateElement("TSData")
        entity.AppendChild(tSDataElement)

        Dim showTSDataElement As XmlElement
        showTSDataElement = _xschema.CreateElement("ShowTSData")
        showTSDataElement.InnerText = showTSData.Checked.ToString
        tSDataElement.AppendChild(showTSDataElement)
        'planDataType
        Dim planDataTypeElement As XmlElement
        planDataTypeElement = _xschema.CreateElement("PlanDataType")
        ' Requires the plan data type combo to have a selected value, since `SelectedValue` is
        ' converted with `ToString`.
        planDataTypeElement.InnerText = planDataType.SelectedValue.ToString()
        tSDataElement.AppendChild(planDataTypeElement)
        'Тип периода
        Dim periodElement As XmlElement
        periodElement = _xschema.CreateElement("Period")
        tSDataElement.AppendChild(periodElement)
        ' Each control in this group is cast to `RadioButton`, so the group must hold only radio
        ' buttons. The checked one's `Tag` becomes `Dimension`, and with none checked no
        ' `Dimension` is written.
        For Each rb As RadioButton In Me.TSDGroup3.Controls
            If rb.Checked Then
                AddXAttribute(periodElement, "Dimension", rb.Tag.ToString)
            End If
        Next rb

        ' The period type comes from whichever of the three buttons is checked. If none is,
        ' `Period` has no `Type`. Since `AddXAttribute` replaces same-named attributes, a later
        ' match would overwrite an earlier one.
        If Me.entireProject.Checked Then
            AddXAttribute(periodElement, "Type", "Entire")
        End If
        If Me.customPeriod.Checked Then
            AddXAttribute(periodElement, "Type", "Custom")
            ' `.Date` zeroes the time, and the "s" format with the invariant culture yields the
            ' sortable `yyyy-MM-ddTHH:mm:ss` form regardless of the user's locale.
            AddXAttribute(periodElement, "Start", periodStart.Value.Date.ToString("s", CultureInfo.InvariantCulture))
            AddXAttribute(periodElement, "Finish", periodFinish.Value.Date.ToString("s", CultureInfo.InvariantCulture))
        End If
        If Me.currentPeriod.Checked Then
            AddXAttribute(periodElement, "Type", "Current")
        End If

        Dim showFactElement As XmlElement
        showFactElement = _xschema.CreateElement("ShowFact")
        showFactElement.InnerText = showFact.Checked.ToString
        tSDataElement.AppendChild(showFactElement)

        Dim showDeviationElement As XmlElement
        showDeviationElement = _xschema.CreateElement("ShowDeviation")
        showDeviationElement.InnerText = showDeviation.Checked.ToString
        tSDataElement.AppendChild(showDeviationElement)

        Dim showCommentElement As XmlElement
        showCommentElement = _xschema.CreateElement("ShowComment")
        showCommentElement.InnerText = showComment.Checked.ToString
        tSDataElement.AppendChild(showCommentElement)

        Dim showTurnoverElement As XmlElement
        showTurnoverElement = _xschema.CreateElement("ShowTurnover")
        showTurnoverElement.InnerText = showTurnover.Checked.ToString
        tSDataElement.AppendChild(showTurnoverElement)

        Dim showBalanceElement As XmlElement
        showBalanceElement = _xschema.CreateElement("ShowBalance")
        showBalanceElement.InnerText = showBalance.Checked.ToString
        tSDataElement.AppendChild(showBalanceElement)

        Dim cbTaskCompletionStatusElement As XmlElement
        cbTaskCompletionStatusElement = _xschema.CreateElement("ShowTaskCompletionStatus")
        cbTaskCompletionStatusElement.InnerText = cbTaskCompletionStatus.Checked.ToString
        tSDataElement.AppendChild(cbTaskCompletionStatusElement)
        Dim cbRemainWorkElement As XmlElement
        cbRemainWorkElement = _xschema.CreateElement("ShowRemainWork")
        cbRemainWorkElement.InnerText = cbRemainWork.Checked.ToString
        tSDataElement.AppendChild(cbRemainWorkElement)

        'Конкретный ресурс
        If resourceBtn.Checked And resourceBox.SelectedItem IsNot Nothing Then
            Dim resourceEl As XmlElement
            resourceEl = _xschema.CreateElement("Resource")
            ' Items in `resourceBox` are expected to be `DictionaryEntry` values. The key is saved
            ' as `UID` and the value as `Name`.
            Dim ue As DictionaryEntry = CType(resourceBox.SelectedItem, DictionaryEntry)
            AddXAttribute(resourceEl, "UID", ue.Key.ToString)
            AddXAttribute(resourceEl, "Name", ue.Value.ToString)
            tSDataElement.AppendChild(resourceEl)
        End If

        'Группа ресурсов
        If resGroupBtn.Checked And resGroupBox.SelectedItem IsNot Nothing Then
            Dim resGroupEl As XmlElement
            resGroupEl = _xschema.CreateElement("ResGroup")
            AddXAttribute(resGroupEl, "Name", resGroupBox.SelectedItem.ToString)
            tSDataElement.AppendChild(resGroupEl)

            'Используются ресурсы-невыходы
            If useIncomeRes.Checked And IncomeGroupBox.SelectedItem IsNot Nothing Then
                Dim sourceGroupEl As XmlElement = _xschema.CreateElement("UseIncomeRes")
                tSDataElement.AppendChild(sourceGroupEl)
                Dim resGroup As XmlElement = _xschema.CreateElement("ResGroup")
                AddXAttribute(resGroup, "Name", CStr(IncomeGroupBox.SelectedItem))
                sourceGroupEl.AppendChild(resGroup)
            End If
        End If

        ' `IsReport` carries the report options as attributes. Boolean options are written with
        ' `CStr`, giving "True" or "False".
        If cbIsReport.Checked Then
            Dim isReportEl As XmlElement
            isReportEl = _xschema.CreateElement("IsReport")
            AddXAttribute(isReportEl, "LevelHierarchy", levelHierarchy.Value.ToString)
            AddXAttribute(isReportEl, "AddNumberTask", CStr(cbAddNumberTask.Checked))
            AddXAttribute(isReportEl, "AddResField", CStr(cbAddResField.Checked))
            AddXAttribute(isReportEl, "ForVisualTables", CStr(cbForVisualTables.Checked))
            AddXAttribute(isReportEl, "ReportType", cbReportType.Text)
            entity.AppendChild(isReportEl)
        End If

        Dim financeElement As XmlElement
        financeElement = _xschema.CreateElement("Finance")
        entity.AppendChild(financeElement)
        Dim showFinElement As XmlElement
        showFinElement = _xschema.CreateElement("Show")
        showFinElement.InnerText = showFin.Checked.ToString
        financeElement.AppendChild(showFinElement)
        Dim discountRateElement As XmlElement
        discountRateElement = _xschema.CreateElement("DiscountRate")
        ' The discount rate is stored as raw text. No numeric check is done here.
        discountRateElement.InnerText = discountRate.Text
        financeElement.AppendChild(discountRateElement)

        Dim detalisationElement As XmlElement
        detalisationElement = _xschema.CreateElement("Detalisation")
        entity.AppendChild(detalisationElement)
        Dim showDetalisationElement As XmlElement
        showDetalisationElement = _xschema.CreateElement("Show")
        showDetalisationElement.InnerText = showDetalisation.Checked.ToString
        detalisationElement.AppendChild(showDetalisationElement)
        Dim typeDetalisationElement As XmlElement
        typeDetalisationElement = _xschema.CreateElement("Type")
        ' The detail type comes from the `Tag` of the chosen radio button, and any state other
        ' than fixed is treated as free.
        If fixedDet.Checked Then
            typeDetalisationElement.InnerText = fixedDet.Tag.ToString
        Else
            typeDetalisationElement.InnerText = freeDet.Tag.ToString
        End If
        detalisationElement.AppendChild(typeDetalisationElement)
        Dim sizeDetalisationElement As XmlElement
        sizeDetalisationElement = _xschema.CreateElement("Size")
        ' `Size` is written from the fixed-size box even when free detail is chosen.
        sizeDetalisationElement.InnerText = fixedDetSize.Text
        detalisationElement.AppendChild(sizeDetalisationElement)

        Dim synchronizationElement As XmlElement
        synchronizationElement = _xschema.CreateElement("Synchronization")
        entity.AppendChild(synchronizationElement)
        Dim syncCodeElement As XmlElement
        syncCodeElement = _xschema.CreateElement("SyncCode")
        ' The synchronization code is always the fixed text "Unique ID". Only `LoadNew` comes from
        ' the form.
        syncCodeElement.InnerText = "Unique ID"
        synchronizationElement.AppendChild(syncCodeElement)
        Dim loadNewElement As XmlElement
        loadNewElement = _xschema.CreateElement("LoadNew")
        loadNewElement.InnerText = loadNew.Checked.ToString
        synchronizationElement.AppendChild(loadNewElement)

        'Выбор колонок по полям ресурсов
        If Me.showResColumns.Checked AndAlso Me.showTSData.Checked AndAlso Not Me.needResourceReport.Checked Then
            Dim resourceColumnsElement As XmlElement
            resourceColumnsElement = _xschema.CreateElement("ResourceColumns")
            entity.AppendChild(resourceColumnsElement)
            ' `HeaderType` is 1 when resource codes serve as column headers and 0 otherwise.
            AddXAttribute(resourceColumnsElement, "HeaderType", CStr(IIf(Me.resCodeAsHeader.Checked, 1, 0)))
            AddXAttribute(resourceColumnsElement, "AssignmentField", CStr(Me.resColumnsDataType.SelectedValue))

            If Me.UseResGroupFilter.Checked Then
                ' The resource-group filter attribute is added only when that filter is switched
                ' on. Otherwise the attribute is absent.
                AddXAttribute(resourceColumnsElement, "ResGroup", CStr(Me.resColumnGroupFilter.SelectedValue))
            End If
            AddXAttribute(resourceColumnsElement, "NumOfNewAssnColumns", Me.numOfNewAssignColumns.Value.ToString)
            AddXAttribute(resourceColumnsElement, "DuringPeriodEntire", Me.cbDuringPeriodEntire.Checked.ToString)
            'Фильтр по ресурсам
            If Me.cbNeedResourceFilter.Checked Then
                Dim resourceFilterElement As XmlElement
                resourceFilterElement = _xschema.CreateElement("ResFilter")
                ' The resource filter sits inside the resource-columns condition but is appended
                ' to the entity, not to `ResourceColumns`.
                AddXAttribute(resourceFilterElement, "name", Me.cbResFilterList.Text)
                entity.AppendChild(resourceFilterElement)
            End If
        End If

        '<Template useTemplate = "False" path="templates\Import_transfer.xltx"/>
        Dim templateElement As XmlElement
        templateElement = _xschema.CreateElement("Template")
        entity.AppendChild(templateElement)

        ' The template flag and path are always written. The path is stored even when no template
        ' is used.
        AddXAttribute(templateElement, "useTemplate", CStr(Me.useTemplate.Checked))
        AddXAttribute(templateElement, "path", Me.templatePath.Text)
        'BootPriority
        Dim bootPriorityElement As XmlElement
        bootPriorityElement = _xschema.CreateElement("BootPriority")
        entity.AppendChild(bootPriorityElement)
        ' The boot priority comes from the numeric control's `Decimal` value converted with
        ' `CStr`.
        bootPriorityElement.InnerText = CStr(Me.nudBootPriority.Value)

        Dim timeVisibleElement As XmlElement
        timeVisibleElement = _xschema.CreateElement("TimeVisible")
        entity.AppendChild(timeVisibleElement)
        timeVisibleElement.InnerText = CStr(Me.cbTimeVisible.Checked)

        Dim moveToArchiveElement As XmlElement
        moveToArchiveElement = _xschema.CreateElement("MoveToArchive")
        entity.AppendChild(moveToArchiveElement)
        moveToArchiveElement.InnerText = CStr(Me.cbMoveToArchive.Checked)

        Dim designElement As XmlElement
        designElement = _xschema.CreateElement("Design")
        entity.AppendChild(designElement)
        ' Colours are copied as the raw text of their boxes, with no format check here.
        AddXAttribute(designElement, "ColorSumTask", Me.tbColorSumTask.Text)
        AddXAttribute(designElement, "ColorExcludedDay", Me.tbColorExcludedDay.Text)
        AddXAttribute(designElement, "ColorFactField", Me.tbColorFactField.Text)
        AddXAttribute(designElement, "ColorOtherField", Me.tbColorOtherField.Text)
        AddXAttribute(designElement, "ColorResourceFact", Me.tbColorResourceFact.Text)

        'Добавляем узел
        'описание схемы только если добавляется новая схема. если редактируется схема то новый узел не добавляется
        If xnode Is Nothing Then
            _xschema.DocumentElement.AppendChild(_schema)
        End If

        ' Success is set before the save. Either caught failure below returns False instead, and
        ' the in-memory changes remain either way.
        res = True

        'Сохраняем изменения
        Dim ePath As String = SM.ExcelSchemasPath
        Try
            ' The whole `_xschema` document is written under the root name "ExcelSchemas" to the
            ' path from `SM`.
            ConfigManager.SaveXmlDoc(ePath, "ExcelSchemas", _xschema)
        Catch ex As IOException
            MsgBox(ex.Message)
            Return False            'Недопустимы символы в имени файла (следует проверить) или другая
            'ошибка ввода/вывода

        Catch ex As UnauthorizedAccessException
            MsgBox(ex.Message)
            Return False            'нет прав на сохранения файла
        End Try
        Return res
    End Function


    ''' <summary>
    ''' Creates the attribute through `_xschema`, so `elem` must belong to that document. Appending
    ''' an attribute whose name already exists replaces the old one, so the last value written wins.
    ''' </summary>
    Private Sub AddXAttribute(ByVal elem As XmlNode, ByVal name As String, ByVal value As String)
        elem.Attributes.Append(_xschema.CreateAttribute(name))
        elem.Attributes(name).Value = value
    End Sub

    ''' <summary>
    ''' Only constraint violations from the bound table show a message. Other grid data errors raise
    ''' this event and get no message.
    ''' </summary>
    Private Sub selectedFieldsGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles selectedFieldsGridView.DataError
        If TypeOf e.Exception Is ConstraintException Then
            MsgBox(My.Resources.messages.EXCEL_header_name)
        End If
    End Sub

    ''' <summary>
    ''' Moves the current field up one place by swapping its `Ord` value with the row above. For
    ''' example, a previous row with `Ord` 3 and a current row with `Ord` 4 end with 4 and 3.
    ''' </summary>
    Private Sub UpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpButton.Click
        Dim idxRow As DataGridViewRow = selectedFieldsGridView.CurrentRow
        If Not idxRow Is Nothing Then
            ' With no current row, or when the first row is current, nothing changes.
            If idxRow.Index > 0 Then
                Dim prevRow As DataGridViewRow = selectedFieldsGridView.Rows(idxRow.Index - 1)
                Dim OrdColumnIndex As Integer = CInt(prevRow.Cells.Item("Ord").Value)
                Dim addedColumnIndex As Integer = CInt(idxRow.Cells.Item("Ord").Value)
                ' The swap is made on the `_selectedFields` rows found by key, not on the grid
                ' cells. Both rows must exist in the table.
                Dim selectedFieldRow1 As DataRow = _selectedFields.Rows.Find(idxRow.Cells("selectedFieldName").Value)
                Dim selectedFieldRow2 As DataRow = _selectedFields.Rows.Find(prevRow.Cells("selectedFieldName").Value)
                selectedFieldRow1.Item("Ord") = OrdColumnIndex
                selectedFieldRow2.Item("Ord") = addedColumnIndex

            End If
        End If
    End Sub

End Class
