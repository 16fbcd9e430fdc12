' Stand-in for the SharePoint client library (SharepointMgr): clients of SharePoint Server and
' SharePoint Online with the document operations the add-in calls, and the items they return. No
' server is reached: a site is a local folder under SharepointClient.StoreRoot named after its
' host, a list or folder is a subfolder, and a file's fields are kept beside it in
' "<file>.fields" as lines "Name=Value".
Namespace SharepointMgr

    ''' <summary>Sign-in refused by the site.</summary>
    Public Class SOAuthorizationException
        Inherits Exception
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    ''' <summary>A folder or a file of the site; Path is its "/"-separated server-relative path.</summary>
    Public Class SPItem
        Public Property Name As String
        Public Property Path As String
        Public Property DateModified As Date?
    End Class

    Public MustInherit Class SharepointClient
        ''' <summary>The folder under which each site (host) keeps its documents.</summary>
        Public Shared Property StoreRoot As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "SharePoint")

        Private siteFolder As String

        ''' <summary>Opens the site; a login is required.</summary>
        Public Sub Connect(host As String, login As String, password As String)
            If String.IsNullOrEmpty(login) Then Throw New SOAuthorizationException("A login is required to sign in to the site.")
            Dim name = New String(host.Select(Function(c) If(Char.IsLetterOrDigit(c) OrElse c = "."c OrElse c = "-"c, c, "_"c)).ToArray())
            siteFolder = IO.Path.Combine(StoreRoot, name)
            Directory.CreateDirectory(siteFolder)
        End Sub

        Private Function LocalPath(relUrl As String) As String
            If siteFolder Is Nothing Then Throw New InvalidOperationException("Not connected.")
            Dim parts = relUrl.Split(New Char() {"/"c, "\"c}, StringSplitOptions.RemoveEmptyEntries)
            If parts.Contains("..") Then Throw New ArgumentException("Invalid path: " & relUrl)
            Return IO.Path.Combine({siteFolder}.Concat(parts).ToArray())
        End Function

        Private Function ToItem(info As FileSystemInfo) As SPItem
            Dim rel = info.FullName.Substring(siteFolder.Length).Replace(IO.Path.DirectorySeparatorChar, "/"c)
            If Not rel.StartsWith("/") Then rel = "/" & rel
            Return New SPItem With {.Name = info.Name, .Path = rel, .DateModified = info.LastWriteTimeUtc}
        End Function

        ''' <summary>The file at the path, or Nothing.</summary>
        Public Function SearchFile(fileRelUrl As String) As SPItem
            Dim f = New FileInfo(LocalPath(fileRelUrl))
            Return If(f.Exists, ToItem(f), Nothing)
        End Function

        ''' <summary>The folder at the path, or Nothing.</summary>
        Public Function SearchFolder(folderRelUrl As String) As SPItem
            Dim d = New DirectoryInfo(LocalPath(folderRelUrl))
            Return If(d.Exists, ToItem(d), Nothing)
        End Function

        ''' <summary>The root folder of the named list, or Nothing.</summary>
        Public Function SearchListFolder(listName As String) As SPItem
            Return SearchFolder(listName)
        End Function

        ''' <summary>Get-or-create of a subfolder.</summary>
        Public Function CreateFolder(parentPath As String, folderName As String) As SPItem
            Return ToItem(Directory.CreateDirectory(IO.Path.Combine(LocalPath(parentPath), folderName)))
        End Function

        Public Sub DownloadFile(fileRelUrl As String, filePath As String)
            File.Copy(LocalPath(fileRelUrl), filePath, True)
        End Sub

        ''' <summary>Copies the local file into the folder under its own name.</summary>
        Public Function UploadFile(folderPath As String, fileName As String) As SPItem
            Dim target = IO.Path.Combine(LocalPath(folderPath), IO.Path.GetFileName(fileName))
            File.Copy(fileName, target, True)
            Return ToItem(New FileInfo(target))
        End Function

        Public Sub DeleteFile(fileRelUrl As String)
            Dim p = LocalPath(fileRelUrl)
            File.Delete(p)
            File.Delete(p & ".fields")
        End Sub

        ''' <summary>The value of the file's field, or Nothing when it has none.</summary>
        Public Function GetFileField(fileRelUrl As String, fieldName As String) As Object
            Dim p = LocalPath(fileRelUrl)
            If Not File.Exists(p) Then Throw New FileNotFoundException("File not found: " & fileRelUrl)
            If Not File.Exists(p & ".fields") Then Return Nothing
            For Each line In File.ReadAllLines(p & ".fields")
                Dim i = line.IndexOf("="c)
                If i > 0 AndAlso line.Substring(0, i) = fieldName Then Return line.Substring(i + 1)
            Next
            Return Nothing
        End Function
    End Class

    ''' <summary>Client of SharePoint Server.</summary>
    Public Class SharepointServerClient
        Inherits SharepointClient
    End Class

    ''' <summary>Client of SharePoint Online.</summary>
    Public Class SharepointOnlineClient
        Inherits SharepointClient
    End Class

End Namespace
