' Adds task assignments and creates resources by name when they are missing. AssnHelper owns a
' ResHelper that caches the project's resources by name, so repeated Assign calls with the same
' name reuse one resource instead of adding duplicates.
Imports Microsoft.Office.Interop

''' <summary>
''' Добавление назначения (с созданием ресурасов)
''' </summary>
Class AssnHelper
    Private project As MSProject.Project
    Private rHelper As ResHelper
    Public Sub New(project As MSProject.Project)
        Me.project = project
        Me.rHelper = New ResHelper(project)
    End Sub

    Public Function Assign(t As MSProject.Task, rName As String, rType As MSProject.PjResourceTypes, work As Double, units As Double) As MSProject.Assignment
        Dim r As MSProject.Resource = rHelper.AddRes(rName, rType)
        Dim a As MSProject.Assignment = t.Assignments.Add(t.ID, r.ID, units)
        If r.Type = MSProject.PjResourceTypes.pjResourceTypeWork Then
            ' Work for work resources is multiplied by 60, so it is passed in hours and stored in
            ' minutes: 8 becomes 480.
            a.Work = work * 60
        Else
            a.Work = work
        End If
        Return a
    End Function


End Class


''' <summary>
''' Добавление ресурсов если нет
''' </summary>
Class ResHelper
    Private project As MSProject.Project
    Private resources As New Dictionary(Of String, MSProject.Resource)

    Public Sub New(project As MSProject.Project)
        Me.project = project
        'Получаем все ресурсы проекта
        For Each r As MSProject.Resource In project.Resources
            ' Nothing entries and unnamed resources are skipped; with duplicate names the first
            ' one found is kept.
            If r IsNot Nothing AndAlso Not String.IsNullOrEmpty(r.Name) Then
                If Not resources.ContainsKey(r.Name) Then
                    resources.Add(r.Name, r)
                End If
            End If
        Next
    End Sub

    Public Function AddRes(rName As String, rType As MSProject.PjResourceTypes) As MSProject.Resource
        Dim r As MSProject.Resource = Nothing
        ' An existing resource is returned as it is, even if its type differs from rType.
        If resources.ContainsKey(rName) Then
            r = resources(rName)
        Else
            r = project.Resources.Add(rName)
            r.Type = rType
            resources.Add(r.Name, r)
        End If
        Return r
    End Function
End Class
