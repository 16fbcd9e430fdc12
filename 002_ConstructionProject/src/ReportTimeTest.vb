' Measures how long a report export takes on a generated plan and keeps the result per user in the
' registry. Init prompts the user only while no duration is recorded. Run then builds an unsaved
' project with RowCount tasks and saves it to a temp file. It writes a temporary schema into the
' ExcelSchemas document held in _xschema, times the export through that schema, and stores the
' duration and finish time. CreateSchema and DeleteSchema work on the document Run loaded, because
' both read its root element and save it back. Run removes the workbook, schema, project and temp
' file afterwards, and on failure removes whatever of these still exists.
Imports System.Xml

Public Class ReportTimeTest
	''' <summary>
	''' Number of tasks added to the generated plan, so every measurement exports a plan of the same
	''' size.
	''' </summary>
	Public Const RowCount As Integer = 100
	''' <summary>
	''' Shared flag that is True only while Run executes; the Finally block resets it even when Run
	''' fails.
	''' </summary>
	Public Shared IsRun As Boolean
	''' <summary>
	''' Holds the whole ExcelSchemas document, not just the test schema, so saving it writes back
	''' every schema it contains.
	''' </summary>
	Private _xschema As New Xml.XmlDocument
	''' <summary>
	''' Used as the schema ID, in the output workbook name, and to find Excel windows that have that
	''' workbook open.
	''' </summary>
	Private _schemaName As String = "ReportTimeTest"

	Public Shared Sub Init()
		' When the registry value is missing, RegTime returns a zero TimeSpan, which equals
		' Nothing here. AndAlso therefore shows the question only when no duration has been
		' recorded, and a stored zero duration would prompt again.
		If RegTime = Nothing AndAlso MessageBox.Show(My.Resources.strings.ReportTestFirsStart, My.Resources.strings.TurboPlanner, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
			Dim test As New ReportTimeTest
			test.Run()
		End If
	End Sub

	Public Shared Property RegTime() As TimeSpan
		Get
			Dim t As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "ReportTest_Time", Nothing))
			' A missing value maps to the default TimeSpan (zero). Any other text must parse as a
			' TimeSpan, or Parse throws.
			Return If(t Is Nothing, Nothing, TimeSpan.Parse(t))
		End Get
		Set(ByVal Value As TimeSpan)
			' A non-string value is stored as its ToString text, and the getter parses that text
			' back. For example, 12.5 seconds is stored as "00:00:12.5000000".
			My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "ReportTest_Time", Value)
		End Set
	End Property

	Public Shared Property RegDate() As DateTime
		Get
			Dim t As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "ReportTest_Date", Nothing))
			' Parsing uses the current culture, matching the culture that ToString used when the
			' setter wrote the value.
			Return If(t Is Nothing, Nothing, DateTime.Parse(t))
		End Get
		Set(ByVal Value As DateTime)
			My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\MS Project\Addins\ConstructionProject.Connect", "ReportTest_Date", Value)
		End Set
	End Property

	Public Sub Run()
		Dim path As String = Nothing
		Dim projectOpen As Boolean = False
		Try
			IsRun = True
			' The project is added without being shown, and later calls reach it through
			' ActiveProject. projectOpen records that it now has to be closed, including on the
			' failure path.
			PPInterop.application.Projects.Add(False, Nothing, False)
			projectOpen = True
			path = String.Format("{0}/{1}", SM.TempFolder, "ReportTimeTest.mpp")
			' Deletes a leftover file from an earlier run first, so SaveAs never meets an existing
			' file.
			If IO.File.Exists(path) Then IO.File.Delete(path)
			For i As Integer = 1 To RowCount
				' Each task is named after its loop number, so the plan holds tasks "1" to "100".
				PPInterop.application.ActiveProject.Tasks.Add(i)
			Next
			PPInterop.application.ActiveProject.SaveAs(path, Microsoft.Office.Interop.MSProject.PjFileFormat.pjMPP)

			Dim xmlPath As String = SM.ExcelSchemasPath
			' With no saved schemas file, an empty Schemas root is used, so CreateSchema always
			' finds a DocumentElement to append to.
			If ConfigManager.IsFileExist(xmlPath, "ExcelSchemas") Then
				ConfigManager.LoadXmlDoc(xmlPath, "ExcelSchemas", _xschema)
			Else
				_xschema.LoadXml("<Schemas></Schemas>")
			End If
			CreateSchema()

			' Only the export call is timed; building the plan and writing the schema fall outside
			' the measured span.
			Dim startDate As DateTime = DateTime.Now
			Dim ieh As New ImportExportHelper
			Dim serv As New SaveAsExcelXML
			serv.SaveToDocServiceScenario(ieh.client, New SkyDriveIntegration.DocumentTrackingManager(ieh.trackingPath, ieh.configName), ieh.exportFolderPath, ExcelExportType.Report, _schemaName)
			' For example, an export that takes 12.5 seconds stores 00:00:12.5. A later Init then
			' sees a non-zero value and does not prompt again.
			RegTime = DateTime.Now - startDate
			RegDate = DateTime.Now

			' The schema name appears twice, so the expected workbook here is
			' ReportTimeTest_ReportTimeTest.xlsx.
			Dim fileName As String = String.Format("{0}\{1}_{1}.xlsx", SM.LFFolderPath, _schemaName)
			If IO.File.Exists(fileName) Then
				Try
					IO.File.Delete(fileName)
				Catch ex As Exception
					' If the delete fails, the workbook is taken to be open in Excel. Every Excel
					' process whose main window title contains the schema name is ended.
					Dim procc As Process() = Process.GetProcessesByName("excel")
					For Each p As Process In procc
						If p.MainWindowTitle.Contains(_schemaName) Then p.Kill()
					Next
				End Try
			End If

			' The schema must be removed before the project closes, so the saved ExcelSchemas file
			' keeps no test entry.
			DeleteSchema()
			PPInterop.application.FileCloseEx(Microsoft.Office.Interop.MSProject.PjSaveType.pjDoNotSave)
			projectOpen = False
			If IO.File.Exists(path) Then IO.File.Delete(path)
		Catch ex As Exception
			' On a failure the temporary plan, its file and the test schema are removed where
			' they still exist.
			Misc.ShowExtError("", ex.ToString)
			' Each cleanup block has its own Try, so a failed close or delete does not stop
			' removal of the schema.
			Try
				If projectOpen Then PPInterop.application.FileCloseEx(Microsoft.Office.Interop.MSProject.PjSaveType.pjDoNotSave)
				If IO.File.Exists(path) Then IO.File.Delete(path)
			Catch
			End Try
			Try
				' The root may be missing if loading failed, and the schema may be absent if
				' CreateSchema never ran or it was already deleted. Both cases are checked before
				' DeleteSchema, which expects the node to exist.
				If _xschema.DocumentElement IsNot Nothing AndAlso _xschema.DocumentElement.SelectSingleNode("Schema[@ID='" & _schemaName & "']") IsNot Nothing Then DeleteSchema()
			Catch
			End Try
		Finally
			IsRun = False
		End Try
	End Sub


	''' <summary>
	''' Builds a Schema element with a single Task entity that exports only the UID and Work fields.
	''' Almost every option is set to False, and the schema is appended to _xschema and saved.
	''' </summary>
	Private Sub CreateSchema()
		Dim elemSchema As XmlNode = _xschema.CreateElement("Schema")
		AddXAttribute(elemSchema, "ID", _schemaName)

		Dim FalseText As String = "False"

		' Any schema with the same ID, for example one left by an interrupted run, is deleted and
		' saved first, so the document holds only one entry with this ID.
		Dim prevSchema As XmlNode = _xschema.DocumentElement.SelectSingleNode("Schema[@ID='" & _schemaName & "']")
		If (prevSchema IsNot Nothing) And prevSchema IsNot elemSchema Then DeleteSchema()
		elemSchema.Attributes("ID").Value = _schemaName

		' The Schema element is new and has no children, so this lookup finds nothing and the
		' entity is always created here.
		Dim elemEntity_TS As XmlNode = elemSchema.SelectSingleNode("Entity[@type='Task']")
		If elemEntity_TS Is Nothing Then
			elemEntity_TS = _xschema.CreateElement("Entity")
			AddXAttribute(elemEntity_TS, "type", "Task")
			AddXAttribute(elemEntity_TS, "name", "TS")
			elemSchema.AppendChild(elemEntity_TS)
		End If
		' Clears any children, so the entity content below is built from scratch.
		elemEntity_TS.InnerXml = ""

		' Each Field gives an export name, a field name (cfName), a data type and a style, and is
		' not loaded back (toLoad False).
		Dim elemFields As XmlElement = _xschema.CreateElement("Fields")
		elemEntity_TS.AppendChild(elemFields)

		Dim elemField_UID As XmlElement = _xschema.CreateElement("Field")
		AddXAttribute(elemField_UID, "name", "UID")
		AddXAttribute(elemField_UID, "cfName", "Unique ID")
		AddXAttribute(elemField_UID, "type", "Number")
		AddXAttribute(elemField_UID, "style", "sNUM")
		AddXAttribute(elemField_UID, "toLoad", FalseText)
		AddXAttribute(elemField_UID, "SummaryRows", "")
		AddXAttribute(elemField_UID, "Enterprize", "No")
		AddXAttribute(elemField_UID, "Formula", "")
		AddXAttribute(elemField_UID, "Accumulative", FalseText)
		AddXAttribute(elemField_UID, "Replicate", FalseText)
		AddXAttribute(elemField_UID, "Replicate", "0")
		elemFields.AppendChild(elemField_UID)

		Dim elemField_Work As XmlElement = _xschema.CreateElement("Field")
		AddXAttribute(elemField_Work, "name", "Work")
		AddXAttribute(elemField_Work, "cfName", "Work")
		AddXAttribute(elemField_Work, "type", "Number")
		AddXAttribute(elemField_Work, "style", "sWORK")
		AddXAttribute(elemField_Work, "toLoad", FalseText)
		AddXAttribute(elemField_Work, "SummaryRows", "")
		AddXAttribute(elemField_Work, "Enterprize", "No")
		AddXAttribute(elemField_Work, "Formula", "")
		AddXAttribute(elemField_Work, "Accumulative", FalseText)
		elemFields.AppendChild(elemField_Work)

		Dim elemSubfolder As XmlElement = _xschema.CreateElement("Subfolder")
		elemSubfolder.InnerText = ""
		elemEntity_TS.AppendChild(elemSubfolder)

		Dim elemFormat As XmlElement
		elemFormat = _xschema.CreateElement("FileFormat")
		elemEntity_TS.AppendChild(elemFormat)
		AddXAttribute(elemFormat, "Type", "OpenXml")

		Dim elemCCV As XmlNode = _xschema.CreateElement("CloudsCompatibility")
		elemCCV.InnerText = FalseText
		elemFormat.AppendChild(elemCCV)

		elemEntity_TS.AppendChild(_xschema.CreateElement("FullForm"))

		' The timescale block turns off every timescale column, so the export covers only the task
		' rows.
		Dim elemTSData As XmlElement
		elemTSData = _xschema.CreateElement("TSData")
		elemEntity_TS.AppendChild(elemTSData)

		Dim elemTSShow As XmlElement
		elemTSShow = _xschema.CreateElement("ShowTSData")
		elemTSShow.InnerText = FalseText
		elemTSData.AppendChild(elemTSShow)

		Dim elemPlanDataType As XmlElement
		elemPlanDataType = _xschema.CreateElement("PlanDataType")
		elemPlanDataType.InnerText = "8"
		elemTSData.AppendChild(elemPlanDataType)

		Dim elemPeriod As XmlElement
		elemPeriod = _xschema.CreateElement("Period")
		elemTSData.AppendChild(elemPeriod)
		AddXAttribute(elemPeriod, "Dimension", "Month")
		AddXAttribute(elemPeriod, "Type", "Entire")

		Dim elemShowFact As XmlElement
		elemShowFact = _xschema.CreateElement("ShowFact")
		elemShowFact.InnerText = FalseText
		elemTSData.AppendChild(elemShowFact)

		Dim elemShowDeviation As XmlElement
		elemShowDeviation = _xschema.CreateElement("ShowDeviation")
		elemShowDeviation.InnerText = FalseText
		elemTSData.AppendChild(elemShowDeviation)

		Dim elemShowComment As XmlElement
		elemShowComment = _xschema.CreateElement("ShowComment")
		elemShowComment.InnerText = FalseText
		elemTSData.AppendChild(elemShowComment)

		Dim elemShowTurnover As XmlElement
		elemShowTurnover = _xschema.CreateElement("ShowTurnover")
		elemShowTurnover.InnerText = FalseText
		elemTSData.AppendChild(elemShowTurnover)

		Dim elemShowBalance As XmlElement
		elemShowBalance = _xschema.CreateElement("ShowBalance")
		elemShowBalance.InnerText = FalseText
		elemTSData.AppendChild(elemShowBalance)

		Dim elemShowTaskCompletionStatus As XmlElement
		elemShowTaskCompletionStatus = _xschema.CreateElement("ShowTaskCompletionStatus")
		elemShowTaskCompletionStatus.InnerText = FalseText
		elemTSData.AppendChild(elemShowTaskCompletionStatus)

		Dim elemShowRemainWork As XmlElement
		elemShowRemainWork = _xschema.CreateElement("ShowRemainWork")
		elemShowRemainWork.InnerText = FalseText
		elemTSData.AppendChild(elemShowRemainWork)

		' Report options limit output to task data and a hierarchy depth of 10, with no task
		' numbers and no visual-table analysis.
		Dim elemIsReport As XmlElement
		elemIsReport = _xschema.CreateElement("IsReport")
		AddXAttribute(elemIsReport, "LevelHierarchy", "10")
		AddXAttribute(elemIsReport, "AddNumberTask", FalseText)				''Add number task in report
		AddXAttribute(elemIsReport, "ForVisualTables", FalseText)			''Add analyze for visual tables
		AddXAttribute(elemIsReport, "ReportType", ReportTypeStruc.Task)		''Report should contain data of tasks
		elemEntity_TS.AppendChild(elemIsReport)

		Dim elemFinance As XmlNode
		elemFinance = _xschema.CreateElement("Finance")
		elemEntity_TS.AppendChild(elemFinance)

		Dim elemFinance_Show As XmlNode
		elemFinance_Show = _xschema.CreateElement("Show")
		elemFinance_Show.InnerText = FalseText
		elemFinance.AppendChild(elemFinance_Show)

		Dim elemFinance_DiscountRate As XmlNode
		elemFinance_DiscountRate = _xschema.CreateElement("DiscountRate")
		elemFinance_DiscountRate.InnerText = "10"
		elemFinance.AppendChild(elemFinance_DiscountRate)

		' The detail block is turned off, but it still carries a fixed type and a size of 10.
		Dim elemDetalisationLevel As XmlNode
		elemDetalisationLevel = _xschema.CreateElement("Detalisation")
		elemEntity_TS.AppendChild(elemDetalisationLevel)

		Dim elemDetalisationLevel_Show As XmlNode
		elemDetalisationLevel_Show = _xschema.CreateElement("Show")
		elemDetalisationLevel_Show.InnerText = FalseText
		elemDetalisationLevel.AppendChild(elemDetalisationLevel_Show)

		Dim elemDetalisationLevel_Type As XmlNode
		elemDetalisationLevel_Type = _xschema.CreateElement("Type")
		elemDetalisationLevel_Type.InnerText = "Fixed"
		elemDetalisationLevel.AppendChild(elemDetalisationLevel_Type)

		Dim elemDetalisationLevel_Size As XmlNode
		elemDetalisationLevel_Size = _xschema.CreateElement("Size")
		elemDetalisationLevel_Size.InnerText = "10"
		elemDetalisationLevel.AppendChild(elemDetalisationLevel_Size)

		' Rows are matched by Unique ID, and new rows are not loaded.
		Dim elemSynchronization As XmlNode
		elemSynchronization = _xschema.CreateElement("Synchronization")
		elemEntity_TS.AppendChild(elemSynchronization)

		Dim elemSyncCode As XmlNode
		elemSyncCode = _xschema.CreateElement("SyncCode")
		elemSyncCode.InnerText = "Unique ID"
		elemSynchronization.AppendChild(elemSyncCode)

		Dim elemLoadNew As XmlNode
		elemLoadNew = _xschema.CreateElement("LoadNew")
		elemLoadNew.InnerText = FalseText
		elemSynchronization.AppendChild(elemLoadNew)

		Dim elemEntity_Template As XmlNode
		elemEntity_Template = _xschema.CreateElement("Template")
		elemEntity_TS.AppendChild(elemEntity_Template)
		AddXAttribute(elemEntity_Template, "useTemplate", FalseText)
		AddXAttribute(elemEntity_Template, "path", "")

		Dim elemBootPriority As XmlNode
		elemBootPriority = _xschema.CreateElement("BootPriority")
		elemEntity_TS.AppendChild(elemBootPriority)
		elemBootPriority.InnerText = "500"

		Dim elemVisible As XmlNode
		elemVisible = _xschema.CreateElement("TimeVisible")
		elemEntity_TS.AppendChild(elemVisible)
		elemVisible.InnerText = FalseText

		Dim elemMoveToArchive As XmlNode
		elemMoveToArchive = _xschema.CreateElement("MoveToArchive")
		elemEntity_TS.AppendChild(elemMoveToArchive)
		elemMoveToArchive.InnerText = FalseText

		' The schema enters the document only after it is fully built, so a failure above leaves
		' the document unchanged.
		_xschema.DocumentElement.AppendChild(elemSchema)
		Dim xmlPath As String = SM.ExcelSchemasPath
		Try
			ConfigManager.SaveXmlDoc(xmlPath, "ExcelSchemas", _xschema)
		Catch e As IO.IOException
			MsgBox(e.Message)
		Catch e As UnauthorizedAccessException
			MsgBox(e.Message)
		End Try
	End Sub

	''' <summary>
	''' Removes the schema with this ID and saves the file at once. Unlike CreateSchema, it lets
	''' save errors propagate to the caller.
	''' </summary>
	Private Sub DeleteSchema()
		_xschema.DocumentElement.RemoveChild(_xschema.DocumentElement.SelectSingleNode("Schema[@ID='" & _schemaName & "']"))
		ConfigManager.SaveXmlDoc(SM.ExcelSchemasPath, "ExcelSchemas", _xschema)
	End Sub

	Private Sub AddXAttribute(ByVal elem As XmlNode, ByVal name As String, ByVal value As String)
		' An existing attribute with the same name is replaced by Append. The value is then set
		' through the name indexer.
		elem.Attributes.Append(_xschema.CreateAttribute(name))
		elem.Attributes(name).Value = value
	End Sub
End Class
