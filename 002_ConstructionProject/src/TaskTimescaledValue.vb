Imports Microsoft.Office.Interop

''' <summary>
''' One cell of a task's timescaled row: the sum over the period Start..Finish of the timescaled
''' data of some of the task's assignments (one resource, a resource group, or a group's income
''' less its cost). Work is given in hours. Value stays empty when nothing was read.
''' </summary>
Public MustInherit Class TaskTimescaledValue
    Public Start As Date
    Public Finish As Date
    Public Task As MSProject.Task
    Public Value As Object = String.Empty
    ''' <summary>True when the period lies wholly outside the task's start and finish.</summary>
    Public OutOfTask As Boolean = False
    ''' <summary>True for a difference (income less cost).</summary>
    Public IsBalanceValue As Boolean = False

    ''' <summary>The assignment data dataType stands for.</summary>
    Protected Overridable Function AssignmentData(ByVal dataType As Integer) As MSProject.PjAssignmentTimescaledData
        Return CType(dataType, MSProject.PjAssignmentTimescaledData)
    End Function

    Private Function Sum(ByVal t As MSProject.Task, ByVal match As Func(Of MSProject.Assignment, Boolean), ByVal start As Date, ByVal finish As Date,
                         ByVal dimension As MSProject.PjTimescaleUnit, ByVal dataType As Integer, ByRef found As Boolean) As Double
        Dim data As MSProject.PjAssignmentTimescaledData = AssignmentData(dataType)
        Dim isWork As Boolean = data.ToString().EndsWith("Work")
        Dim total As Double = 0
        For Each a As MSProject.Assignment In t.Assignments
            If a Is Nothing OrElse Not match(a) Then Continue For
            ' Read by days: the host's weeks need not start on Monday as the period does.
            For Each v As MSProject.TimeScaleValue In a.TimeScaleData(start, finish, data, MSProject.PjTimescaleUnit.pjTimescaleDays, 1)
                If IsNumeric(v.Value) Then
                    total += CDbl(v.Value)
                    found = True
                End If
            Next
        Next
        If isWork Then total /= 60
        Return total
    End Function

    Private Sub Finish_(ByVal t As MSProject.Task, ByVal start As Date, ByVal finish As Date, ByVal total As Double, ByVal found As Boolean)
        Me.Start = start
        Me.Finish = finish
        Me.Task = t
        OutOfTask = CDate(t.Finish) < start OrElse CDate(t.Start) > finish
        Value = If(found, CObj(total), String.Empty)
    End Sub

    Public Sub ReadResValue(ByVal t As MSProject.Task, ByVal resUid As Integer, ByVal start As Date, ByVal finish As Date,
                            ByVal dimension As MSProject.PjTimescaleUnit, ByVal dataType As Integer)
        Dim found As Boolean = False
        Dim total As Double = Sum(t, Function(a) a.ResourceUniqueID = resUid, start, finish, dimension, dataType, found)
        Finish_(t, start, finish, total, found)
    End Sub

    Public Sub ReadGroupValue(ByVal t As MSProject.Task, ByVal groupName As String, ByVal start As Date, ByVal finish As Date,
                              ByVal dimension As MSProject.PjTimescaleUnit, ByVal dataType As Integer)
        Dim found As Boolean = False
        Dim total As Double = Sum(t, Function(a) a.Resource IsNot Nothing AndAlso a.Resource.Group = groupName, start, finish, dimension, dataType, found)
        Finish_(t, start, finish, total, found)
    End Sub

    Public Sub ReadDifferentialValue(ByVal t As MSProject.Task, ByVal groupName As String, ByVal incomeGroupName As String, ByVal start As Date, ByVal finish As Date,
                                     ByVal dimension As MSProject.PjTimescaleUnit, ByVal dataType As Integer)
        Dim found As Boolean = False
        Dim income As Double = Sum(t, Function(a) a.Resource IsNot Nothing AndAlso a.Resource.Group = incomeGroupName, start, finish, dimension, dataType, found)
        Dim cost As Double = Sum(t, Function(a) a.Resource IsNot Nothing AndAlso a.Resource.Group = groupName, start, finish, dimension, dataType, found)
        IsBalanceValue = True
        Finish_(t, start, finish, income - cost, found)
    End Sub
End Class

''' <summary>Planned value; dataType is the schema's PlanDataType (PjTask), None meaning work.</summary>
Public Class PlanDataValue
    Inherits TaskTimescaledValue

    Protected Overrides Function AssignmentData(ByVal dataType As Integer) As MSProject.PjAssignmentTimescaledData
        Select Case dataType
            Case PjTask.Cost : Return MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledCost
            Case PjTask.BaselineWork : Return MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledBaselineWork
            Case Else : Return MSProject.PjAssignmentTimescaledData.pjAssignmentTimescaledWork
        End Select
    End Function
End Class

''' <summary>Actual value; dataType is a PjAssignmentTimescaledData (actual work or cost).</summary>
Public Class FactDataValue
    Inherits TaskTimescaledValue
End Class

''' <summary>Fact less plan; its Value is the sheet formula that computes it.</summary>
Public Class DeviationValue
    Inherits TaskTimescaledValue
End Class

''' <summary>An empty cell for the user's comment on the period.</summary>
Public Class CommentValue
    Inherits TaskTimescaledValue
End Class
