' Loads construction estimates into Microsoft Project and exchanges progress with them. ARPS
' files, and XML estimates through Smeta.UASTS, become tasks, resources and assignments; act files
' become actual work; ARPS norms can be turned into XML norm pools for the resource budget. Init
' registers one callback per command and, outside ribbon mode, a legacy toolbar. Each handler
' resolves the estimate path with getFilePath and checks the format, then either uses the
' fast-load loaders or starts loadSmeta or loadResources on a ProgressInfo worker that reports
' back to loadingComplete. bgErrors and the ResManager fields are shared by a handler, its
' background job and the completion callback, while task custom fields carry state between
' commands: Text18 marks top estimate tasks by an .xml path, Text19 holds estimate IDs, Text20 the
' last applied act date, Text23 a structure tag, and Flag20 picks the assignment whose work the
' acts read and write.
Imports psi = ProjectServerServices
Imports System.IO
Imports EPPlus = OfficeOpenXml
Imports HgCo.WindowsLive
Imports System.Math
Imports RB = ConstructionProject.ResourceBudget

''' <summary>
''' Модуль интеграции со сметами
''' </summary>
Friend Class TP_Smeta
    Inherits TPModule
    ''' <summary>
    ''' Host application object, taken from PPInterop in Init; the instance methods make their
    ''' interop calls through it, so Init has to run before any callback fires.
    ''' </summary>
    Private application As Microsoft.Office.Interop.MSProject.Application

    ''' <summary>
    ''' Legacy command bar, built only when CallbackRegistrator.Ribbon is False; while it is
    ''' Nothing, CheckVisibility changes nothing.
    ''' </summary>
    Private toolbar As ToolbarManager
    Private loadButton, loadResButton, loadFavoriteResButton, assnButton, editButton _
        , endButton, loadRBProjButton, loadRBNormsButton As Microsoft.Office.Core.CommandBarButton
    ''' <summary>
    ''' Path text box of the legacy toolbar. When it exists, getFilePath reads the path from its
    ''' Text instead of SM.SmetaFilePath, so the two modes keep separate in-memory paths that
    ''' persist to the same registry value.
    ''' </summary>
    Private filePath As Microsoft.Office.Core.CommandBarControl
    Private openFileButton As Microsoft.Office.Core.CommandBarButton
    Const msgLicRestriction As String = "Лицензионное ограничение: модуль работы со сметами недоступен"
#Region "Const"
    Public Const MsgFileOpenErr As String = "Не удалось открыть смету: "
    ''' <summary>
    ''' Message shown when a load is stopped by Smeta.ResManager.IndexException.
    ''' </summary>
    Public Const MsgUnableToLoad As String = "Загрузка невозможна, так как текущий проект содержит ресурсы с пустыми кодами"
    Public Const MaxDuration As Double = 22 * 8 '22 дня по 8 часов

    '''<summary>Класс назначаемых ресурсов ПРТРУД</summary>
    Public Const PRTRUD As String = "ПРТРУД"
    '''<summary>Класс назначаемых ресурсов ПРЗП</summary>
    Public Const PRZP As String = "ПРЗП"
    '''<summary>Класс назначаемых ресурсов ПРМАТ</summary>
    Public Const PRMAT As String = "ПРМАТ"
    '''<summary>Класс назначаемых ресурсов ПРМАШ</summary>
    Public Const PRMASH As String = "ПРМАШ"
    '''<summary>Класс назначаемых ресурсов ПРЗАТР</summary>
    Public Const PRZATR As String = "ПРЗАТР"
    '''<summary>Класс назначаемых ресурсов Накладные расходы</summary>
    Public Const NaklRash As String = "НР"
    '''<summary>Класс назначаемых ресурсов Сметная прибыль</summary>
    Public Const SmPribyl As String = "СП"
    '''<summary>Класс назначаемых ресурсов ОПР</summary>
    Public Const OPR As String = "ОПР"
    '''<summary>Класс назначаемых ресурсов ОПР5Д</summary>
    Public Const OPR5D As String = "ОПР5Д"

    Public Const UAcurrency As String = "грн"
    Public Const UAcurrencyX1000 As String = "тыс грн"
    Public Const KZcurrency As String = "₸"
    Public Const KZcurrencyX1000 As String = "тыс ₸"
    Public Const RUcurrency As String = "руб"
    Public Const RUcurrencyX1000 As String = "тыс руб"
    ''' <summary>
    ''' Background colour for full-set tasks, kept as an #AARRGGBB hex string.
    ''' </summary>
    Public Const SmetaFulSetTaskBGColor As String = "#FFE9E6BA"
#End Region

    ''' <summary>
    ''' Registers each ribbon command id with its handler first, so the ribbon works even when the
    ''' legacy toolbar is skipped; the toolbar controls are built only outside ribbon mode. Each
    ''' control sits in its own Try, so a failure on one is reported and the next one is still
    ''' added.
    ''' </summary>
    Private Sub creToolBarAndButtons()
        Try
            'create commands
            CallbackRegistrator.RegisterCallback("SmetaFavouriteRes", AddressOf LoadFavoriteResButtonClick, False, False)
            CallbackRegistrator.RegisterCallback("SmetaAllRes", AddressOf LoadResButtonClick, False, False)
            CallbackRegistrator.RegisterCallback("SmetaLoad", AddressOf LoadButtonClick, False, False)
            CallbackRegistrator.RegisterCallback("SmetaView", AddressOf AssnButtonClick, False, False)
            CallbackRegistrator.RegisterCallback("SmetaLoadRBProj", AddressOf LoadRBMClick, False, False)
            CallbackRegistrator.RegisterCallback("SmetaLoadRBNorms", AddressOf LoadNormClick, False, False)
            CallbackRegistrator.RegisterCallback("SmetaEdit", AddressOf EditButtonClick, False, False)
            CallbackRegistrator.RegisterCallback("SmetaEnd", AddressOf EndButtonClick, False, False)
            CallbackRegistrator.RegisterCallback("SmetaTotalsView", AddressOf TotalsViewButtonClick, False, False)
            CallbackRegistrator.RegisterCallback("SmetaSendActual", AddressOf SmetaSendActual, False, False)
            CallbackRegistrator.RegisterCallback("SmetaGetActual", AddressOf SmetaGetActual, False, False)

            'add to toolbar
            If Not CallbackRegistrator.Ribbon Then
                toolbar = New ToolbarManager(application, "TP Estimate")

                'add select file textbox
                Try
                    filePath = toolbar.AddControl(Microsoft.Office.Core.MsoControlType.msoControlEdit)
                    filePath.Caption = My.Resources.strings.SMETA_FiePath
                    filePath.Width = 400
                    ' The last chosen path is restored from the add-in's HKCU key; a missing value
                    ' leaves the box empty. SelectFile and OpenFileButtonClick write the same
                    ' value.
                    Dim oRegValue = (My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "filePath", Nothing))
                    If oRegValue IsNot Nothing Then
                        filePath.Text = oRegValue.ToString()
                    End If
                Catch ex As Exception
                    ShowExtError("", ex.ToString)
                End Try
                'add select file button
                Try
                    Dim selectText As String = My.Resources.strings.SMETA_FileSelect
                    openFileButton = toolbar.AddControl(Microsoft.Office.Core.MsoControlType.msoControlButton)
                    openFileButton.Style = Microsoft.Office.Core.MsoButtonStyle.msoButtonIcon
                    openFileButton.Caption = selectText
                    openFileButton.Tag = selectText
                    openFileButton.TooltipText = selectText
                    openFileButton.FaceId = 23
                Catch ex As Exception
                    ShowExtError("", ex.ToString)
                End Try

                toolbar.Show()
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Opens the totals editor for the current estimate. Only the fast-load path produces an
    ''' ARPSDoc; with SM.Smeta.FastLoad False, ardoc stays Nothing and the method returns without
    ''' showing anything. XML (UASTS) loaders are refused with a message.
    ''' </summary>
    Private Sub TotalsViewButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            ixlemex.Log.Start(ixlemex.Log.Current, "Smeta_Load")
            ' getFilePath returns an empty string only after asking the user to set an ARPS path;
            ' for other sources an empty path comes back as the literal "SQL Server".
            If getFilePath() = "" Then Exit Sub
            If Not Smeta.ARPSScheme.Loader.IsFormatOK() Then
                Exit Sub
            End If

            Dim ardoc As Smeta.ARPSDoc = Nothing
            If SM.Smeta.FastLoad Then
                Cursor.Current = Cursors.WaitCursor
                ardoc = New Smeta.ARPSDoc(Smeta.ARPSDoc.SmetaLoadSettings.LoadSettings())
                Dim loader As Smeta.ARPSScheme.Loader = Smeta.ARPSScheme.Loader.Create(ardoc, Nothing)
                If loader Is Nothing Then Exit Sub
                ' The wait cursor covers only loader creation; Load itself runs under the default
                ' cursor.
                Cursor.Current = Cursors.Default
                If TypeOf (loader) Is Smeta.UASTS Then
                    MsgBox("Редактирование расчетных показателей используется только в .arp сметах!", vbInformation)
                    Exit Sub
                End If
                loader.Load()
            End If
            If ardoc Is Nothing Then Exit Sub

            ' Load can leave the document unloaded without throwing, so Loaded is checked before
            ' the form is built.
            If Not ardoc.Loaded Then Exit Sub
            Dim form As New ARPSDocTotalsForm(ardoc)
            form.WindowState = FormWindowState.Maximized
            form.ShowDialog()

        Catch ex As Exception
            ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' File picker of the legacy toolbar. The chosen path is copied to the text box and the
    ''' registry only if Smeta.ARPS accepts the file format; a rejected file keeps the previous
    ''' path. Filter index 3 preselects All files.
    ''' </summary>
    Private Sub OpenFileButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            Dim openDlg = New OpenFileDialog()
            openDlg.FileName = CType(filePath.Text, String)
            openDlg.Filter = "arp files (*.arp)|*.arp|dat files (*.dat)|*.dat|All files (*.*)|*.*"
            openDlg.FilterIndex = 3
            If openDlg.ShowDialog() = DialogResult.OK Then
                Dim sFormat As New Smeta.ARPS(openDlg.FileName, Nothing)
                If sFormat.IsSourceFormatOk Then
                    filePath.Text = openDlg.FileName
                    My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", _
                        "filePath", filePath.Text)
                End If
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' File picker used by the ribbon, shared so it needs no instance. Files ending in .xml are
    ''' validated as UASTS XML and every other file as ARPS; only a valid file updates
    ''' SM.SmetaFilePath, the registry and the ribbon's path control. ValidateNames is off, so the
    ''' dialog does not validate the name it is preloaded with or the one typed.
    ''' </summary>
    Friend Shared Sub SelectFile(ByVal myRibbon As Microsoft.Office.Core.IRibbonUI)
        Try
            Dim openDlg = New OpenFileDialog()
            openDlg.ValidateNames = False
            openDlg.FileName = SM.SmetaFilePath
            If openDlg.ShowDialog() = DialogResult.OK Then
                Try
                    ' String.EndsWith without a comparison argument is case-sensitive, so a name
                    ' ending in upper-case .XML takes the ARPS check.
                    If openDlg.FileName.EndsWith(".xml") Then
                        If Smeta.UASTS.IsSTSxmlCorrect(openDlg.FileName) Then
                            SM.SmetaFilePath = openDlg.FileName
                            If myRibbon IsNot Nothing Then
                                ' InvalidateControl makes the ribbon query the SmetaFilePath
                                ' control again, so the shown path follows the new value.
                                myRibbon.InvalidateControl("SmetaFilePath")
                            End If
                            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "filePath", SM.SmetaFilePath)
                        End If
                    Else
                        Dim sFormat As New Smeta.ARPS(openDlg.FileName, Nothing)
                        If sFormat.IsSourceFormatOk Then
                            SM.SmetaFilePath = openDlg.FileName
                            If myRibbon IsNot Nothing Then
                                myRibbon.InvalidateControl("SmetaFilePath")
                            End If
                            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "filePath", SM.SmetaFilePath)
                        End If
                    End If
                Catch exNotSupported As NotSupportedException
                    ' A NotSupportedException from either format check is shown as a stop message
                    ' instead of the generic error dialog.
                    MessageBox.Show(exNotSupported.Message, My.Resources.Exceptions.Smeta_FailToLoadFile, MessageBoxButtons.OK, MessageBoxIcon.Stop)
                End Try
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The value "---" in SM.SmetaFilePath marks the path as not yet read: the first Get clears it
    ''' and loads the registry value, later Gets return the cached path. The setter writes the cache
    ''' only, not the registry.
    ''' </summary>
    Friend Shared Property RegFilePath() As String
        Get
            If SM.SmetaFilePath = "---" Then
                SM.SmetaFilePath = ""
                Dim oRegValue = (My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "filePath", Nothing))
                If oRegValue IsNot Nothing Then
                    SM.SmetaFilePath = oRegValue.ToString()
                End If
            End If
            Return SM.SmetaFilePath
        End Get
        Set(ByVal value As String)
            SM.SmetaFilePath = value
        End Set
    End Property

    ''' <summary>
    ''' True only when a settings store exists, showTEToolBar is on and the language is RU or UK;
    ''' the non-short-circuit And evaluates both sides.
    ''' </summary>
    Friend Shared ReadOnly Property Visible() As Boolean
        Get
            If SM.settingsStoreManager IsNot Nothing Then
                Return SM.settingsStoreManager.GetBool("showTEToolBar", False) And (SM.Language = "RU" OrElse SM.Language = "UK")
            Else : Return False
            End If
        End Get
    End Property
    ''' <summary>
    ''' Applies Visible to the legacy toolbar; in ribbon mode there is no toolbar and nothing
    ''' changes.
    ''' </summary>
    Public Sub CheckVisibility()
        If toolbar IsNot Nothing Then
            toolbar.Visible = Visible
        End If
    End Sub

#Region "AssnForm"
    ''' <summary>
    ''' Single viewer instance. The Load and FormClosed handlers keep assnFormOpened in step with
    ''' the form, so AssnButtonClick brings an open viewer to the front instead of creating a second
    ''' one.
    ''' </summary>
    Private WithEvents assnForm As Smeta.AddResources = Nothing
    Private assnFormOpened As Boolean = False
    Private Sub AddResources_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles assnForm.Load
        assnFormOpened = True
    End Sub
    Private Sub AddResources_Close(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles assnForm.FormClosed
        assnFormOpened = False
    End Sub

#End Region

    ''' <summary>
    ''' The viewer is refused for the database source and for XML estimates. Otherwise a new viewer
    ''' is created for the current path, placed at the bottom-right corner of the screen's working
    ''' area and shown modeless; an empty path ends the command.
    ''' </summary>
    Private Sub AssnButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If SM.Smeta.LoadSource = SmetaSettings.LoadSources.DBARPS110Plus Then
            MsgBox("Для просмотра сметы используйте OLAP отчет")
            Exit Sub
        End If
        If SM.Smeta.LoadSource = SmetaSettings.LoadSources.FileUA_STSxml Then
            MsgBox("Просмотр используется только для .arp смет!", MsgBoxStyle.Information)
            Exit Sub
        End If
        Try
            If assnFormOpened Then
                assnForm.Activate()
            Else
                Dim path As String = getFilePath()
                If path = "" Then Exit Sub
                assnForm = New Smeta.AddResources(path)
                Dim rect = My.Computer.Screen.WorkingArea
                assnForm.Location = New Point(rect.Right - assnForm.Width, rect.Bottom - assnForm.Height)
                assnForm.StartPosition = FormStartPosition.CenterParent
                Dim owner = New ixlemex.AppWindow(application.Caption)
                ' Without a host window to be had the form opens with no owner.
                If owner.Handle = IntPtr.Zero Then assnForm.Show() Else assnForm.Show(owner)
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Dispatches by extension: a path ending in .xml opens the UASTS editor on the current
    ''' project, any other path opens the ARPS editing dialog. An empty path does nothing.
    ''' </summary>
    Private Sub EditButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            Dim path As String = getFilePath()
            If path = "" Then Exit Sub
            If path.EndsWith(".xml") Then
                Smeta.UASTS_Main.UASTS_EditClicked(DALREBEX_Main.CurPj)
            Else
                Dim edit As New ARPSEdit()
                edit.ShowDialog()
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the totals form modeless after the format check; XML estimates are refused with a
    ''' message.
    ''' </summary>
    Private Sub EndButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        Try
            If Not Smeta.ARPSScheme.Loader.IsFormatOK() Then
                Exit Sub
            End If

            If SM.Smeta.LoadSource = SmetaSettings.LoadSources.FileUA_STSxml Then
                MsgBox("Концевик используется только в .arp сметах!", MsgBoxStyle.Information)
                Exit Sub
            End If

            Dim formTotals = New SmetaTotals
            formTotals.Show()
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' The button passes True, so the selection dialog appears even when automatic resource loading
    ''' is enabled.
    ''' </summary>
    Private Sub LoadFavoriteResButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        LoadFavoriteRes(True)
    End Sub
    ''' <summary>
    ''' Decides which estimate resources become project assignments and writes them. With fast load,
    ''' an XML estimate is only checked: act files are refused and the user is told that detailed
    ''' resources come with the estimate load. For ARPS, the file's resources go into dsFile, the
    ''' measure overrides saved earlier (dsUser) are merged in, resources already in the project are
    ''' preselected, and the selection is then made automatically or in a dialog. Without fast load
    ''' the FavoriteResources form does the whole job.
    ''' </summary>
    Public Sub LoadFavoriteRes(Optional ByVal showDlg As Boolean = False)
        ' The debug collector is created disabled; it is still handed to FavoriteResources and
        ' shown after the form closes.
        Dim sd As New Smeta.SmetaDebug
        sd.Enabled = False

        Dim path As String = getFilePath()
        If String.IsNullOrEmpty(path) Then Exit Sub
        If Not Smeta.ARPSScheme.Loader.IsFormatOK() Then
            Exit Sub
        End If
        If SM.Smeta.FastLoad Then
            Cursor.Current = Cursors.WaitCursor
            Dim curPrj As New Smeta.Project(DALREBEX_Main.CurPj, Nothing)
            Dim ardoc = New Smeta.ARPSDoc(Smeta.ARPSDoc.SmetaLoadSettings.LoadSettings())
            Dim loader As Smeta.ARPSScheme.Loader = Smeta.ARPSScheme.Loader.Create(ardoc, Nothing)
            If loader Is Nothing Then Exit Sub
            Cursor.Current = Cursors.Default
            If TypeOf (loader) Is Smeta.UASTS Then
                Cursor.Current = Cursors.WaitCursor
                If Not loader.Load Then
                    Cursor.Current = Cursors.Default
                    Exit Sub
                End If
                ' A PROJECT row with TIP "3" marks the file as an act of completed work, which
                ' belongs to the act-loading command, not here.
                If Smeta.UASTS.STS_DataSet.PROJECT.Where(Function(docum) docum.TIP = "3").Any Then
                    Cursor.Current = Cursors.Default
                    MsgBox("Файл '" & path & "' - является файлом Акта выполненных работ. Он загружается в уже существующий проект для обновления прогресса проекта (кнопка Загрузить Акт)")
                    Exit Sub
                Else
                    MsgBox("Для этой сметы Детальные ресурсы выбираются после нажатия кнопки 'Загрузить Смету'")
                End If
            Else
                If loader.Load Then
                    Dim dsFile = New dsARPS
                    ' The saver fills dsFile from the loaded document; the same saver's Update is
                    ' called once the selection has been edited.
                    Dim saver = New Smeta.ARPStoDataSetSaver(ardoc, dsFile)
                    saver.Save()

                    Dim dsUser = New dsARPS
                    ' dsUser holds the per-code measure overrides the loader stored earlier; only
                    ' MeasureCoeff and NewMeasure are copied onto matching file rows, and codes
                    ' missing from the file are ignored.
                    loader.ReadDataSet(dsUser, Nothing)
                    For Each userRes As dsARPS.ResourceRow In dsUser.Resource.Rows
                        Dim fileRes = dsFile.Resource.FindByCode(userRes.Code)
                        If fileRes IsNot Nothing Then
                            fileRes.MeasureCoeff = userRes.MeasureCoeff
                            fileRes.NewMeasure = userRes.NewMeasure
                        End If
                    Next

                    ' Resources whose code already exists in the project start as selected, so a
                    ' repeated load shows the earlier choices.
                    For Each mspRes In curPrj.ResourcesByCode.Values
                        Dim fileRes = dsFile.Resource.FindByCode(mspRes.Code)
                        If fileRes IsNot Nothing Then
                            fileRes.isFavoriteResource = True
                        End If
                    Next


                    Dim ldr As Smeta.LoadFavoriteResources = Nothing
                    Dim result As DialogResult = DialogResult.Cancel
                    ' Automatic mode builds a DataView filter from the enabled groups joined with
                    ' "or", for example TypeName='<machinery>' or isPosition='True' when machinery
                    ' and positions are on. The All flag clears the filter, and an empty filter
                    ' matches every row, so with All on, or no group enabled, every resource is
                    ' marked.
                    If SM.SmetaLoadResAuto And Not showDlg Then
                        Dim resFilter As String = String.Empty
                        If SM.SmetaLoadResAuto_Mech Then resFilter = Misc.ConcatLogicalExp(resFilter, "or", String.Format("TypeName='{0}'", My.Resources.ObjectDependentStrings.TP_RESGROUP_MACHINERY))
                        If SM.SmetaLoadResAuto_Work Then resFilter = Misc.ConcatLogicalExp(resFilter, "or", String.Format("TypeName='{0}'", My.Resources.ObjectDependentStrings.TP_RESGROUP_SALARY))
                        If SM.SmetaLoadResAuto_Pos Then resFilter = Misc.ConcatLogicalExp(resFilter, "or", "isPosition='True'")
                        If SM.SmetaLoadResAuto_Mat Then resFilter = Misc.ConcatLogicalExp(resFilter, "or", String.Format("TypeName='{0}'", My.Resources.ObjectDependentStrings.TP_RESGROUP_MATERIAL))
                        If SM.SmetaLoadResAuto_All Then resFilter = String.Empty
                        Dim view = New DataView(dsFile.Resource)
                        view.RowFilter = resFilter
                        For i As Integer = 0 To view.Count - 1
                            Dim dataRowView = view.Item(i)
                            CType(dataRowView.Row, dsARPS.ResourceRow).isFavoriteResource = True
                        Next
                        ' Rows outside the filter are then unmarked, which also drops resources
                        ' preselected from the project that are not in an enabled group.
                        If Not String.IsNullOrEmpty(resFilter) Then
                            view.RowFilter = "not (" & resFilter & ")"
                            For i As Integer = 0 To view.Count - 1
                                Dim dataRowView = view.Item(i)
                                CType(dataRowView.Row, dsARPS.ResourceRow).isFavoriteResource = False
                            Next
                        End If

                        ' AcceptChanges commits the flag edits so the rows no longer show as
                        ' modified.
                        dsFile.Resource.AcceptChanges()
                        result = DialogResult.OK
                    Else
                        ' Manual mode binds the dialog to dsFile.Resource, so the user's ticks
                        ' land directly on isFavoriteResource.
                        ldr = New Smeta.LoadFavoriteResources()
                        ldr.ResourcesView.Table = dsFile.Resource
                        result = ldr.ShowDialog
                    End If

                    If result = DialogResult.OK Then
                        For Each userRes As dsARPS.ResourceRow In dsFile.Resource.Rows
                            If userRes.isFavoriteResource Then
                                ' OptimizeMeasure is given the type, min and max units, unit and
                                ' coefficient of a selected resource whose unit has not been
                                ' changed yet; the following check compares NewMeasure with
                                ' Measure again.
                                If userRes.NewMeasure = userRes.Measure Then
                                    PPInterop.MeasureChecker.OptimizeMeasure(userRes.MSPResType, userRes.MinUnits, userRes.MaxUnits, userRes.Measure, userRes.MeasureCoeff, userRes.NewMeasure)
                                End If
                            End If
                            ' Every resource whose unit differs from the file's, selected or not,
                            ' is stored in dsUser by code; a missing row is created and added only
                            ' after its fields are set, while it is still detached.
                            If userRes.NewMeasure <> userRes.Measure Then
                                Dim saveRes = dsUser.Resource.FindByCode(userRes.Code)
                                If saveRes Is Nothing Then saveRes = dsUser.Resource.NewResourceRow()
                                saveRes.Code = userRes.Code
                                saveRes.MeasureCoeff = userRes.MeasureCoeff
                                saveRes.NewMeasure = userRes.NewMeasure
                                If saveRes.RowState = DataRowState.Detached Then dsUser.Resource.AddResourceRow(saveRes)
                            End If
                        Next

                        dsFile.Resource.AcceptChanges()
                        dsUser.AcceptChanges()
                        ' The overrides are persisted through the loader before the document is
                        ' updated, so the next load's ReadDataSet sees them.
                        loader.SaveDataSet(dsUser, Nothing)


                        ' Update, then CalcFavoritesCounters, then SaveAssignmentsToMSP: the
                        ' counters are recomputed from the updated document before the assignments
                        ' are written into the project.
                        saver.Update()
                        ardoc.CalcFavoritesCounters()

                        Dim ars2msp = New Smeta.ARPStoMSPsaver(ardoc, curPrj, Nothing)
                        ars2msp.SaveAssignmentsToMSP()
                    End If
                End If
            End If
        Else

            Dim favForm As Smeta.FavoriteResources = Nothing
            Try
                ' If opening fails, the path is reported and the form is skipped; sd.ShowF runs
                ' only after the dialog closes.
                favForm = New Smeta.FavoriteResources(path, sd)
            Catch ex As Exception
                MsgBox("Не удалось открыть смету: " & vbNewLine & path)
            End Try
            If favForm IsNot Nothing Then
                favForm.ShowDialog()
                sd.ShowF()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Imports the estimate's resources into the project on a background worker. bgErrors and
    ''' rmLoadRes are set here before ProgressInfo.Start because loadResources and loadingComplete
    ''' read them; a ResManager.IndexException stops the command with MsgUnableToLoad.
    ''' </summary>
    Private Sub LoadResButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If DALREBEX_Main.CurPj Is Nothing Then Exit Sub

        Dim calculation As Microsoft.Office.Interop.MSProject.PjCalculation = application.Calculation
        Dim displaySetting As Boolean = application.DisplayPlanningWizard
        Try
            ixlemex.Log.Start(ixlemex.Log.Current, "Smeta_LoadResources")
            Dim path As String = getFilePath()
            If path = "" Then Exit Sub

            bgErrors = New ErrorLog
            rmLoadRes = New Smeta.ResManager(SM.Smeta.replaceSymbol, "Code", bgErrors)
            ProgressInfo.Start("Заргузка ресурсов", New ProgressInfo.DoWorkHandler(AddressOf loadResources), _
                New ProgressInfo.WorkCompletedHandler(AddressOf loadingComplete), path, Nothing)
        Catch ex As Smeta.ResManager.IndexException
            MsgBox(MsgUnableToLoad)
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
        ' The calculation mode and planning-wizard setting captured on entry are restored as soon
        ' as Start returns, and the log is finished at the same point.
        ixlemex.Log.Finish(ixlemex.Log.Current)
        application.Calculation = calculation
        application.DisplayPlanningWizard = displaySetting
    End Sub
    ''' <summary>
    ''' Loads the estimate into the active project, which must carry Flag18 on its summary task and
    ''' pass the PRO licence check. With fast load, XML estimates go through the roll-up dialog and
    ''' ARPS estimates are loaded and written below the selected detailed task; without fast load,
    ''' loadSmeta runs on a background worker.
    ''' </summary>
    Private Sub LoadButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If application.ActiveProject Is Nothing Then Exit Sub
        ' CurPj is rebound to the active project, so every later step, including the background
        ' job, works on the project the user has open.
        DALREBEX_Main.CurPj = application.ActiveProject
        If Not DALREBEX_Main.CurPj.ProjectSummaryTask.Flag18 Then
            MsgBox("Смету можно загрузить только в СP-Проект. Создайте новый или преобразуйте существующий с помощью кнопок 'Новый Проект'/'Преобразовать текущий' на вкладке CP-Construction")
            Exit Sub
        End If
        If Not LicenseRestrictions.CheckRestrictionsPRO(True) Then Exit Sub
        Try
            ixlemex.Log.Start(ixlemex.Log.Current, "Smeta_Load")
            ' Warnings left from an earlier XML load are cleared first.
            Smeta.UASTS.STS_Warnings = Nothing
            Dim path As String = getFilePath()
            ' The file must also exist on disk; an empty path or a missing file gets the not-found
            ' message.
            If path = "" OrElse Not File.Exists(path) Then
                MsgBox(My.Resources.messages.SMETA_FileNotFound, MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If Not Smeta.ARPSScheme.Loader.IsFormatOK() Then
                Exit Sub
            End If
            ' From version 14 on, new tasks are set to start on the project start date, so the
            ' inserted estimate tasks take that date.
            If PPInterop.Version >= 14 Then
                Dim proj As Microsoft.Office.Interop.MSProject._MSProject = PPInterop.application
                proj.NewTasksStartOn = Microsoft.Office.Interop.MSProject.PjNewTasksStartOnDate.pjProjectDate
            End If
            Dim t As Microsoft.Office.Interop.MSProject.Task = Nothing
            If SM.Smeta.FastLoad Then
                Dim ardoc = New Smeta.ARPSDoc(Smeta.ARPSDoc.SmetaLoadSettings.LoadSettings())
                Dim loader As Smeta.ARPSScheme.Loader = Smeta.ARPSScheme.Loader.Create(ardoc, Nothing)
                ' Exit Try skips to the log finish without a message when no loader fits the
                ' current source.
                If loader Is Nothing Then Exit Try
                If TypeOf (loader) Is Smeta.UASTS Then
                    If Not loader.Load Then
                        Exit Sub
                    End If
                    If Smeta.UASTS.STS_DataSet.PROJECT.Where(Function(docum) docum.TIP = "3").Any Then
                        MsgBox("Файл '" & path & "' - является файлом Акта выполненных работ. Он загружается в уже существующий проект для обновления прогресса проекта (кнопка Загрузить Акт)")
                        Exit Sub
                    End If
                    System.Windows.Forms.Application.DoEvents()

                    ' The project's XML load mode is worked out and stored in the shared
                    ' CurPjLoadedMode before the roll-up dialog runs.
                    Smeta.UASTS.CurPjLoadedMode = Smeta.UASTS.GetActiveProjectSTSloadedMode(False)

                    ' Text23 is set to no summary calculation, so the tag values written into it
                    ' (DOCUMS and the like, read back by WriteActualsToUASTSdsACT) stay as written
                    ' on summary tasks.
                    application.CustomFieldPropertiesEx(Microsoft.Office.Interop.MSProject.PjCustomField.pjCustomTaskText23, Microsoft.Office.Interop.MSProject.PjCustomFieldAttribute.pjFieldAttributeNone, _
                        Microsoft.Office.Interop.MSProject.PjSummaryCalc.pjCalcNone, _
                        System.Reflection.Missing.Value, False, False)
                    Using rm As New SmetaRollUpManager(CType(loader, Smeta.UASTS))
                        rm.ShowDialog()
                    End Using
                    System.Windows.Forms.Application.DoEvents()
                    DALREBEX_Main.ShowProgress(String.Format("Загрузка сметы завершена"))
                Else

                    ' The selected task is the insertion anchor and a summary task is refused.
                    ' Reading ActiveCell can throw when no task cell is selected; that leaves t as
                    ' Nothing.
                    Try
                        t = PPInterop.application.ActiveCell.Task
                        If t IsNot Nothing AndAlso t.Summary Then
                            MsgBox(My.Resources.messages.SMETA_Laod_SelectDetaiedTask, MsgBoxStyle.OkOnly, My.Resources.strings.ConstructionProject)
                            Exit Sub
                        End If
                    Catch ex As Exception
                    End Try
                    ' Only ARPS loaders offer the extra-coefficients dialog, and only when there
                    ' is something to edit; cancelling it abandons the load.
                    If TypeOf (loader) Is Smeta.ARPS Then
                        Dim editX = New EditAdditionalSmetaCoeffs
                        If editX.IsCoeffsToEdit Then
                            If editX.ShowDialog <> DialogResult.OK Then
                                Exit Try
                            End If
                        End If
                    End If
                    ' SaveToMSP writes the loaded document into CurPj, anchored at t (Nothing when
                    ' no task cell was read).
                    loader.Load()
                    Dim ars2msp = New Smeta.ARPStoMSPsaver(ardoc, DALREBEX_Main.CurPj, t)
                    ars2msp.SaveToMSP()
                End If

            Else
                ' The background path needs fresh bgErrors and rmLoadSmeta because loadSmeta and
                ' loadingComplete use these fields.
                bgErrors = New ErrorLog
                rmLoadSmeta = New Smeta.ResManager(SM.Smeta.replaceSymbol, "Code", bgErrors)
                ProgressInfo.Start("Загрузка сметы", New ProgressInfo.DoWorkHandler(AddressOf loadSmeta), _
                                    New ProgressInfo.WorkCompletedHandler(AddressOf loadingComplete), path, Nothing)
            End If
        Catch ex As Smeta.ResManager.IndexException
            MsgBox(MsgUnableToLoad)
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
        ixlemex.Log.Finish(ixlemex.Log.Current)
    End Sub

    ''' <summary>
    ''' Creates tasks for nested DOCUMS rows under parent tasks already created, matching a row's
    ''' IDPARENT to a task's Text19. Each new task goes directly below its parent and is indented
    ''' one level when it landed at the parent's level. Rows whose parent is not found are retried
    ''' against only the tasks made in this pass. size holds the previous count of unresolved rows,
    ''' so recursion goes on only while that count shrinks and stops once a pass resolves nothing.
    ''' </summary>
    Friend Shared Sub AddsubDocumsTasks(ByVal docID_subDOCUMS_ObjectsList As List(Of UASTSds.DOCUMSRow), ByVal documsTasks As List(Of Microsoft.Office.Interop.MSProject.Task), Optional ByRef size As Integer = 1000)
        If docID_subDOCUMS_ObjectsList.Count > 0 Then
            Dim emptyTasks As New List(Of Microsoft.Office.Interop.MSProject.Task)
            Dim emptyDocums As New List(Of UASTSds.DOCUMSRow)
            For Each dcm In docID_subDOCUMS_ObjectsList
                Dim subParentTsk = documsTasks.Find(Function(t) t.Text19 = dcm.IDPARENT)
                If subParentTsk IsNot Nothing Then
                    ' Inserting at parent ID + 1 puts the task right under the parent, so several
                    ' children of one parent end up in reverse list order.
                    Dim nt = DALREBEX_Main.CurPj.Tasks.Add(String.Format("{0}", Misc.ReplaceForbiddenSymbolsForTaskname(dcm.NAMED, " ")), subParentTsk.ID + 1)
                    ' Text19 carries the row ID in upper case, Text18 its TIP and Text23 the
                    ' DOCUMS tag that WriteActualsToUASTSdsACT looks for.
                    nt.Text19 = dcm.ID.ToUpper
                    nt.Text18 = dcm.TIP
                    nt.Text23 = "DOCUMS"
                    If nt.OutlineLevel = subParentTsk.OutlineLevel Then nt.OutlineIndent()
                    emptyTasks.Add(nt)
                Else
                    emptyDocums.Add(dcm)
                End If
            Next
            ' Example: rows A (parent present), B (parent A) and C (parent B) take three passes,
            ' first A, then B against [A], then C against [B], with size going 1000, 2, 1.
            If emptyDocums.Count > 0 AndAlso emptyDocums.Count < size Then
                size = emptyDocums.Count
                AddsubDocumsTasks(emptyDocums, emptyTasks, size)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Walks up the outline until a parent's Text18 ends in .xml, the same test used to find top
    ''' estimate tasks in this class; reaching outline level 0 first means the task is not inside
    ''' one.
    ''' </summary>
    Private Function IsTaskInsideOuterSmeta(ByVal t As Microsoft.Office.Interop.MSProject.Task) As Boolean
        Dim res As Boolean = False
        If t.OutlineParent.Text18.EndsWith(".xml") Then
            res = True
        ElseIf t.OutlineLevel = 0 Then
            res = False
        Else
            res = IsTaskInsideOuterSmeta(t.OutlineParent)
        End If
        Return res
    End Function
    ''' <summary>
    ''' Exports the progress of each top estimate task (a summary task whose Text18 ends in .xml) as
    ''' an act XML file. The folder of the stored path is offered first; if it is missing or
    ''' refused, a save dialog picks the file and the stored path is updated. The act dataset gets a
    ''' PROJECT row from the top task plus the rows WriteActualsToUASTSdsACT collects under it, and
    ''' replaces any file with the same name.
    ''' </summary>
    Private Sub SmetaSendActual(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If DALREBEX_Main.CurPj Is Nothing Then Exit Sub
        Dim anySMetaActNotSelected As Boolean = False
        Dim prj = DALREBEX_Main.CurPj
        ixlemex.Log.Start(ixlemex.Log.Current, "Smeta_Load")
        Dim curCursor = Cursor.Current

        Try

            Dim smetaTaskList As New List(Of Microsoft.Office.Interop.MSProject.Task)
            For Each mspTask As Microsoft.Office.Interop.MSProject.Task In prj.Tasks
                If (mspTask IsNot Nothing AndAlso mspTask.Summary AndAlso mspTask.Text18.EndsWith(".xml")) Then
                    smetaTaskList.Add(mspTask)
                End If
            Next

            If smetaTaskList.Count = 0 Then
                MsgBox(My.Resources.DALREBEXLoc_messages.SMETA_noSmetaFoundInProject)
                Exit Try
            End If

            For Each sTask In smetaTaskList
                Dim smetaActFullPath = sTask.Text18
                Dim smetaPath As String
                Try
                    ' GetDirectoryName throws on an invalid path; that case and a folder that does
                    ' not exist both clear smetaPath, which forces the save dialog.
                    smetaPath = System.IO.Path.GetDirectoryName(smetaActFullPath)
                    If Not System.IO.Directory.Exists(smetaPath) Then
                        smetaPath = String.Empty
                    End If
                Catch ex As Exception
                    smetaPath = String.Empty
                End Try
                Dim smetaFileName = String.Empty

                ' The estimate's own file name is reused only when that stored file exists;
                ' otherwise the name is built from the task name.
                If Not String.IsNullOrEmpty(smetaPath) AndAlso System.IO.File.Exists(smetaActFullPath) Then
                    smetaFileName = System.IO.Path.GetFileNameWithoutExtension(smetaActFullPath)
                End If

                If Not String.IsNullOrEmpty(smetaPath) Then
                    Dim SmetaTaskName = sTask.Name
                    ' The caption keeps the first 39 characters plus "..." once the name is longer
                    ' than 40; the message itself shows the full name.
                    If SmetaTaskName.Length > 40 Then SmetaTaskName = SmetaTaskName.Remove(39) & "..."
                    Dim questDialog = MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMETA_ActualsUpload, sTask.Name, smetaPath, vbNewLine), MsgBoxStyle.YesNo, SmetaTaskName)
                    If questDialog = MsgBoxResult.No Then
                        smetaPath = String.Empty
                    End If
                End If

                'if no smeta preset path or user wants to edit location on save_action
                If String.IsNullOrEmpty(smetaPath) Then
                    ' The dialog title shows at most the first 20 characters of the task name.
                    Dim saveActualFile = New SaveFileDialog
                    saveActualFile.Title = String.Format(My.Resources.DALREBEXLoc_messages.SMETA_SelectActualsUploadFolder, If(sTask.Name.Length > 20, sTask.Name.Remove(20), sTask.Name))

                    If String.IsNullOrEmpty(smetaFileName) Then
                        ' The name is the first 10 characters of the task name, or the smeta file
                        ' name, followed by "_FACT(", today's date as dd.MM.yyyy and ").xml".
                        saveActualFile.FileName = If(sTask.Name.Length > 10, sTask.Name.Remove(10), sTask.Name) & String.Format("_FACT({0}).xml", DateTime.Today.ToString("dd.MM.yyyy"))
                    Else
                        saveActualFile.FileName = smetaFileName & String.Format("_FACT({0}).xml", DateTime.Today.ToString("dd.MM.yyyy"))
                    End If
                    If saveActualFile.ShowDialog = DialogResult.OK Then
                        smetaActFullPath = saveActualFile.FileName
                        ' Text18 keeps the chosen path with today's _FACT(...) part removed, so
                        ' the next export offers this folder.
                        sTask.Text18 = smetaActFullPath.Replace(String.Format("_FACT({0})", DateTime.Today.ToString("dd.MM.yyyy")), "")
                    Else
                        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMETA_ActUploadFolderIsNotSelected, sTask.Name), MsgBoxStyle.Exclamation)
                        anySMetaActNotSelected = True
                        Continue For
                    End If
                Else
                    If String.IsNullOrEmpty(smetaFileName) Then
                        ' Example: a task named "Foundation works" in an existing folder gives
                        ' <folder>\Foundation_FACT(dd.MM.yyyy).xml with today's date.
                        smetaActFullPath = smetaPath & "\" & If(sTask.Name.Length > 10, sTask.Name.Remove(10), sTask.Name) & String.Format("_FACT({0}).xml", DateTime.Today.ToString("dd.MM.yyyy"))
                    Else
                        smetaActFullPath = smetaPath & "\" & smetaFileName & String.Format("_FACT({0}).xml", DateTime.Today.ToString("dd.MM.yyyy"))
                    End If
                End If


                Cursor.Current = Cursors.WaitCursor
                Dim curSmetaActDS = New UASTSdsACT
                ' All columns are mapped as XML attributes before any row is added, so WriteXml
                ' writes each row as one element with attributes.
                SetColumnMapping(curSmetaActDS)
                Dim actProjectRow = curSmetaActDS.PROJECT.NewPROJECTRow

                ' The act's PROJECT row identifies the estimate by the top task's Text19 and
                ' records the target path and the top task's name and ID.
                actProjectRow.ID = sTask.Text19
                actProjectRow.FILEPATH = smetaActFullPath
                actProjectRow.TOPTASKNAME = sTask.Name
                actProjectRow.TOPTASKID = sTask.ID

                curSmetaActDS.PROJECT.AddPROJECTRow(actProjectRow)
                WriteActualsToUASTSdsACT(sTask, curSmetaActDS)

                ' An act file of the same name, that is from the same day, is deleted and written
                ' again.
                If IO.File.Exists(smetaActFullPath) Then IO.File.Delete(smetaActFullPath)
                curSmetaActDS.WriteXml(smetaActFullPath)
                Cursor.Current = curCursor
            Next

            ' The success box appears only when every estimate task got an act file; a cancelled
            ' save dialog suppresses it.
            If Not anySMetaActNotSelected Then
                MsgBox(My.Resources.DALREBEXLoc_messages.SMETA_ActualsUploadedSuccessfully, MsgBoxStyle.OkOnly, prj.Name)
            End If

        Catch ex As Exception
            Cursor.Current = curCursor
            ShowExtError("", ex.ToString)
        End Try
        ixlemex.Log.Finish(ixlemex.Log.Current)
    End Sub

    ''' <summary>
    ''' Imports an act XML file and turns its volumes into actual work. Only fast load can recognise
    ''' an act (PROJECT row with TIP "3"); otherwise actualProjectArrowsRow stays Nothing and the
    ''' file is reported as not an act. The act's DATEO becomes the actual finish date and its IDDC
    ''' selects the estimate. Full-load projects match the top estimate task directly; other modes
    ''' use tasks tagged RolledUpFrom_ or FullSetFrom_ plus the saved roll-up dataset.
    ''' </summary>
    Private Sub SmetaGetActual(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If Not LicenseRestrictions.CheckRestrictionsPRO(True) Then Exit Sub
        If DALREBEX_Main.CurPj Is Nothing Then Exit Sub
        Dim anyWarning As Boolean = False
        Dim prj = DALREBEX_Main.CurPj
        ixlemex.Log.Start(ixlemex.Log.Current, "SmetaAct_Load")
        Dim curCursor = Cursor.Current

        Try
            Dim path As String = getFilePath()
            If path = "" OrElse Not File.Exists(path) Then
                MsgBox(My.Resources.messages.SMETA_FileNotFound, MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            Dim actualProjectArrowsRow As System.Data.EnumerableRowCollection(Of UASTSds.PROJECTRow) = Nothing

            'check file - is AKT
            If SM.Smeta.FastLoad Then
                ' Loading the act here fills the shared Smeta.UASTS.STS_DataSet and STS_doc that
                ' the later steps query.
                Dim ardoc = New Smeta.ARPSDoc(Smeta.ARPSDoc.SmetaLoadSettings.LoadSettings())
                Dim loader As Smeta.ARPSScheme.Loader = Smeta.ARPSScheme.Loader.Create(ardoc, Nothing)
                If loader Is Nothing Then Exit Try
                If TypeOf (loader) Is Smeta.UASTS AndAlso loader.Load Then
                    System.Windows.Forms.Application.DoEvents()
                    actualProjectArrowsRow = Smeta.UASTS.STS_DataSet.PROJECT.Where(Function(docum) docum.TIP = "3")
                    If Not actualProjectArrowsRow.Any Then
                        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMETA_FIleIsNotAct, path), MsgBoxStyle.OkOnly, prj.Name)
                        Exit Try
                    End If
                End If
            End If


            'looking for top smeta task in project
            Dim smetaTaskList As New List(Of Microsoft.Office.Interop.MSProject.Task)
            For Each mspTask As Microsoft.Office.Interop.MSProject.Task In prj.Tasks
                If (mspTask IsNot Nothing AndAlso mspTask.Summary AndAlso mspTask.Text18.EndsWith(".xml", StringComparison.InvariantCulture)) Then
                    smetaTaskList.Add(mspTask)
                End If
            Next

            If actualProjectArrowsRow Is Nothing Then
                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMETA_FIleIsNotAct, path), MsgBoxStyle.OkOnly, prj.Name)
                Exit Try
            End If
            ' CDate reads DATEO with the current culture; only the first act row supplies both the
            ' date and the estimate ID.
            Dim actFinishDate = CDate(actualProjectArrowsRow.First.DATEO)

            If smetaTaskList.Any Then

                ConstructionProject.Smeta.UASTS.STS_Warnings = Nothing
                If Not Smeta.ARPSScheme.Loader.IsFormatOK() Then
                    Exit Sub
                End If

                ' The load mode decides how the act is matched: Full matches the top estimate
                ' task, any other mode uses the rolled-up and full-set tasks.
                ConstructionProject.Smeta.UASTS.CurPjLoadedMode = Smeta.UASTS.GetActiveProjectSTSloadedMode(True)

                If Smeta.UASTS.CurPjLoadedMode = Smeta.UASTS.LoadedMode.Full Then
                    Dim matchSmetaTask As Microsoft.Office.Interop.MSProject.Task = Nothing
                    Dim taskToWarn As Nullable(Of Date) = Nothing

                    ' A top task matches when its Text19 equals the act's IDDC, ignoring case; its
                    ' Text20 holds the finish date of the last act applied. With several matches
                    ' the last one is used.
                    For Each t In smetaTaskList
                        If t.Text19.Equals(actualProjectArrowsRow.First.IDDC, StringComparison.InvariantCultureIgnoreCase) Then
                            matchSmetaTask = t
                            Dim sDate As Date
                            If Date.TryParse(matchSmetaTask.Text20, sDate) Then taskToWarn = sDate
                        End If
                    Next
                    If matchSmetaTask IsNot Nothing Then
                        ' An act older than the one already applied skips every write and only
                        ' raises the warning under addActuals.
                        If taskToWarn.HasValue AndAlso taskToWarn > actFinishDate Then GoTo addActuals

                        ' Documents are processed in DocNo order with top-level ones skipped;
                        ' every active working task whose Text29 is CON, СМР or БМР and whose
                        ' Text19 keys a position of the document gets that position's actual.
                        Dim orderedDocupm = Smeta.UASTS.STS_doc.OrderBy(Function(d) d.DocNo)
                        For ind As Integer = 0 To orderedDocupm.Count - 1
                            If Not orderedDocupm.ElementAtOrDefault(ind).UASTS_DOCUMS_TopLevel Then
                                For Each t As Microsoft.Office.Interop.MSProject.Task In prj.Tasks
                                    If (t IsNot Nothing AndAlso Not (t.Summary) AndAlso t.Active AndAlso DALREBEX_Main.CheckInStr("CON,СМР,БМР", t.Text29) AndAlso orderedDocupm.ElementAtOrDefault(ind).Positions.ContainsKey(t.Text19)) Then
                                        Dim pos = orderedDocupm.ElementAtOrDefault(ind).Positions(t.Text19)
                                        ' When the position's volume is flagged incorrect, its
                                        ' measure is optimised again with the work volume as both
                                        ' minimum and maximum before the coefficient is read.
                                        If Not pos.IsVolumeCorrect Then
                                            PPInterop.MeasureChecker.OptimizeMeasure(Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial, pos.WorkVolume, pos.WorkVolume, pos.Measure, pos.MeasureCoeff, pos.NewMeasure)
                                        End If
                                        ' The actual amount is the act volume times MeasureCoeff;
                                        ' for example 12 with coefficient 0.5 gives 6.
                                        Dim ActualWork = pos.UASTS_ActualWork
                                        Dim posUnitCost = pos.MeasureCoeff
                                        SetActualToProjectTask(ActualWork * posUnitCost, actFinishDate, t)
                                    End If
                                Next
                            End If
                        Next
                        ' Storing the act date in the sortable "s" form lets the next import
                        ' detect an older act.
                        matchSmetaTask.Text20 = actFinishDate.ToString("s")
                        ' Jumps past the warning block straight to the result message.
                        GoTo exitCalculation
                    End If
addActuals:
                    If taskToWarn.HasValue AndAlso taskToWarn > actFinishDate Then
                        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMETA_LaterActExists, taskToWarn.Value.ToShortDateString, vbNewLine, actFinishDate.ToShortDateString), MsgBoxStyle.OkOnly)
                        anyWarning = True
                    End If


                Else
                    ' Other load modes: summary tasks tagged FullSetFrom_<IDDC> are walked
                    ' recursively, leaf tasks tagged RolledUpFrom_<IDDC> are appended to
                    ' smetaTaskList and get a weighted share of their assignment work.
                    Dim taskToWarn As Nullable(Of Date) = Nothing

                    Dim smetaTaskListLinked As New List(Of Microsoft.Office.Interop.MSProject.Task)
                    For Each mspTask As Microsoft.Office.Interop.MSProject.Task In prj.Tasks
                        If (mspTask IsNot Nothing AndAlso mspTask.Active) Then
                            If mspTask.Summary Then
                                If (mspTask.Text19.Equals(String.Format("{0}{1}", "FullSetFrom_", actualProjectArrowsRow.First.IDDC), StringComparison.InvariantCultureIgnoreCase)) Then
                                    smetaTaskListLinked.Add(mspTask)
                                End If
                            ElseIf (mspTask.Text19.Equals(String.Format("{0}{1}", "RolledUpFrom_", actualProjectArrowsRow.First.IDDC), StringComparison.InvariantCultureIgnoreCase)) Then
                                smetaTaskList.Add(mspTask)
                            End If
                        End If
                    Next

                    If smetaTaskList.Any Then
                        ' The roll-up dataset links each project task UID to the estimate rows
                        ' rolled into it; if it cannot be read, the rolled-up tasks are left
                        ' untouched.
                        Dim curUASTSRollUpDataSet As UASTSdsRollUp = LoadRollUpDataset(actualProjectArrowsRow.First.IDDC.ToUpper)
                        If curUASTSRollUpDataSet IsNot Nothing Then
                            For Each t In smetaTaskList
                                taskToWarn = Me.CheckActDate(t, actFinishDate)
                                If Not taskToWarn.HasValue Then
                                    Dim taskUID As String = t.UniqueID

                                    ' Weighted completion: each source row's VOLVP / VOLAP is
                                    ' weighted by its STOIMOST total with VIDZT 1. Example: totals
                                    ' 100 and 300 with completions 0.4 and 1 give (40 + 300) / 400
                                    ' = 0.85, so 85% of the assignment's work becomes actual.
                                    Dim queryTotalBOZ = From smt In curUASTSRollUpDataSet.RollUpTasks Where smt.pjTaskUID = taskUID

                                    Dim smetaAll As Double = 0
                                    Dim smetaAllSTS_Pr As Double = 0
                                    For Each position In queryTotalBOZ
                                        Dim uastsTaskGUID = position.smTaskUID
                                        Dim uastsTaskQuery = From p In Smeta.UASTS.STS_DataSet.RASCENKA Where p.ID = uastsTaskGUID
                                        If uastsTaskQuery.Any Then
                                            Dim VolumePlan_STS_Task = uastsTaskQuery.First.VOLAP
                                            Dim VolumeFact As Double = uastsTaskQuery.First.VOLVP
                                            Dim PrCoef As Double
                                            ' A zero planned volume counts as no progress instead
                                            ' of dividing by zero.
                                            If VolumePlan_STS_Task.Equals(0) Then
                                                PrCoef = 0
                                            Else
                                                PrCoef = VolumeFact / VolumePlan_STS_Task
                                            End If
                                            Dim uastsTaskQueryTBSA = From st In Smeta.UASTS.STS_DataSet.STOIMOST Where st.ID = uastsTaskGUID AndAlso st.VIDZT = 1

                                            If uastsTaskQueryTBSA.Any Then
                                                smetaAll += uastsTaskQueryTBSA.First.All
                                                smetaAllSTS_Pr += (uastsTaskQueryTBSA.First.All * PrCoef)
                                            End If
                                        End If
                                    Next
                                    Dim PrCoefTBoz As Double = 0
                                    ' With no positive total the coefficient stays 0, and
                                    ' SetActualToProjectTask returns on the non-positive amount.
                                    If smetaAll > 0 Then PrCoefTBoz = smetaAllSTS_Pr / smetaAll


                                    Dim assignment As Microsoft.Office.Interop.MSProject.Assignment = Nothing
                                    For Each asgn As Microsoft.Office.Interop.MSProject.Assignment In t.Assignments
                                        If asgn.Flag20 = True Then
                                            assignment = asgn
                                            Exit For
                                        End If
                                    Next
                                    ' The Flag20 assignment supplies the work to scale; Text20
                                    ' gets the act date only when that assignment has positive
                                    ' work.
                                    If assignment IsNot Nothing AndAlso assignment.Work > 0 Then
                                        SetActualToProjectTask(assignment.Work * PrCoefTBoz, actFinishDate, t)
                                        t.Text20 = actFinishDate.ToString("s")
                                    End If
                                End If
                            Next
                        End If
                    End If

                    If smetaTaskListLinked.Any Then
                        For Each t In smetaTaskListLinked
                            taskToWarn = Me.CheckActDate(t, actFinishDate)
                            If Not taskToWarn.HasValue Then
                                ' Full-set summaries are walked recursively, and their Text20 gets
                                ' the act date afterwards.
                                SetActualToProjectRolledUpFullSetTask(t, actFinishDate)
                                t.Text20 = actFinishDate.ToString("s")
                            End If
                        Next
                    End If


                    If Not smetaTaskList.Any AndAlso Not smetaTaskListLinked.Any Then
                        ixlemex.Log.WriteEntry("No suitable Smeta found in project", "SmetaActLoad", "msg", "")
                        MsgBox(My.Resources.DALREBEXLoc_messages.SMETA_NoActRelatedSmetaFound)
                        anyWarning = True
                    End If

                    ' taskToWarn holds the result of the last check made in the loops above.
                    If taskToWarn.HasValue Then
                        MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SMETA_LaterActExists, taskToWarn.Value.ToShortDateString, vbNewLine, actFinishDate.ToShortDateString), MsgBoxStyle.OkOnly)
                        anyWarning = True
                    End If
                End If
exitCalculation:

                ' Any warning replaces the success box with an empty progress text.
                If anyWarning Then
                    ConstructionProject.DALREBEX_Main.ShowProgress("")
                Else
                    MsgBox(My.Resources.DALREBEXLoc_messages.SMETA_ActLoadedSuccessfully, MsgBoxStyle.OkOnly, prj.Name)
                    ConstructionProject.DALREBEX_Main.ShowProgress(String.Format(My.Resources.DALREBEXLoc_messages.SMETA_ActLoadedSuccessfully))
                End If

            Else
                ixlemex.Log.WriteEntry("No suitable Smeta found in project", "SmetaActLoad", "msg", "")
                MsgBox(My.Resources.DALREBEXLoc_messages.SMETA_NoActRelatedSmetaFound)
            End If

        Catch ex As Exception
            Cursor.Current = curCursor
            ShowExtError("", ex.ToString)
        End Try
        ixlemex.Log.Finish(ixlemex.Log.Current)
    End Sub
    ''' <summary>
    ''' Returns the date stored in Text20 only when it is later than the act's finish date; an empty
    ''' or unparsable Text20, or an earlier or equal date, gives Nothing, which the callers read as
    ''' "apply this act".
    ''' </summary>
    Private Function CheckActDate(ByVal t As Microsoft.Office.Interop.MSProject.Task, ByVal ActFinishDate As Date) As Nullable(Of Date)
        Dim taskToWarn As Nullable(Of Date) = Nothing
        Dim sDate As Date
        If Date.TryParse(t.Text20, sDate) Then taskToWarn = sDate
        If taskToWarn.HasValue AndAlso taskToWarn > ActFinishDate Then
            Return taskToWarn
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Applies an act to each active working task below a full-set summary, recursing into
    ''' sub-summaries. For a working task with Text29 CON, СМР or БМР, the first non-top-level
    ''' document whose positions contain its Text19 supplies the actual, and the GoTo to exitInfLoop
    ''' ends the document search after that first match.
    ''' </summary>
    Private Sub SetActualToProjectRolledUpFullSetTask(ByVal t As Microsoft.Office.Interop.MSProject.Task, ByVal ActFinishDate As Date)
        For Each currentTask As Microsoft.Office.Interop.MSProject.Task In t.OutlineChildren
            If currentTask IsNot Nothing AndAlso currentTask.Active Then
                If currentTask.Summary Then
                    SetActualToProjectRolledUpFullSetTask(currentTask, ActFinishDate)
                Else
                    If DALREBEX_Main.CheckInStr("CON,СМР,БМР", currentTask.Text29) Then
                        For ind As Integer = 0 To Smeta.UASTS.STS_doc.Count - 1
                            If Not Smeta.UASTS.STS_doc(ind).UASTS_DOCUMS_TopLevel Then
                                If Smeta.UASTS.STS_doc(ind).Positions.ContainsKey(currentTask.Text19) Then
                                    Dim pos = Smeta.UASTS.STS_doc(ind).Positions(currentTask.Text19)
                                    If Not pos.IsVolumeCorrect Then
                                        PPInterop.MeasureChecker.OptimizeMeasure(Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial, pos.WorkVolume, pos.WorkVolume, pos.Measure, pos.MeasureCoeff, pos.NewMeasure)
                                    End If
                                    Dim ActualWork = pos.UASTS_ActualWork
                                    Dim posUnitCost = pos.MeasureCoeff
                                    SetActualToProjectTask(ActualWork * posUnitCost, ActFinishDate, currentTask)
                                    GoTo exitInfLoop
                                End If
                            End If
                        Next
                    End If
                End If
exitInfLoop:
            End If
        Next
    End Sub
    ''' <summary>
    ''' Writes an act amount into the Flag20 assignment of t so its actual work reaches
    ''' posActualWork by ActFinishDate. Nothing happens when existing actual work is already within
    ''' 0.00001 of the target or above it. The path taken depends on whether the assignment has
    ''' actuals yet, whether the target equals its whole work and whether it starts after the act
    ''' date; task types and constraints changed on the way are put back.
    ''' </summary>
    Private Sub SetActualToProjectTask(ByVal posActualWork As Double, ByVal ActFinishDate As Date, ByVal t As Microsoft.Office.Interop.MSProject.Task)
        ' Daily buckets are used for every timescale read and write below.
        Dim TsUnit As Microsoft.Office.Interop.MSProject.PjTimescaleUnit = Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays
        If posActualWork <= 0 Then Exit Sub
        Dim asgn As Microsoft.Office.Interop.MSProject.Assignment = Nothing
        For Each asg As Microsoft.Office.Interop.MSProject.Assignment In t.Assignments
            If asg.Flag20 = True Then
                asgn = asg
                Exit For
            End If
        Next
        If asgn Is Nothing Then Exit Sub
        ' The leftover is the part still to add; for example a target of 40 with 25 already actual
        ' leaves 15.
        Dim itemsWorkLeftover As Double = posActualWork - asgn.ActualWork
        If itemsWorkLeftover <= 0.00001 Then Exit Sub


        Dim tsAssgnSD As Date = asgn.Start
        Dim tsAssgnFD As Date = asgn.Finish

        If asgn.ActualWork = 0 Then
            ' When the target equals the total work, marking the task finished at the act date is
            ' enough; fixed work keeps the total while the finish moves.
            If Math.Abs(posActualWork - asgn.Work) < 0.00001 Then
                Dim curTts = asgn.Task.Type
                asgn.Task.Type = Microsoft.Office.Interop.MSProject.PjTaskFixedType.pjFixedWork
                ' An assignment that starts on or after the act date cannot finish on it as
                ' scheduled, so a temporary must-finish-on constraint at the act date is set
                ' before ActualFinish and the original constraint type is put back.
                If tsAssgnSD >= ActFinishDate Then
                    Dim curConstraint = asgn.Task.ConstraintType
                    asgn.Task.ConstraintType = Microsoft.Office.Interop.MSProject.PjConstraint.pjMFO
                    asgn.Task.ConstraintDate = ActFinishDate
                    asgn.Task.ActualFinish = ActFinishDate
                    asgn.Task.ConstraintType = curConstraint
                Else
                    asgn.Task.ActualFinish = ActFinishDate
                End If
                If curTts <> Microsoft.Office.Interop.MSProject.PjTaskFixedType.pjFixedWork Then asgn.Task.Type = curTts
            Else
                Dim asgnWork As Double = asgn.Work
                If tsAssgnSD >= ActFinishDate Then
                    ' Partial amount on a task starting after the act date: daily work is summed
                    ' until it reaches the target, and the task is pinned with must-start-on so
                    ' that this much work ends at the act date. Example: 8 per day and a target of
                    ' 16 reach the total on day 2, so the start moves to roughly two days before
                    ' the act date.
                    Dim curTsDS As Microsoft.Office.Interop.MSProject.TimeScaleValues = asgn.TimeScaleData(tsAssgnSD, tsAssgnFD, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, TsUnit)
                    Dim cumWork As Double = 0
                    Dim newTSD As Date = tsAssgnFD 'new finish
                    For tsI As Integer = 1 To curTsDS.Count
                        If IsNumeric(curTsDS(tsI).Value) Then
                            cumWork = cumWork + curTsDS(tsI).Value
                            If cumWork >= posActualWork Then
                                newTSD = curTsDS(tsI).EndDate
                                Exit For
                            End If
                        End If
                    Next
                    Dim diff As TimeSpan = newTSD - tsAssgnSD

                    Dim constraint = asgn.Task.ConstraintType
                    asgn.Task.ConstraintType = Microsoft.Office.Interop.MSProject.PjConstraint.pjMSO
                    asgn.Task.ConstraintDate = ActFinishDate - diff
                    ' The act amount is multiplied by DALREBEX_Constants.WorkScaler when written. Every
                    ' write of ActualWork or RemainingWork in this method does the same.
                    asgn.ActualWork = posActualWork * DALREBEX_Constants.WorkScaler
                    asgn.Task.ConstraintType = constraint
                    ' If writing actual work changed the assignment's total, remaining work is set
                    ' so the total is the original work again.
                    If Math.Abs(asgnWork - asgn.Work) > 0.00001 Then
                        asgn.RemainingWork = (asgnWork - posActualWork) * DALREBEX_Constants.WorkScaler
                    End If
                Else
                    ' Task scheduled to start before the act date: the leftover is spread evenly
                    ' over the daily buckets that have scheduled work and end no later than the
                    ' act date. Example: a leftover of 15 over three such days writes 5 of actual
                    ' work on each.
                    Dim curTsDS As Microsoft.Office.Interop.MSProject.TimeScaleValues = asgn.TimeScaleData(tsAssgnSD, tsAssgnFD, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, TsUnit)
                    Dim curTsDS_fact As Microsoft.Office.Interop.MSProject.TimeScaleValues = asgn.TimeScaleData(tsAssgnSD, tsAssgnFD, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, TsUnit)
                    Dim IntervalCount = 0
                    Dim MaxPosWorkInterval = 0
                    For tsI As Integer = 1 To curTsDS.Count
                        If IsNumeric(curTsDS(tsI).Value) Then
                            If curTsDS(tsI).EndDate > ActFinishDate Then Exit For
                            IntervalCount += 1
                            MaxPosWorkInterval = tsI
                        End If
                    Next
                    If IntervalCount > 0 Then
                        Dim curItervalActualWork = itemsWorkLeftover / IntervalCount
                        For tsI As Integer = 1 To MaxPosWorkInterval
                            If IsNumeric(curTsDS(tsI).Value) Then
                                curTsDS_fact(tsI).Value = curItervalActualWork
                            End If
                        Next
                    End If
                    ' The total is restored if the timescaled writes changed it; here the
                    ' remaining part is computed from the leftover.
                    If Math.Abs(asgnWork - asgn.Work) > 0.00001 Then
                        asgn.RemainingWork = (asgnWork - itemsWorkLeftover) * DALREBEX_Constants.WorkScaler
                    End If
                End If
            End If
        Else
            ' Actual work already exists: the last daily bucket with positive actual work gives
            ' the date progress has reached and its index, and any spreading starts after that
            ' bucket.
            Dim asgnEndDate As Date = tsAssgnSD
            Dim curTsDS_fact As Microsoft.Office.Interop.MSProject.TimeScaleValues = asgn.TimeScaleData(tsAssgnSD, tsAssgnFD, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, TsUnit)
            Dim prevActualTSindex As Integer
            For tsI As Integer = curTsDS_fact.Count To 1 Step -1
                Dim curTSV = curTsDS_fact(tsI)
                If IsNumeric(curTSV.Value) AndAlso CDbl(curTSV.Value) > 0 Then
                    asgnEndDate = curTSV.EndDate
                    prevActualTSindex = tsI
                    Exit For
                End If
            Next

            ' When the target equals the total work the task is finished at the act date under
            ' fixed work. If recorded actuals already run past the act date, actual work is
            ' written with the finish, and it is written again if ActualFinish left it different
            ' from the target.
            If Math.Abs(posActualWork - asgn.Work) < 0.00001 Then
                Dim tIsFixedWD As Microsoft.Office.Interop.MSProject.PjTaskFixedType = asgn.Task.Type
                asgn.Task.Type = Microsoft.Office.Interop.MSProject.PjTaskFixedType.pjFixedWork
                If asgnEndDate > ActFinishDate Then
                    If asgnEndDate < tsAssgnSD Then asgn.Task.ActualStart = asgnEndDate.AddDays(-1)
                    asgn.Task.ActualFinish = ActFinishDate
                    asgn.ActualWork = posActualWork * DALREBEX_Constants.WorkScaler
                Else
                    asgn.Task.ActualFinish = ActFinishDate
                End If

                If Math.Abs(posActualWork - asgn.ActualWork) > 0.00001 Then asgn.ActualWork = posActualWork * DALREBEX_Constants.WorkScaler
                If tIsFixedWD <> Microsoft.Office.Interop.MSProject.PjTaskFixedType.pjFixedWork Then asgn.Task.Type = tIsFixedWD
            Else
                Dim tIsFixedWD As Microsoft.Office.Interop.MSProject.PjTaskFixedType = asgn.Task.Type
                asgn.Task.Type = Microsoft.Office.Interop.MSProject.PjTaskFixedType.pjFixedWork
                If asgnEndDate < ActFinishDate Then
                    ' This timescale runs from the assignment start to the act date while
                    ' curTsDS_fact runs from the start to the finish, both daily, so one index
                    ' names the same day in both.
                    Dim curTsDS As Microsoft.Office.Interop.MSProject.TimeScaleValues = asgn.TimeScaleData(tsAssgnSD, ActFinishDate, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, TsUnit)
                    Dim IntervalCount = 0
                    Dim MaxPosWorkInterval = 0
                    For tsI As Integer = prevActualTSindex + 1 To curTsDS.Count
                        If IsNumeric(curTsDS(tsI).Value) Then
                            If curTsDS(tsI).EndDate > ActFinishDate Then Exit For
                            IntervalCount += 1
                            MaxPosWorkInterval = tsI
                        End If
                    Next
                    If IntervalCount > 0 Then
                        Dim curItervalActualWork = itemsWorkLeftover / IntervalCount
                        For tsI As Integer = prevActualTSindex + 1 To MaxPosWorkInterval
                            If IsNumeric(curTsDS(tsI).Value) Then
                                curTsDS_fact(tsI).Value = curItervalActualWork
                            End If
                        Next
                    End If
                Else
                    ' Actuals already reach the act date or beyond: actual work is written, the
                    ' task's actual span in days is measured, progress is cleared and the task is
                    ' pinned to start that many days before the act date, then actual work is
                    ' written again so it ends there. Example: an actual duration of 960 minutes
                    ' on an 8-hour day gives 960 / 480 = 2 days.
                    asgn.ActualWork = posActualWork * DALREBEX_Constants.WorkScaler
                    Dim d1 = Math.Ceiling(asgn.Task.ActualDuration / (DALREBEX_Main.CurPj.HoursPerDay * 60))
                    asgn.Task.PercentComplete = 0
                    Dim curConstraint = asgn.Task.ConstraintType
                    asgn.Task.ConstraintType = Microsoft.Office.Interop.MSProject.PjConstraint.pjMSO
                    asgn.Task.ConstraintDate = ActFinishDate.AddDays(-d1)
                    asgn.ActualWork = posActualWork * DALREBEX_Constants.WorkScaler

                    asgn.Task.ConstraintType = curConstraint
                End If
                If tIsFixedWD <> Microsoft.Office.Interop.MSProject.PjTaskFixedType.pjFixedWork Then asgn.Task.Type = tIsFixedWD
            End If
        End If
    End Sub
    ''' <summary>
    ''' Загружает данные сметного расчета из указанного месторасположения.  Расчет из XML-файла Загружается автоматически для ключа(Имен сметного расчета)
    ''' </summary>
    ''' <param name="PjSmetaID">ID сметного расчета  для имени файла расчета по формату pID{1}_smID{0}.xml  без скобок</param>
    ''' <returns>UASTSdsRollUp</returns>
    Public Shared Function LoadRollUpDataset(ByVal PjSmetaID As String) As UASTSdsRollUp
        ' The file lies in the folder of SM.SmetaXmlPath and is named pID{...}_smID{...}.xml, with
        ' the upper-case GUID of the project summary task and PjSmetaID each inside literal braces
        ' produced by the doubled braces of the format string. A failed read returns Nothing,
        ' which SmetaGetActual treats as no roll-up data.
        Dim curUASTSRollUpDataSet As New UASTSdsRollUp
        Dim XMLfilePath As String = System.IO.Path.GetDirectoryName(SM.SmetaXmlPath)
        XMLfilePath &= String.Format("\pID{{{1}}}_smID{{{0}}}.xml", PjSmetaID, DALREBEX_Main.CurPj.ProjectSummaryTask.Guid.ToUpper)
        If Not DatasetSaver.ReadFromXML(curUASTSRollUpDataSet, XMLfilePath, "") Then Return Nothing
        Return curUASTSRollUpDataSet
    End Function

    ''' <summary>
    ''' Recursively copies the structure and progress under an estimate task into the act dataset.
    ''' Summary children tagged DOCUMS add a DOCUMS row and are descended; RAZDEL children add a
    ''' RAZDEL row when their Text19 is a GUID and are descended either way; a RESURS child ends the
    ''' scan of the current parent; other summaries are skipped. Working tasks with a GUID in Text19
    ''' contribute their Flag20 assignment and the linked rows listed in its Notes.
    ''' </summary>
    Private Sub WriteActualsToUASTSdsACT(ByVal tsk As Microsoft.Office.Interop.MSProject.Task, ByVal ds As UASTSdsACT)
        'currentTask - smeta task_indicator
        For Each t As Microsoft.Office.Interop.MSProject.Task In tsk.OutlineChildren
            If t IsNot Nothing AndAlso t.Active Then
                If t.Summary Then
                    'if sumary TASK SMETA level
                    If t.Text23.StartsWith("DOCUMS") Then
                        'if level 2 Then DOCUMS and Resursy Local
                        Dim curDOCUMS = ds.DOCUMS.NewDOCUMSRow
                        curDOCUMS.ID = t.Text19
                        curDOCUMS.IDPARENT = tsk.Text19
                        ds.DOCUMS.AddDOCUMSRow(curDOCUMS)
                        WriteActualsToUASTSdsACT(t, ds)
                    ElseIf t.Text23.StartsWith("RAZDEL") Then
                        If Guid.TryParse(t.Text19, Nothing) Then
                            Dim curRAZDEL = ds.RAZDEL.NewRAZDELRow
                            curRAZDEL.ID = t.Text19
                            curRAZDEL.IDPARENT = tsk.Text19
                            ds.RAZDEL.AddRAZDELRow(curRAZDEL)
                        End If
                        WriteActualsToUASTSdsACT(t, ds)
                    ElseIf t.Text23.StartsWith("RESURS") Then
                        ' Exit Sub also skips any siblings that follow the RESURS task, not just
                        ' its own subtree.
                        Exit Sub
                    Else
                        Continue For
                    End If
                Else
                    Dim taskGuid As Guid
                    If Guid.TryParse(t.Text19, taskGuid) Then
                        Dim asgn As Microsoft.Office.Interop.MSProject.Assignment = Nothing
                        For Each a As Microsoft.Office.Interop.MSProject.Assignment In t.Assignments
                            If a.Flag20 = True Then
                                asgn = a
                                Exit For
                            End If
                        Next
                        If asgn IsNot Nothing Then
                            AddRascenkaAndTimephased(asgn, taskGuid, ds)
                            ' Notes holds comma-separated GUIDs of linked rows; entries that do
                            ' not parse are dropped.
                            Dim ResUIDs = asgn.Notes
                            If Not String.IsNullOrEmpty(ResUIDs) Then
                                Dim ResUIDsArr = ResUIDs.Split(","c)
                                Dim ResUIDsList As New List(Of Guid)
                                For Each ids In ResUIDsArr
                                    Dim com As Guid
                                    If Guid.TryParse(ids, com) Then ResUIDsList.Add(com)
                                Next
                                If ResUIDsList.Count > 0 Then
                                    For Each linRes In ResUIDsList
                                        Dim assgnWriten As Boolean = False
                                        ' A linked GUID equal to another assignment's Text19 is
                                        ' written with that assignment's own work and timephased
                                        ' data; this lookup runs only when the task has more than
                                        ' one assignment.
                                        If t.Assignments.Count > 1 Then
                                            For Each a As Microsoft.Office.Interop.MSProject.Assignment In t.Assignments
                                                Dim compValn As Guid
                                                If Guid.TryParse(a.Text19, compValn) Then
                                                    If linRes = compValn Then
                                                        AddRascenkaAndTimephased(a, compValn, ds)
                                                        assgnWriten = True
                                                        Exit For
                                                    End If
                                                End If
                                            Next
                                        End If
                                        ' Otherwise a bare RASCENKA row records the link: LINKEDR
                                        ' points at the working task's GUID, the dates come from
                                        ' the task, and IDPARENT is the estimate task's Text19, or
                                        ' its parent's when that is not a GUID.
                                        If Not assgnWriten Then
                                            Dim curRASCENKA = ds.RASCENKA.NewRASCENKARow
                                            curRASCENKA.ID = linRes.ToString.ToUpper
                                            Dim dummyGui As Guid
                                            If Guid.TryParse(tsk.Text19, dummyGui) Then
                                                curRASCENKA.IDPARENT = tsk.Text19
                                            Else
                                                curRASCENKA.IDPARENT = tsk.OutlineParent.Text19
                                            End If
                                            curRASCENKA.LINKEDR = taskGuid.ToString.ToUpper
                                            curRASCENKA.ST = ConvertToSTSdate(t.Start)
                                            curRASCENKA.FN = ConvertToSTSdate(t.Finish)
                                            ds.RASCENKA.AddRASCENKARow(curRASCENKA)
                                        End If
                                    Next
                                End If
                            End If

                        End If
                    End If

                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Adds one RASCENKA row for an assignment plus TIMEPHASED rows for its daily plan and actual
    ''' work. Volumes are divided by the coefficient in the task's Text21 to give estimate units,
    ''' and consecutive days with identical plan and actual values are merged into one interval row.
    ''' </summary>
    Private Sub AddRascenkaAndTimephased(ByVal asg As Microsoft.Office.Interop.MSProject.Assignment, ByVal asgTlinkGuid As Guid, ByVal ds As UASTSdsACT)
        Dim t = asg.Task
        Dim parentTsk = t.OutlineParent

        Dim curRASCENKA = ds.RASCENKA.NewRASCENKARow
        curRASCENKA.ID = asgTlinkGuid.ToString.ToUpper
        curRASCENKA.LINKEDR = String.Empty
        Dim dummyGui As Guid
        ' IDPARENT is the parent task's Text19 when it is a GUID, else the grandparent's, so one
        ' non-GUID grouping level is skipped.
        If Guid.TryParse(parentTsk.Text19, dummyGui) Then
            curRASCENKA.IDPARENT = parentTsk.Text19
        Else
            curRASCENKA.IDPARENT = parentTsk.OutlineParent.Text19
        End If
        curRASCENKA.ST = ConvertToSTSdate(t.Start)
        curRASCENKA.FN = ConvertToSTSdate(t.Finish)
        Dim TVOLval As Double = 0
        Try

            ' Text21 is parsed with Ukrainian number formatting (comma as decimal separator), and
            ' only for the Flag20 assignment; a parse failure is swallowed and leaves the
            ' coefficient 0.
            If Not String.IsNullOrEmpty(t.Text21) AndAlso asg.Flag20 = True Then TVOLval = Double.Parse(t.Text21, System.Globalization.CultureInfo.CreateSpecificCulture("uk"))
        Catch ex As Exception
        End Try

        ' Example: work 50 with coefficient 2.5 gives TVOL 20, and actual work 10 gives TVOLF 4.
        ' Without a coefficient the raw work is written and TCOEF is 1.
        If Not TVOLval.Equals(0) Then
            curRASCENKA.TVOL = Math.Round(asg.Work / TVOLval, 8)
            curRASCENKA.TVOLF = IIf(asg.ActualWork.Equals(0), 0, Math.Round((asg.ActualWork) / TVOLval, 8))
            curRASCENKA.TCOEF = TVOLval
        Else
            'whole task as 1 resource TCoeff Must be = 1 
            curRASCENKA.TVOL = Math.Round(asg.Work, 8)
            curRASCENKA.TVOLF = IIf(asg.ActualWork.Equals(0), 0, Math.Round(asg.ActualWork, 8))
            curRASCENKA.TCOEF = 1
        End If

        curRASCENKA.TSIZE = asg.Text30
        ' A failure adding the row is swallowed, so the timephased rows are still produced.
        Try
            'rows in file
            ds.RASCENKA.AddRASCENKARow(curRASCENKA)
        Catch ex As Exception
        End Try
        'timephased
        If asg.ActualWork > 0 Then
            ' Timephased rows are produced only for assignments with actual work.
            Dim curTsDS As Microsoft.Office.Interop.MSProject.TimeScaleValues = asg.TimeScaleData(t.Start, t.Finish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork, Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays)
            Dim curTsDS_fact As Microsoft.Office.Interop.MSProject.TimeScaleValues = asg.TimeScaleData(t.Start, t.Finish, Microsoft.Office.Interop.MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, Microsoft.Office.Interop.MSProject.PjTimescaleUnit.pjTimescaleDays)
            'add first item
            Dim tsSad As Date = curTsDS(1).StartDate,
                cumValue As Double = 0,
                curValue As Double
            ' The first day seeds the open interval: its plan and actual values become prevV and
            ' prevVF and its start the interval start.
            If IsNumeric(curTsDS(1).Value) Then
                curValue = Math.Round(curTsDS(1).Value, 10)
                cumValue = curValue
            End If
            Dim curValueFact As Double
            If IsNumeric(curTsDS_fact(1).Value) Then
                curValueFact = Math.Round(curTsDS_fact(1).Value, 10)
            Else
                curValueFact = 0
            End If
            Dim prevV = cumValue
            Dim prevVF = curValueFact
            If curTsDS.Count > 1 Then
                For tsI As Integer = 2 To curTsDS.Count
                    If IsNumeric(curTsDS(tsI).Value) Then
                        cumValue = Math.Round(curTsDS(tsI).Value, 10)
                    Else
                        cumValue = 0
                    End If

                    ' A change in either value closes the open interval, which ends the day before
                    ' the new one starts; it is written unless both its values are 0, and PLAN is
                    ' set only when plan exceeds actual. Example: plan 8, 8, 4 and actual 8, 8, 0
                    ' give one row for days 1–2 with FACT 8, then a final row for day 3 with FACT
                    ' 0 and PLAN 4.
                    Dim tsFD As Date = curTsDS(tsI).StartDate
                    'write timeparhed before next lined-work interval start
                    If IsNumeric(curTsDS_fact(tsI).Value) Then
                        curValueFact = Math.Round(curTsDS_fact(tsI).Value, 10)
                    Else
                        curValueFact = 0
                    End If
                    'check item volums ware changed ot not
                    If cumValue <> prevV OrElse curValueFact <> prevVF Then
                        'if new volume != 0 write it
                        If Not prevV.Equals(0) OrElse Not prevVF.Equals(0) Then
                            Dim curTimePhased = ds.TIMEPHASED.NewTIMEPHASEDRow
                            curTimePhased.ID = asgTlinkGuid.ToString.ToUpper
                            curTimePhased.ST = ConvertToSTSdate(tsSad)
                            curTimePhased.FN = ConvertToSTSdate(tsFD.AddDays(-1))
                            curTimePhased.FACT = prevVF
                            If prevV > prevVF Then curTimePhased.PLAN = prevV
                            ds.TIMEPHASED.AddTIMEPHASEDRow(curTimePhased)
                        End If
                        prevV = cumValue
                        prevVF = curValueFact
                        tsSad = tsFD
                    End If
                Next
            End If
            'add last item
            Dim finalTimePhased = ds.TIMEPHASED.NewTIMEPHASEDRow
            ' The open interval is closed at the start of the last bucket even when both its
            ' values are 0.
            finalTimePhased.ID = asgTlinkGuid.ToString.ToUpper

            finalTimePhased.ST = ConvertToSTSdate(tsSad)
            finalTimePhased.FN = ConvertToSTSdate(curTsDS(curTsDS.Count).StartDate)
            finalTimePhased.FACT = curValueFact
            If cumValue > curValueFact Then finalTimePhased.PLAN = cumValue
            ds.TIMEPHASED.AddTIMEPHASEDRow(finalTimePhased)
        End If
    End Sub

    Private Sub SetColumnMapping(ByVal UASTSdsActds As UASTSdsACT)
        For Each currentTable As Data.DataTable In UASTSdsActds.Tables
            For Each currentcolumns As Data.DataColumn In currentTable.Columns
                currentcolumns.ColumnMapping = Data.MappingType.Attribute
            Next
        Next
    End Sub
    ''' <summary>
    ''' Formats a date as year.MM.dd with month and day padded to two digits and the year written as
    ''' is; for month 3 and day 7 the result ends in .03.07.
    ''' </summary>
    Public Shared Function ConvertToSTSdate(ByVal inDate As Date) As String
        Return String.Format("{0}.{1}.{2}", inDate.Year, IIf(inDate.Month.ToString.Length > 1, inDate.Month.ToString, String.Format("0{0}", inDate.Month.ToString)), IIf(inDate.Day.ToString.Length > 1, inDate.Day.ToString, String.Format("0{0}", inDate.Day.ToString)))
    End Function

    ''' <summary>
    ''' Accumulator passed through loadSmeta. The totals from CollectStats and the running counts
    ''' drive the progress percentages; the cost fields are reset at each working position and
    ''' written into the task's cost fields when the task is closed. Fields ending in WCorr hold the
    ''' corrected amounts read from the position.
    ''' </summary>
    Private Class Counters
        Friend posName As String
        Friend sectionsTotal As Integer = 0
        Friend tasksTotal As Integer = 0
        Friend resTotal As Integer = 0

        Friend sectionsCnt As Integer = 0
        Friend tasksCnt As Integer = 0
        Friend resCnt As Integer = 0

        Friend posCost As Double
        Friend taskAsResCost As Double
        Friend overheads As Double
        Friend profit As Double
        ''' <summary>
        ''' Mixes the corrected direct and task-as-resource costs with the uncorrected overheads and
        ''' profit; for example 1000 + 200 + 150 + 80 = 1430.
        ''' </summary>
        Friend ReadOnly Property taskCost() As Double
            Get
                Return posCostWCorr + taskAsResCostWCorr + overheads + profit
            End Get
        End Property

        ''' <summary>
        ''' Costs that no single resource assignment carries; in ByGroups mode three of them become
        ''' the "other" assignments when a task is closed.
        ''' </summary>
        Friend otherMaterials As Double = 0
        Friend otherSalary As Double = 0
        Friend otherMachinery As Double = 0
        Friend otherMachinistSalary As Double = 0

        Friend posCostWCorr As Double
        Friend taskAsResCostWCorr As Double
        Friend overheadsWCorr As Double
        Friend profitWCorr As Double

        Friend otherMaterialsWCorr As Double = 0
        Friend otherSalaryWCorr As Double = 0
        Friend otherMachineryWCorr As Double = 0
        Friend otherMachinistSalaryWCorr As Double = 0

        Friend worker As ProgressInfo.ProgressReporter
        ''' <summary>
        ''' Set when the last position read was loaded as a resource; coefficient records that
        ''' follow such a position are ignored.
        ''' </summary>
        Friend lastTaskIsRes As Boolean
    End Class

    ''' <summary>
    ''' Collects messages line by line; ToString returns all of them for the error dialog.
    ''' </summary>
    Public Class ErrorLog
        Dim data As String = ""
        Public Sub Write(ByVal msg As String)
            data = data & msg & vbNewLine
        End Sub
        Public Overrides Function ToString() As String
            Return data
        End Function
    End Class
    Public Shared ReadOnly ResGroup As String() = {"ТрудРес", "МашМех", "МТР", "Оборудование", "Машинисты"}

#Region "LoadNorms"
    ''' <summary>
    ''' Runs loadSmeta synchronously with no worker and no event args; loadSmeta tolerates the
    ''' missing worker and, without event args, shows errors directly instead of returning them.
    ''' </summary>
    Public Sub LoadSmetaTest(ByVal path As String)
        Dim errors = New ErrorLog
        rmLoadSmeta = New Smeta.ResManager(SM.Smeta.replaceSymbol, "Code", errors)
        loadSmeta(path, Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Converts an ARPS file into an XML norm pool saved as fn + ".xml", unless the loading
    ''' settings fail or the user cancels the save location; productiveNorms is handed on to
    ''' LoadNormPool. Errors collected during the conversion are shown at the end.
    ''' </summary>
    Public Sub LoadNorms(ByVal fn As String, Optional ByVal productiveNorms As List(Of Integer) = Nothing)
        If Not RBImport.CheckLoadingSettings() Then Exit Sub
        Dim xmlFile As String = fn + ".xml"
        If Not RB.XMLNormPool.ChooseSavePath(xmlFile) Then Exit Sub
        Dim errors As New ErrorLog
        Dim rbi As RBImport = New RBImport(errors)
        Dim mdl As Smeta.ARPS = New Smeta.ARPS(fn, Nothing)
        Dim pool As RB.NormPool = rbi.LoadNormPool(mdl, productiveNorms)
        mdl.Close()
        RB.XMLNormPool.Save(pool, xmlFile)
        ixlemex.Misc.ShowErrorDialog(errors.ToString())
    End Sub
    'convert by arp to xml only norms
    Private Sub LoadNormClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        ' Same conversion as LoadNorms but for the current path and with a format check; each
        ' early exit after the file is opened closes it first.
        Try
            Dim path As String = getFilePath()
            ixlemex.Log.WriteEntry(path, "Smeta", "path", "")
            If path = "" Then Exit Sub
            Dim mdl As Smeta.ARPS = Nothing
            ' An opening failure shows the path and leaves mdl Nothing, which ends the command.
            Try : mdl = New Smeta.ARPS(path, Nothing)
            Catch ex As Exception : MsgBox(MsgFileOpenErr & vbNewLine & path.ToString)
            End Try
            If mdl Is Nothing Then Exit Sub
            If Not mdl.IsSourceFormatOk() Then mdl.Close() : Exit Sub
            If Not RBImport.CheckLoadingSettings() Then mdl.Close() : Exit Sub
            Dim xmlFile As String = path + ".xml"
            If Not RB.XMLNormPool.ChooseSavePath(xmlFile) Then mdl.Close() : Exit Sub
            Dim errors As New ErrorLog
            ixlemex.Log.Start(ixlemex.Log.Current, "Smeta_LoadRBNorms")
            ixlemex.Log.WriteEntry(DateTime.Now.ToString + ": Loading started", "Entry", "msg", "")
            Dim rbi As RBImport = New RBImport(errors)
            Dim pool As RB.NormPool = rbi.LoadNormPool(mdl, Nothing)
            mdl.Close()
            RB.XMLNormPool.Save(pool, xmlFile)
            ixlemex.Log.WriteEntry(DateTime.Now.ToString + ": Loading finished", "Entry", "msg", "")
            ixlemex.Log.Finish(ixlemex.Log.Current)
            ixlemex.Misc.ShowErrorDialog(errors.ToString())
        Catch ex As Exception
            AppState.EnableAll()
            ShowExtError("", ex.ToString)
        End Try
    End Sub
    'convert arp to mpp (only project)
    Private Sub LoadRBMClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        ' Builds a resource-budget project from an ARPS estimate. The norms are saved as an XML
        ' pool and registered with the project's calculator, then the file is read again: chapters
        ' become outline levels, positions become chained tasks, each working task gets the pool
        ' resource named after its position with its volume as work, and the budget is
        ' recalculated at the end.
        Try
            Dim prj = DALREBEX_Main.CurPj
            If prj Is Nothing Then Exit Sub
            Dim ms As Integer = prj.Tasks.Count + 1
            Dim t As Microsoft.Office.Interop.MSProject.Task = Nothing
            Try
                t = PPInterop.application.ActiveCell.Task
            Catch ex As Exception
            End Try
            ' With a selected task the new tasks are inserted from row 1; otherwise they are
            ' appended after the last task.
            If t IsNot Nothing Then ms = 1

            Dim path As String = getFilePath()
            ixlemex.Log.WriteEntry(path, "Smeta", "path", "")
            If path = "" Then Exit Sub
            Dim mdl As Smeta.ARPS = Nothing
            Try : mdl = New Smeta.ARPS(path, Nothing)
            Catch ex As Exception : MsgBox(MsgFileOpenErr & vbNewLine & path.ToString)
            End Try
            If mdl Is Nothing Then Exit Sub
            If Not mdl.IsSourceFormatOk() Then mdl.Close() : Exit Sub
            If Not RBImport.CheckLoadingSettings() Then mdl.Close() : Exit Sub
            Dim xmlFile As String = path & ".xml"
            If Not RB.XMLNormPool.ChooseSavePath(xmlFile) Then mdl.Close() : Exit Sub
            Dim errors As New ErrorLog
            ixlemex.Log.Start(ixlemex.Log.Current, "Smeta_LoadRBM")
            ixlemex.Log.WriteEntry(Date.Now.ToString + ": Loading started", "Entry", "msg", "")
            ' Application state is disabled during the bulk task creation and restored by Revert;
            ' the Catch calls EnableAll instead, since prevAppState is not in its scope.
            Dim prevAppState = AppState.Disable(False, True, True)
            Dim rbi As RBImport = New RBImport(errors)
            Dim pool As RB.NormPool = rbi.LoadNormPool(mdl, Nothing)
            Try
                RB.XMLNormPool.Save(pool, xmlFile)
            Catch ex As Exception
                MsgBox("Ошибка сохранения справочника нормативов:" & vbNewLine & xmlFile)
            End Try
            '-------------------
            Dim pc As RB.ProjectCalculator = New RB.ProjectCalculator(prj)
            ' The new pool file is added to the calculator's existing sources, which are then
            ' switched to XML, and calculation is enabled.
            Dim pf As List(Of Object) = pc.PoolFileNames
            pf.Add(xmlFile)
            pc.SetPoolSource(RB.ProjectCalculator.EPoolSource.XML, pf)
            pc.EnableCalculation = True
            mdl.Close()
            ' SmetaStorage gets a freshly opened model after LoadNormPool has read the first one.
            mdl = New Smeta.ARPS(path, Nothing)
            '-------------------
            Dim storage As Smeta.SmetaStorage = New Smeta.SmetaStorage(mdl)
            Dim tsk As Microsoft.Office.Interop.MSProject.Task = Nothing, subTsk As Microsoft.Office.Interop.MSProject.Task = Nothing
            Dim posCode As String = String.Empty
            Dim curLvl As Integer = 0
            Dim workVol As Double
            For Each rec As Smeta.ARPSScheme.Record In storage.Records
                If rec Is Nothing Then Exit For
                Dim rt = CShort(rec.Type)
                Dim p As Smeta.ARPS.Position = Nothing
                If rt = CShort(Smeta.ARPSScheme.RecordType.Task) Then
                    'если задача не является рабочей - назначаем её ресурсом
                    p = rec
                    ' Positions that are resources get the negated type, so they match neither
                    ' Task nor Chapter below and create no task.
                    If p.PosIsResource Then rt = -CShort(Smeta.ARPSScheme.RecordType.Task)
                End If
                ' A new task or chapter closes the previous working task: it gets the pool
                ' resource named after that position with work equal to the volume times 60, in
                ' minutes. Example: volume 2.5 gives 150.
                If (rt = CShort(Smeta.ARPSScheme.RecordType.Task) Or rt = CShort(Smeta.ARPSScheme.RecordType.Chapter)) And tsk IsNot Nothing Then
                    Dim ri1 = pool.GetCRByName(posCode)
                    Dim r1 As Microsoft.Office.Interop.MSProject.Resource = ri1.Resource.AddToProject(prj)
                    Dim a1 As Microsoft.Office.Interop.MSProject.Assignment = AssignmentHelper.GetOrCreateAssnByRes(tsk, r1)
                    a1.Work = workVol * 60 'в минутах
                End If
                Select Case rt
                    Case Smeta.ARPSScheme.RecordType.Chapter
                        Dim sect As Smeta.ARPS.Chapter = rec
                        ixlemex.Log.WriteEntry(sect.fields, "Chapter", Smeta.ARPSScheme.Chapter.FieldNames, "", False, sect.Number, sect.Name)
                        Dim sectionTask = prj.Tasks.Add(sect.Name, ms)
                        ms += 1
                        ' Chapter level 0 becomes outline level 1, and its positions go one level
                        ' deeper; tsk and subTsk are cleared so the next chapter's first task is
                        ' not linked to the previous chapter.
                        sectionTask.OutlineLevel = CShort(sect.Level + 1)
                        curLvl = sectionTask.OutlineLevel
                        subTsk = Nothing
                        tsk = Nothing
                    Case Smeta.ARPSScheme.RecordType.Task
                        ixlemex.Log.WriteEntry(p.fields, "Task", Smeta.ARPSScheme.Position.FieldNames, "Chapter", False, p.Code, p.Name)
                        posCode = p.Name
                        tsk = prj.Tasks.Add(p.Name, ms)
                        tsk.OutlineLevel = CShort(curLvl + 1)
                        tsk.EffortDriven = False
                        tsk.ConstraintType = Microsoft.Office.Interop.MSProject.PjConstraint.pjASAP
                        ' Working tasks within a chapter are chained finish-to-start in file
                        ' order.
                        If subTsk IsNot Nothing Then tsk.LinkPredecessors(subTsk)
                        subTsk = tsk 'последняя "рабочая" задача
                        ms += 1
                        'getting task volume to asg-resource
                        workVol = p.WorkVolume
                        Dim measure = p.Measure
                        ' A negative volume is logged and made positive before it becomes work.
                        checkVolume(workVol, tsk.Name, errors)
                End Select
            Next
            ' No record follows the last working task to close it, so its assignment is made after
            ' the loop.
            If tsk IsNot Nothing Then
                Dim ri = pool.GetCRByName(posCode)
                Dim r As Microsoft.Office.Interop.MSProject.Resource = ri.Resource.AddToProject(prj)
                Dim a As Microsoft.Office.Interop.MSProject.Assignment = AssignmentHelper.GetOrCreateAssnByRes(tsk, r)
                a.Work = workVol * 60 'в минутах
            End If
            mdl.Close()

            AppState.Revert(prevAppState)
            ixlemex.Log.WriteEntry(Date.Now.ToString + ": Loading finished", "Entry", "msg", "")
            Modules.ResourceBudget.Calculate(False, False, False)
            ixlemex.Log.WriteEntry(Date.Now.ToString + ": Calculation finished", "Entry", "msg", "")
            ixlemex.Log.Finish(ixlemex.Log.Current)
            ixlemex.Misc.ShowErrorDialog(errors.ToString())
        Catch ex As Exception
            AppState.EnableAll()
            ShowExtError("", ex.ToString)
        End Try
    End Sub
#End Region

#Region "LoadResources"
    ''' <summary>
    ''' Takes the path from the legacy text box when it exists, otherwise from SM.SmetaFilePath. An
    ''' empty path is an error only for the ARPS file source; for any other source the literal "SQL
    ''' Server" is returned, so callers comparing with "" carry on.
    ''' </summary>
    Private Function getFilePath() As String
        Dim path As String = ""
        If filePath IsNot Nothing Then
            path = filePath.Text
        Else
            path = SM.SmetaFilePath
        End If
        If path = String.Empty Then
            Select Case SM.Smeta.LoadSource
                Case SmetaSettings.LoadSources.FileARPS110
                    MsgBox("Задайте путь к файлу АРПС")
                    Return String.Empty
                Case Else
                    Return "SQL Server"
            End Select
        End If
        Return path
    End Function
    ''' <summary>
    ''' Completion callback of the background loads. An error string from the worker is shown and
    ''' ends the callback before the collected messages; otherwise a non-empty result text is
    ''' appended to bgErrors. bgErrors is then shown, after cancellation too, and the log is
    ''' flushed.
    ''' </summary>
    Private Sub loadingComplete(ByVal result As Object, ByVal ex As String, ByVal cancelled As Boolean)
        Try
            If Not cancelled Then
                If Not ex Is Nothing And ex <> "" Then
                    ShowExtError("", ex.ToString)
                    Exit Sub
                End If
                If Not result Is Nothing Then
                    If result.ToString() <> "" Then bgErrors.Write(result.ToString())
                End If
            End If
            ixlemex.Misc.ShowErrorDialog(bgErrors.ToString())
            ixlemex.Log.Flush(ixlemex.Log.Current)
        Catch ex1 As Exception
            ShowExtError("", ex1.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' bgErrors and the two ResManager fields are shared by a click handler, its background job and
    ''' loadingComplete; the handler sets them before ProgressInfo.Start.
    ''' </summary>
    Private bgErrors As ErrorLog
    Private rmLoadSmeta, rmLoadRes As Smeta.ResManager

    ''' <summary>
    ''' Assigns an aggregated "other" cost to a task through a material resource of that name; a
    ''' zero cost adds nothing. The units are cost / 1000, and 1000 is passed in the argument
    ''' position where loadResources passes a resource's norm price; for example a cost of 2500
    ''' becomes 2.5 units. Failures go to AddAssignmentCommonCatch.
    ''' </summary>
    Private Sub assnOthers(ByVal task As Microsoft.Office.Interop.MSProject.Task, ByVal othersResName As String, ByVal cost As Double)
        If cost = 0 Then Exit Sub
        cost = cost / 1000
        Dim r = rmLoadSmeta.AddResource(othersResName, othersResName, Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial, 1000, "", "", False)
        If Not (r Is Nothing) Then
            Try
                Dim a = task.Assignments.Add(task.ID, r.ID, cost)
                a.Units = cost
            Catch ex As Exception
                Smeta.ResManager.AddAssignmentCommonCatch(task, r, cost, ex)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Makes a negative volume positive through ByRef, logging it and adding a message to errors
    ''' when negativeVolums is "Notify"; zero and positive values pass unchanged.
    ''' </summary>
    Private Shared Sub checkVolume(ByRef workVol As Double, ByVal taskName As String, ByVal errors As ErrorLog)
        If workVol < 0 Then
            Dim msg As String = "Отрицательный объем работ на задаче '" & taskName & "'"
            ixlemex.Log.WriteError(msg, "Отрицательный объем работ на задаче", "", "Task")
            If SM.Smeta.negativeVolums = "Notify" Then errors.Write(msg)
            workVol = -workVol
        End If
    End Sub
    ''' <summary>
    ''' Records the resource's rate per volume as a local norm on the assignment, with the code
    ''' workVolGroupName_&lt;resource code&gt; built by the caller; skipped when the work-volume
    ''' option is off or the rate is 0.
    ''' </summary>
    Private Sub AddLocalNorm(ByVal task As Microsoft.Office.Interop.MSProject.Task, ByVal assn As Microsoft.Office.Interop.MSProject.Assignment, ByVal NormCode As String, ByVal Rate As Double)
        If Not SM.Smeta.assignWorkVolumResource Then Exit Sub
        If Rate = 0 Then Exit Sub
        Dim lnw As RB.LocalNormWriter = New RB.LocalNormWriter
        lnw.NormCode = NormCode
        lnw.Rate = Rate
        lnw.SetAssnFields(task, assn)
    End Sub

    ''' <summary>
    ''' Reads the ARPS file record by record and builds the estimate in CurPj: chapters become
    ''' outline levels, working positions become chained tasks, resource records and resource
    ''' positions are assigned to the current task, and coefficient records add overheads and
    ''' profit. A task is closed (other-cost assignments, fixed-work type, costs, three durations)
    ''' when the next working position, a chapter or the end of the file arrives. It runs as a
    ''' ProgressInfo job or directly from LoadSmetaTest, so worker and e may be Nothing.
    ''' </summary>
    Public Function loadSmeta(ByVal path As Object, ByVal worker As ProgressInfo.ProgressReporter, ByVal e As System.ComponentModel.DoWorkEventArgs) As Object
        Dim displayPlanningWizard As Boolean = application.DisplayPlanningWizard
        Try
            ' An unsaved project (empty Path) is not loaded; the user may save it, and the method
            ' ends either way.
            If DALREBEX_Main.CurPj.Path = "" Then
                If MsgBox(My.Resources.DALREBEXLoc_messages.SMETA_SaveProjectPromt, vbYesNo) = vbYes Then PPInterop.application.FileSave()
                Exit Try
            End If
            ' worker is Nothing when called from LoadSmetaTest; catching the
            ' NullReferenceException lets that direct call go on.
            Try
                worker.ReportProgress(0, "Инициализация")
            Catch ex As NullReferenceException
            End Try
            ixlemex.Log.WriteEntry(path, "Smeta", "path", "")
            'system settings
            application.DisplayPlanningWizard = False
            Dim prevAppState = AppState.Disable(True, True, True)
            Dim cnt As New Counters
            cnt.worker = worker
            ' CollectStats fills the chapter, task and resource totals used as denominators of the
            ' progress percentages.
            If Not Smeta.ARPS.CollectStats(path.ToString, cnt.sectionsTotal, cnt.tasksTotal, cnt.resTotal) Then
                MsgBox("Не удалось открыть смету: " & vbNewLine & path.ToString)
                GoTo l1
            End If
            Dim chapterLevel As Integer = 0, ms As Integer = DALREBEX_Main.CurPj.Tasks.Count + 1
            Dim t As Microsoft.Office.Interop.MSProject.Task = Nothing
            Try
                t = PPInterop.application.ActiveCell.Task
            Catch ex As Exception
            End Try
            ' With a selected task the estimate goes right below it, one outline level deeper, and
            ' that task's cost is cleared; otherwise it is appended at the top outline level.
            If t IsNot Nothing Then
                chapterLevel = t.OutlineLevel
                ms = t.ID + 1
                t.Cost = 0
            End If

            Dim mdl As Smeta.ARPS = New Smeta.ARPS(path.ToString, Nothing)
            Dim currentLevel As Integer = chapterLevel
            Dim curTask As Microsoft.Office.Interop.MSProject.Task = Nothing, subTsk As Microsoft.Office.Interop.MSProject.Task = Nothing
            Dim prodVol As Double = 1
            Dim BLR_laborCosts As Double = 0

            Do While True
                If worker IsNot Nothing AndAlso worker.CancellationPending Then e.Cancel = True : Exit Do
                Dim r As Smeta.ARPSScheme.Record = mdl.ReadNext()
                Dim rt As Integer = -1
                If r IsNot Nothing Then
                    rt = CShort(r.Type)
                    If rt = CShort(Smeta.ARPSScheme.RecordType.Task) Then
                        ' Resource-type positions get the negated type, so they go to the resource
                        ' branch and neither close nor open a task.
                        If CType(r, Smeta.ARPS.Position).PosIsResource Then rt = -CShort(Smeta.ARPSScheme.RecordType.Task)
                    End If
                End If
                'закрытие задачи--------------------------------------------------------------------------------------------
                If (rt = CShort(Smeta.ARPSScheme.RecordType.Task) Or rt = CShort(Smeta.ARPSScheme.RecordType.Chapter) Or r Is Nothing) And subTsk IsNot Nothing Then
                    ' Closing step, run before the new record is handled so the costs gathered so
                    ' far belong to subTsk.
                    If SM.Smeta.resLoadMode = "ByGroups" Then
                        assnOthers(subTsk, "Прочая заработная плата", Math.Abs(cnt.otherSalary))
                        assnOthers(subTsk, "Прочая эксплуатация машин и механизмов", Math.Abs(cnt.otherMachinery))
                        assnOthers(subTsk, "Прочие материалы", Math.Abs(cnt.otherMaterials))
                    End If

                    ' Fixed work keeps the assigned work while every assignment's finish is
                    ' aligned to the task finish.
                    subTsk.Type = Microsoft.Office.Interop.MSProject.PjTaskFixedType.pjFixedWork
                    For Each asgn As Microsoft.Office.Interop.MSProject.Assignment In subTsk.Assignments
                        asgn.Finish = subTsk.Finish
                        ' Cancellation here jumps past the rest of the loop to closing the file.
                        If worker IsNot Nothing AndAlso worker.CancellationPending Then e.Cancel = True : GoTo l2
                    Next

                    ' Cost is filled only when the task has none yet, first from the Counters
                    ' total, then from BLR_laborCosts; Cost1 to Cost4 keep the breakdown.
                    If subTsk.Cost = 0 Then subTsk.Cost = cnt.taskCost
                    If subTsk.Cost = 0 Then subTsk.Cost = BLR_laborCosts
                    subTsk.Cost1 = cnt.posCostWCorr
                    subTsk.Cost2 = cnt.taskAsResCostWCorr
                    subTsk.Cost3 = cnt.overheads
                    subTsk.Cost4 = cnt.profit

                    ' Duration1 keeps the scheduled duration; Duration2 and Duration3 scale it by
                    ' the expected and pessimistic ratios from the settings, so 10 days with
                    ' ratios 1.2 and 1.5 give 12 and 15.
                    subTsk.Duration1 = subTsk.Duration
                    subTsk.Duration2 = subTsk.Duration * SM.Smeta.OptimisticToExpected
                    subTsk.Duration3 = subTsk.Duration * SM.Smeta.OptimisticToPessimistic

                End If

                If r Is Nothing Then Exit Do
                Dim taskName As String = String.Empty
                Select Case rt
                    Case Smeta.ARPSScheme.RecordType.Res
                        Dim resInfo As Smeta.ARPS.Resource = r
                        ixlemex.Log.WriteEntry(resInfo.fields, "Resource", Smeta.ARPSScheme.Resource.FieldNames, "Task", False, resInfo.Code, resInfo.Name)
                        accountResource(subTsk, prodVol, resInfo, cnt)
                        ' Resource progress is reported only in LoadAll mode, where resources are
                        ' the unit counted.
                        If SM.Smeta.resLoadMode <> "LoadAll" Then Exit Select
                        cnt.resCnt += 1
                        If cnt.worker Is Nothing Then Exit Select
                        cnt.worker.ReportProgress((100 * cnt.resCnt) / cnt.resTotal, _
                                                  "Загружается позиция: " & cnt.posName & vbNewLine & vbNewLine & "Считано:" & vbNewLine & "Позиций: " & cnt.tasksCnt.ToString & " из " & cnt.tasksTotal.ToString + vbNewLine + _
                                                  "Ресурсов (назначений): " & cnt.resCnt.ToString & " из " & cnt.resTotal.ToString)
                    Case Smeta.ARPSScheme.RecordType.Task
                        cnt.lastTaskIsRes = False
                        Dim p As Smeta.ARPS.Position = r
                        ixlemex.Log.WriteEntry(p.fields, "Task", Smeta.ARPSScheme.Position.FieldNames, "Chapter", False, p.Code, p.Name)
                        cnt.tasksCnt += 1
                        ' In LoadAll mode each resource is assigned on its own, so the
                        ' per-position "other" sums start at 0; in other modes they are the
                        ' position's unit costs times its volume.
                        If SM.Smeta.resLoadMode = "LoadAll" Then
                            cnt.otherMaterials = 0
                            cnt.otherSalary = 0
                            cnt.otherMachinery = 0
                            cnt.posCost = 0
                            cnt.otherMaterialsWCorr = 0
                            cnt.otherSalaryWCorr = 0
                            cnt.otherMachineryWCorr = 0
                            cnt.posCostWCorr = 0
                        Else
                            cnt.otherMaterials = p.MaterialCost * p.WorkVolume
                            cnt.otherSalary = p.BasicSalary * p.WorkVolume
                            cnt.otherMachinery = p.MachMechExplCost * p.WorkVolume
                            cnt.otherMachinistSalary = p.MachinistSalary * p.WorkVolume
                            cnt.posCost = p.DirectCosts * p.WorkVolume
                            cnt.otherMaterialsWCorr = p.MaterialCostWCorr * p.WorkVolume
                            cnt.otherSalaryWCorr = p.BasicSalaryWCorr * p.WorkVolume
                            cnt.otherMachineryWCorr = p.MachMechExplCostWCorr * p.WorkVolume
                            cnt.otherMachinistSalaryWCorr = p.MachinistSalaryWCorr * p.WorkVolume
                            cnt.posCostWCorr = p.DirectCostsWCorr * p.WorkVolume
                        End If
                        ' Task-as-resource costs, overheads and profit restart at 0 for each
                        ' working position.
                        cnt.taskAsResCost = 0
                        cnt.overheads = 0
                        cnt.profit = 0
                        cnt.taskAsResCostWCorr = 0
                        cnt.overheadsWCorr = 0
                        cnt.profitWCorr = 0
                        cnt.posName = p.Name


                        taskName = cnt.posName
                        Dim posTask As Microsoft.Office.Interop.MSProject.Task = DALREBEX_Main.CurPj.Tasks.Add(taskName, ms)
                        posTask.OutlineLevel = CShort(currentLevel + 1)
                        ms += 1
                        If subTsk IsNot Nothing Then posTask.LinkPredecessors(subTsk)
                        subTsk = posTask
                        posTask.EffortDriven = False
                        posTask.ConstraintType = Microsoft.Office.Interop.MSProject.PjConstraint.pjASAP

                        BLR_laborCosts = p.DirectCostsWCorr
                        Dim volume As Double = p.WorkVolume
                        Dim measure = p.Measure
                        ' prodVol keeps the unscaled volume for the resource quantities; only the
                        ' volume written to the task below may be rescaled.
                        prodVol = volume
                        BLR_laborCosts *= prodVol

                        ' Volume rescaling: a non-zero volume below 1000 in absolute value is
                        ' multiplied by 1000 until it reaches 1000, and the unit gets a [x10^-n]
                        ' prefix. Example: 0.0025 becomes 2500 after two steps and the unit is
                        ' prefixed [x10^-6].
                        If SM.Smeta.optimizeMeasure Then
                            If volume = 0 Then
                                Dim msg As String = "Нулевой объем работ на задаче '" & posTask.Name & "'"
                                ixlemex.Log.WriteError(msg, "Нулевой объем работ на задаче", "", "Task")
                                If SM.Smeta.negativeVolums = "Notify" Then bgErrors.Write(msg)
                            Else
                                Dim zeroCount As Integer = 0
                                While Math.Abs(volume) < 1000
                                    zeroCount += 1
                                    volume *= 1000
                                End While
                                If zeroCount > 0 Then
                                    measure = "[x10^-" + CStr(zeroCount * 3) + "] " + measure
                                End If
                            End If
                        End If
                        checkVolume(volume, posTask.Name, bgErrors)
                        If SM.Smeta.assignWorkVolumResource AndAlso Not volume = 0 Then
                            ' The work-volume resource is a material resource tagged with the kind
                            ' 0.ОБЪЕМЫ and assigned with the volume as units.
                            Dim asgrWV As Microsoft.Office.Interop.MSProject.Resource = rmLoadSmeta.AddResource(SM.workVolGroupName, SM.workVolGroupName, Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial, 0, "", "", False)
                            If Not asgrWV Is Nothing Then
                                asgrWV.SetField(RB.ResProperties.ResKindFieldId, "0.ОБЪЕМЫ")
                                Try
                                    Dim asgWV As Microsoft.Office.Interop.MSProject.Assignment = posTask.Assignments.Add(posTask.ID, asgrWV.ID, volume)
                                    asgWV.Units = volume
                                Catch ex As Exception
                                    Smeta.ResManager.AddAssignmentCommonCatch(posTask, asgrWV, volume, ex)
                                End Try
                            End If
                        End If
                        ' Volume and unit are also copied into the configured custom fields when
                        ' those are set.
                        If SM.cfWork <> String.Empty Then posTask.SetField(SM.WorkFieldId, volume.ToString)
                        If SM.Smeta.cfWorkVolMeasure.Name <> String.Empty Then posTask.SetField(SM.Smeta.cfWorkVolMeasure.Id, measure)

                        ' Per-task progress applies only outside LoadAll mode and only with a
                        ' worker.
                        If SM.Smeta.resLoadMode = "LoadAll" Or worker Is Nothing Then Exit Select
                        worker.ReportProgress((100 * cnt.tasksCnt) / cnt.tasksTotal, "Считано позиций: " & cnt.tasksCnt.ToString & " из " & cnt.tasksTotal.ToString + vbNewLine)
                    Case -CShort(Smeta.ARPSScheme.RecordType.Task)
                        cnt.lastTaskIsRes = True
                        Dim resPos As Smeta.ARPS.Position = r
                        ixlemex.Log.WriteEntry(resPos.fields, "Task", Smeta.ARPSScheme.Position.FieldNames, "Chapter", False, resPos.Code, resPos.Name)
                        ' A resource position counts as one unit assigned to the current working
                        ' task, so accountResource gets prodVol 1.
                        prodVol = 1
                        Dim posRes As Smeta.ARPS.Resource = New Smeta.ARPS.Resource(resPos, 1)
                        accountResource(subTsk, prodVol, posRes, cnt)
                        cnt.tasksCnt += 1
                        If SM.Smeta.resLoadMode = "LoadAll" Or cnt.worker Is Nothing Then Exit Select
                        cnt.worker.ReportProgress((100 * cnt.tasksCnt) / cnt.tasksTotal, "Считано позиций: " & cnt.tasksCnt.ToString & " из " & cnt.tasksTotal.ToString + vbNewLine)
                    Case Smeta.ARPSScheme.RecordType.Chapter
                        Dim sect As Smeta.ARPS.Chapter = r
                        ixlemex.Log.WriteEntry(sect.fields, "Chapter", Smeta.ARPSScheme.Chapter.FieldNames, "", False, sect.Number, sect.Name)
                        cnt.sectionsCnt += 1
                        taskName = sect.Name
                        Dim sectionTask = DALREBEX_Main.CurPj.Tasks.Add(taskName, ms)
                        ms += 1
                        ' Chapter levels are offset by chapterLevel, and clearing subTsk keeps the
                        ' next chapter's first task from being linked to the previous chapter's
                        ' last task.
                        sectionTask.OutlineLevel = CShort(chapterLevel + sect.Level + 1)
                        currentLevel = sectionTask.OutlineLevel
                        subTsk = Nothing
                        curTask = Nothing
                    Case Smeta.ARPSScheme.RecordType.Coeff
                        ' Coefficients after a resource position are ignored. The base amount is
                        ' picked by what the coefficient applies to, and only the overheads and
                        ' profit types change the counters; other types add nothing.
                        If Not cnt.lastTaskIsRes Then
                            Dim coeff As Smeta.ARPS.Coeff = r
                            Dim CoeffAppliedTo As Double = 0.0
                            Select Case coeff.CoeffApplyesTo
                                Case Smeta.ARPSScheme.CoeffApplyesTo.DirectCosts : CoeffAppliedTo = cnt.posCostWCorr
                                Case Smeta.ARPSScheme.CoeffApplyesTo.BasicSalary : CoeffAppliedTo = cnt.otherSalaryWCorr
                                Case Smeta.ARPSScheme.CoeffApplyesTo.MaterialCost : CoeffAppliedTo = cnt.otherMaterialsWCorr
                                Case Smeta.ARPSScheme.CoeffApplyesTo.MachMechExpl : CoeffAppliedTo = cnt.otherMachineryWCorr
                                Case Smeta.ARPSScheme.CoeffApplyesTo.MachinistSalary : CoeffAppliedTo = cnt.otherMachinistSalaryWCorr
                            End Select
                            Select Case coeff.CoeffType
                                Case Smeta.ARPSScheme.CoeffType.Overheads : cnt.overheads += coeff.Apply(CoeffAppliedTo, False)
                                Case Smeta.ARPSScheme.CoeffType.Profit : cnt.profit += coeff.Apply(CoeffAppliedTo, False)
                            End Select

                        End If
                End Select
            Loop
l2:
            mdl.Close()
l1:
            ' e.Result carries bgErrors back to loadingComplete; after an exception it carries the
            ' exception text instead, which loadingComplete shows as an error.
            If e IsNot Nothing Then e.Result = bgErrors
            AppState.Revert(prevAppState)
        Catch ex As Exception
            ixlemex.Log.WriteException(ex, "")
            AppState.EnableAll()
            If e IsNot Nothing Then e.Result = ex.ToString Else ShowExtError("", ex.ToString)
        End Try
        ' The planning-wizard setting is restored on every path, including after a caught
        ' exception.
        application.DisplayPlanningWizard = displayPlanningWizard
        If e Is Nothing Then
            Return Nothing
        Else
            Return e.Result
        End If
    End Function
    ''' <summary>
    ''' Accounts one resource record against the current task by resLoadMode. NotLoad only adds
    ''' resources that come from positions to the task-as-resource counters (norm price for the
    ''' plain sum, fact price for the corrected one), ByGroups does nothing per resource, and any
    ''' other mode creates an assignment through rmLoadSmeta. A new assignment gets a resource kind
    ''' from the resource type when its resource has none, plus a local norm for its rate.
    ''' </summary>
    Private Sub accountResource(ByVal task As Microsoft.Office.Interop.MSProject.Task, ByVal prodVol As Double, ByRef resInfo As Smeta.ARPS.Resource, ByVal state As Counters)
        prodVol = Math.Abs(prodVol)
        ' Cost is price × rate per volume × |volume|; for example price 200, rate 0.5 and volume 3
        ' give 300.
        Dim NormCost As Double = resInfo.NormPrice * resInfo.RatePerVolume * prodVol
        Dim FactCost As Double = resInfo.FactPrice * resInfo.RatePerVolume * prodVol
        Dim asgn As Microsoft.Office.Interop.MSProject.Assignment = Nothing
        Select Case SM.Smeta.resLoadMode
            Case "NotLoad" : If resInfo.FromTask Then state.taskAsResCost += NormCost : state.taskAsResCostWCorr += resInfo.FactPrice * resInfo.RatePerVolume * prodVol
            Case "ByGroups"
            Case Else : asgn = rmLoadSmeta.AddAssignment(task, prodVol, resInfo)
        End Select
        If asgn IsNot Nothing Then
            ' Only an empty kind is filled; a type other than material, machinery or salary writes
            ' an empty kind.
            If RB.ResProperties.GetKind(asgn.Resource) = "" Then
                Dim resType As String = ""
                Select Case resInfo.TypeId
                    Case Smeta.ARPSScheme.Resource.ETypeId.Material : resType = "2.МАТ"
                    Case Smeta.ARPSScheme.Resource.ETypeId.Machinery : resType = "4.МАШ"
                    Case Smeta.ARPSScheme.Resource.ETypeId.Salary : resType = "3.ТРУД"
                End Select
                asgn.Resource.SetField(RB.ResProperties.ResKindFieldId, resType)
            End If
            AddLocalNorm(task, asgn, SM.workVolGroupName & "_" & resInfo.Code, resInfo.RatePerVolume)
        End If
    End Sub
    ''' <summary>
    ''' Background job that adds estimate resources to the project through rmLoadRes, taking both
    ''' plain resource records and positions that are resources. Material types become material
    ''' resources and all others work resources, priced at the norm price. Only plain resource
    ''' records advance the progress count.
    ''' </summary>
    Private Function loadResources(ByVal path As Object, ByVal worker As ProgressInfo.ProgressReporter, ByVal e As System.ComponentModel.DoWorkEventArgs) As Object
        If DALREBEX_Main.CurPj Is Nothing Then Return Nothing
        Dim calculation As Microsoft.Office.Interop.MSProject.PjCalculation = application.Calculation
        Dim displaySetting As Boolean = application.DisplayPlanningWizard
        Try
            worker.ReportProgress(0, "Инициализация")
            ixlemex.Log.WriteEntry(path, "Smeta", "path", "")
            Dim prevAppState = AppState.Disable(True, True, False)
            application.DisplayPlanningWizard = False
            Dim resTotal As Integer = 0
            ' A file that cannot be counted is reported and the loop is skipped; the GoTo still
            ' reverts the application state.
            If Not Smeta.ARPS.CountResources(path.ToString, resTotal) Then MsgBox("Не удалось открыть смету: " & vbNewLine & path.ToString) : GoTo l1
            Dim resCnt As Integer = 0
            Dim mdl As Smeta.ARPS = New Smeta.ARPS(path.ToString, Nothing)
            Do While True
                ' Cancellation sets e.Cancel, and the file is closed normally after the loop.
                If worker.CancellationPending Then e.Cancel = True : Exit Do
                Dim r As Smeta.ARPSScheme.Record = mdl.ReadNext()
                If r Is Nothing Then Exit Do
                Dim res As Smeta.ARPS.Resource = Nothing
                Select Case r.Type
                    Case Smeta.ARPSScheme.RecordType.Task
                        Dim p As Smeta.ARPS.Position = r
                        If p.PosIsResource Then
                            res = New Smeta.ARPS.Resource(p, 1)
                        End If
                    Case Smeta.ARPSScheme.RecordType.Res
                        res = r
                        ixlemex.Log.WriteEntry(res.fields, "Resource", Smeta.ARPSScheme.Resource.FieldNames, "", False, res.Code, res.Name)
                        resCnt += 1
                        worker.ReportProgress((100 * resCnt) / resTotal, "Считано ресурсов (назначений): " & resCnt.ToString & " из " & resTotal.ToString)
                End Select
                If res IsNot Nothing Then
                    rmLoadRes.AddResource(res.Code, res.Name, IIf(res.TypeId = Smeta.ARPSScheme.Resource.ETypeId.Material, Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeMaterial, Microsoft.Office.Interop.MSProject.PjResourceTypes.pjResourceTypeWork), res.NormPrice, res.TypeName, res.Measure, False)
                End If

            Loop
            mdl.Close()
l1:         AppState.Revert(prevAppState)
        Catch ex As Exception
            AppState.EnableAll()
            ShowExtError("", ex.ToString)
        End Try
        application.DisplayPlanningWizard = displaySetting
        Return Nothing
    End Function
#End Region
    ''' <summary>
    ''' Stores the host application before creating the callbacks and toolbar, because
    ''' creToolBarAndButtons hands it to ToolbarManager; visibility is applied afterwards.
    ''' </summary>
    Public Overrides Function Init() As Boolean
        application = PPInterop.application
        creToolBarAndButtons()
        CheckVisibility()
        Return True
    End Function
    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Интеграция со сметными системами (загрузка смет в формате АРПС)"
        End Get
    End Property

End Class
