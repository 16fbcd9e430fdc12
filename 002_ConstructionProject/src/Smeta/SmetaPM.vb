' Puts a cost-estimate module into Microsoft Project by binding named toolbar callbacks to
' handlers. The handlers check the database connection or the current server user. Then they
' either open modal reference dialogs or run data jobs. The jobs save the estimate file to SQL,
' load references for a chosen scale and date, or rewrite the active project's assignments from
' norm and rate tables. LoadScaleRef fills each parameter dialog's scale list, and GetRascTable
' fetches that scale's rates once. UpdateRascForAssn then picks a rate per assignment; UpdateNorms
' reuses it for each assignment it adds. Init must run first so that the callbacks exist.
Imports System.Reflection
Imports Microsoft.Office.Core

Namespace Smeta

Friend Class SmetaPM
    Inherits TPModule
    Private SaveARPSToDBButton As CommandBarButton
    Private RefButton As CommandBarButton
    Private RascButton As CommandBarButton
    Private NormsButton As CommandBarButton
    Private NormReferenceButton As CommandBarButton
    Private UploadFactButton As CommandBarButton
    Private ResourceKindReferenceButton As CommandBarButton
    Private ScaleReferenceButton As CommandBarButton
    Private LocationReferenceButton As CommandBarButton
    Private ProjectReferenceButton As CommandBarButton
    Private CardProjectButton As CommandBarButton

    ''' <summary>
    ''' Binds thirteen string keys, one to each click handler below, and passes False, False for
    ''' every key; the keys are the only link between toolbar actions and these private methods.
    ''' </summary>
    Friend Sub AddButtons(ByVal toolbar As ToolbarManager)
        CallbackRegistrator.RegisterCallback("SmetaSaveARPSToDB", AddressOf SaveARPSToDBButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("SmetaLoadPMRef", AddressOf RefButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("SmetaLoadPMRasc", AddressOf RascButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("SmetaLoadPMNorms", AddressOf NormsButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("SmetaUploadFact", AddressOf UploadFactButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("SmetaNormReference", AddressOf NormReferenceButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("SmetaResourceKindReference", AddressOf ResourceKindReferenceButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("SmetaScaleReference", AddressOf ScaleReferenceButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("SmetaLocationReference", AddressOf LocationReferenceButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("SmetaProjectReference", AddressOf ProjectReferenceButtonClick, False, False)
        CallbackRegistrator.RegisterCallback("SmetaCardProject", AddressOf CardProjectClick, False, False)
        CallbackRegistrator.RegisterCallback("STMReference", AddressOf STMReferenceClick, False, False)
        CallbackRegistrator.RegisterCallback("SRV_Users", AddressOf SRV_UsersClick, False, False)
    End Sub

    ''' <summary>
    ''' Catches any exception and shows it through ShowExtError so that a failure does not reach the
    ''' host application.
    ''' </summary>
    Private Sub SaveARPSToDBButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            SaveARPSToDB()
        Catch ex As Exception
            ShowExtError("", ex.ToString())
        End Try
    End Sub

    Private Sub RefButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)

        ' A Nothing result from GetCurrUserSrvData ends the handler silently, before any reference
        ' data is loaded.
        If GetCurrUserSrvData() Is Nothing Then Exit Sub

        Try
            LoadRefs()
        Catch ex As Exception
            ShowExtError("", ex.ToString())
        End Try
    End Sub

    Private Sub RascButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If [application].ActiveProject Is Nothing Then Exit Sub

            Dim aState As AppState
            ' Disables the application state for the length of the bulk update; on success Revert
            ' restores the captured state.
            aState = AppState.Disable(True, True, True)

            UpdateRasc([application].ActiveProject)

            AppState.Revert(aState)
        Catch ex As Exception
            ' aState is declared inside the Try block and so cannot be seen in Catch, which is why
            ' the error path re-enables everything rather than reverting.
            AppState.EnableAll()
            ShowExtError("", ex.ToString())
        End Try
    End Sub

    Private Sub NormsButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If [application].ActiveProject Is Nothing Then Exit Sub

            Dim aState As AppState
            aState = AppState.Disable(True, True, True)

            UpdateNorms([application].ActiveProject)

            AppState.Revert(aState)
        Catch ex As Exception
            AppState.EnableAll()
            ShowExtError("", ex.ToString())
        End Try
    End Sub

    Private Sub UploadFactButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            Dim pf = New PlanFact()
            pf.Upload()
        Catch ex As Exception
            ShowExtError("", ex.ToString())
        End Try
    End Sub

    Private Sub NormReferenceButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If GetCurrUserSrvData() Is Nothing Then Exit Sub

        Dim sptask As Microsoft.Office.Interop.MSProject.Tasks
        Dim sprec As Microsoft.Office.Interop.MSProject.Task
        Try
            If [application].ActiveProject Is Nothing Then Exit Try
            sptask = [application].ActiveProject.Tasks
            For Each sprec In sptask
                If sprec IsNot Nothing AndAlso sprec.Active AndAlso Not sprec.ExternalTask Then
                    Dim pi As PropertyInfo() = sprec.GetType().GetProperties()

                    Dim propertyList As List(Of PropertyInfo) = sprec.GetType().GetRuntimeProperties().ToList()
                    For Each props As PropertyInfo In pi
                        Dim proptype As Type
                        Try
                            proptype = IIf(Nullable.GetUnderlyingType(props.PropertyType) Is Nothing, props.PropertyType, Nothing)
                        Catch ex As Exception
                            Dim lg As New UltraXLS.XlsErrorLog(ex)
                            lg.Save()
                        End Try

                    Next
                End If
            Next
        Catch ex As Exception
            ShowExtError("", ex.ToString())
        End Try

        Try
            ' The dialog opens modally with a False constructor argument, and Using disposes it
            ' after it closes.
            Using NormReference1 As New NormReference(False)
                NormReference1.ShowDialog()
            End Using
        Catch ex As Exception
            ShowExtError("", ex.ToString())
        End Try

    End Sub

    Private Sub ResourceKindReferenceButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If GetCurrUserSrvData() Is Nothing Then Exit Sub
        Try
            Using aForm = New ResourceKindReference()
                aForm.ShowDialog()
            End Using
        Catch ex As Exception
            ShowExtError("", ex.ToString())
        End Try
    End Sub

    Private Sub ScaleReferenceButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If GetCurrUserSrvData() Is Nothing Then Exit Sub
        Try
            Using aForm = New ScaleReference()
                aForm.ShowDialog()
            End Using
        Catch ex As Exception
            ShowExtError("", ex.ToString())
        End Try
    End Sub

    Private Sub LocationReferenceButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If GetCurrUserSrvData() Is Nothing Then Exit Sub
        Try
            Using aForm = New LocationReference()
                aForm.ShowDialog()
            End Using
        Catch ex As Exception
            ShowExtError("", ex.ToString())
        End Try
    End Sub

    Private Sub ProjectReferenceButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            ' Without a database connection the handler shows a message and opens no form.
            If UltraXLS.db Is Nothing Then
                MsgBox(My.Resources.messages.ULTRA_NoDBConnection)
                Exit Sub
            End If
            Using aForm = New ProjectReference()
                aForm.ShowDialog()
            End Using
        Catch ex As Exception
            ShowExtError("", ex.ToString())
        End Try
    End Sub

    Private Sub CardProjectClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If UltraXLS.db Is Nothing Then
                MsgBox(My.Resources.messages.ULTRA_NoDBConnection)
                Exit Sub
            End If
            ' An empty Path means the project has never been saved; the user is asked to save it
            ' first, and declining aborts the editor.
            If [application].ActiveProject.Path = "" Then
                If QuestionMsg(My.Resources.messages.Save_project_before) = Windows.Forms.DialogResult.Yes Then
                    [application].FileSave()
                Else
                    Exit Sub
                End If
            End If
            ' The editor is keyed by the project Code, read through ProjectProperties from the
            ' active project.
            Using aForm1 = New ProjectEditor(New ProjectProperties([application].ActiveProject).Code, ProjectEditor.OpenedFrom.Project)
                ' The constructor may set failedtoSave; in that case the form is disposed without
                ' being shown.
                If aForm1.failedtoSave = True Then Return
                aForm1.openFrom = ProjectEditor.OpenedFrom.Project
                aForm1.ShowDialog()
            End Using
        Catch ex As Exception
            ShowExtError("", ex.ToString())
        End Try
    End Sub

    Private Sub STMReferenceClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If UltraXLS.db Is Nothing Then
            MsgBox(My.Resources.messages.ULTRA_NoDBConnection)
            Exit Sub
        End If

        Dim un = UltraXLS.ConnectUser
        If String.IsNullOrEmpty(un) Then un = IIf(String.IsNullOrEmpty(Environment.UserDomainName), Environment.UserName, Environment.UserDomainName & "\" & Environment.UserName)
        Dim dt = GetUserData(un)
        ' Without user data for that name the reference dialog does not open.
        If dt Is Nothing Then Exit Sub
        If dt.Rows.Count = 1 AndAlso dt.Rows(0)("RoleID") = 1 Then
        End If

        Try
            Using STMReference1 = New STM_Reference With {.StartPosition = FormStartPosition.CenterParent}
                STMReference1.ShowDialog()
            End Using
        Catch ex As Exception
            ShowExtError("", ex.ToString())
        End Try
    End Sub

    Private Sub SRV_UsersClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If UltraXLS.db Is Nothing Then
                MsgBox(My.Resources.messages.ULTRA_NoDBConnection)
                Exit Sub
            End If

            ' Both checks must pass, database connection first and then the server user, before
            ' the user manager opens.
            If GetCurrUserSrvData() Is Nothing Then Exit Sub

            Using sf = New SrvUserManager()
                sf.ShowDialog()
            End Using
        Catch ex As Exception
            ShowExtError("", ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Saves the estimate file to SQL first so that its document ID and price period can drive the
    ''' reference load.
    ''' </summary>
    Private Sub LoadRefs()
        Dim SmetaFilePath = SM.SmetaFilePath
        If SmetaFilePath = "" Then Exit Sub

        ' Stops silently on an empty file path or a failed format check.
        If ARPSScheme.Loader.IsFormatOK() = False Then Exit Sub
        Dim stdb = New SmetaToDB(SmetaFilePath)
        Dim dID = stdb.SaveToSql(Nothing)

        If dID Is Nothing Then Exit Sub

        ' PricePeriod is used as a year, so the dialog's default start date is 1 January of that
        ' year.
        Dim d = New Date(dID.PricePeriod, 1, 1)
        Dim spm = New spmLoadRefParams()
        spm.dStart.Value = d
        LoadScaleRef(spm.cbScale)
        ' Cancel, or an empty scale selection, leaves the database unchanged.
        If spm.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
        d = spm.dStart.Value

        Dim cb As String = spm.cbScale.SelectedValue
        If String.IsNullOrEmpty(cb) Then Exit Sub

        Dim da = New dsSmetaPMTableAdapters.SPAdapter With {.Connection = UltraXLS.db}
        ' Loads the references for this document number, the chosen scale code and the start date
        ' the user confirmed.
        da.LoadArps(dID.DocNo, cb, d)

        MsgBox("Справочники загружены")
    End Sub

    Private Sub UpdateRasc(ByVal project As Microsoft.Office.Interop.MSProject.Project)
        Dim Scale As String
        ' The project start is only the default; the user may pick another cutoff date in the
        ' dialog.
        Dim d As Date = project.ProjectStart
        Dim spm = New spmUpdateRascParams()
        LoadScaleRef(spm.cbScale)
        spm.dStart.Value = d
        If spm.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub


        Scale = spm.cbScale.SelectedValue
        If String.IsNullOrEmpty(Scale) Then Exit Sub

        ' When unchecked, only the IN rate is rewritten and the OUT prices are kept.
        Dim NeedUpdateRascOut = spm.cbNeedUpdateRascOut.Checked
        d = spm.dStart.Value
        Dim rascTable = GetRascTable(Scale)
        Dim sp As New Project(project, Nothing)

        For Each t1 As Microsoft.Office.Interop.MSProject.Task In project.Tasks
            ' Blank task rows come through as Nothing and are skipped, as are tasks starting
            ' before the cutoff date.
            If t1 Is Nothing OrElse t1.Start < d Then Continue For
            For Each t As Microsoft.Office.Interop.MSProject.Assignment In t1.Assignments
                UpdateRascForAssn(rascTable, sp, t, NeedUpdateRascOut)
            Next
        Next
        ' Called once after all assignments have been updated, not once per assignment.
        sp.CopyAssnFields("")
        MsgBox("Расценки обновлены")
    End Sub

    ''' <summary>
    ''' Fetches every rate row of one scale in a single query; the per-assignment lookups then
    ''' filter it in memory.
    ''' </summary>
    Private Function GetRascTable(ByVal Scale As String) As dsSmetaPM.ScaleRascenka_GetByScaleDataTable
        Dim da = New dsSmetaPMTableAdapters.ScaleRascenka_GetByScaleTableAdapter With {.Connection = UltraXLS.db}
        Return da.GetData(Scale)
    End Function
    Private Sub UpdateRascForAssn(ByVal rascTable As dsSmetaPM.ScaleRascenka_GetByScaleDataTable, ByVal p As Project, ByVal a As Microsoft.Office.Interop.MSProject.Assignment, ByVal updateOut As Boolean)
        Dim aF = New DALREBEXAssnFields(a, p)

        ' Matches the resource Code against ResourceKind and keeps only rows whose Start is not
        ' later than the assignment start, newest first. With rows starting at A < B < C and an
        ' assignment starting between B and C, the row at B is chosen.
        Dim rows = From r In rascTable
                   Where r.ResourceKind = a.Resource.Code And r.Start <= a.[Start]
                   Order By r.Start Descending

        ' With no matching row the assignment keeps its current rates.
        If rows.Count = 0 Then Exit Sub

        Dim row = rows.First

        ' Null rate columns are skipped, so a missing price never overwrites an existing one; OUT
        ' is also gated by updateOut.
        If row.IsPlanCost_INNull = False Then
            aF.Rascenka_IN = row.PlanCost_IN
        End If
        If updateOut And (row.IsSmetaPrice_OUTNull = False) Then
            aF.Rascenka_OUT = row.SmetaPrice_OUT
        End If
    End Sub

    Private Sub UpdateNorms(ByVal project As Microsoft.Office.Interop.MSProject.Project)
        Dim Scale As String
        Dim d As Date = project.ProjectStart
        Dim spm = New spmUpdateNormParams()
        LoadScaleRef(spm.cbScale)
        spm.dStart.Value = d

        If spm.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub


        Scale = spm.cbScale.SelectedValue
        If String.IsNullOrEmpty(Scale) Then Exit Sub


        d = spm.dStart.Value
        Dim rascTable = GetRascTable(Scale)
        Dim sp As New Project(project, Nothing)
        Dim da = New dsSmetaPMTableAdapters.NormResource_GetByNormTableAdapter() With {.Connection = UltraXLS.db}

        For Each t1 As Microsoft.Office.Interop.MSProject.Task In project.Tasks
            ' Only active, non-summary tasks that start on or after the chosen date get norm-based
            ' assignments.
            If t1 Is Nothing OrElse (Not t1.Active) OrElse t1.Summary OrElse (t1.Start < d) Then Continue For

            Dim tf = New TaskFields(t1)
            ' Tasks without a norm code are left untouched.
            Dim NormCode = tf.NormCode
            If String.IsNullOrEmpty(NormCode) Then Continue For

            Dim tp = New DALREBEXTaskFields(t1, sp)
            ' Queries the norm resources separately for each task's norm code.
            Dim normTable = da.GetData(NormCode)

            For Each nRow As dsSmetaPM.NormResource_GetByNormRow In normTable.Rows
                Dim RKind = nRow.ResourceKind
                ' Volume equals the norm per unit times the task's work volume, for example 0.5 ×
                ' 40 = 20.
                Dim wVolume = nRow.Norm * tp.WorkVolum

                ' ResType 2 makes a material resource; every other value makes a work resource.
                Dim resType As Microsoft.Office.Interop.MSProject.PjResourceTypes = IIf(nRow.ResType = 2, Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial, Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeWork)
                ' Adds the resource for the resource kind code and name, then assigns it to the
                ' task with the computed volume.
                Dim r1 = sp.AddResource(RKind, nRow.ResKindName, resType)
                Dim a = sp.AddAssignment(t1, r1, wVolume)
                Dim af = New AssnFields(a, Nothing)
                ' Records on the assignment which norm row produced it.
                af.NormCode = nRow.Code
                Dim pA = New DALREBEXAssnFields(a, sp)

                pA.SetFields(wVolume, nRow.Measure, 0, 1, nRow.PosMeasure)
                ' Passes True, so for new assignments both the IN and the OUT rates are set from
                ' the scale.
                UpdateRascForAssn(rascTable, sp, a, True)
            Next

        Next
        sp.CopyAssnFields("")
        MsgBox("Нормативы обновлены")
    End Sub

    ''' <summary>
    ''' Binds the scale list with Code as the value and Name as the display text, so callers read a
    ''' scale code from SelectedValue.
    ''' </summary>
    Private Sub LoadScaleRef(ByVal cb As ComboBox)
        Dim da = New dsSmetaPMTableAdapters.vScaleTableAdapter() With {.Connection = UltraXLS.db}
        Dim dt As dsSmetaPM.vScaleDataTable = da.GetData()

        cb.DataSource = dt
        cb.ValueMember = "Code"
        cb.DisplayMember = "Name"
    End Sub

    ''' <summary>
    ''' Takes the same path as the first half of LoadRefs. It stops silently on an empty path, a
    ''' failed format check or a Nothing result from SaveToSql, and shows a message only on success.
    ''' </summary>
    Private Sub SaveARPSToDB()
        Dim SmetaFilePath = SM.SmetaFilePath
        If SmetaFilePath = "" Then Exit Sub

        If ARPSScheme.Loader.IsFormatOK() = False Then Exit Sub
        Dim stdb = New SmetaToDB(SmetaFilePath)
        Dim dID = stdb.SaveToSql(Nothing)

        If dID Is Nothing Then Exit Sub

        MsgBox("Смета записана в базу")
    End Sub

    ''' <summary>
    ''' Returns True once the callbacks are registered.
    ''' </summary>
    Public Overrides Function Init() As Boolean
        AddButtons(PPInterop.toolbar)
        Return True
    End Function

    ''' <summary>
    ''' Gives the module a fixed display name.
    ''' </summary>
    Public Overrides ReadOnly Property Name As String
        Get
            Return "Сметные нормативы/справочники"
        End Get
    End Property
End Class
End Namespace
