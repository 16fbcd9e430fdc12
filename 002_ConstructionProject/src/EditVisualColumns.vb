' Edits one row of a settings table that links a writable task field of the active project to a
' resource or resource group, with a link mode, a data type and export flags. Choosing a field
' clears the form and loads any stored row for it. OK validates the form, builds a detached row
' from the controls, then either copies it into the existing row or adds it. It then saves the
' table with SaveToXml and either accepts or rolls back the changes. While a stored row loads,
' lockAlias and curFieldAlias stop the resource handler from overwriting the stored alias.
Imports Project = Microsoft.Office.Interop.MSProject

Public Class EditVisualColumns

    Private dataTypeTable As DataTable = TP_VisualColumns.DataTypeTable
    Private dataTypeView As DataView
    Private outputValue As DataRow
    ''' <summary>
    ''' Alias of the stored row for the selected field; stays empty for a new field, so
    ''' setFieldAlias may fill the alias from the chosen resource.
    ''' </summary>
    Private curFieldAlias As String = String.Empty
    ''' <summary>
    ''' True only while loadColumnSetting fills the controls, so selecting the stored resource does
    ''' not replace the alias.
    ''' </summary>
    Private lockAlias As Boolean = False

    Private sourceTable As SettingsTable
    Private sourceFilePath As String
    Private configName As String


    ''' <summary>
    ''' Throws a localized message on the first missing choice, then checks alias uniqueness
    ''' case-insensitively against rows of other fields. For example, a row with alias "Crane" on
    ''' Number1 makes alias "crane" fail for Number2 but pass again for Number1.
    ''' </summary>
    Private Sub validateForm()
        If fieldBox.SelectedItem Is Nothing Then Throw New Exception(My.Resources.messages.VC_val_fieldName)
        If resourceList.SelectedValue Is Nothing Then Throw New Exception(My.Resources.messages.VC_val_resource)
        If dataTypeBox.SelectedItem Is Nothing Then Throw New Exception(My.Resources.messages.VC_val_linktype)

        Dim control As Boolean = False
        For Each row As DataRow In sourceTable.Rows
            If row.Item("FieldAlias").ToString.ToUpper = fieldAliasBox.Text.ToUpper _
               And row.Item("FieldName").ToString.ToUpper <> fieldBox.SelectedValue.ToString.ToUpper Then
                control = True
                Exit For
            End If
        Next

        If control = True Then Throw New Exception(String.Format(My.Resources.messages.VC_fieldAlias, fieldAliasBox.Text))

    End Sub
    Private Function getOutputValue() As DataRow
        ' NewRow gives the table's schema, so ok_button_Click can copy columns by index; the row
        ' stays detached here.
        Dim retVal As DataRow = sourceTable.NewRow()
        retVal.Item("Mode") = "ON"
        retVal.Item("FieldName") = fieldBox.SelectedValue.ToString
        retVal.Item("FieldAlias") = fieldAliasBox.Text
        retVal.Item("LinkWithAssn") = getVCMode()
        ' True means the list holds groups, matching the check in loadColumnSetting.
        retVal.Item("LinkMethod") = groupResButton.Checked
        Dim tmpParam As Object = resourceList.SelectedValue
        Dim tmpRes As String
        ' A resource item yields its Name; any other item, such as a group entry, yields its
        ' string form.
        If TypeOf (tmpParam) Is Project.Resource Then
            tmpRes = DirectCast(tmpParam, Project.Resource).Name
        Else
            tmpRes = tmpParam.ToString
        End If
        retVal.Item("LinkParam") = tmpRes
        retVal.Item("DataType") = dataTypeBox.SelectedValue
        retVal.Item("OnPeriod") = curPeriodBox.Checked
        If xerExportBox.Checked Then
            retVal.Item("PrimaveraExport") = My.Resources.ApplicationDependentStrings.YES
        Else
            retVal.Item("PrimaveraExport") = My.Resources.ApplicationDependentStrings.NO
        End If
        Return retVal
    End Function
    Private Function getVCMode() As String
        Dim retVal As String
        If ro_button.Checked Then
            retVal = "RO"
        ElseIf wo_button.Checked Then
            retVal = "WO"
        ElseIf rw_button.Checked Then
            retVal = "RW"
        ElseIf off_button.Checked Then
            retVal = "OFF"
        Else
            ' Empty only when no mode button is checked; clearForm checks off_button, so normally
            ' one is set.
            retVal = String.Empty
        End If
        Return retVal
    End Function
    ''' <summary>
    ''' An unknown code changes nothing, leaving the OFF choice made by clearForm.
    ''' </summary>
    Private Sub setVCMode(ByVal mode As String)
        Select Case mode
            Case "RO"
                ro_button.Checked = True
            Case "WO"
                wo_button.Checked = True
            Case "RW"
                rw_button.Checked = True
            Case "OFF"
                off_button.Checked = True
        End Select
    End Sub

    Public Sub New(ByVal st As SettingsTable, ByVal filePath As String, ByVal configName As String)
        InitializeComponent()
        ' initControls runs last because it reads sourceTable to hide reserved fields.
        If st Is Nothing Then Throw New FieldSettingsNotDefinedException()
        sourceTable = st
        sourceFilePath = filePath
        Me.configName = configName
        initControls()
    End Sub
    Private Sub initControls()
        clearForm()
        ' Working on a copy keeps the added DisplayName column and filters out of
        ' PPInterop.PjTaskFields.
        fieldsView.Table = PPInterop.PjTaskFields.Copy()

        ' Picks the English or localized name column; a field alias "Crane hours" on Number1
        ' displays as "Crane hours (Number1)".
        Dim nameField As String = IIf(SM.Language = "EN", "Name", "LocalName")
        fieldsView.Table.Columns.Add("DisplayName", Type.GetType("System.String"))
        Dim tmpStr As String
        For Each dr As DataRow In fieldsView.Table.Rows
            tmpStr = TaskHelper.GetFieldAlias(dr.Item("Name").ToString())
            If tmpStr IsNot Nothing Then
                dr.Item("DisplayName") = tmpStr + " (" + dr.Item(nameField) + ")"
            Else
                dr.Item("DisplayName") = dr.Item(nameField)
            End If
        Next
        fieldsView.RowFilter = "(Type='Number' or Type='Cost' or Type='Text') and Access='R/W'"

        fieldBox.DisplayMember = "DisplayName"
        fieldBox.ValueMember = "Name"


        ' Rows with a real ReservedBy value (not DBNull, "--" or empty) and a mode other than OFF
        ' remove their field from the list.
        For Each row As DataRow In sourceTable.Rows
            If (row.Item("ReservedBy") Is DBNull.Value Or row.Item("Mode") = "OFF") Then Continue For
            If row.Item("ReservedBy") <> "--" And row.Item("ReservedBy") <> String.Empty Then
                fieldsView.RowFilter += " and Name<>'" & row.Item("FieldName") & "'"
            End If
        Next

        dataTypeView = New DataView(dataTypeTable)
        dataTypeBox.DataSource = dataTypeView
        dataTypeBox.DisplayMember = IIf(SM.Language = "EN", "Name", "LocalName")
        dataTypeBox.ValueMember = "Name"

        ' No field starts selected, so the form opens blank.
        fieldBox.SelectedItem = Nothing

        resButton.Checked = True
        ' Attached after resButton loads the list, so that first load does not write into the
        ' alias box.
        AddHandler resourceList.SelectedValueChanged, AddressOf setFieldAlias


    End Sub
    ''' <summary>
    ''' Resets alias, mode, data type, period and resource; fieldBox, the link-method buttons and
    ''' xerExportBox keep their state.
    ''' </summary>
    Private Sub clearForm()
        fieldAliasBox.Text = String.Empty
        off_button.Checked = True
        dataTypeBox.SelectedItem = Nothing
        curPeriodBox.Checked = False
        resourceList.SelectedValue = Nothing
    End Sub
    Private Sub setFieldAlias()
        Dim alias_val As Object = resourceList.SelectedValue
        If alias_val Is Nothing Then Exit Sub
        Dim alias_str As String = String.Empty
        If TypeOf alias_val Is Project.Resource Then
            alias_str = DirectCast(alias_val, Project.Resource).Name
        Else
            alias_str = alias_val.ToString()
        End If
        ' Fills the alias only for a new field outside loading, so a stored alias is never
        ' replaced by the resource name.
        If lockAlias = False And curFieldAlias = String.Empty Then fieldAliasBox.Text = alias_str
    End Sub


    ''' <summary>
    ''' Returns True when a stored row exists for the selected field. Rows.Find needs a primary key,
    ''' so FieldName must be the table's key.
    ''' </summary>
    Private Function loadColumnSetting() As Boolean
        curFieldAlias = String.Empty
        lockAlias = True

        Dim retVal As Boolean
        Dim fName As String = fieldBox.SelectedValue.ToString

        Dim rowValue As DataRow = sourceTable.Rows.Find(fName)
        If rowValue IsNot Nothing Then

            curFieldAlias = CStr(rowValue.Item("FieldAlias"))
            fieldAliasBox.Text = curFieldAlias
            setVCMode(CStr(rowValue.Item("LinkWithAssn")))
            Dim LinkMethod As Boolean = False
            ' A Boolean text is used directly; other text means group unless it is "Name". DBNull
            ' keeps False, so "Group" gives True and "Name" or DBNull gives False.
            If Not IsDBNull(rowValue.Item("LinkMethod")) AndAlso Not Boolean.TryParse(rowValue.Item("LinkMethod"), LinkMethod) Then LinkMethod = rowValue.Item("LinkMethod") <> "Name"
            ' The list is loaded for the stored method first, then its resource or group is chosen.
            If LinkMethod Then groupResButton.Checked = True Else resButton.Checked = True
            resourceList.SelectedValue = rowValue.Item("LinkParam").ToString

            ' A stored type no longer in the type table leaves the box empty rather than throwing.
            If dataTypeTable.Rows.Contains(rowValue.Item("DataType")) Then
                dataTypeBox.SelectedValue = rowValue.Item("DataType")
            End If
            Dim tmpBoolVal As Boolean
            ' Accepts "True"/"False" or the TP_VisualColumns.OnPeriod_true marker; anything else
            ' is False.
            If Boolean.TryParse(CStr(rowValue.Item("OnPeriod")), tmpBoolVal) = False Then
                If rowValue.Item("OnPeriod") = TP_VisualColumns.OnPeriod_true Then tmpBoolVal = True Else tmpBoolVal = False
            End If
            curPeriodBox.Checked = tmpBoolVal

            If rowValue.Item("PrimaveraExport") = My.Resources.ApplicationDependentStrings.YES Then
                xerExportBox.Checked = True
            Else
                xerExportBox.Checked = False
            End If

            lockAlias = False

            retVal = True
        Else
            ' lockAlias is cleared on both paths so later resource picks can set the alias again.
            lockAlias = False
            retVal = False
        End If
        Return retVal
    End Function

    Private Sub ok_button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ok_button.Click

        Dim beginMsg As String = String.Format("{0}: ", My.Resources.strings.LAB_ERROR)

        Try
            validateForm()
            Dim fName As String = fieldBox.SelectedValue.ToString
            ' Same key lookup as loadColumnSetting decides between editing the stored row and
            ' adding a new one.
            Dim rowValue As DataRow = sourceTable.Rows.Find(fName)
            outputValue = getOutputValue()
            If rowValue IsNot Nothing Then
                rowValue.BeginEdit()
                ' outputValue comes from sourceTable.NewRow, so its columns line up with rowValue
                ' by index. Only the values are copied; the detached row is never added. ReservedBy,
                ' which the form does not set, keeps the row's value.
                For i As Integer = 0 To sourceTable.Columns.Count - 1
                    If sourceTable.Columns(i).ColumnName <> SettingsTable.Const_ReservedBy Then rowValue.Item(i) = outputValue.Item(i)
                Next
                ' Validation runs before EndEdit or Add, so a rejected row throws into the Catch
                ' below.
                sourceTable.ValidateRow(rowValue)
                rowValue.EndEdit()
            Else
                sourceTable.ValidateRow(outputValue)
                sourceTable.Rows.Add(outputValue)
            End If

            ' A False result becomes an exception so the Catch rolls the table back.
            If sourceTable.SaveToXml(sourceFilePath, configName) = False Then

                Throw New Exception(String.Format(My.Resources.messages.VC_err_readfile, vbCrLf, sourceFilePath))
            End If

            ' Accepting only after a successful save keeps the in-memory table equal to the file;
            ' RejectChanges in the Catch undoes the edit or addition.
            sourceTable.AcceptChanges()
            StatusLabel.ForeColor = Color.Green
            StatusLabel.Text = My.Resources.messages.VC_change

        Catch ex As Exception
            sourceTable.RejectChanges()
            StatusLabel.ForeColor = Color.Red
            StatusLabel.Text = beginMsg & ex.Message
        End Try
    End Sub


    Private Sub cancel_button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cancel_button.Click
        Me.Close()
    End Sub


    Private Sub fieldBox_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fieldBox.SelectedValueChanged
        ' Clearing first leaves a field without a stored row with blank controls.
        clearForm()
        If fieldBox.Text = String.Empty Then Exit Sub
        loadColumnSetting()
    End Sub

    Private Sub resButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resButton.CheckedChanged
        ' Only the button being checked reloads the list, from the active project's resources.
        If resButton.Checked Then resourceList.LoadWithResources(PPInterop.application.ActiveProject.Resources)
    End Sub
    Private Sub groupResButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles groupResButton.CheckedChanged
        ' Same list, loaded with resource groups instead of single resources.
        If groupResButton.Checked Then resourceList.LoadWithGroups(PPInterop.application.ActiveProject.Resources)
    End Sub


    Private Sub dataTypeBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles dataTypeBox.SelectionChangeCommitted
        ' Choosing a read-only data type disables the write-only mode.
        Dim dt As Boolean = dataTypeTable.Rows.Find(dataTypeBox.SelectedValue).Item("ReadOnly")
        If dt = True Then wo_button.Enabled = False Else wo_button.Enabled = True

    End Sub

    Private Sub wo_button_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wo_button.CheckedChanged
        ' Write-only mode limits the type list to rows whose ReadOnly is 'False'; unchecking
        ' removes the filter.
        If wo_button.Checked Then dataTypeView.RowFilter = "ReadOnly='False'" Else dataTypeView.RowFilter = Nothing
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Escape goes through the cancel button, so both close the form the same way.
        If keyData = Keys.Escape Then
            Me.cancel_button.PerformClick()
            Return True
        Else
            Return MyBase.ProcessCmdKey(msg, keyData)
        End If
    End Function
End Class
