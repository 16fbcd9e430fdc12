' Shared helpers for a Microsoft Project add-in, reached through the Project interop types. They
' animate a status-bar spinner, check the project's default work units and currency placement
' (prompting the user to change them), and test names for forbidden characters. They also copy
' assignment cost fields, rebalance a group's weight value after tasks are inserted into it, and
' reject flagged summary tasks that contain nested summaries. Finally, they write act records from
' a task text field into Baseline6 timephased data, or clear that baseline. Every routine that
' writes task or assignment fields first turns off DALREBEX_Handlers.AsgBeforeChangeEventAllow and
' turns it back on afterwards only if it had been on.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.MSProject

Partial Public NotInheritable Class DALREBEX_Main
#Region "Additional functions"
    ''' <summary>
    ''' Puts StatusMsg on the status bar behind a spinner glyph that advances one step per call,
    ''' chosen from the glyph the bar currently starts with. Any failure, including an empty status
    ''' text with no first character, is swallowed and leaves the bar unchanged.
    ''' </summary>
    Friend Shared Sub ShowProgress(ByVal StatusMsg As String)
        Try
            ' The cycle is \ to |, | to /, / to "--", and "-" back to \. Any other first character
            ' restarts at |.
            Select Case PPInterop.application.StatusBar.ToString.Chars(0)
                Case "\"c
                    PPInterop.application.StatusBar = "| " + StatusMsg
                Case "|"c
                    PPInterop.application.StatusBar = "/ " + StatusMsg
                Case "/"c
                    PPInterop.application.StatusBar = "-- " + StatusMsg
                Case "-"c
                    PPInterop.application.StatusBar = "\ " + StatusMsg
                Case Else
                    PPInterop.application.StatusBar = "| " + StatusMsg
            End Select
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when the default work units are hours or days, setting WorkScaler and
    ''' WorkUnits both here and in DALREBEX_Constants. For any other unit it shows the SetWorkUnits
    ''' dialog and re-reads the units. If the user makes no change it returns False and skips the
    ''' currency step.
    ''' </summary>
    Public Shared Function IsWorkUnitsCorrect(pj As Project) As Boolean
        Dim WorkUnitsAreCorrect As Boolean = False

        Do
            Select Case pj.DefaultWorkUnits
                Case MSProject.PjUnit.pjHour
                    ' Sixty per hour, which matches Project storing work values in minutes.
                    WorkScaler = 60
                    DALREBEX_Constants.WorkScaler = 60
                    WorkUnits = DALREBEX_Constants.WorkUnitsHours
                    WorkUnitsAreCorrect = True
                Case MSProject.PjUnit.pjDay
                    ' With days the scaler covers a whole working day, for example 60 * 8 hours
                    ' per day = 480.
                    WorkScaler = 60 * pj.HoursPerDay
                    WorkUnits = DALREBEX_Constants.WorkUnitsDays
                    DALREBEX_Constants.WorkScaler = WorkScaler
                    WorkUnitsAreCorrect = True
                Case Else
                    ' A True result means the dialog changed the units, so the loop runs again and
                    ' tests the new DefaultWorkUnits. Exit Function returns the still-False
                    ' result.
                    If Not ConstructionProject.DALREBEX_Main.SetCorrectWorkUnitsNotification(pj) Then
                        Exit Function
                    End If
            End Select
        Loop Until WorkUnitsAreCorrect

        ' A missing currency symbol is replaced with a single space before the result is returned.
        If pj.CurrencySymbol Is Nothing Then pj.CurrencySymbol = " "

        Return WorkUnitsAreCorrect

    End Function
    ''' <summary>
    ''' Shows the SetWorkUnits form modally over the current window with the first option
    ''' preselected and the project passed in. It returns the form's WorkUnitsChanged value once the
    ''' dialog closes.
    ''' </summary>
    Public Shared Function SetCorrectWorkUnitsNotification(pj As Project) As Boolean
        Dim SWU As New SetWorkUnits
        With SWU
            .Label1_Info.Text = My.Resources.DALREBEXLoc_messages.Main_SetWorkUnits_label
            .Text = My.Resources.DALREBEXLoc_messages.Main_SetWorkUnits_text
            .RadioButton1.Checked = True
            .RadioButton2.Checked = False
            .pj = pj
            .StartPosition = FormStartPosition.CenterParent
            .ShowDialog()
            Return .WorkUnitsChanged
        End With
    End Function
    ''' <summary>
    ''' Only the two "before" placements trigger a yes/no prompt. Yes switches to the matching
    ''' "after" placement, keeping the with-space variant, and No returns False at once. Every other
    ''' placement returns True with no prompt.
    ''' </summary>
    Public Shared Function IsRightHandedCurrencyPossitionSet(pj As Project) As Boolean
        Select Case pj.CurrencySymbolPosition
            Case PjPlacement.pjBefore
                If MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Main_currency, vbCrLf),
                          MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    pj.CurrencySymbolPosition = PjPlacement.pjAfter
                Else
                    Return False
                End If
            Case PjPlacement.pjBeforeWithSpace
                If MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Main_currency, vbCrLf),
                          MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    pj.CurrencySymbolPosition = PjPlacement.pjAfterWithSpace
                Else
                    Return False
                End If
        End Select
        ' Reached when the placement was already acceptable or the user agreed to change it.
        Return True
    End Function
    ''' <summary>
    ''' Strict name check. It returns False at the first character of inString found in the
    ''' forbidden set and hands that character back in wrongChar. Otherwise wrongChar stays
    ''' vbNullChar and the result is True. An empty string passes, and a Nothing string fails in
    ''' ToCharArray.
    ''' </summary>
    Friend Shared Function SpellingIsCorrect(ByVal inString As String,
                                             ByRef wrongChar As Char) As Boolean

        Dim SpellingIsRight As Boolean = True
        Dim inChars As Char() = inString.ToCharArray
        wrongChar = vbNullChar

        Dim WrongCharacters As Char() = ".,\/()@$#%&*!<>+=|{}[];:?^~".ToCharArray

        ' Scans left to right, so for "A/B(C" the reported character is '/', not '('.
        For i = 0 To inChars.Count - 1
            For n = 0 To WrongCharacters.Count - 1
                If inChars(i) = WrongCharacters(n) Then
                    wrongChar = WrongCharacters(n)
                    Return False
                End If
            Next
        Next

        Return SpellingIsRight
    End Function
    ''' <summary>
    ''' Same scan as SpellingIsCorrect, but with only five forbidden characters. For example, "a.b"
    ''' passes here while the strict check rejects the '.'.
    ''' </summary>
    Friend Shared Function SpellingIsCorrectEasy(ByVal inString As String,
                                                 ByRef wrongChar As Char) As Boolean

        Dim SpellingIsRight As Boolean = True
        Dim inChars As Char() = inString.ToCharArray
        wrongChar = vbNullChar

        Dim WrongCharacters As Char() = "=[];:".ToCharArray

        For i = 0 To inChars.Count - 1
            For n = 0 To WrongCharacters.Count - 1
                If inChars(i) = WrongCharacters(n) Then
                    wrongChar = WrongCharacters(n)
                    Return False
                End If
            Next
        Next
        Return SpellingIsRight
    End Function
    ''' <summary>
    ''' Looks up the resource-side assignment whose UniqueID matches Asg, by a linear search for
    ''' enterprise resources or by Assignments.Item otherwise. The event flag is suspended during
    ''' the lookup, and errors are ignored.
    ''' </summary>
    Friend Shared Sub SetdResAsgValuesEqualToTask(ByVal Asg As Assignment, ByVal fname As String)

        Dim fAsgBeforeChangeEventAllow As Boolean

        ' Saving the flag means a caller that already disabled the handler keeps it disabled after
        ' this returns.
        fAsgBeforeChangeEventAllow = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If fAsgBeforeChangeEventAllow Then
            DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        End If
        Try
            With Asg.Resource
                If .Enterprise Then
                    For Each fAsg As Assignment In .Assignments
                        If fAsg.UniqueID = Asg.UniqueID Then
                            Exit For
                        End If
                    Next
                Else
                    Dim fAsg As Assignment = Asg.Resource.Assignments.Item(Asg.UniqueID)
                End If
            End With
        Catch
        End Try

        If fAsgBeforeChangeEventAllow Then
            DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
        End If
    End Sub
    ''' <summary>
    ''' Copies the ten custom cost fields from Asg onto the assignment with the same UniqueID found
    ''' through Asg's resource. Errors are swallowed, so the event flag is always restored
    ''' afterwards.
    ''' </summary>
    Friend Shared Sub SetdResCostAsgValuesEqualToTask(ByVal Asg As Assignment)

        Dim fAsgBeforeChangeEventAllow As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
        If fAsgBeforeChangeEventAllow Then
            DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
        End If
        Try
            With Asg.Resource
                If .Enterprise Then
                    ' Enterprise resources are searched assignment by assignment, stopping at the
                    ' first UniqueID match.
                    For Each fAsg As Assignment In .Assignments
                        If fAsg.UniqueID = Asg.UniqueID Then
                            ' Each field is written only when the values differ, so fields that
                            ' already match are left untouched.
                            If Not fAsg.Cost10.Equals(Asg.Cost10) Then fAsg.Cost10 = Asg.Cost10
                            If Not fAsg.Cost9.Equals(Asg.Cost9) Then fAsg.Cost9 = Asg.Cost9
                            If Not fAsg.Cost8.Equals(Asg.Cost8) Then fAsg.Cost8 = Asg.Cost8
                            If Not fAsg.Cost7.Equals(Asg.Cost7) Then fAsg.Cost7 = Asg.Cost7
                            If Not fAsg.Cost6.Equals(Asg.Cost6) Then fAsg.Cost6 = Asg.Cost6
                            If Not fAsg.Cost5.Equals(Asg.Cost5) Then fAsg.Cost5 = Asg.Cost5
                            If Not fAsg.Cost4.Equals(Asg.Cost4) Then fAsg.Cost4 = Asg.Cost4
                            If Not fAsg.Cost3.Equals(Asg.Cost3) Then fAsg.Cost3 = Asg.Cost3
                            If Not fAsg.Cost2.Equals(Asg.Cost2) Then fAsg.Cost2 = Asg.Cost2
                            If Not fAsg.Cost1.Equals(Asg.Cost1) Then fAsg.Cost1 = Asg.Cost1
                            Exit For
                        End If
                    Next
                Else
                    ' Non-enterprise resources are looked up directly with Assignments.UniqueID.
                    Dim fAsg As Assignment = Asg.Resource.Assignments.UniqueID(Asg.UniqueID)

                    If Not Asg.Cost10.Equals(fAsg.Cost10) Then fAsg.Cost10 = Asg.Cost10
                    If Not Asg.Cost9.Equals(fAsg.Cost9) Then fAsg.Cost9 = Asg.Cost9
                    If Not Asg.Cost8.Equals(fAsg.Cost8) Then fAsg.Cost8 = Asg.Cost8
                    If Not Asg.Cost7.Equals(fAsg.Cost7) Then fAsg.Cost7 = Asg.Cost7
                    If Not Asg.Cost6.Equals(fAsg.Cost6) Then fAsg.Cost6 = Asg.Cost6
                    If Not Asg.Cost5.Equals(fAsg.Cost5) Then fAsg.Cost5 = Asg.Cost5
                    If Not Asg.Cost4.Equals(fAsg.Cost4) Then fAsg.Cost4 = Asg.Cost4
                    If Not Asg.Cost3.Equals(fAsg.Cost3) Then fAsg.Cost3 = Asg.Cost3
                    If Not Asg.Cost2.Equals(fAsg.Cost2) Then fAsg.Cost2 = Asg.Cost2
                    If Not Asg.Cost1.Equals(fAsg.Cost1) Then fAsg.Cost1 = Asg.Cost1
                End If
            End With
        Catch ex As Exception
        End Try

        If fAsgBeforeChangeEventAllow Then
            DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
        End If
    End Sub
    ''' <summary>
    ''' Подгоняет весовое значение задач по первой строке группы, на задачи последующих строк под величину заданной длительности после их вставки (перемещения) в группу.
    '''  </summary>
    Public Shared Sub FValueScaleAfterTaskGroupInsert(SelTask As Task, TaskDuration As Double)
        ' Подгоняем весовое значение задач по первой строке группы, на задачи следующих строк под величину её длительности после их вставки (перемещения) в группу.
        If CheckInStr("CON,СМР,БМР", SelTask.Text29) AndAlso (SelTask.Number20 <> 0) Then
            ' назначаем уникальный ID для текущей транзакции
            Dim TransactionID As Guid = Guid.NewGuid
            ' The undo transaction opened here is closed at the end of the method, so all the
            ' following edits form one undo step named by the localized resource text.
            Dim pj As Project = CType(SelTask.Parent, Project)
            pj.Application.OpenUndoTransaction(My.Resources.DALREBEXLoc_messages.FValueScale_undo, TransactionID)

            Dim MainTask As Task = Nothing
            Dim HasChildSum As Boolean = False
            ' The last child with Flag20 set becomes the main task. Any summary child means the
            ' group contains nested groups.
            For Each MTask As Task In SelTask.OutlineChildren
                If MTask.Flag20 Then MainTask = MTask
                If MTask.Summary Then HasChildSum = True
            Next

            ' The summary task is switched to automatic scheduling before its weight or duration
            ' is adjusted.
            SelTask.Manual = False

            ' Nested summaries are handled by the DALREBEX_FValueScale dialog, which receives the
            ' task and the new duration with no selected row.
            If HasChildSum Then
                Using DALREBEX_FValueScale As New DALREBEX_FValueScale()
                    DALREBEX_FValueScale.SelRow = Nothing
                    DALREBEX_FValueScale.SelTask = SelTask
                    DALREBEX_FValueScale.NewDurationToFit = TaskDuration
                    DALREBEX_FValueScale.ShowDialog()
                End Using
            Else
                ' The group's current weight value, taken from Number20 before any change, is
                ' reapplied below.
                Dim FV As Decimal = SelTask.Number20

                ' With no flagged child, the user picks the main task in SetMainTask. If the user
                ' picks nothing, only the undo transaction is closed.
                If MainTask Is Nothing Then
                    Using smt As New SetMainTask()
                        smt.SummaryTask = SelTask
                        smt.ShowDialog()
                        MainTask = smt.MainTask
                    End Using
                End If

                If MainTask IsNot Nothing Then
                    Dim fAsgBeforeChangeEventAllow As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
                    If fAsgBeforeChangeEventAllow Then
                        DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
                    End If
                    ' update other tasks
                    For Each ota As Task In SelTask.OutlineChildren()
                        ' Exactly one child keeps Flag20, the chosen main task. All other flagged
                        ' children are cleared.
                        If Not ota.UniqueID.Equals(MainTask.UniqueID) Then
                            If ota.Flag20 Then ota.Flag20 = False
                        End If
                    Next

                    ' update current task
                    If Not SelTask.Flag20 Then SelTask.Flag20 = True

                    ' The grid's change handlers redistribute the weight value FV over the group.
                    ' The duration handler runs only when TaskDuration is neither 0 nor 1, so a
                    ' duration of 1 leaves the scaling from FV alone.
                    Using smrf As New DALREBEX_Grid_SMR(SelTask)
                        Dim FTmp As Double = TaskDuration
                        smrf.FValue_changing(Nothing, FV, SelTask)
                        If (FTmp <> 0) AndAlso (FTmp <> 1) Then smrf.Duration_changing(Nothing, FTmp, SelTask)
                    End Using

                    ' обновляем привязку
                    If Not SelTask.Text30.Equals(MainTask.Text30, StringComparison.InvariantCulture) Then SelTask.Text30 = MainTask.Text30

                    If fAsgBeforeChangeEventAllow Then
                        DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
                    End If
                End If
            End If

            ' Reached on both branches and when no main task was chosen, so the transaction is
            ' always closed once opened.
            pj.Application.CloseUndoTransaction()

        End If
    End Sub
    ''' <summary>
    ''' Applies only to a summary task with Flag20 set. If any direct child is itself a summary, it
    ''' warns the user and strips the complex-task markers: Flag20 on the task and its flagged
    ''' child, plus Text30, Number20, Number17, Cost2 and Cost3. It returns True in that case. Other
    ''' tasks return False without inspecting children.
    ''' </summary>
    Friend Shared Function IsSummaryTaskExistInsideComplexTask(ByVal ComplexTask As Task) As Boolean
        Dim isSummaryInside As Boolean = False
        Try
            If ComplexTask.Summary AndAlso ComplexTask.Flag20 Then
                ' если имеется в наличии вложенная суммарная задача, то ошибка
                Dim MainTask As Task = Nothing
                ' If several children are flagged, only the last one found is unflagged below.
                For Each OCTask As Task In ComplexTask.OutlineChildren
                    If OCTask.Summary Then isSummaryInside = True
                    If OCTask.Flag20 Then MainTask = OCTask
                Next
                If isSummaryInside Then
                    MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Main_ComplexTask, ComplexTask.Name, ComplexTask.ID, vbCrLf), MsgBoxStyle.Information, My.Resources.DALREBEXLoc_messages.Main_ComplexTask_title)
                    Dim AsgBChEventAllow As Boolean = DALREBEX_Handlers.AsgBeforeChangeEventAllow
                    If AsgBChEventAllow Then
                        DALREBEX_Handlers.AsgBeforeChangeEventAllow = False
                    End If
                    ' An exception is reported through Misc.ShowException, and the value of
                    ' isSummaryInside reached by then is returned.
                    If MainTask IsNot Nothing Then MainTask.Flag20 = False
                    ComplexTask.Flag20 = False
                    ComplexTask.Text30 = String.Empty
                    ComplexTask.Number20 = 0
                    ComplexTask.Number17 = 0
                    ComplexTask.Cost2 = 0 : ComplexTask.Cost3 = 0
                    If AsgBChEventAllow Then
                        DALREBEX_Handlers.AsgBeforeChangeEventAllow = True
                    End If
                End If
            End If
        Catch ex As Exception
            Misc.ShowException(ex, My.Resources.DALREBEXLoc_messages.Main_ComplexTask_ex)
        End Try
        Return isSummaryInside
    End Function
    ''' <summary>
    ''' For tasks whose Text29 matches a construction or procurement code list and whose Text27 is
    ''' non-empty, it parses act records from Text27. It writes them into the daily Baseline6 work
    ''' and cost of the first Flag20 assignment and into the task's daily Baseline6 cost, then sets
    ''' the Baseline6 totals and dates. Nothing is written if any record fails to parse.
    ''' </summary>
    Public Shared Sub CreateActedTaskTimesphased_BS6data(task_ As Task)
        If task_.Parent IsNot Nothing Then
            Dim pj As Project = CType(task_.Parent, Project)
            If CheckInStr("CON,СМР,БМР", task_.Text29) OrElse CheckInStr("PRC,Закупки,Закупівлі", task_.Text29) Then
                If Not String.IsNullOrEmpty(task_.Text27) Then
                    Dim AsgToLink As Assignment = Nothing
                    ' Only the first flagged assignment is used. Without one the task is skipped.
                    For Each Asg As Assignment In task_.Assignments
                        If Asg.Flag20 Then
                            AsgToLink = Asg : Exit For
                        End If
                    Next

                    If AsgToLink IsNot Nothing Then
                        ' разбираем строку с данными актов в массив
                        Dim IncomingActs As String() = Split(task_.Text27, "|")

                        ' Records are separated by "|" and fields by ", " in the order cost,
                        ' number, date, weight value. Fields past the fourth are ignored, and
                        ' missing ones keep their default values.
                        Dim Acts(IncomingActs.Length - 1) As ActsManager.Act
                        Dim parseError As Boolean = False

                        ' The cost is tried first with a comma decimal separator and then with a
                        ' dot. For example, "1500,5" and "1500.5" both give 1500.5, and a plain
                        ' comma cannot be mistaken for the comma-space field separator.
                        Dim theParseUSCulture = New Globalization.NumberFormatInfo With {
                            .NumberDecimalSeparator = "."
                        }
                        Dim theParseUACulture = New Globalization.NumberFormatInfo With {
                            .NumberDecimalSeparator = ","
                        }
                        ' The first failure stops both loops. An empty record, such as one left by
                        ' a trailing "|", fails the cost parse and cancels the whole import.
                        For n As Int16 = 0 To IncomingActs.Count - 1
                            If parseError Then Exit For
                            Acts(n) = Nothing
                            Dim ActProps As String() = Split(IncomingActs(n), ", ")
                            For i As Int16 = 0 To ActProps.Count - 1
                                If parseError Then Exit For
                                Select Case i
                                    Case 0
                                        If Not Double.TryParse(ActProps(i), Globalization.NumberStyles.Number, theParseUACulture, Acts(n).ActCost) AndAlso
                                             Not Double.TryParse(ActProps(i), Globalization.NumberStyles.Number, theParseUSCulture, Acts(n).ActCost) Then
                                            parseError = True
                                        End If
                                    Case 1
                                        Acts(n).ActNumber = ActProps(i)
                                    Case 2
                                        ' The date is parsed with CurCulture and must fall between
                                        ' the project's start and finish. A date outside that
                                        ' range shows a warning naming the act and the task, then
                                        ' aborts the import.
                                        If Date.TryParse(ActProps(i), CurCulture, Globalization.DateTimeStyles.None, Acts(n).ActDate) Then
                                            ' выводим предупреждение если дата факта выходит за пределы проекта
                                            If (Acts(n).ActDate < pj.ProjectStart) OrElse (Acts(n).ActDate > pj.ProjectFinish) Then
                                                parseError = True
                                                MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.Main_ActedTask, Acts(n).ActNumber, task_.ID, task_.Name), MsgBoxStyle.Exclamation, My.Resources.DALREBEXLoc_messages.Main_ActedTask_title)
                                            End If
                                        Else
                                            parseError = True
                                        End If
                                    Case 3
                                        ' The weight value is parsed as Decimal with the current
                                        ' culture's number format.
                                        If Not Decimal.TryParse(ActProps(i), Acts(n).ActFV) Then
                                            parseError = True
                                        End If
                                End Select
                            Next
                        Next

                        If Not parseError Then
                            ' собираем даты начала и окончания работ/материалов
                            Dim ActsSorted = Acts.OrderBy(Function(act As ActsManager.Act) act.ActDate)
                            ' The range runs from the earliest act date to one day after the
                            ' latest. For example, acts on 3 and 5 March give a range from 3 March
                            ' to 6 March.
                            Dim earlyDate As Date = ActsSorted.First.ActDate
                            Dim lateDate As Date = ActsSorted.Last.ActDate.AddDays(1)

                            ' All three series use one slot per day over the same range, so a
                            ' given index refers to the same day in each.
                            Dim asgWorkTSData As TimeScaleValues = AsgToLink.TimeScaleData(earlyDate, lateDate, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline6Work, PjTimescaleUnit.pjTimescaleDays, 1)
                            Dim asgCostTSData As TimeScaleValues = AsgToLink.TimeScaleData(earlyDate, lateDate, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline6Cost, PjTimescaleUnit.pjTimescaleDays, 1)
                            Dim taskCostTSData As TimeScaleValues = task_.TimeScaleData(earlyDate, lateDate, PjTaskTimescaledData.pjTaskTimescaledBaseline6Cost, PjTimescaleUnit.pjTimescaleDays, 1)

                            Dim actedCost As Double = 0
                            Dim actedFV As Double = 0

                            For Each act As ActsManager.Act In ActsSorted
                                ' Timescale slots are 1-based, so an act two days after the
                                ' earliest date lands in slot 3. Two acts on the same day share a
                                ' slot, and the later one in sorted order overwrites it, while the
                                ' totals below still add both.
                                Dim tsDiff As Long = DateDiff(DateInterval.Day, earlyDate, act.ActDate) + 1
                                If Not asgWorkTSData(CInt(tsDiff)).Value.Equals(act.ActFV) Then asgWorkTSData(CInt(tsDiff)).Value = act.ActFV
                                If Not asgCostTSData(CInt(tsDiff)).Value.Equals(act.ActCost) Then asgCostTSData(CInt(tsDiff)).Value = act.ActCost
                                If Not taskCostTSData(CInt(tsDiff)).Value.Equals(act.ActCost) Then taskCostTSData(CInt(tsDiff)).Value = act.ActCost
                                actedFV += act.ActFV
                                actedCost += act.ActCost
                            Next
                            ' The totals are the sums over all acts. The finish dates use the day
                            ' after the last act, matching the range above.
                            AsgToLink.Baseline6Work = actedFV
                            AsgToLink.Baseline6Cost = actedCost
                            AsgToLink.Baseline6Start = earlyDate
                            AsgToLink.Baseline6Finish = lateDate
                            task_.Baseline6Start = earlyDate
                            task_.Baseline6Finish = lateDate
                            task_.Baseline6Cost = actedCost
                        End If
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Zeroes the assignment's Baseline6 cost week by week between its start and finish, and also
    ''' its Baseline6 work unless it is a cost resource. It then sets the Baseline6 cost total to
    ''' zero. Failures are only logged at debug level, with the task and resource names.
    ''' </summary>
    Private Shared Sub ClearBS6_Assg(asg_ As Assignment)
        Try
            Dim StartDate As Date = asg_.Start
            Dim FinishDate As Date = asg_.Finish
            Dim tsUnit As PjTimescaleUnit = PjTimescaleUnit.pjTimescaleWeeks
            Const tsCount As Integer = 1
            Dim wtsd As TimeScaleValues = asg_.TimeScaleData(StartDate, FinishDate, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline6Work, tsUnit, tsCount)
            Dim ctsd As TimeScaleValues = asg_.TimeScaleData(StartDate, FinishDate, PjAssignmentTimescaledData.pjAssignmentTimescaledBaseline6Cost, tsUnit, tsCount)
            ' Cost resources carry no work, so for them only the cost series is cleared.
            Dim cAsg As Boolean = (asg_.ResourceType = PjResourceTypes.pjResourceTypeCost)
            ' Both series use the same dates and weekly unit, so their slot counts match and one
            ' loop clears both.
            For i As Integer = 1 To wtsd.Count
                If Not cAsg Then wtsd(i).Value = 0
                ctsd(i).Value = 0
            Next
            asg_.Baseline6Cost = 0.0
        Catch ex As Exception
            GlobalLogger.Log(String.Format("Failed to clear BS6 for assignment. Task - '{0}', Resource - '{1}'", asg_.TaskName, asg_.ResourceName), String.Format("{0}.{1}", System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString(), System.Reflection.MethodBase.GetCurrentMethod().Name), GlobalLogger.Messages.LogLevel.Debug, Nothing)
        End Try
    End Sub
#End Region
End Class
