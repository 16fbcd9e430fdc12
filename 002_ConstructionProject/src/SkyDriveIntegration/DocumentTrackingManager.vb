' Keeps a persisted record of documents described by WebItemInfo objects in an ADO.NET DataSet of
' three related tables: statuses, projects and documents. The constructor builds the schema and
' then loads saved data through ConfigManager from the given storage path and config name.
' Register adds or updates a document row, links it to a project row by name and saves the whole
' set at once. Column-change handlers keep LastChangedLocal derived from LastChanged. The other
' members query or update document rows in memory, and those changes reach storage only on the
' next Save.
Imports System.Data.OleDb
Imports ConstructionProject.Common

Namespace SkyDriveIntegration
    Public Class DocumentTrackingManager

        ''' <summary>
        ''' Column names used by the tables and by callers; ID and EnableSynch also name columns of
        ''' the project table.
        ''' </summary>
        Public Const DocsCol_enable As String = "EnableSynch"
        Public Const DocsCol_ID As String = "ID"
        Public Const DocsCol_LastChanged As String = "LastChanged"
        Public Const DocsCol_LastChangedLocal As String = "LastChangedLocal"
        Public Const DocsCol_FullPath As String = "FullPath"
        Public Const DocsCol_OriginalName As String = "OriginalName"
        Public Const DocsCol_SchemaName As String = "SchemaName"
        Public Const DocsCol_StatusID As String = "StatusID"
        Public Const DocsCol_ProjID As String = "ProjectID"
        Public Const DocsCol_StatusName As String = "StatusName"
        Public Const DocsCol_NotFound As String = "NotFound"
        Public Const DocsCol_Processed As String = "Processed"
        Public Const DocsCol_LoadType As String = "LoadType"
        Public Const DocsCol_LoadPriority As String = "LoadPriority"
        Public Const DocsCol_Hash As String = "Hash"
        Public Const DocsCol_ResourceUID As String = "ResourceUID"
        Public Const DocsCol_MoveToArchve As String = "MoveToArchve"


        ''' <summary>
        ''' Location and name passed to ConfigManager for both loading and saving the whole set.
        ''' </summary>
        Private storagePath As String = ""
        Private configName As String = ""
        ''' <summary>
        ''' Set only while docsColumnChanged writes LastChangedLocal, so that docsColumnChanging
        ''' lets this one write through.
        ''' </summary>
        Private changedLocalCalc As Boolean = False

        Private docsTable As DataTable
        Private statusTable As New DataTable
        Private projTable As DataTable
        ''' <summary>
        ''' Owns all three tables and the Status and Project relations; Save writes this set as a
        ''' whole.
        ''' </summary>
        Private trackingSet As DataSet = New DataSet("TrackingSet")

        ''' <summary>
        ''' Snapshot built by GetInboxItems; it is Nothing until then and again after
        ''' ClearInboxItems.
        ''' </summary>
        Private inbox As DataTable = Nothing

        ''' <summary>
        ''' Replaces the in-memory projects and documents with the saved ones when the stored file
        ''' exists, and otherwise leaves the tables as they are. Projects load before documents so
        ''' that each document's ProjectID finds its parent under the Project relation's constraint.
        ''' Constraint and format errors are caught after pending changes are rejected, so a bad
        ''' file does not raise. Statuses are not loaded here; InitStatuses supplies them.
        ''' </summary>
        Public Sub Load()
            If ConfigManager.IsFileExist(storagePath, configName) Then
                Try
                    ' Documents are cleared before projects so that no document row still refers
                    ' to a project row being removed.
                    docsTable.Clear()
                    projTable.Clear()
                    ConfigManager.LoadDataST(storagePath, configName, projTable)
                    docsTable.Clear()
                    ConfigManager.LoadDataST(storagePath, configName, docsTable)
                    ' Marks the loaded rows as unchanged, so a later RejectChanges does not
                    ' discard them.
                    projTable.AcceptChanges()
                    docsTable.AcceptChanges()
                Catch ex As System.Data.ConstraintException
                    docsTable.RejectChanges()
                    projTable.RejectChanges()
                Catch ex2 As System.FormatException
                    docsTable.RejectChanges()
                    projTable.RejectChanges()
                End Try
            End If
        End Sub

        ''' <summary>
        ''' AcceptChanges runs first, so every row is written as unchanged data and RejectChanges
        ''' can no longer roll it back.
        ''' </summary>
        Public Sub Save()
            trackingSet.AcceptChanges()
            ConfigManager.SaveDataST(storagePath, configName, trackingSet)
        End Sub

        ''' <summary>
        ''' A Received status only fills a row that this call creates. If the row already exists,
        ''' the call returns without changing it, so a second Received registration of the same key
        ''' keeps the first one's values.
        ''' </summary>
        Public Sub Register(ByVal file As WebItemInfo, hash As String, ByVal key As DocumentTrackingKey, ByVal infoFields As DocumentTrackingInfoFields, priority As Integer, moveToArchive As Boolean, Optional ByVal status As WebDocStatus = WebDocStatus.Sent, Optional ByVal loadType As ExcelLoadType = ExcelLoadType.Base)
            ' Looks the row up by its key parts, each converted to a relative path, which is the
            ' form a new row stores.
            Dim keyValues(key.keyPartsNames.Length - 1) As Object
            For i As Integer = 0 To key.keyPartsNames.Length - 1
                keyValues(i) = PPInterop.GetRelativePath(key.keyParts(i))
            Next
            ' Find takes the values in the same order as the primary key columns, which
            ' initDataSet builds from the same keyPartsNames.
            Dim row As DataRow = docsTable.Rows.Find(keyValues)

            If row Is Nothing Then
                row = docsTable.NewRow
                For i As Integer = 0 To key.keyPartsNames.Length - 1
                    row(key.keyPartsNames(i)) = PPInterop.GetRelativePath(key.keyParts(i))
                Next
                Try
                    docsTable.Rows.Add(row)
                Catch ex As Exception
                    ' If adding fails, the row is looked up again. When a row with this key now
                    ' exists, it is updated like an existing row; otherwise the original exception
                    ' is rethrown.
                    row = docsTable.Rows.Find(keyValues)
                    If row Is Nothing Then Throw
                    If status = WebDocStatus.Received Then Exit Sub
                End Try
            ElseIf status = WebDocStatus.Received Then
                Exit Sub
            End If

            row(DocsCol_ID) = (file.Id)
            row(DocsCol_FullPath) = file.Path
            row(DocsCol_OriginalName) = file.Name

            ' Setting LastChanged fires docsColumnChanged, which fills LastChangedLocal.
            row(DocsCol_LastChanged) = file.DateModified
            ' StatusID is a child of the status table's ID, so this integer must match one of the
            ' status IDs for the constraint to accept it and for StatusName to resolve.
            row(DocsCol_StatusID) = CInt(status)
            row(DocsCol_LoadType) = CInt(loadType)
            row(DocsCol_LoadPriority) = priority
            row(DocsCol_Hash) = hash
            row(DocsCol_ResourceUID) = infoFields.ResourceUID
            row(DocsCol_enable) = True
            row(DocsCol_MoveToArchve) = moveToArchive
            ' The project is matched by the row's Project column in relative form. A name with no
            ' match gets a new project row, whose ID comes from the auto-increment column.
            Dim projName As String = PPInterop.GetRelativePath(CStr(row("Project")))
            ' Single quotes are doubled for the filter, so Site 'A' becomes Name='Site ''A'''.
            Dim projRows As DataRow() = projTable.Select("Name='" & If(projName, "").Replace("'", "''") & "'")
            Dim projRow As DataRow
            If projRows.Length = 0 Then
                projRow = projTable.NewRow
                projRow("Name") = projName
                projRow(DocsCol_enable) = True
                projTable.Rows.Add(projRow)
            Else
                projRow = projRows(0)
            End If
            ' ProjectID is set only after the project row is in projTable, as the Project
            ' relation's constraint requires.
            row(DocsCol_ProjID) = projRow(DocsCol_ID)
            ' Every call writes the entire set to storage.
            Save()
        End Sub

        Public ReadOnly Property DocumentsTable() As DataTable
            Get
                Return docsTable
            End Get
        End Property

        Public ReadOnly Property ProjectsTable() As DataTable
            Get
                Return projTable
            End Get
        End Property

        ''' <summary>
        ''' The schema must exist before Load, so that loaded rows land in typed columns that have
        ''' their keys and relations.
        ''' </summary>
        Public Sub New(ByVal storagePath As String, ByVal configName As String)
            Me.storagePath = storagePath
            Me.configName = configName
            initDataSet()
            Load()
        End Sub

        ''' <summary>
        ''' Fills an empty status table with six rows. Their auto-increment IDs run from 1 to 6 in
        ''' the order added: sent, processing, ready, not found, received, sent by email. The names
        ''' come from localized resources; documents store only the IDs.
        ''' </summary>
        Private Sub InitStatuses()
            If Not statusTable Is Nothing Then
                If statusTable.Rows.Count = 0 Then
                    Dim statusRow As DataRow = statusTable.NewRow
                    statusRow("Name") = My.Resources.strings.DOCSERVICES_STATUS_SENT
                    statusTable.Rows.Add(statusRow)
                    statusRow = statusTable.NewRow
                    statusRow("Name") = My.Resources.strings.DOCSERVICES_STATUS_PROCESSING
                    statusTable.Rows.Add(statusRow)
                    statusRow = statusTable.NewRow
                    statusRow("Name") = My.Resources.strings.DOCSERVICES_STATUS_READY
                    statusTable.Rows.Add(statusRow)
                    statusRow = statusTable.NewRow
                    statusRow("Name") = My.Resources.strings.DOCSERVICES_STATUS_NOTFOUND
                    statusTable.Rows.Add(statusRow)
                    statusRow = statusTable.NewRow
                    statusRow("Name") = My.Resources.strings.DOCSERVICES_STATUS_RECEIVED
                    statusTable.Rows.Add(statusRow)
                    statusRow = statusTable.NewRow
                    statusRow("Name") = My.Resources.strings.DOCSERVICES_STATUS_SENT_BY_EMAIL
                    statusTable.Rows.Add(statusRow)
                End If
            End If
        End Sub

        ''' <summary>
        ''' Reuses any table already in trackingSet and otherwise creates it with its columns. It
        ''' then sets the document key, attaches the change handlers and adds the relations. Status
        ''' and project IDs auto-increment from 1.
        ''' </summary>
        Private Sub initDataSet()
            Dim statusId As DataColumn
            If trackingSet.Tables.Contains("StatusTable") Then
                statusTable = trackingSet.Tables("StatusTable")
                statusId = statusTable.Columns(DocsCol_ID)
            Else
                statusTable = New DataTable("StatusTable")
                statusId = New DataColumn(DocsCol_ID)
                statusId.AutoIncrement = True
                statusId.AutoIncrementSeed = 1
                statusTable.Columns.Add(statusId)
                statusTable.PrimaryKey = New DataColumn() {statusId}
                statusTable.Columns.Add("Name")
                trackingSet.Tables.Add(statusTable)
            End If

            InitStatuses()

            Dim projId As DataColumn
            If trackingSet.Tables.Contains("ProjectTable") Then
                projTable = trackingSet.Tables("ProjectTable")
                projId = projTable.Columns(DocsCol_ID)
            Else
                projTable = New DataTable("ProjectTable")
                projId = New DataColumn(DocsCol_ID)
                projId.AutoIncrement = True
                projId.AutoIncrementSeed = 1
                projTable.Columns.Add(projId)
                projTable.PrimaryKey = New DataColumn() {projId}
                projTable.Columns.Add("Name")
                projTable.Columns.Add(DocsCol_enable, GetType(Boolean))
                trackingSet.Tables.Add(projTable)
            End If

            Dim statId As DataColumn
            Dim projCol As DataColumn
            Dim idCol As DataColumn
            If trackingSet.Tables.Contains("DocsTable") Then
                docsTable = trackingSet.Tables("DocsTable")
                statId = docsTable.Columns(DocsCol_StatusID)
                projCol = docsTable.Columns(DocsCol_ProjID)
            Else
                docsTable = New DataTable("DocsTable")
                ' The key part columns come first as untyped string columns, and together they
                ' form the primary key.
                For i As Integer = 0 To DocumentTrackingKey.keyPartsNames.Length - 1
                    idCol = New DataColumn(DocumentTrackingKey.keyPartsNames(i))
                    docsTable.Columns.Add(idCol)

                Next
                docsTable.Columns.Add(DocsCol_enable, GetType(Boolean))

                ' This ID holds the file's own identifier from Register; it is not part of the
                ' key.
                idCol = New DataColumn(DocsCol_ID)
                docsTable.Columns.Add(idCol)
                docsTable.Columns.Add(DocsCol_FullPath)
                docsTable.Columns.Add(DocsCol_Hash)
                docsTable.Columns.Add(DocsCol_OriginalName)
                docsTable.Columns.Add(DocsCol_SchemaName)
                docsTable.Columns.Add(DocsCol_LastChanged, GetType(Date))
                docsTable.Columns.Add(DocsCol_LastChangedLocal, GetType(Date))
                Dim procCol As New DataColumn(DocsCol_Processed, GetType(Boolean))
                docsTable.Columns.Add(procCol)
                procCol.DefaultValue = False
                Dim notFoundCol As New DataColumn(DocsCol_NotFound, GetType(Boolean))
                docsTable.Columns.Add(notFoundCol)
                notFoundCol.DefaultValue = False

                statId = New DataColumn(DocsCol_StatusID, GetType(Integer))
                ' The default of 1 is the first status row, the sent status.
                statId.DefaultValue = 1
                docsTable.Columns.Add(statId)

                projCol = New DataColumn(DocsCol_ProjID, GetType(Integer))
                docsTable.Columns.Add(projCol)

                Dim loadTypeCol As New DataColumn(DocsCol_LoadType, GetType(Integer))
                loadTypeCol.DefaultValue = 0
                docsTable.Columns.Add(loadTypeCol)

                Dim priorityCol As New DataColumn(DocsCol_LoadPriority, GetType(Integer))
                ' Rows added without a priority get 500.
                priorityCol.DefaultValue = 500
                docsTable.Columns.Add(priorityCol)

                Dim ResourceUID As New DataColumn(DocsCol_ResourceUID, GetType(Integer))
                ResourceUID.DefaultValue = 0
                docsTable.Columns.Add(ResourceUID)

                Dim moveToArchve As New DataColumn(DocsCol_MoveToArchve, GetType(Boolean))
                docsTable.Columns.Add(moveToArchve)
                moveToArchve.DefaultValue = False

                trackingSet.Tables.Add(docsTable)
            End If
            Dim docIDColumns As New List(Of DataColumn)
            For i As Integer = 0 To DocumentTrackingKey.keyPartsNames.Length - 1
                idCol = docsTable.Columns(DocumentTrackingKey.keyPartsNames(i))
                docIDColumns.Add(idCol)
            Next
            ' The key is set after both branches, so a reused table is keyed the same way as a new
            ' one.
            docsTable.PrimaryKey = docIDColumns.ToArray()
            AddHandler docsTable.ColumnChanged, AddressOf docsColumnChanged
            AddHandler docsTable.ColumnChanging, AddressOf docsColumnChanging
            ' Adding the relations also adds foreign key constraints, so StatusID and ProjectID
            ' must be null or match a parent ID.
            trackingSet.Relations.Add("Status", statusId, statId)
            trackingSet.Relations.Add("Project", projId, projCol)
            If Not docsTable.Columns.Contains(DocsCol_StatusName) Then
                ' This expression column reads through the Status relation, so it can only be
                ' added after that relation exists. It follows StatusID as that value changes.
                docsTable.Columns.Add(DocsCol_StatusName, GetType(String), "Parent(Status).Name")
            End If
        End Sub

        ''' <summary>
        ''' Keeps LastChangedLocal equal to LastChanged converted to local time. ToLocalTime treats
        ''' a value of unspecified kind as UTC and leaves a local one unchanged. The flag surrounds
        ''' the write so that docsColumnChanging accepts it.
        ''' </summary>
        Private Sub docsColumnChanged(sender As Object, e As DataColumnChangeEventArgs)
            If e.Column.ColumnName = DocsCol_LastChanged Then
                Dim localDate As Date = TimeZone.CurrentTimeZone.ToLocalTime(CDate(e.ProposedValue))
                changedLocalCalc = True
                e.Row(DocsCol_LastChangedLocal) = localDate
                changedLocalCalc = False
            End If
        End Sub

        ''' <summary>
        ''' Puts back the current value for any other write to LastChangedLocal. This makes the
        ''' column read-only to callers without raising an error.
        ''' </summary>
        Private Sub docsColumnChanging(sender As Object, e As DataColumnChangeEventArgs)
            If e.Column.ColumnName = DocsCol_LastChangedLocal And Not changedLocalCalc Then
                e.ProposedValue = e.Row(e.Column.ColumnName)
            End If
        End Sub

        Public ReadOnly Property InboxItems As DataTable
            Get
                Return inbox
            End Get
        End Property

        Public Sub ClearInboxItems()
            inbox = Nothing
        End Sub

        ''' <summary>
        ''' Copies the document rows whose first key part ends in .xlsx into a new, detached table.
        ''' Later changes to DocumentsTable do not appear in it until this method runs again.
        ''' </summary>
        Public Sub GetInboxItems()
            ClearInboxItems()
            Dim view As New System.Data.DataView(DocumentsTable)
            view.RowFilter = DocumentTrackingKey.keyPartsNames(0) + " like '*.xlsx'"
            inbox = view.ToTable

            ' The copy is keyed on the first key part alone, so Find on InboxItems takes just that
            ' one value.
            inbox.PrimaryKey = New DataColumn() {inbox.Columns(DocumentTrackingKey.keyPartsNames(0))}
        End Sub

        ''' <summary>
        ''' Sets the status of the first row whose stored FullPath, expanded by GetFullPath, equals
        ''' Filename exactly, and returns False if no row matches. The change is not saved here.
        ''' </summary>
        Public Function SetStatusByFilename(ByVal Filename As String, ByVal DocStatus As WebDocStatus) As Boolean
            Dim fileCanBeSent As Boolean = False

            For Each r As DataRow In DocumentsTable.Rows
                If PPInterop.GetFullPath(r(DocsCol_FullPath).ToString) = Filename Then
                    r(DocsCol_StatusID) = DocStatus
                    fileCanBeSent = True
                    Exit For
                End If
            Next
            Return fileCanBeSent
        End Function

        ''' <summary>
        ''' Returns False only when the first matching row is sent by email or received, and then
        ''' reports that status through DocStatus. A file with no matching row returns True and
        ''' leaves DocStatus as passed.
        ''' </summary>
        Public Function IsFileToBeSent(ByVal Filename As String, ByRef DocStatus As WebDocStatus) As Boolean
            Dim fileCanBeSent As Boolean = True

            For Each r As DataRow In DocumentsTable.Rows
                If PPInterop.GetFullPath(r(DocsCol_FullPath).ToString) = Filename Then
                    If r(DocsCol_StatusID) = WebDocStatus.SentByEmail Or r(DocsCol_StatusID) = WebDocStatus.Received Then
                        DocStatus = CInt(r(DocsCol_StatusID))
                        fileCanBeSent = False
                    End If
                    Exit For
                End If
            Next
            Return fileCanBeSent
        End Function

    End Class
End Namespace
