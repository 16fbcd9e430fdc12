' Builds monthly plan and actual work figures for the assignments of exported project tasks and
' sends them to the database as XML. Upload first lists every month of the active project, then
' turns each task whose Smeta and Code are numeric into a position holding one resource per kept
' assignment. GetPeriodValue supplies each month's value. Leftover differences are folded into the
' months so they match the assignment totals, and the list is serialized and passed to
' ss.PlanFact_Upload, whose output message picks an error or a completion notice.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml.Serialization
Imports UltraXLS
Imports MSProject = Microsoft.Office.Interop.MSProject

Public Class PlanFact
	Public Sub Upload()
		Try
			Dim tasks = Misc.GetExportedTasks("")
			Dim UPFPositions As New List(Of UpfPosition)
			Dim PeriodValues As New Dictionary(Of Date, Date)
			Dim ProjectStart = CDate(PPInterop.application.ActiveProject.ProjectStart)
			Dim ProjectFinish = CDate(PPInterop.application.ActiveProject.ProjectFinish)
			For Year As Integer = ProjectStart.Year To ProjectFinish.Year
				' The first and last years are clipped to the project's start and finish months;
				' e.g. a project from November to the following February yields November,
				' December, January and February.
				Dim FirstMonth = If(Year = ProjectStart.Year, ProjectStart.Month, 1)
				Dim LastMonth = If(Year = ProjectFinish.Year, ProjectFinish.Month, 12)
				For Month As Integer = FirstMonth To LastMonth
					' The key is the month's first day and the value its last day; GetPeriodValue
					' uses this pair as its query range.
					PeriodValues.Add(New Date(Year, Month, 1), New Date(Year, Month, DateTime.DaysInMonth(Year, Month)))
				Next
			Next
			For Each objTask As MSProject.Task In tasks
				Dim TaskFields As New Smeta.TaskFields(objTask)
				Dim PositionId = TaskFields.Code
				Dim SmetaId = TaskFields.Smeta
				' Only tasks with both fields present and numeric become positions.
				If String.IsNullOrEmpty(SmetaId) Or String.IsNullOrEmpty(PositionId) Then Continue For
				If Not IsNumeric(SmetaId) Or Not IsNumeric(PositionId) Then Continue For

				Dim UpfPosition As New UpfPosition
				UpfPosition.SmetaId = CInt(SmetaId)
				UpfPosition.PositionId = CInt(PositionId)

				For Each a As MSProject.Assignment In objTask.Assignments
					' Assignments with Flag20 set, or with one of these resource codes, are left
					' out of the upload.
					If AssignmentHelper.GetAssnField(a, "Flag20") Then Continue For
					If Enumerable.Contains(New String() {"ПРЗАТР", "СП", "НР"}, a.Resource.Code) Then Continue For

					Dim UpfResource As New UpfResource
					UpfResource.ResourceCode = a.Resource.Code
					' Work is held in minutes, so dividing by 60 gives hours, the same unit
					' GetPeriodValue returns.
					UpfResource.FullPlan = AssignmentHelper.GetAssnField(a, "Work") / 60
					UpfResource.FullFact = AssignmentHelper.GetAssnField(a, "ActualWork") / 60

					Dim PlanSum As Double = 0
					Dim FactSum As Double = 0
					For Each kvp As KeyValuePair(Of Date, Date) In PeriodValues
						Dim UpfValue As New UpfValue()
						UpfValue.PeriodDate = kvp.Key
						UpfValue.Plan = GetPeriodValue(kvp, a, 8)
						UpfValue.Fact = GetPeriodValue(kvp, a, 10)

						PlanSum += UpfValue.Plan
						FactSum += UpfValue.Fact

						UpfResource.ValueList.Add(UpfValue)
					Next

					' This is the remainder between the full total and the monthly sum; e.g. a
					' full plan of 10 with months summing to 9.5 leaves 0.5.
					PlanSum = UpfResource.FullPlan - PlanSum
					FactSum = UpfResource.FullFact - FactSum

					' Walking back from the last month, each remainder goes to the latest month
					' with a non-zero value, so empty months stay zero. If no month qualifies, the
					' remainder is dropped.
					For x = UpfResource.ValueList.Count - 1 To 0 Step -1
						If Not PlanSum = 0 And Not UpfResource.ValueList(x).Plan = 0 Then
							UpfResource.ValueList(x).Plan += PlanSum
							PlanSum = 0
						End If
						If Not FactSum = 0 And Not UpfResource.ValueList(x).Fact = 0 Then
							UpfResource.ValueList(x).Fact += FactSum
							FactSum = 0
						End If
						If FactSum = 0 And PlanSum = 0 Then Exit For
					Next
					UpfPosition.ResourceList.Add(UpfResource)
				Next
				' A position is added even when all its assignments were filtered out.
				UPFPositions.Add(UpfPosition)
			Next

			If UPFPositions.Count = 0 Then
				InformationMsg(My.Resources.messages.UploadPlanFact_PositionNotFound)
				Exit Sub
			End If

			' A CommandTimeout of 0 lets the procedure run without a time limit.
			Dim cmd = New SqlCommand("ss.PlanFact_Upload", db) With {
				.CommandType = CommandType.StoredProcedure,
				.CommandTimeout = 0
			}

			Dim sw As New StringWriter()
			Dim serializer As New XmlSerializer(GetType(List(Of UpfPosition)))
			serializer.Serialize(sw, UPFPositions)
			cmd.Parameters.Add("Data", SqlDbType.Xml).Value = sw.ToString

			Dim errorMessage As SqlParameter = New SqlParameter("ErrorMessage", SqlDbType.NVarChar, 1000) With {.Direction = ParameterDirection.Output}
			cmd.Parameters.Add(errorMessage)
			cmd.ExecuteNonQuery()

			' A non-null ErrorMessage output from the procedure is shown as an error; otherwise
			' the upload counts as finished.
			If Not errorMessage Is Nothing AndAlso Not IsDBNull(errorMessage.Value) Then
				ErrorMsg(CStr(errorMessage.Value))
			Else
				InformationMsg(My.Resources.messages.Saving_finished)
			End If
		Catch ex As Exception
			ShowExtError("", ex.ToString)
		End Try
	End Sub

	Private Function GetPeriodValue(kvp As KeyValuePair(Of Date, Date), a As MSProject.Assignment, field As Integer) As Double
		Dim Value As Double = 0
		' The end date is the day after the month's last day so that the last day is included, and
		' daily values are summed with non-numeric cells skipped.
		For Each tcv As MSProject.TimeScaleValue In a.TimeScaleData(kvp.Key, kvp.Value.AddDays(1), field, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
			If IsNumeric(tcv.Value) Then
				Value += tcv.Value
			End If
		Next
		' The total is converted from minutes to hours.
		Return Value / 60
	End Function
End Class
