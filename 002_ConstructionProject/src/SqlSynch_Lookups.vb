' Publishes a Microsoft Project plan and its outline-code lookup tables to a SQL database through
' typed dataset adapters. PublishOultineCode loads the stored lookup rows into a dictionary keyed
' by outline type, outline number and dotted full name. It then adds rows only for entries not
' already known, links each child to its parent's GUID, and saves all of them in one transaction.
' Publish opens a progress dialog around PublishAllWithProgress, which saves the file and then
' publishes either the single project or each subproject through PublishPj. When PublishErrorCode
' is 2627 it retries with RePublishPj, and it reports every failure. FillPjCard checks the
' database connection and the saved path, shows the project editor, and returns True only when the
' stored project has a nonzero SObjectId.
Imports ConstructionProject.dsMSP
Imports Microsoft.Office.Interop.MSProject
Imports System.Threading
Imports ConstructionProject.My.Resources

Partial Public Class SqlSynch
    Implements IDisposable

#Region "Поля"

#End Region


#Region "Синхронизация кодов"

    ''' <summary>
    ''' Синхронизация кодов для MSP_LOOKUP
    ''' </summary>
    ''' <remarks></remarks>
    Public Function PublishOultineCode(project As Project, ByRef dict As Generic.Dictionary(Of String, String)) As Boolean

        ' res stays True unless the transactional update below throws.
        Dim res As Boolean = True

        Dim keyname As String
        ' New rows are added to this same table, so the single Update call below sends them
        ' together with any other pending changes the table holds.
        Dim lookup As dsMSP.MSP_LOOKUPSDataTable = lookupAdapter.GetFullName

        For Each row As MSP_LOOKUPSRow In lookup.Rows

            ' The key joins type, number and full name with no separator, e.g. type 0, number 3,
            ' name "A.B" gives "03A.B".
            keyname = CStr(row.OUTLINE_TYPE) & CStr(row.OUTLINE_NUMBER) & row.LOOK_FULL_NAME
            ' dict is filled by the caller's reference and ends up mapping every stored and newly
            ' created key to its GUID; Add throws if the key is already present.
            dict.Add(keyname, row.LOOK_GUID)

        Next

        For Each outlineCode As OutlineCode In project.OutlineCodes

            Dim fileid As Integer = outlineCode.FieldID

            For Each LookupTable As LookupTableEntry In outlineCode.LookupTable

                ' The row is created from the table but is only attached by Rows.Add, so entries
                ' that are skipped leave nothing behind.
                Dim lk As dsMSP.MSP_LOOKUPSRow = lookup.NewMSP_LOOKUPSRow()

                lk.LOOK_NAME = LookupTable.Name
                lk.LOOK_DESCRIPTION = LookupTable.Description
                lk.LOOK_LEVEL = CShort(LookupTable.Level)

                ' Sets OUTLINE_NUMBER and OUTLINE_TYPE from the field ID; field IDs outside the
                ' twenty handled cases leave both columns untouched.
                OutlineSodeCase(fileid, lk)

                Dim lookupguid As String = String.Empty
                ' Built the same way as the keys of the stored rows, so an entry that is already
                ' in the database is found and skipped.
                keyname = CStr(lk.OUTLINE_TYPE) & CStr(lk.OUTLINE_NUMBER) & GetFullName(LookupTable)

                ' Only unknown entries get a new GUID and row; existing entries are not rewritten,
                ' so changed names or descriptions of stored entries are not sent.
                If Not dict.TryGetValue(keyname, lookupguid) Then

                    lk.LOOK_GUID = Guid.NewGuid.ToString
                    ' Registering the key at once lets later children in this same loop find this
                    ' entry as their parent.
                    dict.Add(keyname, lk.LOOK_GUID)

                    If LookupTable.Level > 1 Then
                        Dim parentguid As String = String.Empty
                        keyname = CStr(lk.OUTLINE_TYPE) & CStr(lk.OUTLINE_NUMBER) & GetFullName(LookupTable.ParentEntry)
                        ' A parent is found only if it was stored earlier or came before the child
                        ' in this loop; otherwise LOOK_PARENT_GUID is left unset.
                        If dict.TryGetValue(keyname, parentguid) Then
                            lk.LOOK_PARENT_GUID = parentguid
                        End If

                    End If

                    lookup.Rows.Add(lk)

                End If

            Next

        Next

        ' All inserts run in one transaction on the shared _connTrs connection, which must already
        ' be open; any exception rolls everything back and yields False without rethrowing.
        Dim trs = _connTrs.BeginTransaction()
        lookupAdapter.SetTransaction(trs)

        Try
            lookupAdapter.Update(lookup)
            trs.Commit()
        Catch ex As Exception
            trs.Rollback()
            res = False
        End Try


        Return res

    End Function

    ''' <summary>
    ''' Recurses up through ParentEntry until level 1, e.g. level 3 "C" under "B" under "A" gives
    ''' "A.B.C".
    ''' </summary>
    Public Function GetFullName(LookupTable As LookupTableEntry) As String
        If LookupTable.Level = 1 Then Return LookupTable.Name
        Return GetFullName(LookupTable.ParentEntry) & "." & LookupTable.Name
    End Function

    ''' <summary>
    ''' Maps an outline-code field ID to a number from 1 to 10 and a type of 0 for task codes or 1
    ''' for resource codes, e.g. pjResourceOutlineCode4 gives number 4, type 1.
    ''' </summary>
    Public Sub OutlineSodeCase(FieldID As Integer, lk As MSP_LOOKUPSRow)

        Select Case FieldID
            Case PjField.pjTaskOutlineCode1 'string
                lk.OUTLINE_NUMBER = 1
                lk.OUTLINE_TYPE = 0
            Case PjField.pjTaskOutlineCode2 'string
                lk.OUTLINE_NUMBER = 2
                lk.OUTLINE_TYPE = 0
            Case PjField.pjTaskOutlineCode3 'string
                lk.OUTLINE_NUMBER = 3
                lk.OUTLINE_TYPE = 0
            Case PjField.pjTaskOutlineCode4 'string
                lk.OUTLINE_NUMBER = 4
                lk.OUTLINE_TYPE = 0
            Case PjField.pjTaskOutlineCode5 'string
                lk.OUTLINE_NUMBER = 5
                lk.OUTLINE_TYPE = 0
            Case PjField.pjTaskOutlineCode6 'string
                lk.OUTLINE_NUMBER = 6
                lk.OUTLINE_TYPE = 0
            Case PjField.pjTaskOutlineCode7 'string
                lk.OUTLINE_NUMBER = 7
                lk.OUTLINE_TYPE = 0

            Case PjField.pjTaskOutlineCode8 'string
                lk.OUTLINE_NUMBER = 8
                lk.OUTLINE_TYPE = 0

            Case PjField.pjTaskOutlineCode9 'string
                lk.OUTLINE_NUMBER = 9
                lk.OUTLINE_TYPE = 0
            Case PjField.pjTaskOutlineCode10
                lk.OUTLINE_NUMBER = 10
                lk.OUTLINE_TYPE = 0

            Case PjField.pjResourceOutlineCode1
                lk.OUTLINE_NUMBER = 1
                lk.OUTLINE_TYPE = 1
            Case PjField.pjResourceOutlineCode2
                lk.OUTLINE_NUMBER = 2
                lk.OUTLINE_TYPE = 1
            Case PjField.pjResourceOutlineCode3
                lk.OUTLINE_NUMBER = 3
                lk.OUTLINE_TYPE = 1
            Case PjField.pjResourceOutlineCode4
                lk.OUTLINE_NUMBER = 4
                lk.OUTLINE_TYPE = 1
            Case PjField.pjResourceOutlineCode5
                lk.OUTLINE_NUMBER = 5
                lk.OUTLINE_TYPE = 1
            Case PjField.pjResourceOutlineCode6
                lk.OUTLINE_NUMBER = 6
                lk.OUTLINE_TYPE = 1
            Case PjField.pjResourceOutlineCode7
                lk.OUTLINE_NUMBER = 7
                lk.OUTLINE_TYPE = 1
            Case PjField.pjResourceOutlineCode8
                lk.OUTLINE_NUMBER = 8
                lk.OUTLINE_TYPE = 1
            Case PjField.pjResourceOutlineCode9
                lk.OUTLINE_NUMBER = 9
                lk.OUTLINE_TYPE = 1
            Case PjField.pjResourceOutlineCode10
                lk.OUTLINE_NUMBER = 10
                lk.OUTLINE_TYPE = 1
        End Select

    End Sub
#End Region

#Region "Синхронизация"

    ''' <summary>
    ''' Основной метод синхронизации 
    ''' Вызов из Субпроекта
    ''' проверяет наличие подчиненных проектов
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Publish()

        Dim hasSubProject As Boolean = pj.Subprojects.Count > 0

        ' ShowProgress receives PublishAllWithProgress as its work delegate, together with the
        ' project and the subproject flag.
        Dim showProgress As New ShowProgress(pj, AddressOf PublishAllWithProgress, pj.Name, hasSubProject)

        If hasSubProject Then
            ' PjArray holds (project ID, task count) pairs, first for the master and then for each
            ' subproject; it is filled only when subprojects exist.
            Dim list As New List(Of KeyValuePair(Of Integer, Integer))
            showProgress.PjArray = list

            showProgress.PjArray.Add(New KeyValuePair(Of Integer, Integer)(pj.ID, pj.Tasks.Count))

            For Each subp As Subproject In pj.Subprojects
                If subp IsNot Nothing Then showProgress.PjArray.Add(New KeyValuePair(Of Integer, Integer)(subp.SourceProject.ID, subp.SourceProject.Tasks.Count))
            Next
        End If

        ' Modal, so Publish returns only after the dialog closes.
        showProgress.ShowDialog()
    End Sub

    ''' <summary>
    ''' Синхронизирует проект и подчиненные
    ''' метод синхронизации отображаем процесс синхронизации
    ''' </summary>
    ''' <param name="pj"></param>
    ''' <param name="ct"></param>
    ''' <param name="ShPrg"></param>
    ''' <remarks></remarks>
    Private Function PublishAllWithProgress(pj As Project,
                                            Optional ct As CancellationToken = Nothing,
                                            Optional ShPrg As ShowProgress = Nothing) As Object

        ' The connection is created when missing or reopened when closed, because it is closed
        ' again at the end of each run.
        If _connTrs Is Nothing Then
            setConnection()
        Else
            If _connTrs.State = ConnectionState.Closed Then _connTrs.Open()
        End If

        'Нужно сохранить проект, если найдены проекты, которые не отправляются на сервер
        SyneVik.programmaticallySaving = True
        ' SyneVik.programmaticallySaving is True only for the duration of this save; save errors
        ' are swallowed so publishing continues.
        Try
            pj.Application.FileSave()
        Catch
        End Try
        SyneVik.programmaticallySaving = False

        '''''''''''''''''''''''''
        'Publish Project
        '''''''''''''''''''''''''

        Dim oldvalue As Object
        ' The same intGroupId is passed to PublishPj and RePublishPj and then to
        ' storedProcAdapter.Clear when a publish fails.
        Dim intGroupId As Integer

        Try

            If pj.Subprojects.Count = 0 Then

                If ShPrg IsNot Nothing Then
                    ' ct defaults to an empty token, so cancellation is only checked when a
                    ' progress dialog is supplied.
                    ct.ThrowIfCancellationRequested()
                    ShPrg.pjIndex = pj.ID
                    ShPrg.ProgressChanged(messages.SqlSyn_TaskPreprocessing, 5)
                    System.Windows.Forms.Application.DoEvents()
                End If

                If Not PublishPj(pj, "", intGroupId, False, ShPrg) Then
                    ' 2627 is SQL Server's unique-constraint violation number; only that error is
                    ' retried with RePublishPj.
                    If PublishErrorCode = 2627 Then
                        'если есть дубликаты
                        If Not RePublishPj(pj, "", intGroupId, False) Then
                            MsgBox(String.Format(messages.SqlSyn_FailedPublish, pj.Name), MsgBoxStyle.Exclamation, pj.Name)
                            Try
                                ' A failure to clear the partial data is ignored so the user still
                                ' gets the error message.
                                storedProcAdapter.Clear(intGroupId)
                            Catch
                            End Try
                        End If
                    Else
                        MsgBox(String.Format(messages.SqlSyn_FailedPublish, pj.Name), MsgBoxStyle.Exclamation, pj.Name)
                        Try
                            storedProcAdapter.Clear(intGroupId)
                        Catch
                        End Try
                    End If
                End If

            Else

                ' Collects failed subprojects by UniqueID for one combined message; Add throws if
                ' two failed subprojects share a UniqueID.
                Dim DictPj As New Dictionary(Of Integer, String)

                For Each subp As Subproject In pj.Subprojects
                    'Cancellation Point                     
                    If ShPrg IsNot Nothing Then
                        ct.ThrowIfCancellationRequested()
                        ShPrg.pjIndex = pj.ID
                        ' Progress is fixed at 50 for every subproject, on the 0 to 99 scale.
                        ShPrg.ProgressChanged(messages.SqlSyn_TaskPreprocessing, 50) '0...99
                        System.Windows.Forms.Application.DoEvents()
                    End If

                    If Not PublishPj(subp.SourceProject, String.Format(messages.SqlSyn_SubPjPublish, subp.Index, pj.Subprojects.Count), intGroupId, True, ShPrg) Then
                        If PublishErrorCode = 2627 Then
                            'если есть дубликаты

                            If Not RePublishPj(subp.SourceProject, String.Format(messages.SqlSyn_SubPjPublish, subp.Index, pj.Subprojects.Count), intGroupId, True) Then
                                Try
                                    storedProcAdapter.Clear(intGroupId)
                                Catch
                                End Try
                                ' A failed subproject is recorded and stays open; only successful
                                ' ones are closed below.
                                DictPj.Add(subp.SourceProject.UniqueID, subp.SourceProject.Name)
                            End If

                        Else
                            Try
                                storedProcAdapter.Clear(intGroupId)
                            Catch
                            End Try
                            DictPj.Add(subp.SourceProject.UniqueID, subp.SourceProject.Name)
                        End If
                    Else
                        Try
                            'Дополнительное закрытие открывает пустой файл проекта
                            subp.SourceProject.Activate()
                            ' Activating first makes the subproject the one that FileCloseEx saves
                            ' and closes; any error here is ignored.
                            pj.Application.FileCloseEx(PjSaveType.pjSave, Type.Missing, True)

                        Catch
                        End Try
                    End If
                Next

                If DictPj.Count > 0 Then
                    Dim strPjName As String = String.Empty
                    For Each kvp As KeyValuePair(Of Integer, String) In DictPj
                        ' Builds one line per failed project, e.g. names A and B give "- A" and "-
                        ' B" each followed by CR LF.
                        strPjName = String.Format("{0}- {1}{2}", strPjName, kvp.Value, Chr(13) + Chr(10))
                    Next
                    MsgBox(String.Format(messages.SqlSyn_SubPjPublish_Error, strPjName), MsgBoxStyle.Exclamation, pj.Name)
                End If

            End If

        Catch oce As OperationCanceledException
            'Cancellation Point           Этот метод не может остановить метод синхронизации если он вызван не из 
            'ProgressChanged()            обработчика     
            Throw New OperationCanceledException(ct)

        Catch ex As Exception
            ' Errors other than cancellation are logged and reported to the user, and not
            ' rethrown.
            Call GlobalLogger.Log(String.Format("ERROR publish to server, project '{0}', --> '{1}'", pj.Name, ex.Message),
                                  String.Format("{0}.{1}", Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString(), Reflection.MethodBase.GetCurrentMethod().Name),
                                  GlobalLogger.Messages.LogLevel.Err, Nothing)
            MsgBox(String.Format(messages.SqlSyn_FailedPublish, pj.Name), MsgBoxStyle.Exclamation, pj.Name)

        End Try

        ' Closes the connection after a normal or error run, matching the reopen check at the
        ' start.
        _connTrs.Close()

        Return oldvalue
    End Function

#End Region

#Region "Заполнение карточки проекта"

    ''' <summary>
    ''' Проверяет карточка проекта
    ''' в противном случае выводит окно карточки
    ''' </summary>
    ''' <param name="pj"> Проект </param>
    ''' <remarks></remarks>
    Private Shared Function FillPjCard(pj As Project) As Boolean
        ' The wait cursor is turned off while message boxes and the editor are shown, and turned
        ' back on for the paths that reach the end.
        System.Windows.Forms.Application.UseWaitCursor = False
        Try
            ' Without a database connection the user is told so and the result is False.
            If UltraXLS.CommonMisc.db Is Nothing Then
                MsgBox(messages.ULTRA_NoDBConnection)
            Else
                'Проверяем сохранен ли Project
                If pj.Path = "" Then
                    ' An unsaved project, with an empty Path, must be saved first; declining
                    ' returns False.
                    If Misc.QuestionMsg(messages.Save_project_before) = DialogResult.Yes Then
                        PPInterop.application.FileSave()
                    Else
                        Return False
                    End If
                End If

                ' The editor is opened for the project's code; if it reports failedtoSave right
                ' after construction, the result is False and no dialog is shown.
                Using frm As New ProjectEditor(New ProjectProperties(pj).Code, ProjectEditor.OpenedFrom.Project)
                    If frm.failedtoSave Then Return False
                    frm.ShowDialog()
                End Using
                Dim pjEditor As PmProject = New PmProject()
                Dim pjProp As ProjectProperties = New ProjectProperties(pj)
                ' Reloads the project by code after the editor closes, replacing the instance
                ' created just above.
                pjEditor = PmProject.GetByCode(pjProp.Code)

                If pjEditor IsNot Nothing Then
                    ' Only a nonzero SObjectId returns True; zero shows a message and falls
                    ' through to False, as does a missing project.
                    If pjEditor.SObjectId <> 0 Then
                        Return True
                    Else
                        MsgBox(messages.SqlSyn_EmptySTM, MsgBoxStyle.Information, pj.Name)
                    End If
                End If

            End If
        Catch ex As Exception
            ' Any exception is shown to the user and the function returns False.
            Misc.ShowExtError("", ex.ToString)
        End Try
        System.Windows.Forms.Application.UseWaitCursor = True
        Return False
    End Function
#End Region

End Class
