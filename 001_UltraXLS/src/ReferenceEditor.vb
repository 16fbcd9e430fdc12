' Dialog for choosing the table and field that an edited field refers to, with an optional lookup
' pair of fields. The constructor binds the table combo, and each table selection reloads the
' field and lookup-reference combos from that table's fields. The constructor then restores any
' saved selections. OK sets DialogResult to OK before closing, while Cancel only closes.
Imports System.ComponentModel

Public Class ReferenceEditor
    Public Sub New(tableId As Integer, fieldList As BindingList(Of XlsMetadataFields), fieldEdit As XlsMetadataFields, isResField As Boolean)

        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        _tableList = CType(IIf(isResField, XlsMetadataTable.GetResTableList(), XlsMetadataTable.GetList(TableTypeEnum.None, 0)), BindingList(Of XlsMetadataTable))
        ' Members are set before DataSource so the binding uses them at once; assigning DataSource
        ' raises SelectedIndexChanged, which fills cbField and cbLookupRef.
        cbTable.ValueMember = "Id"
        cbTable.DisplayMember = "AliasTable"
        cbTable.DataSource = _tableList
        cbField.ValueMember = "Id"
        cbField.DisplayMember = "AliasField"
        cbLookupRef.ValueMember = "Id"
        cbLookupRef.DisplayMember = "AliasField"
        cbLookupValue.ValueMember = "Id"
        cbLookupValue.DisplayMember = "AliasField"
        ' The lookup-value combo lists the passed-in fields, not those of the referenced table.
        cbLookupValue.DataSource = fieldList

        ' A RefTableId of 0 means no reference, so the first bound table stays selected. cbTable
        ' is set first because its change handler reloads cbField's list.
        If fieldEdit.RefTableId <> 0 Then
            cbTable.SelectedValue = fieldEdit.RefTableId
            cbField.SelectedValue = fieldEdit.RefFieldId
            If fieldEdit.RefLookupFieldId <> 0 Then
                ' Checking cb raises CheckedChanged, which enables both lookup combos before their
                ' values are set.
                cb.Checked = True
                cbLookupRef.SelectedValue = fieldEdit.RefLookupFieldId
                cbLookupValue.SelectedValue = fieldEdit.LookupValueFieldId
            End If
        End If
    End Sub

    Private Sub cbTable_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTable.SelectedIndexChanged
        ' Guards against an empty table list, where SelectedValue would have nothing to load.
        If cbTable.Items.Count > 0 Then
            Dim _fieldList As BindingList(Of XlsMetadataFields) = XlsMetadataFields.GetListByTableId(CInt(cbTable.SelectedValue))
            cbField.DataSource = _fieldList
            ' A separate copy is needed because two combos bound to the same list share one
            ' currency manager, so their selections would move together.
            Dim _fieldList2 As New BindingList(Of XlsMetadataFields)
            For Each f As XlsMetadataFields In _fieldList
                _fieldList2.Add(f)
            Next
            cbLookupRef.DataSource = _fieldList2
        End If
    End Sub

    Private Sub cb_CheckedChanged(sender As Object, e As EventArgs) Handles cb.CheckedChanged
        Dim check As Boolean = cb.Checked
        cbLookupRef.Enabled = check
        cbLookupValue.Enabled = check
    End Sub

    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        Close()
    End Sub

    Private Sub bOk_Click(sender As Object, e As EventArgs) Handles bOk.Click
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private _tableList As New BindingList(Of XlsMetadataTable)
End Class
