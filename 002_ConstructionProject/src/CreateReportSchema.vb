' Builds or edits one named export schema inside a shared XML schema file. The user moves project
' fields from a filterable field list into an ordered selection table and sets per-field options,
' along with filter, time-phased period, report and template settings. On load, InitTables derives
' the selection table from the field table. InitXml then loads the schema document and either
' creates a new Schema element with the next numbered ID or finds the one named in schemaName and
' fills the form from it through LoadShema. On OK, EditShema validates the form, rebuilds the
' schema's Task entity from the table and controls, and saves the whole document; the dialog
' closes only when that succeeds.
Imports Microsoft.Office.Interop
Imports System.IO
Imports System.Windows.Forms.DataGridView
Imports System.Globalization

Public Class CreateReportSchema
    ''' <summary>
    ''' Selection table: its columns copy the field table's columns as read-only and add editable
    ''' extras in InitTables. Its primary key mirrors the field table's so rows are found by field
    ''' name, and its Alias column is unique so no two selected fields share a header.
    ''' </summary>
    Private _selectedFields As New DataTable("SchemaFields")
    ''' <summary>
    ''' Schema element being edited; for a new schema it is created in _xschema but stays detached
    ''' until EditShema passes its checks.
    ''' </summary>
    Private _schema As Xml.XmlNode
    ''' <summary>
    ''' Shared by every instance of the dialog and holds all schemas of the file; EditShema saves
    ''' the whole document, so other schemas are written back as they were loaded.
    ''' </summary>
    Private Shared _xschema As New Xml.XmlDocument

    ''' <summary>
    ''' Closes with OK only when EditShema passed every check and saved; otherwise the dialog stays
    ''' open with the user's edits intact.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If EditShema() Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each type radio button replaces the whole row filter with its type condition, adding the
    ''' access condition unless read-only fields are shown; with showROFields unchecked this gives
    ''' "Type='Percent' and Access='R/W'".
    ''' </summary>
    Private Sub fieldType_Percent_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Percent.CheckedChanged
        fieldsView.RowFilter = "Type='Percent'" & IIf(showROFields.Checked, "", " and Access='R/W'")
    End Sub

    Private Sub fieldType_Cost_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Cost.CheckedChanged
        fieldsView.RowFilter = "Type='Cost'" & IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub

    Private Sub fieldType_Duration_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Duration.CheckedChanged
        fieldsView.RowFilter = "Type='Duration'" & IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub

    Private Sub fieldType_Date_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Date.CheckedChanged
        fieldsView.RowFilter = "Type='Date'" & IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub

    Private Sub fieldType_Start_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Start.CheckedChanged
        fieldsView.RowFilter = "Type='Start'" & IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub

    Private Sub fieldType_Finish_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Finish.CheckedChanged
        fieldsView.RowFilter = "Type='Finish'" & IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub

    Private Sub fieldType_Text_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Text.CheckedChanged
        fieldsView.RowFilter = "Type='Text'" & IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub

    Private Sub fieldType_Flag_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Flag.CheckedChanged
        fieldsView.RowFilter = "Type='Flag'" & IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub

    Private Sub fieldType_OutlineCode_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_OutlineCode.CheckedChanged
        fieldsView.RowFilter = "Type='OutlineCode'" & IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub

    Private Sub fieldType_Number_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Number.CheckedChanged
        fieldsView.RowFilter = "Type='Number'" & IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub

    Private Sub fieldType_Other_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Other.CheckedChanged
        ' "Other" matches rows whose Type is an empty string.
        fieldsView.RowFilter = "Type=''" & IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub

    Private Sub fieldType_All_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_All.CheckedChanged
        ' "All" drops the type condition, leaving only the access condition, or no filter at all
        ' when read-only fields are shown.
        fieldsView.RowFilter = IIf(showROFields.Checked, "", "Access='R/W'").ToString & ""
    End Sub

    Private Sub fieldType_Work_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Work.CheckedChanged
        fieldsView.RowFilter = "Type='Work'" & IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub

    ''' <summary>
    ''' Edits the current filter instead of rebuilding it, so the chosen type condition survives.
    ''' Checking turns "Type='Cost' and Access='R/W'" into "Type='Cost'Access='R/W'" and then into
    ''' "Type='Cost'". Unchecking appends " and Access='R/W'", or just "Access='R/W'" to an empty
    ''' filter.
    ''' </summary>
    Private Sub showROFields_CheckedChanged(sender As Object, e As EventArgs) Handles showROFields.CheckedChanged
        Dim filterOption As String = fieldsView.RowFilter
        If showROFields.Checked Then
            filterOption = filterOption.Replace(" and ", "")
            filterOption = filterOption.Replace("Access='R/W'", "")
        Else
            filterOption += IIf(filterOption = "", "", " and ").ToString & "Access='R/W'"
        End If
        fieldsView.RowFilter = filterOption
    End Sub

    ''' <summary>
    ''' Copies one field from the field table into the selection after the last grid row and fills
    ''' defaults for the extra columns. Throws ConstraintException when the field is already
    ''' selected or its header would repeat another field's alias.
    ''' </summary>
    Private Sub AddField(ByVal fName As String)
        Dim fields = fieldsView.Table
        ' The grid is sorted by Ord, so its last row holds the highest order. Rows with Ord 1, 2
        ' and 5 give 6; an empty selection starts at 1.
        Dim lastOrder As Integer = 1
        If selectedFieldsGridView.RowCount > 0 Then
            lastOrder = selectedFieldsGridView.Rows(selectedFieldsGridView.RowCount - 1).Cells("Ord").Value + 1
        End If
        Dim fieldRow As DataRow = fields.Rows.Find(fName)
        ' The header defaults to the English or local name column depending on SM.Language; an
        ' alias returned by TaskHelper.GetFieldAlias takes precedence.
        Dim localName As String = fieldRow.Item(IIf(SM.Language = "EN", "Name", "LocalName"))
        Dim fieldAlias As String = TaskHelper.GetFieldAlias(fName)
        If fieldAlias IsNot Nothing Then
            localName = fieldAlias
        End If
        ' Importing a field whose key is already in the table breaks the primary key, and the
        ' ConstraintException reaches the caller, which skips the field.
        _selectedFields.ImportRow(fieldRow)
        Dim SelectedFieldsRow As DataRow = _selectedFields.Rows.Find(fName)

        ' The unique Alias column rejects a header already in use. The just-imported row is
        ' removed so no row is left without a valid header, the user is told, and the exception is
        ' rethrown so the caller moves on.
        Try
            SelectedFieldsRow.Item("Alias") = localName
        Catch ex As ConstraintException
            _selectedFields.Rows.Remove(SelectedFieldsRow)
            MsgBox(My.Resources.messages.EXCEL_header_name)
            Throw
        End Try
        ' Load defaults to true only for writable fields, and only when the schema is not a
        ' report.
        SelectedFieldsRow.Item("Load") = (SelectedFieldsRow.Item("Access") <> "R/O") And Not cbIsReport.Checked
        SelectedFieldsRow.Item("Ord") = lastOrder
        SelectedFieldsRow.Item("Formula") = String.Empty
        SelectedFieldsRow.Item("Accumulative") = False
        SelectedFieldsRow.Item("Replicate") = False
        ' The default distribution comes from the field name; LoadShema falls back to the same
        ' default when the stored attribute is empty.
        SelectedFieldsRow.Item("Distribution") = TypeDistribution.GetName(fName)
        ' Only loaded fields get a summary-row value. Others keep DBNull, which EditShema writes
        ' as an empty attribute and LoadShema reads back as the pass value.
        If SelectedFieldsRow.Item("Load") Then
            SelectedFieldsRow.Item("SummaryRows") = My.Resources.strings.CreateExcelSchema_SummaryRows_pass
        End If
    End Sub
    ''' <summary>
    ''' Several selected cells in one row give the same field name. The repeated import, like an
    ''' alias clash, raises ConstraintException, which is swallowed so the remaining fields are
    ''' still added.
    ''' </summary>
    Private Sub AddField()
        For Each cell As DataGridViewCell In fieldsGridView.SelectedCells
            Try
                Dim fName As String = fieldsGridView.Rows(cell.RowIndex).Cells("FieldName").Value

                AddField(fName)
            Catch ex As ConstraintException
            End Try
        Next
        fieldsGridView.ClearSelection()
    End Sub
    Private Sub addFieldButton_Click(sender As Object, e As EventArgs) Handles addFieldButton.Click
        AddField()
    End Sub

    ''' <summary>
    ''' Double-click adds the selected fields the same way as the Add button.
    ''' </summary>
    Private Sub fieldsGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
        AddField()
    End Sub

    ''' <summary>
    ''' Distinct names are collected first and deleted after the loop, so the grid is not changed
    ''' while its selected cells are being walked. If any selected cell is on the Unique ID row, the
    ''' whole removal is abandoned. Remaining rows keep gaps in Ord, which only affects nothing but
    ''' relative order.
    ''' </summary>
    Private Sub removeFieldButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles removeFieldButton.Click
        Dim toDrop As New Stack
        For Each cell As DataGridViewCell In selectedFieldsGridView.SelectedCells
            Dim fieldName As String = selectedFieldsGridView.Rows(cell.RowIndex).Cells("selectedFieldName").Value
            If fieldName = "Unique ID" Then
                MsgBox(String.Format(My.Resources.messages.EXCEL_remove_field, fieldName))
                Exit Sub
            ElseIf Not toDrop.Contains(fieldName) Then
                toDrop.Push(fieldName)
            End If
        Next
        While toDrop.Count > 0
            _selectedFields.Rows.Find(toDrop.Pop).Delete()
        End While
    End Sub

    ''' <summary>
    ''' Order matters: option controls and filter lists are set first. InitTables must build and
    ''' bind the selection table before InitXml adds Unique ID or imports the saved fields into it.
    ''' </summary>
    Private Sub CreateExcelSchema_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cbReportType.Items.AddRange(ReportTypeStruc.GetValues())
        cbReportType.SelectedIndex = 1
        cbAddResField.Checked = True
        InitNewSchemaOptions()
        FillFilterList()

        InitSchemaLists()
        InitTables()
        InitXml()

        selectedFieldsGridView.Columns("SummaryRow").Width = 100
    End Sub

    Private Sub InitTables()
        Dim fields = fieldsView.Table

        For Each col As DataColumn In fields.Columns 'add all fields from DataView to the selected fields table
            ' Copied columns are read-only, so grid edits can change only the extra columns added
            ' below.
            _selectedFields.Columns.Add(col.ColumnName, col.DataType).ReadOnly = True
        Next
        'add additional fields to selectedFieldsView
        With _selectedFields
            ' A unique Alias keeps export headers distinct; violations surface as
            ' ConstraintException in AddField and through the grid's DataError handler.
            With .Columns.Add("Alias", Type.GetType("System.String"))
                .ReadOnly = False
                .Unique = True
            End With
            .Columns.Add("Formula", Type.GetType("System.String"))
            .Columns.Add("Accumulative", Type.GetType("System.Boolean"))
            .Columns.Add("Replicate", Type.GetType("System.Boolean"))
            .Columns.Add("Distribution", Type.GetType("System.String"))
            .Columns.Add("Load", Type.GetType("System.Boolean"))
            .Columns.Add("Ord", Type.GetType("System.Int32"))
            .Columns.Add("SummaryRows", Type.GetType("System.String"))
        End With

        ' The key columns are matched by name so that Rows.Find with a field name works the same
        ' on both tables.
        Dim primaryKey As New List(Of DataColumn)
        For Each col As DataColumn In fields.PrimaryKey
            primaryKey.Add(_selectedFields.Columns(col.ColumnName))
        Next
        _selectedFields.PrimaryKey = primaryKey.ToArray
        selectedFieldsView.Table = _selectedFields
        ' Sorting by Ord makes the grid order the export order; AddField, the Up and Down buttons
        ' and EditShema all depend on it.
        selectedFieldsView.Sort = "Ord"
        ' Mono's grid maps its columns to the view's fields when bound, not when the view gets its
        ' table later: without binding it again, its rows give no field name until the tab is shown.
        selectedFieldsGridView.DataSource = Nothing : selectedFieldsGridView.DataSource = selectedFieldsView

        synchCodeView.Table = _selectedFields
        synchCodeView.Sort = "Alias"
    End Sub

    Private Sub InitXml()
        Dim schemaFileName As String = SM.ExcelSchemasPath
        ' Without a file the document starts as an empty Schemas root, so the first save creates
        ' the file's content.
        If ConfigManager.IsFileExist(schemaFileName, "ExcelSchemas") Then
            ConfigManager.LoadXmlDoc(schemaFileName, "ExcelSchemas", _xschema)
        Else
            _xschema.LoadXml("<Schemas></Schemas>")
        End If

        ' An empty schema name means a new schema. The new ID is the highest numeric suffix among
        ' IDs that start with EXCEL_SCHEMA, plus one. Suffixes "1" and "3" give 4, non-numeric
        ' suffixes are ignored, and no match gives 1.
        If schemaName.Text = "" Then
            Dim ind As Integer = 0
            Dim ids As Xml.XmlNodeList = _xschema.DocumentElement.SelectNodes("Schema[starts-with(@ID,'" & My.Resources.strings.EXCEL_SCHEMA & "')]")
            For Each sId As Xml.XmlNode In ids
                Dim num As String = sId.Attributes("ID").Value.Replace(My.Resources.strings.EXCEL_SCHEMA, "")
                If IsNumeric(num) AndAlso CInt(num) > ind Then
                    ind = CInt(num)
                End If
            Next
            ind += 1
            schemaName.Text = My.Resources.strings.EXCEL_SCHEMA & ind.ToString
            ' The element is created but not appended; EditShema appends it only after validation,
            ' so Cancel leaves the document without it.
            _schema = _xschema.CreateElement("Schema")
            AddXAttribute(_schema, "ID", schemaName.Text)
            ' Every new schema starts with Unique ID at Ord 1; removing it and editing its row are
            ' blocked elsewhere in this class.
            AddField("Unique ID")
            selectedFieldName.Visible = False
        Else
            ' An existing schema is looked up by the name already in the box, and LoadShema fills
            ' the table and controls from it.
            _schema = _xschema.DocumentElement.SelectSingleNode("Schema[@ID=" & ExchangeSchema.XPathLiteral(schemaName.Text) & "]")
            LoadShema()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the selection and the controls from the Task entity of _schema. Fields get Ord 1,
    ''' 2, 3… in the order of their Field elements, which restores the order EditShema saved.
    ''' </summary>
    Private Sub LoadShema()
        Dim fields As DataTable = fieldsView.Table

        Dim taskEntity As Xml.XmlNode = _schema.SelectSingleNode("Entity[@type='Task']")

        Dim FieldsList As Xml.XmlNode = taskEntity.SelectSingleNode("Fields")
        Dim ind As Integer = 1
        For Each fld As Xml.XmlNode In FieldsList.ChildNodes
            ' cfName holds the field table key; name holds the header alias.
            Dim Name As String = fld.Attributes("cfName").Value.Trim
            _selectedFields.ImportRow(fields.Rows.Find(Name))
            Dim row As DataRow = _selectedFields.Rows.Find(Name)
            row.Item("Alias") = fld.Attributes("name").Value
            ' toLoad is stored as text such as "True", which the Boolean column converts on
            ' assignment.
            row.Item("Load") = fld.Attributes("toLoad").Value
            row.Item("Ord") = ind
            ' An empty SummaryRows attribute becomes the pass value, the same default AddField
            ' gives loaded fields.
            If String.IsNullOrEmpty(fld.Attributes("SummaryRows").Value) Then
                row.Item("SummaryRows") = My.Resources.strings.CreateExcelSchema_SummaryRows_pass
            Else
                row.Item("SummaryRows") = fld.Attributes("SummaryRows").Value
            End If
            If fld.Attributes("Formula") IsNot Nothing Then
                row.Item("Formula") = fld.Attributes("Formula").Value
            End If
            ' A missing or empty Accumulative attribute means False; Replicate below follows the
            ' same rule.
            Dim acc As Xml.XmlAttribute = fld.Attributes("Accumulative")
            If acc IsNot Nothing Then
                If acc.Value = "" Then
                    row.Item("Accumulative") = False
                Else
                    row.Item("Accumulative") = acc.Value
                End If
            Else
                row.Item("Accumulative") = False
            End If
            Dim rep As Xml.XmlAttribute = fld.Attributes("Replicate")
            row.Item("Replicate") = False
            If rep IsNot Nothing AndAlso rep.Value <> "" Then
                row.Item("Replicate") = rep.Value
            End If
            ' Distribution is saved as an id via TypeDistribution.GetId and turned back into a
            ' name here. A missing or empty attribute falls back to the default for the field
            ' name.
            Dim dis As Xml.XmlAttribute = fld.Attributes("Distribution")
            row.Item("Distribution") = TypeDistribution.GetName(Name)
            If dis IsNot Nothing AndAlso dis.Value <> "" Then
                row.Item("Distribution") = TypeDistribution.GetName(CInt(dis.Value))
            End If
            ind += 1
        Next
        Dim taskSync As Xml.XmlNode = taskEntity.SelectSingleNode("Synchronization")
        If taskSync IsNot Nothing Then
            Dim code = taskSync.SelectSingleNode("SyncCode")
            If Not code Is Nothing AndAlso code.InnerText <> "" Then
                Dim syncNum As String = code.InnerText
            End If
        End If
        ' The presence of a Filter element alone turns the task filter on.
        Dim filtr As Xml.XmlNode = taskEntity.SelectSingleNode("Filter")
        If Not filtr Is Nothing Then
            needTaskFilter.Checked = True
            taskFilter.Text = filtr.Attributes("name").Value
        End If
        Dim sf As Xml.XmlNode = taskEntity.SelectSingleNode("Subfolder")
        If Not sf Is Nothing Then
            subfolderName.Text = sf.InnerText
        End If
        Dim otn As Xml.XmlNode = taskEntity.SelectSingleNode("Description")
        If Not otn Is Nothing Then
            taskEntityDescription.Text = otn.InnerText
        End If
        Dim tsd As Xml.XmlNode = taskEntity.SelectSingleNode("TSData")
        If Not tsd Is Nothing Then
            Dim std As Xml.XmlNode = tsd.SelectSingleNode("ShowTSData")
            If Not std Is Nothing Then
                showTSData.Checked = CBool(std.InnerText)
            End If
            Dim period As Xml.XmlNode = tsd.SelectSingleNode("Period")
            If period IsNot Nothing Then
                Dim tp As Xml.XmlAttribute = period.Attributes("Type")
                Dim ps As Xml.XmlNode = period.Attributes("Start")
                Dim pf As Xml.XmlNode = period.Attributes("Finish")
                ' Only a Custom period reads the Start and Finish attributes, parsed with CDate;
                ' an Entire period keeps the date pickers unchanged.
                Select Case tp.InnerText
                    Case "Entire"
                        entireProject.Checked = True
                    Case "Custom"
                        customPeriod.Checked = True
                        periodStart.Value = CDate(ps.InnerText)
                        periodFinish.Value = CDate(pf.InnerText)
                End Select
                ' Dimension is matched against the Tag of each radio button in TSDGroup3, which is
                ' the value EditShema writes for the checked button.
                Dim dim0 As Xml.XmlNode = period.Attributes("Dimension")
                If dim0 IsNot Nothing Then
                    For Each RadioButton As RadioButton In TSDGroup3.Controls
                        If RadioButton.Tag.ToString = dim0.InnerText Then
                            RadioButton.Checked = True
                        End If
                    Next
                End If
            End If
        End If
        ' The resource filter is read only when a ResourceColumns element exists; EditShema always
        ' writes one.
        Dim resOtn As Xml.XmlNode = taskEntity.SelectSingleNode("ResourceColumns")
        If resOtn IsNot Nothing Then
            Dim resF As Xml.XmlNode = taskEntity.SelectSingleNode("ResFilter")
            If resF IsNot Nothing Then
                cbNeedResourceFilter.Checked = True
                cbResFilterList.Text = resF.Attributes("name").Value
            End If
        End If

        Dim Template = taskEntity.SelectSingleNode("Template")
        If Template IsNot Nothing Then
            ' A missing useTemplate attribute counts as on.
            If Template.Attributes("useTemplate") IsNot Nothing Then
                useTemplate.Checked = CBool(Template.Attributes("useTemplate").Value)
            Else
                useTemplate.Checked = True
            End If
            Dim wholePathTemplate As String = Template.Attributes("path").Value
            ' The stored path is reduced to a path relative to the template folder. When that is
            ' empty while the template is in use, the box shows a warning in maroon instead of a
            ' path.
            Dim pathTemplate = ExchangeSchema.GetTemplateRelatedPath(wholePathTemplate)

            If String.IsNullOrEmpty(pathTemplate) AndAlso useTemplate.Checked Then
                templatePath.Text = My.Resources.messages.EXCEL_wrongTemplate
                templatePath.ForeColor = Color.Maroon
            Else
                templatePath.ForeColor = DefaultForeColor
                templatePath.Text = pathTemplate
            End If
        End If

        Dim TemplatePWBI = taskEntity.SelectSingleNode("TemplatePWBI")
        If TemplatePWBI IsNot Nothing Then
            ' A missing useTemplatePWBI attribute follows the template checkbox.
            If TemplatePWBI.Attributes("useTemplatePWBI") IsNot Nothing Then
                useTemplatePWBI.Checked = CBool(TemplatePWBI.Attributes("useTemplatePWBI").Value)
            Else
                If useTemplate.Checked Then useTemplatePWBI.Checked = True
            End If
            Dim wholePathTemplate As String = TemplatePWBI.Attributes("path").Value
            Dim pathTemplate = ExchangeSchema.GetTemplateRelatedPath(wholePathTemplate)


            If String.IsNullOrEmpty(pathTemplate) AndAlso useTemplatePWBI.Checked Then
                templatePathPWBI.Text = My.Resources.messages.EXCEL_wrongTemplate
                templatePathPWBI.ForeColor = Color.Maroon
            Else
                templatePathPWBI.ForeColor = DefaultForeColor
                templatePathPWBI.Text = pathTemplate
            End If
        End If


        Dim time = taskEntity.SelectSingleNode("TimeVisible")
        If time IsNot Nothing Then
            cbTimeVisible.Checked = CBool(time.InnerText)
        End If
        Dim move As Xml.XmlElement = taskEntity.SelectSingleNode("MoveToArchive")

        ' The presence of an IsReport element marks a report; each of its attributes is optional.
        Dim report As Xml.XmlNode = taskEntity.SelectSingleNode("IsReport")
        If report IsNot Nothing Then
            cbIsReport.Checked = True
            Dim levelHierarchyAttr As Xml.XmlAttribute = report.Attributes("LevelHierarchy")
            If levelHierarchyAttr IsNot Nothing Then
                levelHierarchy.Value = CInt(levelHierarchyAttr.InnerText)
            End If

            Dim addNumberTaskAttr As Xml.XmlAttribute = report.Attributes("AddNumberTask")
            If addNumberTaskAttr IsNot Nothing Then
                cbAddNumberTask.Checked = CBool(addNumberTaskAttr.InnerText)
            End If

            Dim addResField As Xml.XmlAttribute = report.Attributes("AddResField")
            If addResField IsNot Nothing Then
                cbAddResField.Checked = CBool(addResField.InnerText)
            End If

            Dim reportTypeAttr As Xml.XmlAttribute = report.Attributes("ReportType")
            If reportTypeAttr IsNot Nothing Then
                ' IndexOf gives -1 for an unknown report type name, which clears the selection.
                cbReportType.SelectedIndex = cbReportType.Items.IndexOf(reportTypeAttr.InnerText)
            End If
            ' When SelectedIndex does not change, SelectedIndexChanged does not fire, so the rule
            ' that clears AddResField for non-assignment types is applied here directly.
            AddresColumnCheck(cbReportType.Text)
        End If

        ' Setting showTSData to the value it already has raises no CheckedChanged, so the groups
        ' are synced explicitly.
        TSDGroup2.Enabled = showTSData.Checked
        TSDGroup3.Enabled = showTSData.Checked
        selectedFieldName.Visible = False
    End Sub

    ''' <summary>
    ''' Returns True only after a successful save. It checks, in order: a legal schema name, a legal
    ''' subfolder when one is given, no other schema with this ID, and more than one field for a
    ''' report. It then rebuilds the Task entity from scratch.
    ''' </summary>
    Private Function EditShema() As Boolean
        EditShema = False
        If Misc.FilenameContainsIllegalChars(schemaName.Text, Misc.ErrorMsgMode.Quiet) Then
            MsgBox(My.Resources.messages.EXCEL_schema_name)
            Exit Function
        End If
        If subfolderName.Text <> "" AndAlso Misc.FilenameContainsIllegalChars(subfolderName.Text, _
         Misc.ErrorMsgMode.Quiet) Then
            MsgBox(My.Resources.messages.EXCEL_schema_folder_name)
            Exit Function
        End If
        Dim oldSchema As Xml.XmlNode = _xschema.DocumentElement.SelectSingleNode("Schema[@ID=" & ExchangeSchema.XPathLiteral(schemaName.Text) & "]")
        ' Keeping the name of the schema being edited finds _schema itself, which is not a
        ' conflict.
        If Not oldSchema Is Nothing And Not oldSchema Is _schema Then
            MsgBox(My.Resources.messages.Schema_with_this_name_already_exists)
            Exit Function
        End If

        ' The count includes Unique ID, so a report needs at least one more field.
        If cbIsReport.Checked And selectedFieldsView.Count <= 1 Then
            MsgBox(My.Resources.messages.ReportFewFields)
            Exit Function
        End If

        ' Renaming updates the ID in place; the check above guarantees no other schema has the new
        ' ID.
        _schema.Attributes("ID").Value = schemaName.Text

        ' The name is stored as the per-user default schema before the file is saved, so it is set
        ' even when the save below fails.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "DefaultExcelSchema", schemaName.Text)

        Dim locale As Xml.XmlNode = _schema.SelectSingleNode("Locale")
        ' Locale holds the upper-case two-letter language of the application's LocaleID; 1033
        ' gives "en" and then "EN". The element is created if missing and updated otherwise.
        Dim pl As String = (New CultureInfo(PPInterop.application.LocaleID)).TwoLetterISOLanguageName.ToUpper
        If locale Is Nothing Then
            locale = _xschema.CreateElement("Locale")
            locale.InnerText = pl
            _schema.AppendChild(locale)
        Else
            If locale.InnerText <> pl Then
                locale.InnerText = pl
            End If
        End If

        ' The Entity element keeps its attributes across saves. Clearing InnerXml removes only its
        ' children, so every save rewrites all sections from the current form state.
        Dim taskEntity As Xml.XmlNode = _schema.SelectSingleNode("Entity[@type='Task']")
        If taskEntity Is Nothing Then
            taskEntity = _xschema.CreateElement("Entity")

            AddXAttribute(taskEntity, "type", "Task")
            AddXAttribute(taskEntity, "name", "TS")
            _schema.AppendChild(taskEntity)
        End If

        taskEntity.InnerXml = ""
        Dim Fields As Xml.XmlElement = _xschema.CreateElement("Fields")
        taskEntity.AppendChild(Fields)
        ' Grid rows are walked rather than table rows, so Field elements follow the Ord sort that
        ' LoadShema restores from.
        For Each row As DataGridViewRow In selectedFieldsGridView.Rows
            Dim rowField As DataRow = _selectedFields.Rows.Find(row.Cells("selectedFieldName").Value)
            Dim fld As Xml.XmlElement = _xschema.CreateElement("Field")
            Dim fldName As String
            ' The header is the alias when one is set; otherwise it is the localized name bound to
            ' selectedFieldLocalName.
            If rowField(Me.FieldAlias.DataPropertyName) IsNot DBNull.Value Then
                fldName = rowField(Me.FieldAlias.DataPropertyName)
            Else
                fldName = ""
            End If
            If fldName = "" Then
                fldName = rowField(selectedFieldLocalName.DataPropertyName)
            End If
            AddXAttribute(fld, "name", fldName)
            AddXAttribute(fld, "cfName", rowField("Name").ToString)

            Dim formula As String = ""
            If rowField("Formula") IsNot DBNull.Value Then formula = rowField("Formula")

            ' Outside report mode, fields not loaded get read-only sRO styles chosen by the Style
            ' column. Loaded fields and every field of a report get editable styles, and a formula
            ' forces String/sTXT. A Cost field gives Number/sROsRUR when not loaded and
            ' Number/sRUR when loaded.
            If Not rowField("Load") And Not cbIsReport.Checked Then
                'add attr type and style for columns that left with empty values
                Dim fieldArrt As String = rowField("Style").ToString()
                Select Case fieldArrt
                    Case "Percent"
                        AddXAttribute(fld, "type", "Number")
                        AddXAttribute(fld, "style", "sROsPCT")
                    Case "Cost"
                        AddXAttribute(fld, "type", "Number")
                        AddXAttribute(fld, "style", "sROsRUR")
                    Case "Duration"
                        AddXAttribute(fld, "type", "Number")
                        AddXAttribute(fld, "style", "sROsDUR")
                    Case "Date", "Start", "Finish"
                        AddXAttribute(fld, "type", "DateTime")
                        AddXAttribute(fld, "style", "sROsDATEsTIME")
                    Case "Number"
                        AddXAttribute(fld, "type", "Number")
                        AddXAttribute(fld, "style", "sROsNUM")
                    Case "Work"
                        AddXAttribute(fld, "type", "Number")
                        AddXAttribute(fld, "style", "sROsWORK")
                    Case "Text", "Flag", "OutlineCode"
                        AddXAttribute(fld, "type", "String")
                        AddXAttribute(fld, "style", "sROsTXT")
                    Case Else
                        AddXAttribute(fld, "type", "String")
                        AddXAttribute(fld, "style", "sRO")
                End Select
            Else
                If Not String.IsNullOrEmpty(formula) Then
                    AddXAttribute(fld, "type", "String")
                    AddXAttribute(fld, "style", "sTXT")
                Else
                    Dim fieldArrt As String = rowField("Style").ToString()
                    Select Case fieldArrt
                        Case "Percent"
                            AddXAttribute(fld, "type", "Number")
                            AddXAttribute(fld, "style", "sPCT")
                        Case "Cost"
                            AddXAttribute(fld, "type", "Number")
                            AddXAttribute(fld, "style", "sRUR")
                        Case "Duration"
                            AddXAttribute(fld, "type", "Number")
                            AddXAttribute(fld, "style", "sDUR")
                        Case "Date", "Start", "Finish"
                            AddXAttribute(fld, "type", "DateTime")
                            ' Date-like fields include the time only when TimeVisible is ticked;
                            ' the read-only branch always includes it.
                            AddXAttribute(fld, "style", IIf(cbTimeVisible.Checked, "sDATEsTIME", "sDATE"))
                        Case "Number"
                            AddXAttribute(fld, "type", "Number")
                            AddXAttribute(fld, "style", "sNUM")
                        Case "Work"
                            AddXAttribute(fld, "type", "Number")
                            AddXAttribute(fld, "style", "sWORK")
                        Case "Text", "Flag", "OutlineCode"
                            AddXAttribute(fld, "type", "String")
                            AddXAttribute(fld, "style", "sTXT")
                        Case Else
                            AddXAttribute(fld, "type", "String")
                            AddXAttribute(fld, "style", "sTXT")
                    End Select
                End If
            End If

            ' Values are written with ToString, so DBNull becomes "" and booleans become "True" or
            ' "False"; LoadShema treats the empty ones as defaults.
            AddXAttribute(fld, "toLoad", rowField("Load").ToString)
            AddXAttribute(fld, "SummaryRows", rowField("SummaryRows").ToString)
            AddXAttribute(fld, "Enterprize", rowField("Enterprize").ToString)
            AddXAttribute(fld, "Formula", rowField("Formula").ToString)
            AddXAttribute(fld, "Accumulative", rowField("Accumulative").ToString)
            AddXAttribute(fld, "Replicate", rowField("Replicate").ToString)
            AddXAttribute(fld, "Distribution", TypeDistribution.GetId(rowField("Distribution").ToString))
            Fields.AppendChild(fld)
        Next

        If needTaskFilter.Checked Then
            Dim ftr As Xml.XmlElement = _xschema.CreateElement("Filter")
            AddXAttribute(ftr, "name", taskFilter.Text)
            taskEntity.AppendChild(ftr)
        End If

        ' Subfolder is always written, even when empty, so LoadShema sets the box to an empty
        ' name.
        Dim sf As Xml.XmlElement = _xschema.CreateElement("Subfolder")
        sf.InnerText = subfolderName.Text
        taskEntity.AppendChild(sf)
        Dim ff As Xml.XmlElement = _xschema.CreateElement("FileFormat")
        taskEntity.AppendChild(ff)
        AddXAttribute(ff, "Type", "OpenXml")
        Dim cloudsEnabled As Xml.XmlElement = _xschema.CreateElement("CloudsCompatibility")
        cloudsEnabled.InnerText = True
        taskEntity.AppendChild(_xschema.CreateElement("FullForm"))
        If taskEntityDescription.Text <> "" Then
            Dim otn As Xml.XmlElement = _xschema.CreateElement("Description")
            otn.InnerText = taskEntityDescription.Text
            taskEntity.AppendChild(otn)
        End If
        Dim tsd As Xml.XmlElement = _xschema.CreateElement("TSData")
        taskEntity.AppendChild(tsd)
        Dim showTS As Xml.XmlElement = _xschema.CreateElement("ShowTSData")
        showTS.InnerText = showTSData.Checked.ToString
        tsd.AppendChild(showTS)
        Dim period As Xml.XmlElement = _xschema.CreateElement("Period")
        tsd.AppendChild(period)

        ' The Tag of the checked dimension button is stored; LoadShema matches it back against the
        ' same Tags.
        For Each RadioButton As RadioButton In TSDGroup3.Controls
            If RadioButton.Checked Then
                AddXAttribute(period, "Dimension", RadioButton.Tag.ToString)
            End If
        Next
        ' If neither period option is checked, no Type attribute is written.
        If entireProject.Checked Then AddXAttribute(period, "Type", "Entire")
        If customPeriod.Checked Then
            AddXAttribute(period, "Type", "Custom")
            ' Custom dates keep only the date part, written in the invariant sortable form
            ' yyyy-MM-ddT00:00:00.
            AddXAttribute(period, "Start", periodStart.Value.Date.ToString("s", CultureInfo.InvariantCulture))
            AddXAttribute(period, "Finish", periodFinish.Value.Date.ToString("s", CultureInfo.InvariantCulture))
        End If
        ' Report settings are written only for a report, and the presence of this element is what
        ' LoadShema uses to tick the report box.
        If cbIsReport.Checked Then
            Dim report As Xml.XmlElement = _xschema.CreateElement("IsReport")
            AddXAttribute(report, "LevelHierarchy", levelHierarchy.Value.ToString)
            AddXAttribute(report, "AddNumberTask", CBool(cbAddNumberTask.Checked))
            AddXAttribute(report, "AddResField", CBool(cbAddResField.Checked))
            AddXAttribute(report, "ReportType", cbReportType.Text)
            taskEntity.AppendChild(report)
        End If
        Dim detalisation As Xml.XmlElement = _xschema.CreateElement("Detalisation")
        taskEntity.AppendChild(detalisation)

        ' The sync code is always Unique ID, the field every new schema starts with and that
        ' cannot be removed.
        Dim sync As Xml.XmlElement = _xschema.CreateElement("Synchronization")
        taskEntity.AppendChild(sync)
        Dim code As Xml.XmlElement = _xschema.CreateElement("SyncCode")
        code.InnerText = "Unique ID"
        sync.AppendChild(code)

        ' ResourceColumns is always written, so LoadShema can read back a resource filter whenever
        ' one is saved.
        Dim res As Xml.XmlElement = _xschema.CreateElement("ResourceColumns")
        taskEntity.AppendChild(res)
        AddXAttribute(res, "HeaderType", 0)
        If cbNeedResourceFilter.Checked Then
            Dim resF As Xml.XmlElement = _xschema.CreateElement("ResFilter")
            AddXAttribute(resF, "name", cbResFilterList.Text)
            taskEntity.AppendChild(resF)
        End If
        ' Both template sections are always written with their use flag and the text of their path
        ' box.
        Dim Template As Xml.XmlElement = _xschema.CreateElement("Template")
        taskEntity.AppendChild(Template)
        AddXAttribute(Template, "useTemplate", useTemplate.Checked.ToString)
        AddXAttribute(Template, "path", templatePath.Text)
        Dim TemplatePWBI As Xml.XmlElement = _xschema.CreateElement("TemplatePWBI")
        taskEntity.AppendChild(TemplatePWBI)
        AddXAttribute(TemplatePWBI, "useTemplatePWBI", useTemplatePWBI.Checked.ToString)
        AddXAttribute(TemplatePWBI, "path", templatePathPWBI.Text)
        Dim time As Xml.XmlElement = _xschema.CreateElement("TimeVisible")
        taskEntity.AppendChild(time)
        time.InnerText = cbTimeVisible.Checked.ToString


        ' A new schema joins the document only here, after every check passed; an existing one is
        ' already a child of the root.
        If oldSchema Is Nothing Then
            _xschema.DocumentElement.AppendChild(_schema)
        End If
        ' The result is set before saving; IO and access errors reset it to False and keep the
        ' dialog open, while other exceptions propagate.
        EditShema = True
        Dim schemaFileName As String = SM.ExcelSchemasPath
        Try
            ConfigManager.SaveXmlDoc(schemaFileName, "ExcelSchemas", _xschema)
        Catch io As IO.IOException
            MsgBox(io.Message)
            EditShema = False
        Catch unau As UnauthorizedAccessException
            MsgBox(unau.Message)
            EditShema = False
        End Try
    End Function

    ''' <summary>
    ''' Appending an attribute whose name already exists replaces it, so setting the same attribute
    ''' twice leaves only the last value.
    ''' </summary>
    Private Sub AddXAttribute(ByVal elem As Xml.XmlNode, ByVal name As String, ByVal value As String)
        elem.Attributes.Append(_xschema.CreateAttribute(name))
        elem.Attributes(name).Value = value
    End Sub

    ''' <summary>
    ''' Handling the event suppresses the grid's default error dialog; only alias clashes show a
    ''' message.
    ''' </summary>
    Private Sub selectedFieldsGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles selectedFieldsGridView.DataError
        If TypeOf e.Exception Is System.Data.ConstraintException Then
            MsgBox(My.Resources.messages.EXCEL_header_name)
        End If
    End Sub

    ''' <summary>
    ''' Swaps Ord with the previous grid row, and the Ord-sorted view moves the row up; Ord 3 and 2
    ''' become 2 and 3. The first row does not move.
    ''' </summary>
    Private Sub UpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpButton.Click
        Dim currentRow As DataGridViewRow = selectedFieldsGridView.CurrentRow
        If Not currentRow Is Nothing AndAlso currentRow.Index > 0 Then
            Dim previousRow As DataGridViewRow = selectedFieldsGridView.Rows(currentRow.Index - 1)
            Dim prevOrd As Integer = previousRow.Cells("Ord").Value
            Dim curOrd As Integer = currentRow.Cells("Ord").Value
            Dim dr As DataRow = _selectedFields.Rows.Find(currentRow.Cells("selectedFieldName").Value)
            Dim prevDr As DataRow = _selectedFields.Rows.Find(previousRow.Cells("selectedFieldName").Value)
            dr("Ord") = prevOrd
            prevDr("Ord") = curOrd
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the Up button: swaps Ord with the next grid row; the last row does not move.
    ''' </summary>
    Private Sub DownButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownButton.Click
        Dim currentRow As DataGridViewRow = selectedFieldsGridView.CurrentRow
        If Not currentRow Is Nothing AndAlso currentRow.Index < selectedFieldsGridView.RowCount - 1 Then
            Dim nextRow As DataGridViewRow = selectedFieldsGridView.Rows(currentRow.Index + 1)
            Dim nextOrd As Integer = nextRow.Cells("Ord").Value
            Dim curOrd As Integer = currentRow.Cells("Ord").Value
            Dim dr As DataRow = _selectedFields.Rows.Find(currentRow.Cells("selectedFieldName").Value)
            Dim nextDr As DataRow = _selectedFields.Rows.Find(nextRow.Cells("selectedFieldName").Value)
            dr("Ord") = nextOrd
            nextDr("Ord") = curOrd
        End If
    End Sub

    ''' <summary>
    ''' After the application's filter dialog closes, the lists are reloaded so new filters appear,
    ''' with the current filter placed in the task filter box.
    ''' </summary>
    Private Sub moreFiltersButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles moreFiltersButton.Click
        PPInterop.application.Filters()
        FillFilterList(False)
    End Sub

    ''' <summary>
    ''' Defaults before any schema is read; LoadShema overrides them for an existing schema.
    ''' </summary>
    Private Sub InitNewSchemaOptions()
        TSDGroup2.Enabled = False
        TSDGroup3.Enabled = False
        periodStart.Enabled = False
        periodFinish.Enabled = False
        taskFilter.Enabled = False
        moreFiltersButton.Enabled = False
        SummaryRow.Items.Clear()
        SummaryRow.Items.AddRange(New Object() {My.Resources.strings.EXCEL_SKIP, _
                                                My.Resources.strings.EXCEL_LOAD})

        colDistribution.Items.Clear()
        colDistribution.Items.AddRange(TypeDistribution.GetList)

        useTemplate.Checked = False
        templatePath.Enabled = False
        useTemplatePWBI.Checked = False
        templatePathPWBI.Enabled = False
    End Sub
    ''' <summary>
    ''' Walks the active project's resources, skipping Nothing entries and budget resources. It
    ''' gathers work resources that have assignments, every non-cost resource, and each distinct
    ''' non-empty group.
    ''' </summary>
    Private Sub InitSchemaLists()
        Dim prj = PPInterop.application.ActiveProject
        Dim keyList As New ArrayList
        Dim resList As New ArrayList
        Dim subresList As New ArrayList

        For Each res As MSProject.Resource In prj.Resources
            If Not res Is Nothing AndAlso Not res.Budget Then
                If res.Assignments.Count > 0 AndAlso res.Type = MSProject.PjResourceTypes.pjResourceTypeWork Then
                    resList.Add(New DictionaryEntry(res.UniqueID.ToString, res.Name))
                End If
                If res.Type <> MSProject.PjResourceTypes.pjResourceTypeCost Then
                    subresList.Add(New DictionaryEntry(res.UniqueID.ToString, res.Name))
                End If
                If Not res.Group = String.Empty And Not keyList.Contains(res.Group) Then
                    keyList.Add(res.Group)
                End If
            End If
        Next

    End Sub


    ''' <summary>
    ''' Rebuilds both filter lists from the active project. The project's current filter goes into
    ''' the resource box when forRes is true and into the task box otherwise.
    ''' </summary>
    Private Sub FillFilterList(Optional ByVal forRes As Object = False)
        Dim prj = PPInterop.application.ActiveProject
        Dim filter As String
        Dim resText As String = cbResFilterList.Text
        taskFilter.Items.Clear()
        cbResFilterList.Items.Clear()
        For Each filter In prj.TaskFilterList
            taskFilter.Items.Add(filter)
        Next
        For Each filter In prj.ResourceFilterList
            cbResFilterList.Items.Add(filter)
        Next
        ' Restores the resource filter text saved before the lists were cleared.
        cbResFilterList.Text = resText
        If forRes Then
            cbResFilterList.Text = prj.CurrentFilter
        Else
            taskFilter.Text = prj.CurrentFilter
        End If
    End Sub

    Private Sub needTaskFilter_CheckedChanged(sender As Object, e As EventArgs) Handles needTaskFilter.CheckedChanged
        taskFilter.Enabled = needTaskFilter.Checked
        moreFiltersButton.Enabled = needTaskFilter.Checked
    End Sub

    Private Sub showTSData_CheckedChanged(sender As Object, e As EventArgs) Handles showTSData.CheckedChanged
        TSDGroup2.Enabled = showTSData.Checked
        TSDGroup3.Enabled = showTSData.Checked
    End Sub

    Private Sub customPeriod_CheckedChanged(sender As Object, e As EventArgs) Handles customPeriod.CheckedChanged
        periodStart.Enabled = customPeriod.Checked
        periodFinish.Enabled = customPeriod.Checked
    End Sub

    ''' <summary>
    ''' Turning the template off also unticks and disables the Power BI template, which depends on
    ''' it.
    ''' </summary>
    Private Sub useTemplate_CheckedChanged(sender As Object, e As EventArgs) Handles useTemplate.CheckedChanged
        templatePath.Enabled = useTemplate.Checked
        useTemplatePWBI.Enabled = useTemplate.Checked
        If Not useTemplate.Checked Then
            useTemplatePWBI.Checked = False
        End If
        templatePathPWBI.Enabled = useTemplate.Checked
    End Sub

    Private Sub fieldType_Notes_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Notes.CheckedChanged
        fieldsView.RowFilter = "Type='Notes'" & IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub

    Private Sub levelHierarchy_ValueChanged(sender As Object, e As EventArgs) Handles levelHierarchy.ValueChanged
        ' Task numbering can be chosen only when the hierarchy level is above 0.
        cbAddNumberTask.Enabled = levelHierarchy.Value > 0
    End Sub

    ''' <summary>
    ''' Only files inside SchemaTemplateFolder are accepted, by a case-insensitive prefix test, and
    ''' they are stored as a relative path. The use flag follows whether that path is non-empty; a
    ''' file elsewhere shows a message and turns the template off.
    ''' </summary>
    Private Sub selectTemplateButton_Click(sender As Object, e As EventArgs) Handles selectTemplateButton.Click
        Using fd = New OpenFileDialog() With {
            .Filter = String.Format("{0} Excel (*.xlsx,*.xlsm,*.xml)|*.xlsx;*.xml;*.xlsm", My.Resources.strings.Document),
            .InitialDirectory = SM.SchemaTemplateFolder
            }
            If fd.ShowDialog = DialogResult.OK Then
                If fd.FileName.StartsWith(SM.SchemaTemplateFolder, StringComparison.OrdinalIgnoreCase) Then
                    templatePath.Text = ExchangeSchema.GetTemplateRelatedPath(fd.FileName)
                    useTemplate.Checked = Not String.IsNullOrEmpty(templatePath.Text)
                    templatePath.ForeColor = DefaultForeColor
                Else
                    MsgBox(My.Resources.messages.EXCEL_wrongTemplateLocation)
                    useTemplate.Checked = False
                End If
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Opens the formula editor only for writable fields. The editor gets the full field table,
    ''' sorted and displayed by Name or LocalName per SM.Language. The result is written to the grid
    ''' cell, which updates the Formula column of _selectedFields.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles bFormulaEditor.Click
        If selectedFieldsGridView.SelectedCells.Count > 0 Then
            Dim selectedRow = selectedFieldsGridView.Rows(selectedFieldsGridView.SelectedCells(0).RowIndex)
            If CheckReadOnlyColumn(selectedRow.Index) Then
                Dim fe As New FormulaEditor
                fe.fieldsView.BeginInit()
                fe.fieldsView.Table = fieldsView.Table
                Dim FieldNameProperty As String = IIf(SM.Language = "EN", "Name", "LocalName")
                fe.fieldsView.Sort = FieldNameProperty
                fe.fieldList.DisplayMember = FieldNameProperty
                fe.fieldsView.EndInit()
                Dim formula As String = IIf(IsDBNull(selectedRow.Cells("Formula").Value), String.Empty, selectedRow.Cells("Formula").Value)
                fe.formulaText.Text = formula
                If fe.ShowDialog = DialogResult.OK Then
                    selectedRow.Cells("Formula").Value = fe.formulaText.Text
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Blocks editing the Load cell of read-only fields. It also blocks every cell of the current
    ''' row when that row is Unique ID.
    ''' </summary>
    Private Sub selectedFieldsGridView_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
        If (e.ColumnIndex = selectedFieldToLoad.Index) AndAlso Not CheckReadOnlyColumn(e.RowIndex) Then
            MsgBox(My.Resources.messages.EXCEL_readOnly)
            e.Cancel = True
        End If
        If (selectedFieldsGridView.CurrentRow.Cells(selectedFieldName.Name).Value = "Unique ID") Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Returns False only when the field's Access is "R/O"; any other value counts as writable.
    ''' </summary>
    Private Function CheckReadOnlyColumn(rowIndex As Integer) As Boolean
        Dim columnName As String = selectedFieldsGridView.Rows(rowIndex).Cells("selectedFieldName").Value
        If _selectedFields.Rows.Find(columnName)("Access") = "R/O" Then Return False Else Return True
    End Function

    ''' <summary>
    ''' The formula button follows the writability of the first selected cell's row. The
    ''' Distribution column is editable only when TypeDistribution.CheckDistribution accepts the
    ''' current row's field.
    ''' </summary>
    Private Sub selectedFieldsGridView_SelectionChanged(sender As Object, e As EventArgs)
        If selectedFieldsGridView.SelectedCells.Count > 0 Then
            If Not CheckReadOnlyColumn(selectedFieldsGridView.SelectedCells(0).RowIndex) Then
                bFormulaEditor.Enabled = False
            Else
                bFormulaEditor.Enabled = True
            End If
            colDistribution.ReadOnly = Not TypeDistribution.CheckDistribution(selectedFieldsGridView.CurrentRow.Cells(selectedFieldName.Name).Value)
        End If
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub cbNeddResourceFilter_CheckedChanged(sender As Object, e As EventArgs) Handles cbNeedResourceFilter.CheckedChanged
        cbResFilterList.Enabled = cbNeedResourceFilter.Checked
    End Sub

    Private Sub cbReportType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbReportType.SelectedIndexChanged
        AddresColumnCheck(cbReportType.Text)
    End Sub

    ''' <summary>
    ''' AddResField is enabled only for the Assignment report type; any other type unticks and
    ''' disables it. Switching back to Assignment enables it but leaves it unticked.
    ''' </summary>
    Private Sub AddresColumnCheck(reportType As String)
        Dim isAssignment As Boolean = reportType = ReportTypeStruc.Assignment
        cbAddResField.Enabled = isAssignment
        If Not isAssignment Then
            cbAddResField.Checked = isAssignment
        End If
    End Sub

    Private Sub selectTemplateButtonPWBI_Click(sender As Object, e As EventArgs) Handles selectTemplateButtonPWBI.Click
        Using fd = New OpenFileDialog() With {
            .Filter = String.Format("{0} Power BI (*.pbix)|*.pbix;", My.Resources.strings.Document),
            .InitialDirectory = SM.SchemaTemplateFolder
            }
            If fd.ShowDialog = DialogResult.OK Then
                If fd.FileName.StartsWith(SM.SchemaTemplateFolder, StringComparison.OrdinalIgnoreCase) Then
                    templatePathPWBI.Text = ExchangeSchema.GetTemplateRelatedPath(fd.FileName)
                    useTemplatePWBI.Checked = Not String.IsNullOrEmpty(templatePathPWBI.Text)
                    templatePathPWBI.ForeColor = DefaultForeColor
                Else
                    MsgBox(My.Resources.messages.EXCEL_wrongTemplateLocation)
                    useTemplatePWBI.Checked = False
                End If
            End If
        End Using
    End Sub

    Private Sub useTemplatePWBI_CheckedChanged(sender As Object, e As EventArgs) Handles useTemplatePWBI.CheckedChanged
        templatePathPWBI.Enabled = useTemplatePWBI.Checked
    End Sub
End Class
