' Keeps a table of named configurations, each with a file name, a scope (user, org or project) and
' a display label, and reads or writes them as XML documents, data objects or XmlSerializer
' objects. Each load and save method checks SM.IsSettingsInWeb on every call and then goes either
' to WebServiceManager by config name or to the local file system by file name. The shared
' constructor fills configsCollection once, and LoadConfigsToLocal and LoadConfigsToGlobal walk
' that table to copy web copies of user-scoped or org-scoped configs into local folders.
' CopyConfFromDistr seeds the shared settings folder from installation files and gives some files
' the names the rest of the code expects.
Option Strict Off
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports System.Xml
Imports System.Xml.Serialization

''' <summary>
''' Key strings whose values equal the keys that ConfigManager registers in configsCollection.
''' LocalCustomFieldSet is the one constant here that has no entry in that table.
''' </summary>
Public Class ConfigsNames

    '' user config files
    Public Const UserSettings = "UserSettings"
    Public Const LocalFoldersTracking = "LocalFoldersTracking"
    Public Const SkyDriveTracking = "SkyDriveTracking"
    Public Const SharepointTracking = "SharepointTracking"
    Public Const SharepointOnlineTracking = "SharepointOnlineTracking"
    Public Const List = "List"
    Public Const IncomingDocs = "IncomingDocs"
    Public Const idStorage = "idStorage"
    Public Const LocalCustomFieldSet = "LocalCustomFieldSet"

    '' org config files
    Public Const OrgSettings = "OrgSettings"
    Public Const CustomFieldSet = "CustomFieldSet"
    Public Const ExcelSchemas = "ExcelSchemas"
    Public Const TimesheetPeriods = "TimesheetPeriods"

    '' project config files
    Public Const PulNorm = "PulNorm"
    Public Const CustomFields = "CustomFields"
    Public Const VisualColumns = "VisualColumns"

End Class

Public Class ConfigManager
    ''' <summary>
    ''' Keyed by confName. Dictionary.Add throws on a duplicate key, so every key added in the
    ''' shared constructor must be distinct.
    ''' </summary>
    Public Shared configsCollection As New Dictionary(Of String, ConfigsCollection)
    Public Shared PulNormCollection As New Dictionary(Of Integer, PulNormData)
    Public Shared PulNormListCollection As New Dictionary(Of String, Object)

    ''' <summary>
    ''' Runs once, before the first use of any shared member of ConfigManager, so the table is
    ''' always filled before LoadConfigsToLocal or LoadConfigsToGlobal walk it.
    ''' </summary>
    Shared Sub New()
        ' UserSettings and OrgSettings get the same file name from the resource string. Only their
        ' scope differs, and the two local copy methods write them to different folders.
        configsCollection.Add("UserSettings", New ConfigsCollection("UserSettings", String.Format("{0}.xml", My.Resources.ObjectDependentStrings.settingsLocation), EnumConfigDestination.user.ToString, "Настройки"))
        configsCollection.Add("LocalFoldersTracking", New ConfigsCollection("LocalFoldersTracking", "LocalFoldersTracking.xml", EnumConfigDestination.user.ToString, "Список обменных форм (локальные папки)"))
        configsCollection.Add("SkyDriveTracking", New ConfigsCollection("SkyDriveTracking", "SkyDriveTracking.xml", EnumConfigDestination.user.ToString, "Список обменных форм (SkyDrive)"))
        configsCollection.Add("SharepointTracking", New ConfigsCollection("SharepointTracking", "SharepointTracking.xml", EnumConfigDestination.user.ToString, "Список обменных форм (Sharepoint)"))
        configsCollection.Add("SharepointOnlineTracking", New ConfigsCollection("SharepointOnlineTracking", "SharepointOnlineTracking.xml", EnumConfigDestination.user.ToString, "Список обменных форм (Sharepoint Online)"))
        configsCollection.Add("List", New ConfigsCollection("List", "list.xml", EnumConfigDestination.user.ToString, "list.xml"))
        configsCollection.Add("IncomingDocs", New ConfigsCollection("IncomingDocs", "IncomingDocs.xml", EnumConfigDestination.user.ToString, "IncomingDocs"))
        ' This entry has a .bin name but user scope, so LoadConfigsToLocal writes its web content
        ' as text, just like the XML entries.
        configsCollection.Add("idStorage", New ConfigsCollection("idStorage", "idStorage.bin", EnumConfigDestination.user.ToString, "idStorage"))

        configsCollection.Add("OrgSettings", New ConfigsCollection("OrgSettings", String.Format("{0}.xml", My.Resources.ObjectDependentStrings.settingsLocation), EnumConfigDestination.org.ToString, "Настройки"))
        configsCollection.Add("CustomFieldSet", New ConfigsCollection("CustomFieldSet", "CustomFieldSet.xml", EnumConfigDestination.org.ToString, "Настройки полей"))
        configsCollection.Add("ExcelSchemas", New ConfigsCollection("ExcelSchemas", "ExcelSchemas.xml", EnumConfigDestination.org.ToString, "Обменные формы"))
        configsCollection.Add("TimesheetPeriods", New ConfigsCollection("TimesheetPeriods", "TimesheetPeriods.xml", EnumConfigDestination.org.ToString, "Периоды"))

        configsCollection.Add("PulNorm", New ConfigsCollection("PulNorm", "ПулНорм.xml", EnumConfigDestination.project.ToString, "Пул нормативов"))
        configsCollection.Add("CustomFields", New ConfigsCollection("CustomFields", "CustomFields.xml", EnumConfigDestination.project.ToString, "Данные проекта"))
        configsCollection.Add("VisualColumns", New ConfigsCollection("VisualColumns", "VisualColumns.xml", EnumConfigDestination.project.ToString, "Визуальные колонки"))

    End Sub

    ''' <summary>
    ''' In web mode fileName is ignored and the XML text is sent under configName. In local mode
    ''' configName is ignored. Exceptions are not caught and reach the caller.
    ''' </summary>
    Public Shared Sub SaveXmlDoc(fileName As String, configName As String, ByRef doc As XmlDocument)
        If SM.IsSettingsInWeb Then
            Dim writer As New StringWriter
            Dim xmlWriter As XmlWriter = XmlWriter.Create(writer)
            doc.Save(xmlWriter)
            WebServiceManager.SaveConfig(configName, writer.ToString, "")
        Else
            doc.Save(fileName)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors SaveXmlDoc. A missing file, a missing web config or malformed XML throws to the
    ''' caller.
    ''' </summary>
    Public Shared Sub LoadXmlDoc(filename As String, configName As String, ByRef doc As XmlDocument)
        If SM.IsSettingsInWeb Then
            doc.LoadXml(WebServiceManager.LoadConfigText(configName, ""))
        Else
            doc.Load(filename)
        End If
    End Sub

    ''' <summary>
    ''' The function has no As clause, so under Option Strict Off it returns Object. That is the web
    ''' service's result in web mode and Nothing when saving locally. filename is passed to
    ''' SavePulNorm unchanged.
    ''' </summary>
    Public Shared Function SaveNormsXmlDoc(filename As Object, ByRef doc As XmlDocument)
        If SM.IsSettingsInWeb Then
            Dim writer As New StringWriter
            Dim xmlWriter As XmlWriter = XmlWriter.Create(writer)
            doc.Save(xmlWriter)
            Return WebServiceManager.SavePulNorm(writer.ToString, filename)
        Else
            doc.Save(filename)
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' filename is used two ways. In web mode its id member is read late-bound, so the argument
    ''' needs an id member or a MissingMemberException is thrown at run time. In local mode the same
    ''' object is handed to doc.Load, so there it must be a path or a stream.
    ''' </summary>
    Public Shared Sub LoadNormsXmlDoc(filename As Object, ByRef doc As XmlDocument)
        If SM.IsSettingsInWeb Then
            doc.LoadXml(WebServiceManager.LoadPulNormText(filename.id))
        Else
            doc.Load(filename)
        End If
    End Sub

    ''' <summary>
    ''' doc is late-bound and needs a WriteXml overload for a TextWriter and another for a path
    ''' string, as DataSet and DataTable have. The StringWriter is closed before ToString, which
    ''' still returns the buffered text.
    ''' </summary>
    Public Shared Sub SaveDataST(fileName As String, configName As String, ByRef doc As Object)
        If SM.IsSettingsInWeb Then
            Dim writer As New StringWriter
            doc.WriteXml(writer)
            writer.Close()
            WebServiceManager.SaveConfig(configName, writer.ToString, "")
        Else
            doc.WriteXml(fileName)
        End If
    End Sub

    ''' <summary>
    ''' Every exception is swallowed. A missing file, an absent web config or bad XML leaves doc as
    ''' it was, or partly filled, and the caller gets no signal.
    ''' </summary>
    Public Shared Sub LoadDataST(filename As String, configName As String, ByRef doc As Object)

        Try
            If SM.IsSettingsInWeb Then
                Dim answer As String = WebServiceManager.LoadConfigText(configName, "")
                doc.ReadXml(New StringReader(answer))
            Else
                doc.ReadXml(filename)
            End If
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' The object is serialized before anything is stored, so a serialization error returns False
    ''' with nothing written. Any failure later, in the web call, in creating the folder or in
    ''' writing the file, also returns False instead of throwing.
    ''' </summary>
    Public Shared Function SaveObj(filename As String, configName As String, ByRef obj As Object, type As Type) As Boolean

        Try
            Dim writer As New StringWriter
            Dim serializer As New XmlSerializer(type)
            serializer.Serialize(writer, obj)

            If SM.IsSettingsInWeb Then
                WebServiceManager.SaveConfig(configName, writer.ToString, "")

            Else
                ' The folder is created when missing, so the first save on a fresh machine
                ' succeeds.
                If Not Directory.Exists(Path.GetDirectoryName(filename)) Then
                    Directory.CreateDirectory(Path.GetDirectoryName(filename))
                End If
                File.WriteAllText(filename, writer.ToString)

            End If
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' fromFile forces the local file even when settings live on the web. On any failure obj keeps
    ''' its previous value and the result is False. On success the caller's variable receives the
    ''' new instance, because obj is ByRef.
    ''' </summary>
    Public Shared Function LoadObj(filename As String, configName As String, ByRef obj As Object, type As Type, Optional fromFile As Boolean = False) As Boolean
        Try
            Dim answer As String
            If SM.IsSettingsInWeb And Not fromFile Then

                If WebServiceManager.isConfExist(configName, "") Then
                    answer = WebServiceManager.LoadConfigText(configName, "")
                Else
                    ' A missing web config is turned into an exception, so it ends in the same
                    ' False path as a missing local file.
                    Throw New FileNotFoundException
                End If

            Else
                answer = File.ReadAllText(filename)

            End If
            Dim reader As New StringReader(answer)

            Dim serializer As New XmlSerializer(type)
            obj = serializer.Deserialize(reader)
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Checks the web config by name or the local file by path, following the same mode switch as
    ''' the loaders.
    ''' </summary>
    Public Shared Function IsFileExist(filename As String, configName As String) As Boolean
        Dim result As Boolean
        If SM.IsSettingsInWeb Then
            result = WebServiceManager.isConfExist(configName, "")
        Else
            result = File.Exists(filename)
        End If

        Return result
    End Function
        
    ''' <summary>
    ''' Does nothing in local mode. BulkOfPeriods is reloaded when it is already loaded and loaded
    ''' the first time otherwise, so calling this again refreshes the data instead of loading it
    ''' twice.
    ''' </summary>
    Public Shared Sub LoadMainConfigs()
        If Not SM.UseLocalMode Then
            SM.settingsStoreManager.Load()
            SM.usersSettingsStoreManager.Load()
            If BulkOfPeriods.isLoaded Then
                BulkOfPeriods.Reload()
            Else
                BulkOfPeriods.Load()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Распаковка инициирующих настроек в папку Shared
    ''' </summary>
    Public Shared Sub CopyConfFromDistr()
        ' The copy and the renames sit in separate Try blocks, so the renames are still tried when
        ' the copy fails. Any files that did arrive still get their expected names.
        Try
            Dim fromPath As String = Path.Combine(TPPath.GetSyneVikPath(), "InitalTPSettings")
            Dim toPath As String = TPPath.SharedLocalSettingsPath

            Try
                Misc.DirectoryCopy(fromPath, toPath, True, False)
            Catch ex As Exception
                MsgBox("Failed to copy settings from installation files" & vbCrLf & ex.Message)
            End Try

            Try
                ' The settings file without an extension is renamed to the resource-based name
                ' plus .xml, both in the shared folder and in its User subfolder, to match the
                ' names registered in configsCollection.
                Dim fileName As String = My.Resources.ObjectDependentStrings.settingsLocation & ".xml"
                RenameConfigFile(Path.Combine(toPath, "Settings_SyneVik"), Path.Combine(toPath, fileName))
                RenameConfigFile(Path.Combine(toPath, "CustomFieldSet"), Path.Combine(toPath, "CustomFieldSet.xml"))
                Dim toPathUser As String = Path.Combine(toPath, "User")
                RenameConfigFile(Path.Combine(toPathUser, "Settings_SyneVik"), Path.Combine(toPathUser, fileName))

            Catch ex As Exception
                MsgBox("Failed to rename settings files" & vbCrLf & ex.Message)
            End Try

        Catch ex As Exception
            MsgBox("Failed to copy settings from installation files" & vbCrLf & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Does nothing when the source is missing or the target already exists, so repeated runs never
    ''' overwrite a settings file that is already in place. Errors are shown here and not rethrown,
    ''' so the handler in CopyConfFromDistr never sees them.
    ''' </summary>
    Private Shared Sub RenameConfigFile(fromPath As String, toPath As String)
        Try
            'ненайдено оригинального файла
            If Not File.Exists(fromPath) Then Exit Sub
            'уже есть файл в новом пути
            If File.Exists(toPath) Then Exit Sub
            'переименовываем
            File.Move(fromPath, toPath)

        Catch ex As Exception
            MsgBox("Failed to rename settings files" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only user-scoped entries are copied, into SM.LocalSettingsPath, and any existing local file
    ''' is overwritten. Project-scoped entries are copied by neither this method nor
    ''' LoadConfigsToGlobal.
    ''' </summary>
    Public Shared Sub LoadConfigsToLocal()
        For Each config In configsCollection
            If config.Value.destination = EnumConfigDestination.user.ToString Then
                If WebServiceManager.isConfExist(config.Value.confName, "") Then
                    WebServiceManager.LoadConfigText(config.Value.confName, "")
                    ' The path is built with "/", which Windows accepts as a separator.
                    ' File.WriteAllText writes UTF-8 by default.
                    System.IO.File.WriteAllText(SM.LocalSettingsPath & "/" & config.Value.fileName, WebServiceManager.LoadConfigText(config.Value.confName, ""))
                End If
            End If
        Next
    End Sub
    
    ''' <summary>
    ''' Org-scoped counterpart of LoadConfigsToLocal. It writes into SM.SharedLocalSettingsPath and
    ''' overwrites existing files.
    ''' </summary>
    Public Shared Sub LoadConfigsToGlobal()
        For Each config In configsCollection
            If config.Value.destination = EnumConfigDestination.org.ToString Then
                If WebServiceManager.isConfExist(config.Value.confName, "") Then
                    Dim configText = WebServiceManager.LoadConfigText(config.Value.confName, "")

                    If config.Value.confName = "ExcelSchemas" Then
                        ' Text saved through an XmlWriter over a StringWriter declares utf-16, but
                        ' WriteAllText writes UTF-8. Only this exact declaration text is removed,
                        ' so a declaration with different quoting or spacing would stay.
                        configText = configText.Replace("<?xml version=""1.0"" encoding=""utf-16""?>", "")
                    End If
                    System.IO.File.WriteAllText(SM.SharedLocalSettingsPath & "/" & config.Value.fileName, configText)
                End If
            End If
        Next
    End Sub

End Class

''' <summary>
''' Holds the metadata for one config. destination stores an EnumConfigDestination member name as a
''' string, which is how both copy methods compare it. content and version are not set by the
''' constructor and stay Nothing until assigned.
''' </summary>
Public Class ConfigsCollection
    Public Property fileName As String
    Public Property confName As String
    Public Property destination As String
    Public Property label As String
    Public Property content As String
    Public Property version As String

    Public Sub New(ByVal confName As String, ByVal fileName As String, ByVal destination As String, ByVal label As String)
        Me.fileName = fileName
        Me.confName = confName
        Me.destination = destination
        Me.label = label
    End Sub

End Class

''' <summary>
''' Plain pair of an integer id and a name.
''' </summary>
Public Class PulNormItem
    Public Property id As Integer
    Public Property name As String

    Public Sub New(ByVal id As Integer, ByVal name As String)
        Me.id = id
        Me.name = name
    End Sub

End Class

''' <summary>
''' Plain pair of a version string and a content string, with both set only through the constructor
''' or the public setters.
''' </summary>
Public Class PulNormData
    Public Property version As String
    Public Property content As String

    Public Sub New(ByVal version As String, ByVal content As String)
        Me.version = version
        Me.content = content
    End Sub

End Class
