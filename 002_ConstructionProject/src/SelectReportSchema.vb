' Shows the stored report schemas in a grid, lets the user pick one for the active project, and
' edits its filter, period and time-scale settings in place. The schemas live in the shared
' XmlDocument Xschema, which is reloaded from disk whenever the list or the selection is
' refreshed. Selecting a row resolves the matching Schema element into _schema, and LoadShema
' copies its Task entity into the controls. Each settings handler finds that element again from
' the grid's current row, changes Xschema, and saves the whole file at once through UpdateSchema.
' Create, copy, delete and import also write the file before the grid is reloaded or reselected.
Imports System.Globalization
Imports System.IO
Imports System.Text.Encoding
Imports System.Xml
Imports Ionic.Zip
Imports Microsoft.Office.Interop
Imports psiinterop

Public Class SelectReportSchema
    ''' <summary>
    ''' When True, LoadSchemaList keeps only schemas whose Entity has type Task and a ShortcutKey
    ''' child. Set it before the form loads, because the list is built in the Load handler.
    ''' </summary>
    Public ReportsFilter As Boolean = False
    ''' <summary>
    ''' Schema element of the current grid row. RefreshSelectedReportData sets it, and every
    ''' settings handler sets it again before writing, so it always points at a node inside Xschema.
    ''' </summary>
    Private _schema As XmlNode
    ''' <summary>
    ''' Shared, so every instance of the form works on one document. It is reloaded from disk on
    ''' each list load and each selection refresh, so any change not yet saved is lost then.
    ''' </summary>
    Friend Shared Xschema As New XmlDocument

    ''' <summary>
    ''' Rebuilds the grid from disk. Each row holds only the schema ID, which the other methods use
    ''' later to find the Schema element again.
    ''' </summary>
    Private Sub LoadSchemaList()
        dgvShemasReports.Rows.Clear()
        Dim schemaPath = SM.ExcelSchemasPath
        ' A missing file becomes an empty root, so the XPath queries below return no nodes instead
        ' of failing.
        If ConfigManager.IsFileExist(schemaPath, "ExcelSchemas") Then
            ConfigManager.LoadXmlDoc(schemaPath, "ExcelSchemas", Xschema)
        Else
            Xschema.LoadXml("<Schemas></Schemas>")
        End If

        ' Each bracket is its own predicate and both must hold, giving for example
        ' //Schema[Entity/@type='Task'][Entity/ShortcutKey].
        Dim filter As String = ""
        If ReportsFilter Then
            filter &= "[Entity/@type='Task']" &
                "[Entity/ShortcutKey]"
        End If

        Dim Schemas As XmlNodeList
        ' With no server URI, the count()=0 predicate drops every schema that has even one Field
        ' marked Enterprize='Yes'. With a server set, all schemas pass this step.
        If PSI.PROJECT_SERVER_URI = "" Then
            Schemas = Xschema.SelectNodes("//Schema[count(Entity/Fields/Field[@Enterprize='Yes'])=0]" & filter)
        Else
            Schemas = Xschema.SelectNodes("//Schema" & filter)
        End If
        For Each schema As XmlNode In Schemas
            ' A schema without Locale is shown in any UI language. If the UI language parses as an
            ' EnumLanguage, a schema whose locale differs is shown only when both codes are RU or
            ' UK. So a UK interface shows an RU schema, but an RU interface skips an EN schema.
            Dim lang As XmlNode = schema.SelectSingleNode("Locale")
            If lang IsNot Nothing Then
                ' The upper-case two-letter code of the host application's locale, for example RU
                ' for a Russian locale.
                Dim language = (New Globalization.CultureInfo(application.LocaleID)).TwoLetterISOLanguageName.ToUpper
                Dim lng As EnumLanguage
                If [Enum].TryParse(language, True, lng) Then
                    If lang.InnerText <> language Then
                        If lang.InnerText <> "RU" AndAlso lang.InnerText <> "UK" Then
                            Continue For
                        End If
                        If language <> "RU" AndAlso language <> "UK" Then
                            Continue For
                        End If
                    End If
                Else
                    ' When the UI language is not an EnumLanguage member, only schemas localised
                    ' as EN are kept.
                    If lang.InnerText <> "EN" Then ' Default language customization
                        Continue For
                    End If
                End If
            End If

            ' Show only Reports
            If schema.SelectSingleNode("Entity").SelectSingleNode("IsReport") IsNot Nothing Then
                ' Rows are added only for schemas whose first Entity has an IsReport child. Rows
                ' follow document order, so a schema appended to the document ends up last.
                Dim idx As Integer = dgvShemasReports.Rows.Add
                dgvShemasReports.Rows(idx).Cells("IDreport").Value = schema.Attributes("ID").Value
            End If
        Next
    End Sub

    ''' <summary>
    ''' Selects a row and syncs the toolbar buttons. An index equal to RowCount is pulled back by
    ''' one, so after the last row is deleted the new last row is chosen (RowCount 3, index 3 gives
    ''' 2). Larger indexes are not clamped. Setting CurrentCell can raise SelectionChanged, which
    ''' refreshes the detail controls.
    ''' </summary>
    Private Sub SetSchemaIdx(Optional rowIndex As Integer = 0)
        If dgvShemasReports.RowCount > 0 Then
            If rowIndex = dgvShemasReports.RowCount Then rowIndex -= 1
            dgvShemasReports.CurrentCell = dgvShemasReports.Rows(rowIndex).Cells(0)
            dgvShemasReports.Rows(rowIndex).Selected = True
            ' Buttons are enabled only when they are off; an empty grid turns the four buttons
            ' off.
            If Not tsbSendSchema.Enabled Then
                ButtonSetEnabled(True)
            End If
        Else
            ButtonSetEnabled(False)
        End If
    End Sub

    ''' <summary>
    ''' The order matters: rows must exist before one can be selected. RefreshSelectedReportData is
    ''' called directly because an empty grid raises no SelectionChanged, and the per-schema
    ''' controls still have to be disabled.
    ''' </summary>
    Private Sub SelectReportSchema_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.AutoScaleMode = AutoScaleMode.Dpi ' By default if screen zoom is changed scale is applied incorrectly by Form's designer.

        ' Puts the splitter so that Panel2 keeps its minimum size plus the splitter width, scaled
        ' by DPI over 96. At 144 DPI, width 4 plus minimum 50 gives 54 × 1.5 = 81 pixels above the
        ' bottom edge.
        SplitContainer1.SplitterDistance = SplitContainer1.Height _
            - (SplitContainer1.SplitterWidth + SplitContainer1.Panel2MinSize) * CurrentAutoScaleDimensions.Height / 96 ' Work around Microsoft Dot Issue
        SplitContainer2.SplitterDistance = SplitContainer2.Height _
            - (SplitContainer2.SplitterWidth + SplitContainer2.Panel2MinSize) * CurrentAutoScaleDimensions.Height / 96 ' Work around Microsoft Dot Issue
        SplitContainer3.SplitterDistance = SplitContainer3.Height _
            - (SplitContainer3.SplitterWidth + SplitContainer3.Panel2MinSize) * CurrentAutoScaleDimensions.Height / 96 ' Work around Microsoft Dot Issue
        LoadSchemaList()
        SetSchemaIdx(0)
        RefreshSelectedReportData()
    End Sub

    ''' <summary>
    ''' Reloads the document, then either disables the detail controls or loads the selected schema.
    ''' Every exception is swallowed, so a malformed schema only leaves the controls partly filled.
    ''' </summary>
    Private Sub RefreshSelectedReportData()
        Dim SchemaName As String = GetSchemaName()
        Try
            Dim schemaPath = SM.ExcelSchemasPath
            If ConfigManager.IsFileExist(schemaPath, "ExcelSchemas") Then
                ConfigManager.LoadXmlDoc(schemaPath, "ExcelSchemas", Xschema)
            Else
                Xschema.LoadXml("<Schemas></Schemas>")
            End If
            ' In VB an empty string equals Nothing, so the empty result GetSchemaName returns for
            ' an empty grid takes this branch.
            If SchemaName = Nothing Then
                EmptyFormControlsHide()
            Else
                EmptyFormControlsShow()
                ' XPathLiteral quotes the ID, so IDs that contain quote characters still match.
                _schema = Xschema.DocumentElement.SelectSingleNode("Schema[@ID=" & ExchangeSchema.XPathLiteral(SchemaName) & "]")
                LoadShema()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clears both link labels as well, so a click cannot open a path left over from an earlier
    ''' schema.
    ''' </summary>
    Private Sub EmptyFormControlsHide()
        TSDGroup3.Enabled = False
        TSDGroup2.Enabled = False
        taskFilter.Enabled = False
        cbResFilterList.Enabled = False
        bt_Edit.Enabled = False
        tsbEditSchema.Enabled = False
        tsbDeleteSchema.Enabled = False
        tsbExport.Enabled = False
        tsbCopySchema.Enabled = False
        tsbSendSchema.Enabled = False

        LbLink_Path.Text = ""
        lb_TemplatePath.Text = ""
    End Sub

    ''' <summary>
    ''' LoadShema may switch the two time-scale groups off again, depending on the schema's TSData.
    ''' </summary>
    Private Sub EmptyFormControlsShow()
        TSDGroup3.Enabled = True
        TSDGroup2.Enabled = True
        taskFilter.Enabled = True
        cbResFilterList.Enabled = True
        bt_Edit.Enabled = True
        tsbEditSchema.Enabled = True
        tsbDeleteSchema.Enabled = True
        tsbExport.Enabled = True
        tsbCopySchema.Enabled = True
        tsbSendSchema.Enabled = True
    End Sub

    ''' <summary>
    ''' Copies the Task entity of _schema into the controls. The schema must have an Entity with
    ''' type Task, otherwise Entity is Nothing and the caller's Try absorbs the failure. Assigning
    ''' combo text or radio state here can raise the change handlers below, which write the same
    ''' values back and save the file.
    ''' </summary>
    Private Sub LoadShema()

        If _schema IsNot Nothing Then
            Dim Entity As XmlNode = _schema.SelectSingleNode("Entity[@type='Task']")
            ' The lists are filled before their Text is set, so the stored filter name can match
            ' an item.
            FillFilterList(False)
            Dim Filter As XmlNode = Entity.SelectSingleNode("Filter")
            If Filter IsNot Nothing Then
                taskFilter.Text = Filter.Attributes("name").Value
            Else
                taskFilter.Text = My.Resources.strings.EXCEL_EpReport_Flag_No
            End If
            Dim resFilter As XmlElement = Entity.SelectSingleNode("ResFilter")
            If resFilter IsNot Nothing Then
                cbResFilterList.Text = resFilter.Attributes("name").Value
            Else
                cbResFilterList.Text = My.Resources.strings.EXCEL_EpReport_Flag_No
            End If
            Dim description As XmlNode = Entity.SelectSingleNode("Description")
            tb_DescriptionContent.Text = If(description IsNot Nothing, description.InnerText, "")
            Dim tsData As XmlNode = Entity.SelectSingleNode("TSData")
            If tsData IsNot Nothing Then
                Dim showTSData As XmlNode = tsData.SelectSingleNode("ShowTSData")
                Dim period As XmlNode = tsData.SelectSingleNode("Period")
                ' ShowTSData's text is converted to Boolean, so values such as True or 1 enable
                ' the groups.
                If period IsNot Nothing AndAlso showTSData?.InnerText Then
                    TSDGroup2.Enabled = True
                    TSDGroup3.Enabled = True
                    Dim periodType As XmlAttribute = period.Attributes("Type")
                    Dim dimension As XmlNode
                    Dim pStart As XmlNode = period.Attributes("Start")
                    Dim pFinish As XmlNode = period.Attributes("Finish")
                    ' Only Entire and Custom are handled; any other Type leaves the radio buttons
                    ' as they were. Custom Start and Finish are stored as sortable ISO text, which
                    ' CDate parses.
                    Select Case periodType.InnerText
                        Case "Entire"
                            entireProject.Checked = True
                            periodStart.Enabled = False
                            periodFinish.Enabled = False
                        Case "Custom"
                            customPeriod.Checked = True
                            periodStart.Enabled = True
                            periodFinish.Enabled = True
                            periodStart.Value = CDate(pStart.InnerText)
                            periodFinish.Value = CDate(pFinish.InnerText)
                    End Select
                    dimension = period.Attributes("Dimension")
                    If dimension IsNot Nothing Then
                        ' Each control in TSDGroup3 is cast to RadioButton and must have a Tag.
                        ' The button whose Tag text equals the Dimension attribute is checked.
                        For Each control As RadioButton In TSDGroup3.Controls
                            If control.Tag.ToString = dimension.InnerText Then
                                control.Checked = True
                            End If
                        Next
                    End If
                Else
                    TSDGroup2.Enabled = False
                    TSDGroup3.Enabled = False
                End If
            End If

            ' The "no" text is the default, shown when there is no Template, no useTemplate
            ' attribute or useTemplate is false.
            lb_TemplatePath.Text = My.Resources.strings.EXCEL_EpReport_Flag_No

            Dim Template As XmlNode = Entity.SelectSingleNode("Template")
            If Template IsNot Nothing Then
                Dim useTemplate As XmlAttribute = Template.Attributes("useTemplate")
                If useTemplate IsNot Nothing Then
                    If useTemplate.InnerText Then
                        ' An empty relative path means the template cannot be resolved. The label
                        ' then shows the warning in pink and is disabled, so its link cannot be
                        ' clicked.
                        Dim TemplateRelativeFileName As String = ExchangeSchema.GetTemplateRelatedPath(Template.Attributes("path").Value)
                        If String.IsNullOrEmpty(TemplateRelativeFileName) Then
                            lb_TemplatePath.Text = My.Resources.messages.EXCEL_wrongTemplate
                            lb_TemplatePath.Enabled = False
                            lb_TemplatePath.BackColor = System.Drawing.Color.Pink
                        Else
                            lb_TemplatePath.Enabled = True
                            lb_TemplatePath.BackColor = Control.DefaultBackColor
                            ' The full path is kept in the label text so that
                            ' lb_TemplatePath_LinkClicked can open it.
                            lb_TemplatePath.Text = String.Format("{0}\{1}", SM.SchemaTemplateFolder, TemplateRelativeFileName)
                        End If
                    End If
                End If
            End If
            ' The root and Subfolder text are joined with no separator, so any separator must come
            ' from one of them.
            LbLink_Path.Text = SM.LFFolderPath & GetExFormFolder()
        End If
    End Sub

    ''' <summary>
    ''' Saves the whole shared document and records the current schema ID as the per-user default in
    ''' the registry. The registry write comes first, so it stays even if the save fails. Only IO
    ''' and access errors are caught: they are shown and give False. Other exceptions reach the
    ''' caller. _schema must not be Nothing.
    ''' </summary>
    Private Function UpdateSchema() As Boolean
        UpdateSchema = True
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "DefaultExcelSchema", _schema.Attributes("ID").Value)
        Dim schemaPath = SM.ExcelSchemasPath
        Try
            ConfigManager.SaveXmlDoc(schemaPath, "ExcelSchemas", Xschema)
        Catch err As IOException
            MsgBox(err.Message)
            UpdateSchema = False
        Catch err As UnauthorizedAccessException
            MsgBox(err.Message)
            UpdateSchema = False
        End Try
    End Function

    ''' <summary>
    ''' XmlAttributeCollection.Append removes any attribute of the same name first, so this adds or
    ''' replaces one value. The attribute comes from Xschema, so elem must belong to that document.
    ''' </summary>
    Private Shared Sub AddXAttribute(elem As XmlNode, name As String, value As String)
        elem.Attributes.Append(Xschema.CreateAttribute(name))
        elem.Attributes(name).Value = value
    End Sub

    ''' <summary>
    ''' Both lists start with the "no" entry, which the SelectedIndexChanged handlers turn into
    ''' removing the Filter or ResFilter element. With no active project both lists stay empty.
    ''' </summary>
    Private Sub FillFilterList(Optional ByVal forRes As Object = False)
        Dim prj As MSProject.Project = application.ActiveProject
        taskFilter.Items.Clear()
        cbResFilterList.Items.Clear()
        If prj IsNot Nothing Then
            taskFilter.Items.Add(My.Resources.strings.EXCEL_EpReport_Flag_No)
            For Each filter As String In prj.TaskFilterList
                taskFilter.Items.Add(filter)
            Next
            cbResFilterList.Items.Add(My.Resources.strings.EXCEL_EpReport_Flag_No)
            For Each resFilter As String In prj.ResourceFilterList
                cbResFilterList.Items.Add(resFilter)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Opens the schema designer on a copy of PjTaskFields and reloads the list if the dialog
    ''' returns OK. Afterwards the edited schema is selected again by its old ID, or the last row
    ''' for a new schema, and the details are refreshed. Exceptions are swallowed.
    ''' </summary>
    Private Sub EditShema(newSchema As Boolean)
        Try
            Dim schemaName As String
            Using schema As New CreateReportSchema
                ' English sessions show the Name column; any other language shows LocalName.
                Dim lang As String = IIf(SM.Language = "EN", "Name", "LocalName")
                schema.fieldsView.Table = PjTaskFields.Copy
                schema.fieldsView.Table.Columns.Add("DisplayName", Type.GetType("System.String"))
                For Each row As DataRow In schema.fieldsView.Table.Rows
                    ' A field with an alias is shown as alias and name together: alias Cost code
                    ' on field Text1 gives "Cost code (Text1)".
                    Dim alias_ = TaskHelper.GetFieldAlias(row("Name").ToString)
                    If alias_ IsNot Nothing Then
                        row("DisplayName") = alias_ + " (" + row(lang) + ")"
                    Else
                        row("DisplayName") = row(lang)
                    End If
                Next
                schema.DisplayName.DataPropertyName = "DisplayName"
                schema.LocalFieldName.DataPropertyName = lang
                schema.selectedFieldLocalName.DataPropertyName = lang
                schema.fieldsView.Sort = lang
                ' Only fields marked R/W are offered, sorted by the shown name column.
                schema.fieldsView.RowFilter = "Access='R/W'"

                schemaName = GetSchemaName()
                ' The name is read before the dialog opens. A schema renamed in the dialog
                ' therefore finds no row below, and the selection stays where the reload put it.
                If newSchema = False And schemaName <> Nothing Then
                    schema.schemaName.Text = schemaName
                End If
                If schema.ShowDialog() = DialogResult.OK Then
                    LoadSchemaList()
                    dgvShemasReports.Select()
                End If
            End Using
            If newSchema = False And schemaName <> Nothing Then
                For Each row As DataGridViewRow In dgvShemasReports.Rows
                    If row.Cells(IDreport.Index).Value = schemaName Then
                        SetSchemaIdx(row.Index)
                        Exit For
                    End If
                Next
            Else
                ' New schemas are assumed to be appended, so after the reload they appear in the
                ' last row.
                SetSchemaIdx(dgvShemasReports.RowCount - 1)
            End If
            RefreshSelectedReportData()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Returns the ID cell of the given row, or of the current row by default. It returns an empty
    ''' string when the grid has no rows, which callers treat as "nothing selected".
    ''' </summary>
    Public Function GetSchemaName(Optional rowIndex As Integer = -1) As String
        If rowIndex >= 0 Then
            GetSchemaName = dgvShemasReports.Rows(rowIndex).Cells("IDreport").Value
        Else
            If dgvShemasReports.RowCount > 0 Then
                GetSchemaName = dgvShemasReports.CurrentRow.Cells("IDreport").Value
            Else
                GetSchemaName = ""
            End If
        End If
    End Function

    ''' <summary>
    ''' Toolbar button, grid double-click and the edit button all open the designer on the selected
    ''' schema.
    ''' </summary>
    Private Sub tsbEditSchema_Click(sender As Object, e As EventArgs) Handles tsbEditSchema.Click, dgvShemasReports.DoubleClick, bt_Edit.Click
        EditShema(newSchema:=False)
    End Sub

    ''' <summary>
    ''' After confirmation, removes the schema from the document, saves, then removes the grid row.
    ''' The current row left after removal, or row 0, is selected, and SetSchemaIdx clamps it.
    ''' </summary>
    Private Sub tsbDeleteSchema_Click(sender As Object, e As EventArgs) Handles tsbDeleteSchema.Click
        Dim SchemaName As String = GetSchemaName()
        If SchemaName <> Nothing Then
            If MessageBox.Show(My.Resources.messages.Delete_row, My.Resources.strings.TurboPlanner, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                Exit Sub
            End If
            Dim newSchema As XmlElement = Xschema.DocumentElement.SelectSingleNode("Schema[@ID=""" & SchemaName & """]")
            Xschema.DocumentElement.RemoveChild(newSchema)
            ConfigManager.SaveXmlDoc(SM.ExcelSchemasPath, "ExcelSchemas", Xschema)
            dgvShemasReports.Rows.Remove(dgvShemasReports.SelectedRows(0))
            Dim cur As Integer = If(dgvShemasReports.CurrentRow IsNot Nothing, dgvShemasReports.CurrentRow.Index, 0)
            SetSchemaIdx(cur)
        End If
    End Sub

    Private Sub tsbCreateSchema_Click(sender As Object, e As EventArgs) Handles tsbCreateSchema.Click
        EditShema(True)
    End Sub

    ''' <summary>
    ''' Copies the selected schema under a name no other schema uses, by adding the copy suffix
    ''' until no Schema has that ID: A becomes A_copy, then A_copy_copy if A_copy exists. Clone is
    ''' deep, so the whole Entity subtree is duplicated. The copy goes at the end of both the
    ''' document and the grid, matching the order LoadSchemaList would give.
    ''' </summary>
    Private Sub tsbCopySchema_Click(sender As Object, e As EventArgs) Handles tsbCopySchema.Click
        Dim SchemaName As String = GetSchemaName()
        If SchemaName <> Nothing Then
            Dim NewSchemaName As String = SchemaName
            Dim NewSchema As XmlElement
            Dim newSchemaExist As XmlNode = Nothing
            Do
                NewSchemaName = String.Format("{0}_{1}", NewSchemaName, My.Resources.strings.EXCEL_SCHEMACOPY)
                newSchemaExist = Xschema.DocumentElement.SelectSingleNode(String.Format("Schema[@ID={0}]", ExchangeSchema.XPathLiteral(NewSchemaName)))
            Loop Until newSchemaExist Is Nothing
            NewSchema = Xschema.DocumentElement.SelectSingleNode("Schema[@ID=" & ExchangeSchema.XPathLiteral(SchemaName) & "]").Clone
            NewSchema.Attributes("ID").Value = NewSchemaName
            Xschema.DocumentElement.AppendChild(NewSchema)
            Dim idx As Integer = dgvShemasReports.Rows.Add
            dgvShemasReports.Rows(idx).Cells("IDreport").Value = NewSchema.Attributes("ID").Value
            ' The SyncReport value is taken from the current row, which is still the source row at
            ' this point.
            dgvShemasReports.Rows(idx).Cells("SyncReport").Value = dgvShemasReports.CurrentRow.Cells("SyncReport").Value

            ConfigManager.SaveXmlDoc(SM.ExcelSchemasPath, "ExcelSchemas", Xschema)
            SetSchemaIdx(idx)
        End If
    End Sub

    Private Sub tsbCancel_Click(sender As Object, e As EventArgs) Handles tsbCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' The project must have a path before a schema can be chosen. An unsaved project closes the
    ''' form and may start a save, but never records a choice.
    ''' </summary>
    Private Sub tsbSendSchema_Click(sender As Object, e As EventArgs) Handles tsbSendSchema.Click
        If application.ActiveProject.Path = Nothing Then
            If Misc.QuestionMsg(My.Resources.messages.Save_project_before) = Windows.Forms.DialogResult.Yes Then
                Me.Close()
                application.FileSave()
            End If
            Exit Sub
        End If

        ' Stores the chosen ID as the per-user default, then closes with OK so the caller can read
        ' it through GetSchemaName or the registry.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "DefaultExcelSchema", GetSchemaName())
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ReturnValueScheme(rowIndex As Integer)
        If rowIndex = SyncReport.Index Then
            dgvShemasReports.Rows(rowIndex).Cells(SyncReport.Index).Value = Not dgvShemasReports.Rows(rowIndex).Cells(SyncReport.Index).Value
        End If
    End Sub

    Private Sub SelectSchema_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Commits any cell still being edited, such as a checkbox, before the form closes.
        dgvShemasReports.EndEdit()
    End Sub

    Private Sub ToolStrip1_Click(sender As Object, e As EventArgs) Handles ToolStrip1.Click
        ' Commits pending grid edits before a toolbar action reads the rows.
        dgvShemasReports.EndEdit()
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        ' Escape acts as the Cancel button. Returning True marks the key as handled, so it goes no
        ' further.
        If keyData = Keys.Escape Then
            Me.tsbCancel.PerformClick()
            Return True
        End If

        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    ''' <summary>
    ''' Covers only the four toolbar buttons that need a selected row; the other per-schema controls
    ''' are set in EmptyFormControlsHide and EmptyFormControlsShow.
    ''' </summary>
    Private Sub ButtonSetEnabled(ByVal enabledValue As Boolean)
        tsbSendSchema.Enabled = enabledValue
        tsbEditSchema.Enabled = enabledValue
        tsbDeleteSchema.Enabled = enabledValue
        tsbCopySchema.Enabled = enabledValue
    End Sub

    Private Sub tsbExport_Click(sender As Object, e As EventArgs) Handles tsbExport.Click
        Using exportSchema As New ExportSchema
            exportSchema.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Merges a zip package into the catalog. The package is extracted to a unique temporary folder
    ''' and must hold ExcelSchemas.xml at its root. Each Schema is added or replaced by ID, its
    ''' template files are copied into the template folder, and then the file is saved and the list
    ''' reloaded. Any exception is shown in the extended error box.
    ''' </summary>
    Private Sub tsbImport_Click(sender As Object, e As EventArgs) Handles tsbImport.Click
        ofd.InitialDirectory = SM.SchemaImportExportFolder
        If ofd.ShowDialog() = DialogResult.OK Then
            ' import Package into Catalog 
            Try
                ' A new GUID makes each folder name unique, so the delete below only guards
                ' against a leftover folder of the same name.
                Dim tempFolder = String.Format("{0}\{1}", SM.SchemaImportExportFolder, Guid.NewGuid)
                If Directory.Exists(tempFolder) Then
                    Directory.Delete(tempFolder, True)
                End If
                Directory.CreateDirectory(tempFolder)

                Dim options = New ReadOptions
                ' Entry names are read as UTF-8, so non-ASCII file names keep their spelling.
                options.Encoding = UTF8

                Using zip = ZipFile.Read(ofd.FileName, options)
                    zip.ExtractAll(tempFolder, ExtractExistingFileAction.OverwriteSilently)
                End Using

                Dim schemaFileName = $"{tempFolder}\ExcelSchemas.xml"
                If Not File.Exists(schemaFileName) Then
                    MessageBox.Show(My.Resources.messages.SelectSchema_ConfigNotExists, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    If Directory.Exists(tempFolder) Then
                        Directory.Delete(tempFolder, True)
                    End If
                    Exit Sub
                End If
                Dim importDoc As New XmlDocument
                importDoc.Load(schemaFileName)
                Dim Schemas As XmlNodeList = importDoc.SelectNodes("//Schema")
                Dim IgnoreAll As Boolean = False
                Dim KeepAll As Boolean = False

                For Each schemaNode As XmlNode In Schemas
                    ' Every imported Schema must have an ID attribute; it is the merge key.
                    Dim schemaName As String = schemaNode.Attributes("ID").Value
                    Dim schSchema = Xschema.DocumentElement.SelectSingleNode(String.Format("Schema[@ID={0}]", ExchangeSchema.XPathLiteral(schemaName)))
                    If schSchema Is Nothing Then
                        ' ImportNode makes a deep copy owned by Xschema, because a node from
                        ' importDoc cannot be appended to another document.
                        schSchema = Xschema.ImportNode(schemaNode, True)
                        Xschema.DocumentElement.AppendChild(schSchema)
                    Else
                        ' On a name clash, Cancel keeps the existing schema and skips this one,
                        ' Abort sets KeepAll so this and later clashes keep theirs, and Ignore
                        ' sets IgnoreAll so later clashes are replaced without asking. Any other
                        ' result replaces this one.
                        If KeepAll Then Continue For
                        If Not IgnoreAll Then
                            Using replaceDialog = New ReplaceAllDialog(String.Format(My.Resources.messages.ImportSchema_ReplaceSchema, schemaName), My.Resources.strings.TurboPlanner)
                                Select Case replaceDialog.ShowDialog()
                                    Case DialogResult.Cancel : Continue For
                                    Case DialogResult.Abort : KeepAll = True : Continue For
                                    Case DialogResult.Ignore : IgnoreAll = True
                                End Select
                            End Using
                        End If
                        Xschema.DocumentElement.RemoveChild(schSchema)
                        schSchema = Xschema.ImportNode(schemaNode, True)
                        Xschema.DocumentElement.AppendChild(schSchema)
                    End If
                    ' A template path is used only if it resolves inside both the extracted folder
                    ' and the template folder, and the file exists. A path such as ..\x.xlsx fails
                    ' these checks and disables the template. A copy replaces any existing
                    ' template of the same name.
                    Dim tmplt = schSchema.SelectSingleNode("Entity/Template")
                    If tmplt IsNot Nothing AndAlso Not String.IsNullOrEmpty(tmplt.Attributes("path").Value) Then
                        Dim fileName As String = tmplt.Attributes("path").Value
                        Dim templateFileName = $"{tempFolder}\{fileName}"
                        If IsInsideFolder(tempFolder, fileName) AndAlso IsInsideFolder(SM.SchemaTemplateFolder, fileName) AndAlso File.Exists(templateFileName) Then
                            Dim newFileName = $"{SM.SchemaTemplateFolder}\{fileName}"
                            File.Copy(templateFileName, newFileName, True)
                            tmplt.Attributes("path").Value = fileName
                        Else
                            ' The Boolean is stored as its text, False. The attribute must already
                            ' exist.
                            tmplt.Attributes("useTemplate").Value = False
                            tmplt.Attributes("path").Value = ""
                        End If
                    End If
                    Dim tmpltPWBI = schSchema.SelectSingleNode("Entity/TemplatePWBI")
                    If tmpltPWBI IsNot Nothing Then
                        Dim fileName = tmpltPWBI.Attributes("path").Value
                        ' An empty path leaves the element as it is and moves on to the next
                        ' schema; nothing follows in this loop anyway.
                        If String.IsNullOrEmpty(fileName) Then Continue For
                        Dim templateFileName = $"{tempFolder}\{fileName}"
                        If IsInsideFolder(tempFolder, fileName) AndAlso IsInsideFolder(SM.SchemaTemplateFolder, fileName) AndAlso File.Exists(templateFileName) Then
                            Dim newFileName = $"{SM.SchemaTemplateFolder}\{fileName}"
                            File.Copy(templateFileName, newFileName, True)
                            tmpltPWBI.Attributes("path").Value = fileName
                        Else
                            tmpltPWBI.Attributes("useTemplatePWBI").Value = False
                            tmpltPWBI.Attributes("path").Value = ""
                        End If
                    End If
                Next
                If Directory.Exists(tempFolder) Then
                    Directory.Delete(tempFolder, True)
                End If
                ' The save must come before LoadSchemaList, because that method reloads the
                ' document from disk.
                ConfigManager.SaveXmlDoc(SM.ExcelSchemasPath, "ExcelSchemas", Xschema)
                LoadSchemaList()
            Catch ex As Exception
                Misc.ShowExtError("", ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Resolves both paths and checks that the target lies strictly below the folder. The trailing
    ''' separator stops C:\T2\x from matching folder C:\T. The length check rejects an empty file
    ''' name, which resolves to the folder itself. Rooted or invalid names make GetFullPath throw,
    ''' which returns False. The comparison ignores case, as Windows paths do.
    ''' </summary>
    Private Shared Function IsInsideFolder(folder As String, fileName As String) As Boolean
        Try
            Dim baseFull = Path.GetFullPath($"{folder}\")
            Dim targetFull = Path.GetFullPath($"{folder}\{fileName}")
            Return targetFull.Length > baseFull.Length AndAlso targetFull.StartsWith(baseFull, StringComparison.OrdinalIgnoreCase)
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Each selection change reloads the schema file and rebuilds the detail controls.
    ''' </summary>
    Private Sub dgvShemasReports_CellContentClick(sender As Object, e As EventArgs) Handles dgvShemasReports.CellContentClick, dgvShemasReports.SelectionChanged
        RefreshSelectedReportData()
    End Sub

    ''' <summary>
    ''' Returns the Subfolder text of the Task entity, or an empty string when there is none.
    ''' LoadShema appends this to the published folder path.
    ''' </summary>
    Private Function GetExFormFolder() As String
        If _schema Is Nothing Then
            GetExFormFolder = ""
            Exit Function
        End If
        Dim Subfolder As XmlNode = _schema.SelectSingleNode("Entity[@type='Task']").SelectSingleNode("Subfolder")
        If Subfolder IsNot Nothing Then
            GetExFormFolder = Subfolder.InnerText
        Else
            GetExFormFolder = String.Empty
        End If
    End Function

    Private Sub LbLink_Path_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LbLink_Path.LinkClicked
        Try
            ' Opens the published folder through the shell; any failure is reported with the path
            ' that was tried.
            Process.Start(LbLink_Path.Text)
        Catch ex As Exception
            MessageBox.Show(String.Format(My.Resources.Exceptions.SelectSchema_WrongPulishedPath, LbLink_Path.Text))
        End Try
    End Sub

    Private Sub lb_TemplatePath_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lb_TemplatePath.LinkClicked
        Try
            ' Opens the template with its associated application; a missing file ends in the error
            ' message instead.
            Process.Start(lb_TemplatePath.Text)
        Catch ex As Exception
            MessageBox.Show(String.Format(My.Resources.Exceptions.SelectSchema_FailedOpenExcelTemplate, lb_TemplatePath.Text))
        End Try
    End Sub

    ''' <summary>
    ''' The "no" entry removes the Filter element; any other entry adds or replaces its name.
    ''' AppendChild moves an existing child instead of duplicating it, so the entity never holds two
    ''' Filter elements. Each change is saved at once.
    ''' </summary>
    Private Sub taskFilter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles taskFilter.SelectedIndexChanged
        Dim SchemaName As String = GetSchemaName()
        If Not String.IsNullOrEmpty(SchemaName) Then
            _schema = Xschema.DocumentElement.SelectSingleNode("Schema[@ID=" & ExchangeSchema.XPathLiteral(SchemaName) & "]")
            Dim Entity As XmlNode = _schema.SelectSingleNode("Entity[@type='Task']")
            Dim Filter As XmlNode = Entity.SelectSingleNode("Filter")
            If taskFilter.Text = My.Resources.strings.EXCEL_EpReport_Flag_No Then
                If Filter IsNot Nothing Then
                    Filter.ParentNode.RemoveChild(Filter)
                End If
            Else
                If Filter Is Nothing Then
                    Filter = Xschema.CreateElement("Filter")
                End If
                AddXAttribute(Filter, "name", taskFilter.Text)
                Entity.AppendChild(Filter)
            End If
            UpdateSchema()
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the task filter, applied to the ResFilter element.
    ''' </summary>
    Private Sub cbResFilterList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbResFilterList.SelectedIndexChanged
        Dim SchemaName As String = GetSchemaName()
        If Not String.IsNullOrEmpty(SchemaName) Then
            _schema = Xschema.DocumentElement.SelectSingleNode("Schema[@ID=" & ExchangeSchema.XPathLiteral(SchemaName) & "]")
            Dim Entity As XmlNode = _schema.SelectSingleNode("Entity[@type='Task']")
            Dim ResFilter As XmlElement = Entity.SelectSingleNode("ResFilter")
            If cbResFilterList.Text = My.Resources.strings.EXCEL_EpReport_Flag_No Then
                If ResFilter IsNot Nothing Then
                    ResFilter.ParentNode.RemoveChild(ResFilter)
                End If
            Else
                If ResFilter Is Nothing Then
                    ResFilter = Xschema.CreateElement("ResFilter")
                End If
                AddXAttribute(ResFilter, "name", cbResFilterList.Text)
                Entity.AppendChild(ResFilter)
            End If
            UpdateSchema()
        End If
    End Sub

    ''' <summary>
    ''' Switching between the two radio buttons raises this for both, so it runs and saves twice.
    ''' The final state follows customPeriod. Dates are stored at midnight in invariant sortable
    ''' form. Entire leaves the old Start and Finish attributes in place. Without TSData/Period only
    ''' the controls change and nothing is saved.
    ''' </summary>
    Private Sub Period_CheckedChanged(sender As Object, e As EventArgs) Handles entireProject.CheckedChanged, customPeriod.CheckedChanged
        Dim SchemaName As String = GetSchemaName()
        If Not String.IsNullOrEmpty(SchemaName) Then
            _schema = Xschema.DocumentElement.SelectSingleNode("Schema[@ID=" & ExchangeSchema.XPathLiteral(SchemaName) & "]")
            Dim tsData As XmlNode = _schema.SelectSingleNode("Entity[@type='Task']").SelectSingleNode("TSData")
            If tsData IsNot Nothing Then
                Dim period As XmlNode = tsData.SelectSingleNode("Period")
                If period IsNot Nothing Then
                    If customPeriod.Checked Then
                        periodStart.Enabled = True
                        periodFinish.Enabled = True
                        AddXAttribute(period, "Type", "Custom")
                        AddXAttribute(period, "Start", periodStart.Value.Date.ToString("s", CultureInfo.InvariantCulture))
                        AddXAttribute(period, "Finish", periodFinish.Value.Date.ToString("s", CultureInfo.InvariantCulture))
                    Else
                        periodStart.Enabled = False
                        periodFinish.Enabled = False
                        AddXAttribute(period, "Type", "Entire")
                    End If
                    UpdateSchema()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Dates are written only for a custom period. Both dates are written even when only one
    ''' changed.
    ''' </summary>
    Private Sub periodDates_ValueChanged(sender As Object, e As EventArgs) Handles periodStart.ValueChanged, periodFinish.ValueChanged
        Dim SchemaName As String = GetSchemaName()
        If Not String.IsNullOrEmpty(SchemaName) Then
            _schema = Xschema.DocumentElement.SelectSingleNode("Schema[@ID=" & ExchangeSchema.XPathLiteral(SchemaName) & "]")
            Dim tsData As XmlNode = _schema.SelectSingleNode("Entity[@type='Task']").SelectSingleNode("TSData")
            If tsData IsNot Nothing Then
                Dim period As XmlNode = tsData.SelectSingleNode("Period")
                If period IsNot Nothing Then
                    If customPeriod.Checked Then
                        AddXAttribute(period, "Start", periodStart.Value.Date.ToString("s", CultureInfo.InvariantCulture))
                        AddXAttribute(period, "Finish", periodFinish.Value.Date.ToString("s", CultureInfo.InvariantCulture))
                        UpdateSchema()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only an existing Dimension attribute is updated; it is never created here. The save still
    ''' runs whenever a Period exists. A change of button raises this for both buttons, and each
    ''' write takes the Tag of whichever button is checked at that moment.
    ''' </summary>
    Private Sub dimension_CheckedChanged(sender As Object, e As EventArgs) Handles dimension_month.CheckedChanged, dimension_week.CheckedChanged, dimension_day.CheckedChanged
        Dim SchemaName As String = GetSchemaName()
        Dim tsData As XmlNode
        Dim period As XmlNode
        Dim dimension As XmlNode
        If Not String.IsNullOrEmpty(SchemaName) Then
            _schema = Xschema.DocumentElement.SelectSingleNode("Schema[@ID=" & ExchangeSchema.XPathLiteral(SchemaName) & "]")
            tsData = _schema.SelectSingleNode("Entity[@type='Task']").SelectSingleNode("TSData")
            If tsData IsNot Nothing Then
                period = tsData.SelectSingleNode("Period") : If period Is Nothing Then Exit Sub
                dimension = period.Attributes("Dimension")
                If dimension IsNot Nothing Then
                    For Each control As RadioButton In TSDGroup3.Controls
                        If control.Checked Then
                            dimension.InnerText = control.Tag.ToString
                        End If
                    Next
                End If
                UpdateSchema()
            End If
        End If
    End Sub

End Class
