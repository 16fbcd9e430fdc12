' A WinForms user control that edits one table link: pick a parent and a child table, then pair
' fields from each into the link's field list. Init binds both table combos to the same metadata
' list, then either starts a new XlsLinks or edits the passed one in place. Choosing a table
' reloads the matching field combo, and the grid's row count locks the table combos once any field
' pair exists. Save and Cancel hand control back through the three public delegates, which the
' host must assign before those buttons are clicked.
Imports System.Windows.Forms

Public Class LinksEditorControl

    Private _link As XlsLinks
    Public Delegate Sub DelegateUpdateLinkList()
    Public Delegate Sub DelegateRevertLink()
    Public Delegate Sub DelegateSetNewLink()

    Public UpdateLinkList As DelegateUpdateLinkList

    ''' <summary>
    ''' Вызывается при отмене создения/редактирования таблицы и передает управление обратно в
    ''' RefLinksControl
    ''' </summary>
    Public RevertLink As DelegateRevertLink

    ''' <summary>
    ''' Вызывается при добавлении новой связи, после сохранения и передает управление обратно в
    ''' RefLinksControl
    ''' </summary>
    Public SetNewLink As DelegateSetNewLink


    Public Sub New()

        ' Этот вызов требуется конструктором.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        Me.dgvFields.AutoGenerateColumns = False
        ' Value and display members are set here, ahead of the DataSource assignments in Init, so
        ' the combos bind by Id and show the alias.
        Me.cbParentTable.ValueMember = "Id"
        Me.cbParentTable.DisplayMember = "AliasTable"
        Me.cbChildTable.ValueMember = "Id"
        Me.cbChildTable.DisplayMember = "AliasTable"

        Me.cbParentField.ValueMember = "Id"
        Me.cbParentField.DisplayMember = "AliasField"
        Me.cbChildField.ValueMember = "Id"
        Me.cbChildField.DisplayMember = "AliasField"

    End Sub

    ''' <summary>
    ''' With no argument the control is in create mode; otherwise grid edits change the caller's own
    ''' XlsLinks and its FieldList directly.
    ''' </summary>
    Public Sub Init(Optional link As XlsLinks = Nothing)
        tslCaprion.Text = My.Resources.Strings.LinksEditor_EditLink

        Me.cbParentTable.DataSource = XlsMetadataTable.GetList(TableTypeEnum.None, 0)
        Me.cbChildTable.DataSource = XlsMetadataTable.GetList(TableTypeEnum.None, 0)

        If link Is Nothing Then
            tslCaprion.Text = My.Resources.Strings.LinksEditor_CreateLink
            _link = New XlsLinks()

        Else

            'если редактируем существующую связь то редактируем ответственность от класса конфигутратора, но не делаем Clone.
            _link = link

            ' Setting SelectedValue raises SelectedIndexChanged, which loads the matching field
            ' combo for the stored table.
            Me.cbParentTable.SelectedValue = _link.ParentTableId
            Me.cbChildTable.SelectedValue = _link.ChildTableId

        End If

        Me.dgvFields.DataSource = _link.FieldList

    End Sub


    Private Sub cbParentTable_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbParentTable.SelectedIndexChanged
        If Me.cbParentTable.SelectedValue IsNot Nothing Then
            ' The field list is reloaded for the selected table Id; a Nothing selection leaves the
            ' previous field list in place.
            Me.cbParentField.DataSource = XlsMetadataFields.GetListByTableId(CInt(Me.cbParentTable.SelectedValue))
        End If
    End Sub

    Private Sub cbChildTable_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChildTable.SelectedIndexChanged
        If Me.cbChildTable.SelectedValue IsNot Nothing Then
            Me.cbChildField.DataSource = XlsMetadataFields.GetListByTableId(CInt(Me.cbChildTable.SelectedValue))
        End If
    End Sub

    Private Sub bAdd_Click(sender As Object, e As EventArgs) Handles bAdd.Click
        Dim q As New XlsLinksFields

        q.LinkId = _link.Id
        q.ParentFieldId = CInt(Me.cbParentField.SelectedValue)
        q.ParentFieldName = Me.cbParentField.Text
        q.ChildFieldId = CInt(Me.cbChildField.SelectedValue)
        q.ChildFieldName = Me.cbChildField.Text

        'Id добавляется уменьшением нового id в коллекции
        Dim id As Integer = If(_link.FieldList.Count = 0, 0, _link.FieldList.Min(Function(q1) As Integer
                                                                                     Return q1.Id
                                                                                 End Function) - 1)
        q.Id = CInt(IIf(id > 0, 0, id))

        _link.FieldList.Add(q)
        Me.dgvFields.DataSource = _link.FieldList
    End Sub


    Private Sub dgvFields_Click(sender As Object, e As EventArgs) Handles dgvFields.Click

        If (Me.dgvFields.CurrentCell IsNot Nothing AndAlso Me.dgvFields.CurrentCell.ColumnIndex = Me.colDel.Index) Then
            ' The row's Id cell identifies the pair; Single throws if no entry or more than one
            ' entry has that Id.
            Dim min As Integer = CInt(Me.dgvFields.CurrentRow.Cells(Me.colId.Name).Value)

            Dim q = _link.FieldList.Single(Function(q1) q1.Id = min)
            _link.FieldList.Remove(q)

            Me.dgvFields.DataSource = _link.FieldList
        End If
    End Sub


    Private Sub tsbSave_Click(sender As Object, e As EventArgs) Handles tsbSave.Click
        _link.ParentTableId = CInt(Me.cbParentTable.SelectedValue)
        _link.ChildTableId = CInt(Me.cbChildTable.SelectedValue)

        _link.Save()

        ' Id is read after Save: 0 selects SetNewLink, any other value selects UpdateLinkList.
        If _link.Id = 0 Then
            'если создаем новую - обновляем метаданные текущей таблице
            SetNewLink()
        Else
            'если редактируем, то обновляем только список связей таблицы
            UpdateLinkList()
        End If

    End Sub

    Private Sub tsbCancel_Click(sender As Object, e As EventArgs) Handles tsbCancel.Click
        RevertLink()
    End Sub


    Private Sub EnableTablesSelection()
        ' Once any field pair exists, both table combos are disabled, so existing pairs stay tied
        ' to the chosen tables.
        Dim flag = Me.dgvFields.Rows.Count > 0
        Me.cbParentTable.Enabled = Not flag
        Me.cbChildTable.Enabled = Not flag
    End Sub

    Private Sub dgv_LinkFields_RowsAdded(sender As Object, e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles dgvFields.RowsAdded
        EnableTablesSelection()
    End Sub

    Private Sub dgv_LinkFields_RowsRemoved(sender As Object, e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles dgvFields.RowsRemoved
        EnableTablesSelection()
    End Sub

End Class
