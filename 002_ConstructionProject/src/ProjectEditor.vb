' Shows a form that edits a single PmProject record, either a new one or one loaded by its code,
' and saves it back. The constructor picks the mode: an empty code starts a new record, and an
' unknown code creates and saves the record at once. It also builds the reusable pickers for
' location and scale. Load binds or copies the record into the controls and then fills the
' extended properties, either from custom fields of the open Microsoft Project document or from a
' ProjectProperties object. bSave_Click copies the controls back in the opposite direction, writes
' ProjectProperties first, and only then saves the database record.
Imports System.Linq
Imports UltraXLS
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject

Public Class ProjectEditor

    ''' <summary>
    ''' Only Project and Reference are ever tested; Other, the default, takes the branches with no
    ''' open document and no extended properties.
    ''' </summary>
    Public Enum OpenedFrom
        Project = 0
        Reference = 1
        Other = 2
    End Enum

    ''' <summary>
    ''' The constructor, Load and Save branch on this value; the constructor takes it as mode.
    ''' </summary>
    Public openFrom As OpenedFrom = OpenedFrom.Other

    ''' <summary>
    ''' Set only by the constructor, when a code that was not found is saved at once and that Save
    ''' returns False.
    ''' </summary>
    Public failedtoSave As Boolean = False

    ''' <summary>
    ''' The open Microsoft Project document. It is set only in Project mode when DALREBEX_Main.CurPj
    ''' exists, and GetProjectProperties reads custom fields from it only while it is not Nothing.
    ''' </summary>
    Private _pj As MSProject.Project
    Private _project As New PmProject
    ''' <summary>
    ''' Stays Nothing unless the editor runs in Project mode with an open document or in Reference
    ''' mode, and every use of it checks for Nothing first.
    ''' </summary>
    Private _activeProjProperties As ProjectProperties
    ''' <summary>
    ''' The code the editor was opened with. Save uses it to find the existing row, and bSave_Click
    ''' compares it against the bound Code to detect a rename.
    ''' </summary>
    Private _oldCode As String = Nothing
    ''' <summary>
    ''' True only when the editor was opened without a code, or when the user agrees to save a
    ''' changed code as a new record.
    ''' </summary>
    Private _isNew As Boolean

    ''' <summary>
    ''' Built once and reused for every pick. Its first control must be the grid, because
    ''' dgvLocation_DoubleClick casts Controls(0) back to UniversalGridControl.
    ''' </summary>
    Private _fLocationSelect As Form = New Form With {
        .Size = New Size(500, 300),
        .MinimumSize = New Size(500, 300),
        .MinimizeBox = False,
        .MaximizeBox = False,
        .ShowIcon = False,
        .Text = My.Resources.strings.PmLocation_Select,
        .StartPosition = FormStartPosition.CenterParent
    }
    ''' <summary>
    ''' Same pattern as the location dialog; dgvScale_DoubleClick relies on the grid being
    ''' Controls(0).
    ''' </summary>
    Private _fScaleSelect As Form = New Form With {
        .Size = New Size(500, 300),
        .MinimumSize = New Size(500, 300),
        .MinimizeBox = False,
        .MaximizeBox = False,
        .ShowIcon = False,
        .Text = My.Resources.strings.PmScale_Select,
        .StartPosition = FormStartPosition.CenterParent
    }

    Private _ugSTM As UniversalGridControl
    ''' <summary>
    ''' Turns an SObject id into the name and code shown in tbSTM, both in Load and after a pick in
    ''' bSetSTM_Click.
    ''' </summary>
    Private spAdapter As dsSmetaSSTableAdapters.SPAdapter


    ''' <summary>
    ''' Builds the record before the form loads, because Load binds to _project. Any failure is
    ''' shown to the user and the form is still returned, so the caller cannot tell from here that
    ''' construction failed.
    ''' </summary>
    Public Sub New(Optional ByVal projectCode As String = Nothing, Optional ByVal mode As OpenedFrom = OpenedFrom.Other)
        InitializeComponent()
        openFrom = mode
        Try
            If String.IsNullOrEmpty(projectCode) Then
                _isNew = True
                ' A new record started from an open document takes that document's name as its
                ' default name.
                If ((openFrom = OpenedFrom.Project) And (DALREBEX_Main.CurPj IsNot Nothing)) Then
                    _pj = DALREBEX_Main.CurPj
                    _project.Name = _pj.Name
                Else
                    _project.Name = String.Empty
                End If
            Else
                _oldCode = projectCode
                ' A returned object with an empty Code is treated as "no such record" in the check
                ' below.
                _project = PmProject.GetByCode(projectCode)

                ' Seeds the missing record from the given code, plus the active document's name,
                ' path and status in Project mode, and inserts it right away with isNew True and
                ' an empty old code.
                If String.IsNullOrEmpty(_project.Code) Then
                    _project.Code = projectCode
                    If openFrom = OpenedFrom.Project Then
                        _project.Name = PPInterop.application.ActiveProject.Name
                        _project.FilePath = PPInterop.application.ActiveProject.FullName
                        Dim pjProps As New ProjectProperties(PPInterop.application.ActiveProject)
                        _project.Status = pjProps.Status
                    Else
                        _project.Name = String.Empty
                        _project.FilePath = String.Empty
                    End If
                    ' _isNew stays False, so the form's own Save later treats this freshly
                    ' inserted row as existing under projectCode.
                    failedtoSave = Not _project.Save(True, "")
                End If
            End If


            ' The double-click handler below looks for a column whose DataPropertyName equals the
            ' grid's CodeField; if that column is missing it warns and selects nothing.
            Dim wthLocation As New UniversalGridControl("pm.Location_Select", "Код") With {
            .Dock = DockStyle.Fill
            }
            wthLocation.dgv.AutoResizeColumns()
            AddHandler wthLocation.dgv.DoubleClick, AddressOf dgvLocation_DoubleClick
            _fLocationSelect.Controls.Add(wthLocation)
            Dim wthScale As New UniversalGridControl("pm.Scale_Select", "Код") With {
            .Dock = DockStyle.Fill
            }
            AddHandler wthScale.dgv.DoubleClick, AddressOf dgvScale_DoubleClick
            _fScaleSelect.Controls.Add(wthScale)

            ' стм
            _ugSTM = New UniversalGridControl("ss.SObjects_Select", "Ид.")
            ' Shows the SObjects rows as a tree keyed by CodeOutline, with the name column as the
            ' node text.
            _ugSTM.CreateParentChildHierarchy("CodeOutline", "Наименование")
            _ugSTM.Dock = DockStyle.Fill

            ' Uses the shared connection from UltraXLS.CommonMisc, so this form opens no
            ' connection of its own.
            spAdapter = New dsSmetaSSTableAdapters.SPAdapter With {
                .Connection = UltraXLS.CommonMisc.db
            }


        Catch ex As Exception
            Misc.ShowExtError(ex.Message, ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' DateTimePicker.Value throws when the date lies outside MinDate and MaxDate. An unset Date
    ''' (year 1) is below the default MinDate of 1753, so the exception is swallowed and the picker
    ''' keeps its current value.
    ''' </summary>
    Private Sub InitDtp(ByVal dtp As DateTimePicker, ByVal d As Date)
        Try
            dtp.Value = d
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Code, name, location and scale are two-way bindings, so typing in tbCode changes
    ''' _project.Code directly. Every other field is copied by hand here and copied back by hand in
    ''' bSave_Click.
    ''' </summary>
    Private Sub ProjectEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Основные 
        tbCode.DataBindings.Add("Text", _project, "Code")
        tbName.DataBindings.Add("Text", _project, "Name")
        tbLocation.DataBindings.Add("Text", _project, "LocationName")
        tbScale.DataBindings.Add("Text", _project, "ScaleName")
        Dim strKODHCHOMCE As String = String.Empty
        ' Расширение проекта
        If ((openFrom = OpenedFrom.Project) And (DALREBEX_Main.CurPj IsNot Nothing)) Then
            ' проект msp запущен из проводника (изнутри таск пед)
            _pj = DALREBEX_Main.CurPj
            ' The status shown comes from the document's properties, not from the database record.
            _activeProjProperties = New ProjectProperties(_pj)
            strKODHCHOMCE = _activeProjProperties.Status
        Else
            ' In Reference mode the properties are loaded by project code and every extended field
            ' is locked. bSave_Click writes properties only in Project mode, so edits here would
            ' never be stored anyway.
            If openFrom = OpenedFrom.Reference Then
                ' запущен из справочника проектов. Устанавливаем здесь, чтобы не приходилось перебирать при pj.Type. Ускорим
                _activeProjProperties = New ProjectProperties(_project.Code)
                SetActiveProjPropertiesReadOnly() ' Установим только для чтения все расширение проекта
            End If
            ' The status controls stay visible only in Project mode with an open document, which
            ' is also the only mode in which bSave_Click writes Status.
            tbStatus.Visible = False
            lStatus.Visible = tbStatus.Visible
            bSetStatus.Visible = tbStatus.Visible

        End If
        ' CStr renders an unset number as "0", which bSave_Click then parses back as 0.
        tbSiteNo.Text = CStr(_project.SiteNo)
        tbCipherNo.Text = CStr(_project.CipherNo)

        tbStatus.Text = strKODHCHOMCE
        ' Расширеные свойства 
        tbDirection.Text = _project.Direction
        tbType.Text = _project.Type
        tbText1.Text = _project.Text1
        tbText2.Text = _project.Text2
        tbText3.Text = _project.Text3
        tbText4.Text = _project.Text4
        tbText5.Text = _project.Text5
        tbNum1.Text = CStr(_project.Number1)
        tbNum2.Text = CStr(_project.Number2)
        tbNum3.Text = CStr(_project.Number3)
        tbNum4.Text = CStr(_project.Number4)
        tbNum5.Text = CStr(_project.Number5)
        ' Дата 
        InitDtp(dtpDate1, _project.Date1)
        InitDtp(dtpDate2, _project.Date2)
        InitDtp(dtpDate3, _project.Date3)
        InitDtp(dtpDate4, _project.Date4)
        InitDtp(dtpDate5, _project.Date5)

        Dim name As New String(String.Empty)
        Dim ssCode As New String(String.Empty)
        Dim parentId As New String(String.Empty)
        Dim lvl As Integer = -1
        Dim count As Integer = 0
        Dim inputIdsStr As String = String.Empty
        Dim strError As String = String.Empty
        ' The adapter fills name and code through ByRef arguments. Any failure is ignored and
        ' leaves both empty, so tbSTM then shows only a line break.
        Try
            spAdapter.SObjects_GetSObjectNameAndCode(_project.SObjectId, name, ssCode, parentId, lvl, count, inputIdsStr, strError)
        Catch ex As Exception
        End Try
        tbSTM.Text = $"{name}{vbNewLine}{ssCode}"
        ' Called last, after the mode branch above has set _pj and _activeProjProperties, because
        ' it decides its source from those two fields.
        GetProjectProperties()
    End Sub

    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bSave_Click(sender As Object, e As EventArgs) Handles bSave.Click

        ' A new record cannot be saved without a code; an existing one can never reach this state
        ' because its code came from the constructor.
        If _isNew And String.IsNullOrEmpty(_project.Code) Then
            Misc.WarningMsg(My.Resources.messages.Pm_CodeIsEmpty)
            Exit Sub
        End If

        ' Because tbCode is bound, any edit of the code shows up here as a difference from
        ' _oldCode. The user chooses between saving under the new code (Yes), reverting (No) or
        ' abandoning the save (Cancel).
        If Not _isNew And _oldCode <> _project.Code Then
            Select Case MessageBox.Show(My.Resources.messages.Pm_ChangeCode, My.Resources.strings.TurboPlanner, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                Case DialogResult.Yes
                    ' Yes turns the save into an insert under the new code; _oldCode is still
                    ' passed to Save below.
                    _project.Code = tbCode.Text
                    _isNew = True
                Case DialogResult.No
                    ' Если пользователь не хотет сохранять новый вариант кода, то возвращаем старый
                    _project.Code = _oldCode
                    _oldCode = Nothing
                Case DialogResult.Cancel
                    Exit Sub
            End Select
        End If

        ' Text that is not numeric keeps the previous value, for example "12a" leaves SiteNo
        ' unchanged. CInt rounds "2.5" to 2 by banker's rounding.
        If IsNumeric(tbSiteNo.Text) Then _project.SiteNo = CInt(tbSiteNo.Text)
        If IsNumeric(tbCipherNo.Text) Then _project.CipherNo = CInt(tbCipherNo.Text)

        _project.Direction = tbDirection.Text
        _project.Type = tbType.Text

        _project.Text1 = tbText1.Text
        _project.Text2 = tbText2.Text
        _project.Text3 = tbText3.Text
        _project.Text4 = tbText4.Text
        _project.Text5 = tbText5.Text

        ' CDbl parses with the current culture, so the decimal separator must match the culture's
        ' setting.
        If IsNumeric(tbNum1.Text) Then _project.Number1 = CDbl(tbNum1.Text)
        If IsNumeric(tbNum2.Text) Then _project.Number2 = CDbl(tbNum2.Text)
        If IsNumeric(tbNum3.Text) Then _project.Number3 = CDbl(tbNum3.Text)
        If IsNumeric(tbNum4.Text) Then _project.Number4 = CDbl(tbNum4.Text)
        If IsNumeric(tbNum5.Text) Then _project.Number5 = CDbl(tbNum5.Text)

        ' Dates are always taken from the pickers, so a date that InitDtp could not show is saved
        ' as the picker's own value.
        _project.Date1 = dtpDate1.Value
        _project.Date2 = dtpDate2.Value
        _project.Date3 = dtpDate3.Value
        _project.Date4 = dtpDate4.Value
        _project.Date5 = dtpDate5.Value

        ' Only Project mode records the active document's full path; every other mode clears
        ' FilePath on each save.
        If openFrom = OpenedFrom.Project Then
            _project.FilePath = PPInterop.application.ActiveProject.FullName
        Else
            _project.FilePath = String.Empty
        End If

        ' Document properties are written before the database save. If writing them fails, the
        ' method returns before Save and the database keeps its old values.
        If openFrom = OpenedFrom.Project AndAlso _activeProjProperties IsNot Nothing Then
            _activeProjProperties.Status = tbStatus.Text
            Try
                SetProjectProperties()
            Catch ex As Exception
                Misc.ShowExtError(ex.Message, ex.ToString)
                Exit Sub
            End Try
        End If

        ' If Save returns False the form stays open, so the user can correct the data and try
        ' again.
        If _project.Save(_isNew, _oldCode) Then
            If openFrom = OpenedFrom.Project AndAlso _activeProjProperties IsNot Nothing Then
                ' The code is written to the document only after the row is stored, which keeps
                ' the document from pointing at a code that was never saved.
                _activeProjProperties.Code = _project.Code
            End If
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Takes the code from the current row, loads that location, stores its code in the record and
    ''' shows its name. The name is written to tbLocation.Text directly rather than through the
    ''' bound LocationName.
    ''' </summary>
    Private Sub dgvLocation_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim wthGrid As UniversalGridControl = DirectCast(_fLocationSelect.Controls(0), UniversalGridControl)
            'No code column
            If Not wthGrid.dgv.Columns.Cast(Of DataGridViewColumn)().Any(Function(column) column.DataPropertyName = wthGrid.CodeField) Then
                Misc.WarningMsg(My.Resources.messages.Pm_NotCodeColumn)
                Exit Sub
            End If

            Dim curRow As DataGridViewRow = wthGrid.dgv.CurrentRow
            ' A double-click on the header area can leave no current row, which selects nothing.
            If curRow Is Nothing Then Exit Sub

            Dim g As PmLocation = New PmLocation

            ' GetByCode fills this instance in place; its Code and Name are read just below.
            g.GetByCode(CStr(curRow.Cells(wthGrid.CodeField).Value))

            _project.Location = g.Code
            tbLocation.Text = g.Name

            _fLocationSelect.Close()
        Catch ex As Exception
            ' Any failure is shown with only the full exception text, and the picker stays open.
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors dgvLocation_DoubleClick, with PmScale writing _project.Scale and tbScale.
    ''' </summary>
    Private Sub dgvScale_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim wthGrid As UniversalGridControl = DirectCast(_fScaleSelect.Controls(0), UniversalGridControl)
            'No code column
            If Not wthGrid.dgv.Columns.Cast(Of DataGridViewColumn)().Any(Function(column) column.DataPropertyName = wthGrid.CodeField) Then
                Misc.WarningMsg(My.Resources.messages.Pm_NotCodeColumn)
                Exit Sub
            End If

            Dim curRow As DataGridViewRow = wthGrid.dgv.CurrentRow
            If curRow Is Nothing Then Exit Sub

            Dim g As PmScale = New PmScale

            g.GetByCode(CStr(curRow.Cells(wthGrid.CodeField).Value))

            _project.Scale = g.Code
            tbScale.Text = g.Name

            _fScaleSelect.Close()
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Sub bSetLocation_Click(sender As Object, e As EventArgs) Handles bSetLocation.Click
        _fLocationSelect.ShowDialog()
    End Sub

    Private Sub bSetScale_Click(sender As Object, e As EventArgs) Handles bSetScale.Click
        _fScaleSelect.ShowDialog()
    End Sub

    Private Sub bSetSTM_Click(sender As Object, e As EventArgs) Handles bSetSTM.Click
        ' Opens the SObject reference read-only with the current id preselected. On OK it resolves
        ' and shows the chosen object, and here a failure of the adapter call is not caught.
        Using sr As New STM_Reference
            sr.ReadOnly = True
            sr.SelectedId = _project.SObjectId
            sr.Text = String.Format(My.Resources.strings.STMReference_SelectLevel)
            sr.StartPosition = FormStartPosition.CenterParent
            sr.Size = New Size(850, 550)
            If sr.ShowDialog() = DialogResult.OK Then
                Dim res = sr.SelectedId
                Dim name As New String(String.Empty)
                Dim ssCode As New String(String.Empty)
                Dim parentId As New String(String.Empty)
                Dim lvl As Integer = -1
                Dim count As Integer = 0
                Dim inputIdsStr As String = String.Empty
                Dim strError As String = String.Empty
                spAdapter.SObjects_GetSObjectNameAndCode(res, name, ssCode, parentId, lvl, count, inputIdsStr, strError)
                tbSTM.Text = $"{name}{vbNewLine}{ssCode}"
                ' The id is assigned only when it differs, so confirming the same selection leaves
                ' the record untouched.
                If Not _project.SObjectId.Equals(res) Then
                    _project.SObjectId = res
                End If
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Changes only tbStatus. The value reaches the document's properties only when bSave_Click
    ''' runs in Project mode.
    ''' </summary>
    Private Sub bSetStatus_Click(sender As Object, e As EventArgs) Handles bSetStatus.Click
        ' Выводим справочник кодов ХСОМС 
        Using wthStatusReference As New StatusReference With {
            .SelectedStatus = tbStatus.Text,
            .Size = New Size(500, 300),
            .MinimumSize = New Size(500, 300),
            .MinimizeBox = False,
            .MaximizeBox = False,
            .ShowIcon = False,
            .Text = My.Resources.strings.PM_StatusHeader,
            .StartPosition = FormStartPosition.CenterParent
        }

            If wthStatusReference.ShowDialog() = DialogResult.OK Then
                tbStatus.Text = wthStatusReference.SelectedStatus ' Обновим здесь код хсомс
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Copies the extended-property controls into _activeProjProperties, and does nothing when
    ''' there is none. Any exception goes back to bSave_Click, which shows it and cancels the save.
    ''' </summary>
    Private Sub SetProjectProperties()
        Try
            Dim d As Double
            If _activeProjProperties IsNot Nothing Then
                _activeProjProperties.Customer = tbCustomer.Text
                _activeProjProperties.Phase = tbPhase.Text
                _activeProjProperties.City = tbCity.Text
                _activeProjProperties.Address = tbAddress.Text
                _activeProjProperties.Floors = tbFloors.Text
                _activeProjProperties.NumberOfStages = tbStages.Text
                _activeProjProperties.LandArea = tbLandArea.Text
                _activeProjProperties.TotalArea = tbTotalArea.Text
                _activeProjProperties.CommercialArea = tbCommercialArea.Text
                ' Stored as a fixed yyyy-MM-dd string, which Date.TryParse in GetProjectProperties
                ' reads back.
                _activeProjProperties.PlannedFinish = DatePickerPlannedFinish.Value.ToString("yyyy-MM-dd")
                ' A cost that does not parse, such as "abc", leaves the stored PlannedCost
                ' unchanged.
                If Double.TryParse(tbPlannedCost.Text, d) Then
                    _activeProjProperties.PlannedCost = d.ToString
                End If
                _activeProjProperties.SiteManager = tbSiteManager.Text
                _activeProjProperties.Administrator = tbAdministrator.Text
                _activeProjProperties.EngineerQA = tbEngineerQA.Text
                _activeProjProperties.Accountant = tbAccountant.Text
                _activeProjProperties.CostManager = tbCostManager.Text
                _activeProjProperties.Lawyer = tbLawyer.Text
                _activeProjProperties.Scheduler = tbScheduler.Text

                _activeProjProperties.SalesManager = tbSalesManager.Text
                _activeProjProperties.Financier = tbFinancier.Text
                _activeProjProperties.GIP = tbGIP.Text
                _activeProjProperties.GIPZB = tbGIPZB.Text
            End If
        Catch exMain As Exception
            Throw
        End Try
    End Sub


    ''' <summary>
    ''' Fills the extended fields from the open document's project summary task when the project
    ''' type is one of the three listed. Otherwise it falls back to the values held by
    ''' _activeProjProperties.
    ''' </summary>
    Private Sub GetProjectProperties()
        If _activeProjProperties Is Nothing Then Exit Sub
        If _pj IsNot Nothing Then
            ' Other project types and a missing document skip to the ProjectProperties fallback
            ' below.
            If _pj.Type = PjProjectType.pjProjectTypeEnterpriseCheckedOut OrElse
                    _pj.Type = PjProjectType.pjProjectTypeEnterpriseReadOnly OrElse
                    _pj.Type = PjProjectType.pjProjectTypeNonEnterprise Then
                Dim pi As Long
                Try
                    ' Each field is looked up by its display name. If the lookup or the read
                    ' throws, usually because the field does not exist, the control is left
                    ' editable. On success it shows the document's value read-only.
                    pi = _pj.Application.FieldNameToFieldConstant("Замовник", PjFieldType.pjTask)
                    tbCustomer.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbCustomer.ReadOnly = True
                Catch ex As Exception
                    tbCustomer.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Етап", PjFieldType.pjTask)
                    tbPhase.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbPhase.ReadOnly = True
                Catch ex As Exception
                    tbPhase.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Місто", PjFieldType.pjTask)
                    tbCity.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbCity.ReadOnly = True
                Catch ex As Exception
                    tbCity.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Адреса", PjFieldType.pjTask)
                    tbAddress.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbAddress.ReadOnly = True
                Catch ex As Exception
                    tbAddress.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Поверховість", PjFieldType.pjTask)
                    tbFloors.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbFloors.ReadOnly = True
                Catch ex As Exception
                    tbFloors.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("К-ть черг", PjFieldType.pjTask)
                    tbStages.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbStages.ReadOnly = True
                Catch ex As Exception
                    tbStages.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Площа ділянки, га", PjFieldType.pjTask)
                    tbLandArea.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbLandArea.ReadOnly = True
                Catch ex As Exception
                    tbLandArea.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Загальна площа м2", PjFieldType.pjTask)
                    tbTotalArea.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbTotalArea.ReadOnly = True
                Catch ex As Exception
                    tbTotalArea.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Комерційна площа м2", PjFieldType.pjTask)
                    tbCommercialArea.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbCommercialArea.ReadOnly = True
                Catch ex As Exception
                    tbCommercialArea.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Заявлена дата вводу в експлуатацію", PjFieldType.pjTask)
                    ' CDate fails on a value that is not a date, and that failure leaves the
                    ' picker enabled with its previous value.
                    DatePickerPlannedFinish.Value = CDate(_pj.ProjectSummaryTask.GetField(pi))
                    DatePickerPlannedFinish.Enabled = False
                Catch ex As Exception
                    DatePickerPlannedFinish.Enabled = True
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Планова собівартість", PjFieldType.pjTask)
                    tbPlannedCost.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbPlannedCost.ReadOnly = True
                Catch ex As Exception
                    tbPlannedCost.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Начальник дільниці", PjFieldType.pjTask)
                    tbSiteManager.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbSiteManager.ReadOnly = True
                Catch ex As Exception
                    tbSiteManager.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Адміністратор", PjFieldType.pjTask)
                    tbAdministrator.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbAdministrator.ReadOnly = True
                Catch ex As Exception
                    tbAdministrator.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Інженер ВТВ", PjFieldType.pjTask)
                    tbEngineerQA.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbEngineerQA.ReadOnly = True
                Catch ex As Exception
                    tbEngineerQA.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Бухгалтер", PjFieldType.pjTask)
                    tbAccountant.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbAccountant.ReadOnly = True
                Catch ex As Exception
                    tbAccountant.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Кошторисник 1", PjFieldType.pjTask)
                    tbCostManager.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbCostManager.ReadOnly = True
                Catch ex As Exception
                    tbCostManager.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Юрист", PjFieldType.pjTask)
                    tbLawyer.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbLawyer.ReadOnly = True
                Catch ex As Exception
                    tbLawyer.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Планувальник", PjFieldType.pjTask)
                    tbScheduler.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbScheduler.ReadOnly = True
                Catch ex As Exception
                    tbScheduler.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Менеджер з продажу", PjFieldType.pjTask)
                    tbSalesManager.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbSalesManager.ReadOnly = True
                Catch ex As Exception
                    tbSalesManager.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("Фінансовий контролер", PjFieldType.pjTask)
                    tbFinancier.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbFinancier.ReadOnly = True
                Catch ex As Exception
                    tbFinancier.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("ГІП", PjFieldType.pjTask)
                    tbGIP.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbGIP.ReadOnly = True
                Catch ex As Exception
                    tbGIP.ReadOnly = False
                End Try

                Try
                    pi = _pj.Application.FieldNameToFieldConstant("ГІП З/Б", PjFieldType.pjTask)
                    tbGIPZB.Text = _pj.ProjectSummaryTask.GetField(pi)
                    tbGIPZB.ReadOnly = True
                Catch ex As Exception
                    tbGIPZB.ReadOnly = False
                End Try
                ' When read from the document, the fields are not overwritten with the stored
                ' ProjectProperties values.
                Exit Sub
            End If

        End If
        ' Used in Reference mode and for documents whose type is not listed above; the read-only
        ' state of the controls is not changed here.
        Try

            tbCustomer.Text = _activeProjProperties.Customer
            tbPhase.Text = _activeProjProperties.Phase
            tbCity.Text = _activeProjProperties.City
            tbAddress.Text = _activeProjProperties.Address
            tbFloors.Text = _activeProjProperties.Floors
            tbStages.Text = _activeProjProperties.NumberOfStages
            tbLandArea.Text = _activeProjProperties.LandArea
            tbTotalArea.Text = _activeProjProperties.TotalArea
            tbCommercialArea.Text = _activeProjProperties.CommercialArea

            Dim dProj As Date
            ' A missing or unparsable stored date leaves the picker at its current value.
            If Date.TryParse(_activeProjProperties.PlannedFinish, dProj) Then
                DatePickerPlannedFinish.Value = dProj
            End If

            Dim dbl As Double
            ' The cost is reformatted through Double, so in a culture that uses a point as the
            ' separator "1500.50" is shown as "1500.5". Text that does not parse leaves
            ' tbPlannedCost as it was.
            If Double.TryParse(_activeProjProperties.PlannedCost, dbl) Then
                tbPlannedCost.Text = dbl.ToString
            End If
            tbSiteManager.Text = _activeProjProperties.SiteManager
            tbAdministrator.Text = _activeProjProperties.Administrator
            tbEngineerQA.Text = _activeProjProperties.EngineerQA
            tbAccountant.Text = _activeProjProperties.Accountant
            tbCostManager.Text = _activeProjProperties.CostManager
            tbLawyer.Text = _activeProjProperties.Lawyer
            tbScheduler.Text = _activeProjProperties.Scheduler

            tbSalesManager.Text = _activeProjProperties.SalesManager
            tbFinancier.Text = _activeProjProperties.Financier
            tbGIP.Text = _activeProjProperties.GIP
            tbGIPZB.Text = _activeProjProperties.GIPZB

        Catch exMain As Exception
            ' Any failure is swallowed, and the fields filled before it keep their new values.
            Dim ex As Exception = exMain
        End Try
    End Sub
    ''' <summary>
    ''' Locks the same set of controls that GetProjectProperties fills. In Reference mode _pj is
    ''' Nothing, so the fallback path fills them and they stay locked.
    ''' </summary>
    Private Sub SetActiveProjPropertiesReadOnly()
        tbCustomer.ReadOnly = True
        tbPhase.ReadOnly = True
        tbCity.ReadOnly = True
        tbAddress.ReadOnly = True
        tbFloors.ReadOnly = True
        tbStages.ReadOnly = True
        tbLandArea.ReadOnly = True
        tbTotalArea.ReadOnly = True
        tbCommercialArea.ReadOnly = True
        DatePickerPlannedFinish.Enabled = False
        tbPlannedCost.ReadOnly = True
        tbSiteManager.ReadOnly = True
        tbAdministrator.ReadOnly = True
        tbEngineerQA.ReadOnly = True
        tbAccountant.ReadOnly = True
        tbCostManager.ReadOnly = True
        tbLawyer.ReadOnly = True
        tbScheduler.ReadOnly = True

        tbSalesManager.ReadOnly = True
        tbFinancier.ReadOnly = True
        tbGIP.ReadOnly = True
        tbGIPZB.ReadOnly = True
    End Sub
End Class
