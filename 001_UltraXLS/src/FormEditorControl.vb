' Edits one XlsForm in a user control: Init loads a given form, or a new one, into the controls,
' the handlers keep the scheme and user lists in step as the user works, and tsbSave_Click
' validates the inputs, copies them onto the form and saves it. Available schemes sit in
' _schemeList. A scheme placed on the form moves to _schemeDelList and moves back when it is
' removed, so it cannot be offered and placed at the same time. Form schemes carry a 1-based
' Number that must match their list position, and adding, deleting and moving all preserve this.
' The host assigns the three delegates before Save or Cancel is clicked, because they are invoked
' without a check.
Imports System.ComponentModel
Imports Common

Public Class FormEditorControl

    ''' <summary>
    ''' Schemes that can still be added. Init rebuilds this from XlsScheme.GetList(), minus the
    ''' schemes already on the form.
    ''' </summary>
    Private _schemeList As BindingList(Of XlsScheme)
    ''' <summary>
    ''' Schemes currently on the form. They are held here so bDel can return them to _schemeList and
    ''' SetIcon can still find their classes. ReadOnly fixes only the reference; Init clears the
    ''' contents.
    ''' </summary>
    Private ReadOnly _schemeDelList As New BindingList(Of XlsScheme)
    Private _form As XlsForm
    Private _resourceSchemeList As New BindingList(Of XlsScheme)
    Private _processorsList As New BindingList(Of XlsProcessors)

    ''' <summary>
    ''' The callbacks below are invoked directly: UpdateFormList after a successful save,
    ''' SetFormNewName before saving a form whose Id is 0, and RevertForm on Cancel.
    ''' </summary>
    Delegate Sub DelegateUpdateFormList() 'Делегат на обновление списка в категориях настроек
    Public UpdateFormList As DelegateUpdateFormList
    Delegate Sub DelegateSetFormNewName(ByVal newProcessorName As String)
    Public SetFormNewName As DelegateSetFormNewName
    Delegate Sub DelegateRevertForm()
    Public RevertForm As DelegateRevertForm

    ''' <summary>
    ''' Turns off column generation so the three grids show only their designer columns. Both combo
    ''' boxes map to Id, so SelectedValue reads and writes ids in Init and in the save handler.
    ''' </summary>
    Sub New()
        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        dgvScheme.AutoGenerateColumns = False
        dgvSelectedScheme.AutoGenerateColumns = False
        dgvUsers.AutoGenerateColumns = False

        cbResourceScheme.ValueMember = "Id"
        cbResourceScheme.DisplayMember = "SchemeName"

        cbProcessor.ValueMember = "Id"
        cbProcessor.DisplayMember = "Name"
    End Sub

    ''' <summary>
    ''' Call this before showing the control; passing Nothing starts a new XlsForm. Setting
    ''' DataSource and SelectedValue on the combo boxes raises their change handlers, so the user
    ''' list is loaded through cbResourceScheme_SelectedIndexChanged rather than here.
    ''' </summary>
    Public Sub Init(Optional ByVal xlsForm As XlsForm = Nothing)
        tc.SelectedTab = tpMain

        _form = xlsForm

        If _form Is Nothing Then
            tslCaption.Text = My.Resources.Strings.FormEditor_New
            _form = New XlsForm
        Else
            tslCaption.Text = My.Resources.Strings.FormEditor_Edit
        End If

        tbName.Text = _form.Name
        tbTemplatePath.Text = _form.TemplatePath
        cbStartDate.Checked = _form.IsUnloadStartDate
        dtpStartDate.Value = _form.UnloadStartDate
        cbCreateNewScheme.Checked = _form.IsCreateNewScheme
        rtbDescription.Text = _form.Description

        ' A new form defaults to the resource unloading type. An existing form checks the radio
        ' that matches TypeUnloading, which also fires rbFullForm_CheckedChanged.
        If xlsForm IsNot Nothing Then
            rbFullForm.Checked = _form.TypeUnloading = TypeUnloadingEnum.FullForm
            tbFullFormFolder.Text = _form.FulFormFolder
            rbResponsibleForm.Checked = _form.TypeUnloading = TypeUnloadingEnum.ResponsibleForm
            rbResourceForm.Checked = _form.TypeUnloading = TypeUnloadingEnum.ResourceForm
        Else
            rbResourceForm.Checked = True
        End If

        ' Period is in minutes: 10080 = 7 × 1440, 1440 = 24 × 60, 60 is an hour and 0 means on
        ' request. Checking a preset radio fires rbPeriod_CheckedChanged, which writes the same
        ' number into tbPeriod. Any other value, such as 90, selects the custom button and is
        ' written into the box afterwards.
        Select Case _form.Period
            Case 10080
                rbPeriodWeek.Checked = True
            Case 1440
                rbPeriodDay.Checked = True
            Case 60
                rbPeriodHour.Checked = True
            Case 0
                rbPeriodRequest.Checked = True
            Case Else
                rbPeriodUser.Checked = True
                tbPeriod.Text = _form.Period
        End Select

        ' Clear empties the old bound list before a fresh one from XlsProcessors.GetList replaces
        ' it. With no processor stored yet, the first processor named CommonMisc.ProcessorName is
        ' preselected; if none matches, the combo keeps its default selection.
        _processorsList.Clear()
        _processorsList = XlsProcessors.GetList()
        cbProcessor.DataSource = _processorsList
        If _form.ProcessorId <> 0 Then
            cbProcessor.SelectedValue = _form.ProcessorId
        Else
            For Each s As XlsProcessors In _processorsList
                If s.Name = CommonMisc.ProcessorName Then
                    cbProcessor.SelectedValue = s.Id
                    Exit For
                End If
            Next
        End If

        _resourceSchemeList.Clear()
        _resourceSchemeList = XlsScheme.GetList("Resource")
        cbResourceScheme.DataSource = _resourceSchemeList
        ' Setting SelectedValue raises SelectedIndexChanged, which reloads _form.UserList for this
        ' resource scheme.
        If _form.ResourceSchemeId <> 0 Then
            cbResourceScheme.SelectedValue = _form.ResourceSchemeId
        End If

        ' Refreshes icons on rows still bound from an earlier Init. On the first call _schemeList
        ' is Nothing, so SetIcon returns at once.
        For Each r As DataGridViewRow In dgvScheme.Rows
            SetIcon(r, r.Cells(colId.Name).Value, colSIcon.Name)
        Next

        ' Splits all schemes: each one already on the form moves from _schemeList to
        ' _schemeDelList. This must happen before binding, because the RowsAdded handlers then
        ' look up icons in these lists.
        _schemeDelList.Clear()
        _schemeList = XlsScheme.GetList()
        For Each schemeField As XlsFormScheme In _form.SchemeList
            Dim field = schemeField
            Dim select1 = From s In _schemeList
                          Where s.Id = field.UserSchemeId
            If select1.Count > 0 Then
                _schemeDelList.Add(select1.First)
                _schemeList.Remove(select1.First)
            End If
        Next
        dgvScheme.DataSource = _schemeList
        dgvSelectedScheme.DataSource = _form.SchemeList
    End Sub

    Private Sub tsbCancel_Click(sender As Object, e As EventArgs) Handles tsbCancel.Click
        RevertForm.Invoke()
    End Sub

    Private Sub cbStartDate_CheckedChanged(sender As Object, e As EventArgs) Handles cbStartDate.CheckedChanged
        dtpStartDate.Enabled = cbStartDate.Checked
    End Sub

    ''' <summary>
    ''' Handles all five period radios by name. Presets fill tbPeriod in minutes and lock it. Only
    ''' the custom button unlocks it, leaving the current text for the user to edit.
    ''' </summary>
    Private Sub rbPeriod_CheckedChanged(sender As Object, e As EventArgs) Handles rbPeriodDay.CheckedChanged, rbPeriodHour.CheckedChanged, rbPeriodRequest.CheckedChanged, rbPeriodUser.CheckedChanged, rbPeriodWeek.CheckedChanged
        Dim rb = DirectCast(sender, RadioButton)

        tbPeriod.Enabled = False

        Select Case rb.Name
            Case "rbPeriodWeek"
                tbPeriod.Text = 10080
            Case "rbPeriodDay"
                tbPeriod.Text = 1440
            Case "rbPeriodHour"
                tbPeriod.Text = 60
            Case "rbPeriodUser"
                tbPeriod.Enabled = True
            Case "rbPeriodRequest"
                tbPeriod.Text = 0
        End Select
    End Sub

    ''' <summary>
    ''' Sets icons for each row just added, rows e.RowIndex to e.RowIndex + e.RowCount − 1. Adding 3
    ''' rows at index 5 covers rows 5, 6 and 7.
    ''' </summary>
    Private Sub dgvScheme_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles dgvScheme.RowsAdded
        For i As Integer = e.RowIndex To e.RowIndex + e.RowCount - 1
            Dim row = dgvScheme.Rows(i)
            If row IsNot Nothing Then
                SetIcon(row, row.Cells(colId.Name).Value, colSIcon.Name)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Works like the dgvScheme handler, but rows here are XlsFormScheme items, so the scheme id
    ''' comes from colUserSchemeId. The up, down and delete buttons are rechecked first.
    ''' </summary>
    Private Sub dgvSelectedScheme_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles dgvSelectedScheme.RowsAdded
        CheckButton()
        For i As Integer = e.RowIndex To e.RowIndex + e.RowCount - 1
            Dim row = dgvSelectedScheme.Rows(i)
            If row IsNot Nothing Then
                SetIcon(row, row.Cells(colUserSchemeId.Name).Value, colSSIcon.Name)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Looks the id up among available schemes first, then among those on the form. If neither list
    ''' has it, a fresh XlsScheme is used and its default class values decide the icon. Single
    ''' throws if an id occurs twice in one list.
    ''' </summary>
    Private Sub SetIcon(row As DataGridViewRow, id As Integer, iconColName As String)
        If _schemeList Is Nothing Then Return

        Dim scheme As New XlsScheme

        Dim sel = (From q In _schemeList
                            Where q.Id = id)
        If sel.Count > 0 Then
            scheme = (From q In _schemeList
                                Where q.Id = id).Single
        Else
            sel = From q In _schemeDelList
                Where q.Id = id
            If sel.Count > 0 Then
                scheme = (From q In _schemeDelList
                              Where q.Id = id).Single
            End If
        End If

        ' Composite class MD gets the links icon and TS gets the calendar icon. A Resource scheme
        ' class is tested afterwards and overrides either one.
        Select Case scheme.CompositeClass
            Case "MD"
                row.Cells(iconColName).Value = My.Resources.Images.LinksSmall
            Case "TS"
                row.Cells(iconColName).Value = My.Resources.Images.CalendarSmall
        End Select

        If scheme.SchemeClass = "Resource" Then
            row.Cells(iconColName).Value = My.Resources.Images.Resource
        End If
    End Sub

    ''' <summary>
    ''' Adds the current scheme, then adds each scheme its fields point to through RefSchemaId,
    ''' marked read-only. A referenced scheme already on the form is absent from _schemeList, so it
    ''' is not added twice. References are followed one level only.
    ''' </summary>
    Private Sub bAddScheme_Click(sender As Object, e As EventArgs) Handles bAddScheme.Click
        If dgvScheme.CurrentRow Is Nothing Then Exit Sub

        Dim schema As XlsScheme

        schema = (From q In _schemeList
                    Where q.Id = dgvScheme.CurrentRow.Cells(colId.Name).Value).Single

        AddScheme(schema)

        Dim fields = XlsSchemeFields.GetListBySchemeId(schema.Id)
        For Each schemeField As XlsSchemeFields In fields
            Dim field = schemeField
            If field.RefSchemaId <> 0 Then
                Dim files = From s In _schemeList
                            Where s.Id = field.RefSchemaId
                If files.Count > 0 Then
                    AddScheme(files(0), True)
                End If
            End If
        Next


        ' Rebinding refreshes both grids after the lists have changed.
        dgvScheme.DataSource = _schemeList
        dgvSelectedScheme.DataSource = _form.SchemeList
    End Sub

    Private Sub dgvScheme_DoubleClick(sender As Object, e As EventArgs) Handles dgvScheme.DoubleClick
        bAddScheme.PerformClick()
    End Sub

    ''' <summary>
    ''' Moves the scheme to the on-form list and appends a form entry. Number is count + 1, so with
    ''' three entries the new one gets 4, keeping Number equal to list position + 1. FormId is 0 for
    ''' a form not yet saved; the sheet name starts as the scheme name, and 10 new rows is the
    ''' default.
    ''' </summary>
    Private Sub AddScheme(scheme As XlsScheme, Optional isReadOnly As Boolean = False)
        _schemeDelList.Add(scheme)
        _schemeList.Remove(scheme)

        Dim formScheme As New XlsFormScheme
        formScheme.UserSchemeId = scheme.Id
        formScheme.UserSchemeName = scheme.SchemeName
        formScheme.SheetName = scheme.SchemeName
        formScheme.FormId = _form.Id
        formScheme.CountNewRow = 10
        formScheme.Number = _form.SchemeList.Count + 1
        formScheme.IsReadOnly = isReadOnly

        _form.SchemeList.Add(formScheme)
    End Sub

    Private Sub bDel_Click(sender As Object, e As EventArgs) Handles bDel.Click
        If dgvSelectedScheme.CurrentRow Is Nothing Then Exit Sub

        Dim userSchemeId As Integer = dgvSelectedScheme.CurrentRow.Cells(colUserSchemeId.Name).Value
        Dim schemeField = (From q In _form.SchemeList
                          Where q.UserSchemeId = userSchemeId).Single

        ' Renumbers from the deleted entry to the end, relying on index = Number − 1. With four
        ' entries, deleting Number 2 runs indices 1 to 3, so entries 3 and 4 become 2 and 3. The
        ' deleted entry is decremented too, but it is removed next. Deleting the last entry needs
        ' no renumbering.
        If schemeField.Number < _form.SchemeList.Count Then
            For i As Integer = schemeField.Number - 1 To _form.SchemeList.Count - 1
                _form.SchemeList(i).Number -= 1
            Next
        End If

        _form.SchemeList.Remove(schemeField)

        ' The scheme returns to the available list, placed at its end.
        Dim scheme = (From q In _schemeDelList _
                      Where q.Id = userSchemeId).Single
        _schemeDelList.Remove(scheme)
        _schemeList.Add(scheme)

        dgvScheme.DataSource = _schemeList
        dgvSelectedScheme.DataSource = _form.SchemeList
    End Sub

    Private Sub bSelectTemplate_Click(sender As Object, e As EventArgs) Handles bSelectTemplate.Click
        If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            tbTemplatePath.Text = ofd.FileName
        End If
    End Sub

    Private Sub tsbSave_Click(sender As Object, e As EventArgs) Handles tsbSave.Click
        ' Commits any cell still being edited, so dgvUsers_CellEndEdit has copied the last
        ' checkbox into UserList before the checks below count selections.
        dgvUsers.EndEdit()
        dgvSelectedScheme.EndEdit()

        If String.IsNullOrEmpty(tbName.Text) Then
            MessageBox.Show(My.Resources.Warning.FormEditor_NameEmpty, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If _form.SchemeList.Count = 0 Then
            MessageBox.Show(My.Resources.Warning.FormEditor_SchemeCount, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Users are required for the responsible and resource types. A full form has its user
        ' selections cleared and needs none.
        Dim isCheck As Boolean = Not rbFullForm.Checked
        If isCheck And (From q As XlsFormUser In _form.UserList
                        Where q.IsSelected).Count = 0 Then
            MessageBox.Show(My.Resources.Warning.FormEditor_UserCount, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' A period that is empty or not a number would make the assignment below throw.
        If Not IsNumeric(tbPeriod.Text) Then
            MessageBox.Show("Введите числовое значение периода.", My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Control values are copied onto the form only after every check has passed.
        _form.Name = tbName.Text
        _form.TemplatePath = tbTemplatePath.Text
        _form.Description = rtbDescription.Text
        _form.IsUnloadStartDate = cbStartDate.Checked
        _form.UnloadStartDate = dtpStartDate.Value
        _form.IsCreateNewScheme = cbCreateNewScheme.Checked
        _form.Period = tbPeriod.Text
        _form.ResourceSchemeId = cbResourceScheme.SelectedValue
        _form.ProcessorId = cbProcessor.SelectedValue
        _form.FulFormFolder = tbFullFormFolder.Text

        If rbFullForm.Checked Then
            _form.TypeUnloading = TypeUnloadingEnum.FullForm
        ElseIf rbResponsibleForm.Checked Then
            _form.TypeUnloading = TypeUnloadingEnum.ResponsibleForm
        ElseIf rbResourceForm.Checked Then
            _form.TypeUnloading = TypeUnloadingEnum.ResourceForm
        End If

        ' The host receives the new name before the first save, while Id is still 0.
        If _form.Id = 0 Then
            SetFormNewName.Invoke(tbName.Text)
        End If

        ' After a successful save, the server-side xls.FormSync procedure runs with
        ' CommonMisc.ProcessorId, and then the host refreshes its list.
        If _form.Save Then
            AdminMisc.ExecSqlScript("EXEC xls.FormSync " & CommonMisc.ProcessorId.ToString())
            UpdateFormList.Invoke()
        End If

    End Sub

    ''' <summary>
    ''' Only the IsSelected column matters. The checkbox value is copied to the user with the same
    ''' Code, which must be unique in UserList or Single throws.
    ''' </summary>
    Private Sub dgvUsers_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgvUsers.CellEndEdit
        If e.ColumnIndex <> colIsSelected.Index Then Exit Sub

        Dim userCode As String = dgvUsers.Rows(e.RowIndex).Cells(colUserCode.Name).Value
        Dim isSelect As Boolean = dgvUsers.Rows(e.RowIndex).Cells(colIsSelected.Name).Value

        Dim user = (From q In _form.UserList
                        Where q.Code = userCode).Single
        user.IsSelected = isSelect

    End Sub

    ''' <summary>
    ''' Delete needs a current row. Up is allowed except on the first row and Down except on the
    ''' last, which keeps DgvFieldNavigation from looking for a neighbour that does not exist.
    ''' </summary>
    Private Sub CheckButton()
        bDown.Enabled = False
        bUp.Enabled = False

        bDel.Enabled = dgvSelectedScheme.CurrentRow IsNot Nothing
        If bDel.Enabled Then
            If dgvSelectedScheme.CurrentRow.Index < dgvSelectedScheme.RowCount - 1 Then
                bDown.Enabled = True
            End If
            If dgvSelectedScheme.CurrentRow.Index > 0 Then
                bUp.Enabled = True
            End If
        End If
    End Sub

    Private Sub dgvSelectedScheme_SelectionChanged(sender As Object, e As EventArgs) Handles dgvSelectedScheme.SelectionChanged
        CheckButton()
    End Sub

    ''' <summary>
    ''' Swaps the current entry's Number with its neighbour's, reorders the list by Number and
    ''' rebinds, since the sorted list is a new object. currentNumber then becomes the new 0-based
    ''' row: moving Number 3 up gives Number 2 at row 3 − 2 = 1, and moving Number 3 down gives
    ''' Number 4 at row 3.
    ''' </summary>
    Private Sub DgvFieldNavigation(navig As DgvNavigationEnum)
        If dgvSelectedScheme.CurrentRow Is Nothing Then Exit Sub

        Dim userSchemeId As Integer = dgvSelectedScheme.CurrentRow.Cells(colUserSchemeId.Name).Value
        Dim currentNumber = (From q In _form.SchemeList
                      Where q.UserSchemeId = userSchemeId).Single.Number

        Select Case navig
            Case DgvNavigationEnum.Up
                Dim schemeFieldTop = (From q In _form.SchemeList
                                      Where q.Number = currentNumber - 1).Single

                schemeFieldTop.Number += 1

                Dim schemeField = (From q In _form.SchemeList
                                   Where q.UserSchemeId = userSchemeId).Single
                schemeField.Number -= 1

                currentNumber -= 2

            Case DgvNavigationEnum.Down
                Dim schemeFieldDown = (From q In _form.SchemeList
                                       Where q.Number = currentNumber + 1).Single

                schemeFieldDown.Number -= 1

                Dim schemeField = (From q In _form.SchemeList
                                   Where q.UserSchemeId = userSchemeId).Single
                schemeField.Number += 1
        End Select

        ' Replacing SchemeList with the sorted copy restores the rule that position + 1 equals
        ' Number, which bDel and AddScheme rely on.
        _form.SchemeList = AdminMisc.ToBindingList(From q In _form.SchemeList
                                                   Order By q.Number)

        dgvSelectedScheme.DataSource = _form.SchemeList
        dgvSelectedScheme.CurrentCell = dgvSelectedScheme.Item(colNumber.Name, currentNumber)
        dgvSelectedScheme.Rows(currentNumber).Selected = True
    End Sub

    Private Sub bUp_Click(sender As Object, e As EventArgs) Handles bUp.Click
        DgvFieldNavigation(DgvNavigationEnum.Up)
    End Sub

    Private Sub bDown_Click(sender As Object, e As EventArgs) Handles bDown.Click
        DgvFieldNavigation(DgvNavigationEnum.Down)
    End Sub

    ''' <summary>
    ''' Each change of resource scheme reloads the form's users for that scheme and rebinds the
    ''' grid. Ids of 0 or less leave UserList as it is.
    ''' </summary>
    Private Sub cbResourceScheme_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbResourceScheme.SelectedIndexChanged
        Dim resourceSchemeId As Integer = cbResourceScheme.SelectedValue
        If resourceSchemeId > 0 Then
            _form.UserList = XlsFormUser.GetList(_form.Id, resourceSchemeId)
            dgvUsers.DataSource = _form.UserList
        End If
    End Sub

    ''' <summary>
    ''' A full form unloads without users. Choosing it clears every selection, rebinds to show the
    ''' cleared boxes and disables the user group. The Nothing check covers the handler running
    ''' before Init has set _form.
    ''' </summary>
    Private Sub rbFullForm_CheckedChanged(sender As Object, e As EventArgs) Handles rbFullForm.CheckedChanged
        tbFullFormFolder.Enabled = rbFullForm.Checked
        If _form IsNot Nothing AndAlso rbFullForm.Checked Then
            For Each user In _form.UserList
                If user.IsSelected Then
                    user.IsSelected = False
                End If
            Next
            dgvUsers.DataSource = _form.UserList
        End If
        gbUsers.Enabled = Not rbFullForm.Checked
    End Sub
End Class
