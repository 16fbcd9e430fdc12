' Stand-in for the scheduling host's object model (Microsoft.Office.Interop.MSProject):
' the fields of tasks, resources, assignments and projects that the code reads and sets. Each
' keeps what is set and gives it back (GetField/SetField reach the same values); the number
' custom fields (Number1-20) are Doubles, and a task's text fields (Text1-30) and a project's
' CurrencySymbol Strings, as the host declares them. As in the host, an assignment's % work
' complete, remaining work and actual dates follow its actual work (a task's: Schedule.vb GetValue),
' and a project's filter lists name its filters.
Namespace Microsoft.Office.Interop.MSProject

    Partial Public Class Project
        Public Property Author As Object
            Get
                Return GetValue("Author")
            End Get
            Set(value As Object)
                SetValue("Author", value)
            End Set
        End Property
        Public Property BaselineSavedDate As Object
            Get
                Return GetValue("BaselineSavedDate")
            End Get
            Set(value As Object)
                SetValue("BaselineSavedDate", value)
            End Set
        End Property
        Public Property Company As Object
            Get
                Return GetValue("Company")
            End Get
            Set(value As Object)
                SetValue("Company", value)
            End Set
        End Property
        Public Property CurrencyCode As Object
            Get
                Return GetValue("CurrencyCode")
            End Get
            Set(value As Object)
                SetValue("CurrencyCode", value)
            End Set
        End Property
        Public Property CurrencyDigits As Object
            Get
                Return GetValue("CurrencyDigits")
            End Get
            Set(value As Object)
                SetValue("CurrencyDigits", value)
            End Set
        End Property
        Public Property CurrencySymbol As String
            Get
                Return CStr(GetValue("CurrencySymbol"))
            End Get
            Set(value As String)
                SetValue("CurrencySymbol", value)
            End Set
        End Property
        Public Property CurrencySymbolPosition As Object
            Get
                Return GetValue("CurrencySymbolPosition")
            End Get
            Set(value As Object)
                SetValue("CurrencySymbolPosition", value)
            End Set
        End Property
        Public Property CurrentDate As Object
            Get
                Return GetValue("CurrentDate")
            End Get
            Set(value As Object)
                SetValue("CurrentDate", value)
            End Set
        End Property
        Public Property CurrentFilter As Object
            Get
                Return GetValue("CurrentFilter")
            End Get
            Set(value As Object)
                SetValue("CurrentFilter", value)
            End Set
        End Property
        Public Property CurrentTable As Object
            Get
                Return GetValue("CurrentTable")
            End Get
            Set(value As Object)
                SetValue("CurrentTable", value)
            End Set
        End Property
        Public Property CurrentView As Object
            Get
                Return GetValue("CurrentView")
            End Get
            Set(value As Object)
                SetValue("CurrentView", value)
            End Set
        End Property
        Public Property DaysPerMonth As Object
            Get
                Return GetValue("DaysPerMonth")
            End Get
            Set(value As Object)
                SetValue("DaysPerMonth", value)
            End Set
        End Property
        Public Property DefaultEarnedValueMethod As Object
            Get
                Return GetValue("DefaultEarnedValueMethod")
            End Get
            Set(value As Object)
                SetValue("DefaultEarnedValueMethod", value)
            End Set
        End Property
        Public Property DefaultWorkUnits As Object
            Get
                Return GetValue("DefaultWorkUnits")
            End Get
            Set(value As Object)
                SetValue("DefaultWorkUnits", value)
            End Set
        End Property
        Public Property Finish As Object
            Get
                Return GetValue("Finish")
            End Get
            Set(value As Object)
                SetValue("Finish", value)
            End Set
        End Property
        Public Property HoursPerDay As Object
            Get
                Return GetValue("HoursPerDay")
            End Get
            Set(value As Object)
                SetValue("HoursPerDay", value)
            End Set
        End Property
        ''' <summary>The project's index among the open projects.</summary>
        Public ReadOnly Property ID As Object
            Get
                Return App.Projects.Items.IndexOf(Me) + 1
            End Get
        End Property
        Public Property Manager As Object
            Get
                Return GetValue("Manager")
            End Get
            Set(value As Object)
                SetValue("Manager", value)
            End Set
        End Property
        Public Property MinutesPerDay As Object
            Get
                Return GetValue("MinutesPerDay")
            End Get
            Set(value As Object)
                SetValue("MinutesPerDay", value)
            End Set
        End Property
        Public Property MinutesPerWeek As Object
            Get
                Return GetValue("MinutesPerWeek")
            End Get
            Set(value As Object)
                SetValue("MinutesPerWeek", value)
            End Set
        End Property
        Public Property NewTasksCreatedAsManual As Object
            Get
                Return GetValue("NewTasksCreatedAsManual")
            End Get
            Set(value As Object)
                SetValue("NewTasksCreatedAsManual", value)
            End Set
        End Property
        Public Property NewTasksEstimated As Object
            Get
                Return GetValue("NewTasksEstimated")
            End Get
            Set(value As Object)
                SetValue("NewTasksEstimated", value)
            End Set
        End Property
        Public Property ProjectFinish As Object
            Get
                Return GetValue("ProjectFinish")
            End Get
            Set(value As Object)
                SetValue("ProjectFinish", value)
            End Set
        End Property
        Public Property ProjectStart As Object
            Get
                Return GetValue("ProjectStart")
            End Get
            Set(value As Object)
                SetValue("ProjectStart", value)
            End Set
        End Property
        ''' <summary>As in the host, the names of the project's filters.</summary>
        Public ReadOnly Property ResourceFilterList As Object
            Get
                Return ResourceFilters.Items.Select(Function(f) f.Name).ToArray()
            End Get
        End Property
        Public Property ScheduleFromStart As Object
            Get
                Return GetValue("ScheduleFromStart")
            End Get
            Set(value As Object)
                SetValue("ScheduleFromStart", value)
            End Set
        End Property
        Public Property ServerURL As Object
            Get
                Return GetValue("ServerURL")
            End Get
            Set(value As Object)
                SetValue("ServerURL", value)
            End Set
        End Property
        Public Property ShowTaskWarnings As Object
            Get
                Return GetValue("ShowTaskWarnings")
            End Get
            Set(value As Object)
                SetValue("ShowTaskWarnings", value)
            End Set
        End Property
        Public Property Start As Object
            Get
                Return GetValue("Start")
            End Get
            Set(value As Object)
                SetValue("Start", value)
            End Set
        End Property
        ''' <summary>As in the host, the names of the project's filters.</summary>
        Public ReadOnly Property TaskFilterList As Object
            Get
                Return TaskFilters.Items.Select(Function(f) f.Name).ToArray()
            End Get
        End Property
        Public Property Title As Object
            Get
                Return GetValue("Title")
            End Get
            Set(value As Object)
                SetValue("Title", value)
            End Set
        End Property
        Public Property ig As Object
            Get
                Return GetValue("ig")
            End Get
            Set(value As Object)
                SetValue("ig", value)
            End Set
        End Property
    End Class

    Partial Public Class Task
        Public Property ACWP As Object
            Get
                Return GetValue("ACWP")
            End Get
            Set(value As Object)
                SetValue("ACWP", value)
            End Set
        End Property
        Public Property Active As Object
            Get
                Return GetValue("Active")
            End Get
            Set(value As Object)
                SetValue("Active", value)
            End Set
        End Property
        Public Property ActualDuration As Object
            Get
                Return GetValue("ActualDuration")
            End Get
            Set(value As Object)
                SetValue("ActualDuration", value)
            End Set
        End Property
        Public Property ActualFinish As Object
            Get
                Return GetValue("ActualFinish")
            End Get
            Set(value As Object)
                SetValue("ActualFinish", value)
            End Set
        End Property
        Public Property ActualOvertimeCost As Object
            Get
                Return GetValue("ActualOvertimeCost")
            End Get
            Set(value As Object)
                SetValue("ActualOvertimeCost", value)
            End Set
        End Property
        Public Property ActualOvertimeWork As Object
            Get
                Return GetValue("ActualOvertimeWork")
            End Get
            Set(value As Object)
                SetValue("ActualOvertimeWork", value)
            End Set
        End Property
        Public Property ActualStart As Object
            Get
                Return GetValue("ActualStart")
            End Get
            Set(value As Object)
                SetValue("ActualStart", value)
            End Set
        End Property
        Public Property ActualWork As Object
            Get
                Return GetValue("ActualWork")
            End Get
            Set(value As Object)
                SetValue("ActualWork", value)
            End Set
        End Property
        Public Property BCWP As Object
            Get
                Return GetValue("BCWP")
            End Get
            Set(value As Object)
                SetValue("BCWP", value)
            End Set
        End Property
        Public Property BCWS As Object
            Get
                Return GetValue("BCWS")
            End Get
            Set(value As Object)
                SetValue("BCWS", value)
            End Set
        End Property
        Public Property Baseline10BudgetCost As Object
            Get
                Return GetValue("Baseline10BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline10BudgetCost", value)
            End Set
        End Property
        Public Property Baseline10BudgetWork As Object
            Get
                Return GetValue("Baseline10BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline10BudgetWork", value)
            End Set
        End Property
        Public Property Baseline10Cost As Object
            Get
                Return GetValue("Baseline10Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline10Cost", value)
            End Set
        End Property
        Public Property Baseline10DeliverableFinish As Object
            Get
                Return GetValue("Baseline10DeliverableFinish")
            End Get
            Set(value As Object)
                SetValue("Baseline10DeliverableFinish", value)
            End Set
        End Property
        Public Property Baseline10DeliverableStart As Object
            Get
                Return GetValue("Baseline10DeliverableStart")
            End Get
            Set(value As Object)
                SetValue("Baseline10DeliverableStart", value)
            End Set
        End Property
        Public Property Baseline10Duration As Object
            Get
                Return GetValue("Baseline10Duration")
            End Get
            Set(value As Object)
                SetValue("Baseline10Duration", value)
            End Set
        End Property
        Public Property Baseline10Finish As Object
            Get
                Return GetValue("Baseline10Finish")
            End Get
            Set(value As Object)
                SetValue("Baseline10Finish", value)
            End Set
        End Property
        Public Property Baseline10FixedCost As Object
            Get
                Return GetValue("Baseline10FixedCost")
            End Get
            Set(value As Object)
                SetValue("Baseline10FixedCost", value)
            End Set
        End Property
        Public Property Baseline10FixedCostAccrual As Object
            Get
                Return GetValue("Baseline10FixedCostAccrual")
            End Get
            Set(value As Object)
                SetValue("Baseline10FixedCostAccrual", value)
            End Set
        End Property
        Public Property Baseline10Start As Object
            Get
                Return GetValue("Baseline10Start")
            End Get
            Set(value As Object)
                SetValue("Baseline10Start", value)
            End Set
        End Property
        Public Property Baseline10Work As Object
            Get
                Return GetValue("Baseline10Work")
            End Get
            Set(value As Object)
                SetValue("Baseline10Work", value)
            End Set
        End Property
        Public Property Baseline1BudgetCost As Object
            Get
                Return GetValue("Baseline1BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline1BudgetCost", value)
            End Set
        End Property
        Public Property Baseline1BudgetWork As Object
            Get
                Return GetValue("Baseline1BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline1BudgetWork", value)
            End Set
        End Property
        Public Property Baseline1Cost As Object
            Get
                Return GetValue("Baseline1Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline1Cost", value)
            End Set
        End Property
        Public Property Baseline1DeliverableFinish As Object
            Get
                Return GetValue("Baseline1DeliverableFinish")
            End Get
            Set(value As Object)
                SetValue("Baseline1DeliverableFinish", value)
            End Set
        End Property
        Public Property Baseline1DeliverableStart As Object
            Get
                Return GetValue("Baseline1DeliverableStart")
            End Get
            Set(value As Object)
                SetValue("Baseline1DeliverableStart", value)
            End Set
        End Property
        Public Property Baseline1Duration As Object
            Get
                Return GetValue("Baseline1Duration")
            End Get
            Set(value As Object)
                SetValue("Baseline1Duration", value)
            End Set
        End Property
        Public Property Baseline1Finish As Object
            Get
                Return GetValue("Baseline1Finish")
            End Get
            Set(value As Object)
                SetValue("Baseline1Finish", value)
            End Set
        End Property
        Public Property Baseline1FixedCost As Object
            Get
                Return GetValue("Baseline1FixedCost")
            End Get
            Set(value As Object)
                SetValue("Baseline1FixedCost", value)
            End Set
        End Property
        Public Property Baseline1FixedCostAccrual As Object
            Get
                Return GetValue("Baseline1FixedCostAccrual")
            End Get
            Set(value As Object)
                SetValue("Baseline1FixedCostAccrual", value)
            End Set
        End Property
        Public Property Baseline1Start As Object
            Get
                Return GetValue("Baseline1Start")
            End Get
            Set(value As Object)
                SetValue("Baseline1Start", value)
            End Set
        End Property
        Public Property Baseline1Work As Object
            Get
                Return GetValue("Baseline1Work")
            End Get
            Set(value As Object)
                SetValue("Baseline1Work", value)
            End Set
        End Property
        Public Property Baseline2BudgetCost As Object
            Get
                Return GetValue("Baseline2BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline2BudgetCost", value)
            End Set
        End Property
        Public Property Baseline2BudgetWork As Object
            Get
                Return GetValue("Baseline2BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline2BudgetWork", value)
            End Set
        End Property
        Public Property Baseline2Cost As Object
            Get
                Return GetValue("Baseline2Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline2Cost", value)
            End Set
        End Property
        Public Property Baseline2DeliverableFinish As Object
            Get
                Return GetValue("Baseline2DeliverableFinish")
            End Get
            Set(value As Object)
                SetValue("Baseline2DeliverableFinish", value)
            End Set
        End Property
        Public Property Baseline2DeliverableStart As Object
            Get
                Return GetValue("Baseline2DeliverableStart")
            End Get
            Set(value As Object)
                SetValue("Baseline2DeliverableStart", value)
            End Set
        End Property
        Public Property Baseline2Duration As Object
            Get
                Return GetValue("Baseline2Duration")
            End Get
            Set(value As Object)
                SetValue("Baseline2Duration", value)
            End Set
        End Property
        Public Property Baseline2Finish As Object
            Get
                Return GetValue("Baseline2Finish")
            End Get
            Set(value As Object)
                SetValue("Baseline2Finish", value)
            End Set
        End Property
        Public Property Baseline2FixedCost As Object
            Get
                Return GetValue("Baseline2FixedCost")
            End Get
            Set(value As Object)
                SetValue("Baseline2FixedCost", value)
            End Set
        End Property
        Public Property Baseline2FixedCostAccrual As Object
            Get
                Return GetValue("Baseline2FixedCostAccrual")
            End Get
            Set(value As Object)
                SetValue("Baseline2FixedCostAccrual", value)
            End Set
        End Property
        Public Property Baseline2Start As Object
            Get
                Return GetValue("Baseline2Start")
            End Get
            Set(value As Object)
                SetValue("Baseline2Start", value)
            End Set
        End Property
        Public Property Baseline2Work As Object
            Get
                Return GetValue("Baseline2Work")
            End Get
            Set(value As Object)
                SetValue("Baseline2Work", value)
            End Set
        End Property
        Public Property Baseline3BudgetCost As Object
            Get
                Return GetValue("Baseline3BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline3BudgetCost", value)
            End Set
        End Property
        Public Property Baseline3BudgetWork As Object
            Get
                Return GetValue("Baseline3BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline3BudgetWork", value)
            End Set
        End Property
        Public Property Baseline3Cost As Object
            Get
                Return GetValue("Baseline3Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline3Cost", value)
            End Set
        End Property
        Public Property Baseline3DeliverableFinish As Object
            Get
                Return GetValue("Baseline3DeliverableFinish")
            End Get
            Set(value As Object)
                SetValue("Baseline3DeliverableFinish", value)
            End Set
        End Property
        Public Property Baseline3DeliverableStart As Object
            Get
                Return GetValue("Baseline3DeliverableStart")
            End Get
            Set(value As Object)
                SetValue("Baseline3DeliverableStart", value)
            End Set
        End Property
        Public Property Baseline3Duration As Object
            Get
                Return GetValue("Baseline3Duration")
            End Get
            Set(value As Object)
                SetValue("Baseline3Duration", value)
            End Set
        End Property
        Public Property Baseline3Finish As Object
            Get
                Return GetValue("Baseline3Finish")
            End Get
            Set(value As Object)
                SetValue("Baseline3Finish", value)
            End Set
        End Property
        Public Property Baseline3FixedCost As Object
            Get
                Return GetValue("Baseline3FixedCost")
            End Get
            Set(value As Object)
                SetValue("Baseline3FixedCost", value)
            End Set
        End Property
        Public Property Baseline3FixedCostAccrual As Object
            Get
                Return GetValue("Baseline3FixedCostAccrual")
            End Get
            Set(value As Object)
                SetValue("Baseline3FixedCostAccrual", value)
            End Set
        End Property
        Public Property Baseline3Start As Object
            Get
                Return GetValue("Baseline3Start")
            End Get
            Set(value As Object)
                SetValue("Baseline3Start", value)
            End Set
        End Property
        Public Property Baseline3Work As Object
            Get
                Return GetValue("Baseline3Work")
            End Get
            Set(value As Object)
                SetValue("Baseline3Work", value)
            End Set
        End Property
        Public Property Baseline4BudgetCost As Object
            Get
                Return GetValue("Baseline4BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline4BudgetCost", value)
            End Set
        End Property
        Public Property Baseline4BudgetWork As Object
            Get
                Return GetValue("Baseline4BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline4BudgetWork", value)
            End Set
        End Property
        Public Property Baseline4Cost As Object
            Get
                Return GetValue("Baseline4Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline4Cost", value)
            End Set
        End Property
        Public Property Baseline4DeliverableFinish As Object
            Get
                Return GetValue("Baseline4DeliverableFinish")
            End Get
            Set(value As Object)
                SetValue("Baseline4DeliverableFinish", value)
            End Set
        End Property
        Public Property Baseline4DeliverableStart As Object
            Get
                Return GetValue("Baseline4DeliverableStart")
            End Get
            Set(value As Object)
                SetValue("Baseline4DeliverableStart", value)
            End Set
        End Property
        Public Property Baseline4Duration As Object
            Get
                Return GetValue("Baseline4Duration")
            End Get
            Set(value As Object)
                SetValue("Baseline4Duration", value)
            End Set
        End Property
        Public Property Baseline4Finish As Object
            Get
                Return GetValue("Baseline4Finish")
            End Get
            Set(value As Object)
                SetValue("Baseline4Finish", value)
            End Set
        End Property
        Public Property Baseline4FixedCost As Object
            Get
                Return GetValue("Baseline4FixedCost")
            End Get
            Set(value As Object)
                SetValue("Baseline4FixedCost", value)
            End Set
        End Property
        Public Property Baseline4FixedCostAccrual As Object
            Get
                Return GetValue("Baseline4FixedCostAccrual")
            End Get
            Set(value As Object)
                SetValue("Baseline4FixedCostAccrual", value)
            End Set
        End Property
        Public Property Baseline4Start As Object
            Get
                Return GetValue("Baseline4Start")
            End Get
            Set(value As Object)
                SetValue("Baseline4Start", value)
            End Set
        End Property
        Public Property Baseline4Work As Object
            Get
                Return GetValue("Baseline4Work")
            End Get
            Set(value As Object)
                SetValue("Baseline4Work", value)
            End Set
        End Property
        Public Property Baseline5BudgetCost As Object
            Get
                Return GetValue("Baseline5BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline5BudgetCost", value)
            End Set
        End Property
        Public Property Baseline5BudgetWork As Object
            Get
                Return GetValue("Baseline5BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline5BudgetWork", value)
            End Set
        End Property
        Public Property Baseline5Cost As Object
            Get
                Return GetValue("Baseline5Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline5Cost", value)
            End Set
        End Property
        Public Property Baseline5DeliverableFinish As Object
            Get
                Return GetValue("Baseline5DeliverableFinish")
            End Get
            Set(value As Object)
                SetValue("Baseline5DeliverableFinish", value)
            End Set
        End Property
        Public Property Baseline5DeliverableStart As Object
            Get
                Return GetValue("Baseline5DeliverableStart")
            End Get
            Set(value As Object)
                SetValue("Baseline5DeliverableStart", value)
            End Set
        End Property
        Public Property Baseline5Duration As Object
            Get
                Return GetValue("Baseline5Duration")
            End Get
            Set(value As Object)
                SetValue("Baseline5Duration", value)
            End Set
        End Property
        Public Property Baseline5Finish As Object
            Get
                Return GetValue("Baseline5Finish")
            End Get
            Set(value As Object)
                SetValue("Baseline5Finish", value)
            End Set
        End Property
        Public Property Baseline5FixedCost As Object
            Get
                Return GetValue("Baseline5FixedCost")
            End Get
            Set(value As Object)
                SetValue("Baseline5FixedCost", value)
            End Set
        End Property
        Public Property Baseline5FixedCostAccrual As Object
            Get
                Return GetValue("Baseline5FixedCostAccrual")
            End Get
            Set(value As Object)
                SetValue("Baseline5FixedCostAccrual", value)
            End Set
        End Property
        Public Property Baseline5Start As Object
            Get
                Return GetValue("Baseline5Start")
            End Get
            Set(value As Object)
                SetValue("Baseline5Start", value)
            End Set
        End Property
        Public Property Baseline5Work As Object
            Get
                Return GetValue("Baseline5Work")
            End Get
            Set(value As Object)
                SetValue("Baseline5Work", value)
            End Set
        End Property
        Public Property Baseline6BudgetCost As Object
            Get
                Return GetValue("Baseline6BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline6BudgetCost", value)
            End Set
        End Property
        Public Property Baseline6BudgetWork As Object
            Get
                Return GetValue("Baseline6BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline6BudgetWork", value)
            End Set
        End Property
        Public Property Baseline6Cost As Object
            Get
                Return GetValue("Baseline6Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline6Cost", value)
            End Set
        End Property
        Public Property Baseline6DeliverableFinish As Object
            Get
                Return GetValue("Baseline6DeliverableFinish")
            End Get
            Set(value As Object)
                SetValue("Baseline6DeliverableFinish", value)
            End Set
        End Property
        Public Property Baseline6DeliverableStart As Object
            Get
                Return GetValue("Baseline6DeliverableStart")
            End Get
            Set(value As Object)
                SetValue("Baseline6DeliverableStart", value)
            End Set
        End Property
        Public Property Baseline6Duration As Object
            Get
                Return GetValue("Baseline6Duration")
            End Get
            Set(value As Object)
                SetValue("Baseline6Duration", value)
            End Set
        End Property
        Public Property Baseline6Finish As Object
            Get
                Return GetValue("Baseline6Finish")
            End Get
            Set(value As Object)
                SetValue("Baseline6Finish", value)
            End Set
        End Property
        Public Property Baseline6FixedCost As Object
            Get
                Return GetValue("Baseline6FixedCost")
            End Get
            Set(value As Object)
                SetValue("Baseline6FixedCost", value)
            End Set
        End Property
        Public Property Baseline6FixedCostAccrual As Object
            Get
                Return GetValue("Baseline6FixedCostAccrual")
            End Get
            Set(value As Object)
                SetValue("Baseline6FixedCostAccrual", value)
            End Set
        End Property
        Public Property Baseline6Start As Object
            Get
                Return GetValue("Baseline6Start")
            End Get
            Set(value As Object)
                SetValue("Baseline6Start", value)
            End Set
        End Property
        Public Property Baseline6Work As Object
            Get
                Return GetValue("Baseline6Work")
            End Get
            Set(value As Object)
                SetValue("Baseline6Work", value)
            End Set
        End Property
        Public Property Baseline7BudgetCost As Object
            Get
                Return GetValue("Baseline7BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline7BudgetCost", value)
            End Set
        End Property
        Public Property Baseline7BudgetWork As Object
            Get
                Return GetValue("Baseline7BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline7BudgetWork", value)
            End Set
        End Property
        Public Property Baseline7Cost As Object
            Get
                Return GetValue("Baseline7Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline7Cost", value)
            End Set
        End Property
        Public Property Baseline7DeliverableFinish As Object
            Get
                Return GetValue("Baseline7DeliverableFinish")
            End Get
            Set(value As Object)
                SetValue("Baseline7DeliverableFinish", value)
            End Set
        End Property
        Public Property Baseline7DeliverableStart As Object
            Get
                Return GetValue("Baseline7DeliverableStart")
            End Get
            Set(value As Object)
                SetValue("Baseline7DeliverableStart", value)
            End Set
        End Property
        Public Property Baseline7Duration As Object
            Get
                Return GetValue("Baseline7Duration")
            End Get
            Set(value As Object)
                SetValue("Baseline7Duration", value)
            End Set
        End Property
        Public Property Baseline7Finish As Object
            Get
                Return GetValue("Baseline7Finish")
            End Get
            Set(value As Object)
                SetValue("Baseline7Finish", value)
            End Set
        End Property
        Public Property Baseline7FixedCost As Object
            Get
                Return GetValue("Baseline7FixedCost")
            End Get
            Set(value As Object)
                SetValue("Baseline7FixedCost", value)
            End Set
        End Property
        Public Property Baseline7FixedCostAccrual As Object
            Get
                Return GetValue("Baseline7FixedCostAccrual")
            End Get
            Set(value As Object)
                SetValue("Baseline7FixedCostAccrual", value)
            End Set
        End Property
        Public Property Baseline7Start As Object
            Get
                Return GetValue("Baseline7Start")
            End Get
            Set(value As Object)
                SetValue("Baseline7Start", value)
            End Set
        End Property
        Public Property Baseline7Work As Object
            Get
                Return GetValue("Baseline7Work")
            End Get
            Set(value As Object)
                SetValue("Baseline7Work", value)
            End Set
        End Property
        Public Property Baseline8BudgetCost As Object
            Get
                Return GetValue("Baseline8BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline8BudgetCost", value)
            End Set
        End Property
        Public Property Baseline8BudgetWork As Object
            Get
                Return GetValue("Baseline8BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline8BudgetWork", value)
            End Set
        End Property
        Public Property Baseline8Cost As Object
            Get
                Return GetValue("Baseline8Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline8Cost", value)
            End Set
        End Property
        Public Property Baseline8DeliverableFinish As Object
            Get
                Return GetValue("Baseline8DeliverableFinish")
            End Get
            Set(value As Object)
                SetValue("Baseline8DeliverableFinish", value)
            End Set
        End Property
        Public Property Baseline8DeliverableStart As Object
            Get
                Return GetValue("Baseline8DeliverableStart")
            End Get
            Set(value As Object)
                SetValue("Baseline8DeliverableStart", value)
            End Set
        End Property
        Public Property Baseline8Duration As Object
            Get
                Return GetValue("Baseline8Duration")
            End Get
            Set(value As Object)
                SetValue("Baseline8Duration", value)
            End Set
        End Property
        Public Property Baseline8Finish As Object
            Get
                Return GetValue("Baseline8Finish")
            End Get
            Set(value As Object)
                SetValue("Baseline8Finish", value)
            End Set
        End Property
        Public Property Baseline8FixedCost As Object
            Get
                Return GetValue("Baseline8FixedCost")
            End Get
            Set(value As Object)
                SetValue("Baseline8FixedCost", value)
            End Set
        End Property
        Public Property Baseline8FixedCostAccrual As Object
            Get
                Return GetValue("Baseline8FixedCostAccrual")
            End Get
            Set(value As Object)
                SetValue("Baseline8FixedCostAccrual", value)
            End Set
        End Property
        Public Property Baseline8Start As Object
            Get
                Return GetValue("Baseline8Start")
            End Get
            Set(value As Object)
                SetValue("Baseline8Start", value)
            End Set
        End Property
        Public Property Baseline8Work As Object
            Get
                Return GetValue("Baseline8Work")
            End Get
            Set(value As Object)
                SetValue("Baseline8Work", value)
            End Set
        End Property
        Public Property Baseline9BudgetCost As Object
            Get
                Return GetValue("Baseline9BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline9BudgetCost", value)
            End Set
        End Property
        Public Property Baseline9BudgetWork As Object
            Get
                Return GetValue("Baseline9BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline9BudgetWork", value)
            End Set
        End Property
        Public Property Baseline9Cost As Object
            Get
                Return GetValue("Baseline9Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline9Cost", value)
            End Set
        End Property
        Public Property Baseline9DeliverableFinish As Object
            Get
                Return GetValue("Baseline9DeliverableFinish")
            End Get
            Set(value As Object)
                SetValue("Baseline9DeliverableFinish", value)
            End Set
        End Property
        Public Property Baseline9DeliverableStart As Object
            Get
                Return GetValue("Baseline9DeliverableStart")
            End Get
            Set(value As Object)
                SetValue("Baseline9DeliverableStart", value)
            End Set
        End Property
        Public Property Baseline9Duration As Object
            Get
                Return GetValue("Baseline9Duration")
            End Get
            Set(value As Object)
                SetValue("Baseline9Duration", value)
            End Set
        End Property
        Public Property Baseline9Finish As Object
            Get
                Return GetValue("Baseline9Finish")
            End Get
            Set(value As Object)
                SetValue("Baseline9Finish", value)
            End Set
        End Property
        Public Property Baseline9FixedCost As Object
            Get
                Return GetValue("Baseline9FixedCost")
            End Get
            Set(value As Object)
                SetValue("Baseline9FixedCost", value)
            End Set
        End Property
        Public Property Baseline9FixedCostAccrual As Object
            Get
                Return GetValue("Baseline9FixedCostAccrual")
            End Get
            Set(value As Object)
                SetValue("Baseline9FixedCostAccrual", value)
            End Set
        End Property
        Public Property Baseline9Start As Object
            Get
                Return GetValue("Baseline9Start")
            End Get
            Set(value As Object)
                SetValue("Baseline9Start", value)
            End Set
        End Property
        Public Property Baseline9Work As Object
            Get
                Return GetValue("Baseline9Work")
            End Get
            Set(value As Object)
                SetValue("Baseline9Work", value)
            End Set
        End Property
        Public Property BaselineBudgetCost As Object
            Get
                Return GetValue("BaselineBudgetCost")
            End Get
            Set(value As Object)
                SetValue("BaselineBudgetCost", value)
            End Set
        End Property
        Public Property BaselineBudgetWork As Object
            Get
                Return GetValue("BaselineBudgetWork")
            End Get
            Set(value As Object)
                SetValue("BaselineBudgetWork", value)
            End Set
        End Property
        Public Property BaselineCost As Object
            Get
                Return GetValue("BaselineCost")
            End Get
            Set(value As Object)
                SetValue("BaselineCost", value)
            End Set
        End Property
        Public Property BaselineDeliverableFinish As Object
            Get
                Return GetValue("BaselineDeliverableFinish")
            End Get
            Set(value As Object)
                SetValue("BaselineDeliverableFinish", value)
            End Set
        End Property
        Public Property BaselineDeliverableStart As Object
            Get
                Return GetValue("BaselineDeliverableStart")
            End Get
            Set(value As Object)
                SetValue("BaselineDeliverableStart", value)
            End Set
        End Property
        Public Property BaselineDuration As Object
            Get
                Return GetValue("BaselineDuration")
            End Get
            Set(value As Object)
                SetValue("BaselineDuration", value)
            End Set
        End Property
        Public Property BaselineFinish As Object
            Get
                Return GetValue("BaselineFinish")
            End Get
            Set(value As Object)
                SetValue("BaselineFinish", value)
            End Set
        End Property
        Public Property BaselineFinish1 As Object
            Get
                Return GetValue("BaselineFinish1")
            End Get
            Set(value As Object)
                SetValue("BaselineFinish1", value)
            End Set
        End Property
        Public Property BaselineFinish2 As Object
            Get
                Return GetValue("BaselineFinish2")
            End Get
            Set(value As Object)
                SetValue("BaselineFinish2", value)
            End Set
        End Property
        Public Property BaselineFinish3 As Object
            Get
                Return GetValue("BaselineFinish3")
            End Get
            Set(value As Object)
                SetValue("BaselineFinish3", value)
            End Set
        End Property
        Public Property BaselineFixedCost As Object
            Get
                Return GetValue("BaselineFixedCost")
            End Get
            Set(value As Object)
                SetValue("BaselineFixedCost", value)
            End Set
        End Property
        Public Property BaselineFixedCostAccrual As Object
            Get
                Return GetValue("BaselineFixedCostAccrual")
            End Get
            Set(value As Object)
                SetValue("BaselineFixedCostAccrual", value)
            End Set
        End Property
        Public Property BaselineStart As Object
            Get
                Return GetValue("BaselineStart")
            End Get
            Set(value As Object)
                SetValue("BaselineStart", value)
            End Set
        End Property
        Public Property BaselineStart1 As Object
            Get
                Return GetValue("BaselineStart1")
            End Get
            Set(value As Object)
                SetValue("BaselineStart1", value)
            End Set
        End Property
        Public Property BaselineStart2 As Object
            Get
                Return GetValue("BaselineStart2")
            End Get
            Set(value As Object)
                SetValue("BaselineStart2", value)
            End Set
        End Property
        Public Property BaselineStart3 As Object
            Get
                Return GetValue("BaselineStart3")
            End Get
            Set(value As Object)
                SetValue("BaselineStart3", value)
            End Set
        End Property
        Public Property BaselineWork As Object
            Get
                Return GetValue("BaselineWork")
            End Get
            Set(value As Object)
                SetValue("BaselineWork", value)
            End Set
        End Property
        Public Property BudgetCost As Object
            Get
                Return GetValue("BudgetCost")
            End Get
            Set(value As Object)
                SetValue("BudgetCost", value)
            End Set
        End Property
        Public Property BudgetWork As Object
            Get
                Return GetValue("BudgetWork")
            End Get
            Set(value As Object)
                SetValue("BudgetWork", value)
            End Set
        End Property
        Public Property CPI As Object
            Get
                Return GetValue("CPI")
            End Get
            Set(value As Object)
                SetValue("CPI", value)
            End Set
        End Property
        Public Property CV As Object
            Get
                Return GetValue("CV")
            End Get
            Set(value As Object)
                SetValue("CV", value)
            End Set
        End Property
        Public Property CVPercent As Object
            Get
                Return GetValue("CVPercent")
            End Get
            Set(value As Object)
                SetValue("CVPercent", value)
            End Set
        End Property
        Public Property Calendar As Object
            Get
                Return GetValue("Calendar")
            End Get
            Set(value As Object)
                SetValue("Calendar", value)
            End Set
        End Property
        Public Property CalendarObject As Object
            Get
                Return GetValue("CalendarObject")
            End Get
            Set(value As Object)
                SetValue("CalendarObject", value)
            End Set
        End Property
        Public Property ConstraintDate As Object
            Get
                Return GetValue("ConstraintDate")
            End Get
            Set(value As Object)
                SetValue("ConstraintDate", value)
            End Set
        End Property
        Public Property ConstraintType As Object
            Get
                Return GetValue("ConstraintType")
            End Get
            Set(value As Object)
                SetValue("ConstraintType", value)
            End Set
        End Property
        Public Property Contact As Object
            Get
                Return GetValue("Contact")
            End Get
            Set(value As Object)
                SetValue("Contact", value)
            End Set
        End Property
        Public Property Cost As Object
            Get
                Return GetValue("Cost")
            End Get
            Set(value As Object)
                SetValue("Cost", value)
            End Set
        End Property
        Public Property Cost1 As Object
            Get
                Return GetValue("Cost1")
            End Get
            Set(value As Object)
                SetValue("Cost1", value)
            End Set
        End Property
        Public Property Cost10 As Object
            Get
                Return GetValue("Cost10")
            End Get
            Set(value As Object)
                SetValue("Cost10", value)
            End Set
        End Property
        Public Property Cost2 As Object
            Get
                Return GetValue("Cost2")
            End Get
            Set(value As Object)
                SetValue("Cost2", value)
            End Set
        End Property
        Public Property Cost3 As Object
            Get
                Return GetValue("Cost3")
            End Get
            Set(value As Object)
                SetValue("Cost3", value)
            End Set
        End Property
        Public Property Cost4 As Object
            Get
                Return GetValue("Cost4")
            End Get
            Set(value As Object)
                SetValue("Cost4", value)
            End Set
        End Property
        Public Property Cost5 As Object
            Get
                Return GetValue("Cost5")
            End Get
            Set(value As Object)
                SetValue("Cost5", value)
            End Set
        End Property
        Public Property Cost6 As Object
            Get
                Return GetValue("Cost6")
            End Get
            Set(value As Object)
                SetValue("Cost6", value)
            End Set
        End Property
        Public Property Cost7 As Object
            Get
                Return GetValue("Cost7")
            End Get
            Set(value As Object)
                SetValue("Cost7", value)
            End Set
        End Property
        Public Property Cost8 As Object
            Get
                Return GetValue("Cost8")
            End Get
            Set(value As Object)
                SetValue("Cost8", value)
            End Set
        End Property
        Public Property Cost9 As Object
            Get
                Return GetValue("Cost9")
            End Get
            Set(value As Object)
                SetValue("Cost9", value)
            End Set
        End Property
        Public Property CostVariance As Object
            Get
                Return GetValue("CostVariance")
            End Get
            Set(value As Object)
                SetValue("CostVariance", value)
            End Set
        End Property
        Public Property Critical As Object
            Get
                Return GetValue("Critical")
            End Get
            Set(value As Object)
                SetValue("Critical", value)
            End Set
        End Property
        Public Property Date1 As Object
            Get
                Return GetValue("Date1")
            End Get
            Set(value As Object)
                SetValue("Date1", value)
            End Set
        End Property
        Public Property Date10 As Object
            Get
                Return GetValue("Date10")
            End Get
            Set(value As Object)
                SetValue("Date10", value)
            End Set
        End Property
        Public Property Date2 As Object
            Get
                Return GetValue("Date2")
            End Get
            Set(value As Object)
                SetValue("Date2", value)
            End Set
        End Property
        Public Property Date3 As Object
            Get
                Return GetValue("Date3")
            End Get
            Set(value As Object)
                SetValue("Date3", value)
            End Set
        End Property
        Public Property Date4 As Object
            Get
                Return GetValue("Date4")
            End Get
            Set(value As Object)
                SetValue("Date4", value)
            End Set
        End Property
        Public Property Date5 As Object
            Get
                Return GetValue("Date5")
            End Get
            Set(value As Object)
                SetValue("Date5", value)
            End Set
        End Property
        Public Property Date6 As Object
            Get
                Return GetValue("Date6")
            End Get
            Set(value As Object)
                SetValue("Date6", value)
            End Set
        End Property
        Public Property Date7 As Object
            Get
                Return GetValue("Date7")
            End Get
            Set(value As Object)
                SetValue("Date7", value)
            End Set
        End Property
        Public Property Date8 As Object
            Get
                Return GetValue("Date8")
            End Get
            Set(value As Object)
                SetValue("Date8", value)
            End Set
        End Property
        Public Property Date9 As Object
            Get
                Return GetValue("Date9")
            End Get
            Set(value As Object)
                SetValue("Date9", value)
            End Set
        End Property
        Public Property Deadline As Object
            Get
                Return GetValue("Deadline")
            End Get
            Set(value As Object)
                SetValue("Deadline", value)
            End Set
        End Property
        Public Property DeliverableFinish As Object
            Get
                Return GetValue("DeliverableFinish")
            End Get
            Set(value As Object)
                SetValue("DeliverableFinish", value)
            End Set
        End Property
        Public Property DeliverableStart As Object
            Get
                Return GetValue("DeliverableStart")
            End Get
            Set(value As Object)
                SetValue("DeliverableStart", value)
            End Set
        End Property
        Public Property Duration As Object
            Get
                Return GetValue("Duration")
            End Get
            Set(value As Object)
                SetValue("Duration", value)
            End Set
        End Property
        Public Property Duration1 As Object
            Get
                Return GetValue("Duration1")
            End Get
            Set(value As Object)
                SetValue("Duration1", value)
            End Set
        End Property
        Public Property Duration10 As Object
            Get
                Return GetValue("Duration10")
            End Get
            Set(value As Object)
                SetValue("Duration10", value)
            End Set
        End Property
        Public Property Duration2 As Object
            Get
                Return GetValue("Duration2")
            End Get
            Set(value As Object)
                SetValue("Duration2", value)
            End Set
        End Property
        Public Property Duration3 As Object
            Get
                Return GetValue("Duration3")
            End Get
            Set(value As Object)
                SetValue("Duration3", value)
            End Set
        End Property
        Public Property Duration4 As Object
            Get
                Return GetValue("Duration4")
            End Get
            Set(value As Object)
                SetValue("Duration4", value)
            End Set
        End Property
        Public Property Duration5 As Object
            Get
                Return GetValue("Duration5")
            End Get
            Set(value As Object)
                SetValue("Duration5", value)
            End Set
        End Property
        Public Property Duration6 As Object
            Get
                Return GetValue("Duration6")
            End Get
            Set(value As Object)
                SetValue("Duration6", value)
            End Set
        End Property
        Public Property Duration7 As Object
            Get
                Return GetValue("Duration7")
            End Get
            Set(value As Object)
                SetValue("Duration7", value)
            End Set
        End Property
        Public Property Duration8 As Object
            Get
                Return GetValue("Duration8")
            End Get
            Set(value As Object)
                SetValue("Duration8", value)
            End Set
        End Property
        Public Property Duration9 As Object
            Get
                Return GetValue("Duration9")
            End Get
            Set(value As Object)
                SetValue("Duration9", value)
            End Set
        End Property
        Public Property DurationVariance As Object
            Get
                Return GetValue("DurationVariance")
            End Get
            Set(value As Object)
                SetValue("DurationVariance", value)
            End Set
        End Property
        Public Property EAC As Object
            Get
                Return GetValue("EAC")
            End Get
            Set(value As Object)
                SetValue("EAC", value)
            End Set
        End Property
        Public Property EarlyFinish As Object
            Get
                Return GetValue("EarlyFinish")
            End Get
            Set(value As Object)
                SetValue("EarlyFinish", value)
            End Set
        End Property
        Public Property EarlyStart As Object
            Get
                Return GetValue("EarlyStart")
            End Get
            Set(value As Object)
                SetValue("EarlyStart", value)
            End Set
        End Property
        Public Property EffortDriven As Object
            Get
                Return GetValue("EffortDriven")
            End Get
            Set(value As Object)
                SetValue("EffortDriven", value)
            End Set
        End Property
        Public Property Estimated As Object
            Get
                Return GetValue("Estimated")
            End Get
            Set(value As Object)
                SetValue("Estimated", value)
            End Set
        End Property
        Public Property ExternalTask As Object
            Get
                Return GetValue("ExternalTask")
            End Get
            Set(value As Object)
                SetValue("ExternalTask", value)
            End Set
        End Property
        Public Property Fields As Object
            Get
                Return GetValue("Fields")
            End Get
            Set(value As Object)
                SetValue("Fields", value)
            End Set
        End Property
        Public Property Finish As Object
            Get
                Return GetValue("Finish")
            End Get
            Set(value As Object)
                SetValue("Finish", value)
            End Set
        End Property
        Public Property Finish1 As Object
            Get
                Return GetValue("Finish1")
            End Get
            Set(value As Object)
                SetValue("Finish1", value)
            End Set
        End Property
        Public Property Finish2 As Object
            Get
                Return GetValue("Finish2")
            End Get
            Set(value As Object)
                SetValue("Finish2", value)
            End Set
        End Property
        Public Property Finish3 As Object
            Get
                Return GetValue("Finish3")
            End Get
            Set(value As Object)
                SetValue("Finish3", value)
            End Set
        End Property
        Public Property FinishVariance As Object
            Get
                Return GetValue("FinishVariance")
            End Get
            Set(value As Object)
                SetValue("FinishVariance", value)
            End Set
        End Property
        Public Property FixedCost As Object
            Get
                Return GetValue("FixedCost")
            End Get
            Set(value As Object)
                SetValue("FixedCost", value)
            End Set
        End Property
        Public Property Flag1 As Object
            Get
                Return GetValue("Flag1")
            End Get
            Set(value As Object)
                SetValue("Flag1", value)
            End Set
        End Property
        Public Property Flag10 As Object
            Get
                Return GetValue("Flag10")
            End Get
            Set(value As Object)
                SetValue("Flag10", value)
            End Set
        End Property
        Public Property Flag11 As Object
            Get
                Return GetValue("Flag11")
            End Get
            Set(value As Object)
                SetValue("Flag11", value)
            End Set
        End Property
        Public Property Flag12 As Object
            Get
                Return GetValue("Flag12")
            End Get
            Set(value As Object)
                SetValue("Flag12", value)
            End Set
        End Property
        Public Property Flag13 As Object
            Get
                Return GetValue("Flag13")
            End Get
            Set(value As Object)
                SetValue("Flag13", value)
            End Set
        End Property
        Public Property Flag14 As Object
            Get
                Return GetValue("Flag14")
            End Get
            Set(value As Object)
                SetValue("Flag14", value)
            End Set
        End Property
        Public Property Flag15 As Object
            Get
                Return GetValue("Flag15")
            End Get
            Set(value As Object)
                SetValue("Flag15", value)
            End Set
        End Property
        Public Property Flag16 As Object
            Get
                Return GetValue("Flag16")
            End Get
            Set(value As Object)
                SetValue("Flag16", value)
            End Set
        End Property
        Public Property Flag17 As Object
            Get
                Return GetValue("Flag17")
            End Get
            Set(value As Object)
                SetValue("Flag17", value)
            End Set
        End Property
        Public Property Flag18 As Object
            Get
                Return GetValue("Flag18")
            End Get
            Set(value As Object)
                SetValue("Flag18", value)
            End Set
        End Property
        Public Property Flag19 As Object
            Get
                Return GetValue("Flag19")
            End Get
            Set(value As Object)
                SetValue("Flag19", value)
            End Set
        End Property
        Public Property Flag2 As Object
            Get
                Return GetValue("Flag2")
            End Get
            Set(value As Object)
                SetValue("Flag2", value)
            End Set
        End Property
        Public Property Flag20 As Object
            Get
                Return GetValue("Flag20")
            End Get
            Set(value As Object)
                SetValue("Flag20", value)
            End Set
        End Property
        Public Property Flag3 As Object
            Get
                Return GetValue("Flag3")
            End Get
            Set(value As Object)
                SetValue("Flag3", value)
            End Set
        End Property
        Public Property Flag4 As Object
            Get
                Return GetValue("Flag4")
            End Get
            Set(value As Object)
                SetValue("Flag4", value)
            End Set
        End Property
        Public Property Flag5 As Object
            Get
                Return GetValue("Flag5")
            End Get
            Set(value As Object)
                SetValue("Flag5", value)
            End Set
        End Property
        Public Property Flag6 As Object
            Get
                Return GetValue("Flag6")
            End Get
            Set(value As Object)
                SetValue("Flag6", value)
            End Set
        End Property
        Public Property Flag7 As Object
            Get
                Return GetValue("Flag7")
            End Get
            Set(value As Object)
                SetValue("Flag7", value)
            End Set
        End Property
        Public Property Flag8 As Object
            Get
                Return GetValue("Flag8")
            End Get
            Set(value As Object)
                SetValue("Flag8", value)
            End Set
        End Property
        Public Property Flag9 As Object
            Get
                Return GetValue("Flag9")
            End Get
            Set(value As Object)
                SetValue("Flag9", value)
            End Set
        End Property
        Public Property FreeSlack As Object
            Get
                Return GetValue("FreeSlack")
            End Get
            Set(value As Object)
                SetValue("FreeSlack", value)
            End Set
        End Property
        ''' <summary>The task's GUID as text, given when it is first asked for and kept.</summary>
        Public Property Guid As String
            Get
                If CStr(GetValue("Guid")) = "" Then Values("Guid") = System.Guid.NewGuid().ToString().ToUpperInvariant()
                Return CStr(GetValue("Guid"))
            End Get
            Set(value As String)
                SetValue("Guid", value)
            End Set
        End Property
        Public Property Hyperlink As Object
            Get
                Return GetValue("Hyperlink")
            End Get
            Set(value As Object)
                SetValue("Hyperlink", value)
            End Set
        End Property
        Public Property HyperlinkAddress As Object
            Get
                Return GetValue("HyperlinkAddress")
            End Get
            Set(value As Object)
                SetValue("HyperlinkAddress", value)
            End Set
        End Property
        Public Property HyperlinkSubAddress As Object
            Get
                Return GetValue("HyperlinkSubAddress")
            End Get
            Set(value As Object)
                SetValue("HyperlinkSubAddress", value)
            End Set
        End Property
        Public Property IgnoreResourceCalendar As Object
            Get
                Return GetValue("IgnoreResourceCalendar")
            End Get
            Set(value As Object)
                SetValue("IgnoreResourceCalendar", value)
            End Set
        End Property
        Public Property LateFinish As Object
            Get
                Return GetValue("LateFinish")
            End Get
            Set(value As Object)
                SetValue("LateFinish", value)
            End Set
        End Property
        Public Property LateStart As Object
            Get
                Return GetValue("LateStart")
            End Get
            Set(value As Object)
                SetValue("LateStart", value)
            End Set
        End Property
        Public Property LevelingDelay As Object
            Get
                Return GetValue("LevelingDelay")
            End Get
            Set(value As Object)
                SetValue("LevelingDelay", value)
            End Set
        End Property
        Public Property Manual As Object
            Get
                Return GetValue("Manual")
            End Get
            Set(value As Object)
                SetValue("Manual", value)
            End Set
        End Property
        Public Property Marked As Object
            Get
                Return GetValue("Marked")
            End Get
            Set(value As Object)
                SetValue("Marked", value)
            End Set
        End Property
        Public Property Milestone As Object
            Get
                Return GetValue("Milestone")
            End Get
            Set(value As Object)
                SetValue("Milestone", value)
            End Set
        End Property
        Public Property Name As Object
            Get
                Return GetValue("Name")
            End Get
            Set(value As Object)
                SetValue("Name", value)
            End Set
        End Property
        Public Property Notes As Object
            Get
                Return GetValue("Notes")
            End Get
            Set(value As Object)
                SetValue("Notes", value)
            End Set
        End Property
        Public Property Number1 As Double
            Get
                Return CDbl(GetValue("Number1"))
            End Get
            Set(value As Double)
                SetValue("Number1", value)
            End Set
        End Property
        Public Property Number10 As Double
            Get
                Return CDbl(GetValue("Number10"))
            End Get
            Set(value As Double)
                SetValue("Number10", value)
            End Set
        End Property
        Public Property Number11 As Double
            Get
                Return CDbl(GetValue("Number11"))
            End Get
            Set(value As Double)
                SetValue("Number11", value)
            End Set
        End Property
        Public Property Number12 As Double
            Get
                Return CDbl(GetValue("Number12"))
            End Get
            Set(value As Double)
                SetValue("Number12", value)
            End Set
        End Property
        Public Property Number13 As Double
            Get
                Return CDbl(GetValue("Number13"))
            End Get
            Set(value As Double)
                SetValue("Number13", value)
            End Set
        End Property
        Public Property Number14 As Double
            Get
                Return CDbl(GetValue("Number14"))
            End Get
            Set(value As Double)
                SetValue("Number14", value)
            End Set
        End Property
        Public Property Number15 As Double
            Get
                Return CDbl(GetValue("Number15"))
            End Get
            Set(value As Double)
                SetValue("Number15", value)
            End Set
        End Property
        Public Property Number16 As Double
            Get
                Return CDbl(GetValue("Number16"))
            End Get
            Set(value As Double)
                SetValue("Number16", value)
            End Set
        End Property
        Public Property Number17 As Double
            Get
                Return CDbl(GetValue("Number17"))
            End Get
            Set(value As Double)
                SetValue("Number17", value)
            End Set
        End Property
        Public Property Number18 As Double
            Get
                Return CDbl(GetValue("Number18"))
            End Get
            Set(value As Double)
                SetValue("Number18", value)
            End Set
        End Property
        Public Property Number19 As Double
            Get
                Return CDbl(GetValue("Number19"))
            End Get
            Set(value As Double)
                SetValue("Number19", value)
            End Set
        End Property
        Public Property Number2 As Double
            Get
                Return CDbl(GetValue("Number2"))
            End Get
            Set(value As Double)
                SetValue("Number2", value)
            End Set
        End Property
        Public Property Number20 As Double
            Get
                Return CDbl(GetValue("Number20"))
            End Get
            Set(value As Double)
                SetValue("Number20", value)
            End Set
        End Property
        Public Property Number3 As Double
            Get
                Return CDbl(GetValue("Number3"))
            End Get
            Set(value As Double)
                SetValue("Number3", value)
            End Set
        End Property
        Public Property Number4 As Double
            Get
                Return CDbl(GetValue("Number4"))
            End Get
            Set(value As Double)
                SetValue("Number4", value)
            End Set
        End Property
        Public Property Number5 As Double
            Get
                Return CDbl(GetValue("Number5"))
            End Get
            Set(value As Double)
                SetValue("Number5", value)
            End Set
        End Property
        Public Property Number6 As Double
            Get
                Return CDbl(GetValue("Number6"))
            End Get
            Set(value As Double)
                SetValue("Number6", value)
            End Set
        End Property
        Public Property Number7 As Double
            Get
                Return CDbl(GetValue("Number7"))
            End Get
            Set(value As Double)
                SetValue("Number7", value)
            End Set
        End Property
        Public Property Number8 As Double
            Get
                Return CDbl(GetValue("Number8"))
            End Get
            Set(value As Double)
                SetValue("Number8", value)
            End Set
        End Property
        Public Property Number9 As Double
            Get
                Return CDbl(GetValue("Number9"))
            End Get
            Set(value As Double)
                SetValue("Number9", value)
            End Set
        End Property
        Public Property OutlineCode1 As Object
            Get
                Return GetValue("OutlineCode1")
            End Get
            Set(value As Object)
                SetValue("OutlineCode1", value)
            End Set
        End Property
        Public Property OutlineCode10 As Object
            Get
                Return GetValue("OutlineCode10")
            End Get
            Set(value As Object)
                SetValue("OutlineCode10", value)
            End Set
        End Property
        Public Property OutlineCode2 As Object
            Get
                Return GetValue("OutlineCode2")
            End Get
            Set(value As Object)
                SetValue("OutlineCode2", value)
            End Set
        End Property
        Public Property OutlineCode3 As Object
            Get
                Return GetValue("OutlineCode3")
            End Get
            Set(value As Object)
                SetValue("OutlineCode3", value)
            End Set
        End Property
        Public Property OutlineCode4 As Object
            Get
                Return GetValue("OutlineCode4")
            End Get
            Set(value As Object)
                SetValue("OutlineCode4", value)
            End Set
        End Property
        Public Property OutlineCode5 As Object
            Get
                Return GetValue("OutlineCode5")
            End Get
            Set(value As Object)
                SetValue("OutlineCode5", value)
            End Set
        End Property
        Public Property OutlineCode6 As Object
            Get
                Return GetValue("OutlineCode6")
            End Get
            Set(value As Object)
                SetValue("OutlineCode6", value)
            End Set
        End Property
        Public Property OutlineCode7 As Object
            Get
                Return GetValue("OutlineCode7")
            End Get
            Set(value As Object)
                SetValue("OutlineCode7", value)
            End Set
        End Property
        Public Property OutlineCode8 As Object
            Get
                Return GetValue("OutlineCode8")
            End Get
            Set(value As Object)
                SetValue("OutlineCode8", value)
            End Set
        End Property
        Public Property OutlineCode9 As Object
            Get
                Return GetValue("OutlineCode9")
            End Get
            Set(value As Object)
                SetValue("OutlineCode9", value)
            End Set
        End Property
        ''' <summary>The task's place in the outline as text ("3.1"); "0" for the project summary task.</summary>
        Public ReadOnly Property OutlineNumber As String
            Get
                Dim numbers As New List(Of Integer)
                For Each t In Parent.Tasks.Items
                    If numbers.Count > t.OutlineLevel Then numbers.RemoveRange(t.OutlineLevel, numbers.Count - t.OutlineLevel)
                    While numbers.Count < t.OutlineLevel
                        numbers.Add(0)
                    End While
                    numbers(numbers.Count - 1) += 1
                    If t Is Me Then Return String.Join(".", numbers)
                Next
                Return "0"
            End Get
        End Property
        Public Property Overallocated As Object
            Get
                Return GetValue("Overallocated")
            End Get
            Set(value As Object)
                SetValue("Overallocated", value)
            End Set
        End Property
        Public Property OvertimeCost As Object
            Get
                Return GetValue("OvertimeCost")
            End Get
            Set(value As Object)
                SetValue("OvertimeCost", value)
            End Set
        End Property
        Public Property OvertimeWork As Object
            Get
                Return GetValue("OvertimeWork")
            End Get
            Set(value As Object)
                SetValue("OvertimeWork", value)
            End Set
        End Property
        Public Property PercentComplete As Object
            Get
                Return GetValue("PercentComplete")
            End Get
            Set(value As Object)
                SetValue("PercentComplete", value)
            End Set
        End Property
        Public Property PercentWorkComplete As Object
            Get
                Return GetValue("PercentWorkComplete")
            End Get
            Set(value As Object)
                SetValue("PercentWorkComplete", value)
            End Set
        End Property
        Public Property PhysicalPercentComplete As Object
            Get
                Return GetValue("PhysicalPercentComplete")
            End Get
            Set(value As Object)
                SetValue("PhysicalPercentComplete", value)
            End Set
        End Property
        Public Property Priority As Object
            Get
                Return GetValue("Priority")
            End Get
            Set(value As Object)
                SetValue("Priority", value)
            End Set
        End Property
        Public Property RemainingDuration As Object
            Get
                Return GetValue("RemainingDuration")
            End Get
            Set(value As Object)
                SetValue("RemainingDuration", value)
            End Set
        End Property
        Public Property RemainingWork As Object
            Get
                Return GetValue("RemainingWork")
            End Get
            Set(value As Object)
                SetValue("RemainingWork", value)
            End Set
        End Property
        Public Property SPI As Object
            Get
                Return GetValue("SPI")
            End Get
            Set(value As Object)
                SetValue("SPI", value)
            End Set
        End Property
        Public Property SV As Object
            Get
                Return GetValue("SV")
            End Get
            Set(value As Object)
                SetValue("SV", value)
            End Set
        End Property
        Public Property SVPercent As Object
            Get
                Return GetValue("SVPercent")
            End Get
            Set(value As Object)
                SetValue("SVPercent", value)
            End Set
        End Property
        ''' <summary>The start; set on a task the host schedules, it becomes the task's "start no
        ''' earlier than" constraint (Schedule.vb, Task.Changed).</summary>
        Public Property Start As Object
            Get
                Return GetValue("Start")
            End Get
            Set(value As Object)
                SetValue("Start", value)
            End Set
        End Property
        Public Property Start1 As Object
            Get
                Return GetValue("Start1")
            End Get
            Set(value As Object)
                SetValue("Start1", value)
            End Set
        End Property
        Public Property Start2 As Object
            Get
                Return GetValue("Start2")
            End Get
            Set(value As Object)
                SetValue("Start2", value)
            End Set
        End Property
        Public Property Start3 As Object
            Get
                Return GetValue("Start3")
            End Get
            Set(value As Object)
                SetValue("Start3", value)
            End Set
        End Property
        Public Property StartVariance As Object
            Get
                Return GetValue("StartVariance")
            End Get
            Set(value As Object)
                SetValue("StartVariance", value)
            End Set
        End Property
        Public Property SubProjectReadOnly As Object
            Get
                Return GetValue("SubProjectReadOnly")
            End Get
            Set(value As Object)
                SetValue("SubProjectReadOnly", value)
            End Set
        End Property
        Public Property Subproject As Object
            Get
                Return GetValue("Subproject")
            End Get
            Set(value As Object)
                SetValue("Subproject", value)
            End Set
        End Property
        Public Property TCPI As Object
            Get
                Return GetValue("TCPI")
            End Get
            Set(value As Object)
                SetValue("TCPI", value)
            End Set
        End Property
        Public Property Text1 As String
            Get
                Return CStr(GetValue("Text1"))
            End Get
            Set(value As String)
                SetValue("Text1", value)
            End Set
        End Property
        Public Property Text10 As String
            Get
                Return CStr(GetValue("Text10"))
            End Get
            Set(value As String)
                SetValue("Text10", value)
            End Set
        End Property
        Public Property Text11 As String
            Get
                Return CStr(GetValue("Text11"))
            End Get
            Set(value As String)
                SetValue("Text11", value)
            End Set
        End Property
        Public Property Text12 As String
            Get
                Return CStr(GetValue("Text12"))
            End Get
            Set(value As String)
                SetValue("Text12", value)
            End Set
        End Property
        Public Property Text13 As String
            Get
                Return CStr(GetValue("Text13"))
            End Get
            Set(value As String)
                SetValue("Text13", value)
            End Set
        End Property
        Public Property Text14 As String
            Get
                Return CStr(GetValue("Text14"))
            End Get
            Set(value As String)
                SetValue("Text14", value)
            End Set
        End Property
        Public Property Text15 As String
            Get
                Return CStr(GetValue("Text15"))
            End Get
            Set(value As String)
                SetValue("Text15", value)
            End Set
        End Property
        Public Property Text16 As String
            Get
                Return CStr(GetValue("Text16"))
            End Get
            Set(value As String)
                SetValue("Text16", value)
            End Set
        End Property
        Public Property Text17 As String
            Get
                Return CStr(GetValue("Text17"))
            End Get
            Set(value As String)
                SetValue("Text17", value)
            End Set
        End Property
        Public Property Text18 As String
            Get
                Return CStr(GetValue("Text18"))
            End Get
            Set(value As String)
                SetValue("Text18", value)
            End Set
        End Property
        Public Property Text19 As String
            Get
                Return CStr(GetValue("Text19"))
            End Get
            Set(value As String)
                SetValue("Text19", value)
            End Set
        End Property
        Public Property Text2 As String
            Get
                Return CStr(GetValue("Text2"))
            End Get
            Set(value As String)
                SetValue("Text2", value)
            End Set
        End Property
        Public Property Text20 As String
            Get
                Return CStr(GetValue("Text20"))
            End Get
            Set(value As String)
                SetValue("Text20", value)
            End Set
        End Property
        Public Property Text21 As String
            Get
                Return CStr(GetValue("Text21"))
            End Get
            Set(value As String)
                SetValue("Text21", value)
            End Set
        End Property
        Public Property Text22 As String
            Get
                Return CStr(GetValue("Text22"))
            End Get
            Set(value As String)
                SetValue("Text22", value)
            End Set
        End Property
        Public Property Text23 As String
            Get
                Return CStr(GetValue("Text23"))
            End Get
            Set(value As String)
                SetValue("Text23", value)
            End Set
        End Property
        Public Property Text24 As String
            Get
                Return CStr(GetValue("Text24"))
            End Get
            Set(value As String)
                SetValue("Text24", value)
            End Set
        End Property
        Public Property Text25 As String
            Get
                Return CStr(GetValue("Text25"))
            End Get
            Set(value As String)
                SetValue("Text25", value)
            End Set
        End Property
        Public Property Text26 As String
            Get
                Return CStr(GetValue("Text26"))
            End Get
            Set(value As String)
                SetValue("Text26", value)
            End Set
        End Property
        Public Property Text27 As String
            Get
                Return CStr(GetValue("Text27"))
            End Get
            Set(value As String)
                SetValue("Text27", value)
            End Set
        End Property
        Public Property Text28 As String
            Get
                Return CStr(GetValue("Text28"))
            End Get
            Set(value As String)
                SetValue("Text28", value)
            End Set
        End Property
        Public Property Text29 As String
            Get
                Return CStr(GetValue("Text29"))
            End Get
            Set(value As String)
                SetValue("Text29", value)
            End Set
        End Property
        Public Property Text3 As String
            Get
                Return CStr(GetValue("Text3"))
            End Get
            Set(value As String)
                SetValue("Text3", value)
            End Set
        End Property
        Public Property Text30 As String
            Get
                Return CStr(GetValue("Text30"))
            End Get
            Set(value As String)
                SetValue("Text30", value)
            End Set
        End Property
        Public Property Text4 As String
            Get
                Return CStr(GetValue("Text4"))
            End Get
            Set(value As String)
                SetValue("Text4", value)
            End Set
        End Property
        Public Property Text5 As String
            Get
                Return CStr(GetValue("Text5"))
            End Get
            Set(value As String)
                SetValue("Text5", value)
            End Set
        End Property
        Public Property Text6 As String
            Get
                Return CStr(GetValue("Text6"))
            End Get
            Set(value As String)
                SetValue("Text6", value)
            End Set
        End Property
        Public Property Text7 As String
            Get
                Return CStr(GetValue("Text7"))
            End Get
            Set(value As String)
                SetValue("Text7", value)
            End Set
        End Property
        Public Property Text8 As String
            Get
                Return CStr(GetValue("Text8"))
            End Get
            Set(value As String)
                SetValue("Text8", value)
            End Set
        End Property
        Public Property Text9 As String
            Get
                Return CStr(GetValue("Text9"))
            End Get
            Set(value As String)
                SetValue("Text9", value)
            End Set
        End Property
        Public Property TotalSlack As Object
            Get
                Return GetValue("TotalSlack")
            End Get
            Set(value As Object)
                SetValue("TotalSlack", value)
            End Set
        End Property
        Public Property Type As Object
            Get
                Return GetValue("Type")
            End Get
            Set(value As Object)
                SetValue("Type", value)
            End Set
        End Property
        Public Property VAC As Object
            Get
                Return GetValue("VAC")
            End Get
            Set(value As Object)
                SetValue("VAC", value)
            End Set
        End Property
        Public Property WBS As Object
            Get
                Return GetValue("WBS")
            End Get
            Set(value As Object)
                SetValue("WBS", value)
            End Set
        End Property
        Public Property Work As Object
            Get
                Return GetValue("Work")
            End Get
            Set(value As Object)
                SetValue("Work", value)
            End Set
        End Property
        Public Property WorkVariance As Object
            Get
                Return GetValue("WorkVariance")
            End Get
            Set(value As Object)
                SetValue("WorkVariance", value)
            End Set
        End Property
    End Class

    Partial Public Class Resource
        Public Property AccrueAt As Object
            Get
                Return GetValue("AccrueAt")
            End Get
            Set(value As Object)
                SetValue("AccrueAt", value)
            End Set
        End Property
        Public Property ActualCost As Object
            Get
                Return GetValue("ActualCost")
            End Get
            Set(value As Object)
                SetValue("ActualCost", value)
            End Set
        End Property
        Public Property ActualWork As Object
            Get
                Return GetValue("ActualWork")
            End Get
            Set(value As Object)
                SetValue("ActualWork", value)
            End Set
        End Property
        Public Property BCWP As Object
            Get
                Return GetValue("BCWP")
            End Get
            Set(value As Object)
                SetValue("BCWP", value)
            End Set
        End Property
        Public Property BCWS As Object
            Get
                Return GetValue("BCWS")
            End Get
            Set(value As Object)
                SetValue("BCWS", value)
            End Set
        End Property
        Public Property BaseCalendar As Object
            Get
                Return GetValue("BaseCalendar")
            End Get
            Set(value As Object)
                SetValue("BaseCalendar", value)
            End Set
        End Property
        Public Property Baseline10BudgetCost As Object
            Get
                Return GetValue("Baseline10BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline10BudgetCost", value)
            End Set
        End Property
        Public Property Baseline10BudgetWork As Object
            Get
                Return GetValue("Baseline10BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline10BudgetWork", value)
            End Set
        End Property
        Public Property Baseline10Cost As Object
            Get
                Return GetValue("Baseline10Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline10Cost", value)
            End Set
        End Property
        Public Property Baseline10Work As Object
            Get
                Return GetValue("Baseline10Work")
            End Get
            Set(value As Object)
                SetValue("Baseline10Work", value)
            End Set
        End Property
        Public Property Baseline1BudgetCost As Object
            Get
                Return GetValue("Baseline1BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline1BudgetCost", value)
            End Set
        End Property
        Public Property Baseline1BudgetWork As Object
            Get
                Return GetValue("Baseline1BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline1BudgetWork", value)
            End Set
        End Property
        Public Property Baseline1Cost As Object
            Get
                Return GetValue("Baseline1Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline1Cost", value)
            End Set
        End Property
        Public Property Baseline1Work As Object
            Get
                Return GetValue("Baseline1Work")
            End Get
            Set(value As Object)
                SetValue("Baseline1Work", value)
            End Set
        End Property
        Public Property Baseline2BudgetCost As Object
            Get
                Return GetValue("Baseline2BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline2BudgetCost", value)
            End Set
        End Property
        Public Property Baseline2BudgetWork As Object
            Get
                Return GetValue("Baseline2BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline2BudgetWork", value)
            End Set
        End Property
        Public Property Baseline2Cost As Object
            Get
                Return GetValue("Baseline2Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline2Cost", value)
            End Set
        End Property
        Public Property Baseline2Work As Object
            Get
                Return GetValue("Baseline2Work")
            End Get
            Set(value As Object)
                SetValue("Baseline2Work", value)
            End Set
        End Property
        Public Property Baseline3BudgetCost As Object
            Get
                Return GetValue("Baseline3BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline3BudgetCost", value)
            End Set
        End Property
        Public Property Baseline3BudgetWork As Object
            Get
                Return GetValue("Baseline3BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline3BudgetWork", value)
            End Set
        End Property
        Public Property Baseline3Cost As Object
            Get
                Return GetValue("Baseline3Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline3Cost", value)
            End Set
        End Property
        Public Property Baseline3Work As Object
            Get
                Return GetValue("Baseline3Work")
            End Get
            Set(value As Object)
                SetValue("Baseline3Work", value)
            End Set
        End Property
        Public Property Baseline4BudgetCost As Object
            Get
                Return GetValue("Baseline4BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline4BudgetCost", value)
            End Set
        End Property
        Public Property Baseline4BudgetWork As Object
            Get
                Return GetValue("Baseline4BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline4BudgetWork", value)
            End Set
        End Property
        Public Property Baseline4Cost As Object
            Get
                Return GetValue("Baseline4Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline4Cost", value)
            End Set
        End Property
        Public Property Baseline4Work As Object
            Get
                Return GetValue("Baseline4Work")
            End Get
            Set(value As Object)
                SetValue("Baseline4Work", value)
            End Set
        End Property
        Public Property Baseline5BudgetCost As Object
            Get
                Return GetValue("Baseline5BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline5BudgetCost", value)
            End Set
        End Property
        Public Property Baseline5BudgetWork As Object
            Get
                Return GetValue("Baseline5BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline5BudgetWork", value)
            End Set
        End Property
        Public Property Baseline5Cost As Object
            Get
                Return GetValue("Baseline5Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline5Cost", value)
            End Set
        End Property
        Public Property Baseline5Work As Object
            Get
                Return GetValue("Baseline5Work")
            End Get
            Set(value As Object)
                SetValue("Baseline5Work", value)
            End Set
        End Property
        Public Property Baseline6BudgetCost As Object
            Get
                Return GetValue("Baseline6BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline6BudgetCost", value)
            End Set
        End Property
        Public Property Baseline6BudgetWork As Object
            Get
                Return GetValue("Baseline6BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline6BudgetWork", value)
            End Set
        End Property
        Public Property Baseline6Cost As Object
            Get
                Return GetValue("Baseline6Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline6Cost", value)
            End Set
        End Property
        Public Property Baseline6Work As Object
            Get
                Return GetValue("Baseline6Work")
            End Get
            Set(value As Object)
                SetValue("Baseline6Work", value)
            End Set
        End Property
        Public Property Baseline7BudgetCost As Object
            Get
                Return GetValue("Baseline7BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline7BudgetCost", value)
            End Set
        End Property
        Public Property Baseline7BudgetWork As Object
            Get
                Return GetValue("Baseline7BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline7BudgetWork", value)
            End Set
        End Property
        Public Property Baseline7Cost As Object
            Get
                Return GetValue("Baseline7Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline7Cost", value)
            End Set
        End Property
        Public Property Baseline7Work As Object
            Get
                Return GetValue("Baseline7Work")
            End Get
            Set(value As Object)
                SetValue("Baseline7Work", value)
            End Set
        End Property
        Public Property Baseline8BudgetCost As Object
            Get
                Return GetValue("Baseline8BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline8BudgetCost", value)
            End Set
        End Property
        Public Property Baseline8BudgetWork As Object
            Get
                Return GetValue("Baseline8BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline8BudgetWork", value)
            End Set
        End Property
        Public Property Baseline8Cost As Object
            Get
                Return GetValue("Baseline8Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline8Cost", value)
            End Set
        End Property
        Public Property Baseline8Work As Object
            Get
                Return GetValue("Baseline8Work")
            End Get
            Set(value As Object)
                SetValue("Baseline8Work", value)
            End Set
        End Property
        Public Property Baseline9BudgetCost As Object
            Get
                Return GetValue("Baseline9BudgetCost")
            End Get
            Set(value As Object)
                SetValue("Baseline9BudgetCost", value)
            End Set
        End Property
        Public Property Baseline9BudgetWork As Object
            Get
                Return GetValue("Baseline9BudgetWork")
            End Get
            Set(value As Object)
                SetValue("Baseline9BudgetWork", value)
            End Set
        End Property
        Public Property Baseline9Cost As Object
            Get
                Return GetValue("Baseline9Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline9Cost", value)
            End Set
        End Property
        Public Property Baseline9Work As Object
            Get
                Return GetValue("Baseline9Work")
            End Get
            Set(value As Object)
                SetValue("Baseline9Work", value)
            End Set
        End Property
        Public Property BaselineBudgetCost As Object
            Get
                Return GetValue("BaselineBudgetCost")
            End Get
            Set(value As Object)
                SetValue("BaselineBudgetCost", value)
            End Set
        End Property
        Public Property BaselineBudgetWork As Object
            Get
                Return GetValue("BaselineBudgetWork")
            End Get
            Set(value As Object)
                SetValue("BaselineBudgetWork", value)
            End Set
        End Property
        Public Property BaselineCost As Object
            Get
                Return GetValue("BaselineCost")
            End Get
            Set(value As Object)
                SetValue("BaselineCost", value)
            End Set
        End Property
        Public Property BaselineWork As Object
            Get
                Return GetValue("BaselineWork")
            End Get
            Set(value As Object)
                SetValue("BaselineWork", value)
            End Set
        End Property
        Public Property BookingType As Object
            Get
                Return GetValue("BookingType")
            End Get
            Set(value As Object)
                SetValue("BookingType", value)
            End Set
        End Property
        Public Property Budget As Object
            Get
                Return GetValue("Budget")
            End Get
            Set(value As Object)
                SetValue("Budget", value)
            End Set
        End Property
        Public Property BudgetCost As Object
            Get
                Return GetValue("BudgetCost")
            End Get
            Set(value As Object)
                SetValue("BudgetCost", value)
            End Set
        End Property
        Public Property BudgetWork As Object
            Get
                Return GetValue("BudgetWork")
            End Get
            Set(value As Object)
                SetValue("BudgetWork", value)
            End Set
        End Property
        Public Property Calendar As Object
            Get
                Return GetValue("Calendar")
            End Get
            Set(value As Object)
                SetValue("Calendar", value)
            End Set
        End Property
        Public Property CanLevel As Object
            Get
                Return GetValue("CanLevel")
            End Get
            Set(value As Object)
                SetValue("CanLevel", value)
            End Set
        End Property
        Public Property Code As Object
            Get
                Return GetValue("Code")
            End Get
            Set(value As Object)
                SetValue("Code", value)
            End Set
        End Property
        Public Property Cost As Object
            Get
                Return GetValue("Cost")
            End Get
            Set(value As Object)
                SetValue("Cost", value)
            End Set
        End Property
        Public Property Cost1 As Object
            Get
                Return GetValue("Cost1")
            End Get
            Set(value As Object)
                SetValue("Cost1", value)
            End Set
        End Property
        Public Property Cost10 As Object
            Get
                Return GetValue("Cost10")
            End Get
            Set(value As Object)
                SetValue("Cost10", value)
            End Set
        End Property
        Public Property Cost2 As Object
            Get
                Return GetValue("Cost2")
            End Get
            Set(value As Object)
                SetValue("Cost2", value)
            End Set
        End Property
        Public Property Cost3 As Object
            Get
                Return GetValue("Cost3")
            End Get
            Set(value As Object)
                SetValue("Cost3", value)
            End Set
        End Property
        Public Property Cost4 As Object
            Get
                Return GetValue("Cost4")
            End Get
            Set(value As Object)
                SetValue("Cost4", value)
            End Set
        End Property
        Public Property Cost5 As Object
            Get
                Return GetValue("Cost5")
            End Get
            Set(value As Object)
                SetValue("Cost5", value)
            End Set
        End Property
        Public Property Cost6 As Object
            Get
                Return GetValue("Cost6")
            End Get
            Set(value As Object)
                SetValue("Cost6", value)
            End Set
        End Property
        Public Property Cost7 As Object
            Get
                Return GetValue("Cost7")
            End Get
            Set(value As Object)
                SetValue("Cost7", value)
            End Set
        End Property
        Public Property Cost8 As Object
            Get
                Return GetValue("Cost8")
            End Get
            Set(value As Object)
                SetValue("Cost8", value)
            End Set
        End Property
        Public Property Cost9 As Object
            Get
                Return GetValue("Cost9")
            End Get
            Set(value As Object)
                SetValue("Cost9", value)
            End Set
        End Property
        Public Property CostCenter As Object
            Get
                Return GetValue("CostCenter")
            End Get
            Set(value As Object)
                SetValue("CostCenter", value)
            End Set
        End Property
        Public Property CostPerUse As Object
            Get
                Return GetValue("CostPerUse")
            End Get
            Set(value As Object)
                SetValue("CostPerUse", value)
            End Set
        End Property
        Public Property CostVariance As Object
            Get
                Return GetValue("CostVariance")
            End Get
            Set(value As Object)
                SetValue("CostVariance", value)
            End Set
        End Property
        Public Property Date1 As Object
            Get
                Return GetValue("Date1")
            End Get
            Set(value As Object)
                SetValue("Date1", value)
            End Set
        End Property
        Public Property Date10 As Object
            Get
                Return GetValue("Date10")
            End Get
            Set(value As Object)
                SetValue("Date10", value)
            End Set
        End Property
        Public Property Date2 As Object
            Get
                Return GetValue("Date2")
            End Get
            Set(value As Object)
                SetValue("Date2", value)
            End Set
        End Property
        Public Property Date3 As Object
            Get
                Return GetValue("Date3")
            End Get
            Set(value As Object)
                SetValue("Date3", value)
            End Set
        End Property
        Public Property Date4 As Object
            Get
                Return GetValue("Date4")
            End Get
            Set(value As Object)
                SetValue("Date4", value)
            End Set
        End Property
        Public Property Date5 As Object
            Get
                Return GetValue("Date5")
            End Get
            Set(value As Object)
                SetValue("Date5", value)
            End Set
        End Property
        Public Property Date6 As Object
            Get
                Return GetValue("Date6")
            End Get
            Set(value As Object)
                SetValue("Date6", value)
            End Set
        End Property
        Public Property Date7 As Object
            Get
                Return GetValue("Date7")
            End Get
            Set(value As Object)
                SetValue("Date7", value)
            End Set
        End Property
        Public Property Date8 As Object
            Get
                Return GetValue("Date8")
            End Get
            Set(value As Object)
                SetValue("Date8", value)
            End Set
        End Property
        Public Property Date9 As Object
            Get
                Return GetValue("Date9")
            End Get
            Set(value As Object)
                SetValue("Date9", value)
            End Set
        End Property
        Public Property Duration1 As Object
            Get
                Return GetValue("Duration1")
            End Get
            Set(value As Object)
                SetValue("Duration1", value)
            End Set
        End Property
        Public Property Duration10 As Object
            Get
                Return GetValue("Duration10")
            End Get
            Set(value As Object)
                SetValue("Duration10", value)
            End Set
        End Property
        Public Property Duration2 As Object
            Get
                Return GetValue("Duration2")
            End Get
            Set(value As Object)
                SetValue("Duration2", value)
            End Set
        End Property
        Public Property Duration3 As Object
            Get
                Return GetValue("Duration3")
            End Get
            Set(value As Object)
                SetValue("Duration3", value)
            End Set
        End Property
        Public Property Duration4 As Object
            Get
                Return GetValue("Duration4")
            End Get
            Set(value As Object)
                SetValue("Duration4", value)
            End Set
        End Property
        Public Property Duration5 As Object
            Get
                Return GetValue("Duration5")
            End Get
            Set(value As Object)
                SetValue("Duration5", value)
            End Set
        End Property
        Public Property Duration6 As Object
            Get
                Return GetValue("Duration6")
            End Get
            Set(value As Object)
                SetValue("Duration6", value)
            End Set
        End Property
        Public Property Duration7 As Object
            Get
                Return GetValue("Duration7")
            End Get
            Set(value As Object)
                SetValue("Duration7", value)
            End Set
        End Property
        Public Property Duration8 As Object
            Get
                Return GetValue("Duration8")
            End Get
            Set(value As Object)
                SetValue("Duration8", value)
            End Set
        End Property
        Public Property Duration9 As Object
            Get
                Return GetValue("Duration9")
            End Get
            Set(value As Object)
                SetValue("Duration9", value)
            End Set
        End Property
        Public Property EMailAddress As Object
            Get
                Return GetValue("EMailAddress")
            End Get
            Set(value As Object)
                SetValue("EMailAddress", value)
            End Set
        End Property
        Public Property Enterprise As Object
            Get
                Return GetValue("Enterprise")
            End Get
            Set(value As Object)
                SetValue("Enterprise", value)
            End Set
        End Property
        Public Property EnterpriseGeneric As Object
            Get
                Return GetValue("EnterpriseGeneric")
            End Get
            Set(value As Object)
                SetValue("EnterpriseGeneric", value)
            End Set
        End Property
        Public Property EnterpriseUniqueID As Object
            Get
                Return GetValue("EnterpriseUniqueID")
            End Get
            Set(value As Object)
                SetValue("EnterpriseUniqueID", value)
            End Set
        End Property
        Public Property ErrorMessage As Object
            Get
                Return GetValue("ErrorMessage")
            End Get
            Set(value As Object)
                SetValue("ErrorMessage", value)
            End Set
        End Property
        Public Property Flag1 As Object
            Get
                Return GetValue("Flag1")
            End Get
            Set(value As Object)
                SetValue("Flag1", value)
            End Set
        End Property
        Public Property Flag10 As Object
            Get
                Return GetValue("Flag10")
            End Get
            Set(value As Object)
                SetValue("Flag10", value)
            End Set
        End Property
        Public Property Flag11 As Object
            Get
                Return GetValue("Flag11")
            End Get
            Set(value As Object)
                SetValue("Flag11", value)
            End Set
        End Property
        Public Property Flag12 As Object
            Get
                Return GetValue("Flag12")
            End Get
            Set(value As Object)
                SetValue("Flag12", value)
            End Set
        End Property
        Public Property Flag13 As Object
            Get
                Return GetValue("Flag13")
            End Get
            Set(value As Object)
                SetValue("Flag13", value)
            End Set
        End Property
        Public Property Flag14 As Object
            Get
                Return GetValue("Flag14")
            End Get
            Set(value As Object)
                SetValue("Flag14", value)
            End Set
        End Property
        Public Property Flag15 As Object
            Get
                Return GetValue("Flag15")
            End Get
            Set(value As Object)
                SetValue("Flag15", value)
            End Set
        End Property
        Public Property Flag16 As Object
            Get
                Return GetValue("Flag16")
            End Get
            Set(value As Object)
                SetValue("Flag16", value)
            End Set
        End Property
        Public Property Flag17 As Object
            Get
                Return GetValue("Flag17")
            End Get
            Set(value As Object)
                SetValue("Flag17", value)
            End Set
        End Property
        Public Property Flag18 As Object
            Get
                Return GetValue("Flag18")
            End Get
            Set(value As Object)
                SetValue("Flag18", value)
            End Set
        End Property
        Public Property Flag19 As Object
            Get
                Return GetValue("Flag19")
            End Get
            Set(value As Object)
                SetValue("Flag19", value)
            End Set
        End Property
        Public Property Flag2 As Object
            Get
                Return GetValue("Flag2")
            End Get
            Set(value As Object)
                SetValue("Flag2", value)
            End Set
        End Property
        Public Property Flag20 As Object
            Get
                Return GetValue("Flag20")
            End Get
            Set(value As Object)
                SetValue("Flag20", value)
            End Set
        End Property
        Public Property Flag3 As Object
            Get
                Return GetValue("Flag3")
            End Get
            Set(value As Object)
                SetValue("Flag3", value)
            End Set
        End Property
        Public Property Flag4 As Object
            Get
                Return GetValue("Flag4")
            End Get
            Set(value As Object)
                SetValue("Flag4", value)
            End Set
        End Property
        Public Property Flag5 As Object
            Get
                Return GetValue("Flag5")
            End Get
            Set(value As Object)
                SetValue("Flag5", value)
            End Set
        End Property
        Public Property Flag6 As Object
            Get
                Return GetValue("Flag6")
            End Get
            Set(value As Object)
                SetValue("Flag6", value)
            End Set
        End Property
        Public Property Flag7 As Object
            Get
                Return GetValue("Flag7")
            End Get
            Set(value As Object)
                SetValue("Flag7", value)
            End Set
        End Property
        Public Property Flag8 As Object
            Get
                Return GetValue("Flag8")
            End Get
            Set(value As Object)
                SetValue("Flag8", value)
            End Set
        End Property
        Public Property Flag9 As Object
            Get
                Return GetValue("Flag9")
            End Get
            Set(value As Object)
                SetValue("Flag9", value)
            End Set
        End Property
        Public Property Group As Object
            Get
                Return GetValue("Group")
            End Get
            Set(value As Object)
                SetValue("Group", value)
            End Set
        End Property
        ''' <summary>The resource's GUID as text, given when it is first asked for and kept.</summary>
        Public Property Guid As String
            Get
                If CStr(GetValue("Guid")) = "" Then Values("Guid") = System.Guid.NewGuid().ToString().ToUpperInvariant()
                Return CStr(GetValue("Guid"))
            End Get
            Set(value As String)
                SetValue("Guid", value)
            End Set
        End Property
        Public Property Hyperlink As Object
            Get
                Return GetValue("Hyperlink")
            End Get
            Set(value As Object)
                SetValue("Hyperlink", value)
            End Set
        End Property
        Public Property HyperlinkHREF As Object
            Get
                Return GetValue("HyperlinkHREF")
            End Get
            Set(value As Object)
                SetValue("HyperlinkHREF", value)
            End Set
        End Property
        Public Property Initials As Object
            Get
                Return GetValue("Initials")
            End Get
            Set(value As Object)
                SetValue("Initials", value)
            End Set
        End Property
        Public Property IsTeam As Object
            Get
                Return GetValue("IsTeam")
            End Get
            Set(value As Object)
                SetValue("IsTeam", value)
            End Set
        End Property
        Public Property MaterialLabel As Object
            Get
                Return GetValue("MaterialLabel")
            End Get
            Set(value As Object)
                SetValue("MaterialLabel", value)
            End Set
        End Property
        Public Property MaxUnits As Object
            Get
                Return GetValue("MaxUnits")
            End Get
            Set(value As Object)
                SetValue("MaxUnits", value)
            End Set
        End Property
        Public Property Name As Object
            Get
                Return GetValue("Name")
            End Get
            Set(value As Object)
                SetValue("Name", value)
            End Set
        End Property
        Public Property Notes As Object
            Get
                Return GetValue("Notes")
            End Get
            Set(value As Object)
                SetValue("Notes", value)
            End Set
        End Property
        Public Property Number1 As Double
            Get
                Return CDbl(GetValue("Number1"))
            End Get
            Set(value As Double)
                SetValue("Number1", value)
            End Set
        End Property
        Public Property Number10 As Double
            Get
                Return CDbl(GetValue("Number10"))
            End Get
            Set(value As Double)
                SetValue("Number10", value)
            End Set
        End Property
        Public Property Number11 As Double
            Get
                Return CDbl(GetValue("Number11"))
            End Get
            Set(value As Double)
                SetValue("Number11", value)
            End Set
        End Property
        Public Property Number12 As Double
            Get
                Return CDbl(GetValue("Number12"))
            End Get
            Set(value As Double)
                SetValue("Number12", value)
            End Set
        End Property
        Public Property Number13 As Double
            Get
                Return CDbl(GetValue("Number13"))
            End Get
            Set(value As Double)
                SetValue("Number13", value)
            End Set
        End Property
        Public Property Number14 As Double
            Get
                Return CDbl(GetValue("Number14"))
            End Get
            Set(value As Double)
                SetValue("Number14", value)
            End Set
        End Property
        Public Property Number15 As Double
            Get
                Return CDbl(GetValue("Number15"))
            End Get
            Set(value As Double)
                SetValue("Number15", value)
            End Set
        End Property
        Public Property Number16 As Double
            Get
                Return CDbl(GetValue("Number16"))
            End Get
            Set(value As Double)
                SetValue("Number16", value)
            End Set
        End Property
        Public Property Number17 As Double
            Get
                Return CDbl(GetValue("Number17"))
            End Get
            Set(value As Double)
                SetValue("Number17", value)
            End Set
        End Property
        Public Property Number18 As Double
            Get
                Return CDbl(GetValue("Number18"))
            End Get
            Set(value As Double)
                SetValue("Number18", value)
            End Set
        End Property
        Public Property Number19 As Double
            Get
                Return CDbl(GetValue("Number19"))
            End Get
            Set(value As Double)
                SetValue("Number19", value)
            End Set
        End Property
        Public Property Number2 As Double
            Get
                Return CDbl(GetValue("Number2"))
            End Get
            Set(value As Double)
                SetValue("Number2", value)
            End Set
        End Property
        Public Property Number20 As Double
            Get
                Return CDbl(GetValue("Number20"))
            End Get
            Set(value As Double)
                SetValue("Number20", value)
            End Set
        End Property
        Public Property Number3 As Double
            Get
                Return CDbl(GetValue("Number3"))
            End Get
            Set(value As Double)
                SetValue("Number3", value)
            End Set
        End Property
        Public Property Number4 As Double
            Get
                Return CDbl(GetValue("Number4"))
            End Get
            Set(value As Double)
                SetValue("Number4", value)
            End Set
        End Property
        Public Property Number5 As Double
            Get
                Return CDbl(GetValue("Number5"))
            End Get
            Set(value As Double)
                SetValue("Number5", value)
            End Set
        End Property
        Public Property Number6 As Double
            Get
                Return CDbl(GetValue("Number6"))
            End Get
            Set(value As Double)
                SetValue("Number6", value)
            End Set
        End Property
        Public Property Number7 As Double
            Get
                Return CDbl(GetValue("Number7"))
            End Get
            Set(value As Double)
                SetValue("Number7", value)
            End Set
        End Property
        Public Property Number8 As Double
            Get
                Return CDbl(GetValue("Number8"))
            End Get
            Set(value As Double)
                SetValue("Number8", value)
            End Set
        End Property
        Public Property Number9 As Double
            Get
                Return CDbl(GetValue("Number9"))
            End Get
            Set(value As Double)
                SetValue("Number9", value)
            End Set
        End Property
        Public Property OutlineCode1 As Object
            Get
                Return GetValue("OutlineCode1")
            End Get
            Set(value As Object)
                SetValue("OutlineCode1", value)
            End Set
        End Property
        Public Property OutlineCode10 As Object
            Get
                Return GetValue("OutlineCode10")
            End Get
            Set(value As Object)
                SetValue("OutlineCode10", value)
            End Set
        End Property
        Public Property OutlineCode2 As Object
            Get
                Return GetValue("OutlineCode2")
            End Get
            Set(value As Object)
                SetValue("OutlineCode2", value)
            End Set
        End Property
        Public Property OutlineCode3 As Object
            Get
                Return GetValue("OutlineCode3")
            End Get
            Set(value As Object)
                SetValue("OutlineCode3", value)
            End Set
        End Property
        Public Property OutlineCode4 As Object
            Get
                Return GetValue("OutlineCode4")
            End Get
            Set(value As Object)
                SetValue("OutlineCode4", value)
            End Set
        End Property
        Public Property OutlineCode5 As Object
            Get
                Return GetValue("OutlineCode5")
            End Get
            Set(value As Object)
                SetValue("OutlineCode5", value)
            End Set
        End Property
        Public Property OutlineCode6 As Object
            Get
                Return GetValue("OutlineCode6")
            End Get
            Set(value As Object)
                SetValue("OutlineCode6", value)
            End Set
        End Property
        Public Property OutlineCode7 As Object
            Get
                Return GetValue("OutlineCode7")
            End Get
            Set(value As Object)
                SetValue("OutlineCode7", value)
            End Set
        End Property
        Public Property OutlineCode8 As Object
            Get
                Return GetValue("OutlineCode8")
            End Get
            Set(value As Object)
                SetValue("OutlineCode8", value)
            End Set
        End Property
        Public Property OutlineCode9 As Object
            Get
                Return GetValue("OutlineCode9")
            End Get
            Set(value As Object)
                SetValue("OutlineCode9", value)
            End Set
        End Property
        Public Property OvertimeCost As Object
            Get
                Return GetValue("OvertimeCost")
            End Get
            Set(value As Object)
                SetValue("OvertimeCost", value)
            End Set
        End Property
        Public Property OvertimeRate As Object
            Get
                Return GetValue("OvertimeRate")
            End Get
            Set(value As Object)
                SetValue("OvertimeRate", value)
            End Set
        End Property
        Public Property OvertimeWork As Object
            Get
                Return GetValue("OvertimeWork")
            End Get
            Set(value As Object)
                SetValue("OvertimeWork", value)
            End Set
        End Property
        Public Property RemainingWork As Object
            Get
                Return GetValue("RemainingWork")
            End Get
            Set(value As Object)
                SetValue("RemainingWork", value)
            End Set
        End Property
        Public Property StandardRate As Object
            Get
                Return GetValue("StandardRate")
            End Get
            Set(value As Object)
                SetValue("StandardRate", value)
            End Set
        End Property
        Public Property Text1 As Object
            Get
                Return GetValue("Text1")
            End Get
            Set(value As Object)
                SetValue("Text1", value)
            End Set
        End Property
        Public Property Text10 As Object
            Get
                Return GetValue("Text10")
            End Get
            Set(value As Object)
                SetValue("Text10", value)
            End Set
        End Property
        Public Property Text11 As Object
            Get
                Return GetValue("Text11")
            End Get
            Set(value As Object)
                SetValue("Text11", value)
            End Set
        End Property
        Public Property Text12 As Object
            Get
                Return GetValue("Text12")
            End Get
            Set(value As Object)
                SetValue("Text12", value)
            End Set
        End Property
        Public Property Text13 As Object
            Get
                Return GetValue("Text13")
            End Get
            Set(value As Object)
                SetValue("Text13", value)
            End Set
        End Property
        Public Property Text14 As Object
            Get
                Return GetValue("Text14")
            End Get
            Set(value As Object)
                SetValue("Text14", value)
            End Set
        End Property
        Public Property Text15 As Object
            Get
                Return GetValue("Text15")
            End Get
            Set(value As Object)
                SetValue("Text15", value)
            End Set
        End Property
        Public Property Text16 As Object
            Get
                Return GetValue("Text16")
            End Get
            Set(value As Object)
                SetValue("Text16", value)
            End Set
        End Property
        Public Property Text17 As Object
            Get
                Return GetValue("Text17")
            End Get
            Set(value As Object)
                SetValue("Text17", value)
            End Set
        End Property
        Public Property Text18 As Object
            Get
                Return GetValue("Text18")
            End Get
            Set(value As Object)
                SetValue("Text18", value)
            End Set
        End Property
        Public Property Text19 As Object
            Get
                Return GetValue("Text19")
            End Get
            Set(value As Object)
                SetValue("Text19", value)
            End Set
        End Property
        Public Property Text2 As Object
            Get
                Return GetValue("Text2")
            End Get
            Set(value As Object)
                SetValue("Text2", value)
            End Set
        End Property
        Public Property Text20 As Object
            Get
                Return GetValue("Text20")
            End Get
            Set(value As Object)
                SetValue("Text20", value)
            End Set
        End Property
        Public Property Text21 As Object
            Get
                Return GetValue("Text21")
            End Get
            Set(value As Object)
                SetValue("Text21", value)
            End Set
        End Property
        Public Property Text22 As Object
            Get
                Return GetValue("Text22")
            End Get
            Set(value As Object)
                SetValue("Text22", value)
            End Set
        End Property
        Public Property Text23 As Object
            Get
                Return GetValue("Text23")
            End Get
            Set(value As Object)
                SetValue("Text23", value)
            End Set
        End Property
        Public Property Text24 As Object
            Get
                Return GetValue("Text24")
            End Get
            Set(value As Object)
                SetValue("Text24", value)
            End Set
        End Property
        Public Property Text25 As Object
            Get
                Return GetValue("Text25")
            End Get
            Set(value As Object)
                SetValue("Text25", value)
            End Set
        End Property
        Public Property Text26 As Object
            Get
                Return GetValue("Text26")
            End Get
            Set(value As Object)
                SetValue("Text26", value)
            End Set
        End Property
        Public Property Text27 As Object
            Get
                Return GetValue("Text27")
            End Get
            Set(value As Object)
                SetValue("Text27", value)
            End Set
        End Property
        Public Property Text28 As Object
            Get
                Return GetValue("Text28")
            End Get
            Set(value As Object)
                SetValue("Text28", value)
            End Set
        End Property
        Public Property Text29 As Object
            Get
                Return GetValue("Text29")
            End Get
            Set(value As Object)
                SetValue("Text29", value)
            End Set
        End Property
        Public Property Text3 As Object
            Get
                Return GetValue("Text3")
            End Get
            Set(value As Object)
                SetValue("Text3", value)
            End Set
        End Property
        Public Property Text30 As Object
            Get
                Return GetValue("Text30")
            End Get
            Set(value As Object)
                SetValue("Text30", value)
            End Set
        End Property
        Public Property Text4 As Object
            Get
                Return GetValue("Text4")
            End Get
            Set(value As Object)
                SetValue("Text4", value)
            End Set
        End Property
        Public Property Text5 As Object
            Get
                Return GetValue("Text5")
            End Get
            Set(value As Object)
                SetValue("Text5", value)
            End Set
        End Property
        Public Property Text6 As Object
            Get
                Return GetValue("Text6")
            End Get
            Set(value As Object)
                SetValue("Text6", value)
            End Set
        End Property
        Public Property Text7 As Object
            Get
                Return GetValue("Text7")
            End Get
            Set(value As Object)
                SetValue("Text7", value)
            End Set
        End Property
        Public Property Text8 As Object
            Get
                Return GetValue("Text8")
            End Get
            Set(value As Object)
                SetValue("Text8", value)
            End Set
        End Property
        Public Property Text9 As Object
            Get
                Return GetValue("Text9")
            End Get
            Set(value As Object)
                SetValue("Text9", value)
            End Set
        End Property
        Public Property WindowsUserAccount As Object
            Get
                Return GetValue("WindowsUserAccount")
            End Get
            Set(value As Object)
                SetValue("WindowsUserAccount", value)
            End Set
        End Property
        Public Property Work As Object
            Get
                Return GetValue("Work")
            End Get
            Set(value As Object)
                SetValue("Work", value)
            End Set
        End Property
        Public Property WorkVariance As Object
            Get
                Return GetValue("WorkVariance")
            End Get
            Set(value As Object)
                SetValue("WorkVariance", value)
            End Set
        End Property
    End Class

    Partial Public Class Assignment
        Public Property ActualCost As Object
            Get
                Return GetValue("ActualCost")
            End Get
            Set(value As Object)
                SetValue("ActualCost", value)
            End Set
        End Property
        Public Property ActualFinish As Object
            Get
                Return GetValue("ActualFinish")
            End Get
            Set(value As Object)
                SetValue("ActualFinish", value)
            End Set
        End Property
        Public Property ActualStart As Object
            Get
                Return GetValue("ActualStart")
            End Get
            Set(value As Object)
                SetValue("ActualStart", value)
            End Set
        End Property
        ''' <summary>As in the host, work done gives the assignment its actual start (its start) and,
        ''' once it is all its work, its actual finish (its finish); none leaves neither.</summary>
        Public Property ActualWork As Object
            Get
                Return GetValue("ActualWork")
            End Get
            Set(value As Object)
                SetValue("ActualWork", value)
                Dim w = MSProject.Project.Amount(Work), done = MSProject.Project.Amount(ActualWork)
                SetActualDates(If(w > 0, done / w, If(done > 0, 1, 0)), Start, Finish)
            End Set
        End Property
        Public Property Baseline10Cost As Object
            Get
                Return GetValue("Baseline10Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline10Cost", value)
            End Set
        End Property
        Public Property Baseline10Work As Object
            Get
                Return GetValue("Baseline10Work")
            End Get
            Set(value As Object)
                SetValue("Baseline10Work", value)
            End Set
        End Property
        Public Property Baseline1Cost As Object
            Get
                Return GetValue("Baseline1Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline1Cost", value)
            End Set
        End Property
        Public Property Baseline1Finish As Object
            Get
                Return GetValue("Baseline1Finish")
            End Get
            Set(value As Object)
                SetValue("Baseline1Finish", value)
            End Set
        End Property
        Public Property Baseline1Start As Object
            Get
                Return GetValue("Baseline1Start")
            End Get
            Set(value As Object)
                SetValue("Baseline1Start", value)
            End Set
        End Property
        Public Property Baseline1Work As Object
            Get
                Return GetValue("Baseline1Work")
            End Get
            Set(value As Object)
                SetValue("Baseline1Work", value)
            End Set
        End Property
        Public Property Baseline2Cost As Object
            Get
                Return GetValue("Baseline2Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline2Cost", value)
            End Set
        End Property
        Public Property Baseline2Finish As Object
            Get
                Return GetValue("Baseline2Finish")
            End Get
            Set(value As Object)
                SetValue("Baseline2Finish", value)
            End Set
        End Property
        Public Property Baseline2Start As Object
            Get
                Return GetValue("Baseline2Start")
            End Get
            Set(value As Object)
                SetValue("Baseline2Start", value)
            End Set
        End Property
        Public Property Baseline2Work As Object
            Get
                Return GetValue("Baseline2Work")
            End Get
            Set(value As Object)
                SetValue("Baseline2Work", value)
            End Set
        End Property
        Public Property Baseline3Cost As Object
            Get
                Return GetValue("Baseline3Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline3Cost", value)
            End Set
        End Property
        Public Property Baseline3Finish As Object
            Get
                Return GetValue("Baseline3Finish")
            End Get
            Set(value As Object)
                SetValue("Baseline3Finish", value)
            End Set
        End Property
        Public Property Baseline3Start As Object
            Get
                Return GetValue("Baseline3Start")
            End Get
            Set(value As Object)
                SetValue("Baseline3Start", value)
            End Set
        End Property
        Public Property Baseline3Work As Object
            Get
                Return GetValue("Baseline3Work")
            End Get
            Set(value As Object)
                SetValue("Baseline3Work", value)
            End Set
        End Property
        Public Property Baseline4Cost As Object
            Get
                Return GetValue("Baseline4Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline4Cost", value)
            End Set
        End Property
        Public Property Baseline4Work As Object
            Get
                Return GetValue("Baseline4Work")
            End Get
            Set(value As Object)
                SetValue("Baseline4Work", value)
            End Set
        End Property
        Public Property Baseline5Cost As Object
            Get
                Return GetValue("Baseline5Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline5Cost", value)
            End Set
        End Property
        Public Property Baseline5Work As Object
            Get
                Return GetValue("Baseline5Work")
            End Get
            Set(value As Object)
                SetValue("Baseline5Work", value)
            End Set
        End Property
        Public Property Baseline6Cost As Object
            Get
                Return GetValue("Baseline6Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline6Cost", value)
            End Set
        End Property
        Public Property Baseline6Finish As Object
            Get
                Return GetValue("Baseline6Finish")
            End Get
            Set(value As Object)
                SetValue("Baseline6Finish", value)
            End Set
        End Property
        Public Property Baseline6Start As Object
            Get
                Return GetValue("Baseline6Start")
            End Get
            Set(value As Object)
                SetValue("Baseline6Start", value)
            End Set
        End Property
        Public Property Baseline6Work As Object
            Get
                Return GetValue("Baseline6Work")
            End Get
            Set(value As Object)
                SetValue("Baseline6Work", value)
            End Set
        End Property
        Public Property Baseline7Cost As Object
            Get
                Return GetValue("Baseline7Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline7Cost", value)
            End Set
        End Property
        Public Property Baseline7Work As Object
            Get
                Return GetValue("Baseline7Work")
            End Get
            Set(value As Object)
                SetValue("Baseline7Work", value)
            End Set
        End Property
        Public Property Baseline8Cost As Object
            Get
                Return GetValue("Baseline8Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline8Cost", value)
            End Set
        End Property
        Public Property Baseline8Work As Object
            Get
                Return GetValue("Baseline8Work")
            End Get
            Set(value As Object)
                SetValue("Baseline8Work", value)
            End Set
        End Property
        Public Property Baseline9Cost As Object
            Get
                Return GetValue("Baseline9Cost")
            End Get
            Set(value As Object)
                SetValue("Baseline9Cost", value)
            End Set
        End Property
        Public Property Baseline9Work As Object
            Get
                Return GetValue("Baseline9Work")
            End Get
            Set(value As Object)
                SetValue("Baseline9Work", value)
            End Set
        End Property
        Public Property BaselineCost As Object
            Get
                Return GetValue("BaselineCost")
            End Get
            Set(value As Object)
                SetValue("BaselineCost", value)
            End Set
        End Property
        Public Property BaselineFinish As Object
            Get
                Return GetValue("BaselineFinish")
            End Get
            Set(value As Object)
                SetValue("BaselineFinish", value)
            End Set
        End Property
        Public Property BaselineStart As Object
            Get
                Return GetValue("BaselineStart")
            End Get
            Set(value As Object)
                SetValue("BaselineStart", value)
            End Set
        End Property
        Public Property BaselineWork As Object
            Get
                Return GetValue("BaselineWork")
            End Get
            Set(value As Object)
                SetValue("BaselineWork", value)
            End Set
        End Property
        ''' <summary>The cost: a cost resource's as set; a work or material resource's from its rate, as
        ''' the host keeps it: the work in hours (a material's units) at the standard rate of its cost
        ''' rate table (A, the resource's own, unless CostRateTable names another), plus the cost per use.</summary>
        Public Property Cost As Object
            Get
                If Resource.Type = PjResourceTypes.pjResourceTypeCost Then Return GetValue("Cost")
                Dim quantity = If(Resource.Type = PjResourceTypes.pjResourceTypeMaterial, Units, Work)
                Dim rate = Resource.CostRateTables(If(IsNumeric(CostRateTable), CInt(CostRateTable), 0) + 1).PayRates(1).StandardRate
                Return If(IsNumeric(quantity), CDbl(quantity), 0) / If(Resource.Type = PjResourceTypes.pjResourceTypeMaterial, 1, 60) *
                    If(IsNumeric(rate), CDbl(rate), 0) + If(IsNumeric(Resource.CostPerUse), CDbl(Resource.CostPerUse), 0)
            End Get
            Set(value As Object)
                SetValue("Cost", value)
            End Set
        End Property
        Public Property Cost1 As Object
            Get
                Return GetValue("Cost1")
            End Get
            Set(value As Object)
                SetValue("Cost1", value)
            End Set
        End Property
        Public Property Cost10 As Object
            Get
                Return GetValue("Cost10")
            End Get
            Set(value As Object)
                SetValue("Cost10", value)
            End Set
        End Property
        Public Property Cost2 As Object
            Get
                Return GetValue("Cost2")
            End Get
            Set(value As Object)
                SetValue("Cost2", value)
            End Set
        End Property
        Public Property Cost3 As Object
            Get
                Return GetValue("Cost3")
            End Get
            Set(value As Object)
                SetValue("Cost3", value)
            End Set
        End Property
        Public Property Cost4 As Object
            Get
                Return GetValue("Cost4")
            End Get
            Set(value As Object)
                SetValue("Cost4", value)
            End Set
        End Property
        Public Property Cost5 As Object
            Get
                Return GetValue("Cost5")
            End Get
            Set(value As Object)
                SetValue("Cost5", value)
            End Set
        End Property
        Public Property Cost6 As Object
            Get
                Return GetValue("Cost6")
            End Get
            Set(value As Object)
                SetValue("Cost6", value)
            End Set
        End Property
        Public Property Cost7 As Object
            Get
                Return GetValue("Cost7")
            End Get
            Set(value As Object)
                SetValue("Cost7", value)
            End Set
        End Property
        Public Property Cost8 As Object
            Get
                Return GetValue("Cost8")
            End Get
            Set(value As Object)
                SetValue("Cost8", value)
            End Set
        End Property
        Public Property Cost9 As Object
            Get
                Return GetValue("Cost9")
            End Get
            Set(value As Object)
                SetValue("Cost9", value)
            End Set
        End Property
        Public Property CostRateTable As Object
            Get
                Return GetValue("CostRateTable")
            End Get
            Set(value As Object)
                SetValue("CostRateTable", value)
            End Set
        End Property
        Public Property Date1 As Object
            Get
                Return GetValue("Date1")
            End Get
            Set(value As Object)
                SetValue("Date1", value)
            End Set
        End Property
        Public Property Date10 As Object
            Get
                Return GetValue("Date10")
            End Get
            Set(value As Object)
                SetValue("Date10", value)
            End Set
        End Property
        Public Property Date2 As Object
            Get
                Return GetValue("Date2")
            End Get
            Set(value As Object)
                SetValue("Date2", value)
            End Set
        End Property
        Public Property Date3 As Object
            Get
                Return GetValue("Date3")
            End Get
            Set(value As Object)
                SetValue("Date3", value)
            End Set
        End Property
        Public Property Date4 As Object
            Get
                Return GetValue("Date4")
            End Get
            Set(value As Object)
                SetValue("Date4", value)
            End Set
        End Property
        Public Property Date5 As Object
            Get
                Return GetValue("Date5")
            End Get
            Set(value As Object)
                SetValue("Date5", value)
            End Set
        End Property
        Public Property Date6 As Object
            Get
                Return GetValue("Date6")
            End Get
            Set(value As Object)
                SetValue("Date6", value)
            End Set
        End Property
        Public Property Date7 As Object
            Get
                Return GetValue("Date7")
            End Get
            Set(value As Object)
                SetValue("Date7", value)
            End Set
        End Property
        Public Property Date8 As Object
            Get
                Return GetValue("Date8")
            End Get
            Set(value As Object)
                SetValue("Date8", value)
            End Set
        End Property
        Public Property Date9 As Object
            Get
                Return GetValue("Date9")
            End Get
            Set(value As Object)
                SetValue("Date9", value)
            End Set
        End Property
        Public Property Fields As Object
            Get
                Return GetValue("Fields")
            End Get
            Set(value As Object)
                SetValue("Fields", value)
            End Set
        End Property
        Public Property Finish As Object
            Get
                Return GetValue("Finish")
            End Get
            Set(value As Object)
                SetValue("Finish", value)
            End Set
        End Property
        Public Property Flag1 As Object
            Get
                Return GetValue("Flag1")
            End Get
            Set(value As Object)
                SetValue("Flag1", value)
            End Set
        End Property
        Public Property Flag10 As Object
            Get
                Return GetValue("Flag10")
            End Get
            Set(value As Object)
                SetValue("Flag10", value)
            End Set
        End Property
        Public Property Flag11 As Object
            Get
                Return GetValue("Flag11")
            End Get
            Set(value As Object)
                SetValue("Flag11", value)
            End Set
        End Property
        Public Property Flag12 As Object
            Get
                Return GetValue("Flag12")
            End Get
            Set(value As Object)
                SetValue("Flag12", value)
            End Set
        End Property
        Public Property Flag13 As Object
            Get
                Return GetValue("Flag13")
            End Get
            Set(value As Object)
                SetValue("Flag13", value)
            End Set
        End Property
        Public Property Flag14 As Object
            Get
                Return GetValue("Flag14")
            End Get
            Set(value As Object)
                SetValue("Flag14", value)
            End Set
        End Property
        Public Property Flag15 As Object
            Get
                Return GetValue("Flag15")
            End Get
            Set(value As Object)
                SetValue("Flag15", value)
            End Set
        End Property
        Public Property Flag16 As Object
            Get
                Return GetValue("Flag16")
            End Get
            Set(value As Object)
                SetValue("Flag16", value)
            End Set
        End Property
        Public Property Flag17 As Object
            Get
                Return GetValue("Flag17")
            End Get
            Set(value As Object)
                SetValue("Flag17", value)
            End Set
        End Property
        Public Property Flag18 As Object
            Get
                Return GetValue("Flag18")
            End Get
            Set(value As Object)
                SetValue("Flag18", value)
            End Set
        End Property
        Public Property Flag19 As Object
            Get
                Return GetValue("Flag19")
            End Get
            Set(value As Object)
                SetValue("Flag19", value)
            End Set
        End Property
        Public Property Flag2 As Object
            Get
                Return GetValue("Flag2")
            End Get
            Set(value As Object)
                SetValue("Flag2", value)
            End Set
        End Property
        Public Property Flag20 As Object
            Get
                Return GetValue("Flag20")
            End Get
            Set(value As Object)
                SetValue("Flag20", value)
            End Set
        End Property
        Public Property Flag3 As Object
            Get
                Return GetValue("Flag3")
            End Get
            Set(value As Object)
                SetValue("Flag3", value)
            End Set
        End Property
        Public Property Flag4 As Object
            Get
                Return GetValue("Flag4")
            End Get
            Set(value As Object)
                SetValue("Flag4", value)
            End Set
        End Property
        Public Property Flag5 As Object
            Get
                Return GetValue("Flag5")
            End Get
            Set(value As Object)
                SetValue("Flag5", value)
            End Set
        End Property
        Public Property Flag6 As Object
            Get
                Return GetValue("Flag6")
            End Get
            Set(value As Object)
                SetValue("Flag6", value)
            End Set
        End Property
        Public Property Flag7 As Object
            Get
                Return GetValue("Flag7")
            End Get
            Set(value As Object)
                SetValue("Flag7", value)
            End Set
        End Property
        Public Property Flag8 As Object
            Get
                Return GetValue("Flag8")
            End Get
            Set(value As Object)
                SetValue("Flag8", value)
            End Set
        End Property
        Public Property Flag9 As Object
            Get
                Return GetValue("Flag9")
            End Get
            Set(value As Object)
                SetValue("Flag9", value)
            End Set
        End Property
        Public Property Guid As Object
            Get
                Return GetValue("Guid")
            End Get
            Set(value As Object)
                SetValue("Guid", value)
            End Set
        End Property
        ''' <summary>The assignment's place in its task's assignments (1 for the first).</summary>
        Public Property Index As Object
            Get
                Return Task.Assignments.Items.IndexOf(Me) + 1
            End Get
            Set(value As Object)
                SetValue("Index", value)
            End Set
        End Property
        Public Property Notes As Object
            Get
                Return GetValue("Notes")
            End Get
            Set(value As Object)
                SetValue("Notes", value)
            End Set
        End Property
        Public Property Number1 As Double
            Get
                Return CDbl(GetValue("Number1"))
            End Get
            Set(value As Double)
                SetValue("Number1", value)
            End Set
        End Property
        Public Property Number10 As Double
            Get
                Return CDbl(GetValue("Number10"))
            End Get
            Set(value As Double)
                SetValue("Number10", value)
            End Set
        End Property
        Public Property Number11 As Double
            Get
                Return CDbl(GetValue("Number11"))
            End Get
            Set(value As Double)
                SetValue("Number11", value)
            End Set
        End Property
        Public Property Number12 As Double
            Get
                Return CDbl(GetValue("Number12"))
            End Get
            Set(value As Double)
                SetValue("Number12", value)
            End Set
        End Property
        Public Property Number13 As Double
            Get
                Return CDbl(GetValue("Number13"))
            End Get
            Set(value As Double)
                SetValue("Number13", value)
            End Set
        End Property
        Public Property Number14 As Double
            Get
                Return CDbl(GetValue("Number14"))
            End Get
            Set(value As Double)
                SetValue("Number14", value)
            End Set
        End Property
        Public Property Number15 As Double
            Get
                Return CDbl(GetValue("Number15"))
            End Get
            Set(value As Double)
                SetValue("Number15", value)
            End Set
        End Property
        Public Property Number16 As Double
            Get
                Return CDbl(GetValue("Number16"))
            End Get
            Set(value As Double)
                SetValue("Number16", value)
            End Set
        End Property
        Public Property Number17 As Double
            Get
                Return CDbl(GetValue("Number17"))
            End Get
            Set(value As Double)
                SetValue("Number17", value)
            End Set
        End Property
        Public Property Number18 As Double
            Get
                Return CDbl(GetValue("Number18"))
            End Get
            Set(value As Double)
                SetValue("Number18", value)
            End Set
        End Property
        Public Property Number19 As Double
            Get
                Return CDbl(GetValue("Number19"))
            End Get
            Set(value As Double)
                SetValue("Number19", value)
            End Set
        End Property
        Public Property Number2 As Double
            Get
                Return CDbl(GetValue("Number2"))
            End Get
            Set(value As Double)
                SetValue("Number2", value)
            End Set
        End Property
        Public Property Number20 As Double
            Get
                Return CDbl(GetValue("Number20"))
            End Get
            Set(value As Double)
                SetValue("Number20", value)
            End Set
        End Property
        Public Property Number3 As Double
            Get
                Return CDbl(GetValue("Number3"))
            End Get
            Set(value As Double)
                SetValue("Number3", value)
            End Set
        End Property
        Public Property Number4 As Double
            Get
                Return CDbl(GetValue("Number4"))
            End Get
            Set(value As Double)
                SetValue("Number4", value)
            End Set
        End Property
        Public Property Number5 As Double
            Get
                Return CDbl(GetValue("Number5"))
            End Get
            Set(value As Double)
                SetValue("Number5", value)
            End Set
        End Property
        Public Property Number6 As Double
            Get
                Return CDbl(GetValue("Number6"))
            End Get
            Set(value As Double)
                SetValue("Number6", value)
            End Set
        End Property
        Public Property Number7 As Double
            Get
                Return CDbl(GetValue("Number7"))
            End Get
            Set(value As Double)
                SetValue("Number7", value)
            End Set
        End Property
        Public Property Number8 As Double
            Get
                Return CDbl(GetValue("Number8"))
            End Get
            Set(value As Double)
                SetValue("Number8", value)
            End Set
        End Property
        Public Property Number9 As Double
            Get
                Return CDbl(GetValue("Number9"))
            End Get
            Set(value As Double)
                SetValue("Number9", value)
            End Set
        End Property
        ''' <summary>As in the host, the share of its work done (ActualWork / Work × 100); set, it sets the work done
        ''' (on an assignment without work, a cost resource's, its actual dates).</summary>
        Public Property PercentWorkComplete As Object
            Get
                Dim w = MSProject.Project.Amount(Work)
                Return If(w > 0, Math.Round(MSProject.Project.Amount(ActualWork) / w * 100), GetValue("PercentWorkComplete"))
            End Get
            Set(value As Object)
                SetValue("PercentWorkComplete", value)
                ActualWork = MSProject.Project.Amount(Work) * MSProject.Project.Amount(value) / 100
                If MSProject.Project.Amount(Work) = 0 Then SetActualDates(MSProject.Project.Amount(value) / 100, Start, Finish)
            End Set
        End Property
        ''' <summary>As in the host, its work less its actual work (GetValue); set, its work is its actual work plus that.</summary>
        Public Property RemainingWork As Object
            Get
                Return GetValue("RemainingWork")
            End Get
            Set(value As Object)
                SetValue("RemainingWork", value)
                Work = MSProject.Project.Amount(ActualWork) + MSProject.Project.Amount(value)
            End Set
        End Property
        ''' <summary>The GUID of the assigned resource.</summary>
        Public ReadOnly Property ResourceGuid As String
            Get
                Return Resource.Guid
            End Get
        End Property
        Public Property Start As Object
            Get
                Return GetValue("Start")
            End Get
            Set(value As Object)
                SetValue("Start", value)
            End Set
        End Property
        Public Property TaskGuid As Object
            Get
                Return GetValue("TaskGuid")
            End Get
            Set(value As Object)
                SetValue("TaskGuid", value)
            End Set
        End Property
        Public Property TaskOutlineNumber As Object
            Get
                Return GetValue("TaskOutlineNumber")
            End Get
            Set(value As Object)
                SetValue("TaskOutlineNumber", value)
            End Set
        End Property
        Public Property TaskSummaryName As Object
            Get
                Return GetValue("TaskSummaryName")
            End Get
            Set(value As Object)
                SetValue("TaskSummaryName", value)
            End Set
        End Property
        Public Property Text1 As Object
            Get
                Return GetValue("Text1")
            End Get
            Set(value As Object)
                SetValue("Text1", value)
            End Set
        End Property
        Public Property Text10 As Object
            Get
                Return GetValue("Text10")
            End Get
            Set(value As Object)
                SetValue("Text10", value)
            End Set
        End Property
        Public Property Text11 As Object
            Get
                Return GetValue("Text11")
            End Get
            Set(value As Object)
                SetValue("Text11", value)
            End Set
        End Property
        Public Property Text12 As Object
            Get
                Return GetValue("Text12")
            End Get
            Set(value As Object)
                SetValue("Text12", value)
            End Set
        End Property
        Public Property Text13 As Object
            Get
                Return GetValue("Text13")
            End Get
            Set(value As Object)
                SetValue("Text13", value)
            End Set
        End Property
        Public Property Text14 As Object
            Get
                Return GetValue("Text14")
            End Get
            Set(value As Object)
                SetValue("Text14", value)
            End Set
        End Property
        Public Property Text15 As Object
            Get
                Return GetValue("Text15")
            End Get
            Set(value As Object)
                SetValue("Text15", value)
            End Set
        End Property
        Public Property Text16 As Object
            Get
                Return GetValue("Text16")
            End Get
            Set(value As Object)
                SetValue("Text16", value)
            End Set
        End Property
        Public Property Text17 As Object
            Get
                Return GetValue("Text17")
            End Get
            Set(value As Object)
                SetValue("Text17", value)
            End Set
        End Property
        Public Property Text18 As Object
            Get
                Return GetValue("Text18")
            End Get
            Set(value As Object)
                SetValue("Text18", value)
            End Set
        End Property
        Public Property Text19 As Object
            Get
                Return GetValue("Text19")
            End Get
            Set(value As Object)
                SetValue("Text19", value)
            End Set
        End Property
        Public Property Text2 As Object
            Get
                Return GetValue("Text2")
            End Get
            Set(value As Object)
                SetValue("Text2", value)
            End Set
        End Property
        Public Property Text20 As Object
            Get
                Return GetValue("Text20")
            End Get
            Set(value As Object)
                SetValue("Text20", value)
            End Set
        End Property
        Public Property Text21 As Object
            Get
                Return GetValue("Text21")
            End Get
            Set(value As Object)
                SetValue("Text21", value)
            End Set
        End Property
        Public Property Text22 As Object
            Get
                Return GetValue("Text22")
            End Get
            Set(value As Object)
                SetValue("Text22", value)
            End Set
        End Property
        Public Property Text23 As Object
            Get
                Return GetValue("Text23")
            End Get
            Set(value As Object)
                SetValue("Text23", value)
            End Set
        End Property
        Public Property Text24 As Object
            Get
                Return GetValue("Text24")
            End Get
            Set(value As Object)
                SetValue("Text24", value)
            End Set
        End Property
        Public Property Text25 As Object
            Get
                Return GetValue("Text25")
            End Get
            Set(value As Object)
                SetValue("Text25", value)
            End Set
        End Property
        Public Property Text26 As Object
            Get
                Return GetValue("Text26")
            End Get
            Set(value As Object)
                SetValue("Text26", value)
            End Set
        End Property
        Public Property Text27 As Object
            Get
                Return GetValue("Text27")
            End Get
            Set(value As Object)
                SetValue("Text27", value)
            End Set
        End Property
        Public Property Text28 As Object
            Get
                Return GetValue("Text28")
            End Get
            Set(value As Object)
                SetValue("Text28", value)
            End Set
        End Property
        Public Property Text29 As Object
            Get
                Return GetValue("Text29")
            End Get
            Set(value As Object)
                SetValue("Text29", value)
            End Set
        End Property
        Public Property Text3 As Object
            Get
                Return GetValue("Text3")
            End Get
            Set(value As Object)
                SetValue("Text3", value)
            End Set
        End Property
        Public Property Text30 As Object
            Get
                Return GetValue("Text30")
            End Get
            Set(value As Object)
                SetValue("Text30", value)
            End Set
        End Property
        Public Property Text4 As Object
            Get
                Return GetValue("Text4")
            End Get
            Set(value As Object)
                SetValue("Text4", value)
            End Set
        End Property
        Public Property Text5 As Object
            Get
                Return GetValue("Text5")
            End Get
            Set(value As Object)
                SetValue("Text5", value)
            End Set
        End Property
        Public Property Text6 As Object
            Get
                Return GetValue("Text6")
            End Get
            Set(value As Object)
                SetValue("Text6", value)
            End Set
        End Property
        Public Property Text7 As Object
            Get
                Return GetValue("Text7")
            End Get
            Set(value As Object)
                SetValue("Text7", value)
            End Set
        End Property
        Public Property Text8 As Object
            Get
                Return GetValue("Text8")
            End Get
            Set(value As Object)
                SetValue("Text8", value)
            End Set
        End Property
        Public Property Text9 As Object
            Get
                Return GetValue("Text9")
            End Get
            Set(value As Object)
                SetValue("Text9", value)
            End Set
        End Property
        ''' <summary>The units; a material's units are its quantity, and its work follows them.</summary>
        Public Property Units As Object
            Get
                Return GetValue("Units")
            End Get
            Set(value As Object)
                SetValue("Units", value)
                If Resource.Type = PjResourceTypes.pjResourceTypeMaterial AndAlso IsNumeric(value) Then Values("Work") = CDbl(value) * 60
            End Set
        End Property
        Public Property WBS As Object
            Get
                Return GetValue("WBS")
            End Get
            Set(value As Object)
                SetValue("WBS", value)
            End Set
        End Property
        ''' <summary>The work in minutes; a material's work is its quantity ×60, and its units follow it.</summary>
        Public Property Work As Object
            Get
                Return GetValue("Work")
            End Get
            Set(value As Object)
                SetValue("Work", value)
                If Resource.Type = PjResourceTypes.pjResourceTypeMaterial AndAlso IsNumeric(value) Then Values("Units") = CDbl(value) / 60
            End Set
        End Property
        Public Property WorkContour As Object
            Get
                Return GetValue("WorkContour")
            End Get
            Set(value As Object)
                SetValue("WorkContour", value)
            End Set
        End Property
    End Class

End Namespace
