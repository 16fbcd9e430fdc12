' Dialog that lists the Excel exchange schemas kept in the ExcelSchemas XML file and lets the user
' create, edit, copy, delete, import and export them, toggle their on-request bulk export flag,
' and pick one as the default. Xschema holds the parsed file. Each handler that changes it writes
' it back with SaveXmlDoc right away, and LoadSchemaList rebuilds the grid rows from it after
' edits and imports. Two grids share the toolbar, and _dgvSchema_IsActive, switched by their
' SelectionChanged handlers, decides which grid GetSchemaName, SetSchemaIdx, delete and copy work
' on. Choosing Send writes the selected name to the registry and closes the dialog with OK.
Imports System.ComponentModel
Imports System.Globalization
Imports System.IO
Imports System.IO.IsolatedStorage
Imports System.Xml
Imports System.Xml.XPath
Imports System.Text
Imports Ionic.Zip
Imports ConstructionProject.ConfigManager
Imports ConstructionProject.Misc
Imports ConstructionProject.SharePointManager
Imports ConstructionProject.SM
Imports ConstructionProject.PPInterop

Public Class SelectSchema
    ''' <summary>
    ''' In-memory copy of the schema file. Its root element holds one Schema element per schema,
    ''' keyed by the ID attribute that the grid rows show.
    ''' </summary>
    Friend Xschema As New XmlDocument
    ''' <summary>
    ''' When True, LoadSchemaList keeps only schemas whose Entity has type Task and a ShortcutKey
    ''' child, so it must be set before the list is loaded.
    ''' </summary>
    Public ReportsFilter As Boolean = False
    ''' <summary>
    ''' Rebuilds the list from disk. It loads the schema file, or an empty Schemas root when the
    ''' file is missing, and applies the server, report and language filters. It then adds one
    ''' dgvShemas row for each remaining schema that has no IsReport marker.
    ''' </summary>
    Private Sub LoadSchemaList()
        dgvShemas.Rows.Clear()
        dgvShemasReports.Rows.Clear()
        Dim SchemaPath As String = ExcelSchemasPath
        If IsFileExist(SchemaPath, "ExcelSchemas") Then
            LoadXmlDoc(SchemaPath, "ExcelSchemas", Xschema)
        Else
            Xschema.LoadXml("<Schemas></Schemas>")
        End If

        Dim xpath As String = ""
        ' The predicates are appended to the //Schema step, so with the filter on, a schema must
        ' pass both the enterprise test below (when it applies) and these two.
        If Me.ReportsFilter Then xpath &= "[Entity/@type='Task'][Entity/ShortcutKey]"

        Dim xl As XmlNodeList
        ' Without a configured project server URI, any schema that uses even one field marked
        ' Enterprize='Yes' is left out, because the count predicate must be zero.
        If psiinterop.PSI.PROJECT_SERVER_URI = "" Then
            xl = Xschema.SelectNodes("//Schema[count(Entity/Fields/Field[@Enterprize='Yes'])=0]" & xpath)
        Else
            xl = Xschema.SelectNodes("//Schema" & xpath)
        End If
        For Each node As XmlNode In xl
            ' Schemas with no Locale element are shown in every language.
            Dim nLang As XmlNode = node.SelectSingleNode("Locale")
            If nLang IsNot Nothing Then
                ' If the UI language parses as an EnumLanguage value, a schema is shown when its
                ' Locale equals that language, and RU and UK schemas are treated as
                ' interchangeable, so a UK schema is kept under an RU interface. If the UI
                ' language is not an EnumLanguage value, only EN schemas are kept.
                Dim currLanguage As String = New CultureInfo(PPInterop.application.LocaleID()).TwoLetterISOLanguageName.ToUpper()
                Dim langEnt As EnumLanguage
                If [Enum].TryParse(currLanguage, True, langEnt) Then
                    If nLang.InnerText = currLanguage Then
                    ElseIf nLang.InnerText = "RU" OrElse nLang.InnerText = "UK" Then
                        If currLanguage = "RU" OrElse currLanguage = "UK" Then
                        Else
                            Continue For
                        End If
                    Else
                        Continue For
                    End If
                Else
                    If nLang.InnerText <> "EN" Then
                        Continue For
                    End If
                End If
            End If
            Dim nEntity As XmlNode = node.SelectSingleNode("Entity")
            ' Schemas carrying an IsReport element are not added to this grid. A
            ' BulkExport/ByRequest element shows up as a ticked Sync box.
            Dim isReportNode As XmlNode = nEntity.SelectSingleNode("IsReport")
            Dim syncNode As XmlNode = nEntity.SelectSingleNode("BulkExport/ByRequest")
            If isReportNode Is Nothing Then
                Dim lastRow As Integer = dgvShemas.Rows.Add()
                dgvShemas.Rows(lastRow).Cells("ID").Value = node.Attributes("ID").Value
                If Not syncNode Is Nothing Then
                    dgvShemas.Rows(lastRow).Cells("Sync").Value = True
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Selects a row in whichever grid is active and enables the schema buttons, or disables them
    ''' when that grid is empty. A rowIndex equal to RowCount is moved back by one, which is the
    ''' case after deleting the last row: with 3 rows, deleting index 2 leaves 2 rows, and
    ''' SetSchemaIdx(2) selects index 1.
    ''' </summary>
    Private Sub SetSchemaIdx(Optional rowIndex As Integer = 0)
        If _dgvSchema_IsActive Then
            If dgvShemas.RowCount > 0 Then
                If rowIndex = dgvShemas.RowCount Then
                    rowIndex -= 1
                End If
                dgvShemas.CurrentCell = dgvShemas.Rows(rowIndex).Cells(0)
                dgvShemas.Rows(rowIndex).Selected = True
                ' Buttons are switched back on only when they were off, for example after the grid
                ' had been empty.
                If ((Not tsbSendSchema.Enabled)) Then
                    ButtonSetEnabled(True)
                End If
            Else
                ButtonSetEnabled(False)
            End If
        Else
            ' Working in the reports grid first clears the schemas grid, so only one row appears
            ' selected across both grids.
            dgvShemas.ClearSelection()
            If dgvShemasReports.RowCount > 0 Then
                If rowIndex = dgvShemasReports.RowCount Then
                    rowIndex -= 1
                End If
                dgvShemasReports.CurrentCell = dgvShemasReports.Rows(rowIndex).Cells(0)
                dgvShemasReports.Rows(rowIndex).Selected = True
                If ((Not tsbSendSchema.Enabled)) Then
                    ButtonSetEnabled(True)
                End If
            Else
                ButtonSetEnabled(False)
            End If
        End If
    End Sub
    Private Sub SelectSchema_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Splitters are placed so that Panel2 keeps its minimum size plus the splitter width,
        ' scaled by the DPI ratio. At 144 DPI with height 400, splitter width 4 and Panel2MinSize
        ' 60, the distance is 400 - 64*144/96 = 304.
        Me.AutoScaleMode = AutoScaleMode.Dpi
        SplitContainer2.SplitterDistance = CInt(SplitContainer2.Height - (SplitContainer2.SplitterWidth + SplitContainer2.Panel2MinSize) * CurrentAutoScaleDimensions.Height / 96)
        SplitContainer3.SplitterDistance = CInt(SplitContainer3.Height - (SplitContainer3.SplitterWidth + SplitContainer3.Panel2MinSize) * CurrentAutoScaleDimensions.Height / 96)
        ' The list must be filled before SetSchemaIdx(0), which indexes into the grid rows.
        LoadSchemaList()
        SetSchemaIdx(0)
    End Sub
    ''' <summary>
    ''' Opens the schema editor for a new schema (bNewSchema True) or for the selected one, then
    ''' reloads the list and reselects a row. An edited schema is found again by its old ID; after
    ''' creating, the last row is selected.
    ''' </summary>
    Private Sub EditShema(bNewSchema As Boolean)
        Dim edlg As New CreateExcelSchema
        ' Field labels come from the Name column for an English interface and from LocalName
        ' otherwise. The same column drives sorting and the name columns in the editor.
        Dim nameField As String = IIf(SM.Language = "EN", "Name", "LocalName")
        ' The editor works on a copy of the task field table, so the added DisplayName column and
        ' the sort and filter leave PjTaskFields itself untouched.
        edlg.fieldsView.Table = PPInterop.PjTaskFields.Copy()
        edlg.fieldsView.Table.Columns.Add("DisplayName", GetType(String))
        For Each r As DataRow In edlg.fieldsView.Table.Rows
            ' A field with an alias is shown as the alias followed by the localized name in
            ' brackets; an alias Cost Code on field Text1 shows as Cost Code (Text1). Without an
            ' alias, only the localized name is shown.
            Dim fAlias As String = TaskHelper.GetFieldAlias(r("Name").ToString())
            If Not fAlias Is Nothing Then
                r("DisplayName") = fAlias + " (" + r(nameField) + ")"
            Else
                r("DisplayName") = r(nameField)
            End If
        Next
        edlg.DisplayName.DataPropertyName = "DisplayName"
        edlg.LocalFieldName.DataPropertyName = nameField
        edlg.selectedFieldLocalName.DataPropertyName = nameField
        edlg.fieldsView.Sort = nameField
        ' Only fields with R/W access can be chosen for a schema.
        edlg.fieldsView.RowFilter = "Access='R/W'"

        Dim curSchema As String = GetSchemaName()
        ' An empty name means nothing is selected, so the editor opens blank even for Edit.
        If Not bNewSchema And curSchema <> "" Then
            edlg.schemaName.Text = curSchema
        End If
        If edlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' LoadSchemaList clears and refills the grids, which can raise SelectionChanged and
            ' switch the active-grid flag. The flag is saved here and restored afterwards, so the
            ' reselection below targets the grid that was active before editing.
            Dim _dgvSchema_IsActive_Local As Boolean = _dgvSchema_IsActive
            LoadSchemaList()
            If (_dgvSchema_IsActive_Local) Then
                dgvShemasReports.ClearSelection()
            End If
            _dgvSchema_IsActive = _dgvSchema_IsActive_Local
        End If
        If _dgvSchema_IsActive Then
            ' If the schema was renamed in the editor, no row matches the old ID and the selection
            ' is left as the reload set it.
            If Not bNewSchema And curSchema <> "" Then
                For Each r As DataGridViewRow In dgvShemas.Rows
                    If r.Cells(ID.Index).Value = curSchema Then
                        SetSchemaIdx(r.Index)
                        Return
                    End If
                Next
            Else
                SetSchemaIdx(dgvShemas.RowCount - 1)
                Return
            End If
        Else
            If Not bNewSchema And curSchema <> "" Then
                For Each r As DataGridViewRow In dgvShemasReports.Rows
                    If r.Cells(IDreport.Index).Value = curSchema Then
                        SetSchemaIdx(r.Index)
                        Return
                    End If
                Next
            Else
                SetSchemaIdx(dgvShemasReports.RowCount - 1)
                Return
            End If
        End If
    End Sub
    ''' <summary>
    ''' True while dgvShemas is the grid in use and False for dgvShemasReports. It is kept up to
    ''' date by the two SelectionChanged handlers at the end of the class.
    ''' </summary>
    Private _dgvSchema_IsActive As Boolean
    ''' <summary>
    ''' Returns the schema ID from the active grid: the given row when rowIndex is zero or more,
    ''' otherwise the current row, or an empty string when that grid has no rows. The ID is the key
    ''' used in XPath lookups on Xschema and in the registry.
    ''' </summary>
    Public Function GetSchemaName(Optional rowIndex As Integer = -1) As String
        If _dgvSchema_IsActive Then
            If rowIndex >= 0 Then
                Return CStr(dgvShemas.Rows(rowIndex).Cells("ID").Value)
            ElseIf dgvShemas.RowCount > 0 Then
                Return CStr(dgvShemas.CurrentRow.Cells("ID").Value)
            End If
            Return ""
        End If
        If rowIndex >= 0 Then
            Return CStr(dgvShemasReports.Rows(rowIndex).Cells("IDreport").Value)
        ElseIf dgvShemasReports.RowCount > 0 Then
            Return CStr(dgvShemasReports.CurrentRow.Cells("IDreport").Value)
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Double-clicking either grid also opens the selected schema for editing.
    ''' </summary>
    Private Sub tsbEditSchema_Click(sender As Object, e As EventArgs) Handles tsbEditSchema.Click, dgvShemas.DoubleClick, dgvShemasReports.DoubleClick
        EditShema(False)
    End Sub
    Private Sub tsbDeleteSchema_Click(sender As Object, e As EventArgs) Handles tsbDeleteSchema.Click
        Dim schema As String = GetSchemaName()
        If schema <> "" Then
            If MessageBox.Show(My.Resources.messages.Delete_row, My.Resources.strings.TurboPlanner, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.No Then
                ' The XML is changed and saved before the grid row is removed. The ID goes through
                ' ExchangeSchema.XPathLiteral to form the XPath string literal.
                Xschema.DocumentElement.RemoveChild(Xschema.DocumentElement.SelectSingleNode("Schema[@ID=" + ExchangeSchema.XPathLiteral(schema) + "]"))
                ConfigManager.SaveXmlDoc(SM.ExcelSchemasPath, "ExcelSchemas", Xschema)
                ' The removed row's index is kept, so the row that moves into its place gets
                ' selected; SetSchemaIdx steps back one when the last row was removed.
                Dim delIdx As Integer
                If _dgvSchema_IsActive Then
                    delIdx = dgvShemas.CurrentRow.Index
                    dgvShemas.Rows.Remove(dgvShemas.SelectedRows(0))
                Else
                    delIdx = dgvShemasReports.CurrentRow.Index
                    dgvShemasReports.Rows.Remove(dgvShemasReports.SelectedRows(0))
                End If
                SetSchemaIdx(delIdx)
            End If
        End If
    End Sub
    Private Sub tsbCreateSchema_Click(sender As Object, e As EventArgs) Handles tsbCreateSchema.Click
        EditShema(True)
    End Sub
    Private Sub tsbCopySchema_Click(sender As Object, e As EventArgs) Handles tsbCopySchema.Click
        Dim schema As String = GetSchemaName()
        If schema <> "" Then
            Dim rootNode As XmlNode
            Dim newSchema As String = schema
            ' A copy suffix is appended until the ID is unused. Copying A when A_S already exists
            ' (S being the resource text) tries A_S, then A_S_S.
            Do
                newSchema = String.Format("{0}_{1}", newSchema, My.Resources.strings.EXCEL_SCHEMACOPY)
                rootNode = Xschema.DocumentElement.SelectSingleNode(String.Format("Schema[@ID={0}]", ExchangeSchema.XPathLiteral(newSchema)))
            Loop While Not rootNode Is Nothing
            ' Clone copies the whole Schema subtree, so the duplicate carries every field,
            ' template and BulkExport setting, and only its ID is changed.
            Dim copy As XmlElement = DirectCast(Xschema.DocumentElement.SelectSingleNode("Schema[@ID=" + ExchangeSchema.XPathLiteral(schema) + "]").Clone(), XmlElement)
            copy.Attributes("ID").Value = newSchema
            Xschema.DocumentElement.AppendChild(copy)
            Dim curRow As Integer
            If _dgvSchema_IsActive Then
                curRow = dgvShemas.Rows.Add()
                dgvShemas.Rows(curRow).Cells("ID").Value = copy.Attributes("ID").Value
                ' The Sync tick is taken from the current row, which is still the source schema at
                ' this point.
                dgvShemas.Rows(curRow).Cells("Sync").Value = dgvShemas.CurrentRow.Cells("Sync").Value
            Else
                curRow = dgvShemasReports.Rows.Add()
                dgvShemasReports.Rows(curRow).Cells("IDreport").Value = copy.Attributes("ID").Value
                dgvShemasReports.Rows(curRow).Cells("SyncReport").Value = dgvShemasReports.CurrentRow.Cells("SyncReport").Value
            End If
            ConfigManager.SaveXmlDoc(SM.ExcelSchemasPath, "ExcelSchemas", Xschema)
            SetSchemaIdx(curRow)
        End If
    End Sub
    Private Sub tsbCancel_Click(sender As Object, e As EventArgs) Handles tsbCancel.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    ''' <summary>
    ''' A saved project is required. With an empty project path, the user is asked to save; on Yes
    ''' the dialog closes before FileSave runs. In either case no schema is sent and the OK result
    ''' is not set.
    ''' </summary>
    Private Sub tsbSendSchema_Click(sender As Object, e As EventArgs) Handles tsbSendSchema.Click
        If PPInterop.application.ActiveProject.Path = "" Then
            If QuestionMsg(My.Resources.messages.Save_project_before) = DialogResult.Yes Then
                Me.Close()
                PPInterop.application.FileSave()
            End If
            Exit Sub
        End If
        ' The chosen ID is stored per user under the add-in's registry key as DefaultExcelSchema
        ' before the dialog returns OK.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "DefaultExcelSchema", GetSchemaName())

        DialogResult = DialogResult.OK
        Close()
    End Sub
    ''' <summary>
    ''' Undoes a Sync checkbox change after the XML could not be written, by inverting the cell in
    ''' the active grid. Edits to other columns are ignored.
    ''' </summary>
    Private Sub ReturnValueScheme(rowIndex As Integer, columnIndex As Integer)
        If _dgvSchema_IsActive Then
            If columnIndex = Sync.Index Then
                dgvShemas.Rows(rowIndex).Cells(Sync.Index).Value = Not dgvShemas.Rows(rowIndex).Cells(Sync.Index).Value
            End If
        Else
            If columnIndex = SyncReport.Index Then
                dgvShemasReports.Rows(rowIndex).Cells(SyncReport.Index).Value = Not dgvShemasReports.Rows(rowIndex).Cells(SyncReport.Index).Value
            End If
        End If
    End Sub
    ''' <summary>
    ''' Persists a Sync tick in dgvShemas. It reloads the file so the change is applied to its
    ''' current contents, adds BulkExport/ByRequest when ticked (creating BulkExport if absent) or
    ''' removes ByRequest when cleared, and saves. When the file is missing or cannot be written,
    ''' the tick is reverted and a message is shown.
    ''' </summary>
    Private Sub dgvShemas_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgvShemas.CellEndEdit
        Dim SchemaPath As String = ExcelSchemasPath
        If IsFileExist(SchemaPath, "ExcelSchemas") Then
            LoadXmlDoc(SchemaPath, "ExcelSchemas", Xschema)

            Dim root As XmlElement = DirectCast(Xschema.SelectSingleNode("/Schemas/Schema[@ID=" + ExchangeSchema.XPathLiteral(dgvShemas.Rows(e.RowIndex).Cells(ID.Index).Value) + "]/Entity"), XmlElement)
            If e.ColumnIndex = Sync.Index Then
                Dim nodeBulk As XmlElement = DirectCast(Xschema.SelectSingleNode("/Schemas/Schema[@ID=" + ExchangeSchema.XPathLiteral(dgvShemas.Rows(e.RowIndex).Cells(ID.Index).Value) + "]/Entity/BulkExport"), XmlElement)
                Dim isAutoSync As XmlElement = DirectCast(Xschema.SelectSingleNode("/Schemas/Schema[@ID=" + ExchangeSchema.XPathLiteral(dgvShemas.Rows(e.RowIndex).Cells(ID.Index).Value) + "]/Entity/BulkExport/ByRequest"), XmlElement)
                ' Both tests check the node as well as the tick, so a tick that already matches
                ' the file adds or removes nothing and no second ByRequest is created.
                If dgvShemas.Rows(e.RowIndex).Cells(Sync.Index).Value And isAutoSync Is Nothing Then
                    If nodeBulk Is Nothing Then
                        nodeBulk = Xschema.CreateElement("BulkExport")
                        root.AppendChild(nodeBulk)
                    End If
                    nodeBulk.AppendChild(Xschema.CreateElement("ByRequest"))
                End If
                If Not dgvShemas.Rows(e.RowIndex).Cells(Sync.Index).Value And Not isAutoSync Is Nothing Then
                    nodeBulk.RemoveChild(isAutoSync)
                End If
            End If
            ' Only IO and access errors are caught and rolled back here; other exceptions
            ' propagate.
            Try
                SaveXmlDoc(SchemaPath, "ExcelSchemas", Xschema)
            Catch ioex As System.IO.IOException
                Dim msg As System.IO.IOException = ioex
                MsgBox(msg.Message)
                ReturnValueScheme(e.RowIndex, e.ColumnIndex)
            Catch unauthex As UnauthorizedAccessException
                Dim msg As UnauthorizedAccessException = unauthex
                MsgBox(msg.Message)
                ReturnValueScheme(e.RowIndex, e.ColumnIndex)
            End Try
        Else
            ReturnValueScheme(e.RowIndex, e.ColumnIndex)
            MsgBox(String.Format(My.Resources.strings.DOCSERVICES_FILENOTFOUND, SchemaPath))
        End If
    End Sub
    ''' <summary>
    ''' Same steps as dgvShemas_CellEndEdit, applied to the reports grid and its IDreport and
    ''' SyncReport columns.
    ''' </summary>
    Private Sub dgvShemasReports_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgvShemasReports.CellEndEdit
        Dim SchemaPath As String = ExcelSchemasPath
        If IsFileExist(SchemaPath, "ExcelSchemas") Then
            LoadXmlDoc(SchemaPath, "ExcelSchemas", Xschema)

            Dim root As XmlElement = DirectCast(Xschema.SelectSingleNode("/Schemas/Schema[@ID=" + ExchangeSchema.XPathLiteral(dgvShemasReports.Rows(e.RowIndex).Cells(IDreport.Index).Value) + "]/Entity"), XmlElement)
            If e.ColumnIndex = SyncReport.Index Then
                Dim nodeBulk As XmlElement = DirectCast(Xschema.SelectSingleNode("/Schemas/Schema[@ID=" + ExchangeSchema.XPathLiteral(dgvShemasReports.Rows(e.RowIndex).Cells(IDreport.Index).Value) + "]/Entity/BulkExport"), XmlElement)
                Dim syncNode As XmlElement = DirectCast(Xschema.SelectSingleNode("/Schemas/Schema[@ID=" + ExchangeSchema.XPathLiteral(dgvShemasReports.Rows(e.RowIndex).Cells(IDreport.Index).Value) + "]/Entity/BulkExport/ByRequest"), XmlElement)
                If dgvShemasReports.Rows(e.RowIndex).Cells(SyncReport.Index).Value And syncNode Is Nothing Then
                    If nodeBulk Is Nothing Then
                        nodeBulk = Xschema.CreateElement("BulkExport")
                        root.AppendChild(nodeBulk)
                    End If
                    nodeBulk.AppendChild(Xschema.CreateElement("ByRequest"))
                End If
                If Not dgvShemasReports.Rows(e.RowIndex).Cells(SyncReport.Index).Value And Not syncNode Is Nothing Then
                    nodeBulk.RemoveChild(syncNode)
                End If
            End If
            Try
                SaveXmlDoc(SchemaPath, "ExcelSchemas", Xschema)
            Catch ioex As System.IO.IOException
                Dim msg As System.IO.IOException = ioex
                MsgBox(msg.Message)
                ReturnValueScheme(e.RowIndex, e.ColumnIndex)
            Catch unauthex As UnauthorizedAccessException
                Dim msg As UnauthorizedAccessException = unauthex
                MsgBox(msg.Message)
                ReturnValueScheme(e.RowIndex, e.ColumnIndex)
            End Try
        Else
            ReturnValueScheme(e.RowIndex, e.ColumnIndex)
            MsgBox(String.Format(My.Resources.strings.DOCSERVICES_FILENOTFOUND, SchemaPath))
        End If
    End Sub
    ''' <summary>
    ''' Ending the edit on close commits a pending checkbox change, so CellEndEdit can write it.
    ''' </summary>
    Private Sub SelectSchema_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        If _dgvSchema_IsActive Then
            dgvShemas.EndEdit()
        Else
            dgvShemasReports.EndEdit()
        End If
    End Sub
    ''' <summary>
    ''' The pending grid edit is committed here, so CellEndEdit runs before a toolbar action reads
    ''' or saves the schema file.
    ''' </summary>
    Private Sub ToolStrip1_Click(sender As Object, e As EventArgs) Handles ToolStrip1.Click
        If _dgvSchema_IsActive Then
            dgvShemas.EndEdit()
        Else
            dgvShemasReports.EndEdit()
        End If
    End Sub
    ''' <summary>
    ''' Escape acts like the Cancel button and is consumed, so the focused control does not handle
    ''' it as well.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        If keyData = Keys.Escape Then
            tsbCancel.PerformClick()
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
    ''' <summary>
    ''' Switches only the buttons that need a selected schema; Create, Import and Export are not
    ''' affected.
    ''' </summary>
    Private Sub ButtonSetEnabled(enabledValue As Boolean)
        Me.tsbSendSchema.Enabled = enabledValue
        Me.tsbEditSchema.Enabled = enabledValue
        Me.tsbDeleteSchema.Enabled = enabledValue
        Me.tsbCopySchema.Enabled = enabledValue
    End Sub
    Private Sub tsbExport_Click(sender As Object, e As EventArgs) Handles tsbExport.Click
        Using frm As New ExportSchema
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Imports schemas from a zip archive. The archive is unpacked into a fresh GUID-named folder
    ''' under the import/export folder, and its ExcelSchemas.xml is merged into Xschema by ID.
    ''' Template files named by each schema are copied to the template folder, and the result is
    ''' saved and reloaded.
    ''' </summary>
    Private Sub tsbImport_Click(sender As Object, e As EventArgs) Handles tsbImport.Click
        ofd.InitialDirectory = SchemaImportExportFolder
        If ofd.ShowDialog() = DialogResult.OK Then
            Try
                ' Расспаковываем архив
                Dim tmp As String = String.Format("{0}\{1}", SchemaImportExportFolder, Guid.NewGuid())
                If Directory.Exists(tmp) Then
                    Directory.Delete(tmp, True)
                End If
                Directory.CreateDirectory(tmp)
                Dim options As ReadOptions = New ReadOptions()
                ' Entry names are decoded with the cp866 DOS Cyrillic code page, so names stored
                ' that way extract with their proper characters.
                options.Encoding = Encoding.GetEncoding("cp866")
                Using zip As ZipFile = ZipFile.Read(ofd.FileName, options)
                    zip.ExtractAll(tmp, ExtractExistingFileAction.OverwriteSilently)
                End Using

                'Проверяем наличие файла настроек
                Dim configPath As String = String.Format("{0}\{1}.xml", tmp, "ExcelSchemas")
                ' Without the settings file at the archive root nothing is imported, and the
                ' temporary folder is removed before returning.
                If Not File.Exists(configPath) Then
                    MessageBox.Show(My.Resources.messages.SelectSchema_ConfigNotExists,
                        My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    If Directory.Exists(tmp) Then
                        Directory.Delete(tmp, True)
                    End If
                    Return
                End If

                ' Импортируем регламенты
                Dim configDocument As New XmlDocument
                configDocument.Load(configPath)
                ' All Schema elements are taken, wherever they sit in the imported document.
                Dim lst As XmlNodeList = configDocument.SelectNodes("//Schema")
                ' Once the user answers Ignore, every later duplicate is replaced without asking;
                ' once Abort, every later duplicate is kept. Cancel skips only the current schema,
                ' and any other answer replaces it.
                Dim userAsking As Boolean
                Dim keepAll As Boolean
                For Each node As XmlNode In lst
                    Dim schemaId As String = node.Attributes("ID").Value
                    ' Whether a schema with the same ID already exists decides between a plain
                    ' append and the replace prompt.
                    Dim oldnode As XmlNode = Me.Xschema.DocumentElement.SelectSingleNode([String].Format("Schema[@ID={0}]", ExchangeSchema.XPathLiteral(schemaId)))
                    ' Если регламент с таким ID уже существует - удаляем его
                    If oldnode Is Nothing Then
                        ' ImportNode creates a copy owned by Xschema, which AppendChild requires.
                        ' The copy is kept in oldnode for the template step below.
                        oldnode = Me.Xschema.ImportNode(node, True)
                        Me.Xschema.DocumentElement.AppendChild(oldnode)
                    Else
                        ' Schemas kept by Abort, earlier or now, or skipped by Cancel also skip
                        ' the template copy, because Continue For leaves the iteration.
                        If keepAll Then Continue For
                        If Not userAsking Then
                            Using dlg As New ReplaceAllDialog(String.Format(My.Resources.messages.ImportSchema_ReplaceSchema, schemaId), My.Resources.strings.TurboPlanner)
                                Dim res As DialogResult = dlg.ShowDialog()
                                If res = DialogResult.Cancel Then
                                    Continue For
                                ElseIf res = DialogResult.Abort Then
                                    keepAll = True
                                    Continue For
                                ElseIf res = DialogResult.Ignore Then
                                    userAsking = True
                                End If
                            End Using
                        End If
                        ' A replaced schema moves to the end of the list, because the old node is
                        ' removed and the imported copy appended.
                        Me.Xschema.DocumentElement.RemoveChild(oldnode)
                        oldnode = Me.Xschema.ImportNode(node, True)
                        Me.Xschema.DocumentElement.AppendChild(oldnode)
                    End If

                    ' The template is copied only if it exists in the archive and both source and
                    ' target resolve inside their folders, so a path with .. segments or a rooted
                    ' path cannot reach files elsewhere. Otherwise the template is switched off
                    ' and its path cleared.
                    Dim tmpNode As XmlNode = oldnode.SelectSingleNode("Entity/Template")
                    If Not tmpNode Is Nothing Then
                        Dim templName As String = tmpNode.Attributes("path").Value
                        If Not [String].IsNullOrEmpty(templName) Then
                            Dim pathFrom As [String] = String.Format("{0}\{1}", tmp, templName)
                            Dim pathTo As [String] = [String].Format("{0}\{1}", SchemaTemplateFolder, templName)
                            If File.Exists(pathFrom) AndAlso IsInsideFolder(tmp, pathFrom) AndAlso IsInsideFolder(SchemaTemplateFolder, pathTo) Then
                                File.Copy(pathFrom, pathTo, True)
                                tmpNode.Attributes("path").Value = templName
                            Else
                                tmpNode.Attributes("useTemplate").Value = False
                                tmpNode.Attributes("path").Value = ""
                            End If
                        End If
                    End If
                Next
                ' The temporary folder is removed only after the loop, since template files are
                ' copied out of it.
                If Directory.Exists(tmp) Then
                    Directory.Delete(tmp, True)
                End If
                ' Saved once, after all schemas are merged; the grid is then rebuilt from Xschema.
                ConfigManager.SaveXmlDoc(SM.ExcelSchemasPath, "ExcelSchemas", Xschema)
                LoadSchemaList()
            Catch ex As Exception
                ' Any failure during unpacking, parsing or copying is reported with its full
                ' exception text.
                ShowExtError("", ex.ToString())
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Tells whether filePath resolves inside baseFolder. A trailing backslash is added to the base
    ''' before the prefix test, so C:\T2\x.xlsx does not count as inside C:\T. GetFullPath collapses
    ''' .. segments first, so C:\T\..\y.xlsx is tested as C:\y.xlsx and rejected. Case is ignored,
    ''' as in Windows paths.
    ''' </summary>
    Private Shared Function IsInsideFolder(baseFolder As String, filePath As String) As Boolean
        Dim root As String = Path.GetFullPath(String.Format("{0}\", baseFolder))
        Return Path.GetFullPath(filePath).StartsWith(root, StringComparison.OrdinalIgnoreCase)
    End Function
    ''' <summary>
    ''' Handles SelectionChanged of the reports grid and makes it the active grid. The flag changes
    ''' only after ClearSelection, so the SelectionChanged that clearing raises on the other grid
    ''' sees the old value and does not switch it back.
    ''' </summary>
    Private Sub dgvShemasReports_CellContentClick(sender As Object, e As EventArgs) Handles dgvShemasReports.SelectionChanged
        If _dgvSchema_IsActive Then
            dgvShemas.ClearSelection()
            _dgvSchema_IsActive = False
        End If
        ' The link shows the published folder: LFFolderPath for reports and LFExFormFolderPath for
        ' schemas, each followed by the selected schema's subfolder.
        LbLink_Path.Text = LFFolderPath & GetExFormFolder()
    End Sub

    ''' <summary>
    ''' Mirror of the reports handler, making dgvShemas the active grid.
    ''' </summary>
    Private Sub dgvShemas_CellContentClick(sender As Object, e As EventArgs) Handles dgvShemas.SelectionChanged
        If Not _dgvSchema_IsActive Then
            dgvShemasReports.ClearSelection()
            _dgvSchema_IsActive = True
        End If
        LbLink_Path.Text = LFExFormFolderPath & GetExFormFolder()
    End Sub

    '''<summary>
    ''' Папка с шаблонами отмеченная в графе Subfolder регламента
    ''' </summary>
    Private Function GetExFormFolder() As String
        ' Loads the selected schema through ExchangeSchema to read its Subfolder setting. Any load
        ' failure yields an empty string, leaving just the base folder in the link.
        If Not String.IsNullOrEmpty(GetSchemaName()) Then
            Try
                Dim exchangeSchema As ExchangeSchema = New ExchangeSchema()
                exchangeSchema.Load(GetSchemaName())
                Return exchangeSchema.SubfolderName
            Catch
            End Try
        End If
        Return [String].Empty
    End Function

    Private Sub LbLink_Path_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LbLink_Path.LinkClicked
        Try
            ' The label text is opened through the shell, so a folder path opens in Explorer and a
            ' URL in the browser. On failure, the path is shown in a message.
            Process.Start(LbLink_Path.Text)
        Catch ex As Exception
            MessageBox.Show(String.Format(My.Resources.Exceptions.SelectSchema_WrongPulishedPath, LbLink_Path.Text))
        End Try

    End Sub
End Class
