' Fetches documents from a POP3 mailbox into a local folder and keeps a table of the incoming
' documents, stored in an XML file under the local settings path. The constructor sets the column
' names, builds the table from them, points the mail client at its list, ID and data paths, and
' loads documents saved earlier. ReceiveAndRegister opens the inbox, reads messages while
' reporting progress, closes the connection, then copies the rows of the client's list file into
' the table and saves it. SetProcessed and Delete find a row by its ID and save the whole table
' again.
Imports System.IO
Imports System.Xml

''' <summary>
''' Local mail manager to get email for particular (local) database
''' </summary>
''' <remarks></remarks>
Public Class LocalMailManager
    Inherits EmailManager

#Region "Переменные"

    Public DataDescXmlPath As String = SM.LocalSettingsPath & "\list.xml"
    Public MsgIdStoragePath As String = SM.LocalSettingsPath & "\idStorage.bin"
    Public DataFolder As String = SM.incomingDocsFolder

    ''' <summary>
    ''' Документы, обработанные ранее, т.е. уже сохраненные как файлы
    ''' </summary>
    ''' <remarks></remarks>
    Private docsStoragePath As String = SM.LocalSettingsPath + "\IncomingDocs.xml"
    Private pop3Client As MailLibrary.Pop3.Pop3Client
    Private incomingDocsStorage As XmlDocument

#End Region

#Region "Конструктор"

    ''' <summary>
    ''' The names must be set before initIncomingDocs, which builds its columns from them.
    ''' </summary>
    Public Sub New()
        col_id = "ID"
        col_fileName = "FileName"
        col_newFileName = "NewFileName"
        col_fullFileName = "FilePath"
        col_senderEmail = "SenderAddress"
        col_senderName = "SenderName"
        col_receivedDate = "ReceivingDate"
        col_processed = "Processed"

        ' The client writes its list file, message ID store and downloaded files to these paths;
        ' registerLastReceived later reads the same list path.
        pop3Client = New MailLibrary.Pop3.Pop3Client(SM.pop3User, SM.pop3Password, SM.pop3Host, SM.pop3Port, SM.pop3Ssl)
        pop3Client.DataDescXmlPath = DataDescXmlPath
        pop3Client.DataFolder = DataFolder
        pop3Client.MsgIdStoragePath = MsgIdStoragePath

        initIncomingDocs()

        Try
            ' Loading into a clone gives the stored rows the same schema; the merge keeps current
            ' changes and ignores stored columns the table lacks. A missing storage file leaves
            ' the table empty.
            Dim ds As DataTable = _incomingDocs.Clone()
            ConfigManager.LoadDataST(docsStoragePath, "IncomingDocs", ds)
            _incomingDocs.Merge(ds, True, MissingSchemaAction.Ignore)
        Catch ex As FileNotFoundException
        End Try
    End Sub

    ''' <summary>
    ''' Запуск авторизации на сервере, получение служебного декрипторного файла индекса и сохранение его в нужную папку, запуск загрузки недостающих сообщений
    ''' </summary>
    ''' <param name="progReporter">Информация о процессе (в процентах)</param>
    ''' <param name="args">Необходимые аргументы (отсутствуют)</param>
    ''' <returns>Новые загруженные файлы по последнему запросу через интерфейс</returns>
    ''' <remarks></remarks>
    Public Function ReceiveAndRegister(ByVal progReporter As ProgressController.ProgressReporter, ByVal args() As Object)

        progReporter.ReportProgress(0, My.Resources.strings.Excel_ConnectingToMailServer)
        pop3Client.OpenInbox()
        Try

        ' Далее загружаем каждое из таких писем согласно индексу. В письме содержится информация о приложенных файлах.
        Dim count As Integer = pop3Client.MessageCount
        Dim processed As Integer = 0

        ' Message reading takes up to 90 percent of the bar, e.g. 3 of 10 messages gives 27; the
        ' last step reports 100.
        While Not pop3Client.EndOfBox
            If pop3Client.NextEmail() Then
                processed += 1
                progReporter.ReportProgress(processed / count * 90, String.Format(My.Resources.strings.Excel_NewMessagesProcessed, processed, count))
            End If
        End While
        Finally
            ' Finally closes the connection even when reading a message throws.
            pop3Client.CloseConnection()
        End Try

        progReporter.ReportProgress(100, My.Resources.strings.Common_Finished)
        ' Registration runs only after the connection is closed and reads just the local list
        ' file.
        Return registerLastReceived()
    End Function

#End Region

#Region "Приватные"

    Public Overrides Sub SetProcessed(ByVal docId As Integer)
        ' Find works on the ID primary key; an unknown ID returns Nothing, so setting the item
        ' fails.
        _incomingDocs.Rows.Find(docId).Item(col_processed) = True
        ConfigManager.SaveDataST(docsStoragePath, "IncomingDocs", _incomingDocs)
    End Sub

    Public Overrides Sub Delete(docId As Integer)
        _incomingDocs.Rows.Find(docId).Delete()
        ConfigManager.SaveDataST(docsStoragePath, "IncomingDocs", _incomingDocs)
    End Sub

    Private Function registerLastReceived() As DocsReceivedResult
        Dim received As Integer = 0

        'Загружаем новый полученный редактируемый индексный файл-таблицу
        Dim lds As New DataSet("FileList")
        Dim listDesc As New DataTable("FileList")
        ' The list file fills the data set, and its FileList table is the one read below.
        ConfigManager.LoadDataST(pop3Client.DataDescXmlPath, "List", lds)

        listDesc = lds.Tables("FileList")

        'Таким образом производим слияние баз старого индексного файла и нового
        For Each newRow As DataRow In listDesc.Rows
            ' ImportRow copies each listed row with its values; received counts every row in the
            ' list file, and the table is saved only when at least one was copied.
            _incomingDocs.ImportRow(newRow)
            received += 1
        Next

        'Сохраняем обновлённый индекс-файл
        If received > 0 Then
            ConfigManager.SaveDataST(docsStoragePath, "IncomingDocs", _incomingDocs)
        End If

        Return New DocsReceivedResult(received)
    End Function

    Private Sub initIncomingDocs()
        ' ID is an auto-increment unique primary key, which Find in SetProcessed and Delete relies
        ' on.
        _incomingDocs = New DataTable("IncomingDocs")
        Dim inDocKey As DataColumn() = New DataColumn(0) {}

        Dim col As DataColumn = _incomingDocs.Columns.Add(col_id)
        col.DataType = GetType(Integer)
        col.AutoIncrement = True
        col.Unique = True

        inDocKey(0) = col
        _incomingDocs.PrimaryKey = inDocKey

        _incomingDocs.Columns.Add(col_fileName).DataType = GetType(String)
        _incomingDocs.Columns.Add(col_newFileName).DataType = GetType(String)
        _incomingDocs.Columns.Add(col_fullFileName).DataType = GetType(String)
        _incomingDocs.Columns.Add(col_senderEmail).DataType = GetType(String)
        _incomingDocs.Columns.Add(col_senderName).DataType = GetType(String)
        _incomingDocs.Columns.Add(col_receivedDate).DataType = GetType(Date)
        ' Processed defaults to False, so imported rows without that value count as not yet
        ' processed.
        Dim c As DataColumn = _incomingDocs.Columns.Add(col_processed)
        c.DataType = GetType(Boolean)
        c.DefaultValue = False
    End Sub

    ''' <summary>
    ''' The initializer's table is replaced by initIncomingDocs in the constructor.
    ''' </summary>
    Private _incomingDocs As New DataTable
    Public Overrides ReadOnly Property IncomingDocs() As DataTable
        Get
            Return _incomingDocs
        End Get
    End Property

#End Region

End Class
