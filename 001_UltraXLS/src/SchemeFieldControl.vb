''' <summary>
''' Контрол для управления списком полей таблицы и представлению сведений о полях.
''' </summary>
''' <remarks></remarks>
Public Class SchemeFieldControl
    Dim _scheme As New XlsScheme 'Текущий редактируемый объект представление/справочник/журнал
    Public SchemeTable As New XlsMetadataTable 'Таблица на основании которой сделано редактируемое представление
    Public SchemeFieldList As New System.ComponentModel.BindingList(Of XlsSchemeFields) 'Список полей представления
    Public TableFieldList As New System.ComponentModel.BindingList(Of XlsMetadataFields) 'список полей таблицы
    Public TableFieldDelList As New System.ComponentModel.BindingList(Of XlsMetadataFields)
    Private _isNeedCheck As Boolean = False 'Инициализация сервисных полей
    Public KeyFieldName As String 'Имя ключевого поля
    Public IsNeedRegenerationScript As Boolean = False

    ''' <summary>
    ''' В этой процедуре заполняем списки полей и добавляем подсказки на кнопки
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Init(table As XlsMetadataTable, Optional scheme As XlsScheme = Nothing)

        If Not scheme Is Nothing Then _scheme = scheme
        If Not table Is Nothing Then SchemeTable = table

        dgvSchemeFieldList.AutoGenerateColumns = False
        dgvTableFieldList.AutoGenerateColumns = False

        If _scheme.TableId <> 0 Then
            ' Only fields already present in TableFieldList are moved to TableFieldDelList. If
            ' TableFieldList is empty here, nothing moves.
            SchemeFieldList = XlsSchemeFields.GetListBySchemeId(_scheme.Id)
            'Исключаем поля таблицы,которые уже отображены в представлении.
            For Each fld As XlsSchemeFields In SchemeFieldList
                ' A local copy, so the query does not capture the loop variable.
                Dim fld1 = fld
                Dim m As IEnumerable(Of XlsMetadataFields)
                m = From q In TableFieldList Where q.Id = fld1.FieldId
                If m.Count > 0 Then
                    ' m is a lazy query that runs again on each m(0), so the field must go into
                    ' TableFieldDelList before it is removed from TableFieldList. In the reverse
                    ' order the second m(0) would find nothing.
                    TableFieldDelList.Add(m(0))
                    TableFieldList.Remove(m(0))
                End If
            Next


        End If
        'Верхняя таблица(Список полей таблицы)
        _isNeedCheck = True
        dgvTableFieldList.DataSource = TableFieldList

        'Нижняя таблица(список полей в представлении)
        dgvSchemeFieldList.DataSource = SchemeFieldList
        ' Adds the key field and, for TypeId 2, the Name and Path fields if they are still only in
        ' TableFieldList. It does nothing until Init has set _isNeedCheck, so a ChangeTable call
        ' before Init adds no service fields.
        CheckingServiceFields()

        'Раставляем подсказки
        tt.SetToolTip(bDelete, "Удалить поле из представления")
        tt.SetToolTip(bUpField, "Переместить поле выше")
        tt.SetToolTip(bDownField, "Переместить поле ниже")

        ' Cleared first because GetKeyFieldName returns the cached name whenever it is not empty.
        KeyFieldName = ""
        KeyFieldName = GetKeyFieldName()
    End Sub


    ''' <summary>
    ''' Добавление строки
    ''' Проверяем есть ли представления для данного поля и если есть, 
    ''' предлагаем выбрать одно из представлений.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub bAddField_Click(sender As Object, e As EventArgs) Handles bAddField.Click
        AddField()
    End Sub

    Private Sub bDownField_Click(sender As Object, e As EventArgs) Handles bDownField.Click
        DgvSchemeFieldNavigation(DgvNavigationEnum.Down)
    End Sub


    ''' <summary>
    ''' При удалении уменьшаем номер столбца прочих следующих столбцов
    ''' Удаляем в таблице SchemeFieldList
    ''' Добавляем в TableFieldList
    ''' Обновляем таблицы
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub bDelete_Click(sender As Object, e As EventArgs) Handles bDelete.Click
        Dim schemeField As XlsSchemeFields
        If dgvSchemeFieldList.CurrentRow Is Nothing Then Return

        Dim fieldId = CInt(dgvSchemeFieldList.CurrentRow.Cells(ColFieldId.Name).Value)
        schemeField = SchemeFieldList.Single(Function(q) q.FieldId = fieldId)

        ' Single throws unless there is exactly one match, so every view field is expected to have
        ' its table field in TableFieldDelList.
        Dim delListField = (From df In TableFieldDelList Where df.Id = fieldId).Single

        If schemeField.ColNo < SchemeFieldList.Count Then
            ' Assumes each field sits at list position ColNo - 1. The range also covers the
            ' deleted field itself, which is removed right after. Example: with four fields,
            ' deleting ColNo 2 turns 3 and 4 into 2 and 3. Deleting the last column needs no
            ' renumbering.
            For t = schemeField.ColNo - 1 To SchemeFieldList.Count - 1
                With SchemeFieldList(t)
                    .ColNo = .ColNo - 1
                End With
            Next
        End If
        SchemeFieldList.Remove(schemeField)

        TableFieldDelList.Remove(delListField)
        TableFieldList.Add(delListField)

        'Обновляем таблицы
        dgvTableFieldList.DataSource = TableFieldList
        dgvSchemeFieldList.DataSource = SchemeFieldList
        
        IsNeedRegenerationScript = True
    End Sub

    Private Sub bFormula_Click(sender As Object, e As EventArgs) Handles bFormula.Click
        Dim row As DataGridViewRow = dgvSchemeFieldList.CurrentRow
        If row Is Nothing Then Return
        Dim fc As New FormulaConstructor(_scheme.Id, CStr(row.Cells(ColFormula.Name).Value))
        If fc.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim fieldId = CInt(row.Cells(ColFieldId.Name).Value)
            Dim sf = Me.SchemeFieldList.Single(Function(q) q.FieldId = fieldId)
            sf.Formula = fc.tbFormula.Text
            ' Assigning the same object to DataSource is ignored, so a throwaway list is bound
            ' first to make the grid reread the changed Formula.
            dgvSchemeFieldList.DataSource = New System.ComponentModel.BindingList(Of XlsSchemeFields)
            dgvSchemeFieldList.DataSource = SchemeFieldList
        End If
    End Sub

    Private Sub bUpField_Click(sender As Object, e As EventArgs) Handles bUpField.Click
        DgvSchemeFieldNavigation(DgvNavigationEnum.Up)
    End Sub


    ''' <summary>
    ''' Обработка выбора представления
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub bSelectRefView_Click(sender As Object, e As EventArgs) Handles bSelectRefView.Click
        'Если для выбранного поля существует представление,то предлагаем выбрать одно из представлений
        If dgvSchemeFieldList.CurrentRow Is Nothing Then Return
        Dim fieldId = CInt(dgvSchemeFieldList.CurrentRow.Cells(ColFieldId.Name).Value)
        Dim tbFld = (From q In TableFieldDelList Where q.Id = fieldId).Single
        Dim schFld = Me.SchemeFieldList.Single(Function(q) q.FieldId = fieldId)
        ' Fields with RefTableId 0 are left as they are.
        If tbFld.RefTableId <> 0 Then
            Dim refList = XlsScheme.GetReferenceList(tbFld.Id)
            Select Case refList.Count
                Case 0
                    MessageBox.Show(String.Format(My.Resources.Warning.SchemeFieldControl_NotRefView, tbFld.AliasField), My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' Unlike in AddField, having no view clears the existing choice here.
                    schFld.RefSchemaId = 0
                Case 1
                    MessageBox.Show(String.Format(My.Resources.Warning.SchemeFieldControl_OneRefView, tbFld.AliasField), My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    schFld.RefSchemaId = refList(0).Id
                Case Else
                    Dim r As New SelectReferenceScheme(tbFld.AliasField, refList)
                    ' Cancelling leaves RefSchemaId unchanged.
                    If r.ShowDialog() <> Windows.Forms.DialogResult.OK Then Return
                    schFld.RefSchemaId = r.SelectedSchemeId
            End Select
        End If
        dgvSchemeFieldList.DataSource = New System.ComponentModel.BindingList(Of XlsSchemeFields)
        dgvSchemeFieldList.DataSource = SchemeFieldList
        CheckSchemeButton()
    End Sub


    ''' <summary>
    ''' Двойной клик на списке полей таблицы-добавляем поле в представление
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvTableFieldList_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvTableFieldList.CellMouseDoubleClick
        AddField()
    End Sub

    ''' <summary>
    ''' Событие изменения выделения поля представления
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvSchemeFieldList_SelectionChanged(sender As Object, e As EventArgs) Handles dgvSchemeFieldList.SelectionChanged
        CheckSchemeButton()
    End Sub

    ''' <summary>
    ''' Установка картинки в зависимости от типа и ссылки
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvSchemeFieldList_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles dgvSchemeFieldList.RowsAdded
        For i = e.RowIndex To e.RowIndex + e.RowCount - 1
            Dim row = dgvSchemeFieldList.Rows(i)
            If row Is Nothing Then Continue For
            Dim fieldId = CInt(row.Cells(ColFieldId.Name).Value)
            ' Cases are tested in order, so if an id matches several service fields the first case
            ' wins. Other fields get the reference icon only when their table field has RefFieldId >
            ' 0.
            Select Case fieldId
                Case SchemeTable.KeyFieldId
                    row.Cells(colIcon.Name).Value = My.Resources.Images.KeyField
                Case SchemeTable.ResFieldId
                    row.Cells(colIcon.Name).Value = My.Resources.Images.Resource
                Case SchemeTable.ResponsFieldId
                    row.Cells(colIcon.Name).Value = My.Resources.Images.Responsible
                Case Else
                    'Если поле является ссылкой
                    Dim tf = (From q In TableFieldDelList Where q.Id = fieldId And q.RefFieldId > 0)
                    If tf.Count > 0 Then
                        row.Cells(colIcon.Name).Value = My.Resources.Images.Reference
                    Else
                        row.Cells(colIcon.Name).Value = My.Resources.Images.CleanBackground
                    End If
            End Select
        Next
        CheckSchemeButton()
    End Sub


    ''' <summary>
    ''' Установка для ячейки "тип"типа ComboBox и заполнение его типами
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgvTableFieldList_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles dgvTableFieldList.RowsAdded
        For i = e.RowIndex To e.RowIndex + e.RowCount - 1
            'Задаем ComboBox описание типов
            Dim dgvComboBox As New DataGridViewComboBoxCell
            dgvComboBox.DataSource = FieldType.GetList
            dgvComboBox.ValueMember = FieldType.GetValueStr
            dgvComboBox.DisplayMember = FieldType.GetDisplayStr

            ' Each row gets its own combo cell carrying the FieldType list, and it is set before
            ' SetIcon.
            dgvTableFieldList.Rows(i).Cells(ColType.Name) = dgvComboBox
            Dim row = dgvTableFieldList.Rows(i)
            If row Is Nothing Then Continue For
            SetIcon(row)
        Next

    End Sub

    Private Sub dgvSchemeFieldList_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvSchemeFieldList.CellDoubleClick
        ' PerformClick does nothing while bDelete is disabled, so a double-click cannot remove the
        ' key field or the classifier Name and Path fields.
        bDelete.PerformClick()
    End Sub


    ''' <summary>
    ''' Проверяем ,включены ли сервисные поля таблицы. Если выключены в представлении то добавляем(
    ''' в невидимом состоянии.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CheckingServiceFields()
        If Not _isNeedCheck Then Return
        'Проверяем наличие ключевого поля,если ключевое поле таблицы не добавлено в представление,
        'то добавляем его
        If SchemeTable.KeyFieldId <> 0 Then
            Dim m = From q In TableFieldList Where q.Id = SchemeTable.KeyFieldId
            If m.Count > 0 Then AddField(m(0))
        End If

        'Проверка наличия наименования и пути для классификатора
        If SchemeTable.TypeId = 2 Then
            ' TypeId 2 is handled as a classifier, the same as in CheckSchemeButton.
            SearchField("Name")
            SearchField("Path")
        End If
    End Sub


    Private Function SearchField(fieldName As String) As Boolean
        ' Returns True when a field with that name was still in TableFieldList and has now been
        ' added.
        SearchField = False
        Dim m = From q In TableFieldList Where q.Field = fieldName
        If m.Count > 0 Then
            AddField(m(0))
            SearchField = True
        End If


    End Function


    ''' <summary>
    ''' Процедура добавления поля в представление.
    ''' Предварительно проверяется наличие справочного представления
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddField(Optional field As XlsMetadataFields = Nothing)
        If field Is Nothing Then
            'Если объект не передан то добавляем по текущей строке
            If dgvTableFieldList.CurrentRow Is Nothing OrElse dgvTableFieldList.CurrentRow.Index < 0 Then Return

            Dim fieldId = CInt(dgvTableFieldList.CurrentRow.Cells(ColTFId.Name).Value)
            field = (From q In TableFieldList Where q.Id = fieldId).Single
        End If


        Dim refSchemaId = 0
        'Проверяем наличие справочных представлений для добавляемого поля
        If field.RefTableId <> 0 Then
            Dim refList = XlsScheme.GetReferenceList(field.Id)
            Select Case refList.Count
                Case 0
                    MessageBox.Show(String.Format(My.Resources.Warning.SchemeFieldControl_NotRefView, field.AliasField), My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' A reference field with no lookup view is not added at all.
                    Return
                Case 1
                    ' With a single view it is chosen without asking.
                    refSchemaId = refList(0).Id
                Case Else
                    Dim r As New SelectReferenceScheme(field.AliasField, refList)
                    ' Cancelling the dialog cancels the add.
                    If r.ShowDialog() <> Windows.Forms.DialogResult.OK Then Return
                    refSchemaId = r.SelectedSchemeId
            End Select
        End If

        'Добавляем поле в список представления(SchemeFieldList)
        Dim fld As New XlsSchemeFields
        fld.FieldId = field.Id
        fld.FieldName = field.Field
        fld.Header = field.AliasField
        ' ColNo is 1-based and a new field goes last. With 3 fields the new one gets ColNo 4.
        fld.ColNo = SchemeFieldList.Count + 1
        fld.Ro = field.Ro
        fld.RefSchemaId = refSchemaId
        'Убираем из TableFieldList
        TableFieldDelList.Add(field)
        TableFieldList.Remove(field)
        SchemeFieldList.Add(fld)
        'Обновление таблиц
        dgvTableFieldList.DataSource = TableFieldList
        dgvSchemeFieldList.DataSource = SchemeFieldList
        IsNeedRegenerationScript = True
    End Sub


    ''' <summary>
    ''' обновляем контрол на другую таблицу
    ''' </summary>
    ''' <param name="table"></param>
    ''' <remarks></remarks>
    Public Sub ChangeTable(ByVal table As XlsMetadataTable)
        SchemeTable = table
        'проверяем наличие полей
        SchemeFieldList = New System.ComponentModel.BindingList(Of XlsSchemeFields)
        dgvSchemeFieldList.DataSource = SchemeFieldList


        TableFieldList = XlsMetadataFields.GetListByTableId(SchemeTable.Id)
        dgvTableFieldList.DataSource = TableFieldList

        'настраиваем список полей таблицы 
        For Each row As DataGridViewRow In dgvTableFieldList.Rows
            SetIcon(row)
        Next

        CheckingServiceFields()
        'перезаполняем поле название ключевого поля
        KeyFieldName = ""
        KeyFieldName = GetKeyFieldName()
    End Sub


    ''' <summary>
    ''' Перемещение текущего поля представления выше или ниже с обновлением ColNo
    ''' </summary>
    ''' <param name="navig"></param>
    ''' <remarks></remarks>
    Private Sub DgvSchemeFieldNavigation(ByVal navig As DgvNavigationEnum)
        Dim iCurColNo As Integer
        If dgvSchemeFieldList.CurrentRow Is Nothing Then Return

        Dim fieldId = CInt(dgvSchemeFieldList.CurrentRow.Cells(ColFieldId.Name).Value)
        ' The neighbour row must exist, or the Single calls below throw. CheckSchemeButton enables
        ' Up only below the first row and Down only above the last row.
        iCurColNo = SchemeFieldList.Single(Function(q) q.FieldId = fieldId).ColNo

        Select Case navig
            Case DgvNavigationEnum.Up
                ' The neighbour is renumbered first. If the current field took ColNo - 1 first,
                ' this Single would match two fields and throw.
                With SchemeFieldList.Single(Function(q) q.ColNo = iCurColNo - 1)
                    .ColNo += 1
                End With
                With SchemeFieldList.Single(Function(q) q.FieldId = fieldId)
                    .ColNo -= 1
                End With
                ' Turns the 1-based ColNo into the new 0-based row index. For example, ColNo 3
                ' moved up becomes ColNo 2, which is row 1 (3 - 2). After a move down, ColNo 3
                ' becomes 4, and the unchanged 3 is already the new row index.
                iCurColNo -= 2
            Case DgvNavigationEnum.Down
                With SchemeFieldList.Single(Function(q) q.ColNo = iCurColNo + 1)
                    .ColNo -= 1
                End With
                With SchemeFieldList.Single(Function(q) q.FieldId = fieldId)
                    .ColNo += 1
                End With
        End Select
        ' SchemeFieldList now points to a new sorted instance, so anything holding the previous
        ' list does not see later changes.
        Me.SchemeFieldList = AdminMisc.ToBindingList(SchemeFieldList.OrderBy(Function(q) q.ColNo))

        dgvSchemeFieldList.DataSource = SchemeFieldList
        'Я не знаю почему это работает по другому,но с rowheader все уезжало
        dgvSchemeFieldList.CurrentCell = dgvSchemeFieldList(ColColNo.Name, iCurColNo)
        dgvSchemeFieldList.Rows(iCurColNo).Selected = True

    End Sub

    ''' <summary>
    ''' В зависимости от выбранного пояля настраиваем кнопки
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CheckSchemeButton()
        bDownField.Enabled = False
        bUpField.Enabled = False
        bDelete.Enabled = False
        bFormula.Enabled = False
        'Кнопка будет активной только если поле является ссылкой
        bSelectRefView.Enabled = False
        ' Everything starts disabled and read-only, and each rule below only switches things on.
        dgvSchemeFieldList.ReadOnly = True

        If dgvSchemeFieldList.CurrentRow Is Nothing Then Return

        Dim currentRow = dgvSchemeFieldList.CurrentRow.Index
        Dim rowCount = dgvSchemeFieldList.RowCount
        If currentRow < rowCount - 1 Then bDownField.Enabled = True
        If currentRow > 0 Then bUpField.Enabled = True


        If rowCount <= 0 Then Return

        Dim fieldName As String = CStr(dgvSchemeFieldList.CurrentRow.Cells(ColFieldName.Name).Value)
        Dim fieldId = CInt(dgvSchemeFieldList.CurrentRow.Cells(ColFieldId.Name).Value)
        Dim tableTypeIsClassifier As Boolean = SchemeTable.TypeId = 2
        Dim refSchemaId = CInt(dgvSchemeFieldList.CurrentRow.Cells(colRefSchemaId.Name).Value)

        ' The key field and, for a classifier table, the Name and Path fields stay locked: they
        ' cannot be deleted, they get no formula, and the grid stays read-only.
        If fieldId <> SchemeTable.KeyFieldId And (Not tableTypeIsClassifier Or (tableTypeIsClassifier And fieldName <> "Name" And fieldName <> "Path")) Then
            'Если текущее поле не является ключевым полем,или(если таблица является классификатором,то выбранный элемент
            'не являетя справочником или путем,то добавляем возможность удаления и изменения формул для выбранного поля
            bDelete.Enabled = True
            dgvSchemeFieldList.ReadOnly = False
            bFormula.Enabled = True
        End If

        ' Enabled by RefSchemaId > 0, so a field stored with RefSchemaId 0 cannot reach the view
        ' selection from here.
        If refSchemaId > 0 Then bSelectRefView.Enabled = True
    End Sub


    ''' <summary>
    ''' Возвращает сценарий генерации в зависимости от типа.Вид сценария определяется при вызове этой процедуры
    ''' scriptType-Тип запросому
    ''' schemeName-Имя представления
    ''' </summary>
    ''' <param name="sctiptType"></param>
    ''' <param name="schemeName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function RegenerationScript(ByVal sctiptType As ScriptTypeEnum, ByVal schemeName As String) As String
        ' KeyFieldName is not cleared here, so the name cached by Init or ChangeTable is reused.
        KeyFieldName = GetKeyFieldName()
        ' The flag is cleared for every script type, including an unknown one that returns an
        ' empty string.
        IsNeedRegenerationScript = False
        Select Case sctiptType
            Case ScriptTypeEnum.View
                ' The view script also receives TableFieldList, which holds the fields not chosen
                ' for the view.
                RegenerationScript = XlsScheme.GenerationView(SchemeTable, schemeName, TableFieldList, SchemeFieldList, False)
            Case ScriptTypeEnum.Trigger
                RegenerationScript = XlsScheme.GenerationTrigger(SchemeTable, SchemeFieldList, schemeName, KeyFieldName, False)
            Case ScriptTypeEnum.MasterProc
                RegenerationScript = XlsScheme.GenerationMasterProc(SchemeTable.ViewName, schemeName, SchemeFieldList)
            Case Else
                RegenerationScript = ""
        End Select
    End Function


    ''' <summary>
    ''' Icons for the table grid. There is no key icon here, and the reference check looks only in
    ''' TableFieldList.
    ''' </summary>
    Private Sub SetIcon(row As DataGridViewRow)
        Dim fieldId = CInt(row.Cells(ColTFId.Name).Value)

        Select Case fieldId
            Case SchemeTable.ResFieldId
                row.Cells(colIsRef.Name).Value = My.Resources.Images.Resource
            Case SchemeTable.ResponsFieldId
                row.Cells(colIsRef.Name).Value = My.Resources.Images.Responsible
            Case Else
                'Если поле является ссылкой
                Dim tf = From q In TableFieldList Where q.Id = fieldId And q.RefFieldId > 0
                If tf.Count > 0 Then
                    row.Cells(colIsRef.Name).Value = My.Resources.Images.Reference

                Else
                    row.Cells(colIsRef.Name).Value = My.Resources.Images.CleanBackground
                End If
        End Select
    End Sub

    Public Function GetKeyFieldName() As String
        GetKeyFieldName = KeyFieldName
        ' The name is looked up only in TableFieldDelList, that is, only when the key field is in
        ' the view. Otherwise the current value is returned, possibly Nothing.
        If String.IsNullOrEmpty(KeyFieldName) Then
            Dim f = From q In TableFieldDelList Where q.Id = SchemeTable.KeyFieldId
            If f.Count > 0 Then
                GetKeyFieldName = f(0).Field
            End If
        End If
    End Function

End Class
