' Office ribbon extensibility for the add-in. Office calls GetCustomUI for the ribbon XML and then
' ribbonLoaded, which stores the IRibbonUI in the shared myRibbon. Office then calls the public
' callbacks by name to get labels, screentips, images and visibility for each control id. Actions
' either go to CallbackRegistrator or open task forms for the active Project cell. The shared
' hideRibbon flag is checked first by each visibility callback, so once HideTurbo sets it and
' invalidates, those controls report hidden.
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core
Imports psiinterop
Imports MSProject = Microsoft.Office.Interop.MSProject

<ComVisible(True)>
Public Class Ribbon
	Implements Microsoft.Office.Core.IRibbonExtensibility

	''' <summary>
	''' Set only by ribbonLoaded and stays Nothing until Office has loaded the ribbon.
	''' </summary>
	Public Shared myRibbon As IRibbonUI
	Private Shared hideRibbon As Boolean = False

	''' <summary>
	''' Needs ribbonLoaded to have run, because myRibbon is used without a Nothing check here.
	''' Invalidate makes Office re-query every callback, and the visibility callbacks then see
	''' hideRibbon and return False.
	''' </summary>
	Public Shared Sub HideTurbo()
		hideRibbon = True
		SM.SilenceMode = True
		myRibbon.Invalidate()
	End Sub

#Region "Форма ленты"

	''' <summary>
	''' The same resource XML is returned for every RibbonID.
	''' </summary>
	Public Function GetCustomUI(RibbonID As String) As String Implements Microsoft.Office.Core.IRibbonExtensibility.GetCustomUI

		Dim path As String
		path = My.Resources.customUI
		Return path
	End Function

	''' <summary>
	''' Does nothing if the ribbon has not loaded yet, so it can be called at any time.
	''' </summary>
	Friend Shared Sub Ribbon_InvalidateControl(id As String)
		If Not myRibbon Is Nothing Then
			myRibbon.InvalidateControl(id)
		End If
	End Sub

	Public Sub Ribbon_OnAction(ByVal control As IRibbonControl)
		CallbackRegistrator.OnAction(control.Id)
	End Sub

	Public Sub ribbonLoaded(ByVal ribbon As Microsoft.Office.Core.IRibbonUI)
		myRibbon = ribbon
	End Sub

#End Region

#Region "Динамические функции вкладок"

	Public Function Ribbon_GetImage(ByVal control As Microsoft.Office.Core.IRibbonControl) As stdole.IPictureDisp
		Return ImageAxHost.Image_Convert(control.Id)
	End Function

	''' <summary>
	''' Looks up a localized string keyed by the control id and falls back to the id itself. For
	''' example, an id with no resource entry shows its raw id as the label.
	''' </summary>
	Public Function Ribbon_GetLabel(ByVal control As IRibbonControl) As String
		Dim result As String = My.Resources.strings.ResourceManager.GetString(control.Id, My.Resources.strings.Culture)
		result = CStr(IIf(result Is Nothing, control.Id, result))

		Return result
	End Function

	''' <summary>
	''' Tries the id plus "_screentip" (for example "TP_BTN_LOG_screentip"). If that is missing it
	''' reuses the label, which can itself fall back to the bare id.
	''' </summary>
	Public Function Ribbon_GetScreentip(ByVal control As IRibbonControl) As String
		Dim result As String = My.Resources.strings.ResourceManager.GetString(control.Id & "_screentip", My.Resources.strings.Culture)
		result = CStr(IIf(result Is Nothing, Ribbon_GetLabel(control), result))

		Return result
	End Function

	''' <summary>
	''' Visibility is settled in two passes. The first hides server-only controls when no Project
	''' Server URI is set. The second lets specific ids override that result, while ids under Case
	''' Else keep it. For example, "TP_BTN_PUBLISH" in local mode stays hidden, but "TPSmeta" takes
	''' TP_Smeta.Visible whatever the server setting.
	''' </summary>
	Public Function Ribbon_GetVisible(ByVal control As Microsoft.Office.Core.IRibbonControl) As Boolean

		If hideRibbon Then Return False
		Dim visible As Boolean = True
		'Отключаем на локальном режиме файловые функции
		If PSI.PROJECT_SERVER_URI = "" Then
			Select Case control.Id
				Case "RBN_Deliverables", "TP_BTN_PUBLISH", "TP_BTN_OPTIMIZETEMPL"
					visible = False
				Case Else
					visible = True
			End Select
		Else
			visible = True
		End If

		Select Case control.Id
			Case "TPSmeta"
				visible = TP_Smeta.Visible

			Case "TPResourceBudget", "TPResources"
				visible = False

			Case "TP_BTN_LOG"
				' The log button is only shown when a settings store exists and its
				' "showLogsOnRibbon" flag is set. It defaults to hidden.
				If SM.settingsStoreManager IsNot Nothing Then
					visible = SM.settingsStoreManager.GetBool("showLogsOnRibbon", False)
				Else
					visible = False
				End If

			Case "TPUltra"
				visible = SM.UltraVisible
			' Only non-admins have these hidden. Admins keep the first pass's value.
			Case "STMReference", "SRV_Users"
				If DBSynch.CurrUserIsAdmin() = False Then
					visible = False
				End If
			Case "RBN_UltraOther", "RBN_UltraRL",
				 "SmetaSS"
				visible = False
			Case "SmetaSSGoToSmeta", "SmetaSSGoToSmetaTC", "SmetaSSFixSTMNode", "SmetaSSFixSTMNodeTC", "SmetaSSUploadToKROSS", "SmetaUploadFact"
				visible = ConstructionProject.Smeta.SmetaSS.MenuVisible(control.Id)
			Case "SmetaSSInsertSmetaSubproject"
				visible = SM.IsTestEnv
			Case Else

		End Select

		Return visible
	End Function

#End Region

#Region "Функции выбора пользователя"

	''' <summary>
	''' The user drop-down lists SM.UserList in order, so an item index maps straight onto a list
	''' index.
	''' </summary>
	Public Function Ribbon_GetItemCount(ctl As IRibbonControl) As Integer
		Return SM.UserList.Count
	End Function

	Public Function Ribbon_GetItemLabel(ctl As IRibbonControl, Index As Integer) As String
		Return SM.UserList(Index).Login
	End Function

	''' <summary>
	''' If no login matches the current user, the loop ends without Return and VB yields the Integer
	''' default 0, which selects the first entry.
	''' </summary>
	Public Function Ribbon_GetSelectedItemIndex(ctl As IRibbonControl) As Integer
		Dim i As Integer
		For i = 0 To SM.UserList.Count - 1
			If SM.UserList(i).Login = SM.CurrentUser.Login Then
				Return i
			End If
		Next
	End Function

	''' <summary>
	''' User switching only works in local mode. Picking the current user again does nothing.
	''' </summary>
	Public Sub OnSelectItem(ctl As IRibbonControl, selectedId As String, selectedIndex As Integer)
		If WebServiceManager.CheckLocalMode() Then
			If SM.UserList(selectedIndex).Login = SM.CurrentUser.Login Then Exit Sub
			' A user who is not IsBatman cannot switch to an entry without a password.
			' Invalidating the drop-down makes Office re-ask for the selected index, so the
			' display snaps back to the current user.
			If (SM.CurrentUser.IsBatman = False) And (String.IsNullOrEmpty(SM.UserList(selectedIndex).Password) = True) Then
				MessageBox.Show("Для переключения на другого пользователя, сначала необходимо вернутся на Бетмена!", My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				myRibbon.InvalidateControl("TP_DD_CHANGEUSER")
				Exit Sub
			End If

			Dim currU As User = SM.CurrentUser
			' On failure the previous user is restored. Execution still continues below, so
			' settings are rebuilt for whichever user ends up current.
			Try
				SM.CurrentUser = SM.UserList(selectedIndex)
			Catch e As Exception
				Misc.ShowExtError("", e.ToString)
				SM.CurrentUser = currU
				myRibbon.InvalidateControl("TP_DD_CHANGEUSER")
			End Try

			' Both settings stores are recreated from the same location, the user store with False
			' and the common store with True. Common settings and main configs are then reloaded
			' after the switch.
			Dim settingsDBPath As String = My.Resources.ObjectDependentStrings.settingsLocation
			SM.usersSettingsStoreManager = New SettingsStore(settingsDBPath, False, PPInterop.Application)
			SM.settingsStoreManager = New SettingsStore(settingsDBPath, True, PPInterop.Application)
			WebServiceManager.LoadCommonSettings()
			ConfigManager.LoadMainConfigs()
		End If
	End Sub

#End Region

#Region "Функции Вкладки ТурбоСС"
	Public Sub Ribbon_SmetaFilePath_OpenFileDialog(ByVal control As Microsoft.Office.Core.IRibbonControl)
		TP_Smeta.SelectFile(myRibbon)
	End Sub

	Public Function Ribbon_SmetaFilePath_getText(ByVal control As Microsoft.Office.Core.IRibbonControl) As String
		Return TP_Smeta.RegFilePath
	End Function

	Public Sub Ribbon_SmetaFilePath_onChange(ByVal control As Microsoft.Office.Core.IRibbonControl, ByVal text As String)
		TP_Smeta.RegFilePath = text
	End Sub

#End Region

#Region "Обработчики CallBACK"

	Sub Btn6_Test_Click(control As IRibbonControl)
		DALREBEX_PjServer.LT_localValuesCheck(Globals.Connect.Application.ActiveProject)
	End Sub

	Sub Btn1_PjCalc_Click(ByVal control As IRibbonControl)
		CurPj = Globals.Connect.Application.ActiveProject
		FACT_calc_V2(CurPj)
	End Sub

	''' <summary>
	''' Only acts when the active cell holds a task. The grid form is shown only if its constructor
	''' set inTask, so a task it rejects opens nothing.
	''' </summary>
	Sub Btn2_SMR_TaskData_Click(ByVal control As IRibbonControl)
		If LicenseRestrictions.LimitLengthProject Then Exit Sub

		Dim curPj As MSProject.Project = Globals.Connect.Application.ActiveProject
		Try
			If curPj.Application.ActiveCell.Task Is Nothing Then
			Else
				Dim tsk As MSProject.Task = curPj.Application.ActiveCell.Task
				Dim mSMRGridForm As DALREBEX_Grid_SMR = New DALREBEX_Grid_SMR(tsk)
				If Not mSMRGridForm.inTask Is Nothing Then
					mSMRGridForm.Show()
				End If
			End If
		Catch ex As Exception
			' Errors with this HResult are dropped silently. Any other failure is shown with its
			' message.
			If ex.HResult <> &H80020009 Then
				MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ThisAddin_SMRTask, vbCrLf, ex.Message), MsgBoxStyle.Information)
			End If
		End Try

	End Sub

	''' <summary>
	''' Same flow as the works grid, but for the payments form.
	''' </summary>
	Sub Btn4_PLT_TaskData_Click(ByVal control As IRibbonControl)
		If LicenseRestrictions.LimitLengthProject Then Exit Sub

		Dim curPj As MSProject.Project = Globals.Connect.Application.ActiveProject
		Try
			If curPj.Application.ActiveCell.Task Is Nothing Then
			Else
				Dim tsk As MSProject.Task = curPj.Application.ActiveCell.Task
				Dim mPayGridForm As DALREBEX_Grid_Payments = New DALREBEX_Grid_Payments(tsk)
				If Not mPayGridForm.inTask Is Nothing Then
					mPayGridForm.Show()
				End If
			End If
		Catch ex As Exception
			If ex.HResult <> &H80020009 Then
				MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ThisAddin_PlatTask, vbCrLf, ex.Message), MsgBoxStyle.Information)
			End If
		End Try
	End Sub
	''' <summary>
	''' Same flow as the works grid, but for the procurement form.
	''' </summary>
	Sub Btn5_Proc_TaskData_Click(ByVal control As IRibbonControl)
		If LicenseRestrictions.LimitLengthProject Then Exit Sub

		Dim curPj As MSProject.Project = Globals.Connect.Application.ActiveProject
		Try
			If curPj.Application.ActiveCell.Task Is Nothing Then
			Else
				Dim tsk As MSProject.Task = curPj.Application.ActiveCell.Task
				Dim mProcGridForm As DALREBEX_Grid_Procure = New DALREBEX_Grid_Procure(tsk)
				If Not mProcGridForm.inTask Is Nothing Then
					mProcGridForm.Show()
				End If
			End If
		Catch ex As Exception
			If ex.HResult <> &H80020009 Then
				MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ThisAddin_ProcTask, vbCrLf, ex.Message), MsgBoxStyle.Information)
			End If
		End Try
	End Sub

	''' <summary>
	''' Only runs for a project whose summary task has Flag18 set. Each selected task goes through
	''' ConvertEmptyToSMR, and any exception is swallowed.
	''' </summary>
	Sub Btn2_SMR_TaskConvert_Click(ByVal control As IRibbonControl)
		Try
			Dim prj As MSProject.Project = PPInterop.Application.ActiveProject
			If prj IsNot Nothing AndAlso prj.ProjectSummaryTask.Flag18 Then
				For Each tsk As MSProject.Task In PPInterop.Application.ActiveSelection.Tasks
					If tsk IsNot Nothing Then
						DALREBEX_Grid_SMR_LoadRefresh.ConvertEmptyToSMR(tsk)
					End If
				Next tsk
			End If

		Catch ex As Exception
		End Try
	End Sub

	Sub Btn10_GreateNewCP_Click(ByVal control As IRibbonControl)
		Try
			Dim strPath As String = DALREBEX_Help.GetHelpPath(String.Format("Help\{0}.mpt", My.Resources.DALREBEXLoc_strings.tmpl_RealProjectTemplate))
			PPInterop.Application.FileNew(False, strPath)
		Catch ex As Exception
			Misc.ShowExtError("", ex.ToString)
		End Try
	End Sub

	''' <summary>
	''' Copies the extra fields and views into the active project first. Only then, and only for
	''' projects not checked out or read-only from the enterprise server, does it offer to switch to
	''' the main Gantt view.
	''' </summary>
	Sub Btn11_ConvertExistingToCP_Click(ByVal control As IRibbonControl)
		'Процедура добавления доп.полей
		If DALREBEX_Main.CopySMRprjFieldsAndViewsIntoTargetProject(PPInterop.Application.ActiveProject) Then
			If (PPInterop.Application.ActiveProject.Type <> MSProject.PjProjectType.pjProjectTypeEnterpriseCheckedOut) And
			(PPInterop.Application.ActiveProject.Type <> MSProject.PjProjectType.pjProjectTypeEnterpriseReadOnly) Then
				If MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ThisAddin_ConvertPj, vbCrLf), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
					PPInterop.Application.ViewApply(My.Resources.DALREBEXLoc_strings.tmpl_VIEW_MainGantt)
				End If
			End If
		End If
	End Sub

	Sub Btn3_PS_Setup_Click(ByVal control As IRibbonControl)
		Dim form As DALREBEX_PS_Settings = New DALREBEX_PS_Settings()
		form.Text = My.Resources.DALREBEXLoc_messages.ThisAddin_PSSet_frm
		form.ShowDialog()
	End Sub

	Sub Btn7_Help_Click(ByVal control As IRibbonControl)
		Try
			Help.ShowHelp(TryCast(control, Windows.Forms.Control), HelpPathStr, HelpNavigator.TableOfContents)
		Catch ex As Exception
			MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.ThisAddin_Help, vbCrLf, ex.Message), MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.ThisAddin_Help_title)
		End Try
	End Sub

	Sub Btn8_OpenFSP_Click(ByVal control As IRibbonControl)
		Dim firstStartWizard As New FisrtStartWizard
		firstStartWizard.ShowDialog()
	End Sub

	''' <summary>
	''' Fills a two-column list of value, description pairs from the Text30 value list of the active
	''' application and shows it for the active-cell resource. If there is no active resource, the
	''' outer Catch hides the error.
	''' </summary>
	Sub SetMatLabel(ByVal control As Microsoft.Office.Core.IRibbonControl)
		Try
			Dim ap As MSProject.Application = DALREBEX_Main.CurPj.Application
			Dim res As MSProject.Resource = ap.ActiveCell.Resource
			Dim val, valum As String
			Dim i As Integer = 1
			Dim bEnd As Boolean = False

			Dim form As SetResourceMaterialLabel = New SetResourceMaterialLabel
			Dim lvCol1, lvCol2 As Windows.Forms.ColumnHeader
			lvCol1 = New Windows.Forms.ColumnHeader
			lvCol2 = New Windows.Forms.ColumnHeader

			form.SelResource = res
			form.Text = String.Format(My.Resources.DALREBEXLoc_strings.ResMatLb_frm1, res.Name)
			form.StartPosition = Windows.Forms.FormStartPosition.CenterParent
			form.ListView1_MatLabels.View = Windows.Forms.View.Details
			form.ListView1_MatLabels.MultiSelect = False

			lvCol1.Text = My.Resources.DALREBEXLoc_strings.ML
			lvCol1.TextAlign = Windows.Forms.HorizontalAlignment.Center
			lvCol1.Width = 100
			lvCol1.AutoResize(Windows.Forms.ColumnHeaderAutoResizeStyle.HeaderSize)

			lvCol2.TextAlign = Windows.Forms.HorizontalAlignment.Left
			lvCol2.Text = My.Resources.DALREBEXLoc_strings.Description

			form.ListView1_MatLabels.Columns.Add(lvCol1)
			form.ListView1_MatLabels.Columns.Add(lvCol2)

			' The value list is read from index 1 upward until CustomFieldValueListGetItem throws.
			' The exception is the only end-of-list signal, so an empty list leaves the view with
			' no rows.
			Do
				Try
					val = ap.CustomFieldValueListGetItem(MSProject.PjCustomField.pjCustomTaskText30, MSProject.PjValueListItem.pjValueListValue, i)
					valum = ap.CustomFieldValueListGetItem(MSProject.PjCustomField.pjCustomTaskText30, MSProject.PjValueListItem.pjValueListDescription, i)
					Dim lvitem = New Windows.Forms.ListViewItem(val)
					lvitem.SubItems.Add(valum)
					form.ListView1_MatLabels.Items.Add(lvitem)
					i += 1
				Catch
					bEnd = True
				End Try
			Loop Until bEnd
			' A width of -2 makes the ListView autosize the description column.
			form.ListView1_MatLabels.Columns(1).Width = -2
			form.ShowDialog()
		Catch
			'Обычно отсутствие запись в таскбэй
		End Try
	End Sub

#End Region

#Region "Динамические свойствa"

	''' <summary>
	''' The material label button shows only when the Text30 value list has a first item and the
	''' active resource is a material that is not enterprise and has Flag17 cleared. Any exception,
	''' such as no active resource, hides it.
	''' </summary>
	Public Function IsResVisible(ByVal control As IRibbonControl) As Boolean
		If hideRibbon Then Return False
		Try
			Dim ap As MSProject.Application = Globals.Connect.Application
			Dim res As MSProject.Resource
			res = ap.ActiveCell.Resource
			If ap.CustomFieldValueListGetItem(MSProject.PjCustomField.pjCustomTaskText30, MSProject.PjValueListItem.pjValueListValue, 1) = Nothing Then
				Return False
			ElseIf res.Type = MSProject.PjResourceTypes.pjResourceTypeMaterial And Not res.Enterprise And Not res.Flag17 Then
				Return True
			Else
				Return False
			End If
		Catch
			'Обычно отсутствие запись в таскбэй
			Return False
		End Try

	End Function

	''' <summary>
	''' All three task-grid visibility callbacks share this test. The active task must belong to a
	''' project whose summary task has Flag18 set. The final check is delegated to the matching
	''' IsInside_ function, and any other case or exception yields False.
	''' </summary>
	Public Function IsVisibleP(ByVal control As IRibbonControl) As Boolean
		If hideRibbon Then Return False
		Dim Result As Boolean = False 'Ленту показываем только, если находимся в ячейке задач самого последнего уровня

		Try
			Dim tsk As MSProject.Task = Globals.Connect.Application.ActiveCell.Task
			If Not tsk Is Nothing AndAlso Not tsk.Parent Is Nothing AndAlso CType(tsk.Parent, MSProject.Project).ProjectSummaryTask.Flag18 Then
				Return DALREBEX_Grid_Payments_LoadRefresh.IsInside_PAY(tsk)
			End If

		Catch ex As Exception
		End Try

		Return Result
	End Function
	Public Function IsVisibleProc(ByVal control As IRibbonControl) As Boolean
		If hideRibbon Then Return False
		Dim Result As Boolean = False 'Ленту показываем только, если находимся в ячейке задач самого последнего уровня

		Try
			Dim tsk As MSProject.Task = Globals.Connect.Application.ActiveCell.Task

			If Not tsk Is Nothing AndAlso Not tsk.Parent Is Nothing AndAlso CType(tsk.Parent, MSProject.Project).ProjectSummaryTask.Flag18 Then
				Return DALREBEX_Grid_Procure_LoadRefresh.IsInside_PROC(tsk)
			End If

		Catch ex As Exception
		End Try

		Return Result
	End Function
	Public Function IsVisible(ByVal control As IRibbonControl) As Boolean
		If hideRibbon Then Return False
		Dim Result As Boolean = False 'Ленту показываем только, если находимся в ячейке задач самого последнего уровня

		Try
			Dim tsk As MSProject.Task = Globals.Connect.Application.ActiveCell.Task

			If Not tsk Is Nothing AndAlso Not tsk.Parent Is Nothing AndAlso CType(tsk.Parent, MSProject.Project).ProjectSummaryTask.Flag18 Then
				Return DALREBEX_Grid_SMR_LoadRefresh.IsInside_SMR(tsk)
			End If

		Catch ex As Exception
		End Try

		Return Result
	End Function
	''' <summary>
	''' True as soon as any selected task is reported empty by IsInside_EMPTY. A project without
	''' Flag18 on its summary task, or an error, gives False.
	''' </summary>
	Public Function IsVisibleConvert(ByVal control As IRibbonControl) As Boolean
		If hideRibbon Then Return False

		Dim Result As Boolean = False 'Ленту показываем только, если есть пустые строки СМР

		Try
			Dim pj As MSProject.Project = PPInterop.Application.ActiveProject
			If pj IsNot Nothing AndAlso pj.ProjectSummaryTask.Flag18 Then
				For Each tsk As MSProject.Task In PPInterop.Application.ActiveSelection.Tasks
					If tsk IsNot Nothing AndAlso DALREBEX_Grid_SMR_LoadRefresh.IsInside_EMPTY(tsk) Then Return True
				Next tsk
			End If
		Catch ex As Exception
		End Try

		Return Result
	End Function
	''' <summary>
	''' With no current project, connection means Project is not offline. Otherwise the project's
	''' ServerURL must be non-empty, since VB treats a string equal to Nothing as empty.
	''' </summary>
	Public Function IsConnected(ByVal control As IRibbonControl) As Boolean
		Try
			If DALREBEX_Main.CurPj Is Nothing Then
				Return If(Globals.Connect.Application.IsOffline, False, True)
			Else
				Return If(DALREBEX_Main.CurPj.ServerURL = Nothing, False, True)
			End If
		Catch ex As Exception
			Return False
		End Try
	End Function

#End Region

	''' <summary>
	''' GetIPictureDispFromPicture is protected on AxHost, so this subclass exists to call it.
	''' Passing Nothing as the class id is enough because no control is ever hosted.
	''' </summary>
	Friend Class ImageAxHost
		Inherits System.Windows.Forms.AxHost
		Sub New()
			MyBase.New(Nothing)
		End Sub
		''' <summary>
		''' Loads the bitmap resource named after the control id and converts it to the COM picture
		''' type the ribbon expects.
		''' </summary>
		Public Shared Function Image_Convert(ByVal name As String) As stdole.IPictureDisp
			Return CType(System.Windows.Forms.AxHost.GetIPictureDispFromPicture(CType(My.Resources.images.ResourceManager.GetObject(name), System.Drawing.Bitmap)), stdole.IPictureDisp)
		End Function
	End Class

End Class
