' Connects to a SkyDrive account through SkyDriveServiceClient and carries out the document
' service operations: searching by slash-separated path, uploading, downloading, deleting and
' renaming files, creating folders, and deciding whether an Excel workbook is marked ready for
' import. Connect must run first, because the other service members call through the client it
' sets. A logged-on session is cached in shared fields and reused by any instance with the same
' login. Path searches split the path into segments and walk the folder tree level by level.
' IsReadyForImport downloads a document to a temporary file and inspects its "Ready" named range.
Imports HgCo.WindowsLive.SkyDrive
Imports System.IO

Imports ConstructionProject.ExcelDocument

Namespace SkyDriveIntegration

    Public Class SkyDriveManager : Implements IDocServiceManager

        Private client As SkyDriveServiceClient

        Private login As String
        Private password As String
        ''' <summary>
        ''' Value returned by ReadyRestriction; only the constructor sets it.
        ''' </summary>
        Private readyRestr As Boolean

        ''' <summary>
        ''' Shared by all instances, so one logon serves every manager in the process that uses the
        ''' same login.
        ''' </summary>
        Private Shared sessionCache As SkyDriveSession
        Private Shared loginCache As String
        Private Shared passwordCache As String

        ''' <summary>
        ''' Separator used both to split search paths and to join parts in CombinePath.
        ''' </summary>
        Private pathDelimiter As Char = "/"c

        Public Sub New(login As String, password As String, readyRestr As Boolean)
            Me.login = login
            Me.password = password
            Me.readyRestr = readyRestr
        End Sub

        Public Sub Connect() Implements IDocServiceManager.Connect

            Dim cl As SkyDriveServiceClient
            Dim reconnect As Boolean = False

            ' A new logon is needed when nothing is cached yet or when the cached session belongs
            ' to another login.
            If sessionCache Is Nothing Then
                reconnect = True
            Else
                If Me.login <> loginCache Then
                    reconnect = True
                End If
            End If

            If reconnect Then
                cl = New SkyDriveServiceClient()
                cl.LogOn(login, password)
                sessionCache = cl.Session
                loginCache = login
                passwordCache = password
            Else

                ' Reuses the cached session and probes it with a service call. Any exception from
                ' the probe triggers a fresh logon that replaces the cache.
                cl = New SkyDriveServiceClient(sessionCache)
                Try
                    cl.GetWebDriveInfo()
                Catch ex As Exception
                    cl = New SkyDriveServiceClient()
                    cl.LogOn(login, password)
                    sessionCache = cl.Session
                    loginCache = login
                    passwordCache = password
                End Try
            End If

            ' The other service members call through this client, so Connect must succeed before
            ' they are used.
            client = cl
        End Sub

        Public ReadOnly Property ReadyRestriction As Boolean Implements IDocServiceManager.ReadyRestriction
            Get
                Return Me.readyRestr
            End Get
        End Property

        Public Sub DownLoadFile(webFileInfo As WebItemInfo, ByVal filePath As String) Implements IDocServiceManager.DownLoadFile
            ' Visual Basic names are case-insensitive, so this forwards the wrapped object to the
            ' WebFileInfo overload of DownloadFile, which does the streaming.
            DownloadFile(webFileInfo.RelatedObject, filePath)
        End Sub


        ''' <summary>
        ''' Returns True when any sheet has a named range called "Ready" whose single-cell top part
        ''' holds a value other than "No" or empty. For example, "Yes" gives True, while "No" or a
        ''' blank cell gives False. A workbook that fails to load raises an exception that wraps the
        ''' load error with a localized message.
        ''' </summary>
        Private Shared Function checkReadyFlag(filePath As String) As Boolean

            Dim ed As New ExcelDoc
            Dim b As ExcelBook
            Try
                ed = ed.Load(filePath)
            Catch ex As Exception
                Throw New Exception(My.Resources.strings.Excel_InvalidDocFormat, ex)
            End Try

            b = ed.WorkBook
            If Not b Is Nothing Then
                For Each s As XSheet In b.Sheets
                    For Each nr As NamedRange In s.NamedRanges
                        If nr.Name = "Ready" Then
                            Dim cellV As String = "No"
                            ' Any error while reading the cell is ignored and leaves cellV at
                            ' "No", so the search moves on to the next named range.
                            Try
                                If nr.TopPart.SingleCell Then
                                    Dim rng As CellsRange = nr.TopPart
                                    Dim rngTL As XCell = s.Cells.GetCell(rng.SheetName, rng.TopLeft)
                                    If Not rngTL Is Nothing Then
                                        cellV = rngTL.Value
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                            If cellV <> "No" And cellV <> String.Empty Then
                                Return True
                            End If
                        End If

                    Next
                Next
            End If

            Return False
        End Function

        Public Function SearchFile(path As String) As WebItemInfo Implements IDocServiceManager.SearchFile
            ' Returns Nothing when any segment of the path has no match.
            Dim retFile As WebFolderItemInfo = SearchItem(path)
            If Not retFile Is Nothing Then
                Return New WebItemInfo(retFile)
            End If
            Return Nothing
        End Function

        Public Function SearchExchangeFolder(path As String) As WebItemInfo Implements IDocServiceManager.SearchExchangeFolder
            Dim retFolder As WebFolderItemInfo = SearchItem(path)
            If Not retFolder Is Nothing Then
                Return New WebItemInfo(retFolder)
            End If
            Return Nothing
        End Function

        Public Function UploadWebFile(fileName As String, parentFolder As WebItemInfo) As WebItemInfo Implements IDocServiceManager.UploadWebFile
            ' The wrapped object must be a WebFolderInfo, which becomes the upload target.
            Dim fol As WebFolderInfo = parentFolder.RelatedObject
            Dim fileInfo As WebFolderItemInfo = client.UploadWebFile(fileName, fol)
            Return New WebItemInfo(fileInfo)
        End Function

        Public Sub DeleteFile(file As WebItemInfo) Implements IDocServiceManager.DeleteFile
            client.DeleteWebFile(file.RelatedObject)
        End Sub

        ''' <summary>
        ''' Works as get-or-create: an existing subfolder with this exact name is returned instead
        ''' of creating a duplicate, so repeated calls give the same folder.
        ''' </summary>
        Public Function CreateFolder(parentFolder As WebItemInfo, folderName As String) As WebItemInfo Implements IDocServiceManager.CreateFolder
            Dim resF As WebFolderInfo = Nothing
            Dim parentF As WebFolderInfo = parentFolder.RelatedObject
            'Resolve path
            'ищем папку на уровне курсора
            Dim pSubFolders As WebFolderInfo() = client.ListSubWebFolders(parentF)
            For Each f As WebFolderInfo In pSubFolders
                If f.Name = folderName Then
                    resF = f
                    Exit For
                End If
            Next

            If resF Is Nothing Then resF = client.CreateSubWebFolder(folderName, parentF)
            Return New WebItemInfo(resF)

        End Function

        Private Function SearchItem(path As String) As WebFolderItemInfo

            Dim cutted As New List(Of String)
            ' Empty segments are dropped, so "/Projects//Alpha/" becomes ["Projects", "Alpha"].
            Dim localItems As String() = path.Split(New Char() {pathDelimiter}, StringSplitOptions.RemoveEmptyEntries)
            cutted.AddRange(localItems)

            ' The walk always starts from the account's root items, so paths are absolute.
            Dim superRoot As WebFolderItemInfo() = client.ListRootWebFolderItems

            Return recursiveSearch(superRoot, cutted)

        End Function

        Public Sub DownloadFile(doc As WebFileInfo, filePath As String)
            Using st As Stream = client.DownloadWebFile(doc)
                ' FileMode.Create overwrites any existing file at filePath.
                Using fs As New FileStream(filePath, FileMode.Create)
                ' Visual Basic array bounds are inclusive, so this buffer holds 65537 bytes.
                Dim buffer As Byte() = New Byte(65536) {}
                Dim len As Integer = 0

                Do

                    ' Read may return fewer bytes than requested. The loop runs until Read returns
                    ' 0 at the end of the stream.
                    len = st.Read(buffer, 0, buffer.Length)

                    If len > 0 Then
                        fs.Write(buffer, 0, len)
                    End If

                Loop While Not len = 0

                fs.Close()
                End Using

            End Using
        End Sub

        ''' <summary>
        ''' Compares the pathLevel-th URL segment of each item's Path against
        ''' pathElements(pathLevel), then descends into the matched item's children until the last
        ''' element. For "Projects/Alpha/plan.xlsx", level 0 finds "Projects" among the roots, level
        ''' 1 finds "Alpha" among its children, and level 2 returns the file. Returns Nothing when a
        ''' level has no match or a folder on the way is empty.
        ''' </summary>
        Private Function recursiveSearch(items As WebFolderItemInfo(), pathElements As List(Of String), Optional pathLevel As Integer = 0) As WebFolderItemInfo

            Dim itFound As Boolean = False
            Dim i As WebFolderItemInfo = Nothing
            ' The loop variable is declared outside the loop, so it still holds the matched item
            ' after Exit For.
            For Each i In items
                If WebFolderItemInfo.GetPathUrlSegments(i.Path)(pathLevel) = pathElements(pathLevel) Then
                    itFound = True
                    Exit For
                End If
            Next

            If itFound = True Then
                If pathLevel = pathElements.Count - 1 Then
                    Return i
                Else
                    ' Intermediate matches are cast to WebFolderInfo, so every element before the
                    ' last has to name a folder.
                    Dim subFolders As WebFolderItemInfo() = client.ListSubWebFolderItems(CType(i, WebFolderInfo))
                    If subFolders.Length > 0 Then
                        Return recursiveSearch(subFolders, pathElements, pathLevel + 1)
                    End If
                End If
            End If

            Return Nothing

        End Function

        ''' <summary>
        ''' Walks the whole tree under items depth-first, listing each folder's contents from the
        ''' service. It calls action for each file whose ResourceId is in idsToFind, so an id listed
        ''' twice calls action twice for the same file.
        ''' </summary>
        Public Sub SkyDriveSearch(items As WebFolderItemInfo(), idsToFind As String(), action As ActionWithItem)
            For Each i As WebFolderItemInfo In items
                Select Case i.ItemType
                    Case WebFolderItemType.Folder
                        Dim subFolderItems As WebFolderItemInfo() = client.ListSubWebFolderItems(CType(i, WebFolderInfo))
                        SkyDriveSearch(subFolderItems, idsToFind, action)
                    Case WebFolderItemType.File
                        For Each id As String In idsToFind
                            If i.ResourceId = id Then
                                action.Invoke(i)
                            End If
                        Next
                End Select
            Next

        End Sub

        Delegate Sub ActionWithItem(doc As WebFolderItemInfo)

        Public Function ListRootWebFolders() As WebFolderInfo()
            Return client.ListRootWebFolders
        End Function

        Public Function CreateRootFolder(name As String) As WebItemInfo Implements IDocServiceManager.CreateRootFolder
            ' Root folders are created in the Shared category with read-write sharing.
            Dim fol As WebFolderInfo = client.CreateRootWebFolder(name, WebFolderCategoryType.Shared, WebFolderItemShareType.ReadWrite)
            Return New WebItemInfo(fol)
        End Function

        Public Function ListSubWebFiles(webFolder As WebFolderInfo) As WebFileInfo()
            Return client.ListSubWebFiles(webFolder)
        End Function

        ''' <summary>
        ''' Returns a SkyDriveRoot element holding nested Folder elements with Name and Path
        ''' attributes that mirror the folder tree. Files are not included.
        ''' </summary>
        Public Function ListAllWebFolders() As Xml.XmlNode
            Dim xDoc As New Xml.XmlDocument
            Dim xrootElement As Xml.XmlNode = xDoc.CreateElement("SkyDriveRoot")
            xDoc.AppendChild(xrootElement)

            Dim rootFolders As WebFolderInfo() = client.ListRootWebFolders()
            addFolderToXmlDoc(rootFolders, xrootElement, xDoc)

            Return xDoc.DocumentElement

        End Function

        Public Sub RenMoveFile(oldFullPath As String, newFullPath As String, move As Boolean, overWrite As Boolean)
        End Sub

        Public Sub RenMoveFile(fileInfo As WebFileInfo, newFullPath As String, move As Boolean, overWrite As Boolean)
        End Sub

        Public Sub RenameFile(file As WebFileInfo, newName As String)
            client.RenameWebFolderItem(file, newName)
        End Sub

        ''' <summary>
        ''' For example, "Projects" and "Alpha" give "Projects/Alpha". Neither part is trimmed of
        ''' delimiters.
        ''' </summary>
        Public Function CombinePath(parentPart As String, childPart As String) As String
            Return parentPart + pathDelimiter + childPart
        End Function

        ''' <summary>
        ''' Recurses into each folder with one ListSubWebFolders call per folder, so the work grows
        ''' with the size of the whole tree.
        ''' </summary>
        Private Sub addFolderToXmlDoc(folders As WebFolderInfo(), xParent As Xml.XmlNode, xDoc As Xml.XmlDocument)

            For Each fol As WebFolderInfo In folders
                Dim xFolder As Xml.XmlNode = xDoc.CreateElement("Folder")
                xParent.AppendChild(xFolder)
                Dim xName As Xml.XmlAttribute = xDoc.CreateAttribute("Name")
                xFolder.Attributes.Append(xName)
                xName.Value = fol.Name
                Dim xPath As Xml.XmlAttribute = xDoc.CreateAttribute("Path")
                xFolder.Attributes.Append(xPath)
                xPath.Value = fol.Path
                Dim subfolders As WebFolderInfo() = client.ListSubWebFolders(fol)
                addFolderToXmlDoc(subfolders, xFolder, xDoc)
            Next
        End Sub

        Public Function IsReadyForImport(docInfo As WebItemInfo) As WebDocStatus Implements IDocServiceManager.IsReadyForImport
            ' The temporary copy is named after the web document, so a local file with the same
            ' name in that folder is overwritten.
            Dim tempFilename As String = SM.TempFolder + "\" + docInfo.Name
            DownLoadFile(docInfo, tempFilename)
            Dim retVal As WebDocStatus
            Try
                If checkReadyFlag(tempFilename) Then
                    retVal = WebDocStatus.Ready
                Else
                    retVal = WebDocStatus.Processing
                End If
            Finally
                File.Delete(tempFilename)
            End Try
            Return retVal
        End Function

    End Class

End Namespace
