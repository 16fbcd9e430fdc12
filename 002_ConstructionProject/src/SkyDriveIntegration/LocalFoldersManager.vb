' Implements the document-service interface against the local disk, so folders and documents are
' plain directories and files wrapped in WebItemInfo. The search methods return Nothing when a
' path does not exist, while the copy, create and delete methods let System.IO exceptions reach
' the caller. IsReadyForImport copies the document into SM.TempFolder through DownLoadFile.
' checkReadyFlag then opens that copy as an Excel workbook and looks for a named range called
' "Ready". The temporary copy is deleted whether the check returns or throws. Connect does
' nothing, so other calls need no setup first.
Imports System
Imports System.IO
Imports ConstructionProject.ExcelDocument

Namespace SkyDriveIntegration

    Public Class LocalFoldersManager
        Implements IDocServiceManager

        Public Sub New(readyRestr As Boolean)
            ' Only stored and handed back through ReadyRestriction; nothing in this class acts on
            ' it.
            Me.readyRestr = readyRestr
        End Sub

        Private readyRestr As Boolean

        Public ReadOnly Property ReadyRestriction As Boolean Implements IDocServiceManager.ReadyRestriction
            Get
                Return readyRestr
            End Get
        End Property

        Public Sub Connect() Implements IDocServiceManager.Connect
            'no need to connect to local disk
        End Sub

        ''' <summary>
        ''' File.Copy is called without the overwrite flag, so filePath must not exist yet or an
        ''' IOException is thrown.
        ''' </summary>
        Public Sub DownLoadFile(fileInfo As WebItemInfo, filePath As String) Implements IDocServiceManager.DownLoadFile
            'copying file from one place to another on local disk
            System.IO.File.Copy(fileInfo.Path, filePath)
        End Sub

        ''' <summary>
        ''' The argument is used directly as a file path; a relative one resolves against the
        ''' process's current directory.
        ''' </summary>
        Public Function SearchFile(fileRelUrl As String) As WebItemInfo Implements IDocServiceManager.SearchFile
            If File.Exists(fileRelUrl) Then
                Return New WebItemInfo(New FileInfo(fileRelUrl))
            Else
                Return Nothing
            End If
        End Function

        Public Function SearchExchangeFolder(folderRelUrl As String) As WebItemInfo Implements IDocServiceManager.SearchExchangeFolder
            If Directory.Exists(folderRelUrl) Then
                Return New WebItemInfo(New DirectoryInfo(folderRelUrl))
            Else
                Return Nothing
            End If
        End Function

        Public Function CreateFolder(parent As WebItemInfo, folderName As String) As WebItemInfo Implements IDocServiceManager.CreateFolder
            ' Directory.CreateDirectory also creates missing parents and, for an existing folder,
            ' returns its DirectoryInfo. For example, parent.Path "C:\Exchange" and folderName
            ' "Job1" give "C:\Exchange\Job1".
            Dim resObj = Directory.CreateDirectory(parent.Path + Path.DirectorySeparatorChar + folderName)
            If resObj IsNot Nothing Then
                Return New WebItemInfo(resObj)
            Else
                Return Nothing
            End If
        End Function

        Public Function CreateRootFolder(name As String) As WebItemInfo Implements IDocServiceManager.CreateRootFolder
            ' The name is taken as a full or relative directory path, created with any missing
            ' parents.
            Dim resObj = Directory.CreateDirectory(name)
            If resObj IsNot Nothing Then
                Return New WebItemInfo(resObj)
            Else
                Return Nothing
            End If
        End Function

        Public Sub DeleteFile(file As WebItemInfo) Implements IDocServiceManager.DeleteFile
            System.IO.File.Delete(file.Path)
        End Sub

        Public Function UploadWebFile(fileName As String, webFolder As WebItemInfo) As WebItemInfo Implements IDocServiceManager.UploadWebFile
            ' Only the file name part of the source is kept. For example, "D:\out\a.xlsx" into a
            ' folder with path "C:\Ex" becomes "C:\Ex\a.xlsx", and the copy throws if that file
            ' already exists.
            Dim newPath = webFolder.Path + Path.DirectorySeparatorChar + Path.GetFileName(fileName)
            System.IO.File.Copy(fileName, newPath)
            If File.Exists(newPath) Then
                Return New WebItemInfo(New FileInfo(newPath))
            Else
                Return Nothing
            End If
        End Function

        '-------------------------------------
        'implementation of interface
        '-------------------------------------
        Public Function IsReadyForImport(docInfo As WebItemInfo) As WebDocStatus Implements IDocServiceManager.IsReadyForImport
            'downloading file to temporary folder
            Dim tmpPath = SM.TempFolder + "\" + docInfo.Name
            ' The copy runs before the Try, so if it fails there is no temporary file to clean up.
            DownLoadFile(docInfo, tmpPath)

            Try
            'checking ready flag in downloaded file
            If checkReadyFlag(tmpPath) Then
                'deleting downloaded file
                File.Delete(tmpPath)
                Return WebDocStatus.Ready
            Else
                'deleting downloaded file
                File.Delete(tmpPath)
                Return WebDocStatus.Processing
            End If
            Catch
                'deleting downloaded file
                File.Delete(tmpPath)
                ' A bare Throw rethrows the original exception with its stack trace after the
                ' temporary file is removed.
                Throw
            End Try
        End Function

        ''' <summary>
        ''' Returns True as soon as a range named "Ready" points to a single cell whose text is
        ''' neither "No" nor empty, so "Yes" or "1" count as ready. The match is case sensitive, so
        ''' "no" also counts as ready.
        ''' </summary>
        Private Shared Function checkReadyFlag(filePath As String) As Boolean
            'opening file and searching for the Ready flag
            Dim wBook As New ExcelDoc
            Try
                wBook = wBook.Load(filePath)
            Catch ex As Exception
                ' Any load failure is reported with the localized invalid-format message, with the
                ' original error kept as the inner exception.
                Throw New Exception(My.Resources.strings.Excel_InvalidDocFormat, ex)
            End Try
            Dim book As ExcelBook = wBook.WorkBook
            If book IsNot Nothing Then
                For Each namedR As NamedRange In book.NamedRanges
                    If (namedR.Name = "Ready") Then
                        ' Starting from "No" means a multi-cell range, a missing cell or a read
                        ' error all leave the document not ready.
                        Dim readyValue As String = "No"
                        Try
                            If namedR.TopPart.SingleCell Then
                                'getting status cell
                                With namedR.TopPart
                                    Dim cell = CType(book.Sheets(.SheetName).Cells.GetCell(.SheetName, .TopLeft), XCell)
                                    ' An empty cell gives no text; VB string comparison treats
                                    ' Nothing like String.Empty, so the test below rejects it.
                                    If cell IsNot Nothing Then readyValue = CStr(cell.Value)
                                End With

                            End If
                        Catch ex As Exception

                        End Try
                        If (readyValue <> "No") And (readyValue <> String.Empty) Then
                            Return True
                        End If
                    End If
                Next
            End If
            Return False
        End Function

    End Class
End Namespace
