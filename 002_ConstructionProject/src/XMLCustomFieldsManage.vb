Imports Microsoft.Office.Interop

''' <summary>
''' The resource-budget values of the active project's tasks and assignments that are kept outside
''' the plan, in XMLCustomFields (the file "&lt;plan&gt;.CustomFields.xml" beside the plan, or the
''' web store). A value whose setting names a custom field of the plan is read from that field.
''' </summary>
Friend NotInheritable Class XMLCustomFieldsManage
    Private Shared _fields As XMLCustomFields
    Private Shared _projectKey As String

    Private Sub New()
    End Sub

    ''' <summary>The store of the active project, loaded on first use and created when there is none.</summary>
    Private Shared Function Current() As XMLCustomFields
        Dim pj As MSProject.Project = PPInterop.application.ActiveProject
        Dim key As String = pj.FullName
        If _fields Is Nothing OrElse key <> _projectKey Then
            Dim fileName As String = IO.Path.Combine(If(IO.Path.GetDirectoryName(key), String.Empty), IO.Path.GetFileNameWithoutExtension(key) & ".CustomFields.xml")
            Dim projId As String = pj.Name
            Try
                _fields = XMLCustomFields.Load(fileName, projId)
            Catch ex As IO.FileNotFoundException
                _fields = New XMLCustomFields(fileName, projId)
            End Try
            _projectKey = key
        End If
        Return _fields
    End Function

    Public Shared Function GetAssigmentField(ByVal assnUid As Integer, ByVal fieldName As String, ByVal assn As MSProject.Assignment, ByVal cfName As String) As Object
        If assn IsNot Nothing AndAlso Not String.IsNullOrEmpty(cfName) Then Return AssignmentHelper.GetAssnField(assn, cfName)
        Return CallByName(Current().Assigment(assnUid), fieldName, CallType.Get)
    End Function

    Public Shared Sub SetAssigmentField(ByVal assnUid As Integer, ByVal fieldName As String, ByVal value As Object)
        CallByName(Current().Assigment(assnUid), fieldName, CallType.Let, value)
    End Sub

    Public Shared Function GetTaskField(ByVal taskUid As Integer, ByVal fieldName As String, ByVal task As MSProject.Task, ByVal cfName As String) As Object
        If task IsNot Nothing AndAlso Not String.IsNullOrEmpty(cfName) Then Return TaskHelper.GetFieldValue(task, cfName)
        Return CallByName(Current().Task(taskUid), fieldName, CallType.Get)
    End Function

    Public Shared Sub SetTaskField(ByVal taskUid As Integer, ByVal fieldName As String, ByVal value As Object)
        CallByName(Current().Task(taskUid), fieldName, CallType.Let, value)
    End Sub

    ''' <summary>Writes the loaded store back; nothing happens when none was used.</summary>
    Public Shared Sub SaveCustomFields()
        If _fields IsNot Nothing Then _fields.Save()
    End Sub
End Class
