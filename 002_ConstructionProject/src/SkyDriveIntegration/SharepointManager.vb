' Gives SharePoint access behind the document-service interface. The abstract base keeps the
' connection settings and forwards each operation to a SharepointClient. It wraps the returned
' items in WebItemInfo and rethrows client errors as an Exception with a localized message,
' keeping the original as the inner exception. The two subclasses choose the concrete client in
' their constructors and differ only in how IsReadyForImport reads the ready field. Connect is the
' only place that logs in with host, login and password, so it has to run before the other
' operations.
Imports System
Imports SharepointMgr

Namespace SkyDriveIntegration

    Public MustInherit Class SharepointManager
        Implements IDocServiceManager

        ''' <summary>
        ''' Left unset by the base constructor; each subclass constructor must assign it before any
        ''' method runs.
        ''' </summary>
        Protected client As SharepointClient
        Private login As String
        Private password As String
        Private host As String
        Private readyRestr As Boolean
        ''' <summary>
        ''' Name of the document field that the subclasses read in IsReadyForImport.
        ''' </summary>
        Protected readyField As String

        '---------------------------
        'ctor
        '---------------------------
        Public Sub New(host As String, _
                       login As String, _
                       password As String, _
                       readyRestr As Boolean, _
                       readyField As String)
            ' The parameters shadow the fields of the same name, so the Me. qualifier is what
            ' stores them.
            Me.login = login
            Me.password = password
            Me.host = host
            Me.readyRestr = readyRestr
            Me.readyField = readyField
        End Sub

        '---------------------------------------------
        'implementation of interface
        '---------------------------------------------
        Public MustOverride Function IsReadyForImport(docInfo As WebItemInfo) As WebDocStatus Implements IDocServiceManager.IsReadyForImport

        Public ReadOnly Property ReadyRestriction As Boolean Implements IDocServiceManager.ReadyRestriction
            Get
                Return readyRestr
            End Get
        End Property

        Public Sub Connect() Implements IDocServiceManager.Connect
            Try
                ' Only an SOAuthorizationException is rewrapped, with the login in the message;
                ' any other error from the client passes through unchanged.
                client.Connect(host, login, password)
            Catch ex As SOAuthorizationException
                Throw New Exception(String.Format(My.Resources.Exceptions.DocServices_AuthenticationEx, login), ex)
            End Try
        End Sub

        Public Sub DownLoadFile(fileInfo As WebItemInfo, _
                                filePath As String) Implements IDocServiceManager.DownLoadFile
            Try
                client.DownloadFile(fileInfo.Path, filePath)
            Catch ex As Exception
                ' The message names the local destination path, not the source item.
                Throw New Exception(String.Format(My.Resources.Exceptions.DocServices_DownloadEx, filePath), ex)
            End Try
        End Sub

        Public Function SearchFile(fileRelUrl As String) As WebItemInfo Implements IDocServiceManager.SearchFile
            Try
                Dim res = client.SearchFile(fileRelUrl)
                If res IsNot Nothing Then
                    Return New WebItemInfo(res)
                Else
                    Return Nothing
                End If
            Catch ex As Exception
                Throw New Exception(String.Format(My.Resources.Exceptions.DocServices_SearchDocEx, fileRelUrl), ex)
            End Try
        End Function

        ''' <summary>
        ''' Not part of the interface and typed As Object, although the value is a WebItemInfo or
        ''' Nothing; callers have to cast it.
        ''' </summary>
        Public Function SearchFolder(folderRelUrl As String) As Object
            Try
                Dim res = client.SearchFolder(folderRelUrl)
                If res IsNot Nothing Then
                    Return New WebItemInfo(res)
                Else
                    Return Nothing
                End If
            Catch ex As Exception
                Throw New Exception(String.Format(My.Resources.Exceptions.DocServices_SearchFolderEx, folderRelUrl), ex)
            End Try
        End Function

        Public Function SearchExchangeFolder(listName As String) As WebItemInfo Implements IDocServiceManager.SearchExchangeFolder
            Try
                ' On SharePoint the exchange folder is looked up by list name, not by a folder
                ' path.
                Dim res = client.SearchListFolder(listName)
                If res IsNot Nothing Then
                    Return New WebItemInfo(res)
                Else
                    Return Nothing
                End If
            Catch ex As Exception
                Throw New Exception(String.Format(My.Resources.Exceptions.DocServices_SearchFolderEx, listName), ex)
            End Try
        End Function

        Public Function CreateFolder(parent As WebItemInfo, folderName As String) As WebItemInfo Implements IDocServiceManager.CreateFolder
            Try
                Dim res = client.CreateFolder(parent.Path, folderName)
                If res IsNot Nothing Then
                    Return New WebItemInfo(res)
                Else
                    Return Nothing
                End If
            Catch ex As Exception
                Throw New Exception(String.Format(My.Resources.Exceptions.DocServices_CreateFolderEx, folderName), ex)
            End Try
        End Function

        ''' <summary>
        ''' Always returns Nothing without calling the client, so callers must handle a Nothing
        ''' result.
        ''' </summary>
        Public Function CreateRootFolder(name As String) As WebItemInfo Implements IDocServiceManager.CreateRootFolder
            'root folders should be created automatically
            Return Nothing
        End Function

        Public Sub DeleteFile(file As WebItemInfo) Implements IDocServiceManager.DeleteFile
            Try
                client.DeleteFile(file.Path)
            Catch ex As Exception
                Throw New Exception(String.Format(My.Resources.Exceptions.DocServices_DeleteDocEx, file.Path), ex)
            End Try
        End Sub

        Public Function UploadWebFile(fileName As String, webFolder As WebItemInfo) As WebItemInfo Implements IDocServiceManager.UploadWebFile
            Try
                ' The client takes the target folder first and the local file second, the reverse
                ' of this method's parameters.
                Dim resFile = client.UploadFile(webFolder.Path, fileName)
                If resFile IsNot Nothing Then
                    Return New WebItemInfo(resFile)
                Else
                    Return Nothing
                End If
            Catch ex As Exception
                Throw New Exception(String.Format(My.Resources.Exceptions.DocServices_UploadEx, fileName), ex)
            End Try
        End Function

    End Class

    '------------------------------------------------------------------------------------
    'manager for SharePoint Server
    '------------------------------------------------------------------------------------
    Public Class SharepointServerManager
        Inherits SharepointManager

        ''' <summary>
        ''' The field value that marks a document as ready on SharePoint Server.
        ''' </summary>
        Private readyValue As String

        '------------------------------------------------------
        'ctor
        '------------------------------------------------------
        Public Sub New(host As String, _
                       login As String, _
                       password As String, _
                       readyRestr As Boolean, _
                       readyField As String, _
                       readyValue As String)
            MyBase.New(host, login, password, readyRestr, readyField)
            ' Assigned right after MyBase.New, so client is in place before any inherited method
            ' can use it.
            client = New SharepointServerClient()
            Me.readyValue = readyValue
        End Sub

        '-------------------------------------------------
        'implementation of interface
        '-------------------------------------------------
        Public Overrides Function IsReadyForImport(docInfo As WebItemInfo) As WebDocStatus
            Try
                ' Both sides are upper-cased, so the match ignores case: a field value "approved"
                ' with readyValue "Approved" gives Ready. If the field value or readyValue is
                ' Nothing, the resulting exception is caught below and wrapped.
                Dim status = client.GetFileField(docInfo.Path, readyField).ToString()
                If status.ToUpper = readyValue.ToUpper Then
                    Return WebDocStatus.Ready
                Else
                    Return WebDocStatus.Processing
                End If
            Catch ex As Exception
                Throw New Exception(String.Format(My.Resources.Exceptions.DocServices_CheckDocStatusEx, docInfo.Path), ex)
            End Try
        End Function
    End Class

    '------------------------------------------------------------------------------------
    'manager for SharePoint Online
    '------------------------------------------------------------------------------------
    Public Class SharepointOnlineManager
        Inherits SharepointManager

        '------------------------------------------------------
        'ctor
        '------------------------------------------------------
        Public Sub New(host As String, _
                       login As String, _
                       password As String, _
                       readyRestr As Boolean, _
                       readyField As String)
            MyBase.New(host, login, password, readyRestr, readyField)
            client = New SharepointOnlineClient()
        End Sub

        '-------------------------------------------------
        'implementation of interface
        '-------------------------------------------------
        Public Overrides Function IsReadyForImport(docInfo As WebItemInfo) As WebDocStatus
            Try
                ' CBool accepts a Boolean, a number (nonzero is True) or text such as "True",
                ' "False" or numeric text. Any other value throws InvalidCastException, which is
                ' wrapped below.
                If CBool(client.GetFileField(docInfo.Path, readyField)) Then
                    Return WebDocStatus.Ready
                Else
                    Return WebDocStatus.Processing
                End If
            Catch ex As Exception
                Throw New Exception(String.Format(My.Resources.Exceptions.DocServices_CheckDocStatusEx, docInfo.Path), ex)
            End Try
        End Function
    End Class

End Namespace
