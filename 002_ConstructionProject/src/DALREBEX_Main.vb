' Redistributes actual work across the assignments of each active, non-summary, non-external task
' in a Microsoft Project plan. Tasks whose Text29 does not match the construction list skip
' proration; their Cost4 to Cost8 fields are zeroed on assignments and task unless Text29 matches
' the procurement list. For the other tasks, the first Flag20 assignment, if it has actual work,
' becomes the reference. Its daily actual and planned work curves are copied onto Flag16
' assignments, scaled by each one's share of the reference's work. Unflagged assignments are then
' fitted to the reference's date window, completion is carried to all assignments of finished
' tasks, and each task's original fixed type is restored.
Imports ConstructionProject.DALREBEX_Constants
Imports Microsoft.Office.Interop.MSProject
Imports pjSaveOption = Microsoft.Office.Interop.MSProject.PjSaveOption

Partial Public NotInheritable Class DALREBEX_Main

	''' <summary>
	''' Пропорциональное перераспределение фактических трудозатрат по не-подрядным задачам
	''' </summary>
	''' <param name="pj">For MS Project</param>
	Friend Shared Sub ProratedActualCalc_PRL(pj As Project, Optional StartTaskIndex As Integer = -1, Optional Qnt As Integer = -1)
		Try
			' The -1 defaults cover the whole collection from index 1; Qnt is used as the last
			' index, not as a count.
			If StartTaskIndex = -1 Then StartTaskIndex = 1
			If Qnt = -1 Then Qnt = pj.Tasks.Count

			For i As Integer = StartTaskIndex To Qnt
				Dim t As Task = pj.Tasks.Item(i)

				' Skips empty rows, summaries, inactive and external tasks, and tasks whose Parent
				' ID differs from the project ID.
				If t Is Nothing OrElse t.Summary OrElse Not t.Active OrElse t.Parent Is Nothing OrElse Not t.Parent.id = pj.ID OrElse t.ExternalTask Then
					Continue For
				End If

				If Not CheckInStr("CON,СМР,БМР", t.Text29) Then
					If Not CheckInStr("PRC,Закупки,Закупівлі", t.Text29) Then
						Try
							For Each r As Assignment In t.Assignments
								' Each cost field is written only when it is nonzero, so fields
								' that are already zero are left untouched.
								If Not r.Cost4.Equals(0.0) Then r.Cost4 = 0
								If Not r.Cost5.Equals(0.0) Then r.Cost5 = 0
								If Not r.Cost6.Equals(0.0) Then r.Cost6 = 0
								If Not r.Cost7.Equals(0.0) Then r.Cost7 = 0
								If Not r.Cost8.Equals(0.0) Then r.Cost8 = 0
							Next

							If Not t.Cost4.Equals(0.0) Then t.Cost4 = 0
							If Not t.Cost5.Equals(0.0) Then t.Cost5 = 0
							If Not t.Cost6.Equals(0.0) Then t.Cost6 = 0
							If Not t.Cost7.Equals(0.0) Then t.Cost7 = 0
							If Not t.Cost8.Equals(0.0) Then t.Cost8 = 0
						Catch ex As Exception
						End Try
					End If

					Continue For
				End If

				' The saved type is written back at the end of every task, whether or not a
				' reference is found.
				Dim TaskType As PjTaskFixedType = t.Type
				If Not TaskType.Equals(PjTaskFixedType.pjFixedWork) Then t.Type = PjTaskFixedType.pjFixedWork

				Dim raMain As Assignment = Nothing
				Dim tstSVprj As TimeScaleValues = Nothing
				Dim tstWVprj As TimeScaleValues = Nothing
				Dim ff As Date = t.Finish
				Dim fs As Date = t.Start
				' The window k0..k defaults to the task's dates and is replaced by the reference
				' assignment's start and finish.
				Dim k As Date = ff
				Dim k0 As Date = fs
				Dim FractionTask As Double = 1

				For Each RA0 As Assignment In t.Assignments
					If Not CBool(RA0.Flag20) Then Continue For

					If 0 < RA0.ActualWork Then
						' Remaining work is snapped to zero when Work and ActualWork differ by
						' less than 0.00001.
						If Math.Abs(RA0.Work - RA0.ActualWork) < 0.00001 Then RA0.RemainingWork = 0
						raMain = RA0

						CorrectAssg_WorkTimephased(raMain)

						' The daily actual and planned curves are indexed in parallel by day and
						' reused for every Flag16 assignment.
						tstSVprj = raMain.TimeScaleData(RA0.Start, RA0.Finish, PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, PjTimescaleUnit.pjTimescaleDays)
						tstWVprj = raMain.TimeScaleData(RA0.Start, RA0.Finish, PjAssignmentTimescaledData.pjAssignmentTimescaledWork, PjTimescaleUnit.pjTimescaleDays)

						k0 = RA0.Start
						k = RA0.Finish

						' The ratio is computed only when Work and Number20 agree within
						' 0.0000001, so it stays extremely close to 1. A zero Number20 leaves
						' FractionTask at exactly 1 and avoids dividing by zero.
						If Math.Abs(RA0.Work - CDbl(RA0.Number20)) <= 0.0000001 Then
							Select Case RA0.Number20
								Case Is = 0
									Exit For

								Case Else
									FractionTask = RA0.Work / CDbl(RA0.Number20) '~1 !!!
									Exit For
							End Select
						End If

						' Only the first Flag20 assignment is examined.
						Exit For
					Else
						'Запретить обновление остатка в распределенных ресурсных назначениях при PercentWorkComplete = 0
						For Each RA1 As Assignment In t.Assignments
							' With no actual work on the reference, unflagged-by-Flag20 Flag16
							' assignments lose their actuals and raMain stays Nothing, so
							' proration is skipped.
							If RA1.Flag16 AndAlso Not RA1.Flag20 AndAlso RA1.ActualWork > 0 Then _
								RA1.ActualWork = 0
						Next

						Exit For
					End If
				Next

				If raMain IsNot Nothing Then
					Dim stRA As Date = raMain.Start

					For Each RA As Assignment In t.Assignments
						' Work that is positive but below 0.00000001 is set to exactly zero and
						' the assignment is skipped, including the earliest-start tracking.
						If Not RA.Work.Equals(0.0) AndAlso RA.Work < 0.00000001 Then
							RA.Work = 0
							Continue For
						End If

						Try
							' Cost resources are excluded because they carry no work to prorate.
							If RA.Flag16 AndAlso Not RA.Flag20 AndAlso RA.ResourceType <> PjResourceTypes.pjResourceTypeCost Then
								If Not FractionTask.Equals(1) Then
									If RA.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
										RA.Work = RA.Work*DALREBEX_Constants.WorkScaler*FractionTask
									Else
										RA.Work = RA.Work*FractionTask
									End If
								End If
								' Share relative to the reference: Work 240 against a reference of
								' 480 gives 0.5, so a reference day with 8 actual hours becomes 4.
								Dim FractionAssg As Double = RA.Work/raMain.Work
								Dim WorkValAssg As Double = RA.Work

								Dim k1stRAwt As TimeScaleValues = RA.TimeScaleData(k0, k, PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, PjTimescaleUnit.pjTimescaleDays)
								Dim k1obRAwt As TimeScaleValues = RA.TimeScaleData(k0, k, PjAssignmentTimescaledData.pjAssignmentTimescaledWork, PjTimescaleUnit.pjTimescaleDays)

								If TypeOf raMain.ActualFinish Is Date AndAlso raMain.PercentWorkComplete = 100 Then
									If Not RA.Flag20 AndAlso (Not RA.PercentWorkComplete = 100 OrElse Not RA.ActualStart.Equals(raMain.ActualStart) OrElse Not RA.ActualFinish.Equals(raMain.ActualFinish)) Then
										' Work and completion are cleared first, then ActualStart
										' is copied from the reference, the saved work is restored
										' and Finish is aligned to the reference's actual finish.
										RA.Work = 0
										RA.PercentWorkComplete = 0
										RA.ActualStart = raMain.ActualStart

										If RA.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
											RA.Work = WorkValAssg*DALREBEX_Constants.WorkScaler
										Else
											RA.Work = WorkValAssg
										End If

										If Not RA.Finish.Equals(raMain.ActualFinish) Then RA.Finish = raMain.ActualFinish

										' Days where the reference has no actual work get scaled
										' planned work; days with actuals get scaled actual work.
										' Values already within 0.00001 are kept: a day with 0
										' actual, 6 planned and share 0.5 becomes 3 planned.
										For dj = 1 To tstSVprj.Count
											Dim vsp As Double = DVal(tstSVprj(dj).Value)
											Dim vop As Double = DVal(tstWVprj(dj).Value)

											If dj <= k1obRAwt.Count Then
												Try
													If 0 = vsp Then
														If 0 = vop Then
															' A day where the reference has neither actual nor
															' planned work is cleared to zero.
															Dim fii As Double = DVal(k1obRAwt(dj).Value)
															If Not fii.Equals(0) Then
																k1obRAwt(dj).Value = 0
																Continue For
															End If
														End If
														If Math.Abs(DVal(k1obRAwt(dj).Value) - vop*FractionAssg) <= 0.00001 Then Continue For
														k1obRAwt(dj).Value = vop*FractionAssg
													Else
														If Math.Abs(DVal(k1stRAwt(dj).Value) - vsp*FractionAssg) <= 0.00001 Then Continue For
														k1stRAwt(dj).Value = vsp*FractionAssg
													End If
												Catch
												End Try
											End If

											' Each pass pins Finish to k in forward-scheduled
											' projects, or Start to k0 in backward-scheduled ones.
											If pj.ScheduleFromStart Then
												If Not RA.Finish.Equals(k) Then RA.Finish = k
											Else
												If RA.Start.Equals(k0) = False Then RA.Start = k0
											End If
										Next
									End If
								Else 'Проверка на 0
									' A reference that is not complete passes the same window and
									' both curve pairs to the helper.
									AssgActualandRemaining_Calc(pj, RA, k0, k, raMain, k1obRAwt, k1stRAwt, tstWVprj, tstSVprj)
								End If

								Dim wfa As Double = raMain.ActualWork*FractionAssg

								' Example: reference actual 300 with share 0.5 gives 150; the
								' value is rewritten only when off by more than 0.5.
								If Not wfa.Equals(0) AndAlso Math.Abs(RA.ActualWork - wfa) > 0.5 Then
									If RA.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
										RA.ActualWork = wfa*DALREBEX_Constants.WorkScaler
									Else
										RA.ActualWork = wfa
									End If
								End If

								'Проверка на 100%
								If raMain.PercentWorkComplete = 100 AndAlso Not RA.Work.Equals(RA.ActualWork) Then
									' A fully complete reference forces actual work to equal work
									' and marks the assignment 100%; material values pass through
									' WorkScaler.
									If RA.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
										RA.ActualWork = RA.Work*DALREBEX_Constants.WorkScaler

										If Not RA.Work.Equals(RA.ActualWork) Then RA.Work = RA.ActualWork*DALREBEX_Constants.WorkScaler
									Else
										RA.ActualWork = RA.Work

										If Not RA.Work.Equals(RA.ActualWork) Then RA.Work = RA.ActualWork
									End If

									RA.PercentWorkComplete = 100
								End If
							End If
						Catch ex As Exception
						End Try

						' stRA ends as the earliest start among the assignments that were not
						' skipped.
						If RA.Start < stRA Then stRA = RA.Start
					Next

					'!!! Correction timephased data 
					If t.Start < stRA Then
						If pj.ScheduleFromStart Then
							If t.ConstraintType = PjConstraint.pjASAP Then
								t.Start = stRA
								t.ConstraintType = PjConstraint.pjASAP
							End If
						Else
							If t.ConstraintType = PjConstraint.pjALAP Then
								t.Start = stRA
								t.ConstraintType = PjConstraint.pjALAP
							End If
						End If
					End If

					' For completed tasks these bounds widen to the assignments' actual dates.
					Dim sTa = t.Start
					Dim fTa = t.Finish
					Dim IsCompl As Boolean = (TypeOf t.ActualFinish Is Date)

					For Each RA As Assignment In t.Assignments
						Dim wk As Double = RA.Work
						' Only assignments carrying neither Flag20 nor Flag16 are fitted to the
						' window here.
						If RA.Flag20 OrElse RA.Flag16 Then Continue For
						'??-4 Correct timephased Work Curve to Actual Work Curve only for Incomplete Resources.
						If Not TypeOf RA.ActualFinish Is Date OrElse Not RA.PercentWorkComplete = 100 Then
							If pj.ScheduleFromStart Then
								If RA.Finish > k Then
									Try
										' Not-started assignments move into k0..k. If Finish still
										' exceeds k, work is spread evenly, so 40 over 5 days
										' gives 8 per day, and the contour becomes flat.
										If RA.PercentWorkComplete = 0 Then
											If Not RA.Start.Equals(k0) Then RA.Start = k0
											If RA.Finish > k Then RA.Finish = k

											If RA.Finish > k Then
												Dim nstRAwt As TimeScaleValues = RA.TimeScaleData(k0, k, PjAssignmentTimescaledData.pjAssignmentTimescaledWork, PjTimescaleUnit.pjTimescaleDays)
												Dim n1 As Integer = nstRAwt.Count

												For j0 = 1 To n1
													Try
														nstRAwt(j0).Value = wk/n1
													Catch
													End Try
												Next

												RA.Finish = k
												RA.WorkContour = PjWorkContourType.pjFlat
											End If
										Else
											' For started assignments, days after k are scanned
											' backwards for the last one with actual work; Finish
											' becomes that day's end plus three days, or k when
											' there is none.
											Dim tstRAact As TimeScaleValues = RA.TimeScaleData(k, RA.Finish, PjAssignmentTimescaledData.pjAssignmentTimescaledActualWork, PjTimescaleUnit.pjTimescaleDays)
											Dim k2 As Date = k

											For dj = tstRAact.Count To 1 Step -1
												Dim tsv As Object = tstRAact(dj).Value

												If TypeOf tsv Is Double AndAlso tsv > 0 Then
													k2 = tstRAact(dj).EndDate
													Exit For
												End If
											Next

											If k2.Equals(k) Then
												RA.Finish = k
											Else
												RA.Finish = k2.AddDays(3)
											End If
										End If
									Catch
									End Try
								End If
							Else
								If RA.Start < k0 AndAlso RA.PercentWorkComplete = 0 Then
									If Not RA.Start.Equals(k0) Then RA.Start = k0
								End If
							End If

							' When date moves altered the work, the task is briefly fixed duration
							' so remaining work can be reset to wk minus actual, restoring the
							' total.
							If Math.Abs(RA.Work - wk) > 0.0000001 Then
								Dim tstype As PjTaskFixedType = t.Type
								If Not tstype.Equals(PjTaskFixedType.pjFixedDuration) Then t.Type = PjTaskFixedType.pjFixedDuration

								If RA.ResourceType = PjResourceTypes.pjResourceTypeMaterial Then
									RA.RemainingWork = (wk - RA.ActualWork)*DALREBEX_Constants.WorkScaler
								Else
									RA.RemainingWork = wk - RA.ActualWork
								End If

								If Not t.Type.Equals(tstype) Then t.Type = tstype
							End If
						Else
							If Math.Abs(RA.Work - RA.ActualWork) < 0.00001 Then RA.RemainingWork = 0
						End If

						If RA.Flag14 Then ResProcureValueCorrect(RA, False)

						Try
							' In a completed task, every unflagged assignment is forced to 100%.
							If IsCompl Then
								If Not TypeOf RA.ActualFinish Is Date OrElse Not RA.PercentWorkComplete = 100 Then RA.PercentWorkComplete = 100
								If RA.ActualFinish > fTa Then fTa = RA.ActualFinish
								If RA.ActualStart < sTa Then sTa = RA.ActualStart
							End If
						Catch ex As Exception
						End Try
					Next

					If IsCompl Then
						If Not t.Type = PjTaskFixedType.pjFixedWork Then t.Type = PjTaskFixedType.pjFixedWork
						If Not t.ActualStart.Equals(sTa) Then t.ActualStart = sTa
						' Actual finish is only ever pulled earlier, to one minute after the
						' latest assignment's actual finish.
						If t.ActualFinish > fTa Then t.ActualFinish = DateAdd(DateInterval.Minute, 1, fTa) ' +1 min
					End If
				End If

				t.Type = TaskType
			Next
		Catch ex As Exception
			' Exceptions outside the inner guards stop processing of all later tasks; earlier
			' tasks keep their changes.
			Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.ProratedActualsCalcError)
		End Try
	End Sub

End Class
