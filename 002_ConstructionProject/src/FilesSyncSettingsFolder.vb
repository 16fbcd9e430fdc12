' Emails the files of one export subfolder and records what happened to each file. A SyncFolder is
' read from or written to a ';'-separated line holding the folder, the To address, the Bcc list, a
' subject flag and a priority. SendAllFiles checks the owner and SMTP settings, then lists the
' folder under SM.LFExFormFolderPath. Each file the tracking manager approves is sent as its own
' message and marked sent. Every file, whether sent, failed or skipped, adds a ProcessedFileEntry
' to ParentList, so ParentList must be set before sending.
Imports System.Net.Mail

Imports Limilabs.Client.SMTP
Imports Limilabs.Mail
Imports Limilabs.Mail.Headers
Imports ConstructionProject.SkyDriveIntegration
''' <summary>
''' SendAllFiles fills SenderEmail with the owner and subscribers joined by a comma, Subj with the
''' file name when a send was attempted, and StatusMsg with a result text or error message.
''' </summary>
Public Class ProcessedFileEntry

    Public SenderEmail As String 'отправитель либо как-то сам себя указал
    Public Subj As String 'тема
    Public Filename As String 'название сообщения
    Public Path As String 'директория
    Public StatusMsg As String 'комментарии

    Public Sub New(ByVal ASenderEmail As String, ByVal ASubj As String, ByVal AFilename As String, ByVal AFullPath As String, ByVal AStatusMsg As String)
        Me.SenderEmail = ASenderEmail
        Me.Subj = ASubj
        Me.Filename = AFilename
        Me.Path = AFullPath
        Me.StatusMsg = AStatusMsg
    End Sub

End Class

Public Class SyncFolder

    Public FolderName As String
    Public Owner As String
    Public Subscribers As String
    Public Priority As Short
    Public BySubj As Boolean

    Public ParentList As SyncFolderList

    Private mailHeader As String = "SyneVik Message"
    Private mailBody As String = String.Empty

    Private exportFolderPath As String

    ''' <summary>
    ''' Needs at least three ';'-parts, or indexing throws; only FolderName is trimmed. For
    ''' "Docs;owner;;abc;", BySubj falls back to False and Priority stays 0 because part 4 is empty.
    ''' A non-numeric part 4 such as "xyz" gives 500.
    ''' </summary>
    Public Sub New(ByVal SourceString As String)
        Dim sss() As String = SourceString.Split(";")
        FolderName = sss(0).Trim 'директория - источник
        Owner = sss(1) 'кому идёт в to
        Subscribers = sss(2) 'кому идёт в CC
        If sss.Length > 3 AndAlso String.IsNullOrEmpty(sss(3)) = False Then
            If Not Boolean.TryParse(sss(3), BySubj) Then
                BySubj = False
            End If
        End If
        If sss.Length > 4 AndAlso String.IsNullOrEmpty(sss(4)) = False Then
            If Not Short.TryParse(sss(4), Priority) Then
                Priority = 500
            End If
        End If
    End Sub

    Public Sub New(ByVal AFolderName As String, ByVal AOwner As String, ByVal ASubscribers As String, ByVal ABySubj As Boolean, ByVal APriority As Short)
        Me.FolderName = AFolderName.Trim
        Me.Owner = AOwner
        Me.Subscribers = ASubscribers
        Me.BySubj = ABySubj
        Me.Priority = APriority
    End Sub

    ''' <summary>
    ''' Writes fields in the order the string constructor reads them; "True"/"False" parse back
    ''' through Boolean.TryParse.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return FolderName & ";" & Owner & ";" & Subscribers & ";" & BySubj.ToString & ";" & Priority.ToString
    End Function

    ''' <summary>
    ''' Returns False when the owner is blank, an SMTP setting or the folder is missing, or any
    ''' single send fails. A failed file does not stop the remaining ones.
    ''' </summary>
    Public Function SendAllFiles() As Boolean
        Try
            If Owner.Trim = "" Then
                ParentList.logger.Log(New ErrorEntry(My.Resources.Exceptions.Email_SendMessages, ixlemex.Misc.Printf(My.Resources.strings.SYNCFOLDERS_NO_RECIPIENTS, FolderName)), "SyncFolders")
                Return False
            End If

            ' for 01db629 fix
            If SM.smtpHost = String.Empty Then
                MessageBox.Show(My.Resources.messages.MailSmtpNoHost)
                Return False
            End If
            If SM.smtpPort = String.Empty Then
                MessageBox.Show(My.Resources.messages.MailSmtpNoPort)
                Return False
            End If
            If SM.smtpEmail = String.Empty Then
                MessageBox.Show(My.Resources.messages.MailNoAddress)
                Return False
            End If
            ' ------------------

            'From-чик
            Dim fromHost As String = SM.smtpHost
            Dim fromPort As Integer = SM.smtpPort
            Dim fromSsl As Boolean = SM.smtpSsl
            Dim autorization As Boolean = SM.smtpAutorization
            Dim user As String = SM.smtpUser
            Dim pass As String = SM.smtpPassword

            exportFolderPath = SM.LFExFormFolderPath
            ' The root "D:\Out" with folder "Docs" gives "D:\Out\Docs\".
            If Not exportFolderPath.EndsWith("\") Then
                exportFolderPath &= "\"
            End If
            exportFolderPath &= Me.FolderName
            exportFolderPath &= "\"

            'проверяем, есть ли у нас директория
            Dim files As String()
            ' Only a missing directory is reported here; other IO errors reach the outer handler.
            Try
                files = IO.Directory.GetFiles(exportFolderPath)
            Catch ex As IO.DirectoryNotFoundException
                MessageBox.Show(String.Format(My.Resources.messages.MailNoDirectory, exportFolderPath))
                Return False
            End Try

            Dim ret As Boolean = True

            If files.Length <> 0 Then
                Dim sentAtLeastOneFile As Boolean = False
                Dim EntryResult As Object = Nothing

                ' Passed to IsFileToBeSent and read in the skip branch to describe why the file
                ' was not sent.
                Dim bStatus As WebDocStatus
                Dim bFileName As String = String.Empty

                For Each sf As String In files

                    If ParentList.trackingManager.IsFileToBeSent(sf, bStatus) Then
                        bFileName = IO.Path.GetFileName(sf)
                        ' Each file gets its own message, with the file name as subject,
                        ' SM.smtpEmail as From and Owner as To.
                        Dim builder As New MailBuilder()
                        builder.AddAttachment(sf)
                        builder.From.Add(New MailBox(SM.smtpEmail))
                        builder.To.Add(New MailBox(Owner))
                        If Subscribers.Trim <> "" Then
                            ' Subscribers are separated by commas; each goes to Bcc as its own mailbox.
                            For Each subscriber As String In Subscribers.Split(","c)
                                ' Blank items are dropped, so "a, ,b" yields two Bcc entries.
                                If subscriber.Trim <> "" Then
                                    builder.Bcc.Add(New MailBox(subscriber.Trim))
                                End If
                            Next
                        End If
                        builder.Subject = bFileName

                        Dim message As IMail
                        message = builder.Create()

                        Try
                            ' A new connection is opened for every file, and Using disposes it
                            ' even when sending throws.
                            Using client As New Smtp()
                                client.Connect(fromHost, fromPort, fromSsl)
                                If autorization Then
                                    client.UseBestLogin(user, pass)
                                End If
                                client.SendMessage(message)
                                client.Close()
                            End Using

                            ' Set only after SendMessage succeeds, so Save below runs only if at
                            ' least one file went out.
                            sentAtLeastOneFile = True

                            'statuses
                            ParentList.trackingManager.SetStatusByFilename(sf, WebDocStatus.SentByEmail)
                            EntryResult = My.Resources.strings.SYNCFOLDERS_SENT
                        Catch exce As Exception
                            EntryResult = exce.Message
                            ParentList.logger.Log(New ErrorEntry(My.Resources.Exceptions.Email_SendMessages, String.Format("{0}: {1}", Me.FolderName, exce.Message)), "SyncFolders")
                            ret = False
                        End Try
                    Else
                        Dim EntryString As String = Nothing
                        ' Skipped files get an empty subject in their entry. Known statuses map to
                        ' resource texts, and any other status to its enum name.
                        bFileName = String.Empty
                        Select Case bStatus
                            Case WebDocStatus.Received
                                EntryString = My.Resources.strings.DOCSERVICES_STATUS_RECEIVED
                            Case WebDocStatus.SentByEmail
                                EntryString = My.Resources.strings.DOCSERVICES_STATUS_SENT_BY_EMAIL
                            Case Else
                                EntryString = bStatus.ToString()
                        End Select
                        EntryResult = EntryString
                    End If

                    ParentList.ProcessedFiles.Add(New ProcessedFileEntry(String.Format("{0},{1}", Owner, Subscribers), _
                                                                             bFileName, _
                                                                             IO.Path.GetFileName(sf), _
                                                                             IO.Path.GetDirectoryName(sf), _
                                                                             EntryResult))
                Next
                If sentAtLeastOneFile Then
                    ParentList.trackingManager.Save()
                End If
            End If

            Return ret
        Catch ex As Exception
            Misc.ShowExtError(String.Empty, ex.ToString)
            Return False
        End Try

    End Function

End Class
