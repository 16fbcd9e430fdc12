' Wraps the calls this add-in makes to two SOAP clients. The config client stores named configs
' and numbered normative reference books on a server. The project client handles bug reports, the
' user's phone and a liveness check. Configs are cached in ConfigManager.configsCollection by
' name, reference books in PulNormCollection by id, and the reference-book list in
' PulNormListCollection by project id. Before refetching content, the code compares the cached
' version with the server's. A WebException goes to ServiceIsDead and yields a fallback value. A
' server error status goes to ShowError, which by default throws an ordinary Exception that
' reaches the caller.
Imports Common.Common
Imports System.IO
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Text
Imports Common.LogLibrary
Imports Common.WebLogLibrary
Imports ConstructionProject.GlobalSettings
Imports DocumentFormat.OpenXml
Imports ConstructionProject.Models

Public Class WebServiceManager

    ''' <summary>
    ''' Picks the owner key for a config destination. "org" gives the current user's company id; any
    ''' other destination gives the active project's id. Callers never pass "user" here, because
    ''' user configs are sent with an empty owner.
    ''' </summary>
    Private Shared Function GetOwnerId(opt As String) As Object
        If opt = EnumConfigDestination.org.ToString Then
            Return SM.CurrentUser.CompanyId
        Else
            Return GetProjectId()
        End If
    End Function

    ''' <summary>
    ''' Returns the active project's server id. It reuses the id stored in the project's custom
    ''' document properties. Only when no id is stored does it ask the server to register the
    ''' project by name, then saves the returned id as a "ProjectId" property so later calls skip
    ''' the server.
    ''' </summary>
    Private Shared Function GetProjectId() As Object
        Dim dp As Microsoft.Office.Core.DocumentProperties
        dp = PPInterop.application.ActiveProject.CustomDocumentProperties
        Dim projectIdFromDps = GetPrijectIdFromDps()
        ' GetPrijectIdFromDps gives an empty string both when the property is missing and when
        ' reading it fails, so either case falls through to registration.
        If projectIdFromDps <> "" Then
            Return projectIdFromDps
        Else
            GlobalLogger.Log("Обращение к серверу: запрос ID проекта", , GlobalLogger.Messages.LogLevel.Info)
            Try
                Using client As New tpwebconfig.CnfdataControllerPortTypeClient
                    Dim answ As String() = client.addProject(SM.CurrentUser.SID, SM.ComputerID, PPInterop.application.ActiveProject.Name)
                    Dim status As String = answ(0)
                    ' The first element is a string compared with integer cases, so VB converts
                    ' it. On status 1 the second element is the new id; on status 0 it is an error
                    ' code.
                    Select Case status
                        Case 1
                            dp.Add("ProjectId", False, Microsoft.Office.Core.MsoDocProperties.msoPropertyTypeString, answ(1), Missing.Value)
                            Return answ(1)
                        Case 0
                            ShowError(answ(1))
                    End Select
                    ' Reached only for a status other than 0 or 1, because ShowError on status 0
                    ' throws by default.
                    Return Nothing
                End Using
            Catch ex As System.Net.WebException
                ServiceIsDead(ex.ToString)
                Return Nothing
            End Try
        End If
    End Function

    ''' <summary>
    ''' Reads the stored "ProjectId" custom property of the active project, or an empty string.
    ''' </summary>
    Private Shared Function GetPrijectIdFromDps() As String
        Dim dp As Microsoft.Office.Core.DocumentProperties
        dp = PPInterop.application.ActiveProject.CustomDocumentProperties
        Try
            ' Indexing DocumentProperties by a name that does not exist raises an exception
            ' instead of returning Nothing, so the empty Catch is what turns a missing property
            ' into "".
            If dp("ProjectId") IsNot Nothing Then
                Return dp("ProjectId").Value
            End If
        Catch ex As Exception

        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Сохраняет конфиг в базу данных
    ''' </summary>
    ''' <param name="confName">Строковой идентификатор конфига, указанный в адресном реест productXMLrender reportXML</param>
    ''' <param name="value">Содержание конфигурационного файла</param>
    ''' <param name="ownerId">Владелец конфига - организация, проект, </param>
    Public Shared Sub SaveConfig(confName As String, value As String, Optional ownerId As String = "")
        GlobalLogger.Log("Обращение к серверу: сохранение " & confName, , GlobalLogger.Messages.LogLevel.Info)

        Try
            ' Content goes over the wire as Base64 of the UTF-8 bytes; LoadConfigText reverses
            ' this.
            Dim content = Convert.ToBase64String(Encoding.UTF8.GetBytes(value))
            Dim resp As Object = Nothing

            Dim destination = ConfigManager.configsCollection(confName).destination
            ' Configs with destination "user" keep an empty owner; for "org" and "project" an
            ' empty owner is replaced by the company or project id.
            If ownerId = "" And destination <> EnumConfigDestination.user.ToString Then
                ownerId = GetOwnerId(destination)

            End If

            Using client As New tpwebconfig.CnfdataControllerPortTypeClient
                ' A load is used as an existence check. Nothing means the connection failed, and
                ' the save is then skipped silently.
                Dim versions As String() = LoadConfig(confName, ownerId)
                If versions Is Nothing Then Return
                ' Status 1 means the config exists and is updated in place. Status 0 with code 10
                ' is the one case LoadConfig does not report, and it leads to an add call chosen
                ' by destination. Any other code stops here, because ShowError throws.
                If versions(0) = 1 Then
                    resp = client.updateConfigData(SM.CurrentUser.SID, SM.ComputerID, destination, confName, content, ownerId, "", "", "")
                    If resp(0) = EnumWSResponse.WsError Then
                        ShowError(resp(1))
                    End If
                ElseIf versions(1) = 10 Then
                    Select Case destination
                        Case EnumConfigDestination.user.ToString
                            resp = client.addUserConfigData(SM.CurrentUser.SID, SM.ComputerID, content, confName, "", "", "")
                            If resp(0) = EnumWSResponse.WsError Then
                                ShowError(resp(1))
                            End If
                        Case EnumConfigDestination.org.ToString
                            resp = client.addOrgConfigData(SM.CurrentUser.SID, SM.ComputerID, ownerId, content, confName, "", "", "")
                            If resp(0) = EnumWSResponse.WsError Then
                                ShowError(resp(1))
                            End If
                        Case EnumConfigDestination.project.ToString
                            ' Project configs are added under ownerId, which defaults to the
                            ' active project's id from GetProjectId.
                            resp = client.addProjectConfigData(SM.CurrentUser.SID, SM.ComputerID, ownerId, content, confName, "", "", "")
                            If resp(0) = EnumWSResponse.WsError Then
                                ShowError(resp(1))
                            End If
                    End Select
                Else
                    ShowError(versions(1))
                End If
                ' Element 2 of the update or add response becomes the cached version. The cached
                ' content is set to the plain text, so LoadConfigText can serve it without a
                ' refetch while the server version still matches.
                ConfigManager.configsCollection(confName).version = resp(2)
                ConfigManager.configsCollection(confName).content = value
            End Using
        Catch ex As System.Net.WebException
            ServiceIsDead(ex.ToString)

        End Try

    End Sub

    ''' <summary>
    ''' Returns a config's text through the local cache. It first asks the server for the current
    ''' version and downloads content only when that differs from the cached version or nothing is
    ''' cached yet. For example, cached version "3" against server version "4" triggers a download,
    ''' while "4" against "4" returns the cached text.
    ''' </summary>
    Public Shared Function LoadConfigText(confName As String, Optional ownerId As String = "") As String
        Dim cash As String = GetConfigVersion(confName, ownerId)
        ' GetConfigVersion returns an empty string for a missing config or a lost connection. A
        ' cache that holds a non-empty version then also triggers a reload attempt.
        If cash <> ConfigManager.configsCollection(confName).version Or ConfigManager.configsCollection(confName).content Is Nothing Then
            Dim LoadResult = LoadConfig(confName, ownerId)
            ' A failed connection or a status of 0 keeps whatever is cached, which can be Nothing
            ' if the config was never loaded.
            If LoadResult Is Nothing OrElse LoadResult(0) = 0 Then Return ConfigManager.configsCollection(confName).content
            ' Decodes the Base64 payload and reads it as UTF-8. A byte order mark in the data can
            ' override that encoding.
            Dim result = New StreamReader(New MemoryStream(Convert.FromBase64String(LoadResult(1))), Encoding.UTF8, True).ReadToEnd
            ' Stores the version fetched before the download, not one returned with the content.
            ConfigManager.configsCollection(confName).version = cash
            ConfigManager.configsCollection(confName).content = result
            Return result
        Else
            Return ConfigManager.configsCollection(confName).content
        End If
    End Function

    ''' <summary>
    ''' Загружает конфиг из базы данных
    ''' </summary>
    ''' <param name="confName">Строковой идентификатор конфига, указанный в адресном реест productXMLrender reportXML</param>
    Public Shared Function LoadConfig(confName As String, Optional ownerId As String = "") As String()
        GlobalLogger.Log("Обращение к серверу: загрузка " & confName, , GlobalLogger.Messages.LogLevel.Info)
        Try

            ' LoadConfig, GetConfigVersion, isConfExist and DeleteConfig all resolve the owner in
            ' the same way as SaveConfig.
            Dim destination = ConfigManager.configsCollection(confName).destination
            If ownerId = "" And destination <> EnumConfigDestination.user.ToString Then
                ownerId = GetOwnerId(destination)
            End If

            Using client As New tpwebconfig.CnfdataControllerPortTypeClient
                Dim answ As String() = client.getConfigData(SM.CurrentUser.SID, SM.ComputerID, destination, confName, ownerId)
                ' Code 10 with status 0 is passed back to the caller without an error; SaveConfig
                ' relies on it to choose the add path. Every other failure code throws.
                If answ(0) = 0 AndAlso answ(1) <> 10 Then
                    ShowError(answ(1))
                End If
                ' The raw response is returned: element 0 is the status, element 1 is the Base64
                ' content on success.
                Return answ
            End Using
        Catch ex As System.Net.WebException
            ServiceIsDead(ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Получает версию конфига из базы данных
    ''' </summary>
    ''' <param name="confName">Строковой идентификатор конфига, указанный в адресном реест productXMLrender reportXML</param>
    Public Shared Function GetConfigVersion(confName As String, Optional ownerId As String = "") As String
        GlobalLogger.Log("Обращение к серверу: запрос версии " & confName, , GlobalLogger.Messages.LogLevel.Info)
        Try

            Dim destination = ConfigManager.configsCollection(confName).destination
            If ownerId = "" And destination <> EnumConfigDestination.user.ToString Then
                ownerId = GetOwnerId(destination)
            End If

            Using client As New tpwebconfig.CnfdataControllerPortTypeClient
                Dim answ As String() = client.getConfigDataVersion(SM.CurrentUser.SID, SM.ComputerID, destination, confName, ownerId)
                If answ(0) = 0 AndAlso answ(1) <> 10 Then
                    ShowError(answ(1))
                End If
                ' With status 0 and code 10, an empty version is returned so the caller sees no
                ' version.
                If answ(0) = 0 Then Return String.Empty
                Return answ(1)
            End Using
        Catch ex As System.Net.WebException
            ServiceIsDead(ex.ToString)
            Return String.Empty
        End Try

    End Function

    Public Shared Function isConfExist(confName As String, Optional ownerId As String = "") As Boolean
        GlobalLogger.Log("Обращение к серверу: проверка существования " & confName, , GlobalLogger.Messages.LogLevel.Info)
        Try
            Dim result As Boolean = False
            Dim destination = ConfigManager.configsCollection(confName).destination
            If ownerId = "" And destination <> EnumConfigDestination.user.ToString Then
                ownerId = GetOwnerId(destination)
            End If

            Using client As New tpwebconfig.CnfdataControllerPortTypeClient
                Dim answ As String() = client.isConfigExist(SM.CurrentUser.SID, SM.ComputerID, destination, confName, ownerId)
                ' True only when the status is 1 and the flag in element 1 is 1. Status 0 with
                ' code 10 gives False without an error.
                If answ(0) = 1 Then
                    If answ(1) = 1 Then
                        result = True
                    End If
                ElseIf answ(0) = 0 AndAlso answ(1) <> 10 Then
                    ShowError(answ(1))
                End If
            End Using
            Return result

        Catch ex As System.Net.WebException
            ' After a WebException the function ends without a Return, so VB returns the Boolean
            ' default, False.
            ServiceIsDead(ex.ToString)


        End Try
    End Function

    ''' <summary>
    ''' Удаляет конфиг из базы данных
    ''' </summary>
    ''' <param name="confName">Строковой идентификатор конфига, указанный в адресном реест productXMLrender reportXML</param>
    Public Shared Sub DeleteConfig(confName As String, Optional ownerId As String = "")
        GlobalLogger.Log("Обращение к серверу: удаление " & confName, , GlobalLogger.Messages.LogLevel.Info)
        Try

            Dim destination = ConfigManager.configsCollection(confName).destination
            If ownerId = "" And destination <> EnumConfigDestination.user.ToString Then
                ownerId = GetOwnerId(destination)
            End If

            Using client As New tpwebconfig.CnfdataControllerPortTypeClient
                Dim answ As String() = client.deleteConfigData(SM.CurrentUser.SID, SM.ComputerID, destination, confName, ownerId)
                ' Unlike the load calls, any status 0 throws here, including code 10.
                If answ(0) = 0 Then
                    ShowError(answ(1))
                End If
            End Using
        Catch ex As System.Net.WebException
            ServiceIsDead(ex.ToString)
        End Try

    End Sub

    Public Shared Function GetOrgList() As String()
        GlobalLogger.Log("Обращение к серверу: загрузка списка организаций", , GlobalLogger.Messages.LogLevel.Info)
        Try
            Using client As New tpwebconfig.CnfdataControllerPortTypeClient
                Dim answ = client.getOrgList(SM.CurrentUser.SID, SM.ComputerID, "")
                Select Case answ(0)
                    Case EnumWSResponse.WsOK
                        ' The whole response is returned, so the caller gets the status in element
                        ' 0 in front of the data.
                        Return answ

                    Case EnumWSResponse.WsError
                        ShowError(answ(1))

                End Select
                ' Reached only for a status that is neither WsOK nor WsError.
                Return Nothing
            End Using
        Catch ex As System.Net.WebException
            ServiceIsDead(ex.ToString)
            Return Nothing

        End Try

    End Function

    Public Shared Function LoadPulNorm(id As Integer) As String()

        GlobalLogger.Log("Обращение к серверу: загрузка справочника нормативов", , GlobalLogger.Messages.LogLevel.Info)
        Try
            Using client As New tpwebconfig.CnfdataControllerPortTypeClient
                ' Fetches one normative reference book by numeric id. The Base64 content is in
                ' element 1 when the status is not 0.
                Dim answ As String() = client.getPullNorm(SM.CurrentUser.SID, SM.ComputerID, id)
                If answ(0) = 0 Then
                    ShowError(answ(1))
                End If
                Return answ
            End Using
        Catch ex As System.Net.WebException
            ServiceIsDead(ex.ToString)
            Return Nothing

        End Try
    End Function

    ''' <summary>
    ''' Reference-book counterpart of LoadConfigText, cached in PulNormCollection by id. A missing
    ''' cache entry counts as version "" with content "", not Nothing.
    ''' </summary>
    Public Shared Function LoadPulNormText(id As Integer)
        Dim cash As String = GetPulNormVersion(id)
        Dim v As String
        Dim c As String
        If Not ConfigManager.PulNormCollection.ContainsKey(id) Then
            v = String.Empty
            c = String.Empty
        Else
            v = ConfigManager.PulNormCollection(id).version
            c = ConfigManager.PulNormCollection(id).content
        End If

        ' Because a missing entry has content "" rather than Nothing, it is downloaded only when
        ' the server version is non-empty. If the server version is "", for example after a lost
        ' connection, an empty string is returned.
        If cash <> v Or c Is Nothing Then
            Dim LoadResult = LoadPulNorm(id)
            Dim result As String = New StreamReader(New MemoryStream(Convert.FromBase64String(LoadResult(1))), Encoding.UTF8, True).ReadToEnd
            ' The entry is created or replaced with the version read before the download and the
            ' decoded text.
            ConfigManager.PulNormCollection(id) = New PulNormData(cash, result)
            Return result
        Else
            Return c
        End If
    End Function


    Public Shared Function GetPulNormVersion(id As Integer) As String
        GlobalLogger.Log("Обращение к серверу: запрос версии справочника нормативов", , GlobalLogger.Messages.LogLevel.Info)
        Try
            Using client As New tpwebconfig.CnfdataControllerPortTypeClient
                Dim answ As String() = client.getPullNormVersion(SM.CurrentUser.SID, SM.ComputerID, id)
                If answ(0) = 0 Then
                    ShowError(answ(1))
                End If
                ' Element 1 holds the version on success. Status 0 never gets here, because
                ' ShowError throws.
                Return answ(1)
            End Using
        Catch ex As System.Net.WebException
            ServiceIsDead(ex.ToString)
            Return String.Empty
        End Try

    End Function

    Public Shared Function IsPulNormExist(id As Integer) As Boolean
        GlobalLogger.Log("Обращение к серверу: проверка существования справочника нормативов", , GlobalLogger.Messages.LogLevel.Info)
        Try
            Using client As New tpwebconfig.CnfdataControllerPortTypeClient
                Dim answ As String() = client.isPullNormExist(SM.CurrentUser.SID, SM.ComputerID, id)
                If answ(0) = 1 Then
                    If answ(1) = 1 Then
                        Return True
                    Else
                        Return False
                    End If

                ElseIf answ(0) = 0 Then
                    ShowError(answ(1))

                End If
            End Using
        Catch ex As System.Net.WebException
            ' As in isConfExist, falling out of the handler, or any status other than 0 or 1,
            ' returns False.
            ServiceIsDead(ex.ToString)

        End Try
    End Function

    Public Shared Function GetPulNormList() As String()
        GlobalLogger.Log("Обращение к серверу: загрузка списка справочников нормативов", , GlobalLogger.Messages.LogLevel.Info)
        Try
            Using client As New tpwebconfig.CnfdataControllerPortTypeClient
                Try
                    ' The list is requested for the active project, which may first be registered
                    ' on the server by GetProjectId.
                    Dim answ As String() = client.getPullNormList(SM.CurrentUser.SID, SM.ComputerID, GetProjectId)
                    If answ(0) = 0 Then
                        ShowError(answ(1))
                    End If
                    Return answ
                Catch ex As Exception
                    Return Nothing
                End Try

            End Using
        Catch ex As System.Net.WebException
            ServiceIsDead(ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Refreshes the cached reference-book list of the active project. An empty fetch removes the
    ''' entry, so LoadPulNormList will ask the server again.
    ''' </summary>
    Private Shared Sub UpdateLocalPulNormList()
        Dim pr = GetProjectId()
        Dim answ = GetPulNormList()
        If answ Is Nothing Then
            ConfigManager.PulNormListCollection.Remove(pr)
        ElseIf ConfigManager.PulNormListCollection.ContainsKey(pr) Then
            ConfigManager.PulNormListCollection(pr) = answ
        Else
            ConfigManager.PulNormListCollection.Add(pr, answ)
        End If
    End Sub

    Public Shared Function LoadPulNormList()
        Dim pr = GetProjectId()
        Dim answ
        ' The list is cached per project id. It is refreshed only by UpdateLocalPulNormList, which
        ' runs after a new reference book is saved or one is deleted; a refresh that gets no list
        ' drops it, and the next call fetches it again.
        If ConfigManager.PulNormListCollection.ContainsKey(pr) Then
            answ = ConfigManager.PulNormListCollection(pr)
        Else
            answ = GetPulNormList()
            If answ IsNot Nothing Then ConfigManager.PulNormListCollection.Add(pr, answ)
        End If
        Dim result As New List(Of Object)
        ' Element 1 carries the ids and element 2 the names, each joined with "::" in matching
        ' order. For example, "5::7" and "A::B" give items (5, "A") and (7, "B"). An empty id
        ' string gives an empty list.
        If answ IsNot Nothing AndAlso answ(1) <> "" Then
            Dim seps = New String() {"::"}
            Dim ids = answ(1).Split(seps, StringSplitOptions.None)
            Dim names = answ(2).Split(seps, StringSplitOptions.None)
            For i = 0 To ids.Length - 1
                result.Add(New PulNormItem(CInt(ids(i)), CStr(names(i))))
            Next
        End If

        Return result
    End Function

    ''' <summary>
    ''' Uploads reference-book text and returns its server id, or an empty string if the connection
    ''' fails. fileName is late-bound and must expose id and name members. An existing id is updated
    ''' in place; otherwise the book is added under the active project.
    ''' </summary>
    Public Shared Function SavePulNorm(value As String, fileName As Object) As String
        GlobalLogger.Log("Обращение к серверу: сохранение справочника нормативов", , GlobalLogger.Messages.LogLevel.Info)
        Try
            Dim content = Convert.ToBase64String(Encoding.UTF8.GetBytes(value))
            Using client As New tpwebconfig.CnfdataControllerPortTypeClient
                Dim resp As Object
                If IsPulNormExist(fileName.id) Then
                    resp = client.updatePullNorm(SM.CurrentUser.SID, SM.ComputerID, fileName.id, content, fileName.name)
                    If resp(0) = EnumWSResponse.WsError Then
                        ShowError(resp(1))
                    End If
                Else
                    resp = client.addPullNorm(SM.CurrentUser.SID, SM.ComputerID, GetProjectId(), content, fileName.name)
                    If resp(0) = EnumWSResponse.WsError Then
                        ShowError(resp(1))
                    End If
                    ' Only an add changes the set of books, so only this branch refreshes the
                    ' cached list.
                    UpdateLocalPulNormList()
                End If
                ' Element 1 of the response is used as the book's id and element 2 as its version,
                ' so the saved text is cached without another download.
                ConfigManager.PulNormCollection(resp(1)) = New PulNormData(resp(2), value)
                Return resp(1)
            End Using
        Catch ex As System.Net.WebException
            ServiceIsDead(ex.ToString)
            Return String.Empty
        End Try
    End Function

    Public Shared Sub DeletePulNorm(id As Integer)
        GlobalLogger.Log("Обращение к серверу: удаление справочника нормативов", , GlobalLogger.Messages.LogLevel.Info)
        Try
            Using client As New tpwebconfig.CnfdataControllerPortTypeClient
                Dim answ As String() = client.delPullNorm(SM.CurrentUser.SID, SM.ComputerID, id)
                If answ(0) = 0 Then
                    ShowError(answ(1))
                End If
                ' Runs after a status-0 ShowError only if it did not throw. With the default flag
                ' it throws, so the list is refreshed only after a successful deletion.
                UpdateLocalPulNormList()
            End Using
        Catch ex As System.Net.WebException
            ServiceIsDead(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Sends a bug report through the project client. Status 1 returns 0, and status 0 returns
    ''' element 1 converted to Integer. There is no WebException handler here, so connection
    ''' failures reach the caller.
    ''' </summary>
    Public Shared Function AddBugMessage(title As String, detailedDescription As String, Optional projectId As Integer = 11, Optional assignedUser As Integer = 35) As Integer
        Using client As New microsoftproject.ProjectControllerPortTypeClient
            Dim result = client.addBugMessage(SM.CurrentUser.Login, SM.CurrentUser.SID, "", projectId, 4, 34, title, detailedDescription, 33, 16, 13, 2, 2, assignedUser)
            If result(0) = 1 Then Return 0
            If result(0) = 0 Then Return result(1)
        End Using
    End Function


    Public Shared Function СheckUserPhone() As Boolean
        Try
            Using client As New microsoftproject.ProjectControllerPortTypeClient
                Dim result = client.checkUserPhone(SM.CurrentUser.SID)
                ' With status 1, element 1 is a 0/1 flag. Another flag value, or a WebException,
                ' leaves the Boolean default False. Any other status throws through ShowError.
                If result(0) = 1 Then
                    If result(1) = 0 Then
                        Return False
                    ElseIf result(1) = 1 Then
                        Return True
                    End If
                Else
                    ShowError(result(1))
                End If
            End Using
        Catch ex As System.Net.WebException
            ServiceIsDead(ex.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Returns the server response on status 1. Otherwise ShowError throws, or Nothing is returned
    ''' after a WebException.
    ''' </summary>
    Public Shared Function UpdateUserPhone(phone As String) As String()
        Try
            Using client As New microsoftproject.ProjectControllerPortTypeClient
                Dim result = client.updateUserPhone(SM.CurrentUser.SID, phone)
                If result(0) = 1 Then
                    Return result
                Else
                    ShowError(result(1))
                End If
            End Using
        Catch ex As System.Net.WebException
            ServiceIsDead(ex.ToString)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Only marks settings as not stored on the server. CheckLocalMode then never offers to
    ''' reconnect.
    ''' </summary>
    Public Shared Sub LoadCommonSettings()
        SM.IsSettingsInWeb = False
    End Sub

    ''' <summary>
    ''' Pings both services. A WebException from either one returns False and leaves every other
    ''' state unchanged.
    ''' </summary>
    Public Shared Function CheckWebService() As Boolean

        Try
            Using client As New microsoftproject.ProjectControllerPortTypeClient
                client.AreYouAlive()
            End Using
            Using client As New tpwebconfig.CnfdataControllerPortTypeClient
                client.AreYouAlive()
            End Using
            CheckWebService = True
            SM.UseLocalMode = False
            ' Authorization is needed only when there is no current user or no SID, because every
            ' other call in this class sends SM.CurrentUser.SID.
            If SM.CurrentUser Is Nothing OrElse SM.CurrentUser.SID = String.Empty Then
                User.Autoriz()
            End If
            ' Main configs are loaded only after both pings succeed and local mode is cleared.
            ConfigManager.LoadMainConfigs()
        Catch ex As System.Net.WebException
            CheckWebService = False
        End Try

    End Function

    ''' <summary>
    ''' Receives the exception text from each WebException handler in this class. Its body does
    ''' nothing, so callers see only the handlers' fallback values.
    ''' </summary>
    Public Shared Sub ServiceIsDead(ex As String)
    End Sub

    Public Shared Function CheckLocalMode() As Boolean
        CheckLocalMode = True
        ' The user is asked only when both local mode and server-stored settings are on. The
        ' result is False if the user declines or the reconnect fails; in every other case it is
        ' True.
        If SM.UseLocalMode And SM.IsSettingsInWeb Then
            If MsgBox("В данный момент вы не подключены к серверу. Попробовать подключить?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If WebServiceManager.CheckWebService() Then
                    MsgBox("Подключение удалось")
                Else

                    MsgBox("Сервер недоступен")
                    CheckLocalMode = False
                End If
            Else
                CheckLocalMode = False
            End If
        End If
    End Function


    ''' <summary>
    ''' Maps a server error code to its resource message. A code with no case leaves s empty. With
    ''' throwEx left True, which is how every call in this class uses it, the call always ends in an
    ''' exception, so code after such a call runs only on success.
    ''' </summary>
    Public Shared Function ShowError(code As Integer, Optional throwEx As Boolean = True) As String
        Dim s As String = ""
        Select Case code
            Case EnumWSError.WsFieldEmpty
                s = My.Resources.messages.WsFieldEmpty
            Case EnumWSError.WsSIDNotFound
                s = My.Resources.messages.WsSIDNotFound
            Case EnumWSError.WsSIDOutDated
                s = My.Resources.messages.WsSIDOutDated
            Case EnumWSError.WsIpConflict
                s = My.Resources.messages.WsIpConflict
            Case EnumWSError.WsLicenseNotFound
                s = My.Resources.messages.WsLicenseNotFound
            Case EnumWSError.WsAccessDenied
                s = My.Resources.messages.WsAccessDenied
            Case EnumWSError.WsCantSave
                s = My.Resources.messages.WsCantSave
            Case EnumWSError.WsWrongConfigType
                s = My.Resources.messages.WsWrongConfigType

            Case EnumWSError.WsConfigTypeNotFound
                s = My.Resources.messages.WsConfigTypeNotFound


            Case EnumWSError.WsCompanyNotFound
                s = My.Resources.messages.WsCompanyNotFound
            Case EnumWSError.WsConfigNotFound
                s = My.Resources.messages.WsConfigNotFound
            Case EnumWSError.WsSIDSaveError
                s = My.Resources.messages.WsSIDSaveError
            Case EnumWSError.WsSIDCreateError
                s = My.Resources.messages.WsSIDCreateError
            Case EnumWSError.WsTemplateNotFound
                s = My.Resources.messages.WsTemplateNotFound
            Case EnumWSError.WsUserNotFound
                s = My.Resources.messages.WsUserNotFound
            ' This code always throws, even when throwEx is False.
            Case EnumWSError.WsUserDuplicate
                Throw New Exception(My.Resources.messages.WsUserDuplicate)
        End Select
        If throwEx Then
            Throw New Exception(s)
        Else
            Return s
        End If

    End Function


End Class
