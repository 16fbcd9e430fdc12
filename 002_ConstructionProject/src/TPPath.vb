Imports Microsoft.Win32
Imports Microsoft.Office.Core
''' <summary>
''' Resolves where settings, templates, portfolios, inboxes, logs and tracking files live. An empty
''' DirectorySharingPath means local mode. Most getters create their folder as a side effect, so
''' even reading a path touches the file system.
''' </summary>
Public Class TPPath

    Friend Const LocalFieldSettingsFolder As String = "FieldSettings"
    ''' <summary>
    ''' get synevik directory path
    ''' </summary>
    Friend Shared SyneVikPath As String = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location)
    ''' <summary>
    ''' CurrentUserApplicationData adds company, product and version subfolders under the roaming
    ''' profile. AppDataUser below is the plain roaming folder.
    ''' </summary>
    Friend Shared AppData As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
    Friend Shared AppDataUser As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
    ''' <summary>
    ''' This is filled from SM.RegDirectorySharingPath only inside SharedLocalSettingsPath.
    ''' LocalSettingsPath and the sharing-folder getters read it as it stands, so they see local
    ''' mode until that getter has run once.
    ''' </summary>
    Friend Shared DirectorySharingPath As String = String.Empty
    ''' <summary>
    ''' For example, "&lt;roaming&gt;\&lt;TurboPlanner string&gt;\Settings".
    ''' </summary>
    Friend Shared DefaultSettingsPath As String = String.Format("{0}\{1}\{2}", AppDataUser, My.Resources.strings.TurboPlanner, "Settings")

    ''' <summary>
    ''' custom fields xml file name
    ''' </summary>
    Friend Shared cfSettingsXml As String = "CustomFieldSet.xml"

    ''' <summary>
    ''' Копирование файлов и вложенных папок
    ''' </summary>
    ''' <param name="sourcePath"></param>
    ''' <param name="destPath"></param>
    ''' <remarks></remarks>
    Friend Shared Sub CopyDirectory(ByVal sourcePath As String, ByVal destPath As String)
        ' Создаем директорию назначения, если она не существует
        If Not IO.Directory.Exists(destPath) Then
            IO.Directory.CreateDirectory(destPath)
        End If

        ' Копируем все файлы из директории источника
        For Each filePath As String In IO.Directory.GetFiles(sourcePath)
            Dim fileName As String = IO.Path.GetFileName(filePath)
            Dim destFilePath As String = IO.Path.Combine(destPath, fileName)
            ' File.Copy without overwrite throws if the target file exists, so the destination is
            ' expected to be new or empty.
            IO.File.Copy(filePath, destFilePath) ' Копируем файл в директорию назначения
        Next

        ' Рекурсивно копируем все вложенные папки
        For Each subDirectoryPath As String In IO.Directory.GetDirectories(sourcePath)
            Dim subDirectoryName As String = IO.Path.GetFileName(subDirectoryPath)
            Dim destSubDirectoryPath As String = IO.Path.Combine(destPath, subDirectoryName)
            ' Each level creates its own destination folder on entry, so the copy is depth-first.
            CopyDirectory(subDirectoryPath, destSubDirectoryPath) ' Рекурсивный вызов для вложенной папки
        Next
    End Sub

    ''' <summary>
    ''' Удаление папки
    ''' </summary>
    ''' <param name="dirPath"></param>
    ''' <remarks></remarks>
    Friend Shared Sub DeleteDirectory(dirPath As String)
        ' A missing folder is a no-op. One file that cannot be deleted throws and leaves the tree
        ' partly removed.
        If IO.Directory.Exists(dirPath) Then
            ' Получить список всех файлов в директории
            Dim filePaths() As String = System.IO.Directory.GetFiles(dirPath)
            Dim i As Integer
            ' Удалить каждый файл в директории
            For i = 0 To filePaths.Length - 1
                System.IO.File.Delete(filePaths(i))
            Next

            ' Получить список всех вложенных директорий в директории
            Dim subDirs() As String = System.IO.Directory.GetDirectories(dirPath)

            ' Рекурсивно удалить каждую вложенную директорию
            For Each subDir As String In subDirs
                ' Subfolders are emptied first because the final Directory.Delete is non-recursive
                ' and needs an empty folder.
                DeleteDirectory(subDir)
            Next

            ' Удалить саму директорию
            System.IO.Directory.Delete(dirPath)
        End If
    End Sub

    Public Shared Function GetSyneVikPath() As String
        Try
            ' текущая директория исполняемого файла SyneVik
            Dim assembly = System.Reflection.Assembly.GetExecutingAssembly()
            ' CodeBase is a file URI pointing at the original load location. LocalPath turns it
            ' into a plain path, unlike Location, which may point into a shadow-copy cache.
            Dim path = New Uri(assembly.CodeBase)
            Return System.IO.Path.GetDirectoryName(path.LocalPath)
        Catch
            ' Any failure yields "" instead of an exception, so callers must handle an empty path.
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' default TurboPlanner settings path
    ''' </summary>
    Friend Shared ReadOnly Property LocalSettingsPath As String
        Get
            ' _LocalSettingsPath
            Dim _LocalSettingsPath As String
            If String.IsNullOrEmpty(DirectorySharingPath) Then
                ' In local mode the registry value wins and DefaultSettingsPath is the fallback.
                ' This branch never creates the folder.
                _LocalSettingsPath = CStr(My.Computer.Registry.GetValue(TPRegistry.appRegistryKey, SM.RegSettingsFolder, ""))
                If String.IsNullOrEmpty(_LocalSettingsPath) Then _LocalSettingsPath = DefaultSettingsPath
            Else
                ' This is the legacy shared folder used before per-user folders existed.
                Dim _OldLocalSettingsPath As String = String.Format("{0}\{1}", DirectorySharingPath, "Settings\User")
                ' Для каждого пользователя создается своя папка в Settings
                If SM.CurrentUser IsNot Nothing Then
                    ' For example, "<share>\Settings\<login>".
                    _LocalSettingsPath = String.Format("{0}\{1}\{2}", DirectorySharingPath, "Settings", SM.CurrentUser.Login)
                    If Not IO.Directory.Exists(_LocalSettingsPath) Then
                        IO.Directory.CreateDirectory(_LocalSettingsPath)
                        ' Migration runs only when the per-user folder is first created. A login
                        ' of "User" gives the same path as the old folder, so it must not be
                        ' copied onto itself and deleted.
                        If IO.Directory.Exists(_OldLocalSettingsPath) And SM.CurrentUser.Login <> "User" Then
                            ' Удаляем старую папку не переименовывая во избежания старта приложения Excel
                            ' которое происходит при переименовании
                            ' Выполняеться копирование на случай если папка не была удалена (не закрыт Mpp, откуда взят skype)
                            Try
                                ' Copying before deleting means that if the delete fails part-way,
                                ' for example on a locked file, the settings already exist in the
                                ' new folder.
                                Try
                                    CopyDirectory(_OldLocalSettingsPath, _LocalSettingsPath)
                                Catch
                                    ' A partial copy is removed so the folder is created and the
                                    ' migration runs again on a later call; until then the old
                                    ' folder, still complete, is used.
                                    Dim _PartialPath As String = _LocalSettingsPath
                                    _LocalSettingsPath = _OldLocalSettingsPath
                                    DeleteDirectory(_PartialPath)
                                    Throw
                                End Try
                                DeleteDirectory(_OldLocalSettingsPath)
                            Catch ex As Exception
                                Misc.ShowExtError("", ex.ToString)
                            End Try
                        End If
                    End If
                Else
                    ' SyneVik только учавствует в совместных процессах
                    _LocalSettingsPath = _OldLocalSettingsPath
                    ' With no current user, everyone shares the legacy folder.
                    If Not IO.Directory.Exists(_LocalSettingsPath) Then
                        IO.Directory.CreateDirectory(_LocalSettingsPath)
                    End If
                End If
            End If
            Return _LocalSettingsPath
        End Get
    End Property

    '''<summary>
    ''' shared TurboPlanner settings path
    '''</summary>
    Friend Shared ReadOnly Property SharedLocalSettingsPath As String
        Get
            ' _SharedLocalSettingsPath
            If DirectorySharingPath = String.Empty Then DirectorySharingPath = SM.RegDirectorySharingPath
            Dim _SharedLocalSettingsPath As String
            ' Beyond this point DirectorySharingPath has been loaded if it was empty. This getter
            ' is the only shown place that loads it.
            If String.IsNullOrEmpty(DirectorySharingPath) Then
                _SharedLocalSettingsPath = CStr(My.Computer.Registry.GetValue(TPRegistry.appRegistryKey, SM.RegSharedSettingsFolder, ""))
                If String.IsNullOrEmpty(_SharedLocalSettingsPath) Then _SharedLocalSettingsPath = DefaultSettingsPath
            Else
                ' In shared mode all users share this folder, which is the parent of the per-user
                ' folders from LocalSettingsPath.
                _SharedLocalSettingsPath = String.Format("{0}\{1}", DirectorySharingPath, "Settings")
            End If
            Try
                If Not IO.Directory.Exists(_SharedLocalSettingsPath) Then IO.Directory.CreateDirectory(_SharedLocalSettingsPath)
            Catch ex As Exception
                ' Failure to create the folder, for example on an unreachable share, only prompts
                ' for a new sharing folder. The path computed before the dialog is still returned
                ' and may not exist.
                MsgBox(String.Format(My.Resources.messages.Path_Selected,
                                     _SharedLocalSettingsPath, vbNewLine))
                Dim _DirectorySharing As New DirectorySharing
                _DirectorySharing.ShowDialog()
            End Try
            Return _SharedLocalSettingsPath
        End Get
    End Property

    ''' <summary>
    ''' ExcelSchemas.xml (Templates/.../Settings) path
    ''' </summary>
    Friend Shared ReadOnly Property ExcelSchemasPath() As String
        Get
            ' This is the same file that SchemaPath returns.
            Return SharedLocalSettingsPath & "\ExcelSchemas.xml"
        End Get
    End Property

    ''' <summary>
    ''' Get the Temp folder from the local application settings folder path
    ''' </summary>
    Friend Shared ReadOnly Property TempFolder As String
        Get
            ' _TempFolder
            Dim _TempFolder As String
            ' Windows accepts the forward slash, so "...\Settings/Temp" resolves normally.
            _TempFolder = String.Format("{0}/{1}", SharedLocalSettingsPath, "Temp")
            If Not IO.Directory.Exists(_TempFolder) Then
                IO.Directory.CreateDirectory(_TempFolder)
            End If
            Return _TempFolder
        End Get
    End Property

    ''' <summary>
    ''' get logs path
    ''' </summary>
    Friend Shared ReadOnly Property LogsPath As String
        Get
            ' _LogsPath
            Dim _LogsPath As Object = My.Computer.Registry.GetValue(TPRegistry.appRegistryKey, "LogsPath", Nothing)
            Dim result As String = ""

            ' GetValue returns the Nothing default when the key or the value is absent.
            If _LogsPath IsNot Nothing Then
                result = _LogsPath.ToString()
            End If

            If result = "" Then
                ' This gives "<AppData>\CPLogs".
                result = $"{AppData}\{"CPLogs"}"
                If Not IO.Directory.Exists(result) Then
                    Try
                        IO.Directory.CreateDirectory(result)
                    Catch ex As Exception

                    End Try
                End If
                ' The path is stored only once the folder exists, so a failed creation is retried
                ' next time. A stored value is returned later without checking that it exists.
                If IO.Directory.Exists(result) Then
                    My.Computer.Registry.SetValue(TPRegistry.appRegistryKey, "LogsPath", result)
                End If
            End If
            Return result
        End Get
    End Property

    ''' <summary>
    ''' Получение пути файла конфликтных контролов
    ''' </summary>
    Friend Shared ReadOnly Property LocalFieldSettingsPath() As String
        Get
            Dim _FieldSettingsPath As String = SharedLocalSettingsPath & "\" & LocalFieldSettingsFolder
            If Not IO.Directory.Exists(_FieldSettingsPath) Then IO.Directory.CreateDirectory(_FieldSettingsPath)
            Return _FieldSettingsPath
        End Get
    End Property

    ''' <summary>
    ''' ExcelSchemas.xml (Templates/.../Settings) path
    ''' </summary>
    Friend Shared ReadOnly Property SchemaPath() As String
        Get
            Return SharedLocalSettingsPath() & "\ExcelSchemas.xml"
        End Get
    End Property

    ''' <summary>
    ''' sky drive tracking file path
    ''' </summary>
    Friend Shared ReadOnly Property SkyDriveTrackingPath() As String
        Get
            ' The tracking files sit in the per-user settings folder, so in shared mode each login
            ' keeps its own set.
            Return LocalSettingsPath & "\SkyDriveTracking.xml"
        End Get
    End Property

    ''' <summary>
    ''' sp online tracking file path
    ''' </summary>
    Friend Shared ReadOnly Property SharepointOnlineTrackingPath() As String
        Get
            Return LocalSettingsPath & "\SharepointOnlineTracking.xml"
        End Get
    End Property

    ''' <summary>
    ''' sharepoint tracking file path
    ''' </summary>
    Friend Shared ReadOnly Property SharepointTrackingPath() As String
        Get
            Return LocalSettingsPath & "\SharepointTracking.xml"
        End Get
    End Property

    ''' <summary>
    ''' local folders tracking file path
    ''' </summary>
    Friend Shared ReadOnly Property LocalFoldersTrackingPath() As String
        Get
            Return LocalSettingsPath & "\LocalFoldersTracking.xml"
        End Get
    End Property

    ''' <summary>
    ''' custom fields set xml file path
    ''' </summary>
    Friend Shared ReadOnly Property GlobalFieldSettingsFile() As String
        Get
            Return SharedLocalSettingsPath() & "\" & cfSettingsXml
        End Get
    End Property

    ''' <summary>
    ''' timesheet periods xml file path
    ''' </summary>
    Friend Shared ReadOnly Property TimesheetPeriodsFile() As String
        Get
            Return SharedLocalSettingsPath() & "\" & "TimesheetPeriods.xml"
        End Get
    End Property

    ''' <summary>
    ''' mpp.xml file path
    ''' </summary>
    Friend Shared ReadOnly Property SmetaXmlPath() As String
        Get
            ' The full file name including its extension is kept. For example, "plan.mpp" becomes
            ' "<settings>\plan.mpp.xml".
            Return LocalSettingsPath() & IO.Path.DirectorySeparatorChar & IO.Path.GetFileName(SM.SmetaFilePath) & ".xml"
        End Get
    End Property

    ''' <summary>
    ''' constructionproject.mpp.xml file path
    ''' </summary>
    Friend Shared ReadOnly Property SmetaTemplateXmlPath() As String
        Get
            Return LocalSettingsPath() & IO.Path.DirectorySeparatorChar & SM.SmetaTemplateXmlFileName & ".xml"
        End Get
    End Property

    ''' <summary>
    ''' get Templates folder path
    ''' </summary>
    Public Shared ReadOnly Property TemplatesLocation() As String
        Get
            ' The sharing-folder getters do not load DirectorySharingPath themselves. They depend
            ' on SharedLocalSettingsPath having run.
            Dim ret As String = String.Format("{0}\{1}", DirectorySharingPath, My.Resources.strings.Path_Template)
            If Not IO.Directory.Exists(ret) Then IO.Directory.CreateDirectory(ret)
            Return ret
        End Get
    End Property

    ''' <summary>
    ''' get longterm projects folder path
    ''' </summary>
    Public Shared ReadOnly Property ProjPortfolioFolder() As String
        Get
            ' _ProjPortfolioFolder
            Dim _ProjPortfolioFolder As String
            Dim _orig As String = String.Format("{0}\{1}", DirectorySharingPath, My.Resources.strings.Path_ProjPortfolio)
            Dim _New As String = String.Format("{0}\{1}", DirectorySharingPath, My.Resources.strings.Path_ProjPortfolioNew)

            ' An existing folder under the old name is preferred. The new name is created only
            ' when neither folder exists.
            If IO.Directory.Exists(_orig) Then
                _ProjPortfolioFolder = _orig
            ElseIf IO.Directory.Exists(_New) Then
                _ProjPortfolioFolder = _New
            Else
                ' _Orig dont exists, _New dont exists
                IO.Directory.CreateDirectory(_New)
                _ProjPortfolioFolder = _New
            End If

            Return _ProjPortfolioFolder
        End Get
    End Property

    ''' <summary>
    ''' get schema template folder path
    ''' </summary>
    Public Shared ReadOnly Property SchemaTemplateFolder() As String
        Get
            ' _SchemaTemplateFolder
            Dim _SchemaTemplateFolder As String
            _SchemaTemplateFolder = String.Format("{0}\{1}", DirectorySharingPath, My.Resources.strings.Path_SchemaTemplate)
            If Not IO.Directory.Exists(_SchemaTemplateFolder) Then
                IO.Directory.CreateDirectory(_SchemaTemplateFolder)
            End If
            Return _SchemaTemplateFolder
        End Get
    End Property

    ''' <summary>
    ''' get schema import export folder path
    ''' </summary>
    Public Shared ReadOnly Property SchemaImportExportFolder() As String
        Get
            ' _SchemaImportExportFolder
            Dim _SchemaImportExportFolder As String
            _SchemaImportExportFolder = String.Format("{0}\{1}", DirectorySharingPath, My.Resources.strings.Path_SchemaImportExport)
            If Not IO.Directory.Exists(_SchemaImportExportFolder) Then
                IO.Directory.CreateDirectory(_SchemaImportExportFolder)
            End If
            Return _SchemaImportExportFolder
        End Get
    End Property

    ''' <summary>
    ''' get inbox folder path
    ''' </summary>
    Public Shared ReadOnly Property InboxFolderPath() As String
        Get
            ' _InboxFolderPath
            ' username
            Dim _un As String = String.Empty
            ' With no current user the path ends in "\" and is the Users folder itself, the same
            ' as LFFolderPath.
            If SM.CurrentUser IsNot Nothing Then _un = String.Format("{0}", SM.CurrentUser.Login)
            Dim _InboxFolderPath As String = String.Format("{0}\{1}\{2}", DirectorySharingPath, My.Resources.strings.Users, _un)
            If Not IO.Directory.Exists(_InboxFolderPath) Then
                IO.Directory.CreateDirectory(_InboxFolderPath)
            End If
            Return _InboxFolderPath
        End Get
    End Property

    ''' <summary>
    ''' Get Local Folders Path
    ''' </summary>
    Public Shared ReadOnly Property LFFolderPath() As String
        Get
            ' _LFFolderPath
            Dim _LFFolderPath As String = String.Format("{0}\{1}\", DirectorySharingPath, My.Resources.strings.Users)

            ' The trailing separator lets callers append a name directly.
            If Not IO.Directory.Exists(_LFFolderPath) Then
                IO.Directory.CreateDirectory(_LFFolderPath)
            End If

            Return _LFFolderPath
        End Get
    End Property

    ''' <summary>
    ''' get constructiontemplate.mpt file path
    ''' </summary>
    Friend Shared ReadOnly Property ConstructionTemplatePath() As String
        Get
            ' Only the Templates folder is created here, never the .mpt file.
            Return TemplatesLocation() & IO.Path.DirectorySeparatorChar & SM.ConstructionTemplate & ".mpt"
        End Get
    End Property

    Friend Shared ReadOnly Property STMFolderPath() As String
        Get
            ' Only the portfolio folder is created. The STM subfolder itself is not.
            Return ProjPortfolioFolder() & IO.Path.DirectorySeparatorChar & SM.STMFolder
        End Get
    End Property

End Class
