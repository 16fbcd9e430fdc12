' Shared helpers for the add-in: cleaning and parsing text, file and folder utilities, error
' reporting, support e-mail with zipped diagnostics, MS Project task selection and a SQL Server
' temporary-procedure wrapper. FilenameContainsIllegalChars and ShowExtError both log a fatal
' entry to GlobalLogger and write the text plus build number into Bugs.LastException before any
' dialog appears. The two title-based SendEmail overloads build a MailMessage and pass it to the
' third overload, which supplies sender, recipient and SMTP settings. BeginEncryptedCall and
' EndEncryptedCall work as a pair on one open connection.
Imports System.IO
Imports System.Text
Imports System.Windows.Forms
Imports Ionic.Zip
Imports System.Globalization
Imports System.Data.SqlClient
Imports System.Net
Imports System.Net.Mail
Imports System.Text.RegularExpressions
Imports Microsoft.Office.Interop

Module Misc
    ''' <summary>
    ''' Joins two condition fragments with the operator between spaces, and drops the operator when
    ''' either side is empty: ("A", "AND", "B") gives "A AND B", ("", "AND", "B") gives "B", and two
    ''' empty inputs give an empty string.
    ''' </summary>
    Public Function ConcatLogicalExp(ByVal exp1 As String, ByVal [operator] As String, ByVal exp2 As String) As String
        Dim sep As String = " " & [operator] & " "

        If (String.IsNullOrEmpty(exp1) OrElse String.IsNullOrEmpty(exp2)) Then
            sep = String.Empty
        End If

        Return exp1 & sep & exp2
    End Function

    ''' <summary>
    ''' Copies the files of sourceDirName into destDirName, creating the target folder if needed,
    ''' and recurses into each subdirectory when copySubDirs is set. With overwrite False, an
    ''' existing target file is skipped, so CopyTo never hits an existing file and never raises an
    ''' IOException for it.
    ''' </summary>
    Public Sub DirectoryCopy(ByVal sourceDirName As String, ByVal destDirName As String, ByVal copySubDirs As Boolean, ByVal overwrite As Boolean)
        Dim dir As DirectoryInfo = New DirectoryInfo(sourceDirName)
        If (Not dir.Exists) Then
            Throw New DirectoryNotFoundException("Source directory does not exist or could not be found: " & sourceDirName)
        End If

        If (Not Directory.Exists(destDirName)) Then
            Directory.CreateDirectory(destDirName)
        End If

        Dim files() As FileInfo = dir.GetFiles

        For Each file As FileInfo In files
            Dim temppath As String = Path.Combine(destDirName, file.Name)

            If (overwrite OrElse Not System.IO.File.Exists(temppath)) Then
                file.CopyTo(temppath, overwrite)
            End If
        Next
        If copySubDirs Then
            Dim dirs() As DirectoryInfo = dir.GetDirectories
            For Each subdir As DirectoryInfo In dirs
                Dim temppath As String = Path.Combine(destDirName, subdir.Name)
                ' The recursive call passes the same flags, so the whole tree below the source is
                ' mirrored with one overwrite policy.
                DirectoryCopy(subdir.FullName, temppath, copySubDirs, overwrite)
            Next

        End If
    End Sub

    ''' <summary>
    ''' Aborts the current operation by throwing CancelExecutionException. ShowExtError raises the
    ''' same type for the "Execution cancelled" description, so a catching caller sees both routes
    ''' the same way.
    ''' </summary>
    Public Sub CancelExecution()
        Throw New CancelExecutionException()
    End Sub

    Public Class UgFontStyle
        Public Const Bold As String = "B"
        Public Const Italic As String = "I"
        Public Const Underline As String = "U"
    End Class

    'Проверка имени файла на наличие запрещенных символов
    Public Enum ErrorMsgMode
        ''' <summary>
        ''' Log only: no dialog is shown, and the caller gets just the Boolean result.
        ''' </summary>
        Quiet
        ErrorMessage
        ''' <summary>
        ''' Routes through ShowExtError, which logs a second time and opens the feedback form with
        ''' the full exception text.
        ''' </summary>
        ExceptionText
    End Enum

    ''' <summary>
    ''' Returns True when the name cannot be turned into a FileInfo: empty or Nothing names
    ''' (ArgumentNullException derives from ArgumentException), invalid characters, overlong paths
    ''' or unsupported forms such as a misplaced colon. The file need not exist.
    ''' </summary>
    Public Function FilenameContainsIllegalChars(filename As String, Optional showException As ErrorMsgMode = ErrorMsgMode.Quiet) As Boolean
        Dim errorDescription As String = ""
        Dim errorText As String = ""

        Try
            ' The object is thrown away; building it is the check, because the constructor throws
            ' for each case caught below.
            Dim file As New FileInfo(filename)
        Catch ex As ArgumentException
            errorDescription = String.Format(My.Resources.strings.FileName_blank, filename)
            errorText = ex.ToString
        Catch ex As PathTooLongException
            errorDescription = String.Format(My.Resources.strings.FileName_lenth, vbNewLine, filename.Length, filename)
            errorText = ex.ToString
        Catch ex As NotSupportedException
            errorDescription = String.Format(My.Resources.strings.FileName_invalid, filename)
            errorText = ex.ToString
        Catch ex As Exception
            errorDescription = ex.Message & vbNewLine & filename
            errorText = ex.ToString
        End Try

        If (errorDescription = "") Then
            Return False
        End If

        GlobalLogger.Log("Error: " & errorDescription & vbNewLine & errorText, Nothing, GlobalLogger.Messages.LogLevel.Fatal, Nothing)

        ' Overwrites any earlier Bugs.LastException with the description, a build line, a blank
        ' line and the full exception text.
        Bugs.LastException = errorDescription & vbNewLine & My.Resources.messages.Build & ": " & BuildInfo.Build & vbNewLine & vbNewLine & errorText

        Select Case showException
            Case ErrorMsgMode.ErrorMessage
                MsgBox(errorDescription)
            Case ErrorMsgMode.ExceptionText
                ShowExtError(errorDescription, vbNewLine & vbNewLine & errorText)
        End Select

        Return True
    End Function

    'Показать диалоговое окно RadioButton список
    Public Function ShowRBSelectDialog(header As String, choices As Dictionary(Of Integer, String)) As Integer
        ' Builds a modal form on the fly with one radio button per choices entry plus an OK
        ' button, and returns the key of the checked button. It returns -1 when the dialog closes
        ' any other way or when OK is pressed with nothing checked.
        Const NonSelected As Integer = -1

        Dim rbs As New Dictionary(Of Integer, RadioButton)

        Dim dlg As New Form()
        dlg.Text = header

        ' All the radio buttons sit in one panel, so WinForms treats them as one group and at most
        ' one can be checked.
        Dim p = New FlowLayoutPanel()

        For Each kvp As KeyValuePair(Of Integer, String) In choices
            Dim rb As New RadioButton
            rb.Name = "choice" & kvp.Key.ToString
            rb.Text = kvp.Value
            p.Controls.Add(rb)

            rbs.Add(kvp.Key, rb)
        Next

        Dim okButton As New Button
        okButton.Text = "OK"
        ' The button's DialogResult closes the modal form with OK, and AcceptButton lets the Enter
        ' key do the same.
        okButton.DialogResult = DialogResult.OK
        p.Controls.Add(okButton)
        dlg.AcceptButton = okButton

        dlg.Controls.Add(p)

        If (dlg.ShowDialog() = DialogResult.OK) Then
            For Each kvp As KeyValuePair(Of Integer, RadioButton) In rbs
                If (kvp.Value.Checked) Then
                    Return kvp.Key
                End If
            Next
        End If

        Return NonSelected
    End Function

    ''' <summary>
    ''' Computes a SHA-1 digest of the file and joins the hex form of each byte in upper case. Any
    ''' failure, such as a missing or locked file, returns an empty string instead of throwing.
    ''' </summary>
    Public Function FileHash(fileName As String) As String
        Dim fs As FileStream = Nothing
        Try
            ' FileShare.Read lets other processes keep the file open for reading while it is
            ' hashed; 8192 is the buffer size.
            fs = New FileStream(fileName, FileMode.Open, FileAccess.Read, FileShare.Read, 8192)
            Dim sha As New System.Security.Cryptography.SHA1CryptoServiceProvider
            sha.ComputeHash(fs)
            fs.Close()

            Dim byteHash() As Byte = sha.Hash

            Dim retVal As New StringBuilder()
            For Each b As Byte In byteHash
                retVal.Append(String.Format("{0:X1}", b))
            Next
            Return retVal.ToString()
        Catch ex As Exception
            If Not fs Is Nothing Then fs.Close()

            Return ""
        End Try

    End Function


    ''' <summary>
    ''' Compares two paths without regard to case by walking both up their parent chains and
    ''' comparing the folder name at each level. It returns True only when every level matches and
    ''' both chains end together; otherwise the function falls through to the default False.
    ''' Example: "C:\Data\X" and "c:\data\x" match as x, data, then c:\.
    ''' </summary>
    Public Function PathesEquals(path1 As String, path2 As String) As Boolean
        Dim dr1 As New DirectoryInfo(path1.ToLower)
        Dim dr2 As New DirectoryInfo(path2.ToLower)

        While (Not dr1 Is Nothing And Not dr2 Is Nothing)
            If (dr1.Name <> dr2.Name) Then Return False
            dr1 = dr1.Parent
            dr2 = dr2.Parent
        End While
        If (dr1 Is Nothing And dr2 Is Nothing) Then Return True
    End Function

    ''' <summary>
    ''' Replaces [ ] ; : and carriage return with the first character of replaceSymbol, or with an
    ''' underscore when replaceSymbol is empty. Nothing or an empty input returns an empty string.
    ''' </summary>
    Friend Function ReplaceResForbiddenSymbols(ByVal s As String, Optional replaceSymbol As String = "_") As String
        If String.IsNullOrEmpty(s) Then Return ""
        Dim retVal As String

        Dim forbiddenSymbols As String = "[];:" & vbCr
        retVal = s

        Dim ch As Char = "_"c
        If replaceSymbol.Length > 0 Then ch = replaceSymbol(0)
        For Each c As Char In forbiddenSymbols
            retVal = retVal.Replace(c, ch)
        Next

        ' Mid returns the whole string when it has fewer than 200 characters, so only longer
        ' values are cut.
        Return Mid(retVal, 1, 200)
    End Function

    ''' <summary>
    ''' Same scheme with the set ? * # double quote and carriage return. NUL characters are deleted
    ''' rather than replaced.
    ''' </summary>
    Friend Function ReplaceForbiddenSymbols(ByVal s As String, Optional replaceSymbol As String = "_") As String
        Dim retVal As String


        Dim forbiddenSymbols As String = "?*#""" & vbCr
        retVal = s

        Dim ch As Char = "_"c
        If replaceSymbol.Length > 0 Then ch = replaceSymbol(0)
        For Each c As Char In forbiddenSymbols
            retVal = retVal.Replace(c, ch)
        Next

        retVal = retVal.Replace(vbNullChar, Nothing)

        Return Mid(retVal, 1, 200)
    End Function

    ''' <summary>
    ''' Prepares text for use as a file name: apostrophe, comma, both slashes, colon, pipe, question
    ''' mark, angle brackets, double quote and carriage return become the replacement character,
    ''' NULs are removed, and the result is capped at 200 characters.
    ''' </summary>
    Friend Function ReplaceForbiddenSymbolsInFilename(ByVal s As String, Optional replaceSymbol As String = "_") As String
        Dim retVal As String

        Dim forbiddenSymbols As String = "',\/:|?<>""" & vbCr
        retVal = s

        Dim ch As Char = "_"c
        If replaceSymbol.Length > 0 Then ch = replaceSymbol(0)
        For Each c As Char In forbiddenSymbols
            retVal = retVal.Replace(c, ch)
        Next

        retVal = retVal.Replace(vbNullChar, Nothing)
        Return Mid(retVal, 1, 200)
    End Function
    'Proj bugfix 6224
    Friend Function ReplaceForbiddenSymbolsForTaskname(ByVal s As String, Optional replaceSymbol As String = " ") As String
        ' Replaces ampersand, double quote and carriage return, with a space by default. Text over
        ' 220 characters keeps its first 210 characters, then " ... ", then its last 8, so a
        ' 300-character name becomes 223 characters. Text of 211 to 220 characters is simply cut
        ' to 210.
        Dim retVal As String

        Dim forbiddenSymbols As String = "&""" & vbCr
        retVal = s

        Dim ch As Char = "_"c
        If replaceSymbol.Length > 0 Then ch = replaceSymbol(0)
        For Each c As Char In forbiddenSymbols
            retVal = retVal.Replace(c, ch)
        Next
        Dim EndString As String = String.Empty
        If retVal.Length > 220 Then
            EndString = " ... " + retVal.Substring(retVal.Length - 8)
        End If
        Return Mid(retVal, 1, 210) + EndString
    End Function

    ''' <summary>
    ''' Logs the error as fatal, stores it in Bugs.LastException and opens the FeedBack form
    ''' modally. An exact "Execution cancelled" description is turned back into
    ''' CancelExecutionException instead of being reported.
    ''' </summary>
    Friend Sub ShowExtError(Optional ByVal errDescr As String = "", Optional ByVal errDetails As String = "")
        If errDescr = "Execution cancelled" Then
            Throw New CancelExecutionException()
        End If

        Try
            GlobalLogger.Log("Error: " & errDescr & vbNewLine & errDetails, Nothing, GlobalLogger.Messages.LogLevel.Fatal, Nothing)

            ' {0} is the line break, so the text reads: description, the build label and number, a
            ' blank line, then the details.
            Bugs.LastException = String.Format("{1}{0}{2}: {3}{0}{0}{4}", vbNewLine, errDescr, My.Resources.messages.Build, BuildInfo.Build, errDetails)

            Dim frm As FeedBack
            frm = New FeedBack(True)
            frm.ShowDialog()

        Catch ex As Exception
            ' If logging or the form fails, the original error and the new exception are shown in
            ' two plain message boxes.
            MsgBox(errDescr & vbNewLine & errDetails)
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' A SilentException is logged at Err level under the CANCEL_Action label, with no feedback
    ''' form; a message box appears only when errDescr is given. Any other exception goes to
    ''' ShowExtError, with errDescr as a prefix, e.g. "Import" and "Access denied" give "Import:
    ''' Access denied".
    ''' </summary>
    Friend Sub ShowException(exc As Exception, Optional errDescr As String = Nothing)
        If TypeOf exc Is SilentException Then
            GlobalLogger.Log(String.Format("{0}: {1}", My.Resources.strings.CANCEL_Action, exc.ToString), Nothing, GlobalLogger.Messages.LogLevel.Err, Nothing)

            If errDescr IsNot Nothing Then
                MsgBox(errDescr)
            End If
        Else
            Dim descr As String = ""
            If errDescr IsNot Nothing Then descr &= errDescr & ": "

            ShowExtError(descr & exc.Message, exc.ToString)
        End If
    End Sub

    ''' <summary>
    ''' Wraps commandText as the body of a local temporary procedure #EncryptedCall created WITH
    ''' ENCRYPTION, and returns a StoredProcedure command for it. A text that already starts with
    ''' "create proc" runs unchanged and must define #EncryptedCall itself.
    ''' </summary>
    Friend Function BeginEncryptedCall(commandText As String, connection As SqlConnection) As SqlCommand
        'delete previos temporal stored procedure
        Call New SqlCommand("if exists (select name from tempdb..sysobjects where xtype='P' and name like '#EncryptedCall%') drop procedure #EncryptedCall", connection).ExecuteNonQuery()

        ' A leftover procedure is dropped first, because CREATE PROCEDURE fails when the name
        ' already exists in this session. StartsWith is case-sensitive, so "CREATE PROC" still
        ' gets the prefix added.
        Call New SqlCommand(IIf(commandText.StartsWith("create proc"), "", "create procedure #EncryptedCall With encryption as ") + commandText + " --sp_password", connection).ExecuteNonQuery()

        ' A # procedure is visible only to the connection that created it, so this command and
        ' EndEncryptedCall must use the same connection.
        Dim retVal = New SqlCommand("#EncryptedCall", connection) With {.CommandType = CommandType.StoredProcedure}

        Return retVal
    End Function

    ''' <summary>
    ''' Drops #EncryptedCall; the existence check makes this a no-op when no procedure was created.
    ''' </summary>
    Friend Sub EndEncryptedCall(connection As SqlConnection)
        'delete temporal stored procedure
        Call New SqlCommand("if exists (select name from tempdb..sysobjects where xtype='P' and name like '#EncryptedCall%') drop procedure #EncryptedCall", connection).ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' After a logging path error, asks whether to pick another folder. On Yes and a confirmed
    ''' choice, the folder is stored as LogsPath under the add-in key in the current user's
    ''' registry.
    ''' </summary>
    Friend Sub ShowLogsPathErrorMsg(ex As Exception)
        If (MsgBox(My.Resources.messages.LogsPathError & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.YesNo) = MsgBoxResult.Yes) Then
            Dim dlg As New FolderBrowserDialog

            If (dlg.ShowDialog = Windows.Forms.DialogResult.OK) Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "LogsPath", dlg.SelectedPath)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a readable dump for logging. Assignment and Resource interop objects show their names
    ''' and code, an Assignment also lists its Resource two spaces deeper, and anything else uses
    ''' ToString, with indent prepended.
    ''' </summary>
    Friend Function toStr(ByVal o As Object, Optional ByVal indent As String = "") As String
        ' A VB Collection goes to the IEnumerable overload, which puts each item on its own line.
        If TypeOf o Is Collection Then Return Misc.toStr(CType(o, Collection))

        Dim retVal As String

        Try
            ' TypeName returns the interop type name, which is why the cases test the strings
            ' "Assignment" and "Resource".
            Select Case (TypeName(o))
                Case "Assignment"
                    Dim a As Microsoft.Office.Interop.MSProject.Assignment = o
                    retVal = "Assignment: resName: " & a.ResourceName
                    retVal = retVal & vbNewLine & toStr(a.Resource, indent & "  ")
                Case "Resource"
                    Dim res As Microsoft.Office.Interop.MSProject.Resource = o
                    retVal = "Assignment: Name: " & res.Name & ", Code: " & res.Code
                Case Else
                    retVal = o.ToString()
            End Select
        Catch ex As InvalidCastException
            retVal = o.ToString()
        End Try

        Return indent & retVal
    End Function

    ''' <summary>
    ''' Prints the collection's own ToString, then each element on a new line through the object
    ''' overload, indented two more spaces.
    ''' </summary>
    Friend Function toStr(ByVal l As IEnumerable, Optional ByVal indent As String = "") As String
        Dim retVal As String = indent & l.ToString()

        For Each o As Object In l
            retVal &= vbNewLine & toStr(o, indent & "  ")
        Next

        Return retVal
    End Function

    ''' <summary>
    ''' Sends feedback with a subject made of the feedback label and the title, and no attachments.
    ''' showError False means a failed send shows up only as a False result.
    ''' </summary>
    Friend Function SendEmail(ByVal title As String, ByVal message As String) As Boolean
        'Generate mail message
        Dim email = New System.Net.Mail.MailMessage

        'set subject
        email.Subject = String.Format("{0}: {1}", My.Resources.strings.TP_BTN_FEEDBACK, title)

        'set message
        email.Body = message

        Return SendEmail(email, False)
    End Function



    ''' <summary>
    ''' Sends a support report. The body is the message followed by activation details from the
    ''' settings store and the computer ID. Settings.zip holds whichever schema, settings, timesheet
    ''' and log files exist, and Project.zip holds projectPath if it exists. Send errors are shown,
    ''' because the last call keeps showError True.
    ''' </summary>
    Friend Function SendEmail(ByVal title As String, ByVal message As String, projectPath As String) As Boolean
        'Generate mail message
        Dim email = New System.Net.Mail.MailMessage

        'set subject
        email.Subject = String.Format("{0}: {1}", My.Resources.strings.TP_BTN_FEEDBACK, title)

        'set message
        email.Body = String.Format("{0}{1}", message, String.Format(My.Resources.messages.Lic_Info, vbNewLine, SM.settingsStoreManager.GetItem("ActivationConpany"), SM.settingsStoreManager.GetItem("ActivationUser"), SM.settingsStoreManager.GetItem("ActivationPhone"),
                                        SM.settingsStoreManager.GetItem("ActivationEmail"), SM.ComputerID))

        'Settings archive
        Dim settingsStream = New MemoryStream()
        ' Seeking a fresh MemoryStream has no effect; what matters is the rewind after
        ' ZipFile.Save further down.
        settingsStream.Seek(0, SeekOrigin.Begin)
        ' Entry names use the cp866 encoding, and AddFile with an empty directory places each file
        ' at the archive root.
        Using ArchiveFile = New ZipFile(System.Text.Encoding.GetEncoding("cp866"))
            'Schema file
            If File.Exists(SM.ExcelSchemasPath) Then ArchiveFile.AddFile(SM.ExcelSchemasPath, "")

            'Global settings
            If File.Exists(SM.GlobalFieldSettingsFile) Then ArchiveFile.AddFile(SM.GlobalFieldSettingsFile, "")

            'Timesheet
            If File.Exists(SM.TimesheetPeriodsFile) Then ArchiveFile.AddFile(SM.TimesheetPeriodsFile, "")

            Dim ms = String.Format("{0}\{1}.xml", SM.SharedLocalSettingsPath, My.Resources.ObjectDependentStrings.settingsLocation)
            If File.Exists(ms) Then ArchiveFile.AddFile(ms, "")

            'logs file
            GlobalLogger.Save(Nothing, "  * +{6:#00.00}s  {1,5}  {2,10} {3,10} {4,20}" & vbNewLine & "{5}" & vbNewLine)
            ' Added after GlobalLogger.Save; the log is included only if the file exists at this
            ' point.
            Dim f = SM.LogsPath & "\CP_calculation.log"
            If System.IO.File.Exists(f) Then ArchiveFile.AddFile(f, "")

            'Save archive
            ArchiveFile.Save(settingsStream)
        End Using
        ' Save leaves the stream at its end; without this rewind the attachment would be read from
        ' the end and be empty.
        settingsStream.Position = 0
        email.Attachments.Add(New System.Net.Mail.Attachment(settingsStream, "Settings.zip"))

        ' The project archive is optional: an empty path or a missing file sends only
        ' Settings.zip.
        If Not [String].IsNullOrEmpty(projectPath) AndAlso File.Exists(projectPath) Then

            'Project archive
            Dim projectStream = New MemoryStream()
            projectStream.Seek(0, SeekOrigin.Begin)
            Using ArchiveFile = New ZipFile(System.Text.Encoding.GetEncoding("cp866"))
                ArchiveFile.AddFile(projectPath, "")
                ArchiveFile.Save(projectStream)
            End Using
            projectStream.Position = 0
            email.Attachments.Add(New System.Net.Mail.Attachment(projectStream, "Project.zip"))
        End If

        'Try to send report
        Return SendEmail(email)
    End Function

    ''' <summary>
    ''' Sets the support address from My.Settings as both sender and recipient, then sends through
    ''' the configured SMTP host and port with the stored credentials. Any exception becomes False
    ''' and is shown with its full text only when showError is set.
    ''' </summary>
    Function SendEmail(ByVal email As MailMessage, Optional showError As Boolean = True) As Boolean
        email.From = New MailAddress(My.Settings.supMailAddress)
        email.To.Add(My.Settings.supMailAddress)
        email.Priority = MailPriority.Normal

        Using client = New SmtpClient(My.Settings.supSMTP, My.Settings.supSMTPp)
            Dim Credentials As NetworkCredential = New NetworkCredential(My.Settings.supU, My.Settings.supP)
            client.Credentials = Credentials
            ' Send the mail message.
            Try
                client.Send(email)
                Return True
            Catch exc As Exception
                If showError Then
                    MsgBox(String.Format("{0}: {1}", My.Resources.messages.Mail_ex, exc.ToString))
                End If

                Return False
            End Try
        End Using
    End Function

    ''' <summary>
    ''' Returns a name beside filePath that does not exist yet, built as name_N plus the extension.
    ''' It first steps through 10, 20, 30 and so on to skip runs of taken numbers, then counts up
    ''' one at a time. Example: with report_10.xlsx present and report_20.xlsx absent, i ends at 2,
    ''' becomes 11, and report_11.xlsx is returned if it is free.
    ''' </summary>
    Public Function GenFileName(filePath As String) As String
        Dim ss = Path.GetFileName(filePath)
        Dim ext As String = Path.GetExtension(ss)

        If ext = "" Then
            filePath &= "_"
        Else
            ' The extension in the name becomes an underscore, so "report.xlsx" turns into
            ' "report_", and the extension is added back after the number. A name without an
            ' extension just gets "_" appended.
            filePath = filePath.Replace(ss, ss.Replace(ext, "_"))
        End If

        Dim i As Integer = 1
        While (System.IO.File.Exists(filePath & (i * 10).ToString() & ext))
            i += 1
        End While
        ' Steps back to the last multiple of ten that existed and starts one past it: i = 2 gives
        ' 11, and i = 1 gives 1.
        i -= 1
        i *= 10
        i += 1

        While (System.IO.File.Exists(filePath & i.ToString() & ext))
            i += 1
        End While

        Return filePath & i.ToString() & ext
    End Function

    ''' <summary>
    ''' Local deep copying function
    ''' </summary>
    ''' <typeparam name="T">Object type to be copied</typeparam>
    ''' <param name="value">Initial object</param>
    ''' <returns>New object identical to initial</returns>
    ''' <remarks></remarks>
    Public Function DeepCopy(Of T)(ByRef value As T) As T
        ' Clones value by serializing it with BinaryFormatter into memory and reading it back, so
        ' T and everything it references must be serializable. On failure the error goes to
        ' ShowExtError and Nothing, the default of T, is returned.
        Try
            Dim bf As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
            Using ms As New MemoryStream()
                bf.Serialize(ms, value)
                ms.Position = 0
                Return CType(bf.Deserialize(ms), T)
            End Using
        Catch ex As Exception
            ShowExtError("", ex.ToString())
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' The message helpers all use the product title from resources as the caption; the Hand icon
    ''' is the standard error icon.
    ''' </summary>
    Public Sub ErrorMsg(message As String)
        MessageBox.Show(message, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Hand)
    End Sub

    Public Sub WarningMsg(message As String)
        MessageBox.Show(message, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    Public Sub InformationMsg(message As String)
        MessageBox.Show(message, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Public Function QuestionMsg(message As String) As DialogResult
        Dim retVal = MessageBox.Show(message, My.Resources.strings.TurboPlanner, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        Return retVal
    End Function

    ''' <summary>
    ''' Returns the tasks to export from the active project. All tasks are made visible first. When
    ''' SM.SummaryTaskId is set, a filter covering that summary task's outline block replaces
    ''' taskFilterName. With no filter name, every task is returned; otherwise the filter is applied
    ''' and the selected rows are returned.
    ''' </summary>
    Public Function GetExportedTasks(taskFilterName As String) As Microsoft.Office.Interop.MSProject.Tasks
        'Reset visibility
        Dim sctr As Boolean = PPInterop.application.ScreenUpdating
        ' Screen updating is turned off only if it was on, and is turned back on at the end under
        ' the same condition.
        If sctr Then PPInterop.application.ScreenUpdating = False

        Try
            PPInterop.application.OutlineShowAllTasks()
        Catch
            ' OutlineShowAllTasks can fail in some views, so the default view is applied and the
            ' call is retried.
            PPInterop.application.ViewApplyEx(PPInterop.application.DefaultView)
            PPInterop.application.OutlineShowAllTasks()
        End Try

        'Expand tasks of inserted projects
        Dim tasks = PPInterop.application.ActiveProject.Tasks
        ' A task whose Project differs from the active project's name comes from an inserted
        ' project. Expanding to the maximum outline level makes its subtasks visible too.
        If tasks.Cast(Of Microsoft.Office.Interop.MSProject.Task)().Any(Function(t) t IsNot Nothing AndAlso t.Project <> PPInterop.application.ActiveProject.Name) Then
            PPInterop.application.OutlineShowTasks(Microsoft.Office.Interop.MSProject.PJTaskOutlineShowLevel.pjTaskOutlineShowLevelMax, True)
        End If

        'out summary task
        If SM.SummaryTaskId > 0 Then
            PPInterop.application.FilterClear()
            ' Stays -1 until the chosen summary task is reached, then holds its outline level.
            ' While it is -1, the end test below is false for every earlier task.
            Dim summaryTaskId As Integer = -1
            ' Defaults to tasks.Count, so the block runs to the end when no later summary closes
            ' it.
            Dim cutTaskId As Integer = tasks.Count

            For Each task As Microsoft.Office.Interop.MSProject.Task In tasks
                ' Blank rows come through as Nothing, so task?.Active is Nothing and the row is
                ' skipped, along with inactive tasks.
                If (task?.Active) Then


                    ' The block ends just before the first later summary at the same or a higher
                    ' outline level. The test runs before the ID check, so the chosen summary
                    ' cannot close its own block. Example: summary 5 at level 2, subtasks 6 to 9,
                    ' and summary 10 at level 2 give cutTaskId 9.
                    If (summaryTaskId >= task.OutlineLevel And task.Summary) Then
                        cutTaskId = task.ID - 1

                        Exit For
                    End If

                    If (task.ID = SM.SummaryTaskId) Then
                        summaryTaskId = task.OutlineLevel
                    End If
                End If
            Next

            ' The parameter is overwritten, so a caller's filter name is ignored whenever a
            ' summary task is configured.
            taskFilterName = "FilterBySummaryTask"
            ' Creates or overwrites a task filter whose first row requires ID >= SummaryTaskId.
            ' The field, test and operator names come from localized resources.
            PPInterop.application.FilterEdit(taskFilterName, True, True, True, FieldName:=My.Resources.strings.FieldName_ID, _
                                          Test:=My.Resources.strings.FilterName_GreaterOrEqual, Value:=SM.SummaryTaskId, ShowInMenu:=True)

            ' Adds a second row, joined with AND, requiring ID <= cutTaskId; this gives the range
            ' 5 to 9 in the example above.
            PPInterop.application.FilterEdit(taskFilterName, True, FieldName:="", NewFieldName:=My.Resources.strings.FieldName_ID, _
                                          Test:=My.Resources.strings.FilterName_LessOrEqual, Value:=cutTaskId, _
                                          Operation:=My.Resources.strings.FilrterOper_AND)
        End If

        Dim retVal As Microsoft.Office.Interop.MSProject.Tasks

        'All tasks when no filter is given
        If String.IsNullOrEmpty(taskFilterName) Then
            retVal = PPInterop.application.ActiveProject.Tasks
        Else
            'Filter tasks for export
            Try
                ' A filter that cannot be applied, such as an unknown name, is ignored, and the
                ' current view's rows are selected as they are.
                PPInterop.application.FilterApply(taskFilterName)
            Catch ex As Exception
                'do nothing
            End Try

            ' The result comes from the active selection, so only rows visible after filtering are
            ' included.
            PPInterop.application.SelectAll()
            retVal = PPInterop.application.ActiveSelection.Tasks
        End If

        If sctr Then PPInterop.application.ScreenUpdating = True

        Return retVal
    End Function

    'Converting of string to double
    Public Function ConverStrToDouble(inString As String, ByRef _res As Double) As Boolean
        'Defining symbol of decimal separator
        Dim fi As New Globalization.NumberFormatInfo
        ' Keeps only the digits and both decimal marks, then parses first with a dot and then with
        ' a comma as the decimal separator. _res receives the value, and the return value tells
        ' whether either parse succeeded. Signs, spaces and letters are dropped, so "-2.5 m"
        ' yields 2.5, and empty input returns False.
        fi.NumberDecimalSeparator = "."

        'Defining symbol of decimal separator
        Dim fi2 As New Globalization.NumberFormatInfo
        fi2.NumberDecimalSeparator = ","

        'Leaves in our Decimal Separator and change it 
        Dim sb As New System.Text.StringBuilder
        For i = 0 To inString.Length - 1
            If IsNumeric(inString(i)) OrElse inString(i).ToString().Equals(fi.NumberDecimalSeparator) OrElse inString(i).ToString().Equals(fi2.NumberDecimalSeparator) Then sb.Append(inString(i))
        Next

        If Double.TryParse(sb.ToString, System.Globalization.NumberStyles.Number, fi, _res) OrElse _
           Double.TryParse(sb.ToString, System.Globalization.NumberStyles.Number, fi2, _res) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Parse string into enumeration value
    ''' </summary>
    ''' <returns>Default value if convertion is not correct</returns>
    Public Function ParseEnum(Of T As {Structure, IConvertible})(value As String, defaultValue As T) As T
        ' Compares value with the enum's member names, ignoring case and surrounding spaces. It
        ' returns defaultValue for a non-enum T, an empty value or no match. Example: " high "
        ' returns a member named High, while "2" matches no name and gives the default.
        If (Not GetType(T).IsEnum OrElse [String].IsNullOrEmpty(value)) Then Return defaultValue

        For Each item As T In [Enum].GetValues(GetType(T))
            If (item.ToString(CultureInfo.InvariantCulture).Equals(value.Trim(), StringComparison.InvariantCultureIgnoreCase)) Then
                Return item
            End If
        Next

        Return defaultValue
    End Function

    ''' <summary>
    '''  Use Timeout 
    ''' </summary>
    Public Function IsValidEmail(email As String) As Boolean
        If [String].IsNullOrWhiteSpace(email) Then Return False

        Try
            ' Normalize the domain 
            email = Regex.Replace(email, "(@)(.+)$", Function(match)
                                                         ' Use IdnMapping class to convert Unicode domain names. 
                                                         Dim idn = New IdnMapping()

                                                         ' Group 1 is the @ and group 2 the domain.
                                                         ' IdnMapping turns a Unicode domain into ASCII and
                                                         ' throws ArgumentException for an invalid one, which
                                                         ' the Catch below maps to False.
                                                         Dim domainName = idn.GetAscii(match.Groups(2).Value)

                                                         Return match.Groups(1).Value + domainName
                                                     End Function, RegexOptions.None, TimeSpan.FromMilliseconds(200))
        Catch e As RegexMatchTimeoutException
            Return False
        Catch e As ArgumentException
            Return False
        End Try

        Try
            Return Regex.IsMatch(email, "^[^@\s]+@[^@\s]+\.[^@\s]+$", RegexOptions.IgnoreCase, TimeSpan.FromMilliseconds(250))
        Catch e As RegexMatchTimeoutException
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The 16 bytes of a Guid encode to 24 Base64 characters ending in "==". Swapping + and / for -
    ''' and _ and cutting the padding gives a 22-character token that fits in URLs and file names.
    ''' </summary>
    Public Function GuidToShortString(ByVal guid As Guid) As String
        Dim retVal As String = Convert.ToBase64String(guid.ToByteArray())
        retVal = retVal.Replace("+"c, "-"c).Replace("/"c, "_"c)

        Return retVal.Substring(0, retVal.Length - 2)
    End Function

    Public Function GuidFromShortString(ByVal str As String) As Guid
        str = str.Replace("_"c, "/"c).Replace("-"c, "+"c)

        ' Restores the cut padding. The input must be 22 Base64 characters that decode to 16
        ' bytes; otherwise FromBase64String or the Guid constructor throws.
        Dim buffer As Byte() = Convert.FromBase64String(str & "==")
        Dim retVal As New Guid(buffer)

        Return retVal
    End Function

    ''' <summary>
    ''' ShowException logs this type at Err level instead of opening the feedback form. msg is not
    ''' passed to the base class, so Message keeps the default text, while ToString includes msg and
    ''' the wrapped exception.
    ''' </summary>
    Public Class SilentException
        Inherits Exception

        Public initialException As Object
        Public msg As String

        Public Sub New(initialExc As Exception, Optional message As String = Nothing)
            initialException = initialExc
            msg = message
        End Sub

        Public Overrides Function ToString() As String
            Dim retVal As String

            retVal = "Silent exception: "
            If (msg IsNot Nothing) Then retVal &= msg

            Try
                ' Errors thrown by the wrapped object's ToString are swallowed, so formatting
                ' still returns the text built so far.
                If (initialException IsNot Nothing) Then retVal &= vbNewLine & initialException.ToString()
            Catch
            End Try

            Return retVal
        End Function
    End Class
    ''' <summary>
    ''' Base address the shared templates are downloaded from: the update address of the settings
    ''' (CheckUpdates_url), without a trailing slash.
    ''' </summary>
    Friend ReadOnly Property MirrorLink As String
        Get
            ' TrimEnd removes every trailing slash or backslash, not just the last one.
            Return SM.CheckUpdates_url.TrimEnd("/"c, "\"c)
        End Get
    End Property
End Module
