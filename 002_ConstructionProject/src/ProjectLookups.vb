' Collects the lookup tables defined on a Microsoft Project file's custom task and resource
' fields, and recreates a given table's definition in another project. The constructor walks four
' fixed field lists and wraps each field in an outline-code or plain-text lookup wrapper. It keeps
' only the wrappers that report Exists, splitting them into task and resource lists. The same
' shared field lists drive CreateLookup, which uses field membership to decide which wrapper kind
' to create. Loading is done with the source project active, so the constructor switches the
' active project and switches back at the end.
Imports Microsoft.Office.Interop

Friend Class ProjectLookups

    ''' <summary>
    ''' Task-side lookups found in the project: outline-code lookups first in field order, then
    ''' text-field lookups.
    ''' </summary>
    Public TaskLookups As List(Of LookupTable)
    ''' <summary>
    ''' Resource-side counterpart, filled in the same order as TaskLookups.
    ''' </summary>
    Public ResLookups As List(Of LookupTable)

    ''' <summary>
    ''' Ten task outline-code fields; membership here also tells CreateLookup that a source table is
    ''' an outline lookup whose code mask must be copied.
    ''' </summary>
    Private Shared PjTaskOutlineFields() As MSProject.PjCustomField = {
        MSProject.PjCustomField.pjCustomTaskOutlineCode1,
        MSProject.PjCustomField.pjCustomTaskOutlineCode2,
        MSProject.PjCustomField.pjCustomTaskOutlineCode3,
        MSProject.PjCustomField.pjCustomTaskOutlineCode4,
        MSProject.PjCustomField.pjCustomTaskOutlineCode5,
        MSProject.PjCustomField.pjCustomTaskOutlineCode6,
        MSProject.PjCustomField.pjCustomTaskOutlineCode7,
        MSProject.PjCustomField.pjCustomTaskOutlineCode8,
        MSProject.PjCustomField.pjCustomTaskOutlineCode9,
        MSProject.PjCustomField.pjCustomTaskOutlineCode10
    }

    ''' <summary>
    ''' Thirty task text fields; these are wrapped as simple lookups rather than outline lookups.
    ''' </summary>
    Private Shared PjTaskFields() As MSProject.PjCustomField = {
        MSProject.PjCustomField.pjCustomTaskText1,
        MSProject.PjCustomField.pjCustomTaskText2,
        MSProject.PjCustomField.pjCustomTaskText3,
        MSProject.PjCustomField.pjCustomTaskText4,
        MSProject.PjCustomField.pjCustomTaskText5,
        MSProject.PjCustomField.pjCustomTaskText6,
        MSProject.PjCustomField.pjCustomTaskText7,
        MSProject.PjCustomField.pjCustomTaskText8,
        MSProject.PjCustomField.pjCustomTaskText9,
        MSProject.PjCustomField.pjCustomTaskText10,
        MSProject.PjCustomField.pjCustomTaskText11,
        MSProject.PjCustomField.pjCustomTaskText12,
        MSProject.PjCustomField.pjCustomTaskText13,
        MSProject.PjCustomField.pjCustomTaskText14,
        MSProject.PjCustomField.pjCustomTaskText15,
        MSProject.PjCustomField.pjCustomTaskText16,
        MSProject.PjCustomField.pjCustomTaskText17,
        MSProject.PjCustomField.pjCustomTaskText18,
        MSProject.PjCustomField.pjCustomTaskText19,
        MSProject.PjCustomField.pjCustomTaskText20,
        MSProject.PjCustomField.pjCustomTaskText21,
        MSProject.PjCustomField.pjCustomTaskText22,
        MSProject.PjCustomField.pjCustomTaskText23,
        MSProject.PjCustomField.pjCustomTaskText24,
        MSProject.PjCustomField.pjCustomTaskText25,
        MSProject.PjCustomField.pjCustomTaskText26,
        MSProject.PjCustomField.pjCustomTaskText27,
        MSProject.PjCustomField.pjCustomTaskText28,
        MSProject.PjCustomField.pjCustomTaskText29,
        MSProject.PjCustomField.pjCustomTaskText30
    }

    ''' <summary>
    ''' Resource outline-code fields, used the same way as the task outline-code list.
    ''' </summary>
    Private Shared PjResOutlineFields() As MSProject.PjCustomField = {
        MSProject.PjCustomField.pjCustomResourceOutlineCode1,
        MSProject.PjCustomField.pjCustomResourceOutlineCode2,
        MSProject.PjCustomField.pjCustomResourceOutlineCode3,
        MSProject.PjCustomField.pjCustomResourceOutlineCode4,
        MSProject.PjCustomField.pjCustomResourceOutlineCode5,
        MSProject.PjCustomField.pjCustomResourceOutlineCode6,
        MSProject.PjCustomField.pjCustomResourceOutlineCode7,
        MSProject.PjCustomField.pjCustomResourceOutlineCode8,
        MSProject.PjCustomField.pjCustomResourceOutlineCode9,
        MSProject.PjCustomField.pjCustomResourceOutlineCode10
    }

    ''' <summary>
    ''' Resource text fields, used the same way as the task text-field list.
    ''' </summary>
    Private Shared PjResFields() As MSProject.PjCustomField = {
        MSProject.PjCustomField.pjCustomResourceText1,
        MSProject.PjCustomField.pjCustomResourceText2,
        MSProject.PjCustomField.pjCustomResourceText3,
        MSProject.PjCustomField.pjCustomResourceText4,
        MSProject.PjCustomField.pjCustomResourceText5,
        MSProject.PjCustomField.pjCustomResourceText6,
        MSProject.PjCustomField.pjCustomResourceText7,
        MSProject.PjCustomField.pjCustomResourceText8,
        MSProject.PjCustomField.pjCustomResourceText9,
        MSProject.PjCustomField.pjCustomResourceText10,
        MSProject.PjCustomField.pjCustomResourceText11,
        MSProject.PjCustomField.pjCustomResourceText12,
        MSProject.PjCustomField.pjCustomResourceText13,
        MSProject.PjCustomField.pjCustomResourceText14,
        MSProject.PjCustomField.pjCustomResourceText15,
        MSProject.PjCustomField.pjCustomResourceText16,
        MSProject.PjCustomField.pjCustomResourceText17,
        MSProject.PjCustomField.pjCustomResourceText18,
        MSProject.PjCustomField.pjCustomResourceText19,
        MSProject.PjCustomField.pjCustomResourceText20,
        MSProject.PjCustomField.pjCustomResourceText21,
        MSProject.PjCustomField.pjCustomResourceText22,
        MSProject.PjCustomField.pjCustomResourceText23,
        MSProject.PjCustomField.pjCustomResourceText24,
        MSProject.PjCustomField.pjCustomResourceText25,
        MSProject.PjCustomField.pjCustomResourceText26,
        MSProject.PjCustomField.pjCustomResourceText27,
        MSProject.PjCustomField.pjCustomResourceText28,
        MSProject.PjCustomField.pjCustomResourceText29,
        MSProject.PjCustomField.pjCustomResourceText30
    }

    ''' <summary>
    ''' Both lists start empty, so a field without a lookup adds nothing, and a project with no
    ''' lookups yields two empty lists.
    ''' </summary>
    Public Sub New(Project As MSProject.Project)
        TaskLookups = New List(Of LookupTable)
        ResLookups = New List(Of LookupTable)

        ' Remembered so the previously active project can be restored once the scan is done.
        Dim prevProject As MSProject.Project = PPInterop.application.ActiveProject
        'activate project to load lookups from it
        Project.Activate()


        For Each fieldId In PjTaskOutlineFields
            Dim newShell As New OutlineLookupTable(Project, fieldId)
            ' Exists filters out fields that carry no lookup table, so only defined tables reach
            ' the lists.
            If newShell.Exists Then
                TaskLookups.Add(newShell)
            End If
        Next

        For Each fieldId In PjResOutlineFields
            Dim newShell As New OutlineLookupTable(Project, fieldId)
            If newShell.Exists Then
                ResLookups.Add(newShell)
            End If
        Next

        For Each fieldId In PjTaskFields
            ' Unlike the outline wrappers above, this one receives only the field id and no
            ' project, which is why activation happens before all the loops.
            Dim newShell As New SimpleLookupTable(fieldId)
            If newShell.Exists Then
                TaskLookups.Add(newShell)
            End If
        Next

        For Each fieldId In PjResFields
            Dim newShell As New SimpleLookupTable(fieldId)
            If newShell.Exists Then
                ResLookups.Add(newShell)
            End If
        Next

        ' Restores the previously active project; it has to stay after all four loops, because
        ' every wrapper is built while Project is active.
        prevProject.Activate()
    End Sub

    ''' <summary>
    ''' Recreates fromLookup's definition in inProject under the same field id and name, choosing
    ''' the wrapper kind by which list holds the id. For example, a source on
    ''' pjCustomTaskOutlineCode3 matches the first check and is rebuilt with its CodeMask, while one
    ''' on pjCustomResourceText7 reaches the last check and is rebuilt as a simple lookup.
    ''' </summary>
    Public Shared Function CreateLookup(inProject As MSProject.Project, fromLookup As LookupTable) As LookupTable
        Dim fieldId As MSProject.PjCustomField = fromLookup.FieldId
        Dim name As String = fromLookup.Name

        If PjTaskOutlineFields.Contains(fieldId) Then
            ' The cast assumes any table on an outline-code field is an OutlineLookupTable;
            ' anything else on such a field throws InvalidCastException.
            Dim temp As OutlineLookupTable = DirectCast(fromLookup, OutlineLookupTable)
            Return OutlineLookupTable.Create(inProject, fieldId, name, temp.OutlineCode.CodeMask)
        End If

        If PjResOutlineFields.Contains(fieldId) Then
            Dim temp As OutlineLookupTable = DirectCast(fromLookup, OutlineLookupTable)
            Return OutlineLookupTable.Create(inProject, fieldId, name, temp.OutlineCode.CodeMask)
        End If

        If PjTaskFields.Contains(fieldId) Then
            Return SimpleLookupTable.Create(inProject, fieldId, name)
        End If

        If PjResFields.Contains(fieldId) Then
            Return SimpleLookupTable.Create(inProject, fieldId, name)
        End If

        ' Reached for any field id outside the four lists, so callers must handle Nothing.
        Return Nothing
    End Function

End Class
