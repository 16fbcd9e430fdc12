' Keeps the configured sync folders as a list, built from a multi-line text where each non-blank
' line becomes one SyncFolder, and turns them back into that text with ToString. It runs two jobs
' over them: a send pass that asks each folder to send its files, and a receive pass that reads
' new IMAP messages, picks a folder for each sender and saves the attachments there. Both passes
' share the public logger, trackingManager and ProcessedFiles fields. They reset these first, then
' show the logger if it has errors, and finally show the collected entries in a
' SyncFolderResultForm.
Imports ConstructionProject.SkyDriveIntegration
Imports System.IO
Imports Limilabs.Mail
Imports Limilabs.Client.IMAP
Imports ixlemex

Public Class SyncFolderList
    Inherits List(Of SyncFolder)


    Public Sub New(ByVal SourceString As String)

        logger = Singleton(Of SimpleLogger).Instance
        ' Each character of vbCrLf is a separate delimiter, so a CR LF pair leaves an empty entry
        ' between lines. The trim test below drops these and any whitespace-only lines.
        Dim arr() As String = SourceString.Split(vbCrLf.ToCharArray())
        For Each s As String In arr
            If Not s.Trim = String.Empty Then AddFolder(New SyncFolder(s))
        Next

    End Sub

    Public Overrides Function ToString() As String
        Dim rez = ""
        For Each SyncFolder In Me
            rez += SyncFolder.ToString & vbCrLf
        Next
        Return rez
    End Function

    ''' <summary>
    ''' Use this instead of Add so each folder gets ParentList set to this list.
    ''' </summary>
    Public Sub AddFolder(ByVal Item As SyncFolder)
        Item.ParentList = Me
        MyBase.Add(Item)
    End Sub

    Public Sub SendByEmail(ByVal _trackingManager As DocumentTrackingManager)

        ' These fields are reset on every run, so results from an earlier pass never carry over
        ' into this one.
        trackingManager = _trackingManager

        logger.ClearLog()
        ProcessedFiles = New List(Of ProcessedFileEntry)

        Dim SendAllSuccess = True
        ' Every folder is processed even after one fails, and a single False marks the whole send
        ' as unsuccessful.
        For Each SyncFolder In Me
            If Not SyncFolder.SendAllFiles Then SendAllSuccess = False
        Next

        If logger.HasErrors() Then logger.Show()

        Dim sendResultForm As SyncFolderResultForm
        ' The result form opens only when at least one entry was collected; otherwise only a short
        ' message is shown.
        If ProcessedFiles.Count = 0 Then
            MsgBox(My.Resources.strings.SYNCFOLDERS_NOTHING_SENT)
        Else
            sendResultForm = New SyncFolderResultForm()
            sendResultForm.ShowResults(SyncFolderProcessEnum.Sent, SendAllSuccess, ProcessedFiles)
        End If

    End Sub

    Public logger As SimpleLogger
    Public trackingManager As DocumentTrackingManager
    Public ProcessedFiles As List(Of ProcessedFileEntry)


    ''' <summary>
    ''' Sorts higher Priority first: for x=500 and y=100 it returns -400, so x comes before y.
    ''' </summary>
    Private Shared Function CompareByPriorityDesc(ByVal x As SyncFolder, ByVal y As SyncFolder) As Integer
        Return y.Priority - x.Priority
    End Function

    ''' <summary>
    ''' Resolves both paths so that ".." segments are collapsed before comparing. For folder C:\In,
    ''' "a.txt" gives C:\In\a.txt (True), while "..\a.txt" gives C:\a.txt (False). An empty name
    ''' resolves to the base itself and fails the length test.
    ''' </summary>
    Private Shared Function IsInFolder(ByVal folder As String, ByVal fileName As String) As Boolean
        Dim basePath As String = Path.GetFullPath(folder).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) & Path.DirectorySeparatorChar
        Dim targetPath As String = Path.GetFullPath(folder & "\" & fileName)
        Return targetPath.StartsWith(basePath, StringComparison.OrdinalIgnoreCase) AndAlso targetPath.Length > basePath.Length
    End Function

    Public Sub RecieveByEmail(ByVal _trackingManager As DocumentTrackingManager)

        Try

            trackingManager = _trackingManager

            logger.ClearLog()
            ProcessedFiles = New List(Of ProcessedFileEntry)

            ' Both settings are required, so the method returns before connecting if either is
            ' blank.
            If SM.imapHost = String.Empty Then
                MessageBox.Show(My.Resources.messages.MailImapNoHost)
                Exit Sub
            End If

            If SM.imapPort = String.Empty Then
                MessageBox.Show(My.Resources.messages.MailImapNoPort)
                Exit Sub
            End If

            Dim imap_host As String = SM.imapHost
            Dim imap_port As Integer = SM.imapPort
            Dim imap_ssl As Boolean = SM.imapSsl
            Dim imap_user As String = SM.imapUser
            Dim imap_password As String = SM.imapPassword
            Dim ProcessedSuccess = True
            ' This is the highest UID handled on the previous successful run; only messages above
            ' it are fetched.
            Dim lastMessageUID As Integer = SM.imapLastMessageUID
            Dim FilenameFormat As String

            Using imap As New Limilabs.Client.IMAP.Imap()

                Try
                    ' A failure here is logged and turns off all message handling below. Because
                    ' of that, the stored UID and the tracking data are not saved afterwards.
                    imap.Connect(imap_host, imap_port, imap_ssl)
                    imap.Login(imap_user, imap_password)
                    imap.SelectInbox()
                Catch ex As Exception
                    logger.Log(New ErrorEntry(My.Resources.Exceptions.Email_RecieveIMAPMessages, ex.Message), "SyncFolders")
                    ProcessedSuccess = False
                End Try

                If ProcessedSuccess Then
                    Dim IMAPSearchList As List(Of Long) = imap.Search().Where(Expression.UID(Range.From(lastMessageUID + 1)))

                    FilenameFormat = SM.LFExFormFolderPath
                    ' Adds a trailing backslash so a folder name becomes a subfolder, as in
                    ' D:\Forms plus Job1 giving D:\Forms\Job1.
                    If Not FilenameFormat.EndsWith("\") Then FilenameFormat &= "\"

                    Dim CortegeList As New List(Of SyncFolder)
                    CortegeList.AddRange(Me)
                    ' The sort works on a copy, so the priority order used for matching leaves
                    ' this list's own order unchanged.
                    CortegeList.Sort(AddressOf CompareByPriorityDesc)

                    For Each uid In IMAPSearchList

                        ' This skips any UID not above the current value, and that value rises as
                        ' attachments are saved.
                        If uid > lastMessageUID Then

                            Dim eml As String = imap.GetMessageByUID(uid)
                            Dim email As IMail = New MailBuilder().CreateFromEml(eml)

                            Dim synctoFolder As SyncFolder = Nothing

                            ' First pass, highest priority first: the sender address must equal
                            ' Owner, BySubj must be set, and the subject must occur in the folder
                            ' name, ignoring case. For example, subject "roof" matches the folder
                            ' "JOB 7 ROOF".
                            For Each syncfolder In CortegeList
                                If syncfolder.Owner = email.From(0).Address And syncfolder.FolderName.ToUpper().Contains(email.Subject.ToUpper()) And syncfolder.BySubj Then
                                    synctoFolder = syncfolder
                                    Exit For
                                End If
                            Next

                            If synctoFolder Is Nothing Then
                                ' Second pass, used only when no subject match was found: it takes
                                ' the first folder owned by the sender with BySubj off.
                                For Each syncfolder In CortegeList
                                    If syncfolder.Owner = email.From(0).Address And syncfolder.BySubj = False Then
                                        synctoFolder = syncfolder
                                        Exit For
                                    End If
                                Next
                            End If

                            For Each Attach In email.Attachments

                                Dim infolder As String
                                Dim filename, status As String
                                ' Without a file name there is nothing to check or save, so the
                                ' entry is recorded with an error status.
                                If Attach.FileName = Nothing Then
                                    infolder = ""
                                    filename = ""
                                    status = My.Resources.strings.SYNCFOLDERS_CANT_GET_FILENAME
                                    logger.Log(New ErrorEntry(My.Resources.Exceptions.Email_RecieveIMAPMessages, Printf(My.Resources.strings.SYNCFOLDERS_CANT_GET_FILENAME)), "SyncFolders")
                                Else
                                    filename = Attach.FileName

                                    If Not synctoFolder Is Nothing Then
                                        infolder = FilenameFormat & synctoFolder.FolderName
                                        If Not Directory.Exists(infolder) Then
                                            Directory.CreateDirectory(infolder)
                                        End If
                                        Try
                                            ' This rejects names that would land outside the
                                            ' target folder or resolve to the folder itself.
                                            If Not IsInFolder(infolder, filename) Then
                                                status = My.Resources.strings.SYNCFOLDERS_CANT_GET_FILENAME
                                                logger.Log(New ErrorEntry(My.Resources.Exceptions.Email_RecieveIMAPMessages, Printf(My.Resources.strings.SYNCFOLDERS_CANT_GET_FILENAME + " " + filename)), "SyncFolders")
                                            Else
                                                Attach.Save(infolder & "\" & filename)
                                                ' The saved file's status is set to Received in the
                                                ' tracking manager. A file the manager does not know
                                                ' is still saved, but it gets a different status.
                                                If Not trackingManager.SetStatusByFilename(infolder & "\" & filename, WebDocStatus.Received) Then
                                                    status = My.Resources.strings.SYNCFOLDERS_CANT_FIND_IN_TRACKING_MANAGER
                                                    logger.Log(New ErrorEntry(My.Resources.Exceptions.Email_RecieveIMAPMessages, Printf(My.Resources.strings.SYNCFOLDERS_CANT_FIND_IN_TRACKING_MANAGER + " " + Path.GetFileName(filename))), "SyncFolders")
                                                Else
                                                    status = My.Resources.strings.SYNCFOLDERS_RECIEVED
                                                End If
                                                ' The stored UID advances only when an attachment
                                                ' from the message has been saved. A message with no
                                                ' saved attachment does not move it.
                                                If uid > lastMessageUID Then
                                                    lastMessageUID = uid
                                                End If
                                            End If
                                        Catch ex As Exception
                                            ' One failed save marks the whole run unsuccessful, so
                                            ' nothing below is persisted.
                                            ProcessedSuccess = False
                                            status = ex.Message
                                            logger.Log(New ErrorEntry(My.Resources.Exceptions.Email_RecieveIMAPMessages, infolder & "\" & filename & ": " & ex.Message), "SyncFolders")
                                        End Try
                                    Else
                                        infolder = ""
                                        status = My.Resources.strings.SYNCFOLDERS_FOLDER_NOT_FOUND
                                    End If

                                End If

                                ' An entry is added for every attachment, whatever the outcome, so
                                ' the result form lists failures alongside successes.
                                ProcessedFiles.Add(New ProcessedFileEntry(email.From(0).Address, email.Subject, filename, infolder, status))
                            Next
                        End If
                    Next
                End If

                ' The new last UID goes both to SM and to the settings store, and the tracking
                ' data is saved with it. This happens only when no step failed.
                If ProcessedSuccess Then
                    SM.imapLastMessageUID = lastMessageUID
                    SM.settingsStoreManager.SetItem("lastMessageUID", lastMessageUID)
                    SM.settingsStoreManager.Save()
                    trackingManager.Save()
                End If
            End Using

            If logger.HasErrors() Then logger.Show()

            Dim recieveResultForm As SyncFolderResultForm
            If ProcessedFiles.Count = 0 Then
                MsgBox(My.Resources.strings.SYNCFOLDERS_NOTHING_RECIEVED)
            Else
                recieveResultForm = New SyncFolderResultForm()
                recieveResultForm.ShowResults(SyncFolderProcessEnum.Recieved, ProcessedSuccess, ProcessedFiles)
            End If

        Catch ex As Exception
            ' Any error not caught above ends the run and is shown here in full.
            ShowExtError("", ex.ToString())
        End Try

    End Sub

    ''' <summary>
    ''' Returns the last folder whose name matches exactly. If there is none, it creates a folder
    ''' for this email with priority 500 and BySubj off, adds it through AddFolder and saves the
    ''' folder list at once. IsNew tells the caller which case happened.
    ''' </summary>
    Public Function CheckSyncFolder(ByVal FolderName As String, ByVal Email As String, ByRef IsNew As Boolean) As SyncFolder
        Dim currentSyncFolder As SyncFolder = Nothing
        For Each SyncFolder In Me
            If SyncFolder.FolderName = FolderName Then
                currentSyncFolder = SyncFolder
            End If
        Next
        If currentSyncFolder Is Nothing Then
            currentSyncFolder = New SyncFolder(FolderName, Email, "", False, 500)
            AddFolder(currentSyncFolder)
            SM.SaveSyncFolders()
            IsNew = True
        Else
            IsNew = False
        End If
        Return currentSyncFolder
    End Function

End Class
