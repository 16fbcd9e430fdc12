' Stand-in for MPXJ's project entities (net.sf.mpxj): Task, Resource and ResourceAssignment over
' one field store each, keyed by the field names of the host's XML format (Name, Start, Work,
' Text1, Baseline1Cost, ...), with the getters and setters the callers use; the links between
' tasks (Relation) with their type and lag.
Imports java.util

Namespace net.sf.mpxj

    ''' <summary>Fields of one task, resource or assignment, by name.</summary>
    Public MustInherit Class FieldContainer
        Friend ReadOnly Fields As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly _file As ProjectFile

        Protected Sub New(file As ProjectFile)
            _file = file
        End Sub

        Public Function getParentFile() As ProjectFile
            Return _file
        End Function

        ''' <summary>The value of a field, or Nothing when it is not set.</summary>
        Public Function [get](field As FieldType) As Object
            If field Is Nothing Then Return Nothing
            Return GetValue(field.InternalName)
        End Function

        Friend Function GetValue(name As String) As Object
            Dim value As Object = Nothing
            Fields.TryGetValue(name, value)
            Return value
        End Function

        Friend Sub SetValue(name As String, value As Object)
            If value Is Nothing Then Fields.Remove(name) Else Fields(name) = value
        End Sub

        ' Typed reads of the store, with the defaults an unset field has.
        Friend Function Num(name As String) As java.lang.Number
            Return If(TryCast(GetValue(name), java.lang.Number), New java.lang.Double(0))
        End Function

        Friend Function NumOrNothing(name As String) As java.lang.Number
            Return TryCast(GetValue(name), java.lang.Number)
        End Function

        Friend Function Int(name As String) As java.lang.Integer
            Dim n = NumOrNothing(name)
            Return If(n Is Nothing, Nothing, New java.lang.Integer(n.intValue))
        End Function

        Friend Function Dat(name As String) As java.util.Date
            Return TryCast(GetValue(name), java.util.Date)
        End Function

        Friend Function Str(name As String) As String
            Return TryCast(GetValue(name), String)
        End Function

        Friend Function Bool(name As String, Optional [default] As Boolean = False) As Boolean
            Dim b = TryCast(GetValue(name), java.lang.Boolean)
            Return If(b Is Nothing, [default], b.booleanValue)
        End Function

        Friend Function Dur(name As String) As Duration
            Return TryCast(GetValue(name), Duration)
        End Function

        ''' <summary>A work field: in hours, zero when unset.</summary>
        Friend Function Work(name As String) As Duration
            Return If(Dur(name), Duration.getInstance(0, TimeUnit.HOURS))
        End Function

        Friend Shared Function Indexed(prefix As String, index As Integer) As String
            Return If(index = 0, prefix, prefix & index)
        End Function

        Friend Shared Function BaselineName(field As String, index As Integer) As String
            Return If(index = 0, "Baseline" & field, "Baseline" & index & field)
        End Function

        Public Function getUniqueID() As java.lang.Integer
            Return Int("UID")
        End Function

        Public Function getID() As java.lang.Integer
            Return Int("ID")
        End Function

        Public Function getGUID() As UUID
            Return TryCast(GetValue("GUID"), UUID)
        End Function

        Public Function getName() As String
            Return Str("Name")
        End Function

        Public Function getNotes() As String
            Return If(Str("Notes"), "")
        End Function

        Public Function getStart() As java.util.Date
            Return Dat("Start")
        End Function

        Public Function getFinish() As java.util.Date
            Return Dat("Finish")
        End Function

        Public Function getActualStart() As java.util.Date
            Return Dat("ActualStart")
        End Function

        Public Function getActualFinish() As java.util.Date
            Return Dat("ActualFinish")
        End Function

        Public Function getHyperlink() As String
            Return Str("Hyperlink")
        End Function

        Public Function getHyperlinkAddress() As String
            Return Str("HyperlinkAddress")
        End Function

        Public Function getHyperlinkSubAddress() As String
            Return Str("HyperlinkSubAddress")
        End Function

        Public Function getText(index As Integer) As String
            Return Str("Text" & index)
        End Function

        Public Function getNumber(index As Integer) As java.lang.Number
            Return Num("Number" & index)
        End Function

        Public Function getFlag(index As Integer) As Boolean
            Return Bool("Flag" & index)
        End Function

        Public Function getDate(index As Integer) As java.util.Date
            Return Dat("Date" & index)
        End Function

        Public Function getOutlineCode(index As Integer) As String
            Return Str("OutlineCode" & index)
        End Function

        ''' <summary>Cost, or custom cost field 1..10.</summary>
        Public Function getCost(Optional index As Integer = 0) As java.lang.Number
            Return Num(Indexed("Cost", index))
        End Function

        ''' <summary>Duration, or custom duration field 1..10 (Nothing when unset).</summary>
        Public Function getDuration(Optional index As Integer = 0) As Duration
            Return Dur(Indexed("Duration", index))
        End Function

        Public Function getActualCost() As java.lang.Number
            Return Num("ActualCost")
        End Function

        Public Function getOvertimeCost() As java.lang.Number
            Return Num("OvertimeCost")
        End Function

        Public Function getCostVariance() As java.lang.Number
            Return If(NumOrNothing("CostVariance"), New java.lang.Double(getCost.doubleValue - getBaselineCost.doubleValue))
        End Function

        Public Function getWork() As Duration
            Return Work("Work")
        End Function

        Public Function getActualWork() As Duration
            Return Work("ActualWork")
        End Function

        Public Function getRemainingWork() As Duration
            Return If(Dur("RemainingWork"), Duration.getInstance(getWork.getDuration - getActualWork.getDuration, TimeUnit.HOURS))
        End Function

        Public Function getOvertimeWork() As Duration
            Return Work("OvertimeWork")
        End Function

        Public Function getActualOvertimeWork() As Duration
            Return Work("ActualOvertimeWork")
        End Function

        Public Function getWorkVariance() As Duration
            Return If(Dur("WorkVariance"), Duration.getInstance(getWork.getDuration - getBaselineWork.getDuration, TimeUnit.HOURS))
        End Function

        Public Function getBaselineCost(Optional index As Integer = 0) As java.lang.Number
            Return Num(BaselineName("Cost", index))
        End Function

        Public Function getBaselineWork(Optional index As Integer = 0) As Duration
            Return Work(BaselineName("Work", index))
        End Function

        Public Function getBaselineStart(Optional index As Integer = 0) As java.util.Date
            Return Dat(BaselineName("Start", index))
        End Function

        Public Function getBaselineFinish(Optional index As Integer = 0) As java.util.Date
            Return Dat(BaselineName("Finish", index))
        End Function

        Public Function getBCWP() As java.lang.Number
            Return NumOrNothing("BCWP")
        End Function

        Public Function getBCWS() As java.lang.Number
            Return NumOrNothing("BCWS")
        End Function
    End Class

    Public Class Task
        Inherits FieldContainer
        Friend ReadOnly Children As New ArrayList
        Friend ReadOnly Assignments As New ArrayList
        Friend ReadOnly Predecessors As New ArrayList
        Friend ReadOnly Successors As New ArrayList
        Friend Parent As Task
        Friend SubProjectValue As SubProject

        Friend Sub New(file As ProjectFile)
            MyBase.New(file)
        End Sub

        Public Function getParentTask() As Task
            Return Parent
        End Function

        Public Function getChildTasks() As List
            Return Children
        End Function

        Public Function getResourceAssignments() As List
            Return Assignments
        End Function

        Public Function getSubProject() As SubProject
            Return SubProjectValue
        End Function

        ''' <summary>The links to this task's predecessors: each relation's source is this task, its target the predecessor.</summary>
        Public Function getPredecessors() As List
            Return Predecessors
        End Function

        ''' <summary>The links from this task to its successors: each relation's source is the successor, its target this task.</summary>
        Public Function getSuccessors() As List
            Return Successors
        End Function

        ''' <summary>Links this task to a predecessor with the type and lag given (FS and no lag when Nothing).</summary>
        Public Function addPredecessor(targetTask As Task, type As RelationType, lag As Duration) As Relation
            Dim r As New Relation(Me, targetTask, If(type, RelationType.FINISH_START), If(lag, Duration.getInstance(0, TimeUnit.DAYS)))
            Predecessors.add(r)
            targetTask.Successors.add(r)
            Return r
        End Function

        Public Function getWBS() As String
            Return Str("WBS")
        End Function

        Public Function getOutlineNumber() As String
            Return Str("OutlineNumber")
        End Function

        Public Function getOutlineLevel() As java.lang.Integer
            Return If(Int("OutlineLevel"), New java.lang.Integer(0))
        End Function

        Public Function getActive() As Boolean
            Return Bool("Active", True)
        End Function

        Public Function getNull() As Boolean
            Return Bool("IsNull")
        End Function

        Public Function getExternalTask() As Boolean
            Return Bool("ExternalTask")
        End Function

        Public Function getMilestone() As Boolean
            Return Bool("Milestone")
        End Function

        Public Function getSummary() As Boolean
            Return Bool("Summary") OrElse Children.size > 0
        End Function

        Public Function getCritical() As Boolean
            Return Bool("Critical")
        End Function

        Public Function getMarked() As Boolean
            Return Bool("Marked")
        End Function

        Public Function getOverAllocated() As Boolean
            Return Bool("OverAllocated")
        End Function

        Public Function getEffortDriven() As Boolean
            Return Bool("EffortDriven")
        End Function

        Public Function getIgnoreResourceCalendar() As Boolean
            Return Bool("IgnoreResourceCalendar")
        End Function

        Public Function getTaskMode() As TaskMode
            Return If(Bool("Manual"), TaskMode.MANUALLY_SCHEDULED, TaskMode.AUTO_SCHEDULED)
        End Function

        Public Function getPriority() As Priority
            Return Priority.getInstance(If(Int("Priority")?.intValue, 500))
        End Function

        Public Function getDeadline() As java.util.Date
            Return Dat("Deadline")
        End Function

        Public Function getEarlyStart() As java.util.Date
            Return Dat("EarlyStart")
        End Function

        Public Function getEarlyFinish() As java.util.Date
            Return Dat("EarlyFinish")
        End Function

        Public Function getLateStart() As java.util.Date
            Return Dat("LateStart")
        End Function

        Public Function getLateFinish() As java.util.Date
            Return Dat("LateFinish")
        End Function

        Private Function Days(name As String) As Duration
            Return If(Dur(name), Duration.getInstance(0, TimeUnit.DAYS))
        End Function

        Public Function getActualDuration() As Duration
            Return Days("ActualDuration")
        End Function

        Public Function getRemainingDuration() As Duration
            Return Days("RemainingDuration")
        End Function

        Public Function getStartVariance() As Duration
            Return Days("StartVariance")
        End Function

        Public Function getFinishVariance() As Duration
            Return Days("FinishVariance")
        End Function

        Public Function getLevelingDelay() As Duration
            Return Days("LevelingDelay")
        End Function

        Public Function getDurationVariance() As Duration
            Return Dur("DurationVariance")
        End Function

        Public Function getTotalSlack() As Duration
            Return Dur("TotalSlack")
        End Function

        Public Function getFreeSlack() As Duration
            Return Dur("FreeSlack")
        End Function

        Public Function getBaselineDuration(Optional index As Integer = 0) As Duration
            Return Dur(BaselineName("Duration", index))
        End Function

        Public Function getBaselineFixedCost(Optional index As Integer = 0) As java.lang.Number
            Return Num(BaselineName("FixedCost", index))
        End Function

        Public Function getBaselineFixedCostAccrual(Optional index As Integer = 0) As AccrueType
            Dim n = Int(BaselineName("FixedCostAccrual", index))
            Return If(n Is Nothing, Nothing, NamedValue.ByValue(AccrueType.All, n.intValue))
        End Function

        Public Function getFixedCost() As java.lang.Number
            Return Num("FixedCost")
        End Function

        Public Function getActualOvertimeCost() As java.lang.Number
            Return Num("ActualOvertimeCost")
        End Function

        Public Function getPercentageComplete() As java.lang.Number
            Return Num("PercentComplete")
        End Function

        Public Function getPercentageWorkComplete() As java.lang.Number
            Return Num("PercentWorkComplete")
        End Function

        Public Function getPhysicalPercentComplete() As java.lang.Number
            Return Num("PhysicalPercentComplete")
        End Function

        Public Function getACWP() As java.lang.Number
            Return NumOrNothing("ACWP")
        End Function

        Public Function getCV() As java.lang.Number
            Return NumOrNothing("CV")
        End Function

        Public Function getSV() As java.lang.Number
            Return NumOrNothing("SV")
        End Function
    End Class

    Public Class Resource
        Inherits FieldContainer

        Friend Sub New(file As ProjectFile)
            MyBase.New(file)
        End Sub

        Public Shadows Function [getType]() As ResourceType
            Dim n = Int("Type")
            Return If(n Is Nothing, ResourceType.WORK, NamedValue.ByValue(ResourceType.All, n.intValue))
        End Function

        Public Sub setType(value As ResourceType)
            SetValue("Type", New java.lang.Integer(value.getValue))
        End Sub

        Public Function getMaterialLabel() As String
            Return Str("MaterialLabel")
        End Function

        Public Function getCode() As String
            Return Str("Code")
        End Function

        Public Function getEmailAddress() As String
            Return Str("EmailAddress")
        End Function

        Public Function getGroup() As String
            Return Str("Group")
        End Function

        Public Function getNtAccount() As String
            Return Str("NTAccount")
        End Function

        Public Function getBaseCalendar() As String
            Return Str("BaseCalendar")
        End Function

        Public Function getStandardRate() As Rate
            Return New Rate(Num("StandardRate").doubleValue, TimeUnit.HOURS)
        End Function

        Public Function getOvertimeRate() As Rate
            Return New Rate(Num("OvertimeRate").doubleValue, TimeUnit.HOURS)
        End Function

        Public Function getCostPerUse() As java.lang.Number
            Return Num("CostPerUse")
        End Function

        ''' <summary>Maximum units in percent (100 is one full-time resource).</summary>
        Public Function getMaxUnits() As java.lang.Number
            Return If(NumOrNothing("MaxUnits"), New java.lang.Double(100))
        End Function

        Public Function getBookingType() As BookingType
            Dim n = Int("BookingType")
            Return If(n Is Nothing, BookingType.COMMITTED, NamedValue.ByValue(BookingType.All, n.intValue))
        End Function

        Public Function getCanLevel() As Boolean
            Return Bool("CanLevel", True)
        End Function

        Public Function getGeneric() As Boolean
            Return Bool("IsGeneric")
        End Function
    End Class

    Public Class ResourceAssignment
        Inherits FieldContainer
        Friend TaskValue As Task
        Friend ResourceValue As Resource
        ''' <summary>Timephased data read from the file, by kind (Work, ActualWork, ActualCost, Baseline1Work...).</summary>
        Friend ReadOnly Timephased As New Dictionary(Of String, ArrayList)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(file As ProjectFile)
            MyBase.New(file)
        End Sub

        Public Function getTask() As Task
            Return TaskValue
        End Function

        Public Function getResource() As Resource
            Return ResourceValue
        End Function

        Public Function getResourceUniqueID() As java.lang.Integer
            Return ResourceValue?.getUniqueID
        End Function

        Public Function getCalendar() As ProjectCalendar
            Return Nothing
        End Function

        ''' <summary>Units in percent (100 is full time).</summary>
        Public Function getUnits() As java.lang.Number
            Return If(NumOrNothing("Units"), New java.lang.Double(100))
        End Function

        Public Function getPercentageWorkComplete() As java.lang.Number
            Return Num("PercentWorkComplete")
        End Function

        Public Sub setWork(value As Duration)
            SetValue("Work", value)
        End Sub

        Public Sub setActualWork(value As Duration)
            SetValue("ActualWork", value)
        End Sub

        Public Function getTimephasedWork() As List
            Return TimephasedList("Work")
        End Function

        Public Function getTimephasedActualWork() As List
            Return TimephasedList("ActualWork")
        End Function

        Public Function getTimephasedCost() As List
            Return TimephasedList("Cost")
        End Function

        Public Function getTimephasedActualCost() As List
            Return TimephasedList("ActualCost")
        End Function

        Public Function getTimephasedBaselineWork(index As Integer) As List
            Return TimephasedList(BaselineName("Work", index))
        End Function

        Public Function getTimephasedBaselineCost(index As Integer) As List
            Return TimephasedList(BaselineName("Cost", index))
        End Function

        ''' <summary>
        ''' The stored timephased items of a kind. Where the file has none: remaining work is spread
        ''' evenly over the working days from the resume (or start) to the finish; cost and actual cost
        ''' follow work and actual work, priced at the assignment's cost per hour of work.
        ''' </summary>
        Private Function TimephasedList(kind As String) As List
            Dim list As ArrayList = Nothing
            If Timephased.TryGetValue(kind, list) Then Return list
            list = New ArrayList
            Select Case kind.ToUpperInvariant
                Case "WORK"
                    Dim remaining = getRemainingWork.getDuration
                    Dim start = If(Dat("Resume"), getStart)
                    If remaining > 0 AndAlso start IsNot Nothing AndAlso getFinish IsNot Nothing Then
                        list.add(TimephasedItem.Spread(start, getFinish, Duration.getInstance(remaining, TimeUnit.HOURS), getParentFile))
                    End If
                Case "COST", "ACTUALCOST"
                    Dim actual = kind.Equals("ActualCost", StringComparison.OrdinalIgnoreCase)
                    Dim work = If(actual, getActualWork, getRemainingWork).getDuration
                    Dim cost = If(actual, getActualCost.doubleValue, getCost.doubleValue - getActualCost.doubleValue)
                    If work > 0 Then
                        For Each item As TimephasedItem In TimephasedList(If(actual, "ActualWork", "Work"))
                            list.add(item.Priced(cost / work))
                        Next
                    End If
            End Select
            Timephased(kind) = list
            Return list
        End Function
    End Class

    ''' <summary>A link between two tasks: its source task follows its target task.</summary>
    Public Class Relation
        Private ReadOnly _source As Task, _target As Task
        Private ReadOnly _type As RelationType
        Private ReadOnly _lag As Duration

        Friend Sub New(source As Task, target As Task, type As RelationType, lag As Duration)
            _source = source : _target = target : _type = type : _lag = lag
        End Sub

        Public Function getSourceTask() As Task
            Return _source
        End Function

        Public Function getTargetTask() As Task
            Return _target
        End Function

        Public Function [getType]() As RelationType
            Return _type
        End Function

        Public Function getLag() As Duration
            Return _lag
        End Function
    End Class

    Public Class SubProject
        Private ReadOnly _fullPath As String

        Friend Sub New(fullPath As String)
            _fullPath = fullPath
        End Sub

        Public Function getFullPath() As String
            Return _fullPath
        End Function
    End Class
End Namespace
