''' <summary>
''' Registers two toolbar callbacks that drive visual-column handling for the active Project plan.
''' It owns the VCSettingsPool that those callbacks and CreateAdapter hand to each VCAdapter. The
''' constructor builds the shared DataTypeTable, keyed on its Name column, which VisualColumn checks
''' when a settings row names its data type. The pool starts empty, and LoadSettings refills it from
''' SM.FieldSettings. The update callback runs the adapter's manual update and shows the log on
''' errors; the edit callback shows the settings dialog, reloads settings, then has a fresh adapter
''' read every task's columns while SM.RBMKeepProjCalc is set.
''' </summary>
Friend Class TP_VisualColumns
    Inherits TPModule

#Region "=== V a r i a b l e s ==="
    'Значения подстановки
    Friend Const LinkWithAssn_off As String = "OFF"
    Friend Const LinkWithAssn_wo As String = "WO"
    Friend Const LinkWithAssn_ro As String = "RO"
    Friend Const LinkWithAssn_rw As String = "RW"

    Friend Const LinkMethod_byName As String = "Name"
    Friend Const LinkMethod_byGroupName As String = "Group"

    ''' <summary>
    ''' Localized text; when an OnPeriod cell does not parse as a Boolean, VCSettingsPool treats it
    ''' as True only if it equals OnPeriod_true.
    ''' </summary>
    Friend Shared OnPeriod_true As String = My.Resources.messages.VC_per
    Friend Shared OnPeriod_false As String = My.Resources.strings.ALL

    ''' <summary>
    ''' Shared across instances and filled by the constructor, so VisualColumn's data-type check
    ''' relies on a TP_VisualColumns instance having been constructed first.
    ''' </summary>
    Friend Shared DataTypeTable As New DataTable("DataType")
    Private visColPool As VCSettingsPool
    Private updateVisualColumnsButton As Microsoft.Office.Core.CommandBarButton
    Private editVisualColumnsButton As Microsoft.Office.Core.CommandBarButton
#End Region

#Region "=== P r o p e r t i e s ==="

    Public ReadOnly Property SettingsPool() As VCSettingsPool
        Get
            Return visColPool
        End Get
    End Property

#End Region

#Region "=== C o n s t r u c t o r s ==="
    Private logger As SimpleLogger
    Private modName As String

    Public Sub New()
        visColPool = New VCSettingsPool
        logger = Singleton(Of SimpleLogger).Instance
        modName = My.Resources.strings.GL_mod_vc
        ' The key column takes its name from the LinkMethod_byName text "Name", and
        ' createDataTypeRow writes through the same constant.
        Dim linkMark As DataColumn = DataTypeTable.Columns.Add(LinkMethod_byName, GetType(String))
        DataTypeTable.Columns.Add("LocalName", GetType(String))
        DataTypeTable.Columns.Add("ReadOnly", GetType(Boolean))
        DataTypeTable.PrimaryKey = New DataColumn() {linkMark}
        ' Each row holds a data-type name, its local display name and a ReadOnly flag; of these
        ' six, only Cost and ActualCost are flagged ReadOnly.
        createDataTypeRow("Work", "Трудозатраты", False)
        createDataTypeRow("ActualWork", "Фактические Трудозатраты", False)
        createDataTypeRow("BaselineWork", "Базовые Трудозатраты", False)
        createDataTypeRow("Cost", "Затраты", True)
        createDataTypeRow("ActualCost", "Фактические Затраты", True)
        createDataTypeRow("BaselineCost", "Базовые Затраты", False)
    End Sub
#End Region

#Region "=== B u t t o n   C l i c k   E v e n t s ==="

#Region "Sub UpdateVisualColumnsButtonClick(cbDescr)"
    Private Sub UpdateVisualColumnsButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If PPInterop.application.ActiveProject IsNot Nothing Then
            Try
                ' Clearing first makes HasErrors report only what this update logged, so the log
                ' window opens only when this run produced errors.
                logger.ClearLog()
                Dim adapter As VCAdapter = New VCAdapter(visColPool)
                adapter.UpdateManually()
                If logger.HasErrors() Then
                    logger.Show()
                End If
            Catch ex As System.Exception
                ' Any exception from the adapter is shown to the user rather than propagated out
                ' of the toolbar callback.
                Misc.ShowExtError("", ex.ToString)
            End Try
        End If
    End Sub
#End Region

#Region "Sub EditVisualColumnsButtonClick(cbDescr)"
    Private Sub EditVisualColumnsButtonClick(ByVal cbDescr As CallbackRegistrator.CallbackDescr)
        If PPInterop.application.ActiveProject IsNot Nothing Then
            ' Starts as Nothing so the Catch can pass it to Revert even when the failure came
            ' before Disable ran.
            Dim curState As AppState = Nothing

            Try
                Dim manageVisCols As New ManageVisualColumns
                ' ShowDialog blocks, so the settings reload and the task re-read below run only
                ' after the dialog is closed.
                manageVisCols.ShowDialog()

                curState = AppState.Disable(False, True, True)

                SyneVik.SetCFAliases()
                Modules.VisualColumns.LoadSettings()

                Dim adapter As New VCAdapter(visColPool)
                ' The flag is raised around the calculator copy and the task loop and cleared in
                ' Finally, so an error mid-loop cannot leave it set; such errors are swallowed and
                ' the method goes on to Revert.
                SM.RBMKeepProjCalc = True
                Try
                    SM.RBMProjCalcCopy = New ResourceBudget.ProjectCalculator(PPInterop.application.ActiveProject)
                    For Each t As Microsoft.Office.Interop.MSProject.Task In PPInterop.application.ActiveProject.Tasks
                        adapter.ReadAllVC(t)
                    Next
                Catch
                Finally
                    SM.RBMKeepProjCalc = False
                End Try

                AppState.Revert(curState)
            Catch ex As System.Exception
                AppState.Revert(curState)
                Misc.ShowExtError("", ex.ToString)
            End Try
        End If
    End Sub
#End Region

#End Region

    ''' <summary>
    ''' Adds one row to the shared table; a repeated name violates the primary key and Rows.Add
    ''' throws.
    ''' </summary>
    Private Sub createDataTypeRow(ByVal Name As String, ByVal localName As String, ByVal readOnlyFlg As Boolean)
        Dim tmpRow As DataRow = DataTypeTable.NewRow
        tmpRow(LinkMethod_byName) = Name
        tmpRow("LocalName") = localName
        tmpRow("ReadOnly") = readOnlyFlg
        DataTypeTable.Rows.Add(tmpRow)
    End Sub

#Region "=== M e t h o d s ==="

    Public Sub LoadSettings()
        visColPool.LoadFromSettingsTable(SM.FieldSettings)
    End Sub

    ''' <summary>
    ''' Callers get a new adapter each time, all built over the same pool object, which LoadSettings
    ''' clears and refills in place.
    ''' </summary>
    Public Function CreateAdapter() As VCAdapter
        Return New VCAdapter(visColPool)
    End Function

#Region "Sub AddButtons_UpdateVisualColumns(ByVal toolbar As ToolbarManager)"
    Friend Sub AddButtons_UpdateVisualColumns(ByVal toolbar As ToolbarManager)
        CallbackRegistrator.RegisterCallback("TP_BTN_UPDVISCOLS", AddressOf UpdateVisualColumnsButtonClick, False, False)
    End Sub
#End Region
#Region "Sub AddButtons_EditVisualColumns(ByVal toolbar As ToolbarManager)"
    Friend Sub AddButtons_EditVisualColumns(ByVal toolbar As ToolbarManager)
        CallbackRegistrator.RegisterCallback("TP_BTN_EDITVISCOLS", AddressOf EditVisualColumnsButtonClick, False, False)
    End Sub
#End Region

#Region "Function Init() As Boolean"
    ''' <summary>
    ''' Registers both callbacks and always reports success.
    ''' </summary>
    Public Overrides Function Init() As Boolean
        AddButtons_UpdateVisualColumns(PPInterop.toolbar)
        AddButtons_EditVisualColumns(PPInterop.toolbar)
        Return True
    End Function
#End Region

#End Region

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "Визуальные колонки"
        End Get
    End Property
End Class
