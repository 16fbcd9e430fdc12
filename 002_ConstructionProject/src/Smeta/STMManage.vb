' Opens a smeta chosen in a tree grid as a Microsoft Project plan, and keeps an index of project
' resources. A double-click in STMControl reads the focused row's code and passes it to
' STMManage.OpenSmetaByTreeId. That call resolves the tree node to a smeta id, and OpenSmeta then
' either opens an existing rooted project file or builds a new plan. A new plan means loading the
' smeta data, checking its control condition, creating a project from the template, filling the
' configured task, saving under the STM folder and writing the project code back to the database.
' Most steps act on PPInterop.application.ActiveProject, so they depend on the project just
' created or opened staying active. ResIndex keeps resources in a DataTable keyed by chosen
' resource fields, for lookup by those field values.
Imports System.IO
Imports Microsoft.Office.Interop

Namespace Smeta

    Public Class STMControl
        Inherits UniversalGridControl

        ''' <summary>
        ''' The grid's rows come from ss.SObjects_Select and are shown as a parent-child tree built
        ''' from the CodeOutline column.
        ''' </summary>
        Public Sub New()
            MyBase.New("ss.SObjects_Select", "Ид.")
            CreateParentChildHierarchy("CodeOutline", "Наименование")
        End Sub

        Private stmManage As New STMManage

        ''' <summary>
        ''' Returns 0 after showing a message when the grid has no column bound to CodeField or no
        ''' current row; OpenSmetaByTreeId ignores 0 because it acts only on TreeId &gt; 0.
        ''' </summary>
        Private Function GetFocusedId() As Integer
            Dim column = (From c As DataGridViewColumn In dgv.Columns Where c.DataPropertyName = CodeField)
            If column.Count = 0 Then
                WarningMsg(My.Resources.messages.Pm_NotCodeColumn)
                Return 0
            End If
            Dim focusedRow = dgv.CurrentRow
            If focusedRow Is Nothing Then
                InformationMsg(My.Resources.messages.Pm_SelectNorm)
                Return 0
            End If
            ' A DBNull code makes CInt throw; the double-click handler catches and reports it.
            Return CInt(focusedRow.Cells(CodeField).Value)
        End Function

        Private Sub dgv_ColumnAdded(sender As Object, e As DataGridViewColumnEventArgs) Handles dgv.ColumnAdded
            ' With Programmatic mode, header clicks do not reorder rows by themselves, so the tree
            ' order stays unless code sorts.
            e.Column.SortMode = DataGridViewColumnSortMode.Programmatic
        End Sub

        Private Sub dgv_DoubleClick(sender As Object, e As EventArgs) Handles dgv.DoubleClick
            Try
                stmManage.OpenSmetaByTreeId(GetFocusedId)
                RefreshGrid()
                ' The code column is hidden after the refresh but kept, because GetFocusedId still
                ' reads its cell value.
                dgv.Columns(CodeField).Visible = False
            Catch ex As Exception
                ShowExtError(ex.Message, ex.ToString)
            End Try
        End Sub

    End Class

    Public Class STMManage

        Public Sub New()
            ' Field initializers run before the constructor body, so spAdapter already exists when
            ' its connection is set here.
            spAdapter.Connection = UltraXLS.CommonMisc.db
        End Sub

        Dim spAdapter As New dsSmetaSSTableAdapters.SPAdapter

        ''' <summary>
        ''' Shows the local smeta card modally with its tbCard page removed, leaving only the other
        ''' tabs.
        ''' </summary>
        Private Sub ShowControlConditionReport(ByVal LocalSmetaId As Integer)
            Dim f As New LocalSmetaCard(LocalSmetaId)
            f.TabControl1.TabPages.Remove(f.tbCard)
            f.ShowDialog()
        End Sub

        ''' <summary>
        ''' The function's own return variable is passed to Projects_Get as an output flag; when it
        ''' comes back True, the returned bytes are written to "_&lt;Id&gt;.mpp" in the STM folder,
        ''' replacing any such file, and opened.
        ''' </summary>
        Private Function OpenProject(ByVal Id As Integer) As Boolean
            OpenProject = False
            Dim MPP() As Byte = {}
            spAdapter.Projects_Get(Id, OpenProject, MPP)
            If OpenProject Then
                Dim tmpFile As String = SM.STMFolderPath & Path.DirectorySeparatorChar & "_" & Id.ToString & ".mpp"
                IO.File.WriteAllBytes(tmpFile, MPP)
                PPInterop.application.FileOpenEx(tmpFile)
            End If
        End Function

        Private Sub SaveProject(ByVal Id As Integer)
            ' The path is read before FileCloseEx, since ActiveProject no longer refers to this
            ' project after closing; the bytes on disk are then stored under Id.
            Dim tmpFile As String = PPInterop.application.ActiveProject.FullName
            PPInterop.application.FileCloseEx()
            Dim MPP() As Byte = IO.File.ReadAllBytes(tmpFile)
            spAdapter.Projects_Save(Id, MPP)
        End Sub

        Public Sub OpenSmetaByTreeId(ByVal TreeId As Integer)
            If TreeId > 0 Then
                Dim SmetaId As Integer = -1
                Dim errorText As String = String.Empty
                ' SmetaId and errorText are outputs; a non-empty errorText is shown and ends the
                ' call, and a SmetaId left at -1 makes OpenSmeta return at once.
                spAdapter.SObjectsTree_ProjecByTreeId(TreeId, SmetaId, errorText)
                If Not String.IsNullOrEmpty(errorText) Then
                    MsgBox(errorText)
                    Exit Sub
                End If
                ' The new plan's start and finish are both set to the current moment.
                OpenSmeta(SmetaId, Date.Now, Date.Now)
            End If
        End Sub

        Public Function IsSettingsEmpty() As Boolean
            ' Or, unlike OrElse, evaluates all three settings; a True result tells the caller to
            ' stop.
            If String.IsNullOrEmpty(SM.ConstructionTemplate) _
                Or String.IsNullOrEmpty(SM.TaskToLoadSmeta) _
                Or String.IsNullOrEmpty(SM.STMFolder) Then
                MsgBox("Необходимо задать настройки загрузки смет")
                Return True
            End If
            Return False
        End Function

        ''' <summary>
        ''' ProjectPath arrives as a name relative to SM.STMFolderPath and leaves as the full path
        ''' used. Example: folder F and name "A\B" give F\A\B.mpp, and F\A is created if missing.
        ''' Returns the FileSaveAs result, or False on cancel or on any exception.
        ''' </summary>
        Public Function SaveProject(ByRef ProjectPath As String) As Boolean
            ' если нет пути то предложить его ввести
            Dim result As Boolean = False
            Dim success As Boolean = False
            Try
                ProjectPath = SM.STMFolderPath & Path.DirectorySeparatorChar & ProjectPath & ".mpp"
                Dim d As String = IO.Path.GetDirectoryName(ProjectPath)
                success = IO.Directory.Exists(d)
                If Not success Then
                    ' An exception here leaves success False, which leads to the manual file
                    ' dialog below.
                    success = (IO.Directory.CreateDirectory(d) IsNot Nothing)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            If Not success Then
                ' предложить выбрать путь вручную
                Dim dlg As New SaveFileDialog
                dlg.CheckPathExists = True
                dlg.Filter = My.Resources.strings.FileMPP
                dlg.InitialDirectory = SM.STMFolderPath
                ' Cancelling leaves success False, so nothing is saved and False is returned.
                If dlg.ShowDialog = DialogResult.OK Then
                    ProjectPath = dlg.FileName
                    success = True
                End If
            End If

            If success Then
                Try
                    result = PPInterop.application.FileSaveAs(ProjectPath)
                Catch ex As Exception
                End Try
            End If

            Return result
        End Function

        Public Function OpenSmeta(ByVal SmetaId As Integer, ByVal Start As Date, ByVal Finish As Date) As Boolean
            OpenSmeta = False

            Try
                ' Ids of zero or less return False without any message.
                If SmetaId <= 0 Then
                    Exit Function
                End If

                Dim LoadSmetaOk As Boolean
                Dim SmetaProps As New SmetaProps(SmetaId)

                Dim ProjectPath As String = SmetaProps.ProjectPath
                ' A rooted ProjectPath means the plan already exists: it is only opened, and the
                ' function still returns False.
                If Path.IsPathRooted(ProjectPath) Then
                    If IO.File.Exists(ProjectPath) Then
                        PPInterop.application.FileOpenEx(ProjectPath)
                    Else
                        MsgBox(String.Format("Не найден путь: {0}", ProjectPath))
                    End If
                    Exit Function
                End If

                ' open smeta does not have smetadata
                Dim smetaDataExists As Boolean = False
                ' Smeta data is loaded only when the database has none yet; a failed load ends the
                ' call.
                spAdapter.SmetaDataExists(SmetaId, smetaDataExists)
                If Not smetaDataExists Then
                    If (Not LoadSmetaDataSteps.LoadSmetaData(SmetaProps)) Then Exit Function
                End If

                ' check if smeta has control condition
                LoadSmetaOk = SmetaProps.IsSmetaCorrect
                If Not LoadSmetaOk Then
                    ' Yes continues despite the errors; No shows the control condition report and
                    ' leaves LoadSmetaOk False, so no project is created.
                    If MsgBox(String.Format("Данная смета содержит ошибки. {0}" & vbNewLine & "Продолжить загрузку (Да) или вывести отчет о прохождении контрольного условия (Нет)?" & vbNewLine, SmetaProps.ErrorText), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        LoadSmetaOk = True
                    Else
                        ShowControlConditionReport(SmetaProps.LocalSmetaId)
                    End If
                End If

                If LoadSmetaOk Then
                    ' Settings are checked only after the smeta is accepted, right before they are
                    ' used for the template and task.
                    If IsSettingsEmpty() Then Exit Function

                    ' create project by template
                    Dim bCreateProjectCompleted As Boolean = False
                    Try
                        ' A refusal and an exception both leave bCreateProjectCompleted False, so
                        ' the remaining steps are skipped.
                        bCreateProjectCompleted = PPInterop.application.FileNew(, SM.ConstructionTemplatePath)
                        If Not bCreateProjectCompleted Then
                            MsgBox(String.Format("На запрос создания нового проекта по шаблону '{0}' Mircosoft Project ответил отказом", SM.ConstructionTemplatePath))
                        End If
                    Catch ex As Exception
                        MsgBox("Не удалось создать проект по шаблону '" & SM.ConstructionTemplatePath & "'." & vbNewLine & ex.Message)
                    End Try
                    If bCreateProjectCompleted Then
                        Dim ms_project As MSProject.Project = PPInterop.application.ActiveProject
                        ms_project.ProjectStart = Start
                        ms_project.ProjectFinish = Finish
                        If LoadSmeta(SmetaProps) Then
                            ' fill project card properties
                            Dim pc As New ProjectCard(ms_project)
                            ' A smeta without a project code gets a new GUID, which is saved with
                            ' the card and sent to the database below.
                            If String.IsNullOrEmpty(SmetaProps.ProjectCode) Then
                                pc.Code = Guid.NewGuid.ToString
                            Else
                                pc.Code = SmetaProps.ProjectCode
                            End If
                            Dim propertiesEx As New ProjectProperties(ms_project)
                            propertiesEx.ProjType = "Смета"
                            ' SaveProject rewrites ProjectPath to the full path, and that path
                            ' appears in the failure message.
                            OpenSmeta = SaveProject(ProjectPath)
                            If OpenSmeta Then
                                ' The card and the database are updated only after the file is
                                ' saved.
                                pc.Save()
                                spAdapter.LocalSmeta_UpdateBySmetaId(SmetaId, pc.Code, 1)
                                Dim module_Smeta As TP_Smeta = CType(TPModulesRegistrator.GetRegisteredModule(GetType(TP_Smeta)), TP_Smeta)
                                ' When a TP_Smeta module is registered, favourite resources are
                                ' loaded and the project is saved again to keep them.
                                If module_Smeta IsNot Nothing Then
                                    module_Smeta.LoadFavoriteRes(False)
                                    PPInterop.application.FileSave()
                                End If
                            Else
                                MsgBox("Не удалось сохранить проект в " & ProjectPath)
                            End If
                        End If
                    End If
                End If

            Catch ex As Exception
                ShowExtError(ex.Message, ex.ToString)
            End Try
        End Function

        ''' <summary>
        ''' Returns the first non-summary task whose name equals SM.TaskToLoadSmeta, skipping
        ''' Nothing entries, or Nothing when no task matches.
        ''' </summary>
        Public Function FindSmetaTask(ByVal project As MSProject.Project) As MSProject.Task
            Dim TaskName As String = SM.TaskToLoadSmeta
            FindSmetaTask = Nothing
            ' find task by name
            For Each Task As MSProject.Task In project.Tasks
                If Task IsNot Nothing AndAlso Not Task.Summary AndAlso Task.Name = TaskName Then
                    Return Task
                End If
            Next
        End Function

        ''' <summary>
        ''' When smetaTask is not given, it is looked up with FindSmetaTask; a missing task does not
        ''' stop the load, and the saver gets Nothing in its place.
        ''' </summary>
        Private Function LoadSmeta(ByVal SmetaProps As SmetaProps, Optional ByVal smetaTask As MSProject.Task = Nothing) As Boolean
            LoadSmeta = False
            Dim activeProject As MSProject.Project
            Dim smeta As ARPSDoc
            Try
                activeProject = PPInterop.application.ActiveProject

                If smetaTask Is Nothing Then
                    smetaTask = FindSmetaTask(activeProject)
                End If

                If smetaTask IsNot Nothing Then
                    Dim name = "Смета №" & SmetaProps.ArchNum & "_" & SmetaProps.Name
                    ' Names over 255 characters are cut to 250 plus "...", so a 300-character name
                    ' becomes 253.
                    If name.Length > 255 Then
                        name = name.Substring(0, 250) & "..."
                    End If
                    smetaTask.Name = name

                    Dim tf = New TaskFields(smetaTask)
                    tf.ArchNum = SmetaProps.ArchNum
                End If

                ' Every task whose Justification still holds the placeholder "[шифр сметы]"
                ' receives the smeta's Justification.
                For Each t As MSProject.Task In activeProject.Tasks
                    If t IsNot Nothing Then
                        Dim ntf = New TaskFields(t)
                        If ntf.Justification = "[шифр сметы]" Then
                            ntf.Justification = SmetaProps.Justification
                        End If
                    End If

                Next

                ' The document is built with the stored load settings, filled from the database by
                ' smeta id, and then written into the active project under smetaTask.
                smeta = New ARPSDoc(ARPSDoc.SmetaLoadSettings.LoadSettings())
                ARPSScheme.Loader.Create(smeta, SmetaProps.Id).Load()

                Dim saver As New ARPStoMSPsaver(smeta, activeProject, smetaTask)
                saver.SaveToMSP()
                If smetaTask IsNot Nothing Then
                    Dim tf = New TaskFields(smetaTask)
                    ' The smeta's error text is written to the task's Status after the data is
                    ' saved.
                    tf.Status = SmetaProps.ErrorText
                End If
                LoadSmeta = True
            Catch ex As Exception
                ShowExtError(ex.Message, ex.ToString)
            End Try

        End Function

    End Class

    ''' <summary>
    ''' Indexes project resources in a DataTable whose primary key is made of the resource fields
    ''' named at construction.
    ''' </summary>
    Friend Class ResIndex

        Friend Sub New(ByVal ParamArray keyFields() As String)
            Dim keyColumns As New Generic.List(Of DataColumn)
            For Each s As String In keyFields
                ' Each key field becomes a string column and part of the primary key, in the order
                ' given.
                Dim col As DataColumn = resIdx.Columns.Add(s, Type.GetType("System.String"))
                keyColumns.Add(col)
            Next
            resIdx.PrimaryKey = keyColumns.ToArray
            For Each c As DataColumn In resIdx.Columns
                ' The loop runs before the Resource column is added, so fieldIds maps only the key
                ' fields to their Project field constants.
                fieldIds.Add(c.ColumnName, PPInterop.application.FieldNameToFieldConstant(c.ColumnName, MSProject.PjFieldType.pjResource))
            Next
            resIdx.Columns.Add("Resource", Type.GetType("System.Object"))
        End Sub

        Friend resIdx As New DataTable("ResourceIdx")
        Dim fieldIds As New Generic.Dictionary(Of String, MSProject.PjField)

        ''' <summary>
        ''' localsOnly skips enterprise resources. And, unlike AndAlso, still calls AddResource for
        ''' every resource, so the result is False if any one was rejected.
        ''' </summary>
        Friend Function AddResources(ByVal resources As MSProject.Resources, Optional ByVal localsOnly As Boolean = False) As Boolean
            AddResources = True
            For Each res As MSProject.Resource In resources
                If Not localsOnly OrElse Not res.Enterprise Then
                    AddResources = AddResources And AddResource(res)
                End If
            Next
            resIdx.AcceptChanges()
        End Function

        ''' <summary>
        ''' Rejects a resource when any key field is empty or the key already exists. Example: with
        ''' keys Name and Group, a resource whose Group is blank returns False and is not indexed.
        ''' </summary>
        Friend Function AddResource(ByVal res As MSProject.Resource) As Boolean
            Dim row As DataRow = resIdx.NewRow
            row("Resource") = res
            Dim noData As Boolean = False
            Dim key As New List(Of Object)
            For Each col As DataColumn In resIdx.Columns
                If col.ColumnName <> "Resource" Then
                    row.Item(col) = res.GetField(fieldIds(col.ColumnName))
                    key.Add(row(col))
                    If row(col).ToString = "" Then
                        noData = True
                    End If
                End If
            Next
            If Not noData Then
                If resIdx.Rows.Find(key.ToArray) Is Nothing Then
                    resIdx.Rows.Add(row)
                    resIdx.AcceptChanges()
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Lookup by a single key value, for an index built on one field.
        ''' </summary>
        Friend Function Find(ByVal key) As MSProject.Resource
            Dim row As DataRow = resIdx.Rows.Find(key)
            If row IsNot Nothing Then
                Return row("Resource")
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Lookup by a composite key; values must follow the order of the key fields.
        ''' </summary>
        Friend Function Find(ByVal key() As Object) As MSProject.Resource
            Dim row As DataRow = resIdx.Rows.Find(key)
            If row IsNot Nothing Then
                Return row("Resource")
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Only rows are removed; the columns, primary key and fieldIds stay, so the index can be
        ''' refilled.
        ''' </summary>
        Friend Sub Clear()
            resIdx.Rows.Clear()
            resIdx.AcceptChanges()
        End Sub

    End Class

End Namespace
