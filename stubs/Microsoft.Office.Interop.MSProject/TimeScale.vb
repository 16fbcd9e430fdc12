' Stand-in for the scheduling host's object model (Microsoft.Office.Interop.MSProject):
' timephased values. A range is cut into periods of the unit asked for, those that begin before
' its end date (at least one); each period's value is kept on its task, resource or assignment by
' data type and period start. Work and actual work are computed as the host computes them: an
' assignment's work spread evenly over the working time from its start to its finish, its actual
' work at that rate from its actual start; a task's and a resource's the sums of their assignments'
' (a task's of its work resources'). A period without work is empty. As in the host, an
' assignment's work or actual work set on a period replaces the period's in its total and is kept
' on the period's days, evenly over their working time; once a day is kept, the assignment's
' periods read what their days keep.
Namespace Microsoft.Office.Interop.MSProject

    Public Class TimeScaleValues
        Inherits _Collection(Of TimeScaleValue)

        Friend Sub New(owner As _FieldStore, startDate As Date, endDate As Date, type As String, unit As PjTimescaleUnit, count As Integer)
            Dim s = PeriodStart(startDate, unit)
            If count < 1 Then count = 1
            Do
                Dim e = s
                For i = 1 To count
                    e = NextPeriod(e, unit)
                Next
                Items.Add(New TimeScaleValue(owner, type, s, e))
                s = e
            Loop While s < endDate
        End Sub

        Default Public ReadOnly Property Item(Index As Object) As TimeScaleValue
            Get
                Return Items(CInt(Index) - 1)
            End Get
        End Property

        Public Function Add(Value As Object, Optional StartDate As Object = Nothing) As TimeScaleValue
            Dim last = Items(Items.Count - 1)
            last.Value = Value
            Return last
        End Function

        Private Shared Function PeriodStart(d As Date, unit As PjTimescaleUnit) As Date
            Select Case unit
                Case PjTimescaleUnit.pjTimescaleYears : Return New Date(d.Year, 1, 1)
                Case PjTimescaleUnit.pjTimescaleHalfYears : Return New Date(d.Year, If(d.Month <= 6, 1, 7), 1)
                Case PjTimescaleUnit.pjTimescaleQuarters : Return New Date(d.Year, ((d.Month - 1) \ 3) * 3 + 1, 1)
                Case PjTimescaleUnit.pjTimescaleMonths : Return New Date(d.Year, d.Month, 1)
                Case PjTimescaleUnit.pjTimescaleThirdsOfMonths : Return New Date(d.Year, d.Month, If(d.Day <= 10, 1, If(d.Day <= 20, 11, 21)))
                Case PjTimescaleUnit.pjTimescaleWeeks : Return d.Date.AddDays(-CInt(d.DayOfWeek))
                Case PjTimescaleUnit.pjTimescaleHours : Return d.Date.AddHours(d.Hour)
                Case PjTimescaleUnit.pjTimescaleMinutes : Return d.Date.AddMinutes(Math.Floor(d.TimeOfDay.TotalMinutes))
                Case Else : Return d.Date
            End Select
        End Function

        Private Shared Function NextPeriod(d As Date, unit As PjTimescaleUnit) As Date
            Select Case unit
                Case PjTimescaleUnit.pjTimescaleYears : Return d.AddYears(1)
                Case PjTimescaleUnit.pjTimescaleHalfYears : Return d.AddMonths(6)
                Case PjTimescaleUnit.pjTimescaleQuarters : Return d.AddMonths(3)
                Case PjTimescaleUnit.pjTimescaleMonths : Return d.AddMonths(1)
                Case PjTimescaleUnit.pjTimescaleThirdsOfMonths : Return If(d.Day < 21, d.AddDays(10), New Date(d.Year, d.Month, 1).AddMonths(1))
                Case PjTimescaleUnit.pjTimescaleWeeks : Return d.AddDays(7)
                Case PjTimescaleUnit.pjTimescaleHours : Return d.AddHours(1)
                Case PjTimescaleUnit.pjTimescaleMinutes : Return d.AddMinutes(1)
                Case Else : Return d.AddDays(1)
            End Select
        End Function
    End Class

    Public Class TimeScaleValue
        Private ReadOnly owner As _FieldStore
        Private ReadOnly key As String
        Private ReadOnly type As String
        Private ReadOnly kind As String

        Friend Sub New(owner As _FieldStore, type As String, startDate As Date, endDate As Date)
            Me.owner = owner
            Me.StartDate = startDate
            Me.EndDate = endDate
            Me.type = type
            kind = If(type.EndsWith("TimescaledActualWork"), "ActualWork", If(type.EndsWith("TimescaledWork"), "Work", Nothing))
            key = "~" & type & "@" & startDate.ToString("o") & "/" & endDate.ToString("o")
        End Sub

        Public ReadOnly Property StartDate As Date
        Public ReadOnly Property EndDate As Date

        ''' <summary>The period's value: as set, else the work or actual work in it (minutes); empty when there is none.</summary>
        Public Property Value As Object
            Get
                Dim v As Object = Nothing
                If owner.Values.TryGetValue(key, v) Then Return v
                If kind Is Nothing Then Return ""
                Dim assignments = If(TypeOf owner Is Assignment, {CType(owner, Assignment)}, If(TypeOf owner Is Task,
                    CType(owner, Task).Assignments.Items.Where(Function(a) a.Resource.Type = PjResourceTypes.pjResourceTypeWork), CType(owner, Resource).Assignments.Items))
                Dim work = assignments.Sum(Function(a) InPeriod(a))
                Return If(work = 0, "", CObj(work))
            End Get
            Set(value As Object)
                If Not TypeOf owner Is Assignment OrElse kind Is Nothing Then
                    owner.Values(key) = value
                    Return
                End If
                ' The value replaces the period's: the assignment's days keep their spread first (read
                ' all before any is kept, as a kept day changes what the others read).
                Dim a = CType(owner, Assignment), was = InPeriod(a)
                If Not Kept(a) Then
                    For Each d In New TimeScaleValues(a, CDate(a.Start), CDate(a.Finish), type, PjTimescaleUnit.pjTimescaleDays, 1).Items.ToDictionary(Function(x) DayKey(x.StartDate), Function(x) x.Value)
                        If IsNumeric(d.Value) Then a.Values(d.Key) = d.Value
                    Next
                End If
                Dim periodDays = Days(), span = periodDays.Sum(Function(d) Calendar.WorkingMinutes(d, d.AddDays(1)))
                For Each d In periodDays
                    a.Values(DayKey(d)) = If(span > 0, CDbl(value) * Calendar.WorkingMinutes(d, d.AddDays(1)) / span, CDbl(value) / periodDays.Count)
                Next
                If kind = "Work" Then a.Work = Project.Amount(a.Work) - was + CDbl(value) Else a.ActualWork = Project.Amount(a.ActualWork) - was + CDbl(value)
            End Set
        End Property

        Private Function DayKey(d As Date) As String
            Return "~" & kind & "#" & d.ToString("yyyy-MM-dd")
        End Function

        Private Function Kept(a As Assignment) As Boolean
            Return a.Values.Keys.Any(Function(k) k.StartsWith("~" & kind & "#"))
        End Function

        ''' <summary>The period's days.</summary>
        Private Function Days() As List(Of Date)
            Return Enumerable.Range(0, CInt(Math.Ceiling((EndDate - StartDate.Date).TotalDays))).Select(Function(i) StartDate.Date.AddDays(i)).ToList()
        End Function

        ''' <summary>The assignment's work (or actual work) in this period: what its days keep, else its spread.</summary>
        Private Function InPeriod(a As Assignment) As Double
            If Not Kept(a) Then Return Spread(a, kind = "ActualWork")
            Return Days().Sum(Function(d) Project.Amount(If(a.Values.ContainsKey(DayKey(d)), a.Values(DayKey(d)), 0)))
        End Function

        ''' <summary>The assignment's work (or actual work) that falls in this period.</summary>
        Private Function Spread(a As Assignment, actual As Boolean) As Double
            Dim start = a.Start, finish = a.Finish
            If Not TypeOf start Is Date OrElse Not TypeOf finish Is Date OrElse Not IsNumeric(a.Work) Then Return 0
            Dim span = Calendar.WorkingMinutes(CDate(start), CDate(finish))
            If span <= 0 Then Return 0
            Dim rate = CDbl(a.Work) / span, amount = CDbl(a.Work)
            If actual Then
                amount = If(IsNumeric(a.ActualWork), CDbl(a.ActualWork), 0)
                If TypeOf a.ActualStart Is Date Then start = a.ActualStart
            End If
            ' The work done from the start up to a moment.
            Dim upTo = Function(t As Date) If(t <= CDate(start), 0, Math.Min(amount, rate * Calendar.WorkingMinutes(CDate(start), t)))
            Return upTo(EndDate) - upTo(StartDate)
        End Function

        ''' <summary>Removes the value set; a period of an assignment whose days are kept keeps no work.</summary>
        Public Sub Clear()
            If TypeOf owner Is Assignment AndAlso kind IsNot Nothing AndAlso Kept(CType(owner, Assignment)) Then Value = 0 Else owner.Values.Remove(key)
        End Sub
    End Class

End Namespace
