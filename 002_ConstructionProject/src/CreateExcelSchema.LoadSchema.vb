' Builds the selected-fields table of an Excel schema form and fills the form's controls from a
' saved schema in an XML document. On load, default colours and option lists are set first.
' InitTables then creates _selectedFields with copies of the source field columns plus the
' editable schema columns. InitXml then either starts a new numbered schema holding "Unique ID" or
' finds the named schema and lets LoadShema copy its fields and settings into the table and
' controls. AddField and removeFieldButton_Click add and delete rows of _selectedFields, which two
' views show sorted by Ord and by Alias.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Xml
Imports System.Data.OleDb

Partial Public Class CreateExcelSchema
    Inherits Form

    ''' <summary>
    ''' Copies one source field row into _selectedFields and fills its schema columns. Ord is one
    ''' past the Ord of the grid's last row. The grid is bound to a view sorted by Ord, so that row
    ''' holds the largest Ord. For example, rows with Ord 1, 2 and 5 give the new row Ord 6, and an
    ''' empty grid gives 1.
    ''' </summary>
    Private Sub AddField(fName As String)
        Dim fieldTable As DataTable = fieldsView.Table
        Dim ordIndex As Integer = 1

        If selectedFieldsGridView.RowCount > 0 Then
            ordIndex = selectedFieldsGridView.Rows(selectedFieldsGridView.RowCount - 1).Cells("Ord").Value + 1
        End If

        ' Find searches by the source table's primary key, so fName must be a key value of that
        ' table.
        Dim dRow As DataRow = fieldTable.Rows.Find(fName)
        ' The English name is used when the language is "EN", otherwise the local name. A
        ' non-empty alias from TaskHelper overrides either.
        Dim alias_ As String = dRow.Item(IIf(SM.Language = "EN", "Name", "LocalName"))

        Dim name As String = TaskHelper.GetFieldAlias(fName)
        If Not String.IsNullOrEmpty(name) Then
            alias_ = name
        End If

        ' _selectedFields has the same key columns as the source table, so Find returns the copy
        ' just imported.
        _selectedFields.ImportRow(dRow)
        Dim nRow As DataRow = _selectedFields.Rows.Find(fName)

        ' Alias is a unique column, so a header already used by another selected field raises
        ' ConstraintException here.
        Try
            nRow.Item("Alias") = alias_
        Catch ex As ConstraintException
            ' The new row is removed so that no half-filled row stays behind. The exception is
            ' then rethrown, and the caller skips this field after the message has been shown.
            _selectedFields.Rows.Remove(nRow)
            MsgBox(My.Resources.messages.EXCEL_header_name)
            Throw
        End Try
        ' A field is loaded back only when its source access is not "R/O" and the schema is not a
        ' report. For example, "R/W" with the report box unchecked gives True.
        nRow.Item("Load") = nRow.Item("Access") <> "R/O" And Not cbIsReport.Checked
        nRow.Item("Ord") = ordIndex
        nRow.Item("Formula") = String.Empty
        nRow.Item("Accumulative") = False
        nRow.Item("Replicate") = False
        ' Distribution starts from the name-based value. LoadShema replaces it with the stored
        ' number when a schema is read.
        nRow.Item("Distribution") = TypeDistribution.GetName(fName)
        ' Only loadable fields get the default summary-rows text; the other fields keep DBNull in
        ' that column.
        If CBool(nRow.Item("Load")) Then
            nRow.Item("SummaryRows") = My.Resources.strings.CreateExcelSchema_SummaryRows_pass
        End If
    End Sub

    ''' <summary>
    ''' Adds the field of each selected cell's row. ConstraintException from AddField(fName) is
    ''' swallowed, so one rejected field does not stop the remaining cells.
    ''' </summary>
    Private Sub AddField()
        For Each cell As DataGridViewCell In fieldsGridView.SelectedCells
            Try
                Dim fName As String = fieldsGridView.Rows(cell.RowIndex).Cells("FieldName").Value
                AddField(fName)
            Catch ex As ConstraintException
            End Try
        Next
        ' Clearing the selection keeps the next click from adding the same cells again.
        fieldsGridView.ClearSelection()
    End Sub

    Private Sub addFieldButton_Click(sender As Object, e As EventArgs) Handles addFieldButton.Click
        AddField()
    End Sub

    ''' <summary>
    ''' Double-click takes the same path as the add button.
    ''' </summary>
    Private Sub fieldsGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
        AddField()
    End Sub

    ''' <summary>
    ''' Gathers the distinct field names of the selected cells before deleting anything. Deleting
    ''' rows from the bound table changes the grid's rows while the cells are still being read. The
    ''' Contains check keeps a row with several selected cells from being deleted twice.
    ''' </summary>
    Private Sub removeFieldButton_Click(sender As Object, e As EventArgs) Handles removeFieldButton.Click
        Dim fNames = New Stack
        For Each cell As DataGridViewCell In selectedFieldsGridView.SelectedCells
            Dim fName As String = selectedFieldsGridView.Rows(cell.RowIndex).Cells("selectedFieldName").Value
            ' If "Unique ID" is anywhere in the selection, the method returns before deleting
            ' anything, so none of the other selected fields is removed either.
            If fName = "Unique ID" Then
                MsgBox(String.Format(My.Resources.messages.EXCEL_remove_field, fName))
                Return
            End If
            If Not fNames.Contains(fName) Then
                fNames.Push(fName)
            End If
        Next
        While fNames.Count > 0
            ' Delete marks the row as deleted, and the views bound to _selectedFields stop showing
            ' it.
            _selectedFields.Rows.Find(fNames.Pop()).Delete()
        End While
    End Sub

    ''' <summary>
    ''' Order of steps matters. Colours and lists come first, then InitTables creates the columns,
    ''' and then InitXml writes rows and overwrites the default colours with a schema's Design
    ''' values.
    ''' </summary>
    Private Sub CreateExcelSchema_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each colour box shows the hex text, uses that colour as its background, and takes its
        ' text colour from ExchangeSchema.ContrastColor so the text stays readable on that
        ' background.
        tbColorSumTask.Text = "#FFE8E8E8"
        tbColorSumTask.BackColor = ColorTranslator.FromHtml("#FFE8E8E8")
        tbColorSumTask.ForeColor = ColorTranslator.FromHtml(ExchangeSchema.ContrastColor("#FFE8E8E8"))

        tbColorExcludedDay.Text = "#FFF7F7F7"
        tbColorExcludedDay.BackColor = ColorTranslator.FromHtml("#FFF7F7F7")
        tbColorExcludedDay.ForeColor = ColorTranslator.FromHtml(ExchangeSchema.ContrastColor("#FFF7F7F7"))

        tbColorFactField.Text = "#FFB9DBDB"
        tbColorFactField.BackColor = ColorTranslator.FromHtml("#FFB9DBDB")
        tbColorFactField.ForeColor = ColorTranslator.FromHtml(ExchangeSchema.ContrastColor("#FFB9DBDB"))

        tbColorOtherField.Text = "#FF458585"
        tbColorOtherField.BackColor = ColorTranslator.FromHtml("#FF458585")
        tbColorOtherField.ForeColor = ColorTranslator.FromHtml(ExchangeSchema.ContrastColor("#FF458585"))

        tbColorResourceFact.Text = "#FF96C29C"
        tbColorResourceFact.BackColor = ColorTranslator.FromHtml("#FF96C29C")
        tbColorResourceFact.ForeColor = ColorTranslator.FromHtml(ExchangeSchema.ContrastColor("#FF96C29C"))

        ' The first report type is selected by default.
        cbReportType.Items.AddRange(ReportTypeStruc.GetValues())
        cbReportType.SelectedIndex = 0


        InitNewSchemaOptions()

        ' LoadShema selects resource and group entries only if they are already in resourceBox,
        ' resGroupBox and IncomeGroupBox, so those lists need their items before InitXml runs.
        FillFilterList(False)
        InitSchemaLists()

        ' AddField and LoadShema write the Alias, Ord, Load and other columns, which exist only
        ' after InitTables.
        InitTables()
        InitXml()

        ' Both tab pages are taken out of the tab control, so they are not shown on this form.
        TabControl1.TabPages.Remove(tpReport)
        TabControl1.TabPages.Remove(TabPage7)
        selectedFieldsGridView.Columns("SummaryRow").Width = 100
    End Sub

    ''' <summary>
    ''' Builds _selectedFields as a copy of the source columns, all read-only, plus editable schema
    ''' columns, and binds the grids and views to it.
    ''' </summary>
    Private Sub InitTables()
        Dim fldTable As DataTable = fieldsView.Table
        For Each col As DataColumn In fldTable.Columns
            _selectedFields.Columns.Add(col.ColumnName, col.DataType).ReadOnly = True
        Next
        ' The unique constraint on Alias is what makes AddField reject a header that is already in
        ' use.
        Dim cl As DataColumn = _selectedFields.Columns.Add("Alias", Type.GetType("System.String"))
        cl.ReadOnly = False
        cl.Unique = True
        _selectedFields.Columns.Add("Formula", Type.GetType("System.String"))
        _selectedFields.Columns.Add("Accumulative", Type.GetType("System.Boolean"))
        _selectedFields.Columns.Add("Replicate", Type.GetType("System.Boolean"))
        _selectedFields.Columns.Add("Distribution", Type.GetType("System.String"))
        _selectedFields.Columns.Add("Load", Type.GetType("System.Boolean"))
        _selectedFields.Columns.Add("Ord", Type.GetType("System.Int32"))
        _selectedFields.Columns.Add("SummaryRows", Type.GetType("System.String"))

        ' The primary key mirrors the source table's key, so the same field name finds a row in
        ' both tables.
        Dim lst As New List(Of DataColumn)
        For Each col As DataColumn In fldTable.PrimaryKey
            lst.Add(_selectedFields.Columns(col.ColumnName))
        Next
        _selectedFields.PrimaryKey = lst.ToArray

        selectedFieldsView.Table = _selectedFields
        ' Sorting by Ord sets the grid order and keeps the highest Ord in the last grid row, which
        ' AddField depends on.
        selectedFieldsView.Sort = "Ord"
        ' Mono's grids map their columns to the view's fields when bound, not when the view gets
        ' its table later: both are bound again to their views, which have their tables now.
        selectedFieldsGridView.DataSource = Nothing : selectedFieldsGridView.DataSource = selectedFieldsView
        fieldsGridView.DataSource = Nothing : fieldsGridView.DataSource = fieldsView

        ' A second view over the same table, ordered by alias.
        synchCodeView.Table = _selectedFields
        synchCodeView.Sort = "Alias"


    End Sub

    ''' <summary>
    ''' Loads the ExcelSchemas document, or starts with an empty Schemas root when the file does not
    ''' exist. It then either starts a new schema or loads the one named in schemaName.
    ''' </summary>
    Private Sub InitXml()
        Dim path As String = SM.ExcelSchemasPath
        If ConfigManager.IsFileExist(path, "ExcelSchemas") Then
            ConfigManager.LoadXmlDoc(path, "ExcelSchemas", _xschema)
        Else
            _xschema.LoadXml("<Schemas></Schemas>")
        End If
        ' An empty schema name means a new schema. Its name is the EXCEL_SCHEMA prefix plus one
        ' more than the largest numeric suffix found among the existing IDs.
        If schemaName.Text = "" Then
            Dim num As Integer = 0
            ' Only IDs that start with the prefix are read, and a suffix that is not numeric is
            ' ignored. For example, suffixes "1", "3" and "x" give 3, so the new name ends in 4.
            ' No matches give 1.
            Dim nodes As XmlNodeList = _xschema.DocumentElement.SelectNodes("Schema[starts-with(@ID,'" + My.Resources.strings.EXCEL_SCHEMA + "')]")
            For Each schemaNode As XmlNode In nodes
                Dim nm As String = schemaNode.Attributes("ID").Value.Replace(My.Resources.strings.EXCEL_SCHEMA, "")
                If IsNumeric(nm) AndAlso CInt(nm) > num Then
                    num = CInt(nm)
                End If
            Next
            num += 1
            schemaName.Text = My.Resources.strings.EXCEL_SCHEMA & num.ToString

            ' CreateElement makes a node that belongs to _xschema but is not yet in its tree.
            _schema = _xschema.CreateElement("Schema")
            AddXAttribute(_schema, "ID", schemaName.Text)
            ' The table is still empty at this point, so "Unique ID" becomes the first field with
            ' Ord 1.
            AddField("Unique ID")

            selectedFieldName.Visible = False
        Else
            ' Picks the Schema child whose ID equals the form's schema name. If none matches,
            ' _schema is Nothing, and LoadShema fails on its first lookup.
            _schema = _xschema.DocumentElement.SelectSingleNode("Schema[@ID=" + ExchangeSchema.XPathLiteral(schemaName.Text) + "]")
            LoadShema()
        End If
    End Sub

    ''' <summary>
    ''' Copies one Task entity of _schema into _selectedFields and into the form's controls. A
    ''' missing optional element leaves its control as set by the designer or by the Load handler.
    ''' </summary>
    Private Sub LoadShema()
        Dim fldTable As DataTable = fieldsView.Table
        ' The Task entity and its Fields element must both exist, because the code uses them
        ' without a null check.
        Dim taskElement As XmlNode = _schema.SelectSingleNode("Entity[@type='Task']")

        Dim fieldsElement As XmlNode = taskElement.SelectSingleNode("Fields")
        Dim ord As Integer = 1
        ' Fields are imported in document order and numbered 1, 2, 3, and so on. The stored order
        ' therefore becomes the Ord order, whatever Ord values were there before.
        For Each fieldNode As XmlNode In fieldsElement.ChildNodes
            ' The name is trimmed before the lookup, and it must be a key value of the source
            ' field table.
            Dim cfName As String = fieldNode.Attributes("cfName").Value.Trim
            _selectedFields.ImportRow(fldTable.Rows.Find(cfName))
            Dim nRow As DataRow = _selectedFields.Rows.Find(cfName)

            nRow.Item("Alias") = fieldNode.Attributes("name").Value
            ' The attribute text goes into the Boolean Load column, so it must be text that
            ' converts to a Boolean.
            nRow.Item("Load") = fieldNode.Attributes("toLoad").Value
            nRow.Item("Ord") = ord

            ' A missing or empty SummaryRows attribute gets the default text. Unlike AddField,
            ' this applies to every field, loadable or not.
            If fieldNode.Attributes("SummaryRows") Is Nothing OrElse String.IsNullOrEmpty(fieldNode.Attributes("SummaryRows").Value) Then
                nRow.Item("SummaryRows") = My.Resources.strings.CreateExcelSchema_SummaryRows_pass
            Else
                nRow.Item("SummaryRows") = fieldNode.Attributes("SummaryRows").Value
            End If

            ' Without a Formula attribute the column stays DBNull, whereas AddField stores an
            ' empty string.
            If fieldNode.Attributes("Formula") IsNot Nothing Then
                nRow.Item("Formula") = fieldNode.Attributes("Formula").Value
            End If

            ' A missing or empty Accumulative attribute both mean False.
            Dim dAccumulative As XmlAttribute = fieldNode.Attributes("Accumulative")
            If dAccumulative IsNot Nothing Then
                If dAccumulative.Value = "" Then
                    nRow.Item("Accumulative") = False
                Else
                    nRow.Item("Accumulative") = dAccumulative.Value
                End If
            Else
                nRow.Item("Accumulative") = False
            End If

            ' Replicate defaults to False and is replaced only by a non-empty attribute.
            Dim dReplicate As XmlAttribute = fieldNode.Attributes("Replicate")
            nRow.Item("Replicate") = False
            If dReplicate IsNot Nothing AndAlso dReplicate.Value <> "" Then
                nRow.Item("Replicate") = dReplicate.Value
            End If

            ' The stored Distribution value is a number, which goes to the numeric overload of
            ' GetName. Without it, the name-based value stays.
            Dim dDistribution As XmlAttribute = fieldNode.Attributes("Distribution")
            nRow.Item("Distribution") = TypeDistribution.GetName(cfName)
            If dDistribution IsNot Nothing AndAlso dDistribution.Value <> "" Then
                nRow.Item("Distribution") = TypeDistribution.GetName(CInt(dDistribution.Value))
            End If

            ord += 1

        Next

        ' LoadNew sets its checkbox only when the element has text.
        Dim synchElement As XmlNode = taskElement.SelectSingleNode("Synchronization")
        If synchElement IsNot Nothing Then
            Dim newTasksNode As XmlNode = synchElement.SelectSingleNode("LoadNew")
            If newTasksNode IsNot Nothing AndAlso newTasksNode.InnerText <> "" Then
                loadNew.Checked = CBool(newTasksNode.InnerText)
            End If
        End If

        ' A Filter element turns the task filter on and shows the filter's name.
        Dim filterNode As XmlNode = taskElement.SelectSingleNode("Filter")
        If filterNode IsNot Nothing Then
            needTaskFilter.Checked = True
            taskFilter.Text = filterNode.Attributes("name").Value
        End If
        If taskElement.SelectSingleNode("ResourceReport") IsNot Nothing Then
            needResourceReport.Checked = True
        End If

        ' GroupReport and DetalizationRequest both write groupFieldName. When both exist, the
        ' DetalizationRequest value wins because it is read later.
        Dim groupReportNode As XmlNode = taskElement.SelectSingleNode("GroupReport")
        If groupReportNode IsNot Nothing Then
            needGroupReport.Checked = True
            Dim groupFieldNode As XmlNode = groupReportNode.SelectSingleNode("Field")
            If groupFieldNode IsNot Nothing Then
                groupFieldName.Text = groupFieldNode.Attributes("Name").InnerText
            End If
        End If

        Dim subfolderNode As XmlNode = taskElement.SelectSingleNode("Subfolder")
        If subfolderNode IsNot Nothing Then
            subfolderName.Text = subfolderNode.InnerText
        End If

        ' Only the presence of ByRequest is checked, not its content.
        Dim bulkExportNode As XmlNode = taskElement.SelectSingleNode("BulkExport")
        If bulkExportNode IsNot Nothing Then
            If bulkExportNode.SelectSingleNode("ByRequest") IsNot Nothing Then
                ByRequest.Checked = True
            End If
        End If

        ' Each of these options turns on just by its element being present.
        Dim byWBSOptionsElement As XmlNode = taskElement.SelectSingleNode("ByWBSOptions")
        If byWBSOptionsElement IsNot Nothing Then
            Dim FormNameFormula As XmlNode = byWBSOptionsElement.SelectSingleNode("FormNameFormula")
            If FormNameFormula IsNot Nothing Then
                tbFormNameFormula.Text = FormNameFormula.InnerText
            End If
            If byWBSOptionsElement.SelectSingleNode("DontPublishCompleated") IsNot Nothing Then
                cbDontPublishCompleated.Checked = True
            End If
            If byWBSOptionsElement.SelectSingleNode("PublishNewOnly") IsNot Nothing Then
                cbPublishNewOnly.Checked = True
            End If

        End If

        ' CloudsCompatibility is read only when the file format Type attribute is "OpenXml".
        Dim fileFormatElement As XmlNode = taskElement.SelectSingleNode("FileFormat")
        If fileFormatElement IsNot Nothing Then
            Dim dType As XmlAttribute = fileFormatElement.Attributes("Type")
            If dType IsNot Nothing AndAlso (dType.InnerText = "OpenXml") Then
                Dim cloudsCompatibilityNode As XmlNode = fileFormatElement.SelectSingleNode("CloudsCompatibility")
                If cloudsCompatibilityNode IsNot Nothing Then
                    cloudsCompatibility.Checked = CBool(cloudsCompatibilityNode.InnerText)
                End If
            End If
        End If

        Dim detalizationNode As XmlNode = taskElement.SelectSingleNode("DetalizationRequest")
        If detalizationNode IsNot Nothing Then
            Dim groupFieldNode As XmlNode = detalizationNode.SelectSingleNode("Field")
            If groupFieldNode IsNot Nothing Then
                groupFieldName.Text = groupFieldNode.Attributes("Name").InnerText
            End If
        End If

        ' A FullForm element selects the full-form option; without it, the radio buttons keep
        ' their current state.
        If CType(taskElement.SelectSingleNode("FullForm"), XmlElement) IsNot Nothing Then
            rbFullForm.Checked = True
        End If


        Dim descNode As XmlNode = taskElement.SelectSingleNode("Description")
        If descNode IsNot Nothing Then
            taskEntityDescription.Text = descNode.InnerText
        End If

        ' Данные временного распределения
        Dim TSDataElement As XmlNode = taskElement.SelectSingleNode("TSData")

        ' Every setting below is read only when the TSData element exists.
        If TSDataElement IsNot Nothing Then

            Dim showTSDataNode As XmlNode = TSDataElement.SelectSingleNode("ShowTSData")
            If showTSDataNode IsNot Nothing Then
                showTSData.Checked = CBool(showTSDataNode.InnerText)
            End If

            Dim planDataTypeNode As XmlNode = TSDataElement.SelectSingleNode("PlanDataType")
            If planDataTypeNode IsNot Nothing Then
                planDataType.SelectedValue = CInt(planDataTypeNode.InnerText)
            End If


            ' Type picks the period radio button. "Custom" also needs Start and Finish attributes
            ' that CDate can parse. Any other value leaves the radios unchanged.
            Dim periodNode As XmlNode = TSDataElement.SelectSingleNode("Period")
            If periodNode IsNot Nothing Then
                Dim dPeriodType As XmlAttribute = periodNode.Attributes("Type")
                Dim dStart As XmlNode = periodNode.Attributes("Start")
                Dim dFinish As XmlNode = periodNode.Attributes("Finish")
                Select Case dPeriodType.InnerText
                    Case "Entire"
                        entireProject.Checked = True
                    Case "Custom"
                        customPeriod.Checked = True
                        periodStart.Value = CDate(dStart.InnerText)
                        periodFinish.Value = CDate(dFinish.InnerText)
                    Case "Current"
                        currentPeriod.Checked = True
                End Select

                ' The radio button whose Tag text equals Dimension gets checked. The loop casts
                ' every control in TSDGroup3 to RadioButton, so that group must hold only radio
                ' buttons.
                Dim timeScale As XmlAttribute = periodNode.Attributes("Dimension")
                If timeScale IsNot Nothing Then
                    For Each rbScale As RadioButton In TSDGroup3.Controls
                        If rbScale.Tag.ToString = timeScale.InnerText Then
                            rbScale.Checked = True
                        End If
                    Next
                End If

            End If

            Dim factNode As XmlNode = TSDataElement.SelectSingleNode("ShowFact")
            If factNode IsNot Nothing Then
                showFact.Checked = CBool(factNode.InnerText)
            End If

            Dim deviationNode As XmlNode = TSDataElement.SelectSingleNode("ShowDeviation")
            If deviationNode IsNot Nothing Then
                showDeviation.Checked = CBool(deviationNode.InnerText)
            End If

            Dim commentNode As XmlNode = TSDataElement.SelectSingleNode("ShowComment")
            If commentNode IsNot Nothing Then
                showComment.Checked = CBool(commentNode.InnerText)
            End If

            Dim turnoverNode As XmlElement = TSDataElement.SelectSingleNode("ShowTurnover")
            If turnoverNode IsNot Nothing Then
                showTurnover.Checked = CBool(turnoverNode.InnerText)
            End If

            Dim balanceNode As XmlElement = TSDataElement.SelectSingleNode("ShowBalance")
            If balanceNode IsNot Nothing Then
                showBalance.Checked = CBool(balanceNode.InnerText)
            End If

            Dim completionStatusNode As XmlElement = TSDataElement.SelectSingleNode("ShowTaskCompletionStatus")
            If completionStatusNode IsNot Nothing Then
                cbTaskCompletionStatus.Checked = CBool(completionStatusNode.InnerText)
            End If

            Dim remainWorkNode As XmlElement = TSDataElement.SelectSingleNode("ShowRemainWork")
            If remainWorkNode IsNot Nothing Then
                cbRemainWork.Checked = CBool(remainWorkNode.InnerText)
            End If

            ' Items are compared as DictionaryEntry values, by UID and name together. If the
            ' resource is not in the list, the button is checked but nothing is selected.
            Dim resourceNode As XmlNode = TSDataElement.SelectSingleNode("Resource")
            If resourceNode IsNot Nothing Then
                resourceBtn.Checked = True
                Dim nm As String = resourceNode.Attributes("Name").InnerText
                Dim uid As String = resourceNode.Attributes("UID").InnerText
                Dim res As New DictionaryEntry(uid, nm)
                If resourceBox.Items.Contains(res) Then
                    resourceBox.SelectedItem = res
                End If
            End If

            ' A group already in the list is selected and shown normally. An unknown group is
            ' added to the list and selected, and the button turns red with a tooltip naming the
            ' group. Errors while adding it are ignored.
            Dim resGroupNode As XmlNode = TSDataElement.SelectSingleNode("ResGroup")
            If resGroupNode IsNot Nothing Then
                resGroupBtn.Checked = True
                Dim grName As String = resGroupNode.Attributes("Name").InnerText
                If resGroupBox.Items.Contains(grName) Then
                    resGroupBox.SelectedItem = grName
                    resGroupBtn.ForeColor = SystemColors.ControlText
                    ToolTip1.SetToolTip(resGroupBtn, "")
                Else
                    Try
                        resGroupBox.Items.Add(grName)
                        resGroupBox.SelectedItem = grName
                        resGroupBtn.ForeColor = Color.Red
                        ToolTip1.SetToolTip(resGroupBtn, String.Format(My.Resources.messages.CreateSchema_ToolTip_ResGroup, grName, vbNewLine))
                    Catch ex As Exception
                    End Try
                End If
            End If

            ' The income group is selected only if it is already in IncomeGroupBox.
            Dim useIncomeResNode As XmlNode = TSDataElement.SelectSingleNode("UseIncomeRes")
            If useIncomeResNode IsNot Nothing Then
                useIncomeRes.Checked = True
                Dim resGroupElement As XmlElement = CType(useIncomeResNode.SelectSingleNode("ResGroup"), XmlElement)
                If resGroupElement IsNot Nothing Then
                    Dim groupName As String = resGroupElement.Attributes("Name").InnerText
                    If IncomeGroupBox.Items.Contains(groupName) Then
                        IncomeGroupBox.SelectedItem = groupName
                    End If
                End If
            End If

        End If

        ' The discount rate is copied only when its text is numeric.
        Dim financeNode As XmlNode = taskElement.SelectSingleNode("Finance")
        If financeNode IsNot Nothing Then
            Dim showFinNode As XmlNode = financeNode.SelectSingleNode("Show")
            If showFinNode IsNot Nothing Then
                showFin.Checked = CBool(showFinNode.InnerText)
            End If
            Dim discountRateNode As XmlNode = financeNode.SelectSingleNode("DiscountRate")
            If discountRateNode IsNot Nothing AndAlso IsNumeric(discountRateNode.InnerText) Then
                discountRate.Text = discountRateNode.InnerText
            End If
        End If

        Dim detalisationNode As XmlNode = taskElement.SelectSingleNode("Detalisation")
        If detalisationNode IsNot Nothing Then
            Dim showDTLNode As XmlNode = detalisationNode.SelectSingleNode("Show")
            If showDTLNode IsNot Nothing Then
                showDetalisation.Checked = CBool(showDTLNode.InnerText)
            End If
            ' A Type equal to freeDet's Tag selects free detalisation; any other value selects
            ' fixed.
            Dim dTypeNode As XmlNode = detalisationNode.SelectSingleNode("Type")
            If dTypeNode IsNot Nothing Then
                If freeDet.Tag.ToString = dTypeNode.InnerText Then
                    freeDet.Checked = True
                Else
                    fixedDet.Checked = True
                End If
            End If
            ' Size is copied only when numeric, so the box keeps its previous text otherwise.
            Dim dSizeNode As XmlNode = detalisationNode.SelectSingleNode("Size")
            If dSizeNode IsNot Nothing AndAlso IsNumeric(dSizeNode.InnerText) Then
                fixedDetSize.Text = dSizeNode.InnerText
            End If

        End If

        ' The HeaderType attribute is required here. A value of 1 makes the resource code the
        ' column header.
        Dim resColumnsNode As XmlNode = taskElement.SelectSingleNode("ResourceColumns")
        If resColumnsNode IsNot Nothing Then
            showResColumns.Checked = True
            If CInt(resColumnsNode.Attributes("HeaderType").InnerText) = 1 Then
                resCodeAsHeader.Checked = True
            End If
            If resColumnsNode.Attributes("AssignmentField") IsNot Nothing Then
                resColumnsDataType.SelectedValue = CType(CInt(resColumnsNode.Attributes("AssignmentField").InnerText), ExchangeSchema.ResColumnFieldTypes)
            End If

            Dim dGroup As XmlAttribute = resColumnsNode.Attributes("ResGroup")
            If dGroup IsNot Nothing Then
                UseResGroupFilter.Checked = True
                resColumnGroupFilter.SelectedItem = dGroup.InnerText
            End If

            ' The number of new assignment columns defaults to 10 and is replaced only by a
            ' numeric attribute. A value outside the control's Minimum and Maximum throws.
            numOfNewAssignColumns.Value = 10
            If resColumnsNode.Attributes("NumOfNewAssnColumns") IsNot Nothing AndAlso IsNumeric(resColumnsNode.Attributes("NumOfNewAssnColumns").InnerText) Then
                numOfNewAssignColumns.Value = CDec(resColumnsNode.Attributes("NumOfNewAssnColumns").InnerText)
            End If
            ' When the DuringPeriodEntire attribute is missing, its checkbox is checked.
            Dim dDuringPeriodEntire As XmlAttribute = resColumnsNode.Attributes("DuringPeriodEntire")
            If dDuringPeriodEntire IsNot Nothing Then
                cbDuringPeriodEntire.Checked = CBool(dDuringPeriodEntire.InnerText)
            Else
                cbDuringPeriodEntire.Checked = True
            End If

            ' The resource filter is read only when ResourceColumns exists.
            Dim resFilterNode As XmlNode = taskElement.SelectSingleNode("ResFilter")
            If resFilterNode IsNot Nothing Then
                cbNeedResourceFilter.Checked = True
                cbResFilterList.Text = resFilterNode.Attributes("name").Value
            End If
        End If

        ' A Template element without useTemplate counts as using the template.
        Dim templateElement As XmlNode = taskElement.SelectSingleNode("Template")
        If templateElement IsNot Nothing Then
            If templateElement.Attributes("useTemplate") IsNot Nothing Then
                useTemplate.Checked = CBool(templateElement.Attributes("useTemplate").Value)
            Else
                useTemplate.Checked = True
            End If
            Dim path As String = ExchangeSchema.GetTemplateRelatedPath(templateElement.Attributes("path").Value)
            ' An empty resolved path while the template is in use shows a warning text in maroon
            ' instead of a path.
            If String.IsNullOrEmpty(path) AndAlso useTemplate.Checked Then
                templatePath.Text = My.Resources.messages.EXCEL_wrongTemplate
                templatePath.ForeColor = Color.Maroon
            Else
                templatePath.ForeColor = Control.DefaultForeColor
                templatePath.Text = path
            End If
        End If

        Dim bootRriorityNode As XmlNode = taskElement.SelectSingleNode("BootPriority")
        If bootRriorityNode IsNot Nothing Then
            ' The priority text must convert to Decimal and fall inside the NumericUpDown's range,
            ' or the assignment throws.
            nudBootPriority.Value = CDec(bootRriorityNode.InnerText)
        End If

        Dim timeNode As XmlNode = taskElement.SelectSingleNode("TimeVisible")
        If timeNode IsNot Nothing Then
            cbTimeVisible.Checked = CBool(timeNode.InnerText)
        End If

        Dim moveToArchive As XmlElement = CType(taskElement.SelectSingleNode("MoveToArchive"), XmlElement)
        If moveToArchive IsNot Nothing Then
            cbMoveToArchive.Checked = CBool(moveToArchive.InnerText)
        End If

        ' Each Design attribute overrides the default colour that the Load handler set for the
        ' same box, using the same text, background and contrast steps.
        Dim designNode As XmlNode = taskElement.SelectSingleNode("Design")
        If designNode IsNot Nothing Then
            Dim dColorSumTask As XmlAttribute = designNode.Attributes("ColorSumTask")
            If dColorSumTask IsNot Nothing Then
                tbColorSumTask.Text = dColorSumTask.InnerText
                tbColorSumTask.BackColor = ColorTranslator.FromHtml(dColorSumTask.InnerText)
                tbColorSumTask.ForeColor = ColorTranslator.FromHtml(ExchangeSchema.ContrastColor(dColorSumTask.InnerText))
            End If

            Dim dColorExcludedDay As XmlAttribute = designNode.Attributes("ColorExcludedDay")
            If dColorExcludedDay IsNot Nothing Then
                tbColorExcludedDay.Text = dColorExcludedDay.InnerText
                tbColorExcludedDay.BackColor = ColorTranslator.FromHtml(dColorExcludedDay.InnerText)
                tbColorExcludedDay.ForeColor = ColorTranslator.FromHtml(ExchangeSchema.ContrastColor(dColorExcludedDay.InnerText))
            End If


            Dim dColorFactField As XmlAttribute = designNode.Attributes("ColorFactField")
            If dColorFactField IsNot Nothing Then
                tbColorFactField.Text = dColorFactField.InnerText
                tbColorFactField.BackColor = ColorTranslator.FromHtml(dColorFactField.InnerText)
                tbColorFactField.ForeColor = ColorTranslator.FromHtml(ExchangeSchema.ContrastColor(dColorFactField.InnerText))
            End If

            Dim dColorOtherField As XmlAttribute = designNode.Attributes("ColorOtherField")
            If dColorOtherField IsNot Nothing Then
                tbColorOtherField.Text = dColorOtherField.InnerText
                tbColorOtherField.BackColor = ColorTranslator.FromHtml(dColorOtherField.InnerText)
                tbColorOtherField.ForeColor = ColorTranslator.FromHtml(ExchangeSchema.ContrastColor(dColorOtherField.InnerText))
            End If

            Dim dColorResourceFact As XmlAttribute = designNode.Attributes("ColorResourceFact")
            If dColorResourceFact IsNot Nothing Then
                tbColorResourceFact.Text = dColorResourceFact.InnerText
                tbColorResourceFact.BackColor = ColorTranslator.FromHtml(dColorResourceFact.InnerText)
                tbColorResourceFact.ForeColor = ColorTranslator.FromHtml(ExchangeSchema.ContrastColor(dColorResourceFact.InnerText))
            End If
        End If

        ' Enable and visible states are set only after every checkbox is loaded, so they match the
        ' loaded values. TSDGroup1 also stays disabled for reports.
        planDataType.Enabled = showTSData.Checked
        TSDGroup1.Enabled = showTSData.Checked And Not cbIsReport.Checked
        TSDGroup2.Enabled = showTSData.Checked
        TSDGroup3.Enabled = showTSData.Checked
        discountRate.Visible = showFin.Checked
        discountRateLabel.Visible = showFin.Checked
        selectedFieldName.Visible = False
    End Sub

End Class
