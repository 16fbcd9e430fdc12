' Reads a task property by field name through reflection and, for numeric Cost, Work or Number
' fields, returns via GetValByPeriod only the part within a Gantt period that overlaps the task's
' current or baseline dates; other fields come back as read.
Imports System.Data.OleDb
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject
Imports Microsoft.Office.Tools
Imports Microsoft.Office.Tools.Ribbon

Partial Public Class EpReport

	Private Function GetValByDestribNormal(ByVal gp As KeyValuePair(Of Date, Date), f As FieldDesc, t As Task,
										   ganttPeriod As GanttPeriod) As Object
		Dim returnVal As Object = Nothing
		Try
			' A default (Nothing) period start skips the period split, so the raw property value
			' is returned for any field.
			If gp.Key <> Nothing AndAlso (f.Name.IndexOf("Cost", StringComparison.Ordinal) >= 0 Or f.Name.IndexOf("Work", StringComparison.Ordinal) >= 0 Or _
				f.Name.IndexOf("Number", StringComparison.Ordinal) >= 0) Then
				Dim val As Object = t.GetType().InvokeMember(f.Name, Reflection.BindingFlags.GetProperty, Nothing, t, Nothing)
				If IsNumeric(val) Then
					'累加
					If f.Name.IndexOf("Baseline", StringComparison.Ordinal) = 0 Then
						' GetNumField picks which baseline set's dates apply; any result other
						' than 0 to 3 leaves the result Nothing.
						Select Case GetNumField(f.Name)
							Case 0
								' Overlap test: a period on days 1–7 against a task on days 5–20
								' passes, while one ending on day 4 does not.
								If gp.Key <= t.BaselineFinish AndAlso gp.Value >= t.BaselineStart Then
									returnVal = GetValByPeriod(val, ganttPeriod, gp, CDate(t.BaselineStart),
															   CDate(t.BaselineFinish))
								End If
							Case 1
								If gp.Key <= t.BaselineFinish1 AndAlso gp.Value >= t.BaselineStart1 Then
									returnVal = GetValByPeriod(val, ganttPeriod, gp, CDate(t.BaselineStart1),
															   CDate(t.BaselineFinish1))
								End If
							Case 2
								If gp.Key <= t.BaselineFinish2 AndAlso gp.Value >= t.BaselineStart2 Then
									returnVal = GetValByPeriod(val, ganttPeriod, gp, CDate(t.BaselineStart2),
															   CDate(t.BaselineFinish2))
								End If
							Case 3
								If gp.Key <= t.BaselineFinish3 AndAlso gp.Value >= t.BaselineStart3 Then
									returnVal = GetValByPeriod(val, ganttPeriod, gp, CDate(t.BaselineStart3),
															   CDate(t.BaselineFinish3))
								End If
						End Select
					Else
						If gp.Key <= t.Finish AndAlso gp.Value >= t.Start Then
							returnVal = GetValByPeriod(val, ganttPeriod, gp, CDate(t.Start), CDate(t.Finish))
						End If
					End If
				End If
			Else
				returnVal = t.GetType().InvokeMember(f.Name, Reflection.BindingFlags.GetProperty, Nothing, t, Nothing)
			End If
		Catch ex As Exception

		End Try
		Return returnVal
	End Function

End Class
