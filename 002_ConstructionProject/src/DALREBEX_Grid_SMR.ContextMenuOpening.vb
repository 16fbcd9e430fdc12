' Decides, each time the grid's context menu opens, which of its eight fixed items are visible,
' and fills their sub-menus. The choice depends on the single selected cell, its column and the MS
' Project task behind its row. Top-level rows are split into non-summary and summary tasks, and
' nested rows are handled separately. Any case that is not matched cancels the opening, so no menu
' appears. The task-name column of a top-level non-summary row jumps with GoTo into the nested
' resource branch, so both cases share the code that builds the resource list, and any exception
' is shown in a message box and cancels the menu.
Imports System.ComponentModel
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject
Imports TPExchange.DALREBEX_Constants
Imports WinFrame

Partial Public Class DALREBEX_Grid_SMR
	Inherits Form

	''' <summary>
	''' Shows or hides items 0 to 7 of ContextMenuStrip1 and rebuilds their dropdowns, or sets
	''' e.Cancel so the menu does not open.
	''' </summary>
	Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
		Try
			' Only exactly one selected element can open the menu; zero or several cancel it.
			If SGrid_SMR.ActiveGrid.SelectedElementCount = 1 Then
				' The type test is exact, so only these two cell classes pass, and a
				' GridBooleanCell is then handled through the GridCell cast.
				If SGrid_SMR.ActiveGrid.SelectedElements(0).GetType Is GetType(WinGrid.GridCell) OrElse SGrid_SMR.ActiveGrid.SelectedElements(0).GetType Is GetType(WinGrid.Specialized.GridBooleanCell) Then
					Dim SelCell As WinGrid.GridCell = CType(SGrid_SMR.ActiveGrid.SelectedElements(0), WinGrid.GridCell)
					Dim CurTask As Task
					' Top-level rows take the task's UniqueID from the TaskID column text; nested
					' rows read it from the TaskID_Nested column value in the Else branch.
					If Not SelCell.Grid.IsNested Then
						' CLng throws on text that is not a number, which falls into the outer
						' Catch and cancels the menu.
						CurTask = pj.Tasks.UniqueID(CLng(SelCell.ParentRow.Cells(TaskID.Index).Text))
						If Not CurTask.Summary Then
							With SelCell.ParentColumn
								Select Case .DataPropertyName
									Case "Measure"
										' The measure can only be changed on a task with no
										' progress; any percent above 0 cancels the menu.
										If CurTask.PercentComplete = 0 Then
											' Opens only when the row has no nested rows or its
											' first nested row is exactly a NestedGridRow; any
											' other first nested row cancels.
											If SelCell.ParentRow.NestedRows.Count = 0 OrElse SelCell.ParentRow.NestedRows(0).GetType = GetType(WinGrid.NestedGridRow) Then
												ContextMenuStrip1.Items(0).Visible = True
												ContextMenuStrip1.Items(1).Visible = False
												ContextMenuStrip1.Items(2).Visible = False
												ContextMenuStrip1.Items(3).Visible = False
												ContextMenuStrip1.Items(4).Visible = False
												ContextMenuStrip1.Items(5).Visible = False
												ContextMenuStrip1.Items(6).Visible = False
												ContextMenuStrip1.Items(7).Visible = False

												With TSMI1_ChngMeasure

													ContextMenuStrip1.AutoSize = True

													' The dropdown is rebuilt on every opening so values
													' from the previous opening do not accumulate.
													.DropDownItems.Clear()
													.Text = My.Resources.DALREBEXLoc_strings.cm_SMR_Meashure

													' Values of the Text30 value list are read from
													' index 1 upward until the call throws, which ends
													' the loop; with three defined values, items come
													' from indexes 1, 2 and 3 and the exception at 4
													' stops it.
													Dim i_ValueListItem As Integer = 1
													Dim ErrorCustomFieldValueListGetItem As Boolean = False

													Do
														Try
															.DropDownItems.Add(pj.Application.CustomFieldValueListGetItem(PjCustomField.pjCustomTaskText30, PjValueListItem.pjValueListValue, i_ValueListItem))
															i_ValueListItem += 1
														Catch
															ErrorCustomFieldValueListGetItem = True
														End Try
													Loop Until ErrorCustomFieldValueListGetItem

													Dim separator As New ToolStripSeparator()
													' A new text box gets the NewML_Entered KeyDown
													' handler on each opening, after Clear has removed
													' the previous one.
													Dim NewML As New ToolStripTextBox With {.Name = "_GreateML", .AcceptsReturn = True, .Text = My.Resources.DALREBEXLoc_strings.SMRGreed_NewML}
													AddHandler NewML.KeyDown, AddressOf NewML_Entered
													' Inserting at 0 and 1 after the loop places the
													' text box and separator above the value items.
													.DropDownItems.Insert(0, NewML)
													.DropDownItems.Insert(1, separator)

												End With
											Else
												e.Cancel = True
											End If
										Else
											e.Cancel = True
										End If
									Case "Subcontractor"
										' Tasks that have not started go to
										' ShowSubcontractorContextMenu under the same nested-row
										' test as Measure; started tasks show only item 1, in red,
										' with an empty dropdown.
										If CurTask.PercentComplete = 0 Then
											If SelCell.ParentRow.NestedRows.Count = 0 OrElse SelCell.ParentRow.NestedRows(0).GetType = GetType(WinGrid.NestedGridRow) Then
												ShowSubcontractorContextMenu(CurTask)
											Else
												e.Cancel = True
											End If
										Else
											ContextMenuStrip1.Items(0).Visible = False
											ContextMenuStrip1.Items(1).Visible = True
											ContextMenuStrip1.Items(2).Visible = False
											ContextMenuStrip1.Items(3).Visible = False
											ContextMenuStrip1.Items(4).Visible = False
											ContextMenuStrip1.Items(5).Visible = False
											ContextMenuStrip1.Items(6).Visible = False
											ContextMenuStrip1.Items(7).Visible = False

											With TSMI2_ChngSupplier

												.DropDownItems.Clear()
												.ToolTipText = My.Resources.DALREBEXLoc_strings.cm_SMR_Subcontr_ttChngSuppl
												.ForeColor = System.Drawing.Color.Red
												.Text = My.Resources.DALREBEXLoc_strings.cm_SMR_Subcontr_ch

											End With

										End If
									' The AfterSlected item is enabled only when inTask, not
									' CurTask, is a summary task.
									Case "TaskName"
										ContextMenuStrip1.Items(0).Visible = False
										ContextMenuStrip1.Items(1).Visible = False
										ContextMenuStrip1.Items(2).Visible = True
										ContextMenuStrip1.Items(3).Visible = False
										ContextMenuStrip1.Items(4).Visible = False
										ContextMenuStrip1.Items(5).Visible = False
										ContextMenuStrip1.Items(6).Visible = False
										ContextMenuStrip1.Items(7).Visible = True
										AfterSlectedToolStripMenuItem.Enabled = True
										If Not inTask.Summary Then
											AfterSlectedToolStripMenuItem.Enabled = False
										End If
										' Jumps past the visibility lines of the Resource_Nested
										' case, so items 2 and 7 set here stay as they are and
										' only the resource list is built.
										GoTo FillResList

									Case "Main"
										' Main work is offered only when Flag20 is false, the task
										' has an outline parent, and the parent's Text29 passes
										' DALREBEX_Main.CheckInStr against this list.
										If Not CurTask.Flag20 AndAlso Not CurTask.OutlineParent Is Nothing AndAlso DALREBEX_Main.CheckInStr("CON,СМР,БМР", CurTask.OutlineParent.Text29) Then
											' The loop clears this flag if any child of the
											' parent, the current task included, is a summary
											' task, so item 6 is offered only when all of the
											' parent's children are plain tasks.
											Dim IsLastSummaryInCurOutl As Boolean = True
											For Each t1 As Task In CurTask.OutlineParent.OutlineChildren
												If t1.Summary Then
													IsLastSummaryInCurOutl = False
													Exit For
												End If
											Next

											If IsLastSummaryInCurOutl Then
												ContextMenuStrip1.Items(0).Visible = False
												ContextMenuStrip1.Items(1).Visible = False
												ContextMenuStrip1.Items(2).Visible = False
												ContextMenuStrip1.Items(3).Visible = False
												ContextMenuStrip1.Items(4).Visible = False
												ContextMenuStrip1.Items(5).Visible = False
												ContextMenuStrip1.Items(6).Visible = True
												ContextMenuStrip1.Items(7).Visible = False
												ContextMenuStrip1.Items(6).Text = My.Resources.DALREBEXLoc_strings.cm_SMR_Main
												ContextMenuStrip1.Items(6).ToolTipText = String.Format(My.Resources.DALREBEXLoc_strings.cm_SMR_ttMain, CurTask.Name, CurTask.OutlineParent.Name)
											Else
												' All eight items are hidden here without
												' cancelling, so the menu still opens with no
												' visible items.
												ContextMenuStrip1.Items(0).Visible = False
												ContextMenuStrip1.Items(1).Visible = False
												ContextMenuStrip1.Items(2).Visible = False
												ContextMenuStrip1.Items(3).Visible = False
												ContextMenuStrip1.Items(4).Visible = False
												ContextMenuStrip1.Items(5).Visible = False
												ContextMenuStrip1.Items(6).Visible = False
												ContextMenuStrip1.Items(7).Visible = False
											End If
										Else
											e.Cancel = True
										End If
									Case Else
										e.Cancel = True
								End Select
							End With
						Else
							' For summary tasks, each listed column maps to its own items; any
							' other column cancels the menu.
							Select Case SelCell.ParentColumn.DataPropertyName
								Case "CostOUT"
									ContextMenuStrip1.Items(0).Visible = False
									ContextMenuStrip1.Items(1).Visible = False
									ContextMenuStrip1.Items(2).Visible = False
									ContextMenuStrip1.Items(3).Visible = False
									ContextMenuStrip1.Items(4).Visible = True
									ContextMenuStrip1.Items(5).Visible = False
									ContextMenuStrip1.Items(6).Visible = False
									ContextMenuStrip1.Items(7).Visible = False
								Case "TaskName"
									ContextMenuStrip1.Items(0).Visible = False
									ContextMenuStrip1.Items(1).Visible = False
									ContextMenuStrip1.Items(2).Visible = False
									ContextMenuStrip1.Items(3).Visible = False
									ContextMenuStrip1.Items(4).Visible = False
									ContextMenuStrip1.Items(5).Visible = True
									ContextMenuStrip1.Items(5).ToolTipText = String.Format(My.Resources.DALREBEXLoc_strings.cm_SMR_ttTaskName, CurTask.Name)
									ContextMenuStrip1.Items(6).Visible = False
									ContextMenuStrip1.Items(7).Visible = True
									' On a summary task name, AfterSlected is always disabled, and
									' item 5 names the task in its tooltip.
									AfterSlectedToolStripMenuItem.Enabled = False
								Case "Main"
									' Summary rows offer item 6, with summary text, only when
									' Flag20 is set; otherwise the menu is cancelled.
									If CurTask.Flag20 Then
										ContextMenuStrip1.Items(0).Visible = False
										ContextMenuStrip1.Items(1).Visible = False
										ContextMenuStrip1.Items(2).Visible = False
										ContextMenuStrip1.Items(3).Visible = False
										ContextMenuStrip1.Items(4).Visible = False
										ContextMenuStrip1.Items(5).Visible = False
										ContextMenuStrip1.Items(6).Visible = True
										ContextMenuStrip1.Items(6).Text = My.Resources.DALREBEXLoc_strings.cm_SMR_Main_summ
										ContextMenuStrip1.Items(6).ToolTipText = My.Resources.DALREBEXLoc_strings.cm_SMR_Main_summ
										ContextMenuStrip1.Items(7).Visible = False
									Else
										e.Cancel = True
									End If
								Case "Subcontractor"
									' Unlike the non-summary case, no progress or nested-row test
									' is applied before calling the helper.
									ShowSubcontractorContextMenu(CurTask)
								Case Else
									e.Cancel = True
							End Select
						End If
					Else
						CurTask = pj.Tasks.UniqueID(CLng(SelCell.ParentRow.GetCellValue(SelCell.ParentRow.Grid.Columns("TaskID_Nested"))))
						Select Case SelCell.ParentColumn.DataPropertyName
							Case "Resource_Nested"
								ContextMenuStrip1.Items(0).Visible = False
								ContextMenuStrip1.Items(1).Visible = False
								ContextMenuStrip1.Items(2).Visible = True
								ContextMenuStrip1.Items(3).Visible = True
								ContextMenuStrip1.Items(4).Visible = False
								ContextMenuStrip1.Items(5).Visible = False
								ContextMenuStrip1.Items(6).Visible = False
								ContextMenuStrip1.Items(7).Visible = False

' Reached from the Resource_Nested case and from the TaskName GoTo; CurTask has been set on both
' paths.
FillResList:
								ContextMenuStrip1.AutoSize = True
								TSMI32_FromResList.DropDownItems.Clear()
								TSMI32_FromResList.Text = My.Resources.DALREBEXLoc_strings.cm_SMR_FromResList

								Dim ChbeckRes3 As Boolean = False 'для проверки наличия поля с бюджетами/ресурсами
								Dim ChbeckRes4 As Boolean = False 'для проверки наличия поля с бюджетами/ресурсами
								Dim FlagsCounter As Int64

								' For enterprise checked-out or read-only projects, ChbeckRes3 is
								' set and the resource field named by Flag17_Res is looked up; if
								' the lookup throws, ChbeckRes4 is set and the filter falls back
								' to the built-in Flag17.
								If pj.Type = PjProjectType.pjProjectTypeEnterpriseCheckedOut OrElse pj.Type = PjProjectType.pjProjectTypeEnterpriseReadOnly Then
									Try
										FlagsCounter = pj.Application.FieldNameToFieldConstant(DALREBEX_Constants.Flag17_Res, PjFieldType.pjResource)
									Catch : ChbeckRes4 = True
									End Try
									ChbeckRes3 = True
								End If

								Using table As DataTable = New DataTable("ResToBeSelected")
									table.Columns.Add("ResName", GetType(String))
									table.Columns.Add("Measure", GetType(String))

									' A resource is listed only if it exists, is not a budget or
									' cost resource, has a name, belongs to the project per
									' ResourceBelongsToProject and is not already assigned to
									' CurTask.
									For Each R As Resource In pj.Resources
										If R IsNot Nothing AndAlso Not R.Budget AndAlso Not String.IsNullOrEmpty(R.Name) AndAlso DALREBEX_PjServer.ResourceBelongsToProject(pj, R) Then
											Dim AssingTemp As Boolean = False
											For Each A As Assignment In CurTask.Assignments
												If A.ResourceID = R.ID Then
													AssingTemp = True
													Exit For
												End If
											Next
											If Not AssingTemp AndAlso R.Type <> PjResourceTypes.pjResourceTypeCost Then
												If ChbeckRes3 Then
													' Enterprise resources are listed when the looked-up
													' field holds one of the three accepted text values;
													' local resources, or any resource after a failed
													' lookup, are listed when Flag17 is False.
													If R.Enterprise AndAlso Not ChbeckRes4 Then
														Dim val_Flag As String = R.GetField(FlagsCounter)
														If val_Flag = "Нет" OrElse val_Flag = "No" OrElse val_Flag = "Ні" Then
															Dim row As DataRow = table.NewRow()
															row("ResName") = R.Name
															row("Measure") = R.MaterialLabel
															table.Rows.Add(row)
														End If
													Else
														If Not R.Flag17 Then
															Dim row As DataRow = table.NewRow()
															row("ResName") = R.Name
															row("Measure") = R.MaterialLabel
															table.Rows.Add(row)
														End If
													End If
												Else
													If Not R.Flag17 Then
														Dim row As DataRow = table.NewRow()
														row("ResName") = R.Name
														row("Measure") = R.MaterialLabel
														table.Rows.Add(row)
													End If
												End If
											End If
										End If
									Next
									' Only the DefaultView is sorted, and the loops below iterate
									' that view to see names in order. DataTable comparisons are
									' case-insensitive by default, so names sharing a first letter
									' in either case stay adjacent, as the grouping needs.
									table.DefaultView.Sort = "ResName"

									' Up to 30 names are listed flat, and 31 to 6000 are grouped
									' into one submenu per first letter. Above 6000 no names are
									' added, leaving only the fixed entries inserted below.
									If table.Rows.Count > 30 Then
										If table.Rows.Count > 6000 Then
										Else
											' lastFirstChar starts at the Char default, so the
											' first row opens a group without flushing one.
											Dim lastFirstChar As Char = Nothing
											Dim masterToolStripItem As ToolStripDropDownItem = Nothing
											Dim masterToolStripItems As ToolStripItem() = Nothing
											Dim counterToolStripItems As Integer = 0
											For Each rowView As DataRowView In table.DefaultView
												' An error on one row skips only that name, and
												' building continues.
												Try
													Dim firstLetter As Char = Char.ToUpper(rowView("ResName").ToString().First())
													Dim NewItem As New ToolStripMenuItem With {.Text = rowView("ResName"), .ToolTipText = rowView("Measure")}
													' Items for one letter collect in an array, which is
													' added to that letter's submenu when the next
													' letter starts. For example, sorted names "Beam",
													' "Bolt" and "Cement" give group B with two items,
													' flushed when "Cement" opens group C.
													If Not firstLetter.Equals(lastFirstChar) Then
														If Not lastFirstChar.Equals(Nothing) Then
															masterToolStripItem.DropDownItems.AddRange(masterToolStripItems)
														End If
														counterToolStripItems = 0
														ReDim masterToolStripItems(counterToolStripItems)
														masterToolStripItems(counterToolStripItems) = NewItem
														masterToolStripItem = TSMI32_FromResList.DropDownItems.Add(firstLetter)
														lastFirstChar = firstLetter
														' Clicks inside each letter group are routed to
														' TSMI32_FromResList_changed through that group's
														' own handler.
														AddHandler masterToolStripItem.DropDownItemClicked, AddressOf TSMI32_FromResList_changed
													Else
														counterToolStripItems += 1
														ReDim Preserve masterToolStripItems(counterToolStripItems)
														masterToolStripItems(counterToolStripItems) = NewItem
													End If
												Catch ex As Exception
												End Try
											Next
											' The last group is never flushed inside the loop, so
											' it is added here.
											masterToolStripItem.DropDownItems.AddRange(masterToolStripItems)
										End If
									Else
										For Each rowView As DataRowView In table.DefaultView
											Try
												CType(TSMI32_FromResList.DropDownItems.Add(rowView("ResName")), ToolStripDropDownItem).ToolTipText = rowView("Measure")
											Catch ex As Exception
											End Try
										Next
									End If
								End Using

								' The enterprise-pool item is enabled only for checked-out or
								' read-only enterprise projects, with a tooltip for each case.
								If pj.Type = PjProjectType.pjProjectTypeEnterpriseCheckedOut Or pj.Type = PjProjectType.pjProjectTypeEnterpriseReadOnly Then
									TSMI33_FromEntPool.Enabled = True
									TSMI33_FromEntPool.ToolTipText = My.Resources.DALREBEXLoc_strings.cm_SMR_EntRes_1
								Else
									TSMI33_FromEntPool.Enabled = False
									TSMI33_FromEntPool.ToolTipText = My.Resources.DALREBEXLoc_strings.cm_SMR_EntRes_2
								End If

								Dim separator As New ToolStripSeparator()
								Dim miCreateNewRes As New ToolStripMenuItem With {
										.Text = My.Resources.DALREBEXLoc_strings.cm_SMR_EntRes_cr,
										.Name = "_GreateLocalMT",
										.ToolTipText = My.Resources.DALREBEXLoc_strings.cm_SMR_ttEntRes_cr,
										.Image = My.Resources.DALREBEX_Resources.AddMT
									}
								Dim miAssignMany As New ToolStripMenuItem With {
										  .Text = My.Resources.DALREBEXLoc_strings.SMRGreed_AssignMany,
										  .Name = "_AssignMany",
										  .ToolTipText = My.Resources.DALREBEXLoc_strings.SMRGreed_AssignMany_tt,
										  .Image = My.Resources.DALREBEX_Resources.AssignMany
									  }
								' The fixed entries are inserted at positions 0 to 2 after the
								' list is built, so they sit above the resource names or letter
								' groups.
								TSMI32_FromResList.DropDownItems.Insert(0, miCreateNewRes)
								TSMI32_FromResList.DropDownItems.Insert(1, miAssignMany)
								TSMI32_FromResList.DropDownItems.Insert(2, separator)

							Case Else
								e.Cancel = True
						End Select
					End If
				Else
					e.Cancel = True
				End If
			Else
				e.Cancel = True
			End If
		Catch ex As Exception
			' The message combines a newline, the exception message and its stack trace in the
			' resource format, and the opening is cancelled.
			MsgBox(String.Format(My.Resources.DALREBEXLoc_strings.cm_SMR_ex, vbNewLine, ex.Message, ex.StackTrace))
			e.Cancel = True
		End Try
	End Sub

End Class
