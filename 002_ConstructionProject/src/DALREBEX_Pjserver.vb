Imports MSP = Microsoft.Office.Interop.MSProject
Imports Microsoft.Office.Project.Server.Library
Imports PSLibrary = Microsoft.Office.Project.Server.Library

Public Class DALREBEX_PjServer

    Public Shared Sub SavePOcred()
    End Sub

    ''' <summary>
    ''' Checks the local values of the lookup tables: each task's type (Text29) and unit (Text30)
    ''' must be one of the values of that field's value list, as the forms offer them. The tasks
    ''' whose value is missing from a list are named to the user; a field without a list is not
    ''' checked.
    ''' </summary>
    Public Shared Sub LT_localValuesCheck(pj As MSP.Project)
        If pj Is Nothing Then Exit Sub
        Dim failed As New List(Of String)
        For Each field In {MSP.PjCustomField.pjCustomTaskText29, MSP.PjCustomField.pjCustomTaskText30}
            Dim values As New List(Of String)
            Do
                Try
                    values.Add(pj.Application.CustomFieldValueListGetItem(field, MSP.PjValueListItem.pjValueListValue, values.Count + 1))
                Catch
                    Exit Do
                End Try
            Loop
            If values.Count = 0 Then Continue For
            Dim fieldName As String = pj.Application.CustomFieldGetName(field)
            If fieldName = "" Then fieldName = field.ToString().Replace("pjCustomTask", "")
            For Each t As MSP.Task In pj.Tasks
                If t Is Nothing Then Continue For
                Dim value As String = t.GetField(CType(field, MSP.PjField))
                If value <> "" AndAlso Not values.Any(Function(v) String.Equals(v, value, StringComparison.CurrentCultureIgnoreCase)) Then
                    failed.Add(String.Format("{0} {1}: {2} = {3}", t.ID, t.Name, fieldName, value))
                End If
            Next
        Next
        If failed.Count > 0 Then MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.PjServer_LT_localValues, vbNewLine, String.Join(vbNewLine, failed)), MsgBoxStyle.Exclamation, pj.Name)
    End Sub

    ' Возвращает фильтр таблиц подстановки
    Private Shared Function GetLT_Filter() As PSLibrary.Filter
        ' New dataset just for accessing the names of tables and fields.
        Dim ltDS As New SvcLookupTable.LookupTableMultiLangDataSet

        ' Create a new filter.
        Dim lTFilter As New PSLibrary.Filter

        ' Set the filter table name to the LookupTables table.
        lTFilter.FilterTableName = ltDS.LookupTables.TableName

        ' Add a field so that we can show retrieved values
        lTFilter.Fields.Add(New PSLibrary.Filter.Field(ltDS.LookupTables.TableName, ltDS.LookupTables.LT_NAMEColumn.ColumnName))
        lTFilter.Fields.Add(New PSLibrary.Filter.Field(ltDS.LookupTables.TableName, ltDS.LookupTables.LT_UIDColumn.ColumnName))

        ' Add a criteria to return only specific lookup tables:
        Dim lt_filterFields(1) As PSLibrary.Filter.IOperator
        ' Only the lookup tables named c_Type_LT or c_ML_LT are returned, each with its name and
        ' UID.
        lt_filterFields(0) = New PSLibrary.Filter.FieldOperator(PSLibrary.Filter.FieldOperationType.Equal, ltDS.LookupTables.LT_NAMEColumn.ColumnName, "c_Type_LT")
        lt_filterFields(1) = New PSLibrary.Filter.FieldOperator(PSLibrary.Filter.FieldOperationType.Equal, ltDS.LookupTables.LT_NAMEColumn.ColumnName, "c_ML_LT")

        Dim lt_filterLogical = New PSLibrary.Filter.LogicalOperator(PSLibrary.Filter.LogicalOperationType.Or, lt_filterFields)

        ' Apply the criteria to the filter.
        lTFilter.Criteria = lt_filterLogical

        Return lTFilter
    End Function

    'для lookup удаление outlinecode, которые были некорректно загружены в MS Project 2010
    Friend Shared Sub OutlineCodeDelete(OC As MSP.OutlineCode)
        ' Afterwards the outline code has neither values nor mask levels.
        Dim lt = OC.LookupTable
        For i As Integer = lt.Count To 1 Step -1
            lt.Item(i).Delete()
        Next
        For i As Integer = OC.CodeMask.Count To 1 Step -1
            OC.CodeMask.Item(i).Delete()
        Next
    End Sub

    ''' <summary>
    ''' Fills the Text30 value list with unit abbreviations: row(0) is the value, row(1) its
    ''' description.
    ''' </summary>
    Private Shared Sub Text30_ValuesLoad(pj As MSP.Project)
        Dim TextValues()() As String = {New String() {"грн", "гривен"}, New String() {"дни", "дни"}, New String() {"кг", "килограммы"}, New String() {"м2", "квадратный метр"},
        New String() {"м3", "кубический метр"}, New String() {"маш|дн", "машин в день"}, New String() {"маш|ч", "машин в час"}, New String() {"метр", "погонный метр"},
        New String() {"тонн", "тонны"}, New String() {"тчк", "подключения, точки"}, New String() {"часы", "часы"}, New String() {"чел|дн", "человек в день"},
        New String() {"чел|ч", "человек в час"}, New String() {"штук", "однотипные единицы"}}

        For Each row In TextValues

            pj.Application.CustomFieldValueListAdd(MSP.PjCustomField.pjCustomTaskText30, row(0), row(1))
        Next
    End Sub

    ''' <summary>
    ''' Fills the Text29 value list with task type codes: row(0) is the value, row(1) its
    ''' description.
    ''' </summary>
    Private Shared Sub Text29_ValuesLoad(pj As MSP.Project)
        Dim TextValues()() As String = {New String() {"Прочие", "Прочие задачи"}, New String() {"Платеж", "Платежи Заказчика и оплаты Подрядчикам"},
        New String() {"Админ", "Административные задачи"}, New String() {"Закупки", "Закупки материалов, оборудования и комплектующих"},
        New String() {"СМР_КО", "СМР Контрольные Операции"}, New String() {"СМР", "Строительно Монтажные Работы"}}

        For Each row In TextValues

            pj.Application.CustomFieldValueListAdd(MSP.PjCustomField.pjCustomTaskText29, row(0), row(1))
        Next
    End Sub

    ''' <summary>
    ''' The match is exact and case-sensitive on the full dotted name, unlike the case-insensitive test in
    ''' AddOCValue.
    ''' </summary>
    Private Shared Function OC_ValueExists(OC As MSP.OutlineCode, NewValue As String) As Boolean
        Dim bExists As Boolean = False
        For Each LTE As MSP.LookupTableEntry In OC.LookupTable
            If LTE.FullName = NewValue Then
                bExists = True
                Exit For
            End If
        Next
        Return bExists
    End Function

    ''' <summary>
    ''' Adds a dotted value level by level. For "01.02.03" it checks "01", then "01.02", then
    ''' "01.02.03". An entry whose full name equals that text, ignoring case, counts as present
    ''' and becomes the parent of the next level. Only the missing levels are added.
    ''' </summary>
    Friend Shared Sub AddOCValue(OC As MSP.OutlineCode, NewValue As String)
        Dim enteredValueArray() As String = Split(NewValue, ".")
        Dim parentLTE As MSP.LookupTableEntry = Nothing
        Dim valueToCheck As String = ""
        For level As Integer = 0 To enteredValueArray.Count - 1

            Dim LTEnotExists As Boolean = False

            If level = 0 Then
                valueToCheck = enteredValueArray(level)
            Else
                valueToCheck = valueToCheck & "." & enteredValueArray(level)
            End If
            Dim lte As MSP.LookupTableEntry = Nothing
            For Each lte In OC.LookupTable
                Dim LTE_FullValue As String = ""
                ' When FullName cannot be read, the entry is compared as an empty string, so it
                ' does not match a non-empty prefix.
                Try
                    LTE_FullValue = lte.FullName
                Catch
                End Try

                If String.Equals(LTE_FullValue, valueToCheck, StringComparison.InvariantCultureIgnoreCase) Then
                    LTEnotExists = True
                    parentLTE = lte
                    Exit For
                End If
            Next
            ' The flag is set only when a match was found, so a new entry is added only when it is
            ' still False.
            If LTEnotExists = False Then
                If level = 0 Then
                    parentLTE = OC.LookupTable.AddChild(enteredValueArray(level))
                Else
                    ' Adds the entry under the entry matched or added on the previous level.
                    parentLTE = OC.LookupTable.AddChild(enteredValueArray(level), parentLTE.UniqueID)
                End If
            End If
        Next
    End Sub

    Friend Shared Sub SetTaskEntFields(task_ As MSP.Task)
        ' Each field write is tried on its own: a missing field or a failed write skips that line
        ' and the rest still run.
        On Error Resume Next
        task_.Fields.Item("с_Main").Value = task_.Flag20 ' CHECKBOX
        task_.Fields.Item("c_InProgress").Value = task_.Flag19 ' CHECKBOX

        task_.Fields.Item("c_ML").Value = task_.Text30
        task_.Fields.Item("c_Type").Value = task_.Text29
        task_.Fields.Item("c_FV").Value = task_.Number20
        task_.Fields.Item("c_ActsIN").Value = task_.Number19
        task_.Fields.Item("c_ActsOUT").Value = task_.Number18
        task_.Fields.Item("c_Performance").Value = task_.Number17
        task_.Fields.Item("c_Actual_FV").Value = task_.Number16
        task_.Fields.Item("c_ItemCost_IN").Value = task_.Cost2
        task_.Fields.Item("c_ItemCost_OUT").Value = task_.Cost3

        ' Spaces around the dots are removed before copying, so " 01 . 02" is stored as "01.02".
        Dim c_Alt_WBS As String = GetOCFullValueWithoutSpaces(task_.OutlineCode7)    'оутлайн код - обозначение документации
        Dim c_Contractor As String = GetOCFullValueWithoutSpaces(task_.OutlineCode8)    'оутлайн код - подрядная организация
        Dim c_Contracts_OUT As String = GetOCFullValueWithoutSpaces(task_.OutlineCode9)    'оутлайн код - договор расход
        Dim c_Contracts_IN As String = GetOCFullValueWithoutSpaces(task_.OutlineCode10)    'оутлайн код - договор приход

        task_.Fields.Item("c_Alt_WBS").Value = c_Alt_WBS
        task_.Fields.Item("c_Contractor").Value = c_Contractor
        task_.Fields.Item("c_Contracts_OUT").Value = c_Contracts_OUT
        task_.Fields.Item("c_Contracts_IN").Value = c_Contracts_IN
    End Sub

    ''' <summary>
    ''' Both assignments receive the values of Assg_. The values of Ass_res itself are never read.
    ''' </summary>
    Friend Shared Sub SetAssgEntFields(Ass_res As MSP.Assignment, Assg_ As MSP.Assignment)
        On Error Resume Next
        Assg_.Fields.Item("с_Main").Value = Assg_.Flag20 ' CHECKBOX
        Assg_.Fields.Item("c_InProgress").Value = Assg_.Flag19 ' CHECKBOX

        Assg_.Fields.Item("c_ML").Value = Assg_.Text30
        Assg_.Fields.Item("c_Type").Value = Assg_.Text29
        Assg_.Fields.Item("c_FV").Value = Assg_.Number20
        Assg_.Fields.Item("c_ActsIN").Value = Assg_.Number19
        Assg_.Fields.Item("c_ActsOUT").Value = Assg_.Number18
        Assg_.Fields.Item("c_Performance").Value = Assg_.Number17
        Assg_.Fields.Item("c_Actual_FV").Value = Assg_.Number16
        Assg_.Fields.Item("c_ItemCost_IN").Value = Assg_.Cost2
        Assg_.Fields.Item("c_ItemCost_OUT").Value = Assg_.Cost3

        Ass_res.Fields.Item("с_Main").Value = Assg_.Flag20 ' CHECKBOX
        Ass_res.Fields.Item("c_InProgress").Value = Assg_.Flag19 ' CHECKBOX

        Ass_res.Fields.Item("c_ML").Value = Assg_.Text30
        Ass_res.Fields.Item("c_Type").Value = Assg_.Text29
        Ass_res.Fields.Item("c_FV").Value = Assg_.Number20
        Ass_res.Fields.Item("c_ActsIN").Value = Assg_.Number19
        Ass_res.Fields.Item("c_ActsOUT").Value = Assg_.Number18
        Ass_res.Fields.Item("c_Performance").Value = Assg_.Number17
        Ass_res.Fields.Item("c_Actual_FV").Value = Assg_.Number16
        Ass_res.Fields.Item("c_ItemCost_IN").Value = Assg_.Cost2
        Ass_res.Fields.Item("c_ItemCost_OUT").Value = Assg_.Cost3
    End Sub

    ''' <summary>
    ''' For summary tasks c_Type is always copied. The other fields are copied only when Flag20 is
    ''' set. c_ActsIN and c_ActsOUT are never copied here.
    ''' </summary>
    Friend Shared Sub SetSumTaskEntFields(task_ As MSP.Task)
        On Error Resume Next

        task_.Fields.Item("c_Type").Value = task_.Text29

        If task_.Flag20 Then
            task_.Fields.Item("с_Main").Value = task_.Flag20 ' CHECKBOX
            task_.Fields.Item("c_InProgress").Value = task_.Flag19 ' CHECKBOX

            task_.Fields.Item("c_ML").Value = task_.Text30
            task_.Fields.Item("c_FV").Value = task_.Number20
            task_.Fields.Item("c_Performance").Value = task_.Number17
            task_.Fields.Item("c_Actual_FV").Value = task_.Number16
            task_.Fields.Item("c_ItemCost_IN").Value = task_.Cost2
            task_.Fields.Item("c_ItemCost_OUT").Value = task_.Cost3

            Dim c_Alt_WBS As String = GetOCFullValueWithoutSpaces(task_.OutlineCode7)    'оутлайн код - обозначение документации
            Dim c_Contractor As String = GetOCFullValueWithoutSpaces(task_.OutlineCode8)    'оутлайн код - подрядная организация
            Dim c_Contracts_OUT As String = GetOCFullValueWithoutSpaces(task_.OutlineCode9)    'оутлайн код - договор расход
            Dim c_Contracts_IN As String = GetOCFullValueWithoutSpaces(task_.OutlineCode10)    'оутлайн код - договор приход

            task_.Fields.Item("c_Alt_WBS").Value = c_Alt_WBS
            task_.Fields.Item("c_Contractor").Value = c_Contractor
            task_.Fields.Item("c_Contracts_OUT").Value = c_Contracts_OUT
            task_.Fields.Item("c_Contracts_IN").Value = c_Contracts_IN
        End If
    End Sub

    'очищает строку от пробелов
    Friend Shared Function GetOCFullValueWithoutSpaces(InString As String) As String
        Dim OutString As String = ""

        Try
            Dim enteredValueArray() As String = Split(InString, ".")
            For lev As Integer = 0 To enteredValueArray.Count - 1
                If lev = 0 Then
                    OutString = Trim(enteredValueArray(lev))
                Else
                    OutString = OutString & "." & Trim(enteredValueArray(lev))
                End If
            Next
        Catch
        End Try
        Return OutString
    End Function

#Region "PSI"

    ''' <summary>
    ''' Server-side counterpart of AddOCValue that works on the LookupTableTrees rows of
    ''' LookupTableDs. Each level uses the same case-insensitive test. Missing levels get a
    ''' new GUID and are added to the dataset only; the caller still has to send the dataset to the
    ''' server. Any error ends the walk silently, and rows added before the error stay in the
    ''' dataset.
    ''' </summary>
    Friend Shared Sub AddOCValueToServerCF_PSI(ByRef LookupTableDs As SvcLookupTable.LookupTableDataSet, ltUID As Guid, LT_EntryFullValue As String)
        Try
            Dim enteredValueArray() As String = Split(LT_EntryFullValue, ".")
            Dim parentTaskRowUid As SvcLookupTable.LookupTableDataSet.LookupTableTreesRow = Nothing
            Dim valueToCheck As String = ""
            For level As Integer = 0 To enteredValueArray.Count - 1
                Dim OCentryNotExists As Boolean = False
                If level = 0 Then
                    valueToCheck = enteredValueArray(level)
                Else
                    valueToCheck = valueToCheck & "." & enteredValueArray(level)
                End If
                For Each ltEntry As SvcLookupTable.LookupTableDataSet.LookupTableTreesRow In LookupTableDs.LookupTableTrees
                    If String.Equals(ltEntry.LT_VALUE_FULL, valueToCheck, StringComparison.InvariantCultureIgnoreCase) Then
                        OCentryNotExists = True
                        parentTaskRowUid = ltEntry
                        Exit For
                    End If
                Next
                If OCentryNotExists = False Then
                    ' A new Guid is Guid.Empty, which AddLookupTableValues stores as a null
                    ' parent, so a level without a matched parent becomes a top-level entry.
                    Dim parentEntryUid As New Guid
                    Dim valueFullDotSeparated As String = enteredValueArray(level)
                    If Not parentTaskRowUid Is Nothing Then
                        parentEntryUid = parentTaskRowUid.LT_STRUCT_UID
                        ' For example, a parent full value "01.02" and the level text "03" give
                        ' "01.02.03".
                        valueFullDotSeparated = String.Format("{0}.{1}", parentTaskRowUid.LT_VALUE_FULL, valueFullDotSeparated)
                    End If
                    Dim ltEntry As SvcLookupTable.LookupTableDataSet.LookupTableTreesRow = AddLookupTableValues(LookupTableDs, ltUID, parentEntryUid _
                                                     , Guid.NewGuid, enteredValueArray(level), valueFullDotSeparated, "")
                    ' Adding the row now lets the next level's scan find it and use it
                    ' as its parent.
                    LookupTableDs.LookupTableTrees.AddLookupTableTreesRow(ltEntry)
                    parentTaskRowUid = ltEntry
                End If
            Next
        Catch
        End Try
    End Sub
    ' Creates a lookup table mask row. 
    ' ltDataSet - Dataset that the new row will be added to. 
    '    Should have only one row in the LookupTables table. 
    Private Shared Function CreateLookupTableMasksRow(ltDataSet As SvcLookupTable.LookupTableDataSet _
                                                , structLevel As Integer, maskSequence As Byte, levelLength As Integer _
                                                , separator As String) As SvcLookupTable.LookupTableDataSet.LookupTableMasksRow

        ' The row is returned detached, so the caller must add it to LookupTableMasks. LT_UID is
        ' always taken from the first LookupTables row.
        Dim ltMaskRow As SvcLookupTable.LookupTableDataSet.LookupTableMasksRow = _
            ltDataSet.LookupTableMasks.NewLookupTableMasksRow()

        ltMaskRow.LT_UID = _
            ltDataSet.LookupTables(0).LT_UID

        ltMaskRow.LT_MASK_STRUCT_LEVEL = structLevel
        ltMaskRow.LT_MASK_STRUCT_TYPE_ENUM = maskSequence
        ltMaskRow.LT_MASK_STRUCT_LENGTH = levelLength
        ltMaskRow.LT_MASK_VALUE_SEPARATOR = separator

        CreateLookupTableMasksRow = ltMaskRow
    End Function

    ' Takes values that are supplied to the routine and creates a new lookup table trees table row. 
    Friend Shared Function AddLookupTableValues(ltDataSet As SvcLookupTable.LookupTableDataSet, ltUID As Guid, parentUid As Guid,
                                         rowUid As Guid, ltValue As String, ltFullValue As String, ltDescription As String) As SvcLookupTable.LookupTableDataSet.LookupTableTreesRow

        ' The row is returned detached, so the caller adds it to LookupTableTrees.
        Dim ltTreeRow As SvcLookupTable.LookupTableDataSet.LookupTableTreesRow = ltDataSet.LookupTableTrees.NewLookupTableTreesRow()

        ltTreeRow.LT_UID = ltUID

        ltTreeRow.LT_STRUCT_UID = rowUid
        ' Comparing a Guid to Nothing tests for Guid.Empty.
        If parentUid = Nothing Then
            ltTreeRow.SetLT_PARENT_STRUCT_UIDNull()
        Else
            ltTreeRow.LT_PARENT_STRUCT_UID = parentUid
        End If
        ltTreeRow.LT_VALUE_TEXT = ltValue
        ltTreeRow.LT_VALUE_FULL = ltFullValue
        ltTreeRow.LT_VALUE_DESC = ltDescription

        AddLookupTableValues = ltTreeRow
    End Function

#End Region

#Region "PSI. Фильтры"
    ''' <summary>
    ''' Builds a filter that returns the UID and name of every lookup table whose name equals one of
    ''' LT_Names, with the names joined by Or.
    ''' </summary>
    Friend Shared Function GetMultipleLookupTablesFilter(LT_Names() As String) As Filter 'Фитльтр на массив КС ProjServer
        Dim ltMultipleFilter As New SvcLookupTable.LookupTableDataSet

        ' Create a new filter.
        Dim lTFilter As New Filter

        ' Set the filter table name to the LookupTables table.
        lTFilter.FilterTableName = ltMultipleFilter.LookupTables.TableName

        ' Add a field so that we can show retrieved values
        lTFilter.Fields.Add(New Filter.Field(ltMultipleFilter.LookupTables.TableName, ltMultipleFilter.LookupTables.LT_UIDColumn.ColumnName))
        lTFilter.Fields.Add(New Filter.Field(ltMultipleFilter.LookupTables.TableName, ltMultipleFilter.LookupTables.LT_NAMEColumn.ColumnName))

        Dim lt_filterFields(LT_Names.Count - 1) As Filter.IOperator
        Dim lt_filterLogical As Filter.LogicalOperator

        For x As Integer = 0 To LT_Names.Count - 1
            lt_filterFields(x) = New Filter.FieldOperator(Filter.FieldOperationType.Equal, ltMultipleFilter.LookupTables.LT_NAMEColumn.ColumnName, LT_Names(x))
        Next

        lt_filterLogical = New Filter.LogicalOperator(Filter.LogicalOperationType.Or, lt_filterFields)

        ' Apply the criteria to the filter.
        lTFilter.Criteria = lt_filterLogical

        Return lTFilter

    End Function
#End Region

    'Проверка ресурса на то, относится ли он к указанному проекту
    Shared Function ResourceBelongsToProject(pj As MSP.Project, res As MSP.Resource) As Boolean
        Dim check As Boolean = True

        If pj Is Nothing Then Return check

        If pj.Type = MSP.PjProjectType.pjProjectTypeEnterpriseCheckedOut OrElse pj.Type = MSP.PjProjectType.pjProjectTypeEnterpriseReadOnly Then

            If res.Assignments.Count > 0 Then

                check = False

                For Each asg As MSP.Assignment In res.Assignments
                    If asg.Project = pj.Name Then
                        check = True
                        Exit For
                    End If
                Next

            Else ' для безресурсного ресурса (без назначений) проверка проходит иначе

                ' The change handlers gated by these flags, and silence mode, stay off while the
                ' temporary task exists. They are switched back only after it is deleted.
                DALREBEX_Handlers.ResBeforeChangeEventAllow = False
                DALREBEX_Handlers.AsgBeforeChangeEventAllow = False

                SM.SilenceMode = True
                Dim task_ As MSP.Task = pj.Tasks.Add("TestTask")
                Try
                    task_.Assignments.Add(, res.ID)
                Catch ex As Exception
                    check = False
                End Try
                ' The test task is deleted whether or not the assignment was added. Deleting it
                ' also removes the test assignment.
                task_.Delete()
                DALREBEX_Handlers.ResBeforeChangeEventAllow = True
                DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
                SM.SilenceMode = False

            End If

        End If

        Return check
    End Function

End Class
