' Copies Microsoft Project resources between projects and finds resources by name, unique id or
' field value. The lookups scan the given resource collection in order and return the first match,
' or Nothing.
Imports Microsoft.Office.Interop

Friend Class ResourceHelper
    ''' <summary>
    ''' The resource is added under the source name before any field is copied; if a later
    ''' assignment throws, the remaining fields keep their defaults and the partly copied resource
    ''' is still returned.
    ''' </summary>
    Public Shared Function CopyRes(ByVal sourceRes As MSProject.Resource, ByRef destProject As MSProject.Project) As MSProject.Resource
        Dim destRes As MSProject.Resource

        destRes = destProject.Resources.Add(sourceRes.Name)
        Try
            destRes.Type = sourceRes.Type
            destRes.Group = sourceRes.Group
            destRes.Code = sourceRes.Code
            destRes.StandardRate = sourceRes.StandardRate

            ' The overtime rate is copied only for work resources.
            If destRes.Type = MSProject.PjResourceTypes.pjResourceTypeWork Then
                Try
                    destRes.OvertimeRate = sourceRes.OvertimeRate
                Catch ex As Exception
                    Throw ex
                End Try
            End If

            destRes.CostPerUse = sourceRes.CostPerUse
            destRes.AccrueAt = sourceRes.AccrueAt

        Catch ex As Exception
            'пропускаем ресурс
        End Try

        Return destRes

    End Function
#Region "GetResByName"
#Region "Region"
    Public Shared Function GetResByName(ByRef p As MSProject.Project, ByVal resName As String) As MSProject.Resource


        For Each res As MSProject.Resource In p.Resources
            If Not (res Is Nothing OrElse res.Name <> resName) Then
                ' An enterprise match is first fetched through the application by its enterprise
                ' unique id.
                If res.Enterprise Then
                    PPInterop.application.EnterpriseResourceGet(res.EnterpriseUniqueID)
                End If
                Return res
            End If

        Next

        Return Nothing

    End Function
#End Region
#End Region

    ''' <summary>
    ''' Any failure, such as no resource with that unique id in the active project, gives an empty
    ''' string.
    ''' </summary>
    Friend Shared Function GetEmailByResourceUID(ByVal ResourceUID As Integer) As String
        Try
            GetEmailByResourceUID = PPInterop.application.ActiveProject.Resources.UniqueID(ResourceUID).EMailAddress
            GC.Collect()
            GC.WaitForPendingFinalizers()
        Catch ex As Exception
            GetEmailByResourceUID = ""
        End Try
    End Function

    Friend Shared Function GetFirstResByFieldValue(ByVal fieldConst As MSProject.PjField, ByVal fieldValue As String, ByVal resources As MSProject.Resources) As MSProject.Resource
        ' An empty value returns Nothing without scanning.
        If fieldValue = String.Empty Then Return Nothing

        For Each Resource As MSProject.Resource In resources
            If Not Resource Is Nothing AndAlso Resource.GetField(fieldConst) = fieldValue Then
                Return Resource
            End If
        Next

        Return Nothing
    End Function
End Class
