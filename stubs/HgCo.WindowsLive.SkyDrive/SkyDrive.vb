' Stand-in for the SkyDrive cloud-store client (HgCo.WindowsLive.SkyDrive): a session, a service
' client and the folder and file items it lists. The store is a local folder: each login has its
' own subfolder under SkyDriveSession.StoreRoot, and an item's Path is its "/"-separated path from
' that subfolder. No network is reached.
Namespace HgCo.WindowsLive.SkyDrive

    Public Enum WebFolderItemType
        Folder
        File
    End Enum

    Public Enum WebFolderCategoryType
        [Shared]
    End Enum

    Public Enum WebFolderItemShareType
        ReadWrite
    End Enum

    ''' <summary>A signed-in session: the login and the local folder that holds its store.</summary>
    Public Class SkyDriveSession
        ''' <summary>The folder under which each login keeps its store.</summary>
        Public Shared Property StoreRoot As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "SkyDrive")

        Public ReadOnly Property UserName As String
        Public ReadOnly Property RootFolder As String

        Friend Sub New(userName As String)
            Me.UserName = userName
            RootFolder = Path.Combine(StoreRoot, userName)
        End Sub
    End Class

    ''' <summary>A folder or a file of the store.</summary>
    Public MustInherit Class WebFolderItemInfo
        Public Property Name As String
        ''' <summary>"/"-separated path from the store's root, e.g. "/Projects/Site.xls".</summary>
        Public Property Path As String
        Public Property ResourceId As String
        Public Property DateModified As Date?
        Public MustOverride ReadOnly Property ItemType As WebFolderItemType

        ''' <summary>The path's parts from the root: "/A/B/c.xls" gives A, B, c.xls.</summary>
        Public Shared Function GetPathUrlSegments(path As String) As String()
            Return path.Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)
        End Function

        Friend LocalPath As String
    End Class

    Public Class WebFolderInfo
        Inherits WebFolderItemInfo
        Public Overrides ReadOnly Property ItemType As WebFolderItemType
            Get
                Return WebFolderItemType.Folder
            End Get
        End Property
    End Class

    Public Class WebFileInfo
        Inherits WebFolderItemInfo
        Public Overrides ReadOnly Property ItemType As WebFolderItemType
            Get
                Return WebFolderItemType.File
            End Get
        End Property
    End Class

    ''' <summary>The store's client: signs in, lists, creates, uploads, downloads, renames and deletes items.</summary>
    Public Class SkyDriveServiceClient
        Private _session As SkyDriveSession

        Public Sub New()
        End Sub

        Public Sub New(session As SkyDriveSession)
            _session = session
        End Sub

        Public ReadOnly Property Session As SkyDriveSession
            Get
                Return _session
            End Get
        End Property

        ''' <summary>Opens the login's store, creating its folder the first time. A login is required.</summary>
        Public Sub LogOn(userName As String, password As String)
            If String.IsNullOrEmpty(userName) Then Throw New UnauthorizedAccessException("A login is required to sign in to the store.")
            _session = New SkyDriveSession(userName)
            Directory.CreateDirectory(_session.RootFolder)
        End Sub

        ''' <summary>Checks the session: fails when there is none or its store is gone.</summary>
        Public Function GetWebDriveInfo() As DirectoryInfo
            Dim root = New DirectoryInfo(RootFolder)
            If Not root.Exists Then Throw New InvalidOperationException("The session has expired.")
            Return root
        End Function

        Private ReadOnly Property RootFolder As String
            Get
                If _session Is Nothing Then Throw New InvalidOperationException("Not signed in.")
                Return _session.RootFolder
            End Get
        End Property

        Private Function ToItem(info As FileSystemInfo) As WebFolderItemInfo
            Dim item As WebFolderItemInfo
            If TypeOf info Is DirectoryInfo Then item = New WebFolderInfo Else item = New WebFileInfo
            Dim rel = info.FullName.Substring(RootFolder.Length).Replace(IO.Path.DirectorySeparatorChar, "/"c)
            If Not rel.StartsWith("/") Then rel = "/" & rel
            item.Name = info.Name
            item.Path = rel
            item.ResourceId = rel
            item.DateModified = info.LastWriteTimeUtc
            item.LocalPath = info.FullName
            Return item
        End Function

        Private Function ListItems(folder As String) As WebFolderItemInfo()
            Dim dir = New DirectoryInfo(folder)
            Return dir.GetDirectories().OrderBy(Function(d) d.Name).Select(Function(d) ToItem(d)).
                Concat(dir.GetFiles().OrderBy(Function(f) f.Name).Select(Function(f) ToItem(f))).ToArray()
        End Function

        Public Function ListRootWebFolderItems() As WebFolderItemInfo()
            Return ListItems(RootFolder)
        End Function

        Public Function ListRootWebFolders() As WebFolderInfo()
            Return ListRootWebFolderItems().OfType(Of WebFolderInfo).ToArray()
        End Function

        Public Function ListSubWebFolderItems(folder As WebFolderInfo) As WebFolderItemInfo()
            Return ListItems(folder.LocalPath)
        End Function

        Public Function ListSubWebFolders(folder As WebFolderInfo) As WebFolderInfo()
            Return ListSubWebFolderItems(folder).OfType(Of WebFolderInfo).ToArray()
        End Function

        Public Function ListSubWebFiles(folder As WebFolderInfo) As WebFileInfo()
            Return ListSubWebFolderItems(folder).OfType(Of WebFileInfo).ToArray()
        End Function

        Public Function CreateRootWebFolder(name As String, category As WebFolderCategoryType, share As WebFolderItemShareType) As WebFolderInfo
            Return CType(ToItem(Directory.CreateDirectory(IO.Path.Combine(RootFolder, name))), WebFolderInfo)
        End Function

        Public Function CreateSubWebFolder(name As String, parent As WebFolderInfo) As WebFolderInfo
            Return CType(ToItem(Directory.CreateDirectory(IO.Path.Combine(parent.LocalPath, name))), WebFolderInfo)
        End Function

        ''' <summary>Copies the local file into the folder under its own name, replacing one of that name.</summary>
        Public Function UploadWebFile(fileName As String, folder As WebFolderInfo) As WebFileInfo
            Dim target = IO.Path.Combine(folder.LocalPath, IO.Path.GetFileName(fileName))
            File.Copy(fileName, target, True)
            Return CType(ToItem(New FileInfo(target)), WebFileInfo)
        End Function

        Public Function DownloadWebFile(file As WebFileInfo) As Stream
            Return New FileStream(file.LocalPath, FileMode.Open, FileAccess.Read)
        End Function

        Public Sub DeleteWebFile(file As WebFileInfo)
            IO.File.Delete(file.LocalPath)
        End Sub

        Public Sub RenameWebFolderItem(item As WebFolderItemInfo, newName As String)
            Dim target = IO.Path.Combine(IO.Path.GetDirectoryName(item.LocalPath), newName)
            If item.ItemType = WebFolderItemType.Folder Then Directory.Move(item.LocalPath, target) Else File.Move(item.LocalPath, target)
            Dim renamed = ToItem(If(item.ItemType = WebFolderItemType.Folder, CType(New DirectoryInfo(target), FileSystemInfo), New FileInfo(target)))
            item.Name = renamed.Name : item.Path = renamed.Path : item.ResourceId = renamed.ResourceId : item.LocalPath = renamed.LocalPath
        End Sub
    End Class

End Namespace
