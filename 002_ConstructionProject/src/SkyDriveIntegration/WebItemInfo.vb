' Gives SkyDrive items, SharePoint items and local files and directories one common shape: Id,
' Name, Path and modification date. The source object stays reachable through RelatedObject for
' callers that need more.
Imports System
Imports HgCo.WindowsLive.SkyDrive
Imports System.IO

Namespace SkyDriveIntegration

    '---------------------------------------------
    'basic abstraction layer on SkyDrive web folder item
    '---------------------------------------------
    Public Class WebItemInfo
        Public DateModified As Date
        Public Id As String
        Public Name As String
        Public Path As String
        'original object
        Private relObject As Object

        Public Sub New(obj As WebFolderItemInfo)
            Id = obj.ResourceId
            Name = obj.Name
            Path = obj.Path
            ' .Value on the nullable date throws InvalidOperationException when the item has no
            ' date.
            DateModified = obj.DateModified.Value
            relObject = obj
        End Sub

        Public Sub New(obj As SharepointMgr.SPItem)
            ' Only SkyDrive items carry an Id; the other sources get an empty string.
            Id = ""
            Name = obj.Name
            Path = obj.Path
            DateModified = obj.DateModified.Value
            relObject = obj
        End Sub

        Public Sub New(obj As FileInfo)
            Id = ""
            Name = obj.Name
            Path = obj.FullName
            ' Local items take the UTC write time, while the web sources use the date their object
            ' reports.
            DateModified = obj.LastWriteTimeUtc
            relObject = obj
        End Sub

        Public Sub New(obj As DirectoryInfo)
            Id = ""
            Name = obj.Name
            Path = obj.FullName
            DateModified = obj.LastWriteTimeUtc
            relObject = obj
        End Sub

        Public ReadOnly Property RelatedObject As Object
            Get
                Return relObject
            End Get
        End Property
    End Class

End Namespace
