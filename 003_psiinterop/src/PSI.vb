Imports System
Imports System.Linq
Imports System.Web.Services.protocols
Imports System.Net
Imports Microsoft.Office.Project.Server.Library
Imports ProjWS = psiinterop.ProjectWS
Imports Status = psiinterop.ProjectWS.ProjectDataSet

''' <summary>
''' Every client lives in a Shared field with no locking, so one instance of each serves the
''' whole process and callers share its cookies and credentials.
''' </summary>
Public Class PSI
    'Base URI for Web Services
    Public Shared PROJECT_SERVER_URI As String = Nothing

    'The relative URLs to the Web Services.
    Private Const LOGIN_WEBSERVICE As String = "/_vti_bin/psi/LoginWindows.asmx"
    ''' <summary>
    ''' Each path is appended to PROJECT_SERVER_URI as is. A base of X gives
    ''' X/_vti_bin/psi/Admin.asmx, so the base must not end in a slash.
    ''' </summary>
    Private Const ADMIN_WEBSERVICE As String = "/_vti_bin/psi/Admin.asmx"
    Private Const PROJECT_WEBSERVICE As String = "/_vti_bin/psi/project.asmx"
    Private Const RESOURCE_WEBSERVICE As String = "/_vti_bin/psi/resource.asmx"
    Private Const CUSTOMFIELDS_WEBSERVICE As String = "/_vti_bin/psi/customfields.asmx"
    Private Const LOOKUPTABLE_WEBSERVICE As String = "/_vti_bin/psi/lookuptable.asmx"
    Private Const QUEUE_WEBSERVICE As String = "/_vti_bin/psi/queuesystem.asmx"
    Private Const WSSINTEROP_WEBSERVICE As String = "/_vti_bin/psi/WssInterop.asmx"

    'The web services.
    Private Shared loginWS As psiinterop.LoginWindowsWS.LoginWindows = Nothing
    ''' <summary>
    ''' Each field stays Nothing until its property is first read, which is when the client is
    ''' built.
    ''' </summary>
    Private Shared adminWS As psiinterop.AdminWS.Admin = Nothing
    Private Shared projectWS As psiinterop.ProjectWS.Project = Nothing
    Private Shared resWS As psiinterop.ResourceWS.Resource = Nothing
    Private Shared cfWS As psiinterop.CustomFieldsWS.CustomFields = Nothing
    Private Shared ltWS As psiinterop.LookupTableWS.LookupTable = Nothing
    Private Shared qWS As psiinterop.QueueWS.QueueSystem = Nothing
    Private Shared wssWS As psiinterop.WssInteropWS.WssInterop = Nothing

    ''' <summary>
    ''' Unlike the other clients, this one is disposed and rebuilt on a server change rather
    ''' than repointed, and it gets no CookieContainer.
    ''' </summary>
    Public Shared ReadOnly Property LoginSvc() As psiinterop.LoginWindowsWS.LoginWindows
        Get
            If Not (loginWS Is Nothing) Then
                ' The URL is compared as a whole string, so the same server written another
                ' way, such as with a trailing slash, counts as a change.
                If loginWS.Url <> PROJECT_SERVER_URI + LOGIN_WEBSERVICE Then
                    'The instance is for a different instance of Project Server.
                    loginWS.Dispose()
                    ' The replacement gets DefaultCredentials again, so credentials a caller
                    ' set on the old client do not carry over.
                    loginWS = Nothing
                End If
            End If

            ' This also runs right after the disposal above, so a server change always yields
            ' a fresh client.
            If (loginWS Is Nothing) Then
                'Create an instance of the Web Service.
                loginWS = New psiinterop.LoginWindowsWS.LoginWindows()

                'Set the URL.
                loginWS.Url = PROJECT_SERVER_URI + LOGIN_WEBSERVICE

                'The user credentials to pass to the Web Service.
                'The Default Credentials are those of the logged-on user.
                'This is the most common use case and must be set for
                'integrated Windows authentication. If you need to use
                'specific credentials, this line should be done in the test
                'method after the PSInterop Class has been instantiated.
                loginWS.Credentials = CredentialCache.DefaultCredentials
            End If

            Return loginWS
        End Get
    End Property

    Public Shared ReadOnly Property AdminSvc() As psiinterop.AdminWS.Admin
        Get
            ' If PROJECT_SERVER_URI is still Nothing here, the concatenation yields only the
            ' relative path, and the client holds a URL with no server part.
            If adminWS Is Nothing Then
                'Create an instance of the Web Service.
                adminWS = New psiinterop.AdminWS.Admin()

                'Set the URLs.
                'The URL is specific to whatever the Administrator
                'Sets up for the connnection to Project Server.
                adminWS.Url = PROJECT_SERVER_URI + ADMIN_WEBSERVICE

                'One cookie container per web service. This can only
                'store cookies for the defined URI which in an impersonated
                'multiple-user scenario would be required on a per-user basis.
                adminWS.CookieContainer = New System.Net.CookieContainer()

                'The user credentials to pass to the Web Service.
                'The Default Credentials are those of the logged-on user.
                'This is the most common use case and must be set for
                'integrated Windows authentication. If you need to use
                'specific credentials, this line should be done in the test
                'method after the PSInterop Class has been instantiated.
                adminWS.Credentials = CredentialCache.DefaultCredentials

            End If

            'If the URL_SERVER_URI has changed since instantiation, make sure it's right.
            If adminWS.Url <> PROJECT_SERVER_URI + ADMIN_WEBSERVICE Then
                ' Only the address moves. The cookie container and credentials from creation
                ' stay with the client.
                adminWS.Url = PROJECT_SERVER_URI + ADMIN_WEBSERVICE
            End If

            Return adminWS
        End Get
    End Property

    ''' <summary>
    ''' This client is built with whatever PROJECT_SERVER_URI holds on first use and is
    ''' repointed when the base address changes.
    ''' </summary>
    Public Shared ReadOnly Property ProjectSvc() As psiinterop.ProjectWS.Project
        Get
            ' Credentials are set once at creation, so any change a caller makes to this
            ' client's credentials lasts for the rest of the process.
            If projectWS Is Nothing Then
                'Create an instance of the Web Service.
                projectWS = New psiinterop.ProjectWS.Project()

                'Set the URLs.
                'The URL is specific to whatever the Administrator
                'Sets up for the connnection to Project Server.
                projectWS.Url = PROJECT_SERVER_URI + PROJECT_WEBSERVICE

                'One cookie container per web service. This can only
                'store cookies for the defined URI which in an impersonated
                'multiple-user scenario would be required on a per-user basis.
                projectWS.CookieContainer = New System.Net.CookieContainer()

                'The user credentials to pass to the Web Service.
                'The Default Credentials are those of the logged-on user.
                'This is the most common use case and must be set for
                'integrated Windows authentication. If you need to use
                'specific credentials, this line should be done in the test
                'method after the PSInterop Class has been instantiated.
                projectWS.Credentials = CredentialCache.DefaultCredentials
            End If

            'If the URL_SERVER_URI has changed since instantiation, make sure it's right.
            If projectWS.Url <> PROJECT_SERVER_URI + PROJECT_WEBSERVICE Then
                projectWS.Url = PROJECT_SERVER_URI + PROJECT_WEBSERVICE
            End If
            Return (projectWS)
        End Get
    End Property

    Public Shared ReadOnly Property ResourceSvc() As psiinterop.ResourceWS.Resource
        Get
            If resWS Is Nothing Then
                'Create an instance of the Web Service.
                resWS = New psiinterop.ResourceWS.Resource()

                'Set the URLs.
                resWS.Url = PROJECT_SERVER_URI + RESOURCE_WEBSERVICE

                'One cookie container per web service. This can only
                'store cookies for the defined URI which in an impersonated
                'multiple-user scenario would be required on a per-user basis.
                resWS.CookieContainer = New System.Net.CookieContainer()

                'The user credentials to pass to the Web Service.
                'The Default Credentials are those of the logged-on user.
                'This is the most common use case and must be set for
                'integrated Windows authentication. If you need to use
                'specific credentials, this line should be done in the test
                'method after the PSInterop Class has been instantiated.
                resWS.Credentials = CredentialCache.DefaultCredentials
            End If

            'If the URL_SERVER_URI has changed since instantiation, make sure it's right.
            If resWS.Url <> PROJECT_SERVER_URI + RESOURCE_WEBSERVICE Then
                ' Repointing keeps the existing cookie container and any credentials a caller
                ' set earlier.
                resWS.Url = PROJECT_SERVER_URI + RESOURCE_WEBSERVICE
            End If

            Return resWS
        End Get
    End Property

    Public Shared ReadOnly Property CustomFieldsSvc() As psiinterop.CustomFieldsWS.CustomFields
        Get
            If cfWS Is Nothing Then
                'Create an instance of the Web Service.
                cfWS = New psiinterop.CustomFieldsWS.CustomFields()

                'Set the URLs.
                cfWS.Url = PROJECT_SERVER_URI + CUSTOMFIELDS_WEBSERVICE

                'One cookie container per web service. This can only
                'store cookies for the defined URI which in an impersonated
                'multiple-user scenario would be required on a per-user basis.
                cfWS.CookieContainer = New System.Net.CookieContainer()

                'The user credentials to pass to the Web Service.
                'The Default Credentials are those of the logged-on user.
                'This is the most common use case and must be set for
                'integrated Windows authentication. If you need to use
                'specific credentials, this line should be done in the test
                'method after the PSInterop Class has been instantiated.
                cfWS.Credentials = CredentialCache.DefaultCredentials
            End If

            'If the URL_SERVER_URI has changed since instantiation, make sure it's right.
            If cfWS.Url <> PROJECT_SERVER_URI + CUSTOMFIELDS_WEBSERVICE Then
                cfWS.Url = PROJECT_SERVER_URI + CUSTOMFIELDS_WEBSERVICE
            End If

            Return cfWS
        End Get
    End Property

    Public Shared ReadOnly Property LookupTableSvc() As psiinterop.LookupTableWS.LookupTable
        Get
            If ltWS Is Nothing Then
                'Create an instance of the Web Service.
                ltWS = New psiinterop.LookupTableWS.LookupTable()

                'Set the URLs.
                ltWS.Url = PROJECT_SERVER_URI + LOOKUPTABLE_WEBSERVICE

                'One cookie container per web service. This can only
                'store cookies for the defined URI which in an impersonated
                'multiple-user scenario would be required on a per-user basis.
                ltWS.CookieContainer = New System.Net.CookieContainer()

                'The user credentials to pass to the Web Service.
                'The Default Credentials are those of the logged-on user.
                'This is the most common use case and must be set for
                'integrated Windows authentication. If you need to use
                'specific credentials, this line should be done in the test
                'method after the PSInterop Class has been instantiated.
                ltWS.Credentials = CredentialCache.DefaultCredentials
            End If

            'If the URL_SERVER_URI has changed since instantiation, make sure it's right.
            If ltWS.Url <> PROJECT_SERVER_URI + LOOKUPTABLE_WEBSERVICE Then
                ltWS.Url = PROJECT_SERVER_URI + LOOKUPTABLE_WEBSERVICE
            End If

            Return ltWS
        End Get
    End Property

    Public Shared ReadOnly Property QueueSvc() As psiinterop.QueueWS.QueueSystem
        Get
            If qWS Is Nothing Then
                'Create an instance of the Web Service.
                qWS = New psiinterop.QueueWS.QueueSystem()

                'Set the URLs.
                qWS.Url = PROJECT_SERVER_URI + QUEUE_WEBSERVICE

                'One cookie container per web service. This can only
                'store cookies for the defined URI which in an impersonated
                'multiple-user scenario would be required on a per-user basis.
                qWS.CookieContainer = New System.Net.CookieContainer()

                'The user credentials to pass to the Web Service.
                'The Default Credentials are those of the logged-on user.
                'This is the most common use case and must be set for
                'integrated Windows authentication. If you need to use
                'specific credentials, this line should be done in the test
                'method after the PSInterop Class has been instantiated.
                qWS.Credentials = CredentialCache.DefaultCredentials
            End If

            'If the URL_SERVER_URI has changed since instantiation, make sure it's right.
            If qWS.Url <> PROJECT_SERVER_URI + QUEUE_WEBSERVICE Then
                qWS.Url = PROJECT_SERVER_URI + QUEUE_WEBSERVICE
            End If

            Return qWS
        End Get
    End Property

    ''' <summary>
    ''' Returns the instance of the WssInterop Service
    ''' </summary>
    Public Shared ReadOnly Property WssInteropSvc() As psiinterop.WssInteropWS.WssInterop
        Get
            ' Same lazy creation as the other clients. A later change to the base address only
            ' repoints this client and keeps its cookies.
            If wssWS Is Nothing Then
                'Create an instance of the Web Service.
                wssWS = New psiinterop.WssInteropWS.WssInterop()

                'Set the URLs.
                wssWS.Url = PROJECT_SERVER_URI + WSSINTEROP_WEBSERVICE

                'One cookie container per web service. This can only
                'store cookies for the defined URI which in an impersonated
                'multiple-user scenario would be required on a per-user basis.
                wssWS.CookieContainer = New System.Net.CookieContainer()

                'The user credentials to pass to the Web Service.
                'The Default Credentials are those of the logged-on user.
                'This is the most common use case and must be set for
                'integrated Windows authentication. If you need to use
                'specific credentials, this line should be done in the test
                'method after the PSInterop Class has been instantiated.
                wssWS.Credentials = CredentialCache.DefaultCredentials
            End If

            'If the URL_SERVER_URI has changed since instantiation, make sure it's right.
            If wssWS.Url <> PROJECT_SERVER_URI + WSSINTEROP_WEBSERVICE Then
                wssWS.Url = PROJECT_SERVER_URI + WSSINTEROP_WEBSERVICE
            End If

            Return wssWS
        End Get
    End Property

    ''' <summary>
    ''' Class containing supporting methods for the Project web
    ''' service of the Project Server Interface.
    ''' </summary>
    Public Class Project
        ''' <summary>
        ''' Retrieves specified version of a project.
        ''' </summary>
        ''' <param name="projGuid">Project GUID of interest.</param>
        ''' <param name="dataStore">Which data store to aim for.</param>
        Public Shared Function ReadProjectStatus(ByVal projGuid As System.Guid, ByVal dataStore As ProjWS.DataStoreEnum) As ProjWS.ProjectDataSet
            'Read the status from the requested data store first.
            Dim projDS As ProjWS.ProjectDataSet = PSI.ProjectSvc.ReadProjectStatus(projGuid, dataStore, _
                String.Empty, 5)

            'Merge the project rows read from the requested data store.
            projDS.Project.Merge(PSI.ProjectSvc.ReadProjectStatus(projGuid, dataStore, _
                String.Empty, 0).Project)
            ' A second read of the same store with a different last argument merges more
            ' project rows into the same table. Each call to this method makes three server
            ' round trips.
            projDS.Project.Merge(PSI.ProjectSvc.ReadProjectStatus(projGuid, dataStore, _
                String.Empty, 6).Project)

            ' The set returned is read from the requested data store, with the merged rows added.
            Return projDS
        End Function

        ''' <summary>
        ''' checks if the current working copy has been published to the published store
        ''' </summary>
        ''' <param name="projectGuid">GUID of the project of interest.</param>
        ''' <remarks>Ignores exceptions other than project "not in published store"</remarks>
        Public Shared Function Published(ByVal projectGuid As Guid) As Boolean
            ' False is the answer both for an empty published read and for a swallowed fault,
            ' so callers cannot tell the two apart.
            Dim result As Boolean = False
            Dim statusDS As Status
            'Prefetch this in case not already loaded.
            Try
                ' The published store is read directly, so a project saved but never published
                ' comes back as a server fault, not as an empty set.
                statusDS = PSI.ProjectSvc.ReadProjectEntities(projectGuid, 1, ProjWS.DataStoreEnum.PublishedStore)
                ' With no rows the result stays False. A row counts only when its PROJ_UID
                ' equals the GUID asked for.
                If statusDS.Project.Count > 0 Then
                    result = (statusDS.Project(0).PROJ_UID = projectGuid)
                End If
            Catch ex As SoapException
                Dim ignoreEx = False
                Dim psError As New PSClientError(ex)
                Dim errors = psError.GetAllErrors()
                If errors.Length = 0 Then
                    ignoreEx = True
                End If
                For Each [error] In errors
                    ' Any error id other than 1000 marks the fault for rethrowing, as does a
                    ' fault that lists no errors. Only a fault whose errors are all 1000 is
                    ' swallowed, and the method then returns False.
                    If CInt([error].ErrId) <> 1000 Then
                        ignoreEx = True
                    End If
                Next
                ' The flag name reads backwards. True here means the exception is not ignored
                ' and is thrown again to the caller.
                If ignoreEx Then
                    'throw the original exception
                    Throw ex
                End If
                'if project not in published store, we ignore the exception
            End Try
            Return result
        End Function
    End Class
End Class
