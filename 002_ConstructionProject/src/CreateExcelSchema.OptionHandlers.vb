' Handles the option controls of the Excel schema form. It fills the choice lists from the active
' project through PPInterop and keeps dependent controls enabled or disabled as check boxes and
' radio buttons change. It also edits the selected-field grid, whose rows are backed by
' _selectedFields: that table is looked up by field name to read Access and to reorder fields
' through their Ord values. InitNewSchemaOptions and InitSchemaLists set defaults and data
' sources, FillFilterList reloads the filter names, and the CheckedChanged handlers then keep
' control states consistent, some of them by setting other check boxes and so firing further
' handlers. The colour buttons store the picked colour as hex text with a contrasting fore colour.
Imports System.ComponentModel
Imports Microsoft.Office.Interop
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Microsoft.Win32

Partial Public Class CreateExcelSchema
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Backing table of the chosen schema fields. Rows.Find is called on it with a field name, so
    ''' its primary key must be the field-name column, because Find throws on a table without a
    ''' primary key. The code reads its Ord and Access columns.
    ''' </summary>
    Private _selectedFields As New DataTable("SchemaFields")

    ''' <summary>
    ''' Moves the current field down one place by swapping Ord values in _selectedFields rather than
    ''' moving grid rows; for example, current Ord 3 and next Ord 4 become 4 and 3. Nothing happens
    ''' with no current row or on the last row (Index = RowCount - 1).
    ''' </summary>
    Private Sub DownButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DownButton.Click
        Dim dr = selectedFieldsGridView.CurrentRow
        If dr IsNot Nothing AndAlso dr.Index < selectedFieldsGridView.RowCount - 1 Then
            Dim drNextRow = selectedFieldsGridView.Rows(dr.Index + 1)
            ' Both Ord values are read from the grid before either table row is written, so the
            ' second write does not see the first one's result.
            Dim nextOrd = CInt(drNextRow.Cells("Ord").Value)
            Dim ord = CInt(dr.Cells("Ord").Value)
            Dim drThis = _selectedFields.Rows.Find(dr.Cells("selectedFieldName").Value)
            Dim drNext = _selectedFields.Rows.Find(drNextRow.Cells("selectedFieldName").Value)
            drThis("Ord") = nextOrd
            drNext("Ord") = ord
        End If
    End Sub

    ''' <summary>
    ''' After the project filter call returns, the lists are reloaded with forRes False, so the task
    ''' filter box shows the project's current filter.
    ''' </summary>
    Private Sub moreFiltersButton_Click(sender As Object, e As EventArgs) Handles moreFiltersButton.Click
        PPInterop.application.Filters()
        FillFilterList(False)

    End Sub

    ''' <summary>
    ''' Sets the defaults for a new schema: the optional groups start disabled or hidden, the size
    ''' and rate boxes get 10, and the choice lists are filled. The CheckedChanged handlers later
    ''' enable the parts the user switches on.
    ''' </summary>
    Private Sub InitNewSchemaOptions()
        Dim listDataType As New ArrayList
        ' Each entry pairs the localized display text (Key) with the PjTask field (Value),
        ' matching DisplayMember and ValueMember below.
        listDataType.Add(New DictionaryEntry(My.Resources.ApplicationDependentStrings.FIELD_WORK, PjTask.Work))
        listDataType.Add(New DictionaryEntry(My.Resources.ApplicationDependentStrings.FIELD_BASELINEWORK, PjTask.BaselineWork))
        listDataType.Add(New DictionaryEntry(My.Resources.ApplicationDependentStrings.FIELD_COST, PjTask.Cost))
        planDataType.DataSource = listDataType
        planDataType.DisplayMember = "Key"
        planDataType.ValueMember = "Value"
        planDataType.Enabled = False

        TSDGroup1.Enabled = False
        TSDGroup2.Enabled = False
        TSDGroup3.Enabled = False
        detGroup.Enabled = False
        fixedDetSize.Text = 10
        discountRate.Visible = False
        discountRateLabel.Visible = False
        discountRate.Text = 10
        periodStart.Enabled = False
        periodFinish.Enabled = False
        groupFieldName.Enabled = False
        useIncomeRes.Enabled = False
        taskFilter.Enabled = False
        moreFiltersButton.Enabled = False
        currentPeriod.Enabled = True

        UseResGroupFilter.Enabled = False
        resColumnGroupFilter.Enabled = False
        SummaryRow.Items.Clear()
        SummaryRow.Items.AddRange(New Object() {My.Resources.strings.EXCEL_SKIP, My.Resources.strings.EXCEL_LOAD})
        colDistribution.Items.Clear()
        ' A row's distribution cell is made editable only for fields that
        ' TypeDistribution.CheckDistribution accepts; see the SelectionChanged handler.
        colDistribution.Items.AddRange(TypeDistribution.GetList())
        useTemplate.Checked = False
        templatePath.Enabled = False

    End Sub

    ''' <summary>
    ''' Fills the resource and group lists from the active project. Budget resources are skipped
    ''' entirely; the resource box gets every resource except cost resources, and the group boxes
    ''' get each non-empty group name once.
    ''' </summary>
    Private Sub InitSchemaLists()
        Dim activeProject = PPInterop.application.ActiveProject
        Dim GroupList As New ArrayList
        Dim WorkResourceList As New ArrayList
        Dim ResourceList As New ArrayList


        ' Blank rows in a Project resource collection come back as Nothing, hence the null check.
        For Each r As Microsoft.Office.Interop.MSProject.Resource In activeProject.Resources
            If r IsNot Nothing AndAlso Not r.Budget Then
                If r.Assignments.Count > 0 AndAlso r.Type = Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeWork Then _
                    WorkResourceList.Add(New DictionaryEntry(r.UniqueID.ToString, r.Name))
                If r.Type <> MSProject.PjResourceTypes.pjResourceTypeCost Then _
                    ResourceList.Add(New DictionaryEntry(r.UniqueID.ToString, r.Name))
                ' Contains keeps GroupList free of duplicates, so a group shared by five resources
                ' appears once.
                If r.Group <> String.Empty And Not GroupList.Contains(r.Group) Then GroupList.Add(r.Group)
            End If
        Next
        If ResourceList.Count > 0 Then
            ' Each bound control gets its own copy of the list. Controls bound to one list object
            ' in the same binding context share a current position, so choosing a group in one box
            ' would change the others.
            resourceBox.DataSource = New ArrayList(ResourceList)
            resourceBox.ValueMember = "Key"
            resourceBox.DisplayMember = "Value"
        End If

        If GroupList.Count > 0 Then
            resGroupBox.DataSource = New ArrayList(GroupList)
            IncomeGroupBox.DataSource = New ArrayList(GroupList)
            resColumnGroupFilter.DataSource = New ArrayList(GroupList)
        End If

        Dim ResColumnDataType As New ArrayList
        ' Here Key is the field type and Value is the display text, the reverse of planDataType,
        ' hence DisplayMember "Value" and ValueMember "Key".
        ResColumnDataType.Add(New Collections.DictionaryEntry(ExchangeSchema.ResColumnFieldTypes.PercentWorkComplete, My.Resources.ApplicationDependentStrings.FIELD_COMPLETE))
        ResColumnDataType.Add(New Collections.DictionaryEntry(ExchangeSchema.ResColumnFieldTypes.Work, My.Resources.ApplicationDependentStrings.FIELD_WORK))
        ResColumnDataType.Add(New Collections.DictionaryEntry(ExchangeSchema.ResColumnFieldTypes.ActualWork, My.Resources.ApplicationDependentStrings.FIELD_ACTUALWORK))
        resColumnsDataType.DataSource = ResColumnDataType
        resColumnsDataType.DisplayMember = "Value"
        resColumnsDataType.ValueMember = "Key"
        resColumnsDataType.Enabled = False
        resCodeAsHeader.Enabled = False

        ' Binding selects the first item; clearing the selection leaves no resource or group
        ' chosen until the user picks one.
        resourceBox.SelectedItem = Nothing
        resGroupBox.SelectedItem = Nothing
        IncomeGroupBox.SelectedItem = Nothing
        resColumnGroupFilter.SelectedItem = Nothing

    End Sub

    ''' <summary>
    ''' Reloads both filter lists from the project. The resource filter text shown before the reload
    ''' is put back. The project's current filter then goes into the resource box when forRes is
    ''' true and into the task box otherwise; forRes is an Object that the If converts to Boolean.
    ''' </summary>
    Private Sub FillFilterList(Optional ByVal forRes As Object = False)
        Dim activeProject As MSProject.Project
        activeProject = PPInterop.application.ActiveProject
        ' Saved so that the displayed text survives the Items.Clear below.
        Dim resText As String = cbResFilterList.Text

        taskFilter.Items.Clear()
        For Each filterName As String In activeProject.TaskFilterList
            taskFilter.Items.Add(filterName)
        Next
        cbResFilterList.Items.Clear()
        For Each filterName As String In activeProject.ResourceFilterList
            cbResFilterList.Items.Add(filterName)
        Next
        cbResFilterList.Text = resText
        If forRes Then cbResFilterList.Text = activeProject.CurrentFilter Else taskFilter.Text = activeProject.CurrentFilter

    End Sub

    ''' <summary>
    ''' The task filter list and the button that runs the project filter command are usable only
    ''' while a task filter is wanted.
    ''' </summary>
    Private Sub needTaskFilter_CheckedChanged(sender As Object, e As EventArgs) Handles needTaskFilter.CheckedChanged
        taskFilter.Enabled = needTaskFilter.Checked
        moreFiltersButton.Enabled = needTaskFilter.Checked
    End Sub

    Private Sub showFin_CheckedChanged(sender As Object, e As EventArgs) Handles showFin.CheckedChanged
        discountRate.Visible = showFin.Checked
        discountRateLabel.Visible = showFin.Checked
    End Sub

    ''' <summary>
    ''' Empty text is allowed. Any other non-numeric text shows a warning on each change, but the
    ''' text is left as typed.
    ''' </summary>
    Private Sub discountRate_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles discountRate.TextChanged
        If discountRate.Text <> "" AndAlso Not IsNumeric(discountRate.Text) Then
            MsgBox(My.Resources.messages.EXCEL_discountRate)
        End If
    End Sub

    ''' <summary>
    ''' Time-scaled data and detalisation exclude each other. When both would be on, the user
    ''' chooses: Yes turns detalisation off, and No turns this box back off and selects
    ''' RadioButton3.
    ''' </summary>
    Private Sub showTSData_CheckedChanged(sender As Object, e As EventArgs) Handles showTSData.CheckedChanged
        If showTSData.Checked AndAlso showDetalisation.Checked Then
            If MsgBox(My.Resources.messages.EXCEL_schema_CleearDetalization, MsgBoxStyle.YesNo) = vbYes Then
                ' Unchecking fires showDetalisation_CheckedChanged, which disables detGroup and
                ' gpMultipleForms.
                showDetalisation.Checked = False
            Else
                ' Unchecking re-enters this handler with Checked False, so the prompt is skipped
                ' there and the dependent groups are disabled.
                showTSData.Checked = False
                RadioButton3.Checked = True
            End If
        End If

        ' This runs after the prompt, so the enabled states follow the final Checked value.
        planDataType.Enabled = showTSData.Checked
        TSDGroup2.Enabled = showTSData.Checked
        TSDGroup3.Enabled = showTSData.Checked
        ' Период заказчиков доступен только если выбраны ТС 
        TSDGroup1.Enabled = showTSData.Checked And Not cbIsReport.Checked
        TSDGroup4.Enabled = showTSData.Checked And Not cbIsReport.Checked
    End Sub

    ''' <summary>
    ''' Turning detalisation on clears time-scaled data. Setting showTSData False fires its handler,
    ''' which prompts only while showTSData is checked, so no prompt appears from here.
    ''' </summary>
    Private Sub showDetalisation_CheckedChanged(sender As Object, e As EventArgs) Handles showDetalisation.CheckedChanged
        detGroup.Enabled = showDetalisation.Checked
        gpMultipleForms.Enabled = showDetalisation.Checked
        If showDetalisation.Checked Then
            showTSData.Checked = False
            RadioButton3.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' customPeriod, currentPeriod and entireProject each write periodStart, periodFinish and
    ''' btOpenPeriods, so the final state comes from whichever of these handlers runs last.
    ''' </summary>
    Private Sub customPeriod_CheckedChanged(sender As Object, e As EventArgs) Handles customPeriod.CheckedChanged
        periodStart.Enabled = customPeriod.Checked
        periodFinish.Enabled = customPeriod.Checked
        btOpenPeriods.Enabled = Not customPeriod.Checked
    End Sub

    Private Sub needResourceReport_CheckedChanged(sender As Object, e As EventArgs) Handles needResourceReport.CheckedChanged
    End Sub

    Private Sub fixedDet_CheckedChanged(sender As Object, e As EventArgs) Handles fixedDet.CheckedChanged
        fixedDetSize.Enabled = fixedDet.Checked
    End Sub

    Private Sub needGroupReport_CheckedChanged(sender As Object, e As EventArgs) Handles needGroupReport.CheckedChanged
        groupFieldName.Enabled = needGroupReport.Checked
    End Sub

    ''' <summary>
    ''' IncomeGroupBox is enabled here only when both the group option and useIncomeRes are checked.
    ''' </summary>
    Private Sub groupBtn_CheckedChanged(sender As Object, e As EventArgs) Handles resGroupBtn.CheckedChanged
        resGroupBox.Enabled = resGroupBtn.Checked
        useIncomeRes.Enabled = resGroupBtn.Checked
        IncomeGroupBox.Enabled = resGroupBtn.Checked And useIncomeRes.Checked
    End Sub

    Private Sub resourceBtn_CheckedChanged(sender As Object, e As EventArgs) Handles resourceBtn.CheckedChanged
        resourceBox.Enabled = resourceBtn.Checked
    End Sub

    Private Sub useIncomeRes_CheckedChanged(sender As Object, e As EventArgs) Handles useIncomeRes.CheckedChanged
        IncomeGroupBox.Enabled = useIncomeRes.Checked
    End Sub

    ''' <summary>
    ''' In report mode only the resource filter controls follow showResColumns; the column type,
    ''' group filter, code header and period options stay disabled.
    ''' </summary>
    Private Sub showResColumns_CheckedChanged(sender As Object, e As EventArgs) Handles showResColumns.CheckedChanged
        resColumnsDataType.Enabled = (Not cbIsReport.Checked) And showResColumns.Checked
        UseResGroupFilter.Enabled = (Not cbIsReport.Checked) And showResColumns.Checked
        resCodeAsHeader.Enabled = (Not cbIsReport.Checked) And showResColumns.Checked
        cbDuringPeriodEntire.Enabled = (Not cbIsReport.Checked) And showResColumns.Checked
        cbNeedResourceFilter.Enabled = showResColumns.Checked
        cbResFilterList.Enabled = showResColumns.Checked

    End Sub

    Private Sub UseResGroupFilter_CheckedChanged(sender As Object, e As EventArgs) Handles UseResGroupFilter.CheckedChanged
        resColumnGroupFilter.Enabled = UseResGroupFilter.Checked
    End Sub

    Private Sub useTemplate_CheckedChanged(sender As Object, e As EventArgs) Handles useTemplate.CheckedChanged
        templatePath.Enabled = useTemplate.Checked
    End Sub


    ''' <summary>
    ''' Runs on both check and uncheck, and only ever sets the Notes filter. With showROFields
    ''' unchecked the filter is "Type='Notes' and Access='R/W'"; with it checked the filter is just
    ''' "Type='Notes'".
    ''' </summary>
    Private Sub fieldType_Notes_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Notes.CheckedChanged
        fieldsView.RowFilter = "Type='Notes'" + IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub

    ''' <summary>
    ''' Task numbering is offered only for a hierarchy level above 0.
    ''' </summary>
    Private Sub levelHierarchy_ValueChanged(sender As Object, e As EventArgs) Handles levelHierarchy.ValueChanged
        cbAddNumberTask.Enabled = levelHierarchy.Value > 0
    End Sub

    ''' <summary>
    ''' Accepts only a file inside SM.SchemaTemplateFolder, using a case-insensitive prefix check,
    ''' and stores the path returned by ExchangeSchema.GetTemplateRelatedPath. A file elsewhere
    ''' shows a warning and turns template use off.
    ''' </summary>
    Private Sub selectTemplateButton_Click(sender As Object, e As EventArgs) Handles selectTemplateButton.Click
        Dim fd = New OpenFileDialog
        ' The filter string is description|patterns, with the patterns separated by semicolons.
        fd.Filter = $"{My.Resources.strings.Document} Excel (*.xlsx,*.xlsm,*.xml)|*.xlsx;*.xml;*.xlsm"
        fd.InitialDirectory = SM.SchemaTemplateFolder
        If fd.ShowDialog() = DialogResult.OK Then
            If fd.FileName.StartsWith(SM.SchemaTemplateFolder, StringComparison.OrdinalIgnoreCase) Then
                templatePath.Text = ExchangeSchema.GetTemplateRelatedPath(fd.FileName)
                ' Template use is switched on only when a non-empty path came back.
                useTemplate.Checked = Not String.IsNullOrEmpty(templatePath.Text)
                templatePath.ForeColor = System.Windows.Forms.Control.DefaultForeColor

            Else
                MsgBox(My.Resources.messages.EXCEL_wrongTemplateLocation)
                useTemplate.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the formula editor for the row of the first selected cell when its field is not
    ''' read-only. The edited formula is written back only on OK.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles bFormulaEditor.Click
        Dim selCells As DataGridViewSelectedCellCollection = selectedFieldsGridView.SelectedCells

        If selCells.Count > 0 Then
            Dim currRow = selectedFieldsGridView.Rows(selCells.Item(0).RowIndex)
            If CheckReadOnlyColumn(currRow.Index) Then
                Dim frmFormula = New FormulaEditor
                frmFormula.fieldsView.BeginInit()
                frmFormula.fieldsView.Table = fieldsView.Table
                ' An English interface sorts and shows fields by Name; other languages use
                ' LocalName.
                Dim fieldName As String = IIf(SM.Language = "EN", "Name", "LocalName")
                frmFormula.fieldsView.Sort = fieldName
                frmFormula.fieldList.DisplayMember = fieldName
                frmFormula.fieldsView.EndInit()
                ' A DBNull Formula cell starts the editor with an empty string.
                Dim originText As String = IIf(IsDBNull(currRow.Cells("Formula").Value), String.Empty, currRow.Cells("Formula").Value)
                frmFormula.formulaText.Text = originText
                If frmFormula.ShowDialog = DialogResult.OK Then
                    currRow.Cells("Formula").Value = frmFormula.formulaText.Text
                End If
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' here.
                frmFormula.Dispose()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Cancels an edit of the load column for a read-only field, with a message. It also cancels
    ''' any edit while the current row holds the Unique ID field.
    ''' </summary>
    Private Sub selectedFieldsGridView_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles selectedFieldsGridView.CellBeginEdit
        If e.ColumnIndex = selectedFieldToLoad.Index Then
            If Not CheckReadOnlyColumn(e.RowIndex) Then
                MsgBox(My.Resources.messages.EXCEL_readOnly)
                e.Cancel = True

            End If
        End If

        If selectedFieldsGridView.CurrentRow.Cells(selectedFieldName.Name).Value = "Unique ID" Then
            e.Cancel = True
        End If

    End Sub


    ''' <summary>
    ''' Returns True when the field in the given grid row is writable and False when its Access in
    ''' _selectedFields is "R/O". The row's field name must exist as a key in _selectedFields.
    ''' </summary>
    Private Function CheckReadOnlyColumn(ByVal rowIndex As Integer) As Boolean
        Dim selRows As DataGridViewRowCollection = selectedFieldsGridView.Rows
        Dim fieldName = CStr(selRows.Item(rowIndex).Cells("selectedFieldName").Value)
        If _selectedFields.Rows.Find(fieldName)("Access") = "R/O" Then Return False Else Return True

    End Function

    ''' <summary>
    ''' Keeps bFormulaEditor and the distribution column in step with the selection. The editor
    ''' button is enabled only for writable fields, and the distribution cell stays read-only unless
    ''' TypeDistribution.CheckDistribution accepts the current field name.
    ''' </summary>
    Private Sub selectedFieldsGridView_SelectionChanged(sender As Object, e As EventArgs) Handles selectedFieldsGridView.SelectionChanged
        If selectedFieldsGridView.SelectedCells.Count > 0 Then
            If Not CheckReadOnlyColumn(selectedFieldsGridView.SelectedCells(0).RowIndex) Then
                bFormulaEditor.Enabled = False
            Else
                bFormulaEditor.Enabled = True
            End If
            colDistribution.ReadOnly = Not TypeDistribution.CheckDistribution(selectedFieldsGridView.CurrentRow.Cells(selectedFieldName.Name).Value)
        End If
    End Sub

    ''' <summary>
    ''' The designer controls must exist before any handler here runs; _selectedFields already
    ''' exists from its field initializer.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

    End Sub

    Private Sub cbNeddResourceFilter_CheckedChanged(sender As Object, e As EventArgs) Handles cbNeedResourceFilter.CheckedChanged
        cbResFilterList.Enabled = cbNeedResourceFilter.Checked
    End Sub

    ''' <summary>
    ''' The colour buttons share one pattern. The dialog starts from the box's hex text; on OK the
    ''' box gets the colour as its back colour, "#" plus ToArgb in hex as its text, and a fore
    ''' colour from ExchangeSchema.ContrastColor. Opaque red has ToArgb &amp;HFFFF0000 and is stored
    ''' as "#FFFF0000", with alpha first.
    ''' </summary>
    Private Sub bColorSumTask_Click(sender As Object, e As EventArgs) Handles bColorSumTask.Click
        ColorDialog1.Color = System.Drawing.ColorTranslator.FromHtml(tbColorSumTask.Text)

        If ColorDialog1.ShowDialog = DialogResult.OK Then
            tbColorSumTask.BackColor = ColorDialog1.Color
            tbColorSumTask.Text = $"#{ColorDialog1.Color.ToArgb.ToString("X")}"
            tbColorSumTask.ForeColor = Drawing.ColorTranslator.FromHtml(ExchangeSchema.ContrastColor(tbColorSumTask.Text))
        End If
    End Sub

    ''' <summary>
    ''' Same steps as bColorSumTask_Click, applied to the fact-field colour box.
    ''' </summary>
    Private Sub bColorFactField_Click(sender As Object, e As EventArgs) Handles bColorFactField.Click
        ColorDialog1.Color = System.Drawing.ColorTranslator.FromHtml(tbColorFactField.Text)

        If ColorDialog1.ShowDialog = DialogResult.OK Then
            tbColorFactField.BackColor = ColorDialog1.Color
            tbColorFactField.Text = $"#{ColorDialog1.Color.ToArgb.ToString("X")}"
            tbColorFactField.ForeColor = Drawing.ColorTranslator.FromHtml(ExchangeSchema.ContrastColor(tbColorFactField.Text))
        End If
    End Sub

    ''' <summary>
    ''' Same steps, applied to the colour box for other fields.
    ''' </summary>
    Private Sub bColorOtherField_Click(sender As Object, e As EventArgs) Handles bColorOtherField.Click
        ColorDialog1.Color = System.Drawing.ColorTranslator.FromHtml(tbColorOtherField.Text)

        If ColorDialog1.ShowDialog = DialogResult.OK Then
            tbColorOtherField.BackColor = ColorDialog1.Color
            tbColorOtherField.Text = $"#{ColorDialog1.Color.ToArgb.ToString("X")}"
            tbColorOtherField.ForeColor = Drawing.ColorTranslator.FromHtml(ExchangeSchema.ContrastColor(tbColorOtherField.Text))
        End If
    End Sub

    ''' <summary>
    ''' Same steps, applied to the resource fact colour box.
    ''' </summary>
    Private Sub bColorResourceFact_Click(sender As Object, e As EventArgs) Handles bColorResourceFact.Click
        ColorDialog1.Color = System.Drawing.ColorTranslator.FromHtml(tbColorResourceFact.Text)

        If ColorDialog1.ShowDialog = DialogResult.OK Then
            tbColorResourceFact.BackColor = ColorDialog1.Color
            tbColorResourceFact.Text = $"#{ColorDialog1.Color.ToArgb.ToString("X")}"
            tbColorResourceFact.ForeColor = Drawing.ColorTranslator.FromHtml(ExchangeSchema.ContrastColor(tbColorResourceFact.Text))
        End If
    End Sub

    ''' <summary>
    ''' Same steps, applied to the excluded-day colour box.
    ''' </summary>
    Private Sub bColorExcludedDay_Click(sender As Object, e As EventArgs) Handles bColorExcludedDay.Click
        ColorDialog1.Color = System.Drawing.ColorTranslator.FromHtml(tbColorExcludedDay.Text)

        If ColorDialog1.ShowDialog = DialogResult.OK Then
            tbColorExcludedDay.BackColor = ColorDialog1.Color
            tbColorExcludedDay.Text = $"#{ColorDialog1.Color.ToArgb.ToString("X")}"
            tbColorExcludedDay.ForeColor = Drawing.ColorTranslator.FromHtml(ExchangeSchema.ContrastColor(tbColorExcludedDay.Text))
        End If
    End Sub

    ''' <summary>
    ''' Edits the form-name formula with the same editor and field list as the field formulas. The
    ''' text box changes only on OK.
    ''' </summary>
    Private Sub bCreateFormNameFormula_Click(sender As Object, e As EventArgs) Handles bCreateFormNameFormula.Click
        Dim frmFormula As New FormulaEditor
        frmFormula.Text = String.Format(My.Resources.strings.bCreateFormNameFormula_FormulaEditorHead)
        frmFormula.messageLabel.Text = String.Format(My.Resources.strings.bCreateFormNameFormula_FormulaEditorDesc)
        frmFormula.fieldsView.BeginInit()
        frmFormula.fieldsView.Table = fieldsView.Table
        Dim fieldName As String = IIf(SM.Language = "EN", "Name", "LocalName")
        frmFormula.fieldsView.Sort = fieldName
        frmFormula.fieldList.DisplayMember = fieldName
        frmFormula.fieldsView.EndInit()
        frmFormula.formulaText.Text = tbFormNameFormula.Text
        If frmFormula.ShowDialog = DialogResult.OK Then
            tbFormNameFormula.Text = frmFormula.formulaText.Text
        End If


    End Sub

    ''' <summary>
    ''' Failures of BulkOfPeriods.Edit are shown through Misc.ShowExtError instead of leaving the
    ''' click handler.
    ''' </summary>
    Private Sub btOpenPeriods_Click(sender As Object, e As EventArgs) Handles btOpenPeriods.Click
        Try
            BulkOfPeriods.Edit()
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' With the current period chosen, the period list editor is available and the fixed start and
    ''' finish dates are not.
    ''' </summary>
    Private Sub currentPeriod_CheckedChanged(sender As Object, e As EventArgs) Handles currentPeriod.CheckedChanged
        btOpenPeriods.Enabled = currentPeriod.Checked
        periodStart.Enabled = Not currentPeriod.Checked
        periodFinish.Enabled = Not currentPeriod.Checked
    End Sub

    ''' <summary>
    ''' The entire project needs neither dates nor the period list, so all three are disabled while
    ''' this is checked.
    ''' </summary>
    Private Sub entireProject_CheckedChanged(sender As Object, e As EventArgs) Handles entireProject.CheckedChanged
        btOpenPeriods.Enabled = Not entireProject.Checked
        periodStart.Enabled = Not entireProject.Checked
        periodFinish.Enabled = Not entireProject.Checked
    End Sub
End Class
